Partial Class Form7
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Panel577
        '
        Me.Panel577.Size = New System.Drawing.Size(15, 15)
        Me.Panel577.TabIndex = 493
        '
        'Panel578
        '
        Me.Panel578.BackColor = System.Drawing.Color.White
        Me.Panel578.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel578.Location = New System.Drawing.Point(308, 266)
        Me.Panel578.Name = "Panel578"
        Me.Panel578.Size = New System.Drawing.Size(15, 15)
        Me.Panel578.TabIndex = 492
        '
        'Panel579
        '
        Me.Panel579.BackColor = System.Drawing.Color.White
        Me.Panel579.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel579.Location = New System.Drawing.Point(294, 266)
        Me.Panel579.Name = "Panel579"
        Me.Panel579.Size = New System.Drawing.Size(15, 15)
        Me.Panel579.TabIndex = 491
        '
        'Panel580
        '
        Me.Panel580.BackColor = System.Drawing.Color.White
        Me.Panel580.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel580.Location = New System.Drawing.Point(280, 266)
        Me.Panel580.Name = "Panel580"
        Me.Panel580.Size = New System.Drawing.Size(15, 15)
        Me.Panel580.TabIndex = 490
        '
        'Panel581
        '
        Me.Panel581.BackColor = System.Drawing.Color.White
        Me.Panel581.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel581.Location = New System.Drawing.Point(266, 266)
        Me.Panel581.Name = "Panel581"
        Me.Panel581.Size = New System.Drawing.Size(15, 15)
        Me.Panel581.TabIndex = 489
        '
        'Panel582
        '
        Me.Panel582.BackColor = System.Drawing.Color.White
        Me.Panel582.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel582.Location = New System.Drawing.Point(252, 266)
        Me.Panel582.Name = "Panel582"
        Me.Panel582.Size = New System.Drawing.Size(15, 15)
        Me.Panel582.TabIndex = 488
        '
        'Panel583
        '
        Me.Panel583.BackColor = System.Drawing.Color.White
        Me.Panel583.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel583.Location = New System.Drawing.Point(238, 266)
        Me.Panel583.Name = "Panel583"
        Me.Panel583.Size = New System.Drawing.Size(15, 15)
        Me.Panel583.TabIndex = 487
        '
        'Panel584
        '
        Me.Panel584.BackColor = System.Drawing.Color.White
        Me.Panel584.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel584.Location = New System.Drawing.Point(224, 266)
        Me.Panel584.Name = "Panel584"
        Me.Panel584.Size = New System.Drawing.Size(15, 15)
        Me.Panel584.TabIndex = 484
        '
        'Panel585
        '
        Me.Panel585.BackColor = System.Drawing.Color.White
        Me.Panel585.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel585.Location = New System.Drawing.Point(210, 266)
        Me.Panel585.Name = "Panel585"
        Me.Panel585.Size = New System.Drawing.Size(15, 15)
        Me.Panel585.TabIndex = 483
        '
        'Panel586
        '
        Me.Panel586.BackColor = System.Drawing.Color.White
        Me.Panel586.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel586.Location = New System.Drawing.Point(196, 266)
        Me.Panel586.Name = "Panel586"
        Me.Panel586.Size = New System.Drawing.Size(15, 15)
        Me.Panel586.TabIndex = 481
        '
        'Panel587
        '
        Me.Panel587.BackColor = System.Drawing.Color.White
        Me.Panel587.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel587.Location = New System.Drawing.Point(182, 266)
        Me.Panel587.Name = "Panel587"
        Me.Panel587.Size = New System.Drawing.Size(15, 15)
        Me.Panel587.TabIndex = 486
        '
        'Panel588
        '
        Me.Panel588.BackColor = System.Drawing.Color.White
        Me.Panel588.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel588.Location = New System.Drawing.Point(168, 266)
        Me.Panel588.Name = "Panel588"
        Me.Panel588.Size = New System.Drawing.Size(15, 15)
        Me.Panel588.TabIndex = 480
        '
        'Panel589
        '
        Me.Panel589.BackColor = System.Drawing.Color.White
        Me.Panel589.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel589.Location = New System.Drawing.Point(154, 266)
        Me.Panel589.Name = "Panel589"
        Me.Panel589.Size = New System.Drawing.Size(15, 15)
        Me.Panel589.TabIndex = 479
        '
        'Panel590
        '
        Me.Panel590.BackColor = System.Drawing.Color.White
        Me.Panel590.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel590.Location = New System.Drawing.Point(140, 266)
        Me.Panel590.Name = "Panel590"
        Me.Panel590.Size = New System.Drawing.Size(15, 15)
        Me.Panel590.TabIndex = 478
        '
        'Panel591
        '
        Me.Panel591.BackColor = System.Drawing.Color.White
        Me.Panel591.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel591.Location = New System.Drawing.Point(126, 266)
        Me.Panel591.Name = "Panel591"
        Me.Panel591.Size = New System.Drawing.Size(15, 15)
        Me.Panel591.TabIndex = 485
        '
        'Panel592
        '
        Me.Panel592.BackColor = System.Drawing.Color.White
        Me.Panel592.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel592.Location = New System.Drawing.Point(112, 266)
        Me.Panel592.Name = "Panel592"
        Me.Panel592.Size = New System.Drawing.Size(15, 15)
        Me.Panel592.TabIndex = 477
        '
        'Panel593
        '
        Me.Panel593.BackColor = System.Drawing.Color.White
        Me.Panel593.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel593.Location = New System.Drawing.Point(98, 266)
        Me.Panel593.Name = "Panel593"
        Me.Panel593.Size = New System.Drawing.Size(15, 15)
        Me.Panel593.TabIndex = 476
        '
        'Panel594
        '
        Me.Panel594.BackColor = System.Drawing.Color.White
        Me.Panel594.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel594.Location = New System.Drawing.Point(84, 266)
        Me.Panel594.Name = "Panel594"
        Me.Panel594.Size = New System.Drawing.Size(15, 15)
        Me.Panel594.TabIndex = 475
        '
        'Panel595
        '
        Me.Panel595.BackColor = System.Drawing.Color.White
        Me.Panel595.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel595.Location = New System.Drawing.Point(70, 266)
        Me.Panel595.Name = "Panel595"
        Me.Panel595.Size = New System.Drawing.Size(15, 15)
        Me.Panel595.TabIndex = 482
        '
        'Panel596
        '
        Me.Panel596.BackColor = System.Drawing.Color.White
        Me.Panel596.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel596.Location = New System.Drawing.Point(56, 266)
        Me.Panel596.Name = "Panel596"
        Me.Panel596.Size = New System.Drawing.Size(15, 15)
        Me.Panel596.TabIndex = 474
        '
        'Panel597
        '
        Me.Panel597.BackColor = System.Drawing.Color.White
        Me.Panel597.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel597.Location = New System.Drawing.Point(42, 266)
        Me.Panel597.Name = "Panel597"
        Me.Panel597.Size = New System.Drawing.Size(15, 15)
        Me.Panel597.TabIndex = 473
        '
        'Panel598
        '
        Me.Panel598.BackColor = System.Drawing.Color.White
        Me.Panel598.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel598.Location = New System.Drawing.Point(28, 266)
        Me.Panel598.Name = "Panel598"
        Me.Panel598.Size = New System.Drawing.Size(15, 15)
        Me.Panel598.TabIndex = 472
        '
        'Panel599
        '
        Me.Panel599.BackColor = System.Drawing.Color.White
        Me.Panel599.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel599.Location = New System.Drawing.Point(14, 266)
        Me.Panel599.Name = "Panel599"
        Me.Panel599.Size = New System.Drawing.Size(15, 15)
        Me.Panel599.TabIndex = 471
        '
        'Panel600
        '
        Me.Panel600.BackColor = System.Drawing.Color.White
        Me.Panel600.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel600.Location = New System.Drawing.Point(0, 266)
        Me.Panel600.Name = "Panel600"
        Me.Panel600.Size = New System.Drawing.Size(15, 15)
        Me.Panel600.TabIndex = 470
        '
        'Panel541
        '
        Me.Panel541.BackColor = System.Drawing.Color.White
        Me.Panel541.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel541.Location = New System.Drawing.Point(406, 252)
        Me.Panel541.Name = "Panel541"
        Me.Panel541.Size = New System.Drawing.Size(15, 15)
        Me.Panel541.TabIndex = 469
        '
        'Panel542
        '
        Me.Panel542.BackColor = System.Drawing.Color.White
        Me.Panel542.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel542.Location = New System.Drawing.Point(392, 252)
        Me.Panel542.Name = "Panel542"
        Me.Panel542.Size = New System.Drawing.Size(15, 15)
        Me.Panel542.TabIndex = 468
        '
        'Panel543
        '
        Me.Panel543.BackColor = System.Drawing.Color.White
        Me.Panel543.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel543.Location = New System.Drawing.Point(378, 252)
        Me.Panel543.Name = "Panel543"
        Me.Panel543.Size = New System.Drawing.Size(15, 15)
        Me.Panel543.TabIndex = 467
        '
        'Panel544
        '
        Me.Panel544.BackColor = System.Drawing.Color.White
        Me.Panel544.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel544.Location = New System.Drawing.Point(364, 252)
        Me.Panel544.Name = "Panel544"
        Me.Panel544.Size = New System.Drawing.Size(15, 15)
        Me.Panel544.TabIndex = 466
        '
        'Panel545
        '
        Me.Panel545.BackColor = System.Drawing.Color.White
        Me.Panel545.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel545.Location = New System.Drawing.Point(350, 252)
        Me.Panel545.Name = "Panel545"
        Me.Panel545.Size = New System.Drawing.Size(15, 15)
        Me.Panel545.TabIndex = 465
        '
        'Panel546
        '
        Me.Panel546.BackColor = System.Drawing.Color.White
        Me.Panel546.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel546.Location = New System.Drawing.Point(336, 252)
        Me.Panel546.Name = "Panel546"
        Me.Panel546.Size = New System.Drawing.Size(15, 15)
        Me.Panel546.TabIndex = 464
        '
        'Panel547
        '
        Me.Panel547.BackColor = System.Drawing.Color.White
        Me.Panel547.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel547.Location = New System.Drawing.Point(322, 252)
        Me.Panel547.Name = "Panel547"
        Me.Panel547.Size = New System.Drawing.Size(15, 15)
        Me.Panel547.TabIndex = 463
        '
        'Panel548
        '
        Me.Panel548.BackColor = System.Drawing.Color.White
        Me.Panel548.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel548.Location = New System.Drawing.Point(308, 252)
        Me.Panel548.Name = "Panel548"
        Me.Panel548.Size = New System.Drawing.Size(15, 15)
        Me.Panel548.TabIndex = 462
        '
        'Panel549
        '
        Me.Panel549.BackColor = System.Drawing.Color.White
        Me.Panel549.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel549.Location = New System.Drawing.Point(294, 252)
        Me.Panel549.Name = "Panel549"
        Me.Panel549.Size = New System.Drawing.Size(15, 15)
        Me.Panel549.TabIndex = 461
        '
        'Panel550
        '
        Me.Panel550.BackColor = System.Drawing.Color.White
        Me.Panel550.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel550.Location = New System.Drawing.Point(280, 252)
        Me.Panel550.Name = "Panel550"
        Me.Panel550.Size = New System.Drawing.Size(15, 15)
        Me.Panel550.TabIndex = 460
        '
        'Panel551
        '
        Me.Panel551.BackColor = System.Drawing.Color.White
        Me.Panel551.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel551.Location = New System.Drawing.Point(266, 252)
        Me.Panel551.Name = "Panel551"
        Me.Panel551.Size = New System.Drawing.Size(15, 15)
        Me.Panel551.TabIndex = 459
        '
        'Panel552
        '
        Me.Panel552.BackColor = System.Drawing.Color.White
        Me.Panel552.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel552.Location = New System.Drawing.Point(252, 252)
        Me.Panel552.Name = "Panel552"
        Me.Panel552.Size = New System.Drawing.Size(15, 15)
        Me.Panel552.TabIndex = 458
        '
        'Panel553
        '
        Me.Panel553.BackColor = System.Drawing.Color.White
        Me.Panel553.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel553.Location = New System.Drawing.Point(238, 252)
        Me.Panel553.Name = "Panel553"
        Me.Panel553.Size = New System.Drawing.Size(15, 15)
        Me.Panel553.TabIndex = 457
        '
        'Panel554
        '
        Me.Panel554.BackColor = System.Drawing.Color.White
        Me.Panel554.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel554.Location = New System.Drawing.Point(224, 252)
        Me.Panel554.Name = "Panel554"
        Me.Panel554.Size = New System.Drawing.Size(15, 15)
        Me.Panel554.TabIndex = 454
        '
        'Panel555
        '
        Me.Panel555.BackColor = System.Drawing.Color.White
        Me.Panel555.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel555.Location = New System.Drawing.Point(210, 252)
        Me.Panel555.Name = "Panel555"
        Me.Panel555.Size = New System.Drawing.Size(15, 15)
        Me.Panel555.TabIndex = 453
        '
        'Panel556
        '
        Me.Panel556.BackColor = System.Drawing.Color.White
        Me.Panel556.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel556.Location = New System.Drawing.Point(196, 252)
        Me.Panel556.Name = "Panel556"
        Me.Panel556.Size = New System.Drawing.Size(15, 15)
        Me.Panel556.TabIndex = 451
        '
        'Panel557
        '
        Me.Panel557.BackColor = System.Drawing.Color.White
        Me.Panel557.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel557.Location = New System.Drawing.Point(182, 252)
        Me.Panel557.Name = "Panel557"
        Me.Panel557.Size = New System.Drawing.Size(15, 15)
        Me.Panel557.TabIndex = 456
        '
        'Panel558
        '
        Me.Panel558.BackColor = System.Drawing.Color.White
        Me.Panel558.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel558.Location = New System.Drawing.Point(168, 252)
        Me.Panel558.Name = "Panel558"
        Me.Panel558.Size = New System.Drawing.Size(15, 15)
        Me.Panel558.TabIndex = 450
        '
        'Panel559
        '
        Me.Panel559.BackColor = System.Drawing.Color.White
        Me.Panel559.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel559.Location = New System.Drawing.Point(154, 252)
        Me.Panel559.Name = "Panel559"
        Me.Panel559.Size = New System.Drawing.Size(15, 15)
        Me.Panel559.TabIndex = 449
        '
        'Panel560
        '
        Me.Panel560.BackColor = System.Drawing.Color.White
        Me.Panel560.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel560.Location = New System.Drawing.Point(140, 252)
        Me.Panel560.Name = "Panel560"
        Me.Panel560.Size = New System.Drawing.Size(15, 15)
        Me.Panel560.TabIndex = 448
        '
        'Panel561
        '
        Me.Panel561.BackColor = System.Drawing.Color.White
        Me.Panel561.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel561.Location = New System.Drawing.Point(126, 252)
        Me.Panel561.Name = "Panel561"
        Me.Panel561.Size = New System.Drawing.Size(15, 15)
        Me.Panel561.TabIndex = 455
        '
        'Panel562
        '
        Me.Panel562.BackColor = System.Drawing.Color.White
        Me.Panel562.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel562.Location = New System.Drawing.Point(112, 252)
        Me.Panel562.Name = "Panel562"
        Me.Panel562.Size = New System.Drawing.Size(15, 15)
        Me.Panel562.TabIndex = 447
        '
        'Panel563
        '
        Me.Panel563.BackColor = System.Drawing.Color.White
        Me.Panel563.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel563.Location = New System.Drawing.Point(98, 252)
        Me.Panel563.Name = "Panel563"
        Me.Panel563.Size = New System.Drawing.Size(15, 15)
        Me.Panel563.TabIndex = 446
        '
        'Panel564
        '
        Me.Panel564.BackColor = System.Drawing.Color.White
        Me.Panel564.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel564.Location = New System.Drawing.Point(84, 252)
        Me.Panel564.Name = "Panel564"
        Me.Panel564.Size = New System.Drawing.Size(15, 15)
        Me.Panel564.TabIndex = 445
        '
        'Panel565
        '
        Me.Panel565.BackColor = System.Drawing.Color.White
        Me.Panel565.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel565.Location = New System.Drawing.Point(70, 252)
        Me.Panel565.Name = "Panel565"
        Me.Panel565.Size = New System.Drawing.Size(15, 15)
        Me.Panel565.TabIndex = 452
        '
        'Panel566
        '
        Me.Panel566.BackColor = System.Drawing.Color.White
        Me.Panel566.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel566.Location = New System.Drawing.Point(56, 252)
        Me.Panel566.Name = "Panel566"
        Me.Panel566.Size = New System.Drawing.Size(15, 15)
        Me.Panel566.TabIndex = 444
        '
        'Panel567
        '
        Me.Panel567.BackColor = System.Drawing.Color.White
        Me.Panel567.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel567.Location = New System.Drawing.Point(42, 252)
        Me.Panel567.Name = "Panel567"
        Me.Panel567.Size = New System.Drawing.Size(15, 15)
        Me.Panel567.TabIndex = 443
        '
        'Panel568
        '
        Me.Panel568.BackColor = System.Drawing.Color.White
        Me.Panel568.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel568.Location = New System.Drawing.Point(28, 252)
        Me.Panel568.Name = "Panel568"
        Me.Panel568.Size = New System.Drawing.Size(15, 15)
        Me.Panel568.TabIndex = 442
        '
        'Panel569
        '
        Me.Panel569.BackColor = System.Drawing.Color.White
        Me.Panel569.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel569.Location = New System.Drawing.Point(14, 252)
        Me.Panel569.Name = "Panel569"
        Me.Panel569.Size = New System.Drawing.Size(15, 15)
        Me.Panel569.TabIndex = 441
        '
        'Panel570
        '
        Me.Panel570.BackColor = System.Drawing.Color.White
        Me.Panel570.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel570.Location = New System.Drawing.Point(0, 252)
        Me.Panel570.Name = "Panel570"
        Me.Panel570.Size = New System.Drawing.Size(15, 15)
        Me.Panel570.TabIndex = 440
        '
        'Panel511
        '
        Me.Panel511.BackColor = System.Drawing.Color.White
        Me.Panel511.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel511.Location = New System.Drawing.Point(406, 238)
        Me.Panel511.Name = "Panel511"
        Me.Panel511.Size = New System.Drawing.Size(15, 15)
        Me.Panel511.TabIndex = 439
        '
        'Panel512
        '
        Me.Panel512.BackColor = System.Drawing.Color.White
        Me.Panel512.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel512.Location = New System.Drawing.Point(392, 238)
        Me.Panel512.Name = "Panel512"
        Me.Panel512.Size = New System.Drawing.Size(15, 15)
        Me.Panel512.TabIndex = 438
        '
        'Panel513
        '
        Me.Panel513.BackColor = System.Drawing.Color.White
        Me.Panel513.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel513.Location = New System.Drawing.Point(378, 238)
        Me.Panel513.Name = "Panel513"
        Me.Panel513.Size = New System.Drawing.Size(15, 15)
        Me.Panel513.TabIndex = 437
        '
        'Panel514
        '
        Me.Panel514.BackColor = System.Drawing.Color.White
        Me.Panel514.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel514.Location = New System.Drawing.Point(364, 238)
        Me.Panel514.Name = "Panel514"
        Me.Panel514.Size = New System.Drawing.Size(15, 15)
        Me.Panel514.TabIndex = 436
        '
        'Panel515
        '
        Me.Panel515.BackColor = System.Drawing.Color.White
        Me.Panel515.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel515.Location = New System.Drawing.Point(350, 238)
        Me.Panel515.Name = "Panel515"
        Me.Panel515.Size = New System.Drawing.Size(15, 15)
        Me.Panel515.TabIndex = 435
        '
        'Panel516
        '
        Me.Panel516.BackColor = System.Drawing.Color.White
        Me.Panel516.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel516.Location = New System.Drawing.Point(336, 238)
        Me.Panel516.Name = "Panel516"
        Me.Panel516.Size = New System.Drawing.Size(15, 15)
        Me.Panel516.TabIndex = 434
        '
        'Panel517
        '
        Me.Panel517.BackColor = System.Drawing.Color.White
        Me.Panel517.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel517.Location = New System.Drawing.Point(322, 238)
        Me.Panel517.Name = "Panel517"
        Me.Panel517.Size = New System.Drawing.Size(15, 15)
        Me.Panel517.TabIndex = 433
        '
        'Panel518
        '
        Me.Panel518.BackColor = System.Drawing.Color.White
        Me.Panel518.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel518.Location = New System.Drawing.Point(308, 238)
        Me.Panel518.Name = "Panel518"
        Me.Panel518.Size = New System.Drawing.Size(15, 15)
        Me.Panel518.TabIndex = 432
        '
        'Panel519
        '
        Me.Panel519.BackColor = System.Drawing.Color.White
        Me.Panel519.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel519.Location = New System.Drawing.Point(294, 238)
        Me.Panel519.Name = "Panel519"
        Me.Panel519.Size = New System.Drawing.Size(15, 15)
        Me.Panel519.TabIndex = 431
        '
        'Panel520
        '
        Me.Panel520.BackColor = System.Drawing.Color.White
        Me.Panel520.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel520.Location = New System.Drawing.Point(280, 238)
        Me.Panel520.Name = "Panel520"
        Me.Panel520.Size = New System.Drawing.Size(15, 15)
        Me.Panel520.TabIndex = 430
        '
        'Panel521
        '
        Me.Panel521.BackColor = System.Drawing.Color.White
        Me.Panel521.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel521.Location = New System.Drawing.Point(266, 238)
        Me.Panel521.Name = "Panel521"
        Me.Panel521.Size = New System.Drawing.Size(15, 15)
        Me.Panel521.TabIndex = 429
        '
        'Panel522
        '
        Me.Panel522.BackColor = System.Drawing.Color.White
        Me.Panel522.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel522.Location = New System.Drawing.Point(252, 238)
        Me.Panel522.Name = "Panel522"
        Me.Panel522.Size = New System.Drawing.Size(15, 15)
        Me.Panel522.TabIndex = 428
        '
        'Panel523
        '
        Me.Panel523.BackColor = System.Drawing.Color.White
        Me.Panel523.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel523.Location = New System.Drawing.Point(238, 238)
        Me.Panel523.Name = "Panel523"
        Me.Panel523.Size = New System.Drawing.Size(15, 15)
        Me.Panel523.TabIndex = 427
        '
        'Panel524
        '
        Me.Panel524.BackColor = System.Drawing.Color.White
        Me.Panel524.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel524.Location = New System.Drawing.Point(224, 238)
        Me.Panel524.Name = "Panel524"
        Me.Panel524.Size = New System.Drawing.Size(15, 15)
        Me.Panel524.TabIndex = 424
        '
        'Panel525
        '
        Me.Panel525.BackColor = System.Drawing.Color.White
        Me.Panel525.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel525.Location = New System.Drawing.Point(210, 238)
        Me.Panel525.Name = "Panel525"
        Me.Panel525.Size = New System.Drawing.Size(15, 15)
        Me.Panel525.TabIndex = 423
        '
        'Panel526
        '
        Me.Panel526.BackColor = System.Drawing.Color.White
        Me.Panel526.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel526.Location = New System.Drawing.Point(196, 238)
        Me.Panel526.Name = "Panel526"
        Me.Panel526.Size = New System.Drawing.Size(15, 15)
        Me.Panel526.TabIndex = 421
        '
        'Panel527
        '
        Me.Panel527.BackColor = System.Drawing.Color.White
        Me.Panel527.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel527.Location = New System.Drawing.Point(182, 238)
        Me.Panel527.Name = "Panel527"
        Me.Panel527.Size = New System.Drawing.Size(15, 15)
        Me.Panel527.TabIndex = 426
        '
        'Panel528
        '
        Me.Panel528.BackColor = System.Drawing.Color.White
        Me.Panel528.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel528.Location = New System.Drawing.Point(168, 238)
        Me.Panel528.Name = "Panel528"
        Me.Panel528.Size = New System.Drawing.Size(15, 15)
        Me.Panel528.TabIndex = 420
        '
        'Panel529
        '
        Me.Panel529.BackColor = System.Drawing.Color.White
        Me.Panel529.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel529.Location = New System.Drawing.Point(154, 238)
        Me.Panel529.Name = "Panel529"
        Me.Panel529.Size = New System.Drawing.Size(15, 15)
        Me.Panel529.TabIndex = 419
        '
        'Panel530
        '
        Me.Panel530.BackColor = System.Drawing.Color.White
        Me.Panel530.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel530.Location = New System.Drawing.Point(140, 238)
        Me.Panel530.Name = "Panel530"
        Me.Panel530.Size = New System.Drawing.Size(15, 15)
        Me.Panel530.TabIndex = 418
        '
        'Panel531
        '
        Me.Panel531.BackColor = System.Drawing.Color.White
        Me.Panel531.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel531.Location = New System.Drawing.Point(126, 238)
        Me.Panel531.Name = "Panel531"
        Me.Panel531.Size = New System.Drawing.Size(15, 15)
        Me.Panel531.TabIndex = 425
        '
        'Panel532
        '
        Me.Panel532.BackColor = System.Drawing.Color.White
        Me.Panel532.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel532.Location = New System.Drawing.Point(112, 238)
        Me.Panel532.Name = "Panel532"
        Me.Panel532.Size = New System.Drawing.Size(15, 15)
        Me.Panel532.TabIndex = 417
        '
        'Panel533
        '
        Me.Panel533.BackColor = System.Drawing.Color.White
        Me.Panel533.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel533.Location = New System.Drawing.Point(98, 238)
        Me.Panel533.Name = "Panel533"
        Me.Panel533.Size = New System.Drawing.Size(15, 15)
        Me.Panel533.TabIndex = 416
        '
        'Panel534
        '
        Me.Panel534.BackColor = System.Drawing.Color.White
        Me.Panel534.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel534.Location = New System.Drawing.Point(84, 238)
        Me.Panel534.Name = "Panel534"
        Me.Panel534.Size = New System.Drawing.Size(15, 15)
        Me.Panel534.TabIndex = 415
        '
        'Panel535
        '
        Me.Panel535.BackColor = System.Drawing.Color.White
        Me.Panel535.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel535.Location = New System.Drawing.Point(70, 238)
        Me.Panel535.Name = "Panel535"
        Me.Panel535.Size = New System.Drawing.Size(15, 15)
        Me.Panel535.TabIndex = 422
        '
        'Panel536
        '
        Me.Panel536.BackColor = System.Drawing.Color.White
        Me.Panel536.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel536.Location = New System.Drawing.Point(56, 238)
        Me.Panel536.Name = "Panel536"
        Me.Panel536.Size = New System.Drawing.Size(15, 15)
        Me.Panel536.TabIndex = 414
        '
        'Panel537
        '
        Me.Panel537.BackColor = System.Drawing.Color.White
        Me.Panel537.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel537.Location = New System.Drawing.Point(42, 238)
        Me.Panel537.Name = "Panel537"
        Me.Panel537.Size = New System.Drawing.Size(15, 15)
        Me.Panel537.TabIndex = 413
        '
        'Panel538
        '
        Me.Panel538.BackColor = System.Drawing.Color.White
        Me.Panel538.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel538.Location = New System.Drawing.Point(28, 238)
        Me.Panel538.Name = "Panel538"
        Me.Panel538.Size = New System.Drawing.Size(15, 15)
        Me.Panel538.TabIndex = 412
        '
        'Panel539
        '
        Me.Panel539.BackColor = System.Drawing.Color.White
        Me.Panel539.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel539.Location = New System.Drawing.Point(14, 238)
        Me.Panel539.Name = "Panel539"
        Me.Panel539.Size = New System.Drawing.Size(15, 15)
        Me.Panel539.TabIndex = 411
        '
        'Panel540
        '
        Me.Panel540.BackColor = System.Drawing.Color.White
        Me.Panel540.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel540.Location = New System.Drawing.Point(0, 238)
        Me.Panel540.Name = "Panel540"
        Me.Panel540.Size = New System.Drawing.Size(15, 15)
        Me.Panel540.TabIndex = 410
        '
        'Panel481
        '
        Me.Panel481.BackColor = System.Drawing.Color.White
        Me.Panel481.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel481.Location = New System.Drawing.Point(406, 224)
        Me.Panel481.Name = "Panel481"
        Me.Panel481.Size = New System.Drawing.Size(15, 15)
        Me.Panel481.TabIndex = 409
        '
        'Panel482
        '
        Me.Panel482.BackColor = System.Drawing.Color.White
        Me.Panel482.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel482.Location = New System.Drawing.Point(392, 224)
        Me.Panel482.Name = "Panel482"
        Me.Panel482.Size = New System.Drawing.Size(15, 15)
        Me.Panel482.TabIndex = 408
        '
        'Panel483
        '
        Me.Panel483.BackColor = System.Drawing.Color.White
        Me.Panel483.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel483.Location = New System.Drawing.Point(378, 224)
        Me.Panel483.Name = "Panel483"
        Me.Panel483.Size = New System.Drawing.Size(15, 15)
        Me.Panel483.TabIndex = 407
        '
        'Panel484
        '
        Me.Panel484.BackColor = System.Drawing.Color.White
        Me.Panel484.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel484.Location = New System.Drawing.Point(364, 224)
        Me.Panel484.Name = "Panel484"
        Me.Panel484.Size = New System.Drawing.Size(15, 15)
        Me.Panel484.TabIndex = 406
        '
        'Panel485
        '
        Me.Panel485.BackColor = System.Drawing.Color.White
        Me.Panel485.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel485.Location = New System.Drawing.Point(350, 224)
        Me.Panel485.Name = "Panel485"
        Me.Panel485.Size = New System.Drawing.Size(15, 15)
        Me.Panel485.TabIndex = 405
        '
        'Panel486
        '
        Me.Panel486.BackColor = System.Drawing.Color.White
        Me.Panel486.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel486.Location = New System.Drawing.Point(336, 224)
        Me.Panel486.Name = "Panel486"
        Me.Panel486.Size = New System.Drawing.Size(15, 15)
        Me.Panel486.TabIndex = 404
        '
        'Panel487
        '
        Me.Panel487.BackColor = System.Drawing.Color.White
        Me.Panel487.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel487.Location = New System.Drawing.Point(322, 224)
        Me.Panel487.Name = "Panel487"
        Me.Panel487.Size = New System.Drawing.Size(15, 15)
        Me.Panel487.TabIndex = 403
        '
        'Panel488
        '
        Me.Panel488.BackColor = System.Drawing.Color.White
        Me.Panel488.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel488.Location = New System.Drawing.Point(308, 224)
        Me.Panel488.Name = "Panel488"
        Me.Panel488.Size = New System.Drawing.Size(15, 15)
        Me.Panel488.TabIndex = 402
        '
        'Panel489
        '
        Me.Panel489.BackColor = System.Drawing.Color.White
        Me.Panel489.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel489.Location = New System.Drawing.Point(294, 224)
        Me.Panel489.Name = "Panel489"
        Me.Panel489.Size = New System.Drawing.Size(15, 15)
        Me.Panel489.TabIndex = 401
        '
        'Panel490
        '
        Me.Panel490.BackColor = System.Drawing.Color.White
        Me.Panel490.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel490.Location = New System.Drawing.Point(280, 224)
        Me.Panel490.Name = "Panel490"
        Me.Panel490.Size = New System.Drawing.Size(15, 15)
        Me.Panel490.TabIndex = 400
        '
        'Panel491
        '
        Me.Panel491.BackColor = System.Drawing.Color.White
        Me.Panel491.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel491.Location = New System.Drawing.Point(266, 224)
        Me.Panel491.Name = "Panel491"
        Me.Panel491.Size = New System.Drawing.Size(15, 15)
        Me.Panel491.TabIndex = 399
        '
        'Panel492
        '
        Me.Panel492.BackColor = System.Drawing.Color.White
        Me.Panel492.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel492.Location = New System.Drawing.Point(252, 224)
        Me.Panel492.Name = "Panel492"
        Me.Panel492.Size = New System.Drawing.Size(15, 15)
        Me.Panel492.TabIndex = 398
        '
        'Panel493
        '
        Me.Panel493.BackColor = System.Drawing.Color.White
        Me.Panel493.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel493.Location = New System.Drawing.Point(238, 224)
        Me.Panel493.Name = "Panel493"
        Me.Panel493.Size = New System.Drawing.Size(15, 15)
        Me.Panel493.TabIndex = 397
        '
        'Panel494
        '
        Me.Panel494.BackColor = System.Drawing.Color.White
        Me.Panel494.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel494.Location = New System.Drawing.Point(224, 224)
        Me.Panel494.Name = "Panel494"
        Me.Panel494.Size = New System.Drawing.Size(15, 15)
        Me.Panel494.TabIndex = 394
        '
        'Panel495
        '
        Me.Panel495.BackColor = System.Drawing.Color.White
        Me.Panel495.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel495.Location = New System.Drawing.Point(210, 224)
        Me.Panel495.Name = "Panel495"
        Me.Panel495.Size = New System.Drawing.Size(15, 15)
        Me.Panel495.TabIndex = 393
        '
        'Panel496
        '
        Me.Panel496.BackColor = System.Drawing.Color.White
        Me.Panel496.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel496.Location = New System.Drawing.Point(196, 224)
        Me.Panel496.Name = "Panel496"
        Me.Panel496.Size = New System.Drawing.Size(15, 15)
        Me.Panel496.TabIndex = 391
        '
        'Panel497
        '
        Me.Panel497.BackColor = System.Drawing.Color.White
        Me.Panel497.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel497.Location = New System.Drawing.Point(182, 224)
        Me.Panel497.Name = "Panel497"
        Me.Panel497.Size = New System.Drawing.Size(15, 15)
        Me.Panel497.TabIndex = 396
        '
        'Panel498
        '
        Me.Panel498.BackColor = System.Drawing.Color.White
        Me.Panel498.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel498.Location = New System.Drawing.Point(168, 224)
        Me.Panel498.Name = "Panel498"
        Me.Panel498.Size = New System.Drawing.Size(15, 15)
        Me.Panel498.TabIndex = 390
        '
        'Panel499
        '
        Me.Panel499.BackColor = System.Drawing.Color.White
        Me.Panel499.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel499.Location = New System.Drawing.Point(154, 224)
        Me.Panel499.Name = "Panel499"
        Me.Panel499.Size = New System.Drawing.Size(15, 15)
        Me.Panel499.TabIndex = 389
        '
        'Panel500
        '
        Me.Panel500.BackColor = System.Drawing.Color.White
        Me.Panel500.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel500.Location = New System.Drawing.Point(140, 224)
        Me.Panel500.Name = "Panel500"
        Me.Panel500.Size = New System.Drawing.Size(15, 15)
        Me.Panel500.TabIndex = 388
        '
        'Panel501
        '
        Me.Panel501.BackColor = System.Drawing.Color.White
        Me.Panel501.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel501.Location = New System.Drawing.Point(126, 224)
        Me.Panel501.Name = "Panel501"
        Me.Panel501.Size = New System.Drawing.Size(15, 15)
        Me.Panel501.TabIndex = 395
        '
        'Panel502
        '
        Me.Panel502.BackColor = System.Drawing.Color.White
        Me.Panel502.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel502.Location = New System.Drawing.Point(112, 224)
        Me.Panel502.Name = "Panel502"
        Me.Panel502.Size = New System.Drawing.Size(15, 15)
        Me.Panel502.TabIndex = 387
        '
        'Panel503
        '
        Me.Panel503.BackColor = System.Drawing.Color.White
        Me.Panel503.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel503.Location = New System.Drawing.Point(98, 224)
        Me.Panel503.Name = "Panel503"
        Me.Panel503.Size = New System.Drawing.Size(15, 15)
        Me.Panel503.TabIndex = 386
        '
        'Panel504
        '
        Me.Panel504.BackColor = System.Drawing.Color.White
        Me.Panel504.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel504.Location = New System.Drawing.Point(84, 224)
        Me.Panel504.Name = "Panel504"
        Me.Panel504.Size = New System.Drawing.Size(15, 15)
        Me.Panel504.TabIndex = 385
        '
        'Panel505
        '
        Me.Panel505.BackColor = System.Drawing.Color.White
        Me.Panel505.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel505.Location = New System.Drawing.Point(70, 224)
        Me.Panel505.Name = "Panel505"
        Me.Panel505.Size = New System.Drawing.Size(15, 15)
        Me.Panel505.TabIndex = 392
        '
        'Panel506
        '
        Me.Panel506.BackColor = System.Drawing.Color.White
        Me.Panel506.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel506.Location = New System.Drawing.Point(56, 224)
        Me.Panel506.Name = "Panel506"
        Me.Panel506.Size = New System.Drawing.Size(15, 15)
        Me.Panel506.TabIndex = 384
        '
        'Panel507
        '
        Me.Panel507.BackColor = System.Drawing.Color.White
        Me.Panel507.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel507.Location = New System.Drawing.Point(42, 224)
        Me.Panel507.Name = "Panel507"
        Me.Panel507.Size = New System.Drawing.Size(15, 15)
        Me.Panel507.TabIndex = 383
        '
        'Panel508
        '
        Me.Panel508.BackColor = System.Drawing.Color.White
        Me.Panel508.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel508.Location = New System.Drawing.Point(28, 224)
        Me.Panel508.Name = "Panel508"
        Me.Panel508.Size = New System.Drawing.Size(15, 15)
        Me.Panel508.TabIndex = 382
        '
        'Panel509
        '
        Me.Panel509.BackColor = System.Drawing.Color.White
        Me.Panel509.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel509.Location = New System.Drawing.Point(14, 224)
        Me.Panel509.Name = "Panel509"
        Me.Panel509.Size = New System.Drawing.Size(15, 15)
        Me.Panel509.TabIndex = 381
        '
        'Panel510
        '
        Me.Panel510.BackColor = System.Drawing.Color.White
        Me.Panel510.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel510.Location = New System.Drawing.Point(0, 224)
        Me.Panel510.Name = "Panel510"
        Me.Panel510.Size = New System.Drawing.Size(15, 15)
        Me.Panel510.TabIndex = 380
        '
        'Panel451
        '
        Me.Panel451.BackColor = System.Drawing.Color.White
        Me.Panel451.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel451.Location = New System.Drawing.Point(406, 210)
        Me.Panel451.Name = "Panel451"
        Me.Panel451.Size = New System.Drawing.Size(15, 15)
        Me.Panel451.TabIndex = 49
        '
        'Panel421
        '
        Me.Panel421.BackColor = System.Drawing.Color.White
        Me.Panel421.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel421.Location = New System.Drawing.Point(406, 196)
        Me.Panel421.Name = "Panel421"
        Me.Panel421.Size = New System.Drawing.Size(15, 15)
        Me.Panel421.TabIndex = 379
        '
        'Panel452
        '
        Me.Panel452.BackColor = System.Drawing.Color.White
        Me.Panel452.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel452.Location = New System.Drawing.Point(392, 210)
        Me.Panel452.Name = "Panel452"
        Me.Panel452.Size = New System.Drawing.Size(15, 15)
        Me.Panel452.TabIndex = 48
        '
        'Panel422
        '
        Me.Panel422.BackColor = System.Drawing.Color.White
        Me.Panel422.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel422.Location = New System.Drawing.Point(392, 196)
        Me.Panel422.Name = "Panel422"
        Me.Panel422.Size = New System.Drawing.Size(15, 15)
        Me.Panel422.TabIndex = 378
        '
        'Panel453
        '
        Me.Panel453.BackColor = System.Drawing.Color.White
        Me.Panel453.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel453.Location = New System.Drawing.Point(378, 210)
        Me.Panel453.Name = "Panel453"
        Me.Panel453.Size = New System.Drawing.Size(15, 15)
        Me.Panel453.TabIndex = 47
        '
        'Panel423
        '
        Me.Panel423.BackColor = System.Drawing.Color.White
        Me.Panel423.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel423.Location = New System.Drawing.Point(378, 196)
        Me.Panel423.Name = "Panel423"
        Me.Panel423.Size = New System.Drawing.Size(15, 15)
        Me.Panel423.TabIndex = 377
        '
        'Panel454
        '
        Me.Panel454.BackColor = System.Drawing.Color.White
        Me.Panel454.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel454.Location = New System.Drawing.Point(364, 210)
        Me.Panel454.Name = "Panel454"
        Me.Panel454.Size = New System.Drawing.Size(15, 15)
        Me.Panel454.TabIndex = 46
        '
        'Panel424
        '
        Me.Panel424.BackColor = System.Drawing.Color.White
        Me.Panel424.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel424.Location = New System.Drawing.Point(364, 196)
        Me.Panel424.Name = "Panel424"
        Me.Panel424.Size = New System.Drawing.Size(15, 15)
        Me.Panel424.TabIndex = 376
        '
        'Panel455
        '
        Me.Panel455.BackColor = System.Drawing.Color.White
        Me.Panel455.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel455.Location = New System.Drawing.Point(350, 210)
        Me.Panel455.Name = "Panel455"
        Me.Panel455.Size = New System.Drawing.Size(15, 15)
        Me.Panel455.TabIndex = 45
        '
        'Panel425
        '
        Me.Panel425.BackColor = System.Drawing.Color.White
        Me.Panel425.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel425.Location = New System.Drawing.Point(350, 196)
        Me.Panel425.Name = "Panel425"
        Me.Panel425.Size = New System.Drawing.Size(15, 15)
        Me.Panel425.TabIndex = 375
        '
        'Panel456
        '
        Me.Panel456.BackColor = System.Drawing.Color.White
        Me.Panel456.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel456.Location = New System.Drawing.Point(336, 210)
        Me.Panel456.Name = "Panel456"
        Me.Panel456.Size = New System.Drawing.Size(15, 15)
        Me.Panel456.TabIndex = 44
        '
        'Panel426
        '
        Me.Panel426.BackColor = System.Drawing.Color.White
        Me.Panel426.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel426.Location = New System.Drawing.Point(336, 196)
        Me.Panel426.Name = "Panel426"
        Me.Panel426.Size = New System.Drawing.Size(15, 15)
        Me.Panel426.TabIndex = 374
        '
        'Panel457
        '
        Me.Panel457.BackColor = System.Drawing.Color.White
        Me.Panel457.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel457.Location = New System.Drawing.Point(322, 210)
        Me.Panel457.Name = "Panel457"
        Me.Panel457.Size = New System.Drawing.Size(15, 15)
        Me.Panel457.TabIndex = 43
        '
        'Panel427
        '
        Me.Panel427.BackColor = System.Drawing.Color.White
        Me.Panel427.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel427.Location = New System.Drawing.Point(322, 196)
        Me.Panel427.Name = "Panel427"
        Me.Panel427.Size = New System.Drawing.Size(15, 15)
        Me.Panel427.TabIndex = 373
        '
        'Panel458
        '
        Me.Panel458.BackColor = System.Drawing.Color.White
        Me.Panel458.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel458.Location = New System.Drawing.Point(308, 210)
        Me.Panel458.Name = "Panel458"
        Me.Panel458.Size = New System.Drawing.Size(15, 15)
        Me.Panel458.TabIndex = 42
        '
        'Panel428
        '
        Me.Panel428.BackColor = System.Drawing.Color.White
        Me.Panel428.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel428.Location = New System.Drawing.Point(308, 196)
        Me.Panel428.Name = "Panel428"
        Me.Panel428.Size = New System.Drawing.Size(15, 15)
        Me.Panel428.TabIndex = 372
        '
        'Panel459
        '
        Me.Panel459.BackColor = System.Drawing.Color.White
        Me.Panel459.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel459.Location = New System.Drawing.Point(294, 210)
        Me.Panel459.Name = "Panel459"
        Me.Panel459.Size = New System.Drawing.Size(15, 15)
        Me.Panel459.TabIndex = 41
        '
        'Panel429
        '
        Me.Panel429.BackColor = System.Drawing.Color.White
        Me.Panel429.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel429.Location = New System.Drawing.Point(294, 196)
        Me.Panel429.Name = "Panel429"
        Me.Panel429.Size = New System.Drawing.Size(15, 15)
        Me.Panel429.TabIndex = 371
        '
        'Panel460
        '
        Me.Panel460.BackColor = System.Drawing.Color.White
        Me.Panel460.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel460.Location = New System.Drawing.Point(280, 210)
        Me.Panel460.Name = "Panel460"
        Me.Panel460.Size = New System.Drawing.Size(15, 15)
        Me.Panel460.TabIndex = 40
        '
        'Panel430
        '
        Me.Panel430.BackColor = System.Drawing.Color.White
        Me.Panel430.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel430.Location = New System.Drawing.Point(280, 196)
        Me.Panel430.Name = "Panel430"
        Me.Panel430.Size = New System.Drawing.Size(15, 15)
        Me.Panel430.TabIndex = 370
        '
        'Panel461
        '
        Me.Panel461.BackColor = System.Drawing.Color.White
        Me.Panel461.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel461.Location = New System.Drawing.Point(266, 210)
        Me.Panel461.Name = "Panel461"
        Me.Panel461.Size = New System.Drawing.Size(15, 15)
        Me.Panel461.TabIndex = 39
        '
        'Panel431
        '
        Me.Panel431.BackColor = System.Drawing.Color.White
        Me.Panel431.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel431.Location = New System.Drawing.Point(266, 196)
        Me.Panel431.Name = "Panel431"
        Me.Panel431.Size = New System.Drawing.Size(15, 15)
        Me.Panel431.TabIndex = 369
        '
        'Panel462
        '
        Me.Panel462.BackColor = System.Drawing.Color.White
        Me.Panel462.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel462.Location = New System.Drawing.Point(252, 210)
        Me.Panel462.Name = "Panel462"
        Me.Panel462.Size = New System.Drawing.Size(15, 15)
        Me.Panel462.TabIndex = 38
        '
        'Panel432
        '
        Me.Panel432.BackColor = System.Drawing.Color.White
        Me.Panel432.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel432.Location = New System.Drawing.Point(252, 196)
        Me.Panel432.Name = "Panel432"
        Me.Panel432.Size = New System.Drawing.Size(15, 15)
        Me.Panel432.TabIndex = 368
        '
        'Panel463
        '
        Me.Panel463.BackColor = System.Drawing.Color.White
        Me.Panel463.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel463.Location = New System.Drawing.Point(238, 210)
        Me.Panel463.Name = "Panel463"
        Me.Panel463.Size = New System.Drawing.Size(15, 15)
        Me.Panel463.TabIndex = 37
        '
        'Panel433
        '
        Me.Panel433.BackColor = System.Drawing.Color.White
        Me.Panel433.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel433.Location = New System.Drawing.Point(238, 196)
        Me.Panel433.Name = "Panel433"
        Me.Panel433.Size = New System.Drawing.Size(15, 15)
        Me.Panel433.TabIndex = 367
        '
        'Panel464
        '
        Me.Panel464.BackColor = System.Drawing.Color.White
        Me.Panel464.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel464.Location = New System.Drawing.Point(224, 210)
        Me.Panel464.Name = "Panel464"
        Me.Panel464.Size = New System.Drawing.Size(15, 15)
        Me.Panel464.TabIndex = 34
        '
        'Panel434
        '
        Me.Panel434.BackColor = System.Drawing.Color.White
        Me.Panel434.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel434.Location = New System.Drawing.Point(224, 196)
        Me.Panel434.Name = "Panel434"
        Me.Panel434.Size = New System.Drawing.Size(15, 15)
        Me.Panel434.TabIndex = 364
        '
        'Panel465
        '
        Me.Panel465.BackColor = System.Drawing.Color.White
        Me.Panel465.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel465.Location = New System.Drawing.Point(210, 210)
        Me.Panel465.Name = "Panel465"
        Me.Panel465.Size = New System.Drawing.Size(15, 15)
        Me.Panel465.TabIndex = 33
        '
        'Panel435
        '
        Me.Panel435.BackColor = System.Drawing.Color.White
        Me.Panel435.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

End Class
