Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()


        Panel1359.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1359.Location = New System.Drawing.Point(14, 462)
        Panel1359.Name = "Panel1359"
        Panel1359.Size = New System.Drawing.Size(15, 15)
        Panel1359.TabIndex = 1567

        Panel1360.BackColor = System.Drawing.Color.White
        Panel1360.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1360.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1360.Location = New System.Drawing.Point(0, 462)
        Panel1360.Name = "Panel1360"
        Panel1360.Size = New System.Drawing.Size(15, 15)
        Panel1360.TabIndex = 1566

        Panel1301.BackColor = System.Drawing.Color.White
        Panel1301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1301.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1301.Location = New System.Drawing.Point(546, 448)
        Panel1301.Name = "Panel1301"
        Panel1301.Size = New System.Drawing.Size(15, 15)
        Panel1301.TabIndex = 1565

        Panel1302.BackColor = System.Drawing.Color.White
        Panel1302.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1302.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1302.Location = New System.Drawing.Point(532, 448)
        Panel1302.Name = "Panel1302"
        Panel1302.Size = New System.Drawing.Size(15, 15)
        Panel1302.TabIndex = 1564

        Panel1303.BackColor = System.Drawing.Color.White
        Panel1303.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1303.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1303.Location = New System.Drawing.Point(518, 448)
        Panel1303.Name = "Panel1303"
        Panel1303.Size = New System.Drawing.Size(15, 15)
        Panel1303.TabIndex = 1563

        Panel1304.BackColor = System.Drawing.Color.White
        Panel1304.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1304.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1304.Location = New System.Drawing.Point(504, 448)
        Panel1304.Name = "Panel1304"
        Panel1304.Size = New System.Drawing.Size(15, 15)
        Panel1304.TabIndex = 1562

        Panel1305.BackColor = System.Drawing.Color.White
        Panel1305.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1305.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1305.Location = New System.Drawing.Point(490, 448)
        Panel1305.Name = "Panel1305"
        Panel1305.Size = New System.Drawing.Size(15, 15)
        Panel1305.TabIndex = 1561

        Panel1306.BackColor = System.Drawing.Color.White
        Panel1306.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1306.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1306.Location = New System.Drawing.Point(476, 448)
        Panel1306.Name = "Panel1306"
        Panel1306.Size = New System.Drawing.Size(15, 15)
        Panel1306.TabIndex = 1560

        Panel1307.BackColor = System.Drawing.Color.White
        Panel1307.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1307.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1307.Location = New System.Drawing.Point(462, 448)
        Panel1307.Name = "Panel1307"
        Panel1307.Size = New System.Drawing.Size(15, 15)
        Panel1307.TabIndex = 1559

        Panel1308.BackColor = System.Drawing.Color.White
        Panel1308.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1308.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1308.Location = New System.Drawing.Point(448, 448)
        Panel1308.Name = "Panel1308"
        Panel1308.Size = New System.Drawing.Size(15, 15)
        Panel1308.TabIndex = 1558

        Panel1309.BackColor = System.Drawing.Color.White
        Panel1309.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1309.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1309.Location = New System.Drawing.Point(434, 448)
        Panel1309.Name = "Panel1309"
        Panel1309.Size = New System.Drawing.Size(15, 15)
        Panel1309.TabIndex = 1557

        Panel1310.BackColor = System.Drawing.Color.White
        Panel1310.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1310.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1310.Location = New System.Drawing.Point(420, 448)
        Panel1310.Name = "Panel1310"
        Panel1310.Size = New System.Drawing.Size(15, 15)
        Panel1310.TabIndex = 1556

        Panel1311.BackColor = System.Drawing.Color.White
        Panel1311.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1311.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1311.Location = New System.Drawing.Point(406, 448)
        Panel1311.Name = "Panel1311"
        Panel1311.Size = New System.Drawing.Size(15, 15)
        Panel1311.TabIndex = 1555

        Panel1312.BackColor = System.Drawing.Color.White
        Panel1312.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1312.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1312.Location = New System.Drawing.Point(392, 448)
        Panel1312.Name = "Panel1312"
        Panel1312.Size = New System.Drawing.Size(15, 15)
        Panel1312.TabIndex = 1554

        Panel1313.BackColor = System.Drawing.Color.White
        Panel1313.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1313.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1313.Location = New System.Drawing.Point(378, 448)
        Panel1313.Name = "Panel1313"
        Panel1313.Size = New System.Drawing.Size(15, 15)
        Panel1313.TabIndex = 1553

        Panel1314.BackColor = System.Drawing.Color.White
        Panel1314.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1314.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1314.Location = New System.Drawing.Point(364, 448)
        Panel1314.Name = "Panel1314"
        Panel1314.Size = New System.Drawing.Size(15, 15)
        Panel1314.TabIndex = 1552

        Panel1315.BackColor = System.Drawing.Color.White
        Panel1315.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1315.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1315.Location = New System.Drawing.Point(350, 448)
        Panel1315.Name = "Panel1315"
        Panel1315.Size = New System.Drawing.Size(15, 15)
        Panel1315.TabIndex = 1551

        Panel1316.BackColor = System.Drawing.Color.White
        Panel1316.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1316.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1316.Location = New System.Drawing.Point(336, 448)
        Panel1316.Name = "Panel1316"
        Panel1316.Size = New System.Drawing.Size(15, 15)
        Panel1316.TabIndex = 1550

        Panel1317.BackColor = System.Drawing.Color.White
        Panel1317.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1317.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1317.Location = New System.Drawing.Point(322, 448)
        Panel1317.Name = "Panel1317"
        Panel1317.Size = New System.Drawing.Size(15, 15)
        Panel1317.TabIndex = 1549

        Panel1318.BackColor = System.Drawing.Color.White
        Panel1318.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1318.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1318.Location = New System.Drawing.Point(308, 448)
        Panel1318.Name = "Panel1318"
        Panel1318.Size = New System.Drawing.Size(15, 15)
        Panel1318.TabIndex = 1548

        Panel1319.BackColor = System.Drawing.Color.White
        Panel1319.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1319.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1319.Location = New System.Drawing.Point(294, 448)
        Panel1319.Name = "Panel1319"
        Panel1319.Size = New System.Drawing.Size(15, 15)
        Panel1319.TabIndex = 1547

        Panel1320.BackColor = System.Drawing.Color.White
        Panel1320.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1320.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1320.Location = New System.Drawing.Point(280, 448)
        Panel1320.Name = "Panel1320"
        Panel1320.Size = New System.Drawing.Size(15, 15)
        Panel1320.TabIndex = 1546

        Panel1601.BackColor = System.Drawing.Color.White
        Panel1601.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1601.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1601.Location = New System.Drawing.Point(266, 448)
        Panel1601.Name = "Panel1601"
        Panel1601.Size = New System.Drawing.Size(15, 15)
        Panel1601.TabIndex = 1545

        Panel1602.BackColor = System.Drawing.Color.White
        Panel1602.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1602.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1602.Location = New System.Drawing.Point(252, 448)
        Panel1602.Name = "Panel1602"
        Panel1602.Size = New System.Drawing.Size(15, 15)
        Panel1602.TabIndex = 1544

        Panel1603.BackColor = System.Drawing.Color.White
        Panel1603.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1603.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1603.Location = New System.Drawing.Point(238, 448)
        Panel1603.Name = "Panel1603"
        Panel1603.Size = New System.Drawing.Size(15, 15)
        Panel1603.TabIndex = 1543

        Panel1604.BackColor = System.Drawing.Color.White
        Panel1604.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1604.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1604.Location = New System.Drawing.Point(224, 448)
        Panel1604.Name = "Panel1604"
        Panel1604.Size = New System.Drawing.Size(15, 15)
        Panel1604.TabIndex = 1542

        Panel1605.BackColor = System.Drawing.Color.White
        Panel1605.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1605.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1605.Location = New System.Drawing.Point(210, 448)
        Panel1605.Name = "Panel1605"
        Panel1605.Size = New System.Drawing.Size(15, 15)
        Panel1605.TabIndex = 1541

        Panel1606.BackColor = System.Drawing.Color.White
        Panel1606.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1606.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1606.Location = New System.Drawing.Point(196, 448)
        Panel1606.Name = "Panel1606"
        Panel1606.Size = New System.Drawing.Size(15, 15)
        Panel1606.TabIndex = 1540

        Panel1607.BackColor = System.Drawing.Color.White
        Panel1607.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1607.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1607.Location = New System.Drawing.Point(182, 448)
        Panel1607.Name = "Panel1607"
        Panel1607.Size = New System.Drawing.Size(15, 15)
        Panel1607.TabIndex = 1539

        Panel1608.BackColor = System.Drawing.Color.White
        Panel1608.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1608.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1608.Location = New System.Drawing.Point(168, 448)
        Panel1608.Name = "Panel1608"
        Panel1608.Size = New System.Drawing.Size(15, 15)
        Panel1608.TabIndex = 1538

        Panel1609.BackColor = System.Drawing.Color.White
        Panel1609.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1609.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1609.Location = New System.Drawing.Point(154, 448)
        Panel1609.Name = "Panel1609"
        Panel1609.Size = New System.Drawing.Size(15, 15)
        Panel1609.TabIndex = 1537

        Panel1610.BackColor = System.Drawing.Color.White
        Panel1610.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1610.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1610.Location = New System.Drawing.Point(140, 448)
        Panel1610.Name = "Panel1610"
        Panel1610.Size = New System.Drawing.Size(15, 15)
        Panel1610.TabIndex = 1536

        Panel1611.BackColor = System.Drawing.Color.White
        Panel1611.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1611.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1611.Location = New System.Drawing.Point(126, 448)
        Panel1611.Name = "Panel1611"
        Panel1611.Size = New System.Drawing.Size(15, 15)
        Panel1611.TabIndex = 1535

        Panel1612.BackColor = System.Drawing.Color.White
        Panel1612.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1612.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1612.Location = New System.Drawing.Point(112, 448)
        Panel1612.Name = "Panel1612"
        Panel1612.Size = New System.Drawing.Size(15, 15)
        Panel1612.TabIndex = 1534

        Panel1613.BackColor = System.Drawing.Color.White
        Panel1613.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1613.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1613.Location = New System.Drawing.Point(98, 448)
        Panel1613.Name = "Panel1613"
        Panel1613.Size = New System.Drawing.Size(15, 15)
        Panel1613.TabIndex = 1533

        Panel1614.BackColor = System.Drawing.Color.White
        Panel1614.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1614.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1614.Location = New System.Drawing.Point(84, 448)
        Panel1614.Name = "Panel1614"
        Panel1614.Size = New System.Drawing.Size(15, 15)
        Panel1614.TabIndex = 1532

        Panel1615.BackColor = System.Drawing.Color.White
        Panel1615.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1615.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1615.Location = New System.Drawing.Point(70, 448)
        Panel1615.Name = "Panel1615"
        Panel1615.Size = New System.Drawing.Size(15, 15)
        Panel1615.TabIndex = 1531

        Panel1616.BackColor = System.Drawing.Color.White
        Panel1616.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1616.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1616.Location = New System.Drawing.Point(56, 448)
        Panel1616.Name = "Panel1616"
        Panel1616.Size = New System.Drawing.Size(15, 15)
        Panel1616.TabIndex = 1530

        Panel1617.BackColor = System.Drawing.Color.White
        Panel1617.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1617.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1617.Location = New System.Drawing.Point(42, 448)
        Panel1617.Name = "Panel1617"
        Panel1617.Size = New System.Drawing.Size(15, 15)
        Panel1617.TabIndex = 1529

        Panel1618.BackColor = System.Drawing.Color.White
        Panel1618.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1618.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1618.Location = New System.Drawing.Point(28, 448)
        Panel1618.Name = "Panel1618"
        Panel1618.Size = New System.Drawing.Size(15, 15)
        Panel1618.TabIndex = 1528

        Panel1619.BackColor = System.Drawing.Color.White
        Panel1619.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1619.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1619.Location = New System.Drawing.Point(14, 448)
        Panel1619.Name = "Panel1619"
        Panel1619.Size = New System.Drawing.Size(15, 15)
        Panel1619.TabIndex = 1527

        Panel1620.BackColor = System.Drawing.Color.White
        Panel1620.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1620.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1620.Location = New System.Drawing.Point(0, 448)
        Panel1620.Name = "Panel1620"
        Panel1620.Size = New System.Drawing.Size(15, 15)
        Panel1620.TabIndex = 1526

        Panel1621.BackColor = System.Drawing.Color.White
        Panel1621.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1621.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1621.Location = New System.Drawing.Point(546, 434)
        Panel1621.Name = "Panel1621"
        Panel1621.Size = New System.Drawing.Size(15, 15)
        Panel1621.TabIndex = 1525

        Panel1622.BackColor = System.Drawing.Color.White
        Panel1622.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1622.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1622.Location = New System.Drawing.Point(532, 434)
        Panel1622.Name = "Panel1622"
        Panel1622.Size = New System.Drawing.Size(15, 15)
        Panel1622.TabIndex = 1524

        Panel1623.BackColor = System.Drawing.Color.White
        Panel1623.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1623.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1623.Location = New System.Drawing.Point(518, 434)
        Panel1623.Name = "Panel1623"
        Panel1623.Size = New System.Drawing.Size(15, 15)
        Panel1623.TabIndex = 1523

        Panel1624.BackColor = System.Drawing.Color.White
        Panel1624.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1624.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1624.Location = New System.Drawing.Point(504, 434)
        Panel1624.Name = "Panel1624"
        Panel1624.Size = New System.Drawing.Size(15, 15)
        Panel1624.TabIndex = 1522

        Panel1625.BackColor = System.Drawing.Color.White
        Panel1625.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1625.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1625.Location = New System.Drawing.Point(490, 434)
        Panel1625.Name = "Panel1625"
        Panel1625.Size = New System.Drawing.Size(15, 15)
        Panel1625.TabIndex = 1521

        Panel1626.BackColor = System.Drawing.Color.White
        Panel1626.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1626.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1626.Location = New System.Drawing.Point(476, 434)
        Panel1626.Name = "Panel1626"
        Panel1626.Size = New System.Drawing.Size(15, 15)
        Panel1626.TabIndex = 1520

        Panel1627.BackColor = System.Drawing.Color.White
        Panel1627.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1627.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1627.Location = New System.Drawing.Point(462, 434)
        Panel1627.Name = "Panel1627"
        Panel1627.Size = New System.Drawing.Size(15, 15)
        Panel1627.TabIndex = 1519

        Panel1628.BackColor = System.Drawing.Color.White
        Panel1628.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1628.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1628.Location = New System.Drawing.Point(448, 434)
        Panel1628.Name = "Panel1628"
        Panel1628.Size = New System.Drawing.Size(15, 15)
        Panel1628.TabIndex = 1518

        Panel1629.BackColor = System.Drawing.Color.White
        Panel1629.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1629.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1629.Location = New System.Drawing.Point(434, 434)
        Panel1629.Name = "Panel1629"
        Panel1629.Size = New System.Drawing.Size(15, 15)
        Panel1629.TabIndex = 1517

        Panel1630.BackColor = System.Drawing.Color.White
        Panel1630.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1630.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1630.Location = New System.Drawing.Point(420, 434)
        Panel1630.Name = "Panel1630"
        Panel1630.Size = New System.Drawing.Size(15, 15)
        Panel1630.TabIndex = 1516

        Panel1631.BackColor = System.Drawing.Color.White
        Panel1631.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1631.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1631.Location = New System.Drawing.Point(406, 434)
        Panel1631.Name = "Panel1631"
        Panel1631.Size = New System.Drawing.Size(15, 15)
        Panel1631.TabIndex = 1515

        Panel1632.BackColor = System.Drawing.Color.White
        Panel1632.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1632.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1632.Location = New System.Drawing.Point(392, 434)
        Panel1632.Name = "Panel1632"
        Panel1632.Size = New System.Drawing.Size(15, 15)
        Panel1632.TabIndex = 1514

        Panel1633.BackColor = System.Drawing.Color.White
        Panel1633.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1633.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1633.Location = New System.Drawing.Point(378, 434)
        Panel1633.Name = "Panel1633"
        Panel1633.Size = New System.Drawing.Size(15, 15)
        Panel1633.TabIndex = 1513

        Panel1634.BackColor = System.Drawing.Color.White
        Panel1634.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1634.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1634.Location = New System.Drawing.Point(364, 434)
        Panel1634.Name = "Panel1634"
        Panel1634.Size = New System.Drawing.Size(15, 15)
        Panel1634.TabIndex = 1512

        Panel1635.BackColor = System.Drawing.Color.White
        Panel1635.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1635.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1635.Location = New System.Drawing.Point(350, 434)
        Panel1635.Name = "Panel1635"
        Panel1635.Size = New System.Drawing.Size(15, 15)
        Panel1635.TabIndex = 1511

        Panel1636.BackColor = System.Drawing.Color.White
        Panel1636.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1636.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1636.Location = New System.Drawing.Point(336, 434)
        Panel1636.Name = "Panel1636"
        Panel1636.Size = New System.Drawing.Size(15, 15)
        Panel1636.TabIndex = 1510

        Panel1637.BackColor = System.Drawing.Color.White
        Panel1637.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1637.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1637.Location = New System.Drawing.Point(322, 434)
        Panel1637.Name = "Panel1637"
        Panel1637.Size = New System.Drawing.Size(15, 15)
        Panel1637.TabIndex = 1509

        Panel1638.BackColor = System.Drawing.Color.White
        Panel1638.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1638.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1638.Location = New System.Drawing.Point(308, 434)
        Panel1638.Name = "Panel1638"
        Panel1638.Size = New System.Drawing.Size(15, 15)
        Panel1638.TabIndex = 1508

        Panel1639.BackColor = System.Drawing.Color.White
        Panel1639.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1639.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1639.Location = New System.Drawing.Point(294, 434)
        Panel1639.Name = "Panel1639"
        Panel1639.Size = New System.Drawing.Size(15, 15)
        Panel1639.TabIndex = 1507

        Panel1640.BackColor = System.Drawing.Color.White
        Panel1640.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1640.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1640.Location = New System.Drawing.Point(280, 434)
        Panel1640.Name = "Panel1640"
        Panel1640.Size = New System.Drawing.Size(15, 15)
        Panel1640.TabIndex = 1506

        Panel1641.BackColor = System.Drawing.Color.White
        Panel1641.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1641.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1641.Location = New System.Drawing.Point(266, 434)
        Panel1641.Name = "Panel1641"
        Panel1641.Size = New System.Drawing.Size(15, 15)
        Panel1641.TabIndex = 1505

        Panel1642.BackColor = System.Drawing.Color.White
        Panel1642.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1642.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1642.Location = New System.Drawing.Point(252, 434)
        Panel1642.Name = "Panel1642"
        Panel1642.Size = New System.Drawing.Size(15, 15)
        Panel1642.TabIndex = 1504

        Panel1643.BackColor = System.Drawing.Color.White
        Panel1643.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1643.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1643.Location = New System.Drawing.Point(238, 434)
        Panel1643.Name = "Panel1643"
        Panel1643.Size = New System.Drawing.Size(15, 15)
        Panel1643.TabIndex = 1503

        Panel1644.BackColor = System.Drawing.Color.White
        Panel1644.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1644.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1644.Location = New System.Drawing.Point(224, 434)
        Panel1644.Name = "Panel1644"
        Panel1644.Size = New System.Drawing.Size(15, 15)
        Panel1644.TabIndex = 1502

        Panel1645.BackColor = System.Drawing.Color.White
        Panel1645.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1645.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1645.Location = New System.Drawing.Point(210, 434)
        Panel1645.Name = "Panel1645"
        Panel1645.Size = New System.Drawing.Size(15, 15)
        Panel1645.TabIndex = 1501

        Panel1646.BackColor = System.Drawing.Color.White
        Panel1646.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1646.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1646.Location = New System.Drawing.Point(196, 434)
        Panel1646.Name = "Panel1646"
        Panel1646.Size = New System.Drawing.Size(15, 15)
        Panel1646.TabIndex = 1500

        Panel1647.BackColor = System.Drawing.Color.White
        Panel1647.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1647.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1647.Location = New System.Drawing.Point(182, 434)
        Panel1647.Name = "Panel1647"
        Panel1647.Size = New System.Drawing.Size(15, 15)
        Panel1647.TabIndex = 1499

        Panel1648.BackColor = System.Drawing.Color.White
        Panel1648.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1648.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1648.Location = New System.Drawing.Point(168, 434)
        Panel1648.Name = "Panel1648"
        Panel1648.Size = New System.Drawing.Size(15, 15)
        Panel1648.TabIndex = 1498

        Panel1649.BackColor = System.Drawing.Color.White
        Panel1649.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1649.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1649.Location = New System.Drawing.Point(154, 434)
        Panel1649.Name = "Panel1649"
        Panel1649.Size = New System.Drawing.Size(15, 15)
        Panel1649.TabIndex = 1497

        Panel1650.BackColor = System.Drawing.Color.White
        Panel1650.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1650.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1650.Location = New System.Drawing.Point(140, 434)
        Panel1650.Name = "Panel1650"
        Panel1650.Size = New System.Drawing.Size(15, 15)
        Panel1650.TabIndex = 1496

        Panel1651.BackColor = System.Drawing.Color.White
        Panel1651.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1651.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1651.Location = New System.Drawing.Point(126, 434)
        Panel1651.Name = "Panel1651"
        Panel1651.Size = New System.Drawing.Size(15, 15)
        Panel1651.TabIndex = 1495

        Panel1652.BackColor = System.Drawing.Color.White
        Panel1652.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1652.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1652.Location = New System.Drawing.Point(112, 434)
        Panel1652.Name = "Panel1652"
        Panel1652.Size = New System.Drawing.Size(15, 15)
        Panel1652.TabIndex = 1494

        Panel1653.BackColor = System.Drawing.Color.White
        Panel1653.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1653.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1653.Location = New System.Drawing.Point(98, 434)
        Panel1653.Name = "Panel1653"
        Panel1653.Size = New System.Drawing.Size(15, 15)
        Panel1653.TabIndex = 1493

        Panel1654.BackColor = System.Drawing.Color.White
        Panel1654.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1654.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1654.Location = New System.Drawing.Point(84, 434)
        Panel1654.Name = "Panel1654"
        Panel1654.Size = New System.Drawing.Size(15, 15)
        Panel1654.TabIndex = 1492

        Panel1655.BackColor = System.Drawing.Color.White
        Panel1655.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1655.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1655.Location = New System.Drawing.Point(70, 434)
        Panel1655.Name = "Panel1655"
        Panel1655.Size = New System.Drawing.Size(15, 15)
        Panel1655.TabIndex = 1491

        Panel1656.BackColor = System.Drawing.Color.White
        Panel1656.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1656.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1656.Location = New System.Drawing.Point(56, 434)
        Panel1656.Name = "Panel1656"
        Panel1656.Size = New System.Drawing.Size(15, 15)
        Panel1656.TabIndex = 1490

        Panel1657.BackColor = System.Drawing.Color.White
        Panel1657.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1657.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1657.Location = New System.Drawing.Point(42, 434)
        Panel1657.Name = "Panel1657"
        Panel1657.Size = New System.Drawing.Size(15, 15)
        Panel1657.TabIndex = 1489

        Panel1658.BackColor = System.Drawing.Color.White
        Panel1658.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1658.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1658.Location = New System.Drawing.Point(28, 434)
        Panel1658.Name = "Panel1658"
        Panel1658.Size = New System.Drawing.Size(15, 15)
        Panel1658.TabIndex = 1488

        Panel1659.BackColor = System.Drawing.Color.White
        Panel1659.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1659.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1659.Location = New System.Drawing.Point(14, 434)
        Panel1659.Name = "Panel1659"
        Panel1659.Size = New System.Drawing.Size(15, 15)
        Panel1659.TabIndex = 1487

        Panel1660.BackColor = System.Drawing.Color.White
        Panel1660.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1660.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1660.Location = New System.Drawing.Point(0, 434)
        Panel1660.Name = "Panel1660"
        Panel1660.Size = New System.Drawing.Size(15, 15)
        Panel1660.TabIndex = 1486

        Panel1661.BackColor = System.Drawing.Color.White
        Panel1661.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1661.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1661.Location = New System.Drawing.Point(546, 420)
        Panel1661.Name = "Panel1661"
        Panel1661.Size = New System.Drawing.Size(15, 15)
        Panel1661.TabIndex = 1485

        Panel1662.BackColor = System.Drawing.Color.White
        Panel1662.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1662.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1662.Location = New System.Drawing.Point(532, 420)
        Panel1662.Name = "Panel1662"
        Panel1662.Size = New System.Drawing.Size(15, 15)
        Panel1662.TabIndex = 1484

        Panel1663.BackColor = System.Drawing.Color.White
        Panel1663.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1663.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1663.Location = New System.Drawing.Point(518, 420)
        Panel1663.Name = "Panel1663"
        Panel1663.Size = New System.Drawing.Size(15, 15)
        Panel1663.TabIndex = 1483

        Panel1664.BackColor = System.Drawing.Color.White
        Panel1664.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1664.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1664.Location = New System.Drawing.Point(504, 420)
        Panel1664.Name = "Panel1664"
        Panel1664.Size = New System.Drawing.Size(15, 15)
        Panel1664.TabIndex = 1482

        Panel1665.BackColor = System.Drawing.Color.White
        Panel1665.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1665.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1665.Location = New System.Drawing.Point(490, 420)
        Panel1665.Name = "Panel1665"
        Panel1665.Size = New System.Drawing.Size(15, 15)
        Panel1665.TabIndex = 1481

        Panel1666.BackColor = System.Drawing.Color.White
        Panel1666.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1666.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1666.Location = New System.Drawing.Point(476, 420)
        Panel1666.Name = "Panel1666"
        Panel1666.Size = New System.Drawing.Size(15, 15)
        Panel1666.TabIndex = 1480

        Panel1667.BackColor = System.Drawing.Color.White
        Panel1667.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1667.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1667.Location = New System.Drawing.Point(462, 420)
        Panel1667.Name = "Panel1667"
        Panel1667.Size = New System.Drawing.Size(15, 15)
        Panel1667.TabIndex = 1479

        Panel1668.BackColor = System.Drawing.Color.White
        Panel1668.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1668.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1668.Location = New System.Drawing.Point(448, 420)
        Panel1668.Name = "Panel1668"
        Panel1668.Size = New System.Drawing.Size(15, 15)
        Panel1668.TabIndex = 1478

        Panel1669.BackColor = System.Drawing.Color.White
        Panel1669.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1669.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1669.Location = New System.Drawing.Point(434, 420)
        Panel1669.Name = "Panel1669"
        Panel1669.Size = New System.Drawing.Size(15, 15)
        Panel1669.TabIndex = 1477

        Panel1670.BackColor = System.Drawing.Color.White
        Panel1670.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1670.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1670.Location = New System.Drawing.Point(420, 420)
        Panel1670.Name = "Panel1670"
        Panel1670.Size = New System.Drawing.Size(15, 15)
        Panel1670.TabIndex = 1476

        Panel1671.BackColor = System.Drawing.Color.White
        Panel1671.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1671.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1671.Location = New System.Drawing.Point(406, 420)
        Panel1671.Name = "Panel1671"
        Panel1671.Size = New System.Drawing.Size(15, 15)
        Panel1671.TabIndex = 1475

        Panel1672.BackColor = System.Drawing.Color.White
        Panel1672.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1672.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1672.Location = New System.Drawing.Point(392, 420)
        Panel1672.Name = "Panel1672"
        Panel1672.Size = New System.Drawing.Size(15, 15)
        Panel1672.TabIndex = 1474

        Panel1673.BackColor = System.Drawing.Color.White
        Panel1673.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1673.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1673.Location = New System.Drawing.Point(378, 420)
        Panel1673.Name = "Panel1673"
        Panel1673.Size = New System.Drawing.Size(15, 15)
        Panel1673.TabIndex = 1473

        Panel1674.BackColor = System.Drawing.Color.White
        Panel1674.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1674.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1674.Location = New System.Drawing.Point(364, 420)
        Panel1674.Name = "Panel1674"
        Panel1674.Size = New System.Drawing.Size(15, 15)
        Panel1674.TabIndex = 1472

        Panel1675.BackColor = System.Drawing.Color.White
        Panel1675.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1675.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1675.Location = New System.Drawing.Point(350, 420)
        Panel1675.Name = "Panel1675"
        Panel1675.Size = New System.Drawing.Size(15, 15)
        Panel1675.TabIndex = 1471

        Panel1676.BackColor = System.Drawing.Color.White
        Panel1676.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1676.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1676.Location = New System.Drawing.Point(336, 420)
        Panel1676.Name = "Panel1676"
        Panel1676.Size = New System.Drawing.Size(15, 15)
        Panel1676.TabIndex = 1470

        Panel1677.BackColor = System.Drawing.Color.White
        Panel1677.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1677.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1677.Location = New System.Drawing.Point(322, 420)
        Panel1677.Name = "Panel1677"
        Panel1677.Size = New System.Drawing.Size(15, 15)
        Panel1677.TabIndex = 1469

        Panel1678.BackColor = System.Drawing.Color.White
        Panel1678.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1678.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1678.Location = New System.Drawing.Point(308, 420)
        Panel1678.Name = "Panel1678"
        Panel1678.Size = New System.Drawing.Size(15, 15)
        Panel1678.TabIndex = 1468

        Panel1679.BackColor = System.Drawing.Color.White
        Panel1679.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1679.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1679.Location = New System.Drawing.Point(294, 420)
        Panel1679.Name = "Panel1679"
        Panel1679.Size = New System.Drawing.Size(15, 15)
        Panel1679.TabIndex = 1467

        Panel1680.BackColor = System.Drawing.Color.White
        Panel1680.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1680.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1680.Location = New System.Drawing.Point(280, 420)
        Panel1680.Name = "Panel1680"
        Panel1680.Size = New System.Drawing.Size(15, 15)
        Panel1680.TabIndex = 1466

        Panel1681.BackColor = System.Drawing.Color.White
        Panel1681.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1681.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1681.Location = New System.Drawing.Point(266, 420)
        Panel1681.Name = "Panel1681"
        Panel1681.Size = New System.Drawing.Size(15, 15)
        Panel1681.TabIndex = 1465

        Panel1682.BackColor = System.Drawing.Color.White
        Panel1682.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1682.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1682.Location = New System.Drawing.Point(252, 420)
        Panel1682.Name = "Panel1682"
        Panel1682.Size = New System.Drawing.Size(15, 15)
        Panel1682.TabIndex = 1464

        Panel1683.BackColor = System.Drawing.Color.White
        Panel1683.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1683.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1683.Location = New System.Drawing.Point(238, 420)
        Panel1683.Name = "Panel1683"
        Panel1683.Size = New System.Drawing.Size(15, 15)
        Panel1683.TabIndex = 1463

        Panel1684.BackColor = System.Drawing.Color.White
        Panel1684.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1684.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1684.Location = New System.Drawing.Point(224, 420)
        Panel1684.Name = "Panel1684"
        Panel1684.Size = New System.Drawing.Size(15, 15)
        Panel1684.TabIndex = 1462

        Panel1685.BackColor = System.Drawing.Color.White
        Panel1685.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1685.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1685.Location = New System.Drawing.Point(210, 420)
        Panel1685.Name = "Panel1685"
        Panel1685.Size = New System.Drawing.Size(15, 15)
        Panel1685.TabIndex = 1461

        Panel1686.BackColor = System.Drawing.Color.White
        Panel1686.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1686.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1686.Location = New System.Drawing.Point(196, 420)
        Panel1686.Name = "Panel1686"
        Panel1686.Size = New System.Drawing.Size(15, 15)
        Panel1686.TabIndex = 1460

        Panel1687.BackColor = System.Drawing.Color.White
        Panel1687.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1687.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1687.Location = New System.Drawing.Point(182, 420)
        Panel1687.Name = "Panel1687"
        Panel1687.Size = New System.Drawing.Size(15, 15)
        Panel1687.TabIndex = 1459

        Panel1688.BackColor = System.Drawing.Color.White
        Panel1688.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1688.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1688.Location = New System.Drawing.Point(168, 420)
        Panel1688.Name = "Panel1688"
        Panel1688.Size = New System.Drawing.Size(15, 15)
        Panel1688.TabIndex = 1458

        Panel1689.BackColor = System.Drawing.Color.White
        Panel1689.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1689.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1689.Location = New System.Drawing.Point(154, 420)
        Panel1689.Name = "Panel1689"
        Panel1689.Size = New System.Drawing.Size(15, 15)
        Panel1689.TabIndex = 1457

        Panel1690.BackColor = System.Drawing.Color.White
        Panel1690.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1690.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1690.Location = New System.Drawing.Point(140, 420)
        Panel1690.Name = "Panel1690"
        Panel1690.Size = New System.Drawing.Size(15, 15)
        Panel1690.TabIndex = 1456

        Panel1691.BackColor = System.Drawing.Color.White
        Panel1691.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1691.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1691.Location = New System.Drawing.Point(126, 420)
        Panel1691.Name = "Panel1691"
        Panel1691.Size = New System.Drawing.Size(15, 15)
        Panel1691.TabIndex = 1455

        Panel1692.BackColor = System.Drawing.Color.White
        Panel1692.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1692.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1692.Location = New System.Drawing.Point(112, 420)
        Panel1692.Name = "Panel1692"
        Panel1692.Size = New System.Drawing.Size(15, 15)
        Panel1692.TabIndex = 1454

        Panel1693.BackColor = System.Drawing.Color.White
        Panel1693.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1693.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1693.Location = New System.Drawing.Point(98, 420)
        Panel1693.Name = "Panel1693"
        Panel1693.Size = New System.Drawing.Size(15, 15)
        Panel1693.TabIndex = 1453

        Panel1694.BackColor = System.Drawing.Color.White
        Panel1694.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1694.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1694.Location = New System.Drawing.Point(84, 420)
        Panel1694.Name = "Panel1694"
        Panel1694.Size = New System.Drawing.Size(15, 15)
        Panel1694.TabIndex = 1452

        Panel1695.BackColor = System.Drawing.Color.White
        Panel1695.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel1695.Cursor = System.Windows.Forms.Cursors.Hand
        Panel1695.Location = New System.Drawing.Point(70, 420)
        Panel1695.Name = "Panel1695"

    End Sub

End Class
