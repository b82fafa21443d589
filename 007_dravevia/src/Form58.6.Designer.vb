Partial Class Form58
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Button180.BackColor = System.Drawing.Color.White
        Button180.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button180.Location = New System.Drawing.Point(557, 373)
        Button180.Name = "Button180"
        Button180.Size = New System.Drawing.Size(33, 21)
        Button180.TabIndex = 5980
        Button180.Text = "157"
        Button180.UseCompatibleTextRendering = True
        Button180.UseVisualStyleBackColor = False
        '
        'Button181
        '
        Button181.BackColor = System.Drawing.Color.White
        Button181.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button181.Location = New System.Drawing.Point(557, 352)
        Button181.Name = "Button181"
        Button181.Size = New System.Drawing.Size(33, 21)
        Button181.TabIndex = 5979
        Button181.Text = "156"
        Button181.UseCompatibleTextRendering = True
        Button181.UseVisualStyleBackColor = False
        '
        'Button182
        '
        Button182.BackColor = System.Drawing.Color.White
        Button182.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button182.Location = New System.Drawing.Point(557, 331)
        Button182.Name = "Button182"
        Button182.Size = New System.Drawing.Size(33, 21)
        Button182.TabIndex = 5978
        Button182.Text = "155"
        Button182.UseCompatibleTextRendering = True
        Button182.UseVisualStyleBackColor = False
        '
        'Button183
        '
        Button183.BackColor = System.Drawing.Color.White
        Button183.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button183.Location = New System.Drawing.Point(557, 310)
        Button183.Name = "Button183"
        Button183.Size = New System.Drawing.Size(33, 21)
        Button183.TabIndex = 5977
        Button183.Text = "154"
        Button183.UseCompatibleTextRendering = True
        Button183.UseVisualStyleBackColor = False
        '
        'Button184
        '
        Button184.BackColor = System.Drawing.Color.White
        Button184.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button184.Location = New System.Drawing.Point(557, 289)
        Button184.Name = "Button184"
        Button184.Size = New System.Drawing.Size(33, 21)
        Button184.TabIndex = 5976
        Button184.Text = "153"
        Button184.UseCompatibleTextRendering = True
        Button184.UseVisualStyleBackColor = False
        '
        'Button185
        '
        Button185.BackColor = System.Drawing.Color.White
        Button185.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button185.Location = New System.Drawing.Point(557, 268)
        Button185.Name = "Button185"
        Button185.Size = New System.Drawing.Size(33, 21)
        Button185.TabIndex = 5975
        Button185.Text = "152"
        Button185.UseCompatibleTextRendering = True
        Button185.UseVisualStyleBackColor = False
        '
        'Button186
        '
        Button186.BackColor = System.Drawing.Color.White
        Button186.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button186.Location = New System.Drawing.Point(557, 247)
        Button186.Name = "Button186"
        Button186.Size = New System.Drawing.Size(33, 21)
        Button186.TabIndex = 5974
        Button186.Text = "151"
        Button186.UseCompatibleTextRendering = True
        Button186.UseVisualStyleBackColor = False
        '
        'Button187
        '
        Button187.BackColor = System.Drawing.Color.White
        Button187.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button187.Location = New System.Drawing.Point(557, 226)
        Button187.Name = "Button187"
        Button187.Size = New System.Drawing.Size(33, 21)
        Button187.TabIndex = 5973
        Button187.Text = "150"
        Button187.UseCompatibleTextRendering = True
        Button187.UseVisualStyleBackColor = False
        '
        'Button188
        '
        Button188.BackColor = System.Drawing.Color.White
        Button188.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button188.Location = New System.Drawing.Point(557, 205)
        Button188.Name = "Button188"
        Button188.Size = New System.Drawing.Size(33, 21)
        Button188.TabIndex = 5972
        Button188.Text = "149"
        Button188.UseCompatibleTextRendering = True
        Button188.UseVisualStyleBackColor = False
        '
        'Button189
        '
        Button189.BackColor = System.Drawing.Color.White
        Button189.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button189.Location = New System.Drawing.Point(557, 184)
        Button189.Name = "Button189"
        Button189.Size = New System.Drawing.Size(33, 21)
        Button189.TabIndex = 5971
        Button189.Text = "148"
        Button189.UseCompatibleTextRendering = True
        Button189.UseVisualStyleBackColor = False
        '
        'Button190
        '
        Button190.BackColor = System.Drawing.Color.White
        Button190.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button190.Location = New System.Drawing.Point(557, 163)
        Button190.Name = "Button190"
        Button190.Size = New System.Drawing.Size(33, 21)
        Button190.TabIndex = 5970
        Button190.Text = "147"
        Button190.UseCompatibleTextRendering = True
        Button190.UseVisualStyleBackColor = False
        '
        'Button191
        '
        Button191.BackColor = System.Drawing.Color.White
        Button191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button191.Location = New System.Drawing.Point(557, 142)
        Button191.Name = "Button191"
        Button191.Size = New System.Drawing.Size(33, 21)
        Button191.TabIndex = 5969
        Button191.Text = "146"
        Button191.UseCompatibleTextRendering = True
        Button191.UseVisualStyleBackColor = False
        '
        'Button192
        '
        Button192.BackColor = System.Drawing.Color.White
        Button192.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button192.Location = New System.Drawing.Point(557, 121)
        Button192.Name = "Button192"
        Button192.Size = New System.Drawing.Size(33, 21)
        Button192.TabIndex = 5968
        Button192.Text = "145"
        Button192.UseCompatibleTextRendering = True
        Button192.UseVisualStyleBackColor = False
        '
        'Button121
        '
        Button121.BackColor = System.Drawing.Color.White
        Button121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button121.Location = New System.Drawing.Point(590, 604)
        Button121.Name = "Button121"
        Button121.Size = New System.Drawing.Size(33, 21)
        Button121.TabIndex = 5967
        Button121.Text = "144"
        Button121.UseCompatibleTextRendering = True
        Button121.UseVisualStyleBackColor = False
        '
        'Button122
        '
        Button122.BackColor = System.Drawing.Color.White
        Button122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button122.Location = New System.Drawing.Point(590, 583)
        Button122.Name = "Button122"
        Button122.Size = New System.Drawing.Size(33, 21)
        Button122.TabIndex = 5966
        Button122.Text = "143"
        Button122.UseCompatibleTextRendering = True
        Button122.UseVisualStyleBackColor = False
        '
        'Button123
        '
        Button123.BackColor = System.Drawing.Color.White
        Button123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button123.Location = New System.Drawing.Point(590, 562)
        Button123.Name = "Button123"
        Button123.Size = New System.Drawing.Size(33, 21)
        Button123.TabIndex = 5965
        Button123.Text = "142"
        Button123.UseCompatibleTextRendering = True
        Button123.UseVisualStyleBackColor = False
        '
        'Button124
        '
        Button124.BackColor = System.Drawing.Color.White
        Button124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button124.Location = New System.Drawing.Point(590, 541)
        Button124.Name = "Button124"
        Button124.Size = New System.Drawing.Size(33, 21)
        Button124.TabIndex = 5964
        Button124.Text = "141"
        Button124.UseCompatibleTextRendering = True
        Button124.UseVisualStyleBackColor = False
        '
        'Button125
        '
        Button125.BackColor = System.Drawing.Color.White
        Button125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button125.Location = New System.Drawing.Point(590, 520)
        Button125.Name = "Button125"
        Button125.Size = New System.Drawing.Size(33, 21)
        Button125.TabIndex = 5963
        Button125.Text = "140"
        Button125.UseCompatibleTextRendering = True
        Button125.UseVisualStyleBackColor = False
        '
        'Button126
        '
        Button126.BackColor = System.Drawing.Color.White
        Button126.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button126.Location = New System.Drawing.Point(590, 499)
        Button126.Name = "Button126"
        Button126.Size = New System.Drawing.Size(33, 21)
        Button126.TabIndex = 5962
        Button126.Text = "139"
        Button126.UseCompatibleTextRendering = True
        Button126.UseVisualStyleBackColor = False
        '
        'Button127
        '
        Button127.BackColor = System.Drawing.Color.White
        Button127.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button127.Location = New System.Drawing.Point(590, 478)
        Button127.Name = "Button127"
        Button127.Size = New System.Drawing.Size(33, 21)
        Button127.TabIndex = 5961
        Button127.Text = "138"
        Button127.UseCompatibleTextRendering = True
        Button127.UseVisualStyleBackColor = False
        '
        'Button128
        '
        Button128.BackColor = System.Drawing.Color.White
        Button128.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button128.Location = New System.Drawing.Point(590, 457)
        Button128.Name = "Button128"
        Button128.Size = New System.Drawing.Size(33, 21)
        Button128.TabIndex = 5960
        Button128.Text = "137"
        Button128.UseCompatibleTextRendering = True
        Button128.UseVisualStyleBackColor = False
        '
        'Button129
        '
        Button129.BackColor = System.Drawing.Color.White
        Button129.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button129.Location = New System.Drawing.Point(590, 436)
        Button129.Name = "Button129"
        Button129.Size = New System.Drawing.Size(33, 21)
        Button129.TabIndex = 5959
        Button129.Text = "136"
        Button129.UseCompatibleTextRendering = True
        Button129.UseVisualStyleBackColor = False
        '
        'Button130
        '
        Button130.BackColor = System.Drawing.Color.White
        Button130.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button130.Location = New System.Drawing.Point(590, 415)
        Button130.Name = "Button130"
        Button130.Size = New System.Drawing.Size(33, 21)
        Button130.TabIndex = 5958
        Button130.Text = "135"
        Button130.UseCompatibleTextRendering = True
        Button130.UseVisualStyleBackColor = False
        '
        'Button131
        '
        Button131.BackColor = System.Drawing.Color.White
        Button131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button131.Location = New System.Drawing.Point(590, 394)
        Button131.Name = "Button131"
        Button131.Size = New System.Drawing.Size(33, 21)
        Button131.TabIndex = 5957
        Button131.Text = "134"
        Button131.UseCompatibleTextRendering = True
        Button131.UseVisualStyleBackColor = False
        '
        'Button132
        '
        Button132.BackColor = System.Drawing.Color.White
        Button132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button132.Location = New System.Drawing.Point(590, 373)
        Button132.Name = "Button132"
        Button132.Size = New System.Drawing.Size(33, 21)
        Button132.TabIndex = 5956
        Button132.Text = "133"
        Button132.UseCompatibleTextRendering = True
        Button132.UseVisualStyleBackColor = False
        '
        'Button133
        '
        Button133.BackColor = System.Drawing.Color.White
        Button133.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button133.Location = New System.Drawing.Point(590, 352)
        Button133.Name = "Button133"
        Button133.Size = New System.Drawing.Size(33, 21)
        Button133.TabIndex = 5955
        Button133.Text = "132"
        Button133.UseCompatibleTextRendering = True
        Button133.UseVisualStyleBackColor = False
        '
        'Button134
        '
        Button134.BackColor = System.Drawing.Color.White
        Button134.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button134.Location = New System.Drawing.Point(590, 331)
        Button134.Name = "Button134"
        Button134.Size = New System.Drawing.Size(33, 21)
        Button134.TabIndex = 5954
        Button134.Text = "131"
        Button134.UseCompatibleTextRendering = True
        Button134.UseVisualStyleBackColor = False
        '
        'Button135
        '
        Button135.BackColor = System.Drawing.Color.White
        Button135.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button135.Location = New System.Drawing.Point(590, 310)
        Button135.Name = "Button135"
        Button135.Size = New System.Drawing.Size(33, 21)
        Button135.TabIndex = 5953
        Button135.Text = "130"
        Button135.UseCompatibleTextRendering = True
        Button135.UseVisualStyleBackColor = False
        '
        'Button136
        '
        Button136.BackColor = System.Drawing.Color.White
        Button136.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button136.Location = New System.Drawing.Point(590, 289)
        Button136.Name = "Button136"
        Button136.Size = New System.Drawing.Size(33, 21)
        Button136.TabIndex = 5952
        Button136.Text = "129"
        Button136.UseCompatibleTextRendering = True
        Button136.UseVisualStyleBackColor = False
        '
        'Button137
        '
        Button137.BackColor = System.Drawing.Color.White
        Button137.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button137.Location = New System.Drawing.Point(590, 268)
        Button137.Name = "Button137"
        Button137.Size = New System.Drawing.Size(33, 21)
        Button137.TabIndex = 5951
        Button137.Text = "128"
        Button137.UseCompatibleTextRendering = True
        Button137.UseVisualStyleBackColor = False
        '
        'Button138
        '
        Button138.BackColor = System.Drawing.Color.White
        Button138.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button138.Location = New System.Drawing.Point(590, 247)
        Button138.Name = "Button138"
        Button138.Size = New System.Drawing.Size(33, 21)
        Button138.TabIndex = 5950
        Button138.Text = "127"
        Button138.UseCompatibleTextRendering = True
        Button138.UseVisualStyleBackColor = False
        '
        'Button139
        '
        Button139.BackColor = System.Drawing.Color.White
        Button139.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button139.Location = New System.Drawing.Point(590, 226)
        Button139.Name = "Button139"
        Button139.Size = New System.Drawing.Size(33, 21)
        Button139.TabIndex = 5949
        Button139.Text = "126"
        Button139.UseCompatibleTextRendering = True
        Button139.UseVisualStyleBackColor = False
        '
        'Button140
        '
        Button140.BackColor = System.Drawing.Color.White
        Button140.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button140.Location = New System.Drawing.Point(590, 205)
        Button140.Name = "Button140"
        Button140.Size = New System.Drawing.Size(33, 21)
        Button140.TabIndex = 5948
        Button140.Text = "125"
        Button140.UseCompatibleTextRendering = True
        Button140.UseVisualStyleBackColor = False
        '
        'Button141
        '
        Button141.BackColor = System.Drawing.Color.White
        Button141.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button141.Location = New System.Drawing.Point(590, 184)
        Button141.Name = "Button141"
        Button141.Size = New System.Drawing.Size(33, 21)
        Button141.TabIndex = 5947
        Button141.Text = "124"
        Button141.UseCompatibleTextRendering = True
        Button141.UseVisualStyleBackColor = False
        '
        'Button142
        '
        Button142.BackColor = System.Drawing.Color.White
        Button142.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button142.Location = New System.Drawing.Point(590, 163)
        Button142.Name = "Button142"
        Button142.Size = New System.Drawing.Size(33, 21)
        Button142.TabIndex = 5946
        Button142.Text = "123"
        Button142.UseCompatibleTextRendering = True
        Button142.UseVisualStyleBackColor = False
        '
        'Button143
        '
        Button143.BackColor = System.Drawing.Color.White
        Button143.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button143.Location = New System.Drawing.Point(590, 142)
        Button143.Name = "Button143"
        Button143.Size = New System.Drawing.Size(33, 21)
        Button143.TabIndex = 5945
        Button143.Text = "122"
        Button143.UseCompatibleTextRendering = True
        Button143.UseVisualStyleBackColor = False
        '
        'Button144
        '
        Button144.BackColor = System.Drawing.Color.White
        Button144.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button144.Location = New System.Drawing.Point(590, 121)
        Button144.Name = "Button144"
        Button144.Size = New System.Drawing.Size(33, 21)
        Button144.TabIndex = 5944
        Button144.Text = "121"
        Button144.UseCompatibleTextRendering = True
        Button144.UseVisualStyleBackColor = False
        '
        'Button70
        '
        Button70.BackColor = System.Drawing.Color.White
        Button70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button70.Location = New System.Drawing.Point(623, 604)
        Button70.Name = "Button70"
        Button70.Size = New System.Drawing.Size(33, 21)
        Button70.TabIndex = 5943
        Button70.Text = "120"
        Button70.UseCompatibleTextRendering = True
        Button70.UseVisualStyleBackColor = False
        '
        'Button71
        '
        Button71.BackColor = System.Drawing.Color.White
        Button71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button71.Location = New System.Drawing.Point(623, 583)
        Button71.Name = "Button71"
        Button71.Size = New System.Drawing.Size(33, 21)
        Button71.TabIndex = 5942
        Button71.Text = "119"
        Button71.UseCompatibleTextRendering = True
        Button71.UseVisualStyleBackColor = False
        '
        'Button72
        '
        Button72.BackColor = System.Drawing.Color.White
        Button72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button72.Location = New System.Drawing.Point(623, 562)
        Button72.Name = "Button72"
        Button72.Size = New System.Drawing.Size(33, 21)
        Button72.TabIndex = 5941
        Button72.Text = "118"
        Button72.UseCompatibleTextRendering = True
        Button72.UseVisualStyleBackColor = False
        '
        'Button73
        '
        Button73.BackColor = System.Drawing.Color.White
        Button73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button73.Location = New System.Drawing.Point(623, 541)
        Button73.Name = "Button73"
        Button73.Size = New System.Drawing.Size(33, 21)
        Button73.TabIndex = 5940
        Button73.Text = "117"
        Button73.UseCompatibleTextRendering = True
        Button73.UseVisualStyleBackColor = False
        '
        'Button74
        '
        Button74.BackColor = System.Drawing.Color.White
        Button74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button74.Location = New System.Drawing.Point(623, 520)
        Button74.Name = "Button74"
        Button74.Size = New System.Drawing.Size(33, 21)
        Button74.TabIndex = 5939
        Button74.Text = "116"
        Button74.UseCompatibleTextRendering = True
        Button74.UseVisualStyleBackColor = False
        '
        'Button75
        '
        Button75.BackColor = System.Drawing.Color.White
        Button75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button75.Location = New System.Drawing.Point(623, 499)
        Button75.Name = "Button75"
        Button75.Size = New System.Drawing.Size(33, 21)
        Button75.TabIndex = 5938
        Button75.Text = "115"
        Button75.UseCompatibleTextRendering = True
        Button75.UseVisualStyleBackColor = False
        '
        'Button61
        '
        Button61.BackColor = System.Drawing.Color.White
        Button61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button61.Location = New System.Drawing.Point(623, 478)
        Button61.Name = "Button61"
        Button61.Size = New System.Drawing.Size(33, 21)
        Button61.TabIndex = 5937
        Button61.Text = "114"
        Button61.UseCompatibleTextRendering = True
        Button61.UseVisualStyleBackColor = False
        '
        'Button62
        '
        Button62.BackColor = System.Drawing.Color.White
        Button62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button62.Location = New System.Drawing.Point(623, 457)
        Button62.Name = "Button62"
        Button62.Size = New System.Drawing.Size(33, 21)
        Button62.TabIndex = 5936
        Button62.Text = "113"
        Button62.UseCompatibleTextRendering = True
        Button62.UseVisualStyleBackColor = False
        '
        'Button63
        '
        Button63.BackColor = System.Drawing.Color.White
        Button63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button63.Location = New System.Drawing.Point(623, 436)
        Button63.Name = "Button63"
        Button63.Size = New System.Drawing.Size(33, 21)
        Button63.TabIndex = 5935
        Button63.Text = "112"
        Button63.UseCompatibleTextRendering = True
        Button63.UseVisualStyleBackColor = False
        '
        'Button64
        '
        Button64.BackColor = System.Drawing.Color.White
        Button64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button64.Location = New System.Drawing.Point(623, 415)
        Button64.Name = "Button64"
        Button64.Size = New System.Drawing.Size(33, 21)
        Button64.TabIndex = 5934
        Button64.Text = "111"
        Button64.UseCompatibleTextRendering = True
        Button64.UseVisualStyleBackColor = False
        '
        'Button65
        '
        Button65.BackColor = System.Drawing.Color.White
        Button65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button65.Location = New System.Drawing.Point(623, 394)
        Button65.Name = "Button65"
        Button65.Size = New System.Drawing.Size(33, 21)
        Button65.TabIndex = 5933
        Button65.Text = "110"
        Button65.UseCompatibleTextRendering = True
        Button65.UseVisualStyleBackColor = False
        '
        'Button66
        '
        Button66.BackColor = System.Drawing.Color.White
        Button66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button66.Location = New System.Drawing.Point(623, 373)
        Button66.Name = "Button66"
        Button66.Size = New System.Drawing.Size(33, 21)
        Button66.TabIndex = 5932
        Button66.Text = "109"
        Button66.UseCompatibleTextRendering = True
        Button66.UseVisualStyleBackColor = False
        '
        'Button67
        '
        Button67.BackColor = System.Drawing.Color.White
        Button67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button67.Location = New System.Drawing.Point(623, 352)
        Button67.Name = "Button67"
        Button67.Size = New System.Drawing.Size(33, 21)
        Button67.TabIndex = 5931
        Button67.Text = "108"
        Button67.UseCompatibleTextRendering = True
        Button67.UseVisualStyleBackColor = False
        '
        'Button68
        '
        Button68.BackColor = System.Drawing.Color.White
        Button68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button68.Location = New System.Drawing.Point(623, 331)
        Button68.Name = "Button68"
        Button68.Size = New System.Drawing.Size(33, 21)
        Button68.TabIndex = 5930
        Button68.Text = "107"
        Button68.UseCompatibleTextRendering = True
        Button68.UseVisualStyleBackColor = False
        '
        'Button69
        '
        Button69.BackColor = System.Drawing.Color.White
        Button69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button69.Location = New System.Drawing.Point(623, 310)
        Button69.Name = "Button69"
        Button69.Size = New System.Drawing.Size(33, 21)
        Button69.TabIndex = 5929
        Button69.Text = "106"
        Button69.UseCompatibleTextRendering = True
        Button69.UseVisualStyleBackColor = False
        '
        'Button76
        '
        Button76.BackColor = System.Drawing.Color.White
        Button76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button76.Location = New System.Drawing.Point(623, 289)
        Button76.Name = "Button76"
        Button76.Size = New System.Drawing.Size(33, 21)
        Button76.TabIndex = 5928
        Button76.Text = "105"
        Button76.UseCompatibleTextRendering = True
        Button76.UseVisualStyleBackColor = False
        '
        'Button77
        '
        Button77.BackColor = System.Drawing.Color.White
        Button77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button77.Location = New System.Drawing.Point(623, 268)
        Button77.Name = "Button77"
        Button77.Size = New System.Drawing.Size(33, 21)
        Button77.TabIndex = 5927
        Button77.Text = "104"
        Button77.UseCompatibleTextRendering = True
        Button77.UseVisualStyleBackColor = False
        '
        'Button78
        '
        Button78.BackColor = System.Drawing.Color.White
        Button78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button78.Location = New System.Drawing.Point(623, 247)
        Button78.Name = "Button78"
        Button78.Size = New System.Drawing.Size(33, 21)
        Button78.TabIndex = 5926
        Button78.Text = "103"
        Button78.UseCompatibleTextRendering = True
        Button78.UseVisualStyleBackColor = False
        '
        'Button79
        '
        Button79.BackColor = System.Drawing.Color.White
        Button79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button79.Location = New System.Drawing.Point(623, 226)
        Button79.Name = "Button79"
        Button79.Size = New System.Drawing.Size(33, 21)
        Button79.TabIndex = 5925
        Button79.Text = "102"
        Button79.UseCompatibleTextRendering = True
        Button79.UseVisualStyleBackColor = False
        '
        'Button80
        '
        Button80.BackColor = System.Drawing.Color.White
        Button80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button80.Location = New System.Drawing.Point(623, 205)
        Button80.Name = "Button80"
        Button80.Size = New System.Drawing.Size(33, 21)
        Button80.TabIndex = 5924
        Button80.Text = "101"
        Button80.UseCompatibleTextRendering = True
        Button80.UseVisualStyleBackColor = False
        '
        'Button81
        '
        Button81.BackColor = System.Drawing.Color.White
        Button81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button81.Location = New System.Drawing.Point(623, 184)
        Button81.Name = "Button81"
        Button81.Size = New System.Drawing.Size(33, 21)
        Button81.TabIndex = 5923
        Button81.Text = "100"
        Button81.UseCompatibleTextRendering = True
        Button81.UseVisualStyleBackColor = False
        '
        'Button82
        '
        Button82.BackColor = System.Drawing.Color.White
        Button82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button82.Location = New System.Drawing.Point(623, 163)
        Button82.Name = "Button82"
        Button82.Size = New System.Drawing.Size(33, 21)
        Button82.TabIndex = 5922
        Button82.Text = "99"
        Button82.UseCompatibleTextRendering = True
        Button82.UseVisualStyleBackColor = False
        '
        'Button83
        '
        Button83.BackColor = System.Drawing.Color.White
        Button83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button83.Location = New System.Drawing.Point(623, 142)
        Button83.Name = "Button83"
        Button83.Size = New System.Drawing.Size(33, 21)
        Button83.TabIndex = 5921
        Button83.Text = "98"
        Button83.UseCompatibleTextRendering = True
        Button83.UseVisualStyleBackColor = False
        '
        'Button84
        '
        Button84.BackColor = System.Drawing.Color.White
        Button84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button84.Location = New System.Drawing.Point(623, 121)
        Button84.Name = "Button84"
        Button84.Size = New System.Drawing.Size(33, 21)
        Button84.TabIndex = 5920
        Button84.Text = "97"
        Button84.UseCompatibleTextRendering = True
        Button84.UseVisualStyleBackColor = False
        '
        'Button85
        '
        Button85.BackColor = System.Drawing.Color.White
        Button85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button85.Location = New System.Drawing.Point(656, 604)
        Button85.Name = "Button85"
        Button85.Size = New System.Drawing.Size(27, 21)
        Button85.TabIndex = 5919
        Button85.Text = "96"
        Button85.UseCompatibleTextRendering = True
        Button85.UseVisualStyleBackColor = False
        '
        'Button86
        '
        Button86.BackColor = System.Drawing.Color.White
        Button86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button86.Location = New System.Drawing.Point(656, 583)
        Button86.Name = "Button86"
        Button86.Size = New System.Drawing.Size(27, 21)
        Button86.TabIndex = 5918
        Button86.Text = "95"
        Button86.UseCompatibleTextRendering = True
        Button86.UseVisualStyleBackColor = False
        '
        'Button87
        '
        Button87.BackColor = System.Drawing.Color.White
        Button87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button87.Location = New System.Drawing.Point(656, 562)
        Button87.Name = "Button87"
        Button87.Size = New System.Drawing.Size(27, 21)
        Button87.TabIndex = 5917
        Button87.Text = "94"
        Button87.UseCompatibleTextRendering = True
        Button87.UseVisualStyleBackColor = False
        '
        'Button88
        '
        Button88.BackColor = System.Drawing.Color.White
        Button88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button88.Location = New System.Drawing.Point(656, 541)
        Button88.Name = "Button88"
        Button88.Size = New System.Drawing.Size(27, 21)
        Button88.TabIndex = 5916
        Button88.Text = "93"
        Button88.UseCompatibleTextRendering = True
        Button88.UseVisualStyleBackColor = False
        '
        'Button89
        '
        Button89.BackColor = System.Drawing.Color.White
        Button89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button89.Location = New System.Drawing.Point(656, 520)
        Button89.Name = "Button89"
        Button89.Size = New System.Drawing.Size(27, 21)
        Button89.TabIndex = 5915
        Button89.Text = "92"
        Button89.UseCompatibleTextRendering = True
        Button89.UseVisualStyleBackColor = False
        '
        'Button90
        '
        Button90.BackColor = System.Drawing.Color.White
        Button90.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button90.Location = New System.Drawing.Point(656, 499)
        Button90.Name = "Button90"
        Button90.Size = New System.Drawing.Size(27, 21)
        Button90.TabIndex = 5914
        Button90.Text = "91"
        Button90.UseCompatibleTextRendering = True
        Button90.UseVisualStyleBackColor = False
        '
        'Button91
        '
        Button91.BackColor = System.Drawing.Color.White
        Button91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button91.Location = New System.Drawing.Point(656, 478)
        Button91.Name = "Button91"
        Button91.Size = New System.Drawing.Size(27, 21)
        Button91.TabIndex = 5913
        Button91.Text = "90"
        Button91.UseCompatibleTextRendering = True
        Button91.UseVisualStyleBackColor = False
        '
        'Button92
        '
        Button92.BackColor = System.Drawing.Color.White
        Button92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button92.Location = New System.Drawing.Point(656, 457)
        Button92.Name = "Button92"
        Button92.Size = New System.Drawing.Size(27, 21)
        Button92.TabIndex = 5912
        Button92.Text = "89"
        Button92.UseCompatibleTextRendering = True
        Button92.UseVisualStyleBackColor = False
        '
        'Button93
        '
        Button93.BackColor = System.Drawing.Color.White
        Button93.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button93.Location = New System.Drawing.Point(656, 436)
        Button93.Name = "Button93"
        Button93.Size = New System.Drawing.Size(27, 21)
        Button93.TabIndex = 5911
        Button93.Text = "88"
        Button93.UseCompatibleTextRendering = True
        Button93.UseVisualStyleBackColor = False
        '
        'Button94
        '
        Button94.BackColor = System.Drawing.Color.White
        Button94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button94.Location = New System.Drawing.Point(656, 415)
        Button94.Name = "Button94"
        Button94.Size = New System.Drawing.Size(27, 21)
        Button94.TabIndex = 5910
        Button94.Text = "87"
        Button94.UseCompatibleTextRendering = True
        Button94.UseVisualStyleBackColor = False
        '
        'Button95
        '
        Button95.BackColor = System.Drawing.Color.White
        Button95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button95.Location = New System.Drawing.Point(656, 394)
        Button95.Name = "Button95"
        Button95.Size = New System.Drawing.Size(27, 21)
        Button95.TabIndex = 5909
        Button95.Text = "86"
        Button95.UseCompatibleTextRendering = True
        Button95.UseVisualStyleBackColor = False
        '
        'Button96
        '
        Button96.BackColor = System.Drawing.Color.White
        Button96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button96.Location = New System.Drawing.Point(656, 373)
        Button96.Name = "Button96"
        Button96.Size = New System.Drawing.Size(27, 21)
        Button96.TabIndex = 5908
        Button96.Text = "85"
        Button96.UseCompatibleTextRendering = True
        Button96.UseVisualStyleBackColor = False
        '
        'Button97
        '
        Button97.BackColor = System.Drawing.Color.White
        Button97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button97.Location = New System.Drawing.Point(656, 352)
        Button97.Name = "Button97"
        Button97.Size = New System.Drawing.Size(27, 21)
        Button97.TabIndex = 5907
        Button97.Text = "84"
        Button97.UseCompatibleTextRendering = True
        Button97.UseVisualStyleBackColor = False
        '
        'Button98
        '
        Button98.BackColor = System.Drawing.Color.White
        Button98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button98.Location = New System.Drawing.Point(656, 331)
        Button98.Name = "Button98"
        Button98.Size = New System.Drawing.Size(27, 21)
        Button98.TabIndex = 5906
        Button98.Text = "83"
        Button98.UseCompatibleTextRendering = True
        Button98.UseVisualStyleBackColor = False
        '
        'Button99
        '
        Button99.BackColor = System.Drawing.Color.White
        Button99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button99.Location = New System.Drawing.Point(656, 310)
        Button99.Name = "Button99"
        Button99.Size = New System.Drawing.Size(27, 21)
        Button99.TabIndex = 5905
        Button99.Text = "82"
        Button99.UseCompatibleTextRendering = True
        Button99.UseVisualStyleBackColor = False
        '
        'Button100
        '
        Button100.BackColor = System.Drawing.Color.White
        Button100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button100.Location = New System.Drawing.Point(656, 289)
        Button100.Name = "Button100"
        Button100.Size = New System.Drawing.Size(27, 21)
        Button100.TabIndex = 5904
        Button100.Text = "81"
        Button100.UseCompatibleTextRendering = True
        Button100.UseVisualStyleBackColor = False
        '
        'Button101
        '
        Button101.BackColor = System.Drawing.Color.White
        Button101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button101.Location = New System.Drawing.Point(656, 268)
        Button101.Name = "Button101"
        Button101.Size = New System.Drawing.Size(27, 21)
        Button101.TabIndex = 5903
        Button101.Text = "80"
        Button101.UseCompatibleTextRendering = True
        Button101.UseVisualStyleBackColor = False
        '
        'Button102
        '
        Button102.BackColor = System.Drawing.Color.White
        Button102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button102.Location = New System.Drawing.Point(656, 247)
        Button102.Name = "Button102"
        Button102.Size = New System.Drawing.Size(27, 21)
        Button102.TabIndex = 5902
        Button102.Text = "79"
        Button102.UseCompatibleTextRendering = True
        Button102.UseVisualStyleBackColor = False
        '
        'Button103
        '
        Button103.BackColor = System.Drawing.Color.White
        Button103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button103.Location = New System.Drawing.Point(656, 226)
        Button103.Name = "Button103"
        Button103.Size = New System.Drawing.Size(27, 21)
        Button103.TabIndex = 5901
        Button103.Text = "78"
        Button103.UseCompatibleTextRendering = True
        Button103.UseVisualStyleBackColor = False
        '
        'Button104
        '
        Button104.BackColor = System.Drawing.Color.White
        Button104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button104.Location = New System.Drawing.Point(656, 205)
        Button104.Name = "Button104"
        Button104.Size = New System.Drawing.Size(27, 21)
        Button104.TabIndex = 5900
        Button104.Text = "77"
        Button104.UseCompatibleTextRendering = True
        Button104.UseVisualStyleBackColor = False
        '
        'Button105
        '
        Button105.BackColor = System.Drawing.Color.White
        Button105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button105.Location = New System.Drawing.Point(656, 184)
        Button105.Name = "Button105"
        Button105.Size = New System.Drawing.Size(27, 21)
        Button105.TabIndex = 5899
        Button105.Text = "76"
        Button105.UseCompatibleTextRendering = True
        Button105.UseVisualStyleBackColor = False
        '
        'Button106
        '
        Button106.BackColor = System.Drawing.Color.White
        Button106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button106.Location = New System.Drawing.Point(656, 163)
        Button106.Name = "Button106"
        Button106.Size = New System.Drawing.Size(27, 21)
        Button106.TabIndex = 5898
        Button106.Text = "75"
        Button106.UseCompatibleTextRendering = True
        Button106.UseVisualStyleBackColor = False
        '
        'Button107
        '
        Button107.BackColor = System.Drawing.Color.White
        Button107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button107.Location = New System.Drawing.Point(656, 142)
        Button107.Name = "Button107"
        Button107.Size = New System.Drawing.Size(27, 21)
        Button107.TabIndex = 5897
        Button107.Text = "74"
        Button107.UseCompatibleTextRendering = True
        Button107.UseVisualStyleBackColor = False
        '
        'Button108
        '
        Button108.BackColor = System.Drawing.Color.White
        Button108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button108.Location = New System.Drawing.Point(656, 121)
        Button108.Name = "Button108"
        Button108.Size = New System.Drawing.Size(27, 21)
        Button108.TabIndex = 5896
        Button108.Text = "73"
        Button108.UseCompatibleTextRendering = True
        Button108.UseVisualStyleBackColor = False
        '
        'Button109
        '
        Button109.BackColor = System.Drawing.Color.White
        Button109.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button109.Location = New System.Drawing.Point(683, 604)
        Button109.Name = "Button109"
        Button109.Size = New System.Drawing.Size(27, 21)
        Button109.TabIndex = 5895
        Button109.Text = "72"
        Button109.UseCompatibleTextRendering = True
        Button109.UseVisualStyleBackColor = False
        '
        'Button110
        '
        Button110.BackColor = System.Drawing.Color.White
        Button110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button110.Location = New System.Drawing.Point(683, 583)
        Button110.Name = "Button110"
        Button110.Size = New System.Drawing.Size(27, 21)
        Button110.TabIndex = 5894
        Button110.Text = "71"
        Button110.UseCompatibleTextRendering = True
        Button110.UseVisualStyleBackColor = False
        '
        'Button111
        '
        Button111.BackColor = System.Drawing.Color.White
        Button111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button111.Location = New System.Drawing.Point(683, 562)
        Button111.Name = "Button111"
        Button111.Size = New System.Drawing.Size(27, 21)
        Button111.TabIndex = 5893
        Button111.Text = "70"
        Button111.UseCompatibleTextRendering = True
        Button111.UseVisualStyleBackColor = False
        '
        'Button112
        '
        Button112.BackColor = System.Drawing.Color.White
        Button112.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button112.Location = New System.Drawing.Point(683, 541)
        Button112.Name = "Button112"
        Button112.Size = New System.Drawing.Size(27, 21)
        Button112.TabIndex = 5892
        Button112.Text = "69"
        Button112.UseCompatibleTextRendering = True
        Button112.UseVisualStyleBackColor = False
        '
        'Button113
        '
        Button113.BackColor = System.Drawing.Color.White
        Button113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button113.Location = New System.Drawing.Point(683, 520)
        Button113.Name = "Button113"
        Button113.Size = New System.Drawing.Size(27, 21)
        Button113.TabIndex = 5891
        Button113.Text = "68"
        Button113.UseCompatibleTextRendering = True
        Button113.UseVisualStyleBackColor = False
        '
        'Button114
        '
        Button114.BackColor = System.Drawing.Color.White
        Button114.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button114.Location = New System.Drawing.Point(683, 499)
        Button114.Name = "Button114"
        Button114.Size = New System.Drawing.Size(27, 21)
        Button114.TabIndex = 5890
        Button114.Text = "67"
        Button114.UseCompatibleTextRendering = True
        Button114.UseVisualStyleBackColor = False
        '
        'Button115
        '
        Button115.BackColor = System.Drawing.Color.White
        Button115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button115.Location = New System.Drawing.Point(683, 478)
        Button115.Name = "Button115"
        Button115.Size = New System.Drawing.Size(27, 21)
        Button115.TabIndex = 5889
        Button115.Text = "66"
        Button115.UseCompatibleTextRendering = True
        Button115.UseVisualStyleBackColor = False
        '
        'Button116
        '
        Button116.BackColor = System.Drawing.Color.White
        Button116.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button116.Location = New System.Drawing.Point(683, 457)
        Button116.Name = "Button116"
        Button116.Size = New System.Drawing.Size(27, 21)
        Button116.TabIndex = 5888
        Button116.Text = "65"
        Button116.UseCompatibleTextRendering = True
        Button116.UseVisualStyleBackColor = False
        '
        'Button117
        '
        Button117.BackColor = System.Drawing.Color.White
        Button117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button117.Location = New System.Drawing.Point(683, 436)
        Button117.Name = "Button117"
        Button117.Size = New System.Drawing.Size(27, 21)
        Button117.TabIndex = 5887
        Button117.Text = "64"
    End Sub

End Class
