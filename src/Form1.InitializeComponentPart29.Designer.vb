Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart29()
        '
        'Panel461
        '
        Me.Panel461.Location = New System.Drawing.Point(266, 210)
        Me.Panel461.Name = "Panel461"
        Me.Panel461.Size = New System.Drawing.Size(15, 15)
        Me.Panel461.TabIndex = 39
        '
        'Panel431
        '
        Me.Panel431.BackColor = System.Drawing.Color.White
        Me.Panel431.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel431.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel431.Location = New System.Drawing.Point(266, 196)
        Me.Panel431.Name = "Panel431"
        Me.Panel431.Size = New System.Drawing.Size(15, 15)
        Me.Panel431.TabIndex = 369
        '
        'Panel462
        '
        Me.Panel462.BackColor = System.Drawing.Color.White
        Me.Panel462.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel462.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel462.Location = New System.Drawing.Point(252, 210)
        Me.Panel462.Name = "Panel462"
        Me.Panel462.Size = New System.Drawing.Size(15, 15)
        Me.Panel462.TabIndex = 38
        '
        'Panel432
        '
        Me.Panel432.BackColor = System.Drawing.Color.White
        Me.Panel432.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel432.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel432.Location = New System.Drawing.Point(252, 196)
        Me.Panel432.Name = "Panel432"
        Me.Panel432.Size = New System.Drawing.Size(15, 15)
        Me.Panel432.TabIndex = 368
        '
        'Panel463
        '
        Me.Panel463.BackColor = System.Drawing.Color.White
        Me.Panel463.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel463.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel463.Location = New System.Drawing.Point(238, 210)
        Me.Panel463.Name = "Panel463"
        Me.Panel463.Size = New System.Drawing.Size(15, 15)
        Me.Panel463.TabIndex = 37
        '
        'Panel433
        '
        Me.Panel433.BackColor = System.Drawing.Color.White
        Me.Panel433.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel433.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel433.Location = New System.Drawing.Point(238, 196)
        Me.Panel433.Name = "Panel433"
        Me.Panel433.Size = New System.Drawing.Size(15, 15)
        Me.Panel433.TabIndex = 367
        '
        'Panel464
        '
        Me.Panel464.BackColor = System.Drawing.Color.White
        Me.Panel464.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel464.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel464.Location = New System.Drawing.Point(224, 210)
        Me.Panel464.Name = "Panel464"
        Me.Panel464.Size = New System.Drawing.Size(15, 15)
        Me.Panel464.TabIndex = 34
        '
        'Panel434
        '
        Me.Panel434.BackColor = System.Drawing.Color.White
        Me.Panel434.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel434.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel434.Location = New System.Drawing.Point(224, 196)
        Me.Panel434.Name = "Panel434"
        Me.Panel434.Size = New System.Drawing.Size(15, 15)
        Me.Panel434.TabIndex = 364
        '
        'Panel465
        '
        Me.Panel465.BackColor = System.Drawing.Color.White
        Me.Panel465.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel465.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel465.Location = New System.Drawing.Point(210, 210)
        Me.Panel465.Name = "Panel465"
        Me.Panel465.Size = New System.Drawing.Size(15, 15)
        Me.Panel465.TabIndex = 33
        '
        'Panel435
        '
        Me.Panel435.BackColor = System.Drawing.Color.White
        Me.Panel435.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel435.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel435.Location = New System.Drawing.Point(210, 196)
        Me.Panel435.Name = "Panel435"
        Me.Panel435.Size = New System.Drawing.Size(15, 15)
        Me.Panel435.TabIndex = 363
        '
        'Panel466
        '
        Me.Panel466.BackColor = System.Drawing.Color.White
        Me.Panel466.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel466.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel466.Location = New System.Drawing.Point(196, 210)
        Me.Panel466.Name = "Panel466"
        Me.Panel466.Size = New System.Drawing.Size(15, 15)
        Me.Panel466.TabIndex = 31
        '
        'Panel436
        '
        Me.Panel436.BackColor = System.Drawing.Color.White
        Me.Panel436.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel436.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel436.Location = New System.Drawing.Point(196, 196)
        Me.Panel436.Name = "Panel436"
        Me.Panel436.Size = New System.Drawing.Size(15, 15)
        Me.Panel436.TabIndex = 361
        '
        'Panel467
        '
        Me.Panel467.BackColor = System.Drawing.Color.White
        Me.Panel467.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel467.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel467.Location = New System.Drawing.Point(182, 210)
        Me.Panel467.Name = "Panel467"
        Me.Panel467.Size = New System.Drawing.Size(15, 15)
        Me.Panel467.TabIndex = 36
        '
        'Panel437
        '
        Me.Panel437.BackColor = System.Drawing.Color.White
        Me.Panel437.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel437.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel437.Location = New System.Drawing.Point(182, 196)
        Me.Panel437.Name = "Panel437"
        Me.Panel437.Size = New System.Drawing.Size(15, 15)
        Me.Panel437.TabIndex = 366
        '
        'Panel468
        '
        Me.Panel468.BackColor = System.Drawing.Color.White
        Me.Panel468.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel468.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel468.Location = New System.Drawing.Point(168, 210)
        Me.Panel468.Name = "Panel468"
        Me.Panel468.Size = New System.Drawing.Size(15, 15)
        Me.Panel468.TabIndex = 30
        '
        'Panel438
        '
        Me.Panel438.BackColor = System.Drawing.Color.White
        Me.Panel438.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel438.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel438.Location = New System.Drawing.Point(168, 196)
        Me.Panel438.Name = "Panel438"
        Me.Panel438.Size = New System.Drawing.Size(15, 15)
        Me.Panel438.TabIndex = 360
        '
        'Panel469
        '
        Me.Panel469.BackColor = System.Drawing.Color.White
        Me.Panel469.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel469.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel469.Location = New System.Drawing.Point(154, 210)
        Me.Panel469.Name = "Panel469"
        Me.Panel469.Size = New System.Drawing.Size(15, 15)
        Me.Panel469.TabIndex = 29
        '
        'Panel439
        '
        Me.Panel439.BackColor = System.Drawing.Color.White
        Me.Panel439.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel439.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel439.Location = New System.Drawing.Point(154, 196)
        Me.Panel439.Name = "Panel439"
        Me.Panel439.Size = New System.Drawing.Size(15, 15)
        Me.Panel439.TabIndex = 359
        '
        'Panel470
        '
        Me.Panel470.BackColor = System.Drawing.Color.White
        Me.Panel470.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel470.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel470.Location = New System.Drawing.Point(140, 210)
        Me.Panel470.Name = "Panel470"
        Me.Panel470.Size = New System.Drawing.Size(15, 15)
        Me.Panel470.TabIndex = 28
        '
        'Panel440
        '
        Me.Panel440.BackColor = System.Drawing.Color.White
        Me.Panel440.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel440.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel440.Location = New System.Drawing.Point(140, 196)
        Me.Panel440.Name = "Panel440"
        Me.Panel440.Size = New System.Drawing.Size(15, 15)
        Me.Panel440.TabIndex = 358
        '
        'Panel471
        '
        Me.Panel471.BackColor = System.Drawing.Color.White
        Me.Panel471.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel471.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel471.Location = New System.Drawing.Point(126, 210)
        Me.Panel471.Name = "Panel471"
        Me.Panel471.Size = New System.Drawing.Size(15, 15)
        Me.Panel471.TabIndex = 35
        '
        'Panel441
        '
        Me.Panel441.BackColor = System.Drawing.Color.White
        Me.Panel441.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel441.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel441.Location = New System.Drawing.Point(126, 196)
        Me.Panel441.Name = "Panel441"
        Me.Panel441.Size = New System.Drawing.Size(15, 15)
        Me.Panel441.TabIndex = 365
        '
        'Panel472
        '
        Me.Panel472.BackColor = System.Drawing.Color.White
        Me.Panel472.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel472.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel472.Location = New System.Drawing.Point(112, 210)
        Me.Panel472.Name = "Panel472"
        Me.Panel472.Size = New System.Drawing.Size(15, 15)
        Me.Panel472.TabIndex = 27
        '
        'Panel442
        '
        Me.Panel442.BackColor = System.Drawing.Color.White
        Me.Panel442.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel442.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel442.Location = New System.Drawing.Point(112, 196)
        Me.Panel442.Name = "Panel442"
        Me.Panel442.Size = New System.Drawing.Size(15, 15)
        Me.Panel442.TabIndex = 357
        '
        'Panel473
        '
        Me.Panel473.BackColor = System.Drawing.Color.White
        Me.Panel473.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel473.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel473.Location = New System.Drawing.Point(98, 210)
        Me.Panel473.Name = "Panel473"
        Me.Panel473.Size = New System.Drawing.Size(15, 15)
        Me.Panel473.TabIndex = 26
        '
        'Panel443
        '
        Me.Panel443.BackColor = System.Drawing.Color.White
        Me.Panel443.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel443.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel443.Location = New System.Drawing.Point(98, 196)
        Me.Panel443.Name = "Panel443"
        Me.Panel443.Size = New System.Drawing.Size(15, 15)
        Me.Panel443.TabIndex = 356
        '
        'Panel474
        '
        Me.Panel474.BackColor = System.Drawing.Color.White
        Me.Panel474.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel474.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel474.Location = New System.Drawing.Point(84, 210)
        Me.Panel474.Name = "Panel474"
        Me.Panel474.Size = New System.Drawing.Size(15, 15)
        Me.Panel474.TabIndex = 25
        '
        'Panel444
        '
        Me.Panel444.BackColor = System.Drawing.Color.White
        Me.Panel444.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel444.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel444.Location = New System.Drawing.Point(84, 196)
        Me.Panel444.Name = "Panel444"
        Me.Panel444.Size = New System.Drawing.Size(15, 15)
        Me.Panel444.TabIndex = 355
        '
        'Panel475
        '
        Me.Panel475.BackColor = System.Drawing.Color.White
        Me.Panel475.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel475.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel475.Location = New System.Drawing.Point(70, 210)
        Me.Panel475.Name = "Panel475"
        Me.Panel475.Size = New System.Drawing.Size(15, 15)
        Me.Panel475.TabIndex = 32
        '
        'Panel445
        '
        Me.Panel445.BackColor = System.Drawing.Color.White
        Me.Panel445.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel445.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel445.Location = New System.Drawing.Point(70, 196)
        Me.Panel445.Name = "Panel445"
        Me.Panel445.Size = New System.Drawing.Size(15, 15)
        Me.Panel445.TabIndex = 362
        '
        'Panel476
        '
        Me.Panel476.BackColor = System.Drawing.Color.White
        Me.Panel476.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel476.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel476.Location = New System.Drawing.Point(56, 210)
        Me.Panel476.Name = "Panel476"
        Me.Panel476.Size = New System.Drawing.Size(15, 15)
        Me.Panel476.TabIndex = 24
        '
        'Panel446
        '
        Me.Panel446.BackColor = System.Drawing.Color.White
        Me.Panel446.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel446.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel446.Location = New System.Drawing.Point(56, 196)
        Me.Panel446.Name = "Panel446"
        Me.Panel446.Size = New System.Drawing.Size(15, 15)
        Me.Panel446.TabIndex = 354
        '
        'Panel477
        '
        Me.Panel477.BackColor = System.Drawing.Color.White
        Me.Panel477.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel477.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel477.Location = New System.Drawing.Point(42, 210)
        Me.Panel477.Name = "Panel477"
        Me.Panel477.Size = New System.Drawing.Size(15, 15)
        Me.Panel477.TabIndex = 23
        '
        'Panel447
        '
        Me.Panel447.BackColor = System.Drawing.Color.White
        Me.Panel447.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel447.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel447.Location = New System.Drawing.Point(42, 196)
        Me.Panel447.Name = "Panel447"
        Me.Panel447.Size = New System.Drawing.Size(15, 15)
        Me.Panel447.TabIndex = 353
        '
        'Panel478
        '
        Me.Panel478.BackColor = System.Drawing.Color.White
        Me.Panel478.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel478.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel478.Location = New System.Drawing.Point(28, 210)
        Me.Panel478.Name = "Panel478"
        Me.Panel478.Size = New System.Drawing.Size(15, 15)
        Me.Panel478.TabIndex = 22
        '
        'Panel448
        '
        Me.Panel448.BackColor = System.Drawing.Color.White
        Me.Panel448.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel448.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel448.Location = New System.Drawing.Point(28, 196)
        Me.Panel448.Name = "Panel448"
        Me.Panel448.Size = New System.Drawing.Size(15, 15)
        Me.Panel448.TabIndex = 352
        '
        'Panel479
        '
        Me.Panel479.BackColor = System.Drawing.Color.White
        Me.Panel479.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel479.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel479.Location = New System.Drawing.Point(14, 210)
        Me.Panel479.Name = "Panel479"
        Me.Panel479.Size = New System.Drawing.Size(15, 15)
        Me.Panel479.TabIndex = 21
        '
        'Panel449
        '
        Me.Panel449.BackColor = System.Drawing.Color.White
        Me.Panel449.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel449.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel449.Location = New System.Drawing.Point(14, 196)
        Me.Panel449.Name = "Panel449"
        Me.Panel449.Size = New System.Drawing.Size(15, 15)
        Me.Panel449.TabIndex = 351
        '
        'Panel480
        '
        Me.Panel480.BackColor = System.Drawing.Color.White
        Me.Panel480.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel480.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel480.Location = New System.Drawing.Point(0, 210)
        Me.Panel480.Name = "Panel480"
        Me.Panel480.Size = New System.Drawing.Size(15, 15)
        Me.Panel480.TabIndex = 20
        '
        'Panel450
        '
        Me.Panel450.BackColor = System.Drawing.Color.White
        Me.Panel450.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel450.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel450.Location = New System.Drawing.Point(0, 196)
        Me.Panel450.Name = "Panel450"
        Me.Panel450.Size = New System.Drawing.Size(15, 15)
        Me.Panel450.TabIndex = 350
        '
        'Panel401
        '
        Me.Panel401.BackColor = System.Drawing.Color.White
        Me.Panel401.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel401.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel401.Location = New System.Drawing.Point(406, 182)
        Me.Panel401.Name = "Panel401"
        Me.Panel401.Size = New System.Drawing.Size(15, 15)
        Me.Panel401.TabIndex = 349
        '
        'Panel402
        '
        Me.Panel402.BackColor = System.Drawing.Color.White
        Me.Panel402.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel402.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel402.Location = New System.Drawing.Point(392, 182)
        Me.Panel402.Name = "Panel402"
        Me.Panel402.Size = New System.Drawing.Size(15, 15)
        Me.Panel402.TabIndex = 348
        '
        'Panel403
        '
        Me.Panel403.BackColor = System.Drawing.Color.White
        Me.Panel403.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel403.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel403.Location = New System.Drawing.Point(378, 182)
        Me.Panel403.Name = "Panel403"
        Me.Panel403.Size = New System.Drawing.Size(15, 15)
        Me.Panel403.TabIndex = 347
        '
        'Panel404
        '
        Me.Panel404.BackColor = System.Drawing.Color.White
        Me.Panel404.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel404.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel404.Location = New System.Drawing.Point(364, 182)
        Me.Panel404.Name = "Panel404"
        Me.Panel404.Size = New System.Drawing.Size(15, 15)
        Me.Panel404.TabIndex = 346
        '
        'Panel405
        '
        Me.Panel405.BackColor = System.Drawing.Color.White
        Me.Panel405.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel405.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel405.Location = New System.Drawing.Point(350, 182)
        Me.Panel405.Name = "Panel405"
        Me.Panel405.Size = New System.Drawing.Size(15, 15)
        Me.Panel405.TabIndex = 345
        '
        'Panel406
        '
        Me.Panel406.BackColor = System.Drawing.Color.White
        Me.Panel406.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel406.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel406.Location = New System.Drawing.Point(336, 182)
        Me.Panel406.Name = "Panel406"
        Me.Panel406.Size = New System.Drawing.Size(15, 15)
        Me.Panel406.TabIndex = 344
        '
        'Panel407
        '
        Me.Panel407.BackColor = System.Drawing.Color.White
        Me.Panel407.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel407.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel407.Location = New System.Drawing.Point(322, 182)
        Me.Panel407.Name = "Panel407"
        Me.Panel407.Size = New System.Drawing.Size(15, 15)
        Me.Panel407.TabIndex = 343
        '
        'Panel408
        '
        Me.Panel408.BackColor = System.Drawing.Color.White
        Me.Panel408.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel408.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel408.Location = New System.Drawing.Point(308, 182)
        Me.Panel408.Name = "Panel408"
        Me.Panel408.Size = New System.Drawing.Size(15, 15)
        Me.Panel408.TabIndex = 342
        '
        'Panel409
        '
        Me.Panel409.BackColor = System.Drawing.Color.White
        Me.Panel409.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel409.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel409.Location = New System.Drawing.Point(294, 182)
        Me.Panel409.Name = "Panel409"
        Me.Panel409.Size = New System.Drawing.Size(15, 15)
        Me.Panel409.TabIndex = 341
        '
        'Panel410
        '
        Me.Panel410.BackColor = System.Drawing.Color.White
        Me.Panel410.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel410.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel410.Location = New System.Drawing.Point(280, 182)
        Me.Panel410.Name = "Panel410"
        Me.Panel410.Size = New System.Drawing.Size(15, 15)
        Me.Panel410.TabIndex = 340
        '
        'Panel411
        '
        Me.Panel411.BackColor = System.Drawing.Color.White
        Me.Panel411.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel411.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel411.Location = New System.Drawing.Point(266, 182)
        Me.Panel411.Name = "Panel411"
        Me.Panel411.Size = New System.Drawing.Size(15, 15)
        Me.Panel411.TabIndex = 339
        '
        'Panel412
        '
        Me.Panel412.BackColor = System.Drawing.Color.White
        Me.Panel412.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel412.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel412.Location = New System.Drawing.Point(252, 182)
        Me.Panel412.Name = "Panel412"
        Me.Panel412.Size = New System.Drawing.Size(15, 15)
        Me.Panel412.TabIndex = 338
        '
        'Panel413
        '
        Me.Panel413.BackColor = System.Drawing.Color.White
        Me.Panel413.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel413.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel413.Location = New System.Drawing.Point(238, 182)
        Me.Panel413.Name = "Panel413"
        Me.Panel413.Size = New System.Drawing.Size(15, 15)
        Me.Panel413.TabIndex = 337
        '
        'Panel414
        '
        Me.Panel414.BackColor = System.Drawing.Color.White
        Me.Panel414.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel414.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel414.Location = New System.Drawing.Point(224, 182)
        Me.Panel414.Name = "Panel414"
        Me.Panel414.Size = New System.Drawing.Size(15, 15)
        Me.Panel414.TabIndex = 334
        '
        'Panel415
        '
        Me.Panel415.BackColor = System.Drawing.Color.White
        Me.Panel415.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel415.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel415.Location = New System.Drawing.Point(210, 182)
        Me.Panel415.Name = "Panel415"
        Me.Panel415.Size = New System.Drawing.Size(15, 15)
        Me.Panel415.TabIndex = 333
        '
        'Panel416
        '
        Me.Panel416.BackColor = System.Drawing.Color.White
        Me.Panel416.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel416.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel416.Location = New System.Drawing.Point(196, 182)
        Me.Panel416.Name = "Panel416"
        Me.Panel416.Size = New System.Drawing.Size(15, 15)
        Me.Panel416.TabIndex = 331
        '
        'Panel417
        '
        Me.Panel417.BackColor = System.Drawing.Color.White
        Me.Panel417.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel417.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel417.Location = New System.Drawing.Point(182, 182)
        Me.Panel417.Name = "Panel417"
        Me.Panel417.Size = New System.Drawing.Size(15, 15)
        Me.Panel417.TabIndex = 336
        '
        'Panel418
        '
        Me.Panel418.BackColor = System.Drawing.Color.White
        Me.Panel418.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel418.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel418.Location = New System.Drawing.Point(168, 182)
        Me.Panel418.Name = "Panel418"
        Me.Panel418.Size = New System.Drawing.Size(15, 15)
        Me.Panel418.TabIndex = 330
        '
        'Panel419
        '
        Me.Panel419.BackColor = System.Drawing.Color.White
        Me.Panel419.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel419.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel419.Location = New System.Drawing.Point(154, 182)
        Me.Panel419.Name = "Panel419"
        Me.Panel419.Size = New System.Drawing.Size(15, 15)
        Me.Panel419.TabIndex = 329
        '
        'Panel420
        '
        Me.Panel420.BackColor = System.Drawing.Color.White
        Me.Panel420.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel420.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel420.Location = New System.Drawing.Point(140, 182)
        Me.Panel420.Name = "Panel420"
        Me.Panel420.Size = New System.Drawing.Size(15, 15)
        Me.Panel420.TabIndex = 328
        '
        'Panel901
        '
        Me.Panel901.BackColor = System.Drawing.Color.White
        Me.Panel901.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel901.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel901.Location = New System.Drawing.Point(126, 182)
        Me.Panel901.Name = "Panel901"
        Me.Panel901.Size = New System.Drawing.Size(15, 15)
        Me.Panel901.TabIndex = 335
        '
        'Panel902
        '
        Me.Panel902.BackColor = System.Drawing.Color.White
        Me.Panel902.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel902.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel902.Location = New System.Drawing.Point(112, 182)
        Me.Panel902.Name = "Panel902"
        Me.Panel902.Size = New System.Drawing.Size(15, 15)
        Me.Panel902.TabIndex = 327
        '
        'Panel903
        '
        Me.Panel903.BackColor = System.Drawing.Color.White
        Me.Panel903.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel903.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel903.Location = New System.Drawing.Point(98, 182)
        Me.Panel903.Name = "Panel903"
        Me.Panel903.Size = New System.Drawing.Size(15, 15)
        Me.Panel903.TabIndex = 326
        '
        'Panel904
        '
        Me.Panel904.BackColor = System.Drawing.Color.White
        Me.Panel904.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel904.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel904.Location = New System.Drawing.Point(84, 182)
        Me.Panel904.Name = "Panel904"
        Me.Panel904.Size = New System.Drawing.Size(15, 15)
        Me.Panel904.TabIndex = 325
        '
        'Panel905
        '
        Me.Panel905.BackColor = System.Drawing.Color.White
        Me.Panel905.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel905.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel905.Location = New System.Drawing.Point(70, 182)
        Me.Panel905.Name = "Panel905"
        Me.Panel905.Size = New System.Drawing.Size(15, 15)
        Me.Panel905.TabIndex = 332
        '
        'Panel906
        '
        Me.Panel906.BackColor = System.Drawing.Color.White
        Me.Panel906.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel906.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel906.Location = New System.Drawing.Point(56, 182)
        Me.Panel906.Name = "Panel906"
        Me.Panel906.Size = New System.Drawing.Size(15, 15)
        Me.Panel906.TabIndex = 324
        '
        'Panel907
        '
        Me.Panel907.BackColor = System.Drawing.Color.White
        Me.Panel907.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel907.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel907.Location = New System.Drawing.Point(42, 182)
        Me.Panel907.Name = "Panel907"
        Me.Panel907.Size = New System.Drawing.Size(15, 15)
        Me.Panel907.TabIndex = 323
        '
        'Panel908
        '
        Me.Panel908.BackColor = System.Drawing.Color.White
        Me.Panel908.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel908.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel908.Location = New System.Drawing.Point(28, 182)
        Me.Panel908.Name = "Panel908"
        Me.Panel908.Size = New System.Drawing.Size(15, 15)
        Me.Panel908.TabIndex = 322
        '
        'Panel909
        '
        Me.Panel909.BackColor = System.Drawing.Color.White
        Me.Panel909.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel909.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel909.Location = New System.Drawing.Point(14, 182)
        Me.Panel909.Name = "Panel909"
        Me.Panel909.Size = New System.Drawing.Size(15, 15)
        Me.Panel909.TabIndex = 321
        '
        'Panel910
        '
        Me.Panel910.BackColor = System.Drawing.Color.White
        Me.Panel910.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel910.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel910.Location = New System.Drawing.Point(0, 182)
        Me.Panel910.Name = "Panel910"
        Me.Panel910.Size = New System.Drawing.Size(15, 15)
        Me.Panel910.TabIndex = 320
        '
        'Panel911
        '
        Me.Panel911.BackColor = System.Drawing.Color.White
        Me.Panel911.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel911.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel911.Location = New System.Drawing.Point(406, 168)
        Me.Panel911.Name = "Panel911"
        Me.Panel911.Size = New System.Drawing.Size(15, 15)
        Me.Panel911.TabIndex = 319
        '
        'Panel912
        '
        Me.Panel912.BackColor = System.Drawing.Color.White
        Me.Panel912.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel912.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel912.Location = New System.Drawing.Point(392, 168)
        Me.Panel912.Name = "Panel912"
        Me.Panel912.Size = New System.Drawing.Size(15, 15)
        Me.Panel912.TabIndex = 318
        '
        'Panel913
        '
        Me.Panel913.BackColor = System.Drawing.Color.White
        Me.Panel913.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel913.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel913.Location = New System.Drawing.Point(378, 168)
        Me.Panel913.Name = "Panel913"
        Me.Panel913.Size = New System.Drawing.Size(15, 15)
        Me.Panel913.TabIndex = 317
        '
        'Panel914
        '
        Me.Panel914.BackColor = System.Drawing.Color.White
        Me.Panel914.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel914.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel914.Location = New System.Drawing.Point(364, 168)
        Me.Panel914.Name = "Panel914"
        Me.Panel914.Size = New System.Drawing.Size(15, 15)
        Me.Panel914.TabIndex = 316
        '
        'Panel915
        '
        Me.Panel915.BackColor = System.Drawing.Color.White
        Me.Panel915.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel915.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel915.Location = New System.Drawing.Point(350, 168)
        Me.Panel915.Name = "Panel915"
        Me.Panel915.Size = New System.Drawing.Size(15, 15)
        Me.Panel915.TabIndex = 315
        '
        'Panel916
        '
        Me.Panel916.BackColor = System.Drawing.Color.White
        Me.Panel916.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel916.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel916.Location = New System.Drawing.Point(336, 168)
        Me.Panel916.Name = "Panel916"
        Me.Panel916.Size = New System.Drawing.Size(15, 15)
        Me.Panel916.TabIndex = 314
        '
        'Panel917
        '
        Me.Panel917.BackColor = System.Drawing.Color.White
        Me.Panel917.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel917.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel917.Location = New System.Drawing.Point(322, 168)
        Me.Panel917.Name = "Panel917"
        Me.Panel917.Size = New System.Drawing.Size(15, 15)
        Me.Panel917.TabIndex = 313
        '
        'Panel918
        '
        Me.Panel918.BackColor = System.Drawing.Color.White
        Me.Panel918.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel918.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel918.Location = New System.Drawing.Point(308, 168)
        Me.Panel918.Name = "Panel918"
        Me.Panel918.Size = New System.Drawing.Size(15, 15)
        Me.Panel918.TabIndex = 312
        '
        'Panel919
        '
        Me.Panel919.BackColor = System.Drawing.Color.White
        Me.Panel919.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel919.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel919.Location = New System.Drawing.Point(294, 168)
        Me.Panel919.Name = "Panel919"
        Me.Panel919.Size = New System.Drawing.Size(15, 15)
        Me.Panel919.TabIndex = 311
        '
        'Panel920
        '
        Me.Panel920.BackColor = System.Drawing.Color.White
        Me.Panel920.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel920.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel920.Location = New System.Drawing.Point(280, 168)
        Me.Panel920.Name = "Panel920"
        Me.Panel920.Size = New System.Drawing.Size(15, 15)
        Me.Panel920.TabIndex = 310
        '
        'Panel921
        '
        Me.Panel921.BackColor = System.Drawing.Color.White
        Me.Panel921.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel921.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel921.Location = New System.Drawing.Point(266, 168)
        Me.Panel921.Name = "Panel921"
        Me.Panel921.Size = New System.Drawing.Size(15, 15)
        Me.Panel921.TabIndex = 309
        '
        'Panel922
        '
        Me.Panel922.BackColor = System.Drawing.Color.White
        Me.Panel922.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel922.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel922.Location = New System.Drawing.Point(252, 168)
        Me.Panel922.Name = "Panel922"
        Me.Panel922.Size = New System.Drawing.Size(15, 15)
        Me.Panel922.TabIndex = 308
        '
        'Panel923
        '
        Me.Panel923.BackColor = System.Drawing.Color.White
        Me.Panel923.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel923.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel923.Location = New System.Drawing.Point(238, 168)
        Me.Panel923.Name = "Panel923"
        Me.Panel923.Size = New System.Drawing.Size(15, 15)
        Me.Panel923.TabIndex = 307
        '
        'Panel924
        '
        Me.Panel924.BackColor = System.Drawing.Color.White
        Me.Panel924.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel924.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel924.Location = New System.Drawing.Point(224, 168)
        Me.Panel924.Name = "Panel924"
        Me.Panel924.Size = New System.Drawing.Size(15, 15)
        Me.Panel924.TabIndex = 304
        '
        'Panel925
        '
        Me.Panel925.BackColor = System.Drawing.Color.White
        Me.Panel925.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel925.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel925.Location = New System.Drawing.Point(210, 168)
        Me.Panel925.Name = "Panel925"
        Me.Panel925.Size = New System.Drawing.Size(15, 15)
        Me.Panel925.TabIndex = 303
        '
        'Panel926
        '
        Me.Panel926.BackColor = System.Drawing.Color.White
        Me.Panel926.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel926.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel926.Location = New System.Drawing.Point(196, 168)
        Me.Panel926.Name = "Panel926"
        Me.Panel926.Size = New System.Drawing.Size(15, 15)
        Me.Panel926.TabIndex = 301
        '
        'Panel927
        '
        Me.Panel927.BackColor = System.Drawing.Color.White
        Me.Panel927.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel927.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel927.Location = New System.Drawing.Point(182, 168)
        Me.Panel927.Name = "Panel927"
        Me.Panel927.Size = New System.Drawing.Size(15, 15)
        Me.Panel927.TabIndex = 306
        '
        'Panel928
        '
        Me.Panel928.BackColor = System.Drawing.Color.White
        Me.Panel928.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel928.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel928.Location = New System.Drawing.Point(168, 168)
        Me.Panel928.Name = "Panel928"
        Me.Panel928.Size = New System.Drawing.Size(15, 15)
        Me.Panel928.TabIndex = 300
        '
        'Panel929
        '
        Me.Panel929.BackColor = System.Drawing.Color.White
        Me.Panel929.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel929.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel929.Location = New System.Drawing.Point(154, 168)
        Me.Panel929.Name = "Panel929"
        Me.Panel929.Size = New System.Drawing.Size(15, 15)
        Me.Panel929.TabIndex = 299
        '
        'Panel930
        '
        Me.Panel930.BackColor = System.Drawing.Color.White
        Me.Panel930.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel930.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel930.Location = New System.Drawing.Point(140, 168)
        Me.Panel930.Name = "Panel930"
        Me.Panel930.Size = New System.Drawing.Size(15, 15)
        Me.Panel930.TabIndex = 298
        '
        'Panel931
        '
        Me.Panel931.BackColor = System.Drawing.Color.White
        Me.Panel931.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel931.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel931.Location = New System.Drawing.Point(126, 168)
        Me.Panel931.Name = "Panel931"
        Me.Panel931.Size = New System.Drawing.Size(15, 15)
        Me.Panel931.TabIndex = 305
        '
        'Panel932
        '
        Me.Panel932.BackColor = System.Drawing.Color.White
        Me.Panel932.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel932.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel932.Location = New System.Drawing.Point(112, 168)
        Me.Panel932.Name = "Panel932"
        Me.Panel932.Size = New System.Drawing.Size(15, 15)
        Me.Panel932.TabIndex = 297
        '
        'Panel933
        '
        Me.Panel933.BackColor = System.Drawing.Color.White
        Me.Panel933.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel933.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel933.Location = New System.Drawing.Point(98, 168)
        Me.Panel933.Name = "Panel933"
        Me.Panel933.Size = New System.Drawing.Size(15, 15)
        Me.Panel933.TabIndex = 296
        '
        'Panel934
        '
        Me.Panel934.BackColor = System.Drawing.Color.White
        Me.Panel934.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel934.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel934.Location = New System.Drawing.Point(84, 168)
        Me.Panel934.Name = "Panel934"
        Me.Panel934.Size = New System.Drawing.Size(15, 15)
        Me.Panel934.TabIndex = 295
        '
        'Panel935
        '
        Me.Panel935.BackColor = System.Drawing.Color.White
        Me.Panel935.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel935.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel935.Location = New System.Drawing.Point(70, 168)
        Me.Panel935.Name = "Panel935"
        Me.Panel935.Size = New System.Drawing.Size(15, 15)
        Me.Panel935.TabIndex = 302
        '
        'Panel936
        '
        Me.Panel936.BackColor = System.Drawing.Color.White
        Me.Panel936.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel936.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel936.Location = New System.Drawing.Point(56, 168)
        Me.Panel936.Name = "Panel936"
        Me.Panel936.Size = New System.Drawing.Size(15, 15)
        Me.Panel936.TabIndex = 294
        '
        'Panel937
        '
        Me.Panel937.BackColor = System.Drawing.Color.White
        Me.Panel937.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel937.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel937.Location = New System.Drawing.Point(42, 168)
        Me.Panel937.Name = "Panel937"
        Me.Panel937.Size = New System.Drawing.Size(15, 15)
        Me.Panel937.TabIndex = 293
        '
        'Panel938
        '
        Me.Panel938.BackColor = System.Drawing.Color.White
        Me.Panel938.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel938.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel938.Location = New System.Drawing.Point(28, 168)
        Me.Panel938.Name = "Panel938"
        Me.Panel938.Size = New System.Drawing.Size(15, 15)
        Me.Panel938.TabIndex = 292
        '
        'Panel939
        '
        Me.Panel939.BackColor = System.Drawing.Color.White
        Me.Panel939.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel939.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel939.Location = New System.Drawing.Point(14, 168)
        Me.Panel939.Name = "Panel939"
        Me.Panel939.Size = New System.Drawing.Size(15, 15)
        Me.Panel939.TabIndex = 291
        '
        'Panel940
        '
        Me.Panel940.BackColor = System.Drawing.Color.White
        Me.Panel940.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel940.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel940.Location = New System.Drawing.Point(0, 168)
        Me.Panel940.Name = "Panel940"
        Me.Panel940.Size = New System.Drawing.Size(15, 15)
        Me.Panel940.TabIndex = 290
        '
        'Panel941
        '
        Me.Panel941.BackColor = System.Drawing.Color.White
        Me.Panel941.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel941.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel941.Location = New System.Drawing.Point(406, 154)
        Me.Panel941.Name = "Panel941"
        Me.Panel941.Size = New System.Drawing.Size(15, 15)
        Me.Panel941.TabIndex = 289
        '
        'Panel942
        '
        Me.Panel942.BackColor = System.Drawing.Color.White
        Me.Panel942.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel942.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel942.Location = New System.Drawing.Point(392, 154)
        Me.Panel942.Name = "Panel942"
        Me.Panel942.Size = New System.Drawing.Size(15, 15)
        Me.Panel942.TabIndex = 288
        '
        'Panel943
        '
        Me.Panel943.BackColor = System.Drawing.Color.White
        Me.Panel943.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel943.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel943.Location = New System.Drawing.Point(378, 154)
        Me.Panel943.Name = "Panel943"
        Me.Panel943.Size = New System.Drawing.Size(15, 15)
        Me.Panel943.TabIndex = 287
        '
        'Panel944
        '
        Me.Panel944.BackColor = System.Drawing.Color.White
        Me.Panel944.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel944.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel944.Location = New System.Drawing.Point(364, 154)
        Me.Panel944.Name = "Panel944"
        Me.Panel944.Size = New System.Drawing.Size(15, 15)
        Me.Panel944.TabIndex = 286
        '
        'Panel945
        '
        Me.Panel945.BackColor = System.Drawing.Color.White
        Me.Panel945.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel945.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel945.Location = New System.Drawing.Point(350, 154)
        Me.Panel945.Name = "Panel945"
        Me.Panel945.Size = New System.Drawing.Size(15, 15)
        Me.Panel945.TabIndex = 285
        '
        'Panel946
        '
        Me.Panel946.BackColor = System.Drawing.Color.White
        Me.Panel946.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel946.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel946.Location = New System.Drawing.Point(336, 154)
        Me.Panel946.Name = "Panel946"
        Me.Panel946.Size = New System.Drawing.Size(15, 15)
        Me.Panel946.TabIndex = 284
        '
        'Panel947
        '
        Me.Panel947.BackColor = System.Drawing.Color.White
        Me.Panel947.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel947.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel947.Location = New System.Drawing.Point(322, 154)
        Me.Panel947.Name = "Panel947"
        Me.Panel947.Size = New System.Drawing.Size(15, 15)
        Me.Panel947.TabIndex = 283
        '
        'Panel948
        '
        Me.Panel948.BackColor = System.Drawing.Color.White
        Me.Panel948.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel948.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel948.Location = New System.Drawing.Point(308, 154)
        Me.Panel948.Name = "Panel948"
        Me.Panel948.Size = New System.Drawing.Size(15, 15)
        Me.Panel948.TabIndex = 282
        '
        'Panel949
        '
        Me.Panel949.BackColor = System.Drawing.Color.White
        Me.Panel949.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel949.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel949.Location = New System.Drawing.Point(294, 154)
        Me.Panel949.Name = "Panel949"
        Me.Panel949.Size = New System.Drawing.Size(15, 15)
        Me.Panel949.TabIndex = 281
        '
        'Panel950
        '
        Me.Panel950.BackColor = System.Drawing.Color.White
        Me.Panel950.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel950.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel950.Location = New System.Drawing.Point(280, 154)
        Me.Panel950.Name = "Panel950"
        Me.Panel950.Size = New System.Drawing.Size(15, 15)
        Me.Panel950.TabIndex = 280
        '
        'Panel951
        '
        Me.Panel951.BackColor = System.Drawing.Color.White
        Me.Panel951.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel951.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel951.Location = New System.Drawing.Point(266, 154)
        Me.Panel951.Name = "Panel951"
        Me.Panel951.Size = New System.Drawing.Size(15, 15)
        Me.Panel951.TabIndex = 279
        '
        'Panel952
        '
        Me.Panel952.BackColor = System.Drawing.Color.White
        Me.Panel952.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel952.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel952.Location = New System.Drawing.Point(252, 154)
        Me.Panel952.Name = "Panel952"
        Me.Panel952.Size = New System.Drawing.Size(15, 15)
        Me.Panel952.TabIndex = 278
        '
        'Panel953
        '
        Me.Panel953.BackColor = System.Drawing.Color.White
        Me.Panel953.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel953.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel953.Location = New System.Drawing.Point(238, 154)
        Me.Panel953.Name = "Panel953"
        Me.Panel953.Size = New System.Drawing.Size(15, 15)
        Me.Panel953.TabIndex = 277
        '
        'Panel954
        '
        Me.Panel954.BackColor = System.Drawing.Color.White
        Me.Panel954.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel954.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel954.Location = New System.Drawing.Point(224, 154)
        Me.Panel954.Name = "Panel954"
        Me.Panel954.Size = New System.Drawing.Size(15, 15)
        Me.Panel954.TabIndex = 274
        '
        'Panel955
        '
        Me.Panel955.BackColor = System.Drawing.Color.White
        Me.Panel955.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel955.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel955.Location = New System.Drawing.Point(210, 154)
        Me.Panel955.Name = "Panel955"
        Me.Panel955.Size = New System.Drawing.Size(15, 15)
        Me.Panel955.TabIndex = 273
        '
        'Panel956
        '
        Me.Panel956.BackColor = System.Drawing.Color.White
        Me.Panel956.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel956.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel956.Location = New System.Drawing.Point(196, 154)
        Me.Panel956.Name = "Panel956"
        Me.Panel956.Size = New System.Drawing.Size(15, 15)
        Me.Panel956.TabIndex = 271
        '
        'Panel957
        '
        Me.Panel957.BackColor = System.Drawing.Color.White
        Me.Panel957.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel957.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel957.Location = New System.Drawing.Point(182, 154)
        Me.Panel957.Name = "Panel957"
        Me.Panel957.Size = New System.Drawing.Size(15, 15)
        Me.Panel957.TabIndex = 276
        '
        'Panel958
        '
        Me.Panel958.BackColor = System.Drawing.Color.White
        Me.Panel958.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel958.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel958.Location = New System.Drawing.Point(168, 154)
        Me.Panel958.Name = "Panel958"
        Me.Panel958.Size = New System.Drawing.Size(15, 15)
        Me.Panel958.TabIndex = 270
        '
        'Panel959
        '
        Me.Panel959.BackColor = System.Drawing.Color.White
        Me.Panel959.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel959.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel959.Location = New System.Drawing.Point(154, 154)
        Me.Panel959.Name = "Panel959"
    End Sub

End Class
