Partial Class Form35
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Green
        Me.Label43.Location = New System.Drawing.Point(20, 162)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(21, 13)
        Me.Label43.TabIndex = 2783
        Me.Label43.Text = "22"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.Green
        Me.Label44.Location = New System.Drawing.Point(60, 162)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(21, 13)
        Me.Label44.TabIndex = 2782
        Me.Label44.Text = "24"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Green
        Me.Label45.Location = New System.Drawing.Point(40, 162)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(21, 13)
        Me.Label45.TabIndex = 2781
        Me.Label45.Text = "23"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Green
        Me.Label41.Location = New System.Drawing.Point(0, 162)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(21, 13)
        Me.Label41.TabIndex = 2780
        Me.Label41.Text = "21"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label275.ForeColor = System.Drawing.Color.Blue
        Me.Label275.Location = New System.Drawing.Point(649, 191)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(14, 13)
        Me.Label275.TabIndex = 2842
        Me.Label275.Text = "7"
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label198
        '
        Me.Label198.AutoSize = True
        Me.Label198.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label198.ForeColor = System.Drawing.Color.Green
        Me.Label198.Location = New System.Drawing.Point(603, 191)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(21, 13)
        Me.Label198.TabIndex = 2841
        Me.Label198.Text = "40"
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label199
        '
        Me.Label199.AutoSize = True
        Me.Label199.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label199.ForeColor = System.Drawing.Color.Green
        Me.Label199.Location = New System.Drawing.Point(582, 191)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(21, 13)
        Me.Label199.TabIndex = 2840
        Me.Label199.Text = "39"
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label200
        '
        Me.Label200.AutoSize = True
        Me.Label200.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label200.ForeColor = System.Drawing.Color.Green
        Me.Label200.Location = New System.Drawing.Point(562, 191)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(21, 13)
        Me.Label200.TabIndex = 2839
        Me.Label200.Text = "38"
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label201
        '
        Me.Label201.AutoSize = True
        Me.Label201.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label201.ForeColor = System.Drawing.Color.Green
        Me.Label201.Location = New System.Drawing.Point(542, 191)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(21, 13)
        Me.Label201.TabIndex = 2838
        Me.Label201.Text = "37"
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label202
        '
        Me.Label202.AutoSize = True
        Me.Label202.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label202.ForeColor = System.Drawing.Color.Green
        Me.Label202.Location = New System.Drawing.Point(522, 191)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(21, 13)
        Me.Label202.TabIndex = 2837
        Me.Label202.Text = "36"
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label203
        '
        Me.Label203.AutoSize = True
        Me.Label203.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label203.ForeColor = System.Drawing.Color.Green
        Me.Label203.Location = New System.Drawing.Point(502, 191)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(21, 13)
        Me.Label203.TabIndex = 2836
        Me.Label203.Text = "35"
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label204
        '
        Me.Label204.AutoSize = True
        Me.Label204.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label204.ForeColor = System.Drawing.Color.Green
        Me.Label204.Location = New System.Drawing.Point(483, 191)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(21, 13)
        Me.Label204.TabIndex = 2835
        Me.Label204.Text = "34"
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label205
        '
        Me.Label205.AutoSize = True
        Me.Label205.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label205.ForeColor = System.Drawing.Color.Green
        Me.Label205.Location = New System.Drawing.Point(423, 191)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(21, 13)
        Me.Label205.TabIndex = 2834
        Me.Label205.Text = "31"
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label206
        '
        Me.Label206.AutoSize = True
        Me.Label206.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label206.ForeColor = System.Drawing.Color.Green
        Me.Label206.Location = New System.Drawing.Point(462, 191)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(21, 13)
        Me.Label206.TabIndex = 2833
        Me.Label206.Text = "33"
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label207
        '
        Me.Label207.AutoSize = True
        Me.Label207.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label207.ForeColor = System.Drawing.Color.Green
        Me.Label207.Location = New System.Drawing.Point(442, 191)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(21, 13)
        Me.Label207.TabIndex = 2832
        Me.Label207.Text = "32"
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label188
        '
        Me.Label188.AutoSize = True
        Me.Label188.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label188.ForeColor = System.Drawing.Color.Blue
        Me.Label188.Location = New System.Drawing.Point(393, 191)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(21, 13)
        Me.Label188.TabIndex = 2831
        Me.Label188.Text = "40"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label189
        '
        Me.Label189.AutoSize = True
        Me.Label189.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label189.ForeColor = System.Drawing.Color.Blue
        Me.Label189.Location = New System.Drawing.Point(373, 191)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(21, 13)
        Me.Label189.TabIndex = 2830
        Me.Label189.Text = "39"
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label190.ForeColor = System.Drawing.Color.Blue
        Me.Label190.Location = New System.Drawing.Point(353, 191)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(21, 13)
        Me.Label190.TabIndex = 2829
        Me.Label190.Text = "38"
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label191
        '
        Me.Label191.AutoSize = True
        Me.Label191.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label191.ForeColor = System.Drawing.Color.Blue
        Me.Label191.Location = New System.Drawing.Point(333, 191)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(21, 13)
        Me.Label191.TabIndex = 2828
        Me.Label191.Text = "37"
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label192
        '
        Me.Label192.AutoSize = True
        Me.Label192.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label192.ForeColor = System.Drawing.Color.Blue
        Me.Label192.Location = New System.Drawing.Point(313, 191)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(21, 13)
        Me.Label192.TabIndex = 2827
        Me.Label192.Text = "36"
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label193
        '
        Me.Label193.AutoSize = True
        Me.Label193.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label193.ForeColor = System.Drawing.Color.Blue
        Me.Label193.Location = New System.Drawing.Point(292, 191)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(21, 13)
        Me.Label193.TabIndex = 2826
        Me.Label193.Text = "35"
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label194
        '
        Me.Label194.AutoSize = True
        Me.Label194.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label194.ForeColor = System.Drawing.Color.Blue
        Me.Label194.Location = New System.Drawing.Point(273, 191)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(21, 13)
        Me.Label194.TabIndex = 2825
        Me.Label194.Text = "34"
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label195
        '
        Me.Label195.AutoSize = True
        Me.Label195.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label195.ForeColor = System.Drawing.Color.Blue
        Me.Label195.Location = New System.Drawing.Point(213, 191)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(21, 13)
        Me.Label195.TabIndex = 2824
        Me.Label195.Text = "31"
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label196
        '
        Me.Label196.AutoSize = True
        Me.Label196.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label196.ForeColor = System.Drawing.Color.Blue
        Me.Label196.Location = New System.Drawing.Point(253, 191)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(21, 13)
        Me.Label196.TabIndex = 2823
        Me.Label196.Text = "33"
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label197.ForeColor = System.Drawing.Color.Blue
        Me.Label197.Location = New System.Drawing.Point(233, 191)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(21, 13)
        Me.Label197.TabIndex = 2822
        Me.Label197.Text = "32"
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label83.ForeColor = System.Drawing.Color.Green
        Me.Label83.Location = New System.Drawing.Point(180, 191)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(21, 13)
        Me.Label83.TabIndex = 2821
        Me.Label83.Text = "40"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label82.ForeColor = System.Drawing.Color.Green
        Me.Label82.Location = New System.Drawing.Point(159, 191)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(21, 13)
        Me.Label82.TabIndex = 2820
        Me.Label82.Text = "39"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.Green
        Me.Label81.Location = New System.Drawing.Point(140, 191)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(21, 13)
        Me.Label81.TabIndex = 2819
        Me.Label81.Text = "38"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.Green
        Me.Label80.Location = New System.Drawing.Point(120, 191)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(21, 13)
        Me.Label80.TabIndex = 2818
        Me.Label80.Text = "37"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.Green
        Me.Label79.Location = New System.Drawing.Point(100, 191)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(21, 13)
        Me.Label79.TabIndex = 2817
        Me.Label79.Text = "36"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Green
        Me.Label5.Location = New System.Drawing.Point(80, 191)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(21, 13)
        Me.Label5.TabIndex = 2816
        Me.Label5.Text = "35"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Green
        Me.Label4.Location = New System.Drawing.Point(60, 191)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(21, 13)
        Me.Label4.TabIndex = 2815
        Me.Label4.Text = "34"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Green
        Me.Label52.Location = New System.Drawing.Point(0, 191)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(21, 13)
        Me.Label52.TabIndex = 2814
        Me.Label52.Text = "31"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Green
        Me.Label53.Location = New System.Drawing.Point(40, 191)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(21, 13)
        Me.Label53.TabIndex = 2813
        Me.Label53.Text = "33"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Green
        Me.Label54.Location = New System.Drawing.Point(19, 191)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(21, 13)
        Me.Label54.TabIndex = 2812
        Me.Label54.Text = "32"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label218.ForeColor = System.Drawing.Color.Green
        Me.Label218.Location = New System.Drawing.Point(603, 222)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(21, 13)
        Me.Label218.TabIndex = 2873
        Me.Label218.Text = "50"
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label219
        '
        Me.Label219.AutoSize = True
        Me.Label219.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label219.ForeColor = System.Drawing.Color.Green
        Me.Label219.Location = New System.Drawing.Point(582, 222)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(21, 13)
        Me.Label219.TabIndex = 2872
        Me.Label219.Text = "49"
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label220.ForeColor = System.Drawing.Color.Green
        Me.Label220.Location = New System.Drawing.Point(563, 222)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(21, 13)
        Me.Label220.TabIndex = 2871
        Me.Label220.Text = "48"
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label221.ForeColor = System.Drawing.Color.Green
        Me.Label221.Location = New System.Drawing.Point(543, 222)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(21, 13)
        Me.Label221.TabIndex = 2870
        Me.Label221.Text = "47"
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label222.ForeColor = System.Drawing.Color.Green
        Me.Label222.Location = New System.Drawing.Point(523, 222)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(21, 13)
        Me.Label222.TabIndex = 2869
        Me.Label222.Text = "46"
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label223.ForeColor = System.Drawing.Color.Green
        Me.Label223.Location = New System.Drawing.Point(503, 222)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(21, 13)
        Me.Label223.TabIndex = 2868
        Me.Label223.Text = "45"
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label224.ForeColor = System.Drawing.Color.Green
        Me.Label224.Location = New System.Drawing.Point(482, 222)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(21, 13)
        Me.Label224.TabIndex = 2867
        Me.Label224.Text = "44"
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label225.ForeColor = System.Drawing.Color.Green
        Me.Label225.Location = New System.Drawing.Point(463, 222)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(21, 13)
        Me.Label225.TabIndex = 2866
        Me.Label225.Text = "43"
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label226.ForeColor = System.Drawing.Color.Green
        Me.Label226.Location = New System.Drawing.Point(443, 222)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(21, 13)
        Me.Label226.TabIndex = 2865
        Me.Label226.Text = "42"
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label227.ForeColor = System.Drawing.Color.Green
        Me.Label227.Location = New System.Drawing.Point(423, 222)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(21, 13)
        Me.Label227.TabIndex = 2864
        Me.Label227.Text = "41"
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label208
        '
        Me.Label208.AutoSize = True
        Me.Label208.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label208.ForeColor = System.Drawing.Color.Blue
        Me.Label208.Location = New System.Drawing.Point(393, 222)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(21, 13)
        Me.Label208.TabIndex = 2863
        Me.Label208.Text = "50"
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label209
        '
        Me.Label209.AutoSize = True
        Me.Label209.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label209.ForeColor = System.Drawing.Color.Blue
        Me.Label209.Location = New System.Drawing.Point(372, 222)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(21, 13)
        Me.Label209.TabIndex = 2862
        Me.Label209.Text = "49"
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label210
        '
        Me.Label210.AutoSize = True
        Me.Label210.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label210.ForeColor = System.Drawing.Color.Blue
        Me.Label210.Location = New System.Drawing.Point(353, 222)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(21, 13)
        Me.Label210.TabIndex = 2861
        Me.Label210.Text = "48"
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label211
        '
        Me.Label211.AutoSize = True
        Me.Label211.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label211.ForeColor = System.Drawing.Color.Blue
        Me.Label211.Location = New System.Drawing.Point(333, 222)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(21, 13)
        Me.Label211.TabIndex = 2860
        Me.Label211.Text = "47"
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label212
        '
        Me.Label212.AutoSize = True
        Me.Label212.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label212.ForeColor = System.Drawing.Color.Blue
        Me.Label212.Location = New System.Drawing.Point(313, 222)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(21, 13)
        Me.Label212.TabIndex = 2859
        Me.Label212.Text = "46"
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label213.ForeColor = System.Drawing.Color.Blue
        Me.Label213.Location = New System.Drawing.Point(292, 222)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(21, 13)
        Me.Label213.TabIndex = 2858
        Me.Label213.Text = "45"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label214.ForeColor = System.Drawing.Color.Blue
        Me.Label214.Location = New System.Drawing.Point(273, 222)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(21, 13)
        Me.Label214.TabIndex = 2857
        Me.Label214.Text = "44"
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label215.ForeColor = System.Drawing.Color.Blue
        Me.Label215.Location = New System.Drawing.Point(253, 222)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(21, 13)
        Me.Label215.TabIndex = 2856
        Me.Label215.Text = "43"
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label216.ForeColor = System.Drawing.Color.Blue
        Me.Label216.Location = New System.Drawing.Point(233, 222)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(21, 13)
        Me.Label216.TabIndex = 2855
        Me.Label216.Text = "42"
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label217.ForeColor = System.Drawing.Color.Blue
        Me.Label217.Location = New System.Drawing.Point(213, 222)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(21, 13)
        Me.Label217.TabIndex = 2854
        Me.Label217.Text = "41"
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label101.ForeColor = System.Drawing.Color.Green
        Me.Label101.Location = New System.Drawing.Point(179, 222)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(21, 13)
        Me.Label101.TabIndex = 2853
        Me.Label101.Text = "50"
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label100.ForeColor = System.Drawing.Color.Green
        Me.Label100.Location = New System.Drawing.Point(160, 222)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(21, 13)
        Me.Label100.TabIndex = 2852
        Me.Label100.Text = "49"
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label95.ForeColor = System.Drawing.Color.Green
        Me.Label95.Location = New System.Drawing.Point(140, 222)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(21, 13)
        Me.Label95.TabIndex = 2851
        Me.Label95.Text = "48"
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.Green
        Me.Label94.Location = New System.Drawing.Point(120, 222)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(21, 13)
        Me.Label94.TabIndex = 2850
        Me.Label94.Text = "47"
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label89.ForeColor = System.Drawing.Color.Green
        Me.Label89.Location = New System.Drawing.Point(100, 222)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(21, 13)
        Me.Label89.TabIndex = 2849
        Me.Label89.Text = "46"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label88.ForeColor = System.Drawing.Color.Green
        Me.Label88.Location = New System.Drawing.Point(80, 222)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(21, 13)
        Me.Label88.TabIndex = 2848
        Me.Label88.Text = "45"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Green
        Me.Label87.Location = New System.Drawing.Point(60, 222)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(21, 13)
        Me.Label87.TabIndex = 2847
        Me.Label87.Text = "44"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.Green
        Me.Label86.Location = New System.Drawing.Point(40, 222)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(21, 13)
        Me.Label86.TabIndex = 2846
        Me.Label86.Text = "43"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label85.ForeColor = System.Drawing.Color.Green
        Me.Label85.Location = New System.Drawing.Point(19, 222)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(21, 13)
        Me.Label85.TabIndex = 2845
        Me.Label85.Text = "42"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label84.ForeColor = System.Drawing.Color.Green
        Me.Label84.Location = New System.Drawing.Point(0, 222)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(21, 13)
        Me.Label84.TabIndex = 2844
        Me.Label84.Text = "41"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label238.ForeColor = System.Drawing.Color.Green
        Me.Label238.Location = New System.Drawing.Point(602, 252)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(21, 13)
        Me.Label238.TabIndex = 2903
        Me.Label238.Text = "60"
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label239.ForeColor = System.Drawing.Color.Green
        Me.Label239.Location = New System.Drawing.Point(582, 252)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(21, 13)
        Me.Label239.TabIndex = 2902
        Me.Label239.Text = "59"
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label240.ForeColor = System.Drawing.Color.Green
        Me.Label240.Location = New System.Drawing.Point(562, 252)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(21, 13)
        Me.Label240.TabIndex = 2901
        Me.Label240.Text = "58"
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label241.ForeColor = System.Drawing.Color.Green
        Me.Label241.Location = New System.Drawing.Point(543, 252)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(21, 13)
        Me.Label241.TabIndex = 2900
        Me.Label241.Text = "57"
        Me.Label241.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label242.ForeColor = System.Drawing.Color.Green
        Me.Label242.Location = New System.Drawing.Point(523, 252)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(21, 13)
        Me.Label242.TabIndex = 2899
        Me.Label242.Text = "56"
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label243.ForeColor = System.Drawing.Color.Green
        Me.Label243.Location = New System.Drawing.Point(503, 252)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(21, 13)
        Me.Label243.TabIndex = 2898
        Me.Label243.Text = "55"
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label244
        '
        Me.Label244.AutoSize = True
        Me.Label244.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label244.ForeColor = System.Drawing.Color.Green
        Me.Label244.Location = New System.Drawing.Point(483, 252)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(21, 13)
        Me.Label244.TabIndex = 2897
        Me.Label244.Text = "54"
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label245
        '
        Me.Label245.AutoSize = True
        Me.Label245.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label245.ForeColor = System.Drawing.Color.Green
        Me.Label245.Location = New System.Drawing.Point(463, 252)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(21, 13)
        Me.Label245.TabIndex = 2896
        Me.Label245.Text = "53"
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label246.ForeColor = System.Drawing.Color.Green
        Me.Label246.Location = New System.Drawing.Point(443, 252)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(21, 13)
        Me.Label246.TabIndex = 2895
        Me.Label246.Text = "52"
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label247.ForeColor = System.Drawing.Color.Green
        Me.Label247.Location = New System.Drawing.Point(423, 252)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(21, 13)
        Me.Label247.TabIndex = 2894
        Me.Label247.Text = "51"
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label228.ForeColor = System.Drawing.Color.Blue
        Me.Label228.Location = New System.Drawing.Point(392, 252)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(21, 13)
        Me.Label228.TabIndex = 2893
        Me.Label228.Text = "60"
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label229.ForeColor = System.Drawing.Color.Blue
        Me.Label229.Location = New System.Drawing.Point(373, 252)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(21, 13)
        Me.Label229.TabIndex = 2892
        Me.Label229.Text = "59"
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label230.ForeColor = System.Drawing.Color.Blue
        Me.Label230.Location = New System.Drawing.Point(353, 252)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(21, 13)
        Me.Label230.TabIndex = 2891
        Me.Label230.Text = "58"
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label231.ForeColor = System.Drawing.Color.Blue
        Me.Label231.Location = New System.Drawing.Point(333, 252)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(21, 13)
        Me.Label231.TabIndex = 2890
        Me.Label231.Text = "57"
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label232.ForeColor = System.Drawing.Color.Blue
        Me.Label232.Location = New System.Drawing.Point(313, 252)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(21, 13)
        Me.Label232.TabIndex = 2889
        Me.Label232.Text = "56"
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label233.ForeColor = System.Drawing.Color.Blue
        Me.Label233.Location = New System.Drawing.Point(293, 252)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(21, 13)
        Me.Label233.TabIndex = 2888
        Me.Label233.Text = "55"
        Me.Label233.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label234
        '
        Me.Label234.AutoSize = True
        Me.Label234.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label234.ForeColor = System.Drawing.Color.Blue
        Me.Label234.Location = New System.Drawing.Point(273, 252)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(21, 13)
        Me.Label234.TabIndex = 2887
        Me.Label234.Text = "54"
        Me.Label234.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label235
        '
        Me.Label235.AutoSize = True
        Me.Label235.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label235.ForeColor = System.Drawing.Color.Blue
        Me.Label235.Location = New System.Drawing.Point(253, 252)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(21, 13)
        Me.Label235.TabIndex = 2886
        Me.Label235.Text = "53"
        Me.Label235.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label236
        '
        Me.Label236.AutoSize = True
        Me.Label236.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label236.ForeColor = System.Drawing.Color.Blue
        Me.Label236.Location = New System.Drawing.Point(233, 252)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(21, 13)
        Me.Label236.TabIndex = 2885
        Me.Label236.Text = "52"
        Me.Label236.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label237.ForeColor = System.Drawing.Color.Blue
        Me.Label237.Location = New System.Drawing.Point(213, 252)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(21, 13)
        Me.Label237.TabIndex = 2884
        Me.Label237.Text = "51"
        Me.Label237.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label117.ForeColor = System.Drawing.Color.Green
        Me.Label117.Location = New System.Drawing.Point(179, 252)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(21, 13)
        Me.Label117.TabIndex = 2883
        Me.Label117.Text = "60"
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label116.ForeColor = System.Drawing.Color.Green
        Me.Label116.Location = New System.Drawing.Point(160, 252)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(21, 13)
        Me.Label116.TabIndex = 2882
        Me.Label116.Text = "59"
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label115.ForeColor = System.Drawing.Color.Green
        Me.Label115.Location = New System.Drawing.Point(140, 252)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(21, 13)
        Me.Label115.TabIndex = 2881
        Me.Label115.Text = "58"
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label114.ForeColor = System.Drawing.Color.Green
        Me.Label114.Location = New System.Drawing.Point(120, 252)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(21, 13)
        Me.Label114.TabIndex = 2880
        Me.Label114.Text = "57"
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label113.ForeColor = System.Drawing.Color.Green
        Me.Label113.Location = New System.Drawing.Point(100, 252)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(21, 13)
        Me.Label113.TabIndex = 2879
        Me.Label113.Text = "56"
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.Green
        Me.Label112.Location = New System.Drawing.Point(80, 252)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(21, 13)
        Me.Label112.TabIndex = 2878
        Me.Label112.Text = "55"
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.Green
        Me.Label111.Location = New System.Drawing.Point(60, 252)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(21, 13)
        Me.Label111.TabIndex = 2877
        Me.Label111.Text = "54"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.Green
        Me.Label110.Location = New System.Drawing.Point(40, 252)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(21, 13)
        Me.Label110.TabIndex = 2876
        Me.Label110.Text = "53"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label106.ForeColor = System.Drawing.Color.Green
        Me.Label106.Location = New System.Drawing.Point(20, 252)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(21, 13)
    End Sub

End Class
