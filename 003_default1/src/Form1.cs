/*
 * A reset window for the program's stored data, laid out right to left. On load it settles a
 * folder path kept in the registry, falling back to a fixed default and writing it back, makes
 * sure the folder exists, and ends other processes with a given name. Each button either deletes
 * one group of .bmp files from that folder by filename prefix, resets two registry values, opens
 * another form, or ends the application after starting a browser. Click handlers are attached by
 * the Button property setters while InitializeComponent assigns the controls, and a Paint handler
 * draws grey separator lines between the sections.
 */
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.IO;
using System.Runtime.CompilerServices;
using System.Windows.Forms;

namespace default1
{
    [DesignerGenerated()]
    public partial class form1 : Form
    {
        /// <summary>
        /// Only disposed when it is non-null, so Dispose works even if no container was ever
        /// created for this form.
        /// </summary>
        private IContainer components;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label19")]
        private Label _Label19;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label18")]
        private Label _Label18;
        /// <summary>
        /// Backing field for Button9; the Button9 property setter attaches the names-file handler
        /// whenever a button is stored here.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button9")]
        private Button _Button9;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label17")]
        private Label _Label17;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label16")]
        private Label _Label16;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button8")]
        private Button _Button8;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label15")]
        private Label _Label15;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label14")]
        private Label _Label14;
        /// <summary>
        /// Backing field for Button7; the property setter keeps Button7_Click attached to whatever
        /// button is stored here.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button7")]
        private Button _Button7;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label13")]
        private Label _Label13;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label12")]
        private Label _Label12;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label11")]
        private Label _Label11;
        /// <summary>
        /// Backing field for Button6, the close button.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button6")]
        private Button _Button6;
        /// <summary>
        /// Backing field for Button5, the button that runs every reset step in sequence.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button5")]
        private Button _Button5;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label10")]
        private Label _Label10;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label9")]
        private Label _Label9;
        /// <summary>
        /// Backing field for Button4, the button that starts a browser and then ends the
        /// application.
        /// </summary>
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button4")]
        private Button _Button4;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label8")]
        private Label _Label8;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label7")]
        private Label _Label7;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button3")]
        private Button _Button3;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label6")]
        private Label _Label6;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label5")]
        private Label _Label5;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button2")]
        private Button _Button2;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label4")]
        private Label _Label4;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label3")]
        private Label _Label3;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Button1")]
        private Button _Button1;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label2")]
        private Label _Label2;
        [DebuggerBrowsable(DebuggerBrowsableState.Never)]
        [AccessedThroughProperty("Label1")]
        private Label _Label1;

        /// <summary>
        /// Folder holding the .bmp files that B1, B2, B3 and B7 delete from. Form1_Load fills it
        /// from the registry, so those helpers rely on Load having run first.
        /// </summary>
        private string PathName;

        public form1()
        {
            // Subscribed before InitializeComponent. Paint only fires once the form is shown, so
            // the separator lines are drawn after the controls exist.
            this.Paint += Default1_Paint;
            Load += Form1_Load;
            // Empty until Form1_Load reads the registry.
            this.PathName = "";
            // Each control is assigned through its property, so the Button setters attach the
            // Click handlers during this call.
            InitializeComponent();
        }

        [DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                // Only managed resources are released, and only on an explicit Dispose. A
                // finalizer call passes disposing as false and skips this.
                if (disposing && components != null)
                    components.Dispose();
            }
            finally
            {
                // Runs even if the container's Dispose throws, so the base Form always releases
                // its window handle.
                base.Dispose(disposing);
            }
        }

