/*
 * Shows a start-up window whose sound setting is kept as the Audio6 registry value under the
 * current user. On load, Form1_Load reads that value into the Audio field, picks the matching
 * Button34 icon, shows a picture and, if sound is on, plays a sound file. Button34 flips the same
 * field and writes it back to the registry. Button1 kills any running turbo06 and dravevia
 * processes, starts another executable and then ends this application.
 */
using global::System;
using global::System.Collections.Generic;
using global::System.Drawing;
using global::System.Runtime.CompilerServices;
using global::System.Windows.Forms;
using global::Microsoft.VisualBasic;
using global::Microsoft.VisualBasic.CompilerServices;

namespace turbo06b
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class Form1 : global::System.Windows.Forms.Form
    {
        /// <summary>
        /// Holds the sound state: 0 means off and any nonzero value means on. This form itself only
        /// writes 0 or -1.
        /// </summary>
        private int Audio;

        public Form1()
        {
            // Load fires when the form is first shown, so Form1_Load runs after
            // InitializeComponent has created Button34 and PictureBox1.
            Load += this.Form1_Load;
            InitializeComponent();
        }

        [MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.NoOptimization)]
        private void Button1_Click_1(object sender, EventArgs e)
        {
            Button1.Enabled = false;
            // Every process with either name is killed before the new program starts. DoEvents
            // keeps the window responsive between kills.
            global::System.Diagnostics.Process[] processes = global::System.Diagnostics.Process.GetProcessesByName("turbo06");
            foreach (var process in processes)
            {
                process.Kill();
                process.Close();
                global::System.Windows.Forms.Application.DoEvents();
            }

            processes = global::System.Diagnostics.Process.GetProcessesByName("dravevia");
            foreach (var process in processes)
            {
                process.Kill();
                process.Close();
                global::System.Windows.Forms.Application.DoEvents();
            }

            // Shell does not wait for the started program (Wait is false), so EndApp closes this
            // application right after the launch.
            Interaction.Shell(@"C:\turbo007\default1.exe", global::Microsoft.VisualBasic.AppWinStyle.NormalFocus, false, -1);
            global::System.Windows.Forms.Application.DoEvents();
            global::System.Windows.Forms.Application.DoEvents();
            ProjectData.EndApp();
            global::System.Windows.Forms.Application.DoEvents();
            ProjectData.EndApp();
        }

        private void Button34_Click(object sender, EventArgs e)
        {
            // Any nonzero stored value counts as on, so a value of 5 read from the registry is
            // also turned off here.
            if ((this.Audio != 0))
            {
                this.Audio = 0;
                Button34.Image = My.Resources.Resources.NoAudio;
            }
            else
            {
                this.Audio = -1;
                Button34.Image = My.Resources.Resources.Audio;
            }

            My.MyProject.Computer.Registry.SetValue("HKEY_CURRENT_USER\\Software\\Pritanex\\007_001", "Audio6", this.Audio);
        }

        private void Form1_Load(object sender, EventArgs e)
        {
            string Value;
            Value = Conversions.ToString(My.MyProject.Computer.Registry.GetValue("HKEY_CURRENT_USER\\Software\\Pritanex\\007_001", "Audio6", null));
            // A missing or empty registry value defaults sound to on (-1) and stores that default.
            if ((Operators.CompareString(Value, "", false) == 0))
            {
                this.Audio = -1;
                My.MyProject.Computer.Registry.SetValue("HKEY_CURRENT_USER\\Software\\Pritanex\\007_001", "Audio6", this.Audio);
            }
            else
            {
                // Val reads the leading number, so "2.6" rounds to 3 and non-numeric text gives 0,
                // which means off. A number too large for an int throws because of checked.
                this.Audio = checked((int)Math.Round(Conversion.Val(Value)));
            }

            if (this.Audio != 0)
                Button34.Image = My.Resources.Resources.Audio;
            else
            {
                Button34.Image = My.Resources.Resources.NoAudio;
            }

            try
            {
                // If the image fails to load, the error is swallowed and the form opens without
                // the picture.
                PictureBox1.Load(@"c:\turbo007\turbo06.jpg");
            }
            catch (Exception e1)
            {
                ProjectData.SetProjectError(e1);
                ProjectData.ClearProjectError();
            }

            if ((this.Audio != 0))
            {
                try
                {
                    My.MyProject.Computer.Audio.Play(@"C:\turbo007\292.wav");
                }
                catch (Exception e1)
                {
                    ProjectData.SetProjectError(e1);
                    ProjectData.ClearProjectError();
                }
            }
        }

        [global::System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            var resources = new global::System.ComponentModel.ComponentResourceManager(typeof(Form1));
            this.Label2 = new global::System.Windows.Forms.Label();
            this.Button1 = new global::System.Windows.Forms.Button();
            this.Label1 = new global::System.Windows.Forms.Label();
            this.Button34 = new global::System.Windows.Forms.Button();
            this.PictureBox1 = new global::System.Windows.Forms.PictureBox();
            ((global::System.ComponentModel.ISupportInitialize)this.PictureBox1).BeginInit();
            this.SuspendLayout();
            this.Label2.Font = new global::System.Drawing.Font("Arial", 30f, global::System.Drawing.FontStyle.Bold, global::System.Drawing.GraphicsUnit.Point, (byte)177);
            this.Label2.ForeColor = global::System.Drawing.Color.Fuchsia;
            this.Label2.Location = new global::System.Drawing.Point(547, 27);
            this.Label2.Name = "Label2";
            this.Label2.Size = new global::System.Drawing.Size(468, 39);
            this.Label2.TabIndex = 1958;
            this.Label2.Text = "נא להמתין לעליית התוכנה";
            this.Label2.TextAlign = global::System.Drawing.ContentAlignment.MiddleCenter;
            this.Button1.Font = new global::System.Drawing.Font("Arial", 15.75f, global::System.Drawing.FontStyle.Bold, global::System.Drawing.GraphicsUnit.Point, (byte)177);
            this.Button1.ForeColor = global::System.Drawing.Color.Red;
            this.Button1.Location = new global::System.Drawing.Point(4, 29);
            this.Button1.Name = "Button1";
            this.Button1.Size = new global::System.Drawing.Size(495, 37);
            this.Button1.TabIndex = 1957;
            this.Button1.Text = "רק אם צריך - לחץ כאן לאיפוס/שיחזור מערכת";
            this.Button1.UseVisualStyleBackColor = true;
            this.Label1.BackColor = global::System.Drawing.Color.FromArgb(190, 230, 250);
            this.Label1.Font = new global::System.Drawing.Font("David", 21.75f, global::System.Drawing.FontStyle.Bold | global::System.Drawing.FontStyle.Italic, global::System.Drawing.GraphicsUnit.Point, (byte)177);
            this.Label1.ForeColor = global::System.Drawing.Color.Black;
            this.Label1.Location = new global::System.Drawing.Point(-1, 2);
            this.Label1.Name = "Label1";
            this.Label1.Size = new global::System.Drawing.Size(1016, 25);
            this.Label1.TabIndex = 1954;
            this.Label1.Text = "www.scan-product.example - ©2008 דוגמית - תוכנה, פטנטים ורעיונות - טורבו-טוטו בסריקה";
            this.Label1.TextAlign = global::System.Drawing.ContentAlignment.MiddleCenter;
            this.Button34.Font = new global::System.Drawing.Font("Arial", 12f, global::System.Drawing.FontStyle.Bold, global::System.Drawing.GraphicsUnit.Point, (byte)177);
            this.Button34.ForeColor = global::System.Drawing.Color.Green;
            this.Button34.Image = global::turbo06b.My.Resources.Resources.Audio1;
            this.Button34.Location = new global::System.Drawing.Point(505, 30);
            this.Button34.Name = "Button34";
            this.Button34.Size = new global::System.Drawing.Size(36, 36);
            this.Button34.TabIndex = 1956;
            this.Button34.UseVisualStyleBackColor = true;
            this.PictureBox1.BackColor = global::System.Drawing.Color.FromArgb(190, 230, 250);
            this.PictureBox1.Location = new global::System.Drawing.Point(4, 69);
            this.PictureBox1.Name = "PictureBox1";
            this.PictureBox1.Size = new global::System.Drawing.Size(1011, 635);
            this.PictureBox1.SizeMode = global::System.Windows.Forms.PictureBoxSizeMode.Zoom;
            this.PictureBox1.TabIndex = 1955;
            this.PictureBox1.TabStop = false;
            this.AutoScaleDimensions = new global::System.Drawing.SizeF(6f, 13f);
            this.AutoScaleMode = global::System.Windows.Forms.AutoScaleMode.Font;
            this.BackColor = global::System.Drawing.Color.FromArgb(190, 230, 250);
            this.ClientSize = new global::System.Drawing.Size(1016, 706);
            this.Controls.Add(this.Label2);
            this.Controls.Add(this.Button1);
            this.Controls.Add(this.Button34);
            this.Controls.Add(this.PictureBox1);
            this.Controls.Add(this.Label1);
            this.Icon = (global::System.Drawing.Icon)resources.GetObject("$this.Icon");
            this.Name = "Form1";
            this.StartPosition = global::System.Windows.Forms.FormStartPosition.Manual;
            this.Text = "turbo06b";
            ((global::System.ComponentModel.ISupportInitialize)this.PictureBox1).EndInit();
            this.ResumeLayout(false);
        }
    }
}
