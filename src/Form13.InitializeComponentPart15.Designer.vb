Partial Class Form13
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
        Me.Panel2762.Size = New System.Drawing.Size(15, 15)
        Me.Panel2762.TabIndex = 384
        '
        'Panel2763
        '
        Me.Panel2763.BackColor = System.Drawing.Color.White
        Me.Panel2763.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2763.Location = New System.Drawing.Point(238, 42)
        Me.Panel2763.Name = "Panel2763"
        Me.Panel2763.Size = New System.Drawing.Size(15, 15)
        Me.Panel2763.TabIndex = 383
        '
        'Panel2764
        '
        Me.Panel2764.BackColor = System.Drawing.Color.White
        Me.Panel2764.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2764.Location = New System.Drawing.Point(224, 42)
        Me.Panel2764.Name = "Panel2764"
        Me.Panel2764.Size = New System.Drawing.Size(15, 15)
        Me.Panel2764.TabIndex = 382
        '
        'Panel2765
        '
        Me.Panel2765.BackColor = System.Drawing.Color.White
        Me.Panel2765.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2765.Location = New System.Drawing.Point(210, 42)
        Me.Panel2765.Name = "Panel2765"
        Me.Panel2765.Size = New System.Drawing.Size(15, 15)
        Me.Panel2765.TabIndex = 381
        '
        'Panel2766
        '
        Me.Panel2766.BackColor = System.Drawing.Color.White
        Me.Panel2766.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2766.Location = New System.Drawing.Point(196, 42)
        Me.Panel2766.Name = "Panel2766"
        Me.Panel2766.Size = New System.Drawing.Size(15, 15)
        Me.Panel2766.TabIndex = 380
        '
        'Panel2767
        '
        Me.Panel2767.BackColor = System.Drawing.Color.White
        Me.Panel2767.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2767.Location = New System.Drawing.Point(182, 42)
        Me.Panel2767.Name = "Panel2767"
        Me.Panel2767.Size = New System.Drawing.Size(15, 15)
        Me.Panel2767.TabIndex = 379
        '
        'Panel2768
        '
        Me.Panel2768.BackColor = System.Drawing.Color.White
        Me.Panel2768.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2768.Location = New System.Drawing.Point(168, 42)
        Me.Panel2768.Name = "Panel2768"
        Me.Panel2768.Size = New System.Drawing.Size(15, 15)
        Me.Panel2768.TabIndex = 378
        '
        'Panel2769
        '
        Me.Panel2769.BackColor = System.Drawing.Color.White
        Me.Panel2769.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2769.Location = New System.Drawing.Point(154, 42)
        Me.Panel2769.Name = "Panel2769"
        Me.Panel2769.Size = New System.Drawing.Size(15, 15)
        Me.Panel2769.TabIndex = 377
        '
        'Panel2770
        '
        Me.Panel2770.BackColor = System.Drawing.Color.White
        Me.Panel2770.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2770.Location = New System.Drawing.Point(140, 42)
        Me.Panel2770.Name = "Panel2770"
        Me.Panel2770.Size = New System.Drawing.Size(15, 15)
        Me.Panel2770.TabIndex = 376
        '
        'Panel2771
        '
        Me.Panel2771.BackColor = System.Drawing.Color.White
        Me.Panel2771.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2771.Location = New System.Drawing.Point(126, 42)
        Me.Panel2771.Name = "Panel2771"
        Me.Panel2771.Size = New System.Drawing.Size(15, 15)
        Me.Panel2771.TabIndex = 375
        '
        'Panel2772
        '
        Me.Panel2772.BackColor = System.Drawing.Color.White
        Me.Panel2772.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2772.Location = New System.Drawing.Point(112, 42)
        Me.Panel2772.Name = "Panel2772"
        Me.Panel2772.Size = New System.Drawing.Size(15, 15)
        Me.Panel2772.TabIndex = 374
        '
        'Panel2773
        '
        Me.Panel2773.BackColor = System.Drawing.Color.White
        Me.Panel2773.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2773.Location = New System.Drawing.Point(98, 42)
        Me.Panel2773.Name = "Panel2773"
        Me.Panel2773.Size = New System.Drawing.Size(15, 15)
        Me.Panel2773.TabIndex = 373
        '
        'Panel2774
        '
        Me.Panel2774.BackColor = System.Drawing.Color.White
        Me.Panel2774.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2774.Location = New System.Drawing.Point(84, 42)
        Me.Panel2774.Name = "Panel2774"
        Me.Panel2774.Size = New System.Drawing.Size(15, 15)
        Me.Panel2774.TabIndex = 372
        '
        'Panel2775
        '
        Me.Panel2775.BackColor = System.Drawing.Color.White
        Me.Panel2775.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2775.Location = New System.Drawing.Point(70, 42)
        Me.Panel2775.Name = "Panel2775"
        Me.Panel2775.Size = New System.Drawing.Size(15, 15)
        Me.Panel2775.TabIndex = 371
        '
        'Panel2776
        '
        Me.Panel2776.BackColor = System.Drawing.Color.White
        Me.Panel2776.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2776.Location = New System.Drawing.Point(56, 42)
        Me.Panel2776.Name = "Panel2776"
        Me.Panel2776.Size = New System.Drawing.Size(15, 15)
        Me.Panel2776.TabIndex = 370
        '
        'Panel2777
        '
        Me.Panel2777.BackColor = System.Drawing.Color.White
        Me.Panel2777.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2777.Location = New System.Drawing.Point(42, 42)
        Me.Panel2777.Name = "Panel2777"
        Me.Panel2777.Size = New System.Drawing.Size(15, 15)
        Me.Panel2777.TabIndex = 369
        '
        'Panel2778
        '
        Me.Panel2778.BackColor = System.Drawing.Color.White
        Me.Panel2778.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2778.Location = New System.Drawing.Point(28, 42)
        Me.Panel2778.Name = "Panel2778"
        Me.Panel2778.Size = New System.Drawing.Size(15, 15)
        Me.Panel2778.TabIndex = 368
        '
        'Panel2779
        '
        Me.Panel2779.BackColor = System.Drawing.Color.White
        Me.Panel2779.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2779.Location = New System.Drawing.Point(14, 42)
        Me.Panel2779.Name = "Panel2779"
        Me.Panel2779.Size = New System.Drawing.Size(15, 15)
        Me.Panel2779.TabIndex = 367
        '
        'Panel2780
        '
        Me.Panel2780.BackColor = System.Drawing.Color.White
        Me.Panel2780.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2780.Location = New System.Drawing.Point(0, 42)
        Me.Panel2780.Name = "Panel2780"
        Me.Panel2780.Size = New System.Drawing.Size(15, 15)
        Me.Panel2780.TabIndex = 366
        '
        'Panel2781
        '
        Me.Panel2781.BackColor = System.Drawing.Color.White
        Me.Panel2781.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2781.Location = New System.Drawing.Point(546, 28)
        Me.Panel2781.Name = "Panel2781"
        Me.Panel2781.Size = New System.Drawing.Size(15, 15)
        Me.Panel2781.TabIndex = 365
        '
        'Panel2782
        '
        Me.Panel2782.BackColor = System.Drawing.Color.White
        Me.Panel2782.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2782.Location = New System.Drawing.Point(532, 28)
        Me.Panel2782.Name = "Panel2782"
        Me.Panel2782.Size = New System.Drawing.Size(15, 15)
        Me.Panel2782.TabIndex = 364
        '
        'Panel2783
        '
        Me.Panel2783.BackColor = System.Drawing.Color.White
        Me.Panel2783.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2783.Location = New System.Drawing.Point(518, 28)
        Me.Panel2783.Name = "Panel2783"
        Me.Panel2783.Size = New System.Drawing.Size(15, 15)
        Me.Panel2783.TabIndex = 363
        '
        'Panel2784
        '
        Me.Panel2784.BackColor = System.Drawing.Color.White
        Me.Panel2784.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2784.Location = New System.Drawing.Point(504, 28)
        Me.Panel2784.Name = "Panel2784"
        Me.Panel2784.Size = New System.Drawing.Size(15, 15)
        Me.Panel2784.TabIndex = 362
        '
        'Panel2785
        '
        Me.Panel2785.BackColor = System.Drawing.Color.White
        Me.Panel2785.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2785.Location = New System.Drawing.Point(490, 28)
        Me.Panel2785.Name = "Panel2785"
        Me.Panel2785.Size = New System.Drawing.Size(15, 15)
        Me.Panel2785.TabIndex = 361
        '
        'Panel2786
        '
        Me.Panel2786.BackColor = System.Drawing.Color.White
        Me.Panel2786.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2786.Location = New System.Drawing.Point(476, 28)
        Me.Panel2786.Name = "Panel2786"
        Me.Panel2786.Size = New System.Drawing.Size(15, 15)
        Me.Panel2786.TabIndex = 360
        '
        'Panel2787
        '
        Me.Panel2787.BackColor = System.Drawing.Color.White
        Me.Panel2787.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2787.Location = New System.Drawing.Point(462, 28)
        Me.Panel2787.Name = "Panel2787"
        Me.Panel2787.Size = New System.Drawing.Size(15, 15)
        Me.Panel2787.TabIndex = 359
        '
        'Panel2788
        '
        Me.Panel2788.BackColor = System.Drawing.Color.White
        Me.Panel2788.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2788.Location = New System.Drawing.Point(448, 28)
        Me.Panel2788.Name = "Panel2788"
        Me.Panel2788.Size = New System.Drawing.Size(15, 15)
        Me.Panel2788.TabIndex = 358
        '
        'Panel2789
        '
        Me.Panel2789.BackColor = System.Drawing.Color.White
        Me.Panel2789.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2789.Location = New System.Drawing.Point(434, 28)
        Me.Panel2789.Name = "Panel2789"
        Me.Panel2789.Size = New System.Drawing.Size(15, 15)
        Me.Panel2789.TabIndex = 357
        '
        'Panel2790
        '
        Me.Panel2790.BackColor = System.Drawing.Color.White
        Me.Panel2790.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2790.Location = New System.Drawing.Point(420, 28)
        Me.Panel2790.Name = "Panel2790"
        Me.Panel2790.Size = New System.Drawing.Size(15, 15)
        Me.Panel2790.TabIndex = 356
        '
        'Panel2791
        '
        Me.Panel2791.BackColor = System.Drawing.Color.White
        Me.Panel2791.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2791.Location = New System.Drawing.Point(406, 28)
        Me.Panel2791.Name = "Panel2791"
        Me.Panel2791.Size = New System.Drawing.Size(15, 15)
        Me.Panel2791.TabIndex = 355
        '
        'Panel2792
        '
        Me.Panel2792.BackColor = System.Drawing.Color.White
        Me.Panel2792.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2792.Location = New System.Drawing.Point(392, 28)
        Me.Panel2792.Name = "Panel2792"
        Me.Panel2792.Size = New System.Drawing.Size(15, 15)
        Me.Panel2792.TabIndex = 354
        '
        'Panel2793
        '
        Me.Panel2793.BackColor = System.Drawing.Color.White
        Me.Panel2793.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2793.Location = New System.Drawing.Point(378, 28)
        Me.Panel2793.Name = "Panel2793"
        Me.Panel2793.Size = New System.Drawing.Size(15, 15)
        Me.Panel2793.TabIndex = 353
        '
        'Panel2794
        '
        Me.Panel2794.BackColor = System.Drawing.Color.White
        Me.Panel2794.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2794.Location = New System.Drawing.Point(364, 28)
        Me.Panel2794.Name = "Panel2794"
        Me.Panel2794.Size = New System.Drawing.Size(15, 15)
        Me.Panel2794.TabIndex = 352
        '
        'Panel2795
        '
        Me.Panel2795.BackColor = System.Drawing.Color.White
        Me.Panel2795.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2795.Location = New System.Drawing.Point(350, 28)
        Me.Panel2795.Name = "Panel2795"
        Me.Panel2795.Size = New System.Drawing.Size(15, 15)
        Me.Panel2795.TabIndex = 351
        '
        'Panel2796
        '
        Me.Panel2796.BackColor = System.Drawing.Color.White
        Me.Panel2796.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2796.Location = New System.Drawing.Point(336, 28)
        Me.Panel2796.Name = "Panel2796"
        Me.Panel2796.Size = New System.Drawing.Size(15, 15)
        Me.Panel2796.TabIndex = 350
        '
        'Panel2797
        '
        Me.Panel2797.BackColor = System.Drawing.Color.White
        Me.Panel2797.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2797.Location = New System.Drawing.Point(322, 28)
        Me.Panel2797.Name = "Panel2797"
        Me.Panel2797.Size = New System.Drawing.Size(15, 15)
        Me.Panel2797.TabIndex = 349
        '
        'Panel2798
        '
        Me.Panel2798.BackColor = System.Drawing.Color.White
        Me.Panel2798.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2798.Location = New System.Drawing.Point(308, 28)
        Me.Panel2798.Name = "Panel2798"
        Me.Panel2798.Size = New System.Drawing.Size(15, 15)
        Me.Panel2798.TabIndex = 348
        '
        'Panel2799
        '
        Me.Panel2799.BackColor = System.Drawing.Color.White
        Me.Panel2799.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2799.Location = New System.Drawing.Point(294, 28)
        Me.Panel2799.Name = "Panel2799"
        Me.Panel2799.Size = New System.Drawing.Size(15, 15)
        Me.Panel2799.TabIndex = 347
        '
        'Panel2800
        '
        Me.Panel2800.BackColor = System.Drawing.Color.White
        Me.Panel2800.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2800.Location = New System.Drawing.Point(280, 28)
        Me.Panel2800.Name = "Panel2800"
        Me.Panel2800.Size = New System.Drawing.Size(15, 15)
        Me.Panel2800.TabIndex = 346
        '
        'Panel2801
        '
        Me.Panel2801.BackColor = System.Drawing.Color.White
        Me.Panel2801.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2801.Location = New System.Drawing.Point(266, 28)
        Me.Panel2801.Name = "Panel2801"
        Me.Panel2801.Size = New System.Drawing.Size(15, 15)
        Me.Panel2801.TabIndex = 345
        '
        'Panel2802
        '
        Me.Panel2802.BackColor = System.Drawing.Color.White
        Me.Panel2802.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2802.Location = New System.Drawing.Point(252, 28)
        Me.Panel2802.Name = "Panel2802"
        Me.Panel2802.Size = New System.Drawing.Size(15, 15)
        Me.Panel2802.TabIndex = 344
        '
        'Panel2803
        '
        Me.Panel2803.BackColor = System.Drawing.Color.White
        Me.Panel2803.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2803.Location = New System.Drawing.Point(238, 28)
        Me.Panel2803.Name = "Panel2803"
        Me.Panel2803.Size = New System.Drawing.Size(15, 15)
        Me.Panel2803.TabIndex = 343
        '
        'Panel2804
        '
        Me.Panel2804.BackColor = System.Drawing.Color.White
        Me.Panel2804.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2804.Location = New System.Drawing.Point(224, 28)
        Me.Panel2804.Name = "Panel2804"
        Me.Panel2804.Size = New System.Drawing.Size(15, 15)
        Me.Panel2804.TabIndex = 342
        '
        'Panel2805
        '
        Me.Panel2805.BackColor = System.Drawing.Color.White
        Me.Panel2805.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2805.Location = New System.Drawing.Point(210, 28)
        Me.Panel2805.Name = "Panel2805"
        Me.Panel2805.Size = New System.Drawing.Size(15, 15)
        Me.Panel2805.TabIndex = 341
        '
        'Panel2806
        '
        Me.Panel2806.BackColor = System.Drawing.Color.White
        Me.Panel2806.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2806.Location = New System.Drawing.Point(196, 28)
        Me.Panel2806.Name = "Panel2806"
        Me.Panel2806.Size = New System.Drawing.Size(15, 15)
        Me.Panel2806.TabIndex = 340
        '
        'Panel2807
        '
        Me.Panel2807.BackColor = System.Drawing.Color.White
        Me.Panel2807.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2807.Location = New System.Drawing.Point(182, 28)
        Me.Panel2807.Name = "Panel2807"
        Me.Panel2807.Size = New System.Drawing.Size(15, 15)
        Me.Panel2807.TabIndex = 339
        '
        'Panel2808
        '
        Me.Panel2808.BackColor = System.Drawing.Color.White
        Me.Panel2808.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2808.Location = New System.Drawing.Point(168, 28)
        Me.Panel2808.Name = "Panel2808"
        Me.Panel2808.Size = New System.Drawing.Size(15, 15)
        Me.Panel2808.TabIndex = 338
        '
        'Panel2809
        '
        Me.Panel2809.BackColor = System.Drawing.Color.White
        Me.Panel2809.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2809.Location = New System.Drawing.Point(154, 28)
        Me.Panel2809.Name = "Panel2809"
        Me.Panel2809.Size = New System.Drawing.Size(15, 15)
        Me.Panel2809.TabIndex = 337
        '
        'Panel2810
        '
        Me.Panel2810.BackColor = System.Drawing.Color.White
        Me.Panel2810.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2810.Location = New System.Drawing.Point(140, 28)
        Me.Panel2810.Name = "Panel2810"
        Me.Panel2810.Size = New System.Drawing.Size(15, 15)
        Me.Panel2810.TabIndex = 336
        '
        'Panel2811
        '
        Me.Panel2811.BackColor = System.Drawing.Color.White
        Me.Panel2811.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2811.Location = New System.Drawing.Point(126, 28)
        Me.Panel2811.Name = "Panel2811"
        Me.Panel2811.Size = New System.Drawing.Size(15, 15)
        Me.Panel2811.TabIndex = 335
        '
        'Panel2812
        '
        Me.Panel2812.BackColor = System.Drawing.Color.White
        Me.Panel2812.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2812.Location = New System.Drawing.Point(112, 28)
        Me.Panel2812.Name = "Panel2812"
        Me.Panel2812.Size = New System.Drawing.Size(15, 15)
        Me.Panel2812.TabIndex = 334
        '
        'Panel2813
        '
        Me.Panel2813.BackColor = System.Drawing.Color.White
        Me.Panel2813.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2813.Location = New System.Drawing.Point(98, 28)
        Me.Panel2813.Name = "Panel2813"
        Me.Panel2813.Size = New System.Drawing.Size(15, 15)
        Me.Panel2813.TabIndex = 333
        '
        'Panel2814
        '
        Me.Panel2814.BackColor = System.Drawing.Color.White
        Me.Panel2814.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2814.Location = New System.Drawing.Point(84, 28)
        Me.Panel2814.Name = "Panel2814"
        Me.Panel2814.Size = New System.Drawing.Size(15, 15)
        Me.Panel2814.TabIndex = 332
        '
        'Panel2815
        '
        Me.Panel2815.BackColor = System.Drawing.Color.White
        Me.Panel2815.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2815.Location = New System.Drawing.Point(70, 28)
        Me.Panel2815.Name = "Panel2815"
        Me.Panel2815.Size = New System.Drawing.Size(15, 15)
        Me.Panel2815.TabIndex = 331
        '
        'Panel2816
        '
        Me.Panel2816.BackColor = System.Drawing.Color.White
        Me.Panel2816.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2816.Location = New System.Drawing.Point(56, 28)
        Me.Panel2816.Name = "Panel2816"
        Me.Panel2816.Size = New System.Drawing.Size(15, 15)
        Me.Panel2816.TabIndex = 330
        '
        'Panel2817
        '
        Me.Panel2817.BackColor = System.Drawing.Color.White
        Me.Panel2817.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2817.Location = New System.Drawing.Point(42, 28)
        Me.Panel2817.Name = "Panel2817"
        Me.Panel2817.Size = New System.Drawing.Size(15, 15)
        Me.Panel2817.TabIndex = 329
        '
        'Panel2818
        '
        Me.Panel2818.BackColor = System.Drawing.Color.White
        Me.Panel2818.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2818.Location = New System.Drawing.Point(28, 28)
        Me.Panel2818.Name = "Panel2818"
        Me.Panel2818.Size = New System.Drawing.Size(15, 15)
        Me.Panel2818.TabIndex = 328
        '
        'Panel2819
        '
        Me.Panel2819.BackColor = System.Drawing.Color.White
        Me.Panel2819.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2819.Location = New System.Drawing.Point(14, 28)
        Me.Panel2819.Name = "Panel2819"
        Me.Panel2819.Size = New System.Drawing.Size(15, 15)
        Me.Panel2819.TabIndex = 327
        '
        'Panel2820
        '
        Me.Panel2820.BackColor = System.Drawing.Color.White
        Me.Panel2820.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2820.Location = New System.Drawing.Point(0, 28)
        Me.Panel2820.Name = "Panel2820"
        Me.Panel2820.Size = New System.Drawing.Size(15, 15)
        Me.Panel2820.TabIndex = 326
        '
        'Panel2821
        '
        Me.Panel2821.BackColor = System.Drawing.Color.White
        Me.Panel2821.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2821.Location = New System.Drawing.Point(546, 14)
        Me.Panel2821.Name = "Panel2821"
        Me.Panel2821.Size = New System.Drawing.Size(15, 15)
        Me.Panel2821.TabIndex = 325
        '
        'Panel2822
        '
        Me.Panel2822.BackColor = System.Drawing.Color.White
        Me.Panel2822.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2822.Location = New System.Drawing.Point(546, 0)
        Me.Panel2822.Name = "Panel2822"
        Me.Panel2822.Size = New System.Drawing.Size(15, 15)
        Me.Panel2822.TabIndex = 285
        '
        'Panel2823
        '
        Me.Panel2823.BackColor = System.Drawing.Color.White
        Me.Panel2823.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2823.Location = New System.Drawing.Point(532, 14)
        Me.Panel2823.Name = "Panel2823"
        Me.Panel2823.Size = New System.Drawing.Size(15, 15)
        Me.Panel2823.TabIndex = 324
        '
        'Panel2824
        '
        Me.Panel2824.BackColor = System.Drawing.Color.White
        Me.Panel2824.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2824.Location = New System.Drawing.Point(532, 0)
        Me.Panel2824.Name = "Panel2824"
        Me.Panel2824.Size = New System.Drawing.Size(15, 15)
        Me.Panel2824.TabIndex = 284
        '
        'Panel2825
        '
        Me.Panel2825.BackColor = System.Drawing.Color.White
        Me.Panel2825.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2825.Location = New System.Drawing.Point(518, 14)
        Me.Panel2825.Name = "Panel2825"
        Me.Panel2825.Size = New System.Drawing.Size(15, 15)
        Me.Panel2825.TabIndex = 323
        '
        'Panel2826
        '
        Me.Panel2826.BackColor = System.Drawing.Color.White
        Me.Panel2826.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2826.Location = New System.Drawing.Point(518, 0)
        Me.Panel2826.Name = "Panel2826"
        Me.Panel2826.Size = New System.Drawing.Size(15, 15)
        Me.Panel2826.TabIndex = 283
        '
        'Panel2827
        '
        Me.Panel2827.BackColor = System.Drawing.Color.White
        Me.Panel2827.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2827.Location = New System.Drawing.Point(504, 14)
        Me.Panel2827.Name = "Panel2827"
        Me.Panel2827.Size = New System.Drawing.Size(15, 15)
        Me.Panel2827.TabIndex = 322
        '
        'Panel2828
        '
        Me.Panel2828.BackColor = System.Drawing.Color.White
        Me.Panel2828.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2828.Location = New System.Drawing.Point(504, 0)
        Me.Panel2828.Name = "Panel2828"
        Me.Panel2828.Size = New System.Drawing.Size(15, 15)
        Me.Panel2828.TabIndex = 282
        '
        'Panel2829
        '
        Me.Panel2829.BackColor = System.Drawing.Color.White
        Me.Panel2829.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2829.Location = New System.Drawing.Point(490, 14)
        Me.Panel2829.Name = "Panel2829"
        Me.Panel2829.Size = New System.Drawing.Size(15, 15)
        Me.Panel2829.TabIndex = 321
        '
        'Panel2830
        '
        Me.Panel2830.BackColor = System.Drawing.Color.White
        Me.Panel2830.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2830.Location = New System.Drawing.Point(490, 0)
        Me.Panel2830.Name = "Panel2830"
        Me.Panel2830.Size = New System.Drawing.Size(15, 15)
        Me.Panel2830.TabIndex = 281
        '
        'Panel2831
        '
        Me.Panel2831.BackColor = System.Drawing.Color.White
        Me.Panel2831.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2831.Location = New System.Drawing.Point(476, 14)
        Me.Panel2831.Name = "Panel2831"
        Me.Panel2831.Size = New System.Drawing.Size(15, 15)
        Me.Panel2831.TabIndex = 320
        '
        'Panel2832
        '
        Me.Panel2832.BackColor = System.Drawing.Color.White
        Me.Panel2832.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2832.Location = New System.Drawing.Point(476, 0)
        Me.Panel2832.Name = "Panel2832"
        Me.Panel2832.Size = New System.Drawing.Size(15, 15)
        Me.Panel2832.TabIndex = 280
        '
        'Panel2833
        '
        Me.Panel2833.BackColor = System.Drawing.Color.White
        Me.Panel2833.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2833.Location = New System.Drawing.Point(462, 14)
        Me.Panel2833.Name = "Panel2833"
        Me.Panel2833.Size = New System.Drawing.Size(15, 15)
        Me.Panel2833.TabIndex = 319
        '
        'Panel2834
        '
        Me.Panel2834.BackColor = System.Drawing.Color.White
        Me.Panel2834.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2834.Location = New System.Drawing.Point(462, 0)
        Me.Panel2834.Name = "Panel2834"
        Me.Panel2834.Size = New System.Drawing.Size(15, 15)
        Me.Panel2834.TabIndex = 279
        '
        'Panel2835
        '
        Me.Panel2835.BackColor = System.Drawing.Color.White
        Me.Panel2835.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2835.Location = New System.Drawing.Point(448, 14)
        Me.Panel2835.Name = "Panel2835"
        Me.Panel2835.Size = New System.Drawing.Size(15, 15)
        Me.Panel2835.TabIndex = 318
        '
        'Panel2836
        '
        Me.Panel2836.BackColor = System.Drawing.Color.White
        Me.Panel2836.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2836.Location = New System.Drawing.Point(448, 0)
        Me.Panel2836.Name = "Panel2836"
        Me.Panel2836.Size = New System.Drawing.Size(15, 15)
        Me.Panel2836.TabIndex = 278
        '
        'Panel2837
        '
        Me.Panel2837.BackColor = System.Drawing.Color.White
        Me.Panel2837.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2837.Location = New System.Drawing.Point(434, 14)
        Me.Panel2837.Name = "Panel2837"
        Me.Panel2837.Size = New System.Drawing.Size(15, 15)
        Me.Panel2837.TabIndex = 317
        '
        'Panel2838
        '
        Me.Panel2838.BackColor = System.Drawing.Color.White
        Me.Panel2838.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2838.Location = New System.Drawing.Point(434, 0)
        Me.Panel2838.Name = "Panel2838"
        Me.Panel2838.Size = New System.Drawing.Size(15, 15)
        Me.Panel2838.TabIndex = 277
        '
        'Panel2839
        '
        Me.Panel2839.BackColor = System.Drawing.Color.White
        Me.Panel2839.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2839.Location = New System.Drawing.Point(420, 14)
        Me.Panel2839.Name = "Panel2839"
        Me.Panel2839.Size = New System.Drawing.Size(15, 15)
        Me.Panel2839.TabIndex = 316
        '
        'Panel2840
        '
        Me.Panel2840.BackColor = System.Drawing.Color.White
        Me.Panel2840.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2840.Location = New System.Drawing.Point(420, 0)
        Me.Panel2840.Name = "Panel2840"
        Me.Panel2840.Size = New System.Drawing.Size(15, 15)
        Me.Panel2840.TabIndex = 276
        '
        'Panel2841
        '
        Me.Panel2841.BackColor = System.Drawing.Color.White
        Me.Panel2841.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2841.Location = New System.Drawing.Point(406, 14)
        Me.Panel2841.Name = "Panel2841"
        Me.Panel2841.Size = New System.Drawing.Size(15, 15)
        Me.Panel2841.TabIndex = 315
        '
        'Panel2842
        '
        Me.Panel2842.BackColor = System.Drawing.Color.White
        Me.Panel2842.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2842.Location = New System.Drawing.Point(406, 0)
        Me.Panel2842.Name = "Panel2842"
        Me.Panel2842.Size = New System.Drawing.Size(15, 15)
        Me.Panel2842.TabIndex = 275
        '
        'Panel2843
        '
        Me.Panel2843.BackColor = System.Drawing.Color.White
        Me.Panel2843.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2843.Location = New System.Drawing.Point(392, 14)
        Me.Panel2843.Name = "Panel2843"
        Me.Panel2843.Size = New System.Drawing.Size(15, 15)
        Me.Panel2843.TabIndex = 314
        '
        'Panel2844
        '
        Me.Panel2844.BackColor = System.Drawing.Color.White
        Me.Panel2844.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2844.Location = New System.Drawing.Point(392, 0)
        Me.Panel2844.Name = "Panel2844"
        Me.Panel2844.Size = New System.Drawing.Size(15, 15)
        Me.Panel2844.TabIndex = 274
        '
        'Panel2845
        '
        Me.Panel2845.BackColor = System.Drawing.Color.White
        Me.Panel2845.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2845.Location = New System.Drawing.Point(378, 14)
        Me.Panel2845.Name = "Panel2845"
        Me.Panel2845.Size = New System.Drawing.Size(15, 15)
        Me.Panel2845.TabIndex = 313
        '
        'Panel2846
        '
        Me.Panel2846.BackColor = System.Drawing.Color.White
        Me.Panel2846.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2846.Location = New System.Drawing.Point(378, 0)
        Me.Panel2846.Name = "Panel2846"
        Me.Panel2846.Size = New System.Drawing.Size(15, 15)
        Me.Panel2846.TabIndex = 273
        '
        'Panel2847
        '
        Me.Panel2847.BackColor = System.Drawing.Color.White
        Me.Panel2847.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2847.Location = New System.Drawing.Point(364, 14)
        Me.Panel2847.Name = "Panel2847"
        Me.Panel2847.Size = New System.Drawing.Size(15, 15)
        Me.Panel2847.TabIndex = 312
        '
        'Panel2848
        '
        Me.Panel2848.BackColor = System.Drawing.Color.White
        Me.Panel2848.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2848.Location = New System.Drawing.Point(364, 0)
        Me.Panel2848.Name = "Panel2848"
        Me.Panel2848.Size = New System.Drawing.Size(15, 15)
        Me.Panel2848.TabIndex = 272
        '
        'Panel2849
        '
        Me.Panel2849.BackColor = System.Drawing.Color.White
        Me.Panel2849.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2849.Location = New System.Drawing.Point(350, 14)
        Me.Panel2849.Name = "Panel2849"
        Me.Panel2849.Size = New System.Drawing.Size(15, 15)
        Me.Panel2849.TabIndex = 311
        '
        'Panel2850
        '
        Me.Panel2850.BackColor = System.Drawing.Color.White
        Me.Panel2850.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2850.Location = New System.Drawing.Point(350, 0)
        Me.Panel2850.Name = "Panel2850"
        Me.Panel2850.Size = New System.Drawing.Size(15, 15)
        Me.Panel2850.TabIndex = 271
        '
        'Panel2851
        '
        Me.Panel2851.BackColor = System.Drawing.Color.White
        Me.Panel2851.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2851.Location = New System.Drawing.Point(336, 14)
        Me.Panel2851.Name = "Panel2851"
        Me.Panel2851.Size = New System.Drawing.Size(15, 15)
        Me.Panel2851.TabIndex = 310
        '
        'Panel2852
        '
        Me.Panel2852.BackColor = System.Drawing.Color.White
        Me.Panel2852.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2852.Location = New System.Drawing.Point(336, 0)
        Me.Panel2852.Name = "Panel2852"
        Me.Panel2852.Size = New System.Drawing.Size(15, 15)
        Me.Panel2852.TabIndex = 270
        '
        'Panel2853
        '
        Me.Panel2853.BackColor = System.Drawing.Color.White
        Me.Panel2853.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2853.Location = New System.Drawing.Point(322, 14)
        Me.Panel2853.Name = "Panel2853"
        Me.Panel2853.Size = New System.Drawing.Size(15, 15)
        Me.Panel2853.TabIndex = 309
        '
        'Panel2854
        '
        Me.Panel2854.BackColor = System.Drawing.Color.White
        Me.Panel2854.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2854.Location = New System.Drawing.Point(322, 0)
        Me.Panel2854.Name = "Panel2854"
        Me.Panel2854.Size = New System.Drawing.Size(15, 15)
        Me.Panel2854.TabIndex = 269
        '
        'Panel2855
        '
        Me.Panel2855.BackColor = System.Drawing.Color.White
        Me.Panel2855.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2855.Location = New System.Drawing.Point(308, 14)
        Me.Panel2855.Name = "Panel2855"
        Me.Panel2855.Size = New System.Drawing.Size(15, 15)
        Me.Panel2855.TabIndex = 308
        '
        'Panel2856
        '
        Me.Panel2856.BackColor = System.Drawing.Color.White
        Me.Panel2856.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2856.Location = New System.Drawing.Point(308, 0)
        Me.Panel2856.Name = "Panel2856"
        Me.Panel2856.Size = New System.Drawing.Size(15, 15)
        Me.Panel2856.TabIndex = 268
        '
        'Panel2857
        '
        Me.Panel2857.BackColor = System.Drawing.Color.White
        Me.Panel2857.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2857.Location = New System.Drawing.Point(294, 14)
        Me.Panel2857.Name = "Panel2857"
        Me.Panel2857.Size = New System.Drawing.Size(15, 15)
        Me.Panel2857.TabIndex = 307
        '
        'Panel2858
        '
        Me.Panel2858.BackColor = System.Drawing.Color.White
        Me.Panel2858.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2858.Location = New System.Drawing.Point(294, 0)
        Me.Panel2858.Name = "Panel2858"
        Me.Panel2858.Size = New System.Drawing.Size(15, 15)
        Me.Panel2858.TabIndex = 267
        '
        'Panel2859
        '
        Me.Panel2859.BackColor = System.Drawing.Color.White
        Me.Panel2859.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2859.Location = New System.Drawing.Point(280, 14)
        Me.Panel2859.Name = "Panel2859"
        Me.Panel2859.Size = New System.Drawing.Size(15, 15)
        Me.Panel2859.TabIndex = 306
        '
        'Panel2860
        '
        Me.Panel2860.BackColor = System.Drawing.Color.White
        Me.Panel2860.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2860.Location = New System.Drawing.Point(280, 0)
        Me.Panel2860.Name = "Panel2860"
        Me.Panel2860.Size = New System.Drawing.Size(15, 15)
        Me.Panel2860.TabIndex = 266
        '
        'Panel2861
        '
        Me.Panel2861.BackColor = System.Drawing.Color.White
        Me.Panel2861.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2861.Location = New System.Drawing.Point(266, 14)
        Me.Panel2861.Name = "Panel2861"
        Me.Panel2861.Size = New System.Drawing.Size(15, 15)
        Me.Panel2861.TabIndex = 305
        '
        'Panel2862
        '
        Me.Panel2862.BackColor = System.Drawing.Color.White
        Me.Panel2862.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2862.Location = New System.Drawing.Point(266, 0)
        Me.Panel2862.Name = "Panel2862"
        Me.Panel2862.Size = New System.Drawing.Size(15, 15)
        Me.Panel2862.TabIndex = 265
        '
        'Panel2863
        '
        Me.Panel2863.BackColor = System.Drawing.Color.White
        Me.Panel2863.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2863.Location = New System.Drawing.Point(252, 14)
        Me.Panel2863.Name = "Panel2863"
        Me.Panel2863.Size = New System.Drawing.Size(15, 15)
        Me.Panel2863.TabIndex = 304
        '
        'Panel2864
        '
        Me.Panel2864.BackColor = System.Drawing.Color.White
        Me.Panel2864.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2864.Location = New System.Drawing.Point(252, 0)
        Me.Panel2864.Name = "Panel2864"
        Me.Panel2864.Size = New System.Drawing.Size(15, 15)
        Me.Panel2864.TabIndex = 264
        '
        'Panel2865
        '
        Me.Panel2865.BackColor = System.Drawing.Color.White
        Me.Panel2865.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2865.Location = New System.Drawing.Point(238, 14)
        Me.Panel2865.Name = "Panel2865"
        Me.Panel2865.Size = New System.Drawing.Size(15, 15)
        Me.Panel2865.TabIndex = 303
        '
        'Panel2866
        '
        Me.Panel2866.BackColor = System.Drawing.Color.White
        Me.Panel2866.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2866.Location = New System.Drawing.Point(238, 0)
        Me.Panel2866.Name = "Panel2866"
        Me.Panel2866.Size = New System.Drawing.Size(15, 15)
        Me.Panel2866.TabIndex = 263
        '
        'Panel2867
        '
        Me.Panel2867.BackColor = System.Drawing.Color.White
        Me.Panel2867.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2867.Location = New System.Drawing.Point(224, 14)
        Me.Panel2867.Name = "Panel2867"
        Me.Panel2867.Size = New System.Drawing.Size(15, 15)
        Me.Panel2867.TabIndex = 302
        '
        'Panel2868
        '
        Me.Panel2868.BackColor = System.Drawing.Color.White
        Me.Panel2868.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2868.Location = New System.Drawing.Point(224, 0)
        Me.Panel2868.Name = "Panel2868"
    End Sub

End Class
