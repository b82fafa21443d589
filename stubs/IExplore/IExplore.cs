// Stand-in for the web browser (a host program, not rebuilt): default1's "our site" button and
// dravevia's service screen (Form12.Button11/23) start IExplore.exe with an address; this records
// the address in IExplore.txt in the current folder, one line a start.
internal static class IExplore
{
    private static void Main(string[] args)
    {
        System.IO.File.AppendAllText("IExplore.txt", string.Join(" ", args) + "\n");
    }
}
