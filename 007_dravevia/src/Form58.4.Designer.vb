Partial Class Form58
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Button304
        '
        Me.Button304.TabIndex = 6168
        Me.Button304.Text = "345"
        Me.Button304.UseCompatibleTextRendering = True
        Me.Button304.UseVisualStyleBackColor = False
        '
        'Button305
        '
        Me.Button305.BackColor = System.Drawing.Color.White
        Me.Button305.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button305.Location = New System.Drawing.Point(293, 268)
        Me.Button305.Name = "Button305"
        Me.Button305.Size = New System.Drawing.Size(33, 21)
        Me.Button305.TabIndex = 6167
        Me.Button305.Text = "344"
        Me.Button305.UseCompatibleTextRendering = True
        Me.Button305.UseVisualStyleBackColor = False
        '
        'Button306
        '
        Me.Button306.BackColor = System.Drawing.Color.White
        Me.Button306.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button306.Location = New System.Drawing.Point(293, 247)
        Me.Button306.Name = "Button306"
        Me.Button306.Size = New System.Drawing.Size(33, 21)
        Me.Button306.TabIndex = 6166
        Me.Button306.Text = "343"
        Me.Button306.UseCompatibleTextRendering = True
        Me.Button306.UseVisualStyleBackColor = False
        '
        'Button307
        '
        Me.Button307.BackColor = System.Drawing.Color.White
        Me.Button307.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button307.Location = New System.Drawing.Point(293, 226)
        Me.Button307.Name = "Button307"
        Me.Button307.Size = New System.Drawing.Size(33, 21)
        Me.Button307.TabIndex = 6165
        Me.Button307.Text = "342"
        Me.Button307.UseCompatibleTextRendering = True
        Me.Button307.UseVisualStyleBackColor = False
        '
        'Button308
        '
        Me.Button308.BackColor = System.Drawing.Color.White
        Me.Button308.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button308.Location = New System.Drawing.Point(293, 205)
        Me.Button308.Name = "Button308"
        Me.Button308.Size = New System.Drawing.Size(33, 21)
        Me.Button308.TabIndex = 6164
        Me.Button308.Text = "341"
        Me.Button308.UseCompatibleTextRendering = True
        Me.Button308.UseVisualStyleBackColor = False
        '
        'Button309
        '
        Me.Button309.BackColor = System.Drawing.Color.White
        Me.Button309.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button309.Location = New System.Drawing.Point(293, 184)
        Me.Button309.Name = "Button309"
        Me.Button309.Size = New System.Drawing.Size(33, 21)
        Me.Button309.TabIndex = 6163
        Me.Button309.Text = "340"
        Me.Button309.UseCompatibleTextRendering = True
        Me.Button309.UseVisualStyleBackColor = False
        '
        'Button310
        '
        Me.Button310.BackColor = System.Drawing.Color.White
        Me.Button310.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button310.Location = New System.Drawing.Point(293, 163)
        Me.Button310.Name = "Button310"
        Me.Button310.Size = New System.Drawing.Size(33, 21)
        Me.Button310.TabIndex = 6162
        Me.Button310.Text = "339"
        Me.Button310.UseCompatibleTextRendering = True
        Me.Button310.UseVisualStyleBackColor = False
        '
        'Button311
        '
        Me.Button311.BackColor = System.Drawing.Color.White
        Me.Button311.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button311.Location = New System.Drawing.Point(293, 142)
        Me.Button311.Name = "Button311"
        Me.Button311.Size = New System.Drawing.Size(33, 21)
        Me.Button311.TabIndex = 6161
        Me.Button311.Text = "338"
        Me.Button311.UseCompatibleTextRendering = True
        Me.Button311.UseVisualStyleBackColor = False
        '
        'Button312
        '
        Me.Button312.BackColor = System.Drawing.Color.White
        Me.Button312.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button312.Location = New System.Drawing.Point(293, 121)
        Me.Button312.Name = "Button312"
        Me.Button312.Size = New System.Drawing.Size(33, 21)
        Me.Button312.TabIndex = 6160
        Me.Button312.Text = "337"
        Me.Button312.UseCompatibleTextRendering = True
        Me.Button312.UseVisualStyleBackColor = False
        '
        'Button313
        '
        Me.Button313.BackColor = System.Drawing.Color.White
        Me.Button313.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button313.Location = New System.Drawing.Point(326, 604)
        Me.Button313.Name = "Button313"
        Me.Button313.Size = New System.Drawing.Size(33, 21)
        Me.Button313.TabIndex = 6159
        Me.Button313.Text = "336"
        Me.Button313.UseCompatibleTextRendering = True
        Me.Button313.UseVisualStyleBackColor = False
        '
        'Button314
        '
        Me.Button314.BackColor = System.Drawing.Color.White
        Me.Button314.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button314.Location = New System.Drawing.Point(326, 583)
        Me.Button314.Name = "Button314"
        Me.Button314.Size = New System.Drawing.Size(33, 21)
        Me.Button314.TabIndex = 6158
        Me.Button314.Text = "335"
        Me.Button314.UseCompatibleTextRendering = True
        Me.Button314.UseVisualStyleBackColor = False
        '
        'Button315
        '
        Me.Button315.BackColor = System.Drawing.Color.White
        Me.Button315.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button315.Location = New System.Drawing.Point(326, 562)
        Me.Button315.Name = "Button315"
        Me.Button315.Size = New System.Drawing.Size(33, 21)
        Me.Button315.TabIndex = 6157
        Me.Button315.Text = "334"
        Me.Button315.UseCompatibleTextRendering = True
        Me.Button315.UseVisualStyleBackColor = False
        '
        'Button316
        '
        Me.Button316.BackColor = System.Drawing.Color.White
        Me.Button316.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button316.Location = New System.Drawing.Point(326, 541)
        Me.Button316.Name = "Button316"
        Me.Button316.Size = New System.Drawing.Size(33, 21)
        Me.Button316.TabIndex = 6156
        Me.Button316.Text = "333"
        Me.Button316.UseCompatibleTextRendering = True
        Me.Button316.UseVisualStyleBackColor = False
        '
        'Button317
        '
        Me.Button317.BackColor = System.Drawing.Color.White
        Me.Button317.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button317.Location = New System.Drawing.Point(326, 520)
        Me.Button317.Name = "Button317"
        Me.Button317.Size = New System.Drawing.Size(33, 21)
        Me.Button317.TabIndex = 6155
        Me.Button317.Text = "332"
        Me.Button317.UseCompatibleTextRendering = True
        Me.Button317.UseVisualStyleBackColor = False
        '
        'Button318
        '
        Me.Button318.BackColor = System.Drawing.Color.White
        Me.Button318.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button318.Location = New System.Drawing.Point(326, 499)
        Me.Button318.Name = "Button318"
        Me.Button318.Size = New System.Drawing.Size(33, 21)
        Me.Button318.TabIndex = 6154
        Me.Button318.Text = "331"
        Me.Button318.UseCompatibleTextRendering = True
        Me.Button318.UseVisualStyleBackColor = False
        '
        'Button319
        '
        Me.Button319.BackColor = System.Drawing.Color.White
        Me.Button319.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button319.Location = New System.Drawing.Point(326, 478)
        Me.Button319.Name = "Button319"
        Me.Button319.Size = New System.Drawing.Size(33, 21)
        Me.Button319.TabIndex = 6153
        Me.Button319.Text = "330"
        Me.Button319.UseCompatibleTextRendering = True
        Me.Button319.UseVisualStyleBackColor = False
        '
        'Button320
        '
        Me.Button320.BackColor = System.Drawing.Color.White
        Me.Button320.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button320.Location = New System.Drawing.Point(326, 457)
        Me.Button320.Name = "Button320"
        Me.Button320.Size = New System.Drawing.Size(33, 21)
        Me.Button320.TabIndex = 6152
        Me.Button320.Text = "329"
        Me.Button320.UseCompatibleTextRendering = True
        Me.Button320.UseVisualStyleBackColor = False
        '
        'Button321
        '
        Me.Button321.BackColor = System.Drawing.Color.White
        Me.Button321.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button321.Location = New System.Drawing.Point(326, 436)
        Me.Button321.Name = "Button321"
        Me.Button321.Size = New System.Drawing.Size(33, 21)
        Me.Button321.TabIndex = 6151
        Me.Button321.Text = "328"
        Me.Button321.UseCompatibleTextRendering = True
        Me.Button321.UseVisualStyleBackColor = False
        '
        'Button322
        '
        Me.Button322.BackColor = System.Drawing.Color.White
        Me.Button322.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button322.Location = New System.Drawing.Point(326, 415)
        Me.Button322.Name = "Button322"
        Me.Button322.Size = New System.Drawing.Size(33, 21)
        Me.Button322.TabIndex = 6150
        Me.Button322.Text = "327"
        Me.Button322.UseCompatibleTextRendering = True
        Me.Button322.UseVisualStyleBackColor = False
        '
        'Button323
        '
        Me.Button323.BackColor = System.Drawing.Color.White
        Me.Button323.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button323.Location = New System.Drawing.Point(326, 394)
        Me.Button323.Name = "Button323"
        Me.Button323.Size = New System.Drawing.Size(33, 21)
        Me.Button323.TabIndex = 6149
        Me.Button323.Text = "326"
        Me.Button323.UseCompatibleTextRendering = True
        Me.Button323.UseVisualStyleBackColor = False
        '
        'Button324
        '
        Me.Button324.BackColor = System.Drawing.Color.White
        Me.Button324.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button324.Location = New System.Drawing.Point(326, 373)
        Me.Button324.Name = "Button324"
        Me.Button324.Size = New System.Drawing.Size(33, 21)
        Me.Button324.TabIndex = 6148
        Me.Button324.Text = "325"
        Me.Button324.UseCompatibleTextRendering = True
        Me.Button324.UseVisualStyleBackColor = False
        '
        'Button325
        '
        Me.Button325.BackColor = System.Drawing.Color.White
        Me.Button325.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button325.Location = New System.Drawing.Point(326, 352)
        Me.Button325.Name = "Button325"
        Me.Button325.Size = New System.Drawing.Size(33, 21)
        Me.Button325.TabIndex = 6147
        Me.Button325.Text = "324"
        Me.Button325.UseCompatibleTextRendering = True
        Me.Button325.UseVisualStyleBackColor = False
        '
        'Button326
        '
        Me.Button326.BackColor = System.Drawing.Color.White
        Me.Button326.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button326.Location = New System.Drawing.Point(326, 331)
        Me.Button326.Name = "Button326"
        Me.Button326.Size = New System.Drawing.Size(33, 21)
        Me.Button326.TabIndex = 6146
        Me.Button326.Text = "323"
        Me.Button326.UseCompatibleTextRendering = True
        Me.Button326.UseVisualStyleBackColor = False
        '
        'Button327
        '
        Me.Button327.BackColor = System.Drawing.Color.White
        Me.Button327.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button327.Location = New System.Drawing.Point(326, 310)
        Me.Button327.Name = "Button327"
        Me.Button327.Size = New System.Drawing.Size(33, 21)
        Me.Button327.TabIndex = 6145
        Me.Button327.Text = "322"
        Me.Button327.UseCompatibleTextRendering = True
        Me.Button327.UseVisualStyleBackColor = False
        '
        'Button328
        '
        Me.Button328.BackColor = System.Drawing.Color.White
        Me.Button328.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button328.Location = New System.Drawing.Point(326, 289)
        Me.Button328.Name = "Button328"
        Me.Button328.Size = New System.Drawing.Size(33, 21)
        Me.Button328.TabIndex = 6144
        Me.Button328.Text = "321"
        Me.Button328.UseCompatibleTextRendering = True
        Me.Button328.UseVisualStyleBackColor = False
        '
        'Button329
        '
        Me.Button329.BackColor = System.Drawing.Color.White
        Me.Button329.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button329.Location = New System.Drawing.Point(326, 268)
        Me.Button329.Name = "Button329"
        Me.Button329.Size = New System.Drawing.Size(33, 21)
        Me.Button329.TabIndex = 6143
        Me.Button329.Text = "320"
        Me.Button329.UseCompatibleTextRendering = True
        Me.Button329.UseVisualStyleBackColor = False
        '
        'Button330
        '
        Me.Button330.BackColor = System.Drawing.Color.White
        Me.Button330.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button330.Location = New System.Drawing.Point(326, 247)
        Me.Button330.Name = "Button330"
        Me.Button330.Size = New System.Drawing.Size(33, 21)
        Me.Button330.TabIndex = 6142
        Me.Button330.Text = "319"
        Me.Button330.UseCompatibleTextRendering = True
        Me.Button330.UseVisualStyleBackColor = False
        '
        'Button331
        '
        Me.Button331.BackColor = System.Drawing.Color.White
        Me.Button331.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button331.Location = New System.Drawing.Point(326, 226)
        Me.Button331.Name = "Button331"
        Me.Button331.Size = New System.Drawing.Size(33, 21)
        Me.Button331.TabIndex = 6141
        Me.Button331.Text = "318"
        Me.Button331.UseCompatibleTextRendering = True
        Me.Button331.UseVisualStyleBackColor = False
        '
        'Button332
        '
        Me.Button332.BackColor = System.Drawing.Color.White
        Me.Button332.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button332.Location = New System.Drawing.Point(326, 205)
        Me.Button332.Name = "Button332"
        Me.Button332.Size = New System.Drawing.Size(33, 21)
        Me.Button332.TabIndex = 6140
        Me.Button332.Text = "317"
        Me.Button332.UseCompatibleTextRendering = True
        Me.Button332.UseVisualStyleBackColor = False
        '
        'Button333
        '
        Me.Button333.BackColor = System.Drawing.Color.White
        Me.Button333.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button333.Location = New System.Drawing.Point(326, 184)
        Me.Button333.Name = "Button333"
        Me.Button333.Size = New System.Drawing.Size(33, 21)
        Me.Button333.TabIndex = 6139
        Me.Button333.Text = "316"
        Me.Button333.UseCompatibleTextRendering = True
        Me.Button333.UseVisualStyleBackColor = False
        '
        'Button334
        '
        Me.Button334.BackColor = System.Drawing.Color.White
        Me.Button334.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button334.Location = New System.Drawing.Point(326, 163)
        Me.Button334.Name = "Button334"
        Me.Button334.Size = New System.Drawing.Size(33, 21)
        Me.Button334.TabIndex = 6138
        Me.Button334.Text = "315"
        Me.Button334.UseCompatibleTextRendering = True
        Me.Button334.UseVisualStyleBackColor = False
        '
        'Button335
        '
        Me.Button335.BackColor = System.Drawing.Color.White
        Me.Button335.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button335.Location = New System.Drawing.Point(326, 142)
        Me.Button335.Name = "Button335"
        Me.Button335.Size = New System.Drawing.Size(33, 21)
        Me.Button335.TabIndex = 6137
        Me.Button335.Text = "314"
        Me.Button335.UseCompatibleTextRendering = True
        Me.Button335.UseVisualStyleBackColor = False
        '
        'Button336
        '
        Me.Button336.BackColor = System.Drawing.Color.White
        Me.Button336.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button336.Location = New System.Drawing.Point(326, 121)
        Me.Button336.Name = "Button336"
        Me.Button336.Size = New System.Drawing.Size(33, 21)
        Me.Button336.TabIndex = 6136
        Me.Button336.Text = "313"
        Me.Button336.UseCompatibleTextRendering = True
        Me.Button336.UseVisualStyleBackColor = False
        '
        'Button337
        '
        Me.Button337.BackColor = System.Drawing.Color.White
        Me.Button337.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button337.Location = New System.Drawing.Point(359, 604)
        Me.Button337.Name = "Button337"
        Me.Button337.Size = New System.Drawing.Size(33, 21)
        Me.Button337.TabIndex = 6135
        Me.Button337.Text = "312"
        Me.Button337.UseCompatibleTextRendering = True
        Me.Button337.UseVisualStyleBackColor = False
        '
        'Button338
        '
        Me.Button338.BackColor = System.Drawing.Color.White
        Me.Button338.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button338.Location = New System.Drawing.Point(359, 583)
        Me.Button338.Name = "Button338"
        Me.Button338.Size = New System.Drawing.Size(33, 21)
        Me.Button338.TabIndex = 6134
        Me.Button338.Text = "311"
        Me.Button338.UseCompatibleTextRendering = True
        Me.Button338.UseVisualStyleBackColor = False
        '
        'Button339
        '
        Me.Button339.BackColor = System.Drawing.Color.White
        Me.Button339.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button339.Location = New System.Drawing.Point(359, 562)
        Me.Button339.Name = "Button339"
        Me.Button339.Size = New System.Drawing.Size(33, 21)
        Me.Button339.TabIndex = 6133
        Me.Button339.Text = "310"
        Me.Button339.UseCompatibleTextRendering = True
        Me.Button339.UseVisualStyleBackColor = False
        '
        'Button340
        '
        Me.Button340.BackColor = System.Drawing.Color.White
        Me.Button340.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button340.Location = New System.Drawing.Point(359, 541)
        Me.Button340.Name = "Button340"
        Me.Button340.Size = New System.Drawing.Size(33, 21)
        Me.Button340.TabIndex = 6132
        Me.Button340.Text = "309"
        Me.Button340.UseCompatibleTextRendering = True
        Me.Button340.UseVisualStyleBackColor = False
        '
        'Button341
        '
        Me.Button341.BackColor = System.Drawing.Color.White
        Me.Button341.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button341.Location = New System.Drawing.Point(359, 520)
        Me.Button341.Name = "Button341"
        Me.Button341.Size = New System.Drawing.Size(33, 21)
        Me.Button341.TabIndex = 6131
        Me.Button341.Text = "308"
        Me.Button341.UseCompatibleTextRendering = True
        Me.Button341.UseVisualStyleBackColor = False
        '
        'Button342
        '
        Me.Button342.BackColor = System.Drawing.Color.White
        Me.Button342.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button342.Location = New System.Drawing.Point(359, 499)
        Me.Button342.Name = "Button342"
        Me.Button342.Size = New System.Drawing.Size(33, 21)
        Me.Button342.TabIndex = 6130
        Me.Button342.Text = "307"
        Me.Button342.UseCompatibleTextRendering = True
        Me.Button342.UseVisualStyleBackColor = False
        '
        'Button343
        '
        Me.Button343.BackColor = System.Drawing.Color.White
        Me.Button343.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button343.Location = New System.Drawing.Point(359, 478)
        Me.Button343.Name = "Button343"
        Me.Button343.Size = New System.Drawing.Size(33, 21)
        Me.Button343.TabIndex = 6129
        Me.Button343.Text = "306"
        Me.Button343.UseCompatibleTextRendering = True
        Me.Button343.UseVisualStyleBackColor = False
        '
        'Button344
        '
        Me.Button344.BackColor = System.Drawing.Color.White
        Me.Button344.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button344.Location = New System.Drawing.Point(359, 457)
        Me.Button344.Name = "Button344"
        Me.Button344.Size = New System.Drawing.Size(33, 21)
        Me.Button344.TabIndex = 6128
        Me.Button344.Text = "305"
        Me.Button344.UseCompatibleTextRendering = True
        Me.Button344.UseVisualStyleBackColor = False
        '
        'Button345
        '
        Me.Button345.BackColor = System.Drawing.Color.White
        Me.Button345.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button345.Location = New System.Drawing.Point(359, 436)
        Me.Button345.Name = "Button345"
        Me.Button345.Size = New System.Drawing.Size(33, 21)
        Me.Button345.TabIndex = 6127
        Me.Button345.Text = "304"
        Me.Button345.UseCompatibleTextRendering = True
        Me.Button345.UseVisualStyleBackColor = False
        '
        'Button346
        '
        Me.Button346.BackColor = System.Drawing.Color.White
        Me.Button346.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button346.Location = New System.Drawing.Point(359, 415)
        Me.Button346.Name = "Button346"
        Me.Button346.Size = New System.Drawing.Size(33, 21)
        Me.Button346.TabIndex = 6126
        Me.Button346.Text = "303"
        Me.Button346.UseCompatibleTextRendering = True
        Me.Button346.UseVisualStyleBackColor = False
        '
        'Button347
        '
        Me.Button347.BackColor = System.Drawing.Color.White
        Me.Button347.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button347.Location = New System.Drawing.Point(359, 394)
        Me.Button347.Name = "Button347"
        Me.Button347.Size = New System.Drawing.Size(33, 21)
        Me.Button347.TabIndex = 6125
        Me.Button347.Text = "302"
        Me.Button347.UseCompatibleTextRendering = True
        Me.Button347.UseVisualStyleBackColor = False
        '
        'Button348
        '
        Me.Button348.BackColor = System.Drawing.Color.White
        Me.Button348.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button348.Location = New System.Drawing.Point(359, 373)
        Me.Button348.Name = "Button348"
        Me.Button348.Size = New System.Drawing.Size(33, 21)
        Me.Button348.TabIndex = 6124
        Me.Button348.Text = "301"
        Me.Button348.UseCompatibleTextRendering = True
        Me.Button348.UseVisualStyleBackColor = False
        '
        'Button349
        '
        Me.Button349.BackColor = System.Drawing.Color.White
        Me.Button349.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button349.Location = New System.Drawing.Point(359, 352)
        Me.Button349.Name = "Button349"
        Me.Button349.Size = New System.Drawing.Size(33, 21)
        Me.Button349.TabIndex = 6123
        Me.Button349.Text = "300"
        Me.Button349.UseCompatibleTextRendering = True
        Me.Button349.UseVisualStyleBackColor = False
        '
        'Button350
        '
        Me.Button350.BackColor = System.Drawing.Color.White
        Me.Button350.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button350.Location = New System.Drawing.Point(359, 331)
        Me.Button350.Name = "Button350"
        Me.Button350.Size = New System.Drawing.Size(33, 21)
        Me.Button350.TabIndex = 6122
        Me.Button350.Text = "299"
        Me.Button350.UseCompatibleTextRendering = True
        Me.Button350.UseVisualStyleBackColor = False
        '
        'Button351
        '
        Me.Button351.BackColor = System.Drawing.Color.White
        Me.Button351.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button351.Location = New System.Drawing.Point(359, 310)
        Me.Button351.Name = "Button351"
        Me.Button351.Size = New System.Drawing.Size(33, 21)
        Me.Button351.TabIndex = 6121
        Me.Button351.Text = "298"
        Me.Button351.UseCompatibleTextRendering = True
        Me.Button351.UseVisualStyleBackColor = False
        '
        'Button352
        '
        Me.Button352.BackColor = System.Drawing.Color.White
        Me.Button352.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button352.Location = New System.Drawing.Point(359, 289)
        Me.Button352.Name = "Button352"
        Me.Button352.Size = New System.Drawing.Size(33, 21)
        Me.Button352.TabIndex = 6120
        Me.Button352.Text = "297"
        Me.Button352.UseCompatibleTextRendering = True
        Me.Button352.UseVisualStyleBackColor = False
        '
        'Button353
        '
        Me.Button353.BackColor = System.Drawing.Color.White
        Me.Button353.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button353.Location = New System.Drawing.Point(359, 268)
        Me.Button353.Name = "Button353"
        Me.Button353.Size = New System.Drawing.Size(33, 21)
        Me.Button353.TabIndex = 6119
        Me.Button353.Text = "296"
        Me.Button353.UseCompatibleTextRendering = True
        Me.Button353.UseVisualStyleBackColor = False
        '
        'Button354
        '
        Me.Button354.BackColor = System.Drawing.Color.White
        Me.Button354.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button354.Location = New System.Drawing.Point(359, 247)
        Me.Button354.Name = "Button354"
        Me.Button354.Size = New System.Drawing.Size(33, 21)
        Me.Button354.TabIndex = 6118
        Me.Button354.Text = "295"
        Me.Button354.UseCompatibleTextRendering = True
        Me.Button354.UseVisualStyleBackColor = False
        '
        'Button355
        '
        Me.Button355.BackColor = System.Drawing.Color.White
        Me.Button355.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button355.Location = New System.Drawing.Point(359, 226)
        Me.Button355.Name = "Button355"
        Me.Button355.Size = New System.Drawing.Size(33, 21)
        Me.Button355.TabIndex = 6117
        Me.Button355.Text = "294"
        Me.Button355.UseCompatibleTextRendering = True
        Me.Button355.UseVisualStyleBackColor = False
        '
        'Button356
        '
        Me.Button356.BackColor = System.Drawing.Color.White
        Me.Button356.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button356.Location = New System.Drawing.Point(359, 205)
        Me.Button356.Name = "Button356"
        Me.Button356.Size = New System.Drawing.Size(33, 21)
        Me.Button356.TabIndex = 6116
        Me.Button356.Text = "293"
        Me.Button356.UseCompatibleTextRendering = True
        Me.Button356.UseVisualStyleBackColor = False
        '
        'Button357
        '
        Me.Button357.BackColor = System.Drawing.Color.White
        Me.Button357.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button357.Location = New System.Drawing.Point(359, 184)
        Me.Button357.Name = "Button357"
        Me.Button357.Size = New System.Drawing.Size(33, 21)
        Me.Button357.TabIndex = 6115
        Me.Button357.Text = "292"
        Me.Button357.UseCompatibleTextRendering = True
        Me.Button357.UseVisualStyleBackColor = False
        '
        'Button358
        '
        Me.Button358.BackColor = System.Drawing.Color.White
        Me.Button358.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button358.Location = New System.Drawing.Point(359, 163)
        Me.Button358.Name = "Button358"
        Me.Button358.Size = New System.Drawing.Size(33, 21)
        Me.Button358.TabIndex = 6114
        Me.Button358.Text = "291"
        Me.Button358.UseCompatibleTextRendering = True
        Me.Button358.UseVisualStyleBackColor = False
        '
        'Button359
        '
        Me.Button359.BackColor = System.Drawing.Color.White
        Me.Button359.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button359.Location = New System.Drawing.Point(359, 142)
        Me.Button359.Name = "Button359"
        Me.Button359.Size = New System.Drawing.Size(33, 21)
        Me.Button359.TabIndex = 6113
        Me.Button359.Text = "290"
        Me.Button359.UseCompatibleTextRendering = True
        Me.Button359.UseVisualStyleBackColor = False
        '
        'Button360
        '
        Me.Button360.BackColor = System.Drawing.Color.White
        Me.Button360.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button360.Location = New System.Drawing.Point(359, 121)
        Me.Button360.Name = "Button360"
        Me.Button360.Size = New System.Drawing.Size(33, 21)
        Me.Button360.TabIndex = 6112
        Me.Button360.Text = "289"
        Me.Button360.UseCompatibleTextRendering = True
        Me.Button360.UseVisualStyleBackColor = False
        '
        'Button193
        '
        Me.Button193.BackColor = System.Drawing.Color.White
        Me.Button193.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button193.Location = New System.Drawing.Point(392, 604)
        Me.Button193.Name = "Button193"
        Me.Button193.Size = New System.Drawing.Size(33, 21)
        Me.Button193.TabIndex = 6111
        Me.Button193.Text = "288"
        Me.Button193.UseCompatibleTextRendering = True
        Me.Button193.UseVisualStyleBackColor = False
        '
        'Button194
        '
        Me.Button194.BackColor = System.Drawing.Color.White
        Me.Button194.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button194.Location = New System.Drawing.Point(392, 583)
        Me.Button194.Name = "Button194"
        Me.Button194.Size = New System.Drawing.Size(33, 21)
        Me.Button194.TabIndex = 6110
        Me.Button194.Text = "287"
        Me.Button194.UseCompatibleTextRendering = True
        Me.Button194.UseVisualStyleBackColor = False
        '
        'Button195
        '
        Me.Button195.BackColor = System.Drawing.Color.White
        Me.Button195.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button195.Location = New System.Drawing.Point(392, 562)
        Me.Button195.Name = "Button195"
        Me.Button195.Size = New System.Drawing.Size(33, 21)
        Me.Button195.TabIndex = 6109
        Me.Button195.Text = "286"
        Me.Button195.UseCompatibleTextRendering = True
        Me.Button195.UseVisualStyleBackColor = False
        '
        'Button196
        '
        Me.Button196.BackColor = System.Drawing.Color.White
        Me.Button196.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button196.Location = New System.Drawing.Point(392, 541)
        Me.Button196.Name = "Button196"
        Me.Button196.Size = New System.Drawing.Size(33, 21)
        Me.Button196.TabIndex = 6108
        Me.Button196.Text = "285"
        Me.Button196.UseCompatibleTextRendering = True
        Me.Button196.UseVisualStyleBackColor = False
        '
        'Button197
        '
        Me.Button197.BackColor = System.Drawing.Color.White
        Me.Button197.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button197.Location = New System.Drawing.Point(392, 520)
        Me.Button197.Name = "Button197"
        Me.Button197.Size = New System.Drawing.Size(33, 21)
        Me.Button197.TabIndex = 6107
        Me.Button197.Text = "284"
        Me.Button197.UseCompatibleTextRendering = True
        Me.Button197.UseVisualStyleBackColor = False
        '
        'Button198
        '
        Me.Button198.BackColor = System.Drawing.Color.White
        Me.Button198.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button198.Location = New System.Drawing.Point(392, 499)
        Me.Button198.Name = "Button198"
        Me.Button198.Size = New System.Drawing.Size(33, 21)
        Me.Button198.TabIndex = 6106
        Me.Button198.Text = "283"
        Me.Button198.UseCompatibleTextRendering = True
        Me.Button198.UseVisualStyleBackColor = False
        '
        'Button199
        '
        Me.Button199.BackColor = System.Drawing.Color.White
        Me.Button199.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button199.Location = New System.Drawing.Point(392, 478)
        Me.Button199.Name = "Button199"
        Me.Button199.Size = New System.Drawing.Size(33, 21)
        Me.Button199.TabIndex = 6105
        Me.Button199.Text = "282"
        Me.Button199.UseCompatibleTextRendering = True
        Me.Button199.UseVisualStyleBackColor = False
        '
        'Button200
        '
        Me.Button200.BackColor = System.Drawing.Color.White
        Me.Button200.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button200.Location = New System.Drawing.Point(392, 457)
        Me.Button200.Name = "Button200"
        Me.Button200.Size = New System.Drawing.Size(33, 21)
        Me.Button200.TabIndex = 6104
        Me.Button200.Text = "281"
        Me.Button200.UseCompatibleTextRendering = True
        Me.Button200.UseVisualStyleBackColor = False
        '
        'Button201
        '
        Me.Button201.BackColor = System.Drawing.Color.White
        Me.Button201.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button201.Location = New System.Drawing.Point(392, 436)
        Me.Button201.Name = "Button201"
        Me.Button201.Size = New System.Drawing.Size(33, 21)
        Me.Button201.TabIndex = 6103
        Me.Button201.Text = "280"
        Me.Button201.UseCompatibleTextRendering = True
        Me.Button201.UseVisualStyleBackColor = False
        '
        'Button202
        '
        Me.Button202.BackColor = System.Drawing.Color.White
        Me.Button202.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button202.Location = New System.Drawing.Point(392, 415)
        Me.Button202.Name = "Button202"
        Me.Button202.Size = New System.Drawing.Size(33, 21)
        Me.Button202.TabIndex = 6102
        Me.Button202.Text = "279"
        Me.Button202.UseCompatibleTextRendering = True
        Me.Button202.UseVisualStyleBackColor = False
        '
        'Button203
        '
        Me.Button203.BackColor = System.Drawing.Color.White
        Me.Button203.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button203.Location = New System.Drawing.Point(392, 394)
        Me.Button203.Name = "Button203"
        Me.Button203.Size = New System.Drawing.Size(33, 21)
        Me.Button203.TabIndex = 6101
        Me.Button203.Text = "278"
        Me.Button203.UseCompatibleTextRendering = True
        Me.Button203.UseVisualStyleBackColor = False
        '
        'Button204
        '
        Me.Button204.BackColor = System.Drawing.Color.White
        Me.Button204.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button204.Location = New System.Drawing.Point(392, 373)
        Me.Button204.Name = "Button204"
        Me.Button204.Size = New System.Drawing.Size(33, 21)
        Me.Button204.TabIndex = 6100
        Me.Button204.Text = "277"
        Me.Button204.UseCompatibleTextRendering = True
        Me.Button204.UseVisualStyleBackColor = False
        '
        'Button205
        '
        Me.Button205.BackColor = System.Drawing.Color.White
        Me.Button205.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button205.Location = New System.Drawing.Point(392, 352)
        Me.Button205.Name = "Button205"
        Me.Button205.Size = New System.Drawing.Size(33, 21)
        Me.Button205.TabIndex = 6099
        Me.Button205.Text = "276"
        Me.Button205.UseCompatibleTextRendering = True
        Me.Button205.UseVisualStyleBackColor = False
        '
        'Button206
        '
        Me.Button206.BackColor = System.Drawing.Color.White
        Me.Button206.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button206.Location = New System.Drawing.Point(392, 331)
        Me.Button206.Name = "Button206"
        Me.Button206.Size = New System.Drawing.Size(33, 21)
        Me.Button206.TabIndex = 6098
        Me.Button206.Text = "275"
        Me.Button206.UseCompatibleTextRendering = True
        Me.Button206.UseVisualStyleBackColor = False
        '
        'Button207
        '
        Me.Button207.BackColor = System.Drawing.Color.White
        Me.Button207.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button207.Location = New System.Drawing.Point(392, 310)
        Me.Button207.Name = "Button207"
        Me.Button207.Size = New System.Drawing.Size(33, 21)
        Me.Button207.TabIndex = 6097
        Me.Button207.Text = "274"
        Me.Button207.UseCompatibleTextRendering = True
        Me.Button207.UseVisualStyleBackColor = False
        '
        'Button208
        '
        Me.Button208.BackColor = System.Drawing.Color.White
        Me.Button208.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button208.Location = New System.Drawing.Point(392, 289)
        Me.Button208.Name = "Button208"
        Me.Button208.Size = New System.Drawing.Size(33, 21)
        Me.Button208.TabIndex = 6096
        Me.Button208.Text = "273"
        Me.Button208.UseCompatibleTextRendering = True
        Me.Button208.UseVisualStyleBackColor = False
        '
        'Button209
        '
        Me.Button209.BackColor = System.Drawing.Color.White
        Me.Button209.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button209.Location = New System.Drawing.Point(392, 268)
        Me.Button209.Name = "Button209"
        Me.Button209.Size = New System.Drawing.Size(33, 21)
        Me.Button209.TabIndex = 6095
        Me.Button209.Text = "272"
        Me.Button209.UseCompatibleTextRendering = True
        Me.Button209.UseVisualStyleBackColor = False
        '
        'Button210
        '
        Me.Button210.BackColor = System.Drawing.Color.White
        Me.Button210.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button210.Location = New System.Drawing.Point(392, 247)
        Me.Button210.Name = "Button210"
        Me.Button210.Size = New System.Drawing.Size(33, 21)
        Me.Button210.TabIndex = 6094
        Me.Button210.Text = "271"
        Me.Button210.UseCompatibleTextRendering = True
        Me.Button210.UseVisualStyleBackColor = False
        '
        'Button211
        '
        Me.Button211.BackColor = System.Drawing.Color.White
        Me.Button211.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button211.Location = New System.Drawing.Point(392, 226)
        Me.Button211.Name = "Button211"
        Me.Button211.Size = New System.Drawing.Size(33, 21)
        Me.Button211.TabIndex = 6093
        Me.Button211.Text = "270"
        Me.Button211.UseCompatibleTextRendering = True
        Me.Button211.UseVisualStyleBackColor = False
        '
        'Button212
        '
        Me.Button212.BackColor = System.Drawing.Color.White
        Me.Button212.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button212.Location = New System.Drawing.Point(392, 205)
        Me.Button212.Name = "Button212"
        Me.Button212.Size = New System.Drawing.Size(33, 21)
        Me.Button212.TabIndex = 6092
        Me.Button212.Text = "269"
        Me.Button212.UseCompatibleTextRendering = True
        Me.Button212.UseVisualStyleBackColor = False
        '
        'Button213
        '
        Me.Button213.BackColor = System.Drawing.Color.White
        Me.Button213.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button213.Location = New System.Drawing.Point(392, 184)
        Me.Button213.Name = "Button213"
        Me.Button213.Size = New System.Drawing.Size(33, 21)
        Me.Button213.TabIndex = 6091
        Me.Button213.Text = "268"
        Me.Button213.UseCompatibleTextRendering = True
        Me.Button213.UseVisualStyleBackColor = False
        '
        'Button214
        '
        Me.Button214.BackColor = System.Drawing.Color.White
        Me.Button214.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button214.Location = New System.Drawing.Point(392, 163)
        Me.Button214.Name = "Button214"
        Me.Button214.Size = New System.Drawing.Size(33, 21)
        Me.Button214.TabIndex = 6090
        Me.Button214.Text = "267"
        Me.Button214.UseCompatibleTextRendering = True
        Me.Button214.UseVisualStyleBackColor = False
        '
        'Button215
        '
        Me.Button215.BackColor = System.Drawing.Color.White
        Me.Button215.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button215.Location = New System.Drawing.Point(392, 142)
        Me.Button215.Name = "Button215"
        Me.Button215.Size = New System.Drawing.Size(33, 21)
        Me.Button215.TabIndex = 6089
        Me.Button215.Text = "266"
        Me.Button215.UseCompatibleTextRendering = True
        Me.Button215.UseVisualStyleBackColor = False
        '
        'Button216
        '
        Me.Button216.BackColor = System.Drawing.Color.White
        Me.Button216.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button216.Location = New System.Drawing.Point(392, 121)
        Me.Button216.Name = "Button216"
        Me.Button216.Size = New System.Drawing.Size(33, 21)
        Me.Button216.TabIndex = 6088
        Me.Button216.Text = "265"
        Me.Button216.UseCompatibleTextRendering = True
        Me.Button216.UseVisualStyleBackColor = False
        '
        'Button217
        '
        Me.Button217.BackColor = System.Drawing.Color.White
        Me.Button217.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button217.Location = New System.Drawing.Point(425, 604)
        Me.Button217.Name = "Button217"
        Me.Button217.Size = New System.Drawing.Size(33, 21)
        Me.Button217.TabIndex = 6087
        Me.Button217.Text = "264"
        Me.Button217.UseCompatibleTextRendering = True
        Me.Button217.UseVisualStyleBackColor = False
        '
        'Button218
        '
        Me.Button218.BackColor = System.Drawing.Color.White
        Me.Button218.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button218.Location = New System.Drawing.Point(425, 583)
        Me.Button218.Name = "Button218"
        Me.Button218.Size = New System.Drawing.Size(33, 21)
        Me.Button218.TabIndex = 6086
        Me.Button218.Text = "263"
        Me.Button218.UseCompatibleTextRendering = True
        Me.Button218.UseVisualStyleBackColor = False
        '
        'Button219
        '
        Me.Button219.BackColor = System.Drawing.Color.White
        Me.Button219.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button219.Location = New System.Drawing.Point(425, 562)
        Me.Button219.Name = "Button219"
        Me.Button219.Size = New System.Drawing.Size(33, 21)
        Me.Button219.TabIndex = 6085
        Me.Button219.Text = "262"
        Me.Button219.UseCompatibleTextRendering = True
        Me.Button219.UseVisualStyleBackColor = False
        '
        'Button220
        '
        Me.Button220.BackColor = System.Drawing.Color.White
        Me.Button220.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button220.Location = New System.Drawing.Point(425, 541)
        Me.Button220.Name = "Button220"
        Me.Button220.Size = New System.Drawing.Size(33, 21)
        Me.Button220.TabIndex = 6084
        Me.Button220.Text = "261"
        Me.Button220.UseCompatibleTextRendering = True
        Me.Button220.UseVisualStyleBackColor = False
        '
        'Button221
        '
        Me.Button221.BackColor = System.Drawing.Color.White
        Me.Button221.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button221.Location = New System.Drawing.Point(425, 520)
        Me.Button221.Name = "Button221"
        Me.Button221.Size = New System.Drawing.Size(33, 21)
        Me.Button221.TabIndex = 6083
        Me.Button221.Text = "260"
        Me.Button221.UseCompatibleTextRendering = True
        Me.Button221.UseVisualStyleBackColor = False
        '
        'Button222
        '
        Me.Button222.BackColor = System.Drawing.Color.White
        Me.Button222.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button222.Location = New System.Drawing.Point(425, 499)
        Me.Button222.Name = "Button222"
        Me.Button222.Size = New System.Drawing.Size(33, 21)
        Me.Button222.TabIndex = 6082
        Me.Button222.Text = "259"
        Me.Button222.UseCompatibleTextRendering = True
        Me.Button222.UseVisualStyleBackColor = False
        '
        'Button223
        '
        Me.Button223.BackColor = System.Drawing.Color.White
        Me.Button223.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button223.Location = New System.Drawing.Point(425, 478)
        Me.Button223.Name = "Button223"
        Me.Button223.Size = New System.Drawing.Size(33, 21)
        Me.Button223.TabIndex = 6081
        Me.Button223.Text = "258"
        Me.Button223.UseCompatibleTextRendering = True
        Me.Button223.UseVisualStyleBackColor = False
        '
        'Button224
        '
        Me.Button224.BackColor = System.Drawing.Color.White
        Me.Button224.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button224.Location = New System.Drawing.Point(425, 457)
        Me.Button224.Name = "Button224"
        Me.Button224.Size = New System.Drawing.Size(33, 21)
        Me.Button224.TabIndex = 6080
        Me.Button224.Text = "257"
        Me.Button224.UseCompatibleTextRendering = True
        Me.Button224.UseVisualStyleBackColor = False
        '
        'Button225
        '
        Me.Button225.BackColor = System.Drawing.Color.White
        Me.Button225.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button225.Location = New System.Drawing.Point(425, 436)
        Me.Button225.Name = "Button225"
        Me.Button225.Size = New System.Drawing.Size(33, 21)
        Me.Button225.TabIndex = 6079
        Me.Button225.Text = "256"
        Me.Button225.UseCompatibleTextRendering = True
        Me.Button225.UseVisualStyleBackColor = False
        '
        'Button226
        '
        Me.Button226.BackColor = System.Drawing.Color.White
        Me.Button226.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button226.Location = New System.Drawing.Point(425, 415)
        Me.Button226.Name = "Button226"
        Me.Button226.Size = New System.Drawing.Size(33, 21)
        Me.Button226.TabIndex = 6078
        Me.Button226.Text = "255"
        Me.Button226.UseCompatibleTextRendering = True
        Me.Button226.UseVisualStyleBackColor = False
        '
        'Button227
        '
        Me.Button227.BackColor = System.Drawing.Color.White
        Me.Button227.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button227.Location = New System.Drawing.Point(425, 394)
        Me.Button227.Name = "Button227"
        Me.Button227.Size = New System.Drawing.Size(33, 21)
        Me.Button227.TabIndex = 6077
        Me.Button227.Text = "254"
        Me.Button227.UseCompatibleTextRendering = True
        Me.Button227.UseVisualStyleBackColor = False
        '
        'Button228
        '
        Me.Button228.BackColor = System.Drawing.Color.White
        Me.Button228.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button228.Location = New System.Drawing.Point(425, 373)
        Me.Button228.Name = "Button228"
        Me.Button228.Size = New System.Drawing.Size(33, 21)
        Me.Button228.TabIndex = 6076
        Me.Button228.Text = "253"
        Me.Button228.UseCompatibleTextRendering = True
        Me.Button228.UseVisualStyleBackColor = False
        '
        'Button229
        '
        Me.Button229.BackColor = System.Drawing.Color.White
        Me.Button229.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button229.Location = New System.Drawing.Point(425, 352)
        Me.Button229.Name = "Button229"
        Me.Button229.Size = New System.Drawing.Size(33, 21)
        Me.Button229.TabIndex = 6075
        Me.Button229.Text = "252"
        Me.Button229.UseCompatibleTextRendering = True
        Me.Button229.UseVisualStyleBackColor = False
        '
        'Button230
        '
        Me.Button230.BackColor = System.Drawing.Color.White
        Me.Button230.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button230.Location = New System.Drawing.Point(425, 331)
    End Sub
End Class
