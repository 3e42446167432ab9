Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        '
        'Panel2396
        '
        Me.Panel2396.BackColor = System.Drawing.Color.White
        Me.Panel2396.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2396.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2396.Location = New System.Drawing.Point(336, 168)
        Me.Panel2396.Name = "Panel2396"
        Me.Panel2396.Size = New System.Drawing.Size(15, 15)
        Me.Panel2396.TabIndex = 750
        '
        'Panel2397
        '
        Me.Panel2397.BackColor = System.Drawing.Color.White
        Me.Panel2397.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2397.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2397.Location = New System.Drawing.Point(322, 168)
        Me.Panel2397.Name = "Panel2397"
        Me.Panel2397.Size = New System.Drawing.Size(15, 15)
        Me.Panel2397.TabIndex = 749
        '
        'Panel2398
        '
        Me.Panel2398.BackColor = System.Drawing.Color.White
        Me.Panel2398.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2398.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2398.Location = New System.Drawing.Point(308, 168)
        Me.Panel2398.Name = "Panel2398"
        Me.Panel2398.Size = New System.Drawing.Size(15, 15)
        Me.Panel2398.TabIndex = 748
        '
        'Panel2399
        '
        Me.Panel2399.BackColor = System.Drawing.Color.White
        Me.Panel2399.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2399.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2399.Location = New System.Drawing.Point(294, 168)
        Me.Panel2399.Name = "Panel2399"
        Me.Panel2399.Size = New System.Drawing.Size(15, 15)
        Me.Panel2399.TabIndex = 747
        '
        'Panel2400
        '
        Me.Panel2400.BackColor = System.Drawing.Color.White
        Me.Panel2400.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2400.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2400.Location = New System.Drawing.Point(280, 168)
        Me.Panel2400.Name = "Panel2400"
        Me.Panel2400.Size = New System.Drawing.Size(15, 15)
        Me.Panel2400.TabIndex = 746
        '
        'Panel2401
        '
        Me.Panel2401.BackColor = System.Drawing.Color.White
        Me.Panel2401.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2401.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2401.Location = New System.Drawing.Point(266, 168)
        Me.Panel2401.Name = "Panel2401"
        Me.Panel2401.Size = New System.Drawing.Size(15, 15)
        Me.Panel2401.TabIndex = 745
        '
        'Panel2402
        '
        Me.Panel2402.BackColor = System.Drawing.Color.White
        Me.Panel2402.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2402.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2402.Location = New System.Drawing.Point(252, 168)
        Me.Panel2402.Name = "Panel2402"
        Me.Panel2402.Size = New System.Drawing.Size(15, 15)
        Me.Panel2402.TabIndex = 744
        '
        'Panel2403
        '
        Me.Panel2403.BackColor = System.Drawing.Color.White
        Me.Panel2403.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2403.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2403.Location = New System.Drawing.Point(238, 168)
        Me.Panel2403.Name = "Panel2403"
        Me.Panel2403.Size = New System.Drawing.Size(15, 15)
        Me.Panel2403.TabIndex = 743
        '
        'Panel2404
        '
        Me.Panel2404.BackColor = System.Drawing.Color.White
        Me.Panel2404.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2404.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2404.Location = New System.Drawing.Point(224, 168)
        Me.Panel2404.Name = "Panel2404"
        Me.Panel2404.Size = New System.Drawing.Size(15, 15)
        Me.Panel2404.TabIndex = 742
        '
        'Panel2405
        '
        Me.Panel2405.BackColor = System.Drawing.Color.White
        Me.Panel2405.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2405.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2405.Location = New System.Drawing.Point(210, 168)
        Me.Panel2405.Name = "Panel2405"
        Me.Panel2405.Size = New System.Drawing.Size(15, 15)
        Me.Panel2405.TabIndex = 741
        '
        'Panel2406
        '
        Me.Panel2406.BackColor = System.Drawing.Color.White
        Me.Panel2406.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2406.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2406.Location = New System.Drawing.Point(196, 168)
        Me.Panel2406.Name = "Panel2406"
        Me.Panel2406.Size = New System.Drawing.Size(15, 15)
        Me.Panel2406.TabIndex = 740
        '
        'Panel2407
        '
        Me.Panel2407.BackColor = System.Drawing.Color.White
        Me.Panel2407.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2407.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2407.Location = New System.Drawing.Point(182, 168)
        Me.Panel2407.Name = "Panel2407"
        Me.Panel2407.Size = New System.Drawing.Size(15, 15)
        Me.Panel2407.TabIndex = 739
        '
        'Panel2408
        '
        Me.Panel2408.BackColor = System.Drawing.Color.White
        Me.Panel2408.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2408.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2408.Location = New System.Drawing.Point(168, 168)
        Me.Panel2408.Name = "Panel2408"
        Me.Panel2408.Size = New System.Drawing.Size(15, 15)
        Me.Panel2408.TabIndex = 738
        '
        'Panel2409
        '
        Me.Panel2409.BackColor = System.Drawing.Color.White
        Me.Panel2409.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2409.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2409.Location = New System.Drawing.Point(154, 168)
        Me.Panel2409.Name = "Panel2409"
        Me.Panel2409.Size = New System.Drawing.Size(15, 15)
        Me.Panel2409.TabIndex = 737
        '
        'Panel2410
        '
        Me.Panel2410.BackColor = System.Drawing.Color.White
        Me.Panel2410.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2410.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2410.Location = New System.Drawing.Point(140, 168)
        Me.Panel2410.Name = "Panel2410"
        Me.Panel2410.Size = New System.Drawing.Size(15, 15)
        Me.Panel2410.TabIndex = 736
        '
        'Panel2411
        '
        Me.Panel2411.BackColor = System.Drawing.Color.White
        Me.Panel2411.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2411.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2411.Location = New System.Drawing.Point(126, 168)
        Me.Panel2411.Name = "Panel2411"
        Me.Panel2411.Size = New System.Drawing.Size(15, 15)
        Me.Panel2411.TabIndex = 735
        '
        'Panel2412
        '
        Me.Panel2412.BackColor = System.Drawing.Color.White
        Me.Panel2412.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2412.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2412.Location = New System.Drawing.Point(112, 168)
        Me.Panel2412.Name = "Panel2412"
        Me.Panel2412.Size = New System.Drawing.Size(15, 15)
        Me.Panel2412.TabIndex = 734
        '
        'Panel2413
        '
        Me.Panel2413.BackColor = System.Drawing.Color.White
        Me.Panel2413.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2413.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2413.Location = New System.Drawing.Point(98, 168)
        Me.Panel2413.Name = "Panel2413"
        Me.Panel2413.Size = New System.Drawing.Size(15, 15)
        Me.Panel2413.TabIndex = 733
        '
        'Panel2414
        '
        Me.Panel2414.BackColor = System.Drawing.Color.White
        Me.Panel2414.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2414.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2414.Location = New System.Drawing.Point(84, 168)
        Me.Panel2414.Name = "Panel2414"
        Me.Panel2414.Size = New System.Drawing.Size(15, 15)
        Me.Panel2414.TabIndex = 732
        '
        'Panel2415
        '
        Me.Panel2415.BackColor = System.Drawing.Color.White
        Me.Panel2415.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2415.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2415.Location = New System.Drawing.Point(70, 168)
        Me.Panel2415.Name = "Panel2415"
        Me.Panel2415.Size = New System.Drawing.Size(15, 15)
        Me.Panel2415.TabIndex = 731
        '
        'Panel2416
        '
        Me.Panel2416.BackColor = System.Drawing.Color.White
        Me.Panel2416.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2416.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2416.Location = New System.Drawing.Point(56, 168)
        Me.Panel2416.Name = "Panel2416"
        Me.Panel2416.Size = New System.Drawing.Size(15, 15)
        Me.Panel2416.TabIndex = 730
        '
        'Panel2417
        '
        Me.Panel2417.BackColor = System.Drawing.Color.White
        Me.Panel2417.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2417.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2417.Location = New System.Drawing.Point(42, 168)
        Me.Panel2417.Name = "Panel2417"
        Me.Panel2417.Size = New System.Drawing.Size(15, 15)
        Me.Panel2417.TabIndex = 729
        '
        'Panel2418
        '
        Me.Panel2418.BackColor = System.Drawing.Color.White
        Me.Panel2418.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2418.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2418.Location = New System.Drawing.Point(28, 168)
        Me.Panel2418.Name = "Panel2418"
        Me.Panel2418.Size = New System.Drawing.Size(15, 15)
        Me.Panel2418.TabIndex = 728
        '
        'Panel2419
        '
        Me.Panel2419.BackColor = System.Drawing.Color.White
        Me.Panel2419.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2419.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2419.Location = New System.Drawing.Point(14, 168)
        Me.Panel2419.Name = "Panel2419"
        Me.Panel2419.Size = New System.Drawing.Size(15, 15)
        Me.Panel2419.TabIndex = 727
        '
        'Panel2420
        '
        Me.Panel2420.BackColor = System.Drawing.Color.White
        Me.Panel2420.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2420.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2420.Location = New System.Drawing.Point(0, 168)
        Me.Panel2420.Name = "Panel2420"
        Me.Panel2420.Size = New System.Drawing.Size(15, 15)
        Me.Panel2420.TabIndex = 726
        '
        'Panel2421
        '
        Me.Panel2421.BackColor = System.Drawing.Color.White
        Me.Panel2421.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2421.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2421.Location = New System.Drawing.Point(546, 154)
        Me.Panel2421.Name = "Panel2421"
        Me.Panel2421.Size = New System.Drawing.Size(15, 15)
        Me.Panel2421.TabIndex = 725
        '
        'Panel2422
        '
        Me.Panel2422.BackColor = System.Drawing.Color.White
        Me.Panel2422.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2422.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2422.Location = New System.Drawing.Point(532, 154)
        Me.Panel2422.Name = "Panel2422"
        Me.Panel2422.Size = New System.Drawing.Size(15, 15)
        Me.Panel2422.TabIndex = 724
        '
        'Panel2423
        '
        Me.Panel2423.BackColor = System.Drawing.Color.White
        Me.Panel2423.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2423.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2423.Location = New System.Drawing.Point(518, 154)
        Me.Panel2423.Name = "Panel2423"
        Me.Panel2423.Size = New System.Drawing.Size(15, 15)
        Me.Panel2423.TabIndex = 723
        '
        'Panel2424
        '
        Me.Panel2424.BackColor = System.Drawing.Color.White
        Me.Panel2424.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2424.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2424.Location = New System.Drawing.Point(504, 154)
        Me.Panel2424.Name = "Panel2424"
        Me.Panel2424.Size = New System.Drawing.Size(15, 15)
        Me.Panel2424.TabIndex = 722
        '
        'Panel2425
        '
        Me.Panel2425.BackColor = System.Drawing.Color.White
        Me.Panel2425.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2425.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2425.Location = New System.Drawing.Point(490, 154)
        Me.Panel2425.Name = "Panel2425"
        Me.Panel2425.Size = New System.Drawing.Size(15, 15)
        Me.Panel2425.TabIndex = 721
        '
        'Panel2426
        '
        Me.Panel2426.BackColor = System.Drawing.Color.White
        Me.Panel2426.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2426.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2426.Location = New System.Drawing.Point(476, 154)
        Me.Panel2426.Name = "Panel2426"
        Me.Panel2426.Size = New System.Drawing.Size(15, 15)
        Me.Panel2426.TabIndex = 720
        '
        'Panel2427
        '
        Me.Panel2427.BackColor = System.Drawing.Color.White
        Me.Panel2427.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2427.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2427.Location = New System.Drawing.Point(462, 154)
        Me.Panel2427.Name = "Panel2427"
        Me.Panel2427.Size = New System.Drawing.Size(15, 15)
        Me.Panel2427.TabIndex = 719
        '
        'Panel2428
        '
        Me.Panel2428.BackColor = System.Drawing.Color.White
        Me.Panel2428.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2428.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2428.Location = New System.Drawing.Point(448, 154)
        Me.Panel2428.Name = "Panel2428"
        Me.Panel2428.Size = New System.Drawing.Size(15, 15)
        Me.Panel2428.TabIndex = 718
        '
        'Panel2429
        '
        Me.Panel2429.BackColor = System.Drawing.Color.White
        Me.Panel2429.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2429.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2429.Location = New System.Drawing.Point(434, 154)
        Me.Panel2429.Name = "Panel2429"
        Me.Panel2429.Size = New System.Drawing.Size(15, 15)
        Me.Panel2429.TabIndex = 717
        '
        'Panel2430
        '
        Me.Panel2430.BackColor = System.Drawing.Color.White
        Me.Panel2430.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2430.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2430.Location = New System.Drawing.Point(420, 154)
        Me.Panel2430.Name = "Panel2430"
        Me.Panel2430.Size = New System.Drawing.Size(15, 15)
        Me.Panel2430.TabIndex = 716
        '
        'Panel2431
        '
        Me.Panel2431.BackColor = System.Drawing.Color.White
        Me.Panel2431.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2431.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2431.Location = New System.Drawing.Point(406, 154)
        Me.Panel2431.Name = "Panel2431"
        Me.Panel2431.Size = New System.Drawing.Size(15, 15)
        Me.Panel2431.TabIndex = 715
        '
        'Panel2432
        '
        Me.Panel2432.BackColor = System.Drawing.Color.White
        Me.Panel2432.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2432.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2432.Location = New System.Drawing.Point(392, 154)
        Me.Panel2432.Name = "Panel2432"
        Me.Panel2432.Size = New System.Drawing.Size(15, 15)
        Me.Panel2432.TabIndex = 714
        '
        'Panel2433
        '
        Me.Panel2433.BackColor = System.Drawing.Color.White
        Me.Panel2433.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2433.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2433.Location = New System.Drawing.Point(378, 154)
        Me.Panel2433.Name = "Panel2433"
        Me.Panel2433.Size = New System.Drawing.Size(15, 15)
        Me.Panel2433.TabIndex = 713
        '
        'Panel2434
        '
        Me.Panel2434.BackColor = System.Drawing.Color.White
        Me.Panel2434.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2434.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2434.Location = New System.Drawing.Point(364, 154)
        Me.Panel2434.Name = "Panel2434"
        Me.Panel2434.Size = New System.Drawing.Size(15, 15)
        Me.Panel2434.TabIndex = 712
        '
        'Panel2435
        '
        Me.Panel2435.BackColor = System.Drawing.Color.White
        Me.Panel2435.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2435.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2435.Location = New System.Drawing.Point(350, 154)
        Me.Panel2435.Name = "Panel2435"
        Me.Panel2435.Size = New System.Drawing.Size(15, 15)
        Me.Panel2435.TabIndex = 711
        '
        'Panel2436
        '
        Me.Panel2436.BackColor = System.Drawing.Color.White
        Me.Panel2436.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2436.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2436.Location = New System.Drawing.Point(336, 154)
        Me.Panel2436.Name = "Panel2436"
        Me.Panel2436.Size = New System.Drawing.Size(15, 15)
        Me.Panel2436.TabIndex = 710
        '
        'Panel2437
        '
        Me.Panel2437.BackColor = System.Drawing.Color.White
        Me.Panel2437.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2437.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2437.Location = New System.Drawing.Point(322, 154)
        Me.Panel2437.Name = "Panel2437"
        Me.Panel2437.Size = New System.Drawing.Size(15, 15)
        Me.Panel2437.TabIndex = 709
        '
        'Panel2438
        '
        Me.Panel2438.BackColor = System.Drawing.Color.White
        Me.Panel2438.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2438.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2438.Location = New System.Drawing.Point(308, 154)
        Me.Panel2438.Name = "Panel2438"
        Me.Panel2438.Size = New System.Drawing.Size(15, 15)
        Me.Panel2438.TabIndex = 708
        '
        'Panel2439
        '
        Me.Panel2439.BackColor = System.Drawing.Color.White
        Me.Panel2439.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2439.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2439.Location = New System.Drawing.Point(294, 154)
        Me.Panel2439.Name = "Panel2439"
        Me.Panel2439.Size = New System.Drawing.Size(15, 15)
        Me.Panel2439.TabIndex = 707
        '
        'Panel2440
        '
        Me.Panel2440.BackColor = System.Drawing.Color.White
        Me.Panel2440.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2440.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2440.Location = New System.Drawing.Point(280, 154)
        Me.Panel2440.Name = "Panel2440"
        Me.Panel2440.Size = New System.Drawing.Size(15, 15)
        Me.Panel2440.TabIndex = 706
        '
        'Panel2441
        '
        Me.Panel2441.BackColor = System.Drawing.Color.White
        Me.Panel2441.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2441.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2441.Location = New System.Drawing.Point(266, 154)
        Me.Panel2441.Name = "Panel2441"
        Me.Panel2441.Size = New System.Drawing.Size(15, 15)
        Me.Panel2441.TabIndex = 705
        '
        'Panel2442
        '
        Me.Panel2442.BackColor = System.Drawing.Color.White
        Me.Panel2442.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2442.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2442.Location = New System.Drawing.Point(252, 154)
        Me.Panel2442.Name = "Panel2442"
        Me.Panel2442.Size = New System.Drawing.Size(15, 15)
        Me.Panel2442.TabIndex = 704
        '
        'Panel2443
        '
        Me.Panel2443.BackColor = System.Drawing.Color.White
        Me.Panel2443.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2443.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2443.Location = New System.Drawing.Point(238, 154)
        Me.Panel2443.Name = "Panel2443"
        Me.Panel2443.Size = New System.Drawing.Size(15, 15)
        Me.Panel2443.TabIndex = 703
        '
        'Panel2444
        '
        Me.Panel2444.BackColor = System.Drawing.Color.White
        Me.Panel2444.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2444.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2444.Location = New System.Drawing.Point(224, 154)
        Me.Panel2444.Name = "Panel2444"
        Me.Panel2444.Size = New System.Drawing.Size(15, 15)
        Me.Panel2444.TabIndex = 702
        '
        'Panel2445
        '
        Me.Panel2445.BackColor = System.Drawing.Color.White
        Me.Panel2445.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2445.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2445.Location = New System.Drawing.Point(210, 154)
        Me.Panel2445.Name = "Panel2445"
        Me.Panel2445.Size = New System.Drawing.Size(15, 15)
        Me.Panel2445.TabIndex = 701
        '
        'Panel2446
        '
        Me.Panel2446.BackColor = System.Drawing.Color.White
        Me.Panel2446.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2446.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2446.Location = New System.Drawing.Point(196, 154)
        Me.Panel2446.Name = "Panel2446"
        Me.Panel2446.Size = New System.Drawing.Size(15, 15)
        Me.Panel2446.TabIndex = 700
        '
        'Panel2447
        '
        Me.Panel2447.BackColor = System.Drawing.Color.White
        Me.Panel2447.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2447.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2447.Location = New System.Drawing.Point(182, 154)
        Me.Panel2447.Name = "Panel2447"
        Me.Panel2447.Size = New System.Drawing.Size(15, 15)
        Me.Panel2447.TabIndex = 699
        '
        'Panel2448
        '
        Me.Panel2448.BackColor = System.Drawing.Color.White
        Me.Panel2448.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2448.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2448.Location = New System.Drawing.Point(168, 154)
        Me.Panel2448.Name = "Panel2448"
        Me.Panel2448.Size = New System.Drawing.Size(15, 15)
        Me.Panel2448.TabIndex = 698
        '
        'Panel2449
        '
        Me.Panel2449.BackColor = System.Drawing.Color.White
        Me.Panel2449.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2449.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2449.Location = New System.Drawing.Point(154, 154)
        Me.Panel2449.Name = "Panel2449"
        Me.Panel2449.Size = New System.Drawing.Size(15, 15)
        Me.Panel2449.TabIndex = 697
        '
        'Panel2450
        '
        Me.Panel2450.BackColor = System.Drawing.Color.White
        Me.Panel2450.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2450.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2450.Location = New System.Drawing.Point(140, 154)
        Me.Panel2450.Name = "Panel2450"
        Me.Panel2450.Size = New System.Drawing.Size(15, 15)
        Me.Panel2450.TabIndex = 696
        '
        'Panel2451
        '
        Me.Panel2451.BackColor = System.Drawing.Color.White
        Me.Panel2451.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2451.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2451.Location = New System.Drawing.Point(126, 154)
        Me.Panel2451.Name = "Panel2451"
        Me.Panel2451.Size = New System.Drawing.Size(15, 15)
        Me.Panel2451.TabIndex = 695
        '
        'Panel2452
        '
        Me.Panel2452.BackColor = System.Drawing.Color.White
        Me.Panel2452.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2452.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2452.Location = New System.Drawing.Point(112, 154)
        Me.Panel2452.Name = "Panel2452"
        Me.Panel2452.Size = New System.Drawing.Size(15, 15)
        Me.Panel2452.TabIndex = 694
        '
        'Panel2453
        '
        Me.Panel2453.BackColor = System.Drawing.Color.White
        Me.Panel2453.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2453.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2453.Location = New System.Drawing.Point(98, 154)
        Me.Panel2453.Name = "Panel2453"
        Me.Panel2453.Size = New System.Drawing.Size(15, 15)
        Me.Panel2453.TabIndex = 693
        '
        'Panel2454
        '
        Me.Panel2454.BackColor = System.Drawing.Color.White
        Me.Panel2454.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2454.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2454.Location = New System.Drawing.Point(84, 154)
        Me.Panel2454.Name = "Panel2454"
        Me.Panel2454.Size = New System.Drawing.Size(15, 15)
        Me.Panel2454.TabIndex = 692
        '
        'Panel2455
        '
        Me.Panel2455.BackColor = System.Drawing.Color.White
        Me.Panel2455.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2455.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2455.Location = New System.Drawing.Point(70, 154)
        Me.Panel2455.Name = "Panel2455"
        Me.Panel2455.Size = New System.Drawing.Size(15, 15)
        Me.Panel2455.TabIndex = 691
        '
        'Panel2456
        '
        Me.Panel2456.BackColor = System.Drawing.Color.White
        Me.Panel2456.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2456.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2456.Location = New System.Drawing.Point(56, 154)
        Me.Panel2456.Name = "Panel2456"
        Me.Panel2456.Size = New System.Drawing.Size(15, 15)
        Me.Panel2456.TabIndex = 690
        '
        'Panel2457
        '
        Me.Panel2457.BackColor = System.Drawing.Color.White
        Me.Panel2457.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2457.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2457.Location = New System.Drawing.Point(42, 154)
        Me.Panel2457.Name = "Panel2457"
        Me.Panel2457.Size = New System.Drawing.Size(15, 15)
        Me.Panel2457.TabIndex = 689
        '
        'Panel2458
        '
        Me.Panel2458.BackColor = System.Drawing.Color.White
        Me.Panel2458.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2458.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2458.Location = New System.Drawing.Point(28, 154)
        Me.Panel2458.Name = "Panel2458"
        Me.Panel2458.Size = New System.Drawing.Size(15, 15)
        Me.Panel2458.TabIndex = 688
        '
        'Panel2459
        '
        Me.Panel2459.BackColor = System.Drawing.Color.White
        Me.Panel2459.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2459.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2459.Location = New System.Drawing.Point(14, 154)
        Me.Panel2459.Name = "Panel2459"
        Me.Panel2459.Size = New System.Drawing.Size(15, 15)
        Me.Panel2459.TabIndex = 687
        '
        'Panel2460
        '
        Me.Panel2460.BackColor = System.Drawing.Color.White
        Me.Panel2460.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2460.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2460.Location = New System.Drawing.Point(0, 154)
        Me.Panel2460.Name = "Panel2460"
        Me.Panel2460.Size = New System.Drawing.Size(15, 15)
        Me.Panel2460.TabIndex = 686
        '
        'Panel2461
        '
        Me.Panel2461.BackColor = System.Drawing.Color.White
        Me.Panel2461.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2461.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2461.Location = New System.Drawing.Point(546, 140)
        Me.Panel2461.Name = "Panel2461"
        Me.Panel2461.Size = New System.Drawing.Size(15, 15)
        Me.Panel2461.TabIndex = 685
        '
        'Panel2462
        '
        Me.Panel2462.BackColor = System.Drawing.Color.White
        Me.Panel2462.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2462.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2462.Location = New System.Drawing.Point(532, 140)
        Me.Panel2462.Name = "Panel2462"
        Me.Panel2462.Size = New System.Drawing.Size(15, 15)
        Me.Panel2462.TabIndex = 684
        '
        'Panel2463
        '
        Me.Panel2463.BackColor = System.Drawing.Color.White
        Me.Panel2463.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2463.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2463.Location = New System.Drawing.Point(518, 140)
        Me.Panel2463.Name = "Panel2463"
        Me.Panel2463.Size = New System.Drawing.Size(15, 15)
        Me.Panel2463.TabIndex = 683
        '
        'Panel2464
        '
        Me.Panel2464.BackColor = System.Drawing.Color.White
        Me.Panel2464.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2464.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2464.Location = New System.Drawing.Point(504, 140)
        Me.Panel2464.Name = "Panel2464"
        Me.Panel2464.Size = New System.Drawing.Size(15, 15)
        Me.Panel2464.TabIndex = 682
        '
        'Panel2465
        '
        Me.Panel2465.BackColor = System.Drawing.Color.White
        Me.Panel2465.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2465.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2465.Location = New System.Drawing.Point(490, 140)
        Me.Panel2465.Name = "Panel2465"
        Me.Panel2465.Size = New System.Drawing.Size(15, 15)
        Me.Panel2465.TabIndex = 681
        '
        'Panel2466
        '
        Me.Panel2466.BackColor = System.Drawing.Color.White
        Me.Panel2466.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2466.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2466.Location = New System.Drawing.Point(476, 140)
        Me.Panel2466.Name = "Panel2466"
        Me.Panel2466.Size = New System.Drawing.Size(15, 15)
        Me.Panel2466.TabIndex = 680
        '
        'Panel2467
        '
        Me.Panel2467.BackColor = System.Drawing.Color.White
        Me.Panel2467.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2467.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2467.Location = New System.Drawing.Point(462, 140)
        Me.Panel2467.Name = "Panel2467"
        Me.Panel2467.Size = New System.Drawing.Size(15, 15)
        Me.Panel2467.TabIndex = 679
        '
        'Panel2468
        '
        Me.Panel2468.BackColor = System.Drawing.Color.White
        Me.Panel2468.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2468.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2468.Location = New System.Drawing.Point(448, 140)
        Me.Panel2468.Name = "Panel2468"
        Me.Panel2468.Size = New System.Drawing.Size(15, 15)
        Me.Panel2468.TabIndex = 678
        '
        'Panel2469
        '
        Me.Panel2469.BackColor = System.Drawing.Color.White
        Me.Panel2469.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2469.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2469.Location = New System.Drawing.Point(434, 140)
        Me.Panel2469.Name = "Panel2469"
        Me.Panel2469.Size = New System.Drawing.Size(15, 15)
        Me.Panel2469.TabIndex = 677
        '
        'Panel2470
        '
        Me.Panel2470.BackColor = System.Drawing.Color.White
        Me.Panel2470.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2470.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2470.Location = New System.Drawing.Point(420, 140)
        Me.Panel2470.Name = "Panel2470"
        Me.Panel2470.Size = New System.Drawing.Size(15, 15)
        Me.Panel2470.TabIndex = 676
        '
        'Panel2471
        '
        Me.Panel2471.BackColor = System.Drawing.Color.White
        Me.Panel2471.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2471.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2471.Location = New System.Drawing.Point(406, 140)
        Me.Panel2471.Name = "Panel2471"
        Me.Panel2471.Size = New System.Drawing.Size(15, 15)
        Me.Panel2471.TabIndex = 675
        '
        'Panel2472
        '
        Me.Panel2472.BackColor = System.Drawing.Color.White
        Me.Panel2472.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2472.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2472.Location = New System.Drawing.Point(392, 140)
        Me.Panel2472.Name = "Panel2472"
        Me.Panel2472.Size = New System.Drawing.Size(15, 15)
        Me.Panel2472.TabIndex = 674
        '
        'Panel2473
        '
        Me.Panel2473.BackColor = System.Drawing.Color.White
        Me.Panel2473.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2473.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2473.Location = New System.Drawing.Point(378, 140)
        Me.Panel2473.Name = "Panel2473"
        Me.Panel2473.Size = New System.Drawing.Size(15, 15)
        Me.Panel2473.TabIndex = 673
        '
        'Panel2474
        '
        Me.Panel2474.BackColor = System.Drawing.Color.White
        Me.Panel2474.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2474.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2474.Location = New System.Drawing.Point(364, 140)
        Me.Panel2474.Name = "Panel2474"
        Me.Panel2474.Size = New System.Drawing.Size(15, 15)
        Me.Panel2474.TabIndex = 672
        '
        'Panel2475
        '
        Me.Panel2475.BackColor = System.Drawing.Color.White
        Me.Panel2475.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2475.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2475.Location = New System.Drawing.Point(350, 140)
        Me.Panel2475.Name = "Panel2475"
        Me.Panel2475.Size = New System.Drawing.Size(15, 15)
        Me.Panel2475.TabIndex = 671
        '
        'Panel2476
        '
        Me.Panel2476.BackColor = System.Drawing.Color.White
        Me.Panel2476.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2476.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2476.Location = New System.Drawing.Point(336, 140)
        Me.Panel2476.Name = "Panel2476"
        Me.Panel2476.Size = New System.Drawing.Size(15, 15)
        Me.Panel2476.TabIndex = 670
        '
        'Panel2477
        '
        Me.Panel2477.BackColor = System.Drawing.Color.White
        Me.Panel2477.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2477.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2477.Location = New System.Drawing.Point(322, 140)
        Me.Panel2477.Name = "Panel2477"
        Me.Panel2477.Size = New System.Drawing.Size(15, 15)
        Me.Panel2477.TabIndex = 669
        '
        'Panel2478
        '
        Me.Panel2478.BackColor = System.Drawing.Color.White
        Me.Panel2478.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2478.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2478.Location = New System.Drawing.Point(308, 140)
        Me.Panel2478.Name = "Panel2478"
        Me.Panel2478.Size = New System.Drawing.Size(15, 15)
        Me.Panel2478.TabIndex = 668
        '
        'Panel2479
        '
        Me.Panel2479.BackColor = System.Drawing.Color.White
        Me.Panel2479.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2479.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2479.Location = New System.Drawing.Point(294, 140)
        Me.Panel2479.Name = "Panel2479"
        Me.Panel2479.Size = New System.Drawing.Size(15, 15)
        Me.Panel2479.TabIndex = 667
        '
        'Panel2480
        '
        Me.Panel2480.BackColor = System.Drawing.Color.White
        Me.Panel2480.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2480.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2480.Location = New System.Drawing.Point(280, 140)
        Me.Panel2480.Name = "Panel2480"
        Me.Panel2480.Size = New System.Drawing.Size(15, 15)
        Me.Panel2480.TabIndex = 666
        '
        'Panel2481
        '
        Me.Panel2481.BackColor = System.Drawing.Color.White
        Me.Panel2481.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2481.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2481.Location = New System.Drawing.Point(266, 140)
        Me.Panel2481.Name = "Panel2481"
        Me.Panel2481.Size = New System.Drawing.Size(15, 15)
        Me.Panel2481.TabIndex = 665
        '
        'Panel2482
        '
        Me.Panel2482.BackColor = System.Drawing.Color.White
        Me.Panel2482.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2482.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2482.Location = New System.Drawing.Point(252, 140)
        Me.Panel2482.Name = "Panel2482"
        Me.Panel2482.Size = New System.Drawing.Size(15, 15)
        Me.Panel2482.TabIndex = 664
        '
        'Panel2483
        '
        Me.Panel2483.BackColor = System.Drawing.Color.White
        Me.Panel2483.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2483.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2483.Location = New System.Drawing.Point(238, 140)
        Me.Panel2483.Name = "Panel2483"
        Me.Panel2483.Size = New System.Drawing.Size(15, 15)
        Me.Panel2483.TabIndex = 663
        '
        'Panel2484
        '
        Me.Panel2484.BackColor = System.Drawing.Color.White
        Me.Panel2484.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2484.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2484.Location = New System.Drawing.Point(224, 140)
        Me.Panel2484.Name = "Panel2484"
        Me.Panel2484.Size = New System.Drawing.Size(15, 15)
        Me.Panel2484.TabIndex = 662
        '
        'Panel2485
        '
        Me.Panel2485.BackColor = System.Drawing.Color.White
        Me.Panel2485.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2485.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2485.Location = New System.Drawing.Point(210, 140)
        Me.Panel2485.Name = "Panel2485"
        Me.Panel2485.Size = New System.Drawing.Size(15, 15)
        Me.Panel2485.TabIndex = 661
        '
        'Panel2486
        '
        Me.Panel2486.BackColor = System.Drawing.Color.White
        Me.Panel2486.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2486.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2486.Location = New System.Drawing.Point(196, 140)
        Me.Panel2486.Name = "Panel2486"
        Me.Panel2486.Size = New System.Drawing.Size(15, 15)
        Me.Panel2486.TabIndex = 660
        '
        'Panel2487
        '
        Me.Panel2487.BackColor = System.Drawing.Color.White
        Me.Panel2487.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2487.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2487.Location = New System.Drawing.Point(182, 140)
        Me.Panel2487.Name = "Panel2487"
        Me.Panel2487.Size = New System.Drawing.Size(15, 15)
        Me.Panel2487.TabIndex = 659
        '
        'Panel2488
        '
        Me.Panel2488.BackColor = System.Drawing.Color.White
        Me.Panel2488.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2488.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2488.Location = New System.Drawing.Point(168, 140)
        Me.Panel2488.Name = "Panel2488"
        Me.Panel2488.Size = New System.Drawing.Size(15, 15)
        Me.Panel2488.TabIndex = 658
        '
        'Panel2489
        '
        Me.Panel2489.BackColor = System.Drawing.Color.White
        Me.Panel2489.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2489.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2489.Location = New System.Drawing.Point(154, 140)
        Me.Panel2489.Name = "Panel2489"
        Me.Panel2489.Size = New System.Drawing.Size(15, 15)
        Me.Panel2489.TabIndex = 657
        '
        'Panel2490
        '
        Me.Panel2490.BackColor = System.Drawing.Color.White
        Me.Panel2490.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2490.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2490.Location = New System.Drawing.Point(140, 140)
        Me.Panel2490.Name = "Panel2490"
        Me.Panel2490.Size = New System.Drawing.Size(15, 15)
        Me.Panel2490.TabIndex = 656
        '
        'Panel2491
        '
        Me.Panel2491.BackColor = System.Drawing.Color.White
        Me.Panel2491.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2491.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2491.Location = New System.Drawing.Point(126, 140)
        Me.Panel2491.Name = "Panel2491"
        Me.Panel2491.Size = New System.Drawing.Size(15, 15)
        Me.Panel2491.TabIndex = 655
        '
        'Panel2492
        '
        Me.Panel2492.BackColor = System.Drawing.Color.White
        Me.Panel2492.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2492.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2492.Location = New System.Drawing.Point(112, 140)
        Me.Panel2492.Name = "Panel2492"
        Me.Panel2492.Size = New System.Drawing.Size(15, 15)
        Me.Panel2492.TabIndex = 654
        '
        'Panel2493
        '
        Me.Panel2493.BackColor = System.Drawing.Color.White
        Me.Panel2493.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2493.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2493.Location = New System.Drawing.Point(98, 140)
        Me.Panel2493.Name = "Panel2493"
        Me.Panel2493.Size = New System.Drawing.Size(15, 15)
        Me.Panel2493.TabIndex = 653
        '
        'Panel2494
        '
        Me.Panel2494.BackColor = System.Drawing.Color.White
        Me.Panel2494.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2494.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2494.Location = New System.Drawing.Point(84, 140)
        Me.Panel2494.Name = "Panel2494"
        Me.Panel2494.Size = New System.Drawing.Size(15, 15)
        Me.Panel2494.TabIndex = 652
        '
        'Panel2495
        '
        Me.Panel2495.BackColor = System.Drawing.Color.White
        Me.Panel2495.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2495.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2495.Location = New System.Drawing.Point(70, 140)
        Me.Panel2495.Name = "Panel2495"
        Me.Panel2495.Size = New System.Drawing.Size(15, 15)
        Me.Panel2495.TabIndex = 651
        '
        'Panel2496
        '
        Me.Panel2496.BackColor = System.Drawing.Color.White
        Me.Panel2496.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2496.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2496.Location = New System.Drawing.Point(56, 140)
        Me.Panel2496.Name = "Panel2496"
        Me.Panel2496.Size = New System.Drawing.Size(15, 15)
        Me.Panel2496.TabIndex = 650
        '
        'Panel2497
        '
        Me.Panel2497.BackColor = System.Drawing.Color.White
        Me.Panel2497.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2497.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2497.Location = New System.Drawing.Point(42, 140)
        Me.Panel2497.Name = "Panel2497"
        Me.Panel2497.Size = New System.Drawing.Size(15, 15)
        Me.Panel2497.TabIndex = 649
        '
        'Panel2498
        '
        Me.Panel2498.BackColor = System.Drawing.Color.White
        Me.Panel2498.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2498.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2498.Location = New System.Drawing.Point(28, 140)
        Me.Panel2498.Name = "Panel2498"
        Me.Panel2498.Size = New System.Drawing.Size(15, 15)
        Me.Panel2498.TabIndex = 648
        '
        'Panel2499
        '
        Me.Panel2499.BackColor = System.Drawing.Color.White
        Me.Panel2499.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2499.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2499.Location = New System.Drawing.Point(14, 140)
        Me.Panel2499.Name = "Panel2499"
        Me.Panel2499.Size = New System.Drawing.Size(15, 15)
        Me.Panel2499.TabIndex = 647
        '
        'Panel2500
        '
        Me.Panel2500.BackColor = System.Drawing.Color.White
        Me.Panel2500.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2500.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2500.Location = New System.Drawing.Point(0, 140)
        Me.Panel2500.Name = "Panel2500"
        Me.Panel2500.Size = New System.Drawing.Size(15, 15)
        Me.Panel2500.TabIndex = 646
        '
        'Panel2501
        '
        Me.Panel2501.BackColor = System.Drawing.Color.White
        Me.Panel2501.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2501.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2501.Location = New System.Drawing.Point(546, 126)
        Me.Panel2501.Name = "Panel2501"
        Me.Panel2501.Size = New System.Drawing.Size(15, 15)
        Me.Panel2501.TabIndex = 645
        '
        'Panel2502
        '
        Me.Panel2502.BackColor = System.Drawing.Color.White
        Me.Panel2502.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2502.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2502.Location = New System.Drawing.Point(532, 126)
        Me.Panel2502.Name = "Panel2502"
        Me.Panel2502.Size = New System.Drawing.Size(15, 15)
        Me.Panel2502.TabIndex = 644
        '
        'Panel2503
        '
        Me.Panel2503.BackColor = System.Drawing.Color.White
        Me.Panel2503.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2503.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2503.Location = New System.Drawing.Point(518, 126)
        Me.Panel2503.Name = "Panel2503"
        Me.Panel2503.Size = New System.Drawing.Size(15, 15)
        Me.Panel2503.TabIndex = 643
        '
        'Panel2504
        '
        Me.Panel2504.BackColor = System.Drawing.Color.White
        Me.Panel2504.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2504.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2504.Location = New System.Drawing.Point(504, 126)
        Me.Panel2504.Name = "Panel2504"
        Me.Panel2504.Size = New System.Drawing.Size(15, 15)
        Me.Panel2504.TabIndex = 642
        '
        'Panel2505
        '
        Me.Panel2505.BackColor = System.Drawing.Color.White
        Me.Panel2505.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2505.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2505.Location = New System.Drawing.Point(490, 126)
        Me.Panel2505.Name = "Panel2505"
        Me.Panel2505.Size = New System.Drawing.Size(15, 15)
        Me.Panel2505.TabIndex = 641
        '
        'Panel2506
        '
        Me.Panel2506.BackColor = System.Drawing.Color.White
        Me.Panel2506.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2506.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2506.Location = New System.Drawing.Point(476, 126)
        Me.Panel2506.Name = "Panel2506"
        Me.Panel2506.Size = New System.Drawing.Size(15, 15)
        Me.Panel2506.TabIndex = 640
        '
        'Panel2507
        '
        Me.Panel2507.BackColor = System.Drawing.Color.White
        Me.Panel2507.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2507.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2507.Location = New System.Drawing.Point(462, 126)
        Me.Panel2507.Name = "Panel2507"
        Me.Panel2507.Size = New System.Drawing.Size(15, 15)
        Me.Panel2507.TabIndex = 639
        '
        'Panel2508
        '
        Me.Panel2508.BackColor = System.Drawing.Color.White
        Me.Panel2508.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2508.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2508.Location = New System.Drawing.Point(448, 126)
        Me.Panel2508.Name = "Panel2508"
        Me.Panel2508.Size = New System.Drawing.Size(15, 15)
        Me.Panel2508.TabIndex = 638
        '
        'Panel2509
        '
        Me.Panel2509.BackColor = System.Drawing.Color.White
        Me.Panel2509.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2509.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2509.Location = New System.Drawing.Point(434, 126)
        Me.Panel2509.Name = "Panel2509"
        Me.Panel2509.Size = New System.Drawing.Size(15, 15)
        Me.Panel2509.TabIndex = 637
        '
        'Panel2510
        '
        Me.Panel2510.BackColor = System.Drawing.Color.White
        Me.Panel2510.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2510.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2510.Location = New System.Drawing.Point(420, 126)
        Me.Panel2510.Name = "Panel2510"
        Me.Panel2510.Size = New System.Drawing.Size(15, 15)
        Me.Panel2510.TabIndex = 636
        '
        'Panel2511
        '
        Me.Panel2511.BackColor = System.Drawing.Color.White
        Me.Panel2511.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2511.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2511.Location = New System.Drawing.Point(406, 126)
        Me.Panel2511.Name = "Panel2511"
        Me.Panel2511.Size = New System.Drawing.Size(15, 15)
        Me.Panel2511.TabIndex = 635
        '
        'Panel2512
        '
        Me.Panel2512.BackColor = System.Drawing.Color.White
        Me.Panel2512.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2512.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2512.Location = New System.Drawing.Point(392, 126)
        Me.Panel2512.Name = "Panel2512"

    End Sub

End Class
