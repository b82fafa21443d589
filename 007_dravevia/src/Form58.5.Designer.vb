Partial Class Form58
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Button230
        '
        Me.Button230.Name = "Button230"
        Me.Button230.Size = New System.Drawing.Size(33, 21)
        Me.Button230.TabIndex = 6074
        Me.Button230.Text = "251"
        Me.Button230.UseCompatibleTextRendering = True
        Me.Button230.UseVisualStyleBackColor = False
        '
        'Button231
        '
        Me.Button231.BackColor = System.Drawing.Color.White
        Me.Button231.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button231.Location = New System.Drawing.Point(425, 310)
        Me.Button231.Name = "Button231"
        Me.Button231.Size = New System.Drawing.Size(33, 21)
        Me.Button231.TabIndex = 6073
        Me.Button231.Text = "250"
        Me.Button231.UseCompatibleTextRendering = True
        Me.Button231.UseVisualStyleBackColor = False
        '
        'Button232
        '
        Me.Button232.BackColor = System.Drawing.Color.White
        Me.Button232.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button232.Location = New System.Drawing.Point(425, 289)
        Me.Button232.Name = "Button232"
        Me.Button232.Size = New System.Drawing.Size(33, 21)
        Me.Button232.TabIndex = 6072
        Me.Button232.Text = "249"
        Me.Button232.UseCompatibleTextRendering = True
        Me.Button232.UseVisualStyleBackColor = False
        '
        'Button233
        '
        Me.Button233.BackColor = System.Drawing.Color.White
        Me.Button233.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button233.Location = New System.Drawing.Point(425, 268)
        Me.Button233.Name = "Button233"
        Me.Button233.Size = New System.Drawing.Size(33, 21)
        Me.Button233.TabIndex = 6071
        Me.Button233.Text = "248"
        Me.Button233.UseCompatibleTextRendering = True
        Me.Button233.UseVisualStyleBackColor = False
        '
        'Button234
        '
        Me.Button234.BackColor = System.Drawing.Color.White
        Me.Button234.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button234.Location = New System.Drawing.Point(425, 247)
        Me.Button234.Name = "Button234"
        Me.Button234.Size = New System.Drawing.Size(33, 21)
        Me.Button234.TabIndex = 6070
        Me.Button234.Text = "247"
        Me.Button234.UseCompatibleTextRendering = True
        Me.Button234.UseVisualStyleBackColor = False
        '
        'Button235
        '
        Me.Button235.BackColor = System.Drawing.Color.White
        Me.Button235.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button235.Location = New System.Drawing.Point(425, 226)
        Me.Button235.Name = "Button235"
        Me.Button235.Size = New System.Drawing.Size(33, 21)
        Me.Button235.TabIndex = 6069
        Me.Button235.Text = "246"
        Me.Button235.UseCompatibleTextRendering = True
        Me.Button235.UseVisualStyleBackColor = False
        '
        'Button236
        '
        Me.Button236.BackColor = System.Drawing.Color.White
        Me.Button236.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button236.Location = New System.Drawing.Point(425, 205)
        Me.Button236.Name = "Button236"
        Me.Button236.Size = New System.Drawing.Size(33, 21)
        Me.Button236.TabIndex = 6068
        Me.Button236.Text = "245"
        Me.Button236.UseCompatibleTextRendering = True
        Me.Button236.UseVisualStyleBackColor = False
        '
        'Button237
        '
        Me.Button237.BackColor = System.Drawing.Color.White
        Me.Button237.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button237.Location = New System.Drawing.Point(425, 184)
        Me.Button237.Name = "Button237"
        Me.Button237.Size = New System.Drawing.Size(33, 21)
        Me.Button237.TabIndex = 6067
        Me.Button237.Text = "244"
        Me.Button237.UseCompatibleTextRendering = True
        Me.Button237.UseVisualStyleBackColor = False
        '
        'Button238
        '
        Me.Button238.BackColor = System.Drawing.Color.White
        Me.Button238.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button238.Location = New System.Drawing.Point(425, 163)
        Me.Button238.Name = "Button238"
        Me.Button238.Size = New System.Drawing.Size(33, 21)
        Me.Button238.TabIndex = 6066
        Me.Button238.Text = "243"
        Me.Button238.UseCompatibleTextRendering = True
        Me.Button238.UseVisualStyleBackColor = False
        '
        'Button239
        '
        Me.Button239.BackColor = System.Drawing.Color.White
        Me.Button239.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button239.Location = New System.Drawing.Point(425, 142)
        Me.Button239.Name = "Button239"
        Me.Button239.Size = New System.Drawing.Size(33, 21)
        Me.Button239.TabIndex = 6065
        Me.Button239.Text = "242"
        Me.Button239.UseCompatibleTextRendering = True
        Me.Button239.UseVisualStyleBackColor = False
        '
        'Button240
        '
        Me.Button240.BackColor = System.Drawing.Color.White
        Me.Button240.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button240.Location = New System.Drawing.Point(425, 121)
        Me.Button240.Name = "Button240"
        Me.Button240.Size = New System.Drawing.Size(33, 21)
        Me.Button240.TabIndex = 6064
        Me.Button240.Text = "241"
        Me.Button240.UseCompatibleTextRendering = True
        Me.Button240.UseVisualStyleBackColor = False
        '
        'Button241
        '
        Me.Button241.BackColor = System.Drawing.Color.White
        Me.Button241.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button241.Location = New System.Drawing.Point(458, 604)
        Me.Button241.Name = "Button241"
        Me.Button241.Size = New System.Drawing.Size(33, 21)
        Me.Button241.TabIndex = 6063
        Me.Button241.Text = "240"
        Me.Button241.UseCompatibleTextRendering = True
        Me.Button241.UseVisualStyleBackColor = False
        '
        'Button242
        '
        Me.Button242.BackColor = System.Drawing.Color.White
        Me.Button242.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button242.Location = New System.Drawing.Point(458, 583)
        Me.Button242.Name = "Button242"
        Me.Button242.Size = New System.Drawing.Size(33, 21)
        Me.Button242.TabIndex = 6062
        Me.Button242.Text = "239"
        Me.Button242.UseCompatibleTextRendering = True
        Me.Button242.UseVisualStyleBackColor = False
        '
        'Button243
        '
        Me.Button243.BackColor = System.Drawing.Color.White
        Me.Button243.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button243.Location = New System.Drawing.Point(458, 562)
        Me.Button243.Name = "Button243"
        Me.Button243.Size = New System.Drawing.Size(33, 21)
        Me.Button243.TabIndex = 6061
        Me.Button243.Text = "238"
        Me.Button243.UseCompatibleTextRendering = True
        Me.Button243.UseVisualStyleBackColor = False
        '
        'Button244
        '
        Me.Button244.BackColor = System.Drawing.Color.White
        Me.Button244.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button244.Location = New System.Drawing.Point(458, 541)
        Me.Button244.Name = "Button244"
        Me.Button244.Size = New System.Drawing.Size(33, 21)
        Me.Button244.TabIndex = 6060
        Me.Button244.Text = "237"
        Me.Button244.UseCompatibleTextRendering = True
        Me.Button244.UseVisualStyleBackColor = False
        '
        'Button245
        '
        Me.Button245.BackColor = System.Drawing.Color.White
        Me.Button245.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button245.Location = New System.Drawing.Point(458, 520)
        Me.Button245.Name = "Button245"
        Me.Button245.Size = New System.Drawing.Size(33, 21)
        Me.Button245.TabIndex = 6059
        Me.Button245.Text = "236"
        Me.Button245.UseCompatibleTextRendering = True
        Me.Button245.UseVisualStyleBackColor = False
        '
        'Button246
        '
        Me.Button246.BackColor = System.Drawing.Color.White
        Me.Button246.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button246.Location = New System.Drawing.Point(458, 499)
        Me.Button246.Name = "Button246"
        Me.Button246.Size = New System.Drawing.Size(33, 21)
        Me.Button246.TabIndex = 6058
        Me.Button246.Text = "235"
        Me.Button246.UseCompatibleTextRendering = True
        Me.Button246.UseVisualStyleBackColor = False
        '
        'Button247
        '
        Me.Button247.BackColor = System.Drawing.Color.White
        Me.Button247.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button247.Location = New System.Drawing.Point(458, 478)
        Me.Button247.Name = "Button247"
        Me.Button247.Size = New System.Drawing.Size(33, 21)
        Me.Button247.TabIndex = 6057
        Me.Button247.Text = "234"
        Me.Button247.UseCompatibleTextRendering = True
        Me.Button247.UseVisualStyleBackColor = False
        '
        'Button248
        '
        Me.Button248.BackColor = System.Drawing.Color.White
        Me.Button248.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button248.Location = New System.Drawing.Point(458, 457)
        Me.Button248.Name = "Button248"
        Me.Button248.Size = New System.Drawing.Size(33, 21)
        Me.Button248.TabIndex = 6056
        Me.Button248.Text = "233"
        Me.Button248.UseCompatibleTextRendering = True
        Me.Button248.UseVisualStyleBackColor = False
        '
        'Button249
        '
        Me.Button249.BackColor = System.Drawing.Color.White
        Me.Button249.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button249.Location = New System.Drawing.Point(458, 436)
        Me.Button249.Name = "Button249"
        Me.Button249.Size = New System.Drawing.Size(33, 21)
        Me.Button249.TabIndex = 6055
        Me.Button249.Text = "232"
        Me.Button249.UseCompatibleTextRendering = True
        Me.Button249.UseVisualStyleBackColor = False
        '
        'Button250
        '
        Me.Button250.BackColor = System.Drawing.Color.White
        Me.Button250.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button250.Location = New System.Drawing.Point(458, 415)
        Me.Button250.Name = "Button250"
        Me.Button250.Size = New System.Drawing.Size(33, 21)
        Me.Button250.TabIndex = 6054
        Me.Button250.Text = "231"
        Me.Button250.UseCompatibleTextRendering = True
        Me.Button250.UseVisualStyleBackColor = False
        '
        'Button251
        '
        Me.Button251.BackColor = System.Drawing.Color.White
        Me.Button251.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button251.Location = New System.Drawing.Point(458, 394)
        Me.Button251.Name = "Button251"
        Me.Button251.Size = New System.Drawing.Size(33, 21)
        Me.Button251.TabIndex = 6053
        Me.Button251.Text = "230"
        Me.Button251.UseCompatibleTextRendering = True
        Me.Button251.UseVisualStyleBackColor = False
        '
        'Button252
        '
        Me.Button252.BackColor = System.Drawing.Color.White
        Me.Button252.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button252.Location = New System.Drawing.Point(458, 373)
        Me.Button252.Name = "Button252"
        Me.Button252.Size = New System.Drawing.Size(33, 21)
        Me.Button252.TabIndex = 6052
        Me.Button252.Text = "229"
        Me.Button252.UseCompatibleTextRendering = True
        Me.Button252.UseVisualStyleBackColor = False
        '
        'Button253
        '
        Me.Button253.BackColor = System.Drawing.Color.White
        Me.Button253.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button253.Location = New System.Drawing.Point(458, 352)
        Me.Button253.Name = "Button253"
        Me.Button253.Size = New System.Drawing.Size(33, 21)
        Me.Button253.TabIndex = 6051
        Me.Button253.Text = "228"
        Me.Button253.UseCompatibleTextRendering = True
        Me.Button253.UseVisualStyleBackColor = False
        '
        'Button254
        '
        Me.Button254.BackColor = System.Drawing.Color.White
        Me.Button254.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button254.Location = New System.Drawing.Point(458, 331)
        Me.Button254.Name = "Button254"
        Me.Button254.Size = New System.Drawing.Size(33, 21)
        Me.Button254.TabIndex = 6050
        Me.Button254.Text = "227"
        Me.Button254.UseCompatibleTextRendering = True
        Me.Button254.UseVisualStyleBackColor = False
        '
        'Button255
        '
        Me.Button255.BackColor = System.Drawing.Color.White
        Me.Button255.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button255.Location = New System.Drawing.Point(458, 310)
        Me.Button255.Name = "Button255"
        Me.Button255.Size = New System.Drawing.Size(33, 21)
        Me.Button255.TabIndex = 6049
        Me.Button255.Text = "226"
        Me.Button255.UseCompatibleTextRendering = True
        Me.Button255.UseVisualStyleBackColor = False
        '
        'Button256
        '
        Me.Button256.BackColor = System.Drawing.Color.White
        Me.Button256.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button256.Location = New System.Drawing.Point(458, 289)
        Me.Button256.Name = "Button256"
        Me.Button256.Size = New System.Drawing.Size(33, 21)
        Me.Button256.TabIndex = 6048
        Me.Button256.Text = "225"
        Me.Button256.UseCompatibleTextRendering = True
        Me.Button256.UseVisualStyleBackColor = False
        '
        'Button257
        '
        Me.Button257.BackColor = System.Drawing.Color.White
        Me.Button257.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button257.Location = New System.Drawing.Point(458, 268)
        Me.Button257.Name = "Button257"
        Me.Button257.Size = New System.Drawing.Size(33, 21)
        Me.Button257.TabIndex = 6047
        Me.Button257.Text = "224"
        Me.Button257.UseCompatibleTextRendering = True
        Me.Button257.UseVisualStyleBackColor = False
        '
        'Button258
        '
        Me.Button258.BackColor = System.Drawing.Color.White
        Me.Button258.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button258.Location = New System.Drawing.Point(458, 247)
        Me.Button258.Name = "Button258"
        Me.Button258.Size = New System.Drawing.Size(33, 21)
        Me.Button258.TabIndex = 6046
        Me.Button258.Text = "223"
        Me.Button258.UseCompatibleTextRendering = True
        Me.Button258.UseVisualStyleBackColor = False
        '
        'Button259
        '
        Me.Button259.BackColor = System.Drawing.Color.White
        Me.Button259.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button259.Location = New System.Drawing.Point(458, 226)
        Me.Button259.Name = "Button259"
        Me.Button259.Size = New System.Drawing.Size(33, 21)
        Me.Button259.TabIndex = 6045
        Me.Button259.Text = "222"
        Me.Button259.UseCompatibleTextRendering = True
        Me.Button259.UseVisualStyleBackColor = False
        '
        'Button260
        '
        Me.Button260.BackColor = System.Drawing.Color.White
        Me.Button260.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button260.Location = New System.Drawing.Point(458, 205)
        Me.Button260.Name = "Button260"
        Me.Button260.Size = New System.Drawing.Size(33, 21)
        Me.Button260.TabIndex = 6044
        Me.Button260.Text = "221"
        Me.Button260.UseCompatibleTextRendering = True
        Me.Button260.UseVisualStyleBackColor = False
        '
        'Button261
        '
        Me.Button261.BackColor = System.Drawing.Color.White
        Me.Button261.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button261.Location = New System.Drawing.Point(458, 184)
        Me.Button261.Name = "Button261"
        Me.Button261.Size = New System.Drawing.Size(33, 21)
        Me.Button261.TabIndex = 6043
        Me.Button261.Text = "220"
        Me.Button261.UseCompatibleTextRendering = True
        Me.Button261.UseVisualStyleBackColor = False
        '
        'Button262
        '
        Me.Button262.BackColor = System.Drawing.Color.White
        Me.Button262.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button262.Location = New System.Drawing.Point(458, 163)
        Me.Button262.Name = "Button262"
        Me.Button262.Size = New System.Drawing.Size(33, 21)
        Me.Button262.TabIndex = 6042
        Me.Button262.Text = "219"
        Me.Button262.UseCompatibleTextRendering = True
        Me.Button262.UseVisualStyleBackColor = False
        '
        'Button263
        '
        Me.Button263.BackColor = System.Drawing.Color.White
        Me.Button263.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button263.Location = New System.Drawing.Point(458, 142)
        Me.Button263.Name = "Button263"
        Me.Button263.Size = New System.Drawing.Size(33, 21)
        Me.Button263.TabIndex = 6041
        Me.Button263.Text = "218"
        Me.Button263.UseCompatibleTextRendering = True
        Me.Button263.UseVisualStyleBackColor = False
        '
        'Button264
        '
        Me.Button264.BackColor = System.Drawing.Color.White
        Me.Button264.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button264.Location = New System.Drawing.Point(458, 121)
        Me.Button264.Name = "Button264"
        Me.Button264.Size = New System.Drawing.Size(33, 21)
        Me.Button264.TabIndex = 6040
        Me.Button264.Text = "217"
        Me.Button264.UseCompatibleTextRendering = True
        Me.Button264.UseVisualStyleBackColor = False
        '
        'Button265
        '
        Me.Button265.BackColor = System.Drawing.Color.White
        Me.Button265.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button265.Location = New System.Drawing.Point(491, 604)
        Me.Button265.Name = "Button265"
        Me.Button265.Size = New System.Drawing.Size(33, 21)
        Me.Button265.TabIndex = 6039
        Me.Button265.Text = "216"
        Me.Button265.UseCompatibleTextRendering = True
        Me.Button265.UseVisualStyleBackColor = False
        '
        'Button266
        '
        Me.Button266.BackColor = System.Drawing.Color.White
        Me.Button266.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button266.Location = New System.Drawing.Point(491, 583)
        Me.Button266.Name = "Button266"
        Me.Button266.Size = New System.Drawing.Size(33, 21)
        Me.Button266.TabIndex = 6038
        Me.Button266.Text = "215"
        Me.Button266.UseCompatibleTextRendering = True
        Me.Button266.UseVisualStyleBackColor = False
        '
        'Button267
        '
        Me.Button267.BackColor = System.Drawing.Color.White
        Me.Button267.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button267.Location = New System.Drawing.Point(491, 562)
        Me.Button267.Name = "Button267"
        Me.Button267.Size = New System.Drawing.Size(33, 21)
        Me.Button267.TabIndex = 6037
        Me.Button267.Text = "214"
        Me.Button267.UseCompatibleTextRendering = True
        Me.Button267.UseVisualStyleBackColor = False
        '
        'Button268
        '
        Me.Button268.BackColor = System.Drawing.Color.White
        Me.Button268.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button268.Location = New System.Drawing.Point(491, 541)
        Me.Button268.Name = "Button268"
        Me.Button268.Size = New System.Drawing.Size(33, 21)
        Me.Button268.TabIndex = 6036
        Me.Button268.Text = "213"
        Me.Button268.UseCompatibleTextRendering = True
        Me.Button268.UseVisualStyleBackColor = False
        '
        'Button269
        '
        Me.Button269.BackColor = System.Drawing.Color.White
        Me.Button269.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button269.Location = New System.Drawing.Point(491, 520)
        Me.Button269.Name = "Button269"
        Me.Button269.Size = New System.Drawing.Size(33, 21)
        Me.Button269.TabIndex = 6035
        Me.Button269.Text = "212"
        Me.Button269.UseCompatibleTextRendering = True
        Me.Button269.UseVisualStyleBackColor = False
        '
        'Button270
        '
        Me.Button270.BackColor = System.Drawing.Color.White
        Me.Button270.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button270.Location = New System.Drawing.Point(491, 499)
        Me.Button270.Name = "Button270"
        Me.Button270.Size = New System.Drawing.Size(33, 21)
        Me.Button270.TabIndex = 6034
        Me.Button270.Text = "211"
        Me.Button270.UseCompatibleTextRendering = True
        Me.Button270.UseVisualStyleBackColor = False
        '
        'Button271
        '
        Me.Button271.BackColor = System.Drawing.Color.White
        Me.Button271.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button271.Location = New System.Drawing.Point(491, 478)
        Me.Button271.Name = "Button271"
        Me.Button271.Size = New System.Drawing.Size(33, 21)
        Me.Button271.TabIndex = 6033
        Me.Button271.Text = "210"
        Me.Button271.UseCompatibleTextRendering = True
        Me.Button271.UseVisualStyleBackColor = False
        '
        'Button272
        '
        Me.Button272.BackColor = System.Drawing.Color.White
        Me.Button272.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button272.Location = New System.Drawing.Point(491, 457)
        Me.Button272.Name = "Button272"
        Me.Button272.Size = New System.Drawing.Size(33, 21)
        Me.Button272.TabIndex = 6032
        Me.Button272.Text = "209"
        Me.Button272.UseCompatibleTextRendering = True
        Me.Button272.UseVisualStyleBackColor = False
        '
        'Button273
        '
        Me.Button273.BackColor = System.Drawing.Color.White
        Me.Button273.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button273.Location = New System.Drawing.Point(491, 436)
        Me.Button273.Name = "Button273"
        Me.Button273.Size = New System.Drawing.Size(33, 21)
        Me.Button273.TabIndex = 6031
        Me.Button273.Text = "208"
        Me.Button273.UseCompatibleTextRendering = True
        Me.Button273.UseVisualStyleBackColor = False
        '
        'Button274
        '
        Me.Button274.BackColor = System.Drawing.Color.White
        Me.Button274.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button274.Location = New System.Drawing.Point(491, 415)
        Me.Button274.Name = "Button274"
        Me.Button274.Size = New System.Drawing.Size(33, 21)
        Me.Button274.TabIndex = 6030
        Me.Button274.Text = "207"
        Me.Button274.UseCompatibleTextRendering = True
        Me.Button274.UseVisualStyleBackColor = False
        '
        'Button275
        '
        Me.Button275.BackColor = System.Drawing.Color.White
        Me.Button275.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button275.Location = New System.Drawing.Point(491, 394)
        Me.Button275.Name = "Button275"
        Me.Button275.Size = New System.Drawing.Size(33, 21)
        Me.Button275.TabIndex = 6029
        Me.Button275.Text = "206"
        Me.Button275.UseCompatibleTextRendering = True
        Me.Button275.UseVisualStyleBackColor = False
        '
        'Button276
        '
        Me.Button276.BackColor = System.Drawing.Color.White
        Me.Button276.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button276.Location = New System.Drawing.Point(491, 373)
        Me.Button276.Name = "Button276"
        Me.Button276.Size = New System.Drawing.Size(33, 21)
        Me.Button276.TabIndex = 6028
        Me.Button276.Text = "205"
        Me.Button276.UseCompatibleTextRendering = True
        Me.Button276.UseVisualStyleBackColor = False
        '
        'Button277
        '
        Me.Button277.BackColor = System.Drawing.Color.White
        Me.Button277.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button277.Location = New System.Drawing.Point(491, 352)
        Me.Button277.Name = "Button277"
        Me.Button277.Size = New System.Drawing.Size(33, 21)
        Me.Button277.TabIndex = 6027
        Me.Button277.Text = "204"
        Me.Button277.UseCompatibleTextRendering = True
        Me.Button277.UseVisualStyleBackColor = False
        '
        'Button278
        '
        Me.Button278.BackColor = System.Drawing.Color.White
        Me.Button278.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button278.Location = New System.Drawing.Point(491, 331)
        Me.Button278.Name = "Button278"
        Me.Button278.Size = New System.Drawing.Size(33, 21)
        Me.Button278.TabIndex = 6026
        Me.Button278.Text = "203"
        Me.Button278.UseCompatibleTextRendering = True
        Me.Button278.UseVisualStyleBackColor = False
        '
        'Button279
        '
        Me.Button279.BackColor = System.Drawing.Color.White
        Me.Button279.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button279.Location = New System.Drawing.Point(491, 310)
        Me.Button279.Name = "Button279"
        Me.Button279.Size = New System.Drawing.Size(33, 21)
        Me.Button279.TabIndex = 6025
        Me.Button279.Text = "202"
        Me.Button279.UseCompatibleTextRendering = True
        Me.Button279.UseVisualStyleBackColor = False
        '
        'Button280
        '
        Me.Button280.BackColor = System.Drawing.Color.White
        Me.Button280.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button280.Location = New System.Drawing.Point(491, 289)
        Me.Button280.Name = "Button280"
        Me.Button280.Size = New System.Drawing.Size(33, 21)
        Me.Button280.TabIndex = 6024
        Me.Button280.Text = "201"
        Me.Button280.UseCompatibleTextRendering = True
        Me.Button280.UseVisualStyleBackColor = False
        '
        'Button281
        '
        Me.Button281.BackColor = System.Drawing.Color.White
        Me.Button281.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button281.Location = New System.Drawing.Point(491, 268)
        Me.Button281.Name = "Button281"
        Me.Button281.Size = New System.Drawing.Size(33, 21)
        Me.Button281.TabIndex = 6023
        Me.Button281.Text = "200"
        Me.Button281.UseCompatibleTextRendering = True
        Me.Button281.UseVisualStyleBackColor = False
        '
        'Button282
        '
        Me.Button282.BackColor = System.Drawing.Color.White
        Me.Button282.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button282.Location = New System.Drawing.Point(491, 247)
        Me.Button282.Name = "Button282"
        Me.Button282.Size = New System.Drawing.Size(33, 21)
        Me.Button282.TabIndex = 6022
        Me.Button282.Text = "199"
        Me.Button282.UseCompatibleTextRendering = True
        Me.Button282.UseVisualStyleBackColor = False
        '
        'Button283
        '
        Me.Button283.BackColor = System.Drawing.Color.White
        Me.Button283.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button283.Location = New System.Drawing.Point(491, 226)
        Me.Button283.Name = "Button283"
        Me.Button283.Size = New System.Drawing.Size(33, 21)
        Me.Button283.TabIndex = 6021
        Me.Button283.Text = "198"
        Me.Button283.UseCompatibleTextRendering = True
        Me.Button283.UseVisualStyleBackColor = False
        '
        'Button284
        '
        Me.Button284.BackColor = System.Drawing.Color.White
        Me.Button284.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button284.Location = New System.Drawing.Point(491, 205)
        Me.Button284.Name = "Button284"
        Me.Button284.Size = New System.Drawing.Size(33, 21)
        Me.Button284.TabIndex = 6020
        Me.Button284.Text = "197"
        Me.Button284.UseCompatibleTextRendering = True
        Me.Button284.UseVisualStyleBackColor = False
        '
        'Button285
        '
        Me.Button285.BackColor = System.Drawing.Color.White
        Me.Button285.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button285.Location = New System.Drawing.Point(491, 184)
        Me.Button285.Name = "Button285"
        Me.Button285.Size = New System.Drawing.Size(33, 21)
        Me.Button285.TabIndex = 6019
        Me.Button285.Text = "196"
        Me.Button285.UseCompatibleTextRendering = True
        Me.Button285.UseVisualStyleBackColor = False
        '
        'Button286
        '
        Me.Button286.BackColor = System.Drawing.Color.White
        Me.Button286.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button286.Location = New System.Drawing.Point(491, 163)
        Me.Button286.Name = "Button286"
        Me.Button286.Size = New System.Drawing.Size(33, 21)
        Me.Button286.TabIndex = 6018
        Me.Button286.Text = "195"
        Me.Button286.UseCompatibleTextRendering = True
        Me.Button286.UseVisualStyleBackColor = False
        '
        'Button287
        '
        Me.Button287.BackColor = System.Drawing.Color.White
        Me.Button287.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button287.Location = New System.Drawing.Point(491, 142)
        Me.Button287.Name = "Button287"
        Me.Button287.Size = New System.Drawing.Size(33, 21)
        Me.Button287.TabIndex = 6017
        Me.Button287.Text = "194"
        Me.Button287.UseCompatibleTextRendering = True
        Me.Button287.UseVisualStyleBackColor = False
        '
        'Button288
        '
        Me.Button288.BackColor = System.Drawing.Color.White
        Me.Button288.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button288.Location = New System.Drawing.Point(491, 121)
        Me.Button288.Name = "Button288"
        Me.Button288.Size = New System.Drawing.Size(33, 21)
        Me.Button288.TabIndex = 6016
        Me.Button288.Text = "193"
        Me.Button288.UseCompatibleTextRendering = True
        Me.Button288.UseVisualStyleBackColor = False
        '
        'Button145
        '
        Me.Button145.BackColor = System.Drawing.Color.White
        Me.Button145.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button145.Location = New System.Drawing.Point(524, 604)
        Me.Button145.Name = "Button145"
        Me.Button145.Size = New System.Drawing.Size(33, 21)
        Me.Button145.TabIndex = 6015
        Me.Button145.Text = "192"
        Me.Button145.UseCompatibleTextRendering = True
        Me.Button145.UseVisualStyleBackColor = False
        '
        'Button146
        '
        Me.Button146.BackColor = System.Drawing.Color.White
        Me.Button146.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button146.Location = New System.Drawing.Point(524, 583)
        Me.Button146.Name = "Button146"
        Me.Button146.Size = New System.Drawing.Size(33, 21)
        Me.Button146.TabIndex = 6014
        Me.Button146.Text = "191"
        Me.Button146.UseCompatibleTextRendering = True
        Me.Button146.UseVisualStyleBackColor = False
        '
        'Button147
        '
        Me.Button147.BackColor = System.Drawing.Color.White
        Me.Button147.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button147.Location = New System.Drawing.Point(524, 562)
        Me.Button147.Name = "Button147"
        Me.Button147.Size = New System.Drawing.Size(33, 21)
        Me.Button147.TabIndex = 6013
        Me.Button147.Text = "190"
        Me.Button147.UseCompatibleTextRendering = True
        Me.Button147.UseVisualStyleBackColor = False
        '
        'Button148
        '
        Me.Button148.BackColor = System.Drawing.Color.White
        Me.Button148.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button148.Location = New System.Drawing.Point(524, 541)
        Me.Button148.Name = "Button148"
        Me.Button148.Size = New System.Drawing.Size(33, 21)
        Me.Button148.TabIndex = 6012
        Me.Button148.Text = "189"
        Me.Button148.UseCompatibleTextRendering = True
        Me.Button148.UseVisualStyleBackColor = False
        '
        'Button149
        '
        Me.Button149.BackColor = System.Drawing.Color.White
        Me.Button149.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button149.Location = New System.Drawing.Point(524, 520)
        Me.Button149.Name = "Button149"
        Me.Button149.Size = New System.Drawing.Size(33, 21)
        Me.Button149.TabIndex = 6011
        Me.Button149.Text = "188"
        Me.Button149.UseCompatibleTextRendering = True
        Me.Button149.UseVisualStyleBackColor = False
        '
        'Button150
        '
        Me.Button150.BackColor = System.Drawing.Color.White
        Me.Button150.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button150.Location = New System.Drawing.Point(524, 499)
        Me.Button150.Name = "Button150"
        Me.Button150.Size = New System.Drawing.Size(33, 21)
        Me.Button150.TabIndex = 6010
        Me.Button150.Text = "187"
        Me.Button150.UseCompatibleTextRendering = True
        Me.Button150.UseVisualStyleBackColor = False
        '
        'Button151
        '
        Me.Button151.BackColor = System.Drawing.Color.White
        Me.Button151.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button151.Location = New System.Drawing.Point(524, 478)
        Me.Button151.Name = "Button151"
        Me.Button151.Size = New System.Drawing.Size(33, 21)
        Me.Button151.TabIndex = 6009
        Me.Button151.Text = "186"
        Me.Button151.UseCompatibleTextRendering = True
        Me.Button151.UseVisualStyleBackColor = False
        '
        'Button152
        '
        Me.Button152.BackColor = System.Drawing.Color.White
        Me.Button152.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button152.Location = New System.Drawing.Point(524, 457)
        Me.Button152.Name = "Button152"
        Me.Button152.Size = New System.Drawing.Size(33, 21)
        Me.Button152.TabIndex = 6008
        Me.Button152.Text = "185"
        Me.Button152.UseCompatibleTextRendering = True
        Me.Button152.UseVisualStyleBackColor = False
        '
        'Button153
        '
        Me.Button153.BackColor = System.Drawing.Color.White
        Me.Button153.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button153.Location = New System.Drawing.Point(524, 436)
        Me.Button153.Name = "Button153"
        Me.Button153.Size = New System.Drawing.Size(33, 21)
        Me.Button153.TabIndex = 6007
        Me.Button153.Text = "184"
        Me.Button153.UseCompatibleTextRendering = True
        Me.Button153.UseVisualStyleBackColor = False
        '
        'Button154
        '
        Me.Button154.BackColor = System.Drawing.Color.White
        Me.Button154.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button154.Location = New System.Drawing.Point(524, 415)
        Me.Button154.Name = "Button154"
        Me.Button154.Size = New System.Drawing.Size(33, 21)
        Me.Button154.TabIndex = 6006
        Me.Button154.Text = "183"
        Me.Button154.UseCompatibleTextRendering = True
        Me.Button154.UseVisualStyleBackColor = False
        '
        'Button155
        '
        Me.Button155.BackColor = System.Drawing.Color.White
        Me.Button155.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button155.Location = New System.Drawing.Point(524, 394)
        Me.Button155.Name = "Button155"
        Me.Button155.Size = New System.Drawing.Size(33, 21)
        Me.Button155.TabIndex = 6005
        Me.Button155.Text = "182"
        Me.Button155.UseCompatibleTextRendering = True
        Me.Button155.UseVisualStyleBackColor = False
        '
        'Button156
        '
        Me.Button156.BackColor = System.Drawing.Color.White
        Me.Button156.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button156.Location = New System.Drawing.Point(524, 373)
        Me.Button156.Name = "Button156"
        Me.Button156.Size = New System.Drawing.Size(33, 21)
        Me.Button156.TabIndex = 6004
        Me.Button156.Text = "181"
        Me.Button156.UseCompatibleTextRendering = True
        Me.Button156.UseVisualStyleBackColor = False
        '
        'Button157
        '
        Me.Button157.BackColor = System.Drawing.Color.White
        Me.Button157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button157.Location = New System.Drawing.Point(524, 352)
        Me.Button157.Name = "Button157"
        Me.Button157.Size = New System.Drawing.Size(33, 21)
        Me.Button157.TabIndex = 6003
        Me.Button157.Text = "180"
        Me.Button157.UseCompatibleTextRendering = True
        Me.Button157.UseVisualStyleBackColor = False
        '
        'Button158
        '
        Me.Button158.BackColor = System.Drawing.Color.White
        Me.Button158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button158.Location = New System.Drawing.Point(524, 331)
        Me.Button158.Name = "Button158"
        Me.Button158.Size = New System.Drawing.Size(33, 21)
        Me.Button158.TabIndex = 6002
        Me.Button158.Text = "179"
        Me.Button158.UseCompatibleTextRendering = True
        Me.Button158.UseVisualStyleBackColor = False
        '
        'Button159
        '
        Me.Button159.BackColor = System.Drawing.Color.White
        Me.Button159.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button159.Location = New System.Drawing.Point(524, 310)
        Me.Button159.Name = "Button159"
        Me.Button159.Size = New System.Drawing.Size(33, 21)
        Me.Button159.TabIndex = 6001
        Me.Button159.Text = "178"
        Me.Button159.UseCompatibleTextRendering = True
        Me.Button159.UseVisualStyleBackColor = False
        '
        'Button160
        '
        Me.Button160.BackColor = System.Drawing.Color.White
        Me.Button160.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button160.Location = New System.Drawing.Point(524, 289)
        Me.Button160.Name = "Button160"
        Me.Button160.Size = New System.Drawing.Size(33, 21)
        Me.Button160.TabIndex = 6000
        Me.Button160.Text = "177"
        Me.Button160.UseCompatibleTextRendering = True
        Me.Button160.UseVisualStyleBackColor = False
        '
        'Button161
        '
        Me.Button161.BackColor = System.Drawing.Color.White
        Me.Button161.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button161.Location = New System.Drawing.Point(524, 268)
        Me.Button161.Name = "Button161"
        Me.Button161.Size = New System.Drawing.Size(33, 21)
        Me.Button161.TabIndex = 5999
        Me.Button161.Text = "176"
        Me.Button161.UseCompatibleTextRendering = True
        Me.Button161.UseVisualStyleBackColor = False
        '
        'Button162
        '
        Me.Button162.BackColor = System.Drawing.Color.White
        Me.Button162.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button162.Location = New System.Drawing.Point(524, 247)
        Me.Button162.Name = "Button162"
        Me.Button162.Size = New System.Drawing.Size(33, 21)
        Me.Button162.TabIndex = 5998
        Me.Button162.Text = "175"
        Me.Button162.UseCompatibleTextRendering = True
        Me.Button162.UseVisualStyleBackColor = False
        '
        'Button163
        '
        Me.Button163.BackColor = System.Drawing.Color.White
        Me.Button163.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button163.Location = New System.Drawing.Point(524, 226)
        Me.Button163.Name = "Button163"
        Me.Button163.Size = New System.Drawing.Size(33, 21)
        Me.Button163.TabIndex = 5997
        Me.Button163.Text = "174"
        Me.Button163.UseCompatibleTextRendering = True
        Me.Button163.UseVisualStyleBackColor = False
        '
        'Button164
        '
        Me.Button164.BackColor = System.Drawing.Color.White
        Me.Button164.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button164.Location = New System.Drawing.Point(524, 205)
        Me.Button164.Name = "Button164"
        Me.Button164.Size = New System.Drawing.Size(33, 21)
        Me.Button164.TabIndex = 5996
        Me.Button164.Text = "173"
        Me.Button164.UseCompatibleTextRendering = True
        Me.Button164.UseVisualStyleBackColor = False
        '
        'Button165
        '
        Me.Button165.BackColor = System.Drawing.Color.White
        Me.Button165.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button165.Location = New System.Drawing.Point(524, 184)
        Me.Button165.Name = "Button165"
        Me.Button165.Size = New System.Drawing.Size(33, 21)
        Me.Button165.TabIndex = 5995
        Me.Button165.Text = "172"
        Me.Button165.UseCompatibleTextRendering = True
        Me.Button165.UseVisualStyleBackColor = False
        '
        'Button166
        '
        Me.Button166.BackColor = System.Drawing.Color.White
        Me.Button166.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button166.Location = New System.Drawing.Point(524, 163)
        Me.Button166.Name = "Button166"
        Me.Button166.Size = New System.Drawing.Size(33, 21)
        Me.Button166.TabIndex = 5994
        Me.Button166.Text = "171"
        Me.Button166.UseCompatibleTextRendering = True
        Me.Button166.UseVisualStyleBackColor = False
        '
        'Button167
        '
        Me.Button167.BackColor = System.Drawing.Color.White
        Me.Button167.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button167.Location = New System.Drawing.Point(524, 142)
        Me.Button167.Name = "Button167"
        Me.Button167.Size = New System.Drawing.Size(33, 21)
        Me.Button167.TabIndex = 5993
        Me.Button167.Text = "170"
        Me.Button167.UseCompatibleTextRendering = True
        Me.Button167.UseVisualStyleBackColor = False
        '
        'Button168
        '
        Me.Button168.BackColor = System.Drawing.Color.White
        Me.Button168.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button168.Location = New System.Drawing.Point(524, 121)
        Me.Button168.Name = "Button168"
        Me.Button168.Size = New System.Drawing.Size(33, 21)
        Me.Button168.TabIndex = 5992
        Me.Button168.Text = "169"
        Me.Button168.UseCompatibleTextRendering = True
        Me.Button168.UseVisualStyleBackColor = False
        '
        'Button169
        '
        Me.Button169.BackColor = System.Drawing.Color.White
        Me.Button169.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button169.Location = New System.Drawing.Point(557, 604)
        Me.Button169.Name = "Button169"
        Me.Button169.Size = New System.Drawing.Size(33, 21)
        Me.Button169.TabIndex = 5991
        Me.Button169.Text = "168"
        Me.Button169.UseCompatibleTextRendering = True
        Me.Button169.UseVisualStyleBackColor = False
        '
        'Button170
        '
        Me.Button170.BackColor = System.Drawing.Color.White
        Me.Button170.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button170.Location = New System.Drawing.Point(557, 583)
        Me.Button170.Name = "Button170"
        Me.Button170.Size = New System.Drawing.Size(33, 21)
        Me.Button170.TabIndex = 5990
        Me.Button170.Text = "167"
        Me.Button170.UseCompatibleTextRendering = True
        Me.Button170.UseVisualStyleBackColor = False
        '
        'Button171
        '
        Me.Button171.BackColor = System.Drawing.Color.White
        Me.Button171.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button171.Location = New System.Drawing.Point(557, 562)
        Me.Button171.Name = "Button171"
        Me.Button171.Size = New System.Drawing.Size(33, 21)
        Me.Button171.TabIndex = 5989
        Me.Button171.Text = "166"
        Me.Button171.UseCompatibleTextRendering = True
        Me.Button171.UseVisualStyleBackColor = False
        '
        'Button172
        '
        Me.Button172.BackColor = System.Drawing.Color.White
        Me.Button172.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button172.Location = New System.Drawing.Point(557, 541)
        Me.Button172.Name = "Button172"
        Me.Button172.Size = New System.Drawing.Size(33, 21)
        Me.Button172.TabIndex = 5988
        Me.Button172.Text = "165"
        Me.Button172.UseCompatibleTextRendering = True
        Me.Button172.UseVisualStyleBackColor = False
        '
        'Button173
        '
        Me.Button173.BackColor = System.Drawing.Color.White
        Me.Button173.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button173.Location = New System.Drawing.Point(557, 520)
        Me.Button173.Name = "Button173"
        Me.Button173.Size = New System.Drawing.Size(33, 21)
        Me.Button173.TabIndex = 5987
        Me.Button173.Text = "164"
        Me.Button173.UseCompatibleTextRendering = True
        Me.Button173.UseVisualStyleBackColor = False
        '
        'Button174
        '
        Me.Button174.BackColor = System.Drawing.Color.White
        Me.Button174.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button174.Location = New System.Drawing.Point(557, 499)
        Me.Button174.Name = "Button174"
        Me.Button174.Size = New System.Drawing.Size(33, 21)
        Me.Button174.TabIndex = 5986
        Me.Button174.Text = "163"
        Me.Button174.UseCompatibleTextRendering = True
        Me.Button174.UseVisualStyleBackColor = False
        '
        'Button175
        '
        Me.Button175.BackColor = System.Drawing.Color.White
        Me.Button175.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button175.Location = New System.Drawing.Point(557, 478)
        Me.Button175.Name = "Button175"
        Me.Button175.Size = New System.Drawing.Size(33, 21)
        Me.Button175.TabIndex = 5985
        Me.Button175.Text = "162"
        Me.Button175.UseCompatibleTextRendering = True
        Me.Button175.UseVisualStyleBackColor = False
        '
        'Button176
        '
        Me.Button176.BackColor = System.Drawing.Color.White
        Me.Button176.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button176.Location = New System.Drawing.Point(557, 457)
        Me.Button176.Name = "Button176"
        Me.Button176.Size = New System.Drawing.Size(33, 21)
        Me.Button176.TabIndex = 5984
        Me.Button176.Text = "161"
        Me.Button176.UseCompatibleTextRendering = True
        Me.Button176.UseVisualStyleBackColor = False
        '
        'Button177
        '
        Me.Button177.BackColor = System.Drawing.Color.White
        Me.Button177.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button177.Location = New System.Drawing.Point(557, 436)
        Me.Button177.Name = "Button177"
        Me.Button177.Size = New System.Drawing.Size(33, 21)
        Me.Button177.TabIndex = 5983
        Me.Button177.Text = "160"
        Me.Button177.UseCompatibleTextRendering = True
        Me.Button177.UseVisualStyleBackColor = False
        '
        'Button178
        '
        Me.Button178.BackColor = System.Drawing.Color.White
        Me.Button178.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button178.Location = New System.Drawing.Point(557, 415)
        Me.Button178.Name = "Button178"
        Me.Button178.Size = New System.Drawing.Size(33, 21)
        Me.Button178.TabIndex = 5982
        Me.Button178.Text = "159"
        Me.Button178.UseCompatibleTextRendering = True
        Me.Button178.UseVisualStyleBackColor = False
        '
        'Button179
        '
        Me.Button179.BackColor = System.Drawing.Color.White
        Me.Button179.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button179.Location = New System.Drawing.Point(557, 394)
        Me.Button179.Name = "Button179"
        Me.Button179.Size = New System.Drawing.Size(33, 21)
        Me.Button179.TabIndex = 5981
        Me.Button179.Text = "158"
        Me.Button179.UseCompatibleTextRendering = True
        Me.Button179.UseVisualStyleBackColor = False

    End Sub
End Class
