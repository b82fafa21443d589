Partial Class Form58
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
   Private Sub InitializeComponentPart7()
        Me.Button117.UseCompatibleTextRendering = True
        Me.Button117.UseVisualStyleBackColor = False
        '
        'Button118
        '
        Me.Button118.BackColor = System.Drawing.Color.White
        Me.Button118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button118.Location = New System.Drawing.Point(683, 415)
        Me.Button118.Name = "Button118"
        Me.Button118.Size = New System.Drawing.Size(27, 21)
        Me.Button118.TabIndex = 5886
        Me.Button118.Text = "63"
        Me.Button118.UseCompatibleTextRendering = True
        Me.Button118.UseVisualStyleBackColor = False
        '
        'Button119
        '
        Me.Button119.BackColor = System.Drawing.Color.White
        Me.Button119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button119.Location = New System.Drawing.Point(683, 394)
        Me.Button119.Name = "Button119"
        Me.Button119.Size = New System.Drawing.Size(27, 21)
        Me.Button119.TabIndex = 5885
        Me.Button119.Text = "62"
        Me.Button119.UseCompatibleTextRendering = True
        Me.Button119.UseVisualStyleBackColor = False
        '
        'Button120
        '
        Me.Button120.BackColor = System.Drawing.Color.White
        Me.Button120.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button120.Location = New System.Drawing.Point(683, 373)
        Me.Button120.Name = "Button120"
        Me.Button120.Size = New System.Drawing.Size(27, 21)
        Me.Button120.TabIndex = 5884
        Me.Button120.Text = "61"
        Me.Button120.UseCompatibleTextRendering = True
        Me.Button120.UseVisualStyleBackColor = False
        '
        'Button31
        '
        Me.Button31.BackColor = System.Drawing.Color.White
        Me.Button31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button31.Location = New System.Drawing.Point(683, 352)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(27, 21)
        Me.Button31.TabIndex = 5883
        Me.Button31.Text = "60"
        Me.Button31.UseCompatibleTextRendering = True
        Me.Button31.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.White
        Me.Button32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button32.Location = New System.Drawing.Point(683, 331)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(27, 21)
        Me.Button32.TabIndex = 5882
        Me.Button32.Text = "59"
        Me.Button32.UseCompatibleTextRendering = True
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.BackColor = System.Drawing.Color.White
        Me.Button33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button33.Location = New System.Drawing.Point(683, 310)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(27, 21)
        Me.Button33.TabIndex = 5881
        Me.Button33.Text = "58"
        Me.Button33.UseCompatibleTextRendering = True
        Me.Button33.UseVisualStyleBackColor = False
        '
        'Button34
        '
        Me.Button34.BackColor = System.Drawing.Color.White
        Me.Button34.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button34.Location = New System.Drawing.Point(683, 289)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(27, 21)
        Me.Button34.TabIndex = 5880
        Me.Button34.Text = "57"
        Me.Button34.UseCompatibleTextRendering = True
        Me.Button34.UseVisualStyleBackColor = False
        '
        'Button35
        '
        Me.Button35.BackColor = System.Drawing.Color.White
        Me.Button35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button35.Location = New System.Drawing.Point(683, 268)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(27, 21)
        Me.Button35.TabIndex = 5879
        Me.Button35.Text = "56"
        Me.Button35.UseCompatibleTextRendering = True
        Me.Button35.UseVisualStyleBackColor = False
        '
        'Button36
        '
        Me.Button36.BackColor = System.Drawing.Color.White
        Me.Button36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button36.Location = New System.Drawing.Point(683, 247)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(27, 21)
        Me.Button36.TabIndex = 5878
        Me.Button36.Text = "55"
        Me.Button36.UseCompatibleTextRendering = True
        Me.Button36.UseVisualStyleBackColor = False
        '
        'Button37
        '
        Me.Button37.BackColor = System.Drawing.Color.White
        Me.Button37.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button37.Location = New System.Drawing.Point(683, 226)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(27, 21)
        Me.Button37.TabIndex = 5877
        Me.Button37.Text = "54"
        Me.Button37.UseCompatibleTextRendering = True
        Me.Button37.UseVisualStyleBackColor = False
        '
        'Button38
        '
        Me.Button38.BackColor = System.Drawing.Color.White
        Me.Button38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button38.Location = New System.Drawing.Point(683, 205)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(27, 21)
        Me.Button38.TabIndex = 5876
        Me.Button38.Text = "53"
        Me.Button38.UseCompatibleTextRendering = True
        Me.Button38.UseVisualStyleBackColor = False
        '
        'Button39
        '
        Me.Button39.BackColor = System.Drawing.Color.White
        Me.Button39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button39.Location = New System.Drawing.Point(683, 184)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(27, 21)
        Me.Button39.TabIndex = 5875
        Me.Button39.Text = "52"
        Me.Button39.UseCompatibleTextRendering = True
        Me.Button39.UseVisualStyleBackColor = False
        '
        'Button40
        '
        Me.Button40.BackColor = System.Drawing.Color.White
        Me.Button40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button40.Location = New System.Drawing.Point(683, 163)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(27, 21)
        Me.Button40.TabIndex = 5874
        Me.Button40.Text = "51"
        Me.Button40.UseCompatibleTextRendering = True
        Me.Button40.UseVisualStyleBackColor = False
        '
        'Button41
        '
        Me.Button41.BackColor = System.Drawing.Color.White
        Me.Button41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button41.Location = New System.Drawing.Point(683, 142)
        Me.Button41.Name = "Button41"
        Me.Button41.Size = New System.Drawing.Size(27, 21)
        Me.Button41.TabIndex = 5873
        Me.Button41.Text = "50"
        Me.Button41.UseCompatibleTextRendering = True
        Me.Button41.UseVisualStyleBackColor = False
        '
        'Button42
        '
        Me.Button42.BackColor = System.Drawing.Color.White
        Me.Button42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button42.Location = New System.Drawing.Point(683, 121)
        Me.Button42.Name = "Button42"
        Me.Button42.Size = New System.Drawing.Size(27, 21)
        Me.Button42.TabIndex = 5872
        Me.Button42.Text = "49"
        Me.Button42.UseCompatibleTextRendering = True
        Me.Button42.UseVisualStyleBackColor = False
        '
        'Button43
        '
        Me.Button43.BackColor = System.Drawing.Color.White
        Me.Button43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button43.Location = New System.Drawing.Point(710, 604)
        Me.Button43.Name = "Button43"
        Me.Button43.Size = New System.Drawing.Size(27, 21)
        Me.Button43.TabIndex = 5871
        Me.Button43.Text = "48"
        Me.Button43.UseCompatibleTextRendering = True
        Me.Button43.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.White
        Me.Button44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button44.Location = New System.Drawing.Point(710, 583)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(27, 21)
        Me.Button44.TabIndex = 5870
        Me.Button44.Text = "47"
        Me.Button44.UseCompatibleTextRendering = True
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button45
        '
        Me.Button45.BackColor = System.Drawing.Color.White
        Me.Button45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button45.Location = New System.Drawing.Point(710, 562)
        Me.Button45.Name = "Button45"
        Me.Button45.Size = New System.Drawing.Size(27, 21)
        Me.Button45.TabIndex = 5869
        Me.Button45.Text = "46"
        Me.Button45.UseCompatibleTextRendering = True
        Me.Button45.UseVisualStyleBackColor = False
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.White
        Me.Button46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button46.Location = New System.Drawing.Point(710, 541)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(27, 21)
        Me.Button46.TabIndex = 5868
        Me.Button46.Text = "45"
        Me.Button46.UseCompatibleTextRendering = True
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button47
        '
        Me.Button47.BackColor = System.Drawing.Color.White
        Me.Button47.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button47.Location = New System.Drawing.Point(710, 520)
        Me.Button47.Name = "Button47"
        Me.Button47.Size = New System.Drawing.Size(27, 21)
        Me.Button47.TabIndex = 5867
        Me.Button47.Text = "44"
        Me.Button47.UseCompatibleTextRendering = True
        Me.Button47.UseVisualStyleBackColor = False
        '
        'Button48
        '
        Me.Button48.BackColor = System.Drawing.Color.White
        Me.Button48.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button48.Location = New System.Drawing.Point(710, 499)
        Me.Button48.Name = "Button48"
        Me.Button48.Size = New System.Drawing.Size(27, 21)
        Me.Button48.TabIndex = 5866
        Me.Button48.Text = "43"
        Me.Button48.UseCompatibleTextRendering = True
        Me.Button48.UseVisualStyleBackColor = False
        '
        'Button49
        '
        Me.Button49.BackColor = System.Drawing.Color.White
        Me.Button49.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button49.Location = New System.Drawing.Point(710, 478)
        Me.Button49.Name = "Button49"
        Me.Button49.Size = New System.Drawing.Size(27, 21)
        Me.Button49.TabIndex = 5865
        Me.Button49.Text = "42"
        Me.Button49.UseCompatibleTextRendering = True
        Me.Button49.UseVisualStyleBackColor = False
        '
        'Button50
        '
        Me.Button50.BackColor = System.Drawing.Color.White
        Me.Button50.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button50.Location = New System.Drawing.Point(710, 457)
        Me.Button50.Name = "Button50"
        Me.Button50.Size = New System.Drawing.Size(27, 21)
        Me.Button50.TabIndex = 5864
        Me.Button50.Text = "41"
        Me.Button50.UseCompatibleTextRendering = True
        Me.Button50.UseVisualStyleBackColor = False
        '
        'Button51
        '
        Me.Button51.BackColor = System.Drawing.Color.White
        Me.Button51.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button51.Location = New System.Drawing.Point(710, 436)
        Me.Button51.Name = "Button51"
        Me.Button51.Size = New System.Drawing.Size(27, 21)
        Me.Button51.TabIndex = 5863
        Me.Button51.Text = "40"
        Me.Button51.UseCompatibleTextRendering = True
        Me.Button51.UseVisualStyleBackColor = False
        '
        'Button52
        '
        Me.Button52.BackColor = System.Drawing.Color.White
        Me.Button52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button52.Location = New System.Drawing.Point(710, 415)
        Me.Button52.Name = "Button52"
        Me.Button52.Size = New System.Drawing.Size(27, 21)
        Me.Button52.TabIndex = 5862
        Me.Button52.Text = "39"
        Me.Button52.UseCompatibleTextRendering = True
        Me.Button52.UseVisualStyleBackColor = False
        '
        'Button53
        '
        Me.Button53.BackColor = System.Drawing.Color.White
        Me.Button53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button53.Location = New System.Drawing.Point(710, 394)
        Me.Button53.Name = "Button53"
        Me.Button53.Size = New System.Drawing.Size(27, 21)
        Me.Button53.TabIndex = 5861
        Me.Button53.Text = "38"
        Me.Button53.UseCompatibleTextRendering = True
        Me.Button53.UseVisualStyleBackColor = False
        '
        'Button54
        '
        Me.Button54.BackColor = System.Drawing.Color.White
        Me.Button54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button54.Location = New System.Drawing.Point(710, 373)
        Me.Button54.Name = "Button54"
        Me.Button54.Size = New System.Drawing.Size(27, 21)
        Me.Button54.TabIndex = 5860
        Me.Button54.Text = "37"
        Me.Button54.UseCompatibleTextRendering = True
        Me.Button54.UseVisualStyleBackColor = False
        '
        'Button55
        '
        Me.Button55.BackColor = System.Drawing.Color.White
        Me.Button55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button55.Location = New System.Drawing.Point(710, 352)
        Me.Button55.Name = "Button55"
        Me.Button55.Size = New System.Drawing.Size(27, 21)
        Me.Button55.TabIndex = 5859
        Me.Button55.Text = "36"
        Me.Button55.UseCompatibleTextRendering = True
        Me.Button55.UseVisualStyleBackColor = False
        '
        'Button56
        '
        Me.Button56.BackColor = System.Drawing.Color.White
        Me.Button56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button56.Location = New System.Drawing.Point(710, 331)
        Me.Button56.Name = "Button56"
        Me.Button56.Size = New System.Drawing.Size(27, 21)
        Me.Button56.TabIndex = 5858
        Me.Button56.Text = "35"
        Me.Button56.UseCompatibleTextRendering = True
        Me.Button56.UseVisualStyleBackColor = False
        '
        'Button57
        '
        Me.Button57.BackColor = System.Drawing.Color.White
        Me.Button57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button57.Location = New System.Drawing.Point(710, 310)
        Me.Button57.Name = "Button57"
        Me.Button57.Size = New System.Drawing.Size(27, 21)
        Me.Button57.TabIndex = 5857
        Me.Button57.Text = "34"
        Me.Button57.UseCompatibleTextRendering = True
        Me.Button57.UseVisualStyleBackColor = False
        '
        'Button58
        '
        Me.Button58.BackColor = System.Drawing.Color.White
        Me.Button58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button58.Location = New System.Drawing.Point(710, 289)
        Me.Button58.Name = "Button58"
        Me.Button58.Size = New System.Drawing.Size(27, 21)
        Me.Button58.TabIndex = 5856
        Me.Button58.Text = "33"
        Me.Button58.UseCompatibleTextRendering = True
        Me.Button58.UseVisualStyleBackColor = False
        '
        'Button59
        '
        Me.Button59.BackColor = System.Drawing.Color.White
        Me.Button59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button59.Location = New System.Drawing.Point(710, 268)
        Me.Button59.Name = "Button59"
        Me.Button59.Size = New System.Drawing.Size(27, 21)
        Me.Button59.TabIndex = 5855
        Me.Button59.Text = "32"
        Me.Button59.UseCompatibleTextRendering = True
        Me.Button59.UseVisualStyleBackColor = False
        '
        'Button60
        '
        Me.Button60.BackColor = System.Drawing.Color.White
        Me.Button60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button60.Location = New System.Drawing.Point(710, 247)
        Me.Button60.Name = "Button60"
        Me.Button60.Size = New System.Drawing.Size(27, 21)
        Me.Button60.TabIndex = 5854
        Me.Button60.Text = "31"
        Me.Button60.UseCompatibleTextRendering = True
        Me.Button60.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.White
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button7.Location = New System.Drawing.Point(710, 226)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(27, 21)
        Me.Button7.TabIndex = 5853
        Me.Button7.Text = "30"
        Me.Button7.UseCompatibleTextRendering = True
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.White
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button10.Location = New System.Drawing.Point(710, 205)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(27, 21)
        Me.Button10.TabIndex = 5852
        Me.Button10.Text = "29"
        Me.Button10.UseCompatibleTextRendering = True
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.White
        Me.Button18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button18.Location = New System.Drawing.Point(710, 184)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(27, 21)
        Me.Button18.TabIndex = 5851
        Me.Button18.Text = "28"
        Me.Button18.UseCompatibleTextRendering = True
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.White
        Me.Button19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button19.Location = New System.Drawing.Point(710, 163)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(27, 21)
        Me.Button19.TabIndex = 5850
        Me.Button19.Text = "27"
        Me.Button19.UseCompatibleTextRendering = True
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.White
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button20.Location = New System.Drawing.Point(710, 142)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(27, 21)
        Me.Button20.TabIndex = 5849
        Me.Button20.Text = "26"
        Me.Button20.UseCompatibleTextRendering = True
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.White
        Me.Button21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button21.Location = New System.Drawing.Point(710, 121)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(27, 21)
        Me.Button21.TabIndex = 5848
        Me.Button21.Text = "25"
        Me.Button21.UseCompatibleTextRendering = True
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.White
        Me.Button22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button22.Location = New System.Drawing.Point(736, 604)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(27, 21)
        Me.Button22.TabIndex = 5847
        Me.Button22.Text = "24"
        Me.Button22.UseCompatibleTextRendering = True
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.White
        Me.Button23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button23.Location = New System.Drawing.Point(736, 583)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(27, 21)
        Me.Button23.TabIndex = 5846
        Me.Button23.Text = "23"
        Me.Button23.UseCompatibleTextRendering = True
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.White
        Me.Button24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button24.Location = New System.Drawing.Point(736, 562)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(27, 21)
        Me.Button24.TabIndex = 5845
        Me.Button24.Text = "22"
        Me.Button24.UseCompatibleTextRendering = True
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.White
        Me.Button25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button25.Location = New System.Drawing.Point(736, 541)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(27, 21)
        Me.Button25.TabIndex = 5844
        Me.Button25.Text = "21"
        Me.Button25.UseCompatibleTextRendering = True
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.White
        Me.Button26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button26.Location = New System.Drawing.Point(736, 520)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(27, 21)
        Me.Button26.TabIndex = 5843
        Me.Button26.Text = "20"
        Me.Button26.UseCompatibleTextRendering = True
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.White
        Me.Button27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button27.Location = New System.Drawing.Point(736, 499)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(27, 21)
        Me.Button27.TabIndex = 5842
        Me.Button27.Text = "19"
        Me.Button27.UseCompatibleTextRendering = True
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.White
        Me.Button28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button28.Location = New System.Drawing.Point(736, 478)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(27, 21)
        Me.Button28.TabIndex = 5841
        Me.Button28.Text = "18"
        Me.Button28.UseCompatibleTextRendering = True
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.White
        Me.Button29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button29.Location = New System.Drawing.Point(736, 457)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(27, 21)
        Me.Button29.TabIndex = 5840
        Me.Button29.Text = "17"
        Me.Button29.UseCompatibleTextRendering = True
        Me.Button29.UseVisualStyleBackColor = False
        '
        'Button30
        '
        Me.Button30.BackColor = System.Drawing.Color.White
        Me.Button30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button30.Location = New System.Drawing.Point(736, 436)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(27, 21)
        Me.Button30.TabIndex = 5839
        Me.Button30.Text = "16"
        Me.Button30.UseCompatibleTextRendering = True
        Me.Button30.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.White
        Me.Button11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button11.Location = New System.Drawing.Point(736, 415)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(27, 21)
        Me.Button11.TabIndex = 5838
        Me.Button11.Text = "15"
        Me.Button11.UseCompatibleTextRendering = True
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.White
        Me.Button14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button14.Location = New System.Drawing.Point(736, 394)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(27, 21)
        Me.Button14.TabIndex = 5837
        Me.Button14.Text = "14"
        Me.Button14.UseCompatibleTextRendering = True
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.White
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button13.Location = New System.Drawing.Point(736, 373)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(27, 21)
        Me.Button13.TabIndex = 5836
        Me.Button13.Text = "13"
        Me.Button13.UseCompatibleTextRendering = True
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.White
        Me.Button12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button12.Location = New System.Drawing.Point(736, 352)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(27, 21)
        Me.Button12.TabIndex = 5835
        Me.Button12.Text = "12"
        Me.Button12.UseCompatibleTextRendering = True
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button361
        '
        Me.Button361.BackColor = System.Drawing.Color.White
        Me.Button361.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button361.Location = New System.Drawing.Point(736, 331)
        Me.Button361.Name = "Button361"
        Me.Button361.Size = New System.Drawing.Size(27, 21)
        Me.Button361.TabIndex = 5834
        Me.Button361.Text = "11"
        Me.Button361.UseCompatibleTextRendering = True
        Me.Button361.UseVisualStyleBackColor = False
        '
        'Button362
        '
        Me.Button362.BackColor = System.Drawing.Color.White
        Me.Button362.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button362.Location = New System.Drawing.Point(736, 310)
        Me.Button362.Name = "Button362"
        Me.Button362.Size = New System.Drawing.Size(27, 21)
        Me.Button362.TabIndex = 5833
        Me.Button362.Text = "10"
        Me.Button362.UseCompatibleTextRendering = True
        Me.Button362.UseVisualStyleBackColor = False
        '
        'Button363
        '
        Me.Button363.BackColor = System.Drawing.Color.White
        Me.Button363.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button363.Location = New System.Drawing.Point(736, 289)
        Me.Button363.Name = "Button363"
        Me.Button363.Size = New System.Drawing.Size(27, 21)
        Me.Button363.TabIndex = 5832
        Me.Button363.Text = "9"
        Me.Button363.UseCompatibleTextRendering = True
        Me.Button363.UseVisualStyleBackColor = False
        '
        'Button364
        '
        Me.Button364.BackColor = System.Drawing.Color.White
        Me.Button364.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button364.Location = New System.Drawing.Point(736, 268)
        Me.Button364.Name = "Button364"
        Me.Button364.Size = New System.Drawing.Size(27, 21)
        Me.Button364.TabIndex = 5831
        Me.Button364.Text = "8"
        Me.Button364.UseCompatibleTextRendering = True
        Me.Button364.UseVisualStyleBackColor = False
        '
        'Button365
        '
        Me.Button365.BackColor = System.Drawing.Color.White
        Me.Button365.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button365.Location = New System.Drawing.Point(736, 247)
        Me.Button365.Name = "Button365"
        Me.Button365.Size = New System.Drawing.Size(27, 21)
        Me.Button365.TabIndex = 5830
        Me.Button365.Text = "7"
        Me.Button365.UseCompatibleTextRendering = True
        Me.Button365.UseVisualStyleBackColor = False
        '
        'Button366
        '
        Me.Button366.BackColor = System.Drawing.Color.White
        Me.Button366.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button366.Location = New System.Drawing.Point(736, 226)
        Me.Button366.Name = "Button366"
        Me.Button366.Size = New System.Drawing.Size(27, 21)
        Me.Button366.TabIndex = 5829
        Me.Button366.Text = "6"
        Me.Button366.UseCompatibleTextRendering = True
        Me.Button366.UseVisualStyleBackColor = False
        '
        'Button367
        '
        Me.Button367.BackColor = System.Drawing.Color.White
        Me.Button367.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button367.Location = New System.Drawing.Point(736, 205)
        Me.Button367.Name = "Button367"
        Me.Button367.Size = New System.Drawing.Size(27, 21)
        Me.Button367.TabIndex = 5828
        Me.Button367.Text = "5"
        Me.Button367.UseCompatibleTextRendering = True
        Me.Button367.UseVisualStyleBackColor = False
        '
        'Button368
        '
        Me.Button368.BackColor = System.Drawing.Color.White
        Me.Button368.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button368.Location = New System.Drawing.Point(736, 184)
        Me.Button368.Name = "Button368"
        Me.Button368.Size = New System.Drawing.Size(27, 21)
        Me.Button368.TabIndex = 5827
        Me.Button368.Text = "4"
        Me.Button368.UseCompatibleTextRendering = True
        Me.Button368.UseVisualStyleBackColor = False
        '
        'Button369
        '
        Me.Button369.BackColor = System.Drawing.Color.White
        Me.Button369.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button369.Location = New System.Drawing.Point(736, 163)
        Me.Button369.Name = "Button369"
        Me.Button369.Size = New System.Drawing.Size(27, 21)
        Me.Button369.TabIndex = 5826
        Me.Button369.Text = "3"
        Me.Button369.UseCompatibleTextRendering = True
        Me.Button369.UseVisualStyleBackColor = False
        '
        'Button370
        '
        Me.Button370.BackColor = System.Drawing.Color.White
        Me.Button370.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button370.Location = New System.Drawing.Point(736, 142)
        Me.Button370.Name = "Button370"
        Me.Button370.Size = New System.Drawing.Size(27, 21)
        Me.Button370.TabIndex = 5825
        Me.Button370.Text = "2"
        Me.Button370.UseCompatibleTextRendering = True
        Me.Button370.UseVisualStyleBackColor = False
        '
        'Button371
        '
        Me.Button371.BackColor = System.Drawing.Color.White
        Me.Button371.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button371.Location = New System.Drawing.Point(737, 121)
        Me.Button371.Name = "Button371"
        Me.Button371.Size = New System.Drawing.Size(27, 21)
        Me.Button371.TabIndex = 5824
        Me.Button371.Text = "1"
        Me.Button371.UseCompatibleTextRendering = True
        Me.Button371.UseVisualStyleBackColor = False
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.DarkGray
        Me.Label92.Location = New System.Drawing.Point(0, 180)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(296, 16)
        Me.Label92.TabIndex = 6185
        Me.Label92.Text = "____________________________________"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DarkGray
        Me.Label9.Location = New System.Drawing.Point(0, 225)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(296, 16)
        Me.Label9.TabIndex = 6186
        Me.Label9.Text = "____________________________________"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DarkGray
        Me.Label10.Location = New System.Drawing.Point(0, 270)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(296, 16)
        Me.Label10.TabIndex = 6187
        Me.Label10.Text = "____________________________________"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DarkGray
        Me.Label11.Location = New System.Drawing.Point(0, 315)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(296, 16)
        Me.Label11.TabIndex = 6188
        Me.Label11.Text = "____________________________________"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.DarkGray
        Me.Label12.Location = New System.Drawing.Point(0, 360)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(296, 16)
        Me.Label12.TabIndex = 6189
        Me.Label12.Text = "____________________________________"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DarkGray
        Me.Label13.Location = New System.Drawing.Point(0, 405)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(296, 16)
        Me.Label13.TabIndex = 6190
        Me.Label13.Text = "____________________________________"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.DarkGray
        Me.Label14.Location = New System.Drawing.Point(0, 450)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(296, 16)
        Me.Label14.TabIndex = 6191
        Me.Label14.Text = "____________________________________"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.DarkGray
        Me.Label15.Location = New System.Drawing.Point(0, 495)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(296, 16)
        Me.Label15.TabIndex = 6192
        Me.Label15.Text = "____________________________________"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.DarkGray
        Me.Label16.Location = New System.Drawing.Point(0, 540)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(296, 16)
        Me.Label16.TabIndex = 6193
        Me.Label16.Text = "____________________________________"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.DarkGray
        Me.Label17.Location = New System.Drawing.Point(0, 585)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(296, 16)
        Me.Label17.TabIndex = 6194
        Me.Label17.Text = "____________________________________"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.DarkGray
        Me.Label18.Location = New System.Drawing.Point(0, 135)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(296, 16)
        Me.Label18.TabIndex = 6195
        Me.Label18.Text = "____________________________________"
        '
        'CheckboxC960
        '
        Me.CheckboxC960.AutoSize = True
        Me.CheckboxC960.Location = New System.Drawing.Point(2, 91)
        Me.CheckboxC960.Name = "CheckboxC960"
        Me.CheckboxC960.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC960.TabIndex = 5547
        Me.CheckboxC960.UseVisualStyleBackColor = True
        '
        'CheckboxC1321
        '
        Me.CheckboxC1321.AutoSize = True
        Me.CheckboxC1321.Location = New System.Drawing.Point(19, 91)
        Me.CheckboxC1321.Name = "CheckboxC1321"
        Me.CheckboxC1321.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1321.TabIndex = 5706
        Me.CheckboxC1321.UseVisualStyleBackColor = True
        '
        'CheckboxC1322
        '
        Me.CheckboxC1322.AutoSize = True
        Me.CheckboxC1322.Location = New System.Drawing.Point(36, 91)
        Me.CheckboxC1322.Name = "CheckboxC1322"
        Me.CheckboxC1322.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1322.TabIndex = 5705
        Me.CheckboxC1322.UseVisualStyleBackColor = True
        '
        'CheckboxC1323
        '
        Me.CheckboxC1323.AutoSize = True
        Me.CheckboxC1323.Location = New System.Drawing.Point(53, 91)
        Me.CheckboxC1323.Name = "CheckboxC1323"
        Me.CheckboxC1323.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1323.TabIndex = 5704
        Me.CheckboxC1323.UseVisualStyleBackColor = True
        '
        'CheckboxC1324
        '
        Me.CheckboxC1324.AutoSize = True
        Me.CheckboxC1324.Location = New System.Drawing.Point(70, 91)
        Me.CheckboxC1324.Name = "CheckboxC1324"
        Me.CheckboxC1324.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1324.TabIndex = 5703
        Me.CheckboxC1324.UseVisualStyleBackColor = True
        '
        'CheckboxC1325
        '
        Me.CheckboxC1325.AutoSize = True
        Me.CheckboxC1325.Location = New System.Drawing.Point(87, 91)
        Me.CheckboxC1325.Name = "CheckboxC1325"
        Me.CheckboxC1325.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1325.TabIndex = 5702
        Me.CheckboxC1325.UseVisualStyleBackColor = True
        '
        'CheckboxC1326
        '
        Me.CheckboxC1326.AutoSize = True
        Me.CheckboxC1326.Location = New System.Drawing.Point(104, 91)
        Me.CheckboxC1326.Name = "CheckboxC1326"
        Me.CheckboxC1326.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1326.TabIndex = 5701
        Me.CheckboxC1326.UseVisualStyleBackColor = True
        '
        'CheckboxC1327
        '
        Me.CheckboxC1327.AutoSize = True
        Me.CheckboxC1327.Location = New System.Drawing.Point(121, 91)
        Me.CheckboxC1327.Name = "CheckboxC1327"
        Me.CheckboxC1327.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1327.TabIndex = 5700
        Me.CheckboxC1327.UseVisualStyleBackColor = True
        '
        'CheckboxC1328
        '
        Me.CheckboxC1328.AutoSize = True
        Me.CheckboxC1328.Location = New System.Drawing.Point(138, 91)
        Me.CheckboxC1328.Name = "CheckboxC1328"
        Me.CheckboxC1328.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1328.TabIndex = 5699
        Me.CheckboxC1328.UseVisualStyleBackColor = True
        '
        'CheckboxC1329
        '
        Me.CheckboxC1329.AutoSize = True
        Me.CheckboxC1329.Location = New System.Drawing.Point(155, 91)
        Me.CheckboxC1329.Name = "CheckboxC1329"
        Me.CheckboxC1329.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1329.TabIndex = 5698
        Me.CheckboxC1329.UseVisualStyleBackColor = True
        '
        'CheckboxC1330
        '
        Me.CheckboxC1330.AutoSize = True
        Me.CheckboxC1330.Location = New System.Drawing.Point(172, 91)
        Me.CheckboxC1330.Name = "CheckboxC1330"
        Me.CheckboxC1330.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1330.TabIndex = 5697
        Me.CheckboxC1330.UseVisualStyleBackColor = True
        '
        'CheckboxC1331
        '
        Me.CheckboxC1331.AutoSize = True
        Me.CheckboxC1331.Location = New System.Drawing.Point(189, 91)
        Me.CheckboxC1331.Name = "CheckboxC1331"
        Me.CheckboxC1331.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1331.TabIndex = 5696
        Me.CheckboxC1331.UseVisualStyleBackColor = True
        '
        'CheckboxC1332
        '
        Me.CheckboxC1332.AutoSize = True
        Me.CheckboxC1332.Location = New System.Drawing.Point(206, 91)
        Me.CheckboxC1332.Name = "CheckboxC1332"
        Me.CheckboxC1332.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1332.TabIndex = 5695
        Me.CheckboxC1332.UseVisualStyleBackColor = True
        '
        'CheckboxC1333
        '
        Me.CheckboxC1333.AutoSize = True
        Me.CheckboxC1333.Location = New System.Drawing.Point(223, 91)
        Me.CheckboxC1333.Name = "CheckboxC1333"
        Me.CheckboxC1333.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1333.TabIndex = 5694
        Me.CheckboxC1333.UseVisualStyleBackColor = True
        '
        'CheckboxC1334
        '
        Me.CheckboxC1334.AutoSize = True
        Me.CheckboxC1334.Location = New System.Drawing.Point(240, 91)
        Me.CheckboxC1334.Name = "CheckboxC1334"
        Me.CheckboxC1334.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1334.TabIndex = 5693
        Me.CheckboxC1334.UseVisualStyleBackColor = True
        '
        'CheckboxC1335
        '
        Me.CheckboxC1335.AutoSize = True
        Me.CheckboxC1335.Location = New System.Drawing.Point(257, 91)
        Me.CheckboxC1335.Name = "CheckboxC1335"
        Me.CheckboxC1335.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1335.TabIndex = 5692
        Me.CheckboxC1335.UseVisualStyleBackColor = True
        '
        'CheckboxC1336
        '
        Me.CheckboxC1336.AutoSize = True
        Me.CheckboxC1336.Location = New System.Drawing.Point(274, 91)
        Me.CheckboxC1336.Name = "CheckboxC1336"
        Me.CheckboxC1336.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1336.TabIndex = 5691
        Me.CheckboxC1336.UseVisualStyleBackColor = True
        '
        'CheckboxC1337
        '
        Me.CheckboxC1337.AutoSize = True
        Me.CheckboxC1337.Location = New System.Drawing.Point(291, 91)
        Me.CheckboxC1337.Name = "CheckboxC1337"
        Me.CheckboxC1337.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1337.TabIndex = 5690
        Me.CheckboxC1337.UseVisualStyleBackColor = True
        '
        'CheckboxC1338
        '
        Me.CheckboxC1338.AutoSize = True
        Me.CheckboxC1338.Location = New System.Drawing.Point(308, 91)
        Me.CheckboxC1338.Name = "CheckboxC1338"
        Me.CheckboxC1338.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1338.TabIndex = 5689
        Me.CheckboxC1338.UseVisualStyleBackColor = True
        '
        'CheckboxC1339
        '
        Me.CheckboxC1339.AutoSize = True
        Me.CheckboxC1339.Location = New System.Drawing.Point(325, 91)
        Me.CheckboxC1339.Name = "CheckboxC1339"
        Me.CheckboxC1339.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1339.TabIndex = 5688
        Me.CheckboxC1339.UseVisualStyleBackColor = True
        '
        'CheckboxC1340
        '
        Me.CheckboxC1340.AutoSize = True
        Me.CheckboxC1340.Location = New System.Drawing.Point(457, 105)
        Me.CheckboxC1340.Name = "CheckboxC1340"
        Me.CheckboxC1340.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1340.TabIndex = 5687
        Me.CheckboxC1340.UseVisualStyleBackColor = True
        '
        'CheckboxC1341
        '
        Me.CheckboxC1341.AutoSize = True
        Me.CheckboxC1341.Location = New System.Drawing.Point(474, 105)
        Me.CheckboxC1341.Name = "CheckboxC1341"
        Me.CheckboxC1341.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1341.TabIndex = 5686
        Me.CheckboxC1341.UseVisualStyleBackColor = True
        '
        'CheckboxC1342
        '
        Me.CheckboxC1342.AutoSize = True
        Me.CheckboxC1342.Location = New System.Drawing.Point(491, 105)
        Me.CheckboxC1342.Name = "CheckboxC1342"
        Me.CheckboxC1342.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1342.TabIndex = 5685
        Me.CheckboxC1342.UseVisualStyleBackColor = True
        '
        'CheckboxC1343
        '
        Me.CheckboxC1343.AutoSize = True
        Me.CheckboxC1343.Location = New System.Drawing.Point(508, 105)
        Me.CheckboxC1343.Name = "CheckboxC1343"
        Me.CheckboxC1343.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1343.TabIndex = 5684
        Me.CheckboxC1343.UseVisualStyleBackColor = True
        '
        'CheckboxC1344
        '
        Me.CheckboxC1344.AutoSize = True
        Me.CheckboxC1344.Location = New System.Drawing.Point(525, 105)
        Me.CheckboxC1344.Name = "CheckboxC1344"
        Me.CheckboxC1344.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1344.TabIndex = 5683
        Me.CheckboxC1344.UseVisualStyleBackColor = True
        '
        'CheckboxC1345
        '
        Me.CheckboxC1345.AutoSize = True
        Me.CheckboxC1345.Location = New System.Drawing.Point(542, 105)
        Me.CheckboxC1345.Name = "CheckboxC1345"
        Me.CheckboxC1345.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1345.TabIndex = 5682
        Me.CheckboxC1345.UseVisualStyleBackColor = True
        '
        'CheckboxC1346
        '
        Me.CheckboxC1346.AutoSize = True
        Me.CheckboxC1346.Location = New System.Drawing.Point(559, 105)
        Me.CheckboxC1346.Name = "CheckboxC1346"
        Me.CheckboxC1346.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1346.TabIndex = 5681
        Me.CheckboxC1346.UseVisualStyleBackColor = True
        '
        'CheckboxC1347
        '
        Me.CheckboxC1347.AutoSize = True
        Me.CheckboxC1347.Location = New System.Drawing.Point(703, 91)
        Me.CheckboxC1347.Name = "CheckboxC1347"
        Me.CheckboxC1347.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1347.TabIndex = 5680
        Me.CheckboxC1347.UseVisualStyleBackColor = True
        '
        'CheckboxC1348
        '
        Me.CheckboxC1348.AutoSize = True
        Me.CheckboxC1348.Location = New System.Drawing.Point(720, 91)
        Me.CheckboxC1348.Name = "CheckboxC1348"
        Me.CheckboxC1348.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1348.TabIndex = 5679
        Me.CheckboxC1348.UseVisualStyleBackColor = True
        '
        'CheckboxC1349
        '
        Me.CheckboxC1349.AutoSize = True
        Me.CheckboxC1349.Location = New System.Drawing.Point(737, 91)
        Me.CheckboxC1349.Name = "CheckboxC1349"
        Me.CheckboxC1349.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1349.TabIndex = 5678
        Me.CheckboxC1349.UseVisualStyleBackColor = True
        '
        'CheckboxC1350
        '
        Me.CheckboxC1350.AutoSize = True
        Me.CheckboxC1350.Location = New System.Drawing.Point(754, 91)
        Me.CheckboxC1350.Name = "CheckboxC1350"
        Me.CheckboxC1350.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1350.TabIndex = 5677
        Me.CheckboxC1350.UseVisualStyleBackColor = True
        '
        'CheckboxC1351
        '
        Me.CheckboxC1351.AutoSize = True
        Me.CheckboxC1351.Location = New System.Drawing.Point(771, 91)
        Me.CheckboxC1351.Name = "CheckboxC1351"
        Me.CheckboxC1351.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1351.TabIndex = 5676
        Me.CheckboxC1351.UseVisualStyleBackColor = True
        '
        'CheckboxC1352
        '
        Me.CheckboxC1352.AutoSize = True
        Me.CheckboxC1352.Location = New System.Drawing.Point(458, 79)
        Me.CheckboxC1352.Name = "CheckboxC1352"
        Me.CheckboxC1352.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1352.TabIndex = 5675
        Me.CheckboxC1352.UseVisualStyleBackColor = True
        Me.CheckboxC1352.Visible = False
        '
        'CheckboxC1353
        '
        Me.CheckboxC1353.AutoSize = True
        Me.CheckboxC1353.Location = New System.Drawing.Point(474, 79)
        Me.CheckboxC1353.Name = "CheckboxC1353"
        Me.CheckboxC1353.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1353.TabIndex = 5674
        Me.CheckboxC1353.UseVisualStyleBackColor = True
        Me.CheckboxC1353.Visible = False
        '
        'CheckboxC1354
        '
        Me.CheckboxC1354.AutoSize = True
    End Sub

End Class
