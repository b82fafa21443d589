Partial Class Form35
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form35))
        Me.Label322.TabIndex = 2986
        Me.Label322.Text = "1"
        Me.Label322.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label349
        '
        Me.Label349.AutoSize = True
        Me.Label349.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label349.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label349.Location = New System.Drawing.Point(363, 414)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(14, 13)
        Me.Label349.TabIndex = 3006
        Me.Label349.Text = "0"
        Me.Label349.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label324
        '
        Me.Label324.AutoSize = True
        Me.Label324.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label324.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label324.Location = New System.Drawing.Point(522, 414)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(14, 13)
        Me.Label324.TabIndex = 3005
        Me.Label324.Text = "8"
        Me.Label324.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label325
        '
        Me.Label325.AutoSize = True
        Me.Label325.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label325.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label325.Location = New System.Drawing.Point(502, 414)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(14, 13)
        Me.Label325.TabIndex = 3004
        Me.Label325.Text = "7"
        Me.Label325.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label326
        '
        Me.Label326.AutoSize = True
        Me.Label326.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label326.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label326.Location = New System.Drawing.Point(558, 414)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(21, 13)
        Me.Label326.TabIndex = 3003
        Me.Label326.Text = "10"
        Me.Label326.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label327
        '
        Me.Label327.AutoSize = True
        Me.Label327.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label327.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label327.Location = New System.Drawing.Point(542, 414)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(14, 13)
        Me.Label327.TabIndex = 3002
        Me.Label327.Text = "9"
        Me.Label327.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label328
        '
        Me.Label328.AutoSize = True
        Me.Label328.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label328.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label328.Location = New System.Drawing.Point(482, 414)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(14, 13)
        Me.Label328.TabIndex = 3001
        Me.Label328.Text = "6"
        Me.Label328.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label329
        '
        Me.Label329.AutoSize = True
        Me.Label329.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label329.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label329.Location = New System.Drawing.Point(462, 414)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(14, 13)
        Me.Label329.TabIndex = 3000
        Me.Label329.Text = "5"
        Me.Label329.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label330
        '
        Me.Label330.AutoSize = True
        Me.Label330.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label330.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label330.Location = New System.Drawing.Point(442, 414)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(14, 13)
        Me.Label330.TabIndex = 2999
        Me.Label330.Text = "4"
        Me.Label330.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label331
        '
        Me.Label331.AutoSize = True
        Me.Label331.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label331.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label331.Location = New System.Drawing.Point(422, 414)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(14, 13)
        Me.Label331.TabIndex = 2998
        Me.Label331.Text = "3"
        Me.Label331.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label332
        '
        Me.Label332.AutoSize = True
        Me.Label332.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label332.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label332.Location = New System.Drawing.Point(402, 414)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(14, 13)
        Me.Label332.TabIndex = 2997
        Me.Label332.Text = "2"
        Me.Label332.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label333
        '
        Me.Label333.AutoSize = True
        Me.Label333.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label333.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label333.Location = New System.Drawing.Point(383, 414)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(14, 13)
        Me.Label333.TabIndex = 2996
        Me.Label333.Text = "1"
        Me.Label333.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label74.Location = New System.Drawing.Point(600, 494)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(21, 13)
        Me.Label74.TabIndex = 3037
        Me.Label74.Text = "37"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label75.Location = New System.Drawing.Point(579, 494)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(21, 13)
        Me.Label75.TabIndex = 3036
        Me.Label75.Text = "36"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label76.Location = New System.Drawing.Point(559, 494)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(21, 13)
        Me.Label76.TabIndex = 3035
        Me.Label76.Text = "35"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label77.Location = New System.Drawing.Point(540, 494)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(21, 13)
        Me.Label77.TabIndex = 3034
        Me.Label77.Text = "34"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label78.Location = New System.Drawing.Point(519, 494)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(21, 13)
        Me.Label78.TabIndex = 3033
        Me.Label78.Text = "33"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label92.Location = New System.Drawing.Point(499, 494)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(21, 13)
        Me.Label92.TabIndex = 3032
        Me.Label92.Text = "32"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label334
        '
        Me.Label334.AutoSize = True
        Me.Label334.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label334.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label334.Location = New System.Drawing.Point(480, 494)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(21, 13)
        Me.Label334.TabIndex = 3031
        Me.Label334.Text = "31"
        Me.Label334.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label73.Location = New System.Drawing.Point(459, 494)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(21, 13)
        Me.Label73.TabIndex = 3030
        Me.Label73.Text = "30"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label72.Location = New System.Drawing.Point(439, 494)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(21, 13)
        Me.Label72.TabIndex = 3029
        Me.Label72.Text = "29"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label71.Location = New System.Drawing.Point(419, 494)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(21, 13)
        Me.Label71.TabIndex = 3028
        Me.Label71.Text = "28"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label70.Location = New System.Drawing.Point(400, 494)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(21, 13)
        Me.Label70.TabIndex = 3027
        Me.Label70.Text = "27"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label68.Location = New System.Drawing.Point(379, 494)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(21, 13)
        Me.Label68.TabIndex = 3026
        Me.Label68.Text = "26"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label67.Location = New System.Drawing.Point(359, 494)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(21, 13)
        Me.Label67.TabIndex = 3025
        Me.Label67.Text = "25"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label66.Location = New System.Drawing.Point(340, 494)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(21, 13)
        Me.Label66.TabIndex = 3024
        Me.Label66.Text = "24"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label65.Location = New System.Drawing.Point(319, 494)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(21, 13)
        Me.Label65.TabIndex = 3023
        Me.Label65.Text = "23"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label63.Location = New System.Drawing.Point(299, 494)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(21, 13)
        Me.Label63.TabIndex = 3022
        Me.Label63.Text = "22"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label62.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label62.Location = New System.Drawing.Point(280, 494)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(21, 13)
        Me.Label62.TabIndex = 3021
        Me.Label62.Text = "21"
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(259, 494)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(21, 13)
        Me.Label7.TabIndex = 3020
        Me.Label7.Text = "20"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(239, 494)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(21, 13)
        Me.Label12.TabIndex = 3019
        Me.Label12.Text = "19"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(23, 494)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(14, 13)
        Me.Label13.TabIndex = 3018
        Me.Label13.Text = "8"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(4, 494)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(14, 13)
        Me.Label15.TabIndex = 3017
        Me.Label15.Text = "7"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(199, 494)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(21, 13)
        Me.Label16.TabIndex = 3016
        Me.Label16.Text = "17"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(139, 494)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(21, 13)
        Me.Label17.TabIndex = 3015
        Me.Label17.Text = "14"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(80, 494)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(21, 13)
        Me.Label18.TabIndex = 3014
        Me.Label18.Text = "11"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(179, 494)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(21, 13)
        Me.Label20.TabIndex = 3013
        Me.Label20.Text = "16"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(119, 494)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(21, 13)
        Me.Label21.TabIndex = 3012
        Me.Label21.Text = "13"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label55.Location = New System.Drawing.Point(59, 494)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(21, 13)
        Me.Label55.TabIndex = 3011
        Me.Label55.Text = "10"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label57.Location = New System.Drawing.Point(219, 494)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(21, 13)
        Me.Label57.TabIndex = 3010
        Me.Label57.Text = "18"
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label58.Location = New System.Drawing.Point(159, 494)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(21, 13)
        Me.Label58.TabIndex = 3009
        Me.Label58.Text = "15"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label59.Location = New System.Drawing.Point(99, 494)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(21, 13)
        Me.Label59.TabIndex = 3008
        Me.Label59.Text = "12"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label61.Location = New System.Drawing.Point(43, 494)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(14, 13)
        Me.Label61.TabIndex = 3007
        Me.Label61.Text = "9"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label352
        '
        Me.Label352.AutoSize = True
        Me.Label352.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label352.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label352.Location = New System.Drawing.Point(124, 531)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(14, 13)
        Me.Label352.TabIndex = 3047
        Me.Label352.Text = "8"
        Me.Label352.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label353
        '
        Me.Label353.AutoSize = True
        Me.Label353.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label353.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label353.Location = New System.Drawing.Point(104, 531)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(14, 13)
        Me.Label353.TabIndex = 3046
        Me.Label353.Text = "7"
        Me.Label353.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label356
        '
        Me.Label356.AutoSize = True
        Me.Label356.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label356.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label356.Location = New System.Drawing.Point(179, 531)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(21, 13)
        Me.Label356.TabIndex = 3045
        Me.Label356.Text = "12"
        Me.Label356.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label359
        '
        Me.Label359.AutoSize = True
        Me.Label359.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label359.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label359.Location = New System.Drawing.Point(159, 531)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(21, 13)
        Me.Label359.TabIndex = 3044
        Me.Label359.Text = "10"
        Me.Label359.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label363
        '
        Me.Label363.AutoSize = True
        Me.Label363.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label363.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label363.Location = New System.Drawing.Point(144, 531)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(14, 13)
        Me.Label363.TabIndex = 3043
        Me.Label363.Text = "9"
        Me.Label363.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label364
        '
        Me.Label364.AutoSize = True
        Me.Label364.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label364.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label364.Location = New System.Drawing.Point(84, 531)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(14, 13)
        Me.Label364.TabIndex = 3042
        Me.Label364.Text = "6"
        Me.Label364.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label365
        '
        Me.Label365.AutoSize = True
        Me.Label365.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label365.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label365.Location = New System.Drawing.Point(64, 531)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(14, 13)
        Me.Label365.TabIndex = 3041
        Me.Label365.Text = "5"
        Me.Label365.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label366
        '
        Me.Label366.AutoSize = True
        Me.Label366.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label366.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label366.Location = New System.Drawing.Point(44, 531)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(14, 13)
        Me.Label366.TabIndex = 3040
        Me.Label366.Text = "4"
        Me.Label366.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label367
        '
        Me.Label367.AutoSize = True
        Me.Label367.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label367.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label367.Location = New System.Drawing.Point(24, 531)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(14, 13)
        Me.Label367.TabIndex = 3039
        Me.Label367.Text = "3"
        Me.Label367.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label368
        '
        Me.Label368.AutoSize = True
        Me.Label368.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label368.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label368.Location = New System.Drawing.Point(3, 531)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(14, 13)
        Me.Label368.TabIndex = 3038
        Me.Label368.Text = "2"
        Me.Label368.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Green
        Me.Label9.Location = New System.Drawing.Point(581, 384)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(58, 19)
        Me.Label9.TabIndex = 3050
        Me.Label9.Text = ":רצופים"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label9, resources.GetString("Label9.ToolTip"))
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.Green
        Me.Button5.Location = New System.Drawing.Point(321, 2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(102, 25)
        Me.Button5.TabIndex = 3053
        Me.Button5.Text = "הדפס טופס"
        Me.ToolTip1.SetToolTip(Me.Button5, ".הדפס טופס בודד כדי לבחון את דיוק ההדפסה" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "אם הטופס " & _
        "תקין הדפס ברצף באמצעות כפתור" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ".הדפס בצד ימין מחוץ לטופס")
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.Green
        Me.Button7.Location = New System.Drawing.Point(227, 2)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(92, 25)
        Me.Button7.TabIndex = 3054
        Me.Button7.Text = "תקן הדפסה"
        Me.ToolTip1.SetToolTip(Me.Button7, ".פתיחת חלון לביצוע כיווני הדפסה")
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.Blue
        Me.Button9.Location = New System.Drawing.Point(605, 28)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(76, 25)
        Me.Button9.TabIndex = 3057
        Me.Button9.Text = "טבלאות"
        Me.ToolTip1.SetToolTip(Me.Button9, "טבלאות לשיטות טוטו")
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Button10.ForeColor = System.Drawing.Color.Blue
        Me.Button10.Location = New System.Drawing.Point(605, 54)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(76, 25)
        Me.Button10.TabIndex = 3060
        Me.Button10.Text = "אפשרויות"
        Me.ToolTip1.SetToolTip(Me.Button10, resources.GetString("Button10.ToolTip"))
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Label362
        '
        Me.Label362.AutoSize = True
        Me.Label362.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label362.ForeColor = System.Drawing.Color.Green
        Me.Label362.Location = New System.Drawing.Point(217, 461)
        Me.Label362.Name = "Label362"
        Me.Label362.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label362.Size = New System.Drawing.Size(68, 19)
        Me.Label362.TabIndex = 3068
        Me.Label362.Text = "הפרשים:"
        Me.Label362.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label362, resources.GetString("Label362.ToolTip"))
        '
        'Label381
        '
        Me.Label381.AutoSize = True
        Me.Label381.Font = New System.Drawing.Font("Arial", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label381.ForeColor = System.Drawing.Color.Green
        Me.Label381.Location = New System.Drawing.Point(405, 523)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(91, 18)
        Me.Label381.TabIndex = 3080
        Me.Label381.Text = "שיטה חיצונית"
        Me.Label381.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip1.SetToolTip(Me.Label381, resources.GetString("Label381.ToolTip"))
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.BackColor = System.Drawing.Color.Yellow
        Me.Label93.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label93.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Location = New System.Drawing.Point(67, 47)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(58, 20)
        Me.Label93.TabIndex = 3059
        Me.Label93.Text = "הסברים"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label93.Visible = False
        '
        'Label276
        '
        Me.Label276.AutoSize = True
        Me.Label276.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label276.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label276.Location = New System.Drawing.Point(199, 531)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(21, 13)
        Me.Label276.TabIndex = 3061
        Me.Label276.Text = "24"
        Me.Label276.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label354
        '
        Me.Label354.AutoSize = True
        Me.Label354.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label354.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label354.Location = New System.Drawing.Point(219, 531)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(21, 13)
        Me.Label354.TabIndex = 3062
        Me.Label354.Text = "36"
        Me.Label354.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label355
        '
        Me.Label355.AutoSize = True
        Me.Label355.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label355.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label355.Location = New System.Drawing.Point(239, 531)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(21, 13)
        Me.Label355.TabIndex = 3063
        Me.Label355.Text = "48"
        Me.Label355.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label357
        '
        Me.Label357.AutoSize = True
        Me.Label357.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label357.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label357.Location = New System.Drawing.Point(259, 531)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(21, 13)
        Me.Label357.TabIndex = 3064
        Me.Label357.Text = "60"
        Me.Label357.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label358
        '
        Me.Label358.AutoSize = True
        Me.Label358.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label358.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label358.Location = New System.Drawing.Point(279, 531)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(21, 13)
        Me.Label358.TabIndex = 3065
        Me.Label358.Text = "70"
        Me.Label358.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label360
        '
        Me.Label360.AutoSize = True
        Me.Label360.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label360.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label360.Location = New System.Drawing.Point(300, 531)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(21, 13)
        Me.Label360.TabIndex = 3066
        Me.Label360.Text = "80"
        Me.Label360.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label361
        '
        Me.Label361.AutoSize = True
        Me.Label361.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label361.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label361.Location = New System.Drawing.Point(319, 531)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(21, 13)
        Me.Label361.TabIndex = 3067
        Me.Label361.Text = "90"
        Me.Label361.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label370
        '
        Me.Label370.AutoSize = True
        Me.Label370.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label370.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label370.Location = New System.Drawing.Point(3, 452)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(14, 13)
        Me.Label370.TabIndex = 3079
        Me.Label370.Text = "1"
        Me.Label370.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label371
        '
        Me.Label371.AutoSize = True
        Me.Label371.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label371.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label371.Location = New System.Drawing.Point(143, 452)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(14, 13)
        Me.Label371.TabIndex = 3078
        Me.Label371.Text = "8"
        Me.Label371.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label372
        '
        Me.Label372.AutoSize = True
        Me.Label372.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label372.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label372.Location = New System.Drawing.Point(122, 452)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(14, 13)
        Me.Label372.TabIndex = 3077
        Me.Label372.Text = "7"
        Me.Label372.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label373
        '
        Me.Label373.AutoSize = True
        Me.Label373.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label373.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label373.Location = New System.Drawing.Point(199, 452)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(21, 13)
        Me.Label373.TabIndex = 3076
        Me.Label373.Text = "11"
        Me.Label373.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label374
        '
        Me.Label374.AutoSize = True
        Me.Label374.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label374.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label374.Location = New System.Drawing.Point(178, 452)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(21, 13)
        Me.Label374.TabIndex = 3075
        Me.Label374.Text = "10"
        Me.Label374.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label375
        '
        Me.Label375.AutoSize = True
        Me.Label375.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label375.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label375.Location = New System.Drawing.Point(162, 452)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(14, 13)
        Me.Label375.TabIndex = 3074
        Me.Label375.Text = "9"
        Me.Label375.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label376
        '
        Me.Label376.AutoSize = True
        Me.Label376.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label376.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label376.Location = New System.Drawing.Point(102, 452)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(14, 13)
        Me.Label376.TabIndex = 3073
        Me.Label376.Text = "6"
        Me.Label376.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label377
        '
        Me.Label377.AutoSize = True
        Me.Label377.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label377.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label377.Location = New System.Drawing.Point(82, 452)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(14, 13)
        Me.Label377.TabIndex = 3072
        Me.Label377.Text = "5"
        Me.Label377.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label378
        '
        Me.Label378.AutoSize = True
        Me.Label378.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label378.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label378.Location = New System.Drawing.Point(62, 452)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(14, 13)
        Me.Label378.TabIndex = 3071
        Me.Label378.Text = "4"
        Me.Label378.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label379
        '
        Me.Label379.AutoSize = True
        Me.Label379.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label379.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label379.Location = New System.Drawing.Point(42, 452)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(14, 13)
        Me.Label379.TabIndex = 3070
        Me.Label379.Text = "3"
        Me.Label379.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label380
        '
        Me.Label380.AutoSize = True
        Me.Label380.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(177, Byte))
        Me.Label380.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label380.Location = New System.Drawing.Point(23, 452)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(14, 13)
        Me.Label380.TabIndex = 3069
        Me.Label380.Text = "2"
        Me.Label380.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'CheckboxC385
        '
        Me.CheckboxC385.AutoSize = True
        Me.CheckboxC385.Location = New System.Drawing.Point(3, 23)
        Me.CheckboxC385.Name = "CheckboxC385"
        Me.CheckboxC385.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC385.TabIndex = 415
        Me.CheckboxC385.UseVisualStyleBackColor = True
        Me.CheckboxC385.Visible = False
        '
        'CheckboxC386
        '
        Me.CheckboxC386.AutoSize = True
        Me.CheckboxC386.Location = New System.Drawing.Point(23, 23)
        Me.CheckboxC386.Name = "CheckboxC386"
        Me.CheckboxC386.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC386.TabIndex = 414
        Me.CheckboxC386.UseVisualStyleBackColor = True
        Me.CheckboxC386.Visible = False
        '
        'CheckboxC387
        '
        Me.CheckboxC387.AutoSize = True
        Me.CheckboxC387.Location = New System.Drawing.Point(43, 23)
        Me.CheckboxC387.Name = "CheckboxC387"
        Me.CheckboxC387.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC387.TabIndex = 413
        Me.CheckboxC387.UseVisualStyleBackColor = True
        Me.CheckboxC387.Visible = False
        '
        'CheckboxC388
        '
        Me.CheckboxC388.AutoSize = True
        Me.CheckboxC388.Location = New System.Drawing.Point(63, 23)
        Me.CheckboxC388.Name = "CheckboxC388"
        Me.CheckboxC388.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC388.TabIndex = 412
        Me.CheckboxC388.UseVisualStyleBackColor = True
        Me.CheckboxC388.Visible = False
        '
        'CheckboxC389
        '
        Me.CheckboxC389.AutoSize = True
        Me.CheckboxC389.Location = New System.Drawing.Point(83, 23)
        Me.CheckboxC389.Name = "CheckboxC389"
        Me.CheckboxC389.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC389.TabIndex = 411
        Me.CheckboxC389.UseVisualStyleBackColor = True
        Me.CheckboxC389.Visible = False
        '
        'CheckboxC390
        '
        Me.CheckboxC390.AutoSize = True
        Me.CheckboxC390.Location = New System.Drawing.Point(103, 23)
        Me.CheckboxC390.Name = "CheckboxC390"
        Me.CheckboxC390.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC390.TabIndex = 410
        Me.CheckboxC390.UseVisualStyleBackColor = True
        Me.CheckboxC390.Visible = False
        '
        'CheckboxC391
        '
        Me.CheckboxC391.AutoSize = True
        Me.CheckboxC391.Location = New System.Drawing.Point(123, 23)
        Me.CheckboxC391.Name = "CheckboxC391"
        Me.CheckboxC391.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC391.TabIndex = 409
        Me.CheckboxC391.UseVisualStyleBackColor = True
        Me.CheckboxC391.Visible = False
        '
        'CheckboxC392
        '
        Me.CheckboxC392.AutoSize = True
        Me.CheckboxC392.Location = New System.Drawing.Point(144, 47)
        Me.CheckboxC392.Name = "CheckboxC392"
        Me.CheckboxC392.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC392.TabIndex = 408
        Me.CheckboxC392.UseVisualStyleBackColor = True
        '
        'CheckboxC393
        '
        Me.CheckboxC393.AutoSize = True
        Me.CheckboxC393.Location = New System.Drawing.Point(164, 47)
        Me.CheckboxC393.Name = "CheckboxC393"
        Me.CheckboxC393.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC393.TabIndex = 407
        Me.CheckboxC393.UseVisualStyleBackColor = True
        '
        'CheckboxC394
        '
        Me.CheckboxC394.AutoSize = True
        Me.CheckboxC394.Location = New System.Drawing.Point(184, 47)
        Me.CheckboxC394.Name = "CheckboxC394"
        Me.CheckboxC394.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC394.TabIndex = 406
        Me.CheckboxC394.UseVisualStyleBackColor = True
        '
        'CheckboxC395
        '
        Me.CheckboxC395.AutoSize = True
        Me.CheckboxC395.Location = New System.Drawing.Point(204, 47)
        Me.CheckboxC395.Name = "CheckboxC395"
        Me.CheckboxC395.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC395.TabIndex = 405
        Me.CheckboxC395.UseVisualStyleBackColor = True
        '
        'CheckboxC396
        '
        Me.CheckboxC396.AutoSize = True
        Me.CheckboxC396.Location = New System.Drawing.Point(224, 23)
        Me.CheckboxC396.Name = "CheckboxC396"
        Me.CheckboxC396.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC396.TabIndex = 404
        Me.CheckboxC396.UseVisualStyleBackColor = True
        Me.CheckboxC396.Visible = False
        '
        'CheckboxC397
        '
        Me.CheckboxC397.AutoSize = True
        Me.CheckboxC397.Location = New System.Drawing.Point(244, 23)
        Me.CheckboxC397.Name = "CheckboxC397"
        Me.CheckboxC397.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC397.TabIndex = 403
        Me.CheckboxC397.UseVisualStyleBackColor = True
        Me.CheckboxC397.Visible = False
        '
        'CheckboxC398
        '
        Me.CheckboxC398.AutoSize = True
        Me.CheckboxC398.Location = New System.Drawing.Point(264, 23)
        Me.CheckboxC398.Name = "CheckboxC398"
        Me.CheckboxC398.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC398.TabIndex = 402
        Me.CheckboxC398.UseVisualStyleBackColor = True
        Me.CheckboxC398.Visible = False
        '
        'CheckboxC399
        '
        Me.CheckboxC399.AutoSize = True
        Me.CheckboxC399.Location = New System.Drawing.Point(284, 23)
        Me.CheckboxC399.Name = "CheckboxC399"
        Me.CheckboxC399.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC399.TabIndex = 401
        Me.CheckboxC399.UseVisualStyleBackColor = True
        Me.CheckboxC399.Visible = False
        '
        'CheckboxC400
        '
        Me.CheckboxC400.AutoSize = True
        Me.CheckboxC400.Location = New System.Drawing.Point(304, 47)
        Me.CheckboxC400.Name = "CheckboxC400"
        Me.CheckboxC400.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC400.TabIndex = 400
        Me.CheckboxC400.UseVisualStyleBackColor = True
        '
        'CheckboxC401
        '
        Me.CheckboxC401.AutoSize = True
        Me.CheckboxC401.Location = New System.Drawing.Point(324, 47)
        Me.CheckboxC401.Name = "CheckboxC401"
        Me.CheckboxC401.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC401.TabIndex = 399
        Me.CheckboxC401.UseVisualStyleBackColor = True
        '
        'CheckboxC402
        '
        Me.CheckboxC402.AutoSize = True
        Me.CheckboxC402.Location = New System.Drawing.Point(344, 23)
        Me.CheckboxC402.Name = "CheckboxC402"
        Me.CheckboxC402.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC402.TabIndex = 398
        Me.CheckboxC402.UseVisualStyleBackColor = True
        Me.CheckboxC402.Visible = False
        '
        'CheckboxC403
        '
        Me.CheckboxC403.AutoSize = True
        Me.CheckboxC403.Location = New System.Drawing.Point(364, 23)
        Me.CheckboxC403.Name = "CheckboxC403"
        Me.CheckboxC403.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC403.TabIndex = 397
        Me.CheckboxC403.UseVisualStyleBackColor = True
        Me.CheckboxC403.Visible = False
        '
        'CheckboxC404
        '
        Me.CheckboxC404.AutoSize = True
        Me.CheckboxC404.Location = New System.Drawing.Point(384, 23)
        Me.CheckboxC404.Name = "CheckboxC404"
        Me.CheckboxC404.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC404.TabIndex = 396
        Me.CheckboxC404.UseVisualStyleBackColor = True
        Me.CheckboxC404.Visible = False
        '
        'CheckboxC405
        '
        Me.CheckboxC405.AutoSize = True
    End Sub

End Class
