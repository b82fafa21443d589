namespace Contract.My
{
    using System;
    using System.Windows.Forms;

    // The My namespace that Visual Basic makes and C# lacks: the computer (for the registry) and
    // the default instance of each page, made anew once it is disposed.
    internal static class MyProject
    {
        internal static readonly global::Microsoft.VisualBasic.Devices.Computer Computer = new global::Microsoft.VisualBasic.Devices.Computer();

        internal static readonly MyForms Forms = new MyForms();

        [STAThread]
        internal static void Main()
        {
            Application.Run(Forms.Form1);
        }

        internal sealed class MyForms
        {
            private Form1 m_Form1;
            private Form2 m_Form2;
            private Form3 m_Form3;

            public Form1 Form1
            {
                get { return Create__Instance__(ref m_Form1); }
            }

            public Form2 Form2
            {
                get { return Create__Instance__(ref m_Form2); }
            }

            public Form3 Form3
            {
                get { return Create__Instance__(ref m_Form3); }
            }

            private static T Create__Instance__<T>(ref T Instance) where T : Form, new()
            {
                if (Instance == null || Instance.IsDisposed)
                    Instance = new T();
                return Instance;
            }
        }
    }
}
