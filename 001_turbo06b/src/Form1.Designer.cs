namespace turbo06b
{
    public partial class Form1 : global::System.Windows.Forms.Form
    {
        private global::System.ComponentModel.IContainer components;
        private global::System.Windows.Forms.Button _Button1;
        private global::System.Windows.Forms.Button _Button34;

        [global::System.Diagnostics.DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            if (disposing && components != null)
                components.Dispose();
            base.Dispose(disposing);
        }

        internal virtual global::System.Windows.Forms.Label Label2 { get; set; }

        internal virtual global::System.Windows.Forms.Button Button1
        {
            get { return _Button1; }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if (_Button1 != null)
                    _Button1.Click -= Button1_Click_1;
                _Button1 = value;
                if (_Button1 != null)
                    _Button1.Click += Button1_Click_1;
            }
        }

        internal virtual global::System.Windows.Forms.Button Button34
        {
            get { return _Button34; }
            [global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
            set
            {
                if (_Button34 != null)
                    _Button34.Click -= Button34_Click;
                _Button34 = value;
                if (_Button34 != null)
                    _Button34.Click += Button34_Click;
            }
        }

        internal virtual global::System.Windows.Forms.PictureBox PictureBox1 { get; set; }
        internal virtual global::System.Windows.Forms.Label Label1 { get; set; }
    }
}
