Partial Class Form13
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart6()
        '
        'Panel1381
        '
        Me.Panel1381.Size = New System.Drawing.Size(15, 15)
        Me.Panel1381.TabIndex = 1625
        '
        'Panel1382
        '
        Me.Panel1382.BackColor = System.Drawing.Color.White
        Me.Panel1382.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1382.Location = New System.Drawing.Point(252, 476)
        Me.Panel1382.Name = "Panel1382"
        Me.Panel1382.Size = New System.Drawing.Size(15, 15)
        Me.Panel1382.TabIndex = 1624
        '
        'Panel1383
        '
        Me.Panel1383.BackColor = System.Drawing.Color.White
        Me.Panel1383.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1383.Location = New System.Drawing.Point(238, 476)
        Me.Panel1383.Name = "Panel1383"
        Me.Panel1383.Size = New System.Drawing.Size(15, 15)
        Me.Panel1383.TabIndex = 1623
        '
        'Panel1384
        '
        Me.Panel1384.BackColor = System.Drawing.Color.White
        Me.Panel1384.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1384.Location = New System.Drawing.Point(224, 476)
        Me.Panel1384.Name = "Panel1384"
        Me.Panel1384.Size = New System.Drawing.Size(15, 15)
        Me.Panel1384.TabIndex = 1622
        '
        'Panel1385
        '
        Me.Panel1385.BackColor = System.Drawing.Color.White
        Me.Panel1385.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1385.Location = New System.Drawing.Point(210, 476)
        Me.Panel1385.Name = "Panel1385"
        Me.Panel1385.Size = New System.Drawing.Size(15, 15)
        Me.Panel1385.TabIndex = 1621
        '
        'Panel1386
        '
        Me.Panel1386.BackColor = System.Drawing.Color.White
        Me.Panel1386.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1386.Location = New System.Drawing.Point(196, 476)
        Me.Panel1386.Name = "Panel1386"
        Me.Panel1386.Size = New System.Drawing.Size(15, 15)
        Me.Panel1386.TabIndex = 1620
        '
        'Panel1387
        '
        Me.Panel1387.BackColor = System.Drawing.Color.White
        Me.Panel1387.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1387.Location = New System.Drawing.Point(182, 476)
        Me.Panel1387.Name = "Panel1387"
        Me.Panel1387.Size = New System.Drawing.Size(15, 15)
        Me.Panel1387.TabIndex = 1619
        '
        'Panel1388
        '
        Me.Panel1388.BackColor = System.Drawing.Color.White
        Me.Panel1388.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1388.Location = New System.Drawing.Point(168, 476)
        Me.Panel1388.Name = "Panel1388"
        Me.Panel1388.Size = New System.Drawing.Size(15, 15)
        Me.Panel1388.TabIndex = 1618
        '
        'Panel1389
        '
        Me.Panel1389.BackColor = System.Drawing.Color.White
        Me.Panel1389.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1389.Location = New System.Drawing.Point(154, 476)
        Me.Panel1389.Name = "Panel1389"
        Me.Panel1389.Size = New System.Drawing.Size(15, 15)
        Me.Panel1389.TabIndex = 1617
        '
        'Panel1390
        '
        Me.Panel1390.BackColor = System.Drawing.Color.White
        Me.Panel1390.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1390.Location = New System.Drawing.Point(140, 476)
        Me.Panel1390.Name = "Panel1390"
        Me.Panel1390.Size = New System.Drawing.Size(15, 15)
        Me.Panel1390.TabIndex = 1616
        '
        'Panel1391
        '
        Me.Panel1391.BackColor = System.Drawing.Color.White
        Me.Panel1391.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1391.Location = New System.Drawing.Point(126, 476)
        Me.Panel1391.Name = "Panel1391"
        Me.Panel1391.Size = New System.Drawing.Size(15, 15)
        Me.Panel1391.TabIndex = 1615
        '
        'Panel1392
        '
        Me.Panel1392.BackColor = System.Drawing.Color.White
        Me.Panel1392.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1392.Location = New System.Drawing.Point(112, 476)
        Me.Panel1392.Name = "Panel1392"
        Me.Panel1392.Size = New System.Drawing.Size(15, 15)
        Me.Panel1392.TabIndex = 1614
        '
        'Panel1393
        '
        Me.Panel1393.BackColor = System.Drawing.Color.White
        Me.Panel1393.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1393.Location = New System.Drawing.Point(98, 476)
        Me.Panel1393.Name = "Panel1393"
        Me.Panel1393.Size = New System.Drawing.Size(15, 15)
        Me.Panel1393.TabIndex = 1613
        '
        'Panel1394
        '
        Me.Panel1394.BackColor = System.Drawing.Color.White
        Me.Panel1394.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1394.Location = New System.Drawing.Point(84, 476)
        Me.Panel1394.Name = "Panel1394"
        Me.Panel1394.Size = New System.Drawing.Size(15, 15)
        Me.Panel1394.TabIndex = 1612
        '
        'Panel1395
        '
        Me.Panel1395.BackColor = System.Drawing.Color.White
        Me.Panel1395.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1395.Location = New System.Drawing.Point(70, 476)
        Me.Panel1395.Name = "Panel1395"
        Me.Panel1395.Size = New System.Drawing.Size(15, 15)
        Me.Panel1395.TabIndex = 1611
        '
        'Panel1396
        '
        Me.Panel1396.BackColor = System.Drawing.Color.White
        Me.Panel1396.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1396.Location = New System.Drawing.Point(56, 476)
        Me.Panel1396.Name = "Panel1396"
        Me.Panel1396.Size = New System.Drawing.Size(15, 15)
        Me.Panel1396.TabIndex = 1610
        '
        'Panel1397
        '
        Me.Panel1397.BackColor = System.Drawing.Color.White
        Me.Panel1397.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1397.Location = New System.Drawing.Point(42, 476)
        Me.Panel1397.Name = "Panel1397"
        Me.Panel1397.Size = New System.Drawing.Size(15, 15)
        Me.Panel1397.TabIndex = 1609
        '
        'Panel1398
        '
        Me.Panel1398.BackColor = System.Drawing.Color.White
        Me.Panel1398.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1398.Location = New System.Drawing.Point(28, 476)
        Me.Panel1398.Name = "Panel1398"
        Me.Panel1398.Size = New System.Drawing.Size(15, 15)
        Me.Panel1398.TabIndex = 1608
        '
        'Panel1399
        '
        Me.Panel1399.BackColor = System.Drawing.Color.White
        Me.Panel1399.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1399.Location = New System.Drawing.Point(14, 476)
        Me.Panel1399.Name = "Panel1399"
        Me.Panel1399.Size = New System.Drawing.Size(15, 15)
        Me.Panel1399.TabIndex = 1607
        '
        'Panel1400
        '
        Me.Panel1400.BackColor = System.Drawing.Color.White
        Me.Panel1400.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1400.Location = New System.Drawing.Point(0, 476)
        Me.Panel1400.Name = "Panel1400"
        Me.Panel1400.Size = New System.Drawing.Size(15, 15)
        Me.Panel1400.TabIndex = 1606
        '
        'Panel1321
        '
        Me.Panel1321.BackColor = System.Drawing.Color.White
        Me.Panel1321.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1321.Location = New System.Drawing.Point(546, 462)
        Me.Panel1321.Name = "Panel1321"
        Me.Panel1321.Size = New System.Drawing.Size(15, 15)
        Me.Panel1321.TabIndex = 1605
        '
        'Panel1322
        '
        Me.Panel1322.BackColor = System.Drawing.Color.White
        Me.Panel1322.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1322.Location = New System.Drawing.Point(532, 462)
        Me.Panel1322.Name = "Panel1322"
        Me.Panel1322.Size = New System.Drawing.Size(15, 15)
        Me.Panel1322.TabIndex = 1604
        '
        'Panel1323
        '
        Me.Panel1323.BackColor = System.Drawing.Color.White
        Me.Panel1323.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1323.Location = New System.Drawing.Point(518, 462)
        Me.Panel1323.Name = "Panel1323"
        Me.Panel1323.Size = New System.Drawing.Size(15, 15)
        Me.Panel1323.TabIndex = 1603
        '
        'Panel1324
        '
        Me.Panel1324.BackColor = System.Drawing.Color.White
        Me.Panel1324.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1324.Location = New System.Drawing.Point(504, 462)
        Me.Panel1324.Name = "Panel1324"
        Me.Panel1324.Size = New System.Drawing.Size(15, 15)
        Me.Panel1324.TabIndex = 1602
        '
        'Panel1325
        '
        Me.Panel1325.BackColor = System.Drawing.Color.White
        Me.Panel1325.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1325.Location = New System.Drawing.Point(490, 462)
        Me.Panel1325.Name = "Panel1325"
        Me.Panel1325.Size = New System.Drawing.Size(15, 15)
        Me.Panel1325.TabIndex = 1601
        '
        'Panel1326
        '
        Me.Panel1326.BackColor = System.Drawing.Color.White
        Me.Panel1326.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1326.Location = New System.Drawing.Point(476, 462)
        Me.Panel1326.Name = "Panel1326"
        Me.Panel1326.Size = New System.Drawing.Size(15, 15)
        Me.Panel1326.TabIndex = 1600
        '
        'Panel1327
        '
        Me.Panel1327.BackColor = System.Drawing.Color.White
        Me.Panel1327.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1327.Location = New System.Drawing.Point(462, 462)
        Me.Panel1327.Name = "Panel1327"
        Me.Panel1327.Size = New System.Drawing.Size(15, 15)
        Me.Panel1327.TabIndex = 1599
        '
        'Panel1328
        '
        Me.Panel1328.BackColor = System.Drawing.Color.White
        Me.Panel1328.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1328.Location = New System.Drawing.Point(448, 462)
        Me.Panel1328.Name = "Panel1328"
        Me.Panel1328.Size = New System.Drawing.Size(15, 15)
        Me.Panel1328.TabIndex = 1598
        '
        'Panel1329
        '
        Me.Panel1329.BackColor = System.Drawing.Color.White
        Me.Panel1329.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1329.Location = New System.Drawing.Point(434, 462)
        Me.Panel1329.Name = "Panel1329"
        Me.Panel1329.Size = New System.Drawing.Size(15, 15)
        Me.Panel1329.TabIndex = 1597
        '
        'Panel1330
        '
        Me.Panel1330.BackColor = System.Drawing.Color.White
        Me.Panel1330.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1330.Location = New System.Drawing.Point(420, 462)
        Me.Panel1330.Name = "Panel1330"
        Me.Panel1330.Size = New System.Drawing.Size(15, 15)
        Me.Panel1330.TabIndex = 1596
        '
        'Panel1331
        '
        Me.Panel1331.BackColor = System.Drawing.Color.White
        Me.Panel1331.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1331.Location = New System.Drawing.Point(406, 462)
        Me.Panel1331.Name = "Panel1331"
        Me.Panel1331.Size = New System.Drawing.Size(15, 15)
        Me.Panel1331.TabIndex = 1595
        '
        'Panel1332
        '
        Me.Panel1332.BackColor = System.Drawing.Color.White
        Me.Panel1332.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1332.Location = New System.Drawing.Point(392, 462)
        Me.Panel1332.Name = "Panel1332"
        Me.Panel1332.Size = New System.Drawing.Size(15, 15)
        Me.Panel1332.TabIndex = 1594
        '
        'Panel1333
        '
        Me.Panel1333.BackColor = System.Drawing.Color.White
        Me.Panel1333.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1333.Location = New System.Drawing.Point(378, 462)
        Me.Panel1333.Name = "Panel1333"
        Me.Panel1333.Size = New System.Drawing.Size(15, 15)
        Me.Panel1333.TabIndex = 1593
        '
        'Panel1334
        '
        Me.Panel1334.BackColor = System.Drawing.Color.White
        Me.Panel1334.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1334.Location = New System.Drawing.Point(364, 462)
        Me.Panel1334.Name = "Panel1334"
        Me.Panel1334.Size = New System.Drawing.Size(15, 15)
        Me.Panel1334.TabIndex = 1592
        '
        'Panel1335
        '
        Me.Panel1335.BackColor = System.Drawing.Color.White
        Me.Panel1335.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1335.Location = New System.Drawing.Point(350, 462)
        Me.Panel1335.Name = "Panel1335"
        Me.Panel1335.Size = New System.Drawing.Size(15, 15)
        Me.Panel1335.TabIndex = 1591
        '
        'Panel1336
        '
        Me.Panel1336.BackColor = System.Drawing.Color.White
        Me.Panel1336.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1336.Location = New System.Drawing.Point(336, 462)
        Me.Panel1336.Name = "Panel1336"
        Me.Panel1336.Size = New System.Drawing.Size(15, 15)
        Me.Panel1336.TabIndex = 1590
        '
        'Panel1337
        '
        Me.Panel1337.BackColor = System.Drawing.Color.White
        Me.Panel1337.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1337.Location = New System.Drawing.Point(322, 462)
        Me.Panel1337.Name = "Panel1337"
        Me.Panel1337.Size = New System.Drawing.Size(15, 15)
        Me.Panel1337.TabIndex = 1589
        '
        'Panel1338
        '
        Me.Panel1338.BackColor = System.Drawing.Color.White
        Me.Panel1338.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1338.Location = New System.Drawing.Point(308, 462)
        Me.Panel1338.Name = "Panel1338"
        Me.Panel1338.Size = New System.Drawing.Size(15, 15)
        Me.Panel1338.TabIndex = 1588
        '
        'Panel1339
        '
        Me.Panel1339.BackColor = System.Drawing.Color.White
        Me.Panel1339.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1339.Location = New System.Drawing.Point(294, 462)
        Me.Panel1339.Name = "Panel1339"
        Me.Panel1339.Size = New System.Drawing.Size(15, 15)
        Me.Panel1339.TabIndex = 1587
        '
        'Panel1340
        '
        Me.Panel1340.BackColor = System.Drawing.Color.White
        Me.Panel1340.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1340.Location = New System.Drawing.Point(280, 462)
        Me.Panel1340.Name = "Panel1340"
        Me.Panel1340.Size = New System.Drawing.Size(15, 15)
        Me.Panel1340.TabIndex = 1586
        '
        'Panel1341
        '
        Me.Panel1341.BackColor = System.Drawing.Color.White
        Me.Panel1341.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1341.Location = New System.Drawing.Point(266, 462)
        Me.Panel1341.Name = "Panel1341"
        Me.Panel1341.Size = New System.Drawing.Size(15, 15)
        Me.Panel1341.TabIndex = 1585
        '
        'Panel1342
        '
        Me.Panel1342.BackColor = System.Drawing.Color.White
        Me.Panel1342.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1342.Location = New System.Drawing.Point(252, 462)
        Me.Panel1342.Name = "Panel1342"
        Me.Panel1342.Size = New System.Drawing.Size(15, 15)
        Me.Panel1342.TabIndex = 1584
        '
        'Panel1343
        '
        Me.Panel1343.BackColor = System.Drawing.Color.White
        Me.Panel1343.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1343.Location = New System.Drawing.Point(238, 462)
        Me.Panel1343.Name = "Panel1343"
        Me.Panel1343.Size = New System.Drawing.Size(15, 15)
        Me.Panel1343.TabIndex = 1583
        '
        'Panel1344
        '
        Me.Panel1344.BackColor = System.Drawing.Color.White
        Me.Panel1344.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1344.Location = New System.Drawing.Point(224, 462)
        Me.Panel1344.Name = "Panel1344"
        Me.Panel1344.Size = New System.Drawing.Size(15, 15)
        Me.Panel1344.TabIndex = 1582
        '
        'Panel1345
        '
        Me.Panel1345.BackColor = System.Drawing.Color.White
        Me.Panel1345.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1345.Location = New System.Drawing.Point(210, 462)
        Me.Panel1345.Name = "Panel1345"
        Me.Panel1345.Size = New System.Drawing.Size(15, 15)
        Me.Panel1345.TabIndex = 1581
        '
        'Panel1346
        '
        Me.Panel1346.BackColor = System.Drawing.Color.White
        Me.Panel1346.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1346.Location = New System.Drawing.Point(196, 462)
        Me.Panel1346.Name = "Panel1346"
        Me.Panel1346.Size = New System.Drawing.Size(15, 15)
        Me.Panel1346.TabIndex = 1580
        '
        'Panel1347
        '
        Me.Panel1347.BackColor = System.Drawing.Color.White
        Me.Panel1347.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1347.Location = New System.Drawing.Point(182, 462)
        Me.Panel1347.Name = "Panel1347"
        Me.Panel1347.Size = New System.Drawing.Size(15, 15)
        Me.Panel1347.TabIndex = 1579
        '
        'Panel1348
        '
        Me.Panel1348.BackColor = System.Drawing.Color.White
        Me.Panel1348.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1348.Location = New System.Drawing.Point(168, 462)
        Me.Panel1348.Name = "Panel1348"
        Me.Panel1348.Size = New System.Drawing.Size(15, 15)
        Me.Panel1348.TabIndex = 1578
        '
        'Panel1349
        '
        Me.Panel1349.BackColor = System.Drawing.Color.White
        Me.Panel1349.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1349.Location = New System.Drawing.Point(154, 462)
        Me.Panel1349.Name = "Panel1349"
        Me.Panel1349.Size = New System.Drawing.Size(15, 15)
        Me.Panel1349.TabIndex = 1577
        '
        'Panel1350
        '
        Me.Panel1350.BackColor = System.Drawing.Color.White
        Me.Panel1350.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1350.Location = New System.Drawing.Point(140, 462)
        Me.Panel1350.Name = "Panel1350"
        Me.Panel1350.Size = New System.Drawing.Size(15, 15)
        Me.Panel1350.TabIndex = 1576
        '
        'Panel1351
        '
        Me.Panel1351.BackColor = System.Drawing.Color.White
        Me.Panel1351.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1351.Location = New System.Drawing.Point(126, 462)
        Me.Panel1351.Name = "Panel1351"
        Me.Panel1351.Size = New System.Drawing.Size(15, 15)
        Me.Panel1351.TabIndex = 1575
        '
        'Panel1352
        '
        Me.Panel1352.BackColor = System.Drawing.Color.White
        Me.Panel1352.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1352.Location = New System.Drawing.Point(112, 462)
        Me.Panel1352.Name = "Panel1352"
        Me.Panel1352.Size = New System.Drawing.Size(15, 15)
        Me.Panel1352.TabIndex = 1574
        '
        'Panel1353
        '
        Me.Panel1353.BackColor = System.Drawing.Color.White
        Me.Panel1353.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1353.Location = New System.Drawing.Point(98, 462)
        Me.Panel1353.Name = "Panel1353"
        Me.Panel1353.Size = New System.Drawing.Size(15, 15)
        Me.Panel1353.TabIndex = 1573
        '
        'Panel1354
        '
        Me.Panel1354.BackColor = System.Drawing.Color.White
        Me.Panel1354.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1354.Location = New System.Drawing.Point(84, 462)
        Me.Panel1354.Name = "Panel1354"
        Me.Panel1354.Size = New System.Drawing.Size(15, 15)
        Me.Panel1354.TabIndex = 1572
        '
        'Panel1355
        '
        Me.Panel1355.BackColor = System.Drawing.Color.White
        Me.Panel1355.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1355.Location = New System.Drawing.Point(70, 462)
        Me.Panel1355.Name = "Panel1355"
        Me.Panel1355.Size = New System.Drawing.Size(15, 15)
        Me.Panel1355.TabIndex = 1571
        '
        'Panel1356
        '
        Me.Panel1356.BackColor = System.Drawing.Color.White
        Me.Panel1356.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1356.Location = New System.Drawing.Point(56, 462)
        Me.Panel1356.Name = "Panel1356"
        Me.Panel1356.Size = New System.Drawing.Size(15, 15)
        Me.Panel1356.TabIndex = 1570
        '
        'Panel1357
        '
        Me.Panel1357.BackColor = System.Drawing.Color.White
        Me.Panel1357.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1357.Location = New System.Drawing.Point(42, 462)
        Me.Panel1357.Name = "Panel1357"
        Me.Panel1357.Size = New System.Drawing.Size(15, 15)
        Me.Panel1357.TabIndex = 1569
        '
        'Panel1358
        '
        Me.Panel1358.BackColor = System.Drawing.Color.White
        Me.Panel1358.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1358.Location = New System.Drawing.Point(28, 462)
        Me.Panel1358.Name = "Panel1358"
        Me.Panel1358.Size = New System.Drawing.Size(15, 15)
        Me.Panel1358.TabIndex = 1568
        '
        'Panel1359
        '
        Me.Panel1359.BackColor = System.Drawing.Color.White
        Me.Panel1359.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1359.Location = New System.Drawing.Point(14, 462)
        Me.Panel1359.Name = "Panel1359"
        Me.Panel1359.Size = New System.Drawing.Size(15, 15)
        Me.Panel1359.TabIndex = 1567
        '
        'Panel1360
        '
        Me.Panel1360.BackColor = System.Drawing.Color.White
        Me.Panel1360.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1360.Location = New System.Drawing.Point(0, 462)
        Me.Panel1360.Name = "Panel1360"
        Me.Panel1360.Size = New System.Drawing.Size(15, 15)
        Me.Panel1360.TabIndex = 1566
        '
        'Panel1301
        '
        Me.Panel1301.BackColor = System.Drawing.Color.White
        Me.Panel1301.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1301.Location = New System.Drawing.Point(546, 448)
        Me.Panel1301.Name = "Panel1301"
        Me.Panel1301.Size = New System.Drawing.Size(15, 15)
        Me.Panel1301.TabIndex = 1565
        '
        'Panel1302
        '
        Me.Panel1302.BackColor = System.Drawing.Color.White
        Me.Panel1302.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1302.Location = New System.Drawing.Point(532, 448)
        Me.Panel1302.Name = "Panel1302"
        Me.Panel1302.Size = New System.Drawing.Size(15, 15)
        Me.Panel1302.TabIndex = 1564
        '
        'Panel1303
        '
        Me.Panel1303.BackColor = System.Drawing.Color.White
        Me.Panel1303.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1303.Location = New System.Drawing.Point(518, 448)
        Me.Panel1303.Name = "Panel1303"
        Me.Panel1303.Size = New System.Drawing.Size(15, 15)
        Me.Panel1303.TabIndex = 1563
        '
        'Panel1304
        '
        Me.Panel1304.BackColor = System.Drawing.Color.White
        Me.Panel1304.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1304.Location = New System.Drawing.Point(504, 448)
        Me.Panel1304.Name = "Panel1304"
        Me.Panel1304.Size = New System.Drawing.Size(15, 15)
        Me.Panel1304.TabIndex = 1562
        '
        'Panel1305
        '
        Me.Panel1305.BackColor = System.Drawing.Color.White
        Me.Panel1305.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1305.Location = New System.Drawing.Point(490, 448)
        Me.Panel1305.Name = "Panel1305"
        Me.Panel1305.Size = New System.Drawing.Size(15, 15)
        Me.Panel1305.TabIndex = 1561
        '
        'Panel1306
        '
        Me.Panel1306.BackColor = System.Drawing.Color.White
        Me.Panel1306.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1306.Location = New System.Drawing.Point(476, 448)
        Me.Panel1306.Name = "Panel1306"
        Me.Panel1306.Size = New System.Drawing.Size(15, 15)
        Me.Panel1306.TabIndex = 1560
        '
        'Panel1307
        '
        Me.Panel1307.BackColor = System.Drawing.Color.White
        Me.Panel1307.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1307.Location = New System.Drawing.Point(462, 448)
        Me.Panel1307.Name = "Panel1307"
        Me.Panel1307.Size = New System.Drawing.Size(15, 15)
        Me.Panel1307.TabIndex = 1559
        '
        'Panel1308
        '
        Me.Panel1308.BackColor = System.Drawing.Color.White
        Me.Panel1308.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1308.Location = New System.Drawing.Point(448, 448)
        Me.Panel1308.Name = "Panel1308"
        Me.Panel1308.Size = New System.Drawing.Size(15, 15)
        Me.Panel1308.TabIndex = 1558
        '
        'Panel1309
        '
        Me.Panel1309.BackColor = System.Drawing.Color.White
        Me.Panel1309.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1309.Location = New System.Drawing.Point(434, 448)
        Me.Panel1309.Name = "Panel1309"
        Me.Panel1309.Size = New System.Drawing.Size(15, 15)
        Me.Panel1309.TabIndex = 1557
        '
        'Panel1310
        '
        Me.Panel1310.BackColor = System.Drawing.Color.White
        Me.Panel1310.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1310.Location = New System.Drawing.Point(420, 448)
        Me.Panel1310.Name = "Panel1310"
        Me.Panel1310.Size = New System.Drawing.Size(15, 15)
        Me.Panel1310.TabIndex = 1556
        '
        'Panel1311
        '
        Me.Panel1311.BackColor = System.Drawing.Color.White
        Me.Panel1311.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1311.Location = New System.Drawing.Point(406, 448)
        Me.Panel1311.Name = "Panel1311"
        Me.Panel1311.Size = New System.Drawing.Size(15, 15)
        Me.Panel1311.TabIndex = 1555
        '
        'Panel1312
        '
        Me.Panel1312.BackColor = System.Drawing.Color.White
        Me.Panel1312.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1312.Location = New System.Drawing.Point(392, 448)
        Me.Panel1312.Name = "Panel1312"
        Me.Panel1312.Size = New System.Drawing.Size(15, 15)
        Me.Panel1312.TabIndex = 1554
        '
        'Panel1313
        '
        Me.Panel1313.BackColor = System.Drawing.Color.White
        Me.Panel1313.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1313.Location = New System.Drawing.Point(378, 448)
        Me.Panel1313.Name = "Panel1313"
        Me.Panel1313.Size = New System.Drawing.Size(15, 15)
        Me.Panel1313.TabIndex = 1553
        '
        'Panel1314
        '
        Me.Panel1314.BackColor = System.Drawing.Color.White
        Me.Panel1314.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1314.Location = New System.Drawing.Point(364, 448)
        Me.Panel1314.Name = "Panel1314"
        Me.Panel1314.Size = New System.Drawing.Size(15, 15)
        Me.Panel1314.TabIndex = 1552
        '
        'Panel1315
        '
        Me.Panel1315.BackColor = System.Drawing.Color.White
        Me.Panel1315.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1315.Location = New System.Drawing.Point(350, 448)
        Me.Panel1315.Name = "Panel1315"
        Me.Panel1315.Size = New System.Drawing.Size(15, 15)
        Me.Panel1315.TabIndex = 1551
        '
        'Panel1316
        '
        Me.Panel1316.BackColor = System.Drawing.Color.White
        Me.Panel1316.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1316.Location = New System.Drawing.Point(336, 448)
        Me.Panel1316.Name = "Panel1316"
        Me.Panel1316.Size = New System.Drawing.Size(15, 15)
        Me.Panel1316.TabIndex = 1550
        '
        'Panel1317
        '
        Me.Panel1317.BackColor = System.Drawing.Color.White
        Me.Panel1317.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1317.Location = New System.Drawing.Point(322, 448)
        Me.Panel1317.Name = "Panel1317"
        Me.Panel1317.Size = New System.Drawing.Size(15, 15)
        Me.Panel1317.TabIndex = 1549
        '
        'Panel1318
        '
        Me.Panel1318.BackColor = System.Drawing.Color.White
        Me.Panel1318.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1318.Location = New System.Drawing.Point(308, 448)
        Me.Panel1318.Name = "Panel1318"
        Me.Panel1318.Size = New System.Drawing.Size(15, 15)
        Me.Panel1318.TabIndex = 1548
        '
        'Panel1319
        '
        Me.Panel1319.BackColor = System.Drawing.Color.White
        Me.Panel1319.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1319.Location = New System.Drawing.Point(294, 448)
        Me.Panel1319.Name = "Panel1319"
        Me.Panel1319.Size = New System.Drawing.Size(15, 15)
        Me.Panel1319.TabIndex = 1547
        '
        'Panel1320
        '
        Me.Panel1320.BackColor = System.Drawing.Color.White
        Me.Panel1320.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1320.Location = New System.Drawing.Point(280, 448)
        Me.Panel1320.Name = "Panel1320"
        Me.Panel1320.Size = New System.Drawing.Size(15, 15)
        Me.Panel1320.TabIndex = 1546
        '
        'Panel1601
        '
        Me.Panel1601.BackColor = System.Drawing.Color.White
        Me.Panel1601.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1601.Location = New System.Drawing.Point(266, 448)
        Me.Panel1601.Name = "Panel1601"
        Me.Panel1601.Size = New System.Drawing.Size(15, 15)
        Me.Panel1601.TabIndex = 1545
        '
        'Panel1602
        '
        Me.Panel1602.BackColor = System.Drawing.Color.White
        Me.Panel1602.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1602.Location = New System.Drawing.Point(252, 448)
        Me.Panel1602.Name = "Panel1602"
        Me.Panel1602.Size = New System.Drawing.Size(15, 15)
        Me.Panel1602.TabIndex = 1544
        '
        'Panel1603
        '
        Me.Panel1603.BackColor = System.Drawing.Color.White
        Me.Panel1603.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1603.Location = New System.Drawing.Point(238, 448)
        Me.Panel1603.Name = "Panel1603"
        Me.Panel1603.Size = New System.Drawing.Size(15, 15)
        Me.Panel1603.TabIndex = 1543
        '
        'Panel1604
        '
        Me.Panel1604.BackColor = System.Drawing.Color.White
        Me.Panel1604.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1604.Location = New System.Drawing.Point(224, 448)
        Me.Panel1604.Name = "Panel1604"
        Me.Panel1604.Size = New System.Drawing.Size(15, 15)
        Me.Panel1604.TabIndex = 1542
        '
        'Panel1605
        '
        Me.Panel1605.BackColor = System.Drawing.Color.White
        Me.Panel1605.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1605.Location = New System.Drawing.Point(210, 448)
        Me.Panel1605.Name = "Panel1605"
        Me.Panel1605.Size = New System.Drawing.Size(15, 15)
        Me.Panel1605.TabIndex = 1541
        '
        'Panel1606
        '
        Me.Panel1606.BackColor = System.Drawing.Color.White
        Me.Panel1606.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1606.Location = New System.Drawing.Point(196, 448)
        Me.Panel1606.Name = "Panel1606"
        Me.Panel1606.Size = New System.Drawing.Size(15, 15)
        Me.Panel1606.TabIndex = 1540
        '
        'Panel1607
        '
        Me.Panel1607.BackColor = System.Drawing.Color.White
        Me.Panel1607.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1607.Location = New System.Drawing.Point(182, 448)
        Me.Panel1607.Name = "Panel1607"
        Me.Panel1607.Size = New System.Drawing.Size(15, 15)
        Me.Panel1607.TabIndex = 1539
        '
        'Panel1608
        '
        Me.Panel1608.BackColor = System.Drawing.Color.White
        Me.Panel1608.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1608.Location = New System.Drawing.Point(168, 448)
        Me.Panel1608.Name = "Panel1608"
        Me.Panel1608.Size = New System.Drawing.Size(15, 15)
        Me.Panel1608.TabIndex = 1538
        '
        'Panel1609
        '
        Me.Panel1609.BackColor = System.Drawing.Color.White
        Me.Panel1609.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1609.Location = New System.Drawing.Point(154, 448)
        Me.Panel1609.Name = "Panel1609"
        Me.Panel1609.Size = New System.Drawing.Size(15, 15)
        Me.Panel1609.TabIndex = 1537
        '
        'Panel1610
        '
        Me.Panel1610.BackColor = System.Drawing.Color.White
        Me.Panel1610.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1610.Location = New System.Drawing.Point(140, 448)
        Me.Panel1610.Name = "Panel1610"
        Me.Panel1610.Size = New System.Drawing.Size(15, 15)
        Me.Panel1610.TabIndex = 1536
        '
        'Panel1611
        '
        Me.Panel1611.BackColor = System.Drawing.Color.White
        Me.Panel1611.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1611.Location = New System.Drawing.Point(126, 448)
        Me.Panel1611.Name = "Panel1611"
        Me.Panel1611.Size = New System.Drawing.Size(15, 15)
        Me.Panel1611.TabIndex = 1535
        '
        'Panel1612
        '
        Me.Panel1612.BackColor = System.Drawing.Color.White
        Me.Panel1612.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1612.Location = New System.Drawing.Point(112, 448)
        Me.Panel1612.Name = "Panel1612"
        Me.Panel1612.Size = New System.Drawing.Size(15, 15)
        Me.Panel1612.TabIndex = 1534
        '
        'Panel1613
        '
        Me.Panel1613.BackColor = System.Drawing.Color.White
        Me.Panel1613.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1613.Location = New System.Drawing.Point(98, 448)
        Me.Panel1613.Name = "Panel1613"
        Me.Panel1613.Size = New System.Drawing.Size(15, 15)
        Me.Panel1613.TabIndex = 1533
        '
        'Panel1614
        '
        Me.Panel1614.BackColor = System.Drawing.Color.White
        Me.Panel1614.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1614.Location = New System.Drawing.Point(84, 448)
        Me.Panel1614.Name = "Panel1614"
        Me.Panel1614.Size = New System.Drawing.Size(15, 15)
        Me.Panel1614.TabIndex = 1532
        '
        'Panel1615
        '
        Me.Panel1615.BackColor = System.Drawing.Color.White
        Me.Panel1615.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1615.Location = New System.Drawing.Point(70, 448)
        Me.Panel1615.Name = "Panel1615"
        Me.Panel1615.Size = New System.Drawing.Size(15, 15)
        Me.Panel1615.TabIndex = 1531
        '
        'Panel1616
        '
        Me.Panel1616.BackColor = System.Drawing.Color.White
        Me.Panel1616.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1616.Location = New System.Drawing.Point(56, 448)
        Me.Panel1616.Name = "Panel1616"
        Me.Panel1616.Size = New System.Drawing.Size(15, 15)
        Me.Panel1616.TabIndex = 1530
        '
        'Panel1617
        '
        Me.Panel1617.BackColor = System.Drawing.Color.White
        Me.Panel1617.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1617.Location = New System.Drawing.Point(42, 448)
        Me.Panel1617.Name = "Panel1617"
        Me.Panel1617.Size = New System.Drawing.Size(15, 15)
        Me.Panel1617.TabIndex = 1529
        '
        'Panel1618
        '
        Me.Panel1618.BackColor = System.Drawing.Color.White
        Me.Panel1618.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1618.Location = New System.Drawing.Point(28, 448)
        Me.Panel1618.Name = "Panel1618"
        Me.Panel1618.Size = New System.Drawing.Size(15, 15)
        Me.Panel1618.TabIndex = 1528
        '
        'Panel1619
        '
        Me.Panel1619.BackColor = System.Drawing.Color.White
        Me.Panel1619.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1619.Location = New System.Drawing.Point(14, 448)
        Me.Panel1619.Name = "Panel1619"
        Me.Panel1619.Size = New System.Drawing.Size(15, 15)
        Me.Panel1619.TabIndex = 1527
        '
        'Panel1620
        '
        Me.Panel1620.BackColor = System.Drawing.Color.White
        Me.Panel1620.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1620.Location = New System.Drawing.Point(0, 448)
        Me.Panel1620.Name = "Panel1620"
        Me.Panel1620.Size = New System.Drawing.Size(15, 15)
        Me.Panel1620.TabIndex = 1526
        '
        'Panel1621
        '
        Me.Panel1621.BackColor = System.Drawing.Color.White
        Me.Panel1621.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1621.Location = New System.Drawing.Point(546, 434)
        Me.Panel1621.Name = "Panel1621"
        Me.Panel1621.Size = New System.Drawing.Size(15, 15)
        Me.Panel1621.TabIndex = 1525
        '
        'Panel1622
        '
        Me.Panel1622.BackColor = System.Drawing.Color.White
        Me.Panel1622.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1622.Location = New System.Drawing.Point(532, 434)
        Me.Panel1622.Name = "Panel1622"
        Me.Panel1622.Size = New System.Drawing.Size(15, 15)
        Me.Panel1622.TabIndex = 1524
        '
        'Panel1623
        '
        Me.Panel1623.BackColor = System.Drawing.Color.White
        Me.Panel1623.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1623.Location = New System.Drawing.Point(518, 434)
        Me.Panel1623.Name = "Panel1623"
        Me.Panel1623.Size = New System.Drawing.Size(15, 15)
        Me.Panel1623.TabIndex = 1523
        '
        'Panel1624
        '
        Me.Panel1624.BackColor = System.Drawing.Color.White
        Me.Panel1624.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1624.Location = New System.Drawing.Point(504, 434)
        Me.Panel1624.Name = "Panel1624"
        Me.Panel1624.Size = New System.Drawing.Size(15, 15)
        Me.Panel1624.TabIndex = 1522
        '
        'Panel1625
        '
        Me.Panel1625.BackColor = System.Drawing.Color.White
        Me.Panel1625.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1625.Location = New System.Drawing.Point(490, 434)
        Me.Panel1625.Name = "Panel1625"
        Me.Panel1625.Size = New System.Drawing.Size(15, 15)
        Me.Panel1625.TabIndex = 1521
        '
        'Panel1626
        '
        Me.Panel1626.BackColor = System.Drawing.Color.White
        Me.Panel1626.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1626.Location = New System.Drawing.Point(476, 434)
        Me.Panel1626.Name = "Panel1626"
        Me.Panel1626.Size = New System.Drawing.Size(15, 15)
        Me.Panel1626.TabIndex = 1520
        '
        'Panel1627
        '
        Me.Panel1627.BackColor = System.Drawing.Color.White
        Me.Panel1627.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1627.Location = New System.Drawing.Point(462, 434)
        Me.Panel1627.Name = "Panel1627"
        Me.Panel1627.Size = New System.Drawing.Size(15, 15)
        Me.Panel1627.TabIndex = 1519
        '
        'Panel1628
        '
        Me.Panel1628.BackColor = System.Drawing.Color.White
        Me.Panel1628.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1628.Location = New System.Drawing.Point(448, 434)
        Me.Panel1628.Name = "Panel1628"
        Me.Panel1628.Size = New System.Drawing.Size(15, 15)
        Me.Panel1628.TabIndex = 1518
        '
        'Panel1629
        '
        Me.Panel1629.BackColor = System.Drawing.Color.White
        Me.Panel1629.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1629.Location = New System.Drawing.Point(434, 434)
        Me.Panel1629.Name = "Panel1629"
        Me.Panel1629.Size = New System.Drawing.Size(15, 15)
        Me.Panel1629.TabIndex = 1517
        '
        'Panel1630
        '
        Me.Panel1630.BackColor = System.Drawing.Color.White
        Me.Panel1630.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1630.Location = New System.Drawing.Point(420, 434)
        Me.Panel1630.Name = "Panel1630"
        Me.Panel1630.Size = New System.Drawing.Size(15, 15)
        Me.Panel1630.TabIndex = 1516
        '
        'Panel1631
        '
        Me.Panel1631.BackColor = System.Drawing.Color.White
        Me.Panel1631.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1631.Location = New System.Drawing.Point(406, 434)
        Me.Panel1631.Name = "Panel1631"
        Me.Panel1631.Size = New System.Drawing.Size(15, 15)
        Me.Panel1631.TabIndex = 1515
        '
        'Panel1632
        '
        Me.Panel1632.BackColor = System.Drawing.Color.White
        Me.Panel1632.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1632.Location = New System.Drawing.Point(392, 434)
        Me.Panel1632.Name = "Panel1632"
        Me.Panel1632.Size = New System.Drawing.Size(15, 15)
        Me.Panel1632.TabIndex = 1514
        '
        'Panel1633
        '
        Me.Panel1633.BackColor = System.Drawing.Color.White
        Me.Panel1633.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1633.Location = New System.Drawing.Point(378, 434)
        Me.Panel1633.Name = "Panel1633"
        Me.Panel1633.Size = New System.Drawing.Size(15, 15)
        Me.Panel1633.TabIndex = 1513
        '
        'Panel1634
        '
        Me.Panel1634.BackColor = System.Drawing.Color.White
        Me.Panel1634.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1634.Location = New System.Drawing.Point(364, 434)
        Me.Panel1634.Name = "Panel1634"
        Me.Panel1634.Size = New System.Drawing.Size(15, 15)
        Me.Panel1634.TabIndex = 1512
        '
        'Panel1635
        '
        Me.Panel1635.BackColor = System.Drawing.Color.White
        Me.Panel1635.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1635.Location = New System.Drawing.Point(350, 434)
        Me.Panel1635.Name = "Panel1635"
        Me.Panel1635.Size = New System.Drawing.Size(15, 15)
        Me.Panel1635.TabIndex = 1511
        '
        'Panel1636
        '
        Me.Panel1636.BackColor = System.Drawing.Color.White
        Me.Panel1636.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1636.Location = New System.Drawing.Point(336, 434)
        Me.Panel1636.Name = "Panel1636"
        Me.Panel1636.Size = New System.Drawing.Size(15, 15)
        Me.Panel1636.TabIndex = 1510
        '
        'Panel1637
        '
        Me.Panel1637.BackColor = System.Drawing.Color.White
        Me.Panel1637.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1637.Location = New System.Drawing.Point(322, 434)
        Me.Panel1637.Name = "Panel1637"
        Me.Panel1637.Size = New System.Drawing.Size(15, 15)
        Me.Panel1637.TabIndex = 1509
        '
        'Panel1638
        '
        Me.Panel1638.BackColor = System.Drawing.Color.White
        Me.Panel1638.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1638.Location = New System.Drawing.Point(308, 434)
        Me.Panel1638.Name = "Panel1638"
        Me.Panel1638.Size = New System.Drawing.Size(15, 15)
        Me.Panel1638.TabIndex = 1508
        '
        'Panel1639
        '
        Me.Panel1639.BackColor = System.Drawing.Color.White
        Me.Panel1639.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1639.Location = New System.Drawing.Point(294, 434)
        Me.Panel1639.Name = "Panel1639"
        Me.Panel1639.Size = New System.Drawing.Size(15, 15)
        Me.Panel1639.TabIndex = 1507
        '
        'Panel1640
        '
        Me.Panel1640.BackColor = System.Drawing.Color.White
        Me.Panel1640.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1640.Location = New System.Drawing.Point(280, 434)
        Me.Panel1640.Name = "Panel1640"
        Me.Panel1640.Size = New System.Drawing.Size(15, 15)
        Me.Panel1640.TabIndex = 1506
        '
        'Panel1641
        '
        Me.Panel1641.BackColor = System.Drawing.Color.White
        Me.Panel1641.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1641.Location = New System.Drawing.Point(266, 434)
        Me.Panel1641.Name = "Panel1641"
        Me.Panel1641.Size = New System.Drawing.Size(15, 15)
        Me.Panel1641.TabIndex = 1505
        '
        'Panel1642
        '
        Me.Panel1642.BackColor = System.Drawing.Color.White
        Me.Panel1642.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1642.Location = New System.Drawing.Point(252, 434)
        Me.Panel1642.Name = "Panel1642"
        Me.Panel1642.Size = New System.Drawing.Size(15, 15)
        Me.Panel1642.TabIndex = 1504
        '
        'Panel1643
        '
        Me.Panel1643.BackColor = System.Drawing.Color.White
        Me.Panel1643.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1643.Location = New System.Drawing.Point(238, 434)
        Me.Panel1643.Name = "Panel1643"
        Me.Panel1643.Size = New System.Drawing.Size(15, 15)
        Me.Panel1643.TabIndex = 1503
        '
        'Panel1644
        '
        Me.Panel1644.BackColor = System.Drawing.Color.White
        Me.Panel1644.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1644.Location = New System.Drawing.Point(224, 434)
        Me.Panel1644.Name = "Panel1644"
        Me.Panel1644.Size = New System.Drawing.Size(15, 15)
        Me.Panel1644.TabIndex = 1502
        '
        'Panel1645
        '
        Me.Panel1645.BackColor = System.Drawing.Color.White
        Me.Panel1645.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1645.Location = New System.Drawing.Point(210, 434)
        Me.Panel1645.Name = "Panel1645"
        Me.Panel1645.Size = New System.Drawing.Size(15, 15)
        Me.Panel1645.TabIndex = 1501
        '
        'Panel1646
        '
        Me.Panel1646.BackColor = System.Drawing.Color.White
        Me.Panel1646.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1646.Location = New System.Drawing.Point(196, 434)
        Me.Panel1646.Name = "Panel1646"
        Me.Panel1646.Size = New System.Drawing.Size(15, 15)
        Me.Panel1646.TabIndex = 1500
        '
        'Panel1647
        '
        Me.Panel1647.BackColor = System.Drawing.Color.White
        Me.Panel1647.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1647.Location = New System.Drawing.Point(182, 434)
        Me.Panel1647.Name = "Panel1647"
        Me.Panel1647.Size = New System.Drawing.Size(15, 15)
        Me.Panel1647.TabIndex = 1499
        '
        'Panel1648
        '
        Me.Panel1648.BackColor = System.Drawing.Color.White
        Me.Panel1648.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1648.Location = New System.Drawing.Point(168, 434)
        Me.Panel1648.Name = "Panel1648"
        Me.Panel1648.Size = New System.Drawing.Size(15, 15)
        Me.Panel1648.TabIndex = 1498
        '
        'Panel1649
        '
        Me.Panel1649.BackColor = System.Drawing.Color.White
        Me.Panel1649.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1649.Location = New System.Drawing.Point(154, 434)
        Me.Panel1649.Name = "Panel1649"
        Me.Panel1649.Size = New System.Drawing.Size(15, 15)
        Me.Panel1649.TabIndex = 1497
        '
        'Panel1650
        '
        Me.Panel1650.BackColor = System.Drawing.Color.White
        Me.Panel1650.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1650.Location = New System.Drawing.Point(140, 434)
        Me.Panel1650.Name = "Panel1650"
        Me.Panel1650.Size = New System.Drawing.Size(15, 15)
        Me.Panel1650.TabIndex = 1496
        '
        'Panel1651
        '
        Me.Panel1651.BackColor = System.Drawing.Color.White
        Me.Panel1651.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1651.Location = New System.Drawing.Point(126, 434)
        Me.Panel1651.Name = "Panel1651"
        Me.Panel1651.Size = New System.Drawing.Size(15, 15)
        Me.Panel1651.TabIndex = 1495
        '
        'Panel1652
        '
        Me.Panel1652.BackColor = System.Drawing.Color.White
        Me.Panel1652.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1652.Location = New System.Drawing.Point(112, 434)
        Me.Panel1652.Name = "Panel1652"
        Me.Panel1652.Size = New System.Drawing.Size(15, 15)
        Me.Panel1652.TabIndex = 1494
        '
        'Panel1653
        '
        Me.Panel1653.BackColor = System.Drawing.Color.White
        Me.Panel1653.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1653.Location = New System.Drawing.Point(98, 434)
        Me.Panel1653.Name = "Panel1653"
        Me.Panel1653.Size = New System.Drawing.Size(15, 15)
        Me.Panel1653.TabIndex = 1493
        '
        'Panel1654
        '
        Me.Panel1654.BackColor = System.Drawing.Color.White
        Me.Panel1654.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1654.Location = New System.Drawing.Point(84, 434)
        Me.Panel1654.Name = "Panel1654"
        Me.Panel1654.Size = New System.Drawing.Size(15, 15)
        Me.Panel1654.TabIndex = 1492
        '
        'Panel1655
        '
        Me.Panel1655.BackColor = System.Drawing.Color.White
        Me.Panel1655.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1655.Location = New System.Drawing.Point(70, 434)
        Me.Panel1655.Name = "Panel1655"
        Me.Panel1655.Size = New System.Drawing.Size(15, 15)
        Me.Panel1655.TabIndex = 1491
        '
        'Panel1656
        '
        Me.Panel1656.BackColor = System.Drawing.Color.White
        Me.Panel1656.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1656.Location = New System.Drawing.Point(56, 434)
        Me.Panel1656.Name = "Panel1656"
        Me.Panel1656.Size = New System.Drawing.Size(15, 15)
        Me.Panel1656.TabIndex = 1490
        '
        'Panel1657
        '
        Me.Panel1657.BackColor = System.Drawing.Color.White
        Me.Panel1657.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1657.Location = New System.Drawing.Point(42, 434)
        Me.Panel1657.Name = "Panel1657"
        Me.Panel1657.Size = New System.Drawing.Size(15, 15)
        Me.Panel1657.TabIndex = 1489
        '
        'Panel1658
        '
        Me.Panel1658.BackColor = System.Drawing.Color.White
        Me.Panel1658.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1658.Location = New System.Drawing.Point(28, 434)
        Me.Panel1658.Name = "Panel1658"
        Me.Panel1658.Size = New System.Drawing.Size(15, 15)
        Me.Panel1658.TabIndex = 1488
        '
        'Panel1659
        '
        Me.Panel1659.BackColor = System.Drawing.Color.White
        Me.Panel1659.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1659.Location = New System.Drawing.Point(14, 434)
        Me.Panel1659.Name = "Panel1659"
        Me.Panel1659.Size = New System.Drawing.Size(15, 15)
        Me.Panel1659.TabIndex = 1487
        '
        'Panel1660
        '
        Me.Panel1660.BackColor = System.Drawing.Color.White
        Me.Panel1660.Cursor = System.Windows.Forms.Cursors.Hand
    End Sub

End Class
