Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart28()
        '
        'Panel593
        '
        Panel593.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel593.Cursor = System.Windows.Forms.Cursors.Hand
        Panel593.Location = New System.Drawing.Point(98, 266)
        Panel593.Name = "Panel593"
        Panel593.Size = New System.Drawing.Size(15, 15)
        Panel593.TabIndex = 476
        '
        'Panel594
        '
        Panel594.BackColor = System.Drawing.Color.White
        Panel594.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel594.Cursor = System.Windows.Forms.Cursors.Hand
        Panel594.Location = New System.Drawing.Point(84, 266)
        Panel594.Name = "Panel594"
        Panel594.Size = New System.Drawing.Size(15, 15)
        Panel594.TabIndex = 475
        '
        'Panel595
        '
        Panel595.BackColor = System.Drawing.Color.White
        Panel595.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel595.Cursor = System.Windows.Forms.Cursors.Hand
        Panel595.Location = New System.Drawing.Point(70, 266)
        Panel595.Name = "Panel595"
        Panel595.Size = New System.Drawing.Size(15, 15)
        Panel595.TabIndex = 482
        '
        'Panel596
        '
        Panel596.BackColor = System.Drawing.Color.White
        Panel596.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel596.Cursor = System.Windows.Forms.Cursors.Hand
        Panel596.Location = New System.Drawing.Point(56, 266)
        Panel596.Name = "Panel596"
        Panel596.Size = New System.Drawing.Size(15, 15)
        Panel596.TabIndex = 474
        '
        'Panel597
        '
        Panel597.BackColor = System.Drawing.Color.White
        Panel597.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel597.Cursor = System.Windows.Forms.Cursors.Hand
        Panel597.Location = New System.Drawing.Point(42, 266)
        Panel597.Name = "Panel597"
        Panel597.Size = New System.Drawing.Size(15, 15)
        Panel597.TabIndex = 473
        '
        'Panel598
        '
        Panel598.BackColor = System.Drawing.Color.White
        Panel598.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel598.Cursor = System.Windows.Forms.Cursors.Hand
        Panel598.Location = New System.Drawing.Point(28, 266)
        Panel598.Name = "Panel598"
        Panel598.Size = New System.Drawing.Size(15, 15)
        Panel598.TabIndex = 472
        '
        'Panel599
        '
        Panel599.BackColor = System.Drawing.Color.White
        Panel599.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel599.Cursor = System.Windows.Forms.Cursors.Hand
        Panel599.Location = New System.Drawing.Point(14, 266)
        Panel599.Name = "Panel599"
        Panel599.Size = New System.Drawing.Size(15, 15)
        Panel599.TabIndex = 471
        '
        'Panel600
        '
        Panel600.BackColor = System.Drawing.Color.White
        Panel600.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel600.Cursor = System.Windows.Forms.Cursors.Hand
        Panel600.Location = New System.Drawing.Point(0, 266)
        Panel600.Name = "Panel600"
        Panel600.Size = New System.Drawing.Size(15, 15)
        Panel600.TabIndex = 470
        '
        'Panel541
        '
        Panel541.BackColor = System.Drawing.Color.White
        Panel541.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel541.Cursor = System.Windows.Forms.Cursors.Hand
        Panel541.Location = New System.Drawing.Point(406, 252)
        Panel541.Name = "Panel541"
        Panel541.Size = New System.Drawing.Size(15, 15)
        Panel541.TabIndex = 469
        '
        'Panel542
        '
        Panel542.BackColor = System.Drawing.Color.White
        Panel542.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel542.Cursor = System.Windows.Forms.Cursors.Hand
        Panel542.Location = New System.Drawing.Point(392, 252)
        Panel542.Name = "Panel542"
        Panel542.Size = New System.Drawing.Size(15, 15)
        Panel542.TabIndex = 468
        '
        'Panel543
        '
        Panel543.BackColor = System.Drawing.Color.White
        Panel543.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel543.Cursor = System.Windows.Forms.Cursors.Hand
        Panel543.Location = New System.Drawing.Point(378, 252)
        Panel543.Name = "Panel543"
        Panel543.Size = New System.Drawing.Size(15, 15)
        Panel543.TabIndex = 467
        '
        'Panel544
        '
        Panel544.BackColor = System.Drawing.Color.White
        Panel544.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel544.Cursor = System.Windows.Forms.Cursors.Hand
        Panel544.Location = New System.Drawing.Point(364, 252)
        Panel544.Name = "Panel544"
        Panel544.Size = New System.Drawing.Size(15, 15)
        Panel544.TabIndex = 466
        '
        'Panel545
        '
        Panel545.BackColor = System.Drawing.Color.White
        Panel545.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel545.Cursor = System.Windows.Forms.Cursors.Hand
        Panel545.Location = New System.Drawing.Point(350, 252)
        Panel545.Name = "Panel545"
        Panel545.Size = New System.Drawing.Size(15, 15)
        Panel545.TabIndex = 465
        '
        'Panel546
        '
        Panel546.BackColor = System.Drawing.Color.White
        Panel546.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel546.Cursor = System.Windows.Forms.Cursors.Hand
        Panel546.Location = New System.Drawing.Point(336, 252)
        Panel546.Name = "Panel546"
        Panel546.Size = New System.Drawing.Size(15, 15)
        Panel546.TabIndex = 464
        '
        'Panel547
        '
        Panel547.BackColor = System.Drawing.Color.White
        Panel547.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel547.Cursor = System.Windows.Forms.Cursors.Hand
        Panel547.Location = New System.Drawing.Point(322, 252)
        Panel547.Name = "Panel547"
        Panel547.Size = New System.Drawing.Size(15, 15)
        Panel547.TabIndex = 463
        '
        'Panel548
        '
        Panel548.BackColor = System.Drawing.Color.White
        Panel548.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel548.Cursor = System.Windows.Forms.Cursors.Hand
        Panel548.Location = New System.Drawing.Point(308, 252)
        Panel548.Name = "Panel548"
        Panel548.Size = New System.Drawing.Size(15, 15)
        Panel548.TabIndex = 462
        '
        'Panel549
        '
        Panel549.BackColor = System.Drawing.Color.White
        Panel549.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel549.Cursor = System.Windows.Forms.Cursors.Hand
        Panel549.Location = New System.Drawing.Point(294, 252)
        Panel549.Name = "Panel549"
        Panel549.Size = New System.Drawing.Size(15, 15)
        Panel549.TabIndex = 461
        '
        'Panel550
        '
        Panel550.BackColor = System.Drawing.Color.White
        Panel550.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel550.Cursor = System.Windows.Forms.Cursors.Hand
        Panel550.Location = New System.Drawing.Point(280, 252)
        Panel550.Name = "Panel550"
        Panel550.Size = New System.Drawing.Size(15, 15)
        Panel550.TabIndex = 460
        '
        'Panel551
        '
        Panel551.BackColor = System.Drawing.Color.White
        Panel551.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel551.Cursor = System.Windows.Forms.Cursors.Hand
        Panel551.Location = New System.Drawing.Point(266, 252)
        Panel551.Name = "Panel551"
        Panel551.Size = New System.Drawing.Size(15, 15)
        Panel551.TabIndex = 459
        '
        'Panel552
        '
        Panel552.BackColor = System.Drawing.Color.White
        Panel552.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel552.Cursor = System.Windows.Forms.Cursors.Hand
        Panel552.Location = New System.Drawing.Point(252, 252)
        Panel552.Name = "Panel552"
        Panel552.Size = New System.Drawing.Size(15, 15)
        Panel552.TabIndex = 458
        '
        'Panel553
        '
        Panel553.BackColor = System.Drawing.Color.White
        Panel553.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel553.Cursor = System.Windows.Forms.Cursors.Hand
        Panel553.Location = New System.Drawing.Point(238, 252)
        Panel553.Name = "Panel553"
        Panel553.Size = New System.Drawing.Size(15, 15)
        Panel553.TabIndex = 457
        '
        'Panel554
        '
        Panel554.BackColor = System.Drawing.Color.White
        Panel554.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel554.Cursor = System.Windows.Forms.Cursors.Hand
        Panel554.Location = New System.Drawing.Point(224, 252)
        Panel554.Name = "Panel554"
        Panel554.Size = New System.Drawing.Size(15, 15)
        Panel554.TabIndex = 454
        '
        'Panel555
        '
        Panel555.BackColor = System.Drawing.Color.White
        Panel555.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel555.Cursor = System.Windows.Forms.Cursors.Hand
        Panel555.Location = New System.Drawing.Point(210, 252)
        Panel555.Name = "Panel555"
        Panel555.Size = New System.Drawing.Size(15, 15)
        Panel555.TabIndex = 453
        '
        'Panel556
        '
        Panel556.BackColor = System.Drawing.Color.White
        Panel556.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel556.Cursor = System.Windows.Forms.Cursors.Hand
        Panel556.Location = New System.Drawing.Point(196, 252)
        Panel556.Name = "Panel556"
        Panel556.Size = New System.Drawing.Size(15, 15)
        Panel556.TabIndex = 451
        '
        'Panel557
        '
        Panel557.BackColor = System.Drawing.Color.White
        Panel557.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel557.Cursor = System.Windows.Forms.Cursors.Hand
        Panel557.Location = New System.Drawing.Point(182, 252)
        Panel557.Name = "Panel557"
        Panel557.Size = New System.Drawing.Size(15, 15)
        Panel557.TabIndex = 456
        '
        'Panel558
        '
        Panel558.BackColor = System.Drawing.Color.White
        Panel558.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel558.Cursor = System.Windows.Forms.Cursors.Hand
        Panel558.Location = New System.Drawing.Point(168, 252)
        Panel558.Name = "Panel558"
        Panel558.Size = New System.Drawing.Size(15, 15)
        Panel558.TabIndex = 450
        '
        'Panel559
        '
        Panel559.BackColor = System.Drawing.Color.White
        Panel559.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel559.Cursor = System.Windows.Forms.Cursors.Hand
        Panel559.Location = New System.Drawing.Point(154, 252)
        Panel559.Name = "Panel559"
        Panel559.Size = New System.Drawing.Size(15, 15)
        Panel559.TabIndex = 449
        '
        'Panel560
        '
        Panel560.BackColor = System.Drawing.Color.White
        Panel560.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel560.Cursor = System.Windows.Forms.Cursors.Hand
        Panel560.Location = New System.Drawing.Point(140, 252)
        Panel560.Name = "Panel560"
        Panel560.Size = New System.Drawing.Size(15, 15)
        Panel560.TabIndex = 448
        '
        'Panel561
        '
        Panel561.BackColor = System.Drawing.Color.White
        Panel561.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel561.Cursor = System.Windows.Forms.Cursors.Hand
        Panel561.Location = New System.Drawing.Point(126, 252)
        Panel561.Name = "Panel561"
        Panel561.Size = New System.Drawing.Size(15, 15)
        Panel561.TabIndex = 455
        '
        'Panel562
        '
        Panel562.BackColor = System.Drawing.Color.White
        Panel562.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel562.Cursor = System.Windows.Forms.Cursors.Hand
        Panel562.Location = New System.Drawing.Point(112, 252)
        Panel562.Name = "Panel562"
        Panel562.Size = New System.Drawing.Size(15, 15)
        Panel562.TabIndex = 447
        '
        'Panel563
        '
        Panel563.BackColor = System.Drawing.Color.White
        Panel563.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel563.Cursor = System.Windows.Forms.Cursors.Hand
        Panel563.Location = New System.Drawing.Point(98, 252)
        Panel563.Name = "Panel563"
        Panel563.Size = New System.Drawing.Size(15, 15)
        Panel563.TabIndex = 446
        '
        'Panel564
        '
        Panel564.BackColor = System.Drawing.Color.White
        Panel564.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel564.Cursor = System.Windows.Forms.Cursors.Hand
        Panel564.Location = New System.Drawing.Point(84, 252)
        Panel564.Name = "Panel564"
        Panel564.Size = New System.Drawing.Size(15, 15)
        Panel564.TabIndex = 445
        '
        'Panel565
        '
        Panel565.BackColor = System.Drawing.Color.White
        Panel565.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel565.Cursor = System.Windows.Forms.Cursors.Hand
        Panel565.Location = New System.Drawing.Point(70, 252)
        Panel565.Name = "Panel565"
        Panel565.Size = New System.Drawing.Size(15, 15)
        Panel565.TabIndex = 452
        '
        'Panel566
        '
        Panel566.BackColor = System.Drawing.Color.White
        Panel566.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel566.Cursor = System.Windows.Forms.Cursors.Hand
        Panel566.Location = New System.Drawing.Point(56, 252)
        Panel566.Name = "Panel566"
        Panel566.Size = New System.Drawing.Size(15, 15)
        Panel566.TabIndex = 444
        '
        'Panel567
        '
        Panel567.BackColor = System.Drawing.Color.White
        Panel567.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel567.Cursor = System.Windows.Forms.Cursors.Hand
        Panel567.Location = New System.Drawing.Point(42, 252)
        Panel567.Name = "Panel567"
        Panel567.Size = New System.Drawing.Size(15, 15)
        Panel567.TabIndex = 443
        '
        'Panel568
        '
        Panel568.BackColor = System.Drawing.Color.White
        Panel568.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel568.Cursor = System.Windows.Forms.Cursors.Hand
        Panel568.Location = New System.Drawing.Point(28, 252)
        Panel568.Name = "Panel568"
        Panel568.Size = New System.Drawing.Size(15, 15)
        Panel568.TabIndex = 442
        '
        'Panel569
        '
        Panel569.BackColor = System.Drawing.Color.White
        Panel569.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel569.Cursor = System.Windows.Forms.Cursors.Hand
        Panel569.Location = New System.Drawing.Point(14, 252)
        Panel569.Name = "Panel569"
        Panel569.Size = New System.Drawing.Size(15, 15)
        Panel569.TabIndex = 441
        '
        'Panel570
        '
        Panel570.BackColor = System.Drawing.Color.White
        Panel570.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel570.Cursor = System.Windows.Forms.Cursors.Hand
        Panel570.Location = New System.Drawing.Point(0, 252)
        Panel570.Name = "Panel570"
        Panel570.Size = New System.Drawing.Size(15, 15)
        Panel570.TabIndex = 440
        '
        'Panel511
        '
        Panel511.BackColor = System.Drawing.Color.White
        Panel511.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel511.Cursor = System.Windows.Forms.Cursors.Hand
        Panel511.Location = New System.Drawing.Point(406, 238)
        Panel511.Name = "Panel511"
        Panel511.Size = New System.Drawing.Size(15, 15)
        Panel511.TabIndex = 439
        '
        'Panel512
        '
        Panel512.BackColor = System.Drawing.Color.White
        Panel512.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel512.Cursor = System.Windows.Forms.Cursors.Hand
        Panel512.Location = New System.Drawing.Point(392, 238)
        Panel512.Name = "Panel512"
        Panel512.Size = New System.Drawing.Size(15, 15)
        Panel512.TabIndex = 438
        '
        'Panel513
        '
        Panel513.BackColor = System.Drawing.Color.White
        Panel513.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel513.Cursor = System.Windows.Forms.Cursors.Hand
        Panel513.Location = New System.Drawing.Point(378, 238)
        Panel513.Name = "Panel513"
        Panel513.Size = New System.Drawing.Size(15, 15)
        Panel513.TabIndex = 437
        '
        'Panel514
        '
        Panel514.BackColor = System.Drawing.Color.White
        Panel514.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel514.Cursor = System.Windows.Forms.Cursors.Hand
        Panel514.Location = New System.Drawing.Point(364, 238)
        Panel514.Name = "Panel514"
        Panel514.Size = New System.Drawing.Size(15, 15)
        Panel514.TabIndex = 436
        '
        'Panel515
        '
        Panel515.BackColor = System.Drawing.Color.White
        Panel515.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel515.Cursor = System.Windows.Forms.Cursors.Hand
        Panel515.Location = New System.Drawing.Point(350, 238)
        Panel515.Name = "Panel515"
        Panel515.Size = New System.Drawing.Size(15, 15)
        Panel515.TabIndex = 435
        '
        'Panel516
        '
        Panel516.BackColor = System.Drawing.Color.White
        Panel516.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel516.Cursor = System.Windows.Forms.Cursors.Hand
        Panel516.Location = New System.Drawing.Point(336, 238)
        Panel516.Name = "Panel516"
        Panel516.Size = New System.Drawing.Size(15, 15)
        Panel516.TabIndex = 434
        '
        'Panel517
        '
        Panel517.BackColor = System.Drawing.Color.White
        Panel517.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel517.Cursor = System.Windows.Forms.Cursors.Hand
        Panel517.Location = New System.Drawing.Point(322, 238)
        Panel517.Name = "Panel517"
        Panel517.Size = New System.Drawing.Size(15, 15)
        Panel517.TabIndex = 433
        '
        'Panel518
        '
        Panel518.BackColor = System.Drawing.Color.White
        Panel518.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel518.Cursor = System.Windows.Forms.Cursors.Hand
        Panel518.Location = New System.Drawing.Point(308, 238)
        Panel518.Name = "Panel518"
        Panel518.Size = New System.Drawing.Size(15, 15)
        Panel518.TabIndex = 432
        '
        'Panel519
        '
        Panel519.BackColor = System.Drawing.Color.White
        Panel519.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel519.Cursor = System.Windows.Forms.Cursors.Hand
        Panel519.Location = New System.Drawing.Point(294, 238)
        Panel519.Name = "Panel519"
        Panel519.Size = New System.Drawing.Size(15, 15)
        Panel519.TabIndex = 431
        '
        'Panel520
        '
        Panel520.BackColor = System.Drawing.Color.White
        Panel520.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel520.Cursor = System.Windows.Forms.Cursors.Hand
        Panel520.Location = New System.Drawing.Point(280, 238)
        Panel520.Name = "Panel520"
        Panel520.Size = New System.Drawing.Size(15, 15)
        Panel520.TabIndex = 430
        '
        'Panel521
        '
        Panel521.BackColor = System.Drawing.Color.White
        Panel521.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel521.Cursor = System.Windows.Forms.Cursors.Hand
        Panel521.Location = New System.Drawing.Point(266, 238)
        Panel521.Name = "Panel521"
        Panel521.Size = New System.Drawing.Size(15, 15)
        Panel521.TabIndex = 429
        '
        'Panel522
        '
        Panel522.BackColor = System.Drawing.Color.White
        Panel522.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel522.Cursor = System.Windows.Forms.Cursors.Hand
        Panel522.Location = New System.Drawing.Point(252, 238)
        Panel522.Name = "Panel522"
        Panel522.Size = New System.Drawing.Size(15, 15)
        Panel522.TabIndex = 428
        '
        'Panel523
        '
        Panel523.BackColor = System.Drawing.Color.White
        Panel523.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel523.Cursor = System.Windows.Forms.Cursors.Hand
        Panel523.Location = New System.Drawing.Point(238, 238)
        Panel523.Name = "Panel523"
        Panel523.Size = New System.Drawing.Size(15, 15)
        Panel523.TabIndex = 427
        '
        'Panel524
        '
        Panel524.BackColor = System.Drawing.Color.White
        Panel524.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel524.Cursor = System.Windows.Forms.Cursors.Hand
        Panel524.Location = New System.Drawing.Point(224, 238)
        Panel524.Name = "Panel524"
        Panel524.Size = New System.Drawing.Size(15, 15)
        Panel524.TabIndex = 424
        '
        'Panel525
        '
        Panel525.BackColor = System.Drawing.Color.White
        Panel525.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel525.Cursor = System.Windows.Forms.Cursors.Hand
        Panel525.Location = New System.Drawing.Point(210, 238)
        Panel525.Name = "Panel525"
        Panel525.Size = New System.Drawing.Size(15, 15)
        Panel525.TabIndex = 423
        '
        'Panel526
        '
        Panel526.BackColor = System.Drawing.Color.White
        Panel526.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel526.Cursor = System.Windows.Forms.Cursors.Hand
        Panel526.Location = New System.Drawing.Point(196, 238)
        Panel526.Name = "Panel526"
        Panel526.Size = New System.Drawing.Size(15, 15)
        Panel526.TabIndex = 421
        '
        'Panel527
        '
        Panel527.BackColor = System.Drawing.Color.White
        Panel527.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel527.Cursor = System.Windows.Forms.Cursors.Hand
        Panel527.Location = New System.Drawing.Point(182, 238)
        Panel527.Name = "Panel527"
        Panel527.Size = New System.Drawing.Size(15, 15)
        Panel527.TabIndex = 426
        '
        'Panel528
        '
        Panel528.BackColor = System.Drawing.Color.White
        Panel528.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel528.Cursor = System.Windows.Forms.Cursors.Hand
        Panel528.Location = New System.Drawing.Point(168, 238)
        Panel528.Name = "Panel528"
        Panel528.Size = New System.Drawing.Size(15, 15)
        Panel528.TabIndex = 420
        '
        'Panel529
        '
        Panel529.BackColor = System.Drawing.Color.White
        Panel529.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel529.Cursor = System.Windows.Forms.Cursors.Hand
        Panel529.Location = New System.Drawing.Point(154, 238)
        Panel529.Name = "Panel529"
        Panel529.Size = New System.Drawing.Size(15, 15)
        Panel529.TabIndex = 419
        '
        'Panel530
        '
        Panel530.BackColor = System.Drawing.Color.White
        Panel530.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel530.Cursor = System.Windows.Forms.Cursors.Hand
        Panel530.Location = New System.Drawing.Point(140, 238)
        Panel530.Name = "Panel530"
        Panel530.Size = New System.Drawing.Size(15, 15)
        Panel530.TabIndex = 418
        '
        'Panel531
        '
        Panel531.BackColor = System.Drawing.Color.White
        Panel531.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel531.Cursor = System.Windows.Forms.Cursors.Hand
        Panel531.Location = New System.Drawing.Point(126, 238)
        Panel531.Name = "Panel531"
        Panel531.Size = New System.Drawing.Size(15, 15)
        Panel531.TabIndex = 425
        '
        'Panel532
        '
        Panel532.BackColor = System.Drawing.Color.White
        Panel532.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel532.Cursor = System.Windows.Forms.Cursors.Hand
        Panel532.Location = New System.Drawing.Point(112, 238)
        Panel532.Name = "Panel532"
        Panel532.Size = New System.Drawing.Size(15, 15)
        Panel532.TabIndex = 417
        '
        'Panel533
        '
        Panel533.BackColor = System.Drawing.Color.White
        Panel533.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel533.Cursor = System.Windows.Forms.Cursors.Hand
        Panel533.Location = New System.Drawing.Point(98, 238)
        Panel533.Name = "Panel533"
        Panel533.Size = New System.Drawing.Size(15, 15)
        Panel533.TabIndex = 416
        '
        'Panel534
        '
        Panel534.BackColor = System.Drawing.Color.White
        Panel534.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel534.Cursor = System.Windows.Forms.Cursors.Hand
        Panel534.Location = New System.Drawing.Point(84, 238)
        Panel534.Name = "Panel534"
        Panel534.Size = New System.Drawing.Size(15, 15)
        Panel534.TabIndex = 415
        '
        'Panel535
        '
        Panel535.BackColor = System.Drawing.Color.White
        Panel535.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel535.Cursor = System.Windows.Forms.Cursors.Hand
        Panel535.Location = New System.Drawing.Point(70, 238)
        Panel535.Name = "Panel535"
        Panel535.Size = New System.Drawing.Size(15, 15)
        Panel535.TabIndex = 422
        '
        'Panel536
        '
        Panel536.BackColor = System.Drawing.Color.White
        Panel536.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel536.Cursor = System.Windows.Forms.Cursors.Hand
        Panel536.Location = New System.Drawing.Point(56, 238)
        Panel536.Name = "Panel536"
        Panel536.Size = New System.Drawing.Size(15, 15)
        Panel536.TabIndex = 414
        '
        'Panel537
        '
        Panel537.BackColor = System.Drawing.Color.White
        Panel537.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel537.Cursor = System.Windows.Forms.Cursors.Hand
        Panel537.Location = New System.Drawing.Point(42, 238)
        Panel537.Name = "Panel537"
        Panel537.Size = New System.Drawing.Size(15, 15)
        Panel537.TabIndex = 413
        '
        'Panel538
        '
        Panel538.BackColor = System.Drawing.Color.White
        Panel538.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel538.Cursor = System.Windows.Forms.Cursors.Hand
        Panel538.Location = New System.Drawing.Point(28, 238)
        Panel538.Name = "Panel538"
        Panel538.Size = New System.Drawing.Size(15, 15)
        Panel538.TabIndex = 412
        '
        'Panel539
        '
        Panel539.BackColor = System.Drawing.Color.White
        Panel539.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel539.Cursor = System.Windows.Forms.Cursors.Hand
        Panel539.Location = New System.Drawing.Point(14, 238)
        Panel539.Name = "Panel539"
        Panel539.Size = New System.Drawing.Size(15, 15)
        Panel539.TabIndex = 411
        '
        'Panel540
        '
        Panel540.BackColor = System.Drawing.Color.White
        Panel540.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel540.Cursor = System.Windows.Forms.Cursors.Hand
        Panel540.Location = New System.Drawing.Point(0, 238)
        Panel540.Name = "Panel540"
        Panel540.Size = New System.Drawing.Size(15, 15)
        Panel540.TabIndex = 410
        '
        'Panel481
        '
        Panel481.BackColor = System.Drawing.Color.White
        Panel481.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel481.Cursor = System.Windows.Forms.Cursors.Hand
        Panel481.Location = New System.Drawing.Point(406, 224)
        Panel481.Name = "Panel481"
        Panel481.Size = New System.Drawing.Size(15, 15)
        Panel481.TabIndex = 409
        '
        'Panel482
        '
        Panel482.BackColor = System.Drawing.Color.White
        Panel482.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel482.Cursor = System.Windows.Forms.Cursors.Hand
        Panel482.Location = New System.Drawing.Point(392, 224)
        Panel482.Name = "Panel482"
        Panel482.Size = New System.Drawing.Size(15, 15)
        Panel482.TabIndex = 408
        '
        'Panel483
        '
        Panel483.BackColor = System.Drawing.Color.White
        Panel483.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel483.Cursor = System.Windows.Forms.Cursors.Hand
        Panel483.Location = New System.Drawing.Point(378, 224)
        Panel483.Name = "Panel483"
        Panel483.Size = New System.Drawing.Size(15, 15)
        Panel483.TabIndex = 407
        '
        'Panel484
        '
        Panel484.BackColor = System.Drawing.Color.White
        Panel484.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel484.Cursor = System.Windows.Forms.Cursors.Hand
        Panel484.Location = New System.Drawing.Point(364, 224)
        Panel484.Name = "Panel484"
        Panel484.Size = New System.Drawing.Size(15, 15)
        Panel484.TabIndex = 406
        '
        'Panel485
        '
        Panel485.BackColor = System.Drawing.Color.White
        Panel485.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel485.Cursor = System.Windows.Forms.Cursors.Hand
        Panel485.Location = New System.Drawing.Point(350, 224)
        Panel485.Name = "Panel485"
        Panel485.Size = New System.Drawing.Size(15, 15)
        Panel485.TabIndex = 405
        '
        'Panel486
        '
        Panel486.BackColor = System.Drawing.Color.White
        Panel486.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel486.Cursor = System.Windows.Forms.Cursors.Hand
        Panel486.Location = New System.Drawing.Point(336, 224)
        Panel486.Name = "Panel486"
        Panel486.Size = New System.Drawing.Size(15, 15)
        Panel486.TabIndex = 404
        '
        'Panel487
        '
        Panel487.BackColor = System.Drawing.Color.White
        Panel487.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel487.Cursor = System.Windows.Forms.Cursors.Hand
        Panel487.Location = New System.Drawing.Point(322, 224)
        Panel487.Name = "Panel487"
        Panel487.Size = New System.Drawing.Size(15, 15)
        Panel487.TabIndex = 403
        '
        'Panel488
        '
        Panel488.BackColor = System.Drawing.Color.White
        Panel488.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel488.Cursor = System.Windows.Forms.Cursors.Hand
        Panel488.Location = New System.Drawing.Point(308, 224)
        Panel488.Name = "Panel488"
        Panel488.Size = New System.Drawing.Size(15, 15)
        Panel488.TabIndex = 402
        '
        'Panel489
        '
        Panel489.BackColor = System.Drawing.Color.White
        Panel489.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel489.Cursor = System.Windows.Forms.Cursors.Hand
        Panel489.Location = New System.Drawing.Point(294, 224)
        Panel489.Name = "Panel489"
        Panel489.Size = New System.Drawing.Size(15, 15)
        Panel489.TabIndex = 401
        '
        'Panel490
        '
        Panel490.BackColor = System.Drawing.Color.White
        Panel490.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel490.Cursor = System.Windows.Forms.Cursors.Hand
        Panel490.Location = New System.Drawing.Point(280, 224)
        Panel490.Name = "Panel490"
        Panel490.Size = New System.Drawing.Size(15, 15)
        Panel490.TabIndex = 400
        '
        'Panel491
        '
        Panel491.BackColor = System.Drawing.Color.White
        Panel491.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel491.Cursor = System.Windows.Forms.Cursors.Hand
        Panel491.Location = New System.Drawing.Point(266, 224)
        Panel491.Name = "Panel491"
        Panel491.Size = New System.Drawing.Size(15, 15)
        Panel491.TabIndex = 399
        '
        'Panel492
        '
        Panel492.BackColor = System.Drawing.Color.White
        Panel492.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel492.Cursor = System.Windows.Forms.Cursors.Hand
        Panel492.Location = New System.Drawing.Point(252, 224)
        Panel492.Name = "Panel492"
        Panel492.Size = New System.Drawing.Size(15, 15)
        Panel492.TabIndex = 398
        '
        'Panel493
        '
        Panel493.BackColor = System.Drawing.Color.White
        Panel493.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel493.Cursor = System.Windows.Forms.Cursors.Hand
        Panel493.Location = New System.Drawing.Point(238, 224)
        Panel493.Name = "Panel493"
        Panel493.Size = New System.Drawing.Size(15, 15)
        Panel493.TabIndex = 397
        '
        'Panel494
        '
        Panel494.BackColor = System.Drawing.Color.White
        Panel494.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel494.Cursor = System.Windows.Forms.Cursors.Hand
        Panel494.Location = New System.Drawing.Point(224, 224)
        Panel494.Name = "Panel494"
        Panel494.Size = New System.Drawing.Size(15, 15)
        Panel494.TabIndex = 394
        '
        'Panel495
        '
        Panel495.BackColor = System.Drawing.Color.White
        Panel495.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel495.Cursor = System.Windows.Forms.Cursors.Hand
        Panel495.Location = New System.Drawing.Point(210, 224)
        Panel495.Name = "Panel495"
        Panel495.Size = New System.Drawing.Size(15, 15)
        Panel495.TabIndex = 393
        '
        'Panel496
        '
        Panel496.BackColor = System.Drawing.Color.White
        Panel496.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel496.Cursor = System.Windows.Forms.Cursors.Hand
        Panel496.Location = New System.Drawing.Point(196, 224)
        Panel496.Name = "Panel496"
        Panel496.Size = New System.Drawing.Size(15, 15)
        Panel496.TabIndex = 391
        '
        'Panel497
        '
        Panel497.BackColor = System.Drawing.Color.White
        Panel497.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel497.Cursor = System.Windows.Forms.Cursors.Hand
        Panel497.Location = New System.Drawing.Point(182, 224)
        Panel497.Name = "Panel497"
        Panel497.Size = New System.Drawing.Size(15, 15)
        Panel497.TabIndex = 396
        '
        'Panel498
        '
        Panel498.BackColor = System.Drawing.Color.White
        Panel498.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel498.Cursor = System.Windows.Forms.Cursors.Hand
        Panel498.Location = New System.Drawing.Point(168, 224)
        Panel498.Name = "Panel498"
        Panel498.Size = New System.Drawing.Size(15, 15)
        Panel498.TabIndex = 390
        '
        'Panel499
        '
        Panel499.BackColor = System.Drawing.Color.White
        Panel499.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel499.Cursor = System.Windows.Forms.Cursors.Hand
        Panel499.Location = New System.Drawing.Point(154, 224)
        Panel499.Name = "Panel499"
        Panel499.Size = New System.Drawing.Size(15, 15)
        Panel499.TabIndex = 389
        '
        'Panel500
        '
        Panel500.BackColor = System.Drawing.Color.White
        Panel500.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel500.Cursor = System.Windows.Forms.Cursors.Hand
        Panel500.Location = New System.Drawing.Point(140, 224)
        Panel500.Name = "Panel500"
        Panel500.Size = New System.Drawing.Size(15, 15)
        Panel500.TabIndex = 388
        '
        'Panel501
        '
        Panel501.BackColor = System.Drawing.Color.White
        Panel501.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel501.Cursor = System.Windows.Forms.Cursors.Hand
        Panel501.Location = New System.Drawing.Point(126, 224)
        Panel501.Name = "Panel501"
        Panel501.Size = New System.Drawing.Size(15, 15)
        Panel501.TabIndex = 395
        '
        'Panel502
        '
        Panel502.BackColor = System.Drawing.Color.White
        Panel502.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel502.Cursor = System.Windows.Forms.Cursors.Hand
        Panel502.Location = New System.Drawing.Point(112, 224)
        Panel502.Name = "Panel502"
        Panel502.Size = New System.Drawing.Size(15, 15)
        Panel502.TabIndex = 387
        '
        'Panel503
        '
        Panel503.BackColor = System.Drawing.Color.White
        Panel503.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel503.Cursor = System.Windows.Forms.Cursors.Hand
        Panel503.Location = New System.Drawing.Point(98, 224)
        Panel503.Name = "Panel503"
        Panel503.Size = New System.Drawing.Size(15, 15)
        Panel503.TabIndex = 386
        '
        'Panel504
        '
        Panel504.BackColor = System.Drawing.Color.White
        Panel504.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel504.Cursor = System.Windows.Forms.Cursors.Hand
        Panel504.Location = New System.Drawing.Point(84, 224)
        Panel504.Name = "Panel504"
        Panel504.Size = New System.Drawing.Size(15, 15)
        Panel504.TabIndex = 385
        '
        'Panel505
        '
        Panel505.BackColor = System.Drawing.Color.White
        Panel505.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel505.Cursor = System.Windows.Forms.Cursors.Hand
        Panel505.Location = New System.Drawing.Point(70, 224)
        Panel505.Name = "Panel505"
        Panel505.Size = New System.Drawing.Size(15, 15)
        Panel505.TabIndex = 392
        '
        'Panel506
        '
        Panel506.BackColor = System.Drawing.Color.White
        Panel506.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel506.Cursor = System.Windows.Forms.Cursors.Hand
        Panel506.Location = New System.Drawing.Point(56, 224)
        Panel506.Name = "Panel506"
        Panel506.Size = New System.Drawing.Size(15, 15)
        Panel506.TabIndex = 384
        '
        'Panel507
        '
        Panel507.BackColor = System.Drawing.Color.White
        Panel507.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel507.Cursor = System.Windows.Forms.Cursors.Hand
        Panel507.Location = New System.Drawing.Point(42, 224)
        Panel507.Name = "Panel507"
        Panel507.Size = New System.Drawing.Size(15, 15)
        Panel507.TabIndex = 383
        '
        'Panel508
        '
        Panel508.BackColor = System.Drawing.Color.White
        Panel508.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel508.Cursor = System.Windows.Forms.Cursors.Hand
        Panel508.Location = New System.Drawing.Point(28, 224)
        Panel508.Name = "Panel508"
        Panel508.Size = New System.Drawing.Size(15, 15)
        Panel508.TabIndex = 382
        '
        'Panel509
        '
        Panel509.BackColor = System.Drawing.Color.White
        Panel509.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel509.Cursor = System.Windows.Forms.Cursors.Hand
        Panel509.Location = New System.Drawing.Point(14, 224)
        Panel509.Name = "Panel509"
        Panel509.Size = New System.Drawing.Size(15, 15)
        Panel509.TabIndex = 381
        '
        'Panel510
        '
        Panel510.BackColor = System.Drawing.Color.White
        Panel510.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel510.Cursor = System.Windows.Forms.Cursors.Hand
        Panel510.Location = New System.Drawing.Point(0, 224)
        Panel510.Name = "Panel510"
        Panel510.Size = New System.Drawing.Size(15, 15)
        Panel510.TabIndex = 380
        '
        'Panel451
        '
        Panel451.BackColor = System.Drawing.Color.White
        Panel451.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel451.Cursor = System.Windows.Forms.Cursors.Hand
        Panel451.Location = New System.Drawing.Point(406, 210)
        Panel451.Name = "Panel451"
        Panel451.Size = New System.Drawing.Size(15, 15)
        Panel451.TabIndex = 49
        '
        'Panel421
        '
        Panel421.BackColor = System.Drawing.Color.White
        Panel421.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel421.Cursor = System.Windows.Forms.Cursors.Hand
        Panel421.Location = New System.Drawing.Point(406, 196)
        Panel421.Name = "Panel421"
        Panel421.Size = New System.Drawing.Size(15, 15)
        Panel421.TabIndex = 379
        '
        'Panel452
        '
        Panel452.BackColor = System.Drawing.Color.White
        Panel452.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel452.Cursor = System.Windows.Forms.Cursors.Hand
        Panel452.Location = New System.Drawing.Point(392, 210)
        Panel452.Name = "Panel452"
        Panel452.Size = New System.Drawing.Size(15, 15)
        Panel452.TabIndex = 48
        '
        'Panel422
        '
        Panel422.BackColor = System.Drawing.Color.White
        Panel422.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel422.Cursor = System.Windows.Forms.Cursors.Hand
        Panel422.Location = New System.Drawing.Point(392, 196)
        Panel422.Name = "Panel422"
        Panel422.Size = New System.Drawing.Size(15, 15)
        Panel422.TabIndex = 378
        '
        'Panel453
        '
        Panel453.BackColor = System.Drawing.Color.White
        Panel453.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel453.Cursor = System.Windows.Forms.Cursors.Hand
        Panel453.Location = New System.Drawing.Point(378, 210)
        Panel453.Name = "Panel453"
        Panel453.Size = New System.Drawing.Size(15, 15)
        Panel453.TabIndex = 47
        '
        'Panel423
        '
        Panel423.BackColor = System.Drawing.Color.White
        Panel423.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel423.Cursor = System.Windows.Forms.Cursors.Hand
        Panel423.Location = New System.Drawing.Point(378, 196)
        Panel423.Name = "Panel423"
        Panel423.Size = New System.Drawing.Size(15, 15)
        Panel423.TabIndex = 377
        '
        'Panel454
        '
        Panel454.BackColor = System.Drawing.Color.White
        Panel454.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel454.Cursor = System.Windows.Forms.Cursors.Hand
        Panel454.Location = New System.Drawing.Point(364, 210)
        Panel454.Name = "Panel454"
        Panel454.Size = New System.Drawing.Size(15, 15)
        Panel454.TabIndex = 46
        '
        'Panel424
        '
        Panel424.BackColor = System.Drawing.Color.White
        Panel424.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel424.Cursor = System.Windows.Forms.Cursors.Hand
        Panel424.Location = New System.Drawing.Point(364, 196)
        Panel424.Name = "Panel424"
        Panel424.Size = New System.Drawing.Size(15, 15)
        Panel424.TabIndex = 376
        '
        'Panel455
        '
        Panel455.BackColor = System.Drawing.Color.White
        Panel455.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel455.Cursor = System.Windows.Forms.Cursors.Hand
        Panel455.Location = New System.Drawing.Point(350, 210)
        Panel455.Name = "Panel455"
        Panel455.Size = New System.Drawing.Size(15, 15)
        Panel455.TabIndex = 45
        '
        'Panel425
        '
        Panel425.BackColor = System.Drawing.Color.White
        Panel425.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel425.Cursor = System.Windows.Forms.Cursors.Hand
        Panel425.Location = New System.Drawing.Point(350, 196)
        Panel425.Name = "Panel425"
        Panel425.Size = New System.Drawing.Size(15, 15)
        Panel425.TabIndex = 375
        '
        'Panel456
        '
        Panel456.BackColor = System.Drawing.Color.White
        Panel456.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel456.Cursor = System.Windows.Forms.Cursors.Hand
        Panel456.Location = New System.Drawing.Point(336, 210)
        Panel456.Name = "Panel456"
        Panel456.Size = New System.Drawing.Size(15, 15)
        Panel456.TabIndex = 44
        '
        'Panel426
        '
        Panel426.BackColor = System.Drawing.Color.White
        Panel426.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel426.Cursor = System.Windows.Forms.Cursors.Hand
        Panel426.Location = New System.Drawing.Point(336, 196)
        Panel426.Name = "Panel426"
        Panel426.Size = New System.Drawing.Size(15, 15)
        Panel426.TabIndex = 374
        '
        'Panel457
        '
        Panel457.BackColor = System.Drawing.Color.White
        Panel457.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel457.Cursor = System.Windows.Forms.Cursors.Hand
        Panel457.Location = New System.Drawing.Point(322, 210)
        Panel457.Name = "Panel457"
        Panel457.Size = New System.Drawing.Size(15, 15)
        Panel457.TabIndex = 43
        '
        'Panel427
        '
        Panel427.BackColor = System.Drawing.Color.White
        Panel427.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel427.Cursor = System.Windows.Forms.Cursors.Hand
        Panel427.Location = New System.Drawing.Point(322, 196)
        Panel427.Name = "Panel427"
        Panel427.Size = New System.Drawing.Size(15, 15)
        Panel427.TabIndex = 373
        '
        'Panel458
        '
        Panel458.BackColor = System.Drawing.Color.White
        Panel458.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel458.Cursor = System.Windows.Forms.Cursors.Hand
        Panel458.Location = New System.Drawing.Point(308, 210)
        Panel458.Name = "Panel458"
        Panel458.Size = New System.Drawing.Size(15, 15)
        Panel458.TabIndex = 42
        '
        'Panel428
        '
        Panel428.BackColor = System.Drawing.Color.White
        Panel428.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel428.Cursor = System.Windows.Forms.Cursors.Hand
        Panel428.Location = New System.Drawing.Point(308, 196)
        Panel428.Name = "Panel428"
        Panel428.Size = New System.Drawing.Size(15, 15)
        Panel428.TabIndex = 372
        '
        'Panel459
        '
        Panel459.BackColor = System.Drawing.Color.White
        Panel459.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel459.Cursor = System.Windows.Forms.Cursors.Hand
        Panel459.Location = New System.Drawing.Point(294, 210)
        Panel459.Name = "Panel459"
        Panel459.Size = New System.Drawing.Size(15, 15)
        Panel459.TabIndex = 41
        '
        'Panel429
        '
        Panel429.BackColor = System.Drawing.Color.White
        Panel429.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel429.Cursor = System.Windows.Forms.Cursors.Hand
        Panel429.Location = New System.Drawing.Point(294, 196)
        Panel429.Name = "Panel429"
        Panel429.Size = New System.Drawing.Size(15, 15)
        Panel429.TabIndex = 371
        '
        'Panel460
        '
        Panel460.BackColor = System.Drawing.Color.White
        Panel460.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel460.Cursor = System.Windows.Forms.Cursors.Hand
        Panel460.Location = New System.Drawing.Point(280, 210)
        Panel460.Name = "Panel460"
        Panel460.Size = New System.Drawing.Size(15, 15)
        Panel460.TabIndex = 40
        '
        'Panel430
        '
        Panel430.BackColor = System.Drawing.Color.White
        Panel430.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel430.Cursor = System.Windows.Forms.Cursors.Hand
        Panel430.Location = New System.Drawing.Point(280, 196)
        Panel430.Name = "Panel430"
        Panel430.Size = New System.Drawing.Size(15, 15)
        Panel430.TabIndex = 370
        '
        'Panel461
        '
        Panel461.BackColor = System.Drawing.Color.White
        Panel461.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel461.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

End Class
