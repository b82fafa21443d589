// Shared by the tests: a fresh folder standing in for C:\turbo007 and c:\turbo, the programs'
// registry key, and a program run as its own process (EndApp and End close the whole process).
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using System.Xml.Linq;
using Microsoft.Win32;

[assembly: Xunit.CollectionBehavior(DisableTestParallelization = true)]

public static class Run
{
    public const string Key = @"Software\Pritanex\007_001";
    public static readonly string Bin = Path.GetDirectoryName(typeof(Run).Assembly.Location);

    // Makes a new current folder with the named data files under C:\turbo007 (both cases, as
    // the code spells it both ways) and clears this process's registry key.
    public static string Folder(params string[] files)
    {
        string dir = Path.Combine(Path.GetTempPath(), "turbo" + Guid.NewGuid().ToString("N"));
        Directory.CreateDirectory(dir);
        Directory.SetCurrentDirectory(dir);
        foreach (string f in files)
        {
            File.Copy(Path.Combine(Bin, "data", f), @"c:\turbo007\" + f);
            File.Copy(Path.Combine(Bin, "data", f), @"C:\turbo007\" + f);
        }
        Registry.CurrentUser.DeleteSubKeyTree(Key, false);
        return dir;
    }

    public static object Value(string name)
    {
        return Registry.GetValue(@"HKEY_CURRENT_USER\" + Key, name, null);
    }

    // Starts a program of Bin in the current folder, with HOME there so that its registry is
    // the folder's; gives its exit code, or null when it still runs after ms (it is then killed).
    public static int? Program(string args, int ms = 15000)
    {
        var start = new ProcessStartInfo("mono", args) { UseShellExecute = false, RedirectStandardOutput = true, RedirectStandardError = true, WorkingDirectory = Directory.GetCurrentDirectory() };
        start.EnvironmentVariables["HOME"] = Directory.GetCurrentDirectory();
        using (var p = Process.Start(start))
        {
            p.BeginOutputReadLine();
            p.BeginErrorReadLine();
            if (p.WaitForExit(ms))
                return p.ExitCode;
            p.Kill();
            p.WaitForExit();
            return null;
        }
    }

    // Runs exe from its start with the arguments.
    public static int? Start(string exe, string args = "", int ms = 15000)
    {
        return Program("\"" + Path.Combine(Bin, exe) + "\" " + args, ms);
    }

    // Shows a form of exe in a process of its own and clicks the named buttons in turn (see Main).
    public static int? Click(string exe, string form, params string[] buttons)
    {
        return Program("\"" + typeof(Run).Assembly.Location + "\" \"" + Path.Combine(Bin, exe) + "\" " + form + " " + string.Join(" ", buttons));
    }

    // A registry value written by a program started with Start or Click.
    public static string ProgramValue(string name)
    {
        string file = ".mono/registry/CurrentUser/software/pritanex/007_001/values.xml";
        if (!File.Exists(file))
            return null;
        return XDocument.Load(file).Root.Elements("value").Where(v => (string)v.Attribute("name") == name).Select(v => v.Value).FirstOrDefault();
    }

    // Stores a registry value for the programs started afterwards in the current folder.
    public static void SetProgramValue(string name, string value)
    {
        string dir = ".mono/registry/CurrentUser/software/pritanex/007_001";
        Directory.CreateDirectory(dir);
        new XDocument(new XElement("values", new XElement("value", new XAttribute("name", name), new XAttribute("type", "string"), value))).Save(dir + "/values.xml");
    }

    // The process side of Click: Tests.exe <program> <form type> <button>...
    [STAThread]
    public static void Main(string[] args)
    {
        var form = (Form)Activator.CreateInstance(Assembly.LoadFrom(args[0]).GetType(args[1]), true);
        form.Shown += (s, e) =>
        {
            foreach (string name in args.Skip(2))
            {
                Application.DoEvents();
                Application.OpenForms.Cast<Form>().SelectMany(f => f.Controls.Find(name, true)).OfType<Button>().Last(b => b.Visible).PerformClick();
            }
        };
        Application.Run(form);
    }
}
