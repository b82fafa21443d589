namespace default1.My
{
    internal sealed partial class MySettings
    {
    }
}
