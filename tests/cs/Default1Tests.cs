/*
 * Drives default1's reset window in this process through its default instance, then checks scan
 * files, the customer file and the programs' registry key. Each test begins with Run.Folder, which
 * gives a fresh current folder standing in for c:\turbo and an empty key. As a result, the full
 * reset's deletions show up as no .bmp files in the current folder. Starting the site button runs
 * in a process of its own through Run.Click, because default1 ends after starting the browser.
 */
using System.IO;
using Microsoft.Win32;
using Xunit;

// 003_default1: the system reset.
public class Default1Tests
{
    /// <summary>
    /// A scan file name is this prefix, a kind and a number, as in Scans + "don" + "50001.bmp".
    /// </summary>
    const string Scans = @"c:\turbo\bmp\";

    static default1.form1 Open()
    {
        var form = default1.My.MyProject.Forms.form1;
        form.Show();
        return form;
    }

    [Fact]
    public void LoadSettlesTheScanFolder()
    {
        Run.Folder();
        // With no stored PathName, loading writes the default folder and creates it.
        using (Open())
        {
            Assert.Equal(@"c:\turbo\bmp", Run.Value("PathName"));
            Assert.True(Directory.Exists(@"c:\turbo\bmp"));
        }
        // a stored folder that exists stays; one that is gone gives way to the default
        Run.Folder();
        // The stored folder is relative to the fresh current folder, so creating "mine" here is
        // what makes it count as existing.
        Directory.CreateDirectory("mine");
        Registry.SetValue(@"HKEY_CURRENT_USER\" + Run.Key, "PathName", "mine");
        using (Open())
            Assert.Equal("mine", Run.Value("PathName"));
        Run.Folder();
        Registry.SetValue(@"HKEY_CURRENT_USER\" + Run.Key, "PathName", "gone");
        using (Open())
            Assert.Equal(@"c:\turbo\bmp", Run.Value("PathName"));
    }

    [Fact]
    public void EachDeleteButtonRemovesItsKindOnly()
    {
        Run.Folder();
        Directory.CreateDirectory(@"c:\turbo\bmp");
        // A tmp file is written too, but no button covers that kind, so it must survive all four
        // clicks.
        foreach (string kind in new[] { "bmp", "don", "svd", "int", "tmp" })
            File.WriteAllText(Scans + kind + "50001.bmp", "");
        using (var form = Open())
        {
            var buttons = new[] { form.Button1, form.Button2, form.Button3, form.Button7 };
            var kinds = new[] { "bmp", "don", "svd", "int" };
            // Buttons and kinds pair by index, e.g. Button7 with int. Each click must delete only
            // its own kind and change its button's text to the same mark each time.
            for (int i = 0; i < 4; i++)
            {
                Assert.True(File.Exists(Scans + kinds[i] + "50001.bmp"));
                buttons[i].PerformClick();
                Assert.False(File.Exists(Scans + kinds[i] + "50001.bmp"));
                Assert.Equal("בוצע", buttons[i].Text);
            }
            Assert.True(File.Exists(Scans + "tmp50001.bmp"));
        }
    }

    [Fact]
    public void FullResetDeletesAllKindsAndResetsSettings()
    {
        Run.Folder();
        Directory.CreateDirectory(@"c:\turbo\bmp");
        foreach (string kind in new[] { "bmp", "don", "svd", "int" })
            File.WriteAllText(Scans + kind + "1.bmp", "");
        File.WriteAllText(@"c:\turbo\names.txt", "");
        // The full reset must bring TotoPrice from 7 back to 0 and set InterNet to 1, while
        // names.txt must survive.
        Registry.SetValue(@"HKEY_CURRENT_USER\" + Run.Key, "TotoPrice", 7);
        using (var form = Open())
        {
            form.Button5.PerformClick();
            Assert.Empty(Directory.GetFiles(".", "*.bmp"));
        }
        Assert.Equal(1, Run.Value("InterNet"));
        Assert.Equal(0, Run.Value("TotoPrice"));
        Assert.True(File.Exists(@"c:\turbo\names.txt"));
    }

    [Fact]
    public void OurSiteOpensTheBrowserAndEnds()
    {
        Run.Folder();
        // The IExplore program copied here appends its arguments to IExplore.txt. The sleep gives
        // that separate process time to write after default1 has ended.
        File.Copy(Path.Combine(Run.Bin, "IExplore.exe"), "IExplore.exe");
        Assert.Equal(0, Run.Click("default1.exe", "Button4"));
        System.Threading.Thread.Sleep(2000);
        Assert.Equal("http://www.product-site.example\n", File.ReadAllText("IExplore.txt"));
    }

    [Fact]
    public void ExitClosesTheWindow()
    {
        Run.Folder();
        // The form is not wrapped in using, since Button6 is expected to dispose it.
        var form = Open();
        form.Button6.PerformClick();
        Assert.True(form.IsDisposed);
    }

    [Fact]
    public void CustomerFileIsDeletedFromItsOwnWindow()
    {
        Run.Folder();
        File.WriteAllText(@"c:\turbo\names.txt", "");
        using (var form = Open())
        {
            form.Button9.PerformClick();
            // The deletenames window is read from the default instances after the click, because
            // the click is what shows it.
            var delete = default1.My.MyProject.Forms.deletenames;
            Assert.True(delete.Visible);
            delete.Button2.PerformClick();
            Assert.False(File.Exists(@"c:\turbo\names.txt"));
            Assert.Equal("בוצע", form.Button9.Text);
            Assert.False(delete.Visible);
            // A second round checks only that Button1 also hides the window, the file being gone
            // already.
            form.Button9.PerformClick();
            delete = default1.My.MyProject.Forms.deletenames;
            delete.Button1.PerformClick();
            Assert.False(delete.Visible);
        }
    }
}
