namespace default1.My.Resources
{
    internal static partial class Resources
    {
    }
}
