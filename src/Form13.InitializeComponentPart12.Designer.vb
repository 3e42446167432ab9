Partial Class Form13
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart12()
        '
        'Panel2348
        '
        Me.Panel2348.Size = New System.Drawing.Size(15, 15)
        Me.Panel2348.TabIndex = 798
        '
        'Panel2349
        '
        Me.Panel2349.BackColor = System.Drawing.Color.White
        Me.Panel2349.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2349.Location = New System.Drawing.Point(434, 182)
        Me.Panel2349.Name = "Panel2349"
        Me.Panel2349.Size = New System.Drawing.Size(15, 15)
        Me.Panel2349.TabIndex = 797
        '
        'Panel2350
        '
        Me.Panel2350.BackColor = System.Drawing.Color.White
        Me.Panel2350.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2350.Location = New System.Drawing.Point(420, 182)
        Me.Panel2350.Name = "Panel2350"
        Me.Panel2350.Size = New System.Drawing.Size(15, 15)
        Me.Panel2350.TabIndex = 796
        '
        'Panel2351
        '
        Me.Panel2351.BackColor = System.Drawing.Color.White
        Me.Panel2351.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2351.Location = New System.Drawing.Point(406, 182)
        Me.Panel2351.Name = "Panel2351"
        Me.Panel2351.Size = New System.Drawing.Size(15, 15)
        Me.Panel2351.TabIndex = 795
        '
        'Panel2352
        '
        Me.Panel2352.BackColor = System.Drawing.Color.White
        Me.Panel2352.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2352.Location = New System.Drawing.Point(392, 182)
        Me.Panel2352.Name = "Panel2352"
        Me.Panel2352.Size = New System.Drawing.Size(15, 15)
        Me.Panel2352.TabIndex = 794
        '
        'Panel2353
        '
        Me.Panel2353.BackColor = System.Drawing.Color.White
        Me.Panel2353.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2353.Location = New System.Drawing.Point(378, 182)
        Me.Panel2353.Name = "Panel2353"
        Me.Panel2353.Size = New System.Drawing.Size(15, 15)
        Me.Panel2353.TabIndex = 793
        '
        'Panel2354
        '
        Me.Panel2354.BackColor = System.Drawing.Color.White
        Me.Panel2354.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2354.Location = New System.Drawing.Point(364, 182)
        Me.Panel2354.Name = "Panel2354"
        Me.Panel2354.Size = New System.Drawing.Size(15, 15)
        Me.Panel2354.TabIndex = 792
        '
        'Panel2355
        '
        Me.Panel2355.BackColor = System.Drawing.Color.White
        Me.Panel2355.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2355.Location = New System.Drawing.Point(350, 182)
        Me.Panel2355.Name = "Panel2355"
        Me.Panel2355.Size = New System.Drawing.Size(15, 15)
        Me.Panel2355.TabIndex = 791
        '
        'Panel2356
        '
        Me.Panel2356.BackColor = System.Drawing.Color.White
        Me.Panel2356.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2356.Location = New System.Drawing.Point(336, 182)
        Me.Panel2356.Name = "Panel2356"
        Me.Panel2356.Size = New System.Drawing.Size(15, 15)
        Me.Panel2356.TabIndex = 790
        '
        'Panel2357
        '
        Me.Panel2357.BackColor = System.Drawing.Color.White
        Me.Panel2357.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2357.Location = New System.Drawing.Point(322, 182)
        Me.Panel2357.Name = "Panel2357"
        Me.Panel2357.Size = New System.Drawing.Size(15, 15)
        Me.Panel2357.TabIndex = 789
        '
        'Panel2358
        '
        Me.Panel2358.BackColor = System.Drawing.Color.White
        Me.Panel2358.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2358.Location = New System.Drawing.Point(308, 182)
        Me.Panel2358.Name = "Panel2358"
        Me.Panel2358.Size = New System.Drawing.Size(15, 15)
        Me.Panel2358.TabIndex = 788
        '
        'Panel2359
        '
        Me.Panel2359.BackColor = System.Drawing.Color.White
        Me.Panel2359.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2359.Location = New System.Drawing.Point(294, 182)
        Me.Panel2359.Name = "Panel2359"
        Me.Panel2359.Size = New System.Drawing.Size(15, 15)
        Me.Panel2359.TabIndex = 787
        '
        'Panel2360
        '
        Me.Panel2360.BackColor = System.Drawing.Color.White
        Me.Panel2360.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2360.Location = New System.Drawing.Point(280, 182)
        Me.Panel2360.Name = "Panel2360"
        Me.Panel2360.Size = New System.Drawing.Size(15, 15)
        Me.Panel2360.TabIndex = 786
        '
        'Panel2361
        '
        Me.Panel2361.BackColor = System.Drawing.Color.White
        Me.Panel2361.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2361.Location = New System.Drawing.Point(266, 182)
        Me.Panel2361.Name = "Panel2361"
        Me.Panel2361.Size = New System.Drawing.Size(15, 15)
        Me.Panel2361.TabIndex = 785
        '
        'Panel2362
        '
        Me.Panel2362.BackColor = System.Drawing.Color.White
        Me.Panel2362.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2362.Location = New System.Drawing.Point(252, 182)
        Me.Panel2362.Name = "Panel2362"
        Me.Panel2362.Size = New System.Drawing.Size(15, 15)
        Me.Panel2362.TabIndex = 784
        '
        'Panel2363
        '
        Me.Panel2363.BackColor = System.Drawing.Color.White
        Me.Panel2363.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2363.Location = New System.Drawing.Point(238, 182)
        Me.Panel2363.Name = "Panel2363"
        Me.Panel2363.Size = New System.Drawing.Size(15, 15)
        Me.Panel2363.TabIndex = 783
        '
        'Panel2364
        '
        Me.Panel2364.BackColor = System.Drawing.Color.White
        Me.Panel2364.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2364.Location = New System.Drawing.Point(224, 182)
        Me.Panel2364.Name = "Panel2364"
        Me.Panel2364.Size = New System.Drawing.Size(15, 15)
        Me.Panel2364.TabIndex = 782
        '
        'Panel2365
        '
        Me.Panel2365.BackColor = System.Drawing.Color.White
        Me.Panel2365.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2365.Location = New System.Drawing.Point(210, 182)
        Me.Panel2365.Name = "Panel2365"
        Me.Panel2365.Size = New System.Drawing.Size(15, 15)
        Me.Panel2365.TabIndex = 781
        '
        'Panel2366
        '
        Me.Panel2366.BackColor = System.Drawing.Color.White
        Me.Panel2366.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2366.Location = New System.Drawing.Point(196, 182)
        Me.Panel2366.Name = "Panel2366"
        Me.Panel2366.Size = New System.Drawing.Size(15, 15)
        Me.Panel2366.TabIndex = 780
        '
        'Panel2367
        '
        Me.Panel2367.BackColor = System.Drawing.Color.White
        Me.Panel2367.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2367.Location = New System.Drawing.Point(182, 182)
        Me.Panel2367.Name = "Panel2367"
        Me.Panel2367.Size = New System.Drawing.Size(15, 15)
        Me.Panel2367.TabIndex = 779
        '
        'Panel2368
        '
        Me.Panel2368.BackColor = System.Drawing.Color.White
        Me.Panel2368.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2368.Location = New System.Drawing.Point(168, 182)
        Me.Panel2368.Name = "Panel2368"
        Me.Panel2368.Size = New System.Drawing.Size(15, 15)
        Me.Panel2368.TabIndex = 778
        '
        'Panel2369
        '
        Me.Panel2369.BackColor = System.Drawing.Color.White
        Me.Panel2369.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2369.Location = New System.Drawing.Point(154, 182)
        Me.Panel2369.Name = "Panel2369"
        Me.Panel2369.Size = New System.Drawing.Size(15, 15)
        Me.Panel2369.TabIndex = 777
        '
        'Panel2370
        '
        Me.Panel2370.BackColor = System.Drawing.Color.White
        Me.Panel2370.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2370.Location = New System.Drawing.Point(140, 182)
        Me.Panel2370.Name = "Panel2370"
        Me.Panel2370.Size = New System.Drawing.Size(15, 15)
        Me.Panel2370.TabIndex = 776
        '
        'Panel2371
        '
        Me.Panel2371.BackColor = System.Drawing.Color.White
        Me.Panel2371.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2371.Location = New System.Drawing.Point(126, 182)
        Me.Panel2371.Name = "Panel2371"
        Me.Panel2371.Size = New System.Drawing.Size(15, 15)
        Me.Panel2371.TabIndex = 775
        '
        'Panel2372
        '
        Me.Panel2372.BackColor = System.Drawing.Color.White
        Me.Panel2372.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2372.Location = New System.Drawing.Point(112, 182)
        Me.Panel2372.Name = "Panel2372"
        Me.Panel2372.Size = New System.Drawing.Size(15, 15)
        Me.Panel2372.TabIndex = 774
        '
        'Panel2373
        '
        Me.Panel2373.BackColor = System.Drawing.Color.White
        Me.Panel2373.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2373.Location = New System.Drawing.Point(98, 182)
        Me.Panel2373.Name = "Panel2373"
        Me.Panel2373.Size = New System.Drawing.Size(15, 15)
        Me.Panel2373.TabIndex = 773
        '
        'Panel2374
        '
        Me.Panel2374.BackColor = System.Drawing.Color.White
        Me.Panel2374.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2374.Location = New System.Drawing.Point(84, 182)
        Me.Panel2374.Name = "Panel2374"
        Me.Panel2374.Size = New System.Drawing.Size(15, 15)
        Me.Panel2374.TabIndex = 772
        '
        'Panel2375
        '
        Me.Panel2375.BackColor = System.Drawing.Color.White
        Me.Panel2375.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2375.Location = New System.Drawing.Point(70, 182)
        Me.Panel2375.Name = "Panel2375"
        Me.Panel2375.Size = New System.Drawing.Size(15, 15)
        Me.Panel2375.TabIndex = 771
        '
        'Panel2376
        '
        Me.Panel2376.BackColor = System.Drawing.Color.White
        Me.Panel2376.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2376.Location = New System.Drawing.Point(56, 182)
        Me.Panel2376.Name = "Panel2376"
        Me.Panel2376.Size = New System.Drawing.Size(15, 15)
        Me.Panel2376.TabIndex = 770
        '
        'Panel2377
        '
        Me.Panel2377.BackColor = System.Drawing.Color.White
        Me.Panel2377.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2377.Location = New System.Drawing.Point(42, 182)
        Me.Panel2377.Name = "Panel2377"
        Me.Panel2377.Size = New System.Drawing.Size(15, 15)
        Me.Panel2377.TabIndex = 769
        '
        'Panel2378
        '
        Me.Panel2378.BackColor = System.Drawing.Color.White
        Me.Panel2378.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2378.Location = New System.Drawing.Point(28, 182)
        Me.Panel2378.Name = "Panel2378"
        Me.Panel2378.Size = New System.Drawing.Size(15, 15)
        Me.Panel2378.TabIndex = 768
        '
        'Panel2379
        '
        Me.Panel2379.BackColor = System.Drawing.Color.White
        Me.Panel2379.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2379.Location = New System.Drawing.Point(14, 182)
        Me.Panel2379.Name = "Panel2379"
        Me.Panel2379.Size = New System.Drawing.Size(15, 15)
        Me.Panel2379.TabIndex = 767
        '
        'Panel2380
        '
        Me.Panel2380.BackColor = System.Drawing.Color.White
        Me.Panel2380.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2380.Location = New System.Drawing.Point(0, 182)
        Me.Panel2380.Name = "Panel2380"
        Me.Panel2380.Size = New System.Drawing.Size(15, 15)
        Me.Panel2380.TabIndex = 766
        '
        'Panel2381
        '
        Me.Panel2381.BackColor = System.Drawing.Color.White
        Me.Panel2381.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2381.Location = New System.Drawing.Point(546, 168)
        Me.Panel2381.Name = "Panel2381"
        Me.Panel2381.Size = New System.Drawing.Size(15, 15)
        Me.Panel2381.TabIndex = 765
        '
        'Panel2382
        '
        Me.Panel2382.BackColor = System.Drawing.Color.White
        Me.Panel2382.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2382.Location = New System.Drawing.Point(532, 168)
        Me.Panel2382.Name = "Panel2382"
        Me.Panel2382.Size = New System.Drawing.Size(15, 15)
        Me.Panel2382.TabIndex = 764
        '
        'Panel2383
        '
        Me.Panel2383.BackColor = System.Drawing.Color.White
        Me.Panel2383.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2383.Location = New System.Drawing.Point(518, 168)
        Me.Panel2383.Name = "Panel2383"
        Me.Panel2383.Size = New System.Drawing.Size(15, 15)
        Me.Panel2383.TabIndex = 763
        '
        'Panel2384
        '
        Me.Panel2384.BackColor = System.Drawing.Color.White
        Me.Panel2384.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2384.Location = New System.Drawing.Point(504, 168)
        Me.Panel2384.Name = "Panel2384"
        Me.Panel2384.Size = New System.Drawing.Size(15, 15)
        Me.Panel2384.TabIndex = 762
        '
        'Panel2385
        '
        Me.Panel2385.BackColor = System.Drawing.Color.White
        Me.Panel2385.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2385.Location = New System.Drawing.Point(490, 168)
        Me.Panel2385.Name = "Panel2385"
        Me.Panel2385.Size = New System.Drawing.Size(15, 15)
        Me.Panel2385.TabIndex = 761
        '
        'Panel2386
        '
        Me.Panel2386.BackColor = System.Drawing.Color.White
        Me.Panel2386.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2386.Location = New System.Drawing.Point(476, 168)
        Me.Panel2386.Name = "Panel2386"
        Me.Panel2386.Size = New System.Drawing.Size(15, 15)
        Me.Panel2386.TabIndex = 760
        '
        'Panel2387
        '
        Me.Panel2387.BackColor = System.Drawing.Color.White
        Me.Panel2387.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2387.Location = New System.Drawing.Point(462, 168)
        Me.Panel2387.Name = "Panel2387"
        Me.Panel2387.Size = New System.Drawing.Size(15, 15)
        Me.Panel2387.TabIndex = 759
        '
        'Panel2388
        '
        Me.Panel2388.BackColor = System.Drawing.Color.White
        Me.Panel2388.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2388.Location = New System.Drawing.Point(448, 168)
        Me.Panel2388.Name = "Panel2388"
        Me.Panel2388.Size = New System.Drawing.Size(15, 15)
        Me.Panel2388.TabIndex = 758
        '
        'Panel2389
        '
        Me.Panel2389.BackColor = System.Drawing.Color.White
        Me.Panel2389.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2389.Location = New System.Drawing.Point(434, 168)
        Me.Panel2389.Name = "Panel2389"
        Me.Panel2389.Size = New System.Drawing.Size(15, 15)
        Me.Panel2389.TabIndex = 757
        '
        'Panel2390
        '
        Me.Panel2390.BackColor = System.Drawing.Color.White
        Me.Panel2390.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2390.Location = New System.Drawing.Point(420, 168)
        Me.Panel2390.Name = "Panel2390"
        Me.Panel2390.Size = New System.Drawing.Size(15, 15)
        Me.Panel2390.TabIndex = 756
        '
        'Panel2391
        '
        Me.Panel2391.BackColor = System.Drawing.Color.White
        Me.Panel2391.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2391.Location = New System.Drawing.Point(406, 168)
        Me.Panel2391.Name = "Panel2391"
        Me.Panel2391.Size = New System.Drawing.Size(15, 15)
        Me.Panel2391.TabIndex = 755
        '
        'Panel2392
        '
        Me.Panel2392.BackColor = System.Drawing.Color.White
        Me.Panel2392.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2392.Location = New System.Drawing.Point(392, 168)
        Me.Panel2392.Name = "Panel2392"
        Me.Panel2392.Size = New System.Drawing.Size(15, 15)
        Me.Panel2392.TabIndex = 754
        '
        'Panel2393
        '
        Me.Panel2393.BackColor = System.Drawing.Color.White
        Me.Panel2393.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2393.Location = New System.Drawing.Point(378, 168)
        Me.Panel2393.Name = "Panel2393"
        Me.Panel2393.Size = New System.Drawing.Size(15, 15)
        Me.Panel2393.TabIndex = 753
        '
        'Panel2394
        '
        Me.Panel2394.BackColor = System.Drawing.Color.White
        Me.Panel2394.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2394.Location = New System.Drawing.Point(364, 168)
        Me.Panel2394.Name = "Panel2394"
        Me.Panel2394.Size = New System.Drawing.Size(15, 15)
        Me.Panel2394.TabIndex = 752
        '
        'Panel2395
        '
        Me.Panel2395.BackColor = System.Drawing.Color.White
        Me.Panel2395.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2395.Location = New System.Drawing.Point(350, 168)
        Me.Panel2395.Name = "Panel2395"
        Me.Panel2395.Size = New System.Drawing.Size(15, 15)
        Me.Panel2395.TabIndex = 751
        '
        'Panel2396
        '
        Me.Panel2396.BackColor = System.Drawing.Color.White
        Me.Panel2396.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2396.Location = New System.Drawing.Point(336, 168)
        Me.Panel2396.Name = "Panel2396"
        Me.Panel2396.Size = New System.Drawing.Size(15, 15)
        Me.Panel2396.TabIndex = 750
        '
        'Panel2397
        '
        Me.Panel2397.BackColor = System.Drawing.Color.White
        Me.Panel2397.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2397.Location = New System.Drawing.Point(322, 168)
        Me.Panel2397.Name = "Panel2397"
        Me.Panel2397.Size = New System.Drawing.Size(15, 15)
        Me.Panel2397.TabIndex = 749
        '
        'Panel2398
        '
        Me.Panel2398.BackColor = System.Drawing.Color.White
        Me.Panel2398.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2398.Location = New System.Drawing.Point(308, 168)
        Me.Panel2398.Name = "Panel2398"
        Me.Panel2398.Size = New System.Drawing.Size(15, 15)
        Me.Panel2398.TabIndex = 748
        '
        'Panel2399
        '
        Me.Panel2399.BackColor = System.Drawing.Color.White
        Me.Panel2399.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2399.Location = New System.Drawing.Point(294, 168)
        Me.Panel2399.Name = "Panel2399"
        Me.Panel2399.Size = New System.Drawing.Size(15, 15)
        Me.Panel2399.TabIndex = 747
        '
        'Panel2400
        '
        Me.Panel2400.BackColor = System.Drawing.Color.White
        Me.Panel2400.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2400.Location = New System.Drawing.Point(280, 168)
        Me.Panel2400.Name = "Panel2400"
        Me.Panel2400.Size = New System.Drawing.Size(15, 15)
        Me.Panel2400.TabIndex = 746
        '
        'Panel2401
        '
        Me.Panel2401.BackColor = System.Drawing.Color.White
        Me.Panel2401.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2401.Location = New System.Drawing.Point(266, 168)
        Me.Panel2401.Name = "Panel2401"
        Me.Panel2401.Size = New System.Drawing.Size(15, 15)
        Me.Panel2401.TabIndex = 745
        '
        'Panel2402
        '
        Me.Panel2402.BackColor = System.Drawing.Color.White
        Me.Panel2402.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2402.Location = New System.Drawing.Point(252, 168)
        Me.Panel2402.Name = "Panel2402"
        Me.Panel2402.Size = New System.Drawing.Size(15, 15)
        Me.Panel2402.TabIndex = 744
        '
        'Panel2403
        '
        Me.Panel2403.BackColor = System.Drawing.Color.White
        Me.Panel2403.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2403.Location = New System.Drawing.Point(238, 168)
        Me.Panel2403.Name = "Panel2403"
        Me.Panel2403.Size = New System.Drawing.Size(15, 15)
        Me.Panel2403.TabIndex = 743
        '
        'Panel2404
        '
        Me.Panel2404.BackColor = System.Drawing.Color.White
        Me.Panel2404.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2404.Location = New System.Drawing.Point(224, 168)
        Me.Panel2404.Name = "Panel2404"
        Me.Panel2404.Size = New System.Drawing.Size(15, 15)
        Me.Panel2404.TabIndex = 742
        '
        'Panel2405
        '
        Me.Panel2405.BackColor = System.Drawing.Color.White
        Me.Panel2405.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2405.Location = New System.Drawing.Point(210, 168)
        Me.Panel2405.Name = "Panel2405"
        Me.Panel2405.Size = New System.Drawing.Size(15, 15)
        Me.Panel2405.TabIndex = 741
        '
        'Panel2406
        '
        Me.Panel2406.BackColor = System.Drawing.Color.White
        Me.Panel2406.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2406.Location = New System.Drawing.Point(196, 168)
        Me.Panel2406.Name = "Panel2406"
        Me.Panel2406.Size = New System.Drawing.Size(15, 15)
        Me.Panel2406.TabIndex = 740
        '
        'Panel2407
        '
        Me.Panel2407.BackColor = System.Drawing.Color.White
        Me.Panel2407.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2407.Location = New System.Drawing.Point(182, 168)
        Me.Panel2407.Name = "Panel2407"
        Me.Panel2407.Size = New System.Drawing.Size(15, 15)
        Me.Panel2407.TabIndex = 739
        '
        'Panel2408
        '
        Me.Panel2408.BackColor = System.Drawing.Color.White
        Me.Panel2408.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2408.Location = New System.Drawing.Point(168, 168)
        Me.Panel2408.Name = "Panel2408"
        Me.Panel2408.Size = New System.Drawing.Size(15, 15)
        Me.Panel2408.TabIndex = 738
        '
        'Panel2409
        '
        Me.Panel2409.BackColor = System.Drawing.Color.White
        Me.Panel2409.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2409.Location = New System.Drawing.Point(154, 168)
        Me.Panel2409.Name = "Panel2409"
        Me.Panel2409.Size = New System.Drawing.Size(15, 15)
        Me.Panel2409.TabIndex = 737
        '
        'Panel2410
        '
        Me.Panel2410.BackColor = System.Drawing.Color.White
        Me.Panel2410.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2410.Location = New System.Drawing.Point(140, 168)
        Me.Panel2410.Name = "Panel2410"
        Me.Panel2410.Size = New System.Drawing.Size(15, 15)
        Me.Panel2410.TabIndex = 736
        '
        'Panel2411
        '
        Me.Panel2411.BackColor = System.Drawing.Color.White
        Me.Panel2411.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2411.Location = New System.Drawing.Point(126, 168)
        Me.Panel2411.Name = "Panel2411"
        Me.Panel2411.Size = New System.Drawing.Size(15, 15)
        Me.Panel2411.TabIndex = 735
        '
        'Panel2412
        '
        Me.Panel2412.BackColor = System.Drawing.Color.White
        Me.Panel2412.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2412.Location = New System.Drawing.Point(112, 168)
        Me.Panel2412.Name = "Panel2412"
        Me.Panel2412.Size = New System.Drawing.Size(15, 15)
        Me.Panel2412.TabIndex = 734
        '
        'Panel2413
        '
        Me.Panel2413.BackColor = System.Drawing.Color.White
        Me.Panel2413.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2413.Location = New System.Drawing.Point(98, 168)
        Me.Panel2413.Name = "Panel2413"
        Me.Panel2413.Size = New System.Drawing.Size(15, 15)
        Me.Panel2413.TabIndex = 733
        '
        'Panel2414
        '
        Me.Panel2414.BackColor = System.Drawing.Color.White
        Me.Panel2414.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2414.Location = New System.Drawing.Point(84, 168)
        Me.Panel2414.Name = "Panel2414"
        Me.Panel2414.Size = New System.Drawing.Size(15, 15)
        Me.Panel2414.TabIndex = 732
        '
        'Panel2415
        '
        Me.Panel2415.BackColor = System.Drawing.Color.White
        Me.Panel2415.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2415.Location = New System.Drawing.Point(70, 168)
        Me.Panel2415.Name = "Panel2415"
        Me.Panel2415.Size = New System.Drawing.Size(15, 15)
        Me.Panel2415.TabIndex = 731
        '
        'Panel2416
        '
        Me.Panel2416.BackColor = System.Drawing.Color.White
        Me.Panel2416.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2416.Location = New System.Drawing.Point(56, 168)
        Me.Panel2416.Name = "Panel2416"
        Me.Panel2416.Size = New System.Drawing.Size(15, 15)
        Me.Panel2416.TabIndex = 730
        '
        'Panel2417
        '
        Me.Panel2417.BackColor = System.Drawing.Color.White
        Me.Panel2417.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2417.Location = New System.Drawing.Point(42, 168)
        Me.Panel2417.Name = "Panel2417"
        Me.Panel2417.Size = New System.Drawing.Size(15, 15)
        Me.Panel2417.TabIndex = 729
        '
        'Panel2418
        '
        Me.Panel2418.BackColor = System.Drawing.Color.White
        Me.Panel2418.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2418.Location = New System.Drawing.Point(28, 168)
        Me.Panel2418.Name = "Panel2418"
        Me.Panel2418.Size = New System.Drawing.Size(15, 15)
        Me.Panel2418.TabIndex = 728
        '
        'Panel2419
        '
        Me.Panel2419.BackColor = System.Drawing.Color.White
        Me.Panel2419.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2419.Location = New System.Drawing.Point(14, 168)
        Me.Panel2419.Name = "Panel2419"
        Me.Panel2419.Size = New System.Drawing.Size(15, 15)
        Me.Panel2419.TabIndex = 727
        '
        'Panel2420
        '
        Me.Panel2420.BackColor = System.Drawing.Color.White
        Me.Panel2420.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2420.Location = New System.Drawing.Point(0, 168)
        Me.Panel2420.Name = "Panel2420"
        Me.Panel2420.Size = New System.Drawing.Size(15, 15)
        Me.Panel2420.TabIndex = 726
        '
        'Panel2421
        '
        Me.Panel2421.BackColor = System.Drawing.Color.White
        Me.Panel2421.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2421.Location = New System.Drawing.Point(546, 154)
        Me.Panel2421.Name = "Panel2421"
        Me.Panel2421.Size = New System.Drawing.Size(15, 15)
        Me.Panel2421.TabIndex = 725
        '
        'Panel2422
        '
        Me.Panel2422.BackColor = System.Drawing.Color.White
        Me.Panel2422.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2422.Location = New System.Drawing.Point(532, 154)
        Me.Panel2422.Name = "Panel2422"
        Me.Panel2422.Size = New System.Drawing.Size(15, 15)
        Me.Panel2422.TabIndex = 724
        '
        'Panel2423
        '
        Me.Panel2423.BackColor = System.Drawing.Color.White
        Me.Panel2423.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2423.Location = New System.Drawing.Point(518, 154)
        Me.Panel2423.Name = "Panel2423"
        Me.Panel2423.Size = New System.Drawing.Size(15, 15)
        Me.Panel2423.TabIndex = 723
        '
        'Panel2424
        '
        Me.Panel2424.BackColor = System.Drawing.Color.White
        Me.Panel2424.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2424.Location = New System.Drawing.Point(504, 154)
        Me.Panel2424.Name = "Panel2424"
        Me.Panel2424.Size = New System.Drawing.Size(15, 15)
        Me.Panel2424.TabIndex = 722
        '
        'Panel2425
        '
        Me.Panel2425.BackColor = System.Drawing.Color.White
        Me.Panel2425.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2425.Location = New System.Drawing.Point(490, 154)
        Me.Panel2425.Name = "Panel2425"
        Me.Panel2425.Size = New System.Drawing.Size(15, 15)
        Me.Panel2425.TabIndex = 721
        '
        'Panel2426
        '
        Me.Panel2426.BackColor = System.Drawing.Color.White
        Me.Panel2426.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2426.Location = New System.Drawing.Point(476, 154)
        Me.Panel2426.Name = "Panel2426"
        Me.Panel2426.Size = New System.Drawing.Size(15, 15)
        Me.Panel2426.TabIndex = 720
        '
        'Panel2427
        '
        Me.Panel2427.BackColor = System.Drawing.Color.White
        Me.Panel2427.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2427.Location = New System.Drawing.Point(462, 154)
        Me.Panel2427.Name = "Panel2427"
        Me.Panel2427.Size = New System.Drawing.Size(15, 15)
        Me.Panel2427.TabIndex = 719
        '
        'Panel2428
        '
        Me.Panel2428.BackColor = System.Drawing.Color.White
        Me.Panel2428.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2428.Location = New System.Drawing.Point(448, 154)
        Me.Panel2428.Name = "Panel2428"
        Me.Panel2428.Size = New System.Drawing.Size(15, 15)
        Me.Panel2428.TabIndex = 718
        '
        'Panel2429
        '
        Me.Panel2429.BackColor = System.Drawing.Color.White
        Me.Panel2429.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2429.Location = New System.Drawing.Point(434, 154)
        Me.Panel2429.Name = "Panel2429"
        Me.Panel2429.Size = New System.Drawing.Size(15, 15)
        Me.Panel2429.TabIndex = 717
        '
        'Panel2430
        '
        Me.Panel2430.BackColor = System.Drawing.Color.White
        Me.Panel2430.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2430.Location = New System.Drawing.Point(420, 154)
        Me.Panel2430.Name = "Panel2430"
        Me.Panel2430.Size = New System.Drawing.Size(15, 15)
        Me.Panel2430.TabIndex = 716
        '
        'Panel2431
        '
        Me.Panel2431.BackColor = System.Drawing.Color.White
        Me.Panel2431.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2431.Location = New System.Drawing.Point(406, 154)
        Me.Panel2431.Name = "Panel2431"
        Me.Panel2431.Size = New System.Drawing.Size(15, 15)
        Me.Panel2431.TabIndex = 715
        '
        'Panel2432
        '
        Me.Panel2432.BackColor = System.Drawing.Color.White
        Me.Panel2432.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2432.Location = New System.Drawing.Point(392, 154)
        Me.Panel2432.Name = "Panel2432"
        Me.Panel2432.Size = New System.Drawing.Size(15, 15)
        Me.Panel2432.TabIndex = 714
        '
        'Panel2433
        '
        Me.Panel2433.BackColor = System.Drawing.Color.White
        Me.Panel2433.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2433.Location = New System.Drawing.Point(378, 154)
        Me.Panel2433.Name = "Panel2433"
        Me.Panel2433.Size = New System.Drawing.Size(15, 15)
        Me.Panel2433.TabIndex = 713
        '
        'Panel2434
        '
        Me.Panel2434.BackColor = System.Drawing.Color.White
        Me.Panel2434.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2434.Location = New System.Drawing.Point(364, 154)
        Me.Panel2434.Name = "Panel2434"
        Me.Panel2434.Size = New System.Drawing.Size(15, 15)
        Me.Panel2434.TabIndex = 712
        '
        'Panel2435
        '
        Me.Panel2435.BackColor = System.Drawing.Color.White
        Me.Panel2435.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2435.Location = New System.Drawing.Point(350, 154)
        Me.Panel2435.Name = "Panel2435"
        Me.Panel2435.Size = New System.Drawing.Size(15, 15)
        Me.Panel2435.TabIndex = 711
        '
        'Panel2436
        '
        Me.Panel2436.BackColor = System.Drawing.Color.White
        Me.Panel2436.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2436.Location = New System.Drawing.Point(336, 154)
        Me.Panel2436.Name = "Panel2436"
        Me.Panel2436.Size = New System.Drawing.Size(15, 15)
        Me.Panel2436.TabIndex = 710
        '
        'Panel2437
        '
        Me.Panel2437.BackColor = System.Drawing.Color.White
        Me.Panel2437.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2437.Location = New System.Drawing.Point(322, 154)
        Me.Panel2437.Name = "Panel2437"
        Me.Panel2437.Size = New System.Drawing.Size(15, 15)
        Me.Panel2437.TabIndex = 709
        '
        'Panel2438
        '
        Me.Panel2438.BackColor = System.Drawing.Color.White
        Me.Panel2438.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2438.Location = New System.Drawing.Point(308, 154)
        Me.Panel2438.Name = "Panel2438"
        Me.Panel2438.Size = New System.Drawing.Size(15, 15)
        Me.Panel2438.TabIndex = 708
        '
        'Panel2439
        '
        Me.Panel2439.BackColor = System.Drawing.Color.White
        Me.Panel2439.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2439.Location = New System.Drawing.Point(294, 154)
        Me.Panel2439.Name = "Panel2439"
        Me.Panel2439.Size = New System.Drawing.Size(15, 15)
        Me.Panel2439.TabIndex = 707
        '
        'Panel2440
        '
        Me.Panel2440.BackColor = System.Drawing.Color.White
        Me.Panel2440.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2440.Location = New System.Drawing.Point(280, 154)
        Me.Panel2440.Name = "Panel2440"
        Me.Panel2440.Size = New System.Drawing.Size(15, 15)
        Me.Panel2440.TabIndex = 706
        '
        'Panel2441
        '
        Me.Panel2441.BackColor = System.Drawing.Color.White
        Me.Panel2441.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2441.Location = New System.Drawing.Point(266, 154)
        Me.Panel2441.Name = "Panel2441"
        Me.Panel2441.Size = New System.Drawing.Size(15, 15)
        Me.Panel2441.TabIndex = 705
        '
        'Panel2442
        '
        Me.Panel2442.BackColor = System.Drawing.Color.White
        Me.Panel2442.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2442.Location = New System.Drawing.Point(252, 154)
        Me.Panel2442.Name = "Panel2442"
        Me.Panel2442.Size = New System.Drawing.Size(15, 15)
        Me.Panel2442.TabIndex = 704
        '
        'Panel2443
        '
        Me.Panel2443.BackColor = System.Drawing.Color.White
        Me.Panel2443.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2443.Location = New System.Drawing.Point(238, 154)
        Me.Panel2443.Name = "Panel2443"
        Me.Panel2443.Size = New System.Drawing.Size(15, 15)
        Me.Panel2443.TabIndex = 703
        '
        'Panel2444
        '
        Me.Panel2444.BackColor = System.Drawing.Color.White
        Me.Panel2444.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2444.Location = New System.Drawing.Point(224, 154)
        Me.Panel2444.Name = "Panel2444"
        Me.Panel2444.Size = New System.Drawing.Size(15, 15)
        Me.Panel2444.TabIndex = 702
        '
        'Panel2445
        '
        Me.Panel2445.BackColor = System.Drawing.Color.White
        Me.Panel2445.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2445.Location = New System.Drawing.Point(210, 154)
        Me.Panel2445.Name = "Panel2445"
        Me.Panel2445.Size = New System.Drawing.Size(15, 15)
        Me.Panel2445.TabIndex = 701
        '
        'Panel2446
        '
        Me.Panel2446.BackColor = System.Drawing.Color.White
        Me.Panel2446.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2446.Location = New System.Drawing.Point(196, 154)
        Me.Panel2446.Name = "Panel2446"
        Me.Panel2446.Size = New System.Drawing.Size(15, 15)
        Me.Panel2446.TabIndex = 700
        '
        'Panel2447
        '
        Me.Panel2447.BackColor = System.Drawing.Color.White
        Me.Panel2447.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2447.Location = New System.Drawing.Point(182, 154)
        Me.Panel2447.Name = "Panel2447"
        Me.Panel2447.Size = New System.Drawing.Size(15, 15)
        Me.Panel2447.TabIndex = 699
        '
        'Panel2448
        '
        Me.Panel2448.BackColor = System.Drawing.Color.White
        Me.Panel2448.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2448.Location = New System.Drawing.Point(168, 154)
        Me.Panel2448.Name = "Panel2448"
        Me.Panel2448.Size = New System.Drawing.Size(15, 15)
        Me.Panel2448.TabIndex = 698
        '
        'Panel2449
        '
        Me.Panel2449.BackColor = System.Drawing.Color.White
        Me.Panel2449.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2449.Location = New System.Drawing.Point(154, 154)
        Me.Panel2449.Name = "Panel2449"
        Me.Panel2449.Size = New System.Drawing.Size(15, 15)
        Me.Panel2449.TabIndex = 697
        '
        'Panel2450
        '
        Me.Panel2450.BackColor = System.Drawing.Color.White
        Me.Panel2450.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2450.Location = New System.Drawing.Point(140, 154)
        Me.Panel2450.Name = "Panel2450"
        Me.Panel2450.Size = New System.Drawing.Size(15, 15)
        Me.Panel2450.TabIndex = 696
        '
        'Panel2451
        '
        Me.Panel2451.BackColor = System.Drawing.Color.White
        Me.Panel2451.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2451.Location = New System.Drawing.Point(126, 154)
        Me.Panel2451.Name = "Panel2451"
        Me.Panel2451.Size = New System.Drawing.Size(15, 15)
        Me.Panel2451.TabIndex = 695
        '
        'Panel2452
        '
        Me.Panel2452.BackColor = System.Drawing.Color.White
        Me.Panel2452.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2452.Location = New System.Drawing.Point(112, 154)
        Me.Panel2452.Name = "Panel2452"
        Me.Panel2452.Size = New System.Drawing.Size(15, 15)
        Me.Panel2452.TabIndex = 694
        '
        'Panel2453
        '
        Me.Panel2453.BackColor = System.Drawing.Color.White
        Me.Panel2453.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2453.Location = New System.Drawing.Point(98, 154)
        Me.Panel2453.Name = "Panel2453"
        Me.Panel2453.Size = New System.Drawing.Size(15, 15)
        Me.Panel2453.TabIndex = 693
        '
        'Panel2454
        '
        Me.Panel2454.BackColor = System.Drawing.Color.White
        Me.Panel2454.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2454.Location = New System.Drawing.Point(84, 154)
        Me.Panel2454.Name = "Panel2454"
        Me.Panel2454.Size = New System.Drawing.Size(15, 15)
        Me.Panel2454.TabIndex = 692
        '
        'Panel2455
        '
        Me.Panel2455.BackColor = System.Drawing.Color.White
        Me.Panel2455.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2455.Location = New System.Drawing.Point(70, 154)
        Me.Panel2455.Name = "Panel2455"
        Me.Panel2455.Size = New System.Drawing.Size(15, 15)
        Me.Panel2455.TabIndex = 691
        '
        'Panel2456
        '
        Me.Panel2456.BackColor = System.Drawing.Color.White
        Me.Panel2456.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2456.Location = New System.Drawing.Point(56, 154)
        Me.Panel2456.Name = "Panel2456"
        Me.Panel2456.Size = New System.Drawing.Size(15, 15)
        Me.Panel2456.TabIndex = 690
        '
        'Panel2457
        '
        Me.Panel2457.BackColor = System.Drawing.Color.White
        Me.Panel2457.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2457.Location = New System.Drawing.Point(42, 154)
        Me.Panel2457.Name = "Panel2457"
        Me.Panel2457.Size = New System.Drawing.Size(15, 15)
        Me.Panel2457.TabIndex = 689
        '
        'Panel2458
        '
        Me.Panel2458.BackColor = System.Drawing.Color.White
        Me.Panel2458.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2458.Location = New System.Drawing.Point(28, 154)
        Me.Panel2458.Name = "Panel2458"
        Me.Panel2458.Size = New System.Drawing.Size(15, 15)
        Me.Panel2458.TabIndex = 688
        '
        'Panel2459
        '
        Me.Panel2459.BackColor = System.Drawing.Color.White
        Me.Panel2459.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2459.Location = New System.Drawing.Point(14, 154)
        Me.Panel2459.Name = "Panel2459"
        Me.Panel2459.Size = New System.Drawing.Size(15, 15)
        Me.Panel2459.TabIndex = 687
        '
        'Panel2460
        '
        Me.Panel2460.BackColor = System.Drawing.Color.White
        Me.Panel2460.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2460.Location = New System.Drawing.Point(0, 154)
        Me.Panel2460.Name = "Panel2460"
        Me.Panel2460.Size = New System.Drawing.Size(15, 15)
        Me.Panel2460.TabIndex = 686
        '
        'Panel2461
        '
        Me.Panel2461.BackColor = System.Drawing.Color.White
        Me.Panel2461.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2461.Location = New System.Drawing.Point(546, 140)
        Me.Panel2461.Name = "Panel2461"
        Me.Panel2461.Size = New System.Drawing.Size(15, 15)
        Me.Panel2461.TabIndex = 685
        '
        'Panel2462
        '
        Me.Panel2462.BackColor = System.Drawing.Color.White
        Me.Panel2462.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2462.Location = New System.Drawing.Point(532, 140)
        Me.Panel2462.Name = "Panel2462"
        Me.Panel2462.Size = New System.Drawing.Size(15, 15)
        Me.Panel2462.TabIndex = 684
        '
        'Panel2463
        '
        Me.Panel2463.BackColor = System.Drawing.Color.White
        Me.Panel2463.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2463.Location = New System.Drawing.Point(518, 140)
        Me.Panel2463.Name = "Panel2463"
        Me.Panel2463.Size = New System.Drawing.Size(15, 15)
        Me.Panel2463.TabIndex = 683
        '
        'Panel2464
        '
        Me.Panel2464.BackColor = System.Drawing.Color.White
        Me.Panel2464.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2464.Location = New System.Drawing.Point(504, 140)
        Me.Panel2464.Name = "Panel2464"
        Me.Panel2464.Size = New System.Drawing.Size(15, 15)
        Me.Panel2464.TabIndex = 682
        '
        'Panel2465
        '
        Me.Panel2465.BackColor = System.Drawing.Color.White
        Me.Panel2465.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2465.Location = New System.Drawing.Point(490, 140)
        Me.Panel2465.Name = "Panel2465"
        Me.Panel2465.Size = New System.Drawing.Size(15, 15)
        Me.Panel2465.TabIndex = 681
        '
        'Panel2466
        '
        Me.Panel2466.BackColor = System.Drawing.Color.White
        Me.Panel2466.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2466.Location = New System.Drawing.Point(476, 140)
        Me.Panel2466.Name = "Panel2466"
        Me.Panel2466.Size = New System.Drawing.Size(15, 15)
        Me.Panel2466.TabIndex = 680
        '
        'Panel2467
        '
        Me.Panel2467.BackColor = System.Drawing.Color.White
        Me.Panel2467.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2467.Location = New System.Drawing.Point(462, 140)
        Me.Panel2467.Name = "Panel2467"
        Me.Panel2467.Size = New System.Drawing.Size(15, 15)
        Me.Panel2467.TabIndex = 679
        '
        'Panel2468
        '
        Me.Panel2468.BackColor = System.Drawing.Color.White
        Me.Panel2468.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2468.Location = New System.Drawing.Point(448, 140)
        Me.Panel2468.Name = "Panel2468"
        Me.Panel2468.Size = New System.Drawing.Size(15, 15)
        Me.Panel2468.TabIndex = 678
        '
        'Panel2469
        '
        Me.Panel2469.BackColor = System.Drawing.Color.White
        Me.Panel2469.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2469.Location = New System.Drawing.Point(434, 140)
        Me.Panel2469.Name = "Panel2469"
        Me.Panel2469.Size = New System.Drawing.Size(15, 15)
        Me.Panel2469.TabIndex = 677
        '
        'Panel2470
        '
        Me.Panel2470.BackColor = System.Drawing.Color.White
        Me.Panel2470.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2470.Location = New System.Drawing.Point(420, 140)
        Me.Panel2470.Name = "Panel2470"
        Me.Panel2470.Size = New System.Drawing.Size(15, 15)
        Me.Panel2470.TabIndex = 676
        '
        'Panel2471
        '
        Me.Panel2471.BackColor = System.Drawing.Color.White
        Me.Panel2471.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2471.Location = New System.Drawing.Point(406, 140)
        Me.Panel2471.Name = "Panel2471"
        Me.Panel2471.Size = New System.Drawing.Size(15, 15)
        Me.Panel2471.TabIndex = 675
        '
        'Panel2472
        '
        Me.Panel2472.BackColor = System.Drawing.Color.White
        Me.Panel2472.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2472.Location = New System.Drawing.Point(392, 140)
        Me.Panel2472.Name = "Panel2472"
        Me.Panel2472.Size = New System.Drawing.Size(15, 15)
        Me.Panel2472.TabIndex = 674
        '
        'Panel2473
        '
        Me.Panel2473.BackColor = System.Drawing.Color.White
        Me.Panel2473.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2473.Location = New System.Drawing.Point(378, 140)
        Me.Panel2473.Name = "Panel2473"
        Me.Panel2473.Size = New System.Drawing.Size(15, 15)
        Me.Panel2473.TabIndex = 673
        '
        'Panel2474
        '
        Me.Panel2474.BackColor = System.Drawing.Color.White
        Me.Panel2474.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2474.Location = New System.Drawing.Point(364, 140)
        Me.Panel2474.Name = "Panel2474"
        Me.Panel2474.Size = New System.Drawing.Size(15, 15)
        Me.Panel2474.TabIndex = 672
        '
        'Panel2475
        '
        Me.Panel2475.BackColor = System.Drawing.Color.White
        Me.Panel2475.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2475.Location = New System.Drawing.Point(350, 140)
        Me.Panel2475.Name = "Panel2475"
        Me.Panel2475.Size = New System.Drawing.Size(15, 15)
        Me.Panel2475.TabIndex = 671
        '
        'Panel2476
        '
        Me.Panel2476.BackColor = System.Drawing.Color.White
        Me.Panel2476.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2476.Location = New System.Drawing.Point(336, 140)
        Me.Panel2476.Name = "Panel2476"
        Me.Panel2476.Size = New System.Drawing.Size(15, 15)
        Me.Panel2476.TabIndex = 670
        '
        'Panel2477
        '
        Me.Panel2477.BackColor = System.Drawing.Color.White
        Me.Panel2477.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2477.Location = New System.Drawing.Point(322, 140)
        Me.Panel2477.Name = "Panel2477"
        Me.Panel2477.Size = New System.Drawing.Size(15, 15)
        Me.Panel2477.TabIndex = 669
        '
        'Panel2478
        '
        Me.Panel2478.BackColor = System.Drawing.Color.White
        Me.Panel2478.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2478.Location = New System.Drawing.Point(308, 140)
        Me.Panel2478.Name = "Panel2478"
        Me.Panel2478.Size = New System.Drawing.Size(15, 15)
        Me.Panel2478.TabIndex = 668
        '
        'Panel2479
        '
        Me.Panel2479.BackColor = System.Drawing.Color.White
        Me.Panel2479.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2479.Location = New System.Drawing.Point(294, 140)
        Me.Panel2479.Name = "Panel2479"
        Me.Panel2479.Size = New System.Drawing.Size(15, 15)
        Me.Panel2479.TabIndex = 667
        '
        'Panel2480
        '
        Me.Panel2480.BackColor = System.Drawing.Color.White
        Me.Panel2480.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2480.Location = New System.Drawing.Point(280, 140)
        Me.Panel2480.Name = "Panel2480"
        Me.Panel2480.Size = New System.Drawing.Size(15, 15)
        Me.Panel2480.TabIndex = 666
        '
        'Panel2481
        '
        Me.Panel2481.BackColor = System.Drawing.Color.White
        Me.Panel2481.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2481.Location = New System.Drawing.Point(266, 140)
        Me.Panel2481.Name = "Panel2481"
        Me.Panel2481.Size = New System.Drawing.Size(15, 15)
        Me.Panel2481.TabIndex = 665
        '
        'Panel2482
        '
        Me.Panel2482.BackColor = System.Drawing.Color.White
        Me.Panel2482.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2482.Location = New System.Drawing.Point(252, 140)
        Me.Panel2482.Name = "Panel2482"
        Me.Panel2482.Size = New System.Drawing.Size(15, 15)
        Me.Panel2482.TabIndex = 664
        '
        'Panel2483
        '
        Me.Panel2483.BackColor = System.Drawing.Color.White
        Me.Panel2483.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2483.Location = New System.Drawing.Point(238, 140)
        Me.Panel2483.Name = "Panel2483"
        Me.Panel2483.Size = New System.Drawing.Size(15, 15)
        Me.Panel2483.TabIndex = 663
        '
        'Panel2484
        '
        Me.Panel2484.BackColor = System.Drawing.Color.White
        Me.Panel2484.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2484.Location = New System.Drawing.Point(224, 140)
        Me.Panel2484.Name = "Panel2484"
        Me.Panel2484.Size = New System.Drawing.Size(15, 15)
        Me.Panel2484.TabIndex = 662
        '
        'Panel2485
        '
        Me.Panel2485.BackColor = System.Drawing.Color.White
        Me.Panel2485.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2485.Location = New System.Drawing.Point(210, 140)
        Me.Panel2485.Name = "Panel2485"
        Me.Panel2485.Size = New System.Drawing.Size(15, 15)
        Me.Panel2485.TabIndex = 661
        '
        'Panel2486
        '
        Me.Panel2486.BackColor = System.Drawing.Color.White
        Me.Panel2486.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2486.Location = New System.Drawing.Point(196, 140)
    End Sub
End Class
