Partial Class Form35
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.CheckboxC73.Location = New System.Drawing.Point(163, 426)
        Me.CheckboxC73.Name = "CheckboxC73"
        Me.CheckboxC73.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC73.TabIndex = 87
        Me.CheckboxC73.UseVisualStyleBackColor = True
        '
        'CheckboxC74
        '
        Me.CheckboxC74.AutoSize = True
        Me.CheckboxC74.Location = New System.Drawing.Point(183, 426)
        Me.CheckboxC74.Name = "CheckboxC74"
        Me.CheckboxC74.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC74.TabIndex = 86
        Me.CheckboxC74.UseVisualStyleBackColor = True
        '
        'CheckboxC75
        '
        Me.CheckboxC75.AutoSize = True
        Me.CheckboxC75.Location = New System.Drawing.Point(3, 465)
        Me.CheckboxC75.Name = "CheckboxC75"
        Me.CheckboxC75.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC75.TabIndex = 85
        Me.CheckboxC75.UseVisualStyleBackColor = True
        '
        'CheckboxC76
        '
        Me.CheckboxC76.AutoSize = True
        Me.CheckboxC76.Location = New System.Drawing.Point(23, 465)
        Me.CheckboxC76.Name = "CheckboxC76"
        Me.CheckboxC76.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC76.TabIndex = 84
        Me.CheckboxC76.UseVisualStyleBackColor = True
        '
        'CheckboxC77
        '
        Me.CheckboxC77.AutoSize = True
        Me.CheckboxC77.Location = New System.Drawing.Point(43, 465)
        Me.CheckboxC77.Name = "CheckboxC77"
        Me.CheckboxC77.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC77.TabIndex = 83
        Me.CheckboxC77.UseVisualStyleBackColor = True
        '
        'CheckboxC78
        '
        Me.CheckboxC78.AutoSize = True
        Me.CheckboxC78.Location = New System.Drawing.Point(63, 465)
        Me.CheckboxC78.Name = "CheckboxC78"
        Me.CheckboxC78.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC78.TabIndex = 82
        Me.CheckboxC78.UseVisualStyleBackColor = True
        '
        'CheckboxC79
        '
        Me.CheckboxC79.AutoSize = True
        Me.CheckboxC79.Location = New System.Drawing.Point(83, 465)
        Me.CheckboxC79.Name = "CheckboxC79"
        Me.CheckboxC79.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC79.TabIndex = 81
        Me.CheckboxC79.UseVisualStyleBackColor = True
        '
        'CheckboxC80
        '
        Me.CheckboxC80.AutoSize = True
        Me.CheckboxC80.Location = New System.Drawing.Point(103, 465)
        Me.CheckboxC80.Name = "CheckboxC80"
        Me.CheckboxC80.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC80.TabIndex = 80
        Me.CheckboxC80.UseVisualStyleBackColor = True
        '
        'CheckboxC81
        '
        Me.CheckboxC81.AutoSize = True
        Me.CheckboxC81.Location = New System.Drawing.Point(123, 465)
        Me.CheckboxC81.Name = "CheckboxC81"
        Me.CheckboxC81.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC81.TabIndex = 79
        Me.CheckboxC81.UseVisualStyleBackColor = True
        '
        'CheckboxC82
        '
        Me.CheckboxC82.AutoSize = True
        Me.CheckboxC82.Location = New System.Drawing.Point(143, 465)
        Me.CheckboxC82.Name = "CheckboxC82"
        Me.CheckboxC82.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC82.TabIndex = 78
        Me.CheckboxC82.UseVisualStyleBackColor = True
        '
        'CheckboxC83
        '
        Me.CheckboxC83.AutoSize = True
        Me.CheckboxC83.Location = New System.Drawing.Point(162, 465)
        Me.CheckboxC83.Name = "CheckboxC83"
        Me.CheckboxC83.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC83.TabIndex = 77
        Me.CheckboxC83.UseVisualStyleBackColor = True
        '
        'CheckboxC84
        '
        Me.CheckboxC84.AutoSize = True
        Me.CheckboxC84.Location = New System.Drawing.Point(182, 465)
        Me.CheckboxC84.Name = "CheckboxC84"
        Me.CheckboxC84.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC84.TabIndex = 76
        Me.CheckboxC84.UseVisualStyleBackColor = True
        '
        'CheckboxC85
        '
        Me.CheckboxC85.AutoSize = True
        Me.CheckboxC85.Location = New System.Drawing.Point(202, 465)
        Me.CheckboxC85.Name = "CheckboxC85"
        Me.CheckboxC85.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC85.TabIndex = 75
        Me.CheckboxC85.UseVisualStyleBackColor = True
        '
        'CheckboxC86
        '
        Me.CheckboxC86.AutoSize = True
        Me.CheckboxC86.Location = New System.Drawing.Point(363, 426)
        Me.CheckboxC86.Name = "CheckboxC86"
        Me.CheckboxC86.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC86.TabIndex = 74
        Me.CheckboxC86.UseVisualStyleBackColor = True
        '
        'CheckboxC87
        '
        Me.CheckboxC87.AutoSize = True
        Me.CheckboxC87.Location = New System.Drawing.Point(383, 426)
        Me.CheckboxC87.Name = "CheckboxC87"
        Me.CheckboxC87.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC87.TabIndex = 73
        Me.CheckboxC87.UseVisualStyleBackColor = True
        '
        'CheckboxC88
        '
        Me.CheckboxC88.AutoSize = True
        Me.CheckboxC88.Location = New System.Drawing.Point(403, 426)
        Me.CheckboxC88.Name = "CheckboxC88"
        Me.CheckboxC88.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC88.TabIndex = 72
        Me.CheckboxC88.UseVisualStyleBackColor = True
        '
        'CheckboxC89
        '
        Me.CheckboxC89.AutoSize = True
        Me.CheckboxC89.Location = New System.Drawing.Point(423, 426)
        Me.CheckboxC89.Name = "CheckboxC89"
        Me.CheckboxC89.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC89.TabIndex = 71
        Me.CheckboxC89.UseVisualStyleBackColor = True
        '
        'CheckboxC90
        '
        Me.CheckboxC90.AutoSize = True
        Me.CheckboxC90.Location = New System.Drawing.Point(443, 426)
        Me.CheckboxC90.Name = "CheckboxC90"
        Me.CheckboxC90.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC90.TabIndex = 70
        Me.CheckboxC90.UseVisualStyleBackColor = True
        '
        'CheckboxC91
        '
        Me.CheckboxC91.AutoSize = True
        Me.CheckboxC91.Location = New System.Drawing.Point(463, 426)
        Me.CheckboxC91.Name = "CheckboxC91"
        Me.CheckboxC91.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC91.TabIndex = 69
        Me.CheckboxC91.UseVisualStyleBackColor = True
        '
        'CheckboxC92
        '
        Me.CheckboxC92.AutoSize = True
        Me.CheckboxC92.Location = New System.Drawing.Point(483, 426)
        Me.CheckboxC92.Name = "CheckboxC92"
        Me.CheckboxC92.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC92.TabIndex = 68
        Me.CheckboxC92.UseVisualStyleBackColor = True
        '
        'CheckboxC93
        '
        Me.CheckboxC93.AutoSize = True
        Me.CheckboxC93.Location = New System.Drawing.Point(503, 426)
        Me.CheckboxC93.Name = "CheckboxC93"
        Me.CheckboxC93.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC93.TabIndex = 67
        Me.CheckboxC93.UseVisualStyleBackColor = True
        '
        'CheckboxC94
        '
        Me.CheckboxC94.AutoSize = True
        Me.CheckboxC94.Location = New System.Drawing.Point(522, 426)
        Me.CheckboxC94.Name = "CheckboxC94"
        Me.CheckboxC94.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC94.TabIndex = 66
        Me.CheckboxC94.UseVisualStyleBackColor = True
        '
        'CheckboxC95
        '
        Me.CheckboxC95.AutoSize = True
        Me.CheckboxC95.Location = New System.Drawing.Point(542, 426)
        Me.CheckboxC95.Name = "CheckboxC95"
        Me.CheckboxC95.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC95.TabIndex = 65
        Me.CheckboxC95.UseVisualStyleBackColor = True
        '
        'CheckboxC96
        '
        Me.CheckboxC96.AutoSize = True
        Me.CheckboxC96.Location = New System.Drawing.Point(562, 426)
        Me.CheckboxC96.Name = "CheckboxC96"
        Me.CheckboxC96.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC96.TabIndex = 64
        Me.CheckboxC96.UseVisualStyleBackColor = True
        '
        'CheckboxC33
        '
        Me.CheckboxC33.AutoSize = True
        Me.CheckboxC33.Location = New System.Drawing.Point(3, 507)
        Me.CheckboxC33.Name = "CheckboxC33"
        Me.CheckboxC33.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC33.TabIndex = 63
        Me.CheckboxC33.UseVisualStyleBackColor = True
        '
        'CheckboxC34
        '
        Me.CheckboxC34.AutoSize = True
        Me.CheckboxC34.Location = New System.Drawing.Point(23, 507)
        Me.CheckboxC34.Name = "CheckboxC34"
        Me.CheckboxC34.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC34.TabIndex = 62
        Me.CheckboxC34.UseVisualStyleBackColor = True
        '
        'CheckboxC35
        '
        Me.CheckboxC35.AutoSize = True
        Me.CheckboxC35.Location = New System.Drawing.Point(43, 507)
        Me.CheckboxC35.Name = "CheckboxC35"
        Me.CheckboxC35.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC35.TabIndex = 61
        Me.CheckboxC35.UseVisualStyleBackColor = True
        '
        'CheckboxC36
        '
        Me.CheckboxC36.AutoSize = True
        Me.CheckboxC36.Location = New System.Drawing.Point(63, 507)
        Me.CheckboxC36.Name = "CheckboxC36"
        Me.CheckboxC36.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC36.TabIndex = 60
        Me.CheckboxC36.UseVisualStyleBackColor = True
        '
        'CheckboxC37
        '
        Me.CheckboxC37.AutoSize = True
        Me.CheckboxC37.Location = New System.Drawing.Point(83, 507)
        Me.CheckboxC37.Name = "CheckboxC37"
        Me.CheckboxC37.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC37.TabIndex = 59
        Me.CheckboxC37.UseVisualStyleBackColor = True
        '
        'CheckboxC38
        '
        Me.CheckboxC38.AutoSize = True
        Me.CheckboxC38.Location = New System.Drawing.Point(103, 507)
        Me.CheckboxC38.Name = "CheckboxC38"
        Me.CheckboxC38.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC38.TabIndex = 58
        Me.CheckboxC38.UseVisualStyleBackColor = True
        '
        'CheckboxC39
        '
        Me.CheckboxC39.AutoSize = True
        Me.CheckboxC39.Location = New System.Drawing.Point(123, 507)
        Me.CheckboxC39.Name = "CheckboxC39"
        Me.CheckboxC39.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC39.TabIndex = 57
        Me.CheckboxC39.UseVisualStyleBackColor = True
        '
        'CheckboxC40
        '
        Me.CheckboxC40.AutoSize = True
        Me.CheckboxC40.Location = New System.Drawing.Point(143, 507)
        Me.CheckboxC40.Name = "CheckboxC40"
        Me.CheckboxC40.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC40.TabIndex = 56
        Me.CheckboxC40.UseVisualStyleBackColor = True
        '
        'CheckboxC41
        '
        Me.CheckboxC41.AutoSize = True
        Me.CheckboxC41.Location = New System.Drawing.Point(163, 507)
        Me.CheckboxC41.Name = "CheckboxC41"
        Me.CheckboxC41.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC41.TabIndex = 55
        Me.CheckboxC41.UseVisualStyleBackColor = True
        '
        'CheckboxC42
        '
        Me.CheckboxC42.AutoSize = True
        Me.CheckboxC42.Location = New System.Drawing.Point(183, 507)
        Me.CheckboxC42.Name = "CheckboxC42"
        Me.CheckboxC42.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC42.TabIndex = 54
        Me.CheckboxC42.UseVisualStyleBackColor = True
        '
        'CheckboxC43
        '
        Me.CheckboxC43.AutoSize = True
        Me.CheckboxC43.Location = New System.Drawing.Point(203, 507)
        Me.CheckboxC43.Name = "CheckboxC43"
        Me.CheckboxC43.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC43.TabIndex = 53
        Me.CheckboxC43.UseVisualStyleBackColor = True
        '
        'CheckboxC44
        '
        Me.CheckboxC44.AutoSize = True
        Me.CheckboxC44.Location = New System.Drawing.Point(223, 507)
        Me.CheckboxC44.Name = "CheckboxC44"
        Me.CheckboxC44.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC44.TabIndex = 52
        Me.CheckboxC44.UseVisualStyleBackColor = True
        '
        'CheckboxC45
        '
        Me.CheckboxC45.AutoSize = True
        Me.CheckboxC45.Location = New System.Drawing.Point(243, 507)
        Me.CheckboxC45.Name = "CheckboxC45"
        Me.CheckboxC45.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC45.TabIndex = 51
        Me.CheckboxC45.UseVisualStyleBackColor = True
        '
        'CheckboxC46
        '
        Me.CheckboxC46.AutoSize = True
        Me.CheckboxC46.Location = New System.Drawing.Point(263, 507)
        Me.CheckboxC46.Name = "CheckboxC46"
        Me.CheckboxC46.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC46.TabIndex = 50
        Me.CheckboxC46.UseVisualStyleBackColor = True
        '
        'CheckboxC47
        '
        Me.CheckboxC47.AutoSize = True
        Me.CheckboxC47.Location = New System.Drawing.Point(283, 507)
        Me.CheckboxC47.Name = "CheckboxC47"
        Me.CheckboxC47.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC47.TabIndex = 49
        Me.CheckboxC47.UseVisualStyleBackColor = True
        '
        'CheckboxC48
        '
        Me.CheckboxC48.AutoSize = True
        Me.CheckboxC48.Location = New System.Drawing.Point(303, 507)
        Me.CheckboxC48.Name = "CheckboxC48"
        Me.CheckboxC48.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC48.TabIndex = 48
        Me.CheckboxC48.UseVisualStyleBackColor = True
        '
        'CheckboxC49
        '
        Me.CheckboxC49.AutoSize = True
        Me.CheckboxC49.Location = New System.Drawing.Point(323, 507)
        Me.CheckboxC49.Name = "CheckboxC49"
        Me.CheckboxC49.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC49.TabIndex = 47
        Me.CheckboxC49.UseVisualStyleBackColor = True
        '
        'CheckboxC50
        '
        Me.CheckboxC50.AutoSize = True
        Me.CheckboxC50.Location = New System.Drawing.Point(343, 507)
        Me.CheckboxC50.Name = "CheckboxC50"
        Me.CheckboxC50.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC50.TabIndex = 46
        Me.CheckboxC50.UseVisualStyleBackColor = True
        '
        'CheckboxC51
        '
        Me.CheckboxC51.AutoSize = True
        Me.CheckboxC51.Location = New System.Drawing.Point(363, 507)
        Me.CheckboxC51.Name = "CheckboxC51"
        Me.CheckboxC51.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC51.TabIndex = 45
        Me.CheckboxC51.UseVisualStyleBackColor = True
        '
        'CheckboxC52
        '
        Me.CheckboxC52.AutoSize = True
        Me.CheckboxC52.Location = New System.Drawing.Point(383, 507)
        Me.CheckboxC52.Name = "CheckboxC52"
        Me.CheckboxC52.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC52.TabIndex = 44
        Me.CheckboxC52.UseVisualStyleBackColor = True
        '
        'CheckboxC53
        '
        Me.CheckboxC53.AutoSize = True
        Me.CheckboxC53.Location = New System.Drawing.Point(403, 507)
        Me.CheckboxC53.Name = "CheckboxC53"
        Me.CheckboxC53.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC53.TabIndex = 43
        Me.CheckboxC53.UseVisualStyleBackColor = True
        '
        'CheckboxC54
        '
        Me.CheckboxC54.AutoSize = True
        Me.CheckboxC54.Location = New System.Drawing.Point(423, 507)
        Me.CheckboxC54.Name = "CheckboxC54"
        Me.CheckboxC54.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC54.TabIndex = 42
        Me.CheckboxC54.UseVisualStyleBackColor = True
        '
        'CheckboxC55
        '
        Me.CheckboxC55.AutoSize = True
        Me.CheckboxC55.Location = New System.Drawing.Point(443, 507)
        Me.CheckboxC55.Name = "CheckboxC55"
        Me.CheckboxC55.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC55.TabIndex = 41
        Me.CheckboxC55.UseVisualStyleBackColor = True
        '
        'CheckboxC56
        '
        Me.CheckboxC56.AutoSize = True
        Me.CheckboxC56.Location = New System.Drawing.Point(463, 507)
        Me.CheckboxC56.Name = "CheckboxC56"
        Me.CheckboxC56.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC56.TabIndex = 40
        Me.CheckboxC56.UseVisualStyleBackColor = True
        '
        'CheckboxC57
        '
        Me.CheckboxC57.AutoSize = True
        Me.CheckboxC57.Location = New System.Drawing.Point(483, 507)
        Me.CheckboxC57.Name = "CheckboxC57"
        Me.CheckboxC57.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC57.TabIndex = 39
        Me.CheckboxC57.UseVisualStyleBackColor = True
        '
        'CheckboxC58
        '
        Me.CheckboxC58.AutoSize = True
        Me.CheckboxC58.Location = New System.Drawing.Point(503, 507)
        Me.CheckboxC58.Name = "CheckboxC58"
        Me.CheckboxC58.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC58.TabIndex = 38
        Me.CheckboxC58.UseVisualStyleBackColor = True
        '
        'CheckboxC59
        '
        Me.CheckboxC59.AutoSize = True
        Me.CheckboxC59.Location = New System.Drawing.Point(523, 507)
        Me.CheckboxC59.Name = "CheckboxC59"
        Me.CheckboxC59.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC59.TabIndex = 37
        Me.CheckboxC59.UseVisualStyleBackColor = True
        '
        'CheckboxC60
        '
        Me.CheckboxC60.AutoSize = True
        Me.CheckboxC60.Location = New System.Drawing.Point(543, 507)
        Me.CheckboxC60.Name = "CheckboxC60"
        Me.CheckboxC60.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC60.TabIndex = 36
        Me.CheckboxC60.UseVisualStyleBackColor = True
        '
        'CheckboxC61
        '
        Me.CheckboxC61.AutoSize = True
        Me.CheckboxC61.Location = New System.Drawing.Point(563, 507)
        Me.CheckboxC61.Name = "CheckboxC61"
        Me.CheckboxC61.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC61.TabIndex = 35
        Me.CheckboxC61.UseVisualStyleBackColor = True
        '
        'CheckboxC62
        '
        Me.CheckboxC62.AutoSize = True
        Me.CheckboxC62.Location = New System.Drawing.Point(583, 507)
        Me.CheckboxC62.Name = "CheckboxC62"
        Me.CheckboxC62.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC62.TabIndex = 34
        Me.CheckboxC62.UseVisualStyleBackColor = True
        '
        'CheckboxC63
        '
        Me.CheckboxC63.AutoSize = True
        Me.CheckboxC63.Location = New System.Drawing.Point(603, 507)
        Me.CheckboxC63.Name = "CheckboxC63"
        Me.CheckboxC63.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC63.TabIndex = 33
        Me.CheckboxC63.UseVisualStyleBackColor = True
        '
        'CheckboxC64
        '
        Me.CheckboxC64.AutoSize = True
        Me.CheckboxC64.Location = New System.Drawing.Point(647, 507)
        Me.CheckboxC64.Name = "CheckboxC64"
        Me.CheckboxC64.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC64.TabIndex = 32
        Me.CheckboxC64.UseVisualStyleBackColor = True
        '
        'CheckboxC32
        '
        Me.CheckboxC32.AutoSize = True
        Me.CheckboxC32.Location = New System.Drawing.Point(3, 543)
        Me.CheckboxC32.Name = "CheckboxC32"
        Me.CheckboxC32.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC32.TabIndex = 31
        Me.CheckboxC32.UseVisualStyleBackColor = True
        '
        'CheckboxC31
        '
        Me.CheckboxC31.AutoSize = True
        Me.CheckboxC31.Location = New System.Drawing.Point(23, 543)
        Me.CheckboxC31.Name = "CheckboxC31"
        Me.CheckboxC31.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC31.TabIndex = 30
        Me.CheckboxC31.UseVisualStyleBackColor = True
        '
        'CheckboxC30
        '
        Me.CheckboxC30.AutoSize = True
        Me.CheckboxC30.Location = New System.Drawing.Point(43, 543)
        Me.CheckboxC30.Name = "CheckboxC30"
        Me.CheckboxC30.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC30.TabIndex = 29
        Me.CheckboxC30.UseVisualStyleBackColor = True
        '
        'CheckboxC29
        '
        Me.CheckboxC29.AutoSize = True
        Me.CheckboxC29.Location = New System.Drawing.Point(63, 543)
        Me.CheckboxC29.Name = "CheckboxC29"
        Me.CheckboxC29.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC29.TabIndex = 28
        Me.CheckboxC29.UseVisualStyleBackColor = True
        '
        'CheckboxC28
        '
        Me.CheckboxC28.AutoSize = True
        Me.CheckboxC28.Location = New System.Drawing.Point(83, 543)
        Me.CheckboxC28.Name = "CheckboxC28"
        Me.CheckboxC28.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC28.TabIndex = 27
        Me.CheckboxC28.UseVisualStyleBackColor = True
        '
        'CheckboxC27
        '
        Me.CheckboxC27.AutoSize = True
        Me.CheckboxC27.Location = New System.Drawing.Point(103, 543)
        Me.CheckboxC27.Name = "CheckboxC27"
        Me.CheckboxC27.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC27.TabIndex = 26
        Me.CheckboxC27.UseVisualStyleBackColor = True
        '
        'CheckboxC26
        '
        Me.CheckboxC26.AutoSize = True
        Me.CheckboxC26.Location = New System.Drawing.Point(123, 543)
        Me.CheckboxC26.Name = "CheckboxC26"
        Me.CheckboxC26.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC26.TabIndex = 25
        Me.CheckboxC26.UseVisualStyleBackColor = True
        '
        'CheckboxC25
        '
        Me.CheckboxC25.AutoSize = True
        Me.CheckboxC25.Location = New System.Drawing.Point(143, 543)
        Me.CheckboxC25.Name = "CheckboxC25"
        Me.CheckboxC25.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC25.TabIndex = 24
        Me.CheckboxC25.UseVisualStyleBackColor = True
        '
        'CheckboxC24
        '
        Me.CheckboxC24.AutoSize = True
        Me.CheckboxC24.Location = New System.Drawing.Point(163, 543)
        Me.CheckboxC24.Name = "CheckboxC24"
        Me.CheckboxC24.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC24.TabIndex = 23
        Me.CheckboxC24.UseVisualStyleBackColor = True
        '
        'CheckboxC23
        '
        Me.CheckboxC23.AutoSize = True
        Me.CheckboxC23.Location = New System.Drawing.Point(183, 543)
        Me.CheckboxC23.Name = "CheckboxC23"
        Me.CheckboxC23.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC23.TabIndex = 22
        Me.CheckboxC23.UseVisualStyleBackColor = True
        '
        'CheckboxC22
        '
        Me.CheckboxC22.AutoSize = True
        Me.CheckboxC22.Location = New System.Drawing.Point(203, 543)
        Me.CheckboxC22.Name = "CheckboxC22"
        Me.CheckboxC22.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC22.TabIndex = 21
        Me.CheckboxC22.UseVisualStyleBackColor = True
        '
        'CheckboxC21
        '
        Me.CheckboxC21.AutoSize = True
        Me.CheckboxC21.Location = New System.Drawing.Point(223, 543)
        Me.CheckboxC21.Name = "CheckboxC21"
        Me.CheckboxC21.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC21.TabIndex = 20
        Me.CheckboxC21.UseVisualStyleBackColor = True
        '
        'CheckboxC20
        '
        Me.CheckboxC20.AutoSize = True
        Me.CheckboxC20.Location = New System.Drawing.Point(243, 543)
        Me.CheckboxC20.Name = "CheckboxC20"
        Me.CheckboxC20.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC20.TabIndex = 19
        Me.CheckboxC20.UseVisualStyleBackColor = True
        '
        'CheckboxC19
        '
        Me.CheckboxC19.AutoSize = True
        Me.CheckboxC19.Location = New System.Drawing.Point(263, 543)
        Me.CheckboxC19.Name = "CheckboxC19"
        Me.CheckboxC19.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC19.TabIndex = 18
        Me.CheckboxC19.UseVisualStyleBackColor = True
        '
        'CheckboxC18
        '
        Me.CheckboxC18.AutoSize = True
        Me.CheckboxC18.Location = New System.Drawing.Point(283, 543)
        Me.CheckboxC18.Name = "CheckboxC18"
        Me.CheckboxC18.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC18.TabIndex = 17
        Me.CheckboxC18.UseVisualStyleBackColor = True
        '
        'CheckboxC17
        '
        Me.CheckboxC17.AutoSize = True
        Me.CheckboxC17.Location = New System.Drawing.Point(303, 543)
        Me.CheckboxC17.Name = "CheckboxC17"
        Me.CheckboxC17.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC17.TabIndex = 16
        Me.CheckboxC17.UseVisualStyleBackColor = True
        '
        'CheckboxC16
        '
        Me.CheckboxC16.AutoSize = True
        Me.CheckboxC16.Location = New System.Drawing.Point(323, 543)
        Me.CheckboxC16.Name = "CheckboxC16"
        Me.CheckboxC16.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC16.TabIndex = 15
        Me.CheckboxC16.UseVisualStyleBackColor = True
        '
        'CheckboxC15
        '
        Me.CheckboxC15.AutoSize = True
        Me.CheckboxC15.Location = New System.Drawing.Point(343, 524)
        Me.CheckboxC15.Name = "CheckboxC15"
        Me.CheckboxC15.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC15.TabIndex = 14
        Me.CheckboxC15.UseVisualStyleBackColor = True
        Me.CheckboxC15.Visible = False
        '
        'CheckboxC14
        '
        Me.CheckboxC14.AutoSize = True
        Me.CheckboxC14.Location = New System.Drawing.Point(359, 524)
        Me.CheckboxC14.Name = "CheckboxC14"
        Me.CheckboxC14.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC14.TabIndex = 13
        Me.CheckboxC14.UseVisualStyleBackColor = True
        Me.CheckboxC14.Visible = False
        '
        'CheckboxC13
        '
        Me.CheckboxC13.AutoSize = True
        Me.CheckboxC13.Location = New System.Drawing.Point(374, 524)
        Me.CheckboxC13.Name = "CheckboxC13"
        Me.CheckboxC13.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC13.TabIndex = 12
        Me.CheckboxC13.UseVisualStyleBackColor = True
        Me.CheckboxC13.Visible = False
        '
        'CheckboxC12
        '
        Me.CheckboxC12.AutoSize = True
        Me.CheckboxC12.Location = New System.Drawing.Point(387, 524)
        Me.CheckboxC12.Name = "CheckboxC12"
        Me.CheckboxC12.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC12.TabIndex = 11
        Me.CheckboxC12.UseVisualStyleBackColor = True
        Me.CheckboxC12.Visible = False
        '
        'CheckboxC11
        '
        Me.CheckboxC11.AutoSize = True
        Me.CheckboxC11.Location = New System.Drawing.Point(408, 544)
        Me.CheckboxC11.Name = "CheckboxC11"
        Me.CheckboxC11.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC11.TabIndex = 10
        Me.CheckboxC11.UseVisualStyleBackColor = True
        Me.CheckboxC11.Visible = False
        '
        'CheckboxC10
        '
        Me.CheckboxC10.AutoSize = True
        Me.CheckboxC10.Location = New System.Drawing.Point(421, 544)
        Me.CheckboxC10.Name = "CheckboxC10"
        Me.CheckboxC10.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC10.TabIndex = 9
        Me.CheckboxC10.UseVisualStyleBackColor = True
        Me.CheckboxC10.Visible = False
        '
        'CheckboxC9
        '
        Me.CheckboxC9.AutoSize = True
        Me.CheckboxC9.Location = New System.Drawing.Point(443, 543)
        Me.CheckboxC9.Name = "CheckboxC9"
        Me.CheckboxC9.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC9.TabIndex = 8
        Me.CheckboxC9.UseVisualStyleBackColor = True
        '
        'CheckboxC8
        '
        Me.CheckboxC8.AutoSize = True
        Me.CheckboxC8.Location = New System.Drawing.Point(483, 543)
        Me.CheckboxC8.Name = "CheckboxC8"
        Me.CheckboxC8.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC8.TabIndex = 7
        Me.CheckboxC8.UseVisualStyleBackColor = True
        Me.CheckboxC8.Visible = False
        '
        'CheckboxC7
        '
        Me.CheckboxC7.AutoSize = True
        Me.CheckboxC7.Location = New System.Drawing.Point(503, 543)
        Me.CheckboxC7.Name = "CheckboxC7"
        Me.CheckboxC7.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC7.TabIndex = 6
        Me.CheckboxC7.UseVisualStyleBackColor = True
        Me.CheckboxC7.Visible = False
        '
        'CheckboxC6
        '
        Me.CheckboxC6.AutoSize = True
        Me.CheckboxC6.Location = New System.Drawing.Point(523, 543)
        Me.CheckboxC6.Name = "CheckboxC6"
        Me.CheckboxC6.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC6.TabIndex = 5
        Me.CheckboxC6.UseVisualStyleBackColor = True
        Me.CheckboxC6.Visible = False
        '
        'CheckboxC5
        '
        Me.CheckboxC5.AutoSize = True
        Me.CheckboxC5.Location = New System.Drawing.Point(543, 543)
        Me.CheckboxC5.Name = "CheckboxC5"
        Me.CheckboxC5.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC5.TabIndex = 4
        Me.CheckboxC5.UseVisualStyleBackColor = True
        Me.CheckboxC5.Visible = False
        '
        'CheckboxC4
        '
        Me.CheckboxC4.AutoSize = True
        Me.CheckboxC4.Location = New System.Drawing.Point(563, 543)
        Me.CheckboxC4.Name = "CheckboxC4"
        Me.CheckboxC4.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC4.TabIndex = 3
        Me.CheckboxC4.UseVisualStyleBackColor = True
        '
        'CheckboxC3
        '
        Me.CheckboxC3.AutoSize = True
        Me.CheckboxC3.Location = New System.Drawing.Point(583, 543)
        Me.CheckboxC3.Name = "CheckboxC3"
        Me.CheckboxC3.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC3.TabIndex = 2
        Me.CheckboxC3.UseVisualStyleBackColor = True
        Me.CheckboxC3.Visible = False
        '
        'CheckboxC2
        '
        Me.CheckboxC2.AutoSize = True
        Me.CheckboxC2.Location = New System.Drawing.Point(603, 543)
        Me.CheckboxC2.Name = "CheckboxC2"
        Me.CheckboxC2.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC2.TabIndex = 1
        Me.CheckboxC2.UseVisualStyleBackColor = True
        Me.CheckboxC2.Visible = False
        '
        'CheckboxC1
        '
        Me.CheckboxC1.AutoSize = True
        Me.CheckboxC1.Location = New System.Drawing.Point(647, 543)
        Me.CheckboxC1.Name = "CheckboxC1"
        Me.CheckboxC1.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1.TabIndex = 0
        Me.CheckboxC1.UseVisualStyleBackColor = True
        '
        'Form35
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(682, 600)
        Me.Controls.Add(Me.Label93)
        Me.Controls.Add(Me.Label381)
        Me.Controls.Add(Me.Label370)
        Me.Controls.Add(Me.Label371)
        Me.Controls.Add(Me.Label372)
        Me.Controls.Add(Me.Label373)
        Me.Controls.Add(Me.Label374)
        Me.Controls.Add(Me.Label375)
        Me.Controls.Add(Me.Label376)
        Me.Controls.Add(Me.Label377)
        Me.Controls.Add(Me.Label378)
        Me.Controls.Add(Me.Label379)
        Me.Controls.Add(Me.Label380)
        Me.Controls.Add(Me.Label362)
        Me.Controls.Add(Me.CheckboxC385)
        Me.Controls.Add(Me.CheckboxC386)
        Me.Controls.Add(Me.CheckboxC387)
        Me.Controls.Add(Me.CheckboxC388)
        Me.Controls.Add(Me.CheckboxC389)
        Me.Controls.Add(Me.CheckboxC390)
        Me.Controls.Add(Me.CheckboxC391)
        Me.Controls.Add(Me.CheckboxC392)
        Me.Controls.Add(Me.CheckboxC393)
        Me.Controls.Add(Me.CheckboxC394)
        Me.Controls.Add(Me.CheckboxC395)
        Me.Controls.Add(Me.CheckboxC396)
        Me.Controls.Add(Me.CheckboxC397)
        Me.Controls.Add(Me.CheckboxC398)
        Me.Controls.Add(Me.CheckboxC399)
        Me.Controls.Add(Me.CheckboxC400)
        Me.Controls.Add(Me.CheckboxC401)
        Me.Controls.Add(Me.CheckboxC402)
        Me.Controls.Add(Me.CheckboxC403)
        Me.Controls.Add(Me.CheckboxC404)
        Me.Controls.Add(Me.CheckboxC405)
        Me.Controls.Add(Me.CheckboxC406)
        Me.Controls.Add(Me.CheckboxC407)
        Me.Controls.Add(Me.CheckboxC408)
        Me.Controls.Add(Me.CheckboxC409)
        Me.Controls.Add(Me.CheckboxC410)
        Me.Controls.Add(Me.CheckboxC411)
        Me.Controls.Add(Me.CheckboxC412)
        Me.Controls.Add(Me.CheckboxC413)
        Me.Controls.Add(Me.CheckboxC414)
        Me.Controls.Add(Me.CheckboxC415)
        Me.Controls.Add(Me.CheckboxC416)
        Me.Controls.Add(Me.CheckboxC353)
        Me.Controls.Add(Me.CheckboxC354)
        Me.Controls.Add(Me.CheckboxC355)
        Me.Controls.Add(Me.CheckboxC356)
        Me.Controls.Add(Me.CheckboxC357)
        Me.Controls.Add(Me.CheckboxC358)
        Me.Controls.Add(Me.CheckboxC359)
        Me.Controls.Add(Me.CheckboxC360)
        Me.Controls.Add(Me.CheckboxC361)
        Me.Controls.Add(Me.CheckboxC362)
        Me.Controls.Add(Me.CheckboxC363)
        Me.Controls.Add(Me.CheckboxC364)
        Me.Controls.Add(Me.CheckboxC365)
        Me.Controls.Add(Me.CheckboxC366)
        Me.Controls.Add(Me.CheckboxC367)
        Me.Controls.Add(Me.CheckboxC368)
        Me.Controls.Add(Me.CheckboxC369)
        Me.Controls.Add(Me.CheckboxC370)
        Me.Controls.Add(Me.CheckboxC371)
        Me.Controls.Add(Me.CheckboxC372)
        Me.Controls.Add(Me.CheckboxC373)
        Me.Controls.Add(Me.CheckboxC374)
        Me.Controls.Add(Me.CheckboxC375)
        Me.Controls.Add(Me.CheckboxC376)
        Me.Controls.Add(Me.CheckboxC377)
        Me.Controls.Add(Me.CheckboxC378)
        Me.Controls.Add(Me.CheckboxC379)
        Me.Controls.Add(Me.CheckboxC380)
        Me.Controls.Add(Me.CheckboxC381)
        Me.Controls.Add(Me.CheckboxC382)
        Me.Controls.Add(Me.CheckboxC383)
        Me.Controls.Add(Me.CheckboxC384)
        Me.Controls.Add(Me.CheckboxC321)
        Me.Controls.Add(Me.CheckboxC322)
        Me.Controls.Add(Me.CheckboxC323)
        Me.Controls.Add(Me.CheckboxC324)
        Me.Controls.Add(Me.CheckboxC325)
        Me.Controls.Add(Me.CheckboxC326)
        Me.Controls.Add(Me.CheckboxC327)
        Me.Controls.Add(Me.CheckboxC328)
        Me.Controls.Add(Me.CheckboxC329)
        Me.Controls.Add(Me.CheckboxC330)
        Me.Controls.Add(Me.CheckboxC331)
        Me.Controls.Add(Me.CheckboxC332)
        Me.Controls.Add(Me.CheckboxC333)
        Me.Controls.Add(Me.CheckboxC334)
        Me.Controls.Add(Me.CheckboxC335)
        Me.Controls.Add(Me.CheckboxC336)
        Me.Controls.Add(Me.CheckboxC337)
        Me.Controls.Add(Me.CheckboxC338)
        Me.Controls.Add(Me.CheckboxC339)
        Me.Controls.Add(Me.CheckboxC340)
        Me.Controls.Add(Me.CheckboxC341)
        Me.Controls.Add(Me.CheckboxC342)
        Me.Controls.Add(Me.CheckboxC343)
        Me.Controls.Add(Me.CheckboxC344)
        Me.Controls.Add(Me.CheckboxC345)
        Me.Controls.Add(Me.CheckboxC346)
        Me.Controls.Add(Me.CheckboxC347)
        Me.Controls.Add(Me.CheckboxC348)
        Me.Controls.Add(Me.CheckboxC349)
        Me.Controls.Add(Me.CheckboxC350)
        Me.Controls.Add(Me.CheckboxC351)
        Me.Controls.Add(Me.CheckboxC352)
        Me.Controls.Add(Me.CheckboxC289)
        Me.Controls.Add(Me.CheckboxC290)
        Me.Controls.Add(Me.CheckboxC291)
        Me.Controls.Add(Me.CheckboxC292)
        Me.Controls.Add(Me.CheckboxC293)
        Me.Controls.Add(Me.CheckboxC294)
        Me.Controls.Add(Me.CheckboxC295)
        Me.Controls.Add(Me.CheckboxC296)
        Me.Controls.Add(Me.CheckboxC297)
        Me.Controls.Add(Me.CheckboxC298)
        Me.Controls.Add(Me.CheckboxC299)
        Me.Controls.Add(Me.CheckboxC300)
        Me.Controls.Add(Me.CheckboxC301)
        Me.Controls.Add(Me.CheckboxC302)
        Me.Controls.Add(Me.CheckboxC303)
        Me.Controls.Add(Me.CheckboxC304)
        Me.Controls.Add(Me.CheckboxC305)
        Me.Controls.Add(Me.CheckboxC306)
        Me.Controls.Add(Me.CheckboxC307)
        Me.Controls.Add(Me.CheckboxC308)
        Me.Controls.Add(Me.CheckboxC309)
        Me.Controls.Add(Me.CheckboxC310)
        Me.Controls.Add(Me.CheckboxC311)
        Me.Controls.Add(Me.CheckboxC312)
        Me.Controls.Add(Me.CheckboxC313)
        Me.Controls.Add(Me.CheckboxC314)
        Me.Controls.Add(Me.CheckboxC315)
        Me.Controls.Add(Me.CheckboxC316)
        Me.Controls.Add(Me.CheckboxC317)
        Me.Controls.Add(Me.CheckboxC318)
        Me.Controls.Add(Me.CheckboxC319)
        Me.Controls.Add(Me.CheckboxC320)
        Me.Controls.Add(Me.CheckboxC257)
        Me.Controls.Add(Me.CheckboxC258)
        Me.Controls.Add(Me.CheckboxC259)
        Me.Controls.Add(Me.CheckboxC260)
        Me.Controls.Add(Me.CheckboxC261)
        Me.Controls.Add(Me.CheckboxC262)
        Me.Controls.Add(Me.CheckboxC263)
        Me.Controls.Add(Me.CheckboxC264)
        Me.Controls.Add(Me.CheckboxC265)
        Me.Controls.Add(Me.CheckboxC266)
        Me.Controls.Add(Me.CheckboxC267)
        Me.Controls.Add(Me.CheckboxC268)
        Me.Controls.Add(Me.CheckboxC269)
        Me.Controls.Add(Me.CheckboxC270)
        Me.Controls.Add(Me.CheckboxC271)
        Me.Controls.Add(Me.CheckboxC272)
        Me.Controls.Add(Me.CheckboxC273)
        Me.Controls.Add(Me.CheckboxC274)
        Me.Controls.Add(Me.CheckboxC275)
        Me.Controls.Add(Me.CheckboxC276)
        Me.Controls.Add(Me.CheckboxC277)
        Me.Controls.Add(Me.CheckboxC278)
        Me.Controls.Add(Me.CheckboxC279)
        Me.Controls.Add(Me.CheckboxC280)
        Me.Controls.Add(Me.CheckboxC281)
        Me.Controls.Add(Me.CheckboxC282)
        Me.Controls.Add(Me.CheckboxC283)
        Me.Controls.Add(Me.CheckboxC284)
        Me.Controls.Add(Me.CheckboxC285)
        Me.Controls.Add(Me.CheckboxC286)
        Me.Controls.Add(Me.CheckboxC287)
        Me.Controls.Add(Me.CheckboxC288)
        Me.Controls.Add(Me.CheckboxC225)
        Me.Controls.Add(Me.CheckboxC226)
        Me.Controls.Add(Me.CheckboxC227)
        Me.Controls.Add(Me.CheckboxC228)
        Me.Controls.Add(Me.CheckboxC229)
        Me.Controls.Add(Me.CheckboxC230)
        Me.Controls.Add(Me.CheckboxC231)
        Me.Controls.Add(Me.CheckboxC232)
        Me.Controls.Add(Me.CheckboxC233)
        Me.Controls.Add(Me.CheckboxC234)
        Me.Controls.Add(Me.CheckboxC235)
        Me.Controls.Add(Me.CheckboxC236)
        Me.Controls.Add(Me.CheckboxC237)
        Me.Controls.Add(Me.CheckboxC238)
        Me.Controls.Add(Me.CheckboxC239)
        Me.Controls.Add(Me.CheckboxC240)
        Me.Controls.Add(Me.CheckboxC241)
        Me.Controls.Add(Me.CheckboxC242)
        Me.Controls.Add(Me.CheckboxC243)
        Me.Controls.Add(Me.CheckboxC244)
        Me.Controls.Add(Me.CheckboxC245)
        Me.Controls.Add(Me.CheckboxC246)
        Me.Controls.Add(Me.CheckboxC247)
        Me.Controls.Add(Me.CheckboxC248)
        Me.Controls.Add(Me.CheckboxC249)
        Me.Controls.Add(Me.CheckboxC250)
        Me.Controls.Add(Me.CheckboxC251)
        Me.Controls.Add(Me.CheckboxC252)
        Me.Controls.Add(Me.CheckboxC253)
        Me.Controls.Add(Me.CheckboxC254)
        Me.Controls.Add(Me.CheckboxC255)
        Me.Controls.Add(Me.CheckboxC256)
        Me.Controls.Add(Me.CheckboxC193)
        Me.Controls.Add(Me.CheckboxC194)
        Me.Controls.Add(Me.CheckboxC195)
        Me.Controls.Add(Me.CheckboxC196)
        Me.Controls.Add(Me.CheckboxC197)
        Me.Controls.Add(Me.CheckboxC198)
        Me.Controls.Add(Me.CheckboxC199)
        Me.Controls.Add(Me.CheckboxC200)
        Me.Controls.Add(Me.CheckboxC201)
        Me.Controls.Add(Me.CheckboxC202)
        Me.Controls.Add(Me.CheckboxC203)
        Me.Controls.Add(Me.CheckboxC204)
        Me.Controls.Add(Me.CheckboxC205)
        Me.Controls.Add(Me.CheckboxC206)
        Me.Controls.Add(Me.CheckboxC207)
        Me.Controls.Add(Me.CheckboxC208)
        Me.Controls.Add(Me.CheckboxC209)
        Me.Controls.Add(Me.CheckboxC210)
        Me.Controls.Add(Me.CheckboxC211)
        Me.Controls.Add(Me.CheckboxC212)
        Me.Controls.Add(Me.CheckboxC213)
        Me.Controls.Add(Me.CheckboxC214)
        Me.Controls.Add(Me.CheckboxC215)
        Me.Controls.Add(Me.CheckboxC216)
        Me.Controls.Add(Me.CheckboxC217)
        Me.Controls.Add(Me.CheckboxC218)
        Me.Controls.Add(Me.CheckboxC219)
        Me.Controls.Add(Me.CheckboxC220)
        Me.Controls.Add(Me.CheckboxC221)
        Me.Controls.Add(Me.CheckboxC222)
        Me.Controls.Add(Me.CheckboxC223)
        Me.Controls.Add(Me.CheckboxC224)
        Me.Controls.Add(Me.CheckboxC161)
        Me.Controls.Add(Me.CheckboxC162)
        Me.Controls.Add(Me.CheckboxC163)
        Me.Controls.Add(Me.CheckboxC164)
        Me.Controls.Add(Me.CheckboxC165)
        Me.Controls.Add(Me.CheckboxC166)
        Me.Controls.Add(Me.CheckboxC167)
        Me.Controls.Add(Me.CheckboxC168)
        Me.Controls.Add(Me.CheckboxC169)
        Me.Controls.Add(Me.CheckboxC170)
        Me.Controls.Add(Me.CheckboxC171)
        Me.Controls.Add(Me.CheckboxC172)
        Me.Controls.Add(Me.CheckboxC173)
        Me.Controls.Add(Me.CheckboxC174)
        Me.Controls.Add(Me.CheckboxC175)
        Me.Controls.Add(Me.CheckboxC176)
        Me.Controls.Add(Me.CheckboxC177)
        Me.Controls.Add(Me.CheckboxC178)
        Me.Controls.Add(Me.CheckboxC179)
        Me.Controls.Add(Me.CheckboxC180)
        Me.Controls.Add(Me.CheckboxC181)
        Me.Controls.Add(Me.CheckboxC182)
        Me.Controls.Add(Me.CheckboxC183)
        Me.Controls.Add(Me.CheckboxC184)
        Me.Controls.Add(Me.CheckboxC185)
        Me.Controls.Add(Me.CheckboxC186)
        Me.Controls.Add(Me.CheckboxC187)
        Me.Controls.Add(Me.CheckboxC188)
        Me.Controls.Add(Me.CheckboxC189)
        Me.Controls.Add(Me.CheckboxC190)
        Me.Controls.Add(Me.CheckboxC191)
        Me.Controls.Add(Me.CheckboxC192)
        Me.Controls.Add(Me.CheckboxC129)
        Me.Controls.Add(Me.CheckboxC130)
        Me.Controls.Add(Me.CheckboxC131)
        Me.Controls.Add(Me.CheckboxC132)
        Me.Controls.Add(Me.CheckboxC133)
        Me.Controls.Add(Me.CheckboxC134)
        Me.Controls.Add(Me.CheckboxC135)
        Me.Controls.Add(Me.CheckboxC136)
        Me.Controls.Add(Me.CheckboxC137)
        Me.Controls.Add(Me.CheckboxC138)
        Me.Controls.Add(Me.CheckboxC139)
        Me.Controls.Add(Me.CheckboxC140)
        Me.Controls.Add(Me.CheckboxC141)
        Me.Controls.Add(Me.CheckboxC142)
        Me.Controls.Add(Me.CheckboxC143)
        Me.Controls.Add(Me.CheckboxC144)
        Me.Controls.Add(Me.CheckboxC145)
        Me.Controls.Add(Me.CheckboxC146)
        Me.Controls.Add(Me.CheckboxC147)
        Me.Controls.Add(Me.CheckboxC148)
        Me.Controls.Add(Me.CheckboxC149)
        Me.Controls.Add(Me.CheckboxC150)
        Me.Controls.Add(Me.CheckboxC151)
        Me.Controls.Add(Me.CheckboxC152)
        Me.Controls.Add(Me.CheckboxC153)
        Me.Controls.Add(Me.CheckboxC154)
        Me.Controls.Add(Me.CheckboxC155)
        Me.Controls.Add(Me.CheckboxC156)
        Me.Controls.Add(Me.CheckboxC157)
        Me.Controls.Add(Me.CheckboxC158)
        Me.Controls.Add(Me.CheckboxC159)
        Me.Controls.Add(Me.CheckboxC160)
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
        Me.Controls.Add(Me.CheckboxC121)
        Me.Controls.Add(Me.CheckboxC122)
        Me.Controls.Add(Me.CheckboxC123)
        Me.Controls.Add(Me.CheckboxC124)
        Me.Controls.Add(Me.CheckboxC125)
        Me.Controls.Add(Me.CheckboxC126)
        Me.Controls.Add(Me.CheckboxC127)
        Me.Controls.Add(Me.CheckboxC128)
        Me.Controls.Add(Me.CheckboxC65)
        Me.Controls.Add(Me.CheckboxC66)
        Me.Controls.Add(Me.CheckboxC67)
        Me.Controls.Add(Me.CheckboxC68)
        Me.Controls.Add(Me.CheckboxC69)
        Me.Controls.Add(Me.CheckboxC70)
        Me.Controls.Add(Me.CheckboxC71)
        Me.Controls.Add(Me.CheckboxC72)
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
        Me.Controls.Add(Me.CheckboxC33)
        Me.Controls.Add(Me.CheckboxC34)
        Me.Controls.Add(Me.CheckboxC35)
        Me.Controls.Add(Me.CheckboxC36)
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
        Me.Controls.Add(Me.CheckboxC49)
        Me.Controls.Add(Me.CheckboxC50)
        Me.Controls.Add(Me.CheckboxC51)
    End Sub

End Class
