namespace default1.My
{
    internal static partial class MyProject
    {
    }
}
