Partial Class Form35
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.Label106.TabIndex = 2875
        Me.Label106.Text = "52"
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label105.ForeColor = System.Drawing.Color.Green
        Me.Label105.Location = New System.Drawing.Point(0, 252)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(21, 13)
        Me.Label105.TabIndex = 2874
        Me.Label105.Text = "51"
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label258.ForeColor = System.Drawing.Color.Green
        Me.Label258.Location = New System.Drawing.Point(602, 285)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(21, 13)
        Me.Label258.TabIndex = 2933
        Me.Label258.Text = "70"
        Me.Label258.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label259.ForeColor = System.Drawing.Color.Green
        Me.Label259.Location = New System.Drawing.Point(582, 285)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(21, 13)
        Me.Label259.TabIndex = 2932
        Me.Label259.Text = "69"
        Me.Label259.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label260.ForeColor = System.Drawing.Color.Green
        Me.Label260.Location = New System.Drawing.Point(562, 285)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(21, 13)
        Me.Label260.TabIndex = 2931
        Me.Label260.Text = "68"
        Me.Label260.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label261
        '
        Me.Label261.AutoSize = True
        Me.Label261.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label261.ForeColor = System.Drawing.Color.Green
        Me.Label261.Location = New System.Drawing.Point(543, 285)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(21, 13)
        Me.Label261.TabIndex = 2930
        Me.Label261.Text = "67"
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label262
        '
        Me.Label262.AutoSize = True
        Me.Label262.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label262.ForeColor = System.Drawing.Color.Green
        Me.Label262.Location = New System.Drawing.Point(522, 285)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(21, 13)
        Me.Label262.TabIndex = 2929
        Me.Label262.Text = "66"
        Me.Label262.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label263
        '
        Me.Label263.AutoSize = True
        Me.Label263.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label263.ForeColor = System.Drawing.Color.Green
        Me.Label263.Location = New System.Drawing.Point(503, 285)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(21, 13)
        Me.Label263.TabIndex = 2928
        Me.Label263.Text = "65"
        Me.Label263.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label264
        '
        Me.Label264.AutoSize = True
        Me.Label264.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label264.ForeColor = System.Drawing.Color.Green
        Me.Label264.Location = New System.Drawing.Point(483, 285)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(21, 13)
        Me.Label264.TabIndex = 2927
        Me.Label264.Text = "64"
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label265
        '
        Me.Label265.AutoSize = True
        Me.Label265.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label265.ForeColor = System.Drawing.Color.Green
        Me.Label265.Location = New System.Drawing.Point(463, 285)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(21, 13)
        Me.Label265.TabIndex = 2926
        Me.Label265.Text = "63"
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label266
        '
        Me.Label266.AutoSize = True
        Me.Label266.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label266.ForeColor = System.Drawing.Color.Green
        Me.Label266.Location = New System.Drawing.Point(443, 285)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(21, 13)
        Me.Label266.TabIndex = 2925
        Me.Label266.Text = "62"
        Me.Label266.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label267
        '
        Me.Label267.AutoSize = True
        Me.Label267.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label267.ForeColor = System.Drawing.Color.Green
        Me.Label267.Location = New System.Drawing.Point(423, 285)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(21, 13)
        Me.Label267.TabIndex = 2924
        Me.Label267.Text = "61"
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label248.ForeColor = System.Drawing.Color.Blue
        Me.Label248.Location = New System.Drawing.Point(392, 285)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(21, 13)
        Me.Label248.TabIndex = 2923
        Me.Label248.Text = "70"
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label249
        '
        Me.Label249.AutoSize = True
        Me.Label249.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label249.ForeColor = System.Drawing.Color.Blue
        Me.Label249.Location = New System.Drawing.Point(372, 285)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(21, 13)
        Me.Label249.TabIndex = 2922
        Me.Label249.Text = "69"
        Me.Label249.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label250
        '
        Me.Label250.AutoSize = True
        Me.Label250.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label250.ForeColor = System.Drawing.Color.Blue
        Me.Label250.Location = New System.Drawing.Point(353, 285)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(21, 13)
        Me.Label250.TabIndex = 2921
        Me.Label250.Text = "68"
        Me.Label250.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label251.ForeColor = System.Drawing.Color.Blue
        Me.Label251.Location = New System.Drawing.Point(333, 285)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(21, 13)
        Me.Label251.TabIndex = 2920
        Me.Label251.Text = "67"
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label252
        '
        Me.Label252.AutoSize = True
        Me.Label252.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label252.ForeColor = System.Drawing.Color.Blue
        Me.Label252.Location = New System.Drawing.Point(313, 285)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(21, 13)
        Me.Label252.TabIndex = 2919
        Me.Label252.Text = "66"
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label253
        '
        Me.Label253.AutoSize = True
        Me.Label253.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label253.ForeColor = System.Drawing.Color.Blue
        Me.Label253.Location = New System.Drawing.Point(293, 285)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(21, 13)
        Me.Label253.TabIndex = 2918
        Me.Label253.Text = "65"
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label254
        '
        Me.Label254.AutoSize = True
        Me.Label254.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label254.ForeColor = System.Drawing.Color.Blue
        Me.Label254.Location = New System.Drawing.Point(273, 285)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(21, 13)
        Me.Label254.TabIndex = 2917
        Me.Label254.Text = "64"
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label255
        '
        Me.Label255.AutoSize = True
        Me.Label255.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label255.ForeColor = System.Drawing.Color.Blue
        Me.Label255.Location = New System.Drawing.Point(253, 285)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(21, 13)
        Me.Label255.TabIndex = 2916
        Me.Label255.Text = "63"
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label256
        '
        Me.Label256.AutoSize = True
        Me.Label256.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label256.ForeColor = System.Drawing.Color.Blue
        Me.Label256.Location = New System.Drawing.Point(233, 285)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(21, 13)
        Me.Label256.TabIndex = 2915
        Me.Label256.Text = "62"
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label257
        '
        Me.Label257.AutoSize = True
        Me.Label257.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label257.ForeColor = System.Drawing.Color.Blue
        Me.Label257.Location = New System.Drawing.Point(213, 285)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(21, 13)
        Me.Label257.TabIndex = 2914
        Me.Label257.Text = "61"
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label127.ForeColor = System.Drawing.Color.Green
        Me.Label127.Location = New System.Drawing.Point(179, 285)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(21, 13)
        Me.Label127.TabIndex = 2913
        Me.Label127.Text = "70"
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label126.ForeColor = System.Drawing.Color.Green
        Me.Label126.Location = New System.Drawing.Point(159, 285)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(21, 13)
        Me.Label126.TabIndex = 2912
        Me.Label126.Text = "69"
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label125.ForeColor = System.Drawing.Color.Green
        Me.Label125.Location = New System.Drawing.Point(140, 285)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(21, 13)
        Me.Label125.TabIndex = 2911
        Me.Label125.Text = "68"
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.Green
        Me.Label124.Location = New System.Drawing.Point(120, 285)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(21, 13)
        Me.Label124.TabIndex = 2910
        Me.Label124.Text = "67"
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label123.ForeColor = System.Drawing.Color.Green
        Me.Label123.Location = New System.Drawing.Point(100, 285)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(21, 13)
        Me.Label123.TabIndex = 2909
        Me.Label123.Text = "66"
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label122.ForeColor = System.Drawing.Color.Green
        Me.Label122.Location = New System.Drawing.Point(80, 285)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(21, 13)
        Me.Label122.TabIndex = 2908
        Me.Label122.Text = "65"
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label121.ForeColor = System.Drawing.Color.Green
        Me.Label121.Location = New System.Drawing.Point(60, 285)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(21, 13)
        Me.Label121.TabIndex = 2907
        Me.Label121.Text = "64"
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.Green
        Me.Label120.Location = New System.Drawing.Point(40, 285)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(21, 13)
        Me.Label120.TabIndex = 2906
        Me.Label120.Text = "63"
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label119.ForeColor = System.Drawing.Color.Green
        Me.Label119.Location = New System.Drawing.Point(20, 285)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(21, 13)
        Me.Label119.TabIndex = 2905
        Me.Label119.Text = "62"
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label118.ForeColor = System.Drawing.Color.Green
        Me.Label118.Location = New System.Drawing.Point(0, 285)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(21, 13)
        Me.Label118.TabIndex = 2904
        Me.Label118.Text = "61"
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label280.ForeColor = System.Drawing.Color.Blue
        Me.Label280.Location = New System.Drawing.Point(380, 340)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(21, 13)
        Me.Label280.TabIndex = 2953
        Me.Label280.Text = "20"
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label279.ForeColor = System.Drawing.Color.Blue
        Me.Label279.Location = New System.Drawing.Point(358, 340)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(21, 13)
        Me.Label279.TabIndex = 2952
        Me.Label279.Text = "19"
        Me.Label279.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label278.ForeColor = System.Drawing.Color.Blue
        Me.Label278.Location = New System.Drawing.Point(142, 340)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(14, 13)
        Me.Label278.TabIndex = 2951
        Me.Label278.Text = "8"
        Me.Label278.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label277.ForeColor = System.Drawing.Color.Blue
        Me.Label277.Location = New System.Drawing.Point(122, 340)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(14, 13)
        Me.Label277.TabIndex = 2950
        Me.Label277.Text = "7"
        Me.Label277.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label107.ForeColor = System.Drawing.Color.Blue
        Me.Label107.Location = New System.Drawing.Point(320, 340)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(21, 13)
        Me.Label107.TabIndex = 2949
        Me.Label107.Text = "17"
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label108.ForeColor = System.Drawing.Color.Blue
        Me.Label108.Location = New System.Drawing.Point(258, 340)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(21, 13)
        Me.Label108.TabIndex = 2948
        Me.Label108.Text = "14"
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.Blue
        Me.Label109.Location = New System.Drawing.Point(199, 340)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(21, 13)
        Me.Label109.TabIndex = 2947
        Me.Label109.Text = "11"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Blue
        Me.Label102.Location = New System.Drawing.Point(298, 340)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(21, 13)
        Me.Label102.TabIndex = 2946
        Me.Label102.Text = "16"
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Blue
        Me.Label103.Location = New System.Drawing.Point(238, 340)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(21, 13)
        Me.Label103.TabIndex = 2945
        Me.Label103.Text = "13"
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label104.ForeColor = System.Drawing.Color.Blue
        Me.Label104.Location = New System.Drawing.Point(179, 340)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(21, 13)
        Me.Label104.TabIndex = 2944
        Me.Label104.Text = "10"
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label96.ForeColor = System.Drawing.Color.Blue
        Me.Label96.Location = New System.Drawing.Point(338, 340)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(21, 13)
        Me.Label96.TabIndex = 2943
        Me.Label96.Text = "18"
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label97.ForeColor = System.Drawing.Color.Blue
        Me.Label97.Location = New System.Drawing.Point(278, 340)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(21, 13)
        Me.Label97.TabIndex = 2942
        Me.Label97.Text = "15"
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label98.ForeColor = System.Drawing.Color.Blue
        Me.Label98.Location = New System.Drawing.Point(218, 340)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(21, 13)
        Me.Label98.TabIndex = 2941
        Me.Label98.Text = "12"
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label99.ForeColor = System.Drawing.Color.Blue
        Me.Label99.Location = New System.Drawing.Point(162, 340)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(14, 13)
        Me.Label99.TabIndex = 2940
        Me.Label99.Text = "9"
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.Blue
        Me.Label69.Location = New System.Drawing.Point(102, 340)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(14, 13)
        Me.Label69.TabIndex = 2939
        Me.Label69.Text = "6"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.Blue
        Me.Label64.Location = New System.Drawing.Point(82, 340)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(14, 13)
        Me.Label64.TabIndex = 2938
        Me.Label64.Text = "5"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label60.ForeColor = System.Drawing.Color.Blue
        Me.Label60.Location = New System.Drawing.Point(62, 340)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(14, 13)
        Me.Label60.TabIndex = 2937
        Me.Label60.Text = "4"
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Blue
        Me.Label56.Location = New System.Drawing.Point(43, 340)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(14, 13)
        Me.Label56.TabIndex = 2936
        Me.Label56.Text = "3"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Blue
        Me.Label19.Location = New System.Drawing.Point(22, 340)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(14, 13)
        Me.Label19.TabIndex = 2935
        Me.Label19.Text = "2"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Blue
        Me.Label14.Location = New System.Drawing.Point(3, 340)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(14, 13)
        Me.Label14.TabIndex = 2934
        Me.Label14.Text = "1"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label281.ForeColor = System.Drawing.Color.Blue
        Me.Label281.Location = New System.Drawing.Point(543, 340)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(14, 13)
        Me.Label281.TabIndex = 2961
        Me.Label281.Text = "8"
        Me.Label281.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label282.ForeColor = System.Drawing.Color.Blue
        Me.Label282.Location = New System.Drawing.Point(523, 340)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(14, 13)
        Me.Label282.TabIndex = 2960
        Me.Label282.Text = "7"
        Me.Label282.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label283.ForeColor = System.Drawing.Color.Blue
        Me.Label283.Location = New System.Drawing.Point(600, 340)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(21, 13)
        Me.Label283.TabIndex = 2959
        Me.Label283.Text = "11"
        Me.Label283.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label284
        '
        Me.Label284.AutoSize = True
        Me.Label284.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label284.ForeColor = System.Drawing.Color.Blue
        Me.Label284.Location = New System.Drawing.Point(579, 340)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(21, 13)
        Me.Label284.TabIndex = 2958
        Me.Label284.Text = "10"
        Me.Label284.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label285.ForeColor = System.Drawing.Color.Blue
        Me.Label285.Location = New System.Drawing.Point(618, 340)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(21, 13)
        Me.Label285.TabIndex = 2957
        Me.Label285.Text = "12"
        Me.Label285.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label286.ForeColor = System.Drawing.Color.Blue
        Me.Label286.Location = New System.Drawing.Point(563, 340)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(14, 13)
        Me.Label286.TabIndex = 2956
        Me.Label286.Text = "9"
        Me.Label286.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label287.ForeColor = System.Drawing.Color.Blue
        Me.Label287.Location = New System.Drawing.Point(503, 340)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(14, 13)
        Me.Label287.TabIndex = 2955
        Me.Label287.Text = "6"
        Me.Label287.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label288
        '
        Me.Label288.AutoSize = True
        Me.Label288.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label288.ForeColor = System.Drawing.Color.Blue
        Me.Label288.Location = New System.Drawing.Point(483, 340)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(14, 13)
        Me.Label288.TabIndex = 2954
        Me.Label288.Text = "5"
        Me.Label288.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label300.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label300.Location = New System.Drawing.Point(3, 376)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(14, 13)
        Me.Label300.TabIndex = 2973
        Me.Label300.Text = "0"
        Me.Label300.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label289.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label289.Location = New System.Drawing.Point(163, 376)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(14, 13)
        Me.Label289.TabIndex = 2972
        Me.Label289.Text = "8"
        Me.Label289.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label290.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label290.Location = New System.Drawing.Point(143, 376)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(14, 13)
        Me.Label290.TabIndex = 2971
        Me.Label290.Text = "7"
        Me.Label290.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label291.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label291.Location = New System.Drawing.Point(220, 376)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(21, 13)
        Me.Label291.TabIndex = 2970
        Me.Label291.Text = "11"
        Me.Label291.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label292.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label292.Location = New System.Drawing.Point(198, 376)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(21, 13)
        Me.Label292.TabIndex = 2969
        Me.Label292.Text = "10"
        Me.Label292.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label293.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label293.Location = New System.Drawing.Point(183, 376)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(14, 13)
        Me.Label293.TabIndex = 2968
        Me.Label293.Text = "9"
        Me.Label293.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label294.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label294.Location = New System.Drawing.Point(123, 376)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(14, 13)
        Me.Label294.TabIndex = 2967
        Me.Label294.Text = "6"
        Me.Label294.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label295.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label295.Location = New System.Drawing.Point(104, 376)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(14, 13)
        Me.Label295.TabIndex = 2966
        Me.Label295.Text = "5"
        Me.Label295.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label296.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label296.Location = New System.Drawing.Point(84, 376)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(14, 13)
        Me.Label296.TabIndex = 2965
        Me.Label296.Text = "4"
        Me.Label296.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label297
        '
        Me.Label297.AutoSize = True
        Me.Label297.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label297.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label297.Location = New System.Drawing.Point(64, 376)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(14, 13)
        Me.Label297.TabIndex = 2964
        Me.Label297.Text = "3"
        Me.Label297.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label298
        '
        Me.Label298.AutoSize = True
        Me.Label298.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label298.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label298.Location = New System.Drawing.Point(43, 376)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(14, 13)
        Me.Label298.TabIndex = 2963
        Me.Label298.Text = "2"
        Me.Label298.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label299.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label299.Location = New System.Drawing.Point(24, 376)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(14, 13)
        Me.Label299.TabIndex = 2962
        Me.Label299.Text = "1"
        Me.Label299.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label312.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label312.Location = New System.Drawing.Point(343, 376)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(14, 13)
        Me.Label312.TabIndex = 2985
        Me.Label312.Text = "1"
        Me.Label312.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label301
        '
        Me.Label301.AutoSize = True
        Me.Label301.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label301.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label301.Location = New System.Drawing.Point(483, 376)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(14, 13)
        Me.Label301.TabIndex = 2984
        Me.Label301.Text = "8"
        Me.Label301.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label302.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label302.Location = New System.Drawing.Point(462, 376)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(14, 13)
        Me.Label302.TabIndex = 2983
        Me.Label302.Text = "7"
        Me.Label302.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label303.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label303.Location = New System.Drawing.Point(539, 376)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(21, 13)
        Me.Label303.TabIndex = 2982
        Me.Label303.Text = "11"
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label304.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label304.Location = New System.Drawing.Point(518, 376)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(21, 13)
        Me.Label304.TabIndex = 2981
        Me.Label304.Text = "10"
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label305.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label305.Location = New System.Drawing.Point(559, 376)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(21, 13)
        Me.Label305.TabIndex = 2980
        Me.Label305.Text = "12"
        Me.Label305.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label306.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label306.Location = New System.Drawing.Point(502, 376)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(14, 13)
        Me.Label306.TabIndex = 2979
        Me.Label306.Text = "9"
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label307.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label307.Location = New System.Drawing.Point(442, 376)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(14, 13)
        Me.Label307.TabIndex = 2978
        Me.Label307.Text = "6"
        Me.Label307.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label308.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label308.Location = New System.Drawing.Point(422, 376)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(14, 13)
        Me.Label308.TabIndex = 2977
        Me.Label308.Text = "5"
        Me.Label308.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label309.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label309.Location = New System.Drawing.Point(402, 376)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(14, 13)
        Me.Label309.TabIndex = 2976
        Me.Label309.Text = "4"
        Me.Label309.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label310.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label310.Location = New System.Drawing.Point(382, 376)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(14, 13)
        Me.Label310.TabIndex = 2975
        Me.Label310.Text = "3"
        Me.Label310.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label311.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label311.Location = New System.Drawing.Point(363, 376)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(14, 13)
        Me.Label311.TabIndex = 2974
        Me.Label311.Text = "2"
        Me.Label311.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label313.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label313.Location = New System.Drawing.Point(3, 414)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(14, 13)
        Me.Label313.TabIndex = 2995
        Me.Label313.Text = "0"
        Me.Label313.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label314
        '
        Me.Label314.AutoSize = True
        Me.Label314.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label314.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label314.Location = New System.Drawing.Point(162, 414)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(14, 13)
        Me.Label314.TabIndex = 2994
        Me.Label314.Text = "8"
        Me.Label314.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label315.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label315.Location = New System.Drawing.Point(143, 414)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(14, 13)
        Me.Label315.TabIndex = 2993
        Me.Label315.Text = "7"
        Me.Label315.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label316.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label316.Location = New System.Drawing.Point(183, 414)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(14, 13)
        Me.Label316.TabIndex = 2992
        Me.Label316.Text = "9"
        Me.Label316.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label317.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label317.Location = New System.Drawing.Point(124, 414)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(14, 13)
        Me.Label317.TabIndex = 2991
        Me.Label317.Text = "6"
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label318.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label318.Location = New System.Drawing.Point(103, 414)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(14, 13)
        Me.Label318.TabIndex = 2990
        Me.Label318.Text = "5"
        Me.Label318.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label319.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label319.Location = New System.Drawing.Point(83, 414)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(14, 13)
        Me.Label319.TabIndex = 2989
        Me.Label319.Text = "4"
        Me.Label319.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label320.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label320.Location = New System.Drawing.Point(63, 414)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(14, 13)
        Me.Label320.TabIndex = 2988
        Me.Label320.Text = "3"
        Me.Label320.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label321
        '
        Me.Label321.AutoSize = True
        Me.Label321.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label321.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label321.Location = New System.Drawing.Point(43, 414)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(14, 13)
        Me.Label321.TabIndex = 2987
        Me.Label321.Text = "2"
        Me.Label321.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label322
        '
        Me.Label322.AutoSize = True
        Me.Label322.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label322.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label322.Location = New System.Drawing.Point(24, 414)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(14, 13)

    End Sub

End Class
