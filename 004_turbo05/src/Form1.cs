/*
 * Shows a small always-on-top notice window, and while it loads it gets ready in three steps. It
 * reads an audio on/off flag from the current user's registry, writing -1 when the value is
 * absent. It then checks a bitmap file in the fixed turbo007 folder byte by byte and ends the
 * program if the file is missing or wrong. Finally it ends the program when no command-line text
 * follows the executable path, and plays sound 223 when that text is exactly "1" or "2".
 */
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using turbo05.My;

namespace turbo05;

[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
public class Form1 : global::System.Windows.Forms.Form
{
    /// <summary>
    /// Zero silences AudioMessage; any other value, including the -1 written on first run, lets it
    /// play.
    /// </summary>
    private int Audio;

    private int FreeFl;
    private readonly string PathName;
    private readonly int FirstScan;
    private readonly int LastScan;
    private readonly int FormNo;

    private readonly int LastX;

    private readonly int LastY;
    private readonly int NoOffFiles;
    /// <summary>
    /// Index n receives the character read from record n + 54, so only indexes 0 to 255 are filled.
    /// </summary>
    private readonly char[] Chr256;

    private IContainer components;

    public Form1()
    {
        Load += Form1_Load;
        Chr256 = new char[257];
        InitializeComponent();
    }

    public void AudioMessage(int AudioNo)
    {
        if (Audio != 0)
        {
            // Conversion.Str puts a leading space before a non-negative number and Mid from
            // position 2 drops it, so 223 becomes "223"; playback errors, such as a missing wave
            // file, are swallowed below.
            string sndFile = "C:\\turbo007\\" + Strings.Mid(Conversion.Str(AudioNo), 2) + ".wav";
            try
            {
                MyProject.Computer.Audio.Play(sndFile);
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                ProjectData.ClearProjectError();
            }
        }
    }

    private void Form1_Load(object sender, EventArgs e)
    {
        Label4.Text = "";
        int FileNr;
        string ChrChr;
        // An absent value converts to Nothing, which CompareString treats as equal to an empty
        // string, so the first-run branch runs.
        string Value = Conversions.ToString(MyProject.Computer.Registry.GetValue("HKEY_CURRENT_USER\\Software\\Pritanex\\007_001", "Audio", null));
        if (Operators.CompareString(Value, "", false) == 0)
        {
            Audio = -1;
            try
            {
                MyProject.Computer.Registry.SetValue("HKEY_CURRENT_USER\\Software\\Pritanex\\007_001", "Audio", Audio);
            }
            catch (Exception ex)
            {
                ProjectData.SetProjectError(ex);
                Interaction.MsgBox("turbo05 - הווינדוס מונע כתיבה לזיכרון - 1", MsgBoxStyle.OkOnly, null);
                ProjectData.ClearProjectError();
            }
        }
        else
        {
            // Val reads the leading number of the stored text, so "-1" gives -1, while non-numeric
            // text gives 0 and turns audio off.
            Audio = checked((int)Math.Round(Conversion.Val(Value)));
        }

        Application.DoEvents();
        try
        {
            FreeFl = FileSystem.FreeFile();
            // With a record length of 1, each 1-based record number addresses one byte, so records
            // 54 to 309 cover 256 bytes.
            FileSystem.FileOpen(FreeFl, "c:\\turbo007\\turbo05.bmp", OpenMode.Random, OpenAccess.Default, OpenShare.Default, 1);
            ChrChr = " ";
            FileNr = 54;
            do
            {
                FileSystem.FileGet(FreeFl, ref ChrChr, FileNr, true);
                Chr256[FileNr - 54] = Conversions.ToChar(ChrChr);
                // Each byte must equal its place in the run: record 54 must hold 0, record 55 must
                // hold 1, and so on up to record 309 holding 255.
                if (Strings.Asc(ChrChr) != FileNr - 54)
                {
                    FileSystem.FileClose(FreeFl);
                    Interaction.MsgBox("turbo05.bmp בעייה בקובץ", MsgBoxStyle.OkOnly, null);
                    ProjectData.EndApp();
                }

                FileNr = FileNr + 1;
            }
            while (FileNr <= 309);
            FileSystem.FileClose(FreeFl);
        }
        catch (Exception ex)
        {
            ProjectData.SetProjectError(ex);
            FileSystem.FileClose(FreeFl);
            Interaction.MsgBox("turbo05.bmp חסר", MsgBoxStyle.OkOnly, null);
            ProjectData.EndApp();
            ProjectData.ClearProjectError();
        }

        string ArgumentsString = "";
        // Element 0 is the executable path, so the text after the first ", " holds the remaining
        // arguments. For example, a path and "1" join to "...exe, 1", and Mid, which is 1-based,
        // starts two characters past the index of ", ", leaving "1". Two arguments "1" and "2"
        // give "1, 2", which matches neither branch.
        string Arguments = string.Join(", ", Environment.GetCommandLineArgs());
        if (Arguments.IndexOf(", ") > 0)
            ArgumentsString = Strings.Mid(Arguments, Arguments.IndexOf(", ") + 3);
        if (Operators.CompareString(ArgumentsString, "", false) == 0)
            ProjectData.EndApp();
        if (Operators.CompareString(ArgumentsString, "1", false) == 0)
        {
            AudioMessage(223);
            Application.DoEvents();
        }

        if (Operators.CompareString(ArgumentsString, "2", false) == 0)
        {
            AudioMessage(223);
            Application.DoEvents();
        }
    }

    private void Button1_Click(object sender, EventArgs e)
    {
        ProjectData.EndApp();
    }

    [DebuggerNonUserCode()]
    protected override void Dispose(bool disposing)
    {
        if (disposing && components is object)
        {
            components.Dispose();
        }

        base.Dispose(disposing);
    }

    [DebuggerStepThrough()]
    private void InitializeComponent()
    {
        var resources = new ComponentResourceManager(typeof(Form1));
        Label1 = new global::System.Windows.Forms.Label();
        Button1 = new global::System.Windows.Forms.Button();
        Label2 = new global::System.Windows.Forms.Label();
        Label3 = new global::System.Windows.Forms.Label();
        Label4 = new global::System.Windows.Forms.Label();
        SuspendLayout();
        // 
        // Label1
        // 
        Label1.AutoSize = true;
        Label1.Font = new Font("Arial", 18.0f, FontStyle.Bold, GraphicsUnit.Point, Conversions.ToByte(177));
        Label1.ForeColor = Color.Blue;
        Label1.Location = new Point(57, 9);
        Label1.Name = "Label1";
        Label1.Size = new Size(253, 29);
        Label1.TabIndex = 3;
        Label1.Text = "שגיאת סורק, סרוק שנית";
        // 
        // Button1
        // 
        Button1.Font = new Font("Arial", 15.75f, FontStyle.Bold, GraphicsUnit.Point, Conversions.ToByte(177));
        Button1.ForeColor = Color.Green;
        Button1.Location = new Point(146, 110);
        Button1.Name = "Button1";
        Button1.Size = new Size(73, 38);
        Button1.TabIndex = 2;
        Button1.Text = "אישור";
        Button1.UseVisualStyleBackColor = true;
        // 
        // Label2
        // 
        Label2.AutoSize = true;
        Label2.Font = new Font("Arial", 14.25f, FontStyle.Bold, GraphicsUnit.Point, Conversions.ToByte(177));
        Label2.ForeColor = Color.Blue;
        Label2.Location = new Point(27, 151);
        Label2.Name = "Label2";
        Label2.Size = new Size(312, 22);
        Label2.TabIndex = 4;
        Label2.Text = ".סריקה נוספת גם תסגור את החלון הזה";
        Label2.TextAlign = ContentAlignment.MiddleCenter;
        // 
        // Label3
        // 
        Label3.AutoSize = true;
        Label3.Font = new Font("Arial", 12.0f, FontStyle.Bold, GraphicsUnit.Point, Conversions.ToByte(177));
        Label3.ForeColor = Color.Green;
        Label3.Location = new Point(7, 50);
        Label3.Name = "Label3";
        Label3.Size = new Size(358, 57);
        Label3.TabIndex = 5;
        Label3.Text = ".בוצעה סריקה קצרה לטופס שמחייב סריקה ארוכה\r\nאם התוכנה לא תיקנה לסריקה ארוכה, זה בגלל חסימה\r\n.של הווינדוס. קליק על כפתור אורך הסרקיה יאריך אותה \r\n" + "";
        Label3.TextAlign = ContentAlignment.MiddleCenter;
        // 
        // Label4
        // 
        Label4.AutoSize = true;
        Label4.Font = new Font("Arial", 14.25f, FontStyle.Bold, GraphicsUnit.Point, Conversions.ToByte(177));
        Label4.ForeColor = Color.Blue;
        Label4.Location = new Point(12, 118);
        Label4.Name = "Label4";
        Label4.Size = new Size(20, 22);
        Label4.TabIndex = 6;
        Label4.Text = "  ";
        Label4.TextAlign = ContentAlignment.MiddleCenter;
        // 
        // Form1
        // 
        AutoScaleDimensions = new SizeF(6.0f, 13.0f);
        AutoScaleMode = AutoScaleMode.Font;
        ClientSize = new Size(366, 178);
        Controls.Add(Label4);
        Controls.Add(Label3);
        Controls.Add(Label2);
        Controls.Add(Label1);
        Controls.Add(Button1);
        Icon = (Icon)resources.GetObject("$this.Icon");
        Location = new Point(325, 278);
        Name = "Form1";
        StartPosition = FormStartPosition.Manual;
        Text = "שגיאת סורק";
        TopMost = true;
        ResumeLayout(false);
        PerformLayout();
    }

    private global::System.Windows.Forms.Label _Label1;

    internal virtual global::System.Windows.Forms.Label Label1
    {
        get => _Label1;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set => _Label1 = value;
    }

    private global::System.Windows.Forms.Button _Button1;

    internal virtual global::System.Windows.Forms.Button Button1
    {
        get => _Button1;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set
        {
            // Assigning a new button moves the Click subscription off the old one, so
            // Button1_Click stays attached only to the button the property currently holds.
            EventHandler handler = Button1_Click;
            var withEventsField = _Button1;
            if (withEventsField != null)
                withEventsField.Click -= handler;
            _Button1 = value;
            withEventsField = _Button1;
            if (withEventsField != null)
                withEventsField.Click += handler;
        }
    }

    private global::System.Windows.Forms.Label _Label2;

    internal virtual global::System.Windows.Forms.Label Label2
    {
        get => _Label2;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set => _Label2 = value;
    }

    private global::System.Windows.Forms.Label _Label3;

    internal virtual global::System.Windows.Forms.Label Label3
    {
        get => _Label3;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set => _Label3 = value;
    }

    private global::System.Windows.Forms.Label _Label4;

    internal virtual global::System.Windows.Forms.Label Label4
    {
        get => _Label4;
        [MethodImpl(MethodImplOptions.Synchronized)]
        set => _Label4 = value;
    }
}
