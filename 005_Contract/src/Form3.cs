/*
 * Shows the last page of the licence agreement and acts on its two buttons. InitializeComponent
 * builds the labels and buttons, and assigning Button1 and Button4 through their properties
 * attaches the click handlers. On load the page hides the first two pages, reached through
 * MyProject.Forms. Button1 stores -1 as Contract in the current user's registry key and ends the
 * process. Button4 shows page 2 again and hides this page. Closing the window ends the process
 * without writing anything.
 */
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using Contract.My;

namespace Contract
{
    // The last page of the agreement, made like Form1 and Form2: accept, or back to page 2.
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated]
    public class Form3 : System.Windows.Forms.Form
    {

        public Form3()
        {
            // Closing ends the whole process, so any way of leaving this page that must keep the
            // program running hides the page instead of closing it.
            Closing += Form3_Closing;
            Load += Form3_Load;
            InitializeComponent();
        }

        [DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                // InitializeComponent never assigns components, so it stays null and only
                // base.Dispose runs.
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

        private System.ComponentModel.IContainer components;

        [DebuggerStepThrough()]
        private void InitializeComponent()
        {
            var resources = new System.ComponentModel.ComponentResourceManager(typeof(Form3));
            Label4 = new System.Windows.Forms.Label();
            Label3 = new System.Windows.Forms.Label();
            Label2 = new System.Windows.Forms.Label();
            Label5 = new System.Windows.Forms.Label();
            Button4 = new System.Windows.Forms.Button();
            Button1 = new System.Windows.Forms.Button();
            SuspendLayout();
            // 
            // Label4
            // 
            Label4.BackColor = System.Drawing.Color.Yellow;
            Label4.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(177));
            Label4.ForeColor = System.Drawing.Color.Red;
            Label4.Location = new System.Drawing.Point(340, 633);
            Label4.Name = "Label4";
            Label4.Size = new System.Drawing.Size(387, 58);
            Label4.TabIndex = 14;
            Label4.Text = "השימוש בתוכנה מהווה הסכמת המשתמש לתנאי רישיון זה!" + "\r\n" + "אם אינך מסכים לכל התנאים, הסר את התוכנה ואל תשתמש בה." + "\r\n" + "הסכם רשיון זה נמצא וזמין תמיד גם בתוכנה.";
            Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter;
            // 
            // Label3
            // 
            Label3.AutoSize = true;
            Label3.Font = new System.Drawing.Font("Microsoft Sans Serif", 12.0f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(177));
            Label3.Location = new System.Drawing.Point(327, 7);
            Label3.Name = "Label3";
            Label3.Size = new System.Drawing.Size(102, 20);
            Label3.TabIndex = 13;
            Label3.Text = "דף 3 מתוך 3";
            // 
            // Label2
            // 
            Label2.AutoSize = true;
            Label2.Font = new System.Drawing.Font("Microsoft Sans Serif", 9.75f, System.Drawing.FontStyle.Bold | System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(177));
            Label2.Location = new System.Drawing.Point(267, 27);
            Label2.Name = "Label2";
            Label2.Size = new System.Drawing.Size(220, 16);
            Label2.TabIndex = 12;
            Label2.Text = "הסכם רשיון תוכנה למשתמש קצה ";
            // 
            // Label5
            // 
            Label5.Location = new System.Drawing.Point(32, 43);
            Label5.Name = "Label5";
            Label5.Size = new System.Drawing.Size(695, 587);
            Label5.TabIndex = 11;
            Label5.Text = resources.GetString("Label5.Text");
            // 
            // Button4
            // 
            Button4.BackColor = System.Drawing.Color.FromArgb(Conversions.ToInteger(Conversions.ToByte(255)), Conversions.ToInteger(Conversions.ToByte(128)), Conversions.ToInteger(Conversions.ToByte(0)));
            Button4.Font = new System.Drawing.Font("Microsoft Sans Serif", 8.25f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(177));
            Button4.Location = new System.Drawing.Point(150, 633);
            Button4.Name = "Button4";
            Button4.Size = new System.Drawing.Size(90, 58);
            Button4.TabIndex = 10;
            Button4.Text = "לדף הקודם";
            Button4.UseVisualStyleBackColor = false;
            // 
            // Button1
            // 
            Button1.BackColor = System.Drawing.Color.FromArgb(Conversions.ToInteger(Conversions.ToByte(128)), Conversions.ToInteger(Conversions.ToByte(255)), Conversions.ToInteger(Conversions.ToByte(128)));
            Button1.Font = new System.Drawing.Font("Microsoft Sans Serif", 15.75f, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, Conversions.ToByte(177));
            Button1.Location = new System.Drawing.Point(257, 633);
            Button1.Name = "Button1";
            Button1.Size = new System.Drawing.Size(77, 58);
            Button1.TabIndex = 8;
            Button1.Text = "אישור";
            Button1.UseVisualStyleBackColor = false;
            // 
            // Form3
            // 
            AutoScaleDimensions = new System.Drawing.SizeF(6.0f, 13.0f);
            AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            BackColor = System.Drawing.SystemColors.HighlightText;
            ClientSize = new System.Drawing.Size(759, 691);
            Controls.Add(Label4);
            Controls.Add(Label3);
            Controls.Add(Label2);
            Controls.Add(Label5);
            Controls.Add(Button4);
            Controls.Add(Button1);
            Name = "Form3";
            RightToLeft = System.Windows.Forms.RightToLeft.Yes;
            StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
            Text = "טורבו-טוטו בסריקה";
            TopMost = true;
            ResumeLayout(false);
            PerformLayout();
        }

        internal virtual System.Windows.Forms.Label Label2 { get; set; }
        internal virtual System.Windows.Forms.Label Label3 { get; set; }
        internal virtual System.Windows.Forms.Label Label4 { get; set; }
        internal virtual System.Windows.Forms.Label Label5 { get; set; }

        private System.Windows.Forms.Button _Button1;

        internal virtual System.Windows.Forms.Button Button1
        {
            get
            {
                return _Button1;
            }

            // The setter moves the Click handler from the old button to the new one. The
            // assignment in InitializeComponent is therefore what wires Button1_Click, and a null
            // value leaves no handler attached.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_Button1 != null)
                    _Button1.Click -= Button1_Click;
                _Button1 = value;
                if (_Button1 != null)
                    _Button1.Click += Button1_Click;
            }
        }

        private System.Windows.Forms.Button _Button4;

        internal virtual System.Windows.Forms.Button Button4
        {
            get
            {
                return _Button4;
            }

            // This setter does the same for Button4 and Button4_Click.
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                if (_Button4 != null)
                    _Button4.Click -= Button4_Click;
                _Button4 = value;
                if (_Button4 != null)
                    _Button4.Click += Button4_Click;
            }
        }

        [MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.NoOptimization)]
        private void Form3_Closing(object sender, System.ComponentModel.CancelEventArgs e)
        {
            ProjectData.EndApp();
        }

        private void Form3_Load(object sender, EventArgs e)
        {
            // Reading MyProject.Forms.Form1 makes a new page when the old one is disposed. These
            // lines can therefore create hidden forms as well as hide shown ones.
            MyProject.Forms.Form1.Visible = false;
            MyProject.Forms.Form2.Visible = false;
        }

        [MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.NoOptimization)]
        private void Button1_Click(object sender, EventArgs e)
        {
            // Passing an int makes SetValue store a DWORD; the tests read it back as the string
            // -1.
            int Num = -1;
            MyProject.Computer.Registry.SetValue("HKEY_CURRENT_USER\\Software\\Pritanex\\007_001", "Contract", Num);
            ProjectData.EndApp();
        }

        private void Button4_Click(object sender, EventArgs e)
        {
            // The page is hidden rather than closed, because closing it would end the process
            // through Form3_Closing.
            MyProject.Forms.Form2.Visible = true;
            Visible = false;
        }
    }
}
