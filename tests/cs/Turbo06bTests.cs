using System.IO;
using Xunit;

// 001_turbo06b: the "please wait" window.
public class Turbo06bTests
{
    [Fact]
    public void FirstLoadWritesSoundOnAndShowsThePicture()
    {
        Run.Folder("292.wav", "turbo06.jpg");
        using (var form = new turbo06b.Form1())
        {
            form.Show();
            Assert.Equal(-1, Run.Value("Audio6"));
            Assert.NotNull(form.PictureBox1.Image);
            Assert.NotNull(form.Button34.Image);
        }
    }

    [Fact]
    public void SoundButtonSwitchesAudio6()
    {
        Run.Folder("292.wav");
        using (var form = new turbo06b.Form1())
        {
            form.Show();
            form.Button34.PerformClick();
            Assert.Equal(0, Run.Value("Audio6"));
            form.Button34.PerformClick();
            Assert.Equal(-1, Run.Value("Audio6"));
        }
    }

    // Under Mono, playing a missing wav ends the process: so the cue is played when Audio6 is
    // absent, and skipped when it is 0.
    [Fact]
    public void CueIsPlayedOnlyWhenSoundIsOn()
    {
        Run.Folder();
        Assert.NotNull(Run.Start("turbo06b.exe", "", 5000));
        Run.Folder();
        Run.SetProgramValue("Audio6", "0");
        Assert.Null(Run.Start("turbo06b.exe", "", 5000));
    }

    [Fact]
    public void ResetStartsDefault1AndEnds()
    {
        Run.Folder("292.wav");
        Run.Install(@"C:\turbo007\default1.exe");
        Assert.Equal(0, Run.Click("turbo06b.exe", "Button1"));
        // default1 is up once its load has made the scan folder
        for (int i = 0; i < 100 && !Directory.Exists(@"c:\turbo\bmp"); i++)
            System.Threading.Thread.Sleep(100);
        // The default1 that turbo06b started: the process whose command line names it and whose
        // HOME is this test's folder. It is ended by its id.
        foreach (var proc in Directory.GetDirectories("/proc"))
        {
            int id;
            if (!int.TryParse(Path.GetFileName(proc), out id)) continue;
            try
            {
                if (File.ReadAllText(proc + "/cmdline").Contains("default1.exe") &&
                    File.ReadAllText(proc + "/environ").Contains("HOME=" + Directory.GetCurrentDirectory() + "\0"))
                    System.Diagnostics.Process.GetProcessById(id).Kill();
            }
            catch (System.Exception) { }
        }
        Assert.True(Directory.Exists(@"c:\turbo\bmp"));
    }
}
