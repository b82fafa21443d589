namespace default1.My
{
    [global::Microsoft.VisualBasic.CompilerServices.StandardModuleAttribute()]
    internal static partial class MyProject
    {
    }
}