        /// <summary>
        /// Buttons sit in a left column at x=15 and the right-to-left labels fill the right side.
        /// Each section is a bold heading label, a description label and an action button, with
        /// sections stacked top to bottom. The form has a fixed border, opens centred on the screen
        /// and stays TopMost over other windows.
        /// </summary>
        [DebuggerStepThrough()]
        private void InitializeComponent()
        {
            var resources = new System.ComponentModel.ComponentResourceManager(typeof(form1));
            this.Label19 = new Label();
            this.Label18 = new Label();
            this.Button9 = new Button();
            this.Label17 = new Label();
            this.Label16 = new Label();
            this.Button8 = new Button();
            this.Label15 = new Label();
            this.Label14 = new Label();
            this.Button7 = new Button();
            this.Label13 = new Label();
            this.Label12 = new Label();
            this.Label11 = new Label();
            this.Button6 = new Button();
            this.Button5 = new Button();
            this.Label10 = new Label();
            this.Label9 = new Label();
            this.Button4 = new Button();
            this.Label8 = new Label();
            this.Label7 = new Label();
            this.Button3 = new Button();
            this.Label6 = new Label();
            this.Label5 = new Label();
            this.Button2 = new Button();
            this.Label4 = new Label();
            this.Label3 = new Label();
            this.Button1 = new Button();
            this.Label2 = new Label();
            this.Label1 = new Label();
            this.SuspendLayout();
            this.Label19.AutoSize = true;
            this.Label19.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Bold | FontStyle.Underline, GraphicsUnit.Point, 177);
            this.Label19.ForeColor = Color.Brown;
            this.Label19.Location = new Point(74, 548);
            this.Label19.Name = "Label19";
            this.Label19.RightToLeft = RightToLeft.Yes;
            this.Label19.Size = new Size(231, 13);
            this.Label19.TabIndex = 55;
            this.Label19.Text = "לא מוחק את קובץ הלקוחות השמורים.";
            this.Label18.AutoSize = true;
            this.Label18.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Bold, GraphicsUnit.Point, 177);
            this.Label18.ForeColor = Color.Brown;
            this.Label18.Location = new Point(31, 487);
            this.Label18.Name = "Label18";
            this.Label18.RightToLeft = RightToLeft.Yes;
            this.Label18.Size = new Size(366, 13);
            this.Label18.TabIndex = 54;
            this.Label18.Text = "מחיקת קובץ לקוחות משמעותה איבוד כל הלקוחות השמורים!";
            this.Button9.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Bold, GraphicsUnit.Point, 177);
            this.Button9.Location = new Point(15, 453);
            this.Button9.Name = "Button9";
            this.Button9.Size = new Size(165, 23);
            this.Button9.TabIndex = 53;
            this.Button9.Text = "מחיקת קובץ לקוחות";
            this.Button9.UseVisualStyleBackColor = true;
            this.Label17.AutoSize = true;
            this.Label17.Location = new Point(246, 453);
            this.Label17.Name = "Label17";
            this.Label17.RightToLeft = RightToLeft.Yes;
            this.Label17.Size = new Size(151, 26);
            this.Label17.TabIndex = 52;
            this.Label17.Text = "מכיל את כל שמות הלקוחות\r\nומספרי הטוטוקלאב ששמרת.\r\n";
            this.Label16.AutoSize = true;
            this.Label16.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Bold, GraphicsUnit.Point, 177);
            this.Label16.Location = new Point(311, 433);
            this.Label16.Name = "Label16";
            this.Label16.Size = new Size(86, 13);
            this.Label16.TabIndex = 51;
            this.Label16.Text = "קובץ לקוחות";
            this.Button8.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Bold, GraphicsUnit.Point, 177);
            this.Button8.Location = new Point(15, 388);
            this.Button8.Name = "Button8";
            this.Button8.Size = new Size(165, 23);
            this.Button8.TabIndex = 50;
            this.Button8.Text = "איפוס הגדרות כלליות";
            this.Button8.UseVisualStyleBackColor = true;
            this.Label15.AutoSize = true;
            this.Label15.Location = new Point(228, 393);
            this.Label15.Name = "Label15";
            this.Label15.RightToLeft = RightToLeft.Yes;
            this.Label15.Size = new Size(166, 13);
            this.Label15.TabIndex = 49;
            this.Label15.Text = "איפוס מחיר ושימוש באינטרנט.";
            this.Label14.AutoSize = true;
            this.Label14.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Bold, GraphicsUnit.Point, 177);
            this.Label14.Location = new Point(254, 376);
            this.Label14.Name = "Label14";
            this.Label14.Size = new Size(140, 13);
            this.Label14.TabIndex = 48;
            this.Label14.Text = "איפוס הגדרות כלליות";
            this.Button7.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Bold, GraphicsUnit.Point, 177);
            this.Button7.Location = new Point(15, 257);
            this.Button7.Name = "Button7";
            this.Button7.RightToLeft = RightToLeft.Yes;
            this.Button7.Size = new Size(165, 23);
            this.Button7.TabIndex = 47;
            this.Button7.Text = "מחיקת תוכניות אינטרנט";
            this.Button7.UseVisualStyleBackColor = true;
            this.Label13.AutoSize = true;
            this.Label13.Location = new Point(186, 262);
            this.Label13.Name = "Label13";
            this.Label13.RightToLeft = RightToLeft.Yes;
            this.Label13.Size = new Size(211, 26);
            this.Label13.TabIndex = 46;
            this.Label13.Text = "תוכניות שנשלחו לתחנה, דרך האינטרנט \r\nומוכנות לשידור.";
            this.Label12.AutoSize = true;
            this.Label12.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Bold, GraphicsUnit.Point, 177);
            this.Label12.Location = new Point(272, 244);
            this.Label12.Name = "Label12";
            this.Label12.Size = new Size(125, 13);
            this.Label12.TabIndex = 45;
            this.Label12.Text = "תוכניות מהאינטרנט";
            this.Label11.AutoSize = true;
            this.Label11.Font = new Font("Microsoft Sans Serif", 12f, FontStyle.Bold | FontStyle.Underline, GraphicsUnit.Point, 177);
            this.Label11.Location = new Point(153, 6);
            this.Label11.Name = "Label11";
            this.Label11.Size = new Size(108, 20);
            this.Label11.TabIndex = 44;
            this.Label11.Text = "איפוס מערכת";
            this.Button6.Font = new Font("Arial", 14.25f, FontStyle.Bold, GraphicsUnit.Point, 177);
            this.Button6.ForeColor = Color.Fuchsia;
            this.Button6.Location = new Point(322, 579);
            this.Button6.Name = "Button6";
            this.Button6.Size = new Size(75, 31);
            this.Button6.TabIndex = 43;
            this.Button6.Text = "צא";
            this.Button6.UseVisualStyleBackColor = true;
            this.Button5.Font = new Font("Arial", 14.25f, FontStyle.Bold, GraphicsUnit.Point, 177);
            this.Button5.ForeColor = Color.Red;
            this.Button5.Location = new Point(112, 579);
            this.Button5.Name = "Button5";
            this.Button5.RightToLeft = RightToLeft.Yes;
            this.Button5.Size = new Size(166, 31);
            this.Button5.TabIndex = 42;
            this.Button5.Text = "איפוס כל המערכת";
            this.Button5.UseVisualStyleBackColor = true;
            this.Label10.AutoSize = true;
            this.Label10.Location = new Point(74, 535);
            this.Label10.Name = "Label10";
            this.Label10.RightToLeft = RightToLeft.Yes;
            this.Label10.Size = new Size(323, 26);
            this.Label10.TabIndex = 41;
            this.Label10.Text = "מחיקת תוכניות בזרימה, שבוצעו, שנשמרו, איפוס התמונה שלי \r\nוהגדרות כלליות.";
            this.Label9.AutoSize = true;
            this.Label9.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Bold, GraphicsUnit.Point, 177);
            this.Label9.Location = new Point(187, 517);
            this.Label9.Name = "Label9";
            this.Label9.Size = new Size(210, 13);
            this.Label9.TabIndex = 40;
            this.Label9.Text = "מחיקת כל הקבצים ואיפוס התמונה";
            this.Button4.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Bold, GraphicsUnit.Point, 177);
            this.Button4.Location = new Point(15, 326);
            this.Button4.Name = "Button4";
            this.Button4.Size = new Size(165, 23);
            this.Button4.TabIndex = 39;
            this.Button4.Text = "סגור תוכנה ועבור לאתר";
            this.Button4.UseVisualStyleBackColor = true;
            this.Label8.AutoSize = true;
            this.Label8.Location = new Point(282, 331);
            this.Label8.Name = "Label8";
            this.Label8.RightToLeft = RightToLeft.Yes;
            this.Label8.Size = new Size(112, 26);
            this.Label8.TabIndex = 38;
            this.Label8.Text = "עבור לאתר להורדה\r\nמחודשת של התוכנה.";
            this.Label7.AutoSize = true;
            this.Label7.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Bold, GraphicsUnit.Point, 177);
            this.Label7.Location = new Point(321, 309);
            this.Label7.Name = "Label7";
            this.Label7.Size = new Size(73, 13);
            this.Label7.TabIndex = 37;
            this.Label7.Text = "האתר שלנו";
            this.Button3.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Bold, GraphicsUnit.Point, 177);
            this.Button3.Location = new Point(15, 197);
            this.Button3.Name = "Button3";
            this.Button3.Size = new Size(165, 23);
            this.Button3.TabIndex = 36;
            this.Button3.Text = "מחיקת תוכניות שנשמרו";
            this.Button3.UseVisualStyleBackColor = true;
            this.Label6.AutoSize = true;
            this.Label6.Location = new Point(219, 198);
            this.Label6.Name = "Label6";
            this.Label6.RightToLeft = RightToLeft.Yes;
            this.Label6.Size = new Size(178, 26);
            this.Label6.TabIndex = 35;
            this.Label6.Text = "תוכניות שנסרקו או נבנו ונשמרו\r\nבמחשב לשידור בזמן מאוחר יותר.";
            this.Label5.AutoSize = true;
            this.Label5.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Bold, GraphicsUnit.Point, 177);
            this.Label5.Location = new Point(291, 178);
            this.Label5.Name = "Label5";
            this.Label5.Size = new Size(106, 13);
            this.Label5.TabIndex = 34;
            this.Label5.Text = "תוכניות שנשמרו";
            this.Button2.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Bold, GraphicsUnit.Point, 177);
            this.Button2.Location = new Point(15, 133);
            this.Button2.Name = "Button2";
            this.Button2.Size = new Size(165, 23);
            this.Button2.TabIndex = 33;
            this.Button2.Text = "מחיקת תוכניות שבוצעו";
            this.Button2.UseVisualStyleBackColor = true;
            this.Label4.AutoSize = true;
            this.Label4.Location = new Point(199, 133);
            this.Label4.Name = "Label4";
            this.Label4.RightToLeft = RightToLeft.Yes;
            this.Label4.Size = new Size(198, 26);
            this.Label4.TabIndex = 32;
            this.Label4.Text = "תוכניות ששודרו ונשמרו לצורך גיבוי\r\nבמחשב.";
            this.Label3.AutoSize = true;
            this.Label3.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Bold, GraphicsUnit.Point, 177);
            this.Label3.Location = new Point(292, 113);
            this.Label3.Name = "Label3";
            this.Label3.Size = new Size(105, 13);
            this.Label3.TabIndex = 31;
            this.Label3.Text = "תוכניות שבוצעו";
            this.Button1.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Bold, GraphicsUnit.Point, 177);
            this.Button1.Location = new Point(15, 66);
            this.Button1.Name = "Button1";
            this.Button1.Size = new Size(165, 23);
            this.Button1.TabIndex = 30;
            this.Button1.Text = "מחיקת תוכניות בזרימה";
            this.Button1.UseVisualStyleBackColor = true;
            this.Label2.AutoSize = true;
            this.Label2.Location = new Point(194, 64);
            this.Label2.Name = "Label2";
            this.Label2.RightToLeft = RightToLeft.Yes;
            this.Label2.Size = new Size(203, 26);
            this.Label2.TabIndex = 29;
            this.Label2.Text = "שיטות שנסרקו או נבנו ונשמרו במחשב\r\nאשר מוכנות לשידור\r\n";
            this.Label1.AutoSize = true;
            this.Label1.Font = new Font("Microsoft Sans Serif", 8.25f, FontStyle.Bold, GraphicsUnit.Point, 177);
            this.Label1.Location = new Point(295, 46);
            this.Label1.Name = "Label1";
            this.Label1.RightToLeft = RightToLeft.No;
            this.Label1.Size = new Size(102, 13);
            this.Label1.TabIndex = 28;
            this.Label1.Text = "תוכניות בזרימה";
            this.AutoScaleDimensions = new SizeF(6f, 13f);
            this.AutoScaleMode = AutoScaleMode.Font;
            this.BackColor = SystemColors.GradientInactiveCaption;
            this.ClientSize = new Size(412, 617);
            this.Controls.Add(this.Label19);
            this.Controls.Add(this.Label18);
            this.Controls.Add(this.Button9);
            this.Controls.Add(this.Label17);
            this.Controls.Add(this.Label16);
            this.Controls.Add(this.Button8);
            this.Controls.Add(this.Label15);
            this.Controls.Add(this.Label14);
            this.Controls.Add(this.Button7);
            this.Controls.Add(this.Label13);
            this.Controls.Add(this.Label12);
            this.Controls.Add(this.Label11);
            this.Controls.Add(this.Button6);
            this.Controls.Add(this.Button5);
            this.Controls.Add(this.Label10);
            this.Controls.Add(this.Label9);
            this.Controls.Add(this.Button4);
            this.Controls.Add(this.Label8);
            this.Controls.Add(this.Label7);
            this.Controls.Add(this.Button3);
            this.Controls.Add(this.Label6);
            this.Controls.Add(this.Label5);
            this.Controls.Add(this.Button2);
            this.Controls.Add(this.Label4);
            this.Controls.Add(this.Label3);
            this.Controls.Add(this.Button1);
            this.Controls.Add(this.Label2);
            this.Controls.Add(this.Label1);
            this.FormBorderStyle = FormBorderStyle.Fixed3D;
            this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
            this.Name = "form1";
            this.RightToLeft = RightToLeft.Yes;
            this.StartPosition = FormStartPosition.CenterScreen;
            this.Text = "טורבו-טוטו בסריקה - איפוס מערכת";
            this.TopMost = true;
            this.ResumeLayout(false);
            this.PerformLayout();
        }

        internal virtual Label Label19
        {
            // Synchronized locks on this form instance for the get and set, like every property
            // accessor in this class.
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return this._Label19;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label19 = value;
            }
        }

        internal virtual Label Label18
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return this._Label18;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label18 = value;
            }
        }

        internal virtual Button Button9
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return this._Button9;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // The same method-group delegate is used to unsubscribe and to subscribe. Delegate
                // equality then makes the -= find the earlier +=, so replacing the button moves
                // the handler instead of duplicating it.
                EventHandler handler = this.Button9_Click;
                if (this._Button9 != null)
                {
                    // Detaches from the outgoing button so it no longer triggers Button9_Click.
                    this._Button9.Click -= handler;
                }

                this._Button9 = value;
                // A null assignment simply leaves no button wired.
                if (this._Button9 != null)
                {
                    this._Button9.Click += handler;
                }
            }
        }

        internal virtual Label Label17
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return this._Label17;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label17 = value;
            }
        }

        internal virtual Label Label16
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return this._Label16;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label16 = value;
            }
        }

        internal virtual Button Button8
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return this._Button8;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Same swap pattern as Button9, routing clicks to Button8_Click and so to B8.
                EventHandler handler = this.Button8_Click;
                if (this._Button8 != null)
                {
                    this._Button8.Click -= handler;
                }

                this._Button8 = value;
                if (this._Button8 != null)
                {
                    this._Button8.Click += handler;
                }
            }
        }

        internal virtual Label Label15
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return this._Label15;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label15 = value;
            }
        }

        internal virtual Label Label14
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return this._Label14;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label14 = value;
            }
        }

        internal virtual Button Button7
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return this._Button7;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Same swap pattern, routing clicks to Button7_Click and so to B7.
                EventHandler handler = this.Button7_Click;
                if (this._Button7 != null)
                {
                    this._Button7.Click -= handler;
                }

                this._Button7 = value;
                if (this._Button7 != null)
                {
                    this._Button7.Click += handler;
                }
            }
        }

        internal virtual Label Label13
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return this._Label13;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label13 = value;
            }
        }

        internal virtual Label Label12
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return this._Label12;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label12 = value;
            }
        }

        internal virtual Label Label11
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return this._Label11;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label11 = value;
            }
        }

        internal virtual Button Button6
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return this._Button6;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Same swap pattern, routing clicks to Button6_Click, which closes the form.
                EventHandler handler = this.Button6_Click;
                if (this._Button6 != null)
                {
                    this._Button6.Click -= handler;
                }

                this._Button6 = value;
                if (this._Button6 != null)
                {
                    this._Button6.Click += handler;
                }
            }
        }

        internal virtual Button Button5
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return this._Button5;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Same swap pattern, routing clicks to Button5_Click, which runs every reset step.
                EventHandler handler = this.Button5_Click;
                if (this._Button5 != null)
                {
                    this._Button5.Click -= handler;
                }

                this._Button5 = value;
                if (this._Button5 != null)
                {
                    this._Button5.Click += handler;
                }
            }
        }

        internal virtual Label Label10
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return this._Label10;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label10 = value;
            }
        }

        internal virtual Label Label9
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return this._Label9;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label9 = value;
            }
        }

        internal virtual Button Button4
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return this._Button4;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Same swap pattern, routing clicks to Button4_Click.
                EventHandler handler = this.Button4_Click;
                if (this._Button4 != null)
                {
                    this._Button4.Click -= handler;
                }

                this._Button4 = value;
                if (this._Button4 != null)
                {
                    this._Button4.Click += handler;
                }
            }
        }

        internal virtual Label Label8
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return this._Label8;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label8 = value;
            }
        }

        internal virtual Label Label7
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return this._Label7;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label7 = value;
            }
        }

        internal virtual Button Button3
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return this._Button3;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Same swap pattern, routing clicks to Button3_Click and so to B3.
                EventHandler handler = this.Button3_Click;
                if (this._Button3 != null)
                {
                    this._Button3.Click -= handler;
                }

                this._Button3 = value;
                if (this._Button3 != null)
                {
                    this._Button3.Click += handler;
                }
            }
        }

        internal virtual Label Label6
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return this._Label6;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label6 = value;
            }
        }

        internal virtual Label Label5
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return this._Label5;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label5 = value;
            }
        }

        internal virtual Button Button2
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return this._Button2;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Same swap pattern, routing clicks to Button2_Click and so to B2.
                EventHandler handler = this.Button2_Click;
                if (this._Button2 != null)
                {
                    this._Button2.Click -= handler;
                }

                this._Button2 = value;
                if (this._Button2 != null)
                {
                    this._Button2.Click += handler;
                }
            }
        }

        internal virtual Label Label4
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return this._Label4;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label4 = value;
            }
        }

        internal virtual Label Label3
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return this._Label3;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label3 = value;
            }
        }

        internal virtual Button Button1
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return this._Button1;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                // Same swap pattern, routing clicks to Button1_Click and so to B1.
                EventHandler handler = this.Button1_Click;
                if (this._Button1 != null)
                {
                    this._Button1.Click -= handler;
                }

                this._Button1 = value;
                if (this._Button1 != null)
                {
                    this._Button1.Click += handler;
                }
            }
        }

        internal virtual Label Label2
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return this._Label2;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label2 = value;
            }
        }

        internal virtual Label Label1
        {
            [MethodImpl(MethodImplOptions.Synchronized)]
            get
            {
                return this._Label1;
            }
            [MethodImpl(MethodImplOptions.Synchronized)]
            set
            {
                this._Label1 = value;
            }
        }

        private void Default1_Paint(object sender, PaintEventArgs e)
        {
            // Delegates to the public drawing method so the lines are redrawn on every repaint.
            DrawLinePointF(e);
        }

        /// <summary>
        /// Draws seven 2-pixel light grey lines from x=10 to x=390. With y1=105 they fall at y=105,
        /// 170, 235, 300, 365, 430 and 510. Each lies between one section's last control and the
        /// next heading. For example, 105 is below Button1 (y 66 to 89) and above Label3 at 113,
        /// and 510 is below Label18 (487 to 500) and above Label9 at 517.
        /// </summary>
        public void DrawLinePointF(PaintEventArgs e)
        {
            Pen pen = new Pen(Color.LightGray, 2f);
            // Base offset; the first six lines step down by 65 from here.
            int y1 = 105;
            e.Graphics.DrawLine(pen, new PointF(10f, y1), new PointF(390f, y1));
            e.Graphics.DrawLine(pen, new PointF(10f, y1 + 65), new PointF(390f, y1 + 65));
            e.Graphics.DrawLine(pen, new PointF(10f, y1 + 130), new PointF(390f, y1 + 130));
            e.Graphics.DrawLine(pen, new PointF(10f, y1 + 195), new PointF(390f, y1 + 195));
            e.Graphics.DrawLine(pen, new PointF(10f, y1 + 260), new PointF(390f, y1 + 260));
            e.Graphics.DrawLine(pen, new PointF(10f, y1 + 325), new PointF(390f, y1 + 325));
            // The last gap is 80 rather than 65 (390 + 15 after 325) because the names-file
            // section has an extra warning label at y=487.
            e.Graphics.DrawLine(pen, new PointF(10f, y1 + 390 + 15), new PointF(390f, y1 + 390 + 15));
        }

        /// <summary>
        /// Runs before the user can click anything. It settles PathName first, then kills every
        /// "dravevia" process, so later deletes and registry writes happen while that program is not
        /// running.
        /// </summary>
        private void Form1_Load(object sender, EventArgs e)
        {
            // A missing value comes back as null. Operators.CompareString treats null as equal to
            // "", so a missing value and an empty one both take the default branch below.
            PathName = Conversions.ToString(default1.My.MyProject.Computer.Registry.GetValue("HKEY_CURRENT_USER\\Software\\Pritanex\\007_001", "PathName", null));
            if (Operators.CompareString(PathName, "", false) == 0)
            {
                // Default folder, stored back into the registry so later runs read it directly.
                PathName = "c:\\turbo\\bmp";
                default1.My.MyProject.Computer.Registry.SetValue("HKEY_CURRENT_USER\\Software\\Pritanex\\007_001", "PathName", PathName);
            }
            // When the stored folder does not exist, the default folder is created and adopted
            // instead. A custom path that has gone missing is therefore replaced by the default,
            // not recreated.
            if (!System.IO.Directory.Exists(PathName))
            {
                try
                {
                    // Creates the default folder even when the stored path was something else. It
                    // is the default that PathName switches to two lines below.
                    Microsoft.VisualBasic.FileSystem.MkDir("c:\\turbo\\bmp");
                }
                catch (Exception ex)
                {
                    // A failed MkDir is recorded in the VB Err object and cleared at once, so any
                    // error here is ignored and the path is still reset.
                    ProjectData.SetProjectError(ex);
                    ProjectData.ClearProjectError();
                }

                PathName = "c:\\turbo\\bmp";
                default1.My.MyProject.Computer.Registry.SetValue("HKEY_CURRENT_USER\\Software\\Pritanex\\007_001", "PathName", PathName);
            }
            // Every process with this name is collected; each is ended except the one running this
            // form.
            Process[] processes = Process.GetProcessesByName("dravevia");
            foreach (Process process in processes)
            {
                // dravevia's service screen shows this form in its own process (Module1.default1):
                // that one is not ended.
                if (process.Id == Process.GetCurrentProcess().Id) continue;
                // Kill ends the process without letting it close normally, so any unsaved state in
                // it is lost.
                process.Kill();
                // Releases this Process object's handle; the target process has already been told
                // to end.
                process.Close();
                // Lets the form keep processing its pending messages between kills.
                Application.DoEvents();
            }
        }

        private void Button1_Click(object sender, EventArgs e)
        {
            // The handlers for Button1, 2, 3, 7 and 8 each call their B helper, so Button5 can run
            // the same work without going through the click events.
            B1();
        }

        private void Button2_Click(object sender, EventArgs e)
        {
            B2();
        }

        private void Button3_Click(object sender, EventArgs e)
        {
            B3();
        }

        [MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.NoOptimization)]
        private void Button4_Click(object sender, EventArgs e)
        {
            // Starts the browser and returns without waiting for it.
            Process.Start("IExplore.exe", "http://www.product-site.example");
            // Ends the whole application immediately after the browser is launched, not just this
            // form.
            ProjectData.EndApp();
        }

        private void Button5_Click(object sender, EventArgs e)
        {
            // Button4 and Button5 are recoloured only here. The other buttons are marked again by
            // their own helpers below.
            Button1.BackColor = Color.GreenYellow;
            Button1.Text = "בוצע";
            Button2.BackColor = Color.GreenYellow;
            Button2.Text = "בוצע";
            Button3.BackColor = Color.GreenYellow;
            Button3.Text = "בוצע";
            Button4.BackColor = Color.GreenYellow;
            Button4.Text = "בוצע";
            Button5.BackColor = Color.GreenYellow;
            Button5.Text = "בוצע";
            Button7.BackColor = Color.GreenYellow;
            Button7.Text = "בוצע";
            Button8.BackColor = Color.GreenYellow;
            Button8.Text = "בוצע";
            // Deletes the four file groups in turn, then resets the registry settings. The names
            // file behind Button9 is not part of this sequence.
            B1();
            B2();
            B3();
            B7();
            B8();
        }

        private void Button6_Click(object sender, EventArgs e)
        {
            // Closes this form only; a form opened by Button9 is left alone.
            Close();
        }

        private void Button7_Click(object sender, EventArgs e)
        {
            B7();
        }

        private void Button8_Click(object sender, EventArgs e)
        {
            B8();
        }

        private void Button9_Click(object sender, EventArgs e)
        {
            // Shows the project's default instance of deletenames without blocking, so this form
            // stays usable.
            default1.My.MyProject.Forms.deletenames.Show();
        }

        [MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.NoOptimization)]
        private void B1()
        {
            // The button is marked done before the delete runs, so it turns green whether or not
            // any file was removed.
            Button1.BackColor = Color.GreenYellow;
            Button1.Text = "בוצע";
            try
            {
                // Deletes every file in PathName whose name starts with "bmp" and ends in ".bmp".
                // Kill throws when nothing matches, and that is swallowed below like any other
                // failure.
                Microsoft.VisualBasic.FileSystem.Kill(PathName + "\\bmp*.bmp");
            }
            catch (Exception ex)
            {
                // Records the exception in the VB Err object and clears it straight away, so the
                // net effect is to ignore it.
                ProjectData.SetProjectError(ex);
                ProjectData.ClearProjectError();
            }
        }

        [MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.NoOptimization)]
        private void B2()
        {
            Button2.BackColor = Color.GreenYellow;
            Button2.Text = "בוצע";
            try
            {
                // Same as B1 with the "don" prefix, for example "don12.bmp".
                Microsoft.VisualBasic.FileSystem.Kill(PathName + "\\don*.bmp");
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                ProjectData.ClearProjectError();
            }
        }

        [MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.NoOptimization)]
        private void B3()
        {
            Button3.BackColor = Color.GreenYellow;
            Button3.Text = "בוצע";
            try
            {
                // Same as B1 with the "svd" prefix.
                Microsoft.VisualBasic.FileSystem.Kill(PathName + "\\svd*.bmp");
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                ProjectData.ClearProjectError();
            }
        }

        [MethodImpl(MethodImplOptions.NoInlining | MethodImplOptions.NoOptimization)]
        private void B7()
        {
            Button7.BackColor = Color.GreenYellow;
            Button7.Text = "בוצע";
            try
            {
                // Same as B1 with the "int" prefix.
                Microsoft.VisualBasic.FileSystem.Kill(PathName + "\\int*.bmp");
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                ProjectData.ClearProjectError();
            }
        }

        /// <summary>
        /// Resets two settings in the same registry key that holds PathName; no files are touched
        /// and no exception is caught.
        /// </summary>
        private void B8()
        {
            Button8.BackColor = Color.GreenYellow;
            Button8.Text = "בוצע";
            // The integer is written as a DWORD value. Registry.SetValue creates the key first if
            // it does not exist.
            default1.My.MyProject.Computer.Registry.SetValue("HKEY_CURRENT_USER\\Software\\Pritanex\\007_001", "InterNet", 1);
            // Written after InterNet, and its value is 0.
            default1.My.MyProject.Computer.Registry.SetValue("HKEY_CURRENT_USER\\Software\\Pritanex\\007_001", "TotoPrice", 0);
        }
    }
}
