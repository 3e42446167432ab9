Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart18()
        '
        'Panel2629
        '
        Me.Panel2629.Location = New System.Drawing.Point(434, 84)
        Me.Panel2629.Name = "Panel2629"
        Me.Panel2629.Size = New System.Drawing.Size(15, 15)
        Me.Panel2629.TabIndex = 517
        '
        'Panel2630
        '
        Me.Panel2630.BackColor = System.Drawing.Color.White
        Me.Panel2630.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2630.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2630.Location = New System.Drawing.Point(420, 84)
        Me.Panel2630.Name = "Panel2630"
        Me.Panel2630.Size = New System.Drawing.Size(15, 15)
        Me.Panel2630.TabIndex = 516
        '
        'Panel2631
        '
        Me.Panel2631.BackColor = System.Drawing.Color.White
        Me.Panel2631.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2631.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2631.Location = New System.Drawing.Point(406, 84)
        Me.Panel2631.Name = "Panel2631"
        Me.Panel2631.Size = New System.Drawing.Size(15, 15)
        Me.Panel2631.TabIndex = 515
        '
        'Panel2632
        '
        Me.Panel2632.BackColor = System.Drawing.Color.White
        Me.Panel2632.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2632.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2632.Location = New System.Drawing.Point(392, 84)
        Me.Panel2632.Name = "Panel2632"
        Me.Panel2632.Size = New System.Drawing.Size(15, 15)
        Me.Panel2632.TabIndex = 514
        '
        'Panel2633
        '
        Me.Panel2633.BackColor = System.Drawing.Color.White
        Me.Panel2633.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2633.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2633.Location = New System.Drawing.Point(378, 84)
        Me.Panel2633.Name = "Panel2633"
        Me.Panel2633.Size = New System.Drawing.Size(15, 15)
        Me.Panel2633.TabIndex = 513
        '
        'Panel2634
        '
        Me.Panel2634.BackColor = System.Drawing.Color.White
        Me.Panel2634.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2634.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2634.Location = New System.Drawing.Point(364, 84)
        Me.Panel2634.Name = "Panel2634"
        Me.Panel2634.Size = New System.Drawing.Size(15, 15)
        Me.Panel2634.TabIndex = 512
        '
        'Panel2635
        '
        Me.Panel2635.BackColor = System.Drawing.Color.White
        Me.Panel2635.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2635.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2635.Location = New System.Drawing.Point(350, 84)
        Me.Panel2635.Name = "Panel2635"
        Me.Panel2635.Size = New System.Drawing.Size(15, 15)
        Me.Panel2635.TabIndex = 511
        '
        'Panel2636
        '
        Me.Panel2636.BackColor = System.Drawing.Color.White
        Me.Panel2636.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2636.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2636.Location = New System.Drawing.Point(336, 84)
        Me.Panel2636.Name = "Panel2636"
        Me.Panel2636.Size = New System.Drawing.Size(15, 15)
        Me.Panel2636.TabIndex = 510
        '
        'Panel2637
        '
        Me.Panel2637.BackColor = System.Drawing.Color.White
        Me.Panel2637.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2637.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2637.Location = New System.Drawing.Point(322, 84)
        Me.Panel2637.Name = "Panel2637"
        Me.Panel2637.Size = New System.Drawing.Size(15, 15)
        Me.Panel2637.TabIndex = 509
        '
        'Panel2638
        '
        Me.Panel2638.BackColor = System.Drawing.Color.White
        Me.Panel2638.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2638.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2638.Location = New System.Drawing.Point(308, 84)
        Me.Panel2638.Name = "Panel2638"
        Me.Panel2638.Size = New System.Drawing.Size(15, 15)
        Me.Panel2638.TabIndex = 508
        '
        'Panel2639
        '
        Me.Panel2639.BackColor = System.Drawing.Color.White
        Me.Panel2639.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2639.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2639.Location = New System.Drawing.Point(294, 84)
        Me.Panel2639.Name = "Panel2639"
        Me.Panel2639.Size = New System.Drawing.Size(15, 15)
        Me.Panel2639.TabIndex = 507
        '
        'Panel2640
        '
        Me.Panel2640.BackColor = System.Drawing.Color.White
        Me.Panel2640.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2640.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2640.Location = New System.Drawing.Point(280, 84)
        Me.Panel2640.Name = "Panel2640"
        Me.Panel2640.Size = New System.Drawing.Size(15, 15)
        Me.Panel2640.TabIndex = 506
        '
        'Panel2641
        '
        Me.Panel2641.BackColor = System.Drawing.Color.White
        Me.Panel2641.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2641.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2641.Location = New System.Drawing.Point(266, 84)
        Me.Panel2641.Name = "Panel2641"
        Me.Panel2641.Size = New System.Drawing.Size(15, 15)
        Me.Panel2641.TabIndex = 505
        '
        'Panel2642
        '
        Me.Panel2642.BackColor = System.Drawing.Color.White
        Me.Panel2642.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2642.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2642.Location = New System.Drawing.Point(252, 84)
        Me.Panel2642.Name = "Panel2642"
        Me.Panel2642.Size = New System.Drawing.Size(15, 15)
        Me.Panel2642.TabIndex = 504
        '
        'Panel2643
        '
        Me.Panel2643.BackColor = System.Drawing.Color.White
        Me.Panel2643.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2643.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2643.Location = New System.Drawing.Point(238, 84)
        Me.Panel2643.Name = "Panel2643"
        Me.Panel2643.Size = New System.Drawing.Size(15, 15)
        Me.Panel2643.TabIndex = 503
        '
        'Panel2644
        '
        Me.Panel2644.BackColor = System.Drawing.Color.White
        Me.Panel2644.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2644.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2644.Location = New System.Drawing.Point(224, 84)
        Me.Panel2644.Name = "Panel2644"
        Me.Panel2644.Size = New System.Drawing.Size(15, 15)
        Me.Panel2644.TabIndex = 502
        '
        'Panel2645
        '
        Me.Panel2645.BackColor = System.Drawing.Color.White
        Me.Panel2645.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2645.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2645.Location = New System.Drawing.Point(210, 84)
        Me.Panel2645.Name = "Panel2645"
        Me.Panel2645.Size = New System.Drawing.Size(15, 15)
        Me.Panel2645.TabIndex = 501
        '
        'Panel2646
        '
        Me.Panel2646.BackColor = System.Drawing.Color.White
        Me.Panel2646.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2646.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2646.Location = New System.Drawing.Point(196, 84)
        Me.Panel2646.Name = "Panel2646"
        Me.Panel2646.Size = New System.Drawing.Size(15, 15)
        Me.Panel2646.TabIndex = 500
        '
        'Panel2647
        '
        Me.Panel2647.BackColor = System.Drawing.Color.White
        Me.Panel2647.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2647.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2647.Location = New System.Drawing.Point(182, 84)
        Me.Panel2647.Name = "Panel2647"
        Me.Panel2647.Size = New System.Drawing.Size(15, 15)
        Me.Panel2647.TabIndex = 499
        '
        'Panel2648
        '
        Me.Panel2648.BackColor = System.Drawing.Color.White
        Me.Panel2648.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2648.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2648.Location = New System.Drawing.Point(168, 84)
        Me.Panel2648.Name = "Panel2648"
        Me.Panel2648.Size = New System.Drawing.Size(15, 15)
        Me.Panel2648.TabIndex = 498
        '
        'Panel2649
        '
        Me.Panel2649.BackColor = System.Drawing.Color.White
        Me.Panel2649.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2649.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2649.Location = New System.Drawing.Point(154, 84)
        Me.Panel2649.Name = "Panel2649"
        Me.Panel2649.Size = New System.Drawing.Size(15, 15)
        Me.Panel2649.TabIndex = 497
        '
        'Panel2650
        '
        Me.Panel2650.BackColor = System.Drawing.Color.White
        Me.Panel2650.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2650.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2650.Location = New System.Drawing.Point(140, 84)
        Me.Panel2650.Name = "Panel2650"
        Me.Panel2650.Size = New System.Drawing.Size(15, 15)
        Me.Panel2650.TabIndex = 496
        '
        'Panel2651
        '
        Me.Panel2651.BackColor = System.Drawing.Color.White
        Me.Panel2651.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2651.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2651.Location = New System.Drawing.Point(126, 84)
        Me.Panel2651.Name = "Panel2651"
        Me.Panel2651.Size = New System.Drawing.Size(15, 15)
        Me.Panel2651.TabIndex = 495
        '
        'Panel2652
        '
        Me.Panel2652.BackColor = System.Drawing.Color.White
        Me.Panel2652.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2652.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2652.Location = New System.Drawing.Point(112, 84)
        Me.Panel2652.Name = "Panel2652"
        Me.Panel2652.Size = New System.Drawing.Size(15, 15)
        Me.Panel2652.TabIndex = 494
        '
        'Panel2653
        '
        Me.Panel2653.BackColor = System.Drawing.Color.White
        Me.Panel2653.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2653.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2653.Location = New System.Drawing.Point(98, 84)
        Me.Panel2653.Name = "Panel2653"
        Me.Panel2653.Size = New System.Drawing.Size(15, 15)
        Me.Panel2653.TabIndex = 493
        '
        'Panel2654
        '
        Me.Panel2654.BackColor = System.Drawing.Color.White
        Me.Panel2654.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2654.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2654.Location = New System.Drawing.Point(84, 84)
        Me.Panel2654.Name = "Panel2654"
        Me.Panel2654.Size = New System.Drawing.Size(15, 15)
        Me.Panel2654.TabIndex = 492
        '
        'Panel2655
        '
        Me.Panel2655.BackColor = System.Drawing.Color.White
        Me.Panel2655.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2655.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2655.Location = New System.Drawing.Point(70, 84)
        Me.Panel2655.Name = "Panel2655"
        Me.Panel2655.Size = New System.Drawing.Size(15, 15)
        Me.Panel2655.TabIndex = 491
        '
        'Panel2656
        '
        Me.Panel2656.BackColor = System.Drawing.Color.White
        Me.Panel2656.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2656.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2656.Location = New System.Drawing.Point(56, 84)
        Me.Panel2656.Name = "Panel2656"
        Me.Panel2656.Size = New System.Drawing.Size(15, 15)
        Me.Panel2656.TabIndex = 490
        '
        'Panel2657
        '
        Me.Panel2657.BackColor = System.Drawing.Color.White
        Me.Panel2657.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2657.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2657.Location = New System.Drawing.Point(42, 84)
        Me.Panel2657.Name = "Panel2657"
        Me.Panel2657.Size = New System.Drawing.Size(15, 15)
        Me.Panel2657.TabIndex = 489
        '
        'Panel2658
        '
        Me.Panel2658.BackColor = System.Drawing.Color.White
        Me.Panel2658.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2658.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2658.Location = New System.Drawing.Point(28, 84)
        Me.Panel2658.Name = "Panel2658"
        Me.Panel2658.Size = New System.Drawing.Size(15, 15)
        Me.Panel2658.TabIndex = 488
        '
        'Panel2659
        '
        Me.Panel2659.BackColor = System.Drawing.Color.White
        Me.Panel2659.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2659.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2659.Location = New System.Drawing.Point(14, 84)
        Me.Panel2659.Name = "Panel2659"
        Me.Panel2659.Size = New System.Drawing.Size(15, 15)
        Me.Panel2659.TabIndex = 487
        '
        'Panel2660
        '
        Me.Panel2660.BackColor = System.Drawing.Color.White
        Me.Panel2660.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2660.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2660.Location = New System.Drawing.Point(0, 84)
        Me.Panel2660.Name = "Panel2660"
        Me.Panel2660.Size = New System.Drawing.Size(15, 15)
        Me.Panel2660.TabIndex = 486
        '
        'Panel2661
        '
        Me.Panel2661.BackColor = System.Drawing.Color.White
        Me.Panel2661.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2661.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2661.Location = New System.Drawing.Point(546, 70)
        Me.Panel2661.Name = "Panel2661"
        Me.Panel2661.Size = New System.Drawing.Size(15, 15)
        Me.Panel2661.TabIndex = 485
        '
        'Panel2662
        '
        Me.Panel2662.BackColor = System.Drawing.Color.White
        Me.Panel2662.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2662.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2662.Location = New System.Drawing.Point(532, 70)
        Me.Panel2662.Name = "Panel2662"
        Me.Panel2662.Size = New System.Drawing.Size(15, 15)
        Me.Panel2662.TabIndex = 484
        '
        'Panel2663
        '
        Me.Panel2663.BackColor = System.Drawing.Color.White
        Me.Panel2663.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2663.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2663.Location = New System.Drawing.Point(518, 70)
        Me.Panel2663.Name = "Panel2663"
        Me.Panel2663.Size = New System.Drawing.Size(15, 15)
        Me.Panel2663.TabIndex = 483
        '
        'Panel2664
        '
        Me.Panel2664.BackColor = System.Drawing.Color.White
        Me.Panel2664.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2664.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2664.Location = New System.Drawing.Point(504, 70)
        Me.Panel2664.Name = "Panel2664"
        Me.Panel2664.Size = New System.Drawing.Size(15, 15)
        Me.Panel2664.TabIndex = 482
        '
        'Panel2665
        '
        Me.Panel2665.BackColor = System.Drawing.Color.White
        Me.Panel2665.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2665.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2665.Location = New System.Drawing.Point(490, 70)
        Me.Panel2665.Name = "Panel2665"
        Me.Panel2665.Size = New System.Drawing.Size(15, 15)
        Me.Panel2665.TabIndex = 481
        '
        'Panel2666
        '
        Me.Panel2666.BackColor = System.Drawing.Color.White
        Me.Panel2666.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2666.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2666.Location = New System.Drawing.Point(476, 70)
        Me.Panel2666.Name = "Panel2666"
        Me.Panel2666.Size = New System.Drawing.Size(15, 15)
        Me.Panel2666.TabIndex = 480
        '
        'Panel2667
        '
        Me.Panel2667.BackColor = System.Drawing.Color.White
        Me.Panel2667.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2667.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2667.Location = New System.Drawing.Point(462, 70)
        Me.Panel2667.Name = "Panel2667"
        Me.Panel2667.Size = New System.Drawing.Size(15, 15)
        Me.Panel2667.TabIndex = 479
        '
        'Panel2668
        '
        Me.Panel2668.BackColor = System.Drawing.Color.White
        Me.Panel2668.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2668.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2668.Location = New System.Drawing.Point(448, 70)
        Me.Panel2668.Name = "Panel2668"
        Me.Panel2668.Size = New System.Drawing.Size(15, 15)
        Me.Panel2668.TabIndex = 478
        '
        'Panel2669
        '
        Me.Panel2669.BackColor = System.Drawing.Color.White
        Me.Panel2669.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2669.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2669.Location = New System.Drawing.Point(434, 70)
        Me.Panel2669.Name = "Panel2669"
        Me.Panel2669.Size = New System.Drawing.Size(15, 15)
        Me.Panel2669.TabIndex = 477
        '
        'Panel2670
        '
        Me.Panel2670.BackColor = System.Drawing.Color.White
        Me.Panel2670.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2670.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2670.Location = New System.Drawing.Point(420, 70)
        Me.Panel2670.Name = "Panel2670"
        Me.Panel2670.Size = New System.Drawing.Size(15, 15)
        Me.Panel2670.TabIndex = 476
        '
        'Panel2671
        '
        Me.Panel2671.BackColor = System.Drawing.Color.White
        Me.Panel2671.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2671.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2671.Location = New System.Drawing.Point(406, 70)
        Me.Panel2671.Name = "Panel2671"
        Me.Panel2671.Size = New System.Drawing.Size(15, 15)
        Me.Panel2671.TabIndex = 475
        '
        'Panel2672
        '
        Me.Panel2672.BackColor = System.Drawing.Color.White
        Me.Panel2672.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2672.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2672.Location = New System.Drawing.Point(392, 70)
        Me.Panel2672.Name = "Panel2672"
        Me.Panel2672.Size = New System.Drawing.Size(15, 15)
        Me.Panel2672.TabIndex = 474
        '
        'Panel2673
        '
        Me.Panel2673.BackColor = System.Drawing.Color.White
        Me.Panel2673.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2673.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2673.Location = New System.Drawing.Point(378, 70)
        Me.Panel2673.Name = "Panel2673"
        Me.Panel2673.Size = New System.Drawing.Size(15, 15)
        Me.Panel2673.TabIndex = 473
        '
        'Panel2674
        '
        Me.Panel2674.BackColor = System.Drawing.Color.White
        Me.Panel2674.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2674.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2674.Location = New System.Drawing.Point(364, 70)
        Me.Panel2674.Name = "Panel2674"
        Me.Panel2674.Size = New System.Drawing.Size(15, 15)
        Me.Panel2674.TabIndex = 472
        '
        'Panel2675
        '
        Me.Panel2675.BackColor = System.Drawing.Color.White
        Me.Panel2675.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2675.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2675.Location = New System.Drawing.Point(350, 70)
        Me.Panel2675.Name = "Panel2675"
        Me.Panel2675.Size = New System.Drawing.Size(15, 15)
        Me.Panel2675.TabIndex = 471
        '
        'Panel2676
        '
        Me.Panel2676.BackColor = System.Drawing.Color.White
        Me.Panel2676.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2676.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2676.Location = New System.Drawing.Point(336, 70)
        Me.Panel2676.Name = "Panel2676"
        Me.Panel2676.Size = New System.Drawing.Size(15, 15)
        Me.Panel2676.TabIndex = 470
        '
        'Panel2677
        '
        Me.Panel2677.BackColor = System.Drawing.Color.White
        Me.Panel2677.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2677.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2677.Location = New System.Drawing.Point(322, 70)
        Me.Panel2677.Name = "Panel2677"
        Me.Panel2677.Size = New System.Drawing.Size(15, 15)
        Me.Panel2677.TabIndex = 469
        '
        'Panel2678
        '
        Me.Panel2678.BackColor = System.Drawing.Color.White
        Me.Panel2678.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2678.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2678.Location = New System.Drawing.Point(308, 70)
        Me.Panel2678.Name = "Panel2678"
        Me.Panel2678.Size = New System.Drawing.Size(15, 15)
        Me.Panel2678.TabIndex = 468
        '
        'Panel2679
        '
        Me.Panel2679.BackColor = System.Drawing.Color.White
        Me.Panel2679.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2679.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2679.Location = New System.Drawing.Point(294, 70)
        Me.Panel2679.Name = "Panel2679"
        Me.Panel2679.Size = New System.Drawing.Size(15, 15)
        Me.Panel2679.TabIndex = 467
        '
        'Panel2680
        '
        Me.Panel2680.BackColor = System.Drawing.Color.White
        Me.Panel2680.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2680.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2680.Location = New System.Drawing.Point(280, 70)
        Me.Panel2680.Name = "Panel2680"
        Me.Panel2680.Size = New System.Drawing.Size(15, 15)
        Me.Panel2680.TabIndex = 466
        '
        'Panel2681
        '
        Me.Panel2681.BackColor = System.Drawing.Color.White
        Me.Panel2681.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2681.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2681.Location = New System.Drawing.Point(266, 70)
        Me.Panel2681.Name = "Panel2681"
        Me.Panel2681.Size = New System.Drawing.Size(15, 15)
        Me.Panel2681.TabIndex = 465
        '
        'Panel2682
        '
        Me.Panel2682.BackColor = System.Drawing.Color.White
        Me.Panel2682.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2682.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2682.Location = New System.Drawing.Point(252, 70)
        Me.Panel2682.Name = "Panel2682"
        Me.Panel2682.Size = New System.Drawing.Size(15, 15)
        Me.Panel2682.TabIndex = 464
        '
        'Panel2683
        '
        Me.Panel2683.BackColor = System.Drawing.Color.White
        Me.Panel2683.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2683.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2683.Location = New System.Drawing.Point(238, 70)
        Me.Panel2683.Name = "Panel2683"
        Me.Panel2683.Size = New System.Drawing.Size(15, 15)
        Me.Panel2683.TabIndex = 463
        '
        'Panel2684
        '
        Me.Panel2684.BackColor = System.Drawing.Color.White
        Me.Panel2684.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2684.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2684.Location = New System.Drawing.Point(224, 70)
        Me.Panel2684.Name = "Panel2684"
        Me.Panel2684.Size = New System.Drawing.Size(15, 15)
        Me.Panel2684.TabIndex = 462
        '
        'Panel2685
        '
        Me.Panel2685.BackColor = System.Drawing.Color.White
        Me.Panel2685.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2685.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2685.Location = New System.Drawing.Point(210, 70)
        Me.Panel2685.Name = "Panel2685"
        Me.Panel2685.Size = New System.Drawing.Size(15, 15)
        Me.Panel2685.TabIndex = 461
        '
        'Panel2686
        '
        Me.Panel2686.BackColor = System.Drawing.Color.White
        Me.Panel2686.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2686.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2686.Location = New System.Drawing.Point(196, 70)
        Me.Panel2686.Name = "Panel2686"
        Me.Panel2686.Size = New System.Drawing.Size(15, 15)
        Me.Panel2686.TabIndex = 460
        '
        'Panel2687
        '
        Me.Panel2687.BackColor = System.Drawing.Color.White
        Me.Panel2687.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2687.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2687.Location = New System.Drawing.Point(182, 70)
        Me.Panel2687.Name = "Panel2687"
        Me.Panel2687.Size = New System.Drawing.Size(15, 15)
        Me.Panel2687.TabIndex = 459
        '
        'Panel2688
        '
        Me.Panel2688.BackColor = System.Drawing.Color.White
        Me.Panel2688.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2688.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2688.Location = New System.Drawing.Point(168, 70)
        Me.Panel2688.Name = "Panel2688"
        Me.Panel2688.Size = New System.Drawing.Size(15, 15)
        Me.Panel2688.TabIndex = 458
        '
        'Panel2689
        '
        Me.Panel2689.BackColor = System.Drawing.Color.White
        Me.Panel2689.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2689.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2689.Location = New System.Drawing.Point(154, 70)
        Me.Panel2689.Name = "Panel2689"
        Me.Panel2689.Size = New System.Drawing.Size(15, 15)
        Me.Panel2689.TabIndex = 457
        '
        'Panel2690
        '
        Me.Panel2690.BackColor = System.Drawing.Color.White
        Me.Panel2690.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2690.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2690.Location = New System.Drawing.Point(140, 70)
        Me.Panel2690.Name = "Panel2690"
        Me.Panel2690.Size = New System.Drawing.Size(15, 15)
        Me.Panel2690.TabIndex = 456
        '
        'Panel2691
        '
        Me.Panel2691.BackColor = System.Drawing.Color.White
        Me.Panel2691.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2691.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2691.Location = New System.Drawing.Point(126, 70)
        Me.Panel2691.Name = "Panel2691"
        Me.Panel2691.Size = New System.Drawing.Size(15, 15)
        Me.Panel2691.TabIndex = 455
        '
        'Panel2692
        '
        Me.Panel2692.BackColor = System.Drawing.Color.White
        Me.Panel2692.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2692.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2692.Location = New System.Drawing.Point(112, 70)
        Me.Panel2692.Name = "Panel2692"
        Me.Panel2692.Size = New System.Drawing.Size(15, 15)
        Me.Panel2692.TabIndex = 454
        '
        'Panel2693
        '
        Me.Panel2693.BackColor = System.Drawing.Color.White
        Me.Panel2693.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2693.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2693.Location = New System.Drawing.Point(98, 70)
        Me.Panel2693.Name = "Panel2693"
        Me.Panel2693.Size = New System.Drawing.Size(15, 15)
        Me.Panel2693.TabIndex = 453
        '
        'Panel2694
        '
        Me.Panel2694.BackColor = System.Drawing.Color.White
        Me.Panel2694.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2694.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2694.Location = New System.Drawing.Point(84, 70)
        Me.Panel2694.Name = "Panel2694"
        Me.Panel2694.Size = New System.Drawing.Size(15, 15)
        Me.Panel2694.TabIndex = 452
        '
        'Panel2695
        '
        Me.Panel2695.BackColor = System.Drawing.Color.White
        Me.Panel2695.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2695.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2695.Location = New System.Drawing.Point(70, 70)
        Me.Panel2695.Name = "Panel2695"
        Me.Panel2695.Size = New System.Drawing.Size(15, 15)
        Me.Panel2695.TabIndex = 451
        '
        'Panel2696
        '
        Me.Panel2696.BackColor = System.Drawing.Color.White
        Me.Panel2696.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2696.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2696.Location = New System.Drawing.Point(56, 70)
        Me.Panel2696.Name = "Panel2696"
        Me.Panel2696.Size = New System.Drawing.Size(15, 15)
        Me.Panel2696.TabIndex = 450
        '
        'Panel2697
        '
        Me.Panel2697.BackColor = System.Drawing.Color.White
        Me.Panel2697.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2697.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2697.Location = New System.Drawing.Point(42, 70)
        Me.Panel2697.Name = "Panel2697"
        Me.Panel2697.Size = New System.Drawing.Size(15, 15)
        Me.Panel2697.TabIndex = 449
        '
        'Panel2698
        '
        Me.Panel2698.BackColor = System.Drawing.Color.White
        Me.Panel2698.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2698.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2698.Location = New System.Drawing.Point(28, 70)
        Me.Panel2698.Name = "Panel2698"
        Me.Panel2698.Size = New System.Drawing.Size(15, 15)
        Me.Panel2698.TabIndex = 448
        '
        'Panel2699
        '
        Me.Panel2699.BackColor = System.Drawing.Color.White
        Me.Panel2699.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2699.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2699.Location = New System.Drawing.Point(14, 70)
        Me.Panel2699.Name = "Panel2699"
        Me.Panel2699.Size = New System.Drawing.Size(15, 15)
        Me.Panel2699.TabIndex = 447
        '
        'Panel2700
        '
        Me.Panel2700.BackColor = System.Drawing.Color.White
        Me.Panel2700.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2700.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2700.Location = New System.Drawing.Point(0, 70)
        Me.Panel2700.Name = "Panel2700"
        Me.Panel2700.Size = New System.Drawing.Size(15, 15)
        Me.Panel2700.TabIndex = 446
        '
        'Panel2701
        '
        Me.Panel2701.BackColor = System.Drawing.Color.White
        Me.Panel2701.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2701.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2701.Location = New System.Drawing.Point(546, 56)
        Me.Panel2701.Name = "Panel2701"
        Me.Panel2701.Size = New System.Drawing.Size(15, 15)
        Me.Panel2701.TabIndex = 445
        '
        'Panel2702
        '
        Me.Panel2702.BackColor = System.Drawing.Color.White
        Me.Panel2702.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2702.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2702.Location = New System.Drawing.Point(532, 56)
        Me.Panel2702.Name = "Panel2702"
        Me.Panel2702.Size = New System.Drawing.Size(15, 15)
        Me.Panel2702.TabIndex = 444
        '
        'Panel2703
        '
        Me.Panel2703.BackColor = System.Drawing.Color.White
        Me.Panel2703.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2703.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2703.Location = New System.Drawing.Point(518, 56)
        Me.Panel2703.Name = "Panel2703"
        Me.Panel2703.Size = New System.Drawing.Size(15, 15)
        Me.Panel2703.TabIndex = 443
        '
        'Panel2704
        '
        Me.Panel2704.BackColor = System.Drawing.Color.White
        Me.Panel2704.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2704.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2704.Location = New System.Drawing.Point(504, 56)
        Me.Panel2704.Name = "Panel2704"
        Me.Panel2704.Size = New System.Drawing.Size(15, 15)
        Me.Panel2704.TabIndex = 442
        '
        'Panel2705
        '
        Me.Panel2705.BackColor = System.Drawing.Color.White
        Me.Panel2705.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2705.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2705.Location = New System.Drawing.Point(490, 56)
        Me.Panel2705.Name = "Panel2705"
        Me.Panel2705.Size = New System.Drawing.Size(15, 15)
        Me.Panel2705.TabIndex = 441
        '
        'Panel2706
        '
        Me.Panel2706.BackColor = System.Drawing.Color.White
        Me.Panel2706.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2706.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2706.Location = New System.Drawing.Point(476, 56)
        Me.Panel2706.Name = "Panel2706"
        Me.Panel2706.Size = New System.Drawing.Size(15, 15)
        Me.Panel2706.TabIndex = 440
        '
        'Panel2707
        '
        Me.Panel2707.BackColor = System.Drawing.Color.White
        Me.Panel2707.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2707.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2707.Location = New System.Drawing.Point(462, 56)
        Me.Panel2707.Name = "Panel2707"
        Me.Panel2707.Size = New System.Drawing.Size(15, 15)
        Me.Panel2707.TabIndex = 439
        '
        'Panel2708
        '
        Me.Panel2708.BackColor = System.Drawing.Color.White
        Me.Panel2708.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2708.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2708.Location = New System.Drawing.Point(448, 56)
        Me.Panel2708.Name = "Panel2708"
        Me.Panel2708.Size = New System.Drawing.Size(15, 15)
        Me.Panel2708.TabIndex = 438
        '
        'Panel2709
        '
        Me.Panel2709.BackColor = System.Drawing.Color.White
        Me.Panel2709.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2709.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2709.Location = New System.Drawing.Point(434, 56)
        Me.Panel2709.Name = "Panel2709"
        Me.Panel2709.Size = New System.Drawing.Size(15, 15)
        Me.Panel2709.TabIndex = 437
        '
        'Panel2710
        '
        Me.Panel2710.BackColor = System.Drawing.Color.White
        Me.Panel2710.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2710.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2710.Location = New System.Drawing.Point(420, 56)
        Me.Panel2710.Name = "Panel2710"
        Me.Panel2710.Size = New System.Drawing.Size(15, 15)
        Me.Panel2710.TabIndex = 436
        '
        'Panel2711
        '
        Me.Panel2711.BackColor = System.Drawing.Color.White
        Me.Panel2711.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2711.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2711.Location = New System.Drawing.Point(406, 56)
        Me.Panel2711.Name = "Panel2711"
        Me.Panel2711.Size = New System.Drawing.Size(15, 15)
        Me.Panel2711.TabIndex = 435
        '
        'Panel2712
        '
        Me.Panel2712.BackColor = System.Drawing.Color.White
        Me.Panel2712.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2712.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2712.Location = New System.Drawing.Point(392, 56)
        Me.Panel2712.Name = "Panel2712"
        Me.Panel2712.Size = New System.Drawing.Size(15, 15)
        Me.Panel2712.TabIndex = 434
        '
        'Panel2713
        '
        Me.Panel2713.BackColor = System.Drawing.Color.White
        Me.Panel2713.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2713.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2713.Location = New System.Drawing.Point(378, 56)
        Me.Panel2713.Name = "Panel2713"
        Me.Panel2713.Size = New System.Drawing.Size(15, 15)
        Me.Panel2713.TabIndex = 433
        '
        'Panel2714
        '
        Me.Panel2714.BackColor = System.Drawing.Color.White
        Me.Panel2714.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2714.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2714.Location = New System.Drawing.Point(364, 56)
        Me.Panel2714.Name = "Panel2714"
        Me.Panel2714.Size = New System.Drawing.Size(15, 15)
        Me.Panel2714.TabIndex = 432
        '
        'Panel2715
        '
        Me.Panel2715.BackColor = System.Drawing.Color.White
        Me.Panel2715.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2715.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2715.Location = New System.Drawing.Point(350, 56)
        Me.Panel2715.Name = "Panel2715"
        Me.Panel2715.Size = New System.Drawing.Size(15, 15)
        Me.Panel2715.TabIndex = 431
        '
        'Panel2716
        '
        Me.Panel2716.BackColor = System.Drawing.Color.White
        Me.Panel2716.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2716.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2716.Location = New System.Drawing.Point(336, 56)
        Me.Panel2716.Name = "Panel2716"
        Me.Panel2716.Size = New System.Drawing.Size(15, 15)
        Me.Panel2716.TabIndex = 430
        '
        'Panel2717
        '
        Me.Panel2717.BackColor = System.Drawing.Color.White
        Me.Panel2717.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2717.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2717.Location = New System.Drawing.Point(322, 56)
        Me.Panel2717.Name = "Panel2717"
        Me.Panel2717.Size = New System.Drawing.Size(15, 15)
        Me.Panel2717.TabIndex = 429
        '
        'Panel2718
        '
        Me.Panel2718.BackColor = System.Drawing.Color.White
        Me.Panel2718.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2718.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2718.Location = New System.Drawing.Point(308, 56)
        Me.Panel2718.Name = "Panel2718"
        Me.Panel2718.Size = New System.Drawing.Size(15, 15)
        Me.Panel2718.TabIndex = 428
        '
        'Panel2719
        '
        Me.Panel2719.BackColor = System.Drawing.Color.White
        Me.Panel2719.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2719.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2719.Location = New System.Drawing.Point(294, 56)
        Me.Panel2719.Name = "Panel2719"
        Me.Panel2719.Size = New System.Drawing.Size(15, 15)
        Me.Panel2719.TabIndex = 427
        '
        'Panel2720
        '
        Me.Panel2720.BackColor = System.Drawing.Color.White
        Me.Panel2720.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2720.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2720.Location = New System.Drawing.Point(280, 56)
        Me.Panel2720.Name = "Panel2720"
        Me.Panel2720.Size = New System.Drawing.Size(15, 15)
        Me.Panel2720.TabIndex = 426
        '
        'Panel2721
        '
        Me.Panel2721.BackColor = System.Drawing.Color.White
        Me.Panel2721.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2721.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2721.Location = New System.Drawing.Point(266, 56)
        Me.Panel2721.Name = "Panel2721"
        Me.Panel2721.Size = New System.Drawing.Size(15, 15)
        Me.Panel2721.TabIndex = 425
        '
        'Panel2722
        '
        Me.Panel2722.BackColor = System.Drawing.Color.White
        Me.Panel2722.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2722.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2722.Location = New System.Drawing.Point(252, 56)
        Me.Panel2722.Name = "Panel2722"
        Me.Panel2722.Size = New System.Drawing.Size(15, 15)
        Me.Panel2722.TabIndex = 424
        '
        'Panel2723
        '
        Me.Panel2723.BackColor = System.Drawing.Color.White
        Me.Panel2723.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2723.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2723.Location = New System.Drawing.Point(238, 56)
        Me.Panel2723.Name = "Panel2723"
        Me.Panel2723.Size = New System.Drawing.Size(15, 15)
        Me.Panel2723.TabIndex = 423
        '
        'Panel2724
        '
        Me.Panel2724.BackColor = System.Drawing.Color.White
        Me.Panel2724.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2724.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2724.Location = New System.Drawing.Point(224, 56)
        Me.Panel2724.Name = "Panel2724"
        Me.Panel2724.Size = New System.Drawing.Size(15, 15)
        Me.Panel2724.TabIndex = 422
        '
        'Panel2725
        '
        Me.Panel2725.BackColor = System.Drawing.Color.White
        Me.Panel2725.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2725.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2725.Location = New System.Drawing.Point(210, 56)
        Me.Panel2725.Name = "Panel2725"
        Me.Panel2725.Size = New System.Drawing.Size(15, 15)
        Me.Panel2725.TabIndex = 421
        '
        'Panel2726
        '
        Me.Panel2726.BackColor = System.Drawing.Color.White
        Me.Panel2726.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2726.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2726.Location = New System.Drawing.Point(196, 56)
        Me.Panel2726.Name = "Panel2726"
        Me.Panel2726.Size = New System.Drawing.Size(15, 15)
        Me.Panel2726.TabIndex = 420
        '
        'Panel2727
        '
        Me.Panel2727.BackColor = System.Drawing.Color.White
        Me.Panel2727.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2727.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2727.Location = New System.Drawing.Point(182, 56)
        Me.Panel2727.Name = "Panel2727"
        Me.Panel2727.Size = New System.Drawing.Size(15, 15)
        Me.Panel2727.TabIndex = 419
        '
        'Panel2728
        '
        Me.Panel2728.BackColor = System.Drawing.Color.White
        Me.Panel2728.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2728.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2728.Location = New System.Drawing.Point(168, 56)
        Me.Panel2728.Name = "Panel2728"
        Me.Panel2728.Size = New System.Drawing.Size(15, 15)
        Me.Panel2728.TabIndex = 418
        '
        'Panel2729
        '
        Me.Panel2729.BackColor = System.Drawing.Color.White
        Me.Panel2729.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2729.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2729.Location = New System.Drawing.Point(154, 56)
        Me.Panel2729.Name = "Panel2729"
        Me.Panel2729.Size = New System.Drawing.Size(15, 15)
        Me.Panel2729.TabIndex = 417
        '
        'Panel2730
        '
        Me.Panel2730.BackColor = System.Drawing.Color.White
        Me.Panel2730.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2730.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2730.Location = New System.Drawing.Point(140, 56)
        Me.Panel2730.Name = "Panel2730"
        Me.Panel2730.Size = New System.Drawing.Size(15, 15)
        Me.Panel2730.TabIndex = 416
        '
        'Panel2731
        '
        Me.Panel2731.BackColor = System.Drawing.Color.White
        Me.Panel2731.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2731.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2731.Location = New System.Drawing.Point(126, 56)
        Me.Panel2731.Name = "Panel2731"
        Me.Panel2731.Size = New System.Drawing.Size(15, 15)
        Me.Panel2731.TabIndex = 415
        '
        'Panel2732
        '
        Me.Panel2732.BackColor = System.Drawing.Color.White
        Me.Panel2732.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2732.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2732.Location = New System.Drawing.Point(112, 56)
        Me.Panel2732.Name = "Panel2732"
        Me.Panel2732.Size = New System.Drawing.Size(15, 15)
        Me.Panel2732.TabIndex = 414
        '
        'Panel2733
        '
        Me.Panel2733.BackColor = System.Drawing.Color.White
        Me.Panel2733.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2733.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2733.Location = New System.Drawing.Point(98, 56)
        Me.Panel2733.Name = "Panel2733"
        Me.Panel2733.Size = New System.Drawing.Size(15, 15)
        Me.Panel2733.TabIndex = 413
        '
        'Panel2734
        '
        Me.Panel2734.BackColor = System.Drawing.Color.White
        Me.Panel2734.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2734.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2734.Location = New System.Drawing.Point(84, 56)
        Me.Panel2734.Name = "Panel2734"
        Me.Panel2734.Size = New System.Drawing.Size(15, 15)
        Me.Panel2734.TabIndex = 412
        '
        'Panel2735
        '
        Me.Panel2735.BackColor = System.Drawing.Color.White
        Me.Panel2735.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2735.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2735.Location = New System.Drawing.Point(70, 56)
        Me.Panel2735.Name = "Panel2735"
        Me.Panel2735.Size = New System.Drawing.Size(15, 15)
        Me.Panel2735.TabIndex = 411
        '
        'Panel2736
        '
        Me.Panel2736.BackColor = System.Drawing.Color.White
        Me.Panel2736.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2736.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2736.Location = New System.Drawing.Point(56, 56)
        Me.Panel2736.Name = "Panel2736"
        Me.Panel2736.Size = New System.Drawing.Size(15, 15)
        Me.Panel2736.TabIndex = 410
        '
        'Panel2737
        '
        Me.Panel2737.BackColor = System.Drawing.Color.White
        Me.Panel2737.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2737.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2737.Location = New System.Drawing.Point(42, 56)
        Me.Panel2737.Name = "Panel2737"
        Me.Panel2737.Size = New System.Drawing.Size(15, 15)
        Me.Panel2737.TabIndex = 409
        '
        'Panel2738
        '
        Me.Panel2738.BackColor = System.Drawing.Color.White
        Me.Panel2738.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2738.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2738.Location = New System.Drawing.Point(28, 56)
        Me.Panel2738.Name = "Panel2738"
        Me.Panel2738.Size = New System.Drawing.Size(15, 15)
        Me.Panel2738.TabIndex = 408
        '
        'Panel2739
        '
        Me.Panel2739.BackColor = System.Drawing.Color.White
        Me.Panel2739.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2739.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2739.Location = New System.Drawing.Point(14, 56)
        Me.Panel2739.Name = "Panel2739"
        Me.Panel2739.Size = New System.Drawing.Size(15, 15)
        Me.Panel2739.TabIndex = 407
        '
        'Panel2740
        '
        Me.Panel2740.BackColor = System.Drawing.Color.White
        Me.Panel2740.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2740.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2740.Location = New System.Drawing.Point(0, 56)
        Me.Panel2740.Name = "Panel2740"
        Me.Panel2740.Size = New System.Drawing.Size(15, 15)
        Me.Panel2740.TabIndex = 406
        '
        'Panel2741
        '
        Me.Panel2741.BackColor = System.Drawing.Color.White
        Me.Panel2741.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2741.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2741.Location = New System.Drawing.Point(546, 42)
        Me.Panel2741.Name = "Panel2741"
        Me.Panel2741.Size = New System.Drawing.Size(15, 15)
        Me.Panel2741.TabIndex = 405
        '
        'Panel2742
        '
        Me.Panel2742.BackColor = System.Drawing.Color.White
        Me.Panel2742.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2742.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2742.Location = New System.Drawing.Point(532, 42)
        Me.Panel2742.Name = "Panel2742"
        Me.Panel2742.Size = New System.Drawing.Size(15, 15)
        Me.Panel2742.TabIndex = 404
        '
        'Panel2743
        '
        Me.Panel2743.BackColor = System.Drawing.Color.White
        Me.Panel2743.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2743.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2743.Location = New System.Drawing.Point(518, 42)
        Me.Panel2743.Name = "Panel2743"
        Me.Panel2743.Size = New System.Drawing.Size(15, 15)
        Me.Panel2743.TabIndex = 403
        '
        'Panel2744
        '
        Me.Panel2744.BackColor = System.Drawing.Color.White
        Me.Panel2744.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2744.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2744.Location = New System.Drawing.Point(504, 42)
        Me.Panel2744.Name = "Panel2744"
        Me.Panel2744.Size = New System.Drawing.Size(15, 15)
        Me.Panel2744.TabIndex = 402
        '
        'Panel2745
        '
        Me.Panel2745.BackColor = System.Drawing.Color.White
        Me.Panel2745.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2745.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2745.Location = New System.Drawing.Point(490, 42)
        Me.Panel2745.Name = "Panel2745"
        Me.Panel2745.Size = New System.Drawing.Size(15, 15)
        Me.Panel2745.TabIndex = 401
        '
        'Panel2746
        '
        Me.Panel2746.BackColor = System.Drawing.Color.White
        Me.Panel2746.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub
End Class
