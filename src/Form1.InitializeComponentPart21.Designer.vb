Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart21()
        '
        'Panel363
        '
        Panel363.BackColor = System.Drawing.Color.White
        Panel363.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel363.Cursor = System.Windows.Forms.Cursors.Hand
        Panel363.Location = New System.Drawing.Point(238, 252)
        Panel363.Name = "Panel363"
        Panel363.Size = New System.Drawing.Size(15, 15)
        Panel363.TabIndex = 389
        '
        'Panel364
        '
        Panel364.BackColor = System.Drawing.Color.White
        Panel364.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel364.Cursor = System.Windows.Forms.Cursors.Hand
        Panel364.Location = New System.Drawing.Point(224, 252)
        Panel364.Name = "Panel364"
        Panel364.Size = New System.Drawing.Size(15, 15)
        Panel364.TabIndex = 388
        '
        'Panel365
        '
        Panel365.BackColor = System.Drawing.Color.White
        Panel365.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel365.Cursor = System.Windows.Forms.Cursors.Hand
        Panel365.Location = New System.Drawing.Point(210, 252)
        Panel365.Name = "Panel365"
        Panel365.Size = New System.Drawing.Size(15, 15)
        Panel365.TabIndex = 387
        '
        'Panel366
        '
        Panel366.BackColor = System.Drawing.Color.White
        Panel366.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel366.Cursor = System.Windows.Forms.Cursors.Hand
        Panel366.Location = New System.Drawing.Point(196, 252)
        Panel366.Name = "Panel366"
        Panel366.Size = New System.Drawing.Size(15, 15)
        Panel366.TabIndex = 386
        '
        'Panel367
        '
        Panel367.BackColor = System.Drawing.Color.White
        Panel367.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel367.Cursor = System.Windows.Forms.Cursors.Hand
        Panel367.Location = New System.Drawing.Point(182, 252)
        Panel367.Name = "Panel367"
        Panel367.Size = New System.Drawing.Size(15, 15)
        Panel367.TabIndex = 385
        '
        'Panel368
        '
        Panel368.BackColor = System.Drawing.Color.White
        Panel368.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel368.Cursor = System.Windows.Forms.Cursors.Hand
        Panel368.Location = New System.Drawing.Point(168, 252)
        Panel368.Name = "Panel368"
        Panel368.Size = New System.Drawing.Size(15, 15)
        Panel368.TabIndex = 384
        '
        'Panel369
        '
        Panel369.BackColor = System.Drawing.Color.White
        Panel369.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel369.Cursor = System.Windows.Forms.Cursors.Hand
        Panel369.Location = New System.Drawing.Point(154, 252)
        Panel369.Name = "Panel369"
        Panel369.Size = New System.Drawing.Size(15, 15)
        Panel369.TabIndex = 383
        '
        'Panel370
        '
        Panel370.BackColor = System.Drawing.Color.White
        Panel370.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel370.Cursor = System.Windows.Forms.Cursors.Hand
        Panel370.Location = New System.Drawing.Point(140, 252)
        Panel370.Name = "Panel370"
        Panel370.Size = New System.Drawing.Size(15, 15)
        Panel370.TabIndex = 382
        '
        'Panel371
        '
        Panel371.BackColor = System.Drawing.Color.White
        Panel371.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel371.Cursor = System.Windows.Forms.Cursors.Hand
        Panel371.Location = New System.Drawing.Point(126, 252)
        Panel371.Name = "Panel371"
        Panel371.Size = New System.Drawing.Size(15, 15)
        Panel371.TabIndex = 381
        '
        'Panel372
        '
        Panel372.BackColor = System.Drawing.Color.White
        Panel372.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel372.Cursor = System.Windows.Forms.Cursors.Hand
        Panel372.Location = New System.Drawing.Point(112, 252)
        Panel372.Name = "Panel372"
        Panel372.Size = New System.Drawing.Size(15, 15)
        Panel372.TabIndex = 380
        '
        'Panel373
        '
        Panel373.BackColor = System.Drawing.Color.White
        Panel373.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel373.Cursor = System.Windows.Forms.Cursors.Hand
        Panel373.Location = New System.Drawing.Point(98, 252)
        Panel373.Name = "Panel373"
        Panel373.Size = New System.Drawing.Size(15, 15)
        Panel373.TabIndex = 379
        '
        'Panel374
        '
        Panel374.BackColor = System.Drawing.Color.White
        Panel374.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel374.Cursor = System.Windows.Forms.Cursors.Hand
        Panel374.Location = New System.Drawing.Point(84, 252)
        Panel374.Name = "Panel374"
        Panel374.Size = New System.Drawing.Size(15, 15)
        Panel374.TabIndex = 378
        '
        'Panel375
        '
        Panel375.BackColor = System.Drawing.Color.White
        Panel375.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel375.Cursor = System.Windows.Forms.Cursors.Hand
        Panel375.Location = New System.Drawing.Point(70, 252)
        Panel375.Name = "Panel375"
        Panel375.Size = New System.Drawing.Size(15, 15)
        Panel375.TabIndex = 377
        '
        'Panel376
        '
        Panel376.BackColor = System.Drawing.Color.White
        Panel376.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel376.Cursor = System.Windows.Forms.Cursors.Hand
        Panel376.Location = New System.Drawing.Point(56, 252)
        Panel376.Name = "Panel376"
        Panel376.Size = New System.Drawing.Size(15, 15)
        Panel376.TabIndex = 376
        '
        'Panel377
        '
        Panel377.BackColor = System.Drawing.Color.White
        Panel377.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel377.Cursor = System.Windows.Forms.Cursors.Hand
        Panel377.Location = New System.Drawing.Point(42, 252)
        Panel377.Name = "Panel377"
        Panel377.Size = New System.Drawing.Size(15, 15)
        Panel377.TabIndex = 375
        '
        'Panel378
        '
        Panel378.BackColor = System.Drawing.Color.White
        Panel378.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel378.Cursor = System.Windows.Forms.Cursors.Hand
        Panel378.Location = New System.Drawing.Point(28, 252)
        Panel378.Name = "Panel378"
        Panel378.Size = New System.Drawing.Size(15, 15)
        Panel378.TabIndex = 374
        '
        'Panel379
        '
        Panel379.BackColor = System.Drawing.Color.White
        Panel379.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel379.Cursor = System.Windows.Forms.Cursors.Hand
        Panel379.Location = New System.Drawing.Point(14, 252)
        Panel379.Name = "Panel379"
        Panel379.Size = New System.Drawing.Size(15, 15)
        Panel379.TabIndex = 373
        '
        'Panel380
        '
        Panel380.BackColor = System.Drawing.Color.White
        Panel380.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel380.Cursor = System.Windows.Forms.Cursors.Hand
        Panel380.Location = New System.Drawing.Point(0, 252)
        Panel380.Name = "Panel380"
        Panel380.Size = New System.Drawing.Size(15, 15)
        Panel380.TabIndex = 372
        '
        'Panel341
        '
        Panel341.BackColor = System.Drawing.Color.White
        Panel341.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel341.Cursor = System.Windows.Forms.Cursors.Hand
        Panel341.Location = New System.Drawing.Point(266, 238)
        Panel341.Name = "Panel341"
        Panel341.Size = New System.Drawing.Size(15, 15)
        Panel341.TabIndex = 371
        '
        'Panel342
        '
        Panel342.BackColor = System.Drawing.Color.White
        Panel342.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel342.Cursor = System.Windows.Forms.Cursors.Hand
        Panel342.Location = New System.Drawing.Point(252, 238)
        Panel342.Name = "Panel342"
        Panel342.Size = New System.Drawing.Size(15, 15)
        Panel342.TabIndex = 370
        '
        'Panel343
        '
        Panel343.BackColor = System.Drawing.Color.White
        Panel343.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel343.Cursor = System.Windows.Forms.Cursors.Hand
        Panel343.Location = New System.Drawing.Point(238, 238)
        Panel343.Name = "Panel343"
        Panel343.Size = New System.Drawing.Size(15, 15)
        Panel343.TabIndex = 369
        '
        'Panel344
        '
        Panel344.BackColor = System.Drawing.Color.White
        Panel344.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel344.Cursor = System.Windows.Forms.Cursors.Hand
        Panel344.Location = New System.Drawing.Point(224, 238)
        Panel344.Name = "Panel344"
        Panel344.Size = New System.Drawing.Size(15, 15)
        Panel344.TabIndex = 368
        '
        'Panel345
        '
        Panel345.BackColor = System.Drawing.Color.White
        Panel345.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel345.Cursor = System.Windows.Forms.Cursors.Hand
        Panel345.Location = New System.Drawing.Point(210, 238)
        Panel345.Name = "Panel345"
        Panel345.Size = New System.Drawing.Size(15, 15)
        Panel345.TabIndex = 367
        '
        'Panel346
        '
        Panel346.BackColor = System.Drawing.Color.White
        Panel346.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel346.Cursor = System.Windows.Forms.Cursors.Hand
        Panel346.Location = New System.Drawing.Point(196, 238)
        Panel346.Name = "Panel346"
        Panel346.Size = New System.Drawing.Size(15, 15)
        Panel346.TabIndex = 366
        '
        'Panel347
        '
        Panel347.BackColor = System.Drawing.Color.White
        Panel347.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel347.Cursor = System.Windows.Forms.Cursors.Hand
        Panel347.Location = New System.Drawing.Point(182, 238)
        Panel347.Name = "Panel347"
        Panel347.Size = New System.Drawing.Size(15, 15)
        Panel347.TabIndex = 365
        '
        'Panel348
        '
        Panel348.BackColor = System.Drawing.Color.White
        Panel348.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel348.Cursor = System.Windows.Forms.Cursors.Hand
        Panel348.Location = New System.Drawing.Point(168, 238)
        Panel348.Name = "Panel348"
        Panel348.Size = New System.Drawing.Size(15, 15)
        Panel348.TabIndex = 364
        '
        'Panel349
        '
        Panel349.BackColor = System.Drawing.Color.White
        Panel349.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel349.Cursor = System.Windows.Forms.Cursors.Hand
        Panel349.Location = New System.Drawing.Point(154, 238)
        Panel349.Name = "Panel349"
        Panel349.Size = New System.Drawing.Size(15, 15)
        Panel349.TabIndex = 363
        '
        'Panel350
        '
        Panel350.BackColor = System.Drawing.Color.White
        Panel350.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel350.Cursor = System.Windows.Forms.Cursors.Hand
        Panel350.Location = New System.Drawing.Point(140, 238)
        Panel350.Name = "Panel350"
        Panel350.Size = New System.Drawing.Size(15, 15)
        Panel350.TabIndex = 362
        '
        'Panel351
        '
        Panel351.BackColor = System.Drawing.Color.White
        Panel351.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel351.Cursor = System.Windows.Forms.Cursors.Hand
        Panel351.Location = New System.Drawing.Point(126, 238)
        Panel351.Name = "Panel351"
        Panel351.Size = New System.Drawing.Size(15, 15)
        Panel351.TabIndex = 361
        '
        'Panel352
        '
        Panel352.BackColor = System.Drawing.Color.White
        Panel352.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel352.Cursor = System.Windows.Forms.Cursors.Hand
        Panel352.Location = New System.Drawing.Point(112, 238)
        Panel352.Name = "Panel352"
        Panel352.Size = New System.Drawing.Size(15, 15)
        Panel352.TabIndex = 360
        '
        'Panel353
        '
        Panel353.BackColor = System.Drawing.Color.White
        Panel353.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel353.Cursor = System.Windows.Forms.Cursors.Hand
        Panel353.Location = New System.Drawing.Point(98, 238)
        Panel353.Name = "Panel353"
        Panel353.Size = New System.Drawing.Size(15, 15)
        Panel353.TabIndex = 359
        '
        'Panel354
        '
        Panel354.BackColor = System.Drawing.Color.White
        Panel354.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel354.Cursor = System.Windows.Forms.Cursors.Hand
        Panel354.Location = New System.Drawing.Point(84, 238)
        Panel354.Name = "Panel354"
        Panel354.Size = New System.Drawing.Size(15, 15)
        Panel354.TabIndex = 358
        '
        'Panel355
        '
        Panel355.BackColor = System.Drawing.Color.White
        Panel355.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel355.Cursor = System.Windows.Forms.Cursors.Hand
        Panel355.Location = New System.Drawing.Point(70, 238)
        Panel355.Name = "Panel355"
        Panel355.Size = New System.Drawing.Size(15, 15)
        Panel355.TabIndex = 357
        '
        'Panel356
        '
        Panel356.BackColor = System.Drawing.Color.White
        Panel356.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel356.Cursor = System.Windows.Forms.Cursors.Hand
        Panel356.Location = New System.Drawing.Point(56, 238)
        Panel356.Name = "Panel356"
        Panel356.Size = New System.Drawing.Size(15, 15)
        Panel356.TabIndex = 356
        '
        'Panel357
        '
        Panel357.BackColor = System.Drawing.Color.White
        Panel357.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel357.Cursor = System.Windows.Forms.Cursors.Hand
        Panel357.Location = New System.Drawing.Point(42, 238)
        Panel357.Name = "Panel357"
        Panel357.Size = New System.Drawing.Size(15, 15)
        Panel357.TabIndex = 355
        '
        'Panel358
        '
        Panel358.BackColor = System.Drawing.Color.White
        Panel358.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel358.Cursor = System.Windows.Forms.Cursors.Hand
        Panel358.Location = New System.Drawing.Point(28, 238)
        Panel358.Name = "Panel358"
        Panel358.Size = New System.Drawing.Size(15, 15)
        Panel358.TabIndex = 354
        '
        'Panel359
        '
        Panel359.BackColor = System.Drawing.Color.White
        Panel359.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel359.Cursor = System.Windows.Forms.Cursors.Hand
        Panel359.Location = New System.Drawing.Point(14, 238)
        Panel359.Name = "Panel359"
        Panel359.Size = New System.Drawing.Size(15, 15)
        Panel359.TabIndex = 353
        '
        'Panel360
        '
        Panel360.BackColor = System.Drawing.Color.White
        Panel360.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel360.Cursor = System.Windows.Forms.Cursors.Hand
        Panel360.Location = New System.Drawing.Point(0, 238)
        Panel360.Name = "Panel360"
        Panel360.Size = New System.Drawing.Size(15, 15)
        Panel360.TabIndex = 352
        '
        'Panel321
        '
        Panel321.BackColor = System.Drawing.Color.White
        Panel321.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel321.Cursor = System.Windows.Forms.Cursors.Hand
        Panel321.Location = New System.Drawing.Point(266, 224)
        Panel321.Name = "Panel321"
        Panel321.Size = New System.Drawing.Size(15, 15)
        Panel321.TabIndex = 351
        '
        'Panel322
        '
        Panel322.BackColor = System.Drawing.Color.White
        Panel322.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel322.Cursor = System.Windows.Forms.Cursors.Hand
        Panel322.Location = New System.Drawing.Point(252, 224)
        Panel322.Name = "Panel322"
        Panel322.Size = New System.Drawing.Size(15, 15)
        Panel322.TabIndex = 350
        '
        'Panel323
        '
        Panel323.BackColor = System.Drawing.Color.White
        Panel323.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel323.Cursor = System.Windows.Forms.Cursors.Hand
        Panel323.Location = New System.Drawing.Point(238, 224)
        Panel323.Name = "Panel323"
        Panel323.Size = New System.Drawing.Size(15, 15)
        Panel323.TabIndex = 349
        '
        'Panel324
        '
        Panel324.BackColor = System.Drawing.Color.White
        Panel324.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel324.Cursor = System.Windows.Forms.Cursors.Hand
        Panel324.Location = New System.Drawing.Point(224, 224)
        Panel324.Name = "Panel324"
        Panel324.Size = New System.Drawing.Size(15, 15)
        Panel324.TabIndex = 348
        '
        'Panel325
        '
        Panel325.BackColor = System.Drawing.Color.White
        Panel325.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel325.Cursor = System.Windows.Forms.Cursors.Hand
        Panel325.Location = New System.Drawing.Point(210, 224)
        Panel325.Name = "Panel325"
        Panel325.Size = New System.Drawing.Size(15, 15)
        Panel325.TabIndex = 347
        '
        'Panel326
        '
        Panel326.BackColor = System.Drawing.Color.White
        Panel326.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel326.Cursor = System.Windows.Forms.Cursors.Hand
        Panel326.Location = New System.Drawing.Point(196, 224)
        Panel326.Name = "Panel326"
        Panel326.Size = New System.Drawing.Size(15, 15)
        Panel326.TabIndex = 346
        '
        'Panel327
        '
        Panel327.BackColor = System.Drawing.Color.White
        Panel327.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel327.Cursor = System.Windows.Forms.Cursors.Hand
        Panel327.Location = New System.Drawing.Point(182, 224)
        Panel327.Name = "Panel327"
        Panel327.Size = New System.Drawing.Size(15, 15)
        Panel327.TabIndex = 345
        '
        'Panel328
        '
        Panel328.BackColor = System.Drawing.Color.White
        Panel328.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel328.Cursor = System.Windows.Forms.Cursors.Hand
        Panel328.Location = New System.Drawing.Point(168, 224)
        Panel328.Name = "Panel328"
        Panel328.Size = New System.Drawing.Size(15, 15)
        Panel328.TabIndex = 344
        '
        'Panel329
        '
        Panel329.BackColor = System.Drawing.Color.White
        Panel329.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel329.Cursor = System.Windows.Forms.Cursors.Hand
        Panel329.Location = New System.Drawing.Point(154, 224)
        Panel329.Name = "Panel329"
        Panel329.Size = New System.Drawing.Size(15, 15)
        Panel329.TabIndex = 343
        '
        'Panel330
        '
        Panel330.BackColor = System.Drawing.Color.White
        Panel330.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel330.Cursor = System.Windows.Forms.Cursors.Hand
        Panel330.Location = New System.Drawing.Point(140, 224)
        Panel330.Name = "Panel330"
        Panel330.Size = New System.Drawing.Size(15, 15)
        Panel330.TabIndex = 342
        '
        'Panel331
        '
        Panel331.BackColor = System.Drawing.Color.White
        Panel331.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel331.Cursor = System.Windows.Forms.Cursors.Hand
        Panel331.Location = New System.Drawing.Point(126, 224)
        Panel331.Name = "Panel331"
        Panel331.Size = New System.Drawing.Size(15, 15)
        Panel331.TabIndex = 341
        '
        'Panel332
        '
        Panel332.BackColor = System.Drawing.Color.White
        Panel332.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel332.Cursor = System.Windows.Forms.Cursors.Hand
        Panel332.Location = New System.Drawing.Point(112, 224)
        Panel332.Name = "Panel332"
        Panel332.Size = New System.Drawing.Size(15, 15)
        Panel332.TabIndex = 340
        '
        'Panel333
        '
        Panel333.BackColor = System.Drawing.Color.White
        Panel333.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel333.Cursor = System.Windows.Forms.Cursors.Hand
        Panel333.Location = New System.Drawing.Point(98, 224)
        Panel333.Name = "Panel333"
        Panel333.Size = New System.Drawing.Size(15, 15)
        Panel333.TabIndex = 339
        '
        'Panel334
        '
        Panel334.BackColor = System.Drawing.Color.White
        Panel334.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel334.Cursor = System.Windows.Forms.Cursors.Hand
        Panel334.Location = New System.Drawing.Point(84, 224)
        Panel334.Name = "Panel334"
        Panel334.Size = New System.Drawing.Size(15, 15)
        Panel334.TabIndex = 338
        '
        'Panel335
        '
        Panel335.BackColor = System.Drawing.Color.White
        Panel335.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel335.Cursor = System.Windows.Forms.Cursors.Hand
        Panel335.Location = New System.Drawing.Point(70, 224)
        Panel335.Name = "Panel335"
        Panel335.Size = New System.Drawing.Size(15, 15)
        Panel335.TabIndex = 337
        '
        'Panel336
        '
        Panel336.BackColor = System.Drawing.Color.White
        Panel336.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel336.Cursor = System.Windows.Forms.Cursors.Hand
        Panel336.Location = New System.Drawing.Point(56, 224)
        Panel336.Name = "Panel336"
        Panel336.Size = New System.Drawing.Size(15, 15)
        Panel336.TabIndex = 336
        '
        'Panel337
        '
        Panel337.BackColor = System.Drawing.Color.White
        Panel337.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel337.Cursor = System.Windows.Forms.Cursors.Hand
        Panel337.Location = New System.Drawing.Point(42, 224)
        Panel337.Name = "Panel337"
        Panel337.Size = New System.Drawing.Size(15, 15)
        Panel337.TabIndex = 335
        '
        'Panel338
        '
        Panel338.BackColor = System.Drawing.Color.White
        Panel338.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel338.Cursor = System.Windows.Forms.Cursors.Hand
        Panel338.Location = New System.Drawing.Point(28, 224)
        Panel338.Name = "Panel338"
        Panel338.Size = New System.Drawing.Size(15, 15)
        Panel338.TabIndex = 334
        '
        'Panel339
        '
        Panel339.BackColor = System.Drawing.Color.White
        Panel339.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel339.Cursor = System.Windows.Forms.Cursors.Hand
        Panel339.Location = New System.Drawing.Point(14, 224)
        Panel339.Name = "Panel339"
        Panel339.Size = New System.Drawing.Size(15, 15)
        Panel339.TabIndex = 333
        '
        'Panel340
        '
        Panel340.BackColor = System.Drawing.Color.White
        Panel340.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel340.Cursor = System.Windows.Forms.Cursors.Hand
        Panel340.Location = New System.Drawing.Point(0, 224)
        Panel340.Name = "Panel340"
        Panel340.Size = New System.Drawing.Size(15, 15)
        Panel340.TabIndex = 332
        '
        'Panel301
        '
        Panel301.BackColor = System.Drawing.Color.White
        Panel301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel301.Cursor = System.Windows.Forms.Cursors.Hand
        Panel301.Location = New System.Drawing.Point(266, 210)
        Panel301.Name = "Panel301"
        Panel301.Size = New System.Drawing.Size(15, 15)
        Panel301.TabIndex = 331
        '
        'Panel302
        '
        Panel302.BackColor = System.Drawing.Color.White
        Panel302.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel302.Cursor = System.Windows.Forms.Cursors.Hand
        Panel302.Location = New System.Drawing.Point(252, 210)
        Panel302.Name = "Panel302"
        Panel302.Size = New System.Drawing.Size(15, 15)
        Panel302.TabIndex = 330
        '
        'Panel303
        '
        Panel303.BackColor = System.Drawing.Color.White
        Panel303.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel303.Cursor = System.Windows.Forms.Cursors.Hand
        Panel303.Location = New System.Drawing.Point(238, 210)
        Panel303.Name = "Panel303"
        Panel303.Size = New System.Drawing.Size(15, 15)
        Panel303.TabIndex = 329
        '
        'Panel304
        '
        Panel304.BackColor = System.Drawing.Color.White
        Panel304.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel304.Cursor = System.Windows.Forms.Cursors.Hand
        Panel304.Location = New System.Drawing.Point(224, 210)
        Panel304.Name = "Panel304"
        Panel304.Size = New System.Drawing.Size(15, 15)
        Panel304.TabIndex = 328
        '
        'Panel305
        '
        Panel305.BackColor = System.Drawing.Color.White
        Panel305.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel305.Cursor = System.Windows.Forms.Cursors.Hand
        Panel305.Location = New System.Drawing.Point(210, 210)
        Panel305.Name = "Panel305"
        Panel305.Size = New System.Drawing.Size(15, 15)
        Panel305.TabIndex = 327
        '
        'Panel306
        '
        Panel306.BackColor = System.Drawing.Color.White
        Panel306.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel306.Cursor = System.Windows.Forms.Cursors.Hand
        Panel306.Location = New System.Drawing.Point(196, 210)
        Panel306.Name = "Panel306"
        Panel306.Size = New System.Drawing.Size(15, 15)
        Panel306.TabIndex = 326
        '
        'Panel307
        '
        Panel307.BackColor = System.Drawing.Color.White
        Panel307.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel307.Cursor = System.Windows.Forms.Cursors.Hand
        Panel307.Location = New System.Drawing.Point(182, 210)
        Panel307.Name = "Panel307"
        Panel307.Size = New System.Drawing.Size(15, 15)
        Panel307.TabIndex = 325
        '
        'Panel308
        '
        Panel308.BackColor = System.Drawing.Color.White
        Panel308.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel308.Cursor = System.Windows.Forms.Cursors.Hand
        Panel308.Location = New System.Drawing.Point(168, 210)
        Panel308.Name = "Panel308"
        Panel308.Size = New System.Drawing.Size(15, 15)
        Panel308.TabIndex = 324
        '
        'Panel309
        '
        Panel309.BackColor = System.Drawing.Color.White
        Panel309.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel309.Cursor = System.Windows.Forms.Cursors.Hand
        Panel309.Location = New System.Drawing.Point(154, 210)
        Panel309.Name = "Panel309"
        Panel309.Size = New System.Drawing.Size(15, 15)
        Panel309.TabIndex = 323
        '
        'Panel310
        '
        Panel310.BackColor = System.Drawing.Color.White
        Panel310.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel310.Cursor = System.Windows.Forms.Cursors.Hand
        Panel310.Location = New System.Drawing.Point(140, 210)
        Panel310.Name = "Panel310"
        Panel310.Size = New System.Drawing.Size(15, 15)
        Panel310.TabIndex = 322
        '
        'Panel311
        '
        Panel311.BackColor = System.Drawing.Color.White
        Panel311.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel311.Cursor = System.Windows.Forms.Cursors.Hand
        Panel311.Location = New System.Drawing.Point(126, 210)
        Panel311.Name = "Panel311"
        Panel311.Size = New System.Drawing.Size(15, 15)
        Panel311.TabIndex = 321
        '
        'Panel312
        '
        Panel312.BackColor = System.Drawing.Color.White
        Panel312.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel312.Cursor = System.Windows.Forms.Cursors.Hand
        Panel312.Location = New System.Drawing.Point(112, 210)
        Panel312.Name = "Panel312"
        Panel312.Size = New System.Drawing.Size(15, 15)
        Panel312.TabIndex = 320
        '
        'Panel313
        '
        Panel313.BackColor = System.Drawing.Color.White
        Panel313.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel313.Cursor = System.Windows.Forms.Cursors.Hand
        Panel313.Location = New System.Drawing.Point(98, 210)
        Panel313.Name = "Panel313"
        Panel313.Size = New System.Drawing.Size(15, 15)
        Panel313.TabIndex = 319
        '
        'Panel314
        '
        Panel314.BackColor = System.Drawing.Color.White
        Panel314.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel314.Cursor = System.Windows.Forms.Cursors.Hand
        Panel314.Location = New System.Drawing.Point(84, 210)
        Panel314.Name = "Panel314"
        Panel314.Size = New System.Drawing.Size(15, 15)
        Panel314.TabIndex = 318
        '
        'Panel315
        '
        Panel315.BackColor = System.Drawing.Color.White
        Panel315.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel315.Cursor = System.Windows.Forms.Cursors.Hand
        Panel315.Location = New System.Drawing.Point(70, 210)
        Panel315.Name = "Panel315"
        Panel315.Size = New System.Drawing.Size(15, 15)
        Panel315.TabIndex = 317
        '
        'Panel316
        '
        Panel316.BackColor = System.Drawing.Color.White
        Panel316.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel316.Cursor = System.Windows.Forms.Cursors.Hand
        Panel316.Location = New System.Drawing.Point(56, 210)
        Panel316.Name = "Panel316"
        Panel316.Size = New System.Drawing.Size(15, 15)
        Panel316.TabIndex = 316
        '
        'Panel317
        '
        Panel317.BackColor = System.Drawing.Color.White
        Panel317.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel317.Cursor = System.Windows.Forms.Cursors.Hand
        Panel317.Location = New System.Drawing.Point(42, 210)
        Panel317.Name = "Panel317"
        Panel317.Size = New System.Drawing.Size(15, 15)
        Panel317.TabIndex = 315
        '
        'Panel318
        '
        Panel318.BackColor = System.Drawing.Color.White
        Panel318.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel318.Cursor = System.Windows.Forms.Cursors.Hand
        Panel318.Location = New System.Drawing.Point(28, 210)
        Panel318.Name = "Panel318"
        Panel318.Size = New System.Drawing.Size(15, 15)
        Panel318.TabIndex = 314
        '
        'Panel319
        '
        Panel319.BackColor = System.Drawing.Color.White
        Panel319.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel319.Cursor = System.Windows.Forms.Cursors.Hand
        Panel319.Location = New System.Drawing.Point(14, 210)
        Panel319.Name = "Panel319"
        Panel319.Size = New System.Drawing.Size(15, 15)
        Panel319.TabIndex = 313
        '
        'Panel320
        '
        Panel320.BackColor = System.Drawing.Color.White
        Panel320.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel320.Cursor = System.Windows.Forms.Cursors.Hand
        Panel320.Location = New System.Drawing.Point(0, 210)
        Panel320.Name = "Panel320"
        Panel320.Size = New System.Drawing.Size(15, 15)
        Panel320.TabIndex = 312
        '
        'Panel281
        '
        Panel281.BackColor = System.Drawing.Color.White
        Panel281.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel281.Cursor = System.Windows.Forms.Cursors.Hand
        Panel281.Location = New System.Drawing.Point(266, 196)
        Panel281.Name = "Panel281"
        Panel281.Size = New System.Drawing.Size(15, 15)
        Panel281.TabIndex = 311
        '
        'Panel282
        '
        Panel282.BackColor = System.Drawing.Color.White
        Panel282.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel282.Cursor = System.Windows.Forms.Cursors.Hand
        Panel282.Location = New System.Drawing.Point(252, 196)
        Panel282.Name = "Panel282"
        Panel282.Size = New System.Drawing.Size(15, 15)
        Panel282.TabIndex = 310
        '
        'Panel283
        '
        Panel283.BackColor = System.Drawing.Color.White
        Panel283.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel283.Cursor = System.Windows.Forms.Cursors.Hand
        Panel283.Location = New System.Drawing.Point(238, 196)
        Panel283.Name = "Panel283"
        Panel283.Size = New System.Drawing.Size(15, 15)
        Panel283.TabIndex = 309
        '
        'Panel284
        '
        Panel284.BackColor = System.Drawing.Color.White
        Panel284.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel284.Cursor = System.Windows.Forms.Cursors.Hand
        Panel284.Location = New System.Drawing.Point(224, 196)
        Panel284.Name = "Panel284"
        Panel284.Size = New System.Drawing.Size(15, 15)
        Panel284.TabIndex = 308
        '
        'Panel285
        '
        Panel285.BackColor = System.Drawing.Color.White
        Panel285.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel285.Cursor = System.Windows.Forms.Cursors.Hand
        Panel285.Location = New System.Drawing.Point(210, 196)
        Panel285.Name = "Panel285"
        Panel285.Size = New System.Drawing.Size(15, 15)
        Panel285.TabIndex = 307
        '
        'Panel286
        '
        Panel286.BackColor = System.Drawing.Color.White
        Panel286.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel286.Cursor = System.Windows.Forms.Cursors.Hand
        Panel286.Location = New System.Drawing.Point(196, 196)
        Panel286.Name = "Panel286"
        Panel286.Size = New System.Drawing.Size(15, 15)
        Panel286.TabIndex = 306
        '
        'Panel287
        '
        Panel287.BackColor = System.Drawing.Color.White
        Panel287.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel287.Cursor = System.Windows.Forms.Cursors.Hand
        Panel287.Location = New System.Drawing.Point(182, 196)
        Panel287.Name = "Panel287"
        Panel287.Size = New System.Drawing.Size(15, 15)
        Panel287.TabIndex = 305
        '
        'Panel288
        '
        Panel288.BackColor = System.Drawing.Color.White
        Panel288.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel288.Cursor = System.Windows.Forms.Cursors.Hand
        Panel288.Location = New System.Drawing.Point(168, 196)
        Panel288.Name = "Panel288"
        Panel288.Size = New System.Drawing.Size(15, 15)
        Panel288.TabIndex = 304
        '
        'Panel289
        '
        Panel289.BackColor = System.Drawing.Color.White
        Panel289.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel289.Cursor = System.Windows.Forms.Cursors.Hand
        Panel289.Location = New System.Drawing.Point(154, 196)
        Panel289.Name = "Panel289"
        Panel289.Size = New System.Drawing.Size(15, 15)
        Panel289.TabIndex = 303
        '
        'Panel290
        '
        Panel290.BackColor = System.Drawing.Color.White
        Panel290.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel290.Cursor = System.Windows.Forms.Cursors.Hand
        Panel290.Location = New System.Drawing.Point(140, 196)
        Panel290.Name = "Panel290"
        Panel290.Size = New System.Drawing.Size(15, 15)
        Panel290.TabIndex = 302
        '
        'Panel291
        '
        Panel291.BackColor = System.Drawing.Color.White
        Panel291.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel291.Cursor = System.Windows.Forms.Cursors.Hand
        Panel291.Location = New System.Drawing.Point(126, 196)
        Panel291.Name = "Panel291"
        Panel291.Size = New System.Drawing.Size(15, 15)
        Panel291.TabIndex = 301
        '
        'Panel292
        '
        Panel292.BackColor = System.Drawing.Color.White
        Panel292.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel292.Cursor = System.Windows.Forms.Cursors.Hand
        Panel292.Location = New System.Drawing.Point(112, 196)
        Panel292.Name = "Panel292"
        Panel292.Size = New System.Drawing.Size(15, 15)
        Panel292.TabIndex = 300
        '
        'Panel293
        '
        Panel293.BackColor = System.Drawing.Color.White
        Panel293.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel293.Cursor = System.Windows.Forms.Cursors.Hand
        Panel293.Location = New System.Drawing.Point(98, 196)
        Panel293.Name = "Panel293"
        Panel293.Size = New System.Drawing.Size(15, 15)
        Panel293.TabIndex = 299
        '
        'Panel294
        '
        Panel294.BackColor = System.Drawing.Color.White
        Panel294.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel294.Cursor = System.Windows.Forms.Cursors.Hand
        Panel294.Location = New System.Drawing.Point(84, 196)
        Panel294.Name = "Panel294"
        Panel294.Size = New System.Drawing.Size(15, 15)
        Panel294.TabIndex = 298
        '
        'Panel295
        '
        Panel295.BackColor = System.Drawing.Color.White
        Panel295.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel295.Cursor = System.Windows.Forms.Cursors.Hand
        Panel295.Location = New System.Drawing.Point(70, 196)
        Panel295.Name = "Panel295"
        Panel295.Size = New System.Drawing.Size(15, 15)
        Panel295.TabIndex = 297
        '
        'Panel296
        '
        Panel296.BackColor = System.Drawing.Color.White
        Panel296.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel296.Cursor = System.Windows.Forms.Cursors.Hand
        Panel296.Location = New System.Drawing.Point(56, 196)
        Panel296.Name = "Panel296"
        Panel296.Size = New System.Drawing.Size(15, 15)
        Panel296.TabIndex = 296
        '
        'Panel297
        '
        Panel297.BackColor = System.Drawing.Color.White
        Panel297.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel297.Cursor = System.Windows.Forms.Cursors.Hand
        Panel297.Location = New System.Drawing.Point(42, 196)
        Panel297.Name = "Panel297"
        Panel297.Size = New System.Drawing.Size(15, 15)
        Panel297.TabIndex = 295
        '
        'Panel298
        '
        Panel298.BackColor = System.Drawing.Color.White
        Panel298.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel298.Cursor = System.Windows.Forms.Cursors.Hand
        Panel298.Location = New System.Drawing.Point(28, 196)
        Panel298.Name = "Panel298"
        Panel298.Size = New System.Drawing.Size(15, 15)
        Panel298.TabIndex = 294
        '
        'Panel299
        '
        Panel299.BackColor = System.Drawing.Color.White
        Panel299.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel299.Cursor = System.Windows.Forms.Cursors.Hand
        Panel299.Location = New System.Drawing.Point(14, 196)
        Panel299.Name = "Panel299"
        Panel299.Size = New System.Drawing.Size(15, 15)
        Panel299.TabIndex = 293
        '
        'Panel300
        '
        Panel300.BackColor = System.Drawing.Color.White
        Panel300.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel300.Cursor = System.Windows.Forms.Cursors.Hand
        Panel300.Location = New System.Drawing.Point(0, 196)
        Panel300.Name = "Panel300"
        Panel300.Size = New System.Drawing.Size(15, 15)
        Panel300.TabIndex = 292
        '
        'Panel261
        '
        Panel261.BackColor = System.Drawing.Color.White
        Panel261.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel261.Cursor = System.Windows.Forms.Cursors.Hand
        Panel261.Location = New System.Drawing.Point(266, 182)
        Panel261.Name = "Panel261"
        Panel261.Size = New System.Drawing.Size(15, 15)
        Panel261.TabIndex = 291
        '
        'Panel262
        '
        Panel262.BackColor = System.Drawing.Color.White
        Panel262.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel262.Cursor = System.Windows.Forms.Cursors.Hand
        Panel262.Location = New System.Drawing.Point(252, 182)
        Panel262.Name = "Panel262"
        Panel262.Size = New System.Drawing.Size(15, 15)
        Panel262.TabIndex = 290
        '
        'Panel263
        '
        Panel263.BackColor = System.Drawing.Color.White
        Panel263.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel263.Cursor = System.Windows.Forms.Cursors.Hand
        Panel263.Location = New System.Drawing.Point(238, 182)
        Panel263.Name = "Panel263"
        Panel263.Size = New System.Drawing.Size(15, 15)
        Panel263.TabIndex = 289
        '
        'Panel264
        '
        Panel264.BackColor = System.Drawing.Color.White
        Panel264.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel264.Cursor = System.Windows.Forms.Cursors.Hand
        Panel264.Location = New System.Drawing.Point(224, 182)
        Panel264.Name = "Panel264"
        Panel264.Size = New System.Drawing.Size(15, 15)
        Panel264.TabIndex = 288
        '
        'Panel265
        '
        Panel265.BackColor = System.Drawing.Color.White
        Panel265.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel265.Cursor = System.Windows.Forms.Cursors.Hand
        Panel265.Location = New System.Drawing.Point(210, 182)
        Panel265.Name = "Panel265"
        Panel265.Size = New System.Drawing.Size(15, 15)
        Panel265.TabIndex = 287
        '
        'Panel266
        '
        Panel266.BackColor = System.Drawing.Color.White
        Panel266.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel266.Cursor = System.Windows.Forms.Cursors.Hand
        Panel266.Location = New System.Drawing.Point(196, 182)
        Panel266.Name = "Panel266"
        Panel266.Size = New System.Drawing.Size(15, 15)
        Panel266.TabIndex = 286
        '
        'Panel267
        '
        Panel267.BackColor = System.Drawing.Color.White
        Panel267.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel267.Cursor = System.Windows.Forms.Cursors.Hand
        Panel267.Location = New System.Drawing.Point(182, 182)
        Panel267.Name = "Panel267"
        Panel267.Size = New System.Drawing.Size(15, 15)
        Panel267.TabIndex = 285
        '
        'Panel268
        '
        Panel268.BackColor = System.Drawing.Color.White
        Panel268.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel268.Cursor = System.Windows.Forms.Cursors.Hand
        Panel268.Location = New System.Drawing.Point(168, 182)
        Panel268.Name = "Panel268"
        Panel268.Size = New System.Drawing.Size(15, 15)
        Panel268.TabIndex = 284
        '
        'Panel269
        '
        Panel269.BackColor = System.Drawing.Color.White
        Panel269.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel269.Cursor = System.Windows.Forms.Cursors.Hand
        Panel269.Location = New System.Drawing.Point(154, 182)
        Panel269.Name = "Panel269"
        Panel269.Size = New System.Drawing.Size(15, 15)
        Panel269.TabIndex = 283
        '
        'Panel270
        '
        Panel270.BackColor = System.Drawing.Color.White
        Panel270.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel270.Cursor = System.Windows.Forms.Cursors.Hand
        Panel270.Location = New System.Drawing.Point(140, 182)
        Panel270.Name = "Panel270"
        Panel270.Size = New System.Drawing.Size(15, 15)
        Panel270.TabIndex = 282
        '
        'Panel271
        '
        Panel271.BackColor = System.Drawing.Color.White
        Panel271.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel271.Cursor = System.Windows.Forms.Cursors.Hand
        Panel271.Location = New System.Drawing.Point(126, 182)
        Panel271.Name = "Panel271"
        Panel271.Size = New System.Drawing.Size(15, 15)
        Panel271.TabIndex = 281
        '
        'Panel272
        '
        Panel272.BackColor = System.Drawing.Color.White
        Panel272.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel272.Cursor = System.Windows.Forms.Cursors.Hand
        Panel272.Location = New System.Drawing.Point(112, 182)
        Panel272.Name = "Panel272"
        Panel272.Size = New System.Drawing.Size(15, 15)
        Panel272.TabIndex = 280
        '
        'Panel273
        '
        Panel273.BackColor = System.Drawing.Color.White
        Panel273.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel273.Cursor = System.Windows.Forms.Cursors.Hand
        Panel273.Location = New System.Drawing.Point(98, 182)
        Panel273.Name = "Panel273"
        Panel273.Size = New System.Drawing.Size(15, 15)
        Panel273.TabIndex = 279
        '
        'Panel274
        '
        Panel274.BackColor = System.Drawing.Color.White
        Panel274.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel274.Cursor = System.Windows.Forms.Cursors.Hand
        Panel274.Location = New System.Drawing.Point(84, 182)
        Panel274.Name = "Panel274"
        Panel274.Size = New System.Drawing.Size(15, 15)
        Panel274.TabIndex = 278
        '
        'Panel275
        '
        Panel275.BackColor = System.Drawing.Color.White
        Panel275.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel275.Cursor = System.Windows.Forms.Cursors.Hand
        Panel275.Location = New System.Drawing.Point(70, 182)
        Panel275.Name = "Panel275"
        Panel275.Size = New System.Drawing.Size(15, 15)
        Panel275.TabIndex = 277
        '
        'Panel276
        '
        Panel276.BackColor = System.Drawing.Color.White
        Panel276.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel276.Cursor = System.Windows.Forms.Cursors.Hand
        Panel276.Location = New System.Drawing.Point(56, 182)
        Panel276.Name = "Panel276"
        Panel276.Size = New System.Drawing.Size(15, 15)
        Panel276.TabIndex = 276
        '
        'Panel277
        '
        Panel277.BackColor = System.Drawing.Color.White
        Panel277.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel277.Cursor = System.Windows.Forms.Cursors.Hand
        Panel277.Location = New System.Drawing.Point(42, 182)
        Panel277.Name = "Panel277"
        Panel277.Size = New System.Drawing.Size(15, 15)
        Panel277.TabIndex = 275
        '
        'Panel278
        '
        Panel278.BackColor = System.Drawing.Color.White
        Panel278.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel278.Cursor = System.Windows.Forms.Cursors.Hand
        Panel278.Location = New System.Drawing.Point(28, 182)
        Panel278.Name = "Panel278"
        Panel278.Size = New System.Drawing.Size(15, 15)
        Panel278.TabIndex = 274
        '
        'Panel279
        '
        Panel279.BackColor = System.Drawing.Color.White
        Panel279.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel279.Cursor = System.Windows.Forms.Cursors.Hand
        Panel279.Location = New System.Drawing.Point(14, 182)
        Panel279.Name = "Panel279"
        Panel279.Size = New System.Drawing.Size(15, 15)
        Panel279.TabIndex = 273
        '
        'Panel280
        '
        Panel280.BackColor = System.Drawing.Color.White
        Panel280.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel280.Cursor = System.Windows.Forms.Cursors.Hand
        Panel280.Location = New System.Drawing.Point(0, 182)
        Panel280.Name = "Panel280"
        Panel280.Size = New System.Drawing.Size(15, 15)
        Panel280.TabIndex = 272
        '
        'Panel241
        '
        Panel241.BackColor = System.Drawing.Color.White
        Panel241.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel241.Cursor = System.Windows.Forms.Cursors.Hand

    End Sub

End Class
