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

    // Installs a built program where Shell finds it under Mono: the literal name (executable)
    // and the real path, e.g. C:\turbo007\default1.exe and C:/turbo007/default1.exe.
    public static void Install(string name)
    {
        string from = Path.Combine(Bin, Path.GetFileName(name.Replace('\\', '/')));
        Directory.CreateDirectory(Path.GetDirectoryName(name.Replace('\\', '/')));
        File.Copy(from, name.Replace('\\', '/'));
        File.Copy(from, name);
        Process.Start("chmod", "+x \"" + name + "\"").WaitForExit();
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

    // Starts exe from its Main in a process of its own and, once its window is up, clicks the
    // named buttons in turn ("Close" closes the top window instead); see Main.
    public static int? Click(string exe, params string[] buttons)
    {
        return Program("\"" + typeof(Run).Assembly.Location + "\" \"" + Path.Combine(Bin, exe) + "\" " + string.Join(" ", buttons));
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

    // The process side of Click: Tests.exe <program> <button>...
    [STAThread]
    public static void Main(string[] args)
    {
        MethodInfo main = Assembly.LoadFrom(args[0]).EntryPoint;
        EventHandler clicks = null;
        clicks = (s, e) =>
        {
            Application.Idle -= clicks;
            foreach (string name in args.Skip(1))
            {
                Application.DoEvents();
                Form top = Application.OpenForms.Cast<Form>().Last(f => f.Visible);
                if (name == "Close")
                    top.Close();
                else
                    top.Controls.Find(name, true).OfType<Button>().First().PerformClick();
            }
        };
        Application.Idle += clicks;
        main.Invoke(null, main.GetParameters().Length == 0 ? null : new object[] { new string[0] });
    }
}
