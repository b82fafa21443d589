namespace default1.My
{
    using System;

    // The parts of C#'s missing My namespace that the files use: the compiler makes them for
    // Visual Basic only.
    internal partial class MyComputer : global::Microsoft.VisualBasic.Devices.Computer
    {
    }

    internal partial class MyApplication : global::Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase
    {
        [STAThread]
        internal static void Main(string[] Args)
        {
            global::System.Windows.Forms.Application.SetCompatibleTextRenderingDefault(false);
            MyProject.Application.Run(Args);
        }

        protected override void OnCreateMainForm()
        {
            this.MainForm = MyProject.Forms.form1;
        }
    }

    internal static class MySettingsProperty
    {
        internal static MySettings Settings
        {
            get { return MySettings.Default; }
        }
    }
}
