namespace default1
{
    using Microsoft.VisualBasic.CompilerServices;
    using System;
    using System.ComponentModel;
    using System.Diagnostics;
    using System.Drawing;
    using System.Runtime.CompilerServices;
    using System.Windows.Forms;

    [DesignerGenerated]
    public partial class deletenames : Form
    {
        [DebuggerNonUserCode]
        protected override void Dispose(bool disposing)
        {
            try
            {
                if (disposing && (this.components != null))
                {
                    this.components.Dispose();
                }
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        internal virtual Button Button1
        {
            get => 
                this._Button1;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.Button1_Click);
                Button button = this._Button1;
                if (button != null)
                {
                    button.Click -= handler;
                }
                this._Button1 = value;
                button = this._Button1;
                if (button != null)
                {
                    button.Click += handler;
                }
            }
        }

        internal virtual Button Button2
        {
            get => 
                this._Button2;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                EventHandler handler = new EventHandler(this.Button2_Click);
                Button button = this._Button2;
                if (button != null)
                {
                    button.Click -= handler;
                }
                this._Button2 = value;
                button = this._Button2;
                if (button != null)
                {
                    button.Click += handler;
                }
            }
        }

        internal virtual Label Label1
        {
            get => 
                this._Label1;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label1 = value;
            }
        }

        internal virtual Label Label2
        {
            get => 
                this._Label2;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label2 = value;
            }
        }

        internal virtual Label Label3
        {
            get => 
                this._Label3;
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label3 = value;
            }
        }

        [DebuggerStepThrough]
        private void InitializeComponent()
        {
            ComponentResourceManager manager = new ComponentResourceManager(typeof(deletenames));
            this.Button1 = new Button();
            this.Button2 = new Button();
            this.Label1 = new Label();
            this.Label2 = new Label();
            this.Label3 = new Label();
            base.SuspendLayout();
            this.Button1.Font = new Font("Microsoft Sans Serif", 12f, FontStyle.Bold, GraphicsUnit.Point, 0xb1);
            this.Button1.Location = new Point(0x1a, 0x94);
            this.Button1.Name = "Button1";
            this.Button1.Size = new Size(0x4e, 0x20);
            this.Button1.TabIndex = 0;
            this.Button1.Text = "צא";
            this.Button1.UseVisualStyleBackColor = true;
            this.Button2.Font = new Font("Microsoft Sans Serif", 12f, FontStyle.Bold, GraphicsUnit.Point, 0xb1);
            this.Button2.ForeColor = Color.Red;
            this.Button2.Location = new Point(0x17e, 0x94);
            this.Button2.Name = "Button2";
            this.Button2.Size = new Size(0x52, 0x20);
            this.Button2.TabIndex = 1;
            this.Button2.Text = "מחק";
            this.Button2.UseVisualStyleBackColor = true;
            this.Label1.AutoSize = true;
            this.Label1.Font = new Font("Microsoft Sans Serif", 12f, FontStyle.Bold | FontStyle.Underline, GraphicsUnit.Point, 0xb1);
            this.Label1.ForeColor = Color.Brown;
            this.Label1.Location = new Point(0x109, 9);
            this.Label1.Name = "Label1";
            this.Label1.Size = new Size(0xc7, 20);
            this.Label1.TabIndex = 2;
            this.Label1.Text = "מחיקת קובץ פרטי לקוחות";
            this.Label2.AutoSize = true;
            this.Label2.Font = new Font("Microsoft Sans Serif", 12f, FontStyle.Regular, GraphicsUnit.Point, 0xb1);
            this.Label2.Location = new Point(0x1a, 40);
            this.Label2.Name = "Label2";
            this.Label2.RightToLeft = RightToLeft.Yes;
            this.Label2.Size = new Size(0x1ba, 40);
            this.Label2.TabIndex = 3;
            this.Label2.Text = "האם אתה בטוח כי הינך רוצה למחוק את כל פרטי הלקוחות ששמרת,\r\nהכוללים את מספרי הטוטוקלאב, שמות וטלפונים?";
            this.Label3.AutoSize = true;
            this.Label3.Font = new Font("Microsoft Sans Serif", 12f, FontStyle.Underline, GraphicsUnit.Point, 0xb1);
            this.Label3.ForeColor = Color.Brown;
            this.Label3.Location = new Point(0x6b, 0x61);
            this.Label3.Name = "Label3";
            this.Label3.RightToLeft = RightToLeft.Yes;
            this.Label3.Size = new Size(0x169, 20);
            this.Label3.TabIndex = 4;
            this.Label3.Text = "אם תבחר 'מחק' - תאבד את כל פרטי הלקוחות ששמרת.";
            base.AutoScaleDimensions = new SizeF(6f, 13f);
            base.AutoScaleMode = AutoScaleMode.Font;
            this.BackColor = SystemColors.GradientInactiveCaption;
            base.ClientSize = new Size(0x1e6, 0xce);
            base.Controls.Add(this.Label3);
            base.Controls.Add(this.Label2);
            base.Controls.Add(this.Label1);
            base.Controls.Add(this.Button2);
            base.Controls.Add(this.Button1);
            base.FormBorderStyle = FormBorderStyle.Fixed3D;
            base.Icon = (Icon) manager.GetObject("$this.Icon");
            base.Name = "deletenames";
            this.RightToLeft = RightToLeft.Yes;
            base.ShowInTaskbar = false;
            this.Text = "מחיקת קובץ לקוחות";
            base.TopMost = true;
            base.ResumeLayout(false);
            base.PerformLayout();
        }

        [AccessedThroughProperty("Button1")]
        private Button _Button1;
        [AccessedThroughProperty("Button2")]
        private Button _Button2;
        [AccessedThroughProperty("Label1")]
        private Label _Label1;
        [AccessedThroughProperty("Label2")]
        private Label _Label2;
        [AccessedThroughProperty("Label3")]
        private Label _Label3;
        private IContainer components;
    }
}
