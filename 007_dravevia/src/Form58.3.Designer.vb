Partial Class Form58
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'Label196
        '
        Label196.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label196.ForeColor = System.Drawing.Color.Green
        Label196.Location = New System.Drawing.Point(826, 360)
        Label196.Name = "Label196"
        Label196.Size = New System.Drawing.Size(14, 15)
        Label196.TabIndex = 5422
        Label196.Text = "0"
        Label196.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label186
        '
        Label186.AutoSize = True
        Label186.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label186.ForeColor = System.Drawing.Color.Green
        Label186.Location = New System.Drawing.Point(813, 254)
        Label186.Name = "Label186"
        Label186.Size = New System.Drawing.Size(28, 15)
        Label186.TabIndex = 5421
        Label186.Text = "500"
        Label186.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label187
        '
        Label187.AutoSize = True
        Label187.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label187.ForeColor = System.Drawing.Color.Green
        Label187.Location = New System.Drawing.Point(813, 238)
        Label187.Name = "Label187"
        Label187.Size = New System.Drawing.Size(28, 15)
        Label187.TabIndex = 5420
        Label187.Text = "300"
        Label187.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label188
        '
        Label188.AutoSize = True
        Label188.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label188.ForeColor = System.Drawing.Color.Green
        Label188.Location = New System.Drawing.Point(813, 224)
        Label188.Name = "Label188"
        Label188.Size = New System.Drawing.Size(28, 15)
        Label188.TabIndex = 5419
        Label188.Text = "200"
        Label188.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label185
        '
        Label185.AutoSize = True
        Label185.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label185.ForeColor = System.Drawing.Color.Green
        Label185.Location = New System.Drawing.Point(598, 629)
        Label185.Name = "Label185"
        Label185.Size = New System.Drawing.Size(14, 15)
        Label185.TabIndex = 5412
        Label185.Text = "0"
        Label185.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label174
        '
        Label174.AutoSize = True
        Label174.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label174.ForeColor = System.Drawing.Color.Green
        Label174.Location = New System.Drawing.Point(613, 629)
        Label174.Name = "Label174"
        Label174.Size = New System.Drawing.Size(14, 15)
        Label174.TabIndex = 5411
        Label174.Text = "1"
        Label174.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label175
        '
        Label175.AutoSize = True
        Label175.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label175.ForeColor = System.Drawing.Color.Green
        Label175.Location = New System.Drawing.Point(629, 629)
        Label175.Name = "Label175"
        Label175.Size = New System.Drawing.Size(14, 15)
        Label175.TabIndex = 5410
        Label175.Text = "2"
        Label175.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label176
        '
        Label176.AutoSize = True
        Label176.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label176.ForeColor = System.Drawing.Color.Green
        Label176.Location = New System.Drawing.Point(644, 629)
        Label176.Name = "Label176"
        Label176.Size = New System.Drawing.Size(14, 15)
        Label176.TabIndex = 5409
        Label176.Text = "3"
        Label176.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label177
        '
        Label177.AutoSize = True
        Label177.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label177.ForeColor = System.Drawing.Color.Green
        Label177.Location = New System.Drawing.Point(659, 629)
        Label177.Name = "Label177"
        Label177.Size = New System.Drawing.Size(14, 15)
        Label177.TabIndex = 5408
        Label177.Text = "4"
        Label177.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label178
        '
        Label178.AutoSize = True
        Label178.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label178.ForeColor = System.Drawing.Color.Green
        Label178.Location = New System.Drawing.Point(674, 629)
        Label178.Name = "Label178"
        Label178.Size = New System.Drawing.Size(14, 15)
        Label178.TabIndex = 5407
        Label178.Text = "5"
        Label178.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label179
        '
        Label179.AutoSize = True
        Label179.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label179.ForeColor = System.Drawing.Color.Green
        Label179.Location = New System.Drawing.Point(689, 629)
        Label179.Name = "Label179"
        Label179.Size = New System.Drawing.Size(14, 15)
        Label179.TabIndex = 5406
        Label179.Text = "6"
        Label179.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label164
        '
        Label164.AutoSize = True
        Label164.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label164.ForeColor = System.Drawing.Color.Green
        Label164.Location = New System.Drawing.Point(5, 629)
        Label164.Name = "Label164"
        Label164.Size = New System.Drawing.Size(14, 15)
        Label164.TabIndex = 5405
        Label164.Text = "1"
        Label164.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label165
        '
        Label165.AutoSize = True
        Label165.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label165.ForeColor = System.Drawing.Color.Green
        Label165.Location = New System.Drawing.Point(21, 629)
        Label165.Name = "Label165"
        Label165.Size = New System.Drawing.Size(14, 15)
        Label165.TabIndex = 5404
        Label165.Text = "2"
        Label165.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label166
        '
        Label166.AutoSize = True
        Label166.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label166.ForeColor = System.Drawing.Color.Green
        Label166.Location = New System.Drawing.Point(36, 629)
        Label166.Name = "Label166"
        Label166.Size = New System.Drawing.Size(14, 15)
        Label166.TabIndex = 5403
        Label166.Text = "3"
        Label166.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label167
        '
        Label167.AutoSize = True
        Label167.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label167.ForeColor = System.Drawing.Color.Green
        Label167.Location = New System.Drawing.Point(51, 629)
        Label167.Name = "Label167"
        Label167.Size = New System.Drawing.Size(14, 15)
        Label167.TabIndex = 5402
        Label167.Text = "4"
        Label167.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label168
        '
        Label168.AutoSize = True
        Label168.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label168.ForeColor = System.Drawing.Color.Green
        Label168.Location = New System.Drawing.Point(66, 629)
        Label168.Name = "Label168"
        Label168.Size = New System.Drawing.Size(14, 15)
        Label168.TabIndex = 5401
        Label168.Text = "5"
        Label168.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label169
        '
        Label169.AutoSize = True
        Label169.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label169.ForeColor = System.Drawing.Color.Green
        Label169.Location = New System.Drawing.Point(81, 629)
        Label169.Name = "Label169"
        Label169.Size = New System.Drawing.Size(14, 15)
        Label169.TabIndex = 5400
        Label169.Text = "6"
        Label169.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label170
        '
        Label170.AutoSize = True
        Label170.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label170.ForeColor = System.Drawing.Color.Green
        Label170.Location = New System.Drawing.Point(96, 629)
        Label170.Name = "Label170"
        Label170.Size = New System.Drawing.Size(14, 15)
        Label170.TabIndex = 5399
        Label170.Text = "7"
        Label170.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label171
        '
        Label171.AutoSize = True
        Label171.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label171.ForeColor = System.Drawing.Color.Green
        Label171.Location = New System.Drawing.Point(111, 629)
        Label171.Name = "Label171"
        Label171.Size = New System.Drawing.Size(14, 15)
        Label171.TabIndex = 5398
        Label171.Text = "8"
        Label171.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label172
        '
        Label172.AutoSize = True
        Label172.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label172.ForeColor = System.Drawing.Color.Green
        Label172.Location = New System.Drawing.Point(125, 629)
        Label172.Name = "Label172"
        Label172.Size = New System.Drawing.Size(14, 15)
        Label172.TabIndex = 5397
        Label172.Text = "9"
        Label172.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label173
        '
        Label173.AutoSize = True
        Label173.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label173.ForeColor = System.Drawing.Color.Green
        Label173.Location = New System.Drawing.Point(137, 629)
        Label173.Name = "Label173"
        Label173.Size = New System.Drawing.Size(21, 15)
        Label173.TabIndex = 5396
        Label173.Text = "10"
        Label173.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label154
        '
        Label154.AutoSize = True
        Label154.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label154.ForeColor = System.Drawing.Color.Green
        Label154.Location = New System.Drawing.Point(326, 629)
        Label154.Name = "Label154"
        Label154.Size = New System.Drawing.Size(14, 15)
        Label154.TabIndex = 5395
        Label154.Text = "1"
        Label154.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label155
        '
        Label155.AutoSize = True
        Label155.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label155.ForeColor = System.Drawing.Color.Green
        Label155.Location = New System.Drawing.Point(342, 629)
        Label155.Name = "Label155"
        Label155.Size = New System.Drawing.Size(14, 15)
        Label155.TabIndex = 5394
        Label155.Text = "2"
        Label155.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label156
        '
        Label156.AutoSize = True
        Label156.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label156.ForeColor = System.Drawing.Color.Green
        Label156.Location = New System.Drawing.Point(357, 629)
        Label156.Name = "Label156"
        Label156.Size = New System.Drawing.Size(14, 15)
        Label156.TabIndex = 5393
        Label156.Text = "3"
        Label156.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label157
        '
        Label157.AutoSize = True
        Label157.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label157.ForeColor = System.Drawing.Color.Green
        Label157.Location = New System.Drawing.Point(372, 629)
        Label157.Name = "Label157"
        Label157.Size = New System.Drawing.Size(14, 15)
        Label157.TabIndex = 5392
        Label157.Text = "4"
        Label157.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label158
        '
        Label158.AutoSize = True
        Label158.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label158.ForeColor = System.Drawing.Color.Green
        Label158.Location = New System.Drawing.Point(387, 629)
        Label158.Name = "Label158"
        Label158.Size = New System.Drawing.Size(14, 15)
        Label158.TabIndex = 5391
        Label158.Text = "5"
        Label158.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label159
        '
        Label159.AutoSize = True
        Label159.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label159.ForeColor = System.Drawing.Color.Green
        Label159.Location = New System.Drawing.Point(402, 629)
        Label159.Name = "Label159"
        Label159.Size = New System.Drawing.Size(14, 15)
        Label159.TabIndex = 5390
        Label159.Text = "6"
        Label159.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label160
        '
        Label160.AutoSize = True
        Label160.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label160.ForeColor = System.Drawing.Color.Green
        Label160.Location = New System.Drawing.Point(417, 629)
        Label160.Name = "Label160"
        Label160.Size = New System.Drawing.Size(14, 15)
        Label160.TabIndex = 5389
        Label160.Text = "7"
        Label160.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label161
        '
        Label161.AutoSize = True
        Label161.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label161.ForeColor = System.Drawing.Color.Green
        Label161.Location = New System.Drawing.Point(432, 629)
        Label161.Name = "Label161"
        Label161.Size = New System.Drawing.Size(14, 15)
        Label161.TabIndex = 5388
        Label161.Text = "8"
        Label161.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label162
        '
        Label162.AutoSize = True
        Label162.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label162.ForeColor = System.Drawing.Color.Green
        Label162.Location = New System.Drawing.Point(446, 629)
        Label162.Name = "Label162"
        Label162.Size = New System.Drawing.Size(14, 15)
        Label162.TabIndex = 5387
        Label162.Text = "9"
        Label162.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label163
        '
        Label163.AutoSize = True
        Label163.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label163.ForeColor = System.Drawing.Color.Green
        Label163.Location = New System.Drawing.Point(458, 629)
        Label163.Name = "Label163"
        Label163.Size = New System.Drawing.Size(21, 15)
        Label163.TabIndex = 5386
        Label163.Text = "10"
        Label163.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label153
        '
        Label153.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label153.ForeColor = System.Drawing.Color.Green
        Label153.Location = New System.Drawing.Point(0, 657)
        Label153.Name = "Label153"
        Label153.Size = New System.Drawing.Size(160, 15)
        Label153.TabIndex = 5385
        Label153.Text = "(סמן בית ג או טופס שיטתי)"
        Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label152
        '
        Label152.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label152.ForeColor = System.Drawing.Color.Green
        Label152.Location = New System.Drawing.Point(351, 657)
        Label152.Name = "Label152"
        Label152.Size = New System.Drawing.Size(103, 15)
        Label152.TabIndex = 5384
        Label152.Text = "(סמן בית ב)"
        Label152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label146
        '
        Label146.AutoSize = True
        Label146.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label146.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Label146.Location = New System.Drawing.Point(719, 77)
        Label146.Name = "Label146"
        Label146.Size = New System.Drawing.Size(18, 15)
        Label146.TabIndex = 5378
        Label146.Text = "-4"
        Label146.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label145
        '
        Label145.AutoSize = True
        Label145.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label145.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Label145.Location = New System.Drawing.Point(736, 77)
        Label145.Name = "Label145"
        Label145.Size = New System.Drawing.Size(18, 15)
        Label145.TabIndex = 5377
        Label145.Text = "-3"
        Label145.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label144
        '
        Label144.AutoSize = True
        Label144.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label144.ForeColor = System.Drawing.Color.Green
        Label144.Location = New System.Drawing.Point(753, 77)
        Label144.Name = "Label144"
        Label144.Size = New System.Drawing.Size(18, 15)
        Label144.TabIndex = 5376
        Label144.Text = "-2"
        Label144.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label143
        '
        Label143.AutoSize = True
        Label143.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label143.ForeColor = System.Drawing.Color.Blue
        Label143.Location = New System.Drawing.Point(768, 77)
        Label143.Name = "Label143"
        Label143.Size = New System.Drawing.Size(18, 15)
        Label143.TabIndex = 5375
        Label143.Text = "-1"
        Label143.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label141
        '
        Label141.AutoSize = True
        Label141.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label141.ForeColor = System.Drawing.Color.Blue
        Label141.Location = New System.Drawing.Point(4, 77)
        Label141.Name = "Label141"
        Label141.Size = New System.Drawing.Size(14, 15)
        Label141.TabIndex = 5373
        Label141.Text = "1"
        Label141.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label140
        '
        Label140.AutoSize = True
        Label140.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label140.ForeColor = System.Drawing.Color.Blue
        Label140.Location = New System.Drawing.Point(21, 77)
        Label140.Name = "Label140"
        Label140.Size = New System.Drawing.Size(14, 15)
        Label140.TabIndex = 5372
        Label140.Text = "2"
        Label140.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label139
        '
        Label139.AutoSize = True
        Label139.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label139.ForeColor = System.Drawing.Color.Blue
        Label139.Location = New System.Drawing.Point(38, 77)
        Label139.Name = "Label139"
        Label139.Size = New System.Drawing.Size(14, 15)
        Label139.TabIndex = 5371
        Label139.Text = "3"
        Label139.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label138
        '
        Label138.AutoSize = True
        Label138.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label138.ForeColor = System.Drawing.Color.Blue
        Label138.Location = New System.Drawing.Point(55, 77)
        Label138.Name = "Label138"
        Label138.Size = New System.Drawing.Size(14, 15)
        Label138.TabIndex = 5370
        Label138.Text = "4"
        Label138.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label137
        '
        Label137.AutoSize = True
        Label137.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label137.ForeColor = System.Drawing.Color.Blue
        Label137.Location = New System.Drawing.Point(72, 77)
        Label137.Name = "Label137"
        Label137.Size = New System.Drawing.Size(14, 15)
        Label137.TabIndex = 5369
        Label137.Text = "5"
        Label137.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label136
        '
        Label136.AutoSize = True
        Label136.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label136.ForeColor = System.Drawing.Color.Blue
        Label136.Location = New System.Drawing.Point(89, 77)
        Label136.Name = "Label136"
        Label136.Size = New System.Drawing.Size(14, 15)
        Label136.TabIndex = 5368
        Label136.Text = "6"
        Label136.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label135
        '
        Label135.AutoSize = True
        Label135.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label135.ForeColor = System.Drawing.Color.Blue
        Label135.Location = New System.Drawing.Point(106, 77)
        Label135.Name = "Label135"
        Label135.Size = New System.Drawing.Size(14, 15)
        Label135.TabIndex = 5367
        Label135.Text = "7"
        Label135.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label134
        '
        Label134.AutoSize = True
        Label134.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label134.ForeColor = System.Drawing.Color.Blue
        Label134.Location = New System.Drawing.Point(123, 77)
        Label134.Name = "Label134"
        Label134.Size = New System.Drawing.Size(14, 15)
        Label134.TabIndex = 5366
        Label134.Text = "8"
        Label134.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label130
        '
        Label130.AutoSize = True
        Label130.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label130.ForeColor = System.Drawing.Color.Blue
        Label130.Location = New System.Drawing.Point(139, 77)
        Label130.Name = "Label130"
        Label130.Size = New System.Drawing.Size(14, 15)
        Label130.TabIndex = 5365
        Label130.Text = "9"
        Label130.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label131
        '
        Label131.AutoSize = True
        Label131.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label131.ForeColor = System.Drawing.Color.Blue
        Label131.Location = New System.Drawing.Point(152, 77)
        Label131.Name = "Label131"
        Label131.Size = New System.Drawing.Size(21, 15)
        Label131.TabIndex = 5364
        Label131.Text = "10"
        Label131.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label132
        '
        Label132.AutoSize = True
        Label132.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label132.ForeColor = System.Drawing.Color.Blue
        Label132.Location = New System.Drawing.Point(169, 77)
        Label132.Name = "Label132"
        Label132.Size = New System.Drawing.Size(20, 15)
        Label132.TabIndex = 5363
        Label132.Text = "11"
        Label132.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label133
        '
        Label133.AutoSize = True
        Label133.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label133.ForeColor = System.Drawing.Color.Blue
        Label133.Location = New System.Drawing.Point(186, 77)
        Label133.Name = "Label133"
        Label133.Size = New System.Drawing.Size(21, 15)
        Label133.TabIndex = 5362
        Label133.Text = "12"
        Label133.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label122
        '
        Label122.AutoSize = True
        Label122.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label122.ForeColor = System.Drawing.Color.Blue
        Label122.Location = New System.Drawing.Point(203, 77)
        Label122.Name = "Label122"
        Label122.Size = New System.Drawing.Size(21, 15)
        Label122.TabIndex = 5361
        Label122.Text = "13"
        Label122.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label127
        '
        Label127.AutoSize = True
        Label127.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label127.ForeColor = System.Drawing.Color.Blue
        Label127.Location = New System.Drawing.Point(220, 77)
        Label127.Name = "Label127"
        Label127.Size = New System.Drawing.Size(21, 15)
        Label127.TabIndex = 5360
        Label127.Text = "14"
        Label127.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label128
        '
        Label128.AutoSize = True
        Label128.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label128.ForeColor = System.Drawing.Color.Blue
        Label128.Location = New System.Drawing.Point(237, 77)
        Label128.Name = "Label128"
        Label128.Size = New System.Drawing.Size(21, 15)
        Label128.TabIndex = 5359
        Label128.Text = "15"
        Label128.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label129
        '
        Label129.AutoSize = True
        Label129.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label129.ForeColor = System.Drawing.Color.Blue
        Label129.Location = New System.Drawing.Point(254, 77)
        Label129.Name = "Label129"
        Label129.Size = New System.Drawing.Size(21, 15)
        Label129.TabIndex = 5358
        Label129.Text = "16"
        Label129.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label121
        '
        Label121.AutoSize = True
        Label121.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label121.ForeColor = System.Drawing.Color.Blue
        Label121.Location = New System.Drawing.Point(271, 77)
        Label121.Name = "Label121"
        Label121.Size = New System.Drawing.Size(21, 15)
        Label121.TabIndex = 5357
        Label121.Text = "17"
        Label121.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label120
        '
        Label120.AutoSize = True
        Label120.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label120.ForeColor = System.Drawing.Color.Blue
        Label120.Location = New System.Drawing.Point(288, 77)
        Label120.Name = "Label120"
        Label120.Size = New System.Drawing.Size(21, 15)
        Label120.TabIndex = 5356
        Label120.Text = "18"
        Label120.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label119
        '
        Label119.AutoSize = True
        Label119.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label119.ForeColor = System.Drawing.Color.Blue
        Label119.Location = New System.Drawing.Point(305, 77)
        Label119.Name = "Label119"
        Label119.Size = New System.Drawing.Size(21, 15)
        Label119.TabIndex = 5355
        Label119.Text = "19"
        Label119.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label118
        '
        Label118.AutoSize = True
        Label118.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label118.ForeColor = System.Drawing.Color.Blue
        Label118.Location = New System.Drawing.Point(323, 77)
        Label118.Name = "Label118"
        Label118.Size = New System.Drawing.Size(21, 15)
        Label118.TabIndex = 5354
        Label118.Text = "20"
        Label118.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label102
        '
        Label102.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label102.ForeColor = System.Drawing.Color.Red
        Label102.Location = New System.Drawing.Point(25, 56)
        Label102.Name = "Label102"
        Label102.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Label102.Size = New System.Drawing.Size(337, 20)
        Label102.TabIndex = 5352
        Label102.Text = "הערה מהקובץ234567890123456789012345678"
        Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label103
        '
        Label103.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label103.ForeColor = System.Drawing.Color.Fuchsia
        Label103.Location = New System.Drawing.Point(61, 39)
        Label103.Name = "Label103"
        Label103.Size = New System.Drawing.Size(211, 25)
        Label103.TabIndex = 5351
        Label103.Text = "ישראל ישראלי"
        Label103.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label104
        '
        Label104.AutoSize = True
        Label104.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label104.ForeColor = System.Drawing.Color.Blue
        Label104.Location = New System.Drawing.Point(266, 39)
        Label104.Name = "Label104"
        Label104.Size = New System.Drawing.Size(37, 19)
        Label104.TabIndex = 5350
        Label104.Text = ":שם"
        '
        'Label105
        '
        Label105.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label105.ForeColor = System.Drawing.Color.Fuchsia
        Label105.Location = New System.Drawing.Point(201, 21)
        Label105.Name = "Label105"
        Label105.Size = New System.Drawing.Size(71, 26)
        Label105.TabIndex = 5349
        Label105.Text = "123456"
        Label105.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label106
        '
        Label106.AutoSize = True
        Label106.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label106.ForeColor = System.Drawing.Color.Blue
        Label106.Location = New System.Drawing.Point(265, 20)
        Label106.Name = "Label106"
        Label106.Size = New System.Drawing.Size(74, 19)
        Label106.TabIndex = 5348
        Label106.Text = ":מס' לקוח"
        '
        'Label107
        '
        Label107.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label107.ForeColor = System.Drawing.Color.Fuchsia
        Label107.Location = New System.Drawing.Point(10, 20)
        Label107.Name = "Label107"
        Label107.Size = New System.Drawing.Size(94, 25)
        Label107.TabIndex = 5347
        Label107.Text = "123456789"
        Label107.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label113
        '
        Label113.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label113.ForeColor = System.Drawing.Color.Fuchsia
        Label113.Location = New System.Drawing.Point(443, -3)
        Label113.Name = "Label113"
        Label113.Size = New System.Drawing.Size(32, 26)
        Label113.TabIndex = 5346
        Label113.Text = "4"
        Label113.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label114
        '
        Label114.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label114.ForeColor = System.Drawing.Color.Fuchsia
        Label114.Location = New System.Drawing.Point(376, 57)
        Label114.Name = "Label114"
        Label114.Size = New System.Drawing.Size(99, 19)
        Label114.TabIndex = 5345
        Label114.Text = "20000"
        Label114.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label115
        '
        Label115.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label115.ForeColor = System.Drawing.Color.Fuchsia
        Label115.Location = New System.Drawing.Point(421, 39)
        Label115.Name = "Label115"
        Label115.Size = New System.Drawing.Size(54, 25)
        Label115.TabIndex = 5344
        Label115.Text = "10"
        Label115.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label116
        '
        Label116.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label116.ForeColor = System.Drawing.Color.Fuchsia
        Label116.Location = New System.Drawing.Point(417, 20)
        Label116.Name = "Label116"
        Label116.Size = New System.Drawing.Size(58, 25)
        Label116.TabIndex = 5343
        Label116.Text = "25"
        Label116.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label117
        '
        Label117.AutoSize = True
        Label117.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label117.ForeColor = System.Drawing.Color.Blue
        Label117.Location = New System.Drawing.Point(102, 19)
        Label117.Name = "Label117"
        Label117.Size = New System.Drawing.Size(78, 19)
        Label117.TabIndex = 5342
        Label117.Text = ":טוטוקלאב"
        '
        'Label123
        '
        Label123.AutoSize = True
        Label123.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label123.ForeColor = System.Drawing.Color.Blue
        Label123.Location = New System.Drawing.Point(469, 0)
        Label123.Name = "Label123"
        Label123.Size = New System.Drawing.Size(115, 19)
        Label123.TabIndex = 5341
        Label123.Text = ":משחקים לטופס"
        '
        'Label124
        '
        Label124.AutoSize = True
        Label124.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label124.ForeColor = System.Drawing.Color.Blue
        Label124.Location = New System.Drawing.Point(469, 57)
        Label124.Name = "Label124"
        Label124.Size = New System.Drawing.Size(47, 19)
        Label124.TabIndex = 5340
        Label124.Text = ":מחיר"
        '
        'Label125
        '
        Label125.AutoSize = True
        Label125.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label125.ForeColor = System.Drawing.Color.Blue
        Label125.Location = New System.Drawing.Point(469, 38)
        Label125.Name = "Label125"
        Label125.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label125.Size = New System.Drawing.Size(92, 19)
        Label125.TabIndex = 5339
        Label125.Text = ":מחיר לטופס"
        '
        'Label126
        '
        Label126.AutoSize = True
        Label126.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label126.ForeColor = System.Drawing.Color.Blue
        Label126.Location = New System.Drawing.Point(469, 19)
        Label126.Name = "Label126"
        Label126.Size = New System.Drawing.Size(58, 19)
        Label126.TabIndex = 5338
        Label126.Text = ":טפסים"
        '
        'Label91
        '
        Label91.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label91.ForeColor = System.Drawing.Color.Red
        Label91.Location = New System.Drawing.Point(6, 671)
        Label91.Name = "Label91"
        Label91.RightToLeft = System.Windows.Forms.RightToLeft.No
        Label91.Size = New System.Drawing.Size(828, 23)
        Label91.TabIndex = 5337
        Label91.Text = "הערה"
        Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button3
        '
        Button3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button3.ForeColor = System.Drawing.Color.Black
        Button3.Location = New System.Drawing.Point(155, -1)
        Button3.Name = "Button3"
        Button3.Size = New System.Drawing.Size(53, 23)
        Button3.TabIndex = 4254
        Button3.Text = "בדיקה"
        Button3.UseVisualStyleBackColor = True
        Button3.Visible = False
        '
        'Label250
        '
        Label250.AutoSize = True
        Label250.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label250.ForeColor = System.Drawing.Color.Blue
        Label250.Location = New System.Drawing.Point(558, 91)
        Label250.Name = "Label250"
        Label250.Size = New System.Drawing.Size(14, 15)
        Label250.TabIndex = 5783
        Label250.Text = "1"
        Label250.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label251
        '
        Label251.AutoSize = True
        Label251.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label251.ForeColor = System.Drawing.Color.Blue
        Label251.Location = New System.Drawing.Point(542, 91)
        Label251.Name = "Label251"
        Label251.Size = New System.Drawing.Size(14, 15)
        Label251.TabIndex = 5782
        Label251.Text = "2"
        Label251.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label252
        '
        Label252.AutoSize = True
        Label252.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label252.ForeColor = System.Drawing.Color.Blue
        Label252.Location = New System.Drawing.Point(525, 91)
        Label252.Name = "Label252"
        Label252.Size = New System.Drawing.Size(14, 15)
        Label252.TabIndex = 5781
        Label252.Text = "3"
        Label252.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label253
        '
        Label253.AutoSize = True
        Label253.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label253.ForeColor = System.Drawing.Color.Blue
        Label253.Location = New System.Drawing.Point(508, 91)
        Label253.Name = "Label253"
        Label253.Size = New System.Drawing.Size(14, 15)
        Label253.TabIndex = 5780
        Label253.Text = "4"
        Label253.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label254
        '
        Label254.AutoSize = True
        Label254.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label254.ForeColor = System.Drawing.Color.Blue
        Label254.Location = New System.Drawing.Point(491, 91)
        Label254.Name = "Label254"
        Label254.Size = New System.Drawing.Size(14, 15)
        Label254.TabIndex = 5779
        Label254.Text = "5"
        Label254.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label255
        '
        Label255.AutoSize = True
        Label255.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label255.ForeColor = System.Drawing.Color.Blue
        Label255.Location = New System.Drawing.Point(475, 91)
        Label255.Name = "Label255"
        Label255.Size = New System.Drawing.Size(14, 15)
        Label255.TabIndex = 5778
        Label255.Text = "6"
        Label255.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label256
        '
        Label256.AutoSize = True
        Label256.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label256.ForeColor = System.Drawing.Color.Blue
        Label256.Location = New System.Drawing.Point(458, 91)
        Label256.Name = "Label256"
        Label256.Size = New System.Drawing.Size(14, 15)
        Label256.TabIndex = 5777
        Label256.Text = "7"
        Label256.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label249
        '
        Label249.AutoSize = True
        Label249.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Label249.ForeColor = System.Drawing.Color.Blue
        Label249.Location = New System.Drawing.Point(573, 101)
        Label249.Name = "Label249"
        Label249.Size = New System.Drawing.Size(62, 19)
        Label249.TabIndex = 5776
        Label249.Text = ":תוכנייה"
        Label249.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button289
        '
        Button289.BackColor = System.Drawing.Color.White
        Button289.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button289.Location = New System.Drawing.Point(293, 604)
        Button289.Name = "Button289"
        Button289.Size = New System.Drawing.Size(33, 21)
        Button289.TabIndex = 6183
        Button289.Text = "360"
        Button289.UseCompatibleTextRendering = True
        Button289.UseVisualStyleBackColor = False
        '
        'Button290
        '
        Button290.BackColor = System.Drawing.Color.White
        Button290.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button290.Location = New System.Drawing.Point(293, 583)
        Button290.Name = "Button290"
        Button290.Size = New System.Drawing.Size(33, 21)
        Button290.TabIndex = 6182
        Button290.Text = "359"
        Button290.UseCompatibleTextRendering = True
        Button290.UseVisualStyleBackColor = False
        '
        'Button291
        '
        Button291.BackColor = System.Drawing.Color.White
        Button291.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button291.Location = New System.Drawing.Point(293, 562)
        Button291.Name = "Button291"
        Button291.Size = New System.Drawing.Size(33, 21)
        Button291.TabIndex = 6181
        Button291.Text = "358"
        Button291.UseCompatibleTextRendering = True
        Button291.UseVisualStyleBackColor = False
        '
        'Button292
        '
        Button292.BackColor = System.Drawing.Color.White
        Button292.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button292.Location = New System.Drawing.Point(293, 541)
        Button292.Name = "Button292"
        Button292.Size = New System.Drawing.Size(33, 21)
        Button292.TabIndex = 6180
        Button292.Text = "357"
        Button292.UseCompatibleTextRendering = True
        Button292.UseVisualStyleBackColor = False
        '
        'Button293
        '
        Button293.BackColor = System.Drawing.Color.White
        Button293.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button293.Location = New System.Drawing.Point(293, 520)
        Button293.Name = "Button293"
        Button293.Size = New System.Drawing.Size(33, 21)
        Button293.TabIndex = 6179
        Button293.Text = "356"
        Button293.UseCompatibleTextRendering = True
        Button293.UseVisualStyleBackColor = False
        '
        'Button294
        '
        Button294.BackColor = System.Drawing.Color.White
        Button294.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button294.Location = New System.Drawing.Point(293, 499)
        Button294.Name = "Button294"
        Button294.Size = New System.Drawing.Size(33, 21)
        Button294.TabIndex = 6178
        Button294.Text = "355"
        Button294.UseCompatibleTextRendering = True
        Button294.UseVisualStyleBackColor = False
        '
        'Button295
        '
        Button295.BackColor = System.Drawing.Color.White
        Button295.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button295.Location = New System.Drawing.Point(293, 478)
        Button295.Name = "Button295"
        Button295.Size = New System.Drawing.Size(33, 21)
        Button295.TabIndex = 6177
        Button295.Text = "354"
        Button295.UseCompatibleTextRendering = True
        Button295.UseVisualStyleBackColor = False
        '
        'Button296
        '
        Button296.BackColor = System.Drawing.Color.White
        Button296.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button296.Location = New System.Drawing.Point(293, 457)
        Button296.Name = "Button296"
        Button296.Size = New System.Drawing.Size(33, 21)
        Button296.TabIndex = 6176
        Button296.Text = "353"
        Button296.UseCompatibleTextRendering = True
        Button296.UseVisualStyleBackColor = False
        '
        'Button297
        '
        Button297.BackColor = System.Drawing.Color.White
        Button297.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button297.Location = New System.Drawing.Point(293, 436)
        Button297.Name = "Button297"
        Button297.Size = New System.Drawing.Size(33, 21)
        Button297.TabIndex = 6175
        Button297.Text = "352"
        Button297.UseCompatibleTextRendering = True
        Button297.UseVisualStyleBackColor = False
        '
        'Button298
        '
        Button298.BackColor = System.Drawing.Color.White
        Button298.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button298.Location = New System.Drawing.Point(293, 415)
        Button298.Name = "Button298"
        Button298.Size = New System.Drawing.Size(33, 21)
        Button298.TabIndex = 6174
        Button298.Text = "351"
        Button298.UseCompatibleTextRendering = True
        Button298.UseVisualStyleBackColor = False
        '
        'Button299
        '
        Button299.BackColor = System.Drawing.Color.White
        Button299.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button299.Location = New System.Drawing.Point(293, 394)
        Button299.Name = "Button299"
        Button299.Size = New System.Drawing.Size(33, 21)
        Button299.TabIndex = 6173
        Button299.Text = "350"
        Button299.UseCompatibleTextRendering = True
        Button299.UseVisualStyleBackColor = False
        '
        'Button300
        '
        Button300.BackColor = System.Drawing.Color.White
        Button300.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button300.Location = New System.Drawing.Point(293, 373)
        Button300.Name = "Button300"
        Button300.Size = New System.Drawing.Size(33, 21)
        Button300.TabIndex = 6172
        Button300.Text = "349"
        Button300.UseCompatibleTextRendering = True
        Button300.UseVisualStyleBackColor = False
        '
        'Button301
        '
        Button301.BackColor = System.Drawing.Color.White
        Button301.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button301.Location = New System.Drawing.Point(293, 352)
        Button301.Name = "Button301"
        Button301.Size = New System.Drawing.Size(33, 21)
        Button301.TabIndex = 6171
        Button301.Text = "348"
        Button301.UseCompatibleTextRendering = True
        Button301.UseVisualStyleBackColor = False
        '
        'Button302
        '
        Button302.BackColor = System.Drawing.Color.White
        Button302.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button302.Location = New System.Drawing.Point(293, 331)
        Button302.Name = "Button302"
        Button302.Size = New System.Drawing.Size(33, 21)
        Button302.TabIndex = 6170
        Button302.Text = "347"
        Button302.UseCompatibleTextRendering = True
        Button302.UseVisualStyleBackColor = False
        '
        'Button303
        '
        Button303.BackColor = System.Drawing.Color.White
        Button303.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button303.Location = New System.Drawing.Point(293, 310)
        Button303.Name = "Button303"
        Button303.Size = New System.Drawing.Size(33, 21)
        Button303.TabIndex = 6169
        Button303.Text = "346"
        Button303.UseCompatibleTextRendering = True
        Button303.UseVisualStyleBackColor = False
        '
        'Button304
        '
        Button304.BackColor = System.Drawing.Color.White
        Button304.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Button304.Location = New System.Drawing.Point(293, 289)
        Button304.Name = "Button304"
        Button304.Size = New System.Drawing.Size(33, 21)
    End Sub

End Class
