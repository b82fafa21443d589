Partial Class Form58
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form58))
        Me.Label33.TabIndex = 5815
        Me.Label33.Text = "1"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Blue
        Me.Label34.Location = New System.Drawing.Point(127, 165)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(57, 14)
        Me.Label34.TabIndex = 5814
        Me.Label34.Text = "2"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Blue
        Me.Label35.Location = New System.Drawing.Point(127, 180)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(57, 14)
        Me.Label35.TabIndex = 5813
        Me.Label35.Text = "3"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Blue
        Me.Label36.Location = New System.Drawing.Point(127, 195)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(57, 14)
        Me.Label36.TabIndex = 5812
        Me.Label36.Text = "4"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Blue
        Me.Label37.Location = New System.Drawing.Point(127, 210)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(57, 14)
        Me.Label37.TabIndex = 5811
        Me.Label37.Text = "5"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Blue
        Me.Label38.Location = New System.Drawing.Point(127, 225)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(57, 14)
        Me.Label38.TabIndex = 5810
        Me.Label38.Text = "6"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Blue
        Me.Label39.Location = New System.Drawing.Point(127, 240)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(57, 14)
        Me.Label39.TabIndex = 5809
        Me.Label39.Text = "7"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Blue
        Me.Label40.Location = New System.Drawing.Point(127, 255)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(57, 14)
        Me.Label40.TabIndex = 5808
        Me.Label40.Text = "8"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Blue
        Me.Label41.Location = New System.Drawing.Point(127, 270)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(57, 14)
        Me.Label41.TabIndex = 5807
        Me.Label41.Text = "9"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Blue
        Me.Label42.Location = New System.Drawing.Point(127, 285)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(57, 14)
        Me.Label42.TabIndex = 5806
        Me.Label42.Text = "10"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Blue
        Me.Label43.Location = New System.Drawing.Point(127, 300)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(57, 14)
        Me.Label43.TabIndex = 5805
        Me.Label43.Text = "11"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Blue
        Me.Label44.Location = New System.Drawing.Point(127, 315)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(57, 14)
        Me.Label44.TabIndex = 5804
        Me.Label44.Text = "12"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Blue
        Me.Label45.Location = New System.Drawing.Point(127, 330)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(57, 14)
        Me.Label45.TabIndex = 5803
        Me.Label45.Text = "13"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Blue
        Me.Label46.Location = New System.Drawing.Point(127, 345)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(57, 14)
        Me.Label46.TabIndex = 5802
        Me.Label46.Text = "14"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Blue
        Me.Label47.Location = New System.Drawing.Point(127, 360)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(57, 14)
        Me.Label47.TabIndex = 5801
        Me.Label47.Text = "15"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Blue
        Me.Label48.Location = New System.Drawing.Point(127, 375)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(57, 14)
        Me.Label48.TabIndex = 5800
        Me.Label48.Text = "16"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Me.Label49.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Blue
        Me.Label49.Location = New System.Drawing.Point(127, 390)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(57, 14)
        Me.Label49.TabIndex = 5799
        Me.Label49.Text = "17"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Blue
        Me.Label50.Location = New System.Drawing.Point(127, 405)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(57, 14)
        Me.Label50.TabIndex = 5798
        Me.Label50.Text = "18"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Blue
        Me.Label51.Location = New System.Drawing.Point(127, 420)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(57, 14)
        Me.Label51.TabIndex = 5797
        Me.Label51.Text = "19"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Blue
        Me.Label52.Location = New System.Drawing.Point(127, 435)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(57, 14)
        Me.Label52.TabIndex = 5796
        Me.Label52.Text = "20"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Blue
        Me.Label53.Location = New System.Drawing.Point(127, 450)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(57, 14)
        Me.Label53.TabIndex = 5795
        Me.Label53.Text = "21"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Blue
        Me.Label54.Location = New System.Drawing.Point(127, 465)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(57, 14)
        Me.Label54.TabIndex = 5794
        Me.Label54.Text = "22"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Blue
        Me.Label55.Location = New System.Drawing.Point(127, 480)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(57, 14)
        Me.Label55.TabIndex = 5793
        Me.Label55.Text = "23"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Blue
        Me.Label56.Location = New System.Drawing.Point(127, 495)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(57, 14)
        Me.Label56.TabIndex = 5792
        Me.Label56.Text = "24"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Blue
        Me.Label57.Location = New System.Drawing.Point(127, 510)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(57, 14)
        Me.Label57.TabIndex = 5791
        Me.Label57.Text = "25"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label58
        '
        Me.Label58.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Blue
        Me.Label58.Location = New System.Drawing.Point(127, 525)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(57, 14)
        Me.Label58.TabIndex = 5790
        Me.Label58.Text = "26"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label59
        '
        Me.Label59.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.Blue
        Me.Label59.Location = New System.Drawing.Point(127, 540)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(57, 14)
        Me.Label59.TabIndex = 5789
        Me.Label59.Text = "27"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label60
        '
        Me.Label60.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Blue
        Me.Label60.Location = New System.Drawing.Point(127, 555)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(57, 14)
        Me.Label60.TabIndex = 5788
        Me.Label60.Text = "28"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label61
        '
        Me.Label61.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.Blue
        Me.Label61.Location = New System.Drawing.Point(127, 570)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(57, 14)
        Me.Label61.TabIndex = 5787
        Me.Label61.Text = "29"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label62
        '
        Me.Label62.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.Blue
        Me.Label62.Location = New System.Drawing.Point(127, 585)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(57, 14)
        Me.Label62.TabIndex = 5786
        Me.Label62.Text = "30"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.Blue
        Me.Label63.Location = New System.Drawing.Point(127, 600)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(57, 14)
        Me.Label63.TabIndex = 5785
        Me.Label63.Text = "31"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label64
        '
        Me.Label64.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Blue
        Me.Label64.Location = New System.Drawing.Point(127, 615)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(57, 14)
        Me.Label64.TabIndex = 5784
        Me.Label64.Text = "32"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.Yellow
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.ListBox1.ForeColor = System.Drawing.Color.Red
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(509, 1)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ListBox1.Size = New System.Drawing.Size(78, 69)
        Me.ListBox1.TabIndex = 5442
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.BackColor = System.Drawing.Color.Yellow
        Me.Label208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label208.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label208.ForeColor = System.Drawing.Color.Black
        Me.Label208.Location = New System.Drawing.Point(345, 20)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(58, 20)
        Me.Label208.TabIndex = 5463
        Me.Label208.Text = "הסברים"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label208.Visible = False
        '
        'Label246
        '
        Me.Label246.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label246.ForeColor = System.Drawing.Color.Fuchsia
        Me.Label246.Location = New System.Drawing.Point(271, -3)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(54, 26)
        Me.Label246.TabIndex = 5773
        Me.Label246.Text = "12"
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label245.ForeColor = System.Drawing.Color.Blue
        Me.Label245.Location = New System.Drawing.Point(319, 0)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(127, 19)
        Me.Label245.TabIndex = 5772
        Me.Label245.Text = ":משחקים בתוכנית"
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 500000
        Me.ToolTip1.ForeColor = System.Drawing.Color.Blue
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Yellow
        Me.Button2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Red
        Me.Button2.Location = New System.Drawing.Point(600, 49)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(106, 25)
        Me.Button2.TabIndex = 5336
        Me.Button2.Text = "רענן"
        Me.ToolTip1.SetToolTip(Me.Button2, "רענן את התוכנית לאחר מילוי/תיקון/שינוי")
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button16.ForeColor = System.Drawing.Color.Blue
        Me.Button16.Location = New System.Drawing.Point(709, 49)
        Me.Button16.Name = "Button16"
        Me.Button16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Button16.Size = New System.Drawing.Size(133, 25)
        Me.Button16.TabIndex = 5462
        Me.Button16.Text = "אפשרויות"
        Me.ToolTip1.SetToolTip(Me.Button16, resources.GetString("Button16.ToolTip"))
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Label203
        '
        Me.Label203.Font = New System.Drawing.Font("Arial", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label203.ForeColor = System.Drawing.Color.Green
        Me.Label203.Location = New System.Drawing.Point(768, 566)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(67, 33)
        Me.Label203.TabIndex = 5545
        Me.Label203.Text = "שידור ללא" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ":טוטוקלאב"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label203, "יש לסמן כאשר מעוניינים לקבל את טופסי השיטה" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".ללא פרטים, למרות שהפרטים מופיעים במ" & _
                "ערכת")
        '
        'Label202
        '
        Me.Label202.Font = New System.Drawing.Font("Arial", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label202.ForeColor = System.Drawing.Color.Green
        Me.Label202.Location = New System.Drawing.Point(764, 525)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(76, 20)
        Me.Label202.TabIndex = 5544
        Me.Label202.Text = "טוטוקלאב/לקוח"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label202, resources.GetString("Label202.ToolTip"))
        '
        'Button15
        '
        Me.Button15.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.Blue
        Me.Button15.Location = New System.Drawing.Point(709, 1)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(64, 25)
        Me.Button15.TabIndex = 5461
        Me.Button15.Text = "טבלאות"
        Me.ToolTip1.SetToolTip(Me.Button15, "טבלאות לשיטות נחש/קבל")
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label216.ForeColor = System.Drawing.Color.Blue
        Me.Label216.Location = New System.Drawing.Point(510, 629)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(80, 14)
        Me.Label216.TabIndex = 5459
        Me.Label216.Text = "סדרת נחש=קבל"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label216, resources.GetString("Label216.ToolTip"))
        '
        'Label207
        '
        Me.Label207.BackColor = System.Drawing.Color.Silver
        Me.Label207.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label207.ForeColor = System.Drawing.Color.Blue
        Me.Label207.Location = New System.Drawing.Point(213, 657)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(66, 16)
        Me.Label207.TabIndex = 5445
        Me.Label207.Text = "סגור כעת"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label207, ".משחק שנסגר, שכבר התחיל או שטרם נקבע ולא ניתן לכלול בתוכנית" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".ההגבלה בהתאם לנתוני ה""טוטו"" אם יש" & _
                " גישה לאינטרנט")
        Me.Label207.Visible = False
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.Red
        Me.Label111.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.Blue
        Me.Label111.Location = New System.Drawing.Point(288, 657)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(66, 16)
        Me.Label111.TabIndex = 5443
        Me.Label111.Text = "צרופים"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label111, "תאור גרפי המתאר ככל שניתן את הצירופים החסומים. בדרך כלל לא ניתן לכלול באותו צירוף" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".משחקים סמוכים המסומנים בצבע זה. ההגבלה בהת" & _
                "אם לנתוני ה""טוטו"" אם יש גישה לאינטרנט")
        Me.Label111.Visible = False
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.Green
        Me.Button9.Location = New System.Drawing.Point(599, 1)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(106, 25)
        Me.Button9.TabIndex = 5441
        Me.Button9.Text = "אינטרנט-כן"
        Me.ToolTip1.SetToolTip(Me.Button9, resources.GetString("Button9.ToolTip"))
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.Blue
        Me.Button8.Location = New System.Drawing.Point(599, 25)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(107, 25)
        Me.Button8.TabIndex = 5440
        Me.Button8.Text = "הערות/הסברים"
        Me.ToolTip1.SetToolTip(Me.Button8, "ניתן לספח לתוכנית הערות והסברים, או לקרוא" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "הערות והסברים שסופחו לתוכנית, כמו למשל" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".הסכם בד" & _
                "בר שותפות של מספר חברים בתוכנית")
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Green
        Me.Button6.Location = New System.Drawing.Point(778, 1)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(64, 25)
        Me.Button6.TabIndex = 5439
        Me.Button6.Text = "תוכנייה"
        Me.ToolTip1.SetToolTip(Me.Button6, "תוכניית המשחקים מהאינטרנט")
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Green
        Me.Button5.Location = New System.Drawing.Point(3, 41)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(55, 25)
        Me.Button5.TabIndex = 5438
        Me.Button5.Text = "הערות"
        Me.ToolTip1.SetToolTip(Me.Button5, "הערות מהאינטרנט לגבי המשחקים")
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Visible = False
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Red
        Me.Button4.Location = New System.Drawing.Point(709, 25)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(64, 25)
        Me.Button4.TabIndex = 5437
        Me.Button4.Text = "נקה"
        Me.ToolTip1.SetToolTip(Me.Button4, ".נקה את כל הסימונים לשם מילוי מחדש")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label201.ForeColor = System.Drawing.Color.Green
        Me.Label201.Location = New System.Drawing.Point(825, 509)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(19, 14)
        Me.Label201.TabIndex = 5433
        Me.Label201.Text = "10"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.Label201, resources.GetString("Label201.ToolTip"))
        '
        'Label180
        '
        Me.Label180.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label180.ForeColor = System.Drawing.Color.Green
        Me.Label180.Location = New System.Drawing.Point(780, 313)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(47, 23)
        Me.Label180.TabIndex = 5413
        Me.Label180.Text = "טווחים"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label180, resources.GetString("Label180.ToolTip"))
        '
        'Label151
        '
        Me.Label151.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.Blue
        Me.Label151.Location = New System.Drawing.Point(190, 629)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(66, 15)
        Me.Label151.TabIndex = 5383
        Me.Label151.Text = "טופס שיטתי"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label151, resources.GetString("Label151.ToolTip"))
        '
        'Label150
        '
        Me.Label150.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.Blue
        Me.Label150.Location = New System.Drawing.Point(616, 657)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(128, 15)
        Me.Label150.TabIndex = 5382
        Me.Label150.Text = "( תנאי (סמן עדיפות"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label150, resources.GetString("Label150.ToolTip"))
        '
        'Label149
        '
        Me.Label149.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.Green
        Me.Label149.Location = New System.Drawing.Point(156, 639)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(61, 22)
        Me.Label149.TabIndex = 5381
        Me.Label149.Text = ":נחש/קבל"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label149, "אין צורך להשתמש אלא אם כבר נעשה שימוש " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".בנחש/קבל העיקרי בחלק העליון ודרוש בית נוסף ש" & _
                "ל נחש/קבל" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label148
        '
        Me.Label148.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.Green
        Me.Label148.Location = New System.Drawing.Point(474, 638)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(61, 22)
        Me.Label148.TabIndex = 5380
        Me.Label148.Text = ":נחש/קבל"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label148, "אין צורך להשתמש אלא אם כבר נעשה שימוש " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".בנחש/קבל העיקרי בחלק העליון ודרוש בית נוסף ש" & _
                "ל נחש/קבל")
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.Blue
        Me.Label147.Location = New System.Drawing.Point(696, 77)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(24, 15)
        Me.Label147.TabIndex = 5379
        Me.Label147.Text = "1/3"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip1.SetToolTip(Me.Label147, "צימצום נפילה אחת ביחס משופר של 1:3")
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label142.ForeColor = System.Drawing.Color.Blue
        Me.Label142.Location = New System.Drawing.Point(785, 87)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(59, 19)
        Me.Label142.TabIndex = 5374
        Me.Label142.Text = ":צימצום"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label142, resources.GetString("Label142.ToolTip"))
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Blue
        Me.Label112.Location = New System.Drawing.Point(338, 87)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(73, 19)
        Me.Label112.TabIndex = 5353
        Me.Label112.Text = ":נחש/קבל"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label112, resources.GetString("Label112.ToolTip"))
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Red
        Me.Button1.Location = New System.Drawing.Point(778, 25)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(64, 25)
        Me.Button1.TabIndex = 5335
        Me.Button1.Text = "בטל"
        Me.ToolTip1.SetToolTip(Me.Button1, "בטל את התוכנית")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label247
        '
        Me.Label247.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label247.ForeColor = System.Drawing.Color.Blue
        Me.Label247.Location = New System.Drawing.Point(298, 629)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(32, 15)
        Me.Label247.TabIndex = 5774
        Me.Label247.Text = "זוגות"
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label247, resources.GetString("Label247.ToolTip"))
        '
        'Label248
        '
        Me.Label248.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label248.ForeColor = System.Drawing.Color.Blue
        Me.Label248.Location = New System.Drawing.Point(252, 629)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(48, 15)
        Me.Label248.TabIndex = 5775
        Me.Label248.Text = "שלישיות"
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label248, resources.GetString("Label248.ToolTip"))
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.Button17.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button17.ForeColor = System.Drawing.Color.Black
        Me.Button17.Location = New System.Drawing.Point(136, 105)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(46, 44)
        Me.Button17.TabIndex = 6184
        Me.Button17.Text = "מחק" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "משחק" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "מ" & _
            "סומן"
        Me.ToolTip1.SetToolTip(Me.Button17, "סמן משחק ולחץ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".כאן למחיקתו")
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Label206
        '
        Me.Label206.BackColor = System.Drawing.Color.Yellow
        Me.Label206.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label206.ForeColor = System.Drawing.Color.Blue
        Me.Label206.Image = My.Resources.Resources.EnclosedCombin
        Me.Label206.Location = New System.Drawing.Point(769, 614)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(66, 50)
        Me.Label206.TabIndex = 5444
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label206, "תאור גרפי המתאר ככל שניתן את הצירופים החסומים. בדרך כלל לא ניתן לכלול באותו צירוף" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".משחקים סמוכים המסומנים" & _
                " בצבע זה. ההגבלה בהתאם לנתוני ה""טוטו"" אם יש גישה לאינטרנט" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label110
        '
        Me.Label110.Image = My.Resources.Resources.form8_label
        Me.Label110.Location = New System.Drawing.Point(1, 104)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(126, 45)
        Me.Label110.TabIndex = 5436
        Me.ToolTip1.SetToolTip(Me.Label110, resources.GetString("Label110.ToolTip"))
        '
        'Button372
        '
        Me.Button372.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button372.ForeColor = System.Drawing.Color.Green
        Me.Button372.Image = CType(resources.GetObject("Button372.Image"), System.Drawing.Image)
        Me.Button372.Location = New System.Drawing.Point(632, 97)
        Me.Button372.Name = "Button372"
        Me.Button372.Size = New System.Drawing.Size(16, 18)
        Me.Button372.TabIndex = 6201
        Me.ToolTip1.SetToolTip(Me.Button372, "משחק הבא")
        Me.Button372.UseVisualStyleBackColor = True
        Me.Button372.Visible = False
        '
        'Button373
        '
        Me.Button373.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button373.ForeColor = System.Drawing.Color.Green
        Me.Button373.Image = CType(resources.GetObject("Button373.Image"), System.Drawing.Image)
        Me.Button373.Location = New System.Drawing.Point(632, 78)
        Me.Button373.Name = "Button373"
        Me.Button373.Size = New System.Drawing.Size(16, 18)
        Me.Button373.TabIndex = 6200
        Me.ToolTip1.SetToolTip(Me.Button373, "משחק קודם")
        Me.Button373.UseVisualStyleBackColor = True
        Me.Button373.Visible = False
        '
        'Button374
        '
        Me.Button374.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button374.ForeColor = System.Drawing.Color.Green
        Me.Button374.Image = CType(resources.GetObject("Button374.Image"), System.Drawing.Image)
        Me.Button374.Location = New System.Drawing.Point(676, 97)
        Me.Button374.Name = "Button374"
        Me.Button374.Size = New System.Drawing.Size(16, 22)
        Me.Button374.TabIndex = 6199
        Me.ToolTip1.SetToolTip(Me.Button374, "סוף תוכנייה")
        Me.Button374.UseVisualStyleBackColor = True
        Me.Button374.Visible = False
        '
        'Button375
        '
        Me.Button375.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button375.ForeColor = System.Drawing.Color.Green
        Me.Button375.Image = CType(resources.GetObject("Button375.Image"), System.Drawing.Image)
        Me.Button375.Location = New System.Drawing.Point(676, 74)
        Me.Button375.Name = "Button375"
        Me.Button375.Size = New System.Drawing.Size(16, 22)
        Me.Button375.TabIndex = 6198
        Me.ToolTip1.SetToolTip(Me.Button375, "תחילת תוכנייה")
        Me.Button375.UseVisualStyleBackColor = True
        Me.Button375.Visible = False
        '
        'Button376
        '
        Me.Button376.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button376.ForeColor = System.Drawing.Color.Green
        Me.Button376.Image = CType(resources.GetObject("Button376.Image"), System.Drawing.Image)
        Me.Button376.Location = New System.Drawing.Point(654, 97)
        Me.Button376.Name = "Button376"
        Me.Button376.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button376.Size = New System.Drawing.Size(16, 20)
        Me.Button376.TabIndex = 6197
        Me.ToolTip1.SetToolTip(Me.Button376, "הצג 50 משחקים הבאים")
        Me.Button376.UseVisualStyleBackColor = True
        Me.Button376.Visible = False
        '
        'Button377
        '
        Me.Button377.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button377.ForeColor = System.Drawing.Color.Green
        Me.Button377.Image = CType(resources.GetObject("Button377.Image"), System.Drawing.Image)
        Me.Button377.Location = New System.Drawing.Point(654, 76)
        Me.Button377.Name = "Button377"
        Me.Button377.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Button377.Size = New System.Drawing.Size(16, 20)
        Me.Button377.TabIndex = 6196
        Me.ToolTip1.SetToolTip(Me.Button377, "הצג 50 משחקים קודמים")
        Me.Button377.UseVisualStyleBackColor = True
        Me.Button377.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(763, 545)
        Me.TextBox1.MaxLength = 9
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(78, 25)
        Me.TextBox1.TabIndex = 5707
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label181.ForeColor = System.Drawing.Color.Green
        Me.Label181.Location = New System.Drawing.Point(813, 150)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(21, 15)
        Me.Label181.TabIndex = 5414
        Me.Label181.Text = "10"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label182.ForeColor = System.Drawing.Color.Green
        Me.Label182.Location = New System.Drawing.Point(813, 165)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(21, 15)
        Me.Label182.TabIndex = 5415
        Me.Label182.Text = "20"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label183.ForeColor = System.Drawing.Color.Green
        Me.Label183.Location = New System.Drawing.Point(813, 180)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(21, 15)
        Me.Label183.TabIndex = 5416
        Me.Label183.Text = "30"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label184.ForeColor = System.Drawing.Color.Green
        Me.Label184.Location = New System.Drawing.Point(813, 195)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(21, 15)
        Me.Label184.TabIndex = 5417
        Me.Label184.Text = "50"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label189.ForeColor = System.Drawing.Color.Green
        Me.Label189.Location = New System.Drawing.Point(812, 210)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(28, 15)
        Me.Label189.TabIndex = 5418
        Me.Label189.Text = "100"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label217.ForeColor = System.Drawing.Color.Green
        Me.Label217.Location = New System.Drawing.Point(826, 494)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(14, 15)
        Me.Label217.TabIndex = 5460
        Me.Label217.Text = "9"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label215.ForeColor = System.Drawing.Color.Green
        Me.Label215.Location = New System.Drawing.Point(826, 479)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(14, 15)
        Me.Label215.TabIndex = 5458
        Me.Label215.Text = "8"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label214.ForeColor = System.Drawing.Color.Green
        Me.Label214.Location = New System.Drawing.Point(826, 464)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(14, 15)
        Me.Label214.TabIndex = 5457
        Me.Label214.Text = "7"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label213.ForeColor = System.Drawing.Color.Green
        Me.Label213.Location = New System.Drawing.Point(704, 629)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(14, 15)
        Me.Label213.TabIndex = 5450
        Me.Label213.Text = "7"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label212.ForeColor = System.Drawing.Color.Green
        Me.Label212.Location = New System.Drawing.Point(718, 629)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(47, 15)
        Me.Label212.TabIndex = 5449
        Me.Label212.Text = "8   9 10"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label211.ForeColor = System.Drawing.Color.Green
        Me.Label211.Location = New System.Drawing.Point(813, 285)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(31, 14)
        Me.Label211.TabIndex = 5448
        Me.Label211.Text = "1000"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label210.ForeColor = System.Drawing.Color.Green
        Me.Label210.Location = New System.Drawing.Point(813, 299)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(31, 14)
        Me.Label210.TabIndex = 5447
        Me.Label210.Text = "2000"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label205.ForeColor = System.Drawing.Color.Green
        Me.Label205.Location = New System.Drawing.Point(813, 270)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(28, 15)
        Me.Label205.TabIndex = 5446
        Me.Label205.Text = "800"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label200
        '
        Me.Label200.Font = New System.Drawing.Font("Arial", 12.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label200.ForeColor = System.Drawing.Color.Green
        Me.Label200.Location = New System.Drawing.Point(774, 104)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(54, 44)
        Me.Label200.TabIndex = 5432
        Me.Label200.Text = "מחיר" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "לטופס"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label197
        '
        Me.Label197.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label197.ForeColor = System.Drawing.Color.Green
        Me.Label197.Location = New System.Drawing.Point(783, 336)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(16, 23)
        Me.Label197.TabIndex = 5431
        Me.Label197.Text = "2"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label198
        '
        Me.Label198.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label198.ForeColor = System.Drawing.Color.Green
        Me.Label198.Location = New System.Drawing.Point(796, 336)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(16, 23)
        Me.Label198.TabIndex = 5430
        Me.Label198.Text = "X"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label199
        '
        Me.Label199.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label199.ForeColor = System.Drawing.Color.Green
        Me.Label199.Location = New System.Drawing.Point(811, 336)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(16, 23)
        Me.Label199.TabIndex = 5429
        Me.Label199.Text = "1"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label190.ForeColor = System.Drawing.Color.Green
        Me.Label190.Location = New System.Drawing.Point(826, 450)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(14, 15)
        Me.Label190.TabIndex = 5428
        Me.Label190.Text = "6"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label191.ForeColor = System.Drawing.Color.Green
        Me.Label191.Location = New System.Drawing.Point(826, 435)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(14, 15)
        Me.Label191.TabIndex = 5427
        Me.Label191.Text = "5"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label192.ForeColor = System.Drawing.Color.Green
        Me.Label192.Location = New System.Drawing.Point(826, 420)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(14, 15)
        Me.Label192.TabIndex = 5426
        Me.Label192.Text = "4"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label193.ForeColor = System.Drawing.Color.Green
        Me.Label193.Location = New System.Drawing.Point(826, 404)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(14, 15)
        Me.Label193.TabIndex = 5425
        Me.Label193.Text = "3"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label194.ForeColor = System.Drawing.Color.Green
        Me.Label194.Location = New System.Drawing.Point(826, 389)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(14, 15)
        Me.Label194.TabIndex = 5424
        Me.Label194.Text = "2"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label195.ForeColor = System.Drawing.Color.Green
        Me.Label195.Location = New System.Drawing.Point(826, 375)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(14, 15)
        Me.Label195.TabIndex = 5423
        Me.Label195.Text = "1"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label196
        '
        Me.Label196.AutoSize = True

    End Sub

End Class
