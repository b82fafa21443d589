<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form12
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form12))
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.Azure
        Me.ListBox1.ForeColor = System.Drawing.Color.Blue
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(131, 158)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(77, 56)
        Me.ListBox1.TabIndex = 77
        Me.ListBox1.Visible = False
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Green
        Me.Button4.Location = New System.Drawing.Point(228, 53)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(180, 33)
        Me.Button4.TabIndex = 76
        Me.Button4.Text = ": מחיר טור בטוטו"
        Me.ToolTip1.SetToolTip(Me.Button4, ".מחיר הטור במשחקי הטוטו השונים פרט לווינר ולטוטו 17" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".יש לעדכן את המחיר אם אינו מעודכן, וכאשר חל בו שינוי")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Green
        Me.Button3.Location = New System.Drawing.Point(228, 173)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(180, 33)
        Me.Button3.TabIndex = 75
        Me.Button3.Text = ": יציאת תקשורת"
        Me.ToolTip1.SetToolTip(Me.Button3, "יציאת התקשורת המוגדרת בתוכנה, ואפשרות" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".לשנותה בהתאם לצורך" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "COM0 - כ" & _
                "די לעבוד ללא תקשורת")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Green
        Me.Button1.Location = New System.Drawing.Point(228, 93)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(180, 33)
        Me.Button1.TabIndex = 79
        Me.Button1.Text = ": מחיר טוטו פלוס"
        Me.ToolTip1.SetToolTip(Me.Button1, ".מחיר כולל של טור טוטו בו סומנו 17 משחקים" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".יש לעדכן את המחיר אם אינו מעודכן, וכאשר חל בו שינוי")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Green
        Me.Button5.Location = New System.Drawing.Point(9, 293)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(180, 33)
        Me.Button5.TabIndex = 80
        Me.Button5.Text = "הנחיות כלליות"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Fuchsia
        Me.Button2.Location = New System.Drawing.Point(228, 531)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(180, 33)
        Me.Button2.TabIndex = 81
        Me.Button2.Text = "צא"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 500000
        Me.ToolTip1.ForeColor = System.Drawing.Color.Purple
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.Green
        Me.Button9.Location = New System.Drawing.Point(228, 253)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(180, 33)
        Me.Button9.TabIndex = 92
        Me.Button9.Text = "כעת ללא גישה לאינטרנט"
        Me.ToolTip1.SetToolTip(Me.Button9, resources.GetString("Button9.ToolTip"))
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(147, Byte), Integer), CType(CType(244, Byte), Integer))
        Me.Button10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.White
        Me.Button10.Location = New System.Drawing.Point(9, 215)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(180, 33)
        Me.Button10.TabIndex = 93
        Me.Button10.Text = "תוכניות לדוגמא"
        Me.ToolTip1.SetToolTip(Me.Button10, "שיטות לדוגמא לצורך למידת התוכנה" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "או לצרך הצעה ללקוחות")
        Me.Button10.UseVisualStyleBackColor = False
        Me.Button10.Visible = False
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Red
        Me.Label5.Location = New System.Drawing.Point(25, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(181, 25)
        Me.Label5.TabIndex = 94
        Me.Label5.Text = " גירסת תוכנה"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label5, "דאג לעדכן את גירסת התוכנה מהאתר" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "המחורים לאינטרנט מתעדכנים אוטומטית")
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Green
        Me.Button8.Location = New System.Drawing.Point(228, 213)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(180, 33)
        Me.Button8.TabIndex = 87
        Me.Button8.Text = "חפש יציאת תקשורת"
        Me.ToolTip1.SetToolTip(Me.Button8, ".לחץ כדי שהתוכנה תבצע חיפוש אוטומטי של יציאת התקשורת" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "אם אחת מיציאות התקשורת מחוברת באמצעות כבל תקשורת" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "תקין ו" & _
                "תקני לטרמינל של המועצה, התוכנה תמצא את היציאה" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".המתאימה ותקבע אותה")
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Button11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button11.ForeColor = System.Drawing.Color.White
        Me.Button11.Location = New System.Drawing.Point(9, 333)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(180, 73)
        Me.Button11.TabIndex = 95
        Me.Button11.Text = "האתר שלנו" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "תמיכה מקוונת" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "טבלאות, דוגמאות ועוד"
        Me.ToolTip1.SetToolTip(Me.Button11, "קישור לאתר של Contoso באינטרנט" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "www.lottery-support.example" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ",לאחר תאום טלפוני ובמידת האפש" & _
                "ר " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "נוכל דרך האתר להתחבר למחשבים " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "שלכם בעלי ה" & _
                "תחנות ולנסות" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".לסייע לכם בענייני התוכנה")
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.Green
        Me.Button12.Location = New System.Drawing.Point(9, 453)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(180, 33)
        Me.Button12.TabIndex = 96
        Me.Button12.Text = "דווחו לנו"
        Me.ToolTip1.SetToolTip(Me.Button12, resources.GetString("Button12.ToolTip"))
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.Green
        Me.Button13.Location = New System.Drawing.Point(228, 333)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(180, 33)
        Me.Button13.TabIndex = 1950
        Me.Button13.Text = "גיבוי קובץ לקוחות"
        Me.ToolTip1.SetToolTip(Me.Button13, resources.GetString("Button13.ToolTip"))
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.Green
        Me.Button14.Location = New System.Drawing.Point(228, 413)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(180, 33)
        Me.Button14.TabIndex = 1951
        Me.Button14.Text = "איפוס/שיחזור מערכת"
        Me.ToolTip1.SetToolTip(Me.Button14, resources.GetString("Button14.ToolTip"))
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.Green
        Me.Button15.Location = New System.Drawing.Point(228, 373)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(180, 33)
        Me.Button15.TabIndex = 1954
        Me.Button15.Text = "בטל הסברים"
        Me.ToolTip1.SetToolTip(Me.Button15, "משתמשים שלמדו כבר את התוכנה" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ואת תיפקודי כל הכפתורים, יכולים" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".לבטל את כל ההסברים")
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.Green
        Me.Button16.Location = New System.Drawing.Point(228, 293)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(180, 33)
        Me.Button16.TabIndex = 1953
        Me.Button16.Text = "כעת אוטומציה בסריקה"
        Me.ToolTip1.SetToolTip(Me.Button16, resources.GetString("Button16.ToolTip"))
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.Green
        Me.Button17.Location = New System.Drawing.Point(228, 12)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(180, 33)
        Me.Button17.TabIndex = 1956
        Me.Button17.Text = ":מחיר טבלת לוטו"
        Me.ToolTip1.SetToolTip(Me.Button17, ".מחיר טבלת לוטו בסיסית בת 6 סימונים")
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button18.ForeColor = System.Drawing.Color.Green
        Me.Button18.Location = New System.Drawing.Point(9, 413)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(180, 33)
        Me.Button18.TabIndex = 1958
        Me.Button18.Text = "פתרון בעיות מערכת"
        Me.ToolTip1.SetToolTip(Me.Button18, "הצעות לפתרון בעיות במערכת" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "על כל מורכבותה, מחשב, סורק" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".וטרמינל")
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button34
        '
        Me.Button34.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button34.ForeColor = System.Drawing.Color.Green
        Me.Button34.Image = My.Resources.Resources.NoAudioSpk
        Me.Button34.Location = New System.Drawing.Point(190, 31)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(36, 36)
        Me.Button34.TabIndex = 1963
        Me.ToolTip1.SetToolTip(Me.Button34, ".אפשר או בטל השמעת מחיר השיטה")
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button27.ForeColor = System.Drawing.Color.Black
        Me.Button27.Location = New System.Drawing.Point(149, 119)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(40, 23)
        Me.Button27.TabIndex = 1966
        Me.Button27.Text = "ייבוא"
        Me.ToolTip1.SetToolTip(Me.Button27, "ייבוא תוכנית מכל מדיה" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "פנימית או חיצונית כגון" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".דיסק,דיסקט,דיס" & _
                "ק מפתח" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "נועד בעיקר כדי לקבל" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "לתוכנה תוכניות שלקוחות" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "הכינו ב" & _
                "אמצעות התוכנה" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".הביתית ")
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Me.Button30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button30.ForeColor = System.Drawing.Color.Black
        Me.Button30.Location = New System.Drawing.Point(9, 119)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(40, 23)
        Me.Button30.TabIndex = 1967
        Me.Button30.Text = "ייצוא"
        Me.ToolTip1.SetToolTip(Me.Button30, "ייצוא תוכנית לכל מדיה" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "פנימית או חיצונית כגון" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".דיסק,דיסקט,די" & _
                "סק מפתח" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "נועד בעיקר לאפשר" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ללקוחות להכין תוכניות" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "באמצעות התוכנה הביתי" & _
                "ת" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".ולהביאה לביצוע בתחנה")
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.Green
        Me.Button21.Location = New System.Drawing.Point(228, 134)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(180, 33)
        Me.Button21.TabIndex = 1969
        Me.Button21.Text = ": טבלאות בטופס לוטו"
        Me.ToolTip1.SetToolTip(Me.Button21, "יציאת התקשורת המוגדרת בתוכנה, ואפשרות" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".לשנותה בהתאם לצורך" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "COM0 - כ" & _
                "די לעבוד ללא תקשורת")
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button19.ForeColor = System.Drawing.Color.Green
        Me.Button19.Location = New System.Drawing.Point(228, 492)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(180, 33)
        Me.Button19.TabIndex = 1961
        Me.Button19.Text = "תנאי שימוש"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(64, 41)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(72, 20)
        Me.TextBox1.TabIndex = 82
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(39, 69)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(112, 13)
        Me.Label1.TabIndex = 83
        Me.Label1.Text = "הזן מחיר בשקלים"
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Green
        Me.Button6.Location = New System.Drawing.Point(141, 33)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(48, 33)
        Me.Button6.TabIndex = 84
        Me.Button6.Text = "אשר"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Green
        Me.Button7.Location = New System.Drawing.Point(9, 33)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(48, 33)
        Me.Button7.TabIndex = 85
        Me.Button7.Text = "בטל"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(50, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(97, 13)
        Me.Label2.TabIndex = 86
        Me.Label2.Text = "! מחיר לא תקין"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("David", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(2, 179)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(100, 20)
        Me.Label27.TabIndex = 88
        Me.Label27.Text = "ON-LINE"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("David", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Red
        Me.Label28.Location = New System.Drawing.Point(14, 179)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(111, 20)
        Me.Label28.TabIndex = 89
        Me.Label28.Text = "OFF-LINE"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(15, 145)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(168, 13)
        Me.Label3.TabIndex = 90
        Me.Label3.Text = "! בחרת לעבוד ללא תקשורת"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Yellow
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(64, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 20)
        Me.Label4.TabIndex = 1965
        Me.Label4.Text = "הסברים"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.Visible = False
        '
        'Button20
        '
        Me.Button20.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button20.ForeColor = System.Drawing.Color.Green
        Me.Button20.Location = New System.Drawing.Point(9, 254)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(180, 33)
        Me.Button20.TabIndex = 1968
        Me.Button20.Text = ": סריקה מהתוכנה"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button22.ForeColor = System.Drawing.Color.Green
        Me.Button22.Location = New System.Drawing.Point(228, 453)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(180, 33)
        Me.Button22.TabIndex = 1970
        Me.Button22.Text = "ייצור טופסי לוטו אקראיים"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button24.ForeColor = System.Drawing.Color.Fuchsia
        Me.Button24.Location = New System.Drawing.Point(9, 531)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(180, 33)
        Me.Button24.TabIndex = 1972
        Me.Button24.Text = "תמיכה מרחוק - גרסה 12"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button23.ForeColor = System.Drawing.Color.Fuchsia
        Me.Button23.Location = New System.Drawing.Point(9, 492)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(180, 33)
        Me.Button23.TabIndex = 1973
        Me.Button23.Text = "תמיכה מהאינטרנט"
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Form12
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(420, 571)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button23)
        Me.Controls.Add(Me.Button24)
        Me.Controls.Add(Me.Button22)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button20)
        Me.Controls.Add(Me.Button30)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button34)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(420, 115)
        Me.Name = "Form12"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "שרות"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button34 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
End Class
