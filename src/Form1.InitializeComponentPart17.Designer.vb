Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart17()
        '
        'Panel2512
        '
        Me.Panel2512.Size = New System.Drawing.Size(15, 15)
        Me.Panel2512.TabIndex = 634
        'Panel2513
        '
        Me.Panel2513.BackColor = System.Drawing.Color.White
        Me.Panel2513.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2513.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2513.Location = New System.Drawing.Point(378, 126)
        Me.Panel2513.Name = "Panel2513"
        Me.Panel2513.Size = New System.Drawing.Size(15, 15)
        Me.Panel2513.TabIndex = 633
        '
        'Panel2514
        '
        Me.Panel2514.BackColor = System.Drawing.Color.White
        Me.Panel2514.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2514.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2514.Location = New System.Drawing.Point(364, 126)
        Me.Panel2514.Name = "Panel2514"
        Me.Panel2514.Size = New System.Drawing.Size(15, 15)
        Me.Panel2514.TabIndex = 632
        '
        'Panel2515
        '
        Me.Panel2515.BackColor = System.Drawing.Color.White
        Me.Panel2515.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2515.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2515.Location = New System.Drawing.Point(350, 126)
        Me.Panel2515.Name = "Panel2515"
        Me.Panel2515.Size = New System.Drawing.Size(15, 15)
        Me.Panel2515.TabIndex = 631
        '
        'Panel2516
        '
        Me.Panel2516.BackColor = System.Drawing.Color.White
        Me.Panel2516.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2516.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2516.Location = New System.Drawing.Point(336, 126)
        Me.Panel2516.Name = "Panel2516"
        Me.Panel2516.Size = New System.Drawing.Size(15, 15)
        Me.Panel2516.TabIndex = 630
        '
        'Panel2517
        '
        Me.Panel2517.BackColor = System.Drawing.Color.White
        Me.Panel2517.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2517.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2517.Location = New System.Drawing.Point(322, 126)
        Me.Panel2517.Name = "Panel2517"
        Me.Panel2517.Size = New System.Drawing.Size(15, 15)
        Me.Panel2517.TabIndex = 629
        '
        'Panel2518
        '
        Me.Panel2518.BackColor = System.Drawing.Color.White
        Me.Panel2518.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2518.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2518.Location = New System.Drawing.Point(308, 126)
        Me.Panel2518.Name = "Panel2518"
        Me.Panel2518.Size = New System.Drawing.Size(15, 15)
        Me.Panel2518.TabIndex = 628
        '
        'Panel2519
        '
        Me.Panel2519.BackColor = System.Drawing.Color.White
        Me.Panel2519.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2519.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2519.Location = New System.Drawing.Point(294, 126)
        Me.Panel2519.Name = "Panel2519"
        Me.Panel2519.Size = New System.Drawing.Size(15, 15)
        Me.Panel2519.TabIndex = 627
        '
        'Panel2520
        '
        Me.Panel2520.BackColor = System.Drawing.Color.White
        Me.Panel2520.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2520.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2520.Location = New System.Drawing.Point(280, 126)
        Me.Panel2520.Name = "Panel2520"
        Me.Panel2520.Size = New System.Drawing.Size(15, 15)
        Me.Panel2520.TabIndex = 626
        '
        'Panel2521
        '
        Me.Panel2521.BackColor = System.Drawing.Color.White
        Me.Panel2521.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2521.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2521.Location = New System.Drawing.Point(266, 126)
        Me.Panel2521.Name = "Panel2521"
        Me.Panel2521.Size = New System.Drawing.Size(15, 15)
        Me.Panel2521.TabIndex = 625
        '
        'Panel2522
        '
        Me.Panel2522.BackColor = System.Drawing.Color.White
        Me.Panel2522.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2522.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2522.Location = New System.Drawing.Point(252, 126)
        Me.Panel2522.Name = "Panel2522"
        Me.Panel2522.Size = New System.Drawing.Size(15, 15)
        Me.Panel2522.TabIndex = 624
        '
        'Panel2523
        '
        Me.Panel2523.BackColor = System.Drawing.Color.White
        Me.Panel2523.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2523.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2523.Location = New System.Drawing.Point(238, 126)
        Me.Panel2523.Name = "Panel2523"
        Me.Panel2523.Size = New System.Drawing.Size(15, 15)
        Me.Panel2523.TabIndex = 623
        '
        'Panel2524
        '
        Me.Panel2524.BackColor = System.Drawing.Color.White
        Me.Panel2524.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2524.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2524.Location = New System.Drawing.Point(224, 126)
        Me.Panel2524.Name = "Panel2524"
        Me.Panel2524.Size = New System.Drawing.Size(15, 15)
        Me.Panel2524.TabIndex = 622
        '
        'Panel2525
        '
        Me.Panel2525.BackColor = System.Drawing.Color.White
        Me.Panel2525.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2525.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2525.Location = New System.Drawing.Point(210, 126)
        Me.Panel2525.Name = "Panel2525"
        Me.Panel2525.Size = New System.Drawing.Size(15, 15)
        Me.Panel2525.TabIndex = 621
        '
        'Panel2526
        '
        Me.Panel2526.BackColor = System.Drawing.Color.White
        Me.Panel2526.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2526.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2526.Location = New System.Drawing.Point(196, 126)
        Me.Panel2526.Name = "Panel2526"
        Me.Panel2526.Size = New System.Drawing.Size(15, 15)
        Me.Panel2526.TabIndex = 620
        '
        'Panel2527
        '
        Me.Panel2527.BackColor = System.Drawing.Color.White
        Me.Panel2527.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2527.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2527.Location = New System.Drawing.Point(182, 126)
        Me.Panel2527.Name = "Panel2527"
        Me.Panel2527.Size = New System.Drawing.Size(15, 15)
        Me.Panel2527.TabIndex = 619
        '
        'Panel2528
        '
        Me.Panel2528.BackColor = System.Drawing.Color.White
        Me.Panel2528.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2528.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2528.Location = New System.Drawing.Point(168, 126)
        Me.Panel2528.Name = "Panel2528"
        Me.Panel2528.Size = New System.Drawing.Size(15, 15)
        Me.Panel2528.TabIndex = 618
        '
        'Panel2529
        '
        Me.Panel2529.BackColor = System.Drawing.Color.White
        Me.Panel2529.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2529.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2529.Location = New System.Drawing.Point(154, 126)
        Me.Panel2529.Name = "Panel2529"
        Me.Panel2529.Size = New System.Drawing.Size(15, 15)
        Me.Panel2529.TabIndex = 617
        '
        'Panel2530
        '
        Me.Panel2530.BackColor = System.Drawing.Color.White
        Me.Panel2530.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2530.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2530.Location = New System.Drawing.Point(140, 126)
        Me.Panel2530.Name = "Panel2530"
        Me.Panel2530.Size = New System.Drawing.Size(15, 15)
        Me.Panel2530.TabIndex = 616
        '
        'Panel2531
        '
        Me.Panel2531.BackColor = System.Drawing.Color.White
        Me.Panel2531.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2531.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2531.Location = New System.Drawing.Point(126, 126)
        Me.Panel2531.Name = "Panel2531"
        Me.Panel2531.Size = New System.Drawing.Size(15, 15)
        Me.Panel2531.TabIndex = 615
        '
        'Panel2532
        '
        Me.Panel2532.BackColor = System.Drawing.Color.White
        Me.Panel2532.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2532.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2532.Location = New System.Drawing.Point(112, 126)
        Me.Panel2532.Name = "Panel2532"
        Me.Panel2532.Size = New System.Drawing.Size(15, 15)
        Me.Panel2532.TabIndex = 614
        '
        'Panel2533
        '
        Me.Panel2533.BackColor = System.Drawing.Color.White
        Me.Panel2533.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2533.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2533.Location = New System.Drawing.Point(98, 126)
        Me.Panel2533.Name = "Panel2533"
        Me.Panel2533.Size = New System.Drawing.Size(15, 15)
        Me.Panel2533.TabIndex = 613
        '
        'Panel2534
        '
        Me.Panel2534.BackColor = System.Drawing.Color.White
        Me.Panel2534.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2534.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2534.Location = New System.Drawing.Point(84, 126)
        Me.Panel2534.Name = "Panel2534"
        Me.Panel2534.Size = New System.Drawing.Size(15, 15)
        Me.Panel2534.TabIndex = 612
        '
        'Panel2535
        '
        Me.Panel2535.BackColor = System.Drawing.Color.White
        Me.Panel2535.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2535.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2535.Location = New System.Drawing.Point(70, 126)
        Me.Panel2535.Name = "Panel2535"
        Me.Panel2535.Size = New System.Drawing.Size(15, 15)
        Me.Panel2535.TabIndex = 611
        '
        'Panel2536
        '
        Me.Panel2536.BackColor = System.Drawing.Color.White
        Me.Panel2536.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2536.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2536.Location = New System.Drawing.Point(56, 126)
        Me.Panel2536.Name = "Panel2536"
        Me.Panel2536.Size = New System.Drawing.Size(15, 15)
        Me.Panel2536.TabIndex = 610
        '
        'Panel2537
        '
        Me.Panel2537.BackColor = System.Drawing.Color.White
        Me.Panel2537.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2537.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2537.Location = New System.Drawing.Point(42, 126)
        Me.Panel2537.Name = "Panel2537"
        Me.Panel2537.Size = New System.Drawing.Size(15, 15)
        Me.Panel2537.TabIndex = 609
        '
        'Panel2538
        '
        Me.Panel2538.BackColor = System.Drawing.Color.White
        Me.Panel2538.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2538.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2538.Location = New System.Drawing.Point(28, 126)
        Me.Panel2538.Name = "Panel2538"
        Me.Panel2538.Size = New System.Drawing.Size(15, 15)
        Me.Panel2538.TabIndex = 608
        '
        'Panel2539
        '
        Me.Panel2539.BackColor = System.Drawing.Color.White
        Me.Panel2539.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2539.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2539.Location = New System.Drawing.Point(14, 126)
        Me.Panel2539.Name = "Panel2539"
        Me.Panel2539.Size = New System.Drawing.Size(15, 15)
        Me.Panel2539.TabIndex = 607
        '
        'Panel2540
        '
        Me.Panel2540.BackColor = System.Drawing.Color.White
        Me.Panel2540.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2540.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2540.Location = New System.Drawing.Point(0, 126)
        Me.Panel2540.Name = "Panel2540"
        Me.Panel2540.Size = New System.Drawing.Size(15, 15)
        Me.Panel2540.TabIndex = 606
        '
        'Panel2541
        '
        Me.Panel2541.BackColor = System.Drawing.Color.White
        Me.Panel2541.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2541.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2541.Location = New System.Drawing.Point(546, 112)
        Me.Panel2541.Name = "Panel2541"
        Me.Panel2541.Size = New System.Drawing.Size(15, 15)
        Me.Panel2541.TabIndex = 605
        '
        'Panel2542
        '
        Me.Panel2542.BackColor = System.Drawing.Color.White
        Me.Panel2542.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2542.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2542.Location = New System.Drawing.Point(532, 112)
        Me.Panel2542.Name = "Panel2542"
        Me.Panel2542.Size = New System.Drawing.Size(15, 15)
        Me.Panel2542.TabIndex = 604
        '
        'Panel2543
        '
        Me.Panel2543.BackColor = System.Drawing.Color.White
        Me.Panel2543.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2543.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2543.Location = New System.Drawing.Point(518, 112)
        Me.Panel2543.Name = "Panel2543"
        Me.Panel2543.Size = New System.Drawing.Size(15, 15)
        Me.Panel2543.TabIndex = 603
        '
        'Panel2544
        '
        Me.Panel2544.BackColor = System.Drawing.Color.White
        Me.Panel2544.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2544.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2544.Location = New System.Drawing.Point(504, 112)
        Me.Panel2544.Name = "Panel2544"
        Me.Panel2544.Size = New System.Drawing.Size(15, 15)
        Me.Panel2544.TabIndex = 602
        '
        'Panel2545
        '
        Me.Panel2545.BackColor = System.Drawing.Color.White
        Me.Panel2545.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2545.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2545.Location = New System.Drawing.Point(490, 112)
        Me.Panel2545.Name = "Panel2545"
        Me.Panel2545.Size = New System.Drawing.Size(15, 15)
        Me.Panel2545.TabIndex = 601
        '
        'Panel2546
        '
        Me.Panel2546.BackColor = System.Drawing.Color.White
        Me.Panel2546.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2546.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2546.Location = New System.Drawing.Point(476, 112)
        Me.Panel2546.Name = "Panel2546"
        Me.Panel2546.Size = New System.Drawing.Size(15, 15)
        Me.Panel2546.TabIndex = 600
        '
        'Panel2547
        '
        Me.Panel2547.BackColor = System.Drawing.Color.White
        Me.Panel2547.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2547.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2547.Location = New System.Drawing.Point(462, 112)
        Me.Panel2547.Name = "Panel2547"
        Me.Panel2547.Size = New System.Drawing.Size(15, 15)
        Me.Panel2547.TabIndex = 599
        '
        'Panel2548
        '
        Me.Panel2548.BackColor = System.Drawing.Color.White
        Me.Panel2548.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2548.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2548.Location = New System.Drawing.Point(448, 112)
        Me.Panel2548.Name = "Panel2548"
        Me.Panel2548.Size = New System.Drawing.Size(15, 15)
        Me.Panel2548.TabIndex = 598
        '
        'Panel2549
        '
        Me.Panel2549.BackColor = System.Drawing.Color.White
        Me.Panel2549.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2549.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2549.Location = New System.Drawing.Point(434, 112)
        Me.Panel2549.Name = "Panel2549"
        Me.Panel2549.Size = New System.Drawing.Size(15, 15)
        Me.Panel2549.TabIndex = 597
        '
        'Panel2550
        '
        Me.Panel2550.BackColor = System.Drawing.Color.White
        Me.Panel2550.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2550.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2550.Location = New System.Drawing.Point(420, 112)
        Me.Panel2550.Name = "Panel2550"
        Me.Panel2550.Size = New System.Drawing.Size(15, 15)
        Me.Panel2550.TabIndex = 596
        '
        'Panel2551
        '
        Me.Panel2551.BackColor = System.Drawing.Color.White
        Me.Panel2551.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2551.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2551.Location = New System.Drawing.Point(406, 112)
        Me.Panel2551.Name = "Panel2551"
        Me.Panel2551.Size = New System.Drawing.Size(15, 15)
        Me.Panel2551.TabIndex = 595
        '
        'Panel2552
        '
        Me.Panel2552.BackColor = System.Drawing.Color.White
        Me.Panel2552.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2552.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2552.Location = New System.Drawing.Point(392, 112)
        Me.Panel2552.Name = "Panel2552"
        Me.Panel2552.Size = New System.Drawing.Size(15, 15)
        Me.Panel2552.TabIndex = 594
        '
        'Panel2553
        '
        Me.Panel2553.BackColor = System.Drawing.Color.White
        Me.Panel2553.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2553.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2553.Location = New System.Drawing.Point(378, 112)
        Me.Panel2553.Name = "Panel2553"
        Me.Panel2553.Size = New System.Drawing.Size(15, 15)
        Me.Panel2553.TabIndex = 593
        '
        'Panel2554
        '
        Me.Panel2554.BackColor = System.Drawing.Color.White
        Me.Panel2554.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2554.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2554.Location = New System.Drawing.Point(364, 112)
        Me.Panel2554.Name = "Panel2554"
        Me.Panel2554.Size = New System.Drawing.Size(15, 15)
        Me.Panel2554.TabIndex = 592
        '
        'Panel2555
        '
        Me.Panel2555.BackColor = System.Drawing.Color.White
        Me.Panel2555.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2555.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2555.Location = New System.Drawing.Point(350, 112)
        Me.Panel2555.Name = "Panel2555"
        Me.Panel2555.Size = New System.Drawing.Size(15, 15)
        Me.Panel2555.TabIndex = 591
        '
        'Panel2556
        '
        Me.Panel2556.BackColor = System.Drawing.Color.White
        Me.Panel2556.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2556.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2556.Location = New System.Drawing.Point(336, 112)
        Me.Panel2556.Name = "Panel2556"
        Me.Panel2556.Size = New System.Drawing.Size(15, 15)
        Me.Panel2556.TabIndex = 590
        '
        'Panel2557
        '
        Me.Panel2557.BackColor = System.Drawing.Color.White
        Me.Panel2557.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2557.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2557.Location = New System.Drawing.Point(322, 112)
        Me.Panel2557.Name = "Panel2557"
        Me.Panel2557.Size = New System.Drawing.Size(15, 15)
        Me.Panel2557.TabIndex = 589
        '
        'Panel2558
        '
        Me.Panel2558.BackColor = System.Drawing.Color.White
        Me.Panel2558.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2558.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2558.Location = New System.Drawing.Point(308, 112)
        Me.Panel2558.Name = "Panel2558"
        Me.Panel2558.Size = New System.Drawing.Size(15, 15)
        Me.Panel2558.TabIndex = 588
        '
        'Panel2559
        '
        Me.Panel2559.BackColor = System.Drawing.Color.White
        Me.Panel2559.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2559.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2559.Location = New System.Drawing.Point(294, 112)
        Me.Panel2559.Name = "Panel2559"
        Me.Panel2559.Size = New System.Drawing.Size(15, 15)
        Me.Panel2559.TabIndex = 587
        '
        'Panel2560
        '
        Me.Panel2560.BackColor = System.Drawing.Color.White
        Me.Panel2560.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2560.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2560.Location = New System.Drawing.Point(280, 112)
        Me.Panel2560.Name = "Panel2560"
        Me.Panel2560.Size = New System.Drawing.Size(15, 15)
        Me.Panel2560.TabIndex = 586
        '
        'Panel2561
        '
        Me.Panel2561.BackColor = System.Drawing.Color.White
        Me.Panel2561.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2561.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2561.Location = New System.Drawing.Point(266, 112)
        Me.Panel2561.Name = "Panel2561"
        Me.Panel2561.Size = New System.Drawing.Size(15, 15)
        Me.Panel2561.TabIndex = 585
        '
        'Panel2562
        '
        Me.Panel2562.BackColor = System.Drawing.Color.White
        Me.Panel2562.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2562.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2562.Location = New System.Drawing.Point(252, 112)
        Me.Panel2562.Name = "Panel2562"
        Me.Panel2562.Size = New System.Drawing.Size(15, 15)
        Me.Panel2562.TabIndex = 584
        '
        'Panel2563
        '
        Me.Panel2563.BackColor = System.Drawing.Color.White
        Me.Panel2563.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2563.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2563.Location = New System.Drawing.Point(238, 112)
        Me.Panel2563.Name = "Panel2563"
        Me.Panel2563.Size = New System.Drawing.Size(15, 15)
        Me.Panel2563.TabIndex = 583
        '
        'Panel2564
        '
        Me.Panel2564.BackColor = System.Drawing.Color.White
        Me.Panel2564.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2564.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2564.Location = New System.Drawing.Point(224, 112)
        Me.Panel2564.Name = "Panel2564"
        Me.Panel2564.Size = New System.Drawing.Size(15, 15)
        Me.Panel2564.TabIndex = 582
        '
        'Panel2565
        '
        Me.Panel2565.BackColor = System.Drawing.Color.White
        Me.Panel2565.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2565.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2565.Location = New System.Drawing.Point(210, 112)
        Me.Panel2565.Name = "Panel2565"
        Me.Panel2565.Size = New System.Drawing.Size(15, 15)
        Me.Panel2565.TabIndex = 581
        '
        'Panel2566
        '
        Me.Panel2566.BackColor = System.Drawing.Color.White
        Me.Panel2566.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2566.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2566.Location = New System.Drawing.Point(196, 112)
        Me.Panel2566.Name = "Panel2566"
        Me.Panel2566.Size = New System.Drawing.Size(15, 15)
        Me.Panel2566.TabIndex = 580
        '
        'Panel2567
        '
        Me.Panel2567.BackColor = System.Drawing.Color.White
        Me.Panel2567.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2567.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2567.Location = New System.Drawing.Point(182, 112)
        Me.Panel2567.Name = "Panel2567"
        Me.Panel2567.Size = New System.Drawing.Size(15, 15)
        Me.Panel2567.TabIndex = 579
        '
        'Panel2568
        '
        Me.Panel2568.BackColor = System.Drawing.Color.White
        Me.Panel2568.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2568.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2568.Location = New System.Drawing.Point(168, 112)
        Me.Panel2568.Name = "Panel2568"
        Me.Panel2568.Size = New System.Drawing.Size(15, 15)
        Me.Panel2568.TabIndex = 578
        '
        'Panel2569
        '
        Me.Panel2569.BackColor = System.Drawing.Color.White
        Me.Panel2569.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2569.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2569.Location = New System.Drawing.Point(154, 112)
        Me.Panel2569.Name = "Panel2569"
        Me.Panel2569.Size = New System.Drawing.Size(15, 15)
        Me.Panel2569.TabIndex = 577
        '
        'Panel2570
        '
        Me.Panel2570.BackColor = System.Drawing.Color.White
        Me.Panel2570.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2570.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2570.Location = New System.Drawing.Point(140, 112)
        Me.Panel2570.Name = "Panel2570"
        Me.Panel2570.Size = New System.Drawing.Size(15, 15)
        Me.Panel2570.TabIndex = 576
        '
        'Panel2571
        '
        Me.Panel2571.BackColor = System.Drawing.Color.White
        Me.Panel2571.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2571.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2571.Location = New System.Drawing.Point(126, 112)
        Me.Panel2571.Name = "Panel2571"
        Me.Panel2571.Size = New System.Drawing.Size(15, 15)
        Me.Panel2571.TabIndex = 575
        '
        'Panel2572
        '
        Me.Panel2572.BackColor = System.Drawing.Color.White
        Me.Panel2572.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2572.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2572.Location = New System.Drawing.Point(112, 112)
        Me.Panel2572.Name = "Panel2572"
        Me.Panel2572.Size = New System.Drawing.Size(15, 15)
        Me.Panel2572.TabIndex = 574
        '
        'Panel2573
        '
        Me.Panel2573.BackColor = System.Drawing.Color.White
        Me.Panel2573.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2573.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2573.Location = New System.Drawing.Point(98, 112)
        Me.Panel2573.Name = "Panel2573"
        Me.Panel2573.Size = New System.Drawing.Size(15, 15)
        Me.Panel2573.TabIndex = 573
        '
        'Panel2574
        '
        Me.Panel2574.BackColor = System.Drawing.Color.White
        Me.Panel2574.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2574.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2574.Location = New System.Drawing.Point(84, 112)
        Me.Panel2574.Name = "Panel2574"
        Me.Panel2574.Size = New System.Drawing.Size(15, 15)
        Me.Panel2574.TabIndex = 572
        '
        'Panel2575
        '
        Me.Panel2575.BackColor = System.Drawing.Color.White
        Me.Panel2575.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2575.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2575.Location = New System.Drawing.Point(70, 112)
        Me.Panel2575.Name = "Panel2575"
        Me.Panel2575.Size = New System.Drawing.Size(15, 15)
        Me.Panel2575.TabIndex = 571
        '
        'Panel2576
        '
        Me.Panel2576.BackColor = System.Drawing.Color.White
        Me.Panel2576.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2576.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2576.Location = New System.Drawing.Point(56, 112)
        Me.Panel2576.Name = "Panel2576"
        Me.Panel2576.Size = New System.Drawing.Size(15, 15)
        Me.Panel2576.TabIndex = 570
        '
        'Panel2577
        '
        Me.Panel2577.BackColor = System.Drawing.Color.White
        Me.Panel2577.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2577.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2577.Location = New System.Drawing.Point(42, 112)
        Me.Panel2577.Name = "Panel2577"
        Me.Panel2577.Size = New System.Drawing.Size(15, 15)
        Me.Panel2577.TabIndex = 569
        '
        'Panel2578
        '
        Me.Panel2578.BackColor = System.Drawing.Color.White
        Me.Panel2578.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2578.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2578.Location = New System.Drawing.Point(28, 112)
        Me.Panel2578.Name = "Panel2578"
        Me.Panel2578.Size = New System.Drawing.Size(15, 15)
        Me.Panel2578.TabIndex = 568
        '
        'Panel2579
        '
        Me.Panel2579.BackColor = System.Drawing.Color.White
        Me.Panel2579.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2579.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2579.Location = New System.Drawing.Point(14, 112)
        Me.Panel2579.Name = "Panel2579"
        Me.Panel2579.Size = New System.Drawing.Size(15, 15)
        Me.Panel2579.TabIndex = 567
        '
        'Panel2580
        '
        Me.Panel2580.BackColor = System.Drawing.Color.White
        Me.Panel2580.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2580.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2580.Location = New System.Drawing.Point(0, 112)
        Me.Panel2580.Name = "Panel2580"
        Me.Panel2580.Size = New System.Drawing.Size(15, 15)
        Me.Panel2580.TabIndex = 566
        '
        'Panel2581
        '
        Me.Panel2581.BackColor = System.Drawing.Color.White
        Me.Panel2581.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2581.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2581.Location = New System.Drawing.Point(546, 98)
        Me.Panel2581.Name = "Panel2581"
        Me.Panel2581.Size = New System.Drawing.Size(15, 15)
        Me.Panel2581.TabIndex = 565
        '
        'Panel2582
        '
        Me.Panel2582.BackColor = System.Drawing.Color.White
        Me.Panel2582.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2582.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2582.Location = New System.Drawing.Point(532, 98)
        Me.Panel2582.Name = "Panel2582"
        Me.Panel2582.Size = New System.Drawing.Size(15, 15)
        Me.Panel2582.TabIndex = 564
        '
        'Panel2583
        '
        Me.Panel2583.BackColor = System.Drawing.Color.White
        Me.Panel2583.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2583.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2583.Location = New System.Drawing.Point(518, 98)
        Me.Panel2583.Name = "Panel2583"
        Me.Panel2583.Size = New System.Drawing.Size(15, 15)
        Me.Panel2583.TabIndex = 563
        '
        'Panel2584
        '
        Me.Panel2584.BackColor = System.Drawing.Color.White
        Me.Panel2584.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2584.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2584.Location = New System.Drawing.Point(504, 98)
        Me.Panel2584.Name = "Panel2584"
        Me.Panel2584.Size = New System.Drawing.Size(15, 15)
        Me.Panel2584.TabIndex = 562
        '
        'Panel2585
        '
        Me.Panel2585.BackColor = System.Drawing.Color.White
        Me.Panel2585.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2585.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2585.Location = New System.Drawing.Point(490, 98)
        Me.Panel2585.Name = "Panel2585"
        Me.Panel2585.Size = New System.Drawing.Size(15, 15)
        Me.Panel2585.TabIndex = 561
        '
        'Panel2586
        '
        Me.Panel2586.BackColor = System.Drawing.Color.White
        Me.Panel2586.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2586.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2586.Location = New System.Drawing.Point(476, 98)
        Me.Panel2586.Name = "Panel2586"
        Me.Panel2586.Size = New System.Drawing.Size(15, 15)
        Me.Panel2586.TabIndex = 560
        '
        'Panel2587
        '
        Me.Panel2587.BackColor = System.Drawing.Color.White
        Me.Panel2587.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2587.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2587.Location = New System.Drawing.Point(462, 98)
        Me.Panel2587.Name = "Panel2587"
        Me.Panel2587.Size = New System.Drawing.Size(15, 15)
        Me.Panel2587.TabIndex = 559
        '
        'Panel2588
        '
        Me.Panel2588.BackColor = System.Drawing.Color.White
        Me.Panel2588.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2588.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2588.Location = New System.Drawing.Point(448, 98)
        Me.Panel2588.Name = "Panel2588"
        Me.Panel2588.Size = New System.Drawing.Size(15, 15)
        Me.Panel2588.TabIndex = 558
        '
        'Panel2589
        '
        Me.Panel2589.BackColor = System.Drawing.Color.White
        Me.Panel2589.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2589.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2589.Location = New System.Drawing.Point(434, 98)
        Me.Panel2589.Name = "Panel2589"
        Me.Panel2589.Size = New System.Drawing.Size(15, 15)
        Me.Panel2589.TabIndex = 557
        '
        'Panel2590
        '
        Me.Panel2590.BackColor = System.Drawing.Color.White
        Me.Panel2590.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2590.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2590.Location = New System.Drawing.Point(420, 98)
        Me.Panel2590.Name = "Panel2590"
        Me.Panel2590.Size = New System.Drawing.Size(15, 15)
        Me.Panel2590.TabIndex = 556
        '
        'Panel2591
        '
        Me.Panel2591.BackColor = System.Drawing.Color.White
        Me.Panel2591.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2591.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2591.Location = New System.Drawing.Point(406, 98)
        Me.Panel2591.Name = "Panel2591"
        Me.Panel2591.Size = New System.Drawing.Size(15, 15)
        Me.Panel2591.TabIndex = 555
        '
        'Panel2592
        '
        Me.Panel2592.BackColor = System.Drawing.Color.White
        Me.Panel2592.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2592.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2592.Location = New System.Drawing.Point(392, 98)
        Me.Panel2592.Name = "Panel2592"
        Me.Panel2592.Size = New System.Drawing.Size(15, 15)
        Me.Panel2592.TabIndex = 554
        '
        'Panel2593
        '
        Me.Panel2593.BackColor = System.Drawing.Color.White
        Me.Panel2593.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2593.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2593.Location = New System.Drawing.Point(378, 98)
        Me.Panel2593.Name = "Panel2593"
        Me.Panel2593.Size = New System.Drawing.Size(15, 15)
        Me.Panel2593.TabIndex = 553
        '
        'Panel2594
        '
        Me.Panel2594.BackColor = System.Drawing.Color.White
        Me.Panel2594.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2594.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2594.Location = New System.Drawing.Point(364, 98)
        Me.Panel2594.Name = "Panel2594"
        Me.Panel2594.Size = New System.Drawing.Size(15, 15)
        Me.Panel2594.TabIndex = 552
        '
        'Panel2595
        '
        Me.Panel2595.BackColor = System.Drawing.Color.White
        Me.Panel2595.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2595.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2595.Location = New System.Drawing.Point(350, 98)
        Me.Panel2595.Name = "Panel2595"
        Me.Panel2595.Size = New System.Drawing.Size(15, 15)
        Me.Panel2595.TabIndex = 551
        '
        'Panel2596
        '
        Me.Panel2596.BackColor = System.Drawing.Color.White
        Me.Panel2596.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2596.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2596.Location = New System.Drawing.Point(336, 98)
        Me.Panel2596.Name = "Panel2596"
        Me.Panel2596.Size = New System.Drawing.Size(15, 15)
        Me.Panel2596.TabIndex = 550
        '
        'Panel2597
        '
        Me.Panel2597.BackColor = System.Drawing.Color.White
        Me.Panel2597.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2597.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2597.Location = New System.Drawing.Point(322, 98)
        Me.Panel2597.Name = "Panel2597"
        Me.Panel2597.Size = New System.Drawing.Size(15, 15)
        Me.Panel2597.TabIndex = 549
        '
        'Panel2598
        '
        Me.Panel2598.BackColor = System.Drawing.Color.White
        Me.Panel2598.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2598.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2598.Location = New System.Drawing.Point(308, 98)
        Me.Panel2598.Name = "Panel2598"
        Me.Panel2598.Size = New System.Drawing.Size(15, 15)
        Me.Panel2598.TabIndex = 548
        '
        'Panel2599
        '
        Me.Panel2599.BackColor = System.Drawing.Color.White
        Me.Panel2599.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2599.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2599.Location = New System.Drawing.Point(294, 98)
        Me.Panel2599.Name = "Panel2599"
        Me.Panel2599.Size = New System.Drawing.Size(15, 15)
        Me.Panel2599.TabIndex = 547
        '
        'Panel2600
        '
        Me.Panel2600.BackColor = System.Drawing.Color.White
        Me.Panel2600.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2600.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2600.Location = New System.Drawing.Point(280, 98)
        Me.Panel2600.Name = "Panel2600"
        Me.Panel2600.Size = New System.Drawing.Size(15, 15)
        Me.Panel2600.TabIndex = 546
        '
        'Panel2601
        '
        Me.Panel2601.BackColor = System.Drawing.Color.White
        Me.Panel2601.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2601.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2601.Location = New System.Drawing.Point(266, 98)
        Me.Panel2601.Name = "Panel2601"
        Me.Panel2601.Size = New System.Drawing.Size(15, 15)
        Me.Panel2601.TabIndex = 545
        '
        'Panel2602
        '
        Me.Panel2602.BackColor = System.Drawing.Color.White
        Me.Panel2602.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2602.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2602.Location = New System.Drawing.Point(252, 98)
        Me.Panel2602.Name = "Panel2602"
        Me.Panel2602.Size = New System.Drawing.Size(15, 15)
        Me.Panel2602.TabIndex = 544
        '
        'Panel2603
        '
        Me.Panel2603.BackColor = System.Drawing.Color.White
        Me.Panel2603.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2603.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2603.Location = New System.Drawing.Point(238, 98)
        Me.Panel2603.Name = "Panel2603"
        Me.Panel2603.Size = New System.Drawing.Size(15, 15)
        Me.Panel2603.TabIndex = 543
        '
        'Panel2604
        '
        Me.Panel2604.BackColor = System.Drawing.Color.White
        Me.Panel2604.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2604.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2604.Location = New System.Drawing.Point(224, 98)
        Me.Panel2604.Name = "Panel2604"
        Me.Panel2604.Size = New System.Drawing.Size(15, 15)
        Me.Panel2604.TabIndex = 542
        '
        'Panel2605
        '
        Me.Panel2605.BackColor = System.Drawing.Color.White
        Me.Panel2605.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2605.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2605.Location = New System.Drawing.Point(210, 98)
        Me.Panel2605.Name = "Panel2605"
        Me.Panel2605.Size = New System.Drawing.Size(15, 15)
        Me.Panel2605.TabIndex = 541
        '
        'Panel2606
        '
        Me.Panel2606.BackColor = System.Drawing.Color.White
        Me.Panel2606.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2606.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2606.Location = New System.Drawing.Point(196, 98)
        Me.Panel2606.Name = "Panel2606"
        Me.Panel2606.Size = New System.Drawing.Size(15, 15)
        Me.Panel2606.TabIndex = 540
        '
        'Panel2607
        '
        Me.Panel2607.BackColor = System.Drawing.Color.White
        Me.Panel2607.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2607.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2607.Location = New System.Drawing.Point(182, 98)
        Me.Panel2607.Name = "Panel2607"
        Me.Panel2607.Size = New System.Drawing.Size(15, 15)
        Me.Panel2607.TabIndex = 539
        '
        'Panel2608
        '
        Me.Panel2608.BackColor = System.Drawing.Color.White
        Me.Panel2608.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2608.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2608.Location = New System.Drawing.Point(168, 98)
        Me.Panel2608.Name = "Panel2608"
        Me.Panel2608.Size = New System.Drawing.Size(15, 15)
        Me.Panel2608.TabIndex = 538
        '
        'Panel2609
        '
        Me.Panel2609.BackColor = System.Drawing.Color.White
        Me.Panel2609.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2609.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2609.Location = New System.Drawing.Point(154, 98)
        Me.Panel2609.Name = "Panel2609"
        Me.Panel2609.Size = New System.Drawing.Size(15, 15)
        Me.Panel2609.TabIndex = 537
        '
        'Panel2610
        '
        Me.Panel2610.BackColor = System.Drawing.Color.White
        Me.Panel2610.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2610.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2610.Location = New System.Drawing.Point(140, 98)
        Me.Panel2610.Name = "Panel2610"
        Me.Panel2610.Size = New System.Drawing.Size(15, 15)
        Me.Panel2610.TabIndex = 536
        '
        'Panel2611
        '
        Me.Panel2611.BackColor = System.Drawing.Color.White
        Me.Panel2611.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2611.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2611.Location = New System.Drawing.Point(126, 98)
        Me.Panel2611.Name = "Panel2611"
        Me.Panel2611.Size = New System.Drawing.Size(15, 15)
        Me.Panel2611.TabIndex = 535
        '
        'Panel2612
        '
        Me.Panel2612.BackColor = System.Drawing.Color.White
        Me.Panel2612.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2612.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2612.Location = New System.Drawing.Point(112, 98)
        Me.Panel2612.Name = "Panel2612"
        Me.Panel2612.Size = New System.Drawing.Size(15, 15)
        Me.Panel2612.TabIndex = 534
        '
        'Panel2613
        '
        Me.Panel2613.BackColor = System.Drawing.Color.White
        Me.Panel2613.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2613.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2613.Location = New System.Drawing.Point(98, 98)
        Me.Panel2613.Name = "Panel2613"
        Me.Panel2613.Size = New System.Drawing.Size(15, 15)
        Me.Panel2613.TabIndex = 533
        '
        'Panel2614
        '
        Me.Panel2614.BackColor = System.Drawing.Color.White
        Me.Panel2614.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2614.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2614.Location = New System.Drawing.Point(84, 98)
        Me.Panel2614.Name = "Panel2614"
        Me.Panel2614.Size = New System.Drawing.Size(15, 15)
        Me.Panel2614.TabIndex = 532
        '
        'Panel2615
        '
        Me.Panel2615.BackColor = System.Drawing.Color.White
        Me.Panel2615.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2615.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2615.Location = New System.Drawing.Point(70, 98)
        Me.Panel2615.Name = "Panel2615"
        Me.Panel2615.Size = New System.Drawing.Size(15, 15)
        Me.Panel2615.TabIndex = 531
        '
        'Panel2616
        '
        Me.Panel2616.BackColor = System.Drawing.Color.White
        Me.Panel2616.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2616.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2616.Location = New System.Drawing.Point(56, 98)
        Me.Panel2616.Name = "Panel2616"
        Me.Panel2616.Size = New System.Drawing.Size(15, 15)
        Me.Panel2616.TabIndex = 530
        '
        'Panel2617
        '
        Me.Panel2617.BackColor = System.Drawing.Color.White
        Me.Panel2617.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2617.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2617.Location = New System.Drawing.Point(42, 98)
        Me.Panel2617.Name = "Panel2617"
        Me.Panel2617.Size = New System.Drawing.Size(15, 15)
        Me.Panel2617.TabIndex = 529
        '
        'Panel2618
        '
        Me.Panel2618.BackColor = System.Drawing.Color.White
        Me.Panel2618.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2618.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2618.Location = New System.Drawing.Point(28, 98)
        Me.Panel2618.Name = "Panel2618"
        Me.Panel2618.Size = New System.Drawing.Size(15, 15)
        Me.Panel2618.TabIndex = 528
        '
        'Panel2619
        '
        Me.Panel2619.BackColor = System.Drawing.Color.White
        Me.Panel2619.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2619.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2619.Location = New System.Drawing.Point(14, 98)
        Me.Panel2619.Name = "Panel2619"
        Me.Panel2619.Size = New System.Drawing.Size(15, 15)
        Me.Panel2619.TabIndex = 527
        '
        'Panel2620
        '
        Me.Panel2620.BackColor = System.Drawing.Color.White
        Me.Panel2620.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2620.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2620.Location = New System.Drawing.Point(0, 98)
        Me.Panel2620.Name = "Panel2620"
        Me.Panel2620.Size = New System.Drawing.Size(15, 15)
        Me.Panel2620.TabIndex = 526
        '
        'Panel2621
        '
        Me.Panel2621.BackColor = System.Drawing.Color.White
        Me.Panel2621.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2621.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2621.Location = New System.Drawing.Point(546, 84)
        Me.Panel2621.Name = "Panel2621"
        Me.Panel2621.Size = New System.Drawing.Size(15, 15)
        Me.Panel2621.TabIndex = 525
        '
        'Panel2622
        '
        Me.Panel2622.BackColor = System.Drawing.Color.White
        Me.Panel2622.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2622.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2622.Location = New System.Drawing.Point(532, 84)
        Me.Panel2622.Name = "Panel2622"
        Me.Panel2622.Size = New System.Drawing.Size(15, 15)
        Me.Panel2622.TabIndex = 524
        '
        'Panel2623
        '
        Me.Panel2623.BackColor = System.Drawing.Color.White
        Me.Panel2623.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2623.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2623.Location = New System.Drawing.Point(518, 84)
        Me.Panel2623.Name = "Panel2623"
        Me.Panel2623.Size = New System.Drawing.Size(15, 15)
        Me.Panel2623.TabIndex = 523
        '
        'Panel2624
        '
        Me.Panel2624.BackColor = System.Drawing.Color.White
        Me.Panel2624.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2624.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2624.Location = New System.Drawing.Point(504, 84)
        Me.Panel2624.Name = "Panel2624"
        Me.Panel2624.Size = New System.Drawing.Size(15, 15)
        Me.Panel2624.TabIndex = 522
        '
        'Panel2625
        '
        Me.Panel2625.BackColor = System.Drawing.Color.White
        Me.Panel2625.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2625.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2625.Location = New System.Drawing.Point(490, 84)
        Me.Panel2625.Name = "Panel2625"
        Me.Panel2625.Size = New System.Drawing.Size(15, 15)
        Me.Panel2625.TabIndex = 521
        '
        'Panel2626
        '
        Me.Panel2626.BackColor = System.Drawing.Color.White
        Me.Panel2626.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2626.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2626.Location = New System.Drawing.Point(476, 84)
        Me.Panel2626.Name = "Panel2626"
        Me.Panel2626.Size = New System.Drawing.Size(15, 15)
        Me.Panel2626.TabIndex = 520
        '
        'Panel2627
        '
        Me.Panel2627.BackColor = System.Drawing.Color.White
        Me.Panel2627.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2627.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2627.Location = New System.Drawing.Point(462, 84)
        Me.Panel2627.Name = "Panel2627"
        Me.Panel2627.Size = New System.Drawing.Size(15, 15)
        Me.Panel2627.TabIndex = 519
        '
        'Panel2628
        '
        Me.Panel2628.BackColor = System.Drawing.Color.White
        Me.Panel2628.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2628.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2628.Location = New System.Drawing.Point(448, 84)
        Me.Panel2628.Name = "Panel2628"
        Me.Panel2628.Size = New System.Drawing.Size(15, 15)
        Me.Panel2628.TabIndex = 518
        '
        'Panel2629
        '
        Me.Panel2629.BackColor = System.Drawing.Color.White
        Me.Panel2629.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2629.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub
End Class
