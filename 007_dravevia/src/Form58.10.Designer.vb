Partial Class Form58
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        '
        'CheckboxC592
        '
        Me.CheckboxC592.Name = "CheckboxC592"
        Me.CheckboxC592.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC592.TabIndex = 4879
        Me.CheckboxC592.UseVisualStyleBackColor = True
        '
        'CheckboxC614
        '
        Me.CheckboxC614.AutoSize = True
        Me.CheckboxC614.Location = New System.Drawing.Point(782, 390)
        Me.CheckboxC614.Name = "CheckboxC614"
        Me.CheckboxC614.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC614.TabIndex = 4857
        Me.CheckboxC614.UseVisualStyleBackColor = True
        '
        'CheckboxC615
        '
        Me.CheckboxC615.AutoSize = True
        Me.CheckboxC615.Location = New System.Drawing.Point(797, 390)
        Me.CheckboxC615.Name = "CheckboxC615"
        Me.CheckboxC615.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC615.TabIndex = 4856
        Me.CheckboxC615.UseVisualStyleBackColor = True
        '
        'CheckboxC616
        '
        Me.CheckboxC616.AutoSize = True
        Me.CheckboxC616.Location = New System.Drawing.Point(812, 390)
        Me.CheckboxC616.Name = "CheckboxC616"
        Me.CheckboxC616.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC616.TabIndex = 4855
        Me.CheckboxC616.UseVisualStyleBackColor = True
        '
        'CheckboxC622
        '
        Me.CheckboxC622.AutoSize = True
        Me.CheckboxC622.Location = New System.Drawing.Point(2, 405)
        Me.CheckboxC622.Name = "CheckboxC622"
        Me.CheckboxC622.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC622.TabIndex = 4853
        Me.CheckboxC622.UseVisualStyleBackColor = True
        '
        'CheckboxC623
        '
        Me.CheckboxC623.AutoSize = True
        Me.CheckboxC623.Location = New System.Drawing.Point(17, 405)
        Me.CheckboxC623.Name = "CheckboxC623"
        Me.CheckboxC623.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC623.TabIndex = 4852
        Me.CheckboxC623.UseVisualStyleBackColor = True
        '
        'CheckboxC624
        '
        Me.CheckboxC624.AutoSize = True
        Me.CheckboxC624.Location = New System.Drawing.Point(32, 405)
        Me.CheckboxC624.Name = "CheckboxC624"
        Me.CheckboxC624.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC624.TabIndex = 4851
        Me.CheckboxC624.UseVisualStyleBackColor = True
        '
        'CheckboxC625
        '
        Me.CheckboxC625.AutoSize = True
        Me.CheckboxC625.Location = New System.Drawing.Point(50, 405)
        Me.CheckboxC625.Name = "CheckboxC625"
        Me.CheckboxC625.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC625.TabIndex = 4850
        Me.CheckboxC625.UseVisualStyleBackColor = True
        '
        'CheckboxC626
        '
        Me.CheckboxC626.AutoSize = True
        Me.CheckboxC626.Location = New System.Drawing.Point(65, 405)
        Me.CheckboxC626.Name = "CheckboxC626"
        Me.CheckboxC626.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC626.TabIndex = 4849
        Me.CheckboxC626.UseVisualStyleBackColor = True
        '
        'CheckboxC627
        '
        Me.CheckboxC627.AutoSize = True
        Me.CheckboxC627.Location = New System.Drawing.Point(83, 405)
        Me.CheckboxC627.Name = "CheckboxC627"
        Me.CheckboxC627.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC627.TabIndex = 4848
        Me.CheckboxC627.UseVisualStyleBackColor = True
        '
        'CheckboxC628
        '
        Me.CheckboxC628.AutoSize = True
        Me.CheckboxC628.Location = New System.Drawing.Point(98, 405)
        Me.CheckboxC628.Name = "CheckboxC628"
        Me.CheckboxC628.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC628.TabIndex = 4847
        Me.CheckboxC628.UseVisualStyleBackColor = True
        '
        'CheckboxC629
        '
        Me.CheckboxC629.AutoSize = True
        Me.CheckboxC629.Location = New System.Drawing.Point(113, 405)
        Me.CheckboxC629.Name = "CheckboxC629"
        Me.CheckboxC629.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC629.TabIndex = 4846
        Me.CheckboxC629.UseVisualStyleBackColor = True
        '
        'CheckboxC630
        '
        Me.CheckboxC630.AutoSize = True
        Me.CheckboxC630.Location = New System.Drawing.Point(187, 405)
        Me.CheckboxC630.Name = "CheckboxC630"
        Me.CheckboxC630.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC630.TabIndex = 4845
        Me.CheckboxC630.UseVisualStyleBackColor = True
        '
        'CheckboxC631
        '
        Me.CheckboxC631.AutoSize = True
        Me.CheckboxC631.Location = New System.Drawing.Point(202, 405)
        Me.CheckboxC631.Name = "CheckboxC631"
        Me.CheckboxC631.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC631.TabIndex = 4844
        Me.CheckboxC631.UseVisualStyleBackColor = True
        '
        'CheckboxC632
        '
        Me.CheckboxC632.AutoSize = True
        Me.CheckboxC632.Location = New System.Drawing.Point(217, 405)
        Me.CheckboxC632.Name = "CheckboxC632"
        Me.CheckboxC632.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC632.TabIndex = 4843
        Me.CheckboxC632.UseVisualStyleBackColor = True
        '
        'CheckboxC633
        '
        Me.CheckboxC633.AutoSize = True
        Me.CheckboxC633.Location = New System.Drawing.Point(232, 405)
        Me.CheckboxC633.Name = "CheckboxC633"
        Me.CheckboxC633.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC633.TabIndex = 4842
        Me.CheckboxC633.UseVisualStyleBackColor = True
        '
        'CheckboxC634
        '
        Me.CheckboxC634.AutoSize = True
        Me.CheckboxC634.Location = New System.Drawing.Point(247, 405)
        Me.CheckboxC634.Name = "CheckboxC634"
        Me.CheckboxC634.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC634.TabIndex = 4841
        Me.CheckboxC634.UseVisualStyleBackColor = True
        '
        'CheckboxC635
        '
        Me.CheckboxC635.AutoSize = True
        Me.CheckboxC635.Location = New System.Drawing.Point(262, 405)
        Me.CheckboxC635.Name = "CheckboxC635"
        Me.CheckboxC635.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC635.TabIndex = 4840
        Me.CheckboxC635.UseVisualStyleBackColor = True
        '
        'CheckboxC636
        '
        Me.CheckboxC636.AutoSize = True
        Me.CheckboxC636.Location = New System.Drawing.Point(277, 405)
        Me.CheckboxC636.Name = "CheckboxC636"
        Me.CheckboxC636.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC636.TabIndex = 4839
        Me.CheckboxC636.UseVisualStyleBackColor = True
        '
        'CheckboxC658
        '
        Me.CheckboxC658.AutoSize = True
        Me.CheckboxC658.Location = New System.Drawing.Point(782, 405)
        Me.CheckboxC658.Name = "CheckboxC658"
        Me.CheckboxC658.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC658.TabIndex = 4817
        Me.CheckboxC658.UseVisualStyleBackColor = True
        '
        'CheckboxC659
        '
        Me.CheckboxC659.AutoSize = True
        Me.CheckboxC659.Location = New System.Drawing.Point(797, 405)
        Me.CheckboxC659.Name = "CheckboxC659"
        Me.CheckboxC659.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC659.TabIndex = 4816
        Me.CheckboxC659.UseVisualStyleBackColor = True
        '
        'CheckboxC660
        '
        Me.CheckboxC660.AutoSize = True
        Me.CheckboxC660.Location = New System.Drawing.Point(812, 405)
        Me.CheckboxC660.Name = "CheckboxC660"
        Me.CheckboxC660.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC660.TabIndex = 4815
        Me.CheckboxC660.UseVisualStyleBackColor = True
        '
        'CheckboxC666
        '
        Me.CheckboxC666.AutoSize = True
        Me.CheckboxC666.Location = New System.Drawing.Point(2, 420)
        Me.CheckboxC666.Name = "CheckboxC666"
        Me.CheckboxC666.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC666.TabIndex = 4813
        Me.CheckboxC666.UseVisualStyleBackColor = True
        '
        'CheckboxC667
        '
        Me.CheckboxC667.AutoSize = True
        Me.CheckboxC667.Location = New System.Drawing.Point(17, 420)
        Me.CheckboxC667.Name = "CheckboxC667"
        Me.CheckboxC667.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC667.TabIndex = 4812
        Me.CheckboxC667.UseVisualStyleBackColor = True
        '
        'CheckboxC668
        '
        Me.CheckboxC668.AutoSize = True
        Me.CheckboxC668.Location = New System.Drawing.Point(32, 420)
        Me.CheckboxC668.Name = "CheckboxC668"
        Me.CheckboxC668.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC668.TabIndex = 4811
        Me.CheckboxC668.UseVisualStyleBackColor = True
        '
        'CheckboxC669
        '
        Me.CheckboxC669.AutoSize = True
        Me.CheckboxC669.Location = New System.Drawing.Point(50, 420)
        Me.CheckboxC669.Name = "CheckboxC669"
        Me.CheckboxC669.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC669.TabIndex = 4810
        Me.CheckboxC669.UseVisualStyleBackColor = True
        '
        'CheckboxC670
        '
        Me.CheckboxC670.AutoSize = True
        Me.CheckboxC670.Location = New System.Drawing.Point(65, 420)
        Me.CheckboxC670.Name = "CheckboxC670"
        Me.CheckboxC670.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC670.TabIndex = 4809
        Me.CheckboxC670.UseVisualStyleBackColor = True
        '
        'CheckboxC671
        '
        Me.CheckboxC671.AutoSize = True
        Me.CheckboxC671.Location = New System.Drawing.Point(83, 420)
        Me.CheckboxC671.Name = "CheckboxC671"
        Me.CheckboxC671.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC671.TabIndex = 4808
        Me.CheckboxC671.UseVisualStyleBackColor = True
        '
        'CheckboxC672
        '
        Me.CheckboxC672.AutoSize = True
        Me.CheckboxC672.Location = New System.Drawing.Point(98, 420)
        Me.CheckboxC672.Name = "CheckboxC672"
        Me.CheckboxC672.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC672.TabIndex = 4807
        Me.CheckboxC672.UseVisualStyleBackColor = True
        '
        'CheckboxC673
        '
        Me.CheckboxC673.AutoSize = True
        Me.CheckboxC673.Location = New System.Drawing.Point(113, 420)
        Me.CheckboxC673.Name = "CheckboxC673"
        Me.CheckboxC673.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC673.TabIndex = 4806
        Me.CheckboxC673.UseVisualStyleBackColor = True
        '
        'CheckboxC674
        '
        Me.CheckboxC674.AutoSize = True
        Me.CheckboxC674.Location = New System.Drawing.Point(187, 420)
        Me.CheckboxC674.Name = "CheckboxC674"
        Me.CheckboxC674.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC674.TabIndex = 4805
        Me.CheckboxC674.UseVisualStyleBackColor = True
        '
        'CheckboxC675
        '
        Me.CheckboxC675.AutoSize = True
        Me.CheckboxC675.Location = New System.Drawing.Point(202, 420)
        Me.CheckboxC675.Name = "CheckboxC675"
        Me.CheckboxC675.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC675.TabIndex = 4804
        Me.CheckboxC675.UseVisualStyleBackColor = True
        '
        'CheckboxC676
        '
        Me.CheckboxC676.AutoSize = True
        Me.CheckboxC676.Location = New System.Drawing.Point(217, 420)
        Me.CheckboxC676.Name = "CheckboxC676"
        Me.CheckboxC676.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC676.TabIndex = 4803
        Me.CheckboxC676.UseVisualStyleBackColor = True
        '
        'CheckboxC677
        '
        Me.CheckboxC677.AutoSize = True
        Me.CheckboxC677.Location = New System.Drawing.Point(232, 420)
        Me.CheckboxC677.Name = "CheckboxC677"
        Me.CheckboxC677.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC677.TabIndex = 4802
        Me.CheckboxC677.UseVisualStyleBackColor = True
        '
        'CheckboxC678
        '
        Me.CheckboxC678.AutoSize = True
        Me.CheckboxC678.Location = New System.Drawing.Point(247, 420)
        Me.CheckboxC678.Name = "CheckboxC678"
        Me.CheckboxC678.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC678.TabIndex = 4801
        Me.CheckboxC678.UseVisualStyleBackColor = True
        '
        'CheckboxC679
        '
        Me.CheckboxC679.AutoSize = True
        Me.CheckboxC679.Location = New System.Drawing.Point(262, 420)
        Me.CheckboxC679.Name = "CheckboxC679"
        Me.CheckboxC679.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC679.TabIndex = 4800
        Me.CheckboxC679.UseVisualStyleBackColor = True
        '
        'CheckboxC680
        '
        Me.CheckboxC680.AutoSize = True
        Me.CheckboxC680.Location = New System.Drawing.Point(277, 420)
        Me.CheckboxC680.Name = "CheckboxC680"
        Me.CheckboxC680.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC680.TabIndex = 4799
        Me.CheckboxC680.UseVisualStyleBackColor = True
        '
        'CheckboxC702
        '
        Me.CheckboxC702.AutoSize = True
        Me.CheckboxC702.Location = New System.Drawing.Point(782, 420)
        Me.CheckboxC702.Name = "CheckboxC702"
        Me.CheckboxC702.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC702.TabIndex = 4777
        Me.CheckboxC702.UseVisualStyleBackColor = True
        '
        'CheckboxC703
        '
        Me.CheckboxC703.AutoSize = True
        Me.CheckboxC703.Location = New System.Drawing.Point(797, 420)
        Me.CheckboxC703.Name = "CheckboxC703"
        Me.CheckboxC703.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC703.TabIndex = 4776
        Me.CheckboxC703.UseVisualStyleBackColor = True
        '
        'CheckboxC704
        '
        Me.CheckboxC704.AutoSize = True
        Me.CheckboxC704.Location = New System.Drawing.Point(812, 420)
        Me.CheckboxC704.Name = "CheckboxC704"
        Me.CheckboxC704.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC704.TabIndex = 4775
        Me.CheckboxC704.UseVisualStyleBackColor = True
        '
        'CheckboxC710
        '
        Me.CheckboxC710.AutoSize = True
        Me.CheckboxC710.Location = New System.Drawing.Point(2, 435)
        Me.CheckboxC710.Name = "CheckboxC710"
        Me.CheckboxC710.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC710.TabIndex = 4773
        Me.CheckboxC710.UseVisualStyleBackColor = True
        '
        'CheckboxC711
        '
        Me.CheckboxC711.AutoSize = True
        Me.CheckboxC711.Location = New System.Drawing.Point(17, 435)
        Me.CheckboxC711.Name = "CheckboxC711"
        Me.CheckboxC711.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC711.TabIndex = 4772
        Me.CheckboxC711.UseVisualStyleBackColor = True
        '
        'CheckboxC712
        '
        Me.CheckboxC712.AutoSize = True
        Me.CheckboxC712.Location = New System.Drawing.Point(32, 435)
        Me.CheckboxC712.Name = "CheckboxC712"
        Me.CheckboxC712.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC712.TabIndex = 4771
        Me.CheckboxC712.UseVisualStyleBackColor = True
        '
        'CheckboxC713
        '
        Me.CheckboxC713.AutoSize = True
        Me.CheckboxC713.Location = New System.Drawing.Point(50, 435)
        Me.CheckboxC713.Name = "CheckboxC713"
        Me.CheckboxC713.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC713.TabIndex = 4770
        Me.CheckboxC713.UseVisualStyleBackColor = True
        '
        'CheckboxC714
        '
        Me.CheckboxC714.AutoSize = True
        Me.CheckboxC714.Location = New System.Drawing.Point(65, 435)
        Me.CheckboxC714.Name = "CheckboxC714"
        Me.CheckboxC714.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC714.TabIndex = 4769
        Me.CheckboxC714.UseVisualStyleBackColor = True
        '
        'CheckboxC715
        '
        Me.CheckboxC715.AutoSize = True
        Me.CheckboxC715.Location = New System.Drawing.Point(83, 435)
        Me.CheckboxC715.Name = "CheckboxC715"
        Me.CheckboxC715.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC715.TabIndex = 4768
        Me.CheckboxC715.UseVisualStyleBackColor = True
        '
        'CheckboxC716
        '
        Me.CheckboxC716.AutoSize = True
        Me.CheckboxC716.Location = New System.Drawing.Point(98, 435)
        Me.CheckboxC716.Name = "CheckboxC716"
        Me.CheckboxC716.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC716.TabIndex = 4767
        Me.CheckboxC716.UseVisualStyleBackColor = True
        '
        'CheckboxC717
        '
        Me.CheckboxC717.AutoSize = True
        Me.CheckboxC717.Location = New System.Drawing.Point(113, 435)
        Me.CheckboxC717.Name = "CheckboxC717"
        Me.CheckboxC717.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC717.TabIndex = 4766
        Me.CheckboxC717.UseVisualStyleBackColor = True
        '
        'CheckboxC718
        '
        Me.CheckboxC718.AutoSize = True
        Me.CheckboxC718.Location = New System.Drawing.Point(187, 435)
        Me.CheckboxC718.Name = "CheckboxC718"
        Me.CheckboxC718.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC718.TabIndex = 4765
        Me.CheckboxC718.UseVisualStyleBackColor = True
        '
        'CheckboxC719
        '
        Me.CheckboxC719.AutoSize = True
        Me.CheckboxC719.Location = New System.Drawing.Point(202, 435)
        Me.CheckboxC719.Name = "CheckboxC719"
        Me.CheckboxC719.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC719.TabIndex = 4764
        Me.CheckboxC719.UseVisualStyleBackColor = True
        '
        'CheckboxC720
        '
        Me.CheckboxC720.AutoSize = True
        Me.CheckboxC720.Location = New System.Drawing.Point(217, 435)
        Me.CheckboxC720.Name = "CheckboxC720"
        Me.CheckboxC720.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC720.TabIndex = 4763
        Me.CheckboxC720.UseVisualStyleBackColor = True
        '
        'CheckboxC721
        '
        Me.CheckboxC721.AutoSize = True
        Me.CheckboxC721.Location = New System.Drawing.Point(232, 435)
        Me.CheckboxC721.Name = "CheckboxC721"
        Me.CheckboxC721.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC721.TabIndex = 4762
        Me.CheckboxC721.UseVisualStyleBackColor = True
        '
        'CheckboxC722
        '
        Me.CheckboxC722.AutoSize = True
        Me.CheckboxC722.Location = New System.Drawing.Point(247, 435)
        Me.CheckboxC722.Name = "CheckboxC722"
        Me.CheckboxC722.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC722.TabIndex = 4761
        Me.CheckboxC722.UseVisualStyleBackColor = True
        '
        'CheckboxC723
        '
        Me.CheckboxC723.AutoSize = True
        Me.CheckboxC723.Location = New System.Drawing.Point(262, 435)
        Me.CheckboxC723.Name = "CheckboxC723"
        Me.CheckboxC723.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC723.TabIndex = 4760
        Me.CheckboxC723.UseVisualStyleBackColor = True
        '
        'CheckboxC724
        '
        Me.CheckboxC724.AutoSize = True
        Me.CheckboxC724.Location = New System.Drawing.Point(277, 435)
        Me.CheckboxC724.Name = "CheckboxC724"
        Me.CheckboxC724.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC724.TabIndex = 4759
        Me.CheckboxC724.UseVisualStyleBackColor = True
        '
        'CheckboxC746
        '
        Me.CheckboxC746.AutoSize = True
        Me.CheckboxC746.Location = New System.Drawing.Point(782, 435)
        Me.CheckboxC746.Name = "CheckboxC746"
        Me.CheckboxC746.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC746.TabIndex = 4737
        Me.CheckboxC746.UseVisualStyleBackColor = True
        '
        'CheckboxC747
        '
        Me.CheckboxC747.AutoSize = True
        Me.CheckboxC747.Location = New System.Drawing.Point(797, 435)
        Me.CheckboxC747.Name = "CheckboxC747"
        Me.CheckboxC747.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC747.TabIndex = 4736
        Me.CheckboxC747.UseVisualStyleBackColor = True
        '
        'CheckboxC748
        '
        Me.CheckboxC748.AutoSize = True
        Me.CheckboxC748.Location = New System.Drawing.Point(812, 435)
        Me.CheckboxC748.Name = "CheckboxC748"
        Me.CheckboxC748.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC748.TabIndex = 4735
        Me.CheckboxC748.UseVisualStyleBackColor = True
        '
        'CheckboxC754
        '
        Me.CheckboxC754.AutoSize = True
        Me.CheckboxC754.Location = New System.Drawing.Point(2, 450)
        Me.CheckboxC754.Name = "CheckboxC754"
        Me.CheckboxC754.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC754.TabIndex = 4733
        Me.CheckboxC754.UseVisualStyleBackColor = True
        '
        'CheckboxC755
        '
        Me.CheckboxC755.AutoSize = True
        Me.CheckboxC755.Location = New System.Drawing.Point(17, 450)
        Me.CheckboxC755.Name = "CheckboxC755"
        Me.CheckboxC755.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC755.TabIndex = 4732
        Me.CheckboxC755.UseVisualStyleBackColor = True
        '
        'CheckboxC756
        '
        Me.CheckboxC756.AutoSize = True
        Me.CheckboxC756.Location = New System.Drawing.Point(32, 450)
        Me.CheckboxC756.Name = "CheckboxC756"
        Me.CheckboxC756.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC756.TabIndex = 4731
        Me.CheckboxC756.UseVisualStyleBackColor = True
        '
        'CheckboxC757
        '
        Me.CheckboxC757.AutoSize = True
        Me.CheckboxC757.Location = New System.Drawing.Point(50, 450)
        Me.CheckboxC757.Name = "CheckboxC757"
        Me.CheckboxC757.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC757.TabIndex = 4730
        Me.CheckboxC757.UseVisualStyleBackColor = True
        '
        'CheckboxC758
        '
        Me.CheckboxC758.AutoSize = True
        Me.CheckboxC758.Location = New System.Drawing.Point(65, 450)
        Me.CheckboxC758.Name = "CheckboxC758"
        Me.CheckboxC758.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC758.TabIndex = 4729
        Me.CheckboxC758.UseVisualStyleBackColor = True
        '
        'CheckboxC759
        '
        Me.CheckboxC759.AutoSize = True
        Me.CheckboxC759.Location = New System.Drawing.Point(83, 450)
        Me.CheckboxC759.Name = "CheckboxC759"
        Me.CheckboxC759.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC759.TabIndex = 4728
        Me.CheckboxC759.UseVisualStyleBackColor = True
        '
        'CheckboxC760
        '
        Me.CheckboxC760.AutoSize = True
        Me.CheckboxC760.Location = New System.Drawing.Point(98, 450)
        Me.CheckboxC760.Name = "CheckboxC760"
        Me.CheckboxC760.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC760.TabIndex = 4727
        Me.CheckboxC760.UseVisualStyleBackColor = True
        '
        'CheckboxC761
        '
        Me.CheckboxC761.AutoSize = True
        Me.CheckboxC761.Location = New System.Drawing.Point(113, 450)
        Me.CheckboxC761.Name = "CheckboxC761"
        Me.CheckboxC761.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC761.TabIndex = 4726
        Me.CheckboxC761.UseVisualStyleBackColor = True
        '
        'CheckboxC762
        '
        Me.CheckboxC762.AutoSize = True
        Me.CheckboxC762.Location = New System.Drawing.Point(187, 450)
        Me.CheckboxC762.Name = "CheckboxC762"
        Me.CheckboxC762.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC762.TabIndex = 4725
        Me.CheckboxC762.UseVisualStyleBackColor = True
        '
        'CheckboxC763
        '
        Me.CheckboxC763.AutoSize = True
        Me.CheckboxC763.Location = New System.Drawing.Point(202, 450)
        Me.CheckboxC763.Name = "CheckboxC763"
        Me.CheckboxC763.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC763.TabIndex = 4724
        Me.CheckboxC763.UseVisualStyleBackColor = True
        '
        'CheckboxC764
        '
        Me.CheckboxC764.AutoSize = True
        Me.CheckboxC764.Location = New System.Drawing.Point(217, 450)
        Me.CheckboxC764.Name = "CheckboxC764"
        Me.CheckboxC764.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC764.TabIndex = 4723
        Me.CheckboxC764.UseVisualStyleBackColor = True
        '
        'CheckboxC765
        '
        Me.CheckboxC765.AutoSize = True
        Me.CheckboxC765.Location = New System.Drawing.Point(232, 450)
        Me.CheckboxC765.Name = "CheckboxC765"
        Me.CheckboxC765.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC765.TabIndex = 4722
        Me.CheckboxC765.UseVisualStyleBackColor = True
        '
        'CheckboxC766
        '
        Me.CheckboxC766.AutoSize = True
        Me.CheckboxC766.Location = New System.Drawing.Point(247, 450)
        Me.CheckboxC766.Name = "CheckboxC766"
        Me.CheckboxC766.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC766.TabIndex = 4721
        Me.CheckboxC766.UseVisualStyleBackColor = True
        '
        'CheckboxC767
        '
        Me.CheckboxC767.AutoSize = True
        Me.CheckboxC767.Location = New System.Drawing.Point(262, 450)
        Me.CheckboxC767.Name = "CheckboxC767"
        Me.CheckboxC767.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC767.TabIndex = 4720
        Me.CheckboxC767.UseVisualStyleBackColor = True
        '
        'CheckboxC768
        '
        Me.CheckboxC768.AutoSize = True
        Me.CheckboxC768.Location = New System.Drawing.Point(277, 450)
        Me.CheckboxC768.Name = "CheckboxC768"
        Me.CheckboxC768.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC768.TabIndex = 4719
        Me.CheckboxC768.UseVisualStyleBackColor = True
        '
        'CheckboxC790
        '
        Me.CheckboxC790.AutoSize = True
        Me.CheckboxC790.Location = New System.Drawing.Point(782, 450)
        Me.CheckboxC790.Name = "CheckboxC790"
        Me.CheckboxC790.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC790.TabIndex = 4697
        Me.CheckboxC790.UseVisualStyleBackColor = True
        '
        'CheckboxC791
        '
        Me.CheckboxC791.AutoSize = True
        Me.CheckboxC791.Location = New System.Drawing.Point(797, 450)
        Me.CheckboxC791.Name = "CheckboxC791"
        Me.CheckboxC791.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC791.TabIndex = 4696
        Me.CheckboxC791.UseVisualStyleBackColor = True
        '
        'CheckboxC792
        '
        Me.CheckboxC792.AutoSize = True
        Me.CheckboxC792.Location = New System.Drawing.Point(812, 450)
        Me.CheckboxC792.Name = "CheckboxC792"
        Me.CheckboxC792.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC792.TabIndex = 4695
        Me.CheckboxC792.UseVisualStyleBackColor = True
        '
        'CheckboxC798
        '
        Me.CheckboxC798.AutoSize = True
        Me.CheckboxC798.Location = New System.Drawing.Point(2, 465)
        Me.CheckboxC798.Name = "CheckboxC798"
        Me.CheckboxC798.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC798.TabIndex = 4693
        Me.CheckboxC798.UseVisualStyleBackColor = True
        '
        'CheckboxC799
        '
        Me.CheckboxC799.AutoSize = True
        Me.CheckboxC799.Location = New System.Drawing.Point(17, 465)
        Me.CheckboxC799.Name = "CheckboxC799"
        Me.CheckboxC799.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC799.TabIndex = 4692
        Me.CheckboxC799.UseVisualStyleBackColor = True
        '
        'CheckboxC800
        '
        Me.CheckboxC800.AutoSize = True
        Me.CheckboxC800.Location = New System.Drawing.Point(32, 465)
        Me.CheckboxC800.Name = "CheckboxC800"
        Me.CheckboxC800.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC800.TabIndex = 4691
        Me.CheckboxC800.UseVisualStyleBackColor = True
        '
        'CheckboxC801
        '
        Me.CheckboxC801.AutoSize = True
        Me.CheckboxC801.Location = New System.Drawing.Point(50, 465)
        Me.CheckboxC801.Name = "CheckboxC801"
        Me.CheckboxC801.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC801.TabIndex = 4690
        Me.CheckboxC801.UseVisualStyleBackColor = True
        '
        'CheckboxC802
        '
        Me.CheckboxC802.AutoSize = True
        Me.CheckboxC802.Location = New System.Drawing.Point(65, 465)
        Me.CheckboxC802.Name = "CheckboxC802"
        Me.CheckboxC802.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC802.TabIndex = 4689
        Me.CheckboxC802.UseVisualStyleBackColor = True
        '
        'CheckboxC803
        '
        Me.CheckboxC803.AutoSize = True
        Me.CheckboxC803.Location = New System.Drawing.Point(83, 465)
        Me.CheckboxC803.Name = "CheckboxC803"
        Me.CheckboxC803.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC803.TabIndex = 4688
        Me.CheckboxC803.UseVisualStyleBackColor = True
        '
        'CheckboxC804
        '
        Me.CheckboxC804.AutoSize = True
        Me.CheckboxC804.Location = New System.Drawing.Point(98, 465)
        Me.CheckboxC804.Name = "CheckboxC804"
        Me.CheckboxC804.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC804.TabIndex = 4687
        Me.CheckboxC804.UseVisualStyleBackColor = True
        '
        'CheckboxC805
        '
        Me.CheckboxC805.AutoSize = True
        Me.CheckboxC805.Location = New System.Drawing.Point(113, 465)
        Me.CheckboxC805.Name = "CheckboxC805"
        Me.CheckboxC805.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC805.TabIndex = 4686
        Me.CheckboxC805.UseVisualStyleBackColor = True
        '
        'CheckboxC806
        '
        Me.CheckboxC806.AutoSize = True
        Me.CheckboxC806.Location = New System.Drawing.Point(187, 465)
        Me.CheckboxC806.Name = "CheckboxC806"
        Me.CheckboxC806.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC806.TabIndex = 4685
        Me.CheckboxC806.UseVisualStyleBackColor = True
        '
        'CheckboxC807
        '
        Me.CheckboxC807.AutoSize = True
        Me.CheckboxC807.Location = New System.Drawing.Point(202, 465)
        Me.CheckboxC807.Name = "CheckboxC807"
        Me.CheckboxC807.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC807.TabIndex = 4684
        Me.CheckboxC807.UseVisualStyleBackColor = True
        '
        'CheckboxC808
        '
        Me.CheckboxC808.AutoSize = True
        Me.CheckboxC808.Location = New System.Drawing.Point(217, 465)
        Me.CheckboxC808.Name = "CheckboxC808"
        Me.CheckboxC808.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC808.TabIndex = 4683
        Me.CheckboxC808.UseVisualStyleBackColor = True
        '
        'CheckboxC809
        '
        Me.CheckboxC809.AutoSize = True
        Me.CheckboxC809.Location = New System.Drawing.Point(232, 465)
        Me.CheckboxC809.Name = "CheckboxC809"
        Me.CheckboxC809.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC809.TabIndex = 4682
        Me.CheckboxC809.UseVisualStyleBackColor = True
        '
        'CheckboxC810
        '
        Me.CheckboxC810.AutoSize = True
        Me.CheckboxC810.Location = New System.Drawing.Point(247, 465)
        Me.CheckboxC810.Name = "CheckboxC810"
        Me.CheckboxC810.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC810.TabIndex = 4681
        Me.CheckboxC810.UseVisualStyleBackColor = True
        '
        'CheckboxC811
        '
        Me.CheckboxC811.AutoSize = True
        Me.CheckboxC811.Location = New System.Drawing.Point(262, 465)
        Me.CheckboxC811.Name = "CheckboxC811"
        Me.CheckboxC811.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC811.TabIndex = 4680
        Me.CheckboxC811.UseVisualStyleBackColor = True
        '
        'CheckboxC812
        '
        Me.CheckboxC812.AutoSize = True
        Me.CheckboxC812.Location = New System.Drawing.Point(277, 465)
        Me.CheckboxC812.Name = "CheckboxC812"
        Me.CheckboxC812.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC812.TabIndex = 4679
        Me.CheckboxC812.UseVisualStyleBackColor = True
        '
        'CheckboxC834
        '
        Me.CheckboxC834.AutoSize = True
        Me.CheckboxC834.Location = New System.Drawing.Point(782, 465)
        Me.CheckboxC834.Name = "CheckboxC834"
        Me.CheckboxC834.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC834.TabIndex = 4657
        Me.CheckboxC834.UseVisualStyleBackColor = True
        '
        'CheckboxC835
        '
        Me.CheckboxC835.AutoSize = True
        Me.CheckboxC835.Location = New System.Drawing.Point(797, 465)
        Me.CheckboxC835.Name = "CheckboxC835"
        Me.CheckboxC835.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC835.TabIndex = 4656
        Me.CheckboxC835.UseVisualStyleBackColor = True
        '
        'CheckboxC836
        '
        Me.CheckboxC836.AutoSize = True
        Me.CheckboxC836.Location = New System.Drawing.Point(812, 465)
        Me.CheckboxC836.Name = "CheckboxC836"
        Me.CheckboxC836.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC836.TabIndex = 4655
        Me.CheckboxC836.UseVisualStyleBackColor = True
        '
        'CheckboxC842
        '
        Me.CheckboxC842.AutoSize = True
        Me.CheckboxC842.Location = New System.Drawing.Point(2, 480)
        Me.CheckboxC842.Name = "CheckboxC842"
        Me.CheckboxC842.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC842.TabIndex = 4653
        Me.CheckboxC842.UseVisualStyleBackColor = True
        '
        'CheckboxC843
        '
        Me.CheckboxC843.AutoSize = True
        Me.CheckboxC843.Location = New System.Drawing.Point(17, 480)
        Me.CheckboxC843.Name = "CheckboxC843"
        Me.CheckboxC843.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC843.TabIndex = 4652
        Me.CheckboxC843.UseVisualStyleBackColor = True
        '
        'CheckboxC844
        '
        Me.CheckboxC844.AutoSize = True
        Me.CheckboxC844.Location = New System.Drawing.Point(32, 480)
        Me.CheckboxC844.Name = "CheckboxC844"
        Me.CheckboxC844.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC844.TabIndex = 4651
        Me.CheckboxC844.UseVisualStyleBackColor = True
        '
        'CheckboxC845
        '
        Me.CheckboxC845.AutoSize = True
        Me.CheckboxC845.Location = New System.Drawing.Point(50, 480)
        Me.CheckboxC845.Name = "CheckboxC845"
        Me.CheckboxC845.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC845.TabIndex = 4650
        Me.CheckboxC845.UseVisualStyleBackColor = True
        '
        'CheckboxC846
        '
        Me.CheckboxC846.AutoSize = True
        Me.CheckboxC846.Location = New System.Drawing.Point(65, 480)
        Me.CheckboxC846.Name = "CheckboxC846"
        Me.CheckboxC846.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC846.TabIndex = 4649
        Me.CheckboxC846.UseVisualStyleBackColor = True
        '
        'CheckboxC847
        '
        Me.CheckboxC847.AutoSize = True
        Me.CheckboxC847.Location = New System.Drawing.Point(83, 480)
        Me.CheckboxC847.Name = "CheckboxC847"
        Me.CheckboxC847.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC847.TabIndex = 4648
        Me.CheckboxC847.UseVisualStyleBackColor = True
        '
        'CheckboxC848
        '
        Me.CheckboxC848.AutoSize = True
        Me.CheckboxC848.Location = New System.Drawing.Point(98, 480)
        Me.CheckboxC848.Name = "CheckboxC848"
        Me.CheckboxC848.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC848.TabIndex = 4647
        Me.CheckboxC848.UseVisualStyleBackColor = True
        '
        'CheckboxC849
        '
        Me.CheckboxC849.AutoSize = True
        Me.CheckboxC849.Location = New System.Drawing.Point(113, 480)
        Me.CheckboxC849.Name = "CheckboxC849"
        Me.CheckboxC849.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC849.TabIndex = 4646
        Me.CheckboxC849.UseVisualStyleBackColor = True
        '
        'CheckboxC850
        '
        Me.CheckboxC850.AutoSize = True
        Me.CheckboxC850.Location = New System.Drawing.Point(187, 480)
        Me.CheckboxC850.Name = "CheckboxC850"
        Me.CheckboxC850.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC850.TabIndex = 4645
        Me.CheckboxC850.UseVisualStyleBackColor = True
        '
        'CheckboxC851
        '
        Me.CheckboxC851.AutoSize = True
        Me.CheckboxC851.Location = New System.Drawing.Point(202, 480)
        Me.CheckboxC851.Name = "CheckboxC851"
        Me.CheckboxC851.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC851.TabIndex = 4644
        Me.CheckboxC851.UseVisualStyleBackColor = True
        '
        'CheckboxC852
        '
        Me.CheckboxC852.AutoSize = True
        Me.CheckboxC852.Location = New System.Drawing.Point(217, 480)
        Me.CheckboxC852.Name = "CheckboxC852"
        Me.CheckboxC852.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC852.TabIndex = 4643
        Me.CheckboxC852.UseVisualStyleBackColor = True
        '
        'CheckboxC853
        '
        Me.CheckboxC853.AutoSize = True
        Me.CheckboxC853.Location = New System.Drawing.Point(232, 480)
        Me.CheckboxC853.Name = "CheckboxC853"
        Me.CheckboxC853.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC853.TabIndex = 4642
        Me.CheckboxC853.UseVisualStyleBackColor = True
        '
        'CheckboxC854
        '
        Me.CheckboxC854.AutoSize = True
        Me.CheckboxC854.Location = New System.Drawing.Point(247, 480)
        Me.CheckboxC854.Name = "CheckboxC854"
        Me.CheckboxC854.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC854.TabIndex = 4641
        Me.CheckboxC854.UseVisualStyleBackColor = True
        '
        'CheckboxC855
        '
        Me.CheckboxC855.AutoSize = True
        Me.CheckboxC855.Location = New System.Drawing.Point(262, 480)
        Me.CheckboxC855.Name = "CheckboxC855"
        Me.CheckboxC855.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC855.TabIndex = 4640
        Me.CheckboxC855.UseVisualStyleBackColor = True
        '
        'CheckboxC856
        '
        Me.CheckboxC856.AutoSize = True
        Me.CheckboxC856.Location = New System.Drawing.Point(277, 480)
        Me.CheckboxC856.Name = "CheckboxC856"
        Me.CheckboxC856.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC856.TabIndex = 4639
        Me.CheckboxC856.UseVisualStyleBackColor = True
        '
        'CheckboxC878
        '
        Me.CheckboxC878.AutoSize = True
        Me.CheckboxC878.Location = New System.Drawing.Point(782, 480)
        Me.CheckboxC878.Name = "CheckboxC878"
        Me.CheckboxC878.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC878.TabIndex = 4617
        Me.CheckboxC878.UseVisualStyleBackColor = True
        '
        'CheckboxC879
        '
        Me.CheckboxC879.AutoSize = True
        Me.CheckboxC879.Location = New System.Drawing.Point(797, 480)
        Me.CheckboxC879.Name = "CheckboxC879"
        Me.CheckboxC879.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC879.TabIndex = 4616
        Me.CheckboxC879.UseVisualStyleBackColor = True
        '
        'CheckboxC880
        '
        Me.CheckboxC880.AutoSize = True
        Me.CheckboxC880.Location = New System.Drawing.Point(812, 480)
        Me.CheckboxC880.Name = "CheckboxC880"
        Me.CheckboxC880.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC880.TabIndex = 4615
        Me.CheckboxC880.UseVisualStyleBackColor = True
        '
        'CheckboxC226
        '
        Me.CheckboxC226.AutoSize = True
        Me.CheckboxC226.Location = New System.Drawing.Point(2, 495)
        Me.CheckboxC226.Name = "CheckboxC226"
        Me.CheckboxC226.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC226.TabIndex = 4613
        Me.CheckboxC226.UseVisualStyleBackColor = True
        '
        'CheckboxC227
        '
        Me.CheckboxC227.AutoSize = True
        Me.CheckboxC227.Location = New System.Drawing.Point(17, 495)
        Me.CheckboxC227.Name = "CheckboxC227"
        Me.CheckboxC227.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC227.TabIndex = 4612
        Me.CheckboxC227.UseVisualStyleBackColor = True
        '
        'CheckboxC228
        '
        Me.CheckboxC228.AutoSize = True
        Me.CheckboxC228.Location = New System.Drawing.Point(32, 495)
        Me.CheckboxC228.Name = "CheckboxC228"
        Me.CheckboxC228.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC228.TabIndex = 4611
        Me.CheckboxC228.UseVisualStyleBackColor = True
        '
        'CheckboxC229
        '
        Me.CheckboxC229.AutoSize = True
        Me.CheckboxC229.Location = New System.Drawing.Point(50, 495)
        Me.CheckboxC229.Name = "CheckboxC229"
        Me.CheckboxC229.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC229.TabIndex = 4610
        Me.CheckboxC229.UseVisualStyleBackColor = True
        '
        'CheckboxC230
        '
        Me.CheckboxC230.AutoSize = True
        Me.CheckboxC230.Location = New System.Drawing.Point(65, 495)
        Me.CheckboxC230.Name = "CheckboxC230"
        Me.CheckboxC230.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC230.TabIndex = 4609
        Me.CheckboxC230.UseVisualStyleBackColor = True
        '
        'CheckboxC231
        '
        Me.CheckboxC231.AutoSize = True
        Me.CheckboxC231.Location = New System.Drawing.Point(83, 495)
        Me.CheckboxC231.Name = "CheckboxC231"
        Me.CheckboxC231.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC231.TabIndex = 4608
        Me.CheckboxC231.UseVisualStyleBackColor = True
        '
        'CheckboxC232
        '
        Me.CheckboxC232.AutoSize = True
        Me.CheckboxC232.Location = New System.Drawing.Point(98, 495)
        Me.CheckboxC232.Name = "CheckboxC232"
        Me.CheckboxC232.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC232.TabIndex = 4607
        Me.CheckboxC232.UseVisualStyleBackColor = True
        '
        'CheckboxC233
        '
        Me.CheckboxC233.AutoSize = True
        Me.CheckboxC233.Location = New System.Drawing.Point(113, 495)
        Me.CheckboxC233.Name = "CheckboxC233"
        Me.CheckboxC233.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC233.TabIndex = 4606
        Me.CheckboxC233.UseVisualStyleBackColor = True
        '
        'CheckboxC234
        '
        Me.CheckboxC234.AutoSize = True
        Me.CheckboxC234.Location = New System.Drawing.Point(187, 495)
        Me.CheckboxC234.Name = "CheckboxC234"
        Me.CheckboxC234.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC234.TabIndex = 4605
        Me.CheckboxC234.UseVisualStyleBackColor = True
        '
        'CheckboxC235
        '
        Me.CheckboxC235.AutoSize = True
        Me.CheckboxC235.Location = New System.Drawing.Point(202, 495)
        Me.CheckboxC235.Name = "CheckboxC235"
        Me.CheckboxC235.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC235.TabIndex = 4604
        Me.CheckboxC235.UseVisualStyleBackColor = True
        '
        'CheckboxC236
        '
        Me.CheckboxC236.AutoSize = True
        Me.CheckboxC236.Location = New System.Drawing.Point(217, 495)
        Me.CheckboxC236.Name = "CheckboxC236"
        Me.CheckboxC236.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC236.TabIndex = 4603
        Me.CheckboxC236.UseVisualStyleBackColor = True
        '
        'CheckboxC237
        '
        Me.CheckboxC237.AutoSize = True
        Me.CheckboxC237.Location = New System.Drawing.Point(232, 495)
        Me.CheckboxC237.Name = "CheckboxC237"
        Me.CheckboxC237.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC237.TabIndex = 4602
        Me.CheckboxC237.UseVisualStyleBackColor = True
        '
        'CheckboxC238
        '
        Me.CheckboxC238.AutoSize = True
        Me.CheckboxC238.Location = New System.Drawing.Point(247, 495)
        Me.CheckboxC238.Name = "CheckboxC238"
        Me.CheckboxC238.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC238.TabIndex = 4601
        Me.CheckboxC238.UseVisualStyleBackColor = True
        '
        'CheckboxC239
        '
        Me.CheckboxC239.AutoSize = True
        Me.CheckboxC239.Location = New System.Drawing.Point(262, 495)
        Me.CheckboxC239.Name = "CheckboxC239"
        Me.CheckboxC239.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC239.TabIndex = 4600
        Me.CheckboxC239.UseVisualStyleBackColor = True
        '
        'CheckboxC240
        '
        Me.CheckboxC240.AutoSize = True
        Me.CheckboxC240.Location = New System.Drawing.Point(277, 495)
        Me.CheckboxC240.Name = "CheckboxC240"
        Me.CheckboxC240.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC240.TabIndex = 4599
        Me.CheckboxC240.UseVisualStyleBackColor = True
        '
        'CheckboxC262
        '
        Me.CheckboxC262.AutoSize = True
        Me.CheckboxC262.Location = New System.Drawing.Point(782, 495)
        Me.CheckboxC262.Name = "CheckboxC262"
        Me.CheckboxC262.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC262.TabIndex = 4577
        Me.CheckboxC262.UseVisualStyleBackColor = True
        '
        'CheckboxC263
        '
        Me.CheckboxC263.AutoSize = True
        Me.CheckboxC263.Location = New System.Drawing.Point(797, 495)
        Me.CheckboxC263.Name = "CheckboxC263"
        Me.CheckboxC263.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC263.TabIndex = 4576
        Me.CheckboxC263.UseVisualStyleBackColor = True
        '
        'CheckboxC264
        '
        Me.CheckboxC264.AutoSize = True
        Me.CheckboxC264.Location = New System.Drawing.Point(812, 495)
        Me.CheckboxC264.Name = "CheckboxC264"
        Me.CheckboxC264.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC264.TabIndex = 4575
        Me.CheckboxC264.UseVisualStyleBackColor = True
        '
        'CheckboxC270
        '
        Me.CheckboxC270.AutoSize = True
        Me.CheckboxC270.Location = New System.Drawing.Point(2, 510)
        Me.CheckboxC270.Name = "CheckboxC270"
        Me.CheckboxC270.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC270.TabIndex = 4573
        Me.CheckboxC270.UseVisualStyleBackColor = True
        '
        'CheckboxC271
        '
        Me.CheckboxC271.AutoSize = True
        Me.CheckboxC271.Location = New System.Drawing.Point(17, 510)
        Me.CheckboxC271.Name = "CheckboxC271"
        Me.CheckboxC271.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC271.TabIndex = 4572
        Me.CheckboxC271.UseVisualStyleBackColor = True
        '
        'CheckboxC272
        '
        Me.CheckboxC272.AutoSize = True
        Me.CheckboxC272.Location = New System.Drawing.Point(32, 510)
        Me.CheckboxC272.Name = "CheckboxC272"
        Me.CheckboxC272.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC272.TabIndex = 4571
        Me.CheckboxC272.UseVisualStyleBackColor = True
        '
        'CheckboxC273
        '
        Me.CheckboxC273.AutoSize = True
        Me.CheckboxC273.Location = New System.Drawing.Point(50, 510)
        Me.CheckboxC273.Name = "CheckboxC273"
        Me.CheckboxC273.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC273.TabIndex = 4570
        Me.CheckboxC273.UseVisualStyleBackColor = True
        '
        'CheckboxC274
        '
        Me.CheckboxC274.AutoSize = True
        Me.CheckboxC274.Location = New System.Drawing.Point(65, 510)
        Me.CheckboxC274.Name = "CheckboxC274"
        Me.CheckboxC274.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC274.TabIndex = 4569
        Me.CheckboxC274.UseVisualStyleBackColor = True
        '
        'CheckboxC275
        '
        Me.CheckboxC275.AutoSize = True
        Me.CheckboxC275.Location = New System.Drawing.Point(83, 510)
        Me.CheckboxC275.Name = "CheckboxC275"
        Me.CheckboxC275.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC275.TabIndex = 4568
        Me.CheckboxC275.UseVisualStyleBackColor = True
        '
        'CheckboxC276
        '
        Me.CheckboxC276.AutoSize = True
        Me.CheckboxC276.Location = New System.Drawing.Point(98, 510)
        Me.CheckboxC276.Name = "CheckboxC276"
        Me.CheckboxC276.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC276.TabIndex = 4567
        Me.CheckboxC276.UseVisualStyleBackColor = True
        '
        'CheckboxC277
        '
        Me.CheckboxC277.AutoSize = True
        Me.CheckboxC277.Location = New System.Drawing.Point(113, 510)
        Me.CheckboxC277.Name = "CheckboxC277"
        Me.CheckboxC277.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC277.TabIndex = 4566
        Me.CheckboxC277.UseVisualStyleBackColor = True
        '
        'CheckboxC278
        '
        Me.CheckboxC278.AutoSize = True
        Me.CheckboxC278.Location = New System.Drawing.Point(187, 510)
        Me.CheckboxC278.Name = "CheckboxC278"
        Me.CheckboxC278.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC278.TabIndex = 4565
        Me.CheckboxC278.UseVisualStyleBackColor = True
        '
        'CheckboxC279
        '
        Me.CheckboxC279.AutoSize = True
        Me.CheckboxC279.Location = New System.Drawing.Point(202, 510)
        Me.CheckboxC279.Name = "CheckboxC279"
        Me.CheckboxC279.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC279.TabIndex = 4564
        Me.CheckboxC279.UseVisualStyleBackColor = True
        '
        'CheckboxC280
        '
        Me.CheckboxC280.AutoSize = True
        Me.CheckboxC280.Location = New System.Drawing.Point(217, 510)
        Me.CheckboxC280.Name = "CheckboxC280"
        Me.CheckboxC280.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC280.TabIndex = 4563
        Me.CheckboxC280.UseVisualStyleBackColor = True
        '
        'CheckboxC281
        '
        Me.CheckboxC281.AutoSize = True
        Me.CheckboxC281.Location = New System.Drawing.Point(232, 510)
        Me.CheckboxC281.Name = "CheckboxC281"
        Me.CheckboxC281.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC281.TabIndex = 4562
        Me.CheckboxC281.UseVisualStyleBackColor = True
        '
        'CheckboxC282
        '
        Me.CheckboxC282.AutoSize = True
        Me.CheckboxC282.Location = New System.Drawing.Point(247, 510)
        Me.CheckboxC282.Name = "CheckboxC282"
        Me.CheckboxC282.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC282.TabIndex = 4561
        Me.CheckboxC282.UseVisualStyleBackColor = True
        '
        'CheckboxC283
        '
        Me.CheckboxC283.AutoSize = True
        Me.CheckboxC283.Location = New System.Drawing.Point(262, 510)
        Me.CheckboxC283.Name = "CheckboxC283"
        Me.CheckboxC283.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC283.TabIndex = 4560
        Me.CheckboxC283.UseVisualStyleBackColor = True
        '
        'CheckboxC284
        '
        Me.CheckboxC284.AutoSize = True
        Me.CheckboxC284.Location = New System.Drawing.Point(277, 510)
        Me.CheckboxC284.Name = "CheckboxC284"
        Me.CheckboxC284.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC284.TabIndex = 4559
        Me.CheckboxC284.UseVisualStyleBackColor = True
        '
        'CheckboxC306
        '
        Me.CheckboxC306.AutoSize = True
        Me.CheckboxC306.Location = New System.Drawing.Point(782, 510)
        Me.CheckboxC306.Name = "CheckboxC306"
        Me.CheckboxC306.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC306.TabIndex = 4537
        Me.CheckboxC306.UseVisualStyleBackColor = True
        '
        'CheckboxC307
        '
        Me.CheckboxC307.AutoSize = True
        Me.CheckboxC307.Location = New System.Drawing.Point(797, 510)
        Me.CheckboxC307.Name = "CheckboxC307"
        Me.CheckboxC307.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC307.TabIndex = 4536
        Me.CheckboxC307.UseVisualStyleBackColor = True
        '
        'CheckboxC308
        '
        Me.CheckboxC308.AutoSize = True
        Me.CheckboxC308.Location = New System.Drawing.Point(812, 510)
        Me.CheckboxC308.Name = "CheckboxC308"
        Me.CheckboxC308.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC308.TabIndex = 4535
        Me.CheckboxC308.UseVisualStyleBackColor = True
        '
        'CheckboxC314
        '
        Me.CheckboxC314.AutoSize = True
        Me.CheckboxC314.Location = New System.Drawing.Point(2, 525)
        Me.CheckboxC314.Name = "CheckboxC314"
        Me.CheckboxC314.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC314.TabIndex = 4533
        Me.CheckboxC314.UseVisualStyleBackColor = True
        '
        'CheckboxC315
        '
        Me.CheckboxC315.AutoSize = True
        Me.CheckboxC315.Location = New System.Drawing.Point(17, 525)
        Me.CheckboxC315.Name = "CheckboxC315"
        Me.CheckboxC315.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC315.TabIndex = 4532
        Me.CheckboxC315.UseVisualStyleBackColor = True
        '
        'CheckboxC316
        '
        Me.CheckboxC316.AutoSize = True
        Me.CheckboxC316.Location = New System.Drawing.Point(32, 525)
        Me.CheckboxC316.Name = "CheckboxC316"
        Me.CheckboxC316.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC316.TabIndex = 4531
        Me.CheckboxC316.UseVisualStyleBackColor = True
        '
        'CheckboxC317
        '
        Me.CheckboxC317.AutoSize = True
        Me.CheckboxC317.Location = New System.Drawing.Point(50, 525)
        Me.CheckboxC317.Name = "CheckboxC317"
        Me.CheckboxC317.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC317.TabIndex = 4530
        Me.CheckboxC317.UseVisualStyleBackColor = True
        '
        'CheckboxC318
        '
        Me.CheckboxC318.AutoSize = True
        Me.CheckboxC318.Location = New System.Drawing.Point(65, 525)
        Me.CheckboxC318.Name = "CheckboxC318"
        Me.CheckboxC318.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC318.TabIndex = 4529
        Me.CheckboxC318.UseVisualStyleBackColor = True
        '
        'CheckboxC319
        '
        Me.CheckboxC319.AutoSize = True
        Me.CheckboxC319.Location = New System.Drawing.Point(83, 525)
        Me.CheckboxC319.Name = "CheckboxC319"
        Me.CheckboxC319.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC319.TabIndex = 4528
        Me.CheckboxC319.UseVisualStyleBackColor = True
        '
        'CheckboxC320
        '
        Me.CheckboxC320.AutoSize = True
        Me.CheckboxC320.Location = New System.Drawing.Point(98, 525)
        Me.CheckboxC320.Name = "CheckboxC320"
        Me.CheckboxC320.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC320.TabIndex = 4527
        Me.CheckboxC320.UseVisualStyleBackColor = True
        '
        'CheckboxC321
        '
        Me.CheckboxC321.AutoSize = True
        Me.CheckboxC321.Location = New System.Drawing.Point(113, 525)
        Me.CheckboxC321.Name = "CheckboxC321"
        Me.CheckboxC321.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC321.TabIndex = 4526
        Me.CheckboxC321.UseVisualStyleBackColor = True
        '
        'CheckboxC322
        '
        Me.CheckboxC322.AutoSize = True
        Me.CheckboxC322.Location = New System.Drawing.Point(187, 525)
        Me.CheckboxC322.Name = "CheckboxC322"
        Me.CheckboxC322.Size = New System.Drawing.Size(15, 14)
        Me.CheckboxC322.TabIndex = 4525
        Me.CheckboxC322.UseVisualStyleBackColor = True
        '
        'CheckboxC323
        '
        Me.CheckboxC323.AutoSize = True
        Me.CheckboxC323.Location = New System.Drawing.Point(202, 525)
        Me.CheckboxC323.Name = "CheckboxC323"

    End Sub

End Class
