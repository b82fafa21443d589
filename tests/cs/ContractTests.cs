/*
 * Checks the three-page agreement in two ways. Page changes run in this process on the shared
 * MyProject.Forms instances. Accepting and closing run in a process of their own through
 * Run.Click, because EndApp ends the whole process. Run.Folder clears the key first, so a null
 * Contract means nothing was written.
 */
using Contract.My;
using Xunit;

// 005_Contract: the three-page licence agreement.
public class ContractTests
{
    [Fact]
    public void PagesFollowEachOtherBothWays()
    {
        Run.Folder();
        var page1 = MyProject.Forms.Form1;
        page1.Show();
        Assert.StartsWith("תנאי", page1.Label1.Text);
        page1.Button3.PerformClick();
        var page2 = MyProject.Forms.Form2;
        Assert.True(page2.Visible);
        Assert.False(page1.Visible);
        Assert.StartsWith("תנאי", page2.Label5.Text);
        page2.Button3.PerformClick();
        var page3 = MyProject.Forms.Form3;
        Assert.True(page3.Visible);
        Assert.False(page2.Visible);
        Assert.Equal("דף 3 מתוך 3", page3.Label3.Text);
        page3.Button4.PerformClick();
        Assert.True(page2.Visible);
        Assert.False(page3.Visible);
        page2.Button4.PerformClick();
        // Going back must reuse the first page's instance, since Create__Instance__ replaces only
        // a disposed form.
        Assert.Same(page1, MyProject.Forms.Form1);
        Assert.True(page1.Visible);
        Assert.False(page2.Visible);
    }

    [Fact]
    public void AcceptOnAnyPageWritesContractAndEnds()
    {
        Run.Folder();
        Assert.Equal(0, Run.Click("Contract.exe", "Button1"));
        Assert.Equal("-1", Run.ProgramValue("Contract"));
        Run.Folder();
        // Button3 twice reaches page 3, whose Button1 accepts; the first run shows the opening
        // page accepts through Button1 too.
        Assert.Equal(0, Run.Click("Contract.exe", "Button3", "Button3", "Button1"));
        Assert.Equal("-1", Run.ProgramValue("Contract"));
    }

    [Fact]
    public void ClosingAPageEndsWithoutWriting()
    {
        Run.Folder();
        Assert.Equal(0, Run.Click("Contract.exe", "Button3", "Close"));
        Assert.Null(Run.ProgramValue("Contract"));
    }
}
