Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
        '
        'Panel2278
        '
        Me.Panel2278.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2278.Location = New System.Drawing.Point(308, 210)
        Me.Panel2278.Name = "Panel2278"
        Me.Panel2278.Size = New System.Drawing.Size(15, 15)
        Me.Panel2278.TabIndex = 868
        '
        'Panel2279
        '
        Me.Panel2279.BackColor = System.Drawing.Color.White
        Me.Panel2279.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2279.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2279.Location = New System.Drawing.Point(294, 210)
        Me.Panel2279.Name = "Panel2279"
        Me.Panel2279.Size = New System.Drawing.Size(15, 15)
        Me.Panel2279.TabIndex = 867
        '
        'Panel2280
        '
        Me.Panel2280.BackColor = System.Drawing.Color.White
        Me.Panel2280.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2280.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2280.Location = New System.Drawing.Point(280, 210)
        Me.Panel2280.Name = "Panel2280"
        Me.Panel2280.Size = New System.Drawing.Size(15, 15)
        Me.Panel2280.TabIndex = 866
        '
        'Panel2281
        '
        Me.Panel2281.BackColor = System.Drawing.Color.White
        Me.Panel2281.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2281.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2281.Location = New System.Drawing.Point(266, 210)
        Me.Panel2281.Name = "Panel2281"
        Me.Panel2281.Size = New System.Drawing.Size(15, 15)
        Me.Panel2281.TabIndex = 865
        '
        'Panel2282
        '
        Me.Panel2282.BackColor = System.Drawing.Color.White
        Me.Panel2282.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2282.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2282.Location = New System.Drawing.Point(252, 210)
        Me.Panel2282.Name = "Panel2282"
        Me.Panel2282.Size = New System.Drawing.Size(15, 15)
        Me.Panel2282.TabIndex = 864
        '
        'Panel2283
        '
        Me.Panel2283.BackColor = System.Drawing.Color.White
        Me.Panel2283.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2283.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2283.Location = New System.Drawing.Point(238, 210)
        Me.Panel2283.Name = "Panel2283"
        Me.Panel2283.Size = New System.Drawing.Size(15, 15)
        Me.Panel2283.TabIndex = 863
        '
        'Panel2284
        '
        Me.Panel2284.BackColor = System.Drawing.Color.White
        Me.Panel2284.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2284.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2284.Location = New System.Drawing.Point(224, 210)
        Me.Panel2284.Name = "Panel2284"
        Me.Panel2284.Size = New System.Drawing.Size(15, 15)
        Me.Panel2284.TabIndex = 862
        '
        'Panel2285
        '
        Me.Panel2285.BackColor = System.Drawing.Color.White
        Me.Panel2285.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2285.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2285.Location = New System.Drawing.Point(210, 210)
        Me.Panel2285.Name = "Panel2285"
        Me.Panel2285.Size = New System.Drawing.Size(15, 15)
        Me.Panel2285.TabIndex = 861
        '
        'Panel2286
        '
        Me.Panel2286.BackColor = System.Drawing.Color.White
        Me.Panel2286.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2286.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2286.Location = New System.Drawing.Point(196, 210)
        Me.Panel2286.Name = "Panel2286"
        Me.Panel2286.Size = New System.Drawing.Size(15, 15)
        Me.Panel2286.TabIndex = 860
        '
        'Panel2287
        '
        Me.Panel2287.BackColor = System.Drawing.Color.White
        Me.Panel2287.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2287.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2287.Location = New System.Drawing.Point(182, 210)
        Me.Panel2287.Name = "Panel2287"
        Me.Panel2287.Size = New System.Drawing.Size(15, 15)
        Me.Panel2287.TabIndex = 859
        '
        'Panel2288
        '
        Me.Panel2288.BackColor = System.Drawing.Color.White
        Me.Panel2288.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2288.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2288.Location = New System.Drawing.Point(168, 210)
        Me.Panel2288.Name = "Panel2288"
        Me.Panel2288.Size = New System.Drawing.Size(15, 15)
        Me.Panel2288.TabIndex = 858
        '
        'Panel2289
        '
        Me.Panel2289.BackColor = System.Drawing.Color.White
        Me.Panel2289.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2289.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2289.Location = New System.Drawing.Point(154, 210)
        Me.Panel2289.Name = "Panel2289"
        Me.Panel2289.Size = New System.Drawing.Size(15, 15)
        Me.Panel2289.TabIndex = 857
        '
        'Panel2290
        '
        Me.Panel2290.BackColor = System.Drawing.Color.White
        Me.Panel2290.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2290.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2290.Location = New System.Drawing.Point(140, 210)
        Me.Panel2290.Name = "Panel2290"
        Me.Panel2290.Size = New System.Drawing.Size(15, 15)
        Me.Panel2290.TabIndex = 856
        '
        'Panel2291
        '
        Me.Panel2291.BackColor = System.Drawing.Color.White
        Me.Panel2291.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2291.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2291.Location = New System.Drawing.Point(126, 210)
        Me.Panel2291.Name = "Panel2291"
        Me.Panel2291.Size = New System.Drawing.Size(15, 15)
        Me.Panel2291.TabIndex = 855
        '
        'Panel2292
        '
        Me.Panel2292.BackColor = System.Drawing.Color.White
        Me.Panel2292.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2292.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2292.Location = New System.Drawing.Point(112, 210)
        Me.Panel2292.Name = "Panel2292"
        Me.Panel2292.Size = New System.Drawing.Size(15, 15)
        Me.Panel2292.TabIndex = 854
        '
        'Panel2293
        '
        Me.Panel2293.BackColor = System.Drawing.Color.White
        Me.Panel2293.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2293.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2293.Location = New System.Drawing.Point(98, 210)
        Me.Panel2293.Name = "Panel2293"
        Me.Panel2293.Size = New System.Drawing.Size(15, 15)
        Me.Panel2293.TabIndex = 853
        '
        'Panel2294
        '
        Me.Panel2294.BackColor = System.Drawing.Color.White
        Me.Panel2294.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2294.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2294.Location = New System.Drawing.Point(84, 210)
        Me.Panel2294.Name = "Panel2294"
        Me.Panel2294.Size = New System.Drawing.Size(15, 15)
        Me.Panel2294.TabIndex = 852
        '
        'Panel2295
        '
        Me.Panel2295.BackColor = System.Drawing.Color.White
        Me.Panel2295.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2295.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2295.Location = New System.Drawing.Point(70, 210)
        Me.Panel2295.Name = "Panel2295"
        Me.Panel2295.Size = New System.Drawing.Size(15, 15)
        Me.Panel2295.TabIndex = 851
        '
        'Panel2296
        '
        Me.Panel2296.BackColor = System.Drawing.Color.White
        Me.Panel2296.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2296.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2296.Location = New System.Drawing.Point(56, 210)
        Me.Panel2296.Name = "Panel2296"
        Me.Panel2296.Size = New System.Drawing.Size(15, 15)
        Me.Panel2296.TabIndex = 850
        '
        'Panel2297
        '
        Me.Panel2297.BackColor = System.Drawing.Color.White
        Me.Panel2297.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2297.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2297.Location = New System.Drawing.Point(42, 210)
        Me.Panel2297.Name = "Panel2297"
        Me.Panel2297.Size = New System.Drawing.Size(15, 15)
        Me.Panel2297.TabIndex = 849
        '
        'Panel2298
        '
        Me.Panel2298.BackColor = System.Drawing.Color.White
        Me.Panel2298.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2298.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2298.Location = New System.Drawing.Point(28, 210)
        Me.Panel2298.Name = "Panel2298"
        Me.Panel2298.Size = New System.Drawing.Size(15, 15)
        Me.Panel2298.TabIndex = 848
        '
        'Panel2299
        '
        Me.Panel2299.BackColor = System.Drawing.Color.White
        Me.Panel2299.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2299.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2299.Location = New System.Drawing.Point(14, 210)
        Me.Panel2299.Name = "Panel2299"
        Me.Panel2299.Size = New System.Drawing.Size(15, 15)
        Me.Panel2299.TabIndex = 847
        '
        'Panel2300
        '
        Me.Panel2300.BackColor = System.Drawing.Color.White
        Me.Panel2300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2300.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2300.Location = New System.Drawing.Point(0, 210)
        Me.Panel2300.Name = "Panel2300"
        Me.Panel2300.Size = New System.Drawing.Size(15, 15)
        Me.Panel2300.TabIndex = 846
        '
        'Panel2301
        '
        Me.Panel2301.BackColor = System.Drawing.Color.White
        Me.Panel2301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2301.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2301.Location = New System.Drawing.Point(546, 196)
        Me.Panel2301.Name = "Panel2301"
        Me.Panel2301.Size = New System.Drawing.Size(15, 15)
        Me.Panel2301.TabIndex = 845
        '
        'Panel2302
        '
        Me.Panel2302.BackColor = System.Drawing.Color.White
        Me.Panel2302.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2302.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2302.Location = New System.Drawing.Point(532, 196)
        Me.Panel2302.Name = "Panel2302"
        Me.Panel2302.Size = New System.Drawing.Size(15, 15)
        Me.Panel2302.TabIndex = 844
        '
        'Panel2303
        '
        Me.Panel2303.BackColor = System.Drawing.Color.White
        Me.Panel2303.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2303.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2303.Location = New System.Drawing.Point(518, 196)
        Me.Panel2303.Name = "Panel2303"
        Me.Panel2303.Size = New System.Drawing.Size(15, 15)
        Me.Panel2303.TabIndex = 843
        '
        'Panel2304
        '
        Me.Panel2304.BackColor = System.Drawing.Color.White
        Me.Panel2304.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2304.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2304.Location = New System.Drawing.Point(504, 196)
        Me.Panel2304.Name = "Panel2304"
        Me.Panel2304.Size = New System.Drawing.Size(15, 15)
        Me.Panel2304.TabIndex = 842
        '
        'Panel2305
        '
        Me.Panel2305.BackColor = System.Drawing.Color.White
        Me.Panel2305.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2305.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2305.Location = New System.Drawing.Point(490, 196)
        Me.Panel2305.Name = "Panel2305"
        Me.Panel2305.Size = New System.Drawing.Size(15, 15)
        Me.Panel2305.TabIndex = 841
        '
        'Panel2306
        '
        Me.Panel2306.BackColor = System.Drawing.Color.White
        Me.Panel2306.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2306.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2306.Location = New System.Drawing.Point(476, 196)
        Me.Panel2306.Name = "Panel2306"
        Me.Panel2306.Size = New System.Drawing.Size(15, 15)
        Me.Panel2306.TabIndex = 840
        '
        'Panel2307
        '
        Me.Panel2307.BackColor = System.Drawing.Color.White
        Me.Panel2307.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2307.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2307.Location = New System.Drawing.Point(462, 196)
        Me.Panel2307.Name = "Panel2307"
        Me.Panel2307.Size = New System.Drawing.Size(15, 15)
        Me.Panel2307.TabIndex = 839
        '
        'Panel2308
        '
        Me.Panel2308.BackColor = System.Drawing.Color.White
        Me.Panel2308.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2308.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2308.Location = New System.Drawing.Point(448, 196)
        Me.Panel2308.Name = "Panel2308"
        Me.Panel2308.Size = New System.Drawing.Size(15, 15)
        Me.Panel2308.TabIndex = 838
        '
        'Panel2309
        '
        Me.Panel2309.BackColor = System.Drawing.Color.White
        Me.Panel2309.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2309.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2309.Location = New System.Drawing.Point(434, 196)
        Me.Panel2309.Name = "Panel2309"
        Me.Panel2309.Size = New System.Drawing.Size(15, 15)
        Me.Panel2309.TabIndex = 837
        '
        'Panel2310
        '
        Me.Panel2310.BackColor = System.Drawing.Color.White
        Me.Panel2310.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2310.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2310.Location = New System.Drawing.Point(420, 196)
        Me.Panel2310.Name = "Panel2310"
        Me.Panel2310.Size = New System.Drawing.Size(15, 15)
        Me.Panel2310.TabIndex = 836
        '
        'Panel2311
        '
        Me.Panel2311.BackColor = System.Drawing.Color.White
        Me.Panel2311.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2311.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2311.Location = New System.Drawing.Point(406, 196)
        Me.Panel2311.Name = "Panel2311"
        Me.Panel2311.Size = New System.Drawing.Size(15, 15)
        Me.Panel2311.TabIndex = 835
        '
        'Panel2312
        '
        Me.Panel2312.BackColor = System.Drawing.Color.White
        Me.Panel2312.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2312.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2312.Location = New System.Drawing.Point(392, 196)
        Me.Panel2312.Name = "Panel2312"
        Me.Panel2312.Size = New System.Drawing.Size(15, 15)
        Me.Panel2312.TabIndex = 834
        '
        'Panel2313
        '
        Me.Panel2313.BackColor = System.Drawing.Color.White
        Me.Panel2313.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2313.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2313.Location = New System.Drawing.Point(378, 196)
        Me.Panel2313.Name = "Panel2313"
        Me.Panel2313.Size = New System.Drawing.Size(15, 15)
        Me.Panel2313.TabIndex = 833
        '
        'Panel2314
        '
        Me.Panel2314.BackColor = System.Drawing.Color.White
        Me.Panel2314.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2314.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2314.Location = New System.Drawing.Point(364, 196)
        Me.Panel2314.Name = "Panel2314"
        Me.Panel2314.Size = New System.Drawing.Size(15, 15)
        Me.Panel2314.TabIndex = 832
        '
        'Panel2315
        '
        Me.Panel2315.BackColor = System.Drawing.Color.White
        Me.Panel2315.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2315.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2315.Location = New System.Drawing.Point(350, 196)
        Me.Panel2315.Name = "Panel2315"
        Me.Panel2315.Size = New System.Drawing.Size(15, 15)
        Me.Panel2315.TabIndex = 831
        '
        'Panel2316
        '
        Me.Panel2316.BackColor = System.Drawing.Color.White
        Me.Panel2316.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2316.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2316.Location = New System.Drawing.Point(336, 196)
        Me.Panel2316.Name = "Panel2316"
        Me.Panel2316.Size = New System.Drawing.Size(15, 15)
        Me.Panel2316.TabIndex = 830
        '
        'Panel2317
        '
        Me.Panel2317.BackColor = System.Drawing.Color.White
        Me.Panel2317.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2317.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2317.Location = New System.Drawing.Point(322, 196)
        Me.Panel2317.Name = "Panel2317"
        Me.Panel2317.Size = New System.Drawing.Size(15, 15)
        Me.Panel2317.TabIndex = 829
        '
        'Panel2318
        '
        Me.Panel2318.BackColor = System.Drawing.Color.White
        Me.Panel2318.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2318.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2318.Location = New System.Drawing.Point(308, 196)
        Me.Panel2318.Name = "Panel2318"
        Me.Panel2318.Size = New System.Drawing.Size(15, 15)
        Me.Panel2318.TabIndex = 828
        '
        'Panel2319
        '
        Me.Panel2319.BackColor = System.Drawing.Color.White
        Me.Panel2319.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2319.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2319.Location = New System.Drawing.Point(294, 196)
        Me.Panel2319.Name = "Panel2319"
        Me.Panel2319.Size = New System.Drawing.Size(15, 15)
        Me.Panel2319.TabIndex = 827
        '
        'Panel2320
        '
        Me.Panel2320.BackColor = System.Drawing.Color.White
        Me.Panel2320.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2320.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2320.Location = New System.Drawing.Point(280, 196)
        Me.Panel2320.Name = "Panel2320"
        Me.Panel2320.Size = New System.Drawing.Size(15, 15)
        Me.Panel2320.TabIndex = 826
        '
        'Panel2321
        '
        Me.Panel2321.BackColor = System.Drawing.Color.White
        Me.Panel2321.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2321.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2321.Location = New System.Drawing.Point(266, 196)
        Me.Panel2321.Name = "Panel2321"
        Me.Panel2321.Size = New System.Drawing.Size(15, 15)
        Me.Panel2321.TabIndex = 825
        '
        'Panel2322
        '
        Me.Panel2322.BackColor = System.Drawing.Color.White
        Me.Panel2322.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2322.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2322.Location = New System.Drawing.Point(252, 196)
        Me.Panel2322.Name = "Panel2322"
        Me.Panel2322.Size = New System.Drawing.Size(15, 15)
        Me.Panel2322.TabIndex = 824
        '
        'Panel2323
        '
        Me.Panel2323.BackColor = System.Drawing.Color.White
        Me.Panel2323.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2323.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2323.Location = New System.Drawing.Point(238, 196)
        Me.Panel2323.Name = "Panel2323"
        Me.Panel2323.Size = New System.Drawing.Size(15, 15)
        Me.Panel2323.TabIndex = 823
        '
        'Panel2324
        '
        Me.Panel2324.BackColor = System.Drawing.Color.White
        Me.Panel2324.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2324.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2324.Location = New System.Drawing.Point(224, 196)
        Me.Panel2324.Name = "Panel2324"
        Me.Panel2324.Size = New System.Drawing.Size(15, 15)
        Me.Panel2324.TabIndex = 822
        '
        'Panel2325
        '
        Me.Panel2325.BackColor = System.Drawing.Color.White
        Me.Panel2325.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2325.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2325.Location = New System.Drawing.Point(210, 196)
        Me.Panel2325.Name = "Panel2325"
        Me.Panel2325.Size = New System.Drawing.Size(15, 15)
        Me.Panel2325.TabIndex = 821
        '
        'Panel2326
        '
        Me.Panel2326.BackColor = System.Drawing.Color.White
        Me.Panel2326.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2326.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2326.Location = New System.Drawing.Point(196, 196)
        Me.Panel2326.Name = "Panel2326"
        Me.Panel2326.Size = New System.Drawing.Size(15, 15)
        Me.Panel2326.TabIndex = 820
        '
        'Panel2327
        '
        Me.Panel2327.BackColor = System.Drawing.Color.White
        Me.Panel2327.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2327.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2327.Location = New System.Drawing.Point(182, 196)
        Me.Panel2327.Name = "Panel2327"
        Me.Panel2327.Size = New System.Drawing.Size(15, 15)
        Me.Panel2327.TabIndex = 819
        '
        'Panel2328
        '
        Me.Panel2328.BackColor = System.Drawing.Color.White
        Me.Panel2328.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2328.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2328.Location = New System.Drawing.Point(168, 196)
        Me.Panel2328.Name = "Panel2328"
        Me.Panel2328.Size = New System.Drawing.Size(15, 15)
        Me.Panel2328.TabIndex = 818
        '
        'Panel2329
        '
        Me.Panel2329.BackColor = System.Drawing.Color.White
        Me.Panel2329.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2329.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2329.Location = New System.Drawing.Point(154, 196)
        Me.Panel2329.Name = "Panel2329"
        Me.Panel2329.Size = New System.Drawing.Size(15, 15)
        Me.Panel2329.TabIndex = 817
        '
        'Panel2330
        '
        Me.Panel2330.BackColor = System.Drawing.Color.White
        Me.Panel2330.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2330.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2330.Location = New System.Drawing.Point(140, 196)
        Me.Panel2330.Name = "Panel2330"
        Me.Panel2330.Size = New System.Drawing.Size(15, 15)
        Me.Panel2330.TabIndex = 816
        '
        'Panel2331
        '
        Me.Panel2331.BackColor = System.Drawing.Color.White
        Me.Panel2331.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2331.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2331.Location = New System.Drawing.Point(126, 196)
        Me.Panel2331.Name = "Panel2331"
        Me.Panel2331.Size = New System.Drawing.Size(15, 15)
        Me.Panel2331.TabIndex = 815
        '
        'Panel2332
        '
        Me.Panel2332.BackColor = System.Drawing.Color.White
        Me.Panel2332.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2332.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2332.Location = New System.Drawing.Point(112, 196)
        Me.Panel2332.Name = "Panel2332"
        Me.Panel2332.Size = New System.Drawing.Size(15, 15)
        Me.Panel2332.TabIndex = 814
        '
        'Panel2333
        '
        Me.Panel2333.BackColor = System.Drawing.Color.White
        Me.Panel2333.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2333.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2333.Location = New System.Drawing.Point(98, 196)
        Me.Panel2333.Name = "Panel2333"
        Me.Panel2333.Size = New System.Drawing.Size(15, 15)
        Me.Panel2333.TabIndex = 813
        '
        'Panel2334
        '
        Me.Panel2334.BackColor = System.Drawing.Color.White
        Me.Panel2334.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2334.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2334.Location = New System.Drawing.Point(84, 196)
        Me.Panel2334.Name = "Panel2334"
        Me.Panel2334.Size = New System.Drawing.Size(15, 15)
        Me.Panel2334.TabIndex = 812
        '
        'Panel2335
        '
        Me.Panel2335.BackColor = System.Drawing.Color.White
        Me.Panel2335.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2335.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2335.Location = New System.Drawing.Point(70, 196)
        Me.Panel2335.Name = "Panel2335"
        Me.Panel2335.Size = New System.Drawing.Size(15, 15)
        Me.Panel2335.TabIndex = 811
        '
        'Panel2336
        '
        Me.Panel2336.BackColor = System.Drawing.Color.White
        Me.Panel2336.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2336.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2336.Location = New System.Drawing.Point(56, 196)
        Me.Panel2336.Name = "Panel2336"
        Me.Panel2336.Size = New System.Drawing.Size(15, 15)
        Me.Panel2336.TabIndex = 810
        '
        'Panel2337
        '
        Me.Panel2337.BackColor = System.Drawing.Color.White
        Me.Panel2337.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2337.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2337.Location = New System.Drawing.Point(42, 196)
        Me.Panel2337.Name = "Panel2337"
        Me.Panel2337.Size = New System.Drawing.Size(15, 15)
        Me.Panel2337.TabIndex = 809
        '
        'Panel2338
        '
        Me.Panel2338.BackColor = System.Drawing.Color.White
        Me.Panel2338.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2338.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2338.Location = New System.Drawing.Point(28, 196)
        Me.Panel2338.Name = "Panel2338"
        Me.Panel2338.Size = New System.Drawing.Size(15, 15)
        Me.Panel2338.TabIndex = 808
        '
        'Panel2339
        '
        Me.Panel2339.BackColor = System.Drawing.Color.White
        Me.Panel2339.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2339.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2339.Location = New System.Drawing.Point(14, 196)
        Me.Panel2339.Name = "Panel2339"
        Me.Panel2339.Size = New System.Drawing.Size(15, 15)
        Me.Panel2339.TabIndex = 807
        '
        'Panel2340
        '
        Me.Panel2340.BackColor = System.Drawing.Color.White
        Me.Panel2340.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2340.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2340.Location = New System.Drawing.Point(0, 196)
        Me.Panel2340.Name = "Panel2340"
        Me.Panel2340.Size = New System.Drawing.Size(15, 15)
        Me.Panel2340.TabIndex = 806
        '
        'Panel2342
        '
        Me.Panel2342.BackColor = System.Drawing.Color.White
        Me.Panel2342.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2342.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2342.Location = New System.Drawing.Point(532, 182)
        Me.Panel2342.Name = "Panel2342"
        Me.Panel2342.Size = New System.Drawing.Size(15, 15)
        Me.Panel2342.TabIndex = 804
        '
        'Panel2343
        '
        Me.Panel2343.BackColor = System.Drawing.Color.White
        Me.Panel2343.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2343.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2343.Location = New System.Drawing.Point(518, 182)
        Me.Panel2343.Name = "Panel2343"
        Me.Panel2343.Size = New System.Drawing.Size(15, 15)
        Me.Panel2343.TabIndex = 803
        '
        'Panel2344
        '
        Me.Panel2344.BackColor = System.Drawing.Color.White
        Me.Panel2344.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2344.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2344.Location = New System.Drawing.Point(504, 182)
        Me.Panel2344.Name = "Panel2344"
        Me.Panel2344.Size = New System.Drawing.Size(15, 15)
        Me.Panel2344.TabIndex = 802
        '
        'Panel2345
        '
        Me.Panel2345.BackColor = System.Drawing.Color.White
        Me.Panel2345.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2345.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2345.Location = New System.Drawing.Point(490, 182)
        Me.Panel2345.Name = "Panel2345"
        Me.Panel2345.Size = New System.Drawing.Size(15, 15)
        Me.Panel2345.TabIndex = 801
        '
        'Panel2346
        '
        Me.Panel2346.BackColor = System.Drawing.Color.White
        Me.Panel2346.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2346.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2346.Location = New System.Drawing.Point(476, 182)
        Me.Panel2346.Name = "Panel2346"
        Me.Panel2346.Size = New System.Drawing.Size(15, 15)
        Me.Panel2346.TabIndex = 800
        '
        'Panel2347
        '
        Me.Panel2347.BackColor = System.Drawing.Color.White
        Me.Panel2347.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2347.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2347.Location = New System.Drawing.Point(462, 182)
        Me.Panel2347.Name = "Panel2347"
        Me.Panel2347.Size = New System.Drawing.Size(15, 15)
        Me.Panel2347.TabIndex = 799
        '
        'Panel2348
        '
        Me.Panel2348.BackColor = System.Drawing.Color.White
        Me.Panel2348.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2348.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2348.Location = New System.Drawing.Point(448, 182)
        Me.Panel2348.Name = "Panel2348"
        Me.Panel2348.Size = New System.Drawing.Size(15, 15)
        Me.Panel2348.TabIndex = 798
        '
        'Panel2349
        '
        Me.Panel2349.BackColor = System.Drawing.Color.White
        Me.Panel2349.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2349.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2349.Location = New System.Drawing.Point(434, 182)
        Me.Panel2349.Name = "Panel2349"
        Me.Panel2349.Size = New System.Drawing.Size(15, 15)
        Me.Panel2349.TabIndex = 797
        '
        'Panel2350
        '
        Me.Panel2350.BackColor = System.Drawing.Color.White
        Me.Panel2350.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2350.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2350.Location = New System.Drawing.Point(420, 182)
        Me.Panel2350.Name = "Panel2350"
        Me.Panel2350.Size = New System.Drawing.Size(15, 15)
        Me.Panel2350.TabIndex = 796
        '
        'Panel2351
        '
        Me.Panel2351.BackColor = System.Drawing.Color.White
        Me.Panel2351.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2351.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2351.Location = New System.Drawing.Point(406, 182)
        Me.Panel2351.Name = "Panel2351"
        Me.Panel2351.Size = New System.Drawing.Size(15, 15)
        Me.Panel2351.TabIndex = 795
        '
        'Panel2352
        '
        Me.Panel2352.BackColor = System.Drawing.Color.White
        Me.Panel2352.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2352.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2352.Location = New System.Drawing.Point(392, 182)
        Me.Panel2352.Name = "Panel2352"
        Me.Panel2352.Size = New System.Drawing.Size(15, 15)
        Me.Panel2352.TabIndex = 794
        '
        'Panel2353
        '
        Me.Panel2353.BackColor = System.Drawing.Color.White
        Me.Panel2353.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2353.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2353.Location = New System.Drawing.Point(378, 182)
        Me.Panel2353.Name = "Panel2353"
        Me.Panel2353.Size = New System.Drawing.Size(15, 15)
        Me.Panel2353.TabIndex = 793
        '
        'Panel2354
        '
        Me.Panel2354.BackColor = System.Drawing.Color.White
        Me.Panel2354.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2354.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2354.Location = New System.Drawing.Point(364, 182)
        Me.Panel2354.Name = "Panel2354"
        Me.Panel2354.Size = New System.Drawing.Size(15, 15)
        Me.Panel2354.TabIndex = 792
        '
        'Panel2355
        '
        Me.Panel2355.BackColor = System.Drawing.Color.White
        Me.Panel2355.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2355.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2355.Location = New System.Drawing.Point(350, 182)
        Me.Panel2355.Name = "Panel2355"
        Me.Panel2355.Size = New System.Drawing.Size(15, 15)
        Me.Panel2355.TabIndex = 791
        '
        'Panel2356
        '
        Me.Panel2356.BackColor = System.Drawing.Color.White
        Me.Panel2356.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2356.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2356.Location = New System.Drawing.Point(336, 182)
        Me.Panel2356.Name = "Panel2356"
        Me.Panel2356.Size = New System.Drawing.Size(15, 15)
        Me.Panel2356.TabIndex = 790
        '
        'Panel2357
        '
        Me.Panel2357.BackColor = System.Drawing.Color.White
        Me.Panel2357.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2357.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2357.Location = New System.Drawing.Point(322, 182)
        Me.Panel2357.Name = "Panel2357"
        Me.Panel2357.Size = New System.Drawing.Size(15, 15)
        Me.Panel2357.TabIndex = 789
        '
        'Panel2358
        '
        Me.Panel2358.BackColor = System.Drawing.Color.White
        Me.Panel2358.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2358.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2358.Location = New System.Drawing.Point(308, 182)
        Me.Panel2358.Name = "Panel2358"
        Me.Panel2358.Size = New System.Drawing.Size(15, 15)
        Me.Panel2358.TabIndex = 788
        '
        'Panel2359
        '
        Me.Panel2359.BackColor = System.Drawing.Color.White
        Me.Panel2359.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2359.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2359.Location = New System.Drawing.Point(294, 182)
        Me.Panel2359.Name = "Panel2359"
        Me.Panel2359.Size = New System.Drawing.Size(15, 15)
        Me.Panel2359.TabIndex = 787
        '
        'Panel2360
        '
        Me.Panel2360.BackColor = System.Drawing.Color.White
        Me.Panel2360.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2360.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2360.Location = New System.Drawing.Point(280, 182)
        Me.Panel2360.Name = "Panel2360"
        Me.Panel2360.Size = New System.Drawing.Size(15, 15)
        Me.Panel2360.TabIndex = 786
        '
        'Panel2361
        '
        Me.Panel2361.BackColor = System.Drawing.Color.White
        Me.Panel2361.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2361.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2361.Location = New System.Drawing.Point(266, 182)
        Me.Panel2361.Name = "Panel2361"
        Me.Panel2361.Size = New System.Drawing.Size(15, 15)
        Me.Panel2361.TabIndex = 785
        '
        'Panel2362
        '
        Me.Panel2362.BackColor = System.Drawing.Color.White
        Me.Panel2362.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2362.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2362.Location = New System.Drawing.Point(252, 182)
        Me.Panel2362.Name = "Panel2362"
        Me.Panel2362.Size = New System.Drawing.Size(15, 15)
        Me.Panel2362.TabIndex = 784
        '
        'Panel2363
        '
        Me.Panel2363.BackColor = System.Drawing.Color.White
        Me.Panel2363.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2363.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2363.Location = New System.Drawing.Point(238, 182)
        Me.Panel2363.Name = "Panel2363"
        Me.Panel2363.Size = New System.Drawing.Size(15, 15)
        Me.Panel2363.TabIndex = 783
        '
        'Panel2364
        '
        Me.Panel2364.BackColor = System.Drawing.Color.White
        Me.Panel2364.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2364.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2364.Location = New System.Drawing.Point(224, 182)
        Me.Panel2364.Name = "Panel2364"
        Me.Panel2364.Size = New System.Drawing.Size(15, 15)
        Me.Panel2364.TabIndex = 782
        '
        'Panel2365
        '
        Me.Panel2365.BackColor = System.Drawing.Color.White
        Me.Panel2365.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2365.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2365.Location = New System.Drawing.Point(210, 182)
        Me.Panel2365.Name = "Panel2365"
        Me.Panel2365.Size = New System.Drawing.Size(15, 15)
        Me.Panel2365.TabIndex = 781
        '
        'Panel2366
        '
        Me.Panel2366.BackColor = System.Drawing.Color.White
        Me.Panel2366.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2366.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2366.Location = New System.Drawing.Point(196, 182)
        Me.Panel2366.Name = "Panel2366"
        Me.Panel2366.Size = New System.Drawing.Size(15, 15)
        Me.Panel2366.TabIndex = 780
        '
        'Panel2367
        '
        Me.Panel2367.BackColor = System.Drawing.Color.White
        Me.Panel2367.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2367.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2367.Location = New System.Drawing.Point(182, 182)
        Me.Panel2367.Name = "Panel2367"
        Me.Panel2367.Size = New System.Drawing.Size(15, 15)
        Me.Panel2367.TabIndex = 779
        '
        'Panel2368
        '
        Me.Panel2368.BackColor = System.Drawing.Color.White
        Me.Panel2368.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2368.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2368.Location = New System.Drawing.Point(168, 182)
        Me.Panel2368.Name = "Panel2368"
        Me.Panel2368.Size = New System.Drawing.Size(15, 15)
        Me.Panel2368.TabIndex = 778
        '
        'Panel2369
        '
        Me.Panel2369.BackColor = System.Drawing.Color.White
        Me.Panel2369.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2369.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2369.Location = New System.Drawing.Point(154, 182)
        Me.Panel2369.Name = "Panel2369"
        Me.Panel2369.Size = New System.Drawing.Size(15, 15)
        Me.Panel2369.TabIndex = 777
        '
        'Panel2370
        '
        Me.Panel2370.BackColor = System.Drawing.Color.White
        Me.Panel2370.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2370.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2370.Location = New System.Drawing.Point(140, 182)
        Me.Panel2370.Name = "Panel2370"
        Me.Panel2370.Size = New System.Drawing.Size(15, 15)
        Me.Panel2370.TabIndex = 776
        '
        'Panel2371
        '
        Me.Panel2371.BackColor = System.Drawing.Color.White
        Me.Panel2371.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2371.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2371.Location = New System.Drawing.Point(126, 182)
        Me.Panel2371.Name = "Panel2371"
        Me.Panel2371.Size = New System.Drawing.Size(15, 15)
        Me.Panel2371.TabIndex = 775
        '
        'Panel2372
        '
        Me.Panel2372.BackColor = System.Drawing.Color.White
        Me.Panel2372.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2372.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2372.Location = New System.Drawing.Point(112, 182)
        Me.Panel2372.Name = "Panel2372"
        Me.Panel2372.Size = New System.Drawing.Size(15, 15)
        Me.Panel2372.TabIndex = 774
        '
        'Panel2373
        '
        Me.Panel2373.BackColor = System.Drawing.Color.White
        Me.Panel2373.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2373.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2373.Location = New System.Drawing.Point(98, 182)
        Me.Panel2373.Name = "Panel2373"
        Me.Panel2373.Size = New System.Drawing.Size(15, 15)
        Me.Panel2373.TabIndex = 773
        '
        'Panel2374
        '
        Me.Panel2374.BackColor = System.Drawing.Color.White
        Me.Panel2374.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2374.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2374.Location = New System.Drawing.Point(84, 182)
        Me.Panel2374.Name = "Panel2374"
        Me.Panel2374.Size = New System.Drawing.Size(15, 15)
        Me.Panel2374.TabIndex = 772
        '
        'Panel2375
        '
        Me.Panel2375.BackColor = System.Drawing.Color.White
        Me.Panel2375.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2375.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2375.Location = New System.Drawing.Point(70, 182)
        Me.Panel2375.Name = "Panel2375"
        Me.Panel2375.Size = New System.Drawing.Size(15, 15)
        Me.Panel2375.TabIndex = 771
        '
        'Panel2376
        '
        Me.Panel2376.BackColor = System.Drawing.Color.White
        Me.Panel2376.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2376.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2376.Location = New System.Drawing.Point(56, 182)
        Me.Panel2376.Name = "Panel2376"
        Me.Panel2376.Size = New System.Drawing.Size(15, 15)
        Me.Panel2376.TabIndex = 770
        '
        'Panel2377
        '
        Me.Panel2377.BackColor = System.Drawing.Color.White
        Me.Panel2377.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2377.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2377.Location = New System.Drawing.Point(42, 182)
        Me.Panel2377.Name = "Panel2377"
        Me.Panel2377.Size = New System.Drawing.Size(15, 15)
        Me.Panel2377.TabIndex = 769
        '
        'Panel2378
        '
        Me.Panel2378.BackColor = System.Drawing.Color.White
        Me.Panel2378.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2378.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2378.Location = New System.Drawing.Point(28, 182)
        Me.Panel2378.Name = "Panel2378"
        Me.Panel2378.Size = New System.Drawing.Size(15, 15)
        Me.Panel2378.TabIndex = 768
        '
        'Panel2379
        '
        Me.Panel2379.BackColor = System.Drawing.Color.White
        Me.Panel2379.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2379.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2379.Location = New System.Drawing.Point(14, 182)
        Me.Panel2379.Name = "Panel2379"
        Me.Panel2379.Size = New System.Drawing.Size(15, 15)
        Me.Panel2379.TabIndex = 767
        '
        'Panel2380
        '
        Me.Panel2380.BackColor = System.Drawing.Color.White
        Me.Panel2380.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2380.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2380.Location = New System.Drawing.Point(0, 182)
        Me.Panel2380.Name = "Panel2380"
        Me.Panel2380.Size = New System.Drawing.Size(15, 15)
        Me.Panel2380.TabIndex = 766
        '
        'Panel2381
        '
        Me.Panel2381.BackColor = System.Drawing.Color.White
        Me.Panel2381.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2381.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2381.Location = New System.Drawing.Point(546, 168)
        Me.Panel2381.Name = "Panel2381"
        Me.Panel2381.Size = New System.Drawing.Size(15, 15)
        Me.Panel2381.TabIndex = 765
        '
        'Panel2382
        '
        Me.Panel2382.BackColor = System.Drawing.Color.White
        Me.Panel2382.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2382.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2382.Location = New System.Drawing.Point(532, 168)
        Me.Panel2382.Name = "Panel2382"
        Me.Panel2382.Size = New System.Drawing.Size(15, 15)
        Me.Panel2382.TabIndex = 764
        '
        'Panel2383
        '
        Me.Panel2383.BackColor = System.Drawing.Color.White
        Me.Panel2383.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2383.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2383.Location = New System.Drawing.Point(518, 168)
        Me.Panel2383.Name = "Panel2383"
        Me.Panel2383.Size = New System.Drawing.Size(15, 15)
        Me.Panel2383.TabIndex = 763
        '
        'Panel2384
        '
        Me.Panel2384.BackColor = System.Drawing.Color.White
        Me.Panel2384.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2384.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2384.Location = New System.Drawing.Point(504, 168)
        Me.Panel2384.Name = "Panel2384"
        Me.Panel2384.Size = New System.Drawing.Size(15, 15)
        Me.Panel2384.TabIndex = 762
        '
        'Panel2385
        '
        Me.Panel2385.BackColor = System.Drawing.Color.White
        Me.Panel2385.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2385.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2385.Location = New System.Drawing.Point(490, 168)
        Me.Panel2385.Name = "Panel2385"
        Me.Panel2385.Size = New System.Drawing.Size(15, 15)
        Me.Panel2385.TabIndex = 761
        '
        'Panel2386
        '
        Me.Panel2386.BackColor = System.Drawing.Color.White
        Me.Panel2386.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2386.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2386.Location = New System.Drawing.Point(476, 168)
        Me.Panel2386.Name = "Panel2386"
        Me.Panel2386.Size = New System.Drawing.Size(15, 15)
        Me.Panel2386.TabIndex = 760
        '
        'Panel2387
        '
        Me.Panel2387.BackColor = System.Drawing.Color.White
        Me.Panel2387.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2387.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2387.Location = New System.Drawing.Point(462, 168)
        Me.Panel2387.Name = "Panel2387"
        Me.Panel2387.Size = New System.Drawing.Size(15, 15)
        Me.Panel2387.TabIndex = 759
        '
        'Panel2388
        '
        Me.Panel2388.BackColor = System.Drawing.Color.White
        Me.Panel2388.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2388.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2388.Location = New System.Drawing.Point(448, 168)
        Me.Panel2388.Name = "Panel2388"
        Me.Panel2388.Size = New System.Drawing.Size(15, 15)
        Me.Panel2388.TabIndex = 758
        '
        'Panel2389
        '
        Me.Panel2389.BackColor = System.Drawing.Color.White
        Me.Panel2389.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2389.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2389.Location = New System.Drawing.Point(434, 168)
        Me.Panel2389.Name = "Panel2389"
        Me.Panel2389.Size = New System.Drawing.Size(15, 15)
        Me.Panel2389.TabIndex = 757
        '
        'Panel2390
        '
        Me.Panel2390.BackColor = System.Drawing.Color.White
        Me.Panel2390.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2390.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2390.Location = New System.Drawing.Point(420, 168)
        Me.Panel2390.Name = "Panel2390"
        Me.Panel2390.Size = New System.Drawing.Size(15, 15)
        Me.Panel2390.TabIndex = 756
        '
        'Panel2391
        '
        Me.Panel2391.BackColor = System.Drawing.Color.White
        Me.Panel2391.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2391.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2391.Location = New System.Drawing.Point(406, 168)
        Me.Panel2391.Name = "Panel2391"
        Me.Panel2391.Size = New System.Drawing.Size(15, 15)
        Me.Panel2391.TabIndex = 755
        '
        'Panel2392
        '
        Me.Panel2392.BackColor = System.Drawing.Color.White
        Me.Panel2392.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2392.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2392.Location = New System.Drawing.Point(392, 168)
        Me.Panel2392.Name = "Panel2392"
        Me.Panel2392.Size = New System.Drawing.Size(15, 15)
        Me.Panel2392.TabIndex = 754
        '
        'Panel2393
        '
        Me.Panel2393.BackColor = System.Drawing.Color.White
        Me.Panel2393.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2393.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2393.Location = New System.Drawing.Point(378, 168)
        Me.Panel2393.Name = "Panel2393"
        Me.Panel2393.Size = New System.Drawing.Size(15, 15)
        Me.Panel2393.TabIndex = 753
        '
        'Panel2394
        '
        Me.Panel2394.BackColor = System.Drawing.Color.White
        Me.Panel2394.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2394.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2394.Location = New System.Drawing.Point(364, 168)
        Me.Panel2394.Name = "Panel2394"
        Me.Panel2394.Size = New System.Drawing.Size(15, 15)
        Me.Panel2394.TabIndex = 752
        '
        'Panel2395
        '
        Me.Panel2395.BackColor = System.Drawing.Color.White
        Me.Panel2395.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2395.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2395.Location = New System.Drawing.Point(350, 168)
        Me.Panel2395.Name = "Panel2395"
        Me.Panel2395.Size = New System.Drawing.Size(15, 15)
        Me.Panel2395.TabIndex = 751
    End Sub
End Class
