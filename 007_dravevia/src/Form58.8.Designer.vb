Partial Class Form58
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        '
        'CheckboxC1354
        '
        Me.CheckboxC1354.Location = New System.Drawing.Point(492, 79)
        Me.CheckboxC1354.Name = "CheckboxC1354"
        Me.CheckboxC1354.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1354.TabIndex = 5673
        Me.CheckboxC1354.UseVisualStyleBackColor = True
        Me.CheckboxC1354.Visible = False
        '
        'CheckboxC1355
        '
        Me.CheckboxC1355.AutoSize = True
        Me.CheckboxC1355.Location = New System.Drawing.Point(509, 79)
        Me.CheckboxC1355.Name = "CheckboxC1355"
        Me.CheckboxC1355.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1355.TabIndex = 5672
        Me.CheckboxC1355.UseVisualStyleBackColor = True
        Me.CheckboxC1355.Visible = False
        '
        'CheckboxC1356
        '
        Me.CheckboxC1356.AutoSize = True
        Me.CheckboxC1356.Location = New System.Drawing.Point(526, 79)
        Me.CheckboxC1356.Name = "CheckboxC1356"
        Me.CheckboxC1356.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1356.TabIndex = 5671
        Me.CheckboxC1356.UseVisualStyleBackColor = True
        Me.CheckboxC1356.Visible = False
        '
        'CheckboxC1357
        '
        Me.CheckboxC1357.AutoSize = True
        Me.CheckboxC1357.Location = New System.Drawing.Point(543, 79)
        Me.CheckboxC1357.Name = "CheckboxC1357"
        Me.CheckboxC1357.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1357.TabIndex = 5670
        Me.CheckboxC1357.UseVisualStyleBackColor = True
        Me.CheckboxC1357.Visible = False
        '
        'CheckboxC1358
        '
        Me.CheckboxC1358.AutoSize = True
        Me.CheckboxC1358.Location = New System.Drawing.Point(560, 79)
        Me.CheckboxC1358.Name = "CheckboxC1358"
        Me.CheckboxC1358.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1358.TabIndex = 5669
        Me.CheckboxC1358.UseVisualStyleBackColor = True
        Me.CheckboxC1358.Visible = False
        '
        'CheckboxC1359
        '
        Me.CheckboxC1359.AutoSize = True
        Me.CheckboxC1359.Location = New System.Drawing.Point(577, 79)
        Me.CheckboxC1359.Name = "CheckboxC1359"
        Me.CheckboxC1359.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1359.TabIndex = 5668
        Me.CheckboxC1359.UseVisualStyleBackColor = True
        Me.CheckboxC1359.Visible = False
        '
        'CheckboxC1001
        '
        Me.CheckboxC1001.AutoSize = True
        Me.CheckboxC1001.Location = New System.Drawing.Point(2, 150)
        Me.CheckboxC1001.Name = "CheckboxC1001"
        Me.CheckboxC1001.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1001.TabIndex = 5666
        Me.CheckboxC1001.UseVisualStyleBackColor = True
        '
        'CheckboxC1002
        '
        Me.CheckboxC1002.AutoSize = True
        Me.CheckboxC1002.Location = New System.Drawing.Point(17, 150)
        Me.CheckboxC1002.Name = "CheckboxC1002"
        Me.CheckboxC1002.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1002.TabIndex = 5665
        Me.CheckboxC1002.UseVisualStyleBackColor = True
        '
        'CheckboxC1003
        '
        Me.CheckboxC1003.AutoSize = True
        Me.CheckboxC1003.Location = New System.Drawing.Point(32, 150)
        Me.CheckboxC1003.Name = "CheckboxC1003"
        Me.CheckboxC1003.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1003.TabIndex = 5664
        Me.CheckboxC1003.UseVisualStyleBackColor = True
        '
        'CheckboxC1004
        '
        Me.CheckboxC1004.AutoSize = True
        Me.CheckboxC1004.Location = New System.Drawing.Point(50, 150)
        Me.CheckboxC1004.Name = "CheckboxC1004"
        Me.CheckboxC1004.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1004.TabIndex = 5663
        Me.CheckboxC1004.UseVisualStyleBackColor = True
        '
        'CheckboxC1005
        '
        Me.CheckboxC1005.AutoSize = True
        Me.CheckboxC1005.Location = New System.Drawing.Point(65, 150)
        Me.CheckboxC1005.Name = "CheckboxC1005"
        Me.CheckboxC1005.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1005.TabIndex = 5662
        Me.CheckboxC1005.UseVisualStyleBackColor = True
        '
        'CheckboxC1006
        '
        Me.CheckboxC1006.AutoSize = True
        Me.CheckboxC1006.Location = New System.Drawing.Point(83, 150)
        Me.CheckboxC1006.Name = "CheckboxC1006"
        Me.CheckboxC1006.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1006.TabIndex = 5661
        Me.CheckboxC1006.UseVisualStyleBackColor = True
        '
        'CheckboxC1007
        '
        Me.CheckboxC1007.AutoSize = True
        Me.CheckboxC1007.Location = New System.Drawing.Point(98, 150)
        Me.CheckboxC1007.Name = "CheckboxC1007"
        Me.CheckboxC1007.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1007.TabIndex = 5660
        Me.CheckboxC1007.UseVisualStyleBackColor = True
        '
        'CheckboxC1008
        '
        Me.CheckboxC1008.AutoSize = True
        Me.CheckboxC1008.Location = New System.Drawing.Point(113, 150)
        Me.CheckboxC1008.Name = "CheckboxC1008"
        Me.CheckboxC1008.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1008.TabIndex = 5659
        Me.CheckboxC1008.UseVisualStyleBackColor = True
        '
        'CheckboxC1009
        '
        Me.CheckboxC1009.AutoSize = True
        Me.CheckboxC1009.Location = New System.Drawing.Point(187, 150)
        Me.CheckboxC1009.Name = "CheckboxC1009"
        Me.CheckboxC1009.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1009.TabIndex = 5658
        Me.CheckboxC1009.UseVisualStyleBackColor = True
        '
        'CheckboxC1010
        '
        Me.CheckboxC1010.AutoSize = True
        Me.CheckboxC1010.Location = New System.Drawing.Point(202, 150)
        Me.CheckboxC1010.Name = "CheckboxC1010"
        Me.CheckboxC1010.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1010.TabIndex = 5657
        Me.CheckboxC1010.UseVisualStyleBackColor = True
        '
        'CheckboxC1011
        '
        Me.CheckboxC1011.AutoSize = True
        Me.CheckboxC1011.Location = New System.Drawing.Point(217, 150)
        Me.CheckboxC1011.Name = "CheckboxC1011"
        Me.CheckboxC1011.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1011.TabIndex = 5656
        Me.CheckboxC1011.UseVisualStyleBackColor = True
        '
        'CheckboxC1012
        '
        Me.CheckboxC1012.AutoSize = True
        Me.CheckboxC1012.Location = New System.Drawing.Point(232, 150)
        Me.CheckboxC1012.Name = "CheckboxC1012"
        Me.CheckboxC1012.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1012.TabIndex = 5655
        Me.CheckboxC1012.UseVisualStyleBackColor = True
        '
        'CheckboxC1013
        '
        Me.CheckboxC1013.AutoSize = True
        Me.CheckboxC1013.Location = New System.Drawing.Point(247, 150)
        Me.CheckboxC1013.Name = "CheckboxC1013"
        Me.CheckboxC1013.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1013.TabIndex = 5654
        Me.CheckboxC1013.UseVisualStyleBackColor = True
        '
        'CheckboxC1014
        '
        Me.CheckboxC1014.AutoSize = True
        Me.CheckboxC1014.Location = New System.Drawing.Point(262, 150)
        Me.CheckboxC1014.Name = "CheckboxC1014"
        Me.CheckboxC1014.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1014.TabIndex = 5653
        Me.CheckboxC1014.UseVisualStyleBackColor = True
        '
        'CheckboxC1015
        '
        Me.CheckboxC1015.AutoSize = True
        Me.CheckboxC1015.Location = New System.Drawing.Point(277, 150)
        Me.CheckboxC1015.Name = "CheckboxC1015"
        Me.CheckboxC1015.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1015.TabIndex = 5652
        Me.CheckboxC1015.UseVisualStyleBackColor = True
        '
        'CheckboxC1277
        '
        Me.CheckboxC1277.AutoSize = True
        Me.CheckboxC1277.Location = New System.Drawing.Point(782, 150)
        Me.CheckboxC1277.Name = "CheckboxC1277"
        Me.CheckboxC1277.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1277.TabIndex = 5630
        Me.CheckboxC1277.UseVisualStyleBackColor = True
        Me.CheckboxC1277.Visible = False
        '
        'CheckboxC1278
        '
        Me.CheckboxC1278.AutoSize = True
        Me.CheckboxC1278.Location = New System.Drawing.Point(797, 150)
        Me.CheckboxC1278.Name = "CheckboxC1278"
        Me.CheckboxC1278.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1278.TabIndex = 5629
        Me.CheckboxC1278.UseVisualStyleBackColor = True
        '
        'CheckboxC1279
        '
        Me.CheckboxC1279.AutoSize = True
        Me.CheckboxC1279.Location = New System.Drawing.Point(812, 150)
        Me.CheckboxC1279.Name = "CheckboxC1279"
        Me.CheckboxC1279.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1279.TabIndex = 5628
        Me.CheckboxC1279.UseVisualStyleBackColor = True
        Me.CheckboxC1279.Visible = False
        '
        'CheckboxC961
        '
        Me.CheckboxC961.AutoSize = True
        Me.CheckboxC961.Location = New System.Drawing.Point(2, 165)
        Me.CheckboxC961.Name = "CheckboxC961"
        Me.CheckboxC961.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC961.TabIndex = 5626
        Me.CheckboxC961.UseVisualStyleBackColor = True
        '
        'CheckboxC962
        '
        Me.CheckboxC962.AutoSize = True
        Me.CheckboxC962.Location = New System.Drawing.Point(17, 165)
        Me.CheckboxC962.Name = "CheckboxC962"
        Me.CheckboxC962.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC962.TabIndex = 5625
        Me.CheckboxC962.UseVisualStyleBackColor = True
        '
        'CheckboxC963
        '
        Me.CheckboxC963.AutoSize = True
        Me.CheckboxC963.Location = New System.Drawing.Point(32, 165)
        Me.CheckboxC963.Name = "CheckboxC963"
        Me.CheckboxC963.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC963.TabIndex = 5624
        Me.CheckboxC963.UseVisualStyleBackColor = True
        '
        'CheckboxC964
        '
        Me.CheckboxC964.AutoSize = True
        Me.CheckboxC964.Location = New System.Drawing.Point(50, 165)
        Me.CheckboxC964.Name = "CheckboxC964"
        Me.CheckboxC964.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC964.TabIndex = 5623
        Me.CheckboxC964.UseVisualStyleBackColor = True
        '
        'CheckboxC965
        '
        Me.CheckboxC965.AutoSize = True
        Me.CheckboxC965.Location = New System.Drawing.Point(65, 165)
        Me.CheckboxC965.Name = "CheckboxC965"
        Me.CheckboxC965.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC965.TabIndex = 5622
        Me.CheckboxC965.UseVisualStyleBackColor = True
        '
        'CheckboxC966
        '
        Me.CheckboxC966.AutoSize = True
        Me.CheckboxC966.Location = New System.Drawing.Point(83, 165)
        Me.CheckboxC966.Name = "CheckboxC966"
        Me.CheckboxC966.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC966.TabIndex = 5621
        Me.CheckboxC966.UseVisualStyleBackColor = True
        '
        'CheckboxC967
        '
        Me.CheckboxC967.AutoSize = True
        Me.CheckboxC967.Location = New System.Drawing.Point(98, 165)
        Me.CheckboxC967.Name = "CheckboxC967"
        Me.CheckboxC967.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC967.TabIndex = 5620
        Me.CheckboxC967.UseVisualStyleBackColor = True
        '
        'CheckboxC968
        '
        Me.CheckboxC968.AutoSize = True
        Me.CheckboxC968.Location = New System.Drawing.Point(113, 165)
        Me.CheckboxC968.Name = "CheckboxC968"
        Me.CheckboxC968.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC968.TabIndex = 5619
        Me.CheckboxC968.UseVisualStyleBackColor = True
        '
        'CheckboxC969
        '
        Me.CheckboxC969.AutoSize = True
        Me.CheckboxC969.Location = New System.Drawing.Point(187, 165)
        Me.CheckboxC969.Name = "CheckboxC969"
        Me.CheckboxC969.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC969.TabIndex = 5618
        Me.CheckboxC969.UseVisualStyleBackColor = True
        '
        'CheckboxC970
        '
        Me.CheckboxC970.AutoSize = True
        Me.CheckboxC970.Location = New System.Drawing.Point(202, 165)
        Me.CheckboxC970.Name = "CheckboxC970"
        Me.CheckboxC970.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC970.TabIndex = 5617
        Me.CheckboxC970.UseVisualStyleBackColor = True
        '
        'CheckboxC971
        '
        Me.CheckboxC971.AutoSize = True
        Me.CheckboxC971.Location = New System.Drawing.Point(217, 165)
        Me.CheckboxC971.Name = "CheckboxC971"
        Me.CheckboxC971.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC971.TabIndex = 5616
        Me.CheckboxC971.UseVisualStyleBackColor = True
        '
        'CheckboxC972
        '
        Me.CheckboxC972.AutoSize = True
        Me.CheckboxC972.Location = New System.Drawing.Point(232, 165)
        Me.CheckboxC972.Name = "CheckboxC972"
        Me.CheckboxC972.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC972.TabIndex = 5615
        Me.CheckboxC972.UseVisualStyleBackColor = True
        '
        'CheckboxC973
        '
        Me.CheckboxC973.AutoSize = True
        Me.CheckboxC973.Location = New System.Drawing.Point(247, 165)
        Me.CheckboxC973.Name = "CheckboxC973"
        Me.CheckboxC973.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC973.TabIndex = 5614
        Me.CheckboxC973.UseVisualStyleBackColor = True
        '
        'CheckboxC974
        '
        Me.CheckboxC974.AutoSize = True
        Me.CheckboxC974.Location = New System.Drawing.Point(262, 165)
        Me.CheckboxC974.Name = "CheckboxC974"
        Me.CheckboxC974.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC974.TabIndex = 5613
        Me.CheckboxC974.UseVisualStyleBackColor = True
        '
        'CheckboxC975
        '
        Me.CheckboxC975.AutoSize = True
        Me.CheckboxC975.Location = New System.Drawing.Point(277, 165)
        Me.CheckboxC975.Name = "CheckboxC975"
        Me.CheckboxC975.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC975.TabIndex = 5612
        Me.CheckboxC975.UseVisualStyleBackColor = True
        '
        'CheckboxC997
        '
        Me.CheckboxC997.AutoSize = True
        Me.CheckboxC997.Location = New System.Drawing.Point(782, 165)
        Me.CheckboxC997.Name = "CheckboxC997"
        Me.CheckboxC997.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC997.TabIndex = 5590
        Me.CheckboxC997.UseVisualStyleBackColor = True
        Me.CheckboxC997.Visible = False
        '
        'CheckboxC998
        '
        Me.CheckboxC998.AutoSize = True
        Me.CheckboxC998.Location = New System.Drawing.Point(797, 165)
        Me.CheckboxC998.Name = "CheckboxC998"
        Me.CheckboxC998.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC998.TabIndex = 5589
        Me.CheckboxC998.UseVisualStyleBackColor = True
        '
        'CheckboxC999
        '
        Me.CheckboxC999.AutoSize = True
        Me.CheckboxC999.Location = New System.Drawing.Point(812, 165)
        Me.CheckboxC999.Name = "CheckboxC999"
        Me.CheckboxC999.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC999.TabIndex = 5588
        Me.CheckboxC999.UseVisualStyleBackColor = True
        Me.CheckboxC999.Visible = False
        '
        'CheckboxC921
        '
        Me.CheckboxC921.AutoSize = True
        Me.CheckboxC921.Location = New System.Drawing.Point(2, 180)
        Me.CheckboxC921.Name = "CheckboxC921"
        Me.CheckboxC921.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC921.TabIndex = 5586
        Me.CheckboxC921.UseVisualStyleBackColor = True
        '
        'CheckboxC922
        '
        Me.CheckboxC922.AutoSize = True
        Me.CheckboxC922.Location = New System.Drawing.Point(17, 180)
        Me.CheckboxC922.Name = "CheckboxC922"
        Me.CheckboxC922.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC922.TabIndex = 5585
        Me.CheckboxC922.UseVisualStyleBackColor = True
        '
        'CheckboxC923
        '
        Me.CheckboxC923.AutoSize = True
        Me.CheckboxC923.Location = New System.Drawing.Point(32, 180)
        Me.CheckboxC923.Name = "CheckboxC923"
        Me.CheckboxC923.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC923.TabIndex = 5584
        Me.CheckboxC923.UseVisualStyleBackColor = True
        '
        'CheckboxC924
        '
        Me.CheckboxC924.AutoSize = True
        Me.CheckboxC924.Location = New System.Drawing.Point(50, 180)
        Me.CheckboxC924.Name = "CheckboxC924"
        Me.CheckboxC924.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC924.TabIndex = 5583
        Me.CheckboxC924.UseVisualStyleBackColor = True
        '
        'CheckboxC925
        '
        Me.CheckboxC925.AutoSize = True
        Me.CheckboxC925.Location = New System.Drawing.Point(65, 180)
        Me.CheckboxC925.Name = "CheckboxC925"
        Me.CheckboxC925.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC925.TabIndex = 5582
        Me.CheckboxC925.UseVisualStyleBackColor = True
        '
        'CheckboxC926
        '
        Me.CheckboxC926.AutoSize = True
        Me.CheckboxC926.Location = New System.Drawing.Point(83, 180)
        Me.CheckboxC926.Name = "CheckboxC926"
        Me.CheckboxC926.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC926.TabIndex = 5581
        Me.CheckboxC926.UseVisualStyleBackColor = True
        '
        'CheckboxC927
        '
        Me.CheckboxC927.AutoSize = True
        Me.CheckboxC927.Location = New System.Drawing.Point(98, 180)
        Me.CheckboxC927.Name = "CheckboxC927"
        Me.CheckboxC927.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC927.TabIndex = 5580
        Me.CheckboxC927.UseVisualStyleBackColor = True
        '
        'CheckboxC928
        '
        Me.CheckboxC928.AutoSize = True
        Me.CheckboxC928.Location = New System.Drawing.Point(113, 180)
        Me.CheckboxC928.Name = "CheckboxC928"
        Me.CheckboxC928.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC928.TabIndex = 5579
        Me.CheckboxC928.UseVisualStyleBackColor = True
        '
        'CheckboxC929
        '
        Me.CheckboxC929.AutoSize = True
        Me.CheckboxC929.Location = New System.Drawing.Point(187, 180)
        Me.CheckboxC929.Name = "CheckboxC929"
        Me.CheckboxC929.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC929.TabIndex = 5578
        Me.CheckboxC929.UseVisualStyleBackColor = True
        '
        'CheckboxC930
        '
        Me.CheckboxC930.AutoSize = True
        Me.CheckboxC930.Location = New System.Drawing.Point(202, 180)
        Me.CheckboxC930.Name = "CheckboxC930"
        Me.CheckboxC930.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC930.TabIndex = 5577
        Me.CheckboxC930.UseVisualStyleBackColor = True
        '
        'CheckboxC931
        '
        Me.CheckboxC931.AutoSize = True
        Me.CheckboxC931.Location = New System.Drawing.Point(217, 180)
        Me.CheckboxC931.Name = "CheckboxC931"
        Me.CheckboxC931.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC931.TabIndex = 5576
        Me.CheckboxC931.UseVisualStyleBackColor = True
        '
        'CheckboxC932
        '
        Me.CheckboxC932.AutoSize = True
        Me.CheckboxC932.Location = New System.Drawing.Point(232, 180)
        Me.CheckboxC932.Name = "CheckboxC932"
        Me.CheckboxC932.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC932.TabIndex = 5575
        Me.CheckboxC932.UseVisualStyleBackColor = True
        '
        'CheckboxC933
        '
        Me.CheckboxC933.AutoSize = True
        Me.CheckboxC933.Location = New System.Drawing.Point(247, 180)
        Me.CheckboxC933.Name = "CheckboxC933"
        Me.CheckboxC933.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC933.TabIndex = 5574
        Me.CheckboxC933.UseVisualStyleBackColor = True
        '
        'CheckboxC934
        '
        Me.CheckboxC934.AutoSize = True
        Me.CheckboxC934.Location = New System.Drawing.Point(262, 180)
        Me.CheckboxC934.Name = "CheckboxC934"
        Me.CheckboxC934.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC934.TabIndex = 5573
        Me.CheckboxC934.UseVisualStyleBackColor = True
        '
        'CheckboxC935
        '
        Me.CheckboxC935.AutoSize = True
        Me.CheckboxC935.Location = New System.Drawing.Point(277, 180)
        Me.CheckboxC935.Name = "CheckboxC935"
        Me.CheckboxC935.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC935.TabIndex = 5572
        Me.CheckboxC935.UseVisualStyleBackColor = True
        '
        'CheckboxC957
        '
        Me.CheckboxC957.AutoSize = True
        Me.CheckboxC957.Location = New System.Drawing.Point(782, 180)
        Me.CheckboxC957.Name = "CheckboxC957"
        Me.CheckboxC957.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC957.TabIndex = 5550
        Me.CheckboxC957.UseVisualStyleBackColor = True
        Me.CheckboxC957.Visible = False
        '
        'CheckboxC958
        '
        Me.CheckboxC958.AutoSize = True
        Me.CheckboxC958.Location = New System.Drawing.Point(797, 180)
        Me.CheckboxC958.Name = "CheckboxC958"
        Me.CheckboxC958.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC958.TabIndex = 5549
        Me.CheckboxC958.UseVisualStyleBackColor = True
        '
        'CheckboxC959
        '
        Me.CheckboxC959.AutoSize = True
        Me.CheckboxC959.Location = New System.Drawing.Point(812, 180)
        Me.CheckboxC959.Name = "CheckboxC959"
        Me.CheckboxC959.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC959.TabIndex = 5548
        Me.CheckboxC959.UseVisualStyleBackColor = True
        Me.CheckboxC959.Visible = False
        '
        'CheckboxC882
        '
        Me.CheckboxC882.AutoSize = True
        Me.CheckboxC882.Location = New System.Drawing.Point(2, 195)
        Me.CheckboxC882.Name = "CheckboxC882"
        Me.CheckboxC882.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC882.TabIndex = 5542
        Me.CheckboxC882.UseVisualStyleBackColor = True
        '
        'CheckboxC883
        '
        Me.CheckboxC883.AutoSize = True
        Me.CheckboxC883.Location = New System.Drawing.Point(17, 195)
        Me.CheckboxC883.Name = "CheckboxC883"
        Me.CheckboxC883.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC883.TabIndex = 5541
        Me.CheckboxC883.UseVisualStyleBackColor = True
        '
        'CheckboxC884
        '
        Me.CheckboxC884.AutoSize = True
        Me.CheckboxC884.Location = New System.Drawing.Point(32, 195)
        Me.CheckboxC884.Name = "CheckboxC884"
        Me.CheckboxC884.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC884.TabIndex = 5540
        Me.CheckboxC884.UseVisualStyleBackColor = True
        '
        'CheckboxC885
        '
        Me.CheckboxC885.AutoSize = True
        Me.CheckboxC885.Location = New System.Drawing.Point(50, 195)
        Me.CheckboxC885.Name = "CheckboxC885"
        Me.CheckboxC885.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC885.TabIndex = 5539
        Me.CheckboxC885.UseVisualStyleBackColor = True
        '
        'CheckboxC886
        '
        Me.CheckboxC886.AutoSize = True
        Me.CheckboxC886.Location = New System.Drawing.Point(65, 195)
        Me.CheckboxC886.Name = "CheckboxC886"
        Me.CheckboxC886.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC886.TabIndex = 5538
        Me.CheckboxC886.UseVisualStyleBackColor = True
        '
        'CheckboxC887
        '
        Me.CheckboxC887.AutoSize = True
        Me.CheckboxC887.Location = New System.Drawing.Point(83, 195)
        Me.CheckboxC887.Name = "CheckboxC887"
        Me.CheckboxC887.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC887.TabIndex = 5537
        Me.CheckboxC887.UseVisualStyleBackColor = True
        '
        'CheckboxC888
        '
        Me.CheckboxC888.AutoSize = True
        Me.CheckboxC888.Location = New System.Drawing.Point(98, 195)
        Me.CheckboxC888.Name = "CheckboxC888"
        Me.CheckboxC888.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC888.TabIndex = 5536
        Me.CheckboxC888.UseVisualStyleBackColor = True
        '
        'CheckboxC889
        '
        Me.CheckboxC889.AutoSize = True
        Me.CheckboxC889.Location = New System.Drawing.Point(113, 195)
        Me.CheckboxC889.Name = "CheckboxC889"
        Me.CheckboxC889.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC889.TabIndex = 5535
        Me.CheckboxC889.UseVisualStyleBackColor = True
        '
        'CheckboxC890
        '
        Me.CheckboxC890.AutoSize = True
        Me.CheckboxC890.Location = New System.Drawing.Point(187, 195)
        Me.CheckboxC890.Name = "CheckboxC890"
        Me.CheckboxC890.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC890.TabIndex = 5534
        Me.CheckboxC890.UseVisualStyleBackColor = True
        '
        'CheckboxC891
        '
        Me.CheckboxC891.AutoSize = True
        Me.CheckboxC891.Location = New System.Drawing.Point(202, 195)
        Me.CheckboxC891.Name = "CheckboxC891"
        Me.CheckboxC891.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC891.TabIndex = 5533
        Me.CheckboxC891.UseVisualStyleBackColor = True
        '
        'CheckboxC892
        '
        Me.CheckboxC892.AutoSize = True
        Me.CheckboxC892.Location = New System.Drawing.Point(217, 195)
        Me.CheckboxC892.Name = "CheckboxC892"
        Me.CheckboxC892.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC892.TabIndex = 5532
        Me.CheckboxC892.UseVisualStyleBackColor = True
        '
        'CheckboxC893
        '
        Me.CheckboxC893.AutoSize = True
        Me.CheckboxC893.Location = New System.Drawing.Point(232, 195)
        Me.CheckboxC893.Name = "CheckboxC893"
        Me.CheckboxC893.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC893.TabIndex = 5531
        Me.CheckboxC893.UseVisualStyleBackColor = True
        '
        'CheckboxC894
        '
        Me.CheckboxC894.AutoSize = True
        Me.CheckboxC894.Location = New System.Drawing.Point(247, 195)
        Me.CheckboxC894.Name = "CheckboxC894"
        Me.CheckboxC894.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC894.TabIndex = 5530
        Me.CheckboxC894.UseVisualStyleBackColor = True
        '
        'CheckboxC895
        '
        Me.CheckboxC895.AutoSize = True
        Me.CheckboxC895.Location = New System.Drawing.Point(262, 195)
        Me.CheckboxC895.Name = "CheckboxC895"
        Me.CheckboxC895.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC895.TabIndex = 5529
        Me.CheckboxC895.UseVisualStyleBackColor = True
        '
        'CheckboxC896
        '
        Me.CheckboxC896.AutoSize = True
        Me.CheckboxC896.Location = New System.Drawing.Point(277, 195)
        Me.CheckboxC896.Name = "CheckboxC896"
        Me.CheckboxC896.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC896.TabIndex = 5528
        Me.CheckboxC896.UseVisualStyleBackColor = True
        '
        'CheckboxC918
        '
        Me.CheckboxC918.AutoSize = True
        Me.CheckboxC918.Location = New System.Drawing.Point(782, 195)
        Me.CheckboxC918.Name = "CheckboxC918"
        Me.CheckboxC918.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC918.TabIndex = 5506
        Me.CheckboxC918.UseVisualStyleBackColor = True
        Me.CheckboxC918.Visible = False
        '
        'CheckboxC919
        '
        Me.CheckboxC919.AutoSize = True
        Me.CheckboxC919.Location = New System.Drawing.Point(797, 195)
        Me.CheckboxC919.Name = "CheckboxC919"
        Me.CheckboxC919.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC919.TabIndex = 5505
        Me.CheckboxC919.UseVisualStyleBackColor = True
        '
        'CheckboxC920
        '
        Me.CheckboxC920.AutoSize = True
        Me.CheckboxC920.Location = New System.Drawing.Point(812, 195)
        Me.CheckboxC920.Name = "CheckboxC920"
        Me.CheckboxC920.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC920.TabIndex = 5504
        Me.CheckboxC920.UseVisualStyleBackColor = True
        Me.CheckboxC920.Visible = False
        '
        'CheckboxC442
        '
        Me.CheckboxC442.AutoSize = True
        Me.CheckboxC442.Location = New System.Drawing.Point(2, 210)
        Me.CheckboxC442.Name = "CheckboxC442"
        Me.CheckboxC442.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC442.TabIndex = 5502
        Me.CheckboxC442.UseVisualStyleBackColor = True
        '
        'CheckboxC443
        '
        Me.CheckboxC443.AutoSize = True
        Me.CheckboxC443.Location = New System.Drawing.Point(17, 210)
        Me.CheckboxC443.Name = "CheckboxC443"
        Me.CheckboxC443.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC443.TabIndex = 5501
        Me.CheckboxC443.UseVisualStyleBackColor = True
        '
        'CheckboxC444
        '
        Me.CheckboxC444.AutoSize = True
        Me.CheckboxC444.Location = New System.Drawing.Point(32, 210)
        Me.CheckboxC444.Name = "CheckboxC444"
        Me.CheckboxC444.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC444.TabIndex = 5500
        Me.CheckboxC444.UseVisualStyleBackColor = True
        '
        'CheckboxC485
        '
        Me.CheckboxC485.AutoSize = True
        Me.CheckboxC485.Location = New System.Drawing.Point(50, 210)
        Me.CheckboxC485.Name = "CheckboxC485"
        Me.CheckboxC485.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC485.TabIndex = 5499
        Me.CheckboxC485.UseVisualStyleBackColor = True
        '
        'CheckboxC486
        '
        Me.CheckboxC486.AutoSize = True
        Me.CheckboxC486.Location = New System.Drawing.Point(65, 210)
        Me.CheckboxC486.Name = "CheckboxC486"
        Me.CheckboxC486.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC486.TabIndex = 5498
        Me.CheckboxC486.UseVisualStyleBackColor = True
        '
        'CheckboxC487
        '
        Me.CheckboxC487.AutoSize = True
        Me.CheckboxC487.Location = New System.Drawing.Point(83, 210)
        Me.CheckboxC487.Name = "CheckboxC487"
        Me.CheckboxC487.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC487.TabIndex = 5497
        Me.CheckboxC487.UseVisualStyleBackColor = True
        '
        'CheckboxC488
        '
        Me.CheckboxC488.AutoSize = True
        Me.CheckboxC488.Location = New System.Drawing.Point(98, 210)
        Me.CheckboxC488.Name = "CheckboxC488"
        Me.CheckboxC488.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC488.TabIndex = 5496
        Me.CheckboxC488.UseVisualStyleBackColor = True
        '
        'CheckboxC529
        '
        Me.CheckboxC529.AutoSize = True
        Me.CheckboxC529.Location = New System.Drawing.Point(113, 210)
        Me.CheckboxC529.Name = "CheckboxC529"
        Me.CheckboxC529.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC529.TabIndex = 5495
        Me.CheckboxC529.UseVisualStyleBackColor = True
        '
        'CheckboxC530
        '
        Me.CheckboxC530.AutoSize = True
        Me.CheckboxC530.Location = New System.Drawing.Point(187, 210)
        Me.CheckboxC530.Name = "CheckboxC530"
        Me.CheckboxC530.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC530.TabIndex = 5494
        Me.CheckboxC530.UseVisualStyleBackColor = True
        '
        'CheckboxC531
        '
        Me.CheckboxC531.AutoSize = True
        Me.CheckboxC531.Location = New System.Drawing.Point(202, 210)
        Me.CheckboxC531.Name = "CheckboxC531"
        Me.CheckboxC531.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC531.TabIndex = 5493
        Me.CheckboxC531.UseVisualStyleBackColor = True
        '
        'CheckboxC532
        '
        Me.CheckboxC532.AutoSize = True
        Me.CheckboxC532.Location = New System.Drawing.Point(217, 210)
        Me.CheckboxC532.Name = "CheckboxC532"
        Me.CheckboxC532.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC532.TabIndex = 5492
        Me.CheckboxC532.UseVisualStyleBackColor = True
        '
        'CheckboxC573
        '
        Me.CheckboxC573.AutoSize = True
        Me.CheckboxC573.Location = New System.Drawing.Point(232, 210)
        Me.CheckboxC573.Name = "CheckboxC573"
        Me.CheckboxC573.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC573.TabIndex = 5491
        Me.CheckboxC573.UseVisualStyleBackColor = True
        '
        'CheckboxC574
        '
        Me.CheckboxC574.AutoSize = True
        Me.CheckboxC574.Location = New System.Drawing.Point(247, 210)
        Me.CheckboxC574.Name = "CheckboxC574"
        Me.CheckboxC574.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC574.TabIndex = 5490
        Me.CheckboxC574.UseVisualStyleBackColor = True
        '
        'CheckboxC575
        '
        Me.CheckboxC575.AutoSize = True
        Me.CheckboxC575.Location = New System.Drawing.Point(262, 210)
        Me.CheckboxC575.Name = "CheckboxC575"
        Me.CheckboxC575.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC575.TabIndex = 5489
        Me.CheckboxC575.UseVisualStyleBackColor = True
        '
        'CheckboxC576
        '
        Me.CheckboxC576.AutoSize = True
        Me.CheckboxC576.Location = New System.Drawing.Point(277, 210)
        Me.CheckboxC576.Name = "CheckboxC576"
        Me.CheckboxC576.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC576.TabIndex = 5488
        Me.CheckboxC576.UseVisualStyleBackColor = True
        '
        'CheckboxC838
        '
        Me.CheckboxC838.AutoSize = True
        Me.CheckboxC838.Location = New System.Drawing.Point(782, 210)
        Me.CheckboxC838.Name = "CheckboxC838"
        Me.CheckboxC838.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC838.TabIndex = 5466
        Me.CheckboxC838.UseVisualStyleBackColor = True
        Me.CheckboxC838.Visible = False
        '
        'CheckboxC839
        '
        Me.CheckboxC839.AutoSize = True
        Me.CheckboxC839.Location = New System.Drawing.Point(797, 210)
        Me.CheckboxC839.Name = "CheckboxC839"
        Me.CheckboxC839.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC839.TabIndex = 5465
        Me.CheckboxC839.UseVisualStyleBackColor = True
        '
        'CheckboxC840
        '
        Me.CheckboxC840.AutoSize = True
        Me.CheckboxC840.Location = New System.Drawing.Point(812, 210)
        Me.CheckboxC840.Name = "CheckboxC840"
        Me.CheckboxC840.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC840.TabIndex = 5464
        Me.CheckboxC840.UseVisualStyleBackColor = True
        Me.CheckboxC840.Visible = False
        '
        'CheckboxC38
        '
        Me.CheckboxC38.AutoSize = True
        Me.CheckboxC38.Location = New System.Drawing.Point(2, 225)
        Me.CheckboxC38.Name = "CheckboxC38"
        Me.CheckboxC38.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC38.TabIndex = 5333
        Me.CheckboxC38.UseVisualStyleBackColor = True
        '
        'CheckboxC39
        '
        Me.CheckboxC39.AutoSize = True
        Me.CheckboxC39.Location = New System.Drawing.Point(17, 225)
        Me.CheckboxC39.Name = "CheckboxC39"
        Me.CheckboxC39.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC39.TabIndex = 5332
        Me.CheckboxC39.UseVisualStyleBackColor = True
        '
        'CheckboxC40
        '
        Me.CheckboxC40.AutoSize = True
        Me.CheckboxC40.Location = New System.Drawing.Point(32, 225)
        Me.CheckboxC40.Name = "CheckboxC40"
        Me.CheckboxC40.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC40.TabIndex = 5331
        Me.CheckboxC40.UseVisualStyleBackColor = True
        '
        'CheckboxC41
        '
        Me.CheckboxC41.AutoSize = True
        Me.CheckboxC41.Location = New System.Drawing.Point(50, 225)
        Me.CheckboxC41.Name = "CheckboxC41"
        Me.CheckboxC41.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC41.TabIndex = 5330
        Me.CheckboxC41.UseVisualStyleBackColor = True
        '
        'CheckboxC46
        '
        Me.CheckboxC46.AutoSize = True
        Me.CheckboxC46.Location = New System.Drawing.Point(65, 225)
        Me.CheckboxC46.Name = "CheckboxC46"
        Me.CheckboxC46.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC46.TabIndex = 5329
        Me.CheckboxC46.UseVisualStyleBackColor = True
        '
        'CheckboxC47
        '
        Me.CheckboxC47.AutoSize = True
        Me.CheckboxC47.Location = New System.Drawing.Point(83, 225)
        Me.CheckboxC47.Name = "CheckboxC47"
        Me.CheckboxC47.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC47.TabIndex = 5328
        Me.CheckboxC47.UseVisualStyleBackColor = True
        '
        'CheckboxC48
        '
        Me.CheckboxC48.AutoSize = True
        Me.CheckboxC48.Location = New System.Drawing.Point(98, 225)
        Me.CheckboxC48.Name = "CheckboxC48"
        Me.CheckboxC48.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC48.TabIndex = 5327
        Me.CheckboxC48.UseVisualStyleBackColor = True
        '
        'CheckboxC89
        '
        Me.CheckboxC89.AutoSize = True
        Me.CheckboxC89.Location = New System.Drawing.Point(113, 225)
        Me.CheckboxC89.Name = "CheckboxC89"
        Me.CheckboxC89.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC89.TabIndex = 5326
        Me.CheckboxC89.UseVisualStyleBackColor = True
        '
        'CheckboxC90
        '
        Me.CheckboxC90.AutoSize = True
        Me.CheckboxC90.Location = New System.Drawing.Point(187, 225)
        Me.CheckboxC90.Name = "CheckboxC90"
        Me.CheckboxC90.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC90.TabIndex = 5325
        Me.CheckboxC90.UseVisualStyleBackColor = True
        '
        'CheckboxC91
        '
        Me.CheckboxC91.AutoSize = True
        Me.CheckboxC91.Location = New System.Drawing.Point(202, 225)
        Me.CheckboxC91.Name = "CheckboxC91"
        Me.CheckboxC91.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC91.TabIndex = 5324
        Me.CheckboxC91.UseVisualStyleBackColor = True
        '
        'CheckboxC92
        '
        Me.CheckboxC92.AutoSize = True
        Me.CheckboxC92.Location = New System.Drawing.Point(217, 225)
        Me.CheckboxC92.Name = "CheckboxC92"
        Me.CheckboxC92.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC92.TabIndex = 5323
        Me.CheckboxC92.UseVisualStyleBackColor = True
        '
        'CheckboxC133
        '
        Me.CheckboxC133.AutoSize = True
        Me.CheckboxC133.Location = New System.Drawing.Point(232, 225)
        Me.CheckboxC133.Name = "CheckboxC133"
        Me.CheckboxC133.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC133.TabIndex = 5322
        Me.CheckboxC133.UseVisualStyleBackColor = True
        '
        'CheckboxC134
        '
        Me.CheckboxC134.AutoSize = True
        Me.CheckboxC134.Location = New System.Drawing.Point(247, 225)
        Me.CheckboxC134.Name = "CheckboxC134"
        Me.CheckboxC134.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC134.TabIndex = 5321
        Me.CheckboxC134.UseVisualStyleBackColor = True
        '
        'CheckboxC135
        '
        Me.CheckboxC135.AutoSize = True
        Me.CheckboxC135.Location = New System.Drawing.Point(262, 225)
        Me.CheckboxC135.Name = "CheckboxC135"
        Me.CheckboxC135.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC135.TabIndex = 5320
        Me.CheckboxC135.UseVisualStyleBackColor = True
        '
        'CheckboxC136
        '
        Me.CheckboxC136.AutoSize = True
        Me.CheckboxC136.Location = New System.Drawing.Point(277, 225)
        Me.CheckboxC136.Name = "CheckboxC136"
        Me.CheckboxC136.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC136.TabIndex = 5319
        Me.CheckboxC136.UseVisualStyleBackColor = True
        '
        'CheckboxC398
        '
        Me.CheckboxC398.AutoSize = True
        Me.CheckboxC398.Location = New System.Drawing.Point(782, 225)
        Me.CheckboxC398.Name = "CheckboxC398"
        Me.CheckboxC398.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC398.TabIndex = 5297
        Me.CheckboxC398.UseVisualStyleBackColor = True
        Me.CheckboxC398.Visible = False
        '
        'CheckboxC399
        '
        Me.CheckboxC399.AutoSize = True
        Me.CheckboxC399.Location = New System.Drawing.Point(797, 225)
        Me.CheckboxC399.Name = "CheckboxC399"
        Me.CheckboxC399.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC399.TabIndex = 5296
        Me.CheckboxC399.UseVisualStyleBackColor = True
        '
        'CheckboxC400
        '
        Me.CheckboxC400.AutoSize = True
        Me.CheckboxC400.Location = New System.Drawing.Point(812, 225)
        Me.CheckboxC400.Name = "CheckboxC400"
        Me.CheckboxC400.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC400.TabIndex = 5295
        Me.CheckboxC400.UseVisualStyleBackColor = True
        Me.CheckboxC400.Visible = False
        '
        'CheckboxC1018
        '
        Me.CheckboxC1018.AutoSize = True
        Me.CheckboxC1018.Location = New System.Drawing.Point(2, 240)
        Me.CheckboxC1018.Name = "CheckboxC1018"
        Me.CheckboxC1018.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1018.TabIndex = 5293
        Me.CheckboxC1018.UseVisualStyleBackColor = True
        '
        'CheckboxC1019
        '
        Me.CheckboxC1019.AutoSize = True
        Me.CheckboxC1019.Location = New System.Drawing.Point(17, 240)
        Me.CheckboxC1019.Name = "CheckboxC1019"
        Me.CheckboxC1019.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1019.TabIndex = 5292
        Me.CheckboxC1019.UseVisualStyleBackColor = True
        '
        'CheckboxC1020
        '
        Me.CheckboxC1020.AutoSize = True
        Me.CheckboxC1020.Location = New System.Drawing.Point(32, 240)
        Me.CheckboxC1020.Name = "CheckboxC1020"
        Me.CheckboxC1020.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1020.TabIndex = 5291
        Me.CheckboxC1020.UseVisualStyleBackColor = True
        '
        'CheckboxC1021
        '
        Me.CheckboxC1021.AutoSize = True
        Me.CheckboxC1021.Location = New System.Drawing.Point(50, 240)
        Me.CheckboxC1021.Name = "CheckboxC1021"
        Me.CheckboxC1021.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1021.TabIndex = 5290
        Me.CheckboxC1021.UseVisualStyleBackColor = True
        '
        'CheckboxC1022
        '
        Me.CheckboxC1022.AutoSize = True
        Me.CheckboxC1022.Location = New System.Drawing.Point(65, 240)
        Me.CheckboxC1022.Name = "CheckboxC1022"
        Me.CheckboxC1022.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1022.TabIndex = 5289
        Me.CheckboxC1022.UseVisualStyleBackColor = True
        '
        'CheckboxC1023
        '
        Me.CheckboxC1023.AutoSize = True
        Me.CheckboxC1023.Location = New System.Drawing.Point(83, 240)
        Me.CheckboxC1023.Name = "CheckboxC1023"
        Me.CheckboxC1023.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1023.TabIndex = 5288
        Me.CheckboxC1023.UseVisualStyleBackColor = True
        '
        'CheckboxC1024
        '
        Me.CheckboxC1024.AutoSize = True
        Me.CheckboxC1024.Location = New System.Drawing.Point(98, 240)
        Me.CheckboxC1024.Name = "CheckboxC1024"
        Me.CheckboxC1024.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1024.TabIndex = 5287
        Me.CheckboxC1024.UseVisualStyleBackColor = True
        '
        'CheckboxC1025
        '
        Me.CheckboxC1025.AutoSize = True
        Me.CheckboxC1025.Location = New System.Drawing.Point(113, 240)
        Me.CheckboxC1025.Name = "CheckboxC1025"
        Me.CheckboxC1025.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1025.TabIndex = 5286
        Me.CheckboxC1025.UseVisualStyleBackColor = True
        '
        'CheckboxC1026
        '
        Me.CheckboxC1026.AutoSize = True
        Me.CheckboxC1026.Location = New System.Drawing.Point(187, 240)
        Me.CheckboxC1026.Name = "CheckboxC1026"
        Me.CheckboxC1026.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1026.TabIndex = 5285
        Me.CheckboxC1026.UseVisualStyleBackColor = True
        '
        'CheckboxC1027
        '
        Me.CheckboxC1027.AutoSize = True
        Me.CheckboxC1027.Location = New System.Drawing.Point(202, 240)
        Me.CheckboxC1027.Name = "CheckboxC1027"
        Me.CheckboxC1027.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1027.TabIndex = 5284
        Me.CheckboxC1027.UseVisualStyleBackColor = True
        '
        'CheckboxC1028
        '
        Me.CheckboxC1028.AutoSize = True
        Me.CheckboxC1028.Location = New System.Drawing.Point(217, 240)
        Me.CheckboxC1028.Name = "CheckboxC1028"
        Me.CheckboxC1028.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1028.TabIndex = 5283
        Me.CheckboxC1028.UseVisualStyleBackColor = True
        '
        'CheckboxC1029
        '
        Me.CheckboxC1029.AutoSize = True
        Me.CheckboxC1029.Location = New System.Drawing.Point(232, 240)
        Me.CheckboxC1029.Name = "CheckboxC1029"
        Me.CheckboxC1029.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1029.TabIndex = 5282
        Me.CheckboxC1029.UseVisualStyleBackColor = True
        '
        'CheckboxC1030
        '
        Me.CheckboxC1030.AutoSize = True
        Me.CheckboxC1030.Location = New System.Drawing.Point(247, 240)
        Me.CheckboxC1030.Name = "CheckboxC1030"
        Me.CheckboxC1030.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1030.TabIndex = 5281
        Me.CheckboxC1030.UseVisualStyleBackColor = True
        '
        'CheckboxC1031
        '
        Me.CheckboxC1031.AutoSize = True
        Me.CheckboxC1031.Location = New System.Drawing.Point(262, 240)
        Me.CheckboxC1031.Name = "CheckboxC1031"
        Me.CheckboxC1031.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1031.TabIndex = 5280
        Me.CheckboxC1031.UseVisualStyleBackColor = True
        '
        'CheckboxC1032
        '
        Me.CheckboxC1032.AutoSize = True
        Me.CheckboxC1032.Location = New System.Drawing.Point(277, 240)
        Me.CheckboxC1032.Name = "CheckboxC1032"
        Me.CheckboxC1032.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1032.TabIndex = 5279
        Me.CheckboxC1032.UseVisualStyleBackColor = True
        '
        'CheckboxC1054
        '
        Me.CheckboxC1054.AutoSize = True
        Me.CheckboxC1054.Location = New System.Drawing.Point(782, 240)
        Me.CheckboxC1054.Name = "CheckboxC1054"
        Me.CheckboxC1054.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1054.TabIndex = 5257
        Me.CheckboxC1054.UseVisualStyleBackColor = True
        Me.CheckboxC1054.Visible = False
        '
        'CheckboxC1055
        '
        Me.CheckboxC1055.AutoSize = True
        Me.CheckboxC1055.Location = New System.Drawing.Point(797, 240)
        Me.CheckboxC1055.Name = "CheckboxC1055"
        Me.CheckboxC1055.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1055.TabIndex = 5256
        Me.CheckboxC1055.UseVisualStyleBackColor = True
        '
        'CheckboxC1056
        '
        Me.CheckboxC1056.AutoSize = True
        Me.CheckboxC1056.Location = New System.Drawing.Point(812, 240)
        Me.CheckboxC1056.Name = "CheckboxC1056"
        Me.CheckboxC1056.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1056.TabIndex = 5255
        Me.CheckboxC1056.UseVisualStyleBackColor = True
        Me.CheckboxC1056.Visible = False
        '
        'CheckboxC1062
        '
        Me.CheckboxC1062.AutoSize = True
        Me.CheckboxC1062.Location = New System.Drawing.Point(2, 255)
        Me.CheckboxC1062.Name = "CheckboxC1062"
        Me.CheckboxC1062.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1062.TabIndex = 5253
        Me.CheckboxC1062.UseVisualStyleBackColor = True
        '
        'CheckboxC1063
        '
        Me.CheckboxC1063.AutoSize = True
        Me.CheckboxC1063.Location = New System.Drawing.Point(17, 255)
        Me.CheckboxC1063.Name = "CheckboxC1063"
        Me.CheckboxC1063.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1063.TabIndex = 5252
        Me.CheckboxC1063.UseVisualStyleBackColor = True
        '
        'CheckboxC1064
        '
        Me.CheckboxC1064.AutoSize = True
        Me.CheckboxC1064.Location = New System.Drawing.Point(32, 255)
        Me.CheckboxC1064.Name = "CheckboxC1064"
        Me.CheckboxC1064.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1064.TabIndex = 5251
        Me.CheckboxC1064.UseVisualStyleBackColor = True
        '
        'CheckboxC1065
        '
        Me.CheckboxC1065.AutoSize = True
        Me.CheckboxC1065.Location = New System.Drawing.Point(50, 255)
        Me.CheckboxC1065.Name = "CheckboxC1065"
        Me.CheckboxC1065.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1065.TabIndex = 5250
        Me.CheckboxC1065.UseVisualStyleBackColor = True
        '
        'CheckboxC1066
        '
        Me.CheckboxC1066.AutoSize = True
        Me.CheckboxC1066.Location = New System.Drawing.Point(65, 255)
        Me.CheckboxC1066.Name = "CheckboxC1066"
        Me.CheckboxC1066.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1066.TabIndex = 5249
        Me.CheckboxC1066.UseVisualStyleBackColor = True
        '
        'CheckboxC1067
        '
        Me.CheckboxC1067.AutoSize = True
        Me.CheckboxC1067.Location = New System.Drawing.Point(83, 255)
        Me.CheckboxC1067.Name = "CheckboxC1067"
        Me.CheckboxC1067.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1067.TabIndex = 5248
        Me.CheckboxC1067.UseVisualStyleBackColor = True
        '
        'CheckboxC1068
        '
        Me.CheckboxC1068.AutoSize = True
        Me.CheckboxC1068.Location = New System.Drawing.Point(98, 255)
        Me.CheckboxC1068.Name = "CheckboxC1068"
        Me.CheckboxC1068.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1068.TabIndex = 5247
        Me.CheckboxC1068.UseVisualStyleBackColor = True
        '
        'CheckboxC1069
        '
        Me.CheckboxC1069.AutoSize = True
        Me.CheckboxC1069.Location = New System.Drawing.Point(113, 255)
        Me.CheckboxC1069.Name = "CheckboxC1069"
        Me.CheckboxC1069.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1069.TabIndex = 5246
        Me.CheckboxC1069.UseVisualStyleBackColor = True
        '
        'CheckboxC1070
        '
        Me.CheckboxC1070.AutoSize = True
        Me.CheckboxC1070.Location = New System.Drawing.Point(187, 255)
        Me.CheckboxC1070.Name = "CheckboxC1070"
        Me.CheckboxC1070.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1070.TabIndex = 5245
        Me.CheckboxC1070.UseVisualStyleBackColor = True
        '
        'CheckboxC1071
        '
        Me.CheckboxC1071.AutoSize = True
        Me.CheckboxC1071.Location = New System.Drawing.Point(202, 255)
        Me.CheckboxC1071.Name = "CheckboxC1071"
        Me.CheckboxC1071.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1071.TabIndex = 5244
        Me.CheckboxC1071.UseVisualStyleBackColor = True
        '
        'CheckboxC1072
        '
        Me.CheckboxC1072.AutoSize = True
        Me.CheckboxC1072.Location = New System.Drawing.Point(217, 255)
        Me.CheckboxC1072.Name = "CheckboxC1072"
        Me.CheckboxC1072.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1072.TabIndex = 5243
        Me.CheckboxC1072.UseVisualStyleBackColor = True
        '
        'CheckboxC1073
        '
        Me.CheckboxC1073.AutoSize = True
        Me.CheckboxC1073.Location = New System.Drawing.Point(232, 255)
        Me.CheckboxC1073.Name = "CheckboxC1073"
        Me.CheckboxC1073.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1073.TabIndex = 5242
        Me.CheckboxC1073.UseVisualStyleBackColor = True
        '
        'CheckboxC1074
        '
        Me.CheckboxC1074.AutoSize = True
        Me.CheckboxC1074.Location = New System.Drawing.Point(247, 255)
        Me.CheckboxC1074.Name = "CheckboxC1074"
        Me.CheckboxC1074.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1074.TabIndex = 5241
        Me.CheckboxC1074.UseVisualStyleBackColor = True
        '
        'CheckboxC1075
        '
        Me.CheckboxC1075.AutoSize = True
        Me.CheckboxC1075.Location = New System.Drawing.Point(262, 255)
        Me.CheckboxC1075.Name = "CheckboxC1075"
        Me.CheckboxC1075.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1075.TabIndex = 5240
        Me.CheckboxC1075.UseVisualStyleBackColor = True
        '
        'CheckboxC1076
        '
        Me.CheckboxC1076.AutoSize = True
        Me.CheckboxC1076.Location = New System.Drawing.Point(277, 255)
        Me.CheckboxC1076.Name = "CheckboxC1076"
        Me.CheckboxC1076.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1076.TabIndex = 5239
        Me.CheckboxC1076.UseVisualStyleBackColor = True
        '
        'CheckboxC1098
        '
        Me.CheckboxC1098.AutoSize = True
        Me.CheckboxC1098.Location = New System.Drawing.Point(782, 255)
        Me.CheckboxC1098.Name = "CheckboxC1098"
        Me.CheckboxC1098.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1098.TabIndex = 5217
        Me.CheckboxC1098.UseVisualStyleBackColor = True
        Me.CheckboxC1098.Visible = False
        '
        'CheckboxC1099
        '
        Me.CheckboxC1099.AutoSize = True
        Me.CheckboxC1099.Location = New System.Drawing.Point(797, 255)
        Me.CheckboxC1099.Name = "CheckboxC1099"
        Me.CheckboxC1099.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1099.TabIndex = 5216
        Me.CheckboxC1099.UseVisualStyleBackColor = True
        '
        'CheckboxC1100
        '
        Me.CheckboxC1100.AutoSize = True
        Me.CheckboxC1100.Location = New System.Drawing.Point(812, 255)
        Me.CheckboxC1100.Name = "CheckboxC1100"
        Me.CheckboxC1100.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1100.TabIndex = 5215
        Me.CheckboxC1100.UseVisualStyleBackColor = True
        Me.CheckboxC1100.Visible = False
        '
        'CheckboxC1106
        '
        Me.CheckboxC1106.AutoSize = True
        Me.CheckboxC1106.Location = New System.Drawing.Point(2, 270)
        Me.CheckboxC1106.Name = "CheckboxC1106"
        Me.CheckboxC1106.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1106.TabIndex = 5213
        Me.CheckboxC1106.UseVisualStyleBackColor = True
        '
        'CheckboxC1107
        '
        Me.CheckboxC1107.AutoSize = True
        Me.CheckboxC1107.Location = New System.Drawing.Point(17, 270)
        Me.CheckboxC1107.Name = "CheckboxC1107"
        Me.CheckboxC1107.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1107.TabIndex = 5212
        Me.CheckboxC1107.UseVisualStyleBackColor = True
        '
        'CheckboxC1108
        '
        Me.CheckboxC1108.AutoSize = True
        Me.CheckboxC1108.Location = New System.Drawing.Point(32, 270)
        Me.CheckboxC1108.Name = "CheckboxC1108"
        Me.CheckboxC1108.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1108.TabIndex = 5211
        Me.CheckboxC1108.UseVisualStyleBackColor = True
        '
        'CheckboxC1109
        '
        Me.CheckboxC1109.AutoSize = True
        Me.CheckboxC1109.Location = New System.Drawing.Point(50, 270)
        Me.CheckboxC1109.Name = "CheckboxC1109"
        Me.CheckboxC1109.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC1109.TabIndex = 5210
        Me.CheckboxC1109.UseVisualStyleBackColor = True
        '
        'CheckboxC1110
        '
        Me.CheckboxC1110.AutoSize = True
    End Sub
End Class
