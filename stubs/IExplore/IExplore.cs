// Stand-in for the web browser (a host program, not rebuilt): default1's "our site" button starts
// IExplore.exe with the site's address; this records the address in IExplore.txt in the current
// folder, one line a start.
internal static class IExplore
{
    private static void Main(string[] args)
    {
        System.IO.File.AppendAllText("IExplore.txt", string.Join(" ", args) + "\n");
    }
}
