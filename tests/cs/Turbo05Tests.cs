using Xunit;

// 004_turbo05: the scanner-error notice.
public class Turbo05Tests
{
    [Fact]
    public void NoticeWithArgumentPlaysTheCueAndStaysOpen()
    {
        Run.Folder("turbo05.bmp", "223.wav");
        Assert.Null(Run.Start("turbo05.exe", "1", 5000));
        Assert.Equal("-1", Run.ProgramValue("Audio"));
        // without the wav, playing it ends the process; an unknown argument plays nothing
        Run.Folder("turbo05.bmp");
        Assert.NotNull(Run.Start("turbo05.exe", "2", 5000));
        Run.Folder("turbo05.bmp");
        Assert.Null(Run.Start("turbo05.exe", "x", 5000));
    }

    [Fact]
    public void NoArgumentEndsAtOnce()
    {
        Run.Folder("turbo05.bmp");
        Assert.Equal(0, Run.Start("turbo05.exe"));
    }

    // A missing or damaged key file stops at its message before the argument is looked at.
    [Fact]
    public void KeyFileMissingOrBadStopsAtTheMessage()
    {
        Run.Folder();
        Assert.Null(Run.Start("turbo05.exe", "", 5000));
        Run.Folder();
        System.IO.File.WriteAllBytes(@"c:\turbo007\turbo05.bmp", new byte[400]);
        Assert.Null(Run.Start("turbo05.exe", "", 5000));
    }

    [Fact]
    public void OkEndsTheProgram()
    {
        Run.Folder("turbo05.bmp", "223.wav");
        Assert.Equal(0, Run.Click("turbo05.exe", "Button1"));
    }
}
