using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using Microsoft.VisualBasic.Devices;
using Microsoft.Win32;
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Contract.My;

namespace Contract
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated]
    public class Form1 : System.Windows.Forms.Form
    {

        public Form1()
        {
            Closing += Form1_Closing;
            Load += Form1_Load;
            InitializeComponent();
        }

        // Form overrides dispose to clean up the component list.
        [DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && components != null)
                {
                    components.Dispose();
                }
            }
            finally
            {
                base.Dispose(disposing);
            }
        }


        // Required by the Windows Form Designer
        private System.ComponentModel.IContainer components;

        // NOTE: The following procedure is required by the Windows Form Designer
        // It can be modified using the Windows Form Designer.  
        // Do not modify it using the code editor.
        [DebuggerStepThrough()]
        private void InitializeComponent()
        {
            var resources = new System.ComponentModel.ComponentResourceManager(typeof(Form1));
            Button1 = new System.Windows.Forms.Button();
            Button3 = new System.Windows.Forms.Button();
            Button4 = new System.Windows.Forms.Button();
            Label1 = new System.Windows.Forms.Label();
            Label2 = new System.Windows.Forms.Label();
            Label3 = new System.Windows.Forms.Label();
            Label4 = new System.Windows.Forms.Label();
            SuspendLayout();
            // 
            // Button1
            // 
            Button1.BackColor = System.Drawing.Color.FromArgb(Conversions.ToInteger(Conversions.ToByte(128)), Conversions.ToInteger(Conversions.ToByte(255)), Conversions.ToInteger(Conversions.ToByte(128)));
            Button1.Font = new System.Drawing.Font("Microsoft Sans Serif", 15.75f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(177));
            Button1.Location = new System.Drawing.Point(257, 634);
            Button1.Name = "Button1";
            Button1.Size = new System.Drawing.Size(77, 58);
            Button1.TabIndex = 0;
            Button1.Text = "אישור";
            Button1.UseVisualStyleBackColor = false;
            // 
            // Button3
            // 
            Button3.BackColor = System.Drawing.Color.FromArgb(Conversions.ToInteger(Conversions.ToByte(255)), Conversions.ToInteger(Conversions.ToByte(128)), Conversions.ToInteger(Conversions.ToByte(0)));
            Button3.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(177));
            Button3.Location = new System.Drawing.Point(43, 634);
            Button3.Name = "Button3";
            Button3.Size = new System.Drawing.Size(90, 58);
            Button3.TabIndex = 2;
            Button3.Text = "לדף הבא";
            Button3.UseVisualStyleBackColor = false;
            // 
            // Button4
            // 
            Button4.BackColor = System.Drawing.Color.FromArgb(Conversions.ToInteger(Conversions.ToByte(255)), Conversions.ToInteger(Conversions.ToByte(128)), Conversions.ToInteger(Conversions.ToByte(0)));
            Button4.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(177));
            Button4.Location = new System.Drawing.Point(150, 634);
            Button4.Name = "Button4";
            Button4.Size = new System.Drawing.Size(90, 58);
            Button4.TabIndex = 3;
            Button4.Text = "לדף הקודם";
            Button4.UseVisualStyleBackColor = false;
            Button4.Visible = false;
            // 
            // Label1
            // 
            Label1.Location = new System.Drawing.Point(32, 38);
            Label1.Name = "Label1";
            Label1.Size = new System.Drawing.Size(695, 593);
            Label1.TabIndex = 4;
            Label1.Text = resources.GetString("Label1.Text");
            // 
            // Label2
            // 
            Label2.AutoSize = true;
            Label2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Bold | System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(177));
            Label2.Location = new System.Drawing.Point(267, 22);
            Label2.Name = "Label2";
            Label2.Size = new System.Drawing.Size(220, 16);
            Label2.TabIndex = 5;
            Label2.Text = "הסכם רשיון תוכנה למשתמש קצה ";
            // 
            // Label3
            // 
            Label3.AutoSize = true;
            Label3.Font = new System.Drawing.Font("Microsoft Sans Serif", 12.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(177));
            Label3.Location = new System.Drawing.Point(327, 2);
            Label3.Name = "Label3";
            Label3.Size = new System.Drawing.Size(102, 20);
            Label3.TabIndex = 6;
            Label3.Text = "דף 1 מתוך 3";
            // 
            // Label4
            // 
            Label4.BackColor = System.Drawing.Color.Yellow;
            Label4.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(177));
            Label4.ForeColor = System.Drawing.Color.Red;
            Label4.Location = new System.Drawing.Point(340, 634);
            Label4.Name = "Label4";
            Label4.Size = new System.Drawing.Size(387, 58);
            Label4.TabIndex = 7;
            Label4.Text = "השימוש בתוכנה מהווה הסכמת המשתמש לתנאי רישיון זה!" + "\r\n" + "אם אינך מסכים לכל התנאים, הסר את התוכנה ואל תשתמש בה." + "\r\n" + "הסכם רשיון זה נמצא וזמין תמיד גם בתוכנה.";
            Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Form1
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(6.0f, 13.0f);
            AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            BackColor = System.Drawing.SystemColors.HighlightText;
            ClientSize = new System.Drawing.Size(759, 691);
            Controls.Add(Label4);
            Controls.Add(Label3);
            Controls.Add(Label2);
            Controls.Add(Label1);
            Controls.Add(Button4);
            Controls.Add(Button3);
            Controls.Add(Button1);
            Name = "Form1";
            RightToLeft = System.Windows.Forms.RightToLeft.Yes;
            StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            Text = "טורבו-טוטו בסריקה";
            TopMost = true;
            ResumeLayout(false);
            PerformLayout();
        }
        private System.Windows.Forms.Button _Button1;

        internal virtual System.Windows.Forms.Button Button1
        {
            get
            {
                return _Button1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = Button1_Click;
                var withEventsField = _Button1;
                if (withEventsField != null)
                {
                    withEventsField.Click -= handler;
                }

                _Button1 = value;
                withEventsField = _Button1;
                if (withEventsField != null)
                {
                    withEventsField.Click += handler;
                }
            }
        }

        private System.Windows.Forms.Button _Button3;

        internal virtual System.Windows.Forms.Button Button3
        {
            get
            {
                return _Button3;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = Button3_Click;
                var withEventsField = _Button3;
                if (withEventsField != null)
                {
                    withEventsField.Click -= handler;
                }

                _Button3 = value;
                withEventsField = _Button3;
                if (withEventsField != null)
                {
                    withEventsField.Click += handler;
                }
            }
        }

        private System.Windows.Forms.Button _Button4;

        internal virtual System.Windows.Forms.Button Button4
        {
            get
            {
                return _Button4;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Button4 = value;
            }
        }

        private System.Windows.Forms.Label _Label1;

        internal virtual System.Windows.Forms.Label Label1
        {
            get
            {
                return _Label1;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label1 = value;
            }
        }

        private System.Windows.Forms.Label _Label2;

        internal virtual System.Windows.Forms.Label Label2
        {
            get
            {
                return _Label2;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label2 = value;
            }
        }

        private System.Windows.Forms.Label _Label3;

        internal virtual System.Windows.Forms.Label Label3
        {
            get
            {
                return _Label3;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label3 = value;
            }
        }

        private System.Windows.Forms.Label _Label4;

        internal virtual System.Windows.Forms.Label Label4
        {
            get
            {
                return _Label4;
            }

            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                _Label4 = value;
            }
        }

        [MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.NoOptimization)]
        private void Form1_Closing(object sender, System.ComponentModel.CancelEventArgs e)
        {
            ProjectData.EndApp();
        }

        private void Form1_Load(object sender, EventArgs e)
        {
            MyProject.Forms.Form2.Visible = false;
        }

        private void Button3_Click(object sender, EventArgs e)
        {
            MyProject.Forms.Form2.Show();
            Visible = false;
        }

        [MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.NoOptimization)]
        //Implements the user agreement to the License
        private void Button1_Click(object sender, EventArgs e)
        {
            int Num = -1;
            MyProject.Computer.Registry.SetValue("HKEY_CURRENT_USER\\Software\\Pritanex\\007_001", "Contract", Num);
            ProjectData.EndApp();
        }

    }
}
