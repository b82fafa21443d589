Partial Class Form35
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Label350
        '
        Me.Label350.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label350.ForeColor = System.Drawing.Color.Green
        Me.Label350.Location = New System.Drawing.Point(339, 539)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(63, 19)
        Me.Label350.TabIndex = 2714
        Me.Label350.Text = ":הגרלות"
        Me.Label350.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label350, ".למשחק רב הגרלתי, סמן מספר הגרלות" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(3, 560)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(674, 42)
        Me.Label1.TabIndex = 2715
        Me.Label1.Text = "הערה"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label270
        '
        Me.Label270.AutoSize = True
        Me.Label270.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label270.ForeColor = System.Drawing.Color.Blue
        Me.Label270.Location = New System.Drawing.Point(629, 131)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(14, 13)
        Me.Label270.TabIndex = 2747
        Me.Label270.Text = "2"
        Me.Label270.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label269
        '
        Me.Label269.AutoSize = True
        Me.Label269.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label269.ForeColor = System.Drawing.Color.Blue
        Me.Label269.Location = New System.Drawing.Point(649, 102)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(14, 13)
        Me.Label269.TabIndex = 2746
        Me.Label269.Text = "1"
        Me.Label269.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label138.ForeColor = System.Drawing.Color.Green
        Me.Label138.Location = New System.Drawing.Point(602, 102)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(21, 13)
        Me.Label138.TabIndex = 2745
        Me.Label138.Text = "10"
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.Green
        Me.Label139.Location = New System.Drawing.Point(546, 102)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(14, 13)
        Me.Label139.TabIndex = 2744
        Me.Label139.Text = "7"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.Green
        Me.Label140.Location = New System.Drawing.Point(586, 102)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(14, 13)
        Me.Label140.TabIndex = 2743
        Me.Label140.Text = "9"
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label141.ForeColor = System.Drawing.Color.Green
        Me.Label141.Location = New System.Drawing.Point(566, 102)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(14, 13)
        Me.Label141.TabIndex = 2742
        Me.Label141.Text = "8"
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label142.ForeColor = System.Drawing.Color.Green
        Me.Label142.Location = New System.Drawing.Point(486, 102)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(14, 13)
        Me.Label142.TabIndex = 2741
        Me.Label142.Text = "4"
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label143.ForeColor = System.Drawing.Color.Green
        Me.Label143.Location = New System.Drawing.Point(526, 102)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(14, 13)
        Me.Label143.TabIndex = 2740
        Me.Label143.Text = "6"
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.Green
        Me.Label144.Location = New System.Drawing.Point(506, 102)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(14, 13)
        Me.Label144.TabIndex = 2739
        Me.Label144.Text = "5"
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.Green
        Me.Label145.Location = New System.Drawing.Point(426, 102)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(14, 13)
        Me.Label145.TabIndex = 2738
        Me.Label145.Text = "1"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label146.ForeColor = System.Drawing.Color.Green
        Me.Label146.Location = New System.Drawing.Point(466, 102)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(14, 13)
        Me.Label146.TabIndex = 2737
        Me.Label146.Text = "3"
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label147.ForeColor = System.Drawing.Color.Green
        Me.Label147.Location = New System.Drawing.Point(446, 102)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(14, 13)
        Me.Label147.TabIndex = 2736
        Me.Label147.Text = "2"
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label128.ForeColor = System.Drawing.Color.Blue
        Me.Label128.Location = New System.Drawing.Point(392, 102)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(21, 13)
        Me.Label128.TabIndex = 2735
        Me.Label128.Text = "10"
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label129.ForeColor = System.Drawing.Color.Blue
        Me.Label129.Location = New System.Drawing.Point(336, 102)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(14, 13)
        Me.Label129.TabIndex = 2734
        Me.Label129.Text = "7"
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label130.ForeColor = System.Drawing.Color.Blue
        Me.Label130.Location = New System.Drawing.Point(376, 102)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(14, 13)
        Me.Label130.TabIndex = 2733
        Me.Label130.Text = "9"
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label131
        '
        Me.Label131.AutoSize = True
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label131.ForeColor = System.Drawing.Color.Blue
        Me.Label131.Location = New System.Drawing.Point(356, 102)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(14, 13)
        Me.Label131.TabIndex = 2732
        Me.Label131.Text = "8"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label132
        '
        Me.Label132.AutoSize = True
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label132.ForeColor = System.Drawing.Color.Blue
        Me.Label132.Location = New System.Drawing.Point(276, 102)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(14, 13)
        Me.Label132.TabIndex = 2731
        Me.Label132.Text = "4"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.Blue
        Me.Label133.Location = New System.Drawing.Point(316, 102)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(14, 13)
        Me.Label133.TabIndex = 2730
        Me.Label133.Text = "6"
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.Blue
        Me.Label134.Location = New System.Drawing.Point(296, 102)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(14, 13)
        Me.Label134.TabIndex = 2729
        Me.Label134.Text = "5"
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label135.ForeColor = System.Drawing.Color.Blue
        Me.Label135.Location = New System.Drawing.Point(216, 102)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(14, 13)
        Me.Label135.TabIndex = 2728
        Me.Label135.Text = "1"
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label136.ForeColor = System.Drawing.Color.Blue
        Me.Label136.Location = New System.Drawing.Point(256, 102)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(14, 13)
        Me.Label136.TabIndex = 2727
        Me.Label136.Text = "3"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.Blue
        Me.Label137.Location = New System.Drawing.Point(236, 102)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(14, 13)
        Me.Label137.TabIndex = 2726
        Me.Label137.Text = "2"
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Green
        Me.Label31.Location = New System.Drawing.Point(179, 102)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(21, 13)
        Me.Label31.TabIndex = 2725
        Me.Label31.Text = "10"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Green
        Me.Label28.Location = New System.Drawing.Point(123, 102)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(14, 13)
        Me.Label28.TabIndex = 2724
        Me.Label28.Text = "7"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Green
        Me.Label29.Location = New System.Drawing.Point(163, 102)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(14, 13)
        Me.Label29.TabIndex = 2723
        Me.Label29.Text = "9"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Green
        Me.Label30.Location = New System.Drawing.Point(143, 102)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(14, 13)
        Me.Label30.TabIndex = 2722
        Me.Label30.Text = "8"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Green
        Me.Label25.Location = New System.Drawing.Point(62, 102)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(14, 13)
        Me.Label25.TabIndex = 2721
        Me.Label25.Text = "4"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Green
        Me.Label26.Location = New System.Drawing.Point(103, 102)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(14, 13)
        Me.Label26.TabIndex = 2720
        Me.Label26.Text = "6"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Green
        Me.Label27.Location = New System.Drawing.Point(83, 102)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(14, 13)
        Me.Label27.TabIndex = 2719
        Me.Label27.Text = "5"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Green
        Me.Label22.Location = New System.Drawing.Point(3, 102)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(14, 13)
        Me.Label22.TabIndex = 2718
        Me.Label22.Text = "1"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Green
        Me.Label23.Location = New System.Drawing.Point(43, 102)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(14, 13)
        Me.Label23.TabIndex = 2717
        Me.Label23.Text = "3"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Green
        Me.Label24.Location = New System.Drawing.Point(23, 102)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(14, 13)
        Me.Label24.TabIndex = 2716
        Me.Label24.Text = "2"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label272
        '
        Me.Label272.AutoSize = True
        Me.Label272.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label272.ForeColor = System.Drawing.Color.Blue
        Me.Label272.Location = New System.Drawing.Point(628, 162)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(14, 13)
        Me.Label272.TabIndex = 2779
        Me.Label272.Text = "4"
        Me.Label272.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label271.ForeColor = System.Drawing.Color.Blue
        Me.Label271.Location = New System.Drawing.Point(649, 131)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(14, 13)
        Me.Label271.TabIndex = 2778
        Me.Label271.Text = "3"
        Me.Label271.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label158.ForeColor = System.Drawing.Color.Green
        Me.Label158.Location = New System.Drawing.Point(582, 131)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(21, 13)
        Me.Label158.TabIndex = 2777
        Me.Label158.Text = "19"
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label159.ForeColor = System.Drawing.Color.Green
        Me.Label159.Location = New System.Drawing.Point(602, 131)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(21, 13)
        Me.Label159.TabIndex = 2776
        Me.Label159.Text = "20"
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label160.ForeColor = System.Drawing.Color.Green
        Me.Label160.Location = New System.Drawing.Point(522, 131)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(21, 13)
        Me.Label160.TabIndex = 2775
        Me.Label160.Text = "16"
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label161.ForeColor = System.Drawing.Color.Green
        Me.Label161.Location = New System.Drawing.Point(562, 131)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(21, 13)
        Me.Label161.TabIndex = 2774
        Me.Label161.Text = "18"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label162.ForeColor = System.Drawing.Color.Green
        Me.Label162.Location = New System.Drawing.Point(542, 131)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(21, 13)
        Me.Label162.TabIndex = 2773
        Me.Label162.Text = "17"
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label163.ForeColor = System.Drawing.Color.Green
        Me.Label163.Location = New System.Drawing.Point(462, 131)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(21, 13)
        Me.Label163.TabIndex = 2772
        Me.Label163.Text = "13"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label164.ForeColor = System.Drawing.Color.Green
        Me.Label164.Location = New System.Drawing.Point(502, 131)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(21, 13)
        Me.Label164.TabIndex = 2771
        Me.Label164.Text = "15"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label165.ForeColor = System.Drawing.Color.Green
        Me.Label165.Location = New System.Drawing.Point(482, 131)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(21, 13)
        Me.Label165.TabIndex = 2770
        Me.Label165.Text = "14"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.Green
        Me.Label166.Location = New System.Drawing.Point(442, 131)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(21, 13)
        Me.Label166.TabIndex = 2769
        Me.Label166.Text = "12"
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label167.ForeColor = System.Drawing.Color.Green
        Me.Label167.Location = New System.Drawing.Point(422, 131)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(21, 13)
        Me.Label167.TabIndex = 2768
        Me.Label167.Text = "11"
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.Blue
        Me.Label148.Location = New System.Drawing.Point(371, 131)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(21, 13)
        Me.Label148.TabIndex = 2767
        Me.Label148.Text = "19"
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.Blue
        Me.Label149.Location = New System.Drawing.Point(393, 131)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(21, 13)
        Me.Label149.TabIndex = 2766
        Me.Label149.Text = "20"
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.Blue
        Me.Label150.Location = New System.Drawing.Point(312, 131)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(21, 13)
        Me.Label150.TabIndex = 2765
        Me.Label150.Text = "16"
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.Blue
        Me.Label151.Location = New System.Drawing.Point(351, 131)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(21, 13)
        Me.Label151.TabIndex = 2764
        Me.Label151.Text = "18"
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label152.ForeColor = System.Drawing.Color.Blue
        Me.Label152.Location = New System.Drawing.Point(332, 131)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(21, 13)
        Me.Label152.TabIndex = 2763
        Me.Label152.Text = "17"
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.Blue
        Me.Label153.Location = New System.Drawing.Point(252, 131)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(21, 13)
        Me.Label153.TabIndex = 2762
        Me.Label153.Text = "13"
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label154.ForeColor = System.Drawing.Color.Blue
        Me.Label154.Location = New System.Drawing.Point(292, 131)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(21, 13)
        Me.Label154.TabIndex = 2761
        Me.Label154.Text = "15"
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label155.ForeColor = System.Drawing.Color.Blue
        Me.Label155.Location = New System.Drawing.Point(272, 131)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(21, 13)
        Me.Label155.TabIndex = 2760
        Me.Label155.Text = "14"
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.Blue
        Me.Label156.Location = New System.Drawing.Point(232, 131)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(21, 13)
        Me.Label156.TabIndex = 2759
        Me.Label156.Text = "12"
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label157.ForeColor = System.Drawing.Color.Blue
        Me.Label157.Location = New System.Drawing.Point(213, 131)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(21, 13)
        Me.Label157.TabIndex = 2758
        Me.Label157.Text = "11"
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.Green
        Me.Label40.Location = New System.Drawing.Point(159, 131)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(21, 13)
        Me.Label40.TabIndex = 2757
        Me.Label40.Text = "19"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Green
        Me.Label42.Location = New System.Drawing.Point(179, 131)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(21, 13)
        Me.Label42.TabIndex = 2756
        Me.Label42.Text = "20"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Green
        Me.Label37.Location = New System.Drawing.Point(99, 131)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(21, 13)
        Me.Label37.TabIndex = 2755
        Me.Label37.Text = "16"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Green
        Me.Label38.Location = New System.Drawing.Point(139, 131)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(21, 13)
        Me.Label38.TabIndex = 2754
        Me.Label38.Text = "18"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Green
        Me.Label39.Location = New System.Drawing.Point(119, 131)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(21, 13)
        Me.Label39.TabIndex = 2753
        Me.Label39.Text = "17"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Green
        Me.Label34.Location = New System.Drawing.Point(39, 131)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(21, 13)
        Me.Label34.TabIndex = 2752
        Me.Label34.Text = "13"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Green
        Me.Label35.Location = New System.Drawing.Point(79, 131)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(21, 13)
        Me.Label35.TabIndex = 2751
        Me.Label35.Text = "15"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.Green
        Me.Label36.Location = New System.Drawing.Point(59, 131)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(21, 13)
        Me.Label36.TabIndex = 2750
        Me.Label36.Text = "14"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Green
        Me.Label32.Location = New System.Drawing.Point(19, 131)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(21, 13)
        Me.Label32.TabIndex = 2749
        Me.Label32.Text = "12"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Green
        Me.Label33.Location = New System.Drawing.Point(0, 131)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(21, 13)
        Me.Label33.TabIndex = 2748
        Me.Label33.Text = "11"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label274
        '
        Me.Label274.AutoSize = True
        Me.Label274.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label274.ForeColor = System.Drawing.Color.Blue
        Me.Label274.Location = New System.Drawing.Point(629, 191)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(14, 13)
        Me.Label274.TabIndex = 2811
        Me.Label274.Text = "6"
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label273.ForeColor = System.Drawing.Color.Blue
        Me.Label273.Location = New System.Drawing.Point(648, 162)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(14, 13)
        Me.Label273.TabIndex = 2810
        Me.Label273.Text = "5"
        Me.Label273.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label178.ForeColor = System.Drawing.Color.Green
        Me.Label178.Location = New System.Drawing.Point(562, 162)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(21, 13)
        Me.Label178.TabIndex = 2809
        Me.Label178.Text = "28"
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label179.ForeColor = System.Drawing.Color.Green
        Me.Label179.Location = New System.Drawing.Point(603, 162)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(21, 13)
        Me.Label179.TabIndex = 2808
        Me.Label179.Text = "30"
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label180.ForeColor = System.Drawing.Color.Green
        Me.Label180.Location = New System.Drawing.Point(582, 162)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(21, 13)
        Me.Label180.TabIndex = 2807
        Me.Label180.Text = "29"
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label181.ForeColor = System.Drawing.Color.Green
        Me.Label181.Location = New System.Drawing.Point(502, 162)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(21, 13)
        Me.Label181.TabIndex = 2806
        Me.Label181.Text = "25"
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label182
        '
        Me.Label182.AutoSize = True
        Me.Label182.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label182.ForeColor = System.Drawing.Color.Green
        Me.Label182.Location = New System.Drawing.Point(543, 162)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(21, 13)
        Me.Label182.TabIndex = 2805
        Me.Label182.Text = "27"
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label183.ForeColor = System.Drawing.Color.Green
        Me.Label183.Location = New System.Drawing.Point(522, 162)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(21, 13)
        Me.Label183.TabIndex = 2804
        Me.Label183.Text = "26"
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label184
        '
        Me.Label184.AutoSize = True
        Me.Label184.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label184.ForeColor = System.Drawing.Color.Green
        Me.Label184.Location = New System.Drawing.Point(443, 162)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(21, 13)
        Me.Label184.TabIndex = 2803
        Me.Label184.Text = "22"
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label185
        '
        Me.Label185.AutoSize = True
        Me.Label185.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label185.ForeColor = System.Drawing.Color.Green
        Me.Label185.Location = New System.Drawing.Point(483, 162)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(21, 13)
        Me.Label185.TabIndex = 2802
        Me.Label185.Text = "24"
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label186
        '
        Me.Label186.AutoSize = True
        Me.Label186.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label186.ForeColor = System.Drawing.Color.Green
        Me.Label186.Location = New System.Drawing.Point(463, 162)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(21, 13)
        Me.Label186.TabIndex = 2801
        Me.Label186.Text = "23"
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label187
        '
        Me.Label187.AutoSize = True
        Me.Label187.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label187.ForeColor = System.Drawing.Color.Green
        Me.Label187.Location = New System.Drawing.Point(423, 162)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(21, 13)
        Me.Label187.TabIndex = 2800
        Me.Label187.Text = "21"
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label168.ForeColor = System.Drawing.Color.Blue
        Me.Label168.Location = New System.Drawing.Point(353, 162)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(21, 13)
        Me.Label168.TabIndex = 2799
        Me.Label168.Text = "28"
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label169
        '
        Me.Label169.AutoSize = True
        Me.Label169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label169.ForeColor = System.Drawing.Color.Blue
        Me.Label169.Location = New System.Drawing.Point(392, 162)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(21, 13)
        Me.Label169.TabIndex = 2798
        Me.Label169.Text = "30"
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.Blue
        Me.Label170.Location = New System.Drawing.Point(373, 162)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(21, 13)
        Me.Label170.TabIndex = 2797
        Me.Label170.Text = "29"
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label171.ForeColor = System.Drawing.Color.Blue
        Me.Label171.Location = New System.Drawing.Point(293, 162)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(21, 13)
        Me.Label171.TabIndex = 2796
        Me.Label171.Text = "25"
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label172.ForeColor = System.Drawing.Color.Blue
        Me.Label172.Location = New System.Drawing.Point(333, 162)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(21, 13)
        Me.Label172.TabIndex = 2795
        Me.Label172.Text = "27"
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label173.ForeColor = System.Drawing.Color.Blue
        Me.Label173.Location = New System.Drawing.Point(313, 162)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(21, 13)
        Me.Label173.TabIndex = 2794
        Me.Label173.Text = "26"
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label174.ForeColor = System.Drawing.Color.Blue
        Me.Label174.Location = New System.Drawing.Point(233, 162)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(21, 13)
        Me.Label174.TabIndex = 2793
        Me.Label174.Text = "22"
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label175.ForeColor = System.Drawing.Color.Blue
        Me.Label175.Location = New System.Drawing.Point(273, 162)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(21, 13)
        Me.Label175.TabIndex = 2792
        Me.Label175.Text = "24"
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label176.ForeColor = System.Drawing.Color.Blue
        Me.Label176.Location = New System.Drawing.Point(253, 162)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(21, 13)
        Me.Label176.TabIndex = 2791
        Me.Label176.Text = "23"
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label177.ForeColor = System.Drawing.Color.Blue
        Me.Label177.Location = New System.Drawing.Point(212, 162)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(21, 13)
        Me.Label177.TabIndex = 2790
        Me.Label177.Text = "21"
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Green
        Me.Label49.Location = New System.Drawing.Point(140, 162)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(21, 13)
        Me.Label49.TabIndex = 2789
        Me.Label49.Text = "28"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Green
        Me.Label50.Location = New System.Drawing.Point(180, 162)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(21, 13)
        Me.Label50.TabIndex = 2788
        Me.Label50.Text = "30"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Green
        Me.Label51.Location = New System.Drawing.Point(159, 162)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(21, 13)
        Me.Label51.TabIndex = 2787
        Me.Label51.Text = "29"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Green
        Me.Label46.Location = New System.Drawing.Point(80, 162)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(21, 13)
        Me.Label46.TabIndex = 2786
        Me.Label46.Text = "25"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Green
        Me.Label47.Location = New System.Drawing.Point(120, 162)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(21, 13)
        Me.Label47.TabIndex = 2785
        Me.Label47.Text = "27"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Green
        Me.Label48.Location = New System.Drawing.Point(100, 162)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(21, 13)
        Me.Label48.TabIndex = 2784
        Me.Label48.Text = "26"
    End Sub

End Class
