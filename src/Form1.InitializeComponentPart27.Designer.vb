Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart27()
        '
        'Panel714
        '
        Me.Panel714.Size = New System.Drawing.Size(15, 15)
        Me.Panel714.TabIndex = 595
        '
        'Panel715
        '
        Me.Panel715.BackColor = System.Drawing.Color.White
        Me.Panel715.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel715.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel715.Location = New System.Drawing.Point(70, 322)
        Me.Panel715.Name = "Panel715"
        Me.Panel715.Size = New System.Drawing.Size(15, 15)
        Me.Panel715.TabIndex = 602
        '
        'Panel716
        '
        Me.Panel716.BackColor = System.Drawing.Color.White
        Me.Panel716.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel716.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel716.Location = New System.Drawing.Point(56, 322)
        Me.Panel716.Name = "Panel716"
        Me.Panel716.Size = New System.Drawing.Size(15, 15)
        Me.Panel716.TabIndex = 594
        '
        'Panel717
        '
        Me.Panel717.BackColor = System.Drawing.Color.White
        Me.Panel717.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel717.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel717.Location = New System.Drawing.Point(42, 322)
        Me.Panel717.Name = "Panel717"
        Me.Panel717.Size = New System.Drawing.Size(15, 15)
        Me.Panel717.TabIndex = 593
        '
        'Panel718
        '
        Me.Panel718.BackColor = System.Drawing.Color.White
        Me.Panel718.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel718.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel718.Location = New System.Drawing.Point(28, 322)
        Me.Panel718.Name = "Panel718"
        Me.Panel718.Size = New System.Drawing.Size(15, 15)
        Me.Panel718.TabIndex = 592
        '
        'Panel719
        '
        Me.Panel719.BackColor = System.Drawing.Color.White
        Me.Panel719.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel719.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel719.Location = New System.Drawing.Point(14, 322)
        Me.Panel719.Name = "Panel719"
        Me.Panel719.Size = New System.Drawing.Size(15, 15)
        Me.Panel719.TabIndex = 591
        '
        'Panel720
        '
        Me.Panel720.BackColor = System.Drawing.Color.White
        Me.Panel720.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel720.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel720.Location = New System.Drawing.Point(0, 322)
        Me.Panel720.Name = "Panel720"
        Me.Panel720.Size = New System.Drawing.Size(15, 15)
        Me.Panel720.TabIndex = 590
        '
        'Panel661
        '
        Me.Panel661.BackColor = System.Drawing.Color.White
        Me.Panel661.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel661.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel661.Location = New System.Drawing.Point(406, 308)
        Me.Panel661.Name = "Panel661"
        Me.Panel661.Size = New System.Drawing.Size(15, 15)
        Me.Panel661.TabIndex = 589
        '
        'Panel662
        '
        Me.Panel662.BackColor = System.Drawing.Color.White
        Me.Panel662.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel662.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel662.Location = New System.Drawing.Point(392, 308)
        Me.Panel662.Name = "Panel662"
        Me.Panel662.Size = New System.Drawing.Size(15, 15)
        Me.Panel662.TabIndex = 588
        '
        'Panel663
        '
        Me.Panel663.BackColor = System.Drawing.Color.White
        Me.Panel663.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel663.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel663.Location = New System.Drawing.Point(378, 308)
        Me.Panel663.Name = "Panel663"
        Me.Panel663.Size = New System.Drawing.Size(15, 15)
        Me.Panel663.TabIndex = 587
        '
        'Panel664
        '
        Me.Panel664.BackColor = System.Drawing.Color.White
        Me.Panel664.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel664.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel664.Location = New System.Drawing.Point(364, 308)
        Me.Panel664.Name = "Panel664"
        Me.Panel664.Size = New System.Drawing.Size(15, 15)
        Me.Panel664.TabIndex = 586
        '
        'Panel665
        '
        Me.Panel665.BackColor = System.Drawing.Color.White
        Me.Panel665.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel665.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel665.Location = New System.Drawing.Point(350, 308)
        Me.Panel665.Name = "Panel665"
        Me.Panel665.Size = New System.Drawing.Size(15, 15)
        Me.Panel665.TabIndex = 585
        '
        'Panel666
        '
        Me.Panel666.BackColor = System.Drawing.Color.White
        Me.Panel666.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel666.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel666.Location = New System.Drawing.Point(336, 308)
        Me.Panel666.Name = "Panel666"
        Me.Panel666.Size = New System.Drawing.Size(15, 15)
        Me.Panel666.TabIndex = 584
        '
        'Panel667
        '
        Me.Panel667.BackColor = System.Drawing.Color.White
        Me.Panel667.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel667.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel667.Location = New System.Drawing.Point(322, 308)
        Me.Panel667.Name = "Panel667"
        Me.Panel667.Size = New System.Drawing.Size(15, 15)
        Me.Panel667.TabIndex = 583
        '
        'Panel668
        '
        Me.Panel668.BackColor = System.Drawing.Color.White
        Me.Panel668.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel668.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel668.Location = New System.Drawing.Point(308, 308)
        Me.Panel668.Name = "Panel668"
        Me.Panel668.Size = New System.Drawing.Size(15, 15)
        Me.Panel668.TabIndex = 582
        '
        'Panel669
        '
        Me.Panel669.BackColor = System.Drawing.Color.White
        Me.Panel669.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel669.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel669.Location = New System.Drawing.Point(294, 308)
        Me.Panel669.Name = "Panel669"
        Me.Panel669.Size = New System.Drawing.Size(15, 15)
        Me.Panel669.TabIndex = 581
        '
        'Panel670
        '
        Me.Panel670.BackColor = System.Drawing.Color.White
        Me.Panel670.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel670.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel670.Location = New System.Drawing.Point(280, 308)
        Me.Panel670.Name = "Panel670"
        Me.Panel670.Size = New System.Drawing.Size(15, 15)
        Me.Panel670.TabIndex = 580
        '
        'Panel671
        '
        Me.Panel671.BackColor = System.Drawing.Color.White
        Me.Panel671.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel671.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel671.Location = New System.Drawing.Point(266, 308)
        Me.Panel671.Name = "Panel671"
        Me.Panel671.Size = New System.Drawing.Size(15, 15)
        Me.Panel671.TabIndex = 579
        '
        'Panel672
        '
        Me.Panel672.BackColor = System.Drawing.Color.White
        Me.Panel672.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel672.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel672.Location = New System.Drawing.Point(252, 308)
        Me.Panel672.Name = "Panel672"
        Me.Panel672.Size = New System.Drawing.Size(15, 15)
        Me.Panel672.TabIndex = 578
        '
        'Panel673
        '
        Me.Panel673.BackColor = System.Drawing.Color.White
        Me.Panel673.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel673.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel673.Location = New System.Drawing.Point(238, 308)
        Me.Panel673.Name = "Panel673"
        Me.Panel673.Size = New System.Drawing.Size(15, 15)
        Me.Panel673.TabIndex = 577
        '
        'Panel674
        '
        Me.Panel674.BackColor = System.Drawing.Color.White
        Me.Panel674.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel674.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel674.Location = New System.Drawing.Point(224, 308)
        Me.Panel674.Name = "Panel674"
        Me.Panel674.Size = New System.Drawing.Size(15, 15)
        Me.Panel674.TabIndex = 574
        '
        'Panel675
        '
        Me.Panel675.BackColor = System.Drawing.Color.White
        Me.Panel675.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel675.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel675.Location = New System.Drawing.Point(210, 308)
        Me.Panel675.Name = "Panel675"
        Me.Panel675.Size = New System.Drawing.Size(15, 15)
        Me.Panel675.TabIndex = 573
        '
        'Panel676
        '
        Me.Panel676.BackColor = System.Drawing.Color.White
        Me.Panel676.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel676.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel676.Location = New System.Drawing.Point(196, 308)
        Me.Panel676.Name = "Panel676"
        Me.Panel676.Size = New System.Drawing.Size(15, 15)
        Me.Panel676.TabIndex = 571
        '
        'Panel677
        '
        Me.Panel677.BackColor = System.Drawing.Color.White
        Me.Panel677.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel677.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel677.Location = New System.Drawing.Point(182, 308)
        Me.Panel677.Name = "Panel677"
        Me.Panel677.Size = New System.Drawing.Size(15, 15)
        Me.Panel677.TabIndex = 576
        '
        'Panel678
        '
        Me.Panel678.BackColor = System.Drawing.Color.White
        Me.Panel678.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel678.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel678.Location = New System.Drawing.Point(168, 308)
        Me.Panel678.Name = "Panel678"
        Me.Panel678.Size = New System.Drawing.Size(15, 15)
        Me.Panel678.TabIndex = 570
        '
        'Panel679
        '
        Me.Panel679.BackColor = System.Drawing.Color.White
        Me.Panel679.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel679.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel679.Location = New System.Drawing.Point(154, 308)
        Me.Panel679.Name = "Panel679"
        Me.Panel679.Size = New System.Drawing.Size(15, 15)
        Me.Panel679.TabIndex = 569
        '
        'Panel680
        '
        Me.Panel680.BackColor = System.Drawing.Color.White
        Me.Panel680.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel680.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel680.Location = New System.Drawing.Point(140, 308)
        Me.Panel680.Name = "Panel680"
        Me.Panel680.Size = New System.Drawing.Size(15, 15)
        Me.Panel680.TabIndex = 568
        '
        'Panel681
        '
        Me.Panel681.BackColor = System.Drawing.Color.White
        Me.Panel681.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel681.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel681.Location = New System.Drawing.Point(126, 308)
        Me.Panel681.Name = "Panel681"
        Me.Panel681.Size = New System.Drawing.Size(15, 15)
        Me.Panel681.TabIndex = 575
        '
        'Panel682
        '
        Me.Panel682.BackColor = System.Drawing.Color.White
        Me.Panel682.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel682.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel682.Location = New System.Drawing.Point(112, 308)
        Me.Panel682.Name = "Panel682"
        Me.Panel682.Size = New System.Drawing.Size(15, 15)
        Me.Panel682.TabIndex = 567
        '
        'Panel683
        '
        Me.Panel683.BackColor = System.Drawing.Color.White
        Me.Panel683.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel683.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel683.Location = New System.Drawing.Point(98, 308)
        Me.Panel683.Name = "Panel683"
        Me.Panel683.Size = New System.Drawing.Size(15, 15)
        Me.Panel683.TabIndex = 566
        '
        'Panel684
        '
        Me.Panel684.BackColor = System.Drawing.Color.White
        Me.Panel684.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel684.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel684.Location = New System.Drawing.Point(84, 308)
        Me.Panel684.Name = "Panel684"
        Me.Panel684.Size = New System.Drawing.Size(15, 15)
        Me.Panel684.TabIndex = 565
        '
        'Panel685
        '
        Me.Panel685.BackColor = System.Drawing.Color.White
        Me.Panel685.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel685.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel685.Location = New System.Drawing.Point(70, 308)
        Me.Panel685.Name = "Panel685"
        Me.Panel685.Size = New System.Drawing.Size(15, 15)
        Me.Panel685.TabIndex = 572
        '
        'Panel686
        '
        Me.Panel686.BackColor = System.Drawing.Color.White
        Me.Panel686.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel686.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel686.Location = New System.Drawing.Point(56, 308)
        Me.Panel686.Name = "Panel686"
        Me.Panel686.Size = New System.Drawing.Size(15, 15)
        Me.Panel686.TabIndex = 564
        '
        'Panel687
        '
        Me.Panel687.BackColor = System.Drawing.Color.White
        Me.Panel687.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel687.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel687.Location = New System.Drawing.Point(42, 308)
        Me.Panel687.Name = "Panel687"
        Me.Panel687.Size = New System.Drawing.Size(15, 15)
        Me.Panel687.TabIndex = 563
        '
        'Panel688
        '
        Me.Panel688.BackColor = System.Drawing.Color.White
        Me.Panel688.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel688.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel688.Location = New System.Drawing.Point(28, 308)
        Me.Panel688.Name = "Panel688"
        Me.Panel688.Size = New System.Drawing.Size(15, 15)
        Me.Panel688.TabIndex = 562
        '
        'Panel689
        '
        Me.Panel689.BackColor = System.Drawing.Color.White
        Me.Panel689.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel689.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel689.Location = New System.Drawing.Point(14, 308)
        Me.Panel689.Name = "Panel689"
        Me.Panel689.Size = New System.Drawing.Size(15, 15)
        Me.Panel689.TabIndex = 561
        '
        'Panel690
        '
        Me.Panel690.BackColor = System.Drawing.Color.White
        Me.Panel690.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel690.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel690.Location = New System.Drawing.Point(0, 308)
        Me.Panel690.Name = "Panel690"
        Me.Panel690.Size = New System.Drawing.Size(15, 15)
        Me.Panel690.TabIndex = 560
        '
        'Panel631
        '
        Me.Panel631.BackColor = System.Drawing.Color.White
        Me.Panel631.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel631.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel631.Location = New System.Drawing.Point(406, 294)
        Me.Panel631.Name = "Panel631"
        Me.Panel631.Size = New System.Drawing.Size(15, 15)
        Me.Panel631.TabIndex = 559
        '
        'Panel632
        '
        Me.Panel632.BackColor = System.Drawing.Color.White
        Me.Panel632.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel632.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel632.Location = New System.Drawing.Point(392, 294)
        Me.Panel632.Name = "Panel632"
        Me.Panel632.Size = New System.Drawing.Size(15, 15)
        Me.Panel632.TabIndex = 558
        '
        'Panel633
        '
        Me.Panel633.BackColor = System.Drawing.Color.White
        Me.Panel633.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel633.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel633.Location = New System.Drawing.Point(378, 294)
        Me.Panel633.Name = "Panel633"
        Me.Panel633.Size = New System.Drawing.Size(15, 15)
        Me.Panel633.TabIndex = 557
        '
        'Panel634
        '
        Me.Panel634.BackColor = System.Drawing.Color.White
        Me.Panel634.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel634.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel634.Location = New System.Drawing.Point(364, 294)
        Me.Panel634.Name = "Panel634"
        Me.Panel634.Size = New System.Drawing.Size(15, 15)
        Me.Panel634.TabIndex = 556
        '
        'Panel635
        '
        Me.Panel635.BackColor = System.Drawing.Color.White
        Me.Panel635.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel635.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel635.Location = New System.Drawing.Point(350, 294)
        Me.Panel635.Name = "Panel635"
        Me.Panel635.Size = New System.Drawing.Size(15, 15)
        Me.Panel635.TabIndex = 555
        '
        'Panel636
        '
        Me.Panel636.BackColor = System.Drawing.Color.White
        Me.Panel636.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel636.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel636.Location = New System.Drawing.Point(336, 294)
        Me.Panel636.Name = "Panel636"
        Me.Panel636.Size = New System.Drawing.Size(15, 15)
        Me.Panel636.TabIndex = 554
        '
        'Panel637
        '
        Me.Panel637.BackColor = System.Drawing.Color.White
        Me.Panel637.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel637.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel637.Location = New System.Drawing.Point(322, 294)
        Me.Panel637.Name = "Panel637"
        Me.Panel637.Size = New System.Drawing.Size(15, 15)
        Me.Panel637.TabIndex = 553
        '
        'Panel638
        '
        Me.Panel638.BackColor = System.Drawing.Color.White
        Me.Panel638.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel638.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel638.Location = New System.Drawing.Point(308, 294)
        Me.Panel638.Name = "Panel638"
        Me.Panel638.Size = New System.Drawing.Size(15, 15)
        Me.Panel638.TabIndex = 552
        '
        'Panel639
        '
        Me.Panel639.BackColor = System.Drawing.Color.White
        Me.Panel639.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel639.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel639.Location = New System.Drawing.Point(294, 294)
        Me.Panel639.Name = "Panel639"
        Me.Panel639.Size = New System.Drawing.Size(15, 15)
        Me.Panel639.TabIndex = 551
        '
        'Panel640
        '
        Me.Panel640.BackColor = System.Drawing.Color.White
        Me.Panel640.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel640.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel640.Location = New System.Drawing.Point(280, 294)
        Me.Panel640.Name = "Panel640"
        Me.Panel640.Size = New System.Drawing.Size(15, 15)
        Me.Panel640.TabIndex = 550
        '
        'Panel641
        '
        Me.Panel641.BackColor = System.Drawing.Color.White
        Me.Panel641.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel641.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel641.Location = New System.Drawing.Point(266, 294)
        Me.Panel641.Name = "Panel641"
        Me.Panel641.Size = New System.Drawing.Size(15, 15)
        Me.Panel641.TabIndex = 549
        '
        'Panel642
        '
        Me.Panel642.BackColor = System.Drawing.Color.White
        Me.Panel642.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel642.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel642.Location = New System.Drawing.Point(252, 294)
        Me.Panel642.Name = "Panel642"
        Me.Panel642.Size = New System.Drawing.Size(15, 15)
        Me.Panel642.TabIndex = 548
        '
        'Panel643
        '
        Me.Panel643.BackColor = System.Drawing.Color.White
        Me.Panel643.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel643.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel643.Location = New System.Drawing.Point(238, 294)
        Me.Panel643.Name = "Panel643"
        Me.Panel643.Size = New System.Drawing.Size(15, 15)
        Me.Panel643.TabIndex = 547
        '
        'Panel644
        '
        Me.Panel644.BackColor = System.Drawing.Color.White
        Me.Panel644.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel644.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel644.Location = New System.Drawing.Point(224, 294)
        Me.Panel644.Name = "Panel644"
        Me.Panel644.Size = New System.Drawing.Size(15, 15)
        Me.Panel644.TabIndex = 544
        '
        'Panel645
        '
        Me.Panel645.BackColor = System.Drawing.Color.White
        Me.Panel645.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel645.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel645.Location = New System.Drawing.Point(210, 294)
        Me.Panel645.Name = "Panel645"
        Me.Panel645.Size = New System.Drawing.Size(15, 15)
        Me.Panel645.TabIndex = 543
        '
        'Panel646
        '
        Me.Panel646.BackColor = System.Drawing.Color.White
        Me.Panel646.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel646.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel646.Location = New System.Drawing.Point(196, 294)
        Me.Panel646.Name = "Panel646"
        Me.Panel646.Size = New System.Drawing.Size(15, 15)
        Me.Panel646.TabIndex = 541
        '
        'Panel647
        '
        Me.Panel647.BackColor = System.Drawing.Color.White
        Me.Panel647.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel647.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel647.Location = New System.Drawing.Point(182, 294)
        Me.Panel647.Name = "Panel647"
        Me.Panel647.Size = New System.Drawing.Size(15, 15)
        Me.Panel647.TabIndex = 546
        '
        'Panel648
        '
        Me.Panel648.BackColor = System.Drawing.Color.White
        Me.Panel648.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel648.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel648.Location = New System.Drawing.Point(168, 294)
        Me.Panel648.Name = "Panel648"
        Me.Panel648.Size = New System.Drawing.Size(15, 15)
        Me.Panel648.TabIndex = 540
        '
        'Panel649
        '
        Me.Panel649.BackColor = System.Drawing.Color.White
        Me.Panel649.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel649.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel649.Location = New System.Drawing.Point(154, 294)
        Me.Panel649.Name = "Panel649"
        Me.Panel649.Size = New System.Drawing.Size(15, 15)
        Me.Panel649.TabIndex = 539
        '
        'Panel650
        '
        Me.Panel650.BackColor = System.Drawing.Color.White
        Me.Panel650.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel650.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel650.Location = New System.Drawing.Point(140, 294)
        Me.Panel650.Name = "Panel650"
        Me.Panel650.Size = New System.Drawing.Size(15, 15)
        Me.Panel650.TabIndex = 538
        '
        'Panel651
        '
        Me.Panel651.BackColor = System.Drawing.Color.White
        Me.Panel651.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel651.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel651.Location = New System.Drawing.Point(126, 294)
        Me.Panel651.Name = "Panel651"
        Me.Panel651.Size = New System.Drawing.Size(15, 15)
        Me.Panel651.TabIndex = 545
        '
        'Panel652
        '
        Me.Panel652.BackColor = System.Drawing.Color.White
        Me.Panel652.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel652.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel652.Location = New System.Drawing.Point(112, 294)
        Me.Panel652.Name = "Panel652"
        Me.Panel652.Size = New System.Drawing.Size(15, 15)
        Me.Panel652.TabIndex = 537
        '
        'Panel653
        '
        Me.Panel653.BackColor = System.Drawing.Color.White
        Me.Panel653.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel653.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel653.Location = New System.Drawing.Point(98, 294)
        Me.Panel653.Name = "Panel653"
        Me.Panel653.Size = New System.Drawing.Size(15, 15)
        Me.Panel653.TabIndex = 536
        '
        'Panel654
        '
        Me.Panel654.BackColor = System.Drawing.Color.White
        Me.Panel654.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel654.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel654.Location = New System.Drawing.Point(84, 294)
        Me.Panel654.Name = "Panel654"
        Me.Panel654.Size = New System.Drawing.Size(15, 15)
        Me.Panel654.TabIndex = 535
        '
        'Panel655
        '
        Me.Panel655.BackColor = System.Drawing.Color.White
        Me.Panel655.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel655.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel655.Location = New System.Drawing.Point(70, 294)
        Me.Panel655.Name = "Panel655"
        Me.Panel655.Size = New System.Drawing.Size(15, 15)
        Me.Panel655.TabIndex = 542
        '
        'Panel656
        '
        Me.Panel656.BackColor = System.Drawing.Color.White
        Me.Panel656.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel656.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel656.Location = New System.Drawing.Point(56, 294)
        Me.Panel656.Name = "Panel656"
        Me.Panel656.Size = New System.Drawing.Size(15, 15)
        Me.Panel656.TabIndex = 534
        '
        'Panel657
        '
        Me.Panel657.BackColor = System.Drawing.Color.White
        Me.Panel657.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel657.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel657.Location = New System.Drawing.Point(42, 294)
        Me.Panel657.Name = "Panel657"
        Me.Panel657.Size = New System.Drawing.Size(15, 15)
        Me.Panel657.TabIndex = 533
        '
        'Panel658
        '
        Me.Panel658.BackColor = System.Drawing.Color.White
        Me.Panel658.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel658.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel658.Location = New System.Drawing.Point(28, 294)
        Me.Panel658.Name = "Panel658"
        Me.Panel658.Size = New System.Drawing.Size(15, 15)
        Me.Panel658.TabIndex = 532
        '
        'Panel659
        '
        Me.Panel659.BackColor = System.Drawing.Color.White
        Me.Panel659.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel659.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel659.Location = New System.Drawing.Point(14, 294)
        Me.Panel659.Name = "Panel659"
        Me.Panel659.Size = New System.Drawing.Size(15, 15)
        Me.Panel659.TabIndex = 531
        '
        'Panel660
        '
        Me.Panel660.BackColor = System.Drawing.Color.White
        Me.Panel660.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel660.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel660.Location = New System.Drawing.Point(0, 294)
        Me.Panel660.Name = "Panel660"
        Me.Panel660.Size = New System.Drawing.Size(15, 15)
        Me.Panel660.TabIndex = 530
        '
        'Panel601
        '
        Me.Panel601.BackColor = System.Drawing.Color.White
        Me.Panel601.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel601.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel601.Location = New System.Drawing.Point(406, 280)
        Me.Panel601.Name = "Panel601"
        Me.Panel601.Size = New System.Drawing.Size(15, 15)
        Me.Panel601.TabIndex = 529
        '
        'Panel602
        '
        Me.Panel602.BackColor = System.Drawing.Color.White
        Me.Panel602.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel602.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel602.Location = New System.Drawing.Point(392, 280)
        Me.Panel602.Name = "Panel602"
        Me.Panel602.Size = New System.Drawing.Size(15, 15)
        Me.Panel602.TabIndex = 528
        '
        'Panel603
        '
        Me.Panel603.BackColor = System.Drawing.Color.White
        Me.Panel603.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel603.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel603.Location = New System.Drawing.Point(378, 280)
        Me.Panel603.Name = "Panel603"
        Me.Panel603.Size = New System.Drawing.Size(15, 15)
        Me.Panel603.TabIndex = 527
        '
        'Panel604
        '
        Me.Panel604.BackColor = System.Drawing.Color.White
        Me.Panel604.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel604.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel604.Location = New System.Drawing.Point(364, 280)
        Me.Panel604.Name = "Panel604"
        Me.Panel604.Size = New System.Drawing.Size(15, 15)
        Me.Panel604.TabIndex = 526
        '
        'Panel605
        '
        Me.Panel605.BackColor = System.Drawing.Color.White
        Me.Panel605.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel605.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel605.Location = New System.Drawing.Point(350, 280)
        Me.Panel605.Name = "Panel605"
        Me.Panel605.Size = New System.Drawing.Size(15, 15)
        Me.Panel605.TabIndex = 525
        '
        'Panel606
        '
        Me.Panel606.BackColor = System.Drawing.Color.White
        Me.Panel606.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel606.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel606.Location = New System.Drawing.Point(336, 280)
        Me.Panel606.Name = "Panel606"
        Me.Panel606.Size = New System.Drawing.Size(15, 15)
        Me.Panel606.TabIndex = 524
        '
        'Panel607
        '
        Me.Panel607.BackColor = System.Drawing.Color.White
        Me.Panel607.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel607.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel607.Location = New System.Drawing.Point(322, 280)
        Me.Panel607.Name = "Panel607"
        Me.Panel607.Size = New System.Drawing.Size(15, 15)
        Me.Panel607.TabIndex = 523
        '
        'Panel608
        '
        Me.Panel608.BackColor = System.Drawing.Color.White
        Me.Panel608.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel608.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel608.Location = New System.Drawing.Point(308, 280)
        Me.Panel608.Name = "Panel608"
        Me.Panel608.Size = New System.Drawing.Size(15, 15)
        Me.Panel608.TabIndex = 522
        '
        'Panel609
        '
        Me.Panel609.BackColor = System.Drawing.Color.White
        Me.Panel609.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel609.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel609.Location = New System.Drawing.Point(294, 280)
        Me.Panel609.Name = "Panel609"
        Me.Panel609.Size = New System.Drawing.Size(15, 15)
        Me.Panel609.TabIndex = 521
        '
        'Panel610
        '
        Me.Panel610.BackColor = System.Drawing.Color.White
        Me.Panel610.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel610.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel610.Location = New System.Drawing.Point(280, 280)
        Me.Panel610.Name = "Panel610"
        Me.Panel610.Size = New System.Drawing.Size(15, 15)
        Me.Panel610.TabIndex = 520
        '
        'Panel611
        '
        Me.Panel611.BackColor = System.Drawing.Color.White
        Me.Panel611.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel611.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel611.Location = New System.Drawing.Point(266, 280)
        Me.Panel611.Name = "Panel611"
        Me.Panel611.Size = New System.Drawing.Size(15, 15)
        Me.Panel611.TabIndex = 519
        '
        'Panel612
        '
        Me.Panel612.BackColor = System.Drawing.Color.White
        Me.Panel612.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel612.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel612.Location = New System.Drawing.Point(252, 280)
        Me.Panel612.Name = "Panel612"
        Me.Panel612.Size = New System.Drawing.Size(15, 15)
        Me.Panel612.TabIndex = 518
        '
        'Panel613
        '
        Me.Panel613.BackColor = System.Drawing.Color.White
        Me.Panel613.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel613.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel613.Location = New System.Drawing.Point(238, 280)
        Me.Panel613.Name = "Panel613"
        Me.Panel613.Size = New System.Drawing.Size(15, 15)
        Me.Panel613.TabIndex = 517
        '
        'Panel614
        '
        Me.Panel614.BackColor = System.Drawing.Color.White
        Me.Panel614.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel614.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel614.Location = New System.Drawing.Point(224, 280)
        Me.Panel614.Name = "Panel614"
        Me.Panel614.Size = New System.Drawing.Size(15, 15)
        Me.Panel614.TabIndex = 514
        '
        'Panel615
        '
        Me.Panel615.BackColor = System.Drawing.Color.White
        Me.Panel615.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel615.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel615.Location = New System.Drawing.Point(210, 280)
        Me.Panel615.Name = "Panel615"
        Me.Panel615.Size = New System.Drawing.Size(15, 15)
        Me.Panel615.TabIndex = 513
        '
        'Panel616
        '
        Me.Panel616.BackColor = System.Drawing.Color.White
        Me.Panel616.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel616.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel616.Location = New System.Drawing.Point(196, 280)
        Me.Panel616.Name = "Panel616"
        Me.Panel616.Size = New System.Drawing.Size(15, 15)
        Me.Panel616.TabIndex = 511
        '
        'Panel617
        '
        Me.Panel617.BackColor = System.Drawing.Color.White
        Me.Panel617.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel617.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel617.Location = New System.Drawing.Point(182, 280)
        Me.Panel617.Name = "Panel617"
        Me.Panel617.Size = New System.Drawing.Size(15, 15)
        Me.Panel617.TabIndex = 516
        '
        'Panel618
        '
        Me.Panel618.BackColor = System.Drawing.Color.White
        Me.Panel618.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel618.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel618.Location = New System.Drawing.Point(168, 280)
        Me.Panel618.Name = "Panel618"
        Me.Panel618.Size = New System.Drawing.Size(15, 15)
        Me.Panel618.TabIndex = 510
        '
        'Panel619
        '
        Me.Panel619.BackColor = System.Drawing.Color.White
        Me.Panel619.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel619.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel619.Location = New System.Drawing.Point(154, 280)
        Me.Panel619.Name = "Panel619"
        Me.Panel619.Size = New System.Drawing.Size(15, 15)
        Me.Panel619.TabIndex = 509
        '
        'Panel620
        '
        Me.Panel620.BackColor = System.Drawing.Color.White
        Me.Panel620.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel620.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel620.Location = New System.Drawing.Point(140, 280)
        Me.Panel620.Name = "Panel620"
        Me.Panel620.Size = New System.Drawing.Size(15, 15)
        Me.Panel620.TabIndex = 508
        '
        'Panel621
        '
        Me.Panel621.BackColor = System.Drawing.Color.White
        Me.Panel621.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel621.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel621.Location = New System.Drawing.Point(126, 280)
        Me.Panel621.Name = "Panel621"
        Me.Panel621.Size = New System.Drawing.Size(15, 15)
        Me.Panel621.TabIndex = 515
        '
        'Panel622
        '
        Me.Panel622.BackColor = System.Drawing.Color.White
        Me.Panel622.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel622.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel622.Location = New System.Drawing.Point(112, 280)
        Me.Panel622.Name = "Panel622"
        Me.Panel622.Size = New System.Drawing.Size(15, 15)
        Me.Panel622.TabIndex = 507
        '
        'Panel623
        '
        Me.Panel623.BackColor = System.Drawing.Color.White
        Me.Panel623.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel623.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel623.Location = New System.Drawing.Point(98, 280)
        Me.Panel623.Name = "Panel623"
        Me.Panel623.Size = New System.Drawing.Size(15, 15)
        Me.Panel623.TabIndex = 506
        '
        'Panel624
        '
        Me.Panel624.BackColor = System.Drawing.Color.White
        Me.Panel624.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel624.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel624.Location = New System.Drawing.Point(84, 280)
        Me.Panel624.Name = "Panel624"
        Me.Panel624.Size = New System.Drawing.Size(15, 15)
        Me.Panel624.TabIndex = 505
        '
        'Panel625
        '
        Me.Panel625.BackColor = System.Drawing.Color.White
        Me.Panel625.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel625.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel625.Location = New System.Drawing.Point(70, 280)
        Me.Panel625.Name = "Panel625"
        Me.Panel625.Size = New System.Drawing.Size(15, 15)
        Me.Panel625.TabIndex = 512
        '
        'Panel626
        '
        Me.Panel626.BackColor = System.Drawing.Color.White
        Me.Panel626.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel626.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel626.Location = New System.Drawing.Point(56, 280)
        Me.Panel626.Name = "Panel626"
        Me.Panel626.Size = New System.Drawing.Size(15, 15)
        Me.Panel626.TabIndex = 504
        '
        'Panel627
        '
        Me.Panel627.BackColor = System.Drawing.Color.White
        Me.Panel627.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel627.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel627.Location = New System.Drawing.Point(42, 280)
        Me.Panel627.Name = "Panel627"
        Me.Panel627.Size = New System.Drawing.Size(15, 15)
        Me.Panel627.TabIndex = 503
        '
        'Panel628
        '
        Me.Panel628.BackColor = System.Drawing.Color.White
        Me.Panel628.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel628.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel628.Location = New System.Drawing.Point(28, 280)
        Me.Panel628.Name = "Panel628"
        Me.Panel628.Size = New System.Drawing.Size(15, 15)
        Me.Panel628.TabIndex = 502
        '
        'Panel629
        '
        Me.Panel629.BackColor = System.Drawing.Color.White
        Me.Panel629.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel629.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel629.Location = New System.Drawing.Point(14, 280)
        Me.Panel629.Name = "Panel629"
        Me.Panel629.Size = New System.Drawing.Size(15, 15)
        Me.Panel629.TabIndex = 501
        '
        'Panel630
        '
        Me.Panel630.BackColor = System.Drawing.Color.White
        Me.Panel630.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel630.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel630.Location = New System.Drawing.Point(0, 280)
        Me.Panel630.Name = "Panel630"
        Me.Panel630.Size = New System.Drawing.Size(15, 15)
        Me.Panel630.TabIndex = 500
        '
        'Panel571
        '
        Me.Panel571.BackColor = System.Drawing.Color.White
        Me.Panel571.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel571.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel571.Location = New System.Drawing.Point(406, 266)
        Me.Panel571.Name = "Panel571"
        Me.Panel571.Size = New System.Drawing.Size(15, 15)
        Me.Panel571.TabIndex = 499
        '
        'Panel572
        '
        Me.Panel572.BackColor = System.Drawing.Color.White
        Me.Panel572.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel572.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel572.Location = New System.Drawing.Point(392, 266)
        Me.Panel572.Name = "Panel572"
        Me.Panel572.Size = New System.Drawing.Size(15, 15)
        Me.Panel572.TabIndex = 498
        '
        'Panel573
        '
        Me.Panel573.BackColor = System.Drawing.Color.White
        Me.Panel573.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel573.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel573.Location = New System.Drawing.Point(378, 266)
        Me.Panel573.Name = "Panel573"
        Me.Panel573.Size = New System.Drawing.Size(15, 15)
        Me.Panel573.TabIndex = 497
        '
        'Panel574
        '
        Me.Panel574.BackColor = System.Drawing.Color.White
        Me.Panel574.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel574.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel574.Location = New System.Drawing.Point(364, 266)
        Me.Panel574.Name = "Panel574"
        Me.Panel574.Size = New System.Drawing.Size(15, 15)
        Me.Panel574.TabIndex = 496
        '
        'Panel575
        '
        Me.Panel575.BackColor = System.Drawing.Color.White
        Me.Panel575.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel575.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel575.Location = New System.Drawing.Point(350, 266)
        Me.Panel575.Name = "Panel575"
        Me.Panel575.Size = New System.Drawing.Size(15, 15)
        Me.Panel575.TabIndex = 495
        '
        'Panel576
        '
        Me.Panel576.BackColor = System.Drawing.Color.White
        Me.Panel576.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel576.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel576.Location = New System.Drawing.Point(336, 266)
        Me.Panel576.Name = "Panel576"
        Me.Panel576.Size = New System.Drawing.Size(15, 15)
        Me.Panel576.TabIndex = 494
        '
        'Panel577
        '
        Me.Panel577.BackColor = System.Drawing.Color.White
        Me.Panel577.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel577.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel577.Location = New System.Drawing.Point(322, 266)
        Me.Panel577.Name = "Panel577"
        Me.Panel577.Size = New System.Drawing.Size(15, 15)
        Me.Panel577.TabIndex = 493
        '
        'Panel578
        '
        Me.Panel578.BackColor = System.Drawing.Color.White
        Me.Panel578.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel578.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel578.Location = New System.Drawing.Point(308, 266)
        Me.Panel578.Name = "Panel578"
        Me.Panel578.Size = New System.Drawing.Size(15, 15)
        Me.Panel578.TabIndex = 492
        '
        'Panel579
        '
        Me.Panel579.BackColor = System.Drawing.Color.White
        Me.Panel579.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel579.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel579.Location = New System.Drawing.Point(294, 266)
        Me.Panel579.Name = "Panel579"
        Me.Panel579.Size = New System.Drawing.Size(15, 15)
        Me.Panel579.TabIndex = 491
        '
        'Panel580
        '
        Me.Panel580.BackColor = System.Drawing.Color.White
        Me.Panel580.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel580.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel580.Location = New System.Drawing.Point(280, 266)
        Me.Panel580.Name = "Panel580"
        Me.Panel580.Size = New System.Drawing.Size(15, 15)
        Me.Panel580.TabIndex = 490
        '
        'Panel581
        '
        Me.Panel581.BackColor = System.Drawing.Color.White
        Me.Panel581.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel581.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel581.Location = New System.Drawing.Point(266, 266)
        Me.Panel581.Name = "Panel581"
        Me.Panel581.Size = New System.Drawing.Size(15, 15)
        Me.Panel581.TabIndex = 489
        '
        'Panel582
        '
        Me.Panel582.BackColor = System.Drawing.Color.White
        Me.Panel582.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel582.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel582.Location = New System.Drawing.Point(252, 266)
        Me.Panel582.Name = "Panel582"
        Me.Panel582.Size = New System.Drawing.Size(15, 15)
        Me.Panel582.TabIndex = 488
        '
        'Panel583
        '
        Me.Panel583.BackColor = System.Drawing.Color.White
        Me.Panel583.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel583.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel583.Location = New System.Drawing.Point(238, 266)
        Me.Panel583.Name = "Panel583"
        Me.Panel583.Size = New System.Drawing.Size(15, 15)
        Me.Panel583.TabIndex = 487
        '
        'Panel584
        '
        Me.Panel584.BackColor = System.Drawing.Color.White
        Me.Panel584.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel584.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel584.Location = New System.Drawing.Point(224, 266)
        Me.Panel584.Name = "Panel584"
        Me.Panel584.Size = New System.Drawing.Size(15, 15)
        Me.Panel584.TabIndex = 484
        '
        'Panel585
        '
        Me.Panel585.BackColor = System.Drawing.Color.White
        Me.Panel585.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel585.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel585.Location = New System.Drawing.Point(210, 266)
        Me.Panel585.Name = "Panel585"
        Me.Panel585.Size = New System.Drawing.Size(15, 15)
        Me.Panel585.TabIndex = 483
        '
        'Panel586
        '
        Me.Panel586.BackColor = System.Drawing.Color.White
        Me.Panel586.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel586.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel586.Location = New System.Drawing.Point(196, 266)
        Me.Panel586.Name = "Panel586"
        Me.Panel586.Size = New System.Drawing.Size(15, 15)
        Me.Panel586.TabIndex = 481
        '
        'Panel587
        '
        Me.Panel587.BackColor = System.Drawing.Color.White
        Me.Panel587.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel587.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel587.Location = New System.Drawing.Point(182, 266)
        Me.Panel587.Name = "Panel587"
        Me.Panel587.Size = New System.Drawing.Size(15, 15)
        Me.Panel587.TabIndex = 486
        '
        'Panel588
        '
        Me.Panel588.BackColor = System.Drawing.Color.White
        Me.Panel588.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel588.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel588.Location = New System.Drawing.Point(168, 266)
        Me.Panel588.Name = "Panel588"
        Me.Panel588.Size = New System.Drawing.Size(15, 15)
        Me.Panel588.TabIndex = 480
        '
        'Panel589
        '
        Me.Panel589.BackColor = System.Drawing.Color.White
        Me.Panel589.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel589.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel589.Location = New System.Drawing.Point(154, 266)
        Me.Panel589.Name = "Panel589"
        Me.Panel589.Size = New System.Drawing.Size(15, 15)
        Me.Panel589.TabIndex = 479
        '
        'Panel590
        '
        Me.Panel590.BackColor = System.Drawing.Color.White
        Me.Panel590.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel590.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel590.Location = New System.Drawing.Point(140, 266)
        Me.Panel590.Name = "Panel590"
        Me.Panel590.Size = New System.Drawing.Size(15, 15)
        Me.Panel590.TabIndex = 478
        '
        'Panel591
        '
        Me.Panel591.BackColor = System.Drawing.Color.White
        Me.Panel591.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel591.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel591.Location = New System.Drawing.Point(126, 266)
        Me.Panel591.Name = "Panel591"
        Me.Panel591.Size = New System.Drawing.Size(15, 15)
        Me.Panel591.TabIndex = 485
        '
        'Panel592
        '
        Me.Panel592.BackColor = System.Drawing.Color.White
        Me.Panel592.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel592.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel592.Location = New System.Drawing.Point(112, 266)
        Me.Panel592.Name = "Panel592"
        Me.Panel592.Size = New System.Drawing.Size(15, 15)
        Me.Panel592.TabIndex = 477
        '
        'Panel593
        '
        Me.Panel593.BackColor = System.Drawing.Color.White

    End Sub

End Class
