Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart19()
        '
        'Panel2746
        '
        Panel2746.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2746.Location = New System.Drawing.Point(476, 42)
        Panel2746.Name = "Panel2746"
        Panel2746.Size = New System.Drawing.Size(15, 15)
        Panel2746.TabIndex = 400
        '
        'Panel2747
        '
        Panel2747.BackColor = System.Drawing.Color.White
        Panel2747.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2747.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2747.Location = New System.Drawing.Point(462, 42)
        Panel2747.Name = "Panel2747"
        Panel2747.Size = New System.Drawing.Size(15, 15)
        Panel2747.TabIndex = 399
        '
        'Panel2748
        '
        Panel2748.BackColor = System.Drawing.Color.White
        Panel2748.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2748.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2748.Location = New System.Drawing.Point(448, 42)
        Panel2748.Name = "Panel2748"
        Panel2748.Size = New System.Drawing.Size(15, 15)
        Panel2748.TabIndex = 398
        '
        'Panel2749
        '
        Panel2749.BackColor = System.Drawing.Color.White
        Panel2749.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2749.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2749.Location = New System.Drawing.Point(434, 42)
        Panel2749.Name = "Panel2749"
        Panel2749.Size = New System.Drawing.Size(15, 15)
        Panel2749.TabIndex = 397
        '
        'Panel2750
        '
        Panel2750.BackColor = System.Drawing.Color.White
        Panel2750.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2750.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2750.Location = New System.Drawing.Point(420, 42)
        Panel2750.Name = "Panel2750"
        Panel2750.Size = New System.Drawing.Size(15, 15)
        Panel2750.TabIndex = 396
        '
        'Panel2751
        '
        Panel2751.BackColor = System.Drawing.Color.White
        Panel2751.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2751.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2751.Location = New System.Drawing.Point(406, 42)
        Panel2751.Name = "Panel2751"
        Panel2751.Size = New System.Drawing.Size(15, 15)
        Panel2751.TabIndex = 395
        '
        'Panel2752
        '
        Panel2752.BackColor = System.Drawing.Color.White
        Panel2752.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2752.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2752.Location = New System.Drawing.Point(392, 42)
        Panel2752.Name = "Panel2752"
        Panel2752.Size = New System.Drawing.Size(15, 15)
        Panel2752.TabIndex = 394
        '
        'Panel2753
        '
        Panel2753.BackColor = System.Drawing.Color.White
        Panel2753.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2753.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2753.Location = New System.Drawing.Point(378, 42)
        Panel2753.Name = "Panel2753"
        Panel2753.Size = New System.Drawing.Size(15, 15)
        Panel2753.TabIndex = 393
        '
        'Panel2754
        '
        Panel2754.BackColor = System.Drawing.Color.White
        Panel2754.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2754.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2754.Location = New System.Drawing.Point(364, 42)
        Panel2754.Name = "Panel2754"
        Panel2754.Size = New System.Drawing.Size(15, 15)
        Panel2754.TabIndex = 392
        '
        'Panel2755
        '
        Panel2755.BackColor = System.Drawing.Color.White
        Panel2755.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2755.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2755.Location = New System.Drawing.Point(350, 42)
        Panel2755.Name = "Panel2755"
        Panel2755.Size = New System.Drawing.Size(15, 15)
        Panel2755.TabIndex = 391
        '
        'Panel2756
        '
        Panel2756.BackColor = System.Drawing.Color.White
        Panel2756.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2756.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2756.Location = New System.Drawing.Point(336, 42)
        Panel2756.Name = "Panel2756"
        Panel2756.Size = New System.Drawing.Size(15, 15)
        Panel2756.TabIndex = 390
        '
        'Panel2757
        '
        Panel2757.BackColor = System.Drawing.Color.White
        Panel2757.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2757.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2757.Location = New System.Drawing.Point(322, 42)
        Panel2757.Name = "Panel2757"
        Panel2757.Size = New System.Drawing.Size(15, 15)
        Panel2757.TabIndex = 389
        '
        'Panel2758
        '
        Panel2758.BackColor = System.Drawing.Color.White
        Panel2758.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2758.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2758.Location = New System.Drawing.Point(308, 42)
        Panel2758.Name = "Panel2758"
        Panel2758.Size = New System.Drawing.Size(15, 15)
        Panel2758.TabIndex = 388
        '
        'Panel2759
        '
        Panel2759.BackColor = System.Drawing.Color.White
        Panel2759.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2759.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2759.Location = New System.Drawing.Point(294, 42)
        Panel2759.Name = "Panel2759"
        Panel2759.Size = New System.Drawing.Size(15, 15)
        Panel2759.TabIndex = 387
        '
        'Panel2760
        '
        Panel2760.BackColor = System.Drawing.Color.White
        Panel2760.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2760.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2760.Location = New System.Drawing.Point(280, 42)
        Panel2760.Name = "Panel2760"
        Panel2760.Size = New System.Drawing.Size(15, 15)
        Panel2760.TabIndex = 386
        '
        'Panel2761
        '
        Panel2761.BackColor = System.Drawing.Color.White
        Panel2761.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2761.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2761.Location = New System.Drawing.Point(266, 42)
        Panel2761.Name = "Panel2761"
        Panel2761.Size = New System.Drawing.Size(15, 15)
        Panel2761.TabIndex = 385
        '
        'Panel2762
        '
        Panel2762.BackColor = System.Drawing.Color.White
        Panel2762.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2762.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2762.Location = New System.Drawing.Point(252, 42)
        Panel2762.Name = "Panel2762"
        Panel2762.Size = New System.Drawing.Size(15, 15)
        Panel2762.TabIndex = 384
        '
        'Panel2763
        '
        Panel2763.BackColor = System.Drawing.Color.White
        Panel2763.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2763.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2763.Location = New System.Drawing.Point(238, 42)
        Panel2763.Name = "Panel2763"
        Panel2763.Size = New System.Drawing.Size(15, 15)
        Panel2763.TabIndex = 383
        '
        'Panel2764
        '
        Panel2764.BackColor = System.Drawing.Color.White
        Panel2764.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2764.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2764.Location = New System.Drawing.Point(224, 42)
        Panel2764.Name = "Panel2764"
        Panel2764.Size = New System.Drawing.Size(15, 15)
        Panel2764.TabIndex = 382
        '
        'Panel2765
        '
        Panel2765.BackColor = System.Drawing.Color.White
        Panel2765.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2765.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2765.Location = New System.Drawing.Point(210, 42)
        Panel2765.Name = "Panel2765"
        Panel2765.Size = New System.Drawing.Size(15, 15)
        Panel2765.TabIndex = 381
        '
        'Panel2766
        '
        Panel2766.BackColor = System.Drawing.Color.White
        Panel2766.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2766.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2766.Location = New System.Drawing.Point(196, 42)
        Panel2766.Name = "Panel2766"
        Panel2766.Size = New System.Drawing.Size(15, 15)
        Panel2766.TabIndex = 380
        '
        'Panel2767
        '
        Panel2767.BackColor = System.Drawing.Color.White
        Panel2767.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2767.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2767.Location = New System.Drawing.Point(182, 42)
        Panel2767.Name = "Panel2767"
        Panel2767.Size = New System.Drawing.Size(15, 15)
        Panel2767.TabIndex = 379
        '
        'Panel2768
        '
        Panel2768.BackColor = System.Drawing.Color.White
        Panel2768.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2768.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2768.Location = New System.Drawing.Point(168, 42)
        Panel2768.Name = "Panel2768"
        Panel2768.Size = New System.Drawing.Size(15, 15)
        Panel2768.TabIndex = 378
        '
        'Panel2769
        '
        Panel2769.BackColor = System.Drawing.Color.White
        Panel2769.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2769.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2769.Location = New System.Drawing.Point(154, 42)
        Panel2769.Name = "Panel2769"
        Panel2769.Size = New System.Drawing.Size(15, 15)
        Panel2769.TabIndex = 377
        '
        'Panel2770
        '
        Panel2770.BackColor = System.Drawing.Color.White
        Panel2770.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2770.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2770.Location = New System.Drawing.Point(140, 42)
        Panel2770.Name = "Panel2770"
        Panel2770.Size = New System.Drawing.Size(15, 15)
        Panel2770.TabIndex = 376
        '
        'Panel2771
        '
        Panel2771.BackColor = System.Drawing.Color.White
        Panel2771.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2771.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2771.Location = New System.Drawing.Point(126, 42)
        Panel2771.Name = "Panel2771"
        Panel2771.Size = New System.Drawing.Size(15, 15)
        Panel2771.TabIndex = 375
        '
        'Panel2772
        '
        Panel2772.BackColor = System.Drawing.Color.White
        Panel2772.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2772.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2772.Location = New System.Drawing.Point(112, 42)
        Panel2772.Name = "Panel2772"
        Panel2772.Size = New System.Drawing.Size(15, 15)
        Panel2772.TabIndex = 374
        '
        'Panel2773
        '
        Panel2773.BackColor = System.Drawing.Color.White
        Panel2773.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2773.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2773.Location = New System.Drawing.Point(98, 42)
        Panel2773.Name = "Panel2773"
        Panel2773.Size = New System.Drawing.Size(15, 15)
        Panel2773.TabIndex = 373
        '
        'Panel2774
        '
        Panel2774.BackColor = System.Drawing.Color.White
        Panel2774.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2774.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2774.Location = New System.Drawing.Point(84, 42)
        Panel2774.Name = "Panel2774"
        Panel2774.Size = New System.Drawing.Size(15, 15)
        Panel2774.TabIndex = 372
        '
        'Panel2775
        '
        Panel2775.BackColor = System.Drawing.Color.White
        Panel2775.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2775.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2775.Location = New System.Drawing.Point(70, 42)
        Panel2775.Name = "Panel2775"
        Panel2775.Size = New System.Drawing.Size(15, 15)
        Panel2775.TabIndex = 371
        '
        'Panel2776
        '
        Panel2776.BackColor = System.Drawing.Color.White
        Panel2776.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2776.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2776.Location = New System.Drawing.Point(56, 42)
        Panel2776.Name = "Panel2776"
        Panel2776.Size = New System.Drawing.Size(15, 15)
        Panel2776.TabIndex = 370
        '
        'Panel2777
        '
        Panel2777.BackColor = System.Drawing.Color.White
        Panel2777.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2777.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2777.Location = New System.Drawing.Point(42, 42)
        Panel2777.Name = "Panel2777"
        Panel2777.Size = New System.Drawing.Size(15, 15)
        Panel2777.TabIndex = 369
        '
        'Panel2778
        '
        Panel2778.BackColor = System.Drawing.Color.White
        Panel2778.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2778.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2778.Location = New System.Drawing.Point(28, 42)
        Panel2778.Name = "Panel2778"
        Panel2778.Size = New System.Drawing.Size(15, 15)
        Panel2778.TabIndex = 368
        '
        'Panel2779
        '
        Panel2779.BackColor = System.Drawing.Color.White
        Panel2779.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2779.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2779.Location = New System.Drawing.Point(14, 42)
        Panel2779.Name = "Panel2779"
        Panel2779.Size = New System.Drawing.Size(15, 15)
        Panel2779.TabIndex = 367
        '
        'Panel2780
        '
        Panel2780.BackColor = System.Drawing.Color.White
        Panel2780.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2780.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2780.Location = New System.Drawing.Point(0, 42)
        Panel2780.Name = "Panel2780"
        Panel2780.Size = New System.Drawing.Size(15, 15)
        Panel2780.TabIndex = 366
        '
        'Panel2781
        '
        Panel2781.BackColor = System.Drawing.Color.White
        Panel2781.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2781.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2781.Location = New System.Drawing.Point(546, 28)
        Panel2781.Name = "Panel2781"
        Panel2781.Size = New System.Drawing.Size(15, 15)
        Panel2781.TabIndex = 365
        '
        'Panel2782
        '
        Panel2782.BackColor = System.Drawing.Color.White
        Panel2782.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2782.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2782.Location = New System.Drawing.Point(532, 28)
        Panel2782.Name = "Panel2782"
        Panel2782.Size = New System.Drawing.Size(15, 15)
        Panel2782.TabIndex = 364
        '
        'Panel2783
        '
        Panel2783.BackColor = System.Drawing.Color.White
        Panel2783.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2783.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2783.Location = New System.Drawing.Point(518, 28)
        Panel2783.Name = "Panel2783"
        Panel2783.Size = New System.Drawing.Size(15, 15)
        Panel2783.TabIndex = 363
        '
        'Panel2784
        '
        Panel2784.BackColor = System.Drawing.Color.White
        Panel2784.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2784.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2784.Location = New System.Drawing.Point(504, 28)
        Panel2784.Name = "Panel2784"
        Panel2784.Size = New System.Drawing.Size(15, 15)
        Panel2784.TabIndex = 362
        '
        'Panel2785
        '
        Panel2785.BackColor = System.Drawing.Color.White
        Panel2785.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2785.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2785.Location = New System.Drawing.Point(490, 28)
        Panel2785.Name = "Panel2785"
        Panel2785.Size = New System.Drawing.Size(15, 15)
        Panel2785.TabIndex = 361
        '
        'Panel2786
        '
        Panel2786.BackColor = System.Drawing.Color.White
        Panel2786.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2786.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2786.Location = New System.Drawing.Point(476, 28)
        Panel2786.Name = "Panel2786"
        Panel2786.Size = New System.Drawing.Size(15, 15)
        Panel2786.TabIndex = 360
        '
        'Panel2787
        '
        Panel2787.BackColor = System.Drawing.Color.White
        Panel2787.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2787.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2787.Location = New System.Drawing.Point(462, 28)
        Panel2787.Name = "Panel2787"
        Panel2787.Size = New System.Drawing.Size(15, 15)
        Panel2787.TabIndex = 359
        '
        'Panel2788
        '
        Panel2788.BackColor = System.Drawing.Color.White
        Panel2788.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2788.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2788.Location = New System.Drawing.Point(448, 28)
        Panel2788.Name = "Panel2788"
        Panel2788.Size = New System.Drawing.Size(15, 15)
        Panel2788.TabIndex = 358
        '
        'Panel2789
        '
        Panel2789.BackColor = System.Drawing.Color.White
        Panel2789.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2789.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2789.Location = New System.Drawing.Point(434, 28)
        Panel2789.Name = "Panel2789"
        Panel2789.Size = New System.Drawing.Size(15, 15)
        Panel2789.TabIndex = 357
        '
        'Panel2790
        '
        Panel2790.BackColor = System.Drawing.Color.White
        Panel2790.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2790.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2790.Location = New System.Drawing.Point(420, 28)
        Panel2790.Name = "Panel2790"
        Panel2790.Size = New System.Drawing.Size(15, 15)
        Panel2790.TabIndex = 356
        '
        'Panel2791
        '
        Panel2791.BackColor = System.Drawing.Color.White
        Panel2791.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2791.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2791.Location = New System.Drawing.Point(406, 28)
        Panel2791.Name = "Panel2791"
        Panel2791.Size = New System.Drawing.Size(15, 15)
        Panel2791.TabIndex = 355
        '
        'Panel2792
        '
        Panel2792.BackColor = System.Drawing.Color.White
        Panel2792.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2792.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2792.Location = New System.Drawing.Point(392, 28)
        Panel2792.Name = "Panel2792"
        Panel2792.Size = New System.Drawing.Size(15, 15)
        Panel2792.TabIndex = 354
        '
        'Panel2793
        '
        Panel2793.BackColor = System.Drawing.Color.White
        Panel2793.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2793.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2793.Location = New System.Drawing.Point(378, 28)
        Panel2793.Name = "Panel2793"
        Panel2793.Size = New System.Drawing.Size(15, 15)
        Panel2793.TabIndex = 353
        '
        'Panel2794
        '
        Panel2794.BackColor = System.Drawing.Color.White
        Panel2794.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2794.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2794.Location = New System.Drawing.Point(364, 28)
        Panel2794.Name = "Panel2794"
        Panel2794.Size = New System.Drawing.Size(15, 15)
        Panel2794.TabIndex = 352
        '
        'Panel2795
        '
        Panel2795.BackColor = System.Drawing.Color.White
        Panel2795.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2795.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2795.Location = New System.Drawing.Point(350, 28)
        Panel2795.Name = "Panel2795"
        Panel2795.Size = New System.Drawing.Size(15, 15)
        Panel2795.TabIndex = 351
        '
        'Panel2796
        '
        Panel2796.BackColor = System.Drawing.Color.White
        Panel2796.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2796.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2796.Location = New System.Drawing.Point(336, 28)
        Panel2796.Name = "Panel2796"
        Panel2796.Size = New System.Drawing.Size(15, 15)
        Panel2796.TabIndex = 350
        '
        'Panel2797
        '
        Panel2797.BackColor = System.Drawing.Color.White
        Panel2797.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2797.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2797.Location = New System.Drawing.Point(322, 28)
        Panel2797.Name = "Panel2797"
        Panel2797.Size = New System.Drawing.Size(15, 15)
        Panel2797.TabIndex = 349
        '
        'Panel2798
        '
        Panel2798.BackColor = System.Drawing.Color.White
        Panel2798.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2798.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2798.Location = New System.Drawing.Point(308, 28)
        Panel2798.Name = "Panel2798"
        Panel2798.Size = New System.Drawing.Size(15, 15)
        Panel2798.TabIndex = 348
        '
        'Panel2799
        '
        Panel2799.BackColor = System.Drawing.Color.White
        Panel2799.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2799.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2799.Location = New System.Drawing.Point(294, 28)
        Panel2799.Name = "Panel2799"
        Panel2799.Size = New System.Drawing.Size(15, 15)
        Panel2799.TabIndex = 347
        '
        'Panel2800
        '
        Panel2800.BackColor = System.Drawing.Color.White
        Panel2800.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2800.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2800.Location = New System.Drawing.Point(280, 28)
        Panel2800.Name = "Panel2800"
        Panel2800.Size = New System.Drawing.Size(15, 15)
        Panel2800.TabIndex = 346
        '
        'Panel2801
        '
        Panel2801.BackColor = System.Drawing.Color.White
        Panel2801.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2801.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2801.Location = New System.Drawing.Point(266, 28)
        Panel2801.Name = "Panel2801"
        Panel2801.Size = New System.Drawing.Size(15, 15)
        Panel2801.TabIndex = 345
        '
        'Panel2802
        '
        Panel2802.BackColor = System.Drawing.Color.White
        Panel2802.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2802.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2802.Location = New System.Drawing.Point(252, 28)
        Panel2802.Name = "Panel2802"
        Panel2802.Size = New System.Drawing.Size(15, 15)
        Panel2802.TabIndex = 344
        '
        'Panel2803
        '
        Panel2803.BackColor = System.Drawing.Color.White
        Panel2803.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2803.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2803.Location = New System.Drawing.Point(238, 28)
        Panel2803.Name = "Panel2803"
        Panel2803.Size = New System.Drawing.Size(15, 15)
        Panel2803.TabIndex = 343
        '
        'Panel2804
        '
        Panel2804.BackColor = System.Drawing.Color.White
        Panel2804.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2804.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2804.Location = New System.Drawing.Point(224, 28)
        Panel2804.Name = "Panel2804"
        Panel2804.Size = New System.Drawing.Size(15, 15)
        Panel2804.TabIndex = 342
        '
        'Panel2805
        '
        Panel2805.BackColor = System.Drawing.Color.White
        Panel2805.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2805.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2805.Location = New System.Drawing.Point(210, 28)
        Panel2805.Name = "Panel2805"
        Panel2805.Size = New System.Drawing.Size(15, 15)
        Panel2805.TabIndex = 341
        '
        'Panel2806
        '
        Panel2806.BackColor = System.Drawing.Color.White
        Panel2806.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2806.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2806.Location = New System.Drawing.Point(196, 28)
        Panel2806.Name = "Panel2806"
        Panel2806.Size = New System.Drawing.Size(15, 15)
        Panel2806.TabIndex = 340
        '
        'Panel2807
        '
        Panel2807.BackColor = System.Drawing.Color.White
        Panel2807.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2807.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2807.Location = New System.Drawing.Point(182, 28)
        Panel2807.Name = "Panel2807"
        Panel2807.Size = New System.Drawing.Size(15, 15)
        Panel2807.TabIndex = 339
        '
        'Panel2808
        '
        Panel2808.BackColor = System.Drawing.Color.White
        Panel2808.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2808.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2808.Location = New System.Drawing.Point(168, 28)
        Panel2808.Name = "Panel2808"
        Panel2808.Size = New System.Drawing.Size(15, 15)
        Panel2808.TabIndex = 338
        '
        'Panel2809
        '
        Panel2809.BackColor = System.Drawing.Color.White
        Panel2809.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2809.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2809.Location = New System.Drawing.Point(154, 28)
        Panel2809.Name = "Panel2809"
        Panel2809.Size = New System.Drawing.Size(15, 15)
        Panel2809.TabIndex = 337
        '
        'Panel2810
        '
        Panel2810.BackColor = System.Drawing.Color.White
        Panel2810.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2810.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2810.Location = New System.Drawing.Point(140, 28)
        Panel2810.Name = "Panel2810"
        Panel2810.Size = New System.Drawing.Size(15, 15)
        Panel2810.TabIndex = 336
        '
        'Panel2811
        '
        Panel2811.BackColor = System.Drawing.Color.White
        Panel2811.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2811.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2811.Location = New System.Drawing.Point(126, 28)
        Panel2811.Name = "Panel2811"
        Panel2811.Size = New System.Drawing.Size(15, 15)
        Panel2811.TabIndex = 335
        '
        'Panel2812
        '
        Panel2812.BackColor = System.Drawing.Color.White
        Panel2812.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2812.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2812.Location = New System.Drawing.Point(112, 28)
        Panel2812.Name = "Panel2812"
        Panel2812.Size = New System.Drawing.Size(15, 15)
        Panel2812.TabIndex = 334
        '
        'Panel2813
        '
        Panel2813.BackColor = System.Drawing.Color.White
        Panel2813.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2813.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2813.Location = New System.Drawing.Point(98, 28)
        Panel2813.Name = "Panel2813"
        Panel2813.Size = New System.Drawing.Size(15, 15)
        Panel2813.TabIndex = 333
        '
        'Panel2814
        '
        Panel2814.BackColor = System.Drawing.Color.White
        Panel2814.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2814.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2814.Location = New System.Drawing.Point(84, 28)
        Panel2814.Name = "Panel2814"
        Panel2814.Size = New System.Drawing.Size(15, 15)
        Panel2814.TabIndex = 332
        '
        'Panel2815
        '
        Panel2815.BackColor = System.Drawing.Color.White
        Panel2815.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2815.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2815.Location = New System.Drawing.Point(70, 28)
        Panel2815.Name = "Panel2815"
        Panel2815.Size = New System.Drawing.Size(15, 15)
        Panel2815.TabIndex = 331
        '
        'Panel2816
        '
        Panel2816.BackColor = System.Drawing.Color.White
        Panel2816.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2816.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2816.Location = New System.Drawing.Point(56, 28)
        Panel2816.Name = "Panel2816"
        Panel2816.Size = New System.Drawing.Size(15, 15)
        Panel2816.TabIndex = 330
        '
        'Panel2817
        '
        Panel2817.BackColor = System.Drawing.Color.White
        Panel2817.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2817.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2817.Location = New System.Drawing.Point(42, 28)
        Panel2817.Name = "Panel2817"
        Panel2817.Size = New System.Drawing.Size(15, 15)
        Panel2817.TabIndex = 329
        '
        'Panel2818
        '
        Panel2818.BackColor = System.Drawing.Color.White
        Panel2818.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2818.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2818.Location = New System.Drawing.Point(28, 28)
        Panel2818.Name = "Panel2818"
        Panel2818.Size = New System.Drawing.Size(15, 15)
        Panel2818.TabIndex = 328
        '
        'Panel2819
        '
        Panel2819.BackColor = System.Drawing.Color.White
        Panel2819.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2819.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2819.Location = New System.Drawing.Point(14, 28)
        Panel2819.Name = "Panel2819"
        Panel2819.Size = New System.Drawing.Size(15, 15)
        Panel2819.TabIndex = 327
        '
        'Panel2820
        '
        Panel2820.BackColor = System.Drawing.Color.White
        Panel2820.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2820.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2820.Location = New System.Drawing.Point(0, 28)
        Panel2820.Name = "Panel2820"
        Panel2820.Size = New System.Drawing.Size(15, 15)
        Panel2820.TabIndex = 326
        '
        'Panel2821
        '
        Panel2821.BackColor = System.Drawing.Color.White
        Panel2821.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2821.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2821.Location = New System.Drawing.Point(546, 14)
        Panel2821.Name = "Panel2821"
        Panel2821.Size = New System.Drawing.Size(15, 15)
        Panel2821.TabIndex = 325
        '
        'Panel2822
        '
        Panel2822.BackColor = System.Drawing.Color.White
        Panel2822.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2822.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2822.Location = New System.Drawing.Point(546, 0)
        Panel2822.Name = "Panel2822"
        Panel2822.Size = New System.Drawing.Size(15, 15)
        Panel2822.TabIndex = 285
        '
        'Panel2823
        '
        Panel2823.BackColor = System.Drawing.Color.White
        Panel2823.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2823.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2823.Location = New System.Drawing.Point(532, 14)
        Panel2823.Name = "Panel2823"
        Panel2823.Size = New System.Drawing.Size(15, 15)
        Panel2823.TabIndex = 324
        '
        'Panel2824
        '
        Panel2824.BackColor = System.Drawing.Color.White
        Panel2824.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2824.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2824.Location = New System.Drawing.Point(532, 0)
        Panel2824.Name = "Panel2824"
        Panel2824.Size = New System.Drawing.Size(15, 15)
        Panel2824.TabIndex = 284
        '
        'Panel2825
        '
        Panel2825.BackColor = System.Drawing.Color.White
        Panel2825.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2825.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2825.Location = New System.Drawing.Point(518, 14)
        Panel2825.Name = "Panel2825"
        Panel2825.Size = New System.Drawing.Size(15, 15)
        Panel2825.TabIndex = 323
        '
        'Panel2826
        '
        Panel2826.BackColor = System.Drawing.Color.White
        Panel2826.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2826.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2826.Location = New System.Drawing.Point(518, 0)
        Panel2826.Name = "Panel2826"
        Panel2826.Size = New System.Drawing.Size(15, 15)
        Panel2826.TabIndex = 283
        '
        'Panel2827
        '
        Panel2827.BackColor = System.Drawing.Color.White
        Panel2827.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2827.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2827.Location = New System.Drawing.Point(504, 14)
        Panel2827.Name = "Panel2827"
        Panel2827.Size = New System.Drawing.Size(15, 15)
        Panel2827.TabIndex = 322
        '
        'Panel2828
        '
        Panel2828.BackColor = System.Drawing.Color.White
        Panel2828.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2828.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2828.Location = New System.Drawing.Point(504, 0)
        Panel2828.Name = "Panel2828"
        Panel2828.Size = New System.Drawing.Size(15, 15)
        Panel2828.TabIndex = 282
        '
        'Panel2829
        '
        Panel2829.BackColor = System.Drawing.Color.White
        Panel2829.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2829.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2829.Location = New System.Drawing.Point(490, 14)
        Panel2829.Name = "Panel2829"
        Panel2829.Size = New System.Drawing.Size(15, 15)
        Panel2829.TabIndex = 321
        '
        'Panel2830
        '
        Panel2830.BackColor = System.Drawing.Color.White
        Panel2830.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2830.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2830.Location = New System.Drawing.Point(490, 0)
        Panel2830.Name = "Panel2830"
        Panel2830.Size = New System.Drawing.Size(15, 15)
        Panel2830.TabIndex = 281
        '
        'Panel2831
        '
        Panel2831.BackColor = System.Drawing.Color.White
        Panel2831.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2831.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2831.Location = New System.Drawing.Point(476, 14)
        Panel2831.Name = "Panel2831"
        Panel2831.Size = New System.Drawing.Size(15, 15)
        Panel2831.TabIndex = 320
        '
        'Panel2832
        '
        Panel2832.BackColor = System.Drawing.Color.White
        Panel2832.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2832.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2832.Location = New System.Drawing.Point(476, 0)
        Panel2832.Name = "Panel2832"
        Panel2832.Size = New System.Drawing.Size(15, 15)
        Panel2832.TabIndex = 280
        '
        'Panel2833
        '
        Panel2833.BackColor = System.Drawing.Color.White
        Panel2833.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2833.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2833.Location = New System.Drawing.Point(462, 14)
        Panel2833.Name = "Panel2833"
        Panel2833.Size = New System.Drawing.Size(15, 15)
        Panel2833.TabIndex = 319
        '
        'Panel2834
        '
        Panel2834.BackColor = System.Drawing.Color.White
        Panel2834.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2834.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2834.Location = New System.Drawing.Point(462, 0)
        Panel2834.Name = "Panel2834"
        Panel2834.Size = New System.Drawing.Size(15, 15)
        Panel2834.TabIndex = 279
        '
        'Panel2835
        '
        Panel2835.BackColor = System.Drawing.Color.White
        Panel2835.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2835.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2835.Location = New System.Drawing.Point(448, 14)
        Panel2835.Name = "Panel2835"
        Panel2835.Size = New System.Drawing.Size(15, 15)
        Panel2835.TabIndex = 318
        '
        'Panel2836
        '
        Panel2836.BackColor = System.Drawing.Color.White
        Panel2836.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2836.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2836.Location = New System.Drawing.Point(448, 0)
        Panel2836.Name = "Panel2836"
        Panel2836.Size = New System.Drawing.Size(15, 15)
        Panel2836.TabIndex = 278
        '
        'Panel2837
        '
        Panel2837.BackColor = System.Drawing.Color.White
        Panel2837.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2837.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2837.Location = New System.Drawing.Point(434, 14)
        Panel2837.Name = "Panel2837"
        Panel2837.Size = New System.Drawing.Size(15, 15)
        Panel2837.TabIndex = 317
        '
        'Panel2838
        '
        Panel2838.BackColor = System.Drawing.Color.White
        Panel2838.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2838.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2838.Location = New System.Drawing.Point(434, 0)
        Panel2838.Name = "Panel2838"
        Panel2838.Size = New System.Drawing.Size(15, 15)
        Panel2838.TabIndex = 277
        '
        'Panel2839
        '
        Panel2839.BackColor = System.Drawing.Color.White
        Panel2839.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2839.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2839.Location = New System.Drawing.Point(420, 14)
        Panel2839.Name = "Panel2839"
        Panel2839.Size = New System.Drawing.Size(15, 15)
        Panel2839.TabIndex = 316
        '
        'Panel2840
        '
        Panel2840.BackColor = System.Drawing.Color.White
        Panel2840.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2840.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2840.Location = New System.Drawing.Point(420, 0)
        Panel2840.Name = "Panel2840"
        Panel2840.Size = New System.Drawing.Size(15, 15)
        Panel2840.TabIndex = 276
        '
        'Panel2841
        '
        Panel2841.BackColor = System.Drawing.Color.White
        Panel2841.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2841.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2841.Location = New System.Drawing.Point(406, 14)
        Panel2841.Name = "Panel2841"
        Panel2841.Size = New System.Drawing.Size(15, 15)
        Panel2841.TabIndex = 315
        '
        'Panel2842
        '
        Panel2842.BackColor = System.Drawing.Color.White
        Panel2842.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2842.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2842.Location = New System.Drawing.Point(406, 0)
        Panel2842.Name = "Panel2842"
        Panel2842.Size = New System.Drawing.Size(15, 15)
        Panel2842.TabIndex = 275
        '
        'Panel2843
        '
        Panel2843.BackColor = System.Drawing.Color.White
        Panel2843.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2843.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2843.Location = New System.Drawing.Point(392, 14)
        Panel2843.Name = "Panel2843"
        Panel2843.Size = New System.Drawing.Size(15, 15)
        Panel2843.TabIndex = 314
        '
        'Panel2844
        '
        Panel2844.BackColor = System.Drawing.Color.White
        Panel2844.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2844.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2844.Location = New System.Drawing.Point(392, 0)
        Panel2844.Name = "Panel2844"
        Panel2844.Size = New System.Drawing.Size(15, 15)
        Panel2844.TabIndex = 274
        '
        'Panel2845
        '
        Panel2845.BackColor = System.Drawing.Color.White
        Panel2845.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2845.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2845.Location = New System.Drawing.Point(378, 14)
        Panel2845.Name = "Panel2845"
        Panel2845.Size = New System.Drawing.Size(15, 15)
        Panel2845.TabIndex = 313
        '
        'Panel2846
        '
        Panel2846.BackColor = System.Drawing.Color.White
        Panel2846.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2846.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2846.Location = New System.Drawing.Point(378, 0)
        Panel2846.Name = "Panel2846"
        Panel2846.Size = New System.Drawing.Size(15, 15)
        Panel2846.TabIndex = 273
        '
        'Panel2847
        '
        Panel2847.BackColor = System.Drawing.Color.White
        Panel2847.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2847.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2847.Location = New System.Drawing.Point(364, 14)
        Panel2847.Name = "Panel2847"
        Panel2847.Size = New System.Drawing.Size(15, 15)
        Panel2847.TabIndex = 312
        '
        'Panel2848
        '
        Panel2848.BackColor = System.Drawing.Color.White
        Panel2848.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2848.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2848.Location = New System.Drawing.Point(364, 0)
        Panel2848.Name = "Panel2848"
        Panel2848.Size = New System.Drawing.Size(15, 15)
        Panel2848.TabIndex = 272
        '
        'Panel2849
        '
        Panel2849.BackColor = System.Drawing.Color.White
        Panel2849.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2849.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2849.Location = New System.Drawing.Point(350, 14)
        Panel2849.Name = "Panel2849"
        Panel2849.Size = New System.Drawing.Size(15, 15)
        Panel2849.TabIndex = 311
        '
        'Panel2850
        '
        Panel2850.BackColor = System.Drawing.Color.White
        Panel2850.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2850.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2850.Location = New System.Drawing.Point(350, 0)
        Panel2850.Name = "Panel2850"
        Panel2850.Size = New System.Drawing.Size(15, 15)
        Panel2850.TabIndex = 271
        '
        'Panel2851
        '
        Panel2851.BackColor = System.Drawing.Color.White
        Panel2851.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2851.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2851.Location = New System.Drawing.Point(336, 14)
        Panel2851.Name = "Panel2851"
        Panel2851.Size = New System.Drawing.Size(15, 15)
        Panel2851.TabIndex = 310
        '
        'Panel2852
        '
        Panel2852.BackColor = System.Drawing.Color.White
        Panel2852.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2852.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2852.Location = New System.Drawing.Point(336, 0)
        Panel2852.Name = "Panel2852"
        Panel2852.Size = New System.Drawing.Size(15, 15)
        Panel2852.TabIndex = 270
        '
        'Panel2853
        '
        Panel2853.BackColor = System.Drawing.Color.White
        Panel2853.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2853.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2853.Location = New System.Drawing.Point(322, 14)
        Panel2853.Name = "Panel2853"
        Panel2853.Size = New System.Drawing.Size(15, 15)
        Panel2853.TabIndex = 309
        '
        'Panel2854
        '
        Panel2854.BackColor = System.Drawing.Color.White
        Panel2854.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2854.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2854.Location = New System.Drawing.Point(322, 0)
        Panel2854.Name = "Panel2854"
        Panel2854.Size = New System.Drawing.Size(15, 15)
        Panel2854.TabIndex = 269
        '
        'Panel2855
        '
        Panel2855.BackColor = System.Drawing.Color.White
        Panel2855.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2855.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2855.Location = New System.Drawing.Point(308, 14)
        Panel2855.Name = "Panel2855"
        Panel2855.Size = New System.Drawing.Size(15, 15)
        Panel2855.TabIndex = 308
        '
        'Panel2856
        '
        Panel2856.BackColor = System.Drawing.Color.White
        Panel2856.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2856.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2856.Location = New System.Drawing.Point(308, 0)
        Panel2856.Name = "Panel2856"
        Panel2856.Size = New System.Drawing.Size(15, 15)
        Panel2856.TabIndex = 268
        '
        'Panel2857
        '
        Panel2857.BackColor = System.Drawing.Color.White
        Panel2857.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2857.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2857.Location = New System.Drawing.Point(294, 14)
        Panel2857.Name = "Panel2857"
        Panel2857.Size = New System.Drawing.Size(15, 15)
        Panel2857.TabIndex = 307
        '
        'Panel2858
        '
        Panel2858.BackColor = System.Drawing.Color.White
        Panel2858.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2858.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2858.Location = New System.Drawing.Point(294, 0)
        Panel2858.Name = "Panel2858"
        Panel2858.Size = New System.Drawing.Size(15, 15)
        Panel2858.TabIndex = 267
        '
        'Panel2859
        '
        Panel2859.BackColor = System.Drawing.Color.White
        Panel2859.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2859.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2859.Location = New System.Drawing.Point(280, 14)
        Panel2859.Name = "Panel2859"
        Panel2859.Size = New System.Drawing.Size(15, 15)
        Panel2859.TabIndex = 306
        '
        'Panel2860
        '
        Panel2860.BackColor = System.Drawing.Color.White
        Panel2860.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2860.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2860.Location = New System.Drawing.Point(280, 0)
        Panel2860.Name = "Panel2860"
        Panel2860.Size = New System.Drawing.Size(15, 15)
        Panel2860.TabIndex = 266
        '
        'Panel2861
        '
        Panel2861.BackColor = System.Drawing.Color.White
        Panel2861.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2861.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2861.Location = New System.Drawing.Point(266, 14)
        Panel2861.Name = "Panel2861"
        Panel2861.Size = New System.Drawing.Size(15, 15)
        Panel2861.TabIndex = 305
        '
        'Panel2862
        '
        Panel2862.BackColor = System.Drawing.Color.White
        Panel2862.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel2862.Cursor = System.Windows.Forms.Cursors.Hand
        Panel2862.Location = New System.Drawing.Point(266, 0)
        Panel2862.Name = "Panel2862"
        Panel2862.Size = New System.Drawing.Size(15, 15)
        Panel2862.TabIndex = 265
        '
        'Panel2863
        '
        Panel2863.BackColor = System.Drawing.Color.White
    End Sub

End Class
