Partial Class Form35
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        '
        'CheckboxC405
        '
        Me.CheckboxC405.Location = New System.Drawing.Point(404, 23)
        Me.CheckboxC405.Name = "CheckboxC405"
        Me.CheckboxC405.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC405.TabIndex = 395
        Me.CheckboxC405.UseVisualStyleBackColor = True
        Me.CheckboxC405.Visible = False
        '
        'CheckboxC406
        '
        Me.CheckboxC406.AutoSize = True
        Me.CheckboxC406.Location = New System.Drawing.Point(424, 47)
        Me.CheckboxC406.Name = "CheckboxC406"
        Me.CheckboxC406.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC406.TabIndex = 394
        Me.CheckboxC406.UseVisualStyleBackColor = True
        '
        'CheckboxC407
        '
        Me.CheckboxC407.AutoSize = True
        Me.CheckboxC407.Location = New System.Drawing.Point(444, 23)
        Me.CheckboxC407.Name = "CheckboxC407"
        Me.CheckboxC407.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC407.TabIndex = 393
        Me.CheckboxC407.UseVisualStyleBackColor = True
        Me.CheckboxC407.Visible = False
        '
        'CheckboxC408
        '
        Me.CheckboxC408.AutoSize = True
        Me.CheckboxC408.Location = New System.Drawing.Point(464, 23)
        Me.CheckboxC408.Name = "CheckboxC408"
        Me.CheckboxC408.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC408.TabIndex = 392
        Me.CheckboxC408.UseVisualStyleBackColor = True
        Me.CheckboxC408.Visible = False
        '
        'CheckboxC409
        '
        Me.CheckboxC409.AutoSize = True
        Me.CheckboxC409.Location = New System.Drawing.Point(484, 23)
        Me.CheckboxC409.Name = "CheckboxC409"
        Me.CheckboxC409.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC409.TabIndex = 391
        Me.CheckboxC409.UseVisualStyleBackColor = True
        Me.CheckboxC409.Visible = False
        '
        'CheckboxC410
        '
        Me.CheckboxC410.AutoSize = True
        Me.CheckboxC410.Location = New System.Drawing.Point(504, 23)
        Me.CheckboxC410.Name = "CheckboxC410"
        Me.CheckboxC410.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC410.TabIndex = 390
        Me.CheckboxC410.UseVisualStyleBackColor = True
        Me.CheckboxC410.Visible = False
        '
        'CheckboxC411
        '
        Me.CheckboxC411.AutoSize = True
        Me.CheckboxC411.Location = New System.Drawing.Point(524, 47)
        Me.CheckboxC411.Name = "CheckboxC411"
        Me.CheckboxC411.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC411.TabIndex = 389
        Me.CheckboxC411.UseVisualStyleBackColor = True
        '
        'CheckboxC412
        '
        Me.CheckboxC412.AutoSize = True
        Me.CheckboxC412.Location = New System.Drawing.Point(544, 23)
        Me.CheckboxC412.Name = "CheckboxC412"
        Me.CheckboxC412.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC412.TabIndex = 388
        Me.CheckboxC412.UseVisualStyleBackColor = True
        Me.CheckboxC412.Visible = False
        '
        'CheckboxC413
        '
        Me.CheckboxC413.AutoSize = True
        Me.CheckboxC413.Location = New System.Drawing.Point(564, 23)
        Me.CheckboxC413.Name = "CheckboxC413"
        Me.CheckboxC413.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC413.TabIndex = 387
        Me.CheckboxC413.UseVisualStyleBackColor = True
        Me.CheckboxC413.Visible = False
        '
        'CheckboxC414
        '
        Me.CheckboxC414.AutoSize = True
        Me.CheckboxC414.Location = New System.Drawing.Point(584, 23)
        Me.CheckboxC414.Name = "CheckboxC414"
        Me.CheckboxC414.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC414.TabIndex = 386
        Me.CheckboxC414.UseVisualStyleBackColor = True
        Me.CheckboxC414.Visible = False
        '
        'CheckboxC415
        '
        Me.CheckboxC415.AutoSize = True
        Me.CheckboxC415.Location = New System.Drawing.Point(604, 23)
        Me.CheckboxC415.Name = "CheckboxC415"
        Me.CheckboxC415.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC415.TabIndex = 385
        Me.CheckboxC415.UseVisualStyleBackColor = True
        Me.CheckboxC415.Visible = False
        '
        'CheckboxC416
        '
        Me.CheckboxC416.AutoSize = True
        Me.CheckboxC416.Location = New System.Drawing.Point(624, 23)
        Me.CheckboxC416.Name = "CheckboxC416"
        Me.CheckboxC416.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC416.TabIndex = 384
        Me.CheckboxC416.UseVisualStyleBackColor = True
        Me.CheckboxC416.Visible = False
        '
        'CheckboxC353
        '
        Me.CheckboxC353.AutoSize = True
        Me.CheckboxC353.Location = New System.Drawing.Point(3, 114)
        Me.CheckboxC353.Name = "CheckboxC353"
        Me.CheckboxC353.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC353.TabIndex = 383
        Me.CheckboxC353.UseVisualStyleBackColor = True
        '
        'CheckboxC354
        '
        Me.CheckboxC354.AutoSize = True
        Me.CheckboxC354.Location = New System.Drawing.Point(23, 114)
        Me.CheckboxC354.Name = "CheckboxC354"
        Me.CheckboxC354.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC354.TabIndex = 382
        Me.CheckboxC354.UseVisualStyleBackColor = True
        '
        'CheckboxC355
        '
        Me.CheckboxC355.AutoSize = True
        Me.CheckboxC355.Location = New System.Drawing.Point(43, 114)
        Me.CheckboxC355.Name = "CheckboxC355"
        Me.CheckboxC355.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC355.TabIndex = 381
        Me.CheckboxC355.UseVisualStyleBackColor = True
        '
        'CheckboxC356
        '
        Me.CheckboxC356.AutoSize = True
        Me.CheckboxC356.Location = New System.Drawing.Point(63, 114)
        Me.CheckboxC356.Name = "CheckboxC356"
        Me.CheckboxC356.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC356.TabIndex = 380
        Me.CheckboxC356.UseVisualStyleBackColor = True
        '
        'CheckboxC357
        '
        Me.CheckboxC357.AutoSize = True
        Me.CheckboxC357.Location = New System.Drawing.Point(83, 114)
        Me.CheckboxC357.Name = "CheckboxC357"
        Me.CheckboxC357.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC357.TabIndex = 379
        Me.CheckboxC357.UseVisualStyleBackColor = True
        '
        'CheckboxC358
        '
        Me.CheckboxC358.AutoSize = True
        Me.CheckboxC358.Location = New System.Drawing.Point(103, 114)
        Me.CheckboxC358.Name = "CheckboxC358"
        Me.CheckboxC358.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC358.TabIndex = 378
        Me.CheckboxC358.UseVisualStyleBackColor = True
        '
        'CheckboxC359
        '
        Me.CheckboxC359.AutoSize = True
        Me.CheckboxC359.Location = New System.Drawing.Point(123, 114)
        Me.CheckboxC359.Name = "CheckboxC359"
        Me.CheckboxC359.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC359.TabIndex = 377
        Me.CheckboxC359.UseVisualStyleBackColor = True
        '
        'CheckboxC360
        '
        Me.CheckboxC360.AutoSize = True
        Me.CheckboxC360.Location = New System.Drawing.Point(143, 114)
        Me.CheckboxC360.Name = "CheckboxC360"
        Me.CheckboxC360.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC360.TabIndex = 376
        Me.CheckboxC360.UseVisualStyleBackColor = True
        '
        'CheckboxC361
        '
        Me.CheckboxC361.AutoSize = True
        Me.CheckboxC361.Location = New System.Drawing.Point(163, 114)
        Me.CheckboxC361.Name = "CheckboxC361"
        Me.CheckboxC361.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC361.TabIndex = 375
        Me.CheckboxC361.UseVisualStyleBackColor = True
        '
        'CheckboxC362
        '
        Me.CheckboxC362.AutoSize = True
        Me.CheckboxC362.Location = New System.Drawing.Point(183, 114)
        Me.CheckboxC362.Name = "CheckboxC362"
        Me.CheckboxC362.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC362.TabIndex = 374
        Me.CheckboxC362.UseVisualStyleBackColor = True
        '
        'CheckboxC363
        '
        Me.CheckboxC363.AutoSize = True
        Me.CheckboxC363.Location = New System.Drawing.Point(216, 114)
        Me.CheckboxC363.Name = "CheckboxC363"
        Me.CheckboxC363.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC363.TabIndex = 373
        Me.CheckboxC363.UseVisualStyleBackColor = True
        '
        'CheckboxC364
        '
        Me.CheckboxC364.AutoSize = True
        Me.CheckboxC364.Location = New System.Drawing.Point(236, 114)
        Me.CheckboxC364.Name = "CheckboxC364"
        Me.CheckboxC364.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC364.TabIndex = 372
        Me.CheckboxC364.UseVisualStyleBackColor = True
        '
        'CheckboxC365
        '
        Me.CheckboxC365.AutoSize = True
        Me.CheckboxC365.Location = New System.Drawing.Point(256, 114)
        Me.CheckboxC365.Name = "CheckboxC365"
        Me.CheckboxC365.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC365.TabIndex = 371
        Me.CheckboxC365.UseVisualStyleBackColor = True
        '
        'CheckboxC366
        '
        Me.CheckboxC366.AutoSize = True
        Me.CheckboxC366.Location = New System.Drawing.Point(276, 114)
        Me.CheckboxC366.Name = "CheckboxC366"
        Me.CheckboxC366.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC366.TabIndex = 370
        Me.CheckboxC366.UseVisualStyleBackColor = True
        '
        'CheckboxC367
        '
        Me.CheckboxC367.AutoSize = True
        Me.CheckboxC367.Location = New System.Drawing.Point(296, 114)
        Me.CheckboxC367.Name = "CheckboxC367"
        Me.CheckboxC367.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC367.TabIndex = 369
        Me.CheckboxC367.UseVisualStyleBackColor = True
        '
        'CheckboxC368
        '
        Me.CheckboxC368.AutoSize = True
        Me.CheckboxC368.Location = New System.Drawing.Point(316, 114)
        Me.CheckboxC368.Name = "CheckboxC368"
        Me.CheckboxC368.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC368.TabIndex = 368
        Me.CheckboxC368.UseVisualStyleBackColor = True
        '
        'CheckboxC369
        '
        Me.CheckboxC369.AutoSize = True
        Me.CheckboxC369.Location = New System.Drawing.Point(336, 114)
        Me.CheckboxC369.Name = "CheckboxC369"
        Me.CheckboxC369.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC369.TabIndex = 367
        Me.CheckboxC369.UseVisualStyleBackColor = True
        '
        'CheckboxC370
        '
        Me.CheckboxC370.AutoSize = True
        Me.CheckboxC370.Location = New System.Drawing.Point(356, 114)
        Me.CheckboxC370.Name = "CheckboxC370"
        Me.CheckboxC370.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC370.TabIndex = 366
        Me.CheckboxC370.UseVisualStyleBackColor = True
        '
        'CheckboxC371
        '
        Me.CheckboxC371.AutoSize = True
        Me.CheckboxC371.Location = New System.Drawing.Point(376, 114)
        Me.CheckboxC371.Name = "CheckboxC371"
        Me.CheckboxC371.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC371.TabIndex = 365
        Me.CheckboxC371.UseVisualStyleBackColor = True
        '
        'CheckboxC372
        '
        Me.CheckboxC372.AutoSize = True
        Me.CheckboxC372.Location = New System.Drawing.Point(396, 114)
        Me.CheckboxC372.Name = "CheckboxC372"
        Me.CheckboxC372.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC372.TabIndex = 364
        Me.CheckboxC372.UseVisualStyleBackColor = True
        '
        'CheckboxC373
        '
        Me.CheckboxC373.AutoSize = True
        Me.CheckboxC373.Location = New System.Drawing.Point(426, 114)
        Me.CheckboxC373.Name = "CheckboxC373"
        Me.CheckboxC373.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC373.TabIndex = 363
        Me.CheckboxC373.UseVisualStyleBackColor = True
        '
        'CheckboxC374
        '
        Me.CheckboxC374.AutoSize = True
        Me.CheckboxC374.Location = New System.Drawing.Point(446, 114)
        Me.CheckboxC374.Name = "CheckboxC374"
        Me.CheckboxC374.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC374.TabIndex = 362
        Me.CheckboxC374.UseVisualStyleBackColor = True
        '
        'CheckboxC375
        '
        Me.CheckboxC375.AutoSize = True
        Me.CheckboxC375.Location = New System.Drawing.Point(466, 114)
        Me.CheckboxC375.Name = "CheckboxC375"
        Me.CheckboxC375.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC375.TabIndex = 361
        Me.CheckboxC375.UseVisualStyleBackColor = True
        '
        'CheckboxC376
        '
        Me.CheckboxC376.AutoSize = True
        Me.CheckboxC376.Location = New System.Drawing.Point(486, 114)
        Me.CheckboxC376.Name = "CheckboxC376"
        Me.CheckboxC376.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC376.TabIndex = 360
        Me.CheckboxC376.UseVisualStyleBackColor = True
        '
        'CheckboxC377
        '
        Me.CheckboxC377.AutoSize = True
        Me.CheckboxC377.Location = New System.Drawing.Point(506, 114)
        Me.CheckboxC377.Name = "CheckboxC377"
        Me.CheckboxC377.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC377.TabIndex = 359
        Me.CheckboxC377.UseVisualStyleBackColor = True
        '
        'CheckboxC378
        '
        Me.CheckboxC378.AutoSize = True
        Me.CheckboxC378.Location = New System.Drawing.Point(526, 114)
        Me.CheckboxC378.Name = "CheckboxC378"
        Me.CheckboxC378.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC378.TabIndex = 358
        Me.CheckboxC378.UseVisualStyleBackColor = True
        '
        'CheckboxC379
        '
        Me.CheckboxC379.AutoSize = True
        Me.CheckboxC379.Location = New System.Drawing.Point(546, 114)
        Me.CheckboxC379.Name = "CheckboxC379"
        Me.CheckboxC379.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC379.TabIndex = 357
        Me.CheckboxC379.UseVisualStyleBackColor = True
        '
        'CheckboxC380
        '
        Me.CheckboxC380.AutoSize = True
        Me.CheckboxC380.Location = New System.Drawing.Point(566, 114)
        Me.CheckboxC380.Name = "CheckboxC380"
        Me.CheckboxC380.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC380.TabIndex = 356
        Me.CheckboxC380.UseVisualStyleBackColor = True
        '
        'CheckboxC381
        '
        Me.CheckboxC381.AutoSize = True
        Me.CheckboxC381.Location = New System.Drawing.Point(586, 114)
        Me.CheckboxC381.Name = "CheckboxC381"
        Me.CheckboxC381.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC381.TabIndex = 355
        Me.CheckboxC381.UseVisualStyleBackColor = True
        '
        'CheckboxC382
        '
        Me.CheckboxC382.AutoSize = True
        Me.CheckboxC382.Location = New System.Drawing.Point(606, 114)
        Me.CheckboxC382.Name = "CheckboxC382"
        Me.CheckboxC382.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC382.TabIndex = 354
        Me.CheckboxC382.UseVisualStyleBackColor = True
        '
        'CheckboxC383
        '
        Me.CheckboxC383.AutoSize = True
        Me.CheckboxC383.Location = New System.Drawing.Point(629, 114)
        Me.CheckboxC383.Name = "CheckboxC383"
        Me.CheckboxC383.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC383.TabIndex = 353
        Me.CheckboxC383.UseVisualStyleBackColor = True
        Me.CheckboxC383.Visible = False
        '
        'CheckboxC384
        '
        Me.CheckboxC384.AutoSize = True
        Me.CheckboxC384.Location = New System.Drawing.Point(649, 114)
        Me.CheckboxC384.Name = "CheckboxC384"
        Me.CheckboxC384.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC384.TabIndex = 352
        Me.CheckboxC384.UseVisualStyleBackColor = True
        '
        'CheckboxC321
        '
        Me.CheckboxC321.AutoSize = True
        Me.CheckboxC321.Location = New System.Drawing.Point(3, 143)
        Me.CheckboxC321.Name = "CheckboxC321"
        Me.CheckboxC321.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC321.TabIndex = 351
        Me.CheckboxC321.UseVisualStyleBackColor = True
        '
        'CheckboxC322
        '
        Me.CheckboxC322.AutoSize = True
        Me.CheckboxC322.Location = New System.Drawing.Point(23, 143)
        Me.CheckboxC322.Name = "CheckboxC322"
        Me.CheckboxC322.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC322.TabIndex = 350
        Me.CheckboxC322.UseVisualStyleBackColor = True
        '
        'CheckboxC323
        '
        Me.CheckboxC323.AutoSize = True
        Me.CheckboxC323.Location = New System.Drawing.Point(43, 143)
        Me.CheckboxC323.Name = "CheckboxC323"
        Me.CheckboxC323.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC323.TabIndex = 349
        Me.CheckboxC323.UseVisualStyleBackColor = True
        '
        'CheckboxC324
        '
        Me.CheckboxC324.AutoSize = True
        Me.CheckboxC324.Location = New System.Drawing.Point(63, 143)
        Me.CheckboxC324.Name = "CheckboxC324"
        Me.CheckboxC324.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC324.TabIndex = 348
        Me.CheckboxC324.UseVisualStyleBackColor = True
        '
        'CheckboxC325
        '
        Me.CheckboxC325.AutoSize = True
        Me.CheckboxC325.Location = New System.Drawing.Point(83, 143)
        Me.CheckboxC325.Name = "CheckboxC325"
        Me.CheckboxC325.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC325.TabIndex = 347
        Me.CheckboxC325.UseVisualStyleBackColor = True
        '
        'CheckboxC326
        '
        Me.CheckboxC326.AutoSize = True
        Me.CheckboxC326.Location = New System.Drawing.Point(103, 143)
        Me.CheckboxC326.Name = "CheckboxC326"
        Me.CheckboxC326.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC326.TabIndex = 346
        Me.CheckboxC326.UseVisualStyleBackColor = True
        '
        'CheckboxC327
        '
        Me.CheckboxC327.AutoSize = True
        Me.CheckboxC327.Location = New System.Drawing.Point(123, 143)
        Me.CheckboxC327.Name = "CheckboxC327"
        Me.CheckboxC327.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC327.TabIndex = 345
        Me.CheckboxC327.UseVisualStyleBackColor = True
        '
        'CheckboxC328
        '
        Me.CheckboxC328.AutoSize = True
        Me.CheckboxC328.Location = New System.Drawing.Point(143, 143)
        Me.CheckboxC328.Name = "CheckboxC328"
        Me.CheckboxC328.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC328.TabIndex = 344
        Me.CheckboxC328.UseVisualStyleBackColor = True
        '
        'CheckboxC329
        '
        Me.CheckboxC329.AutoSize = True
        Me.CheckboxC329.Location = New System.Drawing.Point(163, 143)
        Me.CheckboxC329.Name = "CheckboxC329"
        Me.CheckboxC329.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC329.TabIndex = 343
        Me.CheckboxC329.UseVisualStyleBackColor = True
        '
        'CheckboxC330
        '
        Me.CheckboxC330.AutoSize = True
        Me.CheckboxC330.Location = New System.Drawing.Point(183, 143)
        Me.CheckboxC330.Name = "CheckboxC330"
        Me.CheckboxC330.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC330.TabIndex = 342
        Me.CheckboxC330.UseVisualStyleBackColor = True
        '
        'CheckboxC331
        '
        Me.CheckboxC331.AutoSize = True
        Me.CheckboxC331.Location = New System.Drawing.Point(216, 143)
        Me.CheckboxC331.Name = "CheckboxC331"
        Me.CheckboxC331.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC331.TabIndex = 341
        Me.CheckboxC331.UseVisualStyleBackColor = True
        '
        'CheckboxC332
        '
        Me.CheckboxC332.AutoSize = True
        Me.CheckboxC332.Location = New System.Drawing.Point(236, 143)
        Me.CheckboxC332.Name = "CheckboxC332"
        Me.CheckboxC332.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC332.TabIndex = 340
        Me.CheckboxC332.UseVisualStyleBackColor = True
        '
        'CheckboxC333
        '
        Me.CheckboxC333.AutoSize = True
        Me.CheckboxC333.Location = New System.Drawing.Point(256, 143)
        Me.CheckboxC333.Name = "CheckboxC333"
        Me.CheckboxC333.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC333.TabIndex = 339
        Me.CheckboxC333.UseVisualStyleBackColor = True
        '
        'CheckboxC334
        '
        Me.CheckboxC334.AutoSize = True
        Me.CheckboxC334.Location = New System.Drawing.Point(276, 143)
        Me.CheckboxC334.Name = "CheckboxC334"
        Me.CheckboxC334.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC334.TabIndex = 338
        Me.CheckboxC334.UseVisualStyleBackColor = True
        '
        'CheckboxC335
        '
        Me.CheckboxC335.AutoSize = True
        Me.CheckboxC335.Location = New System.Drawing.Point(296, 143)
        Me.CheckboxC335.Name = "CheckboxC335"
        Me.CheckboxC335.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC335.TabIndex = 337
        Me.CheckboxC335.UseVisualStyleBackColor = True
        '
        'CheckboxC336
        '
        Me.CheckboxC336.AutoSize = True
        Me.CheckboxC336.Location = New System.Drawing.Point(316, 143)
        Me.CheckboxC336.Name = "CheckboxC336"
        Me.CheckboxC336.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC336.TabIndex = 336
        Me.CheckboxC336.UseVisualStyleBackColor = True
        '
        'CheckboxC337
        '
        Me.CheckboxC337.AutoSize = True
        Me.CheckboxC337.Location = New System.Drawing.Point(336, 143)
        Me.CheckboxC337.Name = "CheckboxC337"
        Me.CheckboxC337.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC337.TabIndex = 335
        Me.CheckboxC337.UseVisualStyleBackColor = True
        '
        'CheckboxC338
        '
        Me.CheckboxC338.AutoSize = True
        Me.CheckboxC338.Location = New System.Drawing.Point(356, 143)
        Me.CheckboxC338.Name = "CheckboxC338"
        Me.CheckboxC338.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC338.TabIndex = 334
        Me.CheckboxC338.UseVisualStyleBackColor = True
        '
        'CheckboxC339
        '
        Me.CheckboxC339.AutoSize = True
        Me.CheckboxC339.Location = New System.Drawing.Point(376, 143)
        Me.CheckboxC339.Name = "CheckboxC339"
        Me.CheckboxC339.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC339.TabIndex = 333
        Me.CheckboxC339.UseVisualStyleBackColor = True
        '
        'CheckboxC340
        '
        Me.CheckboxC340.AutoSize = True
        Me.CheckboxC340.Location = New System.Drawing.Point(396, 143)
        Me.CheckboxC340.Name = "CheckboxC340"
        Me.CheckboxC340.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC340.TabIndex = 332
        Me.CheckboxC340.UseVisualStyleBackColor = True
        '
        'CheckboxC341
        '
        Me.CheckboxC341.AutoSize = True
        Me.CheckboxC341.Location = New System.Drawing.Point(426, 143)
        Me.CheckboxC341.Name = "CheckboxC341"
        Me.CheckboxC341.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC341.TabIndex = 331
        Me.CheckboxC341.UseVisualStyleBackColor = True
        '
        'CheckboxC342
        '
        Me.CheckboxC342.AutoSize = True
        Me.CheckboxC342.Location = New System.Drawing.Point(446, 143)
        Me.CheckboxC342.Name = "CheckboxC342"
        Me.CheckboxC342.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC342.TabIndex = 330
        Me.CheckboxC342.UseVisualStyleBackColor = True
        '
        'CheckboxC343
        '
        Me.CheckboxC343.AutoSize = True
        Me.CheckboxC343.Location = New System.Drawing.Point(466, 143)
        Me.CheckboxC343.Name = "CheckboxC343"
        Me.CheckboxC343.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC343.TabIndex = 329
        Me.CheckboxC343.UseVisualStyleBackColor = True
        '
        'CheckboxC344
        '
        Me.CheckboxC344.AutoSize = True
        Me.CheckboxC344.Location = New System.Drawing.Point(486, 143)
        Me.CheckboxC344.Name = "CheckboxC344"
        Me.CheckboxC344.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC344.TabIndex = 328
        Me.CheckboxC344.UseVisualStyleBackColor = True
        '
        'CheckboxC345
        '
        Me.CheckboxC345.AutoSize = True
        Me.CheckboxC345.Location = New System.Drawing.Point(506, 143)
        Me.CheckboxC345.Name = "CheckboxC345"
        Me.CheckboxC345.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC345.TabIndex = 327
        Me.CheckboxC345.UseVisualStyleBackColor = True
        '
        'CheckboxC346
        '
        Me.CheckboxC346.AutoSize = True
        Me.CheckboxC346.Location = New System.Drawing.Point(526, 143)
        Me.CheckboxC346.Name = "CheckboxC346"
        Me.CheckboxC346.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC346.TabIndex = 326
        Me.CheckboxC346.UseVisualStyleBackColor = True
        '
        'CheckboxC347
        '
        Me.CheckboxC347.AutoSize = True
        Me.CheckboxC347.Location = New System.Drawing.Point(546, 143)
        Me.CheckboxC347.Name = "CheckboxC347"
        Me.CheckboxC347.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC347.TabIndex = 325
        Me.CheckboxC347.UseVisualStyleBackColor = True
        '
        'CheckboxC348
        '
        Me.CheckboxC348.AutoSize = True
        Me.CheckboxC348.Location = New System.Drawing.Point(566, 143)
        Me.CheckboxC348.Name = "CheckboxC348"
        Me.CheckboxC348.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC348.TabIndex = 324
        Me.CheckboxC348.UseVisualStyleBackColor = True
        '
        'CheckboxC349
        '
        Me.CheckboxC349.AutoSize = True
        Me.CheckboxC349.Location = New System.Drawing.Point(586, 143)
        Me.CheckboxC349.Name = "CheckboxC349"
        Me.CheckboxC349.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC349.TabIndex = 323
        Me.CheckboxC349.UseVisualStyleBackColor = True
        '
        'CheckboxC350
        '
        Me.CheckboxC350.AutoSize = True
        Me.CheckboxC350.Location = New System.Drawing.Point(606, 143)
        Me.CheckboxC350.Name = "CheckboxC350"
        Me.CheckboxC350.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC350.TabIndex = 322
        Me.CheckboxC350.UseVisualStyleBackColor = True
        '
        'CheckboxC351
        '
        Me.CheckboxC351.AutoSize = True
        Me.CheckboxC351.Location = New System.Drawing.Point(629, 143)
        Me.CheckboxC351.Name = "CheckboxC351"
        Me.CheckboxC351.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC351.TabIndex = 321
        Me.CheckboxC351.UseVisualStyleBackColor = True
        '
        'CheckboxC352
        '
        Me.CheckboxC352.AutoSize = True
        Me.CheckboxC352.Location = New System.Drawing.Point(649, 143)
        Me.CheckboxC352.Name = "CheckboxC352"
        Me.CheckboxC352.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC352.TabIndex = 320
        Me.CheckboxC352.UseVisualStyleBackColor = True
        '
        'CheckboxC289
        '
        Me.CheckboxC289.AutoSize = True
        Me.CheckboxC289.Location = New System.Drawing.Point(3, 174)
        Me.CheckboxC289.Name = "CheckboxC289"
        Me.CheckboxC289.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC289.TabIndex = 319
        Me.CheckboxC289.UseVisualStyleBackColor = True
        '
        'CheckboxC290
        '
        Me.CheckboxC290.AutoSize = True
        Me.CheckboxC290.Location = New System.Drawing.Point(23, 174)
        Me.CheckboxC290.Name = "CheckboxC290"
        Me.CheckboxC290.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC290.TabIndex = 318
        Me.CheckboxC290.UseVisualStyleBackColor = True
        '
        'CheckboxC291
        '
        Me.CheckboxC291.AutoSize = True
        Me.CheckboxC291.Location = New System.Drawing.Point(43, 174)
        Me.CheckboxC291.Name = "CheckboxC291"
        Me.CheckboxC291.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC291.TabIndex = 317
        Me.CheckboxC291.UseVisualStyleBackColor = True
        '
        'CheckboxC292
        '
        Me.CheckboxC292.AutoSize = True
        Me.CheckboxC292.Location = New System.Drawing.Point(63, 174)
        Me.CheckboxC292.Name = "CheckboxC292"
        Me.CheckboxC292.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC292.TabIndex = 316
        Me.CheckboxC292.UseVisualStyleBackColor = True
        '
        'CheckboxC293
        '
        Me.CheckboxC293.AutoSize = True
        Me.CheckboxC293.Location = New System.Drawing.Point(83, 174)
        Me.CheckboxC293.Name = "CheckboxC293"
        Me.CheckboxC293.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC293.TabIndex = 315
        Me.CheckboxC293.UseVisualStyleBackColor = True
        '
        'CheckboxC294
        '
        Me.CheckboxC294.AutoSize = True
        Me.CheckboxC294.Location = New System.Drawing.Point(103, 174)
        Me.CheckboxC294.Name = "CheckboxC294"
        Me.CheckboxC294.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC294.TabIndex = 314
        Me.CheckboxC294.UseVisualStyleBackColor = True
        '
        'CheckboxC295
        '
        Me.CheckboxC295.AutoSize = True
        Me.CheckboxC295.Location = New System.Drawing.Point(123, 174)
        Me.CheckboxC295.Name = "CheckboxC295"
        Me.CheckboxC295.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC295.TabIndex = 313
        Me.CheckboxC295.UseVisualStyleBackColor = True
        '
        'CheckboxC296
        '
        Me.CheckboxC296.AutoSize = True
        Me.CheckboxC296.Location = New System.Drawing.Point(143, 174)
        Me.CheckboxC296.Name = "CheckboxC296"
        Me.CheckboxC296.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC296.TabIndex = 312
        Me.CheckboxC296.UseVisualStyleBackColor = True
        '
        'CheckboxC297
        '
        Me.CheckboxC297.AutoSize = True
        Me.CheckboxC297.Location = New System.Drawing.Point(163, 174)
        Me.CheckboxC297.Name = "CheckboxC297"
        Me.CheckboxC297.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC297.TabIndex = 311
        Me.CheckboxC297.UseVisualStyleBackColor = True
        '
        'CheckboxC298
        '
        Me.CheckboxC298.AutoSize = True
        Me.CheckboxC298.Location = New System.Drawing.Point(183, 174)
        Me.CheckboxC298.Name = "CheckboxC298"
        Me.CheckboxC298.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC298.TabIndex = 310
        Me.CheckboxC298.UseVisualStyleBackColor = True
        '
        'CheckboxC299
        '
        Me.CheckboxC299.AutoSize = True
        Me.CheckboxC299.Location = New System.Drawing.Point(216, 174)
        Me.CheckboxC299.Name = "CheckboxC299"
        Me.CheckboxC299.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC299.TabIndex = 309
        Me.CheckboxC299.UseVisualStyleBackColor = True
        '
        'CheckboxC300
        '
        Me.CheckboxC300.AutoSize = True
        Me.CheckboxC300.Location = New System.Drawing.Point(236, 174)
        Me.CheckboxC300.Name = "CheckboxC300"
        Me.CheckboxC300.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC300.TabIndex = 308
        Me.CheckboxC300.UseVisualStyleBackColor = True
        '
        'CheckboxC301
        '
        Me.CheckboxC301.AutoSize = True
        Me.CheckboxC301.Location = New System.Drawing.Point(256, 174)
        Me.CheckboxC301.Name = "CheckboxC301"
        Me.CheckboxC301.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC301.TabIndex = 307
        Me.CheckboxC301.UseVisualStyleBackColor = True
        '
        'CheckboxC302
        '
        Me.CheckboxC302.AutoSize = True
        Me.CheckboxC302.Location = New System.Drawing.Point(276, 174)
        Me.CheckboxC302.Name = "CheckboxC302"
        Me.CheckboxC302.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC302.TabIndex = 306
        Me.CheckboxC302.UseVisualStyleBackColor = True
        '
        'CheckboxC303
        '
        Me.CheckboxC303.AutoSize = True
        Me.CheckboxC303.Location = New System.Drawing.Point(296, 174)
        Me.CheckboxC303.Name = "CheckboxC303"
        Me.CheckboxC303.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC303.TabIndex = 305
        Me.CheckboxC303.UseVisualStyleBackColor = True
        '
        'CheckboxC304
        '
        Me.CheckboxC304.AutoSize = True
        Me.CheckboxC304.Location = New System.Drawing.Point(316, 174)
        Me.CheckboxC304.Name = "CheckboxC304"
        Me.CheckboxC304.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC304.TabIndex = 304
        Me.CheckboxC304.UseVisualStyleBackColor = True
        '
        'CheckboxC305
        '
        Me.CheckboxC305.AutoSize = True
        Me.CheckboxC305.Location = New System.Drawing.Point(336, 174)
        Me.CheckboxC305.Name = "CheckboxC305"
        Me.CheckboxC305.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC305.TabIndex = 303
        Me.CheckboxC305.UseVisualStyleBackColor = True
        '
        'CheckboxC306
        '
        Me.CheckboxC306.AutoSize = True
        Me.CheckboxC306.Location = New System.Drawing.Point(356, 174)
        Me.CheckboxC306.Name = "CheckboxC306"
        Me.CheckboxC306.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC306.TabIndex = 302
        Me.CheckboxC306.UseVisualStyleBackColor = True
        '
        'CheckboxC307
        '
        Me.CheckboxC307.AutoSize = True
        Me.CheckboxC307.Location = New System.Drawing.Point(376, 174)
        Me.CheckboxC307.Name = "CheckboxC307"
        Me.CheckboxC307.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC307.TabIndex = 301
        Me.CheckboxC307.UseVisualStyleBackColor = True
        '
        'CheckboxC308
        '
        Me.CheckboxC308.AutoSize = True
        Me.CheckboxC308.Location = New System.Drawing.Point(396, 174)
        Me.CheckboxC308.Name = "CheckboxC308"
        Me.CheckboxC308.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC308.TabIndex = 300
        Me.CheckboxC308.UseVisualStyleBackColor = True
        '
        'CheckboxC309
        '
        Me.CheckboxC309.AutoSize = True
        Me.CheckboxC309.Location = New System.Drawing.Point(426, 174)
        Me.CheckboxC309.Name = "CheckboxC309"
        Me.CheckboxC309.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC309.TabIndex = 299
        Me.CheckboxC309.UseVisualStyleBackColor = True
        '
        'CheckboxC310
        '
        Me.CheckboxC310.AutoSize = True
        Me.CheckboxC310.Location = New System.Drawing.Point(446, 174)
        Me.CheckboxC310.Name = "CheckboxC310"
        Me.CheckboxC310.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC310.TabIndex = 298
        Me.CheckboxC310.UseVisualStyleBackColor = True
        '
        'CheckboxC311
        '
        Me.CheckboxC311.AutoSize = True
        Me.CheckboxC311.Location = New System.Drawing.Point(466, 174)
        Me.CheckboxC311.Name = "CheckboxC311"
        Me.CheckboxC311.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC311.TabIndex = 297
        Me.CheckboxC311.UseVisualStyleBackColor = True
        '
        'CheckboxC312
        '
        Me.CheckboxC312.AutoSize = True
        Me.CheckboxC312.Location = New System.Drawing.Point(486, 174)
        Me.CheckboxC312.Name = "CheckboxC312"
        Me.CheckboxC312.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC312.TabIndex = 296
        Me.CheckboxC312.UseVisualStyleBackColor = True
        '
        'CheckboxC313
        '
        Me.CheckboxC313.AutoSize = True
        Me.CheckboxC313.Location = New System.Drawing.Point(506, 174)
        Me.CheckboxC313.Name = "CheckboxC313"
        Me.CheckboxC313.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC313.TabIndex = 295
        Me.CheckboxC313.UseVisualStyleBackColor = True
        '
        'CheckboxC314
        '
        Me.CheckboxC314.AutoSize = True
        Me.CheckboxC314.Location = New System.Drawing.Point(526, 174)
        Me.CheckboxC314.Name = "CheckboxC314"
        Me.CheckboxC314.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC314.TabIndex = 294
        Me.CheckboxC314.UseVisualStyleBackColor = True
        '
        'CheckboxC315
        '
        Me.CheckboxC315.AutoSize = True
        Me.CheckboxC315.Location = New System.Drawing.Point(546, 174)
        Me.CheckboxC315.Name = "CheckboxC315"
        Me.CheckboxC315.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC315.TabIndex = 293
        Me.CheckboxC315.UseVisualStyleBackColor = True
        '
        'CheckboxC316
        '
        Me.CheckboxC316.AutoSize = True
        Me.CheckboxC316.Location = New System.Drawing.Point(566, 174)
        Me.CheckboxC316.Name = "CheckboxC316"
        Me.CheckboxC316.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC316.TabIndex = 292
        Me.CheckboxC316.UseVisualStyleBackColor = True
        '
        'CheckboxC317
        '
        Me.CheckboxC317.AutoSize = True
        Me.CheckboxC317.Location = New System.Drawing.Point(586, 174)
        Me.CheckboxC317.Name = "CheckboxC317"
        Me.CheckboxC317.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC317.TabIndex = 291
        Me.CheckboxC317.UseVisualStyleBackColor = True
        '
        'CheckboxC318
        '
        Me.CheckboxC318.AutoSize = True
        Me.CheckboxC318.Location = New System.Drawing.Point(606, 174)
        Me.CheckboxC318.Name = "CheckboxC318"
        Me.CheckboxC318.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC318.TabIndex = 290
        Me.CheckboxC318.UseVisualStyleBackColor = True
        '
        'CheckboxC319
        '
        Me.CheckboxC319.AutoSize = True
        Me.CheckboxC319.Location = New System.Drawing.Point(629, 174)
        Me.CheckboxC319.Name = "CheckboxC319"
        Me.CheckboxC319.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC319.TabIndex = 289
        Me.CheckboxC319.UseVisualStyleBackColor = True
        '
        'CheckboxC320
        '
        Me.CheckboxC320.AutoSize = True
        Me.CheckboxC320.Location = New System.Drawing.Point(649, 174)
        Me.CheckboxC320.Name = "CheckboxC320"
        Me.CheckboxC320.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC320.TabIndex = 288
        Me.CheckboxC320.UseVisualStyleBackColor = True
        '
        'CheckboxC257
        '
        Me.CheckboxC257.AutoSize = True
        Me.CheckboxC257.Location = New System.Drawing.Point(3, 203)
        Me.CheckboxC257.Name = "CheckboxC257"
        Me.CheckboxC257.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC257.TabIndex = 287
        Me.CheckboxC257.UseVisualStyleBackColor = True
        '
        'CheckboxC258
        '
        Me.CheckboxC258.AutoSize = True
        Me.CheckboxC258.Location = New System.Drawing.Point(23, 203)
        Me.CheckboxC258.Name = "CheckboxC258"
        Me.CheckboxC258.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC258.TabIndex = 286
        Me.CheckboxC258.UseVisualStyleBackColor = True
        '
        'CheckboxC259
        '
        Me.CheckboxC259.AutoSize = True
        Me.CheckboxC259.Location = New System.Drawing.Point(43, 203)
        Me.CheckboxC259.Name = "CheckboxC259"
        Me.CheckboxC259.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC259.TabIndex = 285
        Me.CheckboxC259.UseVisualStyleBackColor = True
        '
        'CheckboxC260
        '
        Me.CheckboxC260.AutoSize = True
        Me.CheckboxC260.Location = New System.Drawing.Point(63, 203)
        Me.CheckboxC260.Name = "CheckboxC260"
        Me.CheckboxC260.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC260.TabIndex = 284
        Me.CheckboxC260.UseVisualStyleBackColor = True
        '
        'CheckboxC261
        '
        Me.CheckboxC261.AutoSize = True
        Me.CheckboxC261.Location = New System.Drawing.Point(83, 203)
        Me.CheckboxC261.Name = "CheckboxC261"
        Me.CheckboxC261.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC261.TabIndex = 283
        Me.CheckboxC261.UseVisualStyleBackColor = True
        '
        'CheckboxC262
        '
        Me.CheckboxC262.AutoSize = True
        Me.CheckboxC262.Location = New System.Drawing.Point(103, 203)
        Me.CheckboxC262.Name = "CheckboxC262"
        Me.CheckboxC262.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC262.TabIndex = 282
        Me.CheckboxC262.UseVisualStyleBackColor = True
        '
        'CheckboxC263
        '
        Me.CheckboxC263.AutoSize = True
        Me.CheckboxC263.Location = New System.Drawing.Point(123, 203)
        Me.CheckboxC263.Name = "CheckboxC263"
        Me.CheckboxC263.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC263.TabIndex = 281
        Me.CheckboxC263.UseVisualStyleBackColor = True
        '
        'CheckboxC264
        '
        Me.CheckboxC264.AutoSize = True
        Me.CheckboxC264.Location = New System.Drawing.Point(143, 203)
        Me.CheckboxC264.Name = "CheckboxC264"
        Me.CheckboxC264.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC264.TabIndex = 280
        Me.CheckboxC264.UseVisualStyleBackColor = True
        '
        'CheckboxC265
        '
        Me.CheckboxC265.AutoSize = True
        Me.CheckboxC265.Location = New System.Drawing.Point(163, 203)
        Me.CheckboxC265.Name = "CheckboxC265"
        Me.CheckboxC265.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC265.TabIndex = 279
        Me.CheckboxC265.UseVisualStyleBackColor = True
        '
        'CheckboxC266
        '
        Me.CheckboxC266.AutoSize = True
        Me.CheckboxC266.Location = New System.Drawing.Point(183, 203)
        Me.CheckboxC266.Name = "CheckboxC266"
        Me.CheckboxC266.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC266.TabIndex = 278
        Me.CheckboxC266.UseVisualStyleBackColor = True
        '
        'CheckboxC267
        '
        Me.CheckboxC267.AutoSize = True
        Me.CheckboxC267.Location = New System.Drawing.Point(216, 203)
        Me.CheckboxC267.Name = "CheckboxC267"
        Me.CheckboxC267.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC267.TabIndex = 277
        Me.CheckboxC267.UseVisualStyleBackColor = True
        '
        'CheckboxC268
        '
        Me.CheckboxC268.AutoSize = True
        Me.CheckboxC268.Location = New System.Drawing.Point(236, 203)
        Me.CheckboxC268.Name = "CheckboxC268"
        Me.CheckboxC268.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC268.TabIndex = 276
        Me.CheckboxC268.UseVisualStyleBackColor = True
        '
        'CheckboxC269
        '
        Me.CheckboxC269.AutoSize = True
        Me.CheckboxC269.Location = New System.Drawing.Point(256, 203)
        Me.CheckboxC269.Name = "CheckboxC269"
        Me.CheckboxC269.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC269.TabIndex = 275
        Me.CheckboxC269.UseVisualStyleBackColor = True
        '
        'CheckboxC270
        '
        Me.CheckboxC270.AutoSize = True
        Me.CheckboxC270.Location = New System.Drawing.Point(276, 203)
        Me.CheckboxC270.Name = "CheckboxC270"
        Me.CheckboxC270.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC270.TabIndex = 274
        Me.CheckboxC270.UseVisualStyleBackColor = True
        '
        'CheckboxC271
        '
        Me.CheckboxC271.AutoSize = True
        Me.CheckboxC271.Location = New System.Drawing.Point(296, 203)
        Me.CheckboxC271.Name = "CheckboxC271"
        Me.CheckboxC271.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC271.TabIndex = 273
        Me.CheckboxC271.UseVisualStyleBackColor = True
        '
        'CheckboxC272
        '
        Me.CheckboxC272.AutoSize = True
        Me.CheckboxC272.Location = New System.Drawing.Point(316, 203)
        Me.CheckboxC272.Name = "CheckboxC272"
        Me.CheckboxC272.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC272.TabIndex = 272
        Me.CheckboxC272.UseVisualStyleBackColor = True
        '
        'CheckboxC273
        '
        Me.CheckboxC273.AutoSize = True
        Me.CheckboxC273.Location = New System.Drawing.Point(336, 203)
        Me.CheckboxC273.Name = "CheckboxC273"
        Me.CheckboxC273.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC273.TabIndex = 271
        Me.CheckboxC273.UseVisualStyleBackColor = True
        '
        'CheckboxC274
        '
        Me.CheckboxC274.AutoSize = True
        Me.CheckboxC274.Location = New System.Drawing.Point(356, 203)
        Me.CheckboxC274.Name = "CheckboxC274"
        Me.CheckboxC274.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC274.TabIndex = 270
        Me.CheckboxC274.UseVisualStyleBackColor = True
        '
        'CheckboxC275
        '
        Me.CheckboxC275.AutoSize = True
        Me.CheckboxC275.Location = New System.Drawing.Point(376, 203)
        Me.CheckboxC275.Name = "CheckboxC275"
        Me.CheckboxC275.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC275.TabIndex = 269
        Me.CheckboxC275.UseVisualStyleBackColor = True
        '
        'CheckboxC276
        '
        Me.CheckboxC276.AutoSize = True
        Me.CheckboxC276.Location = New System.Drawing.Point(396, 203)
        Me.CheckboxC276.Name = "CheckboxC276"
        Me.CheckboxC276.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC276.TabIndex = 268
        Me.CheckboxC276.UseVisualStyleBackColor = True
        '
        'CheckboxC277
        '
        Me.CheckboxC277.AutoSize = True
        Me.CheckboxC277.Location = New System.Drawing.Point(426, 203)
        Me.CheckboxC277.Name = "CheckboxC277"
        Me.CheckboxC277.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC277.TabIndex = 267
        Me.CheckboxC277.UseVisualStyleBackColor = True
        '
        'CheckboxC278
        '
        Me.CheckboxC278.AutoSize = True
        Me.CheckboxC278.Location = New System.Drawing.Point(446, 203)
        Me.CheckboxC278.Name = "CheckboxC278"
        Me.CheckboxC278.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC278.TabIndex = 266
        Me.CheckboxC278.UseVisualStyleBackColor = True
        '
        'CheckboxC279
        '
        Me.CheckboxC279.AutoSize = True
        Me.CheckboxC279.Location = New System.Drawing.Point(466, 203)
        Me.CheckboxC279.Name = "CheckboxC279"
        Me.CheckboxC279.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC279.TabIndex = 265
        Me.CheckboxC279.UseVisualStyleBackColor = True
        '
        'CheckboxC280
        '
        Me.CheckboxC280.AutoSize = True
        Me.CheckboxC280.Location = New System.Drawing.Point(486, 203)
        Me.CheckboxC280.Name = "CheckboxC280"
        Me.CheckboxC280.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC280.TabIndex = 264
        Me.CheckboxC280.UseVisualStyleBackColor = True
        '
        'CheckboxC281
        '
        Me.CheckboxC281.AutoSize = True
        Me.CheckboxC281.Location = New System.Drawing.Point(506, 203)
        Me.CheckboxC281.Name = "CheckboxC281"
        Me.CheckboxC281.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC281.TabIndex = 263
        Me.CheckboxC281.UseVisualStyleBackColor = True
        '
        'CheckboxC282
        '
        Me.CheckboxC282.AutoSize = True
        Me.CheckboxC282.Location = New System.Drawing.Point(526, 203)
        Me.CheckboxC282.Name = "CheckboxC282"
        Me.CheckboxC282.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC282.TabIndex = 262
        Me.CheckboxC282.UseVisualStyleBackColor = True
        '
        'CheckboxC283
        '
        Me.CheckboxC283.AutoSize = True
        Me.CheckboxC283.Location = New System.Drawing.Point(546, 203)
        Me.CheckboxC283.Name = "CheckboxC283"
        Me.CheckboxC283.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC283.TabIndex = 261
        Me.CheckboxC283.UseVisualStyleBackColor = True
        '
        'CheckboxC284
        '
        Me.CheckboxC284.AutoSize = True
        Me.CheckboxC284.Location = New System.Drawing.Point(566, 203)
        Me.CheckboxC284.Name = "CheckboxC284"
        Me.CheckboxC284.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC284.TabIndex = 260
        Me.CheckboxC284.UseVisualStyleBackColor = True
        '
        'CheckboxC285
        '
        Me.CheckboxC285.AutoSize = True
        Me.CheckboxC285.Location = New System.Drawing.Point(586, 203)
        Me.CheckboxC285.Name = "CheckboxC285"
        Me.CheckboxC285.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC285.TabIndex = 259
        Me.CheckboxC285.UseVisualStyleBackColor = True
        '
        'CheckboxC286
        '
        Me.CheckboxC286.AutoSize = True
        Me.CheckboxC286.Location = New System.Drawing.Point(606, 203)
        Me.CheckboxC286.Name = "CheckboxC286"
        Me.CheckboxC286.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC286.TabIndex = 258
        Me.CheckboxC286.UseVisualStyleBackColor = True
        '
        'CheckboxC287
        '
        Me.CheckboxC287.AutoSize = True
        Me.CheckboxC287.Location = New System.Drawing.Point(629, 203)
        Me.CheckboxC287.Name = "CheckboxC287"
        Me.CheckboxC287.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC287.TabIndex = 257
        Me.CheckboxC287.UseVisualStyleBackColor = True
        '
        'CheckboxC288
        '
        Me.CheckboxC288.AutoSize = True
        Me.CheckboxC288.Location = New System.Drawing.Point(649, 203)
        Me.CheckboxC288.Name = "CheckboxC288"
        Me.CheckboxC288.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC288.TabIndex = 256
        Me.CheckboxC288.UseVisualStyleBackColor = True
        '
        'CheckboxC225
        '
        Me.CheckboxC225.AutoSize = True
        Me.CheckboxC225.Location = New System.Drawing.Point(3, 234)
        Me.CheckboxC225.Name = "CheckboxC225"
        Me.CheckboxC225.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC225.TabIndex = 255
        Me.CheckboxC225.UseVisualStyleBackColor = True
        '
        'CheckboxC226
        '
        Me.CheckboxC226.AutoSize = True
        Me.CheckboxC226.Location = New System.Drawing.Point(23, 234)
        Me.CheckboxC226.Name = "CheckboxC226"
        Me.CheckboxC226.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC226.TabIndex = 254
        Me.CheckboxC226.UseVisualStyleBackColor = True
        '
        'CheckboxC227
        '
        Me.CheckboxC227.AutoSize = True
        Me.CheckboxC227.Location = New System.Drawing.Point(43, 234)
        Me.CheckboxC227.Name = "CheckboxC227"
        Me.CheckboxC227.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC227.TabIndex = 253
        Me.CheckboxC227.UseVisualStyleBackColor = True
        '
        'CheckboxC228
        '
        Me.CheckboxC228.AutoSize = True
        Me.CheckboxC228.Location = New System.Drawing.Point(63, 234)
        Me.CheckboxC228.Name = "CheckboxC228"
        Me.CheckboxC228.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC228.TabIndex = 252
        Me.CheckboxC228.UseVisualStyleBackColor = True
        '
        'CheckboxC229
        '
        Me.CheckboxC229.AutoSize = True
        Me.CheckboxC229.Location = New System.Drawing.Point(83, 234)
        Me.CheckboxC229.Name = "CheckboxC229"
        Me.CheckboxC229.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC229.TabIndex = 251
        Me.CheckboxC229.UseVisualStyleBackColor = True
        '
        'CheckboxC230
        '
        Me.CheckboxC230.AutoSize = True
        Me.CheckboxC230.Location = New System.Drawing.Point(103, 234)
        Me.CheckboxC230.Name = "CheckboxC230"
        Me.CheckboxC230.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC230.TabIndex = 250
        Me.CheckboxC230.UseVisualStyleBackColor = True
        '
        'CheckboxC231
        '
        Me.CheckboxC231.AutoSize = True
        Me.CheckboxC231.Location = New System.Drawing.Point(123, 234)
        Me.CheckboxC231.Name = "CheckboxC231"
        Me.CheckboxC231.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC231.TabIndex = 249
        Me.CheckboxC231.UseVisualStyleBackColor = True
        '
        'CheckboxC232
        '
        Me.CheckboxC232.AutoSize = True
        Me.CheckboxC232.Location = New System.Drawing.Point(143, 234)
        Me.CheckboxC232.Name = "CheckboxC232"
        Me.CheckboxC232.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC232.TabIndex = 248
        Me.CheckboxC232.UseVisualStyleBackColor = True
        '
        'CheckboxC233
        '
        Me.CheckboxC233.AutoSize = True
        Me.CheckboxC233.Location = New System.Drawing.Point(163, 234)
        Me.CheckboxC233.Name = "CheckboxC233"
        Me.CheckboxC233.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC233.TabIndex = 247
        Me.CheckboxC233.UseVisualStyleBackColor = True
        '
        'CheckboxC234
        '
        Me.CheckboxC234.AutoSize = True
        Me.CheckboxC234.Location = New System.Drawing.Point(183, 234)
        Me.CheckboxC234.Name = "CheckboxC234"
        Me.CheckboxC234.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC234.TabIndex = 246
        Me.CheckboxC234.UseVisualStyleBackColor = True
        '
        'CheckboxC235
        '
        Me.CheckboxC235.AutoSize = True
        Me.CheckboxC235.Location = New System.Drawing.Point(216, 234)
        Me.CheckboxC235.Name = "CheckboxC235"
        Me.CheckboxC235.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC235.TabIndex = 245
        Me.CheckboxC235.UseVisualStyleBackColor = True
        '
        'CheckboxC236
        '
        Me.CheckboxC236.AutoSize = True
        Me.CheckboxC236.Location = New System.Drawing.Point(236, 234)
        Me.CheckboxC236.Name = "CheckboxC236"
        Me.CheckboxC236.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC236.TabIndex = 244
        Me.CheckboxC236.UseVisualStyleBackColor = True
        '
        'CheckboxC237
        '
        Me.CheckboxC237.AutoSize = True
        Me.CheckboxC237.Location = New System.Drawing.Point(256, 234)
        Me.CheckboxC237.Name = "CheckboxC237"
        Me.CheckboxC237.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC237.TabIndex = 243
        Me.CheckboxC237.UseVisualStyleBackColor = True
        '
        'CheckboxC238
        '
        Me.CheckboxC238.AutoSize = True
        Me.CheckboxC238.Location = New System.Drawing.Point(276, 234)
        Me.CheckboxC238.Name = "CheckboxC238"
        Me.CheckboxC238.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC238.TabIndex = 242
        Me.CheckboxC238.UseVisualStyleBackColor = True
        '
        'CheckboxC239
        '
        Me.CheckboxC239.AutoSize = True
    End Sub

End Class
