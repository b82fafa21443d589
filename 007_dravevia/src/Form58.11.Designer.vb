Partial Class Form58
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        '
        'CheckboxC323
        '
        Me.CheckboxC323.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC323.TabIndex = 4524
        Me.CheckboxC323.UseVisualStyleBackColor = True
        '
        'CheckboxC324
        '
        Me.CheckboxC324.AutoSize = True
        Me.CheckboxC324.Location = New System.Drawing.Point(217, 525)
        Me.CheckboxC324.Name = "CheckboxC324"
        Me.CheckboxC324.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC324.TabIndex = 4523
        Me.CheckboxC324.UseVisualStyleBackColor = True
        '
        'CheckboxC325
        '
        Me.CheckboxC325.AutoSize = True
        Me.CheckboxC325.Location = New System.Drawing.Point(232, 525)
        Me.CheckboxC325.Name = "CheckboxC325"
        Me.CheckboxC325.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC325.TabIndex = 4522
        Me.CheckboxC325.UseVisualStyleBackColor = True
        '
        'CheckboxC326
        '
        Me.CheckboxC326.AutoSize = True
        Me.CheckboxC326.Location = New System.Drawing.Point(247, 525)
        Me.CheckboxC326.Name = "CheckboxC326"
        Me.CheckboxC326.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC326.TabIndex = 4521
        Me.CheckboxC326.UseVisualStyleBackColor = True
        '
        'CheckboxC327
        '
        Me.CheckboxC327.AutoSize = True
        Me.CheckboxC327.Location = New System.Drawing.Point(262, 525)
        Me.CheckboxC327.Name = "CheckboxC327"
        Me.CheckboxC327.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC327.TabIndex = 4520
        Me.CheckboxC327.UseVisualStyleBackColor = True
        '
        'CheckboxC328
        '
        Me.CheckboxC328.AutoSize = True
        Me.CheckboxC328.Location = New System.Drawing.Point(277, 525)
        Me.CheckboxC328.Name = "CheckboxC328"
        Me.CheckboxC328.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC328.TabIndex = 4519
        Me.CheckboxC328.UseVisualStyleBackColor = True
        '
        'CheckboxC350
        '
        Me.CheckboxC350.AutoSize = True
        Me.CheckboxC350.Location = New System.Drawing.Point(782, 525)
        Me.CheckboxC350.Name = "CheckboxC350"
        Me.CheckboxC350.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC350.TabIndex = 4497
        Me.CheckboxC350.UseVisualStyleBackColor = True
        Me.CheckboxC350.Visible = False
        '
        'CheckboxC351
        '
        Me.CheckboxC351.AutoSize = True
        Me.CheckboxC351.Location = New System.Drawing.Point(797, 525)
        Me.CheckboxC351.Name = "CheckboxC351"
        Me.CheckboxC351.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC351.TabIndex = 4496
        Me.CheckboxC351.UseVisualStyleBackColor = True
        Me.CheckboxC351.Visible = False
        '
        'CheckboxC352
        '
        Me.CheckboxC352.AutoSize = True
        Me.CheckboxC352.Location = New System.Drawing.Point(812, 525)
        Me.CheckboxC352.Name = "CheckboxC352"
        Me.CheckboxC352.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC352.TabIndex = 4495
        Me.CheckboxC352.UseVisualStyleBackColor = True
        Me.CheckboxC352.Visible = False
        '
        'CheckboxC358
        '
        Me.CheckboxC358.AutoSize = True
        Me.CheckboxC358.Location = New System.Drawing.Point(2, 540)
        Me.CheckboxC358.Name = "CheckboxC358"
        Me.CheckboxC358.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC358.TabIndex = 4493
        Me.CheckboxC358.UseVisualStyleBackColor = True
        '
        'CheckboxC359
        '
        Me.CheckboxC359.AutoSize = True
        Me.CheckboxC359.Location = New System.Drawing.Point(17, 540)
        Me.CheckboxC359.Name = "CheckboxC359"
        Me.CheckboxC359.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC359.TabIndex = 4492
        Me.CheckboxC359.UseVisualStyleBackColor = True
        '
        'CheckboxC360
        '
        Me.CheckboxC360.AutoSize = True
        Me.CheckboxC360.Location = New System.Drawing.Point(32, 540)
        Me.CheckboxC360.Name = "CheckboxC360"
        Me.CheckboxC360.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC360.TabIndex = 4491
        Me.CheckboxC360.UseVisualStyleBackColor = True
        '
        'CheckboxC361
        '
        Me.CheckboxC361.AutoSize = True
        Me.CheckboxC361.Location = New System.Drawing.Point(50, 540)
        Me.CheckboxC361.Name = "CheckboxC361"
        Me.CheckboxC361.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC361.TabIndex = 4490
        Me.CheckboxC361.UseVisualStyleBackColor = True
        '
        'CheckboxC362
        '
        Me.CheckboxC362.AutoSize = True
        Me.CheckboxC362.Location = New System.Drawing.Point(65, 540)
        Me.CheckboxC362.Name = "CheckboxC362"
        Me.CheckboxC362.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC362.TabIndex = 4489
        Me.CheckboxC362.UseVisualStyleBackColor = True
        '
        'CheckboxC363
        '
        Me.CheckboxC363.AutoSize = True
        Me.CheckboxC363.Location = New System.Drawing.Point(83, 540)
        Me.CheckboxC363.Name = "CheckboxC363"
        Me.CheckboxC363.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC363.TabIndex = 4488
        Me.CheckboxC363.UseVisualStyleBackColor = True
        '
        'CheckboxC364
        '
        Me.CheckboxC364.AutoSize = True
        Me.CheckboxC364.Location = New System.Drawing.Point(98, 540)
        Me.CheckboxC364.Name = "CheckboxC364"
        Me.CheckboxC364.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC364.TabIndex = 4487
        Me.CheckboxC364.UseVisualStyleBackColor = True
        '
        'CheckboxC365
        '
        Me.CheckboxC365.AutoSize = True
        Me.CheckboxC365.Location = New System.Drawing.Point(113, 540)
        Me.CheckboxC365.Name = "CheckboxC365"
        Me.CheckboxC365.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC365.TabIndex = 4486
        Me.CheckboxC365.UseVisualStyleBackColor = True
        '
        'CheckboxC366
        '
        Me.CheckboxC366.AutoSize = True
        Me.CheckboxC366.Location = New System.Drawing.Point(187, 540)
        Me.CheckboxC366.Name = "CheckboxC366"
        Me.CheckboxC366.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC366.TabIndex = 4485
        Me.CheckboxC366.UseVisualStyleBackColor = True
        '
        'CheckboxC367
        '
        Me.CheckboxC367.AutoSize = True
        Me.CheckboxC367.Location = New System.Drawing.Point(202, 540)
        Me.CheckboxC367.Name = "CheckboxC367"
        Me.CheckboxC367.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC367.TabIndex = 4484
        Me.CheckboxC367.UseVisualStyleBackColor = True
        '
        'CheckboxC368
        '
        Me.CheckboxC368.AutoSize = True
        Me.CheckboxC368.Location = New System.Drawing.Point(217, 540)
        Me.CheckboxC368.Name = "CheckboxC368"
        Me.CheckboxC368.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC368.TabIndex = 4483
        Me.CheckboxC368.UseVisualStyleBackColor = True
        '
        'CheckboxC369
        '
        Me.CheckboxC369.AutoSize = True
        Me.CheckboxC369.Location = New System.Drawing.Point(232, 540)
        Me.CheckboxC369.Name = "CheckboxC369"
        Me.CheckboxC369.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC369.TabIndex = 4482
        Me.CheckboxC369.UseVisualStyleBackColor = True
        '
        'CheckboxC370
        '
        Me.CheckboxC370.AutoSize = True
        Me.CheckboxC370.Location = New System.Drawing.Point(247, 540)
        Me.CheckboxC370.Name = "CheckboxC370"
        Me.CheckboxC370.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC370.TabIndex = 4481
        Me.CheckboxC370.UseVisualStyleBackColor = True
        '
        'CheckboxC371
        '
        Me.CheckboxC371.AutoSize = True
        Me.CheckboxC371.Location = New System.Drawing.Point(262, 540)
        Me.CheckboxC371.Name = "CheckboxC371"
        Me.CheckboxC371.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC371.TabIndex = 4480
        Me.CheckboxC371.UseVisualStyleBackColor = True
        '
        'CheckboxC372
        '
        Me.CheckboxC372.AutoSize = True
        Me.CheckboxC372.Location = New System.Drawing.Point(277, 540)
        Me.CheckboxC372.Name = "CheckboxC372"
        Me.CheckboxC372.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC372.TabIndex = 4479
        Me.CheckboxC372.UseVisualStyleBackColor = True
        '
        'CheckboxC394
        '
        Me.CheckboxC394.AutoSize = True
        Me.CheckboxC394.Location = New System.Drawing.Point(782, 540)
        Me.CheckboxC394.Name = "CheckboxC394"
        Me.CheckboxC394.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC394.TabIndex = 4457
        Me.CheckboxC394.UseVisualStyleBackColor = True
        Me.CheckboxC394.Visible = False
        '
        'CheckboxC395
        '
        Me.CheckboxC395.AutoSize = True
        Me.CheckboxC395.Location = New System.Drawing.Point(797, 540)
        Me.CheckboxC395.Name = "CheckboxC395"
        Me.CheckboxC395.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC395.TabIndex = 4456
        Me.CheckboxC395.UseVisualStyleBackColor = True
        Me.CheckboxC395.Visible = False
        '
        'CheckboxC396
        '
        Me.CheckboxC396.AutoSize = True
        Me.CheckboxC396.Location = New System.Drawing.Point(812, 540)
        Me.CheckboxC396.Name = "CheckboxC396"
        Me.CheckboxC396.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC396.TabIndex = 4455
        Me.CheckboxC396.UseVisualStyleBackColor = True
        Me.CheckboxC396.Visible = False
        '
        'CheckboxC402
        '
        Me.CheckboxC402.AutoSize = True
        Me.CheckboxC402.Location = New System.Drawing.Point(2, 555)
        Me.CheckboxC402.Name = "CheckboxC402"
        Me.CheckboxC402.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC402.TabIndex = 4453
        Me.CheckboxC402.UseVisualStyleBackColor = True
        '
        'CheckboxC403
        '
        Me.CheckboxC403.AutoSize = True
        Me.CheckboxC403.Location = New System.Drawing.Point(17, 555)
        Me.CheckboxC403.Name = "CheckboxC403"
        Me.CheckboxC403.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC403.TabIndex = 4452
        Me.CheckboxC403.UseVisualStyleBackColor = True
        '
        'CheckboxC404
        '
        Me.CheckboxC404.AutoSize = True
        Me.CheckboxC404.Location = New System.Drawing.Point(32, 555)
        Me.CheckboxC404.Name = "CheckboxC404"
        Me.CheckboxC404.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC404.TabIndex = 4451
        Me.CheckboxC404.UseVisualStyleBackColor = True
        '
        'CheckboxC405
        '
        Me.CheckboxC405.AutoSize = True
        Me.CheckboxC405.Location = New System.Drawing.Point(50, 555)
        Me.CheckboxC405.Name = "CheckboxC405"
        Me.CheckboxC405.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC405.TabIndex = 4450
        Me.CheckboxC405.UseVisualStyleBackColor = True
        '
        'CheckboxC406
        '
        Me.CheckboxC406.AutoSize = True
        Me.CheckboxC406.Location = New System.Drawing.Point(65, 555)
        Me.CheckboxC406.Name = "CheckboxC406"
        Me.CheckboxC406.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC406.TabIndex = 4449
        Me.CheckboxC406.UseVisualStyleBackColor = True
        '
        'CheckboxC407
        '
        Me.CheckboxC407.AutoSize = True
        Me.CheckboxC407.Location = New System.Drawing.Point(83, 555)
        Me.CheckboxC407.Name = "CheckboxC407"
        Me.CheckboxC407.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC407.TabIndex = 4448
        Me.CheckboxC407.UseVisualStyleBackColor = True
        '
        'CheckboxC408
        '
        Me.CheckboxC408.AutoSize = True
        Me.CheckboxC408.Location = New System.Drawing.Point(98, 555)
        Me.CheckboxC408.Name = "CheckboxC408"
        Me.CheckboxC408.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC408.TabIndex = 4447
        Me.CheckboxC408.UseVisualStyleBackColor = True
        '
        'CheckboxC409
        '
        Me.CheckboxC409.AutoSize = True
        Me.CheckboxC409.Location = New System.Drawing.Point(113, 555)
        Me.CheckboxC409.Name = "CheckboxC409"
        Me.CheckboxC409.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC409.TabIndex = 4446
        Me.CheckboxC409.UseVisualStyleBackColor = True
        '
        'CheckboxC410
        '
        Me.CheckboxC410.AutoSize = True
        Me.CheckboxC410.Location = New System.Drawing.Point(187, 555)
        Me.CheckboxC410.Name = "CheckboxC410"
        Me.CheckboxC410.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC410.TabIndex = 4445
        Me.CheckboxC410.UseVisualStyleBackColor = True
        '
        'CheckboxC411
        '
        Me.CheckboxC411.AutoSize = True
        Me.CheckboxC411.Location = New System.Drawing.Point(202, 555)
        Me.CheckboxC411.Name = "CheckboxC411"
        Me.CheckboxC411.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC411.TabIndex = 4444
        Me.CheckboxC411.UseVisualStyleBackColor = True
        '
        'CheckboxC412
        '
        Me.CheckboxC412.AutoSize = True
        Me.CheckboxC412.Location = New System.Drawing.Point(217, 555)
        Me.CheckboxC412.Name = "CheckboxC412"
        Me.CheckboxC412.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC412.TabIndex = 4443
        Me.CheckboxC412.UseVisualStyleBackColor = True
        '
        'CheckboxC413
        '
        Me.CheckboxC413.AutoSize = True
        Me.CheckboxC413.Location = New System.Drawing.Point(232, 555)
        Me.CheckboxC413.Name = "CheckboxC413"
        Me.CheckboxC413.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC413.TabIndex = 4442
        Me.CheckboxC413.UseVisualStyleBackColor = True
        '
        'CheckboxC414
        '
        Me.CheckboxC414.AutoSize = True
        Me.CheckboxC414.Location = New System.Drawing.Point(247, 555)
        Me.CheckboxC414.Name = "CheckboxC414"
        Me.CheckboxC414.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC414.TabIndex = 4441
        Me.CheckboxC414.UseVisualStyleBackColor = True
        '
        'CheckboxC415
        '
        Me.CheckboxC415.AutoSize = True
        Me.CheckboxC415.Location = New System.Drawing.Point(262, 555)
        Me.CheckboxC415.Name = "CheckboxC415"
        Me.CheckboxC415.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC415.TabIndex = 4440
        Me.CheckboxC415.UseVisualStyleBackColor = True
        '
        'CheckboxC416
        '
        Me.CheckboxC416.AutoSize = True
        Me.CheckboxC416.Location = New System.Drawing.Point(277, 555)
        Me.CheckboxC416.Name = "CheckboxC416"
        Me.CheckboxC416.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC416.TabIndex = 4439
        Me.CheckboxC416.UseVisualStyleBackColor = True
        '
        'CheckboxC438
        '
        Me.CheckboxC438.AutoSize = True
        Me.CheckboxC438.Location = New System.Drawing.Point(782, 555)
        Me.CheckboxC438.Name = "CheckboxC438"
        Me.CheckboxC438.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC438.TabIndex = 4417
        Me.CheckboxC438.UseVisualStyleBackColor = True
        Me.CheckboxC438.Visible = False
        '
        'CheckboxC439
        '
        Me.CheckboxC439.AutoSize = True
        Me.CheckboxC439.Location = New System.Drawing.Point(797, 555)
        Me.CheckboxC439.Name = "CheckboxC439"
        Me.CheckboxC439.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC439.TabIndex = 4416
        Me.CheckboxC439.UseVisualStyleBackColor = True
        Me.CheckboxC439.Visible = False
        '
        'CheckboxC440
        '
        Me.CheckboxC440.AutoSize = True
        Me.CheckboxC440.Location = New System.Drawing.Point(812, 555)
        Me.CheckboxC440.Name = "CheckboxC440"
        Me.CheckboxC440.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC440.TabIndex = 4415
        Me.CheckboxC440.UseVisualStyleBackColor = True
        Me.CheckboxC440.Visible = False
        '
        'CheckboxC182
        '
        Me.CheckboxC182.AutoSize = True
        Me.CheckboxC182.Location = New System.Drawing.Point(2, 570)
        Me.CheckboxC182.Name = "CheckboxC182"
        Me.CheckboxC182.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC182.TabIndex = 4413
        Me.CheckboxC182.UseVisualStyleBackColor = True
        '
        'CheckboxC183
        '
        Me.CheckboxC183.AutoSize = True
        Me.CheckboxC183.Location = New System.Drawing.Point(17, 570)
        Me.CheckboxC183.Name = "CheckboxC183"
        Me.CheckboxC183.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC183.TabIndex = 4412
        Me.CheckboxC183.UseVisualStyleBackColor = True
        '
        'CheckboxC184
        '
        Me.CheckboxC184.AutoSize = True
        Me.CheckboxC184.Location = New System.Drawing.Point(32, 570)
        Me.CheckboxC184.Name = "CheckboxC184"
        Me.CheckboxC184.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC184.TabIndex = 4411
        Me.CheckboxC184.UseVisualStyleBackColor = True
        '
        'CheckboxC185
        '
        Me.CheckboxC185.AutoSize = True
        Me.CheckboxC185.Location = New System.Drawing.Point(50, 570)
        Me.CheckboxC185.Name = "CheckboxC185"
        Me.CheckboxC185.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC185.TabIndex = 4410
        Me.CheckboxC185.UseVisualStyleBackColor = True
        '
        'CheckboxC186
        '
        Me.CheckboxC186.AutoSize = True
        Me.CheckboxC186.Location = New System.Drawing.Point(65, 570)
        Me.CheckboxC186.Name = "CheckboxC186"
        Me.CheckboxC186.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC186.TabIndex = 4409
        Me.CheckboxC186.UseVisualStyleBackColor = True
        '
        'CheckboxC187
        '
        Me.CheckboxC187.AutoSize = True
        Me.CheckboxC187.Location = New System.Drawing.Point(83, 570)
        Me.CheckboxC187.Name = "CheckboxC187"
        Me.CheckboxC187.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC187.TabIndex = 4408
        Me.CheckboxC187.UseVisualStyleBackColor = True
        '
        'CheckboxC188
        '
        Me.CheckboxC188.AutoSize = True
        Me.CheckboxC188.Location = New System.Drawing.Point(98, 570)
        Me.CheckboxC188.Name = "CheckboxC188"
        Me.CheckboxC188.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC188.TabIndex = 4407
        Me.CheckboxC188.UseVisualStyleBackColor = True
        '
        'CheckboxC189
        '
        Me.CheckboxC189.AutoSize = True
        Me.CheckboxC189.Location = New System.Drawing.Point(113, 570)
        Me.CheckboxC189.Name = "CheckboxC189"
        Me.CheckboxC189.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC189.TabIndex = 4406
        Me.CheckboxC189.UseVisualStyleBackColor = True
        '
        'CheckboxC190
        '
        Me.CheckboxC190.AutoSize = True
        Me.CheckboxC190.Location = New System.Drawing.Point(187, 570)
        Me.CheckboxC190.Name = "CheckboxC190"
        Me.CheckboxC190.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC190.TabIndex = 4405
        Me.CheckboxC190.UseVisualStyleBackColor = True
        '
        'CheckboxC191
        '
        Me.CheckboxC191.AutoSize = True
        Me.CheckboxC191.Location = New System.Drawing.Point(202, 570)
        Me.CheckboxC191.Name = "CheckboxC191"
        Me.CheckboxC191.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC191.TabIndex = 4404
        Me.CheckboxC191.UseVisualStyleBackColor = True
        '
        'CheckboxC192
        '
        Me.CheckboxC192.AutoSize = True
        Me.CheckboxC192.Location = New System.Drawing.Point(217, 570)
        Me.CheckboxC192.Name = "CheckboxC192"
        Me.CheckboxC192.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC192.TabIndex = 4403
        Me.CheckboxC192.UseVisualStyleBackColor = True
        '
        'CheckboxC193
        '
        Me.CheckboxC193.AutoSize = True
        Me.CheckboxC193.Location = New System.Drawing.Point(232, 570)
        Me.CheckboxC193.Name = "CheckboxC193"
        Me.CheckboxC193.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC193.TabIndex = 4402
        Me.CheckboxC193.UseVisualStyleBackColor = True
        '
        'CheckboxC194
        '
        Me.CheckboxC194.AutoSize = True
        Me.CheckboxC194.Location = New System.Drawing.Point(247, 570)
        Me.CheckboxC194.Name = "CheckboxC194"
        Me.CheckboxC194.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC194.TabIndex = 4401
        Me.CheckboxC194.UseVisualStyleBackColor = True
        '
        'CheckboxC195
        '
        Me.CheckboxC195.AutoSize = True
        Me.CheckboxC195.Location = New System.Drawing.Point(262, 570)
        Me.CheckboxC195.Name = "CheckboxC195"
        Me.CheckboxC195.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC195.TabIndex = 4400
        Me.CheckboxC195.UseVisualStyleBackColor = True
        '
        'CheckboxC196
        '
        Me.CheckboxC196.AutoSize = True
        Me.CheckboxC196.Location = New System.Drawing.Point(277, 570)
        Me.CheckboxC196.Name = "CheckboxC196"
        Me.CheckboxC196.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC196.TabIndex = 4399
        Me.CheckboxC196.UseVisualStyleBackColor = True
        '
        'CheckboxC218
        '
        Me.CheckboxC218.AutoSize = True
        Me.CheckboxC218.Location = New System.Drawing.Point(782, 570)
        Me.CheckboxC218.Name = "CheckboxC218"
        Me.CheckboxC218.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC218.TabIndex = 4377
        Me.CheckboxC218.UseVisualStyleBackColor = True
        Me.CheckboxC218.Visible = False
        '
        'CheckboxC219
        '
        Me.CheckboxC219.AutoSize = True
        Me.CheckboxC219.Location = New System.Drawing.Point(797, 570)
        Me.CheckboxC219.Name = "CheckboxC219"
        Me.CheckboxC219.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC219.TabIndex = 4376
        Me.CheckboxC219.UseVisualStyleBackColor = True
        Me.CheckboxC219.Visible = False
        '
        'CheckboxC220
        '
        Me.CheckboxC220.AutoSize = True
        Me.CheckboxC220.Location = New System.Drawing.Point(812, 570)
        Me.CheckboxC220.Name = "CheckboxC220"
        Me.CheckboxC220.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC220.TabIndex = 4375
        Me.CheckboxC220.UseVisualStyleBackColor = True
        Me.CheckboxC220.Visible = False
        '
        'CheckboxC138
        '
        Me.CheckboxC138.AutoSize = True
        Me.CheckboxC138.Location = New System.Drawing.Point(2, 585)
        Me.CheckboxC138.Name = "CheckboxC138"
        Me.CheckboxC138.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC138.TabIndex = 4373
        Me.CheckboxC138.UseVisualStyleBackColor = True
        '
        'CheckboxC139
        '
        Me.CheckboxC139.AutoSize = True
        Me.CheckboxC139.Location = New System.Drawing.Point(17, 585)
        Me.CheckboxC139.Name = "CheckboxC139"
        Me.CheckboxC139.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC139.TabIndex = 4372
        Me.CheckboxC139.UseVisualStyleBackColor = True
        '
        'CheckboxC140
        '
        Me.CheckboxC140.AutoSize = True
        Me.CheckboxC140.Location = New System.Drawing.Point(32, 585)
        Me.CheckboxC140.Name = "CheckboxC140"
        Me.CheckboxC140.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC140.TabIndex = 4371
        Me.CheckboxC140.UseVisualStyleBackColor = True
        '
        'CheckboxC141
        '
        Me.CheckboxC141.AutoSize = True
        Me.CheckboxC141.Location = New System.Drawing.Point(50, 585)
        Me.CheckboxC141.Name = "CheckboxC141"
        Me.CheckboxC141.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC141.TabIndex = 4370
        Me.CheckboxC141.UseVisualStyleBackColor = True
        '
        'CheckboxC142
        '
        Me.CheckboxC142.AutoSize = True
        Me.CheckboxC142.Location = New System.Drawing.Point(65, 585)
        Me.CheckboxC142.Name = "CheckboxC142"
        Me.CheckboxC142.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC142.TabIndex = 4369
        Me.CheckboxC142.UseVisualStyleBackColor = True
        '
        'CheckboxC143
        '
        Me.CheckboxC143.AutoSize = True
        Me.CheckboxC143.Location = New System.Drawing.Point(83, 585)
        Me.CheckboxC143.Name = "CheckboxC143"
        Me.CheckboxC143.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC143.TabIndex = 4368
        Me.CheckboxC143.UseVisualStyleBackColor = True
        '
        'CheckboxC144
        '
        Me.CheckboxC144.AutoSize = True
        Me.CheckboxC144.Location = New System.Drawing.Point(98, 585)
        Me.CheckboxC144.Name = "CheckboxC144"
        Me.CheckboxC144.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC144.TabIndex = 4367
        Me.CheckboxC144.UseVisualStyleBackColor = True
        '
        'CheckboxC145
        '
        Me.CheckboxC145.AutoSize = True
        Me.CheckboxC145.Location = New System.Drawing.Point(113, 585)
        Me.CheckboxC145.Name = "CheckboxC145"
        Me.CheckboxC145.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC145.TabIndex = 4366
        Me.CheckboxC145.UseVisualStyleBackColor = True
        '
        'CheckboxC146
        '
        Me.CheckboxC146.AutoSize = True
        Me.CheckboxC146.Location = New System.Drawing.Point(187, 585)
        Me.CheckboxC146.Name = "CheckboxC146"
        Me.CheckboxC146.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC146.TabIndex = 4365
        Me.CheckboxC146.UseVisualStyleBackColor = True
        '
        'CheckboxC147
        '
        Me.CheckboxC147.AutoSize = True
        Me.CheckboxC147.Location = New System.Drawing.Point(202, 585)
        Me.CheckboxC147.Name = "CheckboxC147"
        Me.CheckboxC147.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC147.TabIndex = 4364
        Me.CheckboxC147.UseVisualStyleBackColor = True
        '
        'CheckboxC148
        '
        Me.CheckboxC148.AutoSize = True
        Me.CheckboxC148.Location = New System.Drawing.Point(217, 585)
        Me.CheckboxC148.Name = "CheckboxC148"
        Me.CheckboxC148.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC148.TabIndex = 4363
        Me.CheckboxC148.UseVisualStyleBackColor = True
        '
        'CheckboxC149
        '
        Me.CheckboxC149.AutoSize = True
        Me.CheckboxC149.Location = New System.Drawing.Point(232, 585)
        Me.CheckboxC149.Name = "CheckboxC149"
        Me.CheckboxC149.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC149.TabIndex = 4362
        Me.CheckboxC149.UseVisualStyleBackColor = True
        '
        'CheckboxC150
        '
        Me.CheckboxC150.AutoSize = True
        Me.CheckboxC150.Location = New System.Drawing.Point(247, 585)
        Me.CheckboxC150.Name = "CheckboxC150"
        Me.CheckboxC150.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC150.TabIndex = 4361
        Me.CheckboxC150.UseVisualStyleBackColor = True
        '
        'CheckboxC151
        '
        Me.CheckboxC151.AutoSize = True
        Me.CheckboxC151.Location = New System.Drawing.Point(262, 585)
        Me.CheckboxC151.Name = "CheckboxC151"
        Me.CheckboxC151.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC151.TabIndex = 4360
        Me.CheckboxC151.UseVisualStyleBackColor = True
        '
        'CheckboxC152
        '
        Me.CheckboxC152.AutoSize = True
        Me.CheckboxC152.Location = New System.Drawing.Point(277, 585)
        Me.CheckboxC152.Name = "CheckboxC152"
        Me.CheckboxC152.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC152.TabIndex = 4359
        Me.CheckboxC152.UseVisualStyleBackColor = True
        '
        'CheckboxC174
        '
        Me.CheckboxC174.AutoSize = True
        Me.CheckboxC174.Location = New System.Drawing.Point(782, 585)
        Me.CheckboxC174.Name = "CheckboxC174"
        Me.CheckboxC174.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC174.TabIndex = 4337
        Me.CheckboxC174.UseVisualStyleBackColor = True
        Me.CheckboxC174.Visible = False
        '
        'CheckboxC175
        '
        Me.CheckboxC175.AutoSize = True
        Me.CheckboxC175.Location = New System.Drawing.Point(797, 585)
        Me.CheckboxC175.Name = "CheckboxC175"
        Me.CheckboxC175.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC175.TabIndex = 4336
        Me.CheckboxC175.UseVisualStyleBackColor = True
        Me.CheckboxC175.Visible = False
        '
        'CheckboxC176
        '
        Me.CheckboxC176.AutoSize = True
        Me.CheckboxC176.Location = New System.Drawing.Point(812, 585)
        Me.CheckboxC176.Name = "CheckboxC176"
        Me.CheckboxC176.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC176.TabIndex = 4335
        Me.CheckboxC176.UseVisualStyleBackColor = True
        Me.CheckboxC176.Visible = False
        '
        'CheckboxC94
        '
        Me.CheckboxC94.AutoSize = True
        Me.CheckboxC94.Location = New System.Drawing.Point(2, 600)
        Me.CheckboxC94.Name = "CheckboxC94"
        Me.CheckboxC94.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC94.TabIndex = 4333
        Me.CheckboxC94.UseVisualStyleBackColor = True
        '
        'CheckboxC95
        '
        Me.CheckboxC95.AutoSize = True
        Me.CheckboxC95.Location = New System.Drawing.Point(17, 600)
        Me.CheckboxC95.Name = "CheckboxC95"
        Me.CheckboxC95.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC95.TabIndex = 4332
        Me.CheckboxC95.UseVisualStyleBackColor = True
        '
        'CheckboxC96
        '
        Me.CheckboxC96.AutoSize = True
        Me.CheckboxC96.Location = New System.Drawing.Point(32, 600)
        Me.CheckboxC96.Name = "CheckboxC96"
        Me.CheckboxC96.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC96.TabIndex = 4331
        Me.CheckboxC96.UseVisualStyleBackColor = True
        '
        'CheckboxC97
        '
        Me.CheckboxC97.AutoSize = True
        Me.CheckboxC97.Location = New System.Drawing.Point(50, 600)
        Me.CheckboxC97.Name = "CheckboxC97"
        Me.CheckboxC97.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC97.TabIndex = 4330
        Me.CheckboxC97.UseVisualStyleBackColor = True
        '
        'CheckboxC98
        '
        Me.CheckboxC98.AutoSize = True
        Me.CheckboxC98.Location = New System.Drawing.Point(65, 600)
        Me.CheckboxC98.Name = "CheckboxC98"
        Me.CheckboxC98.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC98.TabIndex = 4329
        Me.CheckboxC98.UseVisualStyleBackColor = True
        '
        'CheckboxC99
        '
        Me.CheckboxC99.AutoSize = True
        Me.CheckboxC99.Location = New System.Drawing.Point(83, 600)
        Me.CheckboxC99.Name = "CheckboxC99"
        Me.CheckboxC99.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC99.TabIndex = 4328
        Me.CheckboxC99.UseVisualStyleBackColor = True
        '
        'CheckboxC100
        '
        Me.CheckboxC100.AutoSize = True
        Me.CheckboxC100.Location = New System.Drawing.Point(98, 600)
        Me.CheckboxC100.Name = "CheckboxC100"
        Me.CheckboxC100.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC100.TabIndex = 4327
        Me.CheckboxC100.UseVisualStyleBackColor = True
        '
        'CheckboxC101
        '
        Me.CheckboxC101.AutoSize = True
        Me.CheckboxC101.Location = New System.Drawing.Point(113, 600)
        Me.CheckboxC101.Name = "CheckboxC101"
        Me.CheckboxC101.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC101.TabIndex = 4326
        Me.CheckboxC101.UseVisualStyleBackColor = True
        '
        'CheckboxC102
        '
        Me.CheckboxC102.AutoSize = True
        Me.CheckboxC102.Location = New System.Drawing.Point(187, 600)
        Me.CheckboxC102.Name = "CheckboxC102"
        Me.CheckboxC102.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC102.TabIndex = 4325
        Me.CheckboxC102.UseVisualStyleBackColor = True
        '
        'CheckboxC103
        '
        Me.CheckboxC103.AutoSize = True
        Me.CheckboxC103.Location = New System.Drawing.Point(202, 600)
        Me.CheckboxC103.Name = "CheckboxC103"
        Me.CheckboxC103.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC103.TabIndex = 4324
        Me.CheckboxC103.UseVisualStyleBackColor = True
        '
        'CheckboxC104
        '
        Me.CheckboxC104.AutoSize = True
        Me.CheckboxC104.Location = New System.Drawing.Point(217, 600)
        Me.CheckboxC104.Name = "CheckboxC104"
        Me.CheckboxC104.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC104.TabIndex = 4323
        Me.CheckboxC104.UseVisualStyleBackColor = True
        '
        'CheckboxC105
        '
        Me.CheckboxC105.AutoSize = True
        Me.CheckboxC105.Location = New System.Drawing.Point(232, 600)
        Me.CheckboxC105.Name = "CheckboxC105"
        Me.CheckboxC105.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC105.TabIndex = 4322
        Me.CheckboxC105.UseVisualStyleBackColor = True
        '
        'CheckboxC106
        '
        Me.CheckboxC106.AutoSize = True
        Me.CheckboxC106.Location = New System.Drawing.Point(247, 600)
        Me.CheckboxC106.Name = "CheckboxC106"
        Me.CheckboxC106.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC106.TabIndex = 4321
        Me.CheckboxC106.UseVisualStyleBackColor = True
        '
        'CheckboxC107
        '
        Me.CheckboxC107.AutoSize = True
        Me.CheckboxC107.Location = New System.Drawing.Point(262, 600)
        Me.CheckboxC107.Name = "CheckboxC107"
        Me.CheckboxC107.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC107.TabIndex = 4320
        Me.CheckboxC107.UseVisualStyleBackColor = True
        '
        'CheckboxC108
        '
        Me.CheckboxC108.AutoSize = True
        Me.CheckboxC108.Location = New System.Drawing.Point(277, 600)
        Me.CheckboxC108.Name = "CheckboxC108"
        Me.CheckboxC108.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC108.TabIndex = 4319
        Me.CheckboxC108.UseVisualStyleBackColor = True
        '
        'CheckboxC130
        '
        Me.CheckboxC130.AutoSize = True
        Me.CheckboxC130.Location = New System.Drawing.Point(782, 600)
        Me.CheckboxC130.Name = "CheckboxC130"
        Me.CheckboxC130.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC130.TabIndex = 4297
        Me.CheckboxC130.UseVisualStyleBackColor = True
        Me.CheckboxC130.Visible = False
        '
        'CheckboxC131
        '
        Me.CheckboxC131.AutoSize = True
        Me.CheckboxC131.Location = New System.Drawing.Point(797, 600)
        Me.CheckboxC131.Name = "CheckboxC131"
        Me.CheckboxC131.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC131.TabIndex = 4296
        Me.CheckboxC131.UseVisualStyleBackColor = True
        Me.CheckboxC131.Visible = False
        '
        'CheckboxC132
        '
        Me.CheckboxC132.AutoSize = True
        Me.CheckboxC132.Location = New System.Drawing.Point(812, 600)
        Me.CheckboxC132.Name = "CheckboxC132"
        Me.CheckboxC132.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC132.TabIndex = 4295
        Me.CheckboxC132.UseVisualStyleBackColor = True
        Me.CheckboxC132.Visible = False
        '
        'CheckboxC50
        '
        Me.CheckboxC50.AutoSize = True
        Me.CheckboxC50.Location = New System.Drawing.Point(2, 615)
        Me.CheckboxC50.Name = "CheckboxC50"
        Me.CheckboxC50.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC50.TabIndex = 4293
        Me.CheckboxC50.UseVisualStyleBackColor = True
        '
        'CheckboxC51
        '
        Me.CheckboxC51.AutoSize = True
        Me.CheckboxC51.Location = New System.Drawing.Point(17, 615)
        Me.CheckboxC51.Name = "CheckboxC51"
        Me.CheckboxC51.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC51.TabIndex = 4292
        Me.CheckboxC51.UseVisualStyleBackColor = True
        '
        'CheckboxC52
        '
        Me.CheckboxC52.AutoSize = True
        Me.CheckboxC52.Location = New System.Drawing.Point(32, 615)
        Me.CheckboxC52.Name = "CheckboxC52"
        Me.CheckboxC52.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC52.TabIndex = 4291
        Me.CheckboxC52.UseVisualStyleBackColor = True
        '
        'CheckboxC53
        '
        Me.CheckboxC53.AutoSize = True
        Me.CheckboxC53.Location = New System.Drawing.Point(50, 615)
        Me.CheckboxC53.Name = "CheckboxC53"
        Me.CheckboxC53.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC53.TabIndex = 4290
        Me.CheckboxC53.UseVisualStyleBackColor = True
        '
        'CheckboxC54
        '
        Me.CheckboxC54.AutoSize = True
        Me.CheckboxC54.Location = New System.Drawing.Point(65, 615)
        Me.CheckboxC54.Name = "CheckboxC54"
        Me.CheckboxC54.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC54.TabIndex = 4289
        Me.CheckboxC54.UseVisualStyleBackColor = True
        '
        'CheckboxC55
        '
        Me.CheckboxC55.AutoSize = True
        Me.CheckboxC55.Location = New System.Drawing.Point(83, 615)
        Me.CheckboxC55.Name = "CheckboxC55"
        Me.CheckboxC55.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC55.TabIndex = 4288
        Me.CheckboxC55.UseVisualStyleBackColor = True
        '
        'CheckboxC56
        '
        Me.CheckboxC56.AutoSize = True
        Me.CheckboxC56.Location = New System.Drawing.Point(98, 615)
        Me.CheckboxC56.Name = "CheckboxC56"
        Me.CheckboxC56.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC56.TabIndex = 4287
        Me.CheckboxC56.UseVisualStyleBackColor = True
        '
        'CheckboxC57
        '
        Me.CheckboxC57.AutoSize = True
        Me.CheckboxC57.Location = New System.Drawing.Point(113, 615)
        Me.CheckboxC57.Name = "CheckboxC57"
        Me.CheckboxC57.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC57.TabIndex = 4286
        Me.CheckboxC57.UseVisualStyleBackColor = True
        '
        'CheckboxC58
        '
        Me.CheckboxC58.AutoSize = True
        Me.CheckboxC58.Location = New System.Drawing.Point(187, 615)
        Me.CheckboxC58.Name = "CheckboxC58"
        Me.CheckboxC58.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC58.TabIndex = 4285
        Me.CheckboxC58.UseVisualStyleBackColor = True
        '
        'CheckboxC59
        '
        Me.CheckboxC59.AutoSize = True
        Me.CheckboxC59.Location = New System.Drawing.Point(202, 615)
        Me.CheckboxC59.Name = "CheckboxC59"
        Me.CheckboxC59.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC59.TabIndex = 4284
        Me.CheckboxC59.UseVisualStyleBackColor = True
        '
        'CheckboxC60
        '
        Me.CheckboxC60.AutoSize = True
        Me.CheckboxC60.Location = New System.Drawing.Point(217, 615)
        Me.CheckboxC60.Name = "CheckboxC60"
        Me.CheckboxC60.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC60.TabIndex = 4283
        Me.CheckboxC60.UseVisualStyleBackColor = True
        '
        'CheckboxC61
        '
        Me.CheckboxC61.AutoSize = True
        Me.CheckboxC61.Location = New System.Drawing.Point(232, 615)
        Me.CheckboxC61.Name = "CheckboxC61"
        Me.CheckboxC61.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC61.TabIndex = 4282
        Me.CheckboxC61.UseVisualStyleBackColor = True
        '
        'CheckboxC62
        '
        Me.CheckboxC62.AutoSize = True
        Me.CheckboxC62.Location = New System.Drawing.Point(247, 615)
        Me.CheckboxC62.Name = "CheckboxC62"
        Me.CheckboxC62.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC62.TabIndex = 4281
        Me.CheckboxC62.UseVisualStyleBackColor = True
        '
        'CheckboxC63
        '
        Me.CheckboxC63.AutoSize = True
        Me.CheckboxC63.Location = New System.Drawing.Point(262, 615)
        Me.CheckboxC63.Name = "CheckboxC63"
        Me.CheckboxC63.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC63.TabIndex = 4280
        Me.CheckboxC63.UseVisualStyleBackColor = True
        '
        'CheckboxC64
        '
        Me.CheckboxC64.AutoSize = True
        Me.CheckboxC64.Location = New System.Drawing.Point(277, 615)
        Me.CheckboxC64.Name = "CheckboxC64"
        Me.CheckboxC64.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC64.TabIndex = 4279
        Me.CheckboxC64.UseVisualStyleBackColor = True
        '
        'CheckboxC86
        '
        Me.CheckboxC86.AutoSize = True
        Me.CheckboxC86.Location = New System.Drawing.Point(782, 615)
        Me.CheckboxC86.Name = "CheckboxC86"
        Me.CheckboxC86.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC86.TabIndex = 4257
        Me.CheckboxC86.UseVisualStyleBackColor = True
        Me.CheckboxC86.Visible = False
        '
        'CheckboxC87
        '
        Me.CheckboxC87.AutoSize = True
        Me.CheckboxC87.Location = New System.Drawing.Point(797, 615)
        Me.CheckboxC87.Name = "CheckboxC87"
        Me.CheckboxC87.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC87.TabIndex = 4256
        Me.CheckboxC87.UseVisualStyleBackColor = True
        Me.CheckboxC87.Visible = False
        '
        'CheckboxC88
        '
        Me.CheckboxC88.AutoSize = True
        Me.CheckboxC88.Location = New System.Drawing.Point(812, 615)
        Me.CheckboxC88.Name = "CheckboxC88"
        Me.CheckboxC88.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC88.TabIndex = 4255
        Me.CheckboxC88.UseVisualStyleBackColor = True
        Me.CheckboxC88.Visible = False
        '
        'CheckboxC42
        '
        Me.CheckboxC42.AutoSize = True
        Me.CheckboxC42.Location = New System.Drawing.Point(5, 644)
        Me.CheckboxC42.Name = "CheckboxC42"
        Me.CheckboxC42.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC42.TabIndex = 4253
        Me.CheckboxC42.UseVisualStyleBackColor = True
        '
        'CheckboxC43
        '
        Me.CheckboxC43.AutoSize = True
        Me.CheckboxC43.Location = New System.Drawing.Point(20, 644)
        Me.CheckboxC43.Name = "CheckboxC43"
        Me.CheckboxC43.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC43.TabIndex = 4252
        Me.CheckboxC43.UseVisualStyleBackColor = True
        '
        'CheckboxC44
        '
        Me.CheckboxC44.AutoSize = True
        Me.CheckboxC44.Location = New System.Drawing.Point(35, 644)
        Me.CheckboxC44.Name = "CheckboxC44"
        Me.CheckboxC44.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC44.TabIndex = 4251
        Me.CheckboxC44.UseVisualStyleBackColor = True
        '
        'CheckboxC45
        '
        Me.CheckboxC45.AutoSize = True
        Me.CheckboxC45.Location = New System.Drawing.Point(50, 644)
        Me.CheckboxC45.Name = "CheckboxC45"
        Me.CheckboxC45.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC45.TabIndex = 4250
        Me.CheckboxC45.UseVisualStyleBackColor = True
        '
        'CheckboxC28
        '
        Me.CheckboxC28.AutoSize = True
        Me.CheckboxC28.Location = New System.Drawing.Point(65, 644)
        Me.CheckboxC28.Name = "CheckboxC28"
        Me.CheckboxC28.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC28.TabIndex = 4249
        Me.CheckboxC28.UseVisualStyleBackColor = True
        '
        'CheckboxC29
        '
        Me.CheckboxC29.AutoSize = True
        Me.CheckboxC29.Location = New System.Drawing.Point(80, 644)
        Me.CheckboxC29.Name = "CheckboxC29"
        Me.CheckboxC29.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC29.TabIndex = 4248
        Me.CheckboxC29.UseVisualStyleBackColor = True
        '
        'CheckboxC30
        '
        Me.CheckboxC30.AutoSize = True
        Me.CheckboxC30.Location = New System.Drawing.Point(95, 644)
        Me.CheckboxC30.Name = "CheckboxC30"
        Me.CheckboxC30.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC30.TabIndex = 4247
        Me.CheckboxC30.UseVisualStyleBackColor = True
        '
        'CheckboxC31
        '
        Me.CheckboxC31.AutoSize = True
        Me.CheckboxC31.Location = New System.Drawing.Point(110, 644)
        Me.CheckboxC31.Name = "CheckboxC31"
        Me.CheckboxC31.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC31.TabIndex = 4246
        Me.CheckboxC31.UseVisualStyleBackColor = True
        '
        'CheckboxC32
        '
        Me.CheckboxC32.AutoSize = True
        Me.CheckboxC32.Location = New System.Drawing.Point(125, 644)
        Me.CheckboxC32.Name = "CheckboxC32"
        Me.CheckboxC32.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC32.TabIndex = 4245
        Me.CheckboxC32.UseVisualStyleBackColor = True
        '
        'CheckboxC33
        '
        Me.CheckboxC33.AutoSize = True
        Me.CheckboxC33.Location = New System.Drawing.Point(140, 644)
        Me.CheckboxC33.Name = "CheckboxC33"
        Me.CheckboxC33.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC33.TabIndex = 4244
        Me.CheckboxC33.UseVisualStyleBackColor = True
        '
        'CheckboxC34
        '
        Me.CheckboxC34.AutoSize = True
        Me.CheckboxC34.Location = New System.Drawing.Point(161, 664)
        Me.CheckboxC34.Name = "CheckboxC34"
        Me.CheckboxC34.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC34.TabIndex = 4243
        Me.CheckboxC34.UseVisualStyleBackColor = True
        Me.CheckboxC34.Visible = False
        '
        'CheckboxC35
        '
        Me.CheckboxC35.AutoSize = True
        Me.CheckboxC35.Location = New System.Drawing.Point(176, 664)
        Me.CheckboxC35.Name = "CheckboxC35"
        Me.CheckboxC35.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC35.TabIndex = 4242
        Me.CheckboxC35.UseVisualStyleBackColor = True
        Me.CheckboxC35.Visible = False
        '
        'CheckboxC36
        '
        Me.CheckboxC36.AutoSize = True
        Me.CheckboxC36.Location = New System.Drawing.Point(218, 644)
        Me.CheckboxC36.Name = "CheckboxC36"
        Me.CheckboxC36.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC36.TabIndex = 4241
        Me.CheckboxC36.UseVisualStyleBackColor = True
        '
        'CheckboxC19
        '
        Me.CheckboxC19.AutoSize = True
        Me.CheckboxC19.Location = New System.Drawing.Point(269, 644)
        Me.CheckboxC19.Name = "CheckboxC19"
        Me.CheckboxC19.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC19.TabIndex = 4240
        Me.CheckboxC19.UseVisualStyleBackColor = True
        '
        'CheckboxC20
        '
        Me.CheckboxC20.AutoSize = True
        Me.CheckboxC20.Location = New System.Drawing.Point(305, 644)
        Me.CheckboxC20.Name = "CheckboxC20"
        Me.CheckboxC20.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC20.TabIndex = 4239
        Me.CheckboxC20.UseVisualStyleBackColor = True
        '
        'CheckboxC21
        '
        Me.CheckboxC21.AutoSize = True
        Me.CheckboxC21.Location = New System.Drawing.Point(326, 644)
        Me.CheckboxC21.Name = "CheckboxC21"
        Me.CheckboxC21.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC21.TabIndex = 4238
        Me.CheckboxC21.UseVisualStyleBackColor = True
        '
        'CheckboxC22
        '
        Me.CheckboxC22.AutoSize = True
        Me.CheckboxC22.Location = New System.Drawing.Point(341, 644)
        Me.CheckboxC22.Name = "CheckboxC22"
        Me.CheckboxC22.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC22.TabIndex = 4237
        Me.CheckboxC22.UseVisualStyleBackColor = True
        '
        'CheckboxC23
        '
        Me.CheckboxC23.AutoSize = True
        Me.CheckboxC23.Location = New System.Drawing.Point(356, 644)
        Me.CheckboxC23.Name = "CheckboxC23"
        Me.CheckboxC23.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC23.TabIndex = 4236
        Me.CheckboxC23.UseVisualStyleBackColor = True
        '
        'CheckboxC24
        '
        Me.CheckboxC24.AutoSize = True
        Me.CheckboxC24.Location = New System.Drawing.Point(371, 644)
        Me.CheckboxC24.Name = "CheckboxC24"
        Me.CheckboxC24.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC24.TabIndex = 4235
        Me.CheckboxC24.UseVisualStyleBackColor = True
        '
        'CheckboxC25
        '
        Me.CheckboxC25.AutoSize = True
        Me.CheckboxC25.Location = New System.Drawing.Point(386, 644)
        Me.CheckboxC25.Name = "CheckboxC25"
        Me.CheckboxC25.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC25.TabIndex = 4234
        Me.CheckboxC25.UseVisualStyleBackColor = True
        '
        'CheckboxC26
        '
        Me.CheckboxC26.AutoSize = True
        Me.CheckboxC26.Location = New System.Drawing.Point(401, 644)
        Me.CheckboxC26.Name = "CheckboxC26"
        Me.CheckboxC26.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC26.TabIndex = 4233
        Me.CheckboxC26.UseVisualStyleBackColor = True
        '
        'CheckboxC27
        '
        Me.CheckboxC27.AutoSize = True
        Me.CheckboxC27.Location = New System.Drawing.Point(416, 644)
        Me.CheckboxC27.Name = "CheckboxC27"
        Me.CheckboxC27.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC27.TabIndex = 4232
        Me.CheckboxC27.UseVisualStyleBackColor = True
        '
        'CheckboxC10
        '
        Me.CheckboxC10.AutoSize = True
        Me.CheckboxC10.Location = New System.Drawing.Point(431, 644)
        Me.CheckboxC10.Name = "CheckboxC10"
        Me.CheckboxC10.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC10.TabIndex = 4231
        Me.CheckboxC10.UseVisualStyleBackColor = True
        '
        'CheckboxC11
        '
        Me.CheckboxC11.AutoSize = True
        Me.CheckboxC11.Location = New System.Drawing.Point(446, 644)
        Me.CheckboxC11.Name = "CheckboxC11"
        Me.CheckboxC11.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC11.TabIndex = 4230
        Me.CheckboxC11.UseVisualStyleBackColor = True
        '
        'CheckboxC12
        '
        Me.CheckboxC12.AutoSize = True
        Me.CheckboxC12.Location = New System.Drawing.Point(461, 644)
        Me.CheckboxC12.Name = "CheckboxC12"
        Me.CheckboxC12.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC12.TabIndex = 4229
        Me.CheckboxC12.UseVisualStyleBackColor = True
        '
        'CheckboxC13
        '
        Me.CheckboxC13.AutoSize = True
        Me.CheckboxC13.Location = New System.Drawing.Point(531, 650)
        Me.CheckboxC13.Name = "CheckboxC13"
        Me.CheckboxC13.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC13.TabIndex = 4228
        Me.CheckboxC13.UseVisualStyleBackColor = True
        Me.CheckboxC13.Visible = False
        '
        'CheckboxC14
        '
        Me.CheckboxC14.AutoSize = True
        Me.CheckboxC14.Location = New System.Drawing.Point(548, 644)
        Me.CheckboxC14.Name = "CheckboxC14"
        Me.CheckboxC14.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC14.TabIndex = 4227
        Me.CheckboxC14.UseVisualStyleBackColor = True
        '
        'CheckboxC15
        '
        Me.CheckboxC15.AutoSize = True
        Me.CheckboxC15.Location = New System.Drawing.Point(562, 650)
        Me.CheckboxC15.Name = "CheckboxC15"
        Me.CheckboxC15.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC15.TabIndex = 4226
        Me.CheckboxC15.UseVisualStyleBackColor = True
        Me.CheckboxC15.Visible = False
        '
        'CheckboxC16
        '
        Me.CheckboxC16.AutoSize = True
        Me.CheckboxC16.Location = New System.Drawing.Point(577, 650)
        Me.CheckboxC16.Name = "CheckboxC16"
        Me.CheckboxC16.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC16.TabIndex = 4225
        Me.CheckboxC16.UseVisualStyleBackColor = True
        Me.CheckboxC16.Visible = False
        '
        'CheckboxC17
        '
        Me.CheckboxC17.AutoSize = True
        Me.CheckboxC17.Location = New System.Drawing.Point(598, 644)
        Me.CheckboxC17.Name = "CheckboxC17"
        Me.CheckboxC17.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC17.TabIndex = 4224
        Me.CheckboxC17.UseVisualStyleBackColor = True
        '
        'CheckboxC18
        '
        Me.CheckboxC18.AutoSize = True
        Me.CheckboxC18.Location = New System.Drawing.Point(613, 644)
        Me.CheckboxC18.Name = "CheckboxC18"
        Me.CheckboxC18.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC18.TabIndex = 4223
        Me.CheckboxC18.UseVisualStyleBackColor = True
        '
        'CheckboxC9
        '
        Me.CheckboxC9.AutoSize = True
        Me.CheckboxC9.Location = New System.Drawing.Point(628, 644)
        Me.CheckboxC9.Name = "CheckboxC9"
        Me.CheckboxC9.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC9.TabIndex = 4222
        Me.CheckboxC9.UseVisualStyleBackColor = True
        '
        'CheckboxC6
        '
        Me.CheckboxC6.AutoSize = True
        Me.CheckboxC6.Location = New System.Drawing.Point(643, 644)
        Me.CheckboxC6.Name = "CheckboxC6"
        Me.CheckboxC6.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC6.TabIndex = 4221
        Me.CheckboxC6.UseVisualStyleBackColor = True
        '
        'CheckboxC7
        '
        Me.CheckboxC7.AutoSize = True
        Me.CheckboxC7.Location = New System.Drawing.Point(658, 644)
        Me.CheckboxC7.Name = "CheckboxC7"
        Me.CheckboxC7.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC7.TabIndex = 4220
        Me.CheckboxC7.UseVisualStyleBackColor = True
        '
        'CheckboxC8
        '
        Me.CheckboxC8.AutoSize = True
        Me.CheckboxC8.Location = New System.Drawing.Point(673, 644)
        Me.CheckboxC8.Name = "CheckboxC8"
        Me.CheckboxC8.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC8.TabIndex = 4219
        Me.CheckboxC8.UseVisualStyleBackColor = True
        '
        'CheckboxC5
        '
        Me.CheckboxC5.AutoSize = True
        Me.CheckboxC5.Location = New System.Drawing.Point(688, 644)
        Me.CheckboxC5.Name = "CheckboxC5"
        Me.CheckboxC5.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC5.TabIndex = 4218
        Me.CheckboxC5.UseVisualStyleBackColor = True
        '
        'CheckboxC4
        '
        Me.CheckboxC4.AutoSize = True
        Me.CheckboxC4.Location = New System.Drawing.Point(703, 644)
        Me.CheckboxC4.Name = "CheckboxC4"
        Me.CheckboxC4.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC4.TabIndex = 4217
        Me.CheckboxC4.UseVisualStyleBackColor = True
        '
        'CheckboxC3
        '
        Me.CheckboxC3.AutoSize = True
        Me.CheckboxC3.Location = New System.Drawing.Point(718, 644)
        Me.CheckboxC3.Name = "CheckboxC3"
        Me.CheckboxC3.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC3.TabIndex = 4216
        Me.CheckboxC3.UseVisualStyleBackColor = True
        '
        'CheckboxC2
        '
        Me.CheckboxC2.AutoSize = True
        Me.CheckboxC2.Location = New System.Drawing.Point(733, 644)
        Me.CheckboxC2.Name = "CheckboxC2"
        Me.CheckboxC2.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC2.TabIndex = 4215
        Me.CheckboxC2.UseVisualStyleBackColor = True
        '
        'CheckboxC1
        '
        Me.CheckboxC1.AutoSize = True
        Me.CheckboxC1.Location = New System.Drawing.Point(749, 644)
    End Sub

End Class
