Partial Class Form13
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'Panel1483
        '
        Me.Panel1483.BackColor = System.Drawing.Color.White
        Me.Panel1483.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1483.Location = New System.Drawing.Point(518, 518)
        Me.Panel1483.Name = "Panel1483"
        Me.Panel1483.Size = New System.Drawing.Size(15, 15)
        Me.Panel1483.TabIndex = 1763
        '
        'Panel1484
        '
        Me.Panel1484.BackColor = System.Drawing.Color.White
        Me.Panel1484.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1484.Location = New System.Drawing.Point(504, 518)
        Me.Panel1484.Name = "Panel1484"
        Me.Panel1484.Size = New System.Drawing.Size(15, 15)
        Me.Panel1484.TabIndex = 1762
        '
        'Panel1485
        '
        Me.Panel1485.BackColor = System.Drawing.Color.White
        Me.Panel1485.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1485.Location = New System.Drawing.Point(490, 518)
        Me.Panel1485.Name = "Panel1485"
        Me.Panel1485.Size = New System.Drawing.Size(15, 15)
        Me.Panel1485.TabIndex = 1761
        '
        'Panel1486
        '
        Me.Panel1486.BackColor = System.Drawing.Color.White
        Me.Panel1486.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1486.Location = New System.Drawing.Point(476, 518)
        Me.Panel1486.Name = "Panel1486"
        Me.Panel1486.Size = New System.Drawing.Size(15, 15)
        Me.Panel1486.TabIndex = 1760
        '
        'Panel1487
        '
        Me.Panel1487.BackColor = System.Drawing.Color.White
        Me.Panel1487.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1487.Location = New System.Drawing.Point(462, 518)
        Me.Panel1487.Name = "Panel1487"
        Me.Panel1487.Size = New System.Drawing.Size(15, 15)
        Me.Panel1487.TabIndex = 1759
        '
        'Panel1488
        '
        Me.Panel1488.BackColor = System.Drawing.Color.White
        Me.Panel1488.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1488.Location = New System.Drawing.Point(448, 518)
        Me.Panel1488.Name = "Panel1488"
        Me.Panel1488.Size = New System.Drawing.Size(15, 15)
        Me.Panel1488.TabIndex = 1758
        '
        'Panel1489
        '
        Me.Panel1489.BackColor = System.Drawing.Color.White
        Me.Panel1489.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1489.Location = New System.Drawing.Point(434, 518)
        Me.Panel1489.Name = "Panel1489"
        Me.Panel1489.Size = New System.Drawing.Size(15, 15)
        Me.Panel1489.TabIndex = 1757
        '
        'Panel1490
        '
        Me.Panel1490.BackColor = System.Drawing.Color.White
        Me.Panel1490.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1490.Location = New System.Drawing.Point(420, 518)
        Me.Panel1490.Name = "Panel1490"
        Me.Panel1490.Size = New System.Drawing.Size(15, 15)
        Me.Panel1490.TabIndex = 1756
        '
        'Panel1491
        '
        Me.Panel1491.BackColor = System.Drawing.Color.White
        Me.Panel1491.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1491.Location = New System.Drawing.Point(406, 518)
        Me.Panel1491.Name = "Panel1491"
        Me.Panel1491.Size = New System.Drawing.Size(15, 15)
        Me.Panel1491.TabIndex = 1755
        '
        'Panel1492
        '
        Me.Panel1492.BackColor = System.Drawing.Color.White
        Me.Panel1492.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1492.Location = New System.Drawing.Point(392, 518)
        Me.Panel1492.Name = "Panel1492"
        Me.Panel1492.Size = New System.Drawing.Size(15, 15)
        Me.Panel1492.TabIndex = 1754
        '
        'Panel1493
        '
        Me.Panel1493.BackColor = System.Drawing.Color.White
        Me.Panel1493.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1493.Location = New System.Drawing.Point(378, 518)
        Me.Panel1493.Name = "Panel1493"
        Me.Panel1493.Size = New System.Drawing.Size(15, 15)
        Me.Panel1493.TabIndex = 1753
        '
        'Panel1494
        '
        Me.Panel1494.BackColor = System.Drawing.Color.White
        Me.Panel1494.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1494.Location = New System.Drawing.Point(364, 518)
        Me.Panel1494.Name = "Panel1494"
        Me.Panel1494.Size = New System.Drawing.Size(15, 15)
        Me.Panel1494.TabIndex = 1752
        '
        'Panel1495
        '
        Me.Panel1495.BackColor = System.Drawing.Color.White
        Me.Panel1495.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1495.Location = New System.Drawing.Point(350, 518)
        Me.Panel1495.Name = "Panel1495"
        Me.Panel1495.Size = New System.Drawing.Size(15, 15)
        Me.Panel1495.TabIndex = 1751
        '
        'Panel1496
        '
        Me.Panel1496.BackColor = System.Drawing.Color.White
        Me.Panel1496.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1496.Location = New System.Drawing.Point(336, 518)
        Me.Panel1496.Name = "Panel1496"
        Me.Panel1496.Size = New System.Drawing.Size(15, 15)
        Me.Panel1496.TabIndex = 1750
        '
        'Panel1497
        '
        Me.Panel1497.BackColor = System.Drawing.Color.White
        Me.Panel1497.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1497.Location = New System.Drawing.Point(322, 518)
        Me.Panel1497.Name = "Panel1497"
        Me.Panel1497.Size = New System.Drawing.Size(15, 15)
        Me.Panel1497.TabIndex = 1749
        '
        'Panel1498
        '
        Me.Panel1498.BackColor = System.Drawing.Color.White
        Me.Panel1498.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1498.Location = New System.Drawing.Point(308, 518)
        Me.Panel1498.Name = "Panel1498"
        Me.Panel1498.Size = New System.Drawing.Size(15, 15)
        Me.Panel1498.TabIndex = 1748
        '
        'Panel1499
        '
        Me.Panel1499.BackColor = System.Drawing.Color.White
        Me.Panel1499.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1499.Location = New System.Drawing.Point(294, 518)
        Me.Panel1499.Name = "Panel1499"
        Me.Panel1499.Size = New System.Drawing.Size(15, 15)
        Me.Panel1499.TabIndex = 1747
        '
        'Panel1500
        '
        Me.Panel1500.BackColor = System.Drawing.Color.White
        Me.Panel1500.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1500.Location = New System.Drawing.Point(280, 518)
        Me.Panel1500.Name = "Panel1500"
        Me.Panel1500.Size = New System.Drawing.Size(15, 15)
        Me.Panel1500.TabIndex = 1746
        '
        'Panel1501
        '
        Me.Panel1501.BackColor = System.Drawing.Color.White
        Me.Panel1501.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1501.Location = New System.Drawing.Point(266, 518)
        Me.Panel1501.Name = "Panel1501"
        Me.Panel1501.Size = New System.Drawing.Size(15, 15)
        Me.Panel1501.TabIndex = 1745
        '
        'Panel1502
        '
        Me.Panel1502.BackColor = System.Drawing.Color.White
        Me.Panel1502.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1502.Location = New System.Drawing.Point(252, 518)
        Me.Panel1502.Name = "Panel1502"
        Me.Panel1502.Size = New System.Drawing.Size(15, 15)
        Me.Panel1502.TabIndex = 1744
        '
        'Panel1503
        '
        Me.Panel1503.BackColor = System.Drawing.Color.White
        Me.Panel1503.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1503.Location = New System.Drawing.Point(238, 518)
        Me.Panel1503.Name = "Panel1503"
        Me.Panel1503.Size = New System.Drawing.Size(15, 15)
        Me.Panel1503.TabIndex = 1743
        '
        'Panel1504
        '
        Me.Panel1504.BackColor = System.Drawing.Color.White
        Me.Panel1504.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1504.Location = New System.Drawing.Point(224, 518)
        Me.Panel1504.Name = "Panel1504"
        Me.Panel1504.Size = New System.Drawing.Size(15, 15)
        Me.Panel1504.TabIndex = 1742
        '
        'Panel1505
        '
        Me.Panel1505.BackColor = System.Drawing.Color.White
        Me.Panel1505.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1505.Location = New System.Drawing.Point(210, 518)
        Me.Panel1505.Name = "Panel1505"
        Me.Panel1505.Size = New System.Drawing.Size(15, 15)
        Me.Panel1505.TabIndex = 1741
        '
        'Panel1506
        '
        Me.Panel1506.BackColor = System.Drawing.Color.White
        Me.Panel1506.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1506.Location = New System.Drawing.Point(196, 518)
        Me.Panel1506.Name = "Panel1506"
        Me.Panel1506.Size = New System.Drawing.Size(15, 15)
        Me.Panel1506.TabIndex = 1740
        '
        'Panel1507
        '
        Me.Panel1507.BackColor = System.Drawing.Color.White
        Me.Panel1507.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1507.Location = New System.Drawing.Point(182, 518)
        Me.Panel1507.Name = "Panel1507"
        Me.Panel1507.Size = New System.Drawing.Size(15, 15)
        Me.Panel1507.TabIndex = 1739
        '
        'Panel1508
        '
        Me.Panel1508.BackColor = System.Drawing.Color.White
        Me.Panel1508.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1508.Location = New System.Drawing.Point(168, 518)
        Me.Panel1508.Name = "Panel1508"
        Me.Panel1508.Size = New System.Drawing.Size(15, 15)
        Me.Panel1508.TabIndex = 1738
        '
        'Panel1509
        '
        Me.Panel1509.BackColor = System.Drawing.Color.White
        Me.Panel1509.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1509.Location = New System.Drawing.Point(154, 518)
        Me.Panel1509.Name = "Panel1509"
        Me.Panel1509.Size = New System.Drawing.Size(15, 15)
        Me.Panel1509.TabIndex = 1737
        '
        'Panel1510
        '
        Me.Panel1510.BackColor = System.Drawing.Color.White
        Me.Panel1510.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1510.Location = New System.Drawing.Point(140, 518)
        Me.Panel1510.Name = "Panel1510"
        Me.Panel1510.Size = New System.Drawing.Size(15, 15)
        Me.Panel1510.TabIndex = 1736
        '
        'Panel1511
        '
        Me.Panel1511.BackColor = System.Drawing.Color.White
        Me.Panel1511.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1511.Location = New System.Drawing.Point(126, 518)
        Me.Panel1511.Name = "Panel1511"
        Me.Panel1511.Size = New System.Drawing.Size(15, 15)
        Me.Panel1511.TabIndex = 1735
        '
        'Panel1512
        '
        Me.Panel1512.BackColor = System.Drawing.Color.White
        Me.Panel1512.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1512.Location = New System.Drawing.Point(112, 518)
        Me.Panel1512.Name = "Panel1512"
        Me.Panel1512.Size = New System.Drawing.Size(15, 15)
        Me.Panel1512.TabIndex = 1734
        '
        'Panel1513
        '
        Me.Panel1513.BackColor = System.Drawing.Color.White
        Me.Panel1513.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1513.Location = New System.Drawing.Point(98, 518)
        Me.Panel1513.Name = "Panel1513"
        Me.Panel1513.Size = New System.Drawing.Size(15, 15)
        Me.Panel1513.TabIndex = 1733
        '
        'Panel1514
        '
        Me.Panel1514.BackColor = System.Drawing.Color.White
        Me.Panel1514.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1514.Location = New System.Drawing.Point(84, 518)
        Me.Panel1514.Name = "Panel1514"
        Me.Panel1514.Size = New System.Drawing.Size(15, 15)
        Me.Panel1514.TabIndex = 1732
        '
        'Panel1515
        '
        Me.Panel1515.BackColor = System.Drawing.Color.White
        Me.Panel1515.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1515.Location = New System.Drawing.Point(70, 518)
        Me.Panel1515.Name = "Panel1515"
        Me.Panel1515.Size = New System.Drawing.Size(15, 15)
        Me.Panel1515.TabIndex = 1731
        '
        'Panel1516
        '
        Me.Panel1516.BackColor = System.Drawing.Color.White
        Me.Panel1516.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1516.Location = New System.Drawing.Point(56, 518)
        Me.Panel1516.Name = "Panel1516"
        Me.Panel1516.Size = New System.Drawing.Size(15, 15)
        Me.Panel1516.TabIndex = 1730
        '
        'Panel1517
        '
        Me.Panel1517.BackColor = System.Drawing.Color.White
        Me.Panel1517.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1517.Location = New System.Drawing.Point(42, 518)
        Me.Panel1517.Name = "Panel1517"
        Me.Panel1517.Size = New System.Drawing.Size(15, 15)
        Me.Panel1517.TabIndex = 1729
        '
        'Panel1518
        '
        Me.Panel1518.BackColor = System.Drawing.Color.White
        Me.Panel1518.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1518.Location = New System.Drawing.Point(28, 518)
        Me.Panel1518.Name = "Panel1518"
        Me.Panel1518.Size = New System.Drawing.Size(15, 15)
        Me.Panel1518.TabIndex = 1728
        '
        'Panel1519
        '
        Me.Panel1519.BackColor = System.Drawing.Color.White
        Me.Panel1519.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1519.Location = New System.Drawing.Point(14, 518)
        Me.Panel1519.Name = "Panel1519"
        Me.Panel1519.Size = New System.Drawing.Size(15, 15)
        Me.Panel1519.TabIndex = 1727
        '
        'Panel1520
        '
        Me.Panel1520.BackColor = System.Drawing.Color.White
        Me.Panel1520.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1520.Location = New System.Drawing.Point(0, 518)
        Me.Panel1520.Name = "Panel1520"
        Me.Panel1520.Size = New System.Drawing.Size(15, 15)
        Me.Panel1520.TabIndex = 1726
        '
        'Panel1441
        '
        Me.Panel1441.BackColor = System.Drawing.Color.White
        Me.Panel1441.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1441.Location = New System.Drawing.Point(546, 504)
        Me.Panel1441.Name = "Panel1441"
        Me.Panel1441.Size = New System.Drawing.Size(15, 15)
        Me.Panel1441.TabIndex = 1725
        '
        'Panel1442
        '
        Me.Panel1442.BackColor = System.Drawing.Color.White
        Me.Panel1442.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1442.Location = New System.Drawing.Point(532, 504)
        Me.Panel1442.Name = "Panel1442"
        Me.Panel1442.Size = New System.Drawing.Size(15, 15)
        Me.Panel1442.TabIndex = 1724
        '
        'Panel1443
        '
        Me.Panel1443.BackColor = System.Drawing.Color.White
        Me.Panel1443.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1443.Location = New System.Drawing.Point(518, 504)
        Me.Panel1443.Name = "Panel1443"
        Me.Panel1443.Size = New System.Drawing.Size(15, 15)
        Me.Panel1443.TabIndex = 1723
        '
        'Panel1444
        '
        Me.Panel1444.BackColor = System.Drawing.Color.White
        Me.Panel1444.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1444.Location = New System.Drawing.Point(504, 504)
        Me.Panel1444.Name = "Panel1444"
        Me.Panel1444.Size = New System.Drawing.Size(15, 15)
        Me.Panel1444.TabIndex = 1722
        '
        'Panel1445
        '
        Me.Panel1445.BackColor = System.Drawing.Color.White
        Me.Panel1445.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1445.Location = New System.Drawing.Point(490, 504)
        Me.Panel1445.Name = "Panel1445"
        Me.Panel1445.Size = New System.Drawing.Size(15, 15)
        Me.Panel1445.TabIndex = 1721
        '
        'Panel1446
        '
        Me.Panel1446.BackColor = System.Drawing.Color.White
        Me.Panel1446.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1446.Location = New System.Drawing.Point(476, 504)
        Me.Panel1446.Name = "Panel1446"
        Me.Panel1446.Size = New System.Drawing.Size(15, 15)
        Me.Panel1446.TabIndex = 1720
        '
        'Panel1447
        '
        Me.Panel1447.BackColor = System.Drawing.Color.White
        Me.Panel1447.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1447.Location = New System.Drawing.Point(462, 504)
        Me.Panel1447.Name = "Panel1447"
        Me.Panel1447.Size = New System.Drawing.Size(15, 15)
        Me.Panel1447.TabIndex = 1719
        '
        'Panel1448
        '
        Me.Panel1448.BackColor = System.Drawing.Color.White
        Me.Panel1448.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1448.Location = New System.Drawing.Point(448, 504)
        Me.Panel1448.Name = "Panel1448"
        Me.Panel1448.Size = New System.Drawing.Size(15, 15)
        Me.Panel1448.TabIndex = 1718
        '
        'Panel1449
        '
        Me.Panel1449.BackColor = System.Drawing.Color.White
        Me.Panel1449.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1449.Location = New System.Drawing.Point(434, 504)
        Me.Panel1449.Name = "Panel1449"
        Me.Panel1449.Size = New System.Drawing.Size(15, 15)
        Me.Panel1449.TabIndex = 1717
        '
        'Panel1450
        '
        Me.Panel1450.BackColor = System.Drawing.Color.White
        Me.Panel1450.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1450.Location = New System.Drawing.Point(420, 504)
        Me.Panel1450.Name = "Panel1450"
        Me.Panel1450.Size = New System.Drawing.Size(15, 15)
        Me.Panel1450.TabIndex = 1716
        '
        'Panel1451
        '
        Me.Panel1451.BackColor = System.Drawing.Color.White
        Me.Panel1451.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1451.Location = New System.Drawing.Point(406, 504)
        Me.Panel1451.Name = "Panel1451"
        Me.Panel1451.Size = New System.Drawing.Size(15, 15)
        Me.Panel1451.TabIndex = 1715
        '
        'Panel1452
        '
        Me.Panel1452.BackColor = System.Drawing.Color.White
        Me.Panel1452.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1452.Location = New System.Drawing.Point(392, 504)
        Me.Panel1452.Name = "Panel1452"
        Me.Panel1452.Size = New System.Drawing.Size(15, 15)
        Me.Panel1452.TabIndex = 1714
        '
        'Panel1453
        '
        Me.Panel1453.BackColor = System.Drawing.Color.White
        Me.Panel1453.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1453.Location = New System.Drawing.Point(378, 504)
        Me.Panel1453.Name = "Panel1453"
        Me.Panel1453.Size = New System.Drawing.Size(15, 15)
        Me.Panel1453.TabIndex = 1713
        '
        'Panel1454
        '
        Me.Panel1454.BackColor = System.Drawing.Color.White
        Me.Panel1454.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1454.Location = New System.Drawing.Point(364, 504)
        Me.Panel1454.Name = "Panel1454"
        Me.Panel1454.Size = New System.Drawing.Size(15, 15)
        Me.Panel1454.TabIndex = 1712
        '
        'Panel1455
        '
        Me.Panel1455.BackColor = System.Drawing.Color.White
        Me.Panel1455.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1455.Location = New System.Drawing.Point(350, 504)
        Me.Panel1455.Name = "Panel1455"
        Me.Panel1455.Size = New System.Drawing.Size(15, 15)
        Me.Panel1455.TabIndex = 1711
        '
        'Panel1456
        '
        Me.Panel1456.BackColor = System.Drawing.Color.White
        Me.Panel1456.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1456.Location = New System.Drawing.Point(336, 504)
        Me.Panel1456.Name = "Panel1456"
        Me.Panel1456.Size = New System.Drawing.Size(15, 15)
        Me.Panel1456.TabIndex = 1710
        '
        'Panel1457
        '
        Me.Panel1457.BackColor = System.Drawing.Color.White
        Me.Panel1457.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1457.Location = New System.Drawing.Point(322, 504)
        Me.Panel1457.Name = "Panel1457"
        Me.Panel1457.Size = New System.Drawing.Size(15, 15)
        Me.Panel1457.TabIndex = 1709
        '
        'Panel1458
        '
        Me.Panel1458.BackColor = System.Drawing.Color.White
        Me.Panel1458.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1458.Location = New System.Drawing.Point(308, 504)
        Me.Panel1458.Name = "Panel1458"
        Me.Panel1458.Size = New System.Drawing.Size(15, 15)
        Me.Panel1458.TabIndex = 1708
        '
        'Panel1459
        '
        Me.Panel1459.BackColor = System.Drawing.Color.White
        Me.Panel1459.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1459.Location = New System.Drawing.Point(294, 504)
        Me.Panel1459.Name = "Panel1459"
        Me.Panel1459.Size = New System.Drawing.Size(15, 15)
        Me.Panel1459.TabIndex = 1707
        '
        'Panel1460
        '
        Me.Panel1460.BackColor = System.Drawing.Color.White
        Me.Panel1460.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1460.Location = New System.Drawing.Point(280, 504)
        Me.Panel1460.Name = "Panel1460"
        Me.Panel1460.Size = New System.Drawing.Size(15, 15)
        Me.Panel1460.TabIndex = 1706
        '
        'Panel1461
        '
        Me.Panel1461.BackColor = System.Drawing.Color.White
        Me.Panel1461.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1461.Location = New System.Drawing.Point(266, 504)
        Me.Panel1461.Name = "Panel1461"
        Me.Panel1461.Size = New System.Drawing.Size(15, 15)
        Me.Panel1461.TabIndex = 1705
        '
        'Panel1462
        '
        Me.Panel1462.BackColor = System.Drawing.Color.White
        Me.Panel1462.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1462.Location = New System.Drawing.Point(252, 504)
        Me.Panel1462.Name = "Panel1462"
        Me.Panel1462.Size = New System.Drawing.Size(15, 15)
        Me.Panel1462.TabIndex = 1704
        '
        'Panel1463
        '
        Me.Panel1463.BackColor = System.Drawing.Color.White
        Me.Panel1463.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1463.Location = New System.Drawing.Point(238, 504)
        Me.Panel1463.Name = "Panel1463"
        Me.Panel1463.Size = New System.Drawing.Size(15, 15)
        Me.Panel1463.TabIndex = 1703
        '
        'Panel1464
        '
        Me.Panel1464.BackColor = System.Drawing.Color.White
        Me.Panel1464.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1464.Location = New System.Drawing.Point(224, 504)
        Me.Panel1464.Name = "Panel1464"
        Me.Panel1464.Size = New System.Drawing.Size(15, 15)
        Me.Panel1464.TabIndex = 1702
        '
        'Panel1465
        '
        Me.Panel1465.BackColor = System.Drawing.Color.White
        Me.Panel1465.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1465.Location = New System.Drawing.Point(210, 504)
        Me.Panel1465.Name = "Panel1465"
        Me.Panel1465.Size = New System.Drawing.Size(15, 15)
        Me.Panel1465.TabIndex = 1701
        '
        'Panel1466
        '
        Me.Panel1466.BackColor = System.Drawing.Color.White
        Me.Panel1466.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1466.Location = New System.Drawing.Point(196, 504)
        Me.Panel1466.Name = "Panel1466"
        Me.Panel1466.Size = New System.Drawing.Size(15, 15)
        Me.Panel1466.TabIndex = 1700
        '
        'Panel1467
        '
        Me.Panel1467.BackColor = System.Drawing.Color.White
        Me.Panel1467.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1467.Location = New System.Drawing.Point(182, 504)
        Me.Panel1467.Name = "Panel1467"
        Me.Panel1467.Size = New System.Drawing.Size(15, 15)
        Me.Panel1467.TabIndex = 1699
        '
        'Panel1468
        '
        Me.Panel1468.BackColor = System.Drawing.Color.White
        Me.Panel1468.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1468.Location = New System.Drawing.Point(168, 504)
        Me.Panel1468.Name = "Panel1468"
        Me.Panel1468.Size = New System.Drawing.Size(15, 15)
        Me.Panel1468.TabIndex = 1698
        '
        'Panel1469
        '
        Me.Panel1469.BackColor = System.Drawing.Color.White
        Me.Panel1469.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1469.Location = New System.Drawing.Point(154, 504)
        Me.Panel1469.Name = "Panel1469"
        Me.Panel1469.Size = New System.Drawing.Size(15, 15)
        Me.Panel1469.TabIndex = 1697
        '
        'Panel1470
        '
        Me.Panel1470.BackColor = System.Drawing.Color.White
        Me.Panel1470.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1470.Location = New System.Drawing.Point(140, 504)
        Me.Panel1470.Name = "Panel1470"
        Me.Panel1470.Size = New System.Drawing.Size(15, 15)
        Me.Panel1470.TabIndex = 1696
        '
        'Panel1471
        '
        Me.Panel1471.BackColor = System.Drawing.Color.White
        Me.Panel1471.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1471.Location = New System.Drawing.Point(126, 504)
        Me.Panel1471.Name = "Panel1471"
        Me.Panel1471.Size = New System.Drawing.Size(15, 15)
        Me.Panel1471.TabIndex = 1695
        '
        'Panel1472
        '
        Me.Panel1472.BackColor = System.Drawing.Color.White
        Me.Panel1472.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1472.Location = New System.Drawing.Point(112, 504)
        Me.Panel1472.Name = "Panel1472"
        Me.Panel1472.Size = New System.Drawing.Size(15, 15)
        Me.Panel1472.TabIndex = 1694
        '
        'Panel1473
        '
        Me.Panel1473.BackColor = System.Drawing.Color.White
        Me.Panel1473.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1473.Location = New System.Drawing.Point(98, 504)
        Me.Panel1473.Name = "Panel1473"
        Me.Panel1473.Size = New System.Drawing.Size(15, 15)
        Me.Panel1473.TabIndex = 1693
        '
        'Panel1474
        '
        Me.Panel1474.BackColor = System.Drawing.Color.White
        Me.Panel1474.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1474.Location = New System.Drawing.Point(84, 504)
        Me.Panel1474.Name = "Panel1474"
        Me.Panel1474.Size = New System.Drawing.Size(15, 15)
        Me.Panel1474.TabIndex = 1692
        '
        'Panel1475
        '
        Me.Panel1475.BackColor = System.Drawing.Color.White
        Me.Panel1475.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1475.Location = New System.Drawing.Point(70, 504)
        Me.Panel1475.Name = "Panel1475"
        Me.Panel1475.Size = New System.Drawing.Size(15, 15)
        Me.Panel1475.TabIndex = 1691
        '
        'Panel1476
        '
        Me.Panel1476.BackColor = System.Drawing.Color.White
        Me.Panel1476.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1476.Location = New System.Drawing.Point(56, 504)
        Me.Panel1476.Name = "Panel1476"
        Me.Panel1476.Size = New System.Drawing.Size(15, 15)
        Me.Panel1476.TabIndex = 1690
        '
        'Panel1477
        '
        Me.Panel1477.BackColor = System.Drawing.Color.White
        Me.Panel1477.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1477.Location = New System.Drawing.Point(42, 504)
        Me.Panel1477.Name = "Panel1477"
        Me.Panel1477.Size = New System.Drawing.Size(15, 15)
        Me.Panel1477.TabIndex = 1689
        '
        'Panel1478
        '
        Me.Panel1478.BackColor = System.Drawing.Color.White
        Me.Panel1478.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1478.Location = New System.Drawing.Point(28, 504)
        Me.Panel1478.Name = "Panel1478"
        Me.Panel1478.Size = New System.Drawing.Size(15, 15)
        Me.Panel1478.TabIndex = 1688
        '
        'Panel1479
        '
        Me.Panel1479.BackColor = System.Drawing.Color.White
        Me.Panel1479.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1479.Location = New System.Drawing.Point(14, 504)
        Me.Panel1479.Name = "Panel1479"
        Me.Panel1479.Size = New System.Drawing.Size(15, 15)
        Me.Panel1479.TabIndex = 1687
        '
        'Panel1480
        '
        Me.Panel1480.BackColor = System.Drawing.Color.White
        Me.Panel1480.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1480.Location = New System.Drawing.Point(0, 504)
        Me.Panel1480.Name = "Panel1480"
        Me.Panel1480.Size = New System.Drawing.Size(15, 15)
        Me.Panel1480.TabIndex = 1686
        '
        'Panel1401
        '
        Me.Panel1401.BackColor = System.Drawing.Color.White
        Me.Panel1401.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1401.Location = New System.Drawing.Point(546, 490)
        Me.Panel1401.Name = "Panel1401"
        Me.Panel1401.Size = New System.Drawing.Size(15, 15)
        Me.Panel1401.TabIndex = 1685
        '
        'Panel1402
        '
        Me.Panel1402.BackColor = System.Drawing.Color.White
        Me.Panel1402.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1402.Location = New System.Drawing.Point(532, 490)
        Me.Panel1402.Name = "Panel1402"
        Me.Panel1402.Size = New System.Drawing.Size(15, 15)
        Me.Panel1402.TabIndex = 1684
        '
        'Panel1403
        '
        Me.Panel1403.BackColor = System.Drawing.Color.White
        Me.Panel1403.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1403.Location = New System.Drawing.Point(518, 490)
        Me.Panel1403.Name = "Panel1403"
        Me.Panel1403.Size = New System.Drawing.Size(15, 15)
        Me.Panel1403.TabIndex = 1683
        '
        'Panel1404
        '
        Me.Panel1404.BackColor = System.Drawing.Color.White
        Me.Panel1404.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1404.Location = New System.Drawing.Point(504, 490)
        Me.Panel1404.Name = "Panel1404"
        Me.Panel1404.Size = New System.Drawing.Size(15, 15)
        Me.Panel1404.TabIndex = 1682
        '
        'Panel1405
        '
        Me.Panel1405.BackColor = System.Drawing.Color.White
        Me.Panel1405.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1405.Location = New System.Drawing.Point(490, 490)
        Me.Panel1405.Name = "Panel1405"
        Me.Panel1405.Size = New System.Drawing.Size(15, 15)
        Me.Panel1405.TabIndex = 1681
        '
        'Panel1406
        '
        Me.Panel1406.BackColor = System.Drawing.Color.White
        Me.Panel1406.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1406.Location = New System.Drawing.Point(476, 490)
        Me.Panel1406.Name = "Panel1406"
        Me.Panel1406.Size = New System.Drawing.Size(15, 15)
        Me.Panel1406.TabIndex = 1680
        '
        'Panel1407
        '
        Me.Panel1407.BackColor = System.Drawing.Color.White
        Me.Panel1407.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1407.Location = New System.Drawing.Point(462, 490)
        Me.Panel1407.Name = "Panel1407"
        Me.Panel1407.Size = New System.Drawing.Size(15, 15)
        Me.Panel1407.TabIndex = 1679
        '
        'Panel1408
        '
        Me.Panel1408.BackColor = System.Drawing.Color.White
        Me.Panel1408.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1408.Location = New System.Drawing.Point(448, 490)
        Me.Panel1408.Name = "Panel1408"
        Me.Panel1408.Size = New System.Drawing.Size(15, 15)
        Me.Panel1408.TabIndex = 1678
        '
        'Panel1409
        '
        Me.Panel1409.BackColor = System.Drawing.Color.White
        Me.Panel1409.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1409.Location = New System.Drawing.Point(434, 490)
        Me.Panel1409.Name = "Panel1409"
        Me.Panel1409.Size = New System.Drawing.Size(15, 15)
        Me.Panel1409.TabIndex = 1677
        '
        'Panel1410
        '
        Me.Panel1410.BackColor = System.Drawing.Color.White
        Me.Panel1410.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1410.Location = New System.Drawing.Point(420, 490)
        Me.Panel1410.Name = "Panel1410"
        Me.Panel1410.Size = New System.Drawing.Size(15, 15)
        Me.Panel1410.TabIndex = 1676
        '
        'Panel1411
        '
        Me.Panel1411.BackColor = System.Drawing.Color.White
        Me.Panel1411.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1411.Location = New System.Drawing.Point(406, 490)
        Me.Panel1411.Name = "Panel1411"
        Me.Panel1411.Size = New System.Drawing.Size(15, 15)
        Me.Panel1411.TabIndex = 1675
        '
        'Panel1412
        '
        Me.Panel1412.BackColor = System.Drawing.Color.White
        Me.Panel1412.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1412.Location = New System.Drawing.Point(392, 490)
        Me.Panel1412.Name = "Panel1412"
        Me.Panel1412.Size = New System.Drawing.Size(15, 15)
        Me.Panel1412.TabIndex = 1674
        '
        'Panel1413
        '
        Me.Panel1413.BackColor = System.Drawing.Color.White
        Me.Panel1413.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1413.Location = New System.Drawing.Point(378, 490)
        Me.Panel1413.Name = "Panel1413"
        Me.Panel1413.Size = New System.Drawing.Size(15, 15)
        Me.Panel1413.TabIndex = 1673
        '
        'Panel1414
        '
        Me.Panel1414.BackColor = System.Drawing.Color.White
        Me.Panel1414.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1414.Location = New System.Drawing.Point(364, 490)
        Me.Panel1414.Name = "Panel1414"
        Me.Panel1414.Size = New System.Drawing.Size(15, 15)
        Me.Panel1414.TabIndex = 1672
        '
        'Panel1415
        '
        Me.Panel1415.BackColor = System.Drawing.Color.White
        Me.Panel1415.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1415.Location = New System.Drawing.Point(350, 490)
        Me.Panel1415.Name = "Panel1415"
        Me.Panel1415.Size = New System.Drawing.Size(15, 15)
        Me.Panel1415.TabIndex = 1671
        '
        'Panel1416
        '
        Me.Panel1416.BackColor = System.Drawing.Color.White
        Me.Panel1416.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1416.Location = New System.Drawing.Point(336, 490)
        Me.Panel1416.Name = "Panel1416"
        Me.Panel1416.Size = New System.Drawing.Size(15, 15)
        Me.Panel1416.TabIndex = 1670
        '
        'Panel1417
        '
        Me.Panel1417.BackColor = System.Drawing.Color.White
        Me.Panel1417.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1417.Location = New System.Drawing.Point(322, 490)
        Me.Panel1417.Name = "Panel1417"
        Me.Panel1417.Size = New System.Drawing.Size(15, 15)
        Me.Panel1417.TabIndex = 1669
        '
        'Panel1418
        '
        Me.Panel1418.BackColor = System.Drawing.Color.White
        Me.Panel1418.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1418.Location = New System.Drawing.Point(308, 490)
        Me.Panel1418.Name = "Panel1418"
        Me.Panel1418.Size = New System.Drawing.Size(15, 15)
        Me.Panel1418.TabIndex = 1668
        '
        'Panel1419
        '
        Me.Panel1419.BackColor = System.Drawing.Color.White
        Me.Panel1419.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1419.Location = New System.Drawing.Point(294, 490)
        Me.Panel1419.Name = "Panel1419"
        Me.Panel1419.Size = New System.Drawing.Size(15, 15)
        Me.Panel1419.TabIndex = 1667
        '
        'Panel1420
        '
        Me.Panel1420.BackColor = System.Drawing.Color.White
        Me.Panel1420.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1420.Location = New System.Drawing.Point(280, 490)
        Me.Panel1420.Name = "Panel1420"
        Me.Panel1420.Size = New System.Drawing.Size(15, 15)
        Me.Panel1420.TabIndex = 1666
        '
        'Panel1421
        '
        Me.Panel1421.BackColor = System.Drawing.Color.White
        Me.Panel1421.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1421.Location = New System.Drawing.Point(266, 490)
        Me.Panel1421.Name = "Panel1421"
        Me.Panel1421.Size = New System.Drawing.Size(15, 15)
        Me.Panel1421.TabIndex = 1665
        '
        'Panel1422
        '
        Me.Panel1422.BackColor = System.Drawing.Color.White
        Me.Panel1422.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1422.Location = New System.Drawing.Point(252, 490)
        Me.Panel1422.Name = "Panel1422"
        Me.Panel1422.Size = New System.Drawing.Size(15, 15)
        Me.Panel1422.TabIndex = 1664
        '
        'Panel1423
        '
        Me.Panel1423.BackColor = System.Drawing.Color.White
        Me.Panel1423.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1423.Location = New System.Drawing.Point(238, 490)
        Me.Panel1423.Name = "Panel1423"
        Me.Panel1423.Size = New System.Drawing.Size(15, 15)
        Me.Panel1423.TabIndex = 1663
        '
        'Panel1424
        '
        Me.Panel1424.BackColor = System.Drawing.Color.White
        Me.Panel1424.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1424.Location = New System.Drawing.Point(224, 490)
        Me.Panel1424.Name = "Panel1424"
        Me.Panel1424.Size = New System.Drawing.Size(15, 15)
        Me.Panel1424.TabIndex = 1662
        '
        'Panel1425
        '
        Me.Panel1425.BackColor = System.Drawing.Color.White
        Me.Panel1425.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1425.Location = New System.Drawing.Point(210, 490)
        Me.Panel1425.Name = "Panel1425"
        Me.Panel1425.Size = New System.Drawing.Size(15, 15)
        Me.Panel1425.TabIndex = 1661
        '
        'Panel1426
        '
        Me.Panel1426.BackColor = System.Drawing.Color.White
        Me.Panel1426.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1426.Location = New System.Drawing.Point(196, 490)
        Me.Panel1426.Name = "Panel1426"
        Me.Panel1426.Size = New System.Drawing.Size(15, 15)
        Me.Panel1426.TabIndex = 1660
        '
        'Panel1427
        '
        Me.Panel1427.BackColor = System.Drawing.Color.White
        Me.Panel1427.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1427.Location = New System.Drawing.Point(182, 490)
        Me.Panel1427.Name = "Panel1427"
        Me.Panel1427.Size = New System.Drawing.Size(15, 15)
        Me.Panel1427.TabIndex = 1659
        '
        'Panel1428
        '
        Me.Panel1428.BackColor = System.Drawing.Color.White
        Me.Panel1428.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1428.Location = New System.Drawing.Point(168, 490)
        Me.Panel1428.Name = "Panel1428"
        Me.Panel1428.Size = New System.Drawing.Size(15, 15)
        Me.Panel1428.TabIndex = 1658
        '
        'Panel1429
        '
        Me.Panel1429.BackColor = System.Drawing.Color.White
        Me.Panel1429.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1429.Location = New System.Drawing.Point(154, 490)
        Me.Panel1429.Name = "Panel1429"
        Me.Panel1429.Size = New System.Drawing.Size(15, 15)
        Me.Panel1429.TabIndex = 1657
        '
        'Panel1430
        '
        Me.Panel1430.BackColor = System.Drawing.Color.White
        Me.Panel1430.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1430.Location = New System.Drawing.Point(140, 490)
        Me.Panel1430.Name = "Panel1430"
        Me.Panel1430.Size = New System.Drawing.Size(15, 15)
        Me.Panel1430.TabIndex = 1656
        '
        'Panel1431
        '
        Me.Panel1431.BackColor = System.Drawing.Color.White
        Me.Panel1431.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1431.Location = New System.Drawing.Point(126, 490)
        Me.Panel1431.Name = "Panel1431"
        Me.Panel1431.Size = New System.Drawing.Size(15, 15)
        Me.Panel1431.TabIndex = 1655
        '
        'Panel1432
        '
        Me.Panel1432.BackColor = System.Drawing.Color.White
        Me.Panel1432.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1432.Location = New System.Drawing.Point(112, 490)
        Me.Panel1432.Name = "Panel1432"
        Me.Panel1432.Size = New System.Drawing.Size(15, 15)
        Me.Panel1432.TabIndex = 1654
        '
        'Panel1433
        '
        Me.Panel1433.BackColor = System.Drawing.Color.White
        Me.Panel1433.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1433.Location = New System.Drawing.Point(98, 490)
        Me.Panel1433.Name = "Panel1433"
        Me.Panel1433.Size = New System.Drawing.Size(15, 15)
        Me.Panel1433.TabIndex = 1653
        '
        'Panel1434
        '
        Me.Panel1434.BackColor = System.Drawing.Color.White
        Me.Panel1434.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1434.Location = New System.Drawing.Point(84, 490)
        Me.Panel1434.Name = "Panel1434"
        Me.Panel1434.Size = New System.Drawing.Size(15, 15)
        Me.Panel1434.TabIndex = 1652
        '
        'Panel1435
        '
        Me.Panel1435.BackColor = System.Drawing.Color.White
        Me.Panel1435.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1435.Location = New System.Drawing.Point(70, 490)
        Me.Panel1435.Name = "Panel1435"
        Me.Panel1435.Size = New System.Drawing.Size(15, 15)
        Me.Panel1435.TabIndex = 1651
        '
        'Panel1436
        '
        Me.Panel1436.BackColor = System.Drawing.Color.White
        Me.Panel1436.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1436.Location = New System.Drawing.Point(56, 490)
        Me.Panel1436.Name = "Panel1436"
        Me.Panel1436.Size = New System.Drawing.Size(15, 15)
        Me.Panel1436.TabIndex = 1650
        '
        'Panel1437
        '
        Me.Panel1437.BackColor = System.Drawing.Color.White
        Me.Panel1437.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1437.Location = New System.Drawing.Point(42, 490)
        Me.Panel1437.Name = "Panel1437"
        Me.Panel1437.Size = New System.Drawing.Size(15, 15)
        Me.Panel1437.TabIndex = 1649
        '
        'Panel1438
        '
        Me.Panel1438.BackColor = System.Drawing.Color.White
        Me.Panel1438.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1438.Location = New System.Drawing.Point(28, 490)
        Me.Panel1438.Name = "Panel1438"
        Me.Panel1438.Size = New System.Drawing.Size(15, 15)
        Me.Panel1438.TabIndex = 1648
        '
        'Panel1439
        '
        Me.Panel1439.BackColor = System.Drawing.Color.White
        Me.Panel1439.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1439.Location = New System.Drawing.Point(14, 490)
        Me.Panel1439.Name = "Panel1439"
        Me.Panel1439.Size = New System.Drawing.Size(15, 15)
        Me.Panel1439.TabIndex = 1647
        '
        'Panel1440
        '
        Me.Panel1440.BackColor = System.Drawing.Color.White
        Me.Panel1440.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1440.Location = New System.Drawing.Point(0, 490)
        Me.Panel1440.Name = "Panel1440"
        Me.Panel1440.Size = New System.Drawing.Size(15, 15)
        Me.Panel1440.TabIndex = 1646
        '
        'Panel1361
        '
        Me.Panel1361.BackColor = System.Drawing.Color.White
        Me.Panel1361.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1361.Location = New System.Drawing.Point(546, 476)
        Me.Panel1361.Name = "Panel1361"
        Me.Panel1361.Size = New System.Drawing.Size(15, 15)
        Me.Panel1361.TabIndex = 1645
        '
        'Panel1362
        '
        Me.Panel1362.BackColor = System.Drawing.Color.White
        Me.Panel1362.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1362.Location = New System.Drawing.Point(532, 476)
        Me.Panel1362.Name = "Panel1362"
        Me.Panel1362.Size = New System.Drawing.Size(15, 15)
        Me.Panel1362.TabIndex = 1644
        '
        'Panel1363
        '
        Me.Panel1363.BackColor = System.Drawing.Color.White
        Me.Panel1363.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1363.Location = New System.Drawing.Point(518, 476)
        Me.Panel1363.Name = "Panel1363"
        Me.Panel1363.Size = New System.Drawing.Size(15, 15)
        Me.Panel1363.TabIndex = 1643
        '
        'Panel1364
        '
        Me.Panel1364.BackColor = System.Drawing.Color.White
        Me.Panel1364.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1364.Location = New System.Drawing.Point(504, 476)
        Me.Panel1364.Name = "Panel1364"
        Me.Panel1364.Size = New System.Drawing.Size(15, 15)
        Me.Panel1364.TabIndex = 1642
        '
        'Panel1365
        '
        Me.Panel1365.BackColor = System.Drawing.Color.White
        Me.Panel1365.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1365.Location = New System.Drawing.Point(490, 476)
        Me.Panel1365.Name = "Panel1365"
        Me.Panel1365.Size = New System.Drawing.Size(15, 15)
        Me.Panel1365.TabIndex = 1641
        '
        'Panel1366
        '
        Me.Panel1366.BackColor = System.Drawing.Color.White
        Me.Panel1366.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1366.Location = New System.Drawing.Point(476, 476)
        Me.Panel1366.Name = "Panel1366"
        Me.Panel1366.Size = New System.Drawing.Size(15, 15)
        Me.Panel1366.TabIndex = 1640
        '
        'Panel1367
        '
        Me.Panel1367.BackColor = System.Drawing.Color.White
        Me.Panel1367.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1367.Location = New System.Drawing.Point(462, 476)
        Me.Panel1367.Name = "Panel1367"
        Me.Panel1367.Size = New System.Drawing.Size(15, 15)
        Me.Panel1367.TabIndex = 1639
        '
        'Panel1368
        '
        Me.Panel1368.BackColor = System.Drawing.Color.White
        Me.Panel1368.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1368.Location = New System.Drawing.Point(448, 476)
        Me.Panel1368.Name = "Panel1368"
        Me.Panel1368.Size = New System.Drawing.Size(15, 15)
        Me.Panel1368.TabIndex = 1638
        '
        'Panel1369
        '
        Me.Panel1369.BackColor = System.Drawing.Color.White
        Me.Panel1369.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1369.Location = New System.Drawing.Point(434, 476)
        Me.Panel1369.Name = "Panel1369"
        Me.Panel1369.Size = New System.Drawing.Size(15, 15)
        Me.Panel1369.TabIndex = 1637
        '
        'Panel1370
        '
        Me.Panel1370.BackColor = System.Drawing.Color.White
        Me.Panel1370.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1370.Location = New System.Drawing.Point(420, 476)
        Me.Panel1370.Name = "Panel1370"
        Me.Panel1370.Size = New System.Drawing.Size(15, 15)
        Me.Panel1370.TabIndex = 1636
        '
        'Panel1371
        '
        Me.Panel1371.BackColor = System.Drawing.Color.White
        Me.Panel1371.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1371.Location = New System.Drawing.Point(406, 476)
        Me.Panel1371.Name = "Panel1371"
        Me.Panel1371.Size = New System.Drawing.Size(15, 15)
        Me.Panel1371.TabIndex = 1635
        '
        'Panel1372
        '
        Me.Panel1372.BackColor = System.Drawing.Color.White
        Me.Panel1372.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1372.Location = New System.Drawing.Point(392, 476)
        Me.Panel1372.Name = "Panel1372"
        Me.Panel1372.Size = New System.Drawing.Size(15, 15)
        Me.Panel1372.TabIndex = 1634
        '
        'Panel1373
        '
        Me.Panel1373.BackColor = System.Drawing.Color.White
        Me.Panel1373.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1373.Location = New System.Drawing.Point(378, 476)
        Me.Panel1373.Name = "Panel1373"
        Me.Panel1373.Size = New System.Drawing.Size(15, 15)
        Me.Panel1373.TabIndex = 1633
        '
        'Panel1374
        '
        Me.Panel1374.BackColor = System.Drawing.Color.White
        Me.Panel1374.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1374.Location = New System.Drawing.Point(364, 476)
        Me.Panel1374.Name = "Panel1374"
        Me.Panel1374.Size = New System.Drawing.Size(15, 15)
        Me.Panel1374.TabIndex = 1632
        '
        'Panel1375
        '
        Me.Panel1375.BackColor = System.Drawing.Color.White
        Me.Panel1375.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1375.Location = New System.Drawing.Point(350, 476)
        Me.Panel1375.Name = "Panel1375"
        Me.Panel1375.Size = New System.Drawing.Size(15, 15)
        Me.Panel1375.TabIndex = 1631
        '
        'Panel1376
        '
        Me.Panel1376.BackColor = System.Drawing.Color.White
        Me.Panel1376.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1376.Location = New System.Drawing.Point(336, 476)
        Me.Panel1376.Name = "Panel1376"
        Me.Panel1376.Size = New System.Drawing.Size(15, 15)
        Me.Panel1376.TabIndex = 1630
        '
        'Panel1377
        '
        Me.Panel1377.BackColor = System.Drawing.Color.White
        Me.Panel1377.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1377.Location = New System.Drawing.Point(322, 476)
        Me.Panel1377.Name = "Panel1377"
        Me.Panel1377.Size = New System.Drawing.Size(15, 15)
        Me.Panel1377.TabIndex = 1629
        '
        'Panel1378
        '
        Me.Panel1378.BackColor = System.Drawing.Color.White
        Me.Panel1378.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1378.Location = New System.Drawing.Point(308, 476)
        Me.Panel1378.Name = "Panel1378"
        Me.Panel1378.Size = New System.Drawing.Size(15, 15)
        Me.Panel1378.TabIndex = 1628
        '
        'Panel1379
        '
        Me.Panel1379.BackColor = System.Drawing.Color.White
        Me.Panel1379.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1379.Location = New System.Drawing.Point(294, 476)
        Me.Panel1379.Name = "Panel1379"
        Me.Panel1379.Size = New System.Drawing.Size(15, 15)
        Me.Panel1379.TabIndex = 1627
        '
        'Panel1380
        '
        Me.Panel1380.BackColor = System.Drawing.Color.White
        Me.Panel1380.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1380.Location = New System.Drawing.Point(280, 476)
        Me.Panel1380.Name = "Panel1380"
        Me.Panel1380.Size = New System.Drawing.Size(15, 15)
        Me.Panel1380.TabIndex = 1626
        '
        'Panel1381
        '
        Me.Panel1381.BackColor = System.Drawing.Color.White
        Me.Panel1381.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1381.Location = New System.Drawing.Point(266, 476)
        Me.Panel1381.Name = "Panel1381"
    End Sub
End Class
