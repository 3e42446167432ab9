Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart20()
        '
        'Panel2863
        '
        Me.Panel2863.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2863.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2863.Location = New System.Drawing.Point(252, 14)
        Me.Panel2863.Name = "Panel2863"
        Me.Panel2863.Size = New System.Drawing.Size(15, 15)
        Me.Panel2863.TabIndex = 304
        '
        'Panel2864
        '
        Me.Panel2864.BackColor = System.Drawing.Color.White
        Me.Panel2864.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2864.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2864.Location = New System.Drawing.Point(252, 0)
        Me.Panel2864.Name = "Panel2864"
        Me.Panel2864.Size = New System.Drawing.Size(15, 15)
        Me.Panel2864.TabIndex = 264
        '
        'Panel2865
        '
        Me.Panel2865.BackColor = System.Drawing.Color.White
        Me.Panel2865.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2865.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2865.Location = New System.Drawing.Point(238, 14)
        Me.Panel2865.Name = "Panel2865"
        Me.Panel2865.Size = New System.Drawing.Size(15, 15)
        Me.Panel2865.TabIndex = 303
        '
        'Panel2866
        '
        Me.Panel2866.BackColor = System.Drawing.Color.White
        Me.Panel2866.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2866.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2866.Location = New System.Drawing.Point(238, 0)
        Me.Panel2866.Name = "Panel2866"
        Me.Panel2866.Size = New System.Drawing.Size(15, 15)
        Me.Panel2866.TabIndex = 263
        '
        'Panel2867
        '
        Me.Panel2867.BackColor = System.Drawing.Color.White
        Me.Panel2867.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2867.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2867.Location = New System.Drawing.Point(224, 14)
        Me.Panel2867.Name = "Panel2867"
        Me.Panel2867.Size = New System.Drawing.Size(15, 15)
        Me.Panel2867.TabIndex = 302
        '
        'Panel2868
        '
        Me.Panel2868.BackColor = System.Drawing.Color.White
        Me.Panel2868.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2868.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2868.Location = New System.Drawing.Point(224, 0)
        Me.Panel2868.Name = "Panel2868"
        Me.Panel2868.Size = New System.Drawing.Size(15, 15)
        Me.Panel2868.TabIndex = 262
        '
        'Panel2869
        '
        Me.Panel2869.BackColor = System.Drawing.Color.White
        Me.Panel2869.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2869.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2869.Location = New System.Drawing.Point(210, 14)
        Me.Panel2869.Name = "Panel2869"
        Me.Panel2869.Size = New System.Drawing.Size(15, 15)
        Me.Panel2869.TabIndex = 301
        '
        'Panel2870
        '
        Me.Panel2870.BackColor = System.Drawing.Color.White
        Me.Panel2870.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2870.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2870.Location = New System.Drawing.Point(210, 0)
        Me.Panel2870.Name = "Panel2870"
        Me.Panel2870.Size = New System.Drawing.Size(15, 15)
        Me.Panel2870.TabIndex = 261
        '
        'Panel2871
        '
        Me.Panel2871.BackColor = System.Drawing.Color.White
        Me.Panel2871.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2871.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2871.Location = New System.Drawing.Point(196, 14)
        Me.Panel2871.Name = "Panel2871"
        Me.Panel2871.Size = New System.Drawing.Size(15, 15)
        Me.Panel2871.TabIndex = 300
        '
        'Panel2872
        '
        Me.Panel2872.BackColor = System.Drawing.Color.White
        Me.Panel2872.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2872.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2872.Location = New System.Drawing.Point(196, 0)
        Me.Panel2872.Name = "Panel2872"
        Me.Panel2872.Size = New System.Drawing.Size(15, 15)
        Me.Panel2872.TabIndex = 260
        '
        'Panel2873
        '
        Me.Panel2873.BackColor = System.Drawing.Color.White
        Me.Panel2873.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2873.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2873.Location = New System.Drawing.Point(182, 14)
        Me.Panel2873.Name = "Panel2873"
        Me.Panel2873.Size = New System.Drawing.Size(15, 15)
        Me.Panel2873.TabIndex = 299
        '
        'Panel2874
        '
        Me.Panel2874.BackColor = System.Drawing.Color.White
        Me.Panel2874.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2874.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2874.Location = New System.Drawing.Point(182, 0)
        Me.Panel2874.Name = "Panel2874"
        Me.Panel2874.Size = New System.Drawing.Size(15, 15)
        Me.Panel2874.TabIndex = 259
        '
        'Panel2875
        '
        Me.Panel2875.BackColor = System.Drawing.Color.White
        Me.Panel2875.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2875.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2875.Location = New System.Drawing.Point(168, 14)
        Me.Panel2875.Name = "Panel2875"
        Me.Panel2875.Size = New System.Drawing.Size(15, 15)
        Me.Panel2875.TabIndex = 298
        '
        'Panel2876
        '
        Me.Panel2876.BackColor = System.Drawing.Color.White
        Me.Panel2876.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2876.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2876.Location = New System.Drawing.Point(168, 0)
        Me.Panel2876.Name = "Panel2876"
        Me.Panel2876.Size = New System.Drawing.Size(15, 15)
        Me.Panel2876.TabIndex = 258
        '
        'Panel2877
        '
        Me.Panel2877.BackColor = System.Drawing.Color.White
        Me.Panel2877.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2877.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2877.Location = New System.Drawing.Point(154, 14)
        Me.Panel2877.Name = "Panel2877"
        Me.Panel2877.Size = New System.Drawing.Size(15, 15)
        Me.Panel2877.TabIndex = 297
        '
        'Panel2878
        '
        Me.Panel2878.BackColor = System.Drawing.Color.White
        Me.Panel2878.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2878.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2878.Location = New System.Drawing.Point(154, 0)
        Me.Panel2878.Name = "Panel2878"
        Me.Panel2878.Size = New System.Drawing.Size(15, 15)
        Me.Panel2878.TabIndex = 257
        '
        'Panel2879
        '
        Me.Panel2879.BackColor = System.Drawing.Color.White
        Me.Panel2879.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2879.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2879.Location = New System.Drawing.Point(140, 14)
        Me.Panel2879.Name = "Panel2879"
        Me.Panel2879.Size = New System.Drawing.Size(15, 15)
        Me.Panel2879.TabIndex = 296
        '
        'Panel2880
        '
        Me.Panel2880.BackColor = System.Drawing.Color.White
        Me.Panel2880.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2880.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2880.Location = New System.Drawing.Point(140, 0)
        Me.Panel2880.Name = "Panel2880"
        Me.Panel2880.Size = New System.Drawing.Size(15, 15)
        Me.Panel2880.TabIndex = 256
        '
        'Panel2881
        '
        Me.Panel2881.BackColor = System.Drawing.Color.White
        Me.Panel2881.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2881.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2881.Location = New System.Drawing.Point(126, 14)
        Me.Panel2881.Name = "Panel2881"
        Me.Panel2881.Size = New System.Drawing.Size(15, 15)
        Me.Panel2881.TabIndex = 295
        '
        'Panel2882
        '
        Me.Panel2882.BackColor = System.Drawing.Color.White
        Me.Panel2882.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2882.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2882.Location = New System.Drawing.Point(126, 0)
        Me.Panel2882.Name = "Panel2882"
        Me.Panel2882.Size = New System.Drawing.Size(15, 15)
        Me.Panel2882.TabIndex = 255
        '
        'Panel2883
        '
        Me.Panel2883.BackColor = System.Drawing.Color.White
        Me.Panel2883.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2883.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2883.Location = New System.Drawing.Point(112, 14)
        Me.Panel2883.Name = "Panel2883"
        Me.Panel2883.Size = New System.Drawing.Size(15, 15)
        Me.Panel2883.TabIndex = 294
        '
        'Panel2884
        '
        Me.Panel2884.BackColor = System.Drawing.Color.White
        Me.Panel2884.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2884.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2884.Location = New System.Drawing.Point(112, 0)
        Me.Panel2884.Name = "Panel2884"
        Me.Panel2884.Size = New System.Drawing.Size(15, 15)
        Me.Panel2884.TabIndex = 254
        '
        'Panel2885
        '
        Me.Panel2885.BackColor = System.Drawing.Color.White
        Me.Panel2885.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2885.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2885.Location = New System.Drawing.Point(98, 14)
        Me.Panel2885.Name = "Panel2885"
        Me.Panel2885.Size = New System.Drawing.Size(15, 15)
        Me.Panel2885.TabIndex = 293
        '
        'Panel2886
        '
        Me.Panel2886.BackColor = System.Drawing.Color.White
        Me.Panel2886.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2886.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2886.Location = New System.Drawing.Point(98, 0)
        Me.Panel2886.Name = "Panel2886"
        Me.Panel2886.Size = New System.Drawing.Size(15, 15)
        Me.Panel2886.TabIndex = 253
        '
        'Panel2887
        '
        Me.Panel2887.BackColor = System.Drawing.Color.White
        Me.Panel2887.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2887.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2887.Location = New System.Drawing.Point(84, 14)
        Me.Panel2887.Name = "Panel2887"
        Me.Panel2887.Size = New System.Drawing.Size(15, 15)
        Me.Panel2887.TabIndex = 292
        '
        'Panel2888
        '
        Me.Panel2888.BackColor = System.Drawing.Color.White
        Me.Panel2888.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2888.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2888.Location = New System.Drawing.Point(84, 0)
        Me.Panel2888.Name = "Panel2888"
        Me.Panel2888.Size = New System.Drawing.Size(15, 15)
        Me.Panel2888.TabIndex = 252
        '
        'Panel2889
        '
        Me.Panel2889.BackColor = System.Drawing.Color.White
        Me.Panel2889.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2889.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2889.Location = New System.Drawing.Point(70, 14)
        Me.Panel2889.Name = "Panel2889"
        Me.Panel2889.Size = New System.Drawing.Size(15, 15)
        Me.Panel2889.TabIndex = 291
        '
        'Panel2890
        '
        Me.Panel2890.BackColor = System.Drawing.Color.White
        Me.Panel2890.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2890.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2890.Location = New System.Drawing.Point(70, 0)
        Me.Panel2890.Name = "Panel2890"
        Me.Panel2890.Size = New System.Drawing.Size(15, 15)
        Me.Panel2890.TabIndex = 251
        '
        'Panel2891
        '
        Me.Panel2891.BackColor = System.Drawing.Color.White
        Me.Panel2891.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2891.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2891.Location = New System.Drawing.Point(56, 14)
        Me.Panel2891.Name = "Panel2891"
        Me.Panel2891.Size = New System.Drawing.Size(15, 15)
        Me.Panel2891.TabIndex = 290
        '
        'Panel2892
        '
        Me.Panel2892.BackColor = System.Drawing.Color.White
        Me.Panel2892.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2892.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2892.Location = New System.Drawing.Point(56, 0)
        Me.Panel2892.Name = "Panel2892"
        Me.Panel2892.Size = New System.Drawing.Size(15, 15)
        Me.Panel2892.TabIndex = 250
        '
        'Panel2893
        '
        Me.Panel2893.BackColor = System.Drawing.Color.White
        Me.Panel2893.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2893.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2893.Location = New System.Drawing.Point(42, 14)
        Me.Panel2893.Name = "Panel2893"
        Me.Panel2893.Size = New System.Drawing.Size(15, 15)
        Me.Panel2893.TabIndex = 289
        '
        'Panel2894
        '
        Me.Panel2894.BackColor = System.Drawing.Color.White
        Me.Panel2894.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2894.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2894.Location = New System.Drawing.Point(42, 0)
        Me.Panel2894.Name = "Panel2894"
        Me.Panel2894.Size = New System.Drawing.Size(15, 15)
        Me.Panel2894.TabIndex = 249
        '
        'Panel2895
        '
        Me.Panel2895.BackColor = System.Drawing.Color.White
        Me.Panel2895.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2895.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2895.Location = New System.Drawing.Point(28, 14)
        Me.Panel2895.Name = "Panel2895"
        Me.Panel2895.Size = New System.Drawing.Size(15, 15)
        Me.Panel2895.TabIndex = 288
        '
        'Panel2896
        '
        Me.Panel2896.BackColor = System.Drawing.Color.White
        Me.Panel2896.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2896.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2896.Location = New System.Drawing.Point(28, 0)
        Me.Panel2896.Name = "Panel2896"
        Me.Panel2896.Size = New System.Drawing.Size(15, 15)
        Me.Panel2896.TabIndex = 248
        '
        'Panel2897
        '
        Me.Panel2897.BackColor = System.Drawing.Color.White
        Me.Panel2897.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2897.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2897.Location = New System.Drawing.Point(14, 14)
        Me.Panel2897.Name = "Panel2897"
        Me.Panel2897.Size = New System.Drawing.Size(15, 15)
        Me.Panel2897.TabIndex = 287
        '
        'Panel2898
        '
        Me.Panel2898.BackColor = System.Drawing.Color.White
        Me.Panel2898.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2898.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2898.Location = New System.Drawing.Point(14, 0)
        Me.Panel2898.Name = "Panel2898"
        Me.Panel2898.Size = New System.Drawing.Size(15, 15)
        Me.Panel2898.TabIndex = 247
        '
        'Panel2899
        '
        Me.Panel2899.BackColor = System.Drawing.Color.White
        Me.Panel2899.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2899.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2899.Location = New System.Drawing.Point(0, 14)
        Me.Panel2899.Name = "Panel2899"
        Me.Panel2899.Size = New System.Drawing.Size(15, 15)
        Me.Panel2899.TabIndex = 286
        '
        'Panel2900
        '
        Me.Panel2900.BackColor = System.Drawing.Color.White
        Me.Panel2900.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2900.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel2900.Location = New System.Drawing.Point(0, 0)
        Me.Panel2900.Name = "Panel2900"
        Me.Panel2900.Size = New System.Drawing.Size(15, 15)
        Me.Panel2900.TabIndex = 246
        '
        'GridPanel400
        '
        Me.GridPanel400.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.GridPanel400.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(240, Byte), Integer), CType(CType(241, Byte), Integer))
        Me.GridPanel400.Controls.Add(Me.Panel381)
        Me.GridPanel400.Controls.Add(Me.Panel382)
        Me.GridPanel400.Controls.Add(Me.Panel383)
        Me.GridPanel400.Controls.Add(Me.Panel384)
        Me.GridPanel400.Controls.Add(Me.Panel385)
        Me.GridPanel400.Controls.Add(Me.Panel386)
        Me.GridPanel400.Controls.Add(Me.Panel387)
        Me.GridPanel400.Controls.Add(Me.Panel388)
        Me.GridPanel400.Controls.Add(Me.Panel389)
        Me.GridPanel400.Controls.Add(Me.Panel390)
        Me.GridPanel400.Controls.Add(Me.Panel391)
        Me.GridPanel400.Controls.Add(Me.Panel392)
        Me.GridPanel400.Controls.Add(Me.Panel393)
        Me.GridPanel400.Controls.Add(Me.Panel394)
        Me.GridPanel400.Controls.Add(Me.Panel395)
        Me.GridPanel400.Controls.Add(Me.Panel396)
        Me.GridPanel400.Controls.Add(Me.Panel397)
        Me.GridPanel400.Controls.Add(Me.Panel398)
        Me.GridPanel400.Controls.Add(Me.Panel399)
        Me.GridPanel400.Controls.Add(Me.Panel400)
        Me.GridPanel400.Controls.Add(Me.Panel361)
        Me.GridPanel400.Controls.Add(Me.Panel362)
        Me.GridPanel400.Controls.Add(Me.Panel363)
        Me.GridPanel400.Controls.Add(Me.Panel364)
        Me.GridPanel400.Controls.Add(Me.Panel365)
        Me.GridPanel400.Controls.Add(Me.Panel366)
        Me.GridPanel400.Controls.Add(Me.Panel367)
        Me.GridPanel400.Controls.Add(Me.Panel368)
        Me.GridPanel400.Controls.Add(Me.Panel369)
        Me.GridPanel400.Controls.Add(Me.Panel370)
        Me.GridPanel400.Controls.Add(Me.Panel371)
        Me.GridPanel400.Controls.Add(Me.Panel372)
        Me.GridPanel400.Controls.Add(Me.Panel373)
        Me.GridPanel400.Controls.Add(Me.Panel374)
        Me.GridPanel400.Controls.Add(Me.Panel375)
        Me.GridPanel400.Controls.Add(Me.Panel376)
        Me.GridPanel400.Controls.Add(Me.Panel377)
        Me.GridPanel400.Controls.Add(Me.Panel378)
        Me.GridPanel400.Controls.Add(Me.Panel379)
        Me.GridPanel400.Controls.Add(Me.Panel380)
        Me.GridPanel400.Controls.Add(Me.Panel341)
        Me.GridPanel400.Controls.Add(Me.Panel342)
        Me.GridPanel400.Controls.Add(Me.Panel343)
        Me.GridPanel400.Controls.Add(Me.Panel344)
        Me.GridPanel400.Controls.Add(Me.Panel345)
        Me.GridPanel400.Controls.Add(Me.Panel346)
        Me.GridPanel400.Controls.Add(Me.Panel347)
        Me.GridPanel400.Controls.Add(Me.Panel348)
        Me.GridPanel400.Controls.Add(Me.Panel349)
        Me.GridPanel400.Controls.Add(Me.Panel350)
        Me.GridPanel400.Controls.Add(Me.Panel351)
        Me.GridPanel400.Controls.Add(Me.Panel352)
        Me.GridPanel400.Controls.Add(Me.Panel353)
        Me.GridPanel400.Controls.Add(Me.Panel354)
        Me.GridPanel400.Controls.Add(Me.Panel355)
        Me.GridPanel400.Controls.Add(Me.Panel356)
        Me.GridPanel400.Controls.Add(Me.Panel357)
        Me.GridPanel400.Controls.Add(Me.Panel358)
        Me.GridPanel400.Controls.Add(Me.Panel359)
        Me.GridPanel400.Controls.Add(Me.Panel360)
        Me.GridPanel400.Controls.Add(Me.Panel321)
        Me.GridPanel400.Controls.Add(Me.Panel322)
        Me.GridPanel400.Controls.Add(Me.Panel323)
        Me.GridPanel400.Controls.Add(Me.Panel324)
        Me.GridPanel400.Controls.Add(Me.Panel325)
        Me.GridPanel400.Controls.Add(Me.Panel326)
        Me.GridPanel400.Controls.Add(Me.Panel327)
        Me.GridPanel400.Controls.Add(Me.Panel328)
        Me.GridPanel400.Controls.Add(Me.Panel329)
        Me.GridPanel400.Controls.Add(Me.Panel330)
        Me.GridPanel400.Controls.Add(Me.Panel331)
        Me.GridPanel400.Controls.Add(Me.Panel332)
        Me.GridPanel400.Controls.Add(Me.Panel333)
        Me.GridPanel400.Controls.Add(Me.Panel334)
        Me.GridPanel400.Controls.Add(Me.Panel335)
        Me.GridPanel400.Controls.Add(Me.Panel336)
        Me.GridPanel400.Controls.Add(Me.Panel337)
        Me.GridPanel400.Controls.Add(Me.Panel338)
        Me.GridPanel400.Controls.Add(Me.Panel339)
        Me.GridPanel400.Controls.Add(Me.Panel340)
        Me.GridPanel400.Controls.Add(Me.Panel301)
        Me.GridPanel400.Controls.Add(Me.Panel302)
        Me.GridPanel400.Controls.Add(Me.Panel303)
        Me.GridPanel400.Controls.Add(Me.Panel304)
        Me.GridPanel400.Controls.Add(Me.Panel305)
        Me.GridPanel400.Controls.Add(Me.Panel306)
        Me.GridPanel400.Controls.Add(Me.Panel307)
        Me.GridPanel400.Controls.Add(Me.Panel308)
        Me.GridPanel400.Controls.Add(Me.Panel309)
        Me.GridPanel400.Controls.Add(Me.Panel310)
        Me.GridPanel400.Controls.Add(Me.Panel311)
        Me.GridPanel400.Controls.Add(Me.Panel312)
        Me.GridPanel400.Controls.Add(Me.Panel313)
        Me.GridPanel400.Controls.Add(Me.Panel314)
        Me.GridPanel400.Controls.Add(Me.Panel315)
        Me.GridPanel400.Controls.Add(Me.Panel316)
        Me.GridPanel400.Controls.Add(Me.Panel317)
        Me.GridPanel400.Controls.Add(Me.Panel318)
        Me.GridPanel400.Controls.Add(Me.Panel319)
        Me.GridPanel400.Controls.Add(Me.Panel320)
        Me.GridPanel400.Controls.Add(Me.Panel281)
        Me.GridPanel400.Controls.Add(Me.Panel282)
        Me.GridPanel400.Controls.Add(Me.Panel283)
        Me.GridPanel400.Controls.Add(Me.Panel284)
        Me.GridPanel400.Controls.Add(Me.Panel285)
        Me.GridPanel400.Controls.Add(Me.Panel286)
        Me.GridPanel400.Controls.Add(Me.Panel287)
        Me.GridPanel400.Controls.Add(Me.Panel288)
        Me.GridPanel400.Controls.Add(Me.Panel289)
        Me.GridPanel400.Controls.Add(Me.Panel290)
        Me.GridPanel400.Controls.Add(Me.Panel291)
        Me.GridPanel400.Controls.Add(Me.Panel292)
        Me.GridPanel400.Controls.Add(Me.Panel293)
        Me.GridPanel400.Controls.Add(Me.Panel294)
        Me.GridPanel400.Controls.Add(Me.Panel295)
        Me.GridPanel400.Controls.Add(Me.Panel296)
        Me.GridPanel400.Controls.Add(Me.Panel297)
        Me.GridPanel400.Controls.Add(Me.Panel298)
        Me.GridPanel400.Controls.Add(Me.Panel299)
        Me.GridPanel400.Controls.Add(Me.Panel300)
        Me.GridPanel400.Controls.Add(Me.Panel261)
        Me.GridPanel400.Controls.Add(Me.Panel262)
        Me.GridPanel400.Controls.Add(Me.Panel263)
        Me.GridPanel400.Controls.Add(Me.Panel264)
        Me.GridPanel400.Controls.Add(Me.Panel265)
        Me.GridPanel400.Controls.Add(Me.Panel266)
        Me.GridPanel400.Controls.Add(Me.Panel267)
        Me.GridPanel400.Controls.Add(Me.Panel268)
        Me.GridPanel400.Controls.Add(Me.Panel269)
        Me.GridPanel400.Controls.Add(Me.Panel270)
        Me.GridPanel400.Controls.Add(Me.Panel271)
        Me.GridPanel400.Controls.Add(Me.Panel272)
        Me.GridPanel400.Controls.Add(Me.Panel273)
        Me.GridPanel400.Controls.Add(Me.Panel274)
        Me.GridPanel400.Controls.Add(Me.Panel275)
        Me.GridPanel400.Controls.Add(Me.Panel276)
        Me.GridPanel400.Controls.Add(Me.Panel277)
        Me.GridPanel400.Controls.Add(Me.Panel278)
        Me.GridPanel400.Controls.Add(Me.Panel279)
        Me.GridPanel400.Controls.Add(Me.Panel280)
        Me.GridPanel400.Controls.Add(Me.Panel241)
        Me.GridPanel400.Controls.Add(Me.Panel221)
        Me.GridPanel400.Controls.Add(Me.Panel242)
        Me.GridPanel400.Controls.Add(Me.Panel222)
        Me.GridPanel400.Controls.Add(Me.Panel243)
        Me.GridPanel400.Controls.Add(Me.Panel223)
        Me.GridPanel400.Controls.Add(Me.Panel244)
        Me.GridPanel400.Controls.Add(Me.Panel224)
        Me.GridPanel400.Controls.Add(Me.Panel245)
        Me.GridPanel400.Controls.Add(Me.Panel225)
        Me.GridPanel400.Controls.Add(Me.Panel246)
        Me.GridPanel400.Controls.Add(Me.Panel226)
        Me.GridPanel400.Controls.Add(Me.Panel247)
        Me.GridPanel400.Controls.Add(Me.Panel227)
        Me.GridPanel400.Controls.Add(Me.Panel248)
        Me.GridPanel400.Controls.Add(Me.Panel228)
        Me.GridPanel400.Controls.Add(Me.Panel249)
        Me.GridPanel400.Controls.Add(Me.Panel229)
        Me.GridPanel400.Controls.Add(Me.Panel250)
        Me.GridPanel400.Controls.Add(Me.Panel230)
        Me.GridPanel400.Controls.Add(Me.Panel251)
        Me.GridPanel400.Controls.Add(Me.Panel231)
        Me.GridPanel400.Controls.Add(Me.Panel252)
        Me.GridPanel400.Controls.Add(Me.Panel232)
        Me.GridPanel400.Controls.Add(Me.Panel253)
        Me.GridPanel400.Controls.Add(Me.Panel233)
        Me.GridPanel400.Controls.Add(Me.Panel254)
        Me.GridPanel400.Controls.Add(Me.Panel234)
        Me.GridPanel400.Controls.Add(Me.Panel255)
        Me.GridPanel400.Controls.Add(Me.Panel235)
        Me.GridPanel400.Controls.Add(Me.Panel256)
        Me.GridPanel400.Controls.Add(Me.Panel236)
        Me.GridPanel400.Controls.Add(Me.Panel257)
        Me.GridPanel400.Controls.Add(Me.Panel237)
        Me.GridPanel400.Controls.Add(Me.Panel258)
        Me.GridPanel400.Controls.Add(Me.Panel238)
        Me.GridPanel400.Controls.Add(Me.Panel259)
        Me.GridPanel400.Controls.Add(Me.Panel260)
        Me.GridPanel400.Controls.Add(Me.Panel239)
        Me.GridPanel400.Controls.Add(Me.Panel240)
        Me.GridPanel400.Controls.Add(Me.Panel201)
        Me.GridPanel400.Controls.Add(Me.Panel202)
        Me.GridPanel400.Controls.Add(Me.Panel203)
        Me.GridPanel400.Controls.Add(Me.Panel204)
        Me.GridPanel400.Controls.Add(Me.Panel205)
        Me.GridPanel400.Controls.Add(Me.Panel206)
        Me.GridPanel400.Controls.Add(Me.Panel207)
        Me.GridPanel400.Controls.Add(Me.Panel208)
        Me.GridPanel400.Controls.Add(Me.Panel209)
        Me.GridPanel400.Controls.Add(Me.Panel210)
        Me.GridPanel400.Controls.Add(Me.Panel211)
        Me.GridPanel400.Controls.Add(Me.Panel212)
        Me.GridPanel400.Controls.Add(Me.Panel213)
        Me.GridPanel400.Controls.Add(Me.Panel214)
        Me.GridPanel400.Controls.Add(Me.Panel215)
        Me.GridPanel400.Controls.Add(Me.Panel216)
        Me.GridPanel400.Controls.Add(Me.Panel217)
        Me.GridPanel400.Controls.Add(Me.Panel218)
        Me.GridPanel400.Controls.Add(Me.Panel219)
        Me.GridPanel400.Controls.Add(Me.Panel220)
        Me.GridPanel400.Controls.Add(Me.Panel181)
        Me.GridPanel400.Controls.Add(Me.Panel182)
        Me.GridPanel400.Controls.Add(Me.Panel183)
        Me.GridPanel400.Controls.Add(Me.Panel184)
        Me.GridPanel400.Controls.Add(Me.Panel185)
        Me.GridPanel400.Controls.Add(Me.Panel186)
        Me.GridPanel400.Controls.Add(Me.Panel187)
        Me.GridPanel400.Controls.Add(Me.Panel188)
        Me.GridPanel400.Controls.Add(Me.Panel189)
        Me.GridPanel400.Controls.Add(Me.Panel190)
        Me.GridPanel400.Controls.Add(Me.Panel191)
        Me.GridPanel400.Controls.Add(Me.Panel192)
        Me.GridPanel400.Controls.Add(Me.Panel193)
        Me.GridPanel400.Controls.Add(Me.Panel194)
        Me.GridPanel400.Controls.Add(Me.Panel195)
        Me.GridPanel400.Controls.Add(Me.Panel196)
        Me.GridPanel400.Controls.Add(Me.Panel197)
        Me.GridPanel400.Controls.Add(Me.Panel198)
        Me.GridPanel400.Controls.Add(Me.Panel199)
        Me.GridPanel400.Controls.Add(Me.Panel200)
        Me.GridPanel400.Controls.Add(Me.Panel161)
        Me.GridPanel400.Controls.Add(Me.Panel162)
        Me.GridPanel400.Controls.Add(Me.Panel163)
        Me.GridPanel400.Controls.Add(Me.Panel164)
        Me.GridPanel400.Controls.Add(Me.Panel165)
        Me.GridPanel400.Controls.Add(Me.Panel166)
        Me.GridPanel400.Controls.Add(Me.Panel167)
        Me.GridPanel400.Controls.Add(Me.Panel168)
        Me.GridPanel400.Controls.Add(Me.Panel169)
        Me.GridPanel400.Controls.Add(Me.Panel170)
        Me.GridPanel400.Controls.Add(Me.Panel171)
        Me.GridPanel400.Controls.Add(Me.Panel172)
        Me.GridPanel400.Controls.Add(Me.Panel173)
        Me.GridPanel400.Controls.Add(Me.Panel174)
        Me.GridPanel400.Controls.Add(Me.Panel175)
        Me.GridPanel400.Controls.Add(Me.Panel176)
        Me.GridPanel400.Controls.Add(Me.Panel177)
        Me.GridPanel400.Controls.Add(Me.Panel178)
        Me.GridPanel400.Controls.Add(Me.Panel179)
        Me.GridPanel400.Controls.Add(Me.Panel180)
        Me.GridPanel400.Controls.Add(Me.Panel141)
        Me.GridPanel400.Controls.Add(Me.Panel142)
        Me.GridPanel400.Controls.Add(Me.Panel143)
        Me.GridPanel400.Controls.Add(Me.Panel144)
        Me.GridPanel400.Controls.Add(Me.Panel145)
        Me.GridPanel400.Controls.Add(Me.Panel146)
        Me.GridPanel400.Controls.Add(Me.Panel147)
        Me.GridPanel400.Controls.Add(Me.Panel148)
        Me.GridPanel400.Controls.Add(Me.Panel149)
        Me.GridPanel400.Controls.Add(Me.Panel150)
        Me.GridPanel400.Controls.Add(Me.Panel151)
        Me.GridPanel400.Controls.Add(Me.Panel152)
        Me.GridPanel400.Controls.Add(Me.Panel153)
        Me.GridPanel400.Controls.Add(Me.Panel154)
        Me.GridPanel400.Controls.Add(Me.Panel155)
        Me.GridPanel400.Controls.Add(Me.Panel156)
        Me.GridPanel400.Controls.Add(Me.Panel157)
        Me.GridPanel400.Controls.Add(Me.Panel158)
        Me.GridPanel400.Controls.Add(Me.Panel159)
        Me.GridPanel400.Controls.Add(Me.Panel160)
        Me.GridPanel400.Controls.Add(Me.Panel121)
        Me.GridPanel400.Controls.Add(Me.Panel122)
        Me.GridPanel400.Controls.Add(Me.Panel123)
        Me.GridPanel400.Controls.Add(Me.Panel124)
        Me.GridPanel400.Controls.Add(Me.Panel125)
        Me.GridPanel400.Controls.Add(Me.Panel126)
        Me.GridPanel400.Controls.Add(Me.Panel127)
        Me.GridPanel400.Controls.Add(Me.Panel128)
        Me.GridPanel400.Controls.Add(Me.Panel129)
        Me.GridPanel400.Controls.Add(Me.Panel130)
        Me.GridPanel400.Controls.Add(Me.Panel131)
        Me.GridPanel400.Controls.Add(Me.Panel132)
        Me.GridPanel400.Controls.Add(Me.Panel133)
        Me.GridPanel400.Controls.Add(Me.Panel134)
        Me.GridPanel400.Controls.Add(Me.Panel135)
        Me.GridPanel400.Controls.Add(Me.Panel136)
        Me.GridPanel400.Controls.Add(Me.Panel137)
        Me.GridPanel400.Controls.Add(Me.Panel138)
        Me.GridPanel400.Controls.Add(Me.Panel139)
        Me.GridPanel400.Controls.Add(Me.Panel140)
        Me.GridPanel400.Controls.Add(Me.Panel101)
        Me.GridPanel400.Controls.Add(Me.Panel102)
        Me.GridPanel400.Controls.Add(Me.Panel103)
        Me.GridPanel400.Controls.Add(Me.Panel104)
        Me.GridPanel400.Controls.Add(Me.Panel105)
        Me.GridPanel400.Controls.Add(Me.Panel106)
        Me.GridPanel400.Controls.Add(Me.Panel107)
        Me.GridPanel400.Controls.Add(Me.Panel108)
        Me.GridPanel400.Controls.Add(Me.Panel109)
        Me.GridPanel400.Controls.Add(Me.Panel110)
        Me.GridPanel400.Controls.Add(Me.Panel111)
        Me.GridPanel400.Controls.Add(Me.Panel112)
        Me.GridPanel400.Controls.Add(Me.Panel113)
        Me.GridPanel400.Controls.Add(Me.Panel114)
        Me.GridPanel400.Controls.Add(Me.Panel115)
        Me.GridPanel400.Controls.Add(Me.Panel116)
        Me.GridPanel400.Controls.Add(Me.Panel117)
        Me.GridPanel400.Controls.Add(Me.Panel118)
        Me.GridPanel400.Controls.Add(Me.Panel119)
        Me.GridPanel400.Controls.Add(Me.Panel120)
        Me.GridPanel400.Controls.Add(Me.Panel81)
        Me.GridPanel400.Controls.Add(Me.Panel82)
        Me.GridPanel400.Controls.Add(Me.Panel83)
        Me.GridPanel400.Controls.Add(Me.Panel84)
        Me.GridPanel400.Controls.Add(Me.Panel85)
        Me.GridPanel400.Controls.Add(Me.Panel86)
        Me.GridPanel400.Controls.Add(Me.Panel87)
        Me.GridPanel400.Controls.Add(Me.Panel88)
        Me.GridPanel400.Controls.Add(Me.Panel89)
        Me.GridPanel400.Controls.Add(Me.Panel90)
        Me.GridPanel400.Controls.Add(Me.Panel91)
        Me.GridPanel400.Controls.Add(Me.Panel92)
        Me.GridPanel400.Controls.Add(Me.Panel93)
        Me.GridPanel400.Controls.Add(Me.Panel94)
        Me.GridPanel400.Controls.Add(Me.Panel95)
        Me.GridPanel400.Controls.Add(Me.Panel96)
        Me.GridPanel400.Controls.Add(Me.Panel97)
        Me.GridPanel400.Controls.Add(Me.Panel98)
        Me.GridPanel400.Controls.Add(Me.Panel99)
        Me.GridPanel400.Controls.Add(Me.Panel100)
        Me.GridPanel400.Controls.Add(Me.Panel61)
        Me.GridPanel400.Controls.Add(Me.Panel62)
        Me.GridPanel400.Controls.Add(Me.Panel63)
        Me.GridPanel400.Controls.Add(Me.Panel64)
        Me.GridPanel400.Controls.Add(Me.Panel65)
        Me.GridPanel400.Controls.Add(Me.Panel66)
        Me.GridPanel400.Controls.Add(Me.Panel67)
        Me.GridPanel400.Controls.Add(Me.Panel68)
        Me.GridPanel400.Controls.Add(Me.Panel69)
        Me.GridPanel400.Controls.Add(Me.Panel70)
        Me.GridPanel400.Controls.Add(Me.Panel71)
        Me.GridPanel400.Controls.Add(Me.Panel72)
        Me.GridPanel400.Controls.Add(Me.Panel73)
        Me.GridPanel400.Controls.Add(Me.Panel74)
        Me.GridPanel400.Controls.Add(Me.Panel75)
        Me.GridPanel400.Controls.Add(Me.Panel76)
        Me.GridPanel400.Controls.Add(Me.Panel77)
        Me.GridPanel400.Controls.Add(Me.Panel78)
        Me.GridPanel400.Controls.Add(Me.Panel79)
        Me.GridPanel400.Controls.Add(Me.Panel80)
        Me.GridPanel400.Controls.Add(Me.Panel41)
        Me.GridPanel400.Controls.Add(Me.Panel42)
        Me.GridPanel400.Controls.Add(Me.Panel43)
        Me.GridPanel400.Controls.Add(Me.Panel44)
        Me.GridPanel400.Controls.Add(Me.Panel45)
        Me.GridPanel400.Controls.Add(Me.Panel46)
        Me.GridPanel400.Controls.Add(Me.Panel47)
        Me.GridPanel400.Controls.Add(Me.Panel48)
        Me.GridPanel400.Controls.Add(Me.Panel49)
        Me.GridPanel400.Controls.Add(Me.Panel50)
        Me.GridPanel400.Controls.Add(Me.Panel51)
        Me.GridPanel400.Controls.Add(Me.Panel52)
        Me.GridPanel400.Controls.Add(Me.Panel53)
        Me.GridPanel400.Controls.Add(Me.Panel54)
        Me.GridPanel400.Controls.Add(Me.Panel55)
        Me.GridPanel400.Controls.Add(Me.Panel56)
        Me.GridPanel400.Controls.Add(Me.Panel57)
        Me.GridPanel400.Controls.Add(Me.Panel58)
        Me.GridPanel400.Controls.Add(Me.Panel59)
        Me.GridPanel400.Controls.Add(Me.Panel60)
        Me.GridPanel400.Controls.Add(Me.Panel21)
        Me.GridPanel400.Controls.Add(Me.Panel20)
        Me.GridPanel400.Controls.Add(Me.Panel22)
        Me.GridPanel400.Controls.Add(Me.Panel19)
        Me.GridPanel400.Controls.Add(Me.Panel23)
        Me.GridPanel400.Controls.Add(Me.Panel18)
        Me.GridPanel400.Controls.Add(Me.Panel24)
        Me.GridPanel400.Controls.Add(Me.Panel17)
        Me.GridPanel400.Controls.Add(Me.Panel25)
        Me.GridPanel400.Controls.Add(Me.Panel16)
        Me.GridPanel400.Controls.Add(Me.Panel26)
        Me.GridPanel400.Controls.Add(Me.Panel15)
        Me.GridPanel400.Controls.Add(Me.Panel27)
        Me.GridPanel400.Controls.Add(Me.Panel14)
        Me.GridPanel400.Controls.Add(Me.Panel28)
        Me.GridPanel400.Controls.Add(Me.Panel13)
        Me.GridPanel400.Controls.Add(Me.Panel29)
        Me.GridPanel400.Controls.Add(Me.Panel12)
        Me.GridPanel400.Controls.Add(Me.Panel30)
        Me.GridPanel400.Controls.Add(Me.Panel11)
        Me.GridPanel400.Controls.Add(Me.Panel31)
        Me.GridPanel400.Controls.Add(Me.Panel10)
        Me.GridPanel400.Controls.Add(Me.Panel32)
        Me.GridPanel400.Controls.Add(Me.Panel9)
        Me.GridPanel400.Controls.Add(Me.Panel33)
        Me.GridPanel400.Controls.Add(Me.Panel8)
        Me.GridPanel400.Controls.Add(Me.Panel34)
        Me.GridPanel400.Controls.Add(Me.Panel7)
        Me.GridPanel400.Controls.Add(Me.Panel35)
        Me.GridPanel400.Controls.Add(Me.Panel6)
        Me.GridPanel400.Controls.Add(Me.Panel36)
        Me.GridPanel400.Controls.Add(Me.Panel5)
        Me.GridPanel400.Controls.Add(Me.Panel37)
        Me.GridPanel400.Controls.Add(Me.Panel4)
        Me.GridPanel400.Controls.Add(Me.Panel38)
        Me.GridPanel400.Controls.Add(Me.Panel3)
        Me.GridPanel400.Controls.Add(Me.Panel39)
        Me.GridPanel400.Controls.Add(Me.Panel2)
        Me.GridPanel400.Controls.Add(Me.Panel40)
        Me.GridPanel400.Controls.Add(Me.Panel1)
        Me.GridPanel400.Location = New System.Drawing.Point(22, 22)
        Me.GridPanel400.Name = "GridPanel400"
        Me.GridPanel400.Size = New System.Drawing.Size(281, 281)
        Me.GridPanel400.TabIndex = 2666
        '
        'Panel381
        '
        Me.Panel381.BackColor = System.Drawing.Color.White
        Me.Panel381.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel381.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel381.Location = New System.Drawing.Point(266, 266)
        Me.Panel381.Name = "Panel381"
        Me.Panel381.Size = New System.Drawing.Size(15, 15)
        Me.Panel381.TabIndex = 411
        '
        'Panel382
        '
        Me.Panel382.BackColor = System.Drawing.Color.White
        Me.Panel382.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel382.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel382.Location = New System.Drawing.Point(252, 266)
        Me.Panel382.Name = "Panel382"
        Me.Panel382.Size = New System.Drawing.Size(15, 15)
        Me.Panel382.TabIndex = 410
        '
        'Panel383
        '
        Me.Panel383.BackColor = System.Drawing.Color.White
        Me.Panel383.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel383.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel383.Location = New System.Drawing.Point(238, 266)
        Me.Panel383.Name = "Panel383"
        Me.Panel383.Size = New System.Drawing.Size(15, 15)
        Me.Panel383.TabIndex = 409
        '
        'Panel384
        '
        Me.Panel384.BackColor = System.Drawing.Color.White
        Me.Panel384.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel384.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel384.Location = New System.Drawing.Point(224, 266)
        Me.Panel384.Name = "Panel384"
        Me.Panel384.Size = New System.Drawing.Size(15, 15)
        Me.Panel384.TabIndex = 408
        '
        'Panel385
        '
        Me.Panel385.BackColor = System.Drawing.Color.White
        Me.Panel385.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel385.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel385.Location = New System.Drawing.Point(210, 266)
        Me.Panel385.Name = "Panel385"
        Me.Panel385.Size = New System.Drawing.Size(15, 15)
        Me.Panel385.TabIndex = 407
        '
        'Panel386
        '
        Me.Panel386.BackColor = System.Drawing.Color.White
        Me.Panel386.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel386.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel386.Location = New System.Drawing.Point(196, 266)
        Me.Panel386.Name = "Panel386"
        Me.Panel386.Size = New System.Drawing.Size(15, 15)
        Me.Panel386.TabIndex = 406
        '
        'Panel387
        '
        Me.Panel387.BackColor = System.Drawing.Color.White
        Me.Panel387.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel387.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel387.Location = New System.Drawing.Point(182, 266)
        Me.Panel387.Name = "Panel387"
        Me.Panel387.Size = New System.Drawing.Size(15, 15)
        Me.Panel387.TabIndex = 405
        '
        'Panel388
        '
        Me.Panel388.BackColor = System.Drawing.Color.White
        Me.Panel388.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel388.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel388.Location = New System.Drawing.Point(168, 266)
        Me.Panel388.Name = "Panel388"
        Me.Panel388.Size = New System.Drawing.Size(15, 15)
        Me.Panel388.TabIndex = 404
        '
        'Panel389
        '
        Me.Panel389.BackColor = System.Drawing.Color.White
        Me.Panel389.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel389.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel389.Location = New System.Drawing.Point(154, 266)
        Me.Panel389.Name = "Panel389"
        Me.Panel389.Size = New System.Drawing.Size(15, 15)
        Me.Panel389.TabIndex = 403
        '
        'Panel390
        '
        Me.Panel390.BackColor = System.Drawing.Color.White
        Me.Panel390.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel390.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel390.Location = New System.Drawing.Point(140, 266)
        Me.Panel390.Name = "Panel390"
        Me.Panel390.Size = New System.Drawing.Size(15, 15)
        Me.Panel390.TabIndex = 402
        '
        'Panel391
        '
        Me.Panel391.BackColor = System.Drawing.Color.White
        Me.Panel391.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel391.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel391.Location = New System.Drawing.Point(126, 266)
        Me.Panel391.Name = "Panel391"
        Me.Panel391.Size = New System.Drawing.Size(15, 15)
        Me.Panel391.TabIndex = 401
        '
        'Panel392
        '
        Me.Panel392.BackColor = System.Drawing.Color.White
        Me.Panel392.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel392.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel392.Location = New System.Drawing.Point(112, 266)
        Me.Panel392.Name = "Panel392"
        Me.Panel392.Size = New System.Drawing.Size(15, 15)
        Me.Panel392.TabIndex = 400
        '
        'Panel393
        '
        Me.Panel393.BackColor = System.Drawing.Color.White
        Me.Panel393.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel393.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel393.Location = New System.Drawing.Point(98, 266)
        Me.Panel393.Name = "Panel393"
        Me.Panel393.Size = New System.Drawing.Size(15, 15)
        Me.Panel393.TabIndex = 399
        '
        'Panel394
        '
        Me.Panel394.BackColor = System.Drawing.Color.White
        Me.Panel394.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel394.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel394.Location = New System.Drawing.Point(84, 266)
        Me.Panel394.Name = "Panel394"
        Me.Panel394.Size = New System.Drawing.Size(15, 15)
        Me.Panel394.TabIndex = 398
        '
        'Panel395
        '
        Me.Panel395.BackColor = System.Drawing.Color.White
        Me.Panel395.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel395.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel395.Location = New System.Drawing.Point(70, 266)
        Me.Panel395.Name = "Panel395"
        Me.Panel395.Size = New System.Drawing.Size(15, 15)
        Me.Panel395.TabIndex = 397
        '
        'Panel396
        '
        Me.Panel396.BackColor = System.Drawing.Color.White
        Me.Panel396.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel396.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel396.Location = New System.Drawing.Point(56, 266)
        Me.Panel396.Name = "Panel396"
        Me.Panel396.Size = New System.Drawing.Size(15, 15)
        Me.Panel396.TabIndex = 396
        '
        'Panel397
        '
        Me.Panel397.BackColor = System.Drawing.Color.White
        Me.Panel397.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel397.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel397.Location = New System.Drawing.Point(42, 266)
        Me.Panel397.Name = "Panel397"
        Me.Panel397.Size = New System.Drawing.Size(15, 15)
        Me.Panel397.TabIndex = 395
        '
        'Panel398
        '
        Me.Panel398.BackColor = System.Drawing.Color.White
        Me.Panel398.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel398.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel398.Location = New System.Drawing.Point(28, 266)
        Me.Panel398.Name = "Panel398"
        Me.Panel398.Size = New System.Drawing.Size(15, 15)
        Me.Panel398.TabIndex = 394
        '
        'Panel399
        '
        Me.Panel399.BackColor = System.Drawing.Color.White
        Me.Panel399.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel399.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel399.Location = New System.Drawing.Point(14, 266)
        Me.Panel399.Name = "Panel399"
        Me.Panel399.Size = New System.Drawing.Size(15, 15)
        Me.Panel399.TabIndex = 393
        '
        'Panel400
        '
        Me.Panel400.BackColor = System.Drawing.Color.White
        Me.Panel400.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel400.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel400.Location = New System.Drawing.Point(0, 266)
        Me.Panel400.Name = "Panel400"
        Me.Panel400.Size = New System.Drawing.Size(15, 15)
        Me.Panel400.TabIndex = 392
        '
        'Panel361
        '
        Me.Panel361.BackColor = System.Drawing.Color.White
        Me.Panel361.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel361.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel361.Location = New System.Drawing.Point(266, 252)
        Me.Panel361.Name = "Panel361"
        Me.Panel361.Size = New System.Drawing.Size(15, 15)
        Me.Panel361.TabIndex = 391
        '
        'Panel362
        '
        Me.Panel362.BackColor = System.Drawing.Color.White
        Me.Panel362.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel362.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel362.Location = New System.Drawing.Point(252, 252)
        Me.Panel362.Name = "Panel362"
        Me.Panel362.Size = New System.Drawing.Size(15, 15)
        Me.Panel362.TabIndex = 390
        '
    End Sub

End Class
