<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form33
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form33))
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label58 = New System.Windows.Forms.Label
        Me.Label89 = New System.Windows.Forms.Label
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label87 = New System.Windows.Forms.Label
        Me.Label86 = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label189 = New System.Windows.Forms.Label
        Me.Label190 = New System.Windows.Forms.Label
        Me.Label191 = New System.Windows.Forms.Label
        Me.Label192 = New System.Windows.Forms.Label
        Me.Label193 = New System.Windows.Forms.Label
        Me.Label194 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label94 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label101 = New System.Windows.Forms.Label
        Me.Label105 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label113 = New System.Windows.Forms.Label
        Me.Label114 = New System.Windows.Forms.Label
        Me.Label115 = New System.Windows.Forms.Label
        Me.Label116 = New System.Windows.Forms.Label
        Me.Label117 = New System.Windows.Forms.Label
        Me.Label118 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.Label127 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label130 = New System.Windows.Forms.Label
        Me.Label131 = New System.Windows.Forms.Label
        Me.Label132 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label136 = New System.Windows.Forms.Label
        Me.Label137 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label144 = New System.Windows.Forms.Label
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label147 = New System.Windows.Forms.Label
        Me.Label148 = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label153 = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.Label157 = New System.Windows.Forms.Label
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label159 = New System.Windows.Forms.Label
        Me.Label160 = New System.Windows.Forms.Label
        Me.Label161 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.Label163 = New System.Windows.Forms.Label
        Me.Label164 = New System.Windows.Forms.Label
        Me.Label165 = New System.Windows.Forms.Label
        Me.Label166 = New System.Windows.Forms.Label
        Me.Label167 = New System.Windows.Forms.Label
        Me.Label168 = New System.Windows.Forms.Label
        Me.Label169 = New System.Windows.Forms.Label
        Me.Label170 = New System.Windows.Forms.Label
        Me.Label171 = New System.Windows.Forms.Label
        Me.Label172 = New System.Windows.Forms.Label
        Me.Label183 = New System.Windows.Forms.Label
        Me.Label184 = New System.Windows.Forms.Label
        Me.Label185 = New System.Windows.Forms.Label
        Me.Label186 = New System.Windows.Forms.Label
        Me.Label187 = New System.Windows.Forms.Label
        Me.Label188 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label203 = New System.Windows.Forms.Label
        Me.Label202 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.CheckboxC121 = New checkboxC
        Me.CheckboxC122 = New checkboxC
        Me.CheckboxC123 = New checkboxC
        Me.CheckboxC124 = New checkboxC
        Me.CheckboxC125 = New checkboxC
        Me.CheckboxC126 = New checkboxC
        Me.CheckboxC127 = New checkboxC
        Me.CheckboxC128 = New checkboxC
        Me.CheckboxC129 = New checkboxC
        Me.CheckboxC130 = New checkboxC
        Me.CheckboxC131 = New checkboxC
        Me.CheckboxC132 = New checkboxC
        Me.CheckboxC109 = New checkboxC
        Me.CheckboxC110 = New checkboxC
        Me.CheckboxC111 = New checkboxC
        Me.CheckboxC112 = New checkboxC
        Me.CheckboxC113 = New checkboxC
        Me.CheckboxC114 = New checkboxC
        Me.CheckboxC115 = New checkboxC
        Me.CheckboxC116 = New checkboxC
        Me.CheckboxC117 = New checkboxC
        Me.CheckboxC118 = New checkboxC
        Me.CheckboxC119 = New checkboxC
        Me.CheckboxC120 = New checkboxC
        Me.CheckboxC97 = New checkboxC
        Me.CheckboxC98 = New checkboxC
        Me.CheckboxC99 = New checkboxC
        Me.CheckboxC100 = New checkboxC
        Me.CheckboxC101 = New checkboxC
        Me.CheckboxC102 = New checkboxC
        Me.CheckboxC103 = New checkboxC
        Me.CheckboxC104 = New checkboxC
        Me.CheckboxC105 = New checkboxC
        Me.CheckboxC106 = New checkboxC
        Me.CheckboxC107 = New checkboxC
        Me.CheckboxC108 = New checkboxC
        Me.CheckboxC85 = New checkboxC
        Me.CheckboxC86 = New checkboxC
        Me.CheckboxC87 = New checkboxC
        Me.CheckboxC88 = New checkboxC
        Me.CheckboxC89 = New checkboxC
        Me.CheckboxC90 = New checkboxC
        Me.CheckboxC91 = New checkboxC
        Me.CheckboxC92 = New checkboxC
        Me.CheckboxC93 = New checkboxC
        Me.CheckboxC94 = New checkboxC
        Me.CheckboxC95 = New checkboxC
        Me.CheckboxC96 = New checkboxC
        Me.CheckboxC73 = New checkboxC
        Me.CheckboxC74 = New checkboxC
        Me.CheckboxC75 = New checkboxC
        Me.CheckboxC76 = New checkboxC
        Me.CheckboxC77 = New checkboxC
        Me.CheckboxC78 = New checkboxC
        Me.CheckboxC79 = New checkboxC
        Me.CheckboxC80 = New checkboxC
        Me.CheckboxC81 = New checkboxC
        Me.CheckboxC82 = New checkboxC
        Me.CheckboxC83 = New checkboxC
        Me.CheckboxC84 = New checkboxC
        Me.CheckboxC61 = New checkboxC
        Me.CheckboxC62 = New checkboxC
        Me.CheckboxC63 = New checkboxC
        Me.CheckboxC64 = New checkboxC
        Me.CheckboxC65 = New checkboxC
        Me.CheckboxC66 = New checkboxC
        Me.CheckboxC67 = New checkboxC
        Me.CheckboxC68 = New checkboxC
        Me.CheckboxC69 = New checkboxC
        Me.CheckboxC70 = New checkboxC
        Me.CheckboxC71 = New checkboxC
        Me.CheckboxC72 = New checkboxC
        Me.CheckboxC49 = New checkboxC
        Me.CheckboxC50 = New checkboxC
        Me.CheckboxC51 = New checkboxC
        Me.CheckboxC52 = New checkboxC
        Me.CheckboxC53 = New checkboxC
        Me.CheckboxC54 = New checkboxC
        Me.CheckboxC55 = New checkboxC
        Me.CheckboxC56 = New checkboxC
        Me.CheckboxC57 = New checkboxC
        Me.CheckboxC58 = New checkboxC
        Me.CheckboxC59 = New checkboxC
        Me.CheckboxC60 = New checkboxC
        Me.CheckboxC37 = New checkboxC
        Me.CheckboxC38 = New checkboxC
        Me.CheckboxC39 = New checkboxC
        Me.CheckboxC40 = New checkboxC
        Me.CheckboxC41 = New checkboxC
        Me.CheckboxC42 = New checkboxC
        Me.CheckboxC43 = New checkboxC
        Me.CheckboxC44 = New checkboxC
        Me.CheckboxC45 = New checkboxC
        Me.CheckboxC46 = New checkboxC
        Me.CheckboxC47 = New checkboxC
        Me.CheckboxC48 = New checkboxC
        Me.CheckboxC25 = New checkboxC
        Me.CheckboxC26 = New checkboxC
        Me.CheckboxC27 = New checkboxC
        Me.CheckboxC28 = New checkboxC
        Me.CheckboxC29 = New checkboxC
        Me.CheckboxC30 = New checkboxC
        Me.CheckboxC31 = New checkboxC
        Me.CheckboxC32 = New checkboxC
        Me.CheckboxC33 = New checkboxC
        Me.CheckboxC34 = New checkboxC
        Me.CheckboxC35 = New checkboxC
        Me.CheckboxC36 = New checkboxC
        Me.CheckboxC13 = New checkboxC
        Me.CheckboxC14 = New checkboxC
        Me.CheckboxC15 = New checkboxC
        Me.CheckboxC16 = New checkboxC
        Me.CheckboxC17 = New checkboxC
        Me.CheckboxC18 = New checkboxC
        Me.CheckboxC19 = New checkboxC
        Me.CheckboxC20 = New checkboxC
        Me.CheckboxC21 = New checkboxC
        Me.CheckboxC22 = New checkboxC
        Me.CheckboxC23 = New checkboxC
        Me.CheckboxC24 = New checkboxC
        Me.CheckboxC12 = New checkboxC
        Me.CheckboxC11 = New checkboxC
        Me.CheckboxC10 = New checkboxC
        Me.CheckboxC9 = New checkboxC
        Me.CheckboxC8 = New checkboxC
        Me.CheckboxC7 = New checkboxC
        Me.CheckboxC6 = New checkboxC
        Me.CheckboxC5 = New checkboxC
        Me.CheckboxC4 = New checkboxC
        Me.CheckboxC3 = New checkboxC
        Me.CheckboxC2 = New checkboxC
        Me.CheckboxC1 = New checkboxC
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Blue
        Me.Button8.Location = New System.Drawing.Point(142, 5)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(115, 25)
        Me.Button8.TabIndex = 2370
        Me.Button8.Text = "הערות/הסברים"
        Me.ToolTip1.SetToolTip(Me.Button8, "ניתן לספח לתוכנית הערות והסברים, או לקרוא" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "הערות והסברים שסופחו לת" & _
                "וכנית, כמו למשל" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".הסכם בדבר שותפות של מספר חברים בתוכנית")
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Red
        Me.Button4.Location = New System.Drawing.Point(423, 5)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(60, 25)
        Me.Button4.TabIndex = 2367
        Me.Button4.Text = "נקה"
        Me.ToolTip1.SetToolTip(Me.Button4, ".נקה את כל הסימונים לשם מילוי מחדש")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Blue
        Me.Label58.Location = New System.Drawing.Point(515, 74)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(14, 13)
        Me.Label58.TabIndex = 2352
        Me.Label58.Text = "5"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Blue
        Me.Label89.Location = New System.Drawing.Point(233, 254)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(14, 13)
        Me.Label89.TabIndex = 2347
        Me.Label89.Text = "9"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Blue
        Me.Label88.Location = New System.Drawing.Point(233, 234)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(14, 13)
        Me.Label88.TabIndex = 2346
        Me.Label88.Text = "8"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Blue
        Me.Label87.Location = New System.Drawing.Point(233, 214)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(14, 13)
        Me.Label87.TabIndex = 2345
        Me.Label87.Text = "7"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Blue
        Me.Label86.Location = New System.Drawing.Point(233, 194)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(14, 13)
        Me.Label86.TabIndex = 2344
        Me.Label86.Text = "6"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Blue
        Me.Label85.Location = New System.Drawing.Point(233, 174)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(14, 13)
        Me.Label85.TabIndex = 2343
        Me.Label85.Text = "5"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Blue
        Me.Label84.Location = New System.Drawing.Point(233, 154)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(14, 13)
        Me.Label84.TabIndex = 2342
        Me.Label84.Text = "4"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Blue
        Me.Label83.Location = New System.Drawing.Point(233, 134)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(14, 13)
        Me.Label83.TabIndex = 2341
        Me.Label83.Text = "3"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Blue
        Me.Label82.Location = New System.Drawing.Point(233, 114)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(14, 13)
        Me.Label82.TabIndex = 2340
        Me.Label82.Text = "2"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Blue
        Me.Label81.Location = New System.Drawing.Point(233, 74)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(14, 13)
        Me.Label81.TabIndex = 2339
        Me.Label81.Text = "0"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Blue
        Me.Label80.Location = New System.Drawing.Point(233, 94)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(14, 13)
        Me.Label80.TabIndex = 2338
        Me.Label80.Text = "1"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Black
        Me.Button3.Location = New System.Drawing.Point(83, 6)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(53, 23)
        Me.Button3.TabIndex = 2300
        Me.Button3.Text = "בדיקה"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Yellow
        Me.Button2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(271, 5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(146, 25)
        Me.Button2.TabIndex = 2299
        Me.Button2.Text = "רענן"
        Me.ToolTip1.SetToolTip(Me.Button2, "רענן את התוכנית לאחר מילוי/תיקון/שינוי")
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(12, 467)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(624, 67)
        Me.Label1.TabIndex = 2277
        Me.Label1.Text = "הערה"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(491, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(60, 25)
        Me.Button1.TabIndex = 2276
        Me.Button1.Text = "בטל"
        Me.ToolTip1.SetToolTip(Me.Button1, "בטל את התוכנית")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Blue
        Me.Label40.Location = New System.Drawing.Point(420, 234)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(21, 13)
        Me.Label40.TabIndex = 2200
        Me.Label40.Text = "19"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Blue
        Me.Label42.Location = New System.Drawing.Point(420, 253)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(21, 13)
        Me.Label42.TabIndex = 2198
        Me.Label42.Text = "20"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Blue
        Me.Label37.Location = New System.Drawing.Point(420, 174)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(21, 13)
        Me.Label37.TabIndex = 2176
        Me.Label37.Text = "16"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Blue
        Me.Label38.Location = New System.Drawing.Point(420, 214)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(21, 13)
        Me.Label38.TabIndex = 2175
        Me.Label38.Text = "18"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Blue
        Me.Label39.Location = New System.Drawing.Point(420, 194)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(21, 13)
        Me.Label39.TabIndex = 2174
        Me.Label39.Text = "17"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Blue
        Me.Label34.Location = New System.Drawing.Point(420, 114)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(21, 13)
        Me.Label34.TabIndex = 2152
        Me.Label34.Text = "13"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Blue
        Me.Label35.Location = New System.Drawing.Point(420, 154)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(21, 13)
        Me.Label35.TabIndex = 2151
        Me.Label35.Text = "15"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Blue
        Me.Label36.Location = New System.Drawing.Point(420, 134)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(21, 13)
        Me.Label36.TabIndex = 2150
        Me.Label36.Text = "14"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Blue
        Me.Label31.Location = New System.Drawing.Point(471, 254)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(21, 13)
        Me.Label31.TabIndex = 2128
        Me.Label31.Text = "10"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Blue
        Me.Label32.Location = New System.Drawing.Point(420, 94)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(21, 13)
        Me.Label32.TabIndex = 2127
        Me.Label32.Text = "12"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Blue
        Me.Label33.Location = New System.Drawing.Point(420, 74)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(21, 13)
        Me.Label33.TabIndex = 2126
        Me.Label33.Text = "11"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Blue
        Me.Label28.Location = New System.Drawing.Point(471, 194)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(14, 13)
        Me.Label28.TabIndex = 2104
        Me.Label28.Text = "7"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Blue
        Me.Label29.Location = New System.Drawing.Point(471, 234)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(14, 13)
        Me.Label29.TabIndex = 2103
        Me.Label29.Text = "9"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Blue
        Me.Label30.Location = New System.Drawing.Point(471, 214)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(14, 13)
        Me.Label30.TabIndex = 2102
        Me.Label30.Text = "8"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Blue
        Me.Label25.Location = New System.Drawing.Point(471, 134)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(14, 13)
        Me.Label25.TabIndex = 2080
        Me.Label25.Text = "4"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Blue
        Me.Label26.Location = New System.Drawing.Point(471, 174)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(14, 13)
        Me.Label26.TabIndex = 2079
        Me.Label26.Text = "6"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Blue
        Me.Label27.Location = New System.Drawing.Point(471, 154)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(14, 13)
        Me.Label27.TabIndex = 2078
        Me.Label27.Text = "5"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label189
        '
        Me.Label189.Font = New System.Drawing.Font("Arial", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label189.ForeColor = System.Drawing.Color.Blue
        Me.Label189.Location = New System.Drawing.Point(424, 46)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(66, 25)
        Me.Label189.TabIndex = 2458
        Me.Label189.Text = "מחזור"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label190
        '
        Me.Label190.Font = New System.Drawing.Font("Arial", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label190.ForeColor = System.Drawing.Color.Blue
        Me.Label190.Location = New System.Drawing.Point(279, 48)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(80, 25)
        Me.Label190.TabIndex = 2459
        Me.Label190.Text = "משחק 1"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label190, resources.GetString("Label190.ToolTip"))
        '
        'Label191
        '
        Me.Label191.Font = New System.Drawing.Font("Arial", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label191.ForeColor = System.Drawing.Color.Blue
        Me.Label191.Location = New System.Drawing.Point(177, 46)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(80, 25)
        Me.Label191.TabIndex = 2460
        Me.Label191.Text = "משחק 2"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label192
        '
        Me.Label192.Font = New System.Drawing.Font("Arial", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label192.ForeColor = System.Drawing.Color.Blue
        Me.Label192.Location = New System.Drawing.Point(79, 46)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(80, 25)
        Me.Label192.TabIndex = 2461
        Me.Label192.Text = "משחק 3"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label193
        '
        Me.Label193.Font = New System.Drawing.Font("Arial", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label193.ForeColor = System.Drawing.Color.Blue
        Me.Label193.Location = New System.Drawing.Point(-2, 46)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(80, 25)
        Me.Label193.TabIndex = 2462
        Me.Label193.Text = "משחק 4"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label193.Visible = False
        '
        'Label194
        '
        Me.Label194.Font = New System.Drawing.Font("Arial", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label194.ForeColor = System.Drawing.Color.Blue
        Me.Label194.Location = New System.Drawing.Point(500, 46)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(66, 25)
        Me.Label194.TabIndex = 2463
        Me.Label194.Text = "מחיר"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Blue
        Me.Label22.Location = New System.Drawing.Point(471, 74)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(14, 13)
        Me.Label22.TabIndex = 2056
        Me.Label22.Text = "1"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Blue
        Me.Label23.Location = New System.Drawing.Point(471, 114)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(14, 13)
        Me.Label23.TabIndex = 2055
        Me.Label23.Text = "3"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Blue
        Me.Label24.Location = New System.Drawing.Point(471, 94)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(14, 13)
        Me.Label24.TabIndex = 2054
        Me.Label24.Text = "2"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Blue
        Me.Label79.Location = New System.Drawing.Point(288, 254)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(14, 13)
        Me.Label79.TabIndex = 2381
        Me.Label79.Text = "9"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Blue
        Me.Label94.Location = New System.Drawing.Point(288, 234)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(14, 13)
        Me.Label94.TabIndex = 2380
        Me.Label94.Text = "8"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Blue
        Me.Label95.Location = New System.Drawing.Point(288, 214)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(14, 13)
        Me.Label95.TabIndex = 2379
        Me.Label95.Text = "7"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Blue
        Me.Label100.Location = New System.Drawing.Point(288, 194)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(14, 13)
        Me.Label100.TabIndex = 2378
        Me.Label100.Text = "6"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Blue
        Me.Label101.Location = New System.Drawing.Point(288, 174)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(14, 13)
        Me.Label101.TabIndex = 2377
        Me.Label101.Text = "5"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Blue
        Me.Label105.Location = New System.Drawing.Point(288, 154)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(14, 13)
        Me.Label105.TabIndex = 2376
        Me.Label105.Text = "4"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Blue
        Me.Label106.Location = New System.Drawing.Point(288, 134)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(14, 13)
        Me.Label106.TabIndex = 2375
        Me.Label106.Text = "3"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Blue
        Me.Label110.Location = New System.Drawing.Point(288, 114)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(14, 13)
        Me.Label110.TabIndex = 2374
        Me.Label110.Text = "2"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.Blue
        Me.Label111.Location = New System.Drawing.Point(288, 74)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(14, 13)
        Me.Label111.TabIndex = 2373
        Me.Label111.Text = "0"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Blue
        Me.Label112.Location = New System.Drawing.Point(288, 94)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(14, 13)
        Me.Label112.TabIndex = 2372
        Me.Label112.Text = "1"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.Blue
        Me.Label113.Location = New System.Drawing.Point(333, 253)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(14, 13)
        Me.Label113.TabIndex = 2391
        Me.Label113.Text = "9"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.Blue
        Me.Label114.Location = New System.Drawing.Point(333, 234)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(14, 13)
        Me.Label114.TabIndex = 2390
        Me.Label114.Text = "8"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.Blue
        Me.Label115.Location = New System.Drawing.Point(333, 214)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(14, 13)
        Me.Label115.TabIndex = 2389
        Me.Label115.Text = "7"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.Blue
        Me.Label116.Location = New System.Drawing.Point(333, 194)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(14, 13)
        Me.Label116.TabIndex = 2388
        Me.Label116.Text = "6"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.Blue
        Me.Label117.Location = New System.Drawing.Point(333, 174)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(14, 13)
        Me.Label117.TabIndex = 2387
        Me.Label117.Text = "5"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Blue
        Me.Label118.Location = New System.Drawing.Point(333, 154)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(14, 13)
        Me.Label118.TabIndex = 2386
        Me.Label118.Text = "4"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Blue
        Me.Label119.Location = New System.Drawing.Point(333, 134)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(14, 13)
        Me.Label119.TabIndex = 2385
        Me.Label119.Text = "3"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.Blue
        Me.Label120.Location = New System.Drawing.Point(333, 113)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(14, 13)
        Me.Label120.TabIndex = 2384
        Me.Label120.Text = "2"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.Blue
        Me.Label121.Location = New System.Drawing.Point(333, 74)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(14, 13)
        Me.Label121.TabIndex = 2383
        Me.Label121.Text = "0"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.Blue
        Me.Label122.Location = New System.Drawing.Point(333, 94)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(14, 13)
        Me.Label122.TabIndex = 2382
        Me.Label122.Text = "1"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.Blue
        Me.Label123.Location = New System.Drawing.Point(188, 254)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(14, 13)
        Me.Label123.TabIndex = 2401
        Me.Label123.Text = "9"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.Blue
        Me.Label124.Location = New System.Drawing.Point(188, 234)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(14, 13)
        Me.Label124.TabIndex = 2400
        Me.Label124.Text = "8"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.Blue
        Me.Label125.Location = New System.Drawing.Point(188, 214)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(14, 13)
        Me.Label125.TabIndex = 2399
        Me.Label125.Text = "7"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.Blue
        Me.Label126.Location = New System.Drawing.Point(188, 194)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(14, 13)
        Me.Label126.TabIndex = 2398
        Me.Label126.Text = "6"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.Blue
        Me.Label127.Location = New System.Drawing.Point(188, 174)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(14, 13)
        Me.Label127.TabIndex = 2397
        Me.Label127.Text = "5"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.Blue
        Me.Label128.Location = New System.Drawing.Point(188, 154)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(14, 13)
        Me.Label128.TabIndex = 2396
        Me.Label128.Text = "4"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.Blue
        Me.Label129.Location = New System.Drawing.Point(188, 134)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(14, 13)
        Me.Label129.TabIndex = 2395
        Me.Label129.Text = "3"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.Blue
        Me.Label130.Location = New System.Drawing.Point(188, 114)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(14, 13)
        Me.Label130.TabIndex = 2394
        Me.Label130.Text = "2"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.Blue
        Me.Label131.Location = New System.Drawing.Point(188, 74)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(14, 13)
        Me.Label131.TabIndex = 2393
        Me.Label131.Text = "0"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.Blue
        Me.Label132.Location = New System.Drawing.Point(188, 94)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(14, 13)
        Me.Label132.TabIndex = 2392
        Me.Label132.Text = "1"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.Blue
        Me.Label133.Location = New System.Drawing.Point(133, 254)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(14, 13)
        Me.Label133.TabIndex = 2411
        Me.Label133.Text = "9"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.Blue
        Me.Label134.Location = New System.Drawing.Point(133, 234)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(14, 13)
        Me.Label134.TabIndex = 2410
        Me.Label134.Text = "8"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.Blue
        Me.Label135.Location = New System.Drawing.Point(133, 214)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(14, 13)
        Me.Label135.TabIndex = 2409
        Me.Label135.Text = "7"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.Blue
        Me.Label136.Location = New System.Drawing.Point(133, 194)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(14, 13)
        Me.Label136.TabIndex = 2408
        Me.Label136.Text = "6"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.Blue
        Me.Label137.Location = New System.Drawing.Point(133, 174)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(14, 13)
        Me.Label137.TabIndex = 2407
        Me.Label137.Text = "5"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label138.ForeColor = System.Drawing.Color.Blue
        Me.Label138.Location = New System.Drawing.Point(133, 154)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(14, 13)
        Me.Label138.TabIndex = 2406
        Me.Label138.Text = "4"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.Blue
        Me.Label139.Location = New System.Drawing.Point(133, 134)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(14, 13)
        Me.Label139.TabIndex = 2405
        Me.Label139.Text = "3"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.Blue
        Me.Label140.Location = New System.Drawing.Point(133, 114)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(14, 13)
        Me.Label140.TabIndex = 2404
        Me.Label140.Text = "2"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label141.ForeColor = System.Drawing.Color.Blue
        Me.Label141.Location = New System.Drawing.Point(133, 74)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(14, 13)
        Me.Label141.TabIndex = 2403
        Me.Label141.Text = "0"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label142.ForeColor = System.Drawing.Color.Blue
        Me.Label142.Location = New System.Drawing.Point(133, 94)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(14, 13)
        Me.Label142.TabIndex = 2402
        Me.Label142.Text = "1"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label143.ForeColor = System.Drawing.Color.Blue
        Me.Label143.Location = New System.Drawing.Point(88, 254)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(14, 13)
        Me.Label143.TabIndex = 2421
        Me.Label143.Text = "9"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.Blue
        Me.Label144.Location = New System.Drawing.Point(88, 234)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(14, 13)
        Me.Label144.TabIndex = 2420
        Me.Label144.Text = "8"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.Blue
        Me.Label145.Location = New System.Drawing.Point(88, 215)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(14, 13)
        Me.Label145.TabIndex = 2419
        Me.Label145.Text = "7"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.Blue
        Me.Label146.Location = New System.Drawing.Point(88, 194)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(14, 13)
        Me.Label146.TabIndex = 2418
        Me.Label146.Text = "6"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.Blue
        Me.Label147.Location = New System.Drawing.Point(88, 174)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(14, 13)
        Me.Label147.TabIndex = 2417
        Me.Label147.Text = "5"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.Blue
        Me.Label148.Location = New System.Drawing.Point(88, 154)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(14, 13)
        Me.Label148.TabIndex = 2416
        Me.Label148.Text = "4"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.Blue
        Me.Label149.Location = New System.Drawing.Point(88, 134)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(14, 13)
        Me.Label149.TabIndex = 2415
        Me.Label149.Text = "3"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.Blue
        Me.Label150.Location = New System.Drawing.Point(88, 114)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(14, 13)
        Me.Label150.TabIndex = 2414
        Me.Label150.Text = "2"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.Blue
        Me.Label151.Location = New System.Drawing.Point(88, 74)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(14, 13)
        Me.Label151.TabIndex = 2413
        Me.Label151.Text = "0"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label152.ForeColor = System.Drawing.Color.Blue
        Me.Label152.Location = New System.Drawing.Point(88, 94)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(14, 13)
        Me.Label152.TabIndex = 2412
        Me.Label152.Text = "1"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.Blue
        Me.Label153.Location = New System.Drawing.Point(49, 254)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(14, 13)
        Me.Label153.TabIndex = 2431
        Me.Label153.Text = "9"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label153.Visible = False
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label154.ForeColor = System.Drawing.Color.Blue
        Me.Label154.Location = New System.Drawing.Point(49, 234)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(14, 13)
        Me.Label154.TabIndex = 2430
        Me.Label154.Text = "8"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label154.Visible = False
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label155.ForeColor = System.Drawing.Color.Blue
        Me.Label155.Location = New System.Drawing.Point(49, 214)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(14, 13)
        Me.Label155.TabIndex = 2429
        Me.Label155.Text = "7"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label155.Visible = False
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.Blue
        Me.Label156.Location = New System.Drawing.Point(49, 194)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(14, 13)
        Me.Label156.TabIndex = 2428
        Me.Label156.Text = "6"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label156.Visible = False
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label157.ForeColor = System.Drawing.Color.Blue
        Me.Label157.Location = New System.Drawing.Point(49, 174)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(14, 13)
        Me.Label157.TabIndex = 2427
        Me.Label157.Text = "5"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label157.Visible = False
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label158.ForeColor = System.Drawing.Color.Blue
        Me.Label158.Location = New System.Drawing.Point(49, 154)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(14, 13)
        Me.Label158.TabIndex = 2426
        Me.Label158.Text = "4"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label158.Visible = False
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label159.ForeColor = System.Drawing.Color.Blue
        Me.Label159.Location = New System.Drawing.Point(49, 134)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(14, 13)
        Me.Label159.TabIndex = 2425
        Me.Label159.Text = "3"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label159.Visible = False
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label160.ForeColor = System.Drawing.Color.Blue
        Me.Label160.Location = New System.Drawing.Point(49, 114)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(14, 13)
        Me.Label160.TabIndex = 2424
        Me.Label160.Text = "2"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label160.Visible = False
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label161.ForeColor = System.Drawing.Color.Blue
        Me.Label161.Location = New System.Drawing.Point(49, 74)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(14, 13)
        Me.Label161.TabIndex = 2423
        Me.Label161.Text = "0"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label161.Visible = False
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label162.ForeColor = System.Drawing.Color.Blue
        Me.Label162.Location = New System.Drawing.Point(49, 94)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(14, 13)
        Me.Label162.TabIndex = 2422
        Me.Label162.Text = "1"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label162.Visible = False
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label163.ForeColor = System.Drawing.Color.Blue
        Me.Label163.Location = New System.Drawing.Point(3, 254)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(14, 13)
        Me.Label163.TabIndex = 2441
        Me.Label163.Text = "9"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label163.Visible = False
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label164.ForeColor = System.Drawing.Color.Blue
        Me.Label164.Location = New System.Drawing.Point(3, 234)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(14, 13)
        Me.Label164.TabIndex = 2440
        Me.Label164.Text = "8"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label164.Visible = False
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label165.ForeColor = System.Drawing.Color.Blue
        Me.Label165.Location = New System.Drawing.Point(3, 214)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(14, 13)
        Me.Label165.TabIndex = 2439
        Me.Label165.Text = "7"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label165.Visible = False
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.Blue
        Me.Label166.Location = New System.Drawing.Point(3, 194)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(14, 13)
        Me.Label166.TabIndex = 2438
        Me.Label166.Text = "6"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label166.Visible = False
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label167.ForeColor = System.Drawing.Color.Blue
        Me.Label167.Location = New System.Drawing.Point(3, 174)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(14, 13)
        Me.Label167.TabIndex = 2437
        Me.Label167.Text = "5"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label167.Visible = False
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label168.ForeColor = System.Drawing.Color.Blue
        Me.Label168.Location = New System.Drawing.Point(3, 154)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(14, 13)
        Me.Label168.TabIndex = 2436
        Me.Label168.Text = "4"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label168.Visible = False
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label169.ForeColor = System.Drawing.Color.Blue
        Me.Label169.Location = New System.Drawing.Point(3, 134)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(14, 13)
        Me.Label169.TabIndex = 2435
        Me.Label169.Text = "3"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label169.Visible = False
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.Blue
        Me.Label170.Location = New System.Drawing.Point(3, 114)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(14, 13)
        Me.Label170.TabIndex = 2434
        Me.Label170.Text = "2"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label170.Visible = False
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label171.ForeColor = System.Drawing.Color.Blue
        Me.Label171.Location = New System.Drawing.Point(3, 74)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(14, 13)
        Me.Label171.TabIndex = 2433
        Me.Label171.Text = "0"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label171.Visible = False
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.Blue
        Me.Label172.Location = New System.Drawing.Point(3, 94)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(14, 13)
        Me.Label172.TabIndex = 2432
        Me.Label172.Text = "1"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label172.Visible = False
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label183.ForeColor = System.Drawing.Color.Blue
        Me.Label183.Location = New System.Drawing.Point(508, 94)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(21, 13)
        Me.Label183.TabIndex = 2452
        Me.Label183.Text = "10"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label184.ForeColor = System.Drawing.Color.Blue
        Me.Label184.Location = New System.Drawing.Point(508, 114)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(21, 13)
        Me.Label184.TabIndex = 2453
        Me.Label184.Text = "20"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label185.ForeColor = System.Drawing.Color.Blue
        Me.Label185.Location = New System.Drawing.Point(508, 134)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(21, 13)
        Me.Label185.TabIndex = 2454
        Me.Label185.Text = "30"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label186.ForeColor = System.Drawing.Color.Blue
        Me.Label186.Location = New System.Drawing.Point(501, 174)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(28, 13)
        Me.Label186.TabIndex = 2455
        Me.Label186.Text = "100"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label187.ForeColor = System.Drawing.Color.Blue
        Me.Label187.Location = New System.Drawing.Point(501, 194)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(28, 13)
        Me.Label187.TabIndex = 2456
        Me.Label187.Text = "200"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label188.ForeColor = System.Drawing.Color.Blue
        Me.Label188.Location = New System.Drawing.Point(501, 214)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(28, 13)
        Me.Label188.TabIndex = 2457
        Me.Label188.Text = "500"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.Yellow
        Me.Label93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label93.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Location = New System.Drawing.Point(19, 5)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(58, 20)
        Me.Label93.TabIndex = 2465
        Me.Label93.Text = "הסברים"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label93.Visible = False
        '
        'ToolTip1
        '
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label203.ForeColor = System.Drawing.Color.Green
        Me.Label203.Location = New System.Drawing.Point(420, 422)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(125, 16)
        Me.Label203.TabIndex = 3074
        Me.Label203.Text = "שידור ללא טוטוקלאב-"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label203, "יש לסמן כאשר מעוניינים לקבל את טופסי השיטה" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".ללא פרטים, למרות שהפרטים מופיעים" & _
                " במערכת")
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label202.ForeColor = System.Drawing.Color.Green
        Me.Label202.Location = New System.Drawing.Point(485, 375)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(91, 16)
        Me.Label202.TabIndex = 3073
        Me.Label202.Text = "טוטוקלאב/לקוח"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label202, resources.GetString("Label202.ToolTip"))
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Blue
        Me.Label3.Location = New System.Drawing.Point(460, 285)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 28)
        Me.Label3.TabIndex = 3845
        Me.Label3.Text = ":תנאי"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label3, resources.GetString("Label3.ToolTip"))
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Blue
        Me.Label7.Location = New System.Drawing.Point(75, 423)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(270, 19)
        Me.Label7.TabIndex = 3849
        Me.Label7.Text = "מ=מחק, ב=בית, ח=חוץ, ע=עדיפות לתנאי"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label7, "יש לסמן כאשר מעוניינים לקבל את טופסי השיטה" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".ללא פרטים, למרות שהפרטים מופיעים" & _
                " במערכת")
        '
        'DataGridView1
        '
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.WhiteSmoke
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(59, 275)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DataGridView1.Size = New System.Drawing.Size(300, 145)
        Me.DataGridView1.TabIndex = 2598
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(265, 54)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(5, 365)
        Me.Label48.TabIndex = 3071
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(165, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(5, 365)
        Me.Label2.TabIndex = 3072
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(491, 394)
        Me.TextBox1.MaxLength = 9
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(78, 25)
        Me.TextBox1.TabIndex = 3075
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Blue
        Me.Label4.Location = New System.Drawing.Point(409, 280)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(14, 13)
        Me.Label4.TabIndex = 3848
        Me.Label4.Text = "1"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(449, 280)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(14, 13)
        Me.Label5.TabIndex = 3847
        Me.Label5.Text = "3"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Blue
        Me.Label6.Location = New System.Drawing.Point(429, 280)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(14, 13)
        Me.Label6.TabIndex = 3846
        Me.Label6.Text = "2"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Blue
        Me.Label8.Location = New System.Drawing.Point(389, 280)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(14, 13)
        Me.Label8.TabIndex = 3850
        Me.Label8.Text = "0"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(508, 154)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(21, 13)
        Me.Label9.TabIndex = 3851
        Me.Label9.Text = "50"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckboxC121
        '
        Me.CheckboxC121.AutoSize = True
        Me.CheckboxC121.Location = New System.Drawing.Point(17, 74)
        Me.CheckboxC121.Name = "CheckboxC121"
        Me.CheckboxC121.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC121.TabIndex = 2597
        Me.CheckboxC121.UseVisualStyleBackColor = True
        Me.CheckboxC121.Visible = False
        '
        'CheckboxC122
        '
        Me.CheckboxC122.AutoSize = True
        Me.CheckboxC122.Location = New System.Drawing.Point(37, 74)
        Me.CheckboxC122.Name = "CheckboxC122"
        Me.CheckboxC122.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC122.TabIndex = 2596
        Me.CheckboxC122.UseVisualStyleBackColor = True
        Me.CheckboxC122.Visible = False
        '
        'CheckboxC123
        '
        Me.CheckboxC123.AutoSize = True
        Me.CheckboxC123.Location = New System.Drawing.Point(102, 74)
        Me.CheckboxC123.Name = "CheckboxC123"
        Me.CheckboxC123.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC123.TabIndex = 2595
        Me.CheckboxC123.UseVisualStyleBackColor = True
        '
        'CheckboxC124
        '
        Me.CheckboxC124.AutoSize = True
        Me.CheckboxC124.Location = New System.Drawing.Point(122, 74)
        Me.CheckboxC124.Name = "CheckboxC124"
        Me.CheckboxC124.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC124.TabIndex = 2594
        Me.CheckboxC124.UseVisualStyleBackColor = True
        '
        'CheckboxC125
        '
        Me.CheckboxC125.AutoSize = True
        Me.CheckboxC125.Location = New System.Drawing.Point(201, 74)
        Me.CheckboxC125.Name = "CheckboxC125"
        Me.CheckboxC125.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC125.TabIndex = 2593
        Me.CheckboxC125.UseVisualStyleBackColor = True
        '
        'CheckboxC126
        '
        Me.CheckboxC126.AutoSize = True
        Me.CheckboxC126.Location = New System.Drawing.Point(221, 74)
        Me.CheckboxC126.Name = "CheckboxC126"
        Me.CheckboxC126.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC126.TabIndex = 2592
        Me.CheckboxC126.UseVisualStyleBackColor = True
        '
        'CheckboxC127
        '
        Me.CheckboxC127.AutoSize = True
        Me.CheckboxC127.Location = New System.Drawing.Point(301, 74)
        Me.CheckboxC127.Name = "CheckboxC127"
        Me.CheckboxC127.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC127.TabIndex = 2591
        Me.CheckboxC127.UseVisualStyleBackColor = True
        '
        'CheckboxC128
        '
        Me.CheckboxC128.AutoSize = True
        Me.CheckboxC128.Location = New System.Drawing.Point(321, 74)
        Me.CheckboxC128.Name = "CheckboxC128"
        Me.CheckboxC128.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC128.TabIndex = 2590
        Me.CheckboxC128.UseVisualStyleBackColor = True
        '
        'CheckboxC129
        '
        Me.CheckboxC129.AutoSize = True
        Me.CheckboxC129.Location = New System.Drawing.Point(439, 74)
        Me.CheckboxC129.Name = "CheckboxC129"
        Me.CheckboxC129.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC129.TabIndex = 2589
        Me.CheckboxC129.UseVisualStyleBackColor = True
        '
        'CheckboxC130
        '
        Me.CheckboxC130.AutoSize = True
        Me.CheckboxC130.Location = New System.Drawing.Point(459, 74)
        Me.CheckboxC130.Name = "CheckboxC130"
        Me.CheckboxC130.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC130.TabIndex = 2588
        Me.CheckboxC130.UseVisualStyleBackColor = True
        '
        'CheckboxC131
        '
        Me.CheckboxC131.AutoSize = True
        Me.CheckboxC131.Location = New System.Drawing.Point(529, 74)
        Me.CheckboxC131.Name = "CheckboxC131"
        Me.CheckboxC131.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC131.TabIndex = 2587
        Me.CheckboxC131.UseVisualStyleBackColor = True
        '
        'CheckboxC132
        '
        Me.CheckboxC132.AutoSize = True
        Me.CheckboxC132.Location = New System.Drawing.Point(549, 74)
        Me.CheckboxC132.Name = "CheckboxC132"
        Me.CheckboxC132.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC132.TabIndex = 2586
        Me.CheckboxC132.UseVisualStyleBackColor = True
        Me.CheckboxC132.Visible = False
        '
        'CheckboxC109
        '
        Me.CheckboxC109.AutoSize = True
        Me.CheckboxC109.Location = New System.Drawing.Point(17, 94)
        Me.CheckboxC109.Name = "CheckboxC109"
        Me.CheckboxC109.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC109.TabIndex = 2585
        Me.CheckboxC109.UseVisualStyleBackColor = True
        Me.CheckboxC109.Visible = False
        '
        'CheckboxC110
        '
        Me.CheckboxC110.AutoSize = True
        Me.CheckboxC110.Location = New System.Drawing.Point(37, 94)
        Me.CheckboxC110.Name = "CheckboxC110"
        Me.CheckboxC110.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC110.TabIndex = 2584
        Me.CheckboxC110.UseVisualStyleBackColor = True
        Me.CheckboxC110.Visible = False
        '
        'CheckboxC111
        '
        Me.CheckboxC111.AutoSize = True
        Me.CheckboxC111.Location = New System.Drawing.Point(102, 94)
        Me.CheckboxC111.Name = "CheckboxC111"
        Me.CheckboxC111.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC111.TabIndex = 2583
        Me.CheckboxC111.UseVisualStyleBackColor = True
        '
        'CheckboxC112
        '
        Me.CheckboxC112.AutoSize = True
        Me.CheckboxC112.Location = New System.Drawing.Point(122, 94)
        Me.CheckboxC112.Name = "CheckboxC112"
        Me.CheckboxC112.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC112.TabIndex = 2582
        Me.CheckboxC112.UseVisualStyleBackColor = True
        '
        'CheckboxC113
        '
        Me.CheckboxC113.AutoSize = True
        Me.CheckboxC113.Location = New System.Drawing.Point(201, 94)
        Me.CheckboxC113.Name = "CheckboxC113"
        Me.CheckboxC113.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC113.TabIndex = 2581
        Me.CheckboxC113.UseVisualStyleBackColor = True
        '
        'CheckboxC114
        '
        Me.CheckboxC114.AutoSize = True
        Me.CheckboxC114.Location = New System.Drawing.Point(221, 94)
        Me.CheckboxC114.Name = "CheckboxC114"
        Me.CheckboxC114.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC114.TabIndex = 2580
        Me.CheckboxC114.UseVisualStyleBackColor = True
        '
        'CheckboxC115
        '
        Me.CheckboxC115.AutoSize = True
        Me.CheckboxC115.Location = New System.Drawing.Point(301, 94)
        Me.CheckboxC115.Name = "CheckboxC115"
        Me.CheckboxC115.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC115.TabIndex = 2579
        Me.CheckboxC115.UseVisualStyleBackColor = True
        '
        'CheckboxC116
        '
        Me.CheckboxC116.AutoSize = True
        Me.CheckboxC116.Location = New System.Drawing.Point(321, 94)
        Me.CheckboxC116.Name = "CheckboxC116"
        Me.CheckboxC116.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC116.TabIndex = 2578
        Me.CheckboxC116.UseVisualStyleBackColor = True
        '
        'CheckboxC117
        '
        Me.CheckboxC117.AutoSize = True
        Me.CheckboxC117.Location = New System.Drawing.Point(439, 94)
        Me.CheckboxC117.Name = "CheckboxC117"
        Me.CheckboxC117.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC117.TabIndex = 2577
        Me.CheckboxC117.UseVisualStyleBackColor = True
        '
        'CheckboxC118
        '
        Me.CheckboxC118.AutoSize = True
        Me.CheckboxC118.Location = New System.Drawing.Point(459, 94)
        Me.CheckboxC118.Name = "CheckboxC118"
        Me.CheckboxC118.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC118.TabIndex = 2576
        Me.CheckboxC118.UseVisualStyleBackColor = True
        '
        'CheckboxC119
        '
        Me.CheckboxC119.AutoSize = True
        Me.CheckboxC119.Location = New System.Drawing.Point(529, 94)
        Me.CheckboxC119.Name = "CheckboxC119"
        Me.CheckboxC119.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC119.TabIndex = 2575
        Me.CheckboxC119.UseVisualStyleBackColor = True
        '
        'CheckboxC120
        '
        Me.CheckboxC120.AutoSize = True
        Me.CheckboxC120.Location = New System.Drawing.Point(549, 94)
        Me.CheckboxC120.Name = "CheckboxC120"
        Me.CheckboxC120.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC120.TabIndex = 2574
        Me.CheckboxC120.UseVisualStyleBackColor = True
        Me.CheckboxC120.Visible = False
        '
        'CheckboxC97
        '
        Me.CheckboxC97.AutoSize = True
        Me.CheckboxC97.Location = New System.Drawing.Point(17, 114)
        Me.CheckboxC97.Name = "CheckboxC97"
        Me.CheckboxC97.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC97.TabIndex = 2573
        Me.CheckboxC97.UseVisualStyleBackColor = True
        Me.CheckboxC97.Visible = False
        '
        'CheckboxC98
        '
        Me.CheckboxC98.AutoSize = True
        Me.CheckboxC98.Location = New System.Drawing.Point(37, 114)
        Me.CheckboxC98.Name = "CheckboxC98"
        Me.CheckboxC98.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC98.TabIndex = 2572
        Me.CheckboxC98.UseVisualStyleBackColor = True
        Me.CheckboxC98.Visible = False
        '
        'CheckboxC99
        '
        Me.CheckboxC99.AutoSize = True
        Me.CheckboxC99.Location = New System.Drawing.Point(102, 114)
        Me.CheckboxC99.Name = "CheckboxC99"
        Me.CheckboxC99.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC99.TabIndex = 2571
        Me.CheckboxC99.UseVisualStyleBackColor = True
        '
        'CheckboxC100
        '
        Me.CheckboxC100.AutoSize = True
        Me.CheckboxC100.Location = New System.Drawing.Point(122, 114)
        Me.CheckboxC100.Name = "CheckboxC100"
        Me.CheckboxC100.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC100.TabIndex = 2570
        Me.CheckboxC100.UseVisualStyleBackColor = True
        '
        'CheckboxC101
        '
        Me.CheckboxC101.AutoSize = True
        Me.CheckboxC101.Location = New System.Drawing.Point(201, 114)
        Me.CheckboxC101.Name = "CheckboxC101"
        Me.CheckboxC101.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC101.TabIndex = 2569
        Me.CheckboxC101.UseVisualStyleBackColor = True
        '
        'CheckboxC102
        '
        Me.CheckboxC102.AutoSize = True
        Me.CheckboxC102.Location = New System.Drawing.Point(221, 114)
        Me.CheckboxC102.Name = "CheckboxC102"
        Me.CheckboxC102.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC102.TabIndex = 2568
        Me.CheckboxC102.UseVisualStyleBackColor = True
        '
        'CheckboxC103
        '
        Me.CheckboxC103.AutoSize = True
        Me.CheckboxC103.Location = New System.Drawing.Point(301, 114)
        Me.CheckboxC103.Name = "CheckboxC103"
        Me.CheckboxC103.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC103.TabIndex = 2567
        Me.CheckboxC103.UseVisualStyleBackColor = True
        '
        'CheckboxC104
        '
        Me.CheckboxC104.AutoSize = True
        Me.CheckboxC104.Location = New System.Drawing.Point(321, 114)
        Me.CheckboxC104.Name = "CheckboxC104"
        Me.CheckboxC104.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC104.TabIndex = 2566
        Me.CheckboxC104.UseVisualStyleBackColor = True
        '
        'CheckboxC105
        '
        Me.CheckboxC105.AutoSize = True
        Me.CheckboxC105.Location = New System.Drawing.Point(439, 114)
        Me.CheckboxC105.Name = "CheckboxC105"
        Me.CheckboxC105.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC105.TabIndex = 2565
        Me.CheckboxC105.UseVisualStyleBackColor = True
        '
        'CheckboxC106
        '
        Me.CheckboxC106.AutoSize = True
        Me.CheckboxC106.Location = New System.Drawing.Point(459, 114)
        Me.CheckboxC106.Name = "CheckboxC106"
        Me.CheckboxC106.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC106.TabIndex = 2564
        Me.CheckboxC106.UseVisualStyleBackColor = True
        '
        'CheckboxC107
        '
        Me.CheckboxC107.AutoSize = True
        Me.CheckboxC107.Location = New System.Drawing.Point(529, 114)
        Me.CheckboxC107.Name = "CheckboxC107"
        Me.CheckboxC107.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC107.TabIndex = 2563
        Me.CheckboxC107.UseVisualStyleBackColor = True
        '
        'CheckboxC108
        '
        Me.CheckboxC108.AutoSize = True
        Me.CheckboxC108.Location = New System.Drawing.Point(549, 114)
        Me.CheckboxC108.Name = "CheckboxC108"
        Me.CheckboxC108.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC108.TabIndex = 2562
        Me.CheckboxC108.UseVisualStyleBackColor = True
        Me.CheckboxC108.Visible = False
        '
        'CheckboxC85
        '
        Me.CheckboxC85.AutoSize = True
        Me.CheckboxC85.Location = New System.Drawing.Point(17, 134)
        Me.CheckboxC85.Name = "CheckboxC85"
        Me.CheckboxC85.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC85.TabIndex = 2561
        Me.CheckboxC85.UseVisualStyleBackColor = True
        Me.CheckboxC85.Visible = False
        '
        'CheckboxC86
        '
        Me.CheckboxC86.AutoSize = True
        Me.CheckboxC86.Location = New System.Drawing.Point(37, 134)
        Me.CheckboxC86.Name = "CheckboxC86"
        Me.CheckboxC86.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC86.TabIndex = 2560
        Me.CheckboxC86.UseVisualStyleBackColor = True
        Me.CheckboxC86.Visible = False
        '
        'CheckboxC87
        '
        Me.CheckboxC87.AutoSize = True
        Me.CheckboxC87.Location = New System.Drawing.Point(102, 134)
        Me.CheckboxC87.Name = "CheckboxC87"
        Me.CheckboxC87.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC87.TabIndex = 2559
        Me.CheckboxC87.UseVisualStyleBackColor = True
        '
        'CheckboxC88
        '
        Me.CheckboxC88.AutoSize = True
        Me.CheckboxC88.Location = New System.Drawing.Point(122, 134)
        Me.CheckboxC88.Name = "CheckboxC88"
        Me.CheckboxC88.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC88.TabIndex = 2558
        Me.CheckboxC88.UseVisualStyleBackColor = True
        '
        'CheckboxC89
        '
        Me.CheckboxC89.AutoSize = True
        Me.CheckboxC89.Location = New System.Drawing.Point(201, 134)
        Me.CheckboxC89.Name = "CheckboxC89"
        Me.CheckboxC89.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC89.TabIndex = 2557
        Me.CheckboxC89.UseVisualStyleBackColor = True
        '
        'CheckboxC90
        '
        Me.CheckboxC90.AutoSize = True
        Me.CheckboxC90.Location = New System.Drawing.Point(221, 134)
        Me.CheckboxC90.Name = "CheckboxC90"
        Me.CheckboxC90.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC90.TabIndex = 2556
        Me.CheckboxC90.UseVisualStyleBackColor = True
        '
        'CheckboxC91
        '
        Me.CheckboxC91.AutoSize = True
        Me.CheckboxC91.Location = New System.Drawing.Point(301, 134)
        Me.CheckboxC91.Name = "CheckboxC91"
        Me.CheckboxC91.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC91.TabIndex = 2555
        Me.CheckboxC91.UseVisualStyleBackColor = True
        '
        'CheckboxC92
        '
        Me.CheckboxC92.AutoSize = True
        Me.CheckboxC92.Location = New System.Drawing.Point(321, 134)
        Me.CheckboxC92.Name = "CheckboxC92"
        Me.CheckboxC92.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC92.TabIndex = 2554
        Me.CheckboxC92.UseVisualStyleBackColor = True
        '
        'CheckboxC93
        '
        Me.CheckboxC93.AutoSize = True
        Me.CheckboxC93.Location = New System.Drawing.Point(439, 134)
        Me.CheckboxC93.Name = "CheckboxC93"
        Me.CheckboxC93.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC93.TabIndex = 2553
        Me.CheckboxC93.UseVisualStyleBackColor = True
        '
        'CheckboxC94
        '
        Me.CheckboxC94.AutoSize = True
        Me.CheckboxC94.Location = New System.Drawing.Point(459, 134)
        Me.CheckboxC94.Name = "CheckboxC94"
        Me.CheckboxC94.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC94.TabIndex = 2552
        Me.CheckboxC94.UseVisualStyleBackColor = True
        '
        'CheckboxC95
        '
        Me.CheckboxC95.AutoSize = True
        Me.CheckboxC95.Location = New System.Drawing.Point(529, 134)
        Me.CheckboxC95.Name = "CheckboxC95"
        Me.CheckboxC95.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC95.TabIndex = 2551
        Me.CheckboxC95.UseVisualStyleBackColor = True
        '
        'CheckboxC96
        '
        Me.CheckboxC96.AutoSize = True
        Me.CheckboxC96.Location = New System.Drawing.Point(549, 134)
        Me.CheckboxC96.Name = "CheckboxC96"
        Me.CheckboxC96.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC96.TabIndex = 2550
        Me.CheckboxC96.UseVisualStyleBackColor = True
        Me.CheckboxC96.Visible = False
        '
        'CheckboxC73
        '
        Me.CheckboxC73.AutoSize = True
        Me.CheckboxC73.Location = New System.Drawing.Point(17, 154)
        Me.CheckboxC73.Name = "CheckboxC73"
        Me.CheckboxC73.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC73.TabIndex = 2549
        Me.CheckboxC73.UseVisualStyleBackColor = True
        Me.CheckboxC73.Visible = False
        '
        'CheckboxC74
        '
        Me.CheckboxC74.AutoSize = True
        Me.CheckboxC74.Location = New System.Drawing.Point(37, 154)
        Me.CheckboxC74.Name = "CheckboxC74"
        Me.CheckboxC74.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC74.TabIndex = 2548
        Me.CheckboxC74.UseVisualStyleBackColor = True
        Me.CheckboxC74.Visible = False
        '
        'CheckboxC75
        '
        Me.CheckboxC75.AutoSize = True
        Me.CheckboxC75.Location = New System.Drawing.Point(102, 154)
        Me.CheckboxC75.Name = "CheckboxC75"
        Me.CheckboxC75.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC75.TabIndex = 2547
        Me.CheckboxC75.UseVisualStyleBackColor = True
        '
        'CheckboxC76
        '
        Me.CheckboxC76.AutoSize = True
        Me.CheckboxC76.Location = New System.Drawing.Point(122, 154)
        Me.CheckboxC76.Name = "CheckboxC76"
        Me.CheckboxC76.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC76.TabIndex = 2546
        Me.CheckboxC76.UseVisualStyleBackColor = True
        '
        'CheckboxC77
        '
        Me.CheckboxC77.AutoSize = True
        Me.CheckboxC77.Location = New System.Drawing.Point(201, 154)
        Me.CheckboxC77.Name = "CheckboxC77"
        Me.CheckboxC77.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC77.TabIndex = 2545
        Me.CheckboxC77.UseVisualStyleBackColor = True
        '
        'CheckboxC78
        '
        Me.CheckboxC78.AutoSize = True
        Me.CheckboxC78.Location = New System.Drawing.Point(221, 154)
        Me.CheckboxC78.Name = "CheckboxC78"
        Me.CheckboxC78.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC78.TabIndex = 2544
        Me.CheckboxC78.UseVisualStyleBackColor = True
        '
        'CheckboxC79
        '
        Me.CheckboxC79.AutoSize = True
        Me.CheckboxC79.Location = New System.Drawing.Point(301, 154)
        Me.CheckboxC79.Name = "CheckboxC79"
        Me.CheckboxC79.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC79.TabIndex = 2543
        Me.CheckboxC79.UseVisualStyleBackColor = True
        '
        'CheckboxC80
        '
        Me.CheckboxC80.AutoSize = True
        Me.CheckboxC80.Location = New System.Drawing.Point(321, 154)
        Me.CheckboxC80.Name = "CheckboxC80"
        Me.CheckboxC80.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC80.TabIndex = 2542
        Me.CheckboxC80.UseVisualStyleBackColor = True
        '
        'CheckboxC81
        '
        Me.CheckboxC81.AutoSize = True
        Me.CheckboxC81.Location = New System.Drawing.Point(439, 154)
        Me.CheckboxC81.Name = "CheckboxC81"
        Me.CheckboxC81.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC81.TabIndex = 2541
        Me.CheckboxC81.UseVisualStyleBackColor = True
        '
        'CheckboxC82
        '
        Me.CheckboxC82.AutoSize = True
        Me.CheckboxC82.Location = New System.Drawing.Point(459, 154)
        Me.CheckboxC82.Name = "CheckboxC82"
        Me.CheckboxC82.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC82.TabIndex = 2540
        Me.CheckboxC82.UseVisualStyleBackColor = True
        '
        'CheckboxC83
        '
        Me.CheckboxC83.AutoSize = True
        Me.CheckboxC83.Location = New System.Drawing.Point(529, 154)
        Me.CheckboxC83.Name = "CheckboxC83"
        Me.CheckboxC83.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC83.TabIndex = 2539
        Me.CheckboxC83.UseVisualStyleBackColor = True
        '
        'CheckboxC84
        '
        Me.CheckboxC84.AutoSize = True
        Me.CheckboxC84.Location = New System.Drawing.Point(549, 154)
        Me.CheckboxC84.Name = "CheckboxC84"
        Me.CheckboxC84.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC84.TabIndex = 2538
        Me.CheckboxC84.UseVisualStyleBackColor = True
        Me.CheckboxC84.Visible = False
        '
        'CheckboxC61
        '
        Me.CheckboxC61.AutoSize = True
        Me.CheckboxC61.Location = New System.Drawing.Point(17, 174)
        Me.CheckboxC61.Name = "CheckboxC61"
        Me.CheckboxC61.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC61.TabIndex = 2537
        Me.CheckboxC61.UseVisualStyleBackColor = True
        Me.CheckboxC61.Visible = False
        '
        'CheckboxC62
        '
        Me.CheckboxC62.AutoSize = True
        Me.CheckboxC62.Location = New System.Drawing.Point(37, 174)
        Me.CheckboxC62.Name = "CheckboxC62"
        Me.CheckboxC62.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC62.TabIndex = 2536
        Me.CheckboxC62.UseVisualStyleBackColor = True
        Me.CheckboxC62.Visible = False
        '
        'CheckboxC63
        '
        Me.CheckboxC63.AutoSize = True
        Me.CheckboxC63.Location = New System.Drawing.Point(102, 174)
        Me.CheckboxC63.Name = "CheckboxC63"
        Me.CheckboxC63.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC63.TabIndex = 2535
        Me.CheckboxC63.UseVisualStyleBackColor = True
        '
        'CheckboxC64
        '
        Me.CheckboxC64.AutoSize = True
        Me.CheckboxC64.Location = New System.Drawing.Point(122, 174)
        Me.CheckboxC64.Name = "CheckboxC64"
        Me.CheckboxC64.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC64.TabIndex = 2534
        Me.CheckboxC64.UseVisualStyleBackColor = True
        '
        'CheckboxC65
        '
        Me.CheckboxC65.AutoSize = True
        Me.CheckboxC65.Location = New System.Drawing.Point(201, 174)
        Me.CheckboxC65.Name = "CheckboxC65"
        Me.CheckboxC65.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC65.TabIndex = 2533
        Me.CheckboxC65.UseVisualStyleBackColor = True
        '
        'CheckboxC66
        '
        Me.CheckboxC66.AutoSize = True
        Me.CheckboxC66.Location = New System.Drawing.Point(221, 174)
        Me.CheckboxC66.Name = "CheckboxC66"
        Me.CheckboxC66.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC66.TabIndex = 2532
        Me.CheckboxC66.UseVisualStyleBackColor = True
        '
        'CheckboxC67
        '
        Me.CheckboxC67.AutoSize = True
        Me.CheckboxC67.Location = New System.Drawing.Point(301, 174)
        Me.CheckboxC67.Name = "CheckboxC67"
        Me.CheckboxC67.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC67.TabIndex = 2531
        Me.CheckboxC67.UseVisualStyleBackColor = True
        '
        'CheckboxC68
        '
        Me.CheckboxC68.AutoSize = True
        Me.CheckboxC68.Location = New System.Drawing.Point(321, 174)
        Me.CheckboxC68.Name = "CheckboxC68"
        Me.CheckboxC68.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC68.TabIndex = 2530
        Me.CheckboxC68.UseVisualStyleBackColor = True
        '
        'CheckboxC69
        '
        Me.CheckboxC69.AutoSize = True
        Me.CheckboxC69.Location = New System.Drawing.Point(439, 174)
        Me.CheckboxC69.Name = "CheckboxC69"
        Me.CheckboxC69.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC69.TabIndex = 2529
        Me.CheckboxC69.UseVisualStyleBackColor = True
        '
        'CheckboxC70
        '
        Me.CheckboxC70.AutoSize = True
        Me.CheckboxC70.Location = New System.Drawing.Point(459, 174)
        Me.CheckboxC70.Name = "CheckboxC70"
        Me.CheckboxC70.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC70.TabIndex = 2528
        Me.CheckboxC70.UseVisualStyleBackColor = True
        '
        'CheckboxC71
        '
        Me.CheckboxC71.AutoSize = True
        Me.CheckboxC71.Location = New System.Drawing.Point(529, 174)
        Me.CheckboxC71.Name = "CheckboxC71"
        Me.CheckboxC71.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC71.TabIndex = 2527
        Me.CheckboxC71.UseVisualStyleBackColor = True
        '
        'CheckboxC72
        '
        Me.CheckboxC72.AutoSize = True
        Me.CheckboxC72.Location = New System.Drawing.Point(549, 174)
        Me.CheckboxC72.Name = "CheckboxC72"
        Me.CheckboxC72.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC72.TabIndex = 2526
        Me.CheckboxC72.UseVisualStyleBackColor = True
        Me.CheckboxC72.Visible = False
        '
        'CheckboxC49
        '
        Me.CheckboxC49.AutoSize = True
        Me.CheckboxC49.Location = New System.Drawing.Point(17, 194)
        Me.CheckboxC49.Name = "CheckboxC49"
        Me.CheckboxC49.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC49.TabIndex = 2525
        Me.CheckboxC49.UseVisualStyleBackColor = True
        Me.CheckboxC49.Visible = False
        '
        'CheckboxC50
        '
        Me.CheckboxC50.AutoSize = True
        Me.CheckboxC50.Location = New System.Drawing.Point(37, 194)
        Me.CheckboxC50.Name = "CheckboxC50"
        Me.CheckboxC50.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC50.TabIndex = 2524
        Me.CheckboxC50.UseVisualStyleBackColor = True
        Me.CheckboxC50.Visible = False
        '
        'CheckboxC51
        '
        Me.CheckboxC51.AutoSize = True
        Me.CheckboxC51.Location = New System.Drawing.Point(102, 194)
        Me.CheckboxC51.Name = "CheckboxC51"
        Me.CheckboxC51.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC51.TabIndex = 2523
        Me.CheckboxC51.UseVisualStyleBackColor = True
        '
        'CheckboxC52
        '
        Me.CheckboxC52.AutoSize = True
        Me.CheckboxC52.Location = New System.Drawing.Point(122, 194)
        Me.CheckboxC52.Name = "CheckboxC52"
        Me.CheckboxC52.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC52.TabIndex = 2522
        Me.CheckboxC52.UseVisualStyleBackColor = True
        '
        'CheckboxC53
        '
        Me.CheckboxC53.AutoSize = True
        Me.CheckboxC53.Location = New System.Drawing.Point(201, 194)
        Me.CheckboxC53.Name = "CheckboxC53"
        Me.CheckboxC53.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC53.TabIndex = 2521
        Me.CheckboxC53.UseVisualStyleBackColor = True
        '
        'CheckboxC54
        '
        Me.CheckboxC54.AutoSize = True
        Me.CheckboxC54.Location = New System.Drawing.Point(221, 194)
        Me.CheckboxC54.Name = "CheckboxC54"
        Me.CheckboxC54.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC54.TabIndex = 2520
        Me.CheckboxC54.UseVisualStyleBackColor = True
        '
        'CheckboxC55
        '
        Me.CheckboxC55.AutoSize = True
        Me.CheckboxC55.Location = New System.Drawing.Point(301, 194)
        Me.CheckboxC55.Name = "CheckboxC55"
        Me.CheckboxC55.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC55.TabIndex = 2519
        Me.CheckboxC55.UseVisualStyleBackColor = True
        '
        'CheckboxC56
        '
        Me.CheckboxC56.AutoSize = True
        Me.CheckboxC56.Location = New System.Drawing.Point(321, 194)
        Me.CheckboxC56.Name = "CheckboxC56"
        Me.CheckboxC56.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC56.TabIndex = 2518
        Me.CheckboxC56.UseVisualStyleBackColor = True
        '
        'CheckboxC57
        '
        Me.CheckboxC57.AutoSize = True
        Me.CheckboxC57.Location = New System.Drawing.Point(439, 194)
        Me.CheckboxC57.Name = "CheckboxC57"
        Me.CheckboxC57.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC57.TabIndex = 2517
        Me.CheckboxC57.UseVisualStyleBackColor = True
        '
        'CheckboxC58
        '
        Me.CheckboxC58.AutoSize = True
        Me.CheckboxC58.Location = New System.Drawing.Point(459, 194)
        Me.CheckboxC58.Name = "CheckboxC58"
        Me.CheckboxC58.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC58.TabIndex = 2516
        Me.CheckboxC58.UseVisualStyleBackColor = True
        '
        'CheckboxC59
        '
        Me.CheckboxC59.AutoSize = True
        Me.CheckboxC59.Location = New System.Drawing.Point(529, 194)
        Me.CheckboxC59.Name = "CheckboxC59"
        Me.CheckboxC59.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC59.TabIndex = 2515
        Me.CheckboxC59.UseVisualStyleBackColor = True
        '
        'CheckboxC60
        '
        Me.CheckboxC60.AutoSize = True
        Me.CheckboxC60.Location = New System.Drawing.Point(549, 194)
        Me.CheckboxC60.Name = "CheckboxC60"
        Me.CheckboxC60.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC60.TabIndex = 2514
        Me.CheckboxC60.UseVisualStyleBackColor = True
        Me.CheckboxC60.Visible = False
        '
        'CheckboxC37
        '
        Me.CheckboxC37.AutoSize = True
        Me.CheckboxC37.Location = New System.Drawing.Point(17, 214)
        Me.CheckboxC37.Name = "CheckboxC37"
        Me.CheckboxC37.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC37.TabIndex = 2513
        Me.CheckboxC37.UseVisualStyleBackColor = True
        Me.CheckboxC37.Visible = False
        '
        'CheckboxC38
        '
        Me.CheckboxC38.AutoSize = True
        Me.CheckboxC38.Location = New System.Drawing.Point(37, 214)
        Me.CheckboxC38.Name = "CheckboxC38"
        Me.CheckboxC38.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC38.TabIndex = 2512
        Me.CheckboxC38.UseVisualStyleBackColor = True
        Me.CheckboxC38.Visible = False
        '
        'CheckboxC39
        '
        Me.CheckboxC39.AutoSize = True
        Me.CheckboxC39.Location = New System.Drawing.Point(102, 214)
        Me.CheckboxC39.Name = "CheckboxC39"
        Me.CheckboxC39.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC39.TabIndex = 2511
        Me.CheckboxC39.UseVisualStyleBackColor = True
        '
        'CheckboxC40
        '
        Me.CheckboxC40.AutoSize = True
        Me.CheckboxC40.Location = New System.Drawing.Point(122, 214)
        Me.CheckboxC40.Name = "CheckboxC40"
        Me.CheckboxC40.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC40.TabIndex = 2510
        Me.CheckboxC40.UseVisualStyleBackColor = True
        '
        'CheckboxC41
        '
        Me.CheckboxC41.AutoSize = True
        Me.CheckboxC41.Location = New System.Drawing.Point(201, 214)
        Me.CheckboxC41.Name = "CheckboxC41"
        Me.CheckboxC41.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC41.TabIndex = 2509
        Me.CheckboxC41.UseVisualStyleBackColor = True
        '
        'CheckboxC42
        '
        Me.CheckboxC42.AutoSize = True
        Me.CheckboxC42.Location = New System.Drawing.Point(221, 214)
        Me.CheckboxC42.Name = "CheckboxC42"
        Me.CheckboxC42.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC42.TabIndex = 2508
        Me.CheckboxC42.UseVisualStyleBackColor = True
        '
        'CheckboxC43
        '
        Me.CheckboxC43.AutoSize = True
        Me.CheckboxC43.Location = New System.Drawing.Point(301, 214)
        Me.CheckboxC43.Name = "CheckboxC43"
        Me.CheckboxC43.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC43.TabIndex = 2507
        Me.CheckboxC43.UseVisualStyleBackColor = True
        '
        'CheckboxC44
        '
        Me.CheckboxC44.AutoSize = True
        Me.CheckboxC44.Location = New System.Drawing.Point(321, 214)
        Me.CheckboxC44.Name = "CheckboxC44"
        Me.CheckboxC44.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC44.TabIndex = 2506
        Me.CheckboxC44.UseVisualStyleBackColor = True
        '
        'CheckboxC45
        '
        Me.CheckboxC45.AutoSize = True
        Me.CheckboxC45.Location = New System.Drawing.Point(439, 214)
        Me.CheckboxC45.Name = "CheckboxC45"
        Me.CheckboxC45.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC45.TabIndex = 2505
        Me.CheckboxC45.UseVisualStyleBackColor = True
        '
        'CheckboxC46
        '
        Me.CheckboxC46.AutoSize = True
        Me.CheckboxC46.Location = New System.Drawing.Point(459, 214)
        Me.CheckboxC46.Name = "CheckboxC46"
        Me.CheckboxC46.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC46.TabIndex = 2504
        Me.CheckboxC46.UseVisualStyleBackColor = True
        '
        'CheckboxC47
        '
        Me.CheckboxC47.AutoSize = True
        Me.CheckboxC47.Location = New System.Drawing.Point(529, 214)
        Me.CheckboxC47.Name = "CheckboxC47"
        Me.CheckboxC47.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC47.TabIndex = 2503
        Me.CheckboxC47.UseVisualStyleBackColor = True
        '
        'CheckboxC48
        '
        Me.CheckboxC48.AutoSize = True
        Me.CheckboxC48.Location = New System.Drawing.Point(549, 214)
        Me.CheckboxC48.Name = "CheckboxC48"
        Me.CheckboxC48.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC48.TabIndex = 2502
        Me.CheckboxC48.UseVisualStyleBackColor = True
        Me.CheckboxC48.Visible = False
        '
        'CheckboxC25
        '
        Me.CheckboxC25.AutoSize = True
        Me.CheckboxC25.Location = New System.Drawing.Point(17, 234)
        Me.CheckboxC25.Name = "CheckboxC25"
        Me.CheckboxC25.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC25.TabIndex = 2501
        Me.CheckboxC25.UseVisualStyleBackColor = True
        Me.CheckboxC25.Visible = False
        '
        'CheckboxC26
        '
        Me.CheckboxC26.AutoSize = True
        Me.CheckboxC26.Location = New System.Drawing.Point(37, 234)
        Me.CheckboxC26.Name = "CheckboxC26"
        Me.CheckboxC26.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC26.TabIndex = 2500
        Me.CheckboxC26.UseVisualStyleBackColor = True
        Me.CheckboxC26.Visible = False
        '
        'CheckboxC27
        '
        Me.CheckboxC27.AutoSize = True
        Me.CheckboxC27.Location = New System.Drawing.Point(102, 234)
        Me.CheckboxC27.Name = "CheckboxC27"
        Me.CheckboxC27.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC27.TabIndex = 2499
        Me.CheckboxC27.UseVisualStyleBackColor = True
        '
        'CheckboxC28
        '
        Me.CheckboxC28.AutoSize = True
        Me.CheckboxC28.Location = New System.Drawing.Point(122, 234)
        Me.CheckboxC28.Name = "CheckboxC28"
        Me.CheckboxC28.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC28.TabIndex = 2498
        Me.CheckboxC28.UseVisualStyleBackColor = True
        '
        'CheckboxC29
        '
        Me.CheckboxC29.AutoSize = True
        Me.CheckboxC29.Location = New System.Drawing.Point(201, 234)
        Me.CheckboxC29.Name = "CheckboxC29"
        Me.CheckboxC29.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC29.TabIndex = 2497
        Me.CheckboxC29.UseVisualStyleBackColor = True
        '
        'CheckboxC30
        '
        Me.CheckboxC30.AutoSize = True
        Me.CheckboxC30.Location = New System.Drawing.Point(221, 234)
        Me.CheckboxC30.Name = "CheckboxC30"
        Me.CheckboxC30.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC30.TabIndex = 2496
        Me.CheckboxC30.UseVisualStyleBackColor = True
        '
        'CheckboxC31
        '
        Me.CheckboxC31.AutoSize = True
        Me.CheckboxC31.Location = New System.Drawing.Point(301, 234)
        Me.CheckboxC31.Name = "CheckboxC31"
        Me.CheckboxC31.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC31.TabIndex = 2495
        Me.CheckboxC31.UseVisualStyleBackColor = True
        '
        'CheckboxC32
        '
        Me.CheckboxC32.AutoSize = True
        Me.CheckboxC32.Location = New System.Drawing.Point(321, 234)
        Me.CheckboxC32.Name = "CheckboxC32"
        Me.CheckboxC32.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC32.TabIndex = 2494
        Me.CheckboxC32.UseVisualStyleBackColor = True
        '
        'CheckboxC33
        '
        Me.CheckboxC33.AutoSize = True
        Me.CheckboxC33.Location = New System.Drawing.Point(439, 234)
        Me.CheckboxC33.Name = "CheckboxC33"
        Me.CheckboxC33.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC33.TabIndex = 2493
        Me.CheckboxC33.UseVisualStyleBackColor = True
        '
        'CheckboxC34
        '
        Me.CheckboxC34.AutoSize = True
        Me.CheckboxC34.Location = New System.Drawing.Point(459, 234)
        Me.CheckboxC34.Name = "CheckboxC34"
        Me.CheckboxC34.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC34.TabIndex = 2492
        Me.CheckboxC34.UseVisualStyleBackColor = True
        '
        'CheckboxC35
        '
        Me.CheckboxC35.AutoSize = True
        Me.CheckboxC35.Location = New System.Drawing.Point(529, 234)
        Me.CheckboxC35.Name = "CheckboxC35"
        Me.CheckboxC35.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC35.TabIndex = 2491
        Me.CheckboxC35.UseVisualStyleBackColor = True
        Me.CheckboxC35.Visible = False
        '
        'CheckboxC36
        '
        Me.CheckboxC36.AutoSize = True
        Me.CheckboxC36.Location = New System.Drawing.Point(549, 234)
        Me.CheckboxC36.Name = "CheckboxC36"
        Me.CheckboxC36.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC36.TabIndex = 2490
        Me.CheckboxC36.UseVisualStyleBackColor = True
        Me.CheckboxC36.Visible = False
        '
        'CheckboxC13
        '
        Me.CheckboxC13.AutoSize = True
        Me.CheckboxC13.Location = New System.Drawing.Point(17, 254)
        Me.CheckboxC13.Name = "CheckboxC13"
        Me.CheckboxC13.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC13.TabIndex = 2489
        Me.CheckboxC13.UseVisualStyleBackColor = True
        Me.CheckboxC13.Visible = False
        '
        'CheckboxC14
        '
        Me.CheckboxC14.AutoSize = True
        Me.CheckboxC14.Location = New System.Drawing.Point(37, 254)
        Me.CheckboxC14.Name = "CheckboxC14"
        Me.CheckboxC14.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC14.TabIndex = 2488
        Me.CheckboxC14.UseVisualStyleBackColor = True
        Me.CheckboxC14.Visible = False
        '
        'CheckboxC15
        '
        Me.CheckboxC15.AutoSize = True
        Me.CheckboxC15.Location = New System.Drawing.Point(102, 254)
        Me.CheckboxC15.Name = "CheckboxC15"
        Me.CheckboxC15.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC15.TabIndex = 2487
        Me.CheckboxC15.UseVisualStyleBackColor = True
        '
        'CheckboxC16
        '
        Me.CheckboxC16.AutoSize = True
        Me.CheckboxC16.Location = New System.Drawing.Point(122, 254)
        Me.CheckboxC16.Name = "CheckboxC16"
        Me.CheckboxC16.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC16.TabIndex = 2486
        Me.CheckboxC16.UseVisualStyleBackColor = True
        '
        'CheckboxC17
        '
        Me.CheckboxC17.AutoSize = True
        Me.CheckboxC17.Location = New System.Drawing.Point(201, 254)
        Me.CheckboxC17.Name = "CheckboxC17"
        Me.CheckboxC17.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC17.TabIndex = 2485
        Me.CheckboxC17.UseVisualStyleBackColor = True
        '
        'CheckboxC18
        '
        Me.CheckboxC18.AutoSize = True
        Me.CheckboxC18.Location = New System.Drawing.Point(221, 254)
        Me.CheckboxC18.Name = "CheckboxC18"
        Me.CheckboxC18.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC18.TabIndex = 2484
        Me.CheckboxC18.UseVisualStyleBackColor = True
        '
        'CheckboxC19
        '
        Me.CheckboxC19.AutoSize = True
        Me.CheckboxC19.Location = New System.Drawing.Point(301, 254)
        Me.CheckboxC19.Name = "CheckboxC19"
        Me.CheckboxC19.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC19.TabIndex = 2483
        Me.CheckboxC19.UseVisualStyleBackColor = True
        '
        'CheckboxC20
        '
        Me.CheckboxC20.AutoSize = True
        Me.CheckboxC20.Location = New System.Drawing.Point(321, 254)
        Me.CheckboxC20.Name = "CheckboxC20"
        Me.CheckboxC20.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC20.TabIndex = 2482
        Me.CheckboxC20.UseVisualStyleBackColor = True
        '
        'CheckboxC21
        '
        Me.CheckboxC21.AutoSize = True
        Me.CheckboxC21.Location = New System.Drawing.Point(439, 254)
        Me.CheckboxC21.Name = "CheckboxC21"
        Me.CheckboxC21.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC21.TabIndex = 2481
        Me.CheckboxC21.UseVisualStyleBackColor = True
        '
        'CheckboxC22
        '
        Me.CheckboxC22.AutoSize = True
        Me.CheckboxC22.Location = New System.Drawing.Point(459, 254)
        Me.CheckboxC22.Name = "CheckboxC22"
        Me.CheckboxC22.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC22.TabIndex = 2480
        Me.CheckboxC22.UseVisualStyleBackColor = True
        '
        'CheckboxC23
        '
        Me.CheckboxC23.AutoSize = True
        Me.CheckboxC23.Location = New System.Drawing.Point(529, 254)
        Me.CheckboxC23.Name = "CheckboxC23"
        Me.CheckboxC23.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC23.TabIndex = 2479
        Me.CheckboxC23.UseVisualStyleBackColor = True
        Me.CheckboxC23.Visible = False
        '
        'CheckboxC24
        '
        Me.CheckboxC24.AutoSize = True
        Me.CheckboxC24.Location = New System.Drawing.Point(549, 254)
        Me.CheckboxC24.Name = "CheckboxC24"
        Me.CheckboxC24.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC24.TabIndex = 2478
        Me.CheckboxC24.UseVisualStyleBackColor = True
        Me.CheckboxC24.Visible = False
        '
        'CheckboxC12
        '
        Me.CheckboxC12.AutoSize = True
        Me.CheckboxC12.Location = New System.Drawing.Point(17, 274)
        Me.CheckboxC12.Name = "CheckboxC12"
        Me.CheckboxC12.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC12.TabIndex = 2477
        Me.CheckboxC12.UseVisualStyleBackColor = True
        Me.CheckboxC12.Visible = False
        '
        'CheckboxC11
        '
        Me.CheckboxC11.AutoSize = True
        Me.CheckboxC11.Location = New System.Drawing.Point(37, 274)
        Me.CheckboxC11.Name = "CheckboxC11"
        Me.CheckboxC11.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC11.TabIndex = 2476
        Me.CheckboxC11.UseVisualStyleBackColor = True
        Me.CheckboxC11.Visible = False
        '
        'CheckboxC10
        '
        Me.CheckboxC10.AutoSize = True
        Me.CheckboxC10.Location = New System.Drawing.Point(102, 274)
        Me.CheckboxC10.Name = "CheckboxC10"
        Me.CheckboxC10.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC10.TabIndex = 2475
        Me.CheckboxC10.UseVisualStyleBackColor = True
        Me.CheckboxC10.Visible = False
        '
        'CheckboxC9
        '
        Me.CheckboxC9.AutoSize = True
        Me.CheckboxC9.Location = New System.Drawing.Point(122, 274)
        Me.CheckboxC9.Name = "CheckboxC9"
        Me.CheckboxC9.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC9.TabIndex = 2474
        Me.CheckboxC9.UseVisualStyleBackColor = True
        Me.CheckboxC9.Visible = False
        '
        'CheckboxC8
        '
        Me.CheckboxC8.AutoSize = True
        Me.CheckboxC8.Location = New System.Drawing.Point(201, 274)
        Me.CheckboxC8.Name = "CheckboxC8"
        Me.CheckboxC8.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC8.TabIndex = 2473
        Me.CheckboxC8.UseVisualStyleBackColor = True
        Me.CheckboxC8.Visible = False
        '
        'CheckboxC7
        '
        Me.CheckboxC7.AutoSize = True
        Me.CheckboxC7.Location = New System.Drawing.Point(221, 274)
        Me.CheckboxC7.Name = "CheckboxC7"
        Me.CheckboxC7.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC7.TabIndex = 2472
        Me.CheckboxC7.UseVisualStyleBackColor = True
        Me.CheckboxC7.Visible = False
        '
        'CheckboxC6
        '
        Me.CheckboxC6.AutoSize = True
        Me.CheckboxC6.Location = New System.Drawing.Point(301, 274)
        Me.CheckboxC6.Name = "CheckboxC6"
        Me.CheckboxC6.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC6.TabIndex = 2471
        Me.CheckboxC6.UseVisualStyleBackColor = True
        Me.CheckboxC6.Visible = False
        '
        'CheckboxC5
        '
        Me.CheckboxC5.AutoSize = True
        Me.CheckboxC5.Location = New System.Drawing.Point(389, 294)
        Me.CheckboxC5.Name = "CheckboxC5"
        Me.CheckboxC5.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC5.TabIndex = 2470
        Me.CheckboxC5.UseVisualStyleBackColor = True
        '
        'CheckboxC4
        '
        Me.CheckboxC4.AutoSize = True
        Me.CheckboxC4.Location = New System.Drawing.Point(409, 294)
        Me.CheckboxC4.Name = "CheckboxC4"
        Me.CheckboxC4.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC4.TabIndex = 2469
        Me.CheckboxC4.UseVisualStyleBackColor = True
        '
        'CheckboxC3
        '
        Me.CheckboxC3.AutoSize = True
        Me.CheckboxC3.Location = New System.Drawing.Point(429, 294)
        Me.CheckboxC3.Name = "CheckboxC3"
        Me.CheckboxC3.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC3.TabIndex = 2468
        Me.CheckboxC3.UseVisualStyleBackColor = True
        '
        'CheckboxC2
        '
        Me.CheckboxC2.AutoSize = True
        Me.CheckboxC2.Location = New System.Drawing.Point(449, 294)
        Me.CheckboxC2.Name = "CheckboxC2"
        Me.CheckboxC2.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC2.TabIndex = 2467
        Me.CheckboxC2.UseVisualStyleBackColor = True
        '
        'CheckboxC1
        '
        Me.CheckboxC1.AutoSize = True
        Me.CheckboxC1.Location = New System.Drawing.Point(549, 425)
        Me.CheckboxC1.Name = "CheckboxC1"
        Me.CheckboxC1.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1.TabIndex = 2466
        Me.CheckboxC1.UseVisualStyleBackColor = True
        '
        'Form33
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(646, 543)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label203)
        Me.Controls.Add(Me.Label202)
        Me.Controls.Add(Me.CheckboxC121)
        Me.Controls.Add(Me.CheckboxC122)
        Me.Controls.Add(Me.CheckboxC123)
        Me.Controls.Add(Me.CheckboxC124)
        Me.Controls.Add(Me.CheckboxC125)
        Me.Controls.Add(Me.CheckboxC126)
        Me.Controls.Add(Me.CheckboxC127)
        Me.Controls.Add(Me.CheckboxC128)
        Me.Controls.Add(Me.CheckboxC129)
        Me.Controls.Add(Me.CheckboxC130)
        Me.Controls.Add(Me.CheckboxC131)
        Me.Controls.Add(Me.CheckboxC132)
        Me.Controls.Add(Me.CheckboxC109)
        Me.Controls.Add(Me.CheckboxC110)
        Me.Controls.Add(Me.CheckboxC111)
        Me.Controls.Add(Me.CheckboxC112)
        Me.Controls.Add(Me.CheckboxC113)
        Me.Controls.Add(Me.CheckboxC114)
        Me.Controls.Add(Me.CheckboxC115)
        Me.Controls.Add(Me.CheckboxC116)
        Me.Controls.Add(Me.CheckboxC117)
        Me.Controls.Add(Me.CheckboxC118)
        Me.Controls.Add(Me.CheckboxC119)
        Me.Controls.Add(Me.CheckboxC120)
        Me.Controls.Add(Me.CheckboxC97)
        Me.Controls.Add(Me.CheckboxC98)
        Me.Controls.Add(Me.CheckboxC99)
        Me.Controls.Add(Me.CheckboxC100)
        Me.Controls.Add(Me.CheckboxC101)
        Me.Controls.Add(Me.CheckboxC102)
        Me.Controls.Add(Me.CheckboxC103)
        Me.Controls.Add(Me.CheckboxC104)
        Me.Controls.Add(Me.CheckboxC105)
        Me.Controls.Add(Me.CheckboxC106)
        Me.Controls.Add(Me.CheckboxC107)
        Me.Controls.Add(Me.CheckboxC108)
        Me.Controls.Add(Me.CheckboxC85)
        Me.Controls.Add(Me.CheckboxC86)
        Me.Controls.Add(Me.CheckboxC87)
        Me.Controls.Add(Me.CheckboxC88)
        Me.Controls.Add(Me.CheckboxC89)
        Me.Controls.Add(Me.CheckboxC90)
        Me.Controls.Add(Me.CheckboxC91)
        Me.Controls.Add(Me.CheckboxC92)
        Me.Controls.Add(Me.CheckboxC93)
        Me.Controls.Add(Me.CheckboxC94)
        Me.Controls.Add(Me.CheckboxC95)
        Me.Controls.Add(Me.CheckboxC96)
        Me.Controls.Add(Me.CheckboxC73)
        Me.Controls.Add(Me.CheckboxC74)
        Me.Controls.Add(Me.CheckboxC75)
        Me.Controls.Add(Me.CheckboxC76)
        Me.Controls.Add(Me.CheckboxC77)
        Me.Controls.Add(Me.CheckboxC78)
        Me.Controls.Add(Me.CheckboxC79)
        Me.Controls.Add(Me.CheckboxC80)
        Me.Controls.Add(Me.CheckboxC81)
        Me.Controls.Add(Me.CheckboxC82)
        Me.Controls.Add(Me.CheckboxC83)
        Me.Controls.Add(Me.CheckboxC84)
        Me.Controls.Add(Me.CheckboxC61)
        Me.Controls.Add(Me.CheckboxC62)
        Me.Controls.Add(Me.CheckboxC63)
        Me.Controls.Add(Me.CheckboxC64)
        Me.Controls.Add(Me.CheckboxC65)
        Me.Controls.Add(Me.CheckboxC66)
        Me.Controls.Add(Me.CheckboxC67)
        Me.Controls.Add(Me.CheckboxC68)
        Me.Controls.Add(Me.CheckboxC69)
        Me.Controls.Add(Me.CheckboxC70)
        Me.Controls.Add(Me.CheckboxC71)
        Me.Controls.Add(Me.CheckboxC72)
        Me.Controls.Add(Me.CheckboxC49)
        Me.Controls.Add(Me.CheckboxC50)
        Me.Controls.Add(Me.CheckboxC51)
        Me.Controls.Add(Me.CheckboxC52)
        Me.Controls.Add(Me.CheckboxC53)
        Me.Controls.Add(Me.CheckboxC54)
        Me.Controls.Add(Me.CheckboxC55)
        Me.Controls.Add(Me.CheckboxC56)
        Me.Controls.Add(Me.CheckboxC57)
        Me.Controls.Add(Me.CheckboxC58)
        Me.Controls.Add(Me.CheckboxC59)
        Me.Controls.Add(Me.CheckboxC60)
        Me.Controls.Add(Me.CheckboxC37)
        Me.Controls.Add(Me.CheckboxC38)
        Me.Controls.Add(Me.CheckboxC39)
        Me.Controls.Add(Me.CheckboxC40)
        Me.Controls.Add(Me.CheckboxC41)
        Me.Controls.Add(Me.CheckboxC42)
        Me.Controls.Add(Me.CheckboxC43)
        Me.Controls.Add(Me.CheckboxC44)
        Me.Controls.Add(Me.CheckboxC45)
        Me.Controls.Add(Me.CheckboxC46)
        Me.Controls.Add(Me.CheckboxC47)
        Me.Controls.Add(Me.CheckboxC48)
        Me.Controls.Add(Me.CheckboxC25)
        Me.Controls.Add(Me.CheckboxC26)
        Me.Controls.Add(Me.CheckboxC27)
        Me.Controls.Add(Me.CheckboxC28)
        Me.Controls.Add(Me.CheckboxC29)
        Me.Controls.Add(Me.CheckboxC30)
        Me.Controls.Add(Me.CheckboxC31)
        Me.Controls.Add(Me.CheckboxC32)
        Me.Controls.Add(Me.CheckboxC33)
        Me.Controls.Add(Me.CheckboxC34)
        Me.Controls.Add(Me.CheckboxC35)
        Me.Controls.Add(Me.CheckboxC36)
        Me.Controls.Add(Me.CheckboxC13)
        Me.Controls.Add(Me.CheckboxC14)
        Me.Controls.Add(Me.CheckboxC15)
        Me.Controls.Add(Me.CheckboxC16)
        Me.Controls.Add(Me.CheckboxC17)
        Me.Controls.Add(Me.CheckboxC18)
        Me.Controls.Add(Me.CheckboxC19)
        Me.Controls.Add(Me.CheckboxC20)
        Me.Controls.Add(Me.CheckboxC21)
        Me.Controls.Add(Me.CheckboxC22)
        Me.Controls.Add(Me.CheckboxC23)
        Me.Controls.Add(Me.CheckboxC24)
        Me.Controls.Add(Me.CheckboxC12)
        Me.Controls.Add(Me.CheckboxC11)
        Me.Controls.Add(Me.CheckboxC10)
        Me.Controls.Add(Me.CheckboxC9)
        Me.Controls.Add(Me.CheckboxC8)
        Me.Controls.Add(Me.CheckboxC7)
        Me.Controls.Add(Me.CheckboxC6)
        Me.Controls.Add(Me.CheckboxC5)
        Me.Controls.Add(Me.CheckboxC4)
        Me.Controls.Add(Me.CheckboxC3)
        Me.Controls.Add(Me.CheckboxC2)
        Me.Controls.Add(Me.CheckboxC1)
        Me.Controls.Add(Me.Label194)
        Me.Controls.Add(Me.Label193)
        Me.Controls.Add(Me.Label192)
        Me.Controls.Add(Me.Label191)
        Me.Controls.Add(Me.Label190)
        Me.Controls.Add(Me.Label189)
        Me.Controls.Add(Me.Label188)
        Me.Controls.Add(Me.Label187)
        Me.Controls.Add(Me.Label186)
        Me.Controls.Add(Me.Label185)
        Me.Controls.Add(Me.Label184)
        Me.Controls.Add(Me.Label183)
        Me.Controls.Add(Me.Label163)
        Me.Controls.Add(Me.Label164)
        Me.Controls.Add(Me.Label165)
        Me.Controls.Add(Me.Label166)
        Me.Controls.Add(Me.Label167)
        Me.Controls.Add(Me.Label168)
        Me.Controls.Add(Me.Label169)
        Me.Controls.Add(Me.Label170)
        Me.Controls.Add(Me.Label171)
        Me.Controls.Add(Me.Label172)
        Me.Controls.Add(Me.Label153)
        Me.Controls.Add(Me.Label154)
        Me.Controls.Add(Me.Label155)
        Me.Controls.Add(Me.Label156)
        Me.Controls.Add(Me.Label157)
        Me.Controls.Add(Me.Label158)
        Me.Controls.Add(Me.Label159)
        Me.Controls.Add(Me.Label160)
        Me.Controls.Add(Me.Label161)
        Me.Controls.Add(Me.Label162)
        Me.Controls.Add(Me.Label143)
        Me.Controls.Add(Me.Label144)
        Me.Controls.Add(Me.Label145)
        Me.Controls.Add(Me.Label146)
        Me.Controls.Add(Me.Label147)
        Me.Controls.Add(Me.Label148)
        Me.Controls.Add(Me.Label149)
        Me.Controls.Add(Me.Label150)
        Me.Controls.Add(Me.Label151)
        Me.Controls.Add(Me.Label152)
        Me.Controls.Add(Me.Label133)
        Me.Controls.Add(Me.Label134)
        Me.Controls.Add(Me.Label135)
        Me.Controls.Add(Me.Label136)
        Me.Controls.Add(Me.Label137)
        Me.Controls.Add(Me.Label138)
        Me.Controls.Add(Me.Label139)
        Me.Controls.Add(Me.Label140)
        Me.Controls.Add(Me.Label141)
        Me.Controls.Add(Me.Label142)
        Me.Controls.Add(Me.Label123)
        Me.Controls.Add(Me.Label124)
        Me.Controls.Add(Me.Label125)
        Me.Controls.Add(Me.Label126)
        Me.Controls.Add(Me.Label127)
        Me.Controls.Add(Me.Label128)
        Me.Controls.Add(Me.Label129)
        Me.Controls.Add(Me.Label130)
        Me.Controls.Add(Me.Label131)
        Me.Controls.Add(Me.Label132)
        Me.Controls.Add(Me.Label113)
        Me.Controls.Add(Me.Label114)
        Me.Controls.Add(Me.Label115)
        Me.Controls.Add(Me.Label116)
        Me.Controls.Add(Me.Label117)
        Me.Controls.Add(Me.Label118)
        Me.Controls.Add(Me.Label119)
        Me.Controls.Add(Me.Label120)
        Me.Controls.Add(Me.Label121)
        Me.Controls.Add(Me.Label122)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.Label94)
        Me.Controls.Add(Me.Label95)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.Label101)
        Me.Controls.Add(Me.Label105)
        Me.Controls.Add(Me.Label106)
        Me.Controls.Add(Me.Label110)
        Me.Controls.Add(Me.Label111)
        Me.Controls.Add(Me.Label112)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.Label89)
        Me.Controls.Add(Me.Label88)
        Me.Controls.Add(Me.Label87)
        Me.Controls.Add(Me.Label86)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(180, 100)
        Me.Name = "Form33"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "WinnerBig"
        Me.TopMost = True
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label189 As System.Windows.Forms.Label
    Friend WithEvents Label191 As System.Windows.Forms.Label
    Friend WithEvents Label192 As System.Windows.Forms.Label
    Friend WithEvents Label193 As System.Windows.Forms.Label
    Friend WithEvents Label194 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label101 As System.Windows.Forms.Label
    Friend WithEvents Label105 As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents Label111 As System.Windows.Forms.Label
    Friend WithEvents Label112 As System.Windows.Forms.Label
    Friend WithEvents Label113 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents Label116 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label124 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Label131 As System.Windows.Forms.Label
    Friend WithEvents Label132 As System.Windows.Forms.Label
    Friend WithEvents Label133 As System.Windows.Forms.Label
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label135 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    Friend WithEvents Label137 As System.Windows.Forms.Label
    Friend WithEvents Label138 As System.Windows.Forms.Label
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents Label140 As System.Windows.Forms.Label
    Friend WithEvents Label141 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Label143 As System.Windows.Forms.Label
    Friend WithEvents Label144 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Label147 As System.Windows.Forms.Label
    Friend WithEvents Label148 As System.Windows.Forms.Label
    Friend WithEvents Label149 As System.Windows.Forms.Label
    Friend WithEvents Label150 As System.Windows.Forms.Label
    Friend WithEvents Label151 As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label183 As System.Windows.Forms.Label
    Friend WithEvents Label184 As System.Windows.Forms.Label
    Friend WithEvents Label185 As System.Windows.Forms.Label
    Friend WithEvents Label186 As System.Windows.Forms.Label
    Friend WithEvents Label187 As System.Windows.Forms.Label
    Friend WithEvents Label188 As System.Windows.Forms.Label
    Friend WithEvents CheckboxC37 As dravevia.checkboxC
    Friend WithEvents CheckboxC38 As dravevia.checkboxC
    Friend WithEvents CheckboxC39 As dravevia.checkboxC
    Friend WithEvents CheckboxC40 As dravevia.checkboxC
    Friend WithEvents CheckboxC41 As dravevia.checkboxC
    Friend WithEvents CheckboxC42 As dravevia.checkboxC
    Friend WithEvents CheckboxC43 As dravevia.checkboxC
    Friend WithEvents CheckboxC44 As dravevia.checkboxC
    Friend WithEvents CheckboxC45 As dravevia.checkboxC
    Friend WithEvents CheckboxC25 As dravevia.checkboxC
    Friend WithEvents CheckboxC26 As dravevia.checkboxC
    Friend WithEvents CheckboxC27 As dravevia.checkboxC
    Friend WithEvents CheckboxC28 As dravevia.checkboxC
    Friend WithEvents CheckboxC29 As dravevia.checkboxC
    Friend WithEvents CheckboxC30 As dravevia.checkboxC
    Friend WithEvents CheckboxC31 As dravevia.checkboxC
    Friend WithEvents CheckboxC32 As dravevia.checkboxC
    Friend WithEvents CheckboxC33 As dravevia.checkboxC
    Friend WithEvents CheckboxC34 As dravevia.checkboxC
    Friend WithEvents CheckboxC35 As dravevia.checkboxC
    Friend WithEvents CheckboxC36 As dravevia.checkboxC
    Friend WithEvents CheckboxC13 As dravevia.checkboxC
    Friend WithEvents CheckboxC14 As dravevia.checkboxC
    Friend WithEvents CheckboxC15 As dravevia.checkboxC
    Friend WithEvents CheckboxC16 As dravevia.checkboxC
    Friend WithEvents CheckboxC17 As dravevia.checkboxC
    Friend WithEvents CheckboxC18 As dravevia.checkboxC
    Friend WithEvents CheckboxC19 As dravevia.checkboxC
    Friend WithEvents CheckboxC20 As dravevia.checkboxC
    Friend WithEvents CheckboxC21 As dravevia.checkboxC
    Friend WithEvents CheckboxC22 As dravevia.checkboxC
    Friend WithEvents CheckboxC23 As dravevia.checkboxC
    Friend WithEvents CheckboxC24 As dravevia.checkboxC
    Friend WithEvents CheckboxC12 As dravevia.checkboxC
    Friend WithEvents CheckboxC11 As dravevia.checkboxC
    Friend WithEvents CheckboxC10 As dravevia.checkboxC
    Friend WithEvents CheckboxC9 As dravevia.checkboxC
    Friend WithEvents CheckboxC8 As dravevia.checkboxC
    Friend WithEvents CheckboxC7 As dravevia.checkboxC
    Friend WithEvents CheckboxC6 As dravevia.checkboxC
    Friend WithEvents CheckboxC5 As dravevia.checkboxC
    Friend WithEvents CheckboxC4 As dravevia.checkboxC
    Friend WithEvents CheckboxC3 As dravevia.checkboxC
    Friend WithEvents CheckboxC2 As dravevia.checkboxC
    Friend WithEvents CheckboxC1 As dravevia.checkboxC
End Class
