Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        '
        'Panel1524
        '
        Me.Panel1524.Size = New System.Drawing.Size(15, 15)
        Me.Panel1524.TabIndex = 1802
        '
        'Panel1525
        '
        Me.Panel1525.BackColor = System.Drawing.Color.White
        Me.Panel1525.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1525.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1525.Location = New System.Drawing.Point(490, 532)
        Me.Panel1525.Name = "Panel1525"
        Me.Panel1525.Size = New System.Drawing.Size(15, 15)
        Me.Panel1525.TabIndex = 1801
        '
        'Panel1526
        '
        Me.Panel1526.BackColor = System.Drawing.Color.White
        Me.Panel1526.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1526.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1526.Location = New System.Drawing.Point(476, 532)
        Me.Panel1526.Name = "Panel1526"
        Me.Panel1526.Size = New System.Drawing.Size(15, 15)
        Me.Panel1526.TabIndex = 1800
        '
        'Panel1527
        '
        Me.Panel1527.BackColor = System.Drawing.Color.White
        Me.Panel1527.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1527.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1527.Location = New System.Drawing.Point(462, 532)
        Me.Panel1527.Name = "Panel1527"
        Me.Panel1527.Size = New System.Drawing.Size(15, 15)
        Me.Panel1527.TabIndex = 1799
        '
        'Panel1528
        '
        Me.Panel1528.BackColor = System.Drawing.Color.White
        Me.Panel1528.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1528.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1528.Location = New System.Drawing.Point(448, 532)
        Me.Panel1528.Name = "Panel1528"
        Me.Panel1528.Size = New System.Drawing.Size(15, 15)
        Me.Panel1528.TabIndex = 1798
        '
        'Panel1529
        '
        Me.Panel1529.BackColor = System.Drawing.Color.White
        Me.Panel1529.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1529.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1529.Location = New System.Drawing.Point(434, 532)
        Me.Panel1529.Name = "Panel1529"
        Me.Panel1529.Size = New System.Drawing.Size(15, 15)
        Me.Panel1529.TabIndex = 1797
        '
        'Panel1530
        '
        Me.Panel1530.BackColor = System.Drawing.Color.White
        Me.Panel1530.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1530.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1530.Location = New System.Drawing.Point(420, 532)
        Me.Panel1530.Name = "Panel1530"
        Me.Panel1530.Size = New System.Drawing.Size(15, 15)
        Me.Panel1530.TabIndex = 1796
        '
        'Panel1531
        '
        Me.Panel1531.BackColor = System.Drawing.Color.White
        Me.Panel1531.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1531.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1531.Location = New System.Drawing.Point(406, 532)
        Me.Panel1531.Name = "Panel1531"
        Me.Panel1531.Size = New System.Drawing.Size(15, 15)
        Me.Panel1531.TabIndex = 1795
        '
        'Panel1532
        '
        Me.Panel1532.BackColor = System.Drawing.Color.White
        Me.Panel1532.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1532.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1532.Location = New System.Drawing.Point(392, 532)
        Me.Panel1532.Name = "Panel1532"
        Me.Panel1532.Size = New System.Drawing.Size(15, 15)
        Me.Panel1532.TabIndex = 1794
        '
        'Panel1533
        '
        Me.Panel1533.BackColor = System.Drawing.Color.White
        Me.Panel1533.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1533.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1533.Location = New System.Drawing.Point(378, 532)
        Me.Panel1533.Name = "Panel1533"
        Me.Panel1533.Size = New System.Drawing.Size(15, 15)
        Me.Panel1533.TabIndex = 1793
        '
        'Panel1534
        '
        Me.Panel1534.BackColor = System.Drawing.Color.White
        Me.Panel1534.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1534.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1534.Location = New System.Drawing.Point(364, 532)
        Me.Panel1534.Name = "Panel1534"
        Me.Panel1534.Size = New System.Drawing.Size(15, 15)
        Me.Panel1534.TabIndex = 1792
        '
        'Panel1535
        '
        Me.Panel1535.BackColor = System.Drawing.Color.White
        Me.Panel1535.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1535.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1535.Location = New System.Drawing.Point(350, 532)
        Me.Panel1535.Name = "Panel1535"
        Me.Panel1535.Size = New System.Drawing.Size(15, 15)
        Me.Panel1535.TabIndex = 1791
        '
        'Panel1536
        '
        Me.Panel1536.BackColor = System.Drawing.Color.White
        Me.Panel1536.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1536.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1536.Location = New System.Drawing.Point(336, 532)
        Me.Panel1536.Name = "Panel1536"
        Me.Panel1536.Size = New System.Drawing.Size(15, 15)
        Me.Panel1536.TabIndex = 1790
        '
        'Panel1537
        '
        Me.Panel1537.BackColor = System.Drawing.Color.White
        Me.Panel1537.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1537.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1537.Location = New System.Drawing.Point(322, 532)
        Me.Panel1537.Name = "Panel1537"
        Me.Panel1537.Size = New System.Drawing.Size(15, 15)
        Me.Panel1537.TabIndex = 1789
        '
        'Panel1538
        '
        Me.Panel1538.BackColor = System.Drawing.Color.White
        Me.Panel1538.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1538.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1538.Location = New System.Drawing.Point(308, 532)
        Me.Panel1538.Name = "Panel1538"
        Me.Panel1538.Size = New System.Drawing.Size(15, 15)
        Me.Panel1538.TabIndex = 1788
        '
        'Panel1539
        '
        Me.Panel1539.BackColor = System.Drawing.Color.White
        Me.Panel1539.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1539.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1539.Location = New System.Drawing.Point(294, 532)
        Me.Panel1539.Name = "Panel1539"
        Me.Panel1539.Size = New System.Drawing.Size(15, 15)
        Me.Panel1539.TabIndex = 1787
        '
        'Panel1540
        '
        Me.Panel1540.BackColor = System.Drawing.Color.White
        Me.Panel1540.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1540.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1540.Location = New System.Drawing.Point(280, 532)
        Me.Panel1540.Name = "Panel1540"
        Me.Panel1540.Size = New System.Drawing.Size(15, 15)
        Me.Panel1540.TabIndex = 1786
        '
        'Panel1541
        '
        Me.Panel1541.BackColor = System.Drawing.Color.White
        Me.Panel1541.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1541.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1541.Location = New System.Drawing.Point(266, 532)
        Me.Panel1541.Name = "Panel1541"
        Me.Panel1541.Size = New System.Drawing.Size(15, 15)
        Me.Panel1541.TabIndex = 1785
        '
        'Panel1542
        '
        Me.Panel1542.BackColor = System.Drawing.Color.White
        Me.Panel1542.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1542.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1542.Location = New System.Drawing.Point(252, 532)
        Me.Panel1542.Name = "Panel1542"
        Me.Panel1542.Size = New System.Drawing.Size(15, 15)
        Me.Panel1542.TabIndex = 1784
        '
        'Panel1543
        '
        Me.Panel1543.BackColor = System.Drawing.Color.White
        Me.Panel1543.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1543.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1543.Location = New System.Drawing.Point(238, 532)
        Me.Panel1543.Name = "Panel1543"
        Me.Panel1543.Size = New System.Drawing.Size(15, 15)
        Me.Panel1543.TabIndex = 1783
        '
        'Panel1544
        '
        Me.Panel1544.BackColor = System.Drawing.Color.White
        Me.Panel1544.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1544.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1544.Location = New System.Drawing.Point(224, 532)
        Me.Panel1544.Name = "Panel1544"
        Me.Panel1544.Size = New System.Drawing.Size(15, 15)
        Me.Panel1544.TabIndex = 1782
        '
        'Panel1545
        '
        Me.Panel1545.BackColor = System.Drawing.Color.White
        Me.Panel1545.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1545.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1545.Location = New System.Drawing.Point(210, 532)
        Me.Panel1545.Name = "Panel1545"
        Me.Panel1545.Size = New System.Drawing.Size(15, 15)
        Me.Panel1545.TabIndex = 1781
        '
        'Panel1546
        '
        Me.Panel1546.BackColor = System.Drawing.Color.White
        Me.Panel1546.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1546.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1546.Location = New System.Drawing.Point(196, 532)
        Me.Panel1546.Name = "Panel1546"
        Me.Panel1546.Size = New System.Drawing.Size(15, 15)
        Me.Panel1546.TabIndex = 1780
        '
        'Panel1547
        '
        Me.Panel1547.BackColor = System.Drawing.Color.White
        Me.Panel1547.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1547.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1547.Location = New System.Drawing.Point(182, 532)
        Me.Panel1547.Name = "Panel1547"
        Me.Panel1547.Size = New System.Drawing.Size(15, 15)
        Me.Panel1547.TabIndex = 1779
        '
        'Panel1548
        '
        Me.Panel1548.BackColor = System.Drawing.Color.White
        Me.Panel1548.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1548.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1548.Location = New System.Drawing.Point(168, 532)
        Me.Panel1548.Name = "Panel1548"
        Me.Panel1548.Size = New System.Drawing.Size(15, 15)
        Me.Panel1548.TabIndex = 1778
        '
        'Panel1549
        '
        Me.Panel1549.BackColor = System.Drawing.Color.White
        Me.Panel1549.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1549.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1549.Location = New System.Drawing.Point(154, 532)
        Me.Panel1549.Name = "Panel1549"
        Me.Panel1549.Size = New System.Drawing.Size(15, 15)
        Me.Panel1549.TabIndex = 1777
        '
        'Panel1550
        '
        Me.Panel1550.BackColor = System.Drawing.Color.White
        Me.Panel1550.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1550.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1550.Location = New System.Drawing.Point(140, 532)
        Me.Panel1550.Name = "Panel1550"
        Me.Panel1550.Size = New System.Drawing.Size(15, 15)
        Me.Panel1550.TabIndex = 1776
        '
        'Panel1551
        '
        Me.Panel1551.BackColor = System.Drawing.Color.White
        Me.Panel1551.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1551.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1551.Location = New System.Drawing.Point(126, 532)
        Me.Panel1551.Name = "Panel1551"
        Me.Panel1551.Size = New System.Drawing.Size(15, 15)
        Me.Panel1551.TabIndex = 1775
        '
        'Panel1552
        '
        Me.Panel1552.BackColor = System.Drawing.Color.White
        Me.Panel1552.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1552.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1552.Location = New System.Drawing.Point(112, 532)
        Me.Panel1552.Name = "Panel1552"
        Me.Panel1552.Size = New System.Drawing.Size(15, 15)
        Me.Panel1552.TabIndex = 1774
        '
        'Panel1553
        '
        Me.Panel1553.BackColor = System.Drawing.Color.White
        Me.Panel1553.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1553.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1553.Location = New System.Drawing.Point(98, 532)
        Me.Panel1553.Name = "Panel1553"
        Me.Panel1553.Size = New System.Drawing.Size(15, 15)
        Me.Panel1553.TabIndex = 1773
        '
        'Panel1554
        '
        Me.Panel1554.BackColor = System.Drawing.Color.White
        Me.Panel1554.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1554.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1554.Location = New System.Drawing.Point(84, 532)
        Me.Panel1554.Name = "Panel1554"
        Me.Panel1554.Size = New System.Drawing.Size(15, 15)
        Me.Panel1554.TabIndex = 1772
        '
        'Panel1555
        '
        Me.Panel1555.BackColor = System.Drawing.Color.White
        Me.Panel1555.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1555.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1555.Location = New System.Drawing.Point(70, 532)
        Me.Panel1555.Name = "Panel1555"
        Me.Panel1555.Size = New System.Drawing.Size(15, 15)
        Me.Panel1555.TabIndex = 1771
        '
        'Panel1556
        '
        Me.Panel1556.BackColor = System.Drawing.Color.White
        Me.Panel1556.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1556.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1556.Location = New System.Drawing.Point(56, 532)
        Me.Panel1556.Name = "Panel1556"
        Me.Panel1556.Size = New System.Drawing.Size(15, 15)
        Me.Panel1556.TabIndex = 1770
        '
        'Panel1557
        '
        Me.Panel1557.BackColor = System.Drawing.Color.White
        Me.Panel1557.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1557.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1557.Location = New System.Drawing.Point(42, 532)
        Me.Panel1557.Name = "Panel1557"
        Me.Panel1557.Size = New System.Drawing.Size(15, 15)
        Me.Panel1557.TabIndex = 1769
        '
        'Panel1558
        '
        Me.Panel1558.BackColor = System.Drawing.Color.White
        Me.Panel1558.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1558.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1558.Location = New System.Drawing.Point(28, 532)
        Me.Panel1558.Name = "Panel1558"
        Me.Panel1558.Size = New System.Drawing.Size(15, 15)
        Me.Panel1558.TabIndex = 1768
        '
        'Panel1559
        '
        Me.Panel1559.BackColor = System.Drawing.Color.White
        Me.Panel1559.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1559.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1559.Location = New System.Drawing.Point(14, 532)
        Me.Panel1559.Name = "Panel1559"
        Me.Panel1559.Size = New System.Drawing.Size(15, 15)
        Me.Panel1559.TabIndex = 1767
        '
        'Panel1560
        '
        Me.Panel1560.BackColor = System.Drawing.Color.White
        Me.Panel1560.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1560.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1560.Location = New System.Drawing.Point(0, 532)
        Me.Panel1560.Name = "Panel1560"
        Me.Panel1560.Size = New System.Drawing.Size(15, 15)
        Me.Panel1560.TabIndex = 1766
        '
        'Panel1481
        '
        Me.Panel1481.BackColor = System.Drawing.Color.White
        Me.Panel1481.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1481.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1481.Location = New System.Drawing.Point(546, 518)
        Me.Panel1481.Name = "Panel1481"
        Me.Panel1481.Size = New System.Drawing.Size(15, 15)
        Me.Panel1481.TabIndex = 1765
        '
        'Panel1482
        '
        Me.Panel1482.BackColor = System.Drawing.Color.White
        Me.Panel1482.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1482.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1482.Location = New System.Drawing.Point(532, 518)
        Me.Panel1482.Name = "Panel1482"
        Me.Panel1482.Size = New System.Drawing.Size(15, 15)
        Me.Panel1482.TabIndex = 1764
        '
        'Panel1483
        '
        Me.Panel1483.BackColor = System.Drawing.Color.White
        Me.Panel1483.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1483.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1483.Location = New System.Drawing.Point(518, 518)
        Me.Panel1483.Name = "Panel1483"
        Me.Panel1483.Size = New System.Drawing.Size(15, 15)
        Me.Panel1483.TabIndex = 1763
        '
        'Panel1484
        '
        Me.Panel1484.BackColor = System.Drawing.Color.White
        Me.Panel1484.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1484.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1484.Location = New System.Drawing.Point(504, 518)
        Me.Panel1484.Name = "Panel1484"
        Me.Panel1484.Size = New System.Drawing.Size(15, 15)
        Me.Panel1484.TabIndex = 1762
        '
        'Panel1485
        '
        Me.Panel1485.BackColor = System.Drawing.Color.White
        Me.Panel1485.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1485.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1485.Location = New System.Drawing.Point(490, 518)
        Me.Panel1485.Name = "Panel1485"
        Me.Panel1485.Size = New System.Drawing.Size(15, 15)
        Me.Panel1485.TabIndex = 1761
        '
        'Panel1486
        '
        Me.Panel1486.BackColor = System.Drawing.Color.White
        Me.Panel1486.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1486.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1486.Location = New System.Drawing.Point(476, 518)
        Me.Panel1486.Name = "Panel1486"
        Me.Panel1486.Size = New System.Drawing.Size(15, 15)
        Me.Panel1486.TabIndex = 1760
        '
        'Panel1487
        '
        Me.Panel1487.BackColor = System.Drawing.Color.White
        Me.Panel1487.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1487.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1487.Location = New System.Drawing.Point(462, 518)
        Me.Panel1487.Name = "Panel1487"
        Me.Panel1487.Size = New System.Drawing.Size(15, 15)
        Me.Panel1487.TabIndex = 1759
        '
        'Panel1488
        '
        Me.Panel1488.BackColor = System.Drawing.Color.White
        Me.Panel1488.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1488.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1488.Location = New System.Drawing.Point(448, 518)
        Me.Panel1488.Name = "Panel1488"
        Me.Panel1488.Size = New System.Drawing.Size(15, 15)
        Me.Panel1488.TabIndex = 1758
        '
        'Panel1489
        '
        Me.Panel1489.BackColor = System.Drawing.Color.White
        Me.Panel1489.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1489.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1489.Location = New System.Drawing.Point(434, 518)
        Me.Panel1489.Name = "Panel1489"
        Me.Panel1489.Size = New System.Drawing.Size(15, 15)
        Me.Panel1489.TabIndex = 1757
        '
        'Panel1490
        '
        Me.Panel1490.BackColor = System.Drawing.Color.White
        Me.Panel1490.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1490.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1490.Location = New System.Drawing.Point(420, 518)
        Me.Panel1490.Name = "Panel1490"
        Me.Panel1490.Size = New System.Drawing.Size(15, 15)
        Me.Panel1490.TabIndex = 1756
        '
        'Panel1491
        '
        Me.Panel1491.BackColor = System.Drawing.Color.White
        Me.Panel1491.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1491.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1491.Location = New System.Drawing.Point(406, 518)
        Me.Panel1491.Name = "Panel1491"
        Me.Panel1491.Size = New System.Drawing.Size(15, 15)
        Me.Panel1491.TabIndex = 1755
        '
        'Panel1492
        '
        Me.Panel1492.BackColor = System.Drawing.Color.White
        Me.Panel1492.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1492.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1492.Location = New System.Drawing.Point(392, 518)
        Me.Panel1492.Name = "Panel1492"
        Me.Panel1492.Size = New System.Drawing.Size(15, 15)
        Me.Panel1492.TabIndex = 1754
        '
        'Panel1493
        '
        Me.Panel1493.BackColor = System.Drawing.Color.White
        Me.Panel1493.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1493.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1493.Location = New System.Drawing.Point(378, 518)
        Me.Panel1493.Name = "Panel1493"
        Me.Panel1493.Size = New System.Drawing.Size(15, 15)
        Me.Panel1493.TabIndex = 1753
        '
        'Panel1494
        '
        Me.Panel1494.BackColor = System.Drawing.Color.White
        Me.Panel1494.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1494.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1494.Location = New System.Drawing.Point(364, 518)
        Me.Panel1494.Name = "Panel1494"
        Me.Panel1494.Size = New System.Drawing.Size(15, 15)
        Me.Panel1494.TabIndex = 1752
        '
        'Panel1495
        '
        Me.Panel1495.BackColor = System.Drawing.Color.White
        Me.Panel1495.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1495.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1495.Location = New System.Drawing.Point(350, 518)
        Me.Panel1495.Name = "Panel1495"
        Me.Panel1495.Size = New System.Drawing.Size(15, 15)
        Me.Panel1495.TabIndex = 1751
        '
        'Panel1496
        '
        Me.Panel1496.BackColor = System.Drawing.Color.White
        Me.Panel1496.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1496.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1496.Location = New System.Drawing.Point(336, 518)
        Me.Panel1496.Name = "Panel1496"
        Me.Panel1496.Size = New System.Drawing.Size(15, 15)
        Me.Panel1496.TabIndex = 1750
        '
        'Panel1497
        '
        Me.Panel1497.BackColor = System.Drawing.Color.White
        Me.Panel1497.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1497.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1497.Location = New System.Drawing.Point(322, 518)
        Me.Panel1497.Name = "Panel1497"
        Me.Panel1497.Size = New System.Drawing.Size(15, 15)
        Me.Panel1497.TabIndex = 1749
        '
        'Panel1498
        '
        Me.Panel1498.BackColor = System.Drawing.Color.White
        Me.Panel1498.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1498.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1498.Location = New System.Drawing.Point(308, 518)
        Me.Panel1498.Name = "Panel1498"
        Me.Panel1498.Size = New System.Drawing.Size(15, 15)
        Me.Panel1498.TabIndex = 1748
        '
        'Panel1499
        '
        Me.Panel1499.BackColor = System.Drawing.Color.White
        Me.Panel1499.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1499.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1499.Location = New System.Drawing.Point(294, 518)
        Me.Panel1499.Name = "Panel1499"
        Me.Panel1499.Size = New System.Drawing.Size(15, 15)
        Me.Panel1499.TabIndex = 1747
        '
        'Panel1500
        '
        Me.Panel1500.BackColor = System.Drawing.Color.White
        Me.Panel1500.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1500.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1500.Location = New System.Drawing.Point(280, 518)
        Me.Panel1500.Name = "Panel1500"
        Me.Panel1500.Size = New System.Drawing.Size(15, 15)
        Me.Panel1500.TabIndex = 1746
        '
        'Panel1501
        '
        Me.Panel1501.BackColor = System.Drawing.Color.White
        Me.Panel1501.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1501.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1501.Location = New System.Drawing.Point(266, 518)
        Me.Panel1501.Name = "Panel1501"
        Me.Panel1501.Size = New System.Drawing.Size(15, 15)
        Me.Panel1501.TabIndex = 1745
        '
        'Panel1502
        '
        Me.Panel1502.BackColor = System.Drawing.Color.White
        Me.Panel1502.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1502.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1502.Location = New System.Drawing.Point(252, 518)
        Me.Panel1502.Name = "Panel1502"
        Me.Panel1502.Size = New System.Drawing.Size(15, 15)
        Me.Panel1502.TabIndex = 1744
        '
        'Panel1503
        '
        Me.Panel1503.BackColor = System.Drawing.Color.White
        Me.Panel1503.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1503.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1503.Location = New System.Drawing.Point(238, 518)
        Me.Panel1503.Name = "Panel1503"
        Me.Panel1503.Size = New System.Drawing.Size(15, 15)
        Me.Panel1503.TabIndex = 1743
        '
        'Panel1504
        '
        Me.Panel1504.BackColor = System.Drawing.Color.White
        Me.Panel1504.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1504.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1504.Location = New System.Drawing.Point(224, 518)
        Me.Panel1504.Name = "Panel1504"
        Me.Panel1504.Size = New System.Drawing.Size(15, 15)
        Me.Panel1504.TabIndex = 1742
        '
        'Panel1505
        '
        Me.Panel1505.BackColor = System.Drawing.Color.White
        Me.Panel1505.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1505.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1505.Location = New System.Drawing.Point(210, 518)
        Me.Panel1505.Name = "Panel1505"
        Me.Panel1505.Size = New System.Drawing.Size(15, 15)
        Me.Panel1505.TabIndex = 1741
        '
        'Panel1506
        '
        Me.Panel1506.BackColor = System.Drawing.Color.White
        Me.Panel1506.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1506.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1506.Location = New System.Drawing.Point(196, 518)
        Me.Panel1506.Name = "Panel1506"
        Me.Panel1506.Size = New System.Drawing.Size(15, 15)
        Me.Panel1506.TabIndex = 1740
        '
        'Panel1507
        '
        Me.Panel1507.BackColor = System.Drawing.Color.White
        Me.Panel1507.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1507.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1507.Location = New System.Drawing.Point(182, 518)
        Me.Panel1507.Name = "Panel1507"
        Me.Panel1507.Size = New System.Drawing.Size(15, 15)
        Me.Panel1507.TabIndex = 1739
        '
        'Panel1508
        '
        Me.Panel1508.BackColor = System.Drawing.Color.White
        Me.Panel1508.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1508.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1508.Location = New System.Drawing.Point(168, 518)
        Me.Panel1508.Name = "Panel1508"
        Me.Panel1508.Size = New System.Drawing.Size(15, 15)
        Me.Panel1508.TabIndex = 1738
        '
        'Panel1509
        '
        Me.Panel1509.BackColor = System.Drawing.Color.White
        Me.Panel1509.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1509.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1509.Location = New System.Drawing.Point(154, 518)
        Me.Panel1509.Name = "Panel1509"
        Me.Panel1509.Size = New System.Drawing.Size(15, 15)
        Me.Panel1509.TabIndex = 1737
        '
        'Panel1510
        '
        Me.Panel1510.BackColor = System.Drawing.Color.White
        Me.Panel1510.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1510.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1510.Location = New System.Drawing.Point(140, 518)
        Me.Panel1510.Name = "Panel1510"
        Me.Panel1510.Size = New System.Drawing.Size(15, 15)
        Me.Panel1510.TabIndex = 1736
        '
        'Panel1511
        '
        Me.Panel1511.BackColor = System.Drawing.Color.White
        Me.Panel1511.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1511.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1511.Location = New System.Drawing.Point(126, 518)
        Me.Panel1511.Name = "Panel1511"
        Me.Panel1511.Size = New System.Drawing.Size(15, 15)
        Me.Panel1511.TabIndex = 1735
        '
        'Panel1512
        '
        Me.Panel1512.BackColor = System.Drawing.Color.White
        Me.Panel1512.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1512.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1512.Location = New System.Drawing.Point(112, 518)
        Me.Panel1512.Name = "Panel1512"
        Me.Panel1512.Size = New System.Drawing.Size(15, 15)
        Me.Panel1512.TabIndex = 1734
        '
        'Panel1513
        '
        Me.Panel1513.BackColor = System.Drawing.Color.White
        Me.Panel1513.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1513.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1513.Location = New System.Drawing.Point(98, 518)
        Me.Panel1513.Name = "Panel1513"
        Me.Panel1513.Size = New System.Drawing.Size(15, 15)
        Me.Panel1513.TabIndex = 1733
        '
        'Panel1514
        '
        Me.Panel1514.BackColor = System.Drawing.Color.White
        Me.Panel1514.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1514.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1514.Location = New System.Drawing.Point(84, 518)
        Me.Panel1514.Name = "Panel1514"
        Me.Panel1514.Size = New System.Drawing.Size(15, 15)
        Me.Panel1514.TabIndex = 1732
        '
        'Panel1515
        '
        Me.Panel1515.BackColor = System.Drawing.Color.White
        Me.Panel1515.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1515.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1515.Location = New System.Drawing.Point(70, 518)
        Me.Panel1515.Name = "Panel1515"
        Me.Panel1515.Size = New System.Drawing.Size(15, 15)
        Me.Panel1515.TabIndex = 1731
        '
        'Panel1516
        '
        Me.Panel1516.BackColor = System.Drawing.Color.White
        Me.Panel1516.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1516.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1516.Location = New System.Drawing.Point(56, 518)
        Me.Panel1516.Name = "Panel1516"
        Me.Panel1516.Size = New System.Drawing.Size(15, 15)
        Me.Panel1516.TabIndex = 1730
        '
        'Panel1517
        '
        Me.Panel1517.BackColor = System.Drawing.Color.White
        Me.Panel1517.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1517.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1517.Location = New System.Drawing.Point(42, 518)
        Me.Panel1517.Name = "Panel1517"
        Me.Panel1517.Size = New System.Drawing.Size(15, 15)
        Me.Panel1517.TabIndex = 1729
        '
        'Panel1518
        '
        Me.Panel1518.BackColor = System.Drawing.Color.White
        Me.Panel1518.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1518.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1518.Location = New System.Drawing.Point(28, 518)
        Me.Panel1518.Name = "Panel1518"
        Me.Panel1518.Size = New System.Drawing.Size(15, 15)
        Me.Panel1518.TabIndex = 1728
        '
        'Panel1519
        '
        Me.Panel1519.BackColor = System.Drawing.Color.White
        Me.Panel1519.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1519.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1519.Location = New System.Drawing.Point(14, 518)
        Me.Panel1519.Name = "Panel1519"
        Me.Panel1519.Size = New System.Drawing.Size(15, 15)
        Me.Panel1519.TabIndex = 1727
        '
        'Panel1520
        '
        Me.Panel1520.BackColor = System.Drawing.Color.White
        Me.Panel1520.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1520.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1520.Location = New System.Drawing.Point(0, 518)
        Me.Panel1520.Name = "Panel1520"
        Me.Panel1520.Size = New System.Drawing.Size(15, 15)
        Me.Panel1520.TabIndex = 1726
        '
        'Panel1441
        '
        Me.Panel1441.BackColor = System.Drawing.Color.White
        Me.Panel1441.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1441.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1441.Location = New System.Drawing.Point(546, 504)
        Me.Panel1441.Name = "Panel1441"
        Me.Panel1441.Size = New System.Drawing.Size(15, 15)
        Me.Panel1441.TabIndex = 1725
        '
        'Panel1442
        '
        Me.Panel1442.BackColor = System.Drawing.Color.White
        Me.Panel1442.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1442.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1442.Location = New System.Drawing.Point(532, 504)
        Me.Panel1442.Name = "Panel1442"
        Me.Panel1442.Size = New System.Drawing.Size(15, 15)
        Me.Panel1442.TabIndex = 1724
        '
        'Panel1443
        '
        Me.Panel1443.BackColor = System.Drawing.Color.White
        Me.Panel1443.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1443.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1443.Location = New System.Drawing.Point(518, 504)
        Me.Panel1443.Name = "Panel1443"
        Me.Panel1443.Size = New System.Drawing.Size(15, 15)
        Me.Panel1443.TabIndex = 1723
        '
        'Panel1444
        '
        Me.Panel1444.BackColor = System.Drawing.Color.White
        Me.Panel1444.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1444.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1444.Location = New System.Drawing.Point(504, 504)
        Me.Panel1444.Name = "Panel1444"
        Me.Panel1444.Size = New System.Drawing.Size(15, 15)
        Me.Panel1444.TabIndex = 1722
        '
        'Panel1445
        '
        Me.Panel1445.BackColor = System.Drawing.Color.White
        Me.Panel1445.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1445.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1445.Location = New System.Drawing.Point(490, 504)
        Me.Panel1445.Name = "Panel1445"
        Me.Panel1445.Size = New System.Drawing.Size(15, 15)
        Me.Panel1445.TabIndex = 1721
        '
        'Panel1446
        '
        Me.Panel1446.BackColor = System.Drawing.Color.White
        Me.Panel1446.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1446.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1446.Location = New System.Drawing.Point(476, 504)
        Me.Panel1446.Name = "Panel1446"
        Me.Panel1446.Size = New System.Drawing.Size(15, 15)
        Me.Panel1446.TabIndex = 1720
        '
        'Panel1447
        '
        Me.Panel1447.BackColor = System.Drawing.Color.White
        Me.Panel1447.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1447.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1447.Location = New System.Drawing.Point(462, 504)
        Me.Panel1447.Name = "Panel1447"
        Me.Panel1447.Size = New System.Drawing.Size(15, 15)
        Me.Panel1447.TabIndex = 1719
        '
        'Panel1448
        '
        Me.Panel1448.BackColor = System.Drawing.Color.White
        Me.Panel1448.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1448.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1448.Location = New System.Drawing.Point(448, 504)
        Me.Panel1448.Name = "Panel1448"
        Me.Panel1448.Size = New System.Drawing.Size(15, 15)
        Me.Panel1448.TabIndex = 1718
        '
        'Panel1449
        '
        Me.Panel1449.BackColor = System.Drawing.Color.White
        Me.Panel1449.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1449.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1449.Location = New System.Drawing.Point(434, 504)
        Me.Panel1449.Name = "Panel1449"
        Me.Panel1449.Size = New System.Drawing.Size(15, 15)
        Me.Panel1449.TabIndex = 1717
        '
        'Panel1450
        '
        Me.Panel1450.BackColor = System.Drawing.Color.White
        Me.Panel1450.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1450.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1450.Location = New System.Drawing.Point(420, 504)
        Me.Panel1450.Name = "Panel1450"
        Me.Panel1450.Size = New System.Drawing.Size(15, 15)
        Me.Panel1450.TabIndex = 1716
        '
        'Panel1451
        '
        Me.Panel1451.BackColor = System.Drawing.Color.White
        Me.Panel1451.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1451.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1451.Location = New System.Drawing.Point(406, 504)
        Me.Panel1451.Name = "Panel1451"
        Me.Panel1451.Size = New System.Drawing.Size(15, 15)
        Me.Panel1451.TabIndex = 1715
        '
        'Panel1452
        '
        Me.Panel1452.BackColor = System.Drawing.Color.White
        Me.Panel1452.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1452.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1452.Location = New System.Drawing.Point(392, 504)
        Me.Panel1452.Name = "Panel1452"
        Me.Panel1452.Size = New System.Drawing.Size(15, 15)
        Me.Panel1452.TabIndex = 1714
        '
        'Panel1453
        '
        Me.Panel1453.BackColor = System.Drawing.Color.White
        Me.Panel1453.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1453.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1453.Location = New System.Drawing.Point(378, 504)
        Me.Panel1453.Name = "Panel1453"
        Me.Panel1453.Size = New System.Drawing.Size(15, 15)
        Me.Panel1453.TabIndex = 1713
        '
        'Panel1454
        '
        Me.Panel1454.BackColor = System.Drawing.Color.White
        Me.Panel1454.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1454.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1454.Location = New System.Drawing.Point(364, 504)
        Me.Panel1454.Name = "Panel1454"
        Me.Panel1454.Size = New System.Drawing.Size(15, 15)
        Me.Panel1454.TabIndex = 1712
        '
        'Panel1455
        '
        Me.Panel1455.BackColor = System.Drawing.Color.White
        Me.Panel1455.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1455.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1455.Location = New System.Drawing.Point(350, 504)
        Me.Panel1455.Name = "Panel1455"
        Me.Panel1455.Size = New System.Drawing.Size(15, 15)
        Me.Panel1455.TabIndex = 1711
        '
        'Panel1456
        '
        Me.Panel1456.BackColor = System.Drawing.Color.White
        Me.Panel1456.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1456.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1456.Location = New System.Drawing.Point(336, 504)
        Me.Panel1456.Name = "Panel1456"
        Me.Panel1456.Size = New System.Drawing.Size(15, 15)
        Me.Panel1456.TabIndex = 1710
        '
        'Panel1457
        '
        Me.Panel1457.BackColor = System.Drawing.Color.White
        Me.Panel1457.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1457.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1457.Location = New System.Drawing.Point(322, 504)
        Me.Panel1457.Name = "Panel1457"
        Me.Panel1457.Size = New System.Drawing.Size(15, 15)
        Me.Panel1457.TabIndex = 1709
        '
        'Panel1458
        '
        Me.Panel1458.BackColor = System.Drawing.Color.White
        Me.Panel1458.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1458.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1458.Location = New System.Drawing.Point(308, 504)
        Me.Panel1458.Name = "Panel1458"
        Me.Panel1458.Size = New System.Drawing.Size(15, 15)
        Me.Panel1458.TabIndex = 1708
        '
        'Panel1459
        '
        Me.Panel1459.BackColor = System.Drawing.Color.White
        Me.Panel1459.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1459.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1459.Location = New System.Drawing.Point(294, 504)
        Me.Panel1459.Name = "Panel1459"
        Me.Panel1459.Size = New System.Drawing.Size(15, 15)
        Me.Panel1459.TabIndex = 1707
        '
        'Panel1460
        '
        Me.Panel1460.BackColor = System.Drawing.Color.White
        Me.Panel1460.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1460.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1460.Location = New System.Drawing.Point(280, 504)
        Me.Panel1460.Name = "Panel1460"
        Me.Panel1460.Size = New System.Drawing.Size(15, 15)
        Me.Panel1460.TabIndex = 1706
        '
        'Panel1461
        '
        Me.Panel1461.BackColor = System.Drawing.Color.White
        Me.Panel1461.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1461.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1461.Location = New System.Drawing.Point(266, 504)
        Me.Panel1461.Name = "Panel1461"
        Me.Panel1461.Size = New System.Drawing.Size(15, 15)
        Me.Panel1461.TabIndex = 1705
        '
        'Panel1462
        '
        Me.Panel1462.BackColor = System.Drawing.Color.White
        Me.Panel1462.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1462.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1462.Location = New System.Drawing.Point(252, 504)
        Me.Panel1462.Name = "Panel1462"
        Me.Panel1462.Size = New System.Drawing.Size(15, 15)
        Me.Panel1462.TabIndex = 1704
        '
        'Panel1463
        '
        Me.Panel1463.BackColor = System.Drawing.Color.White
        Me.Panel1463.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1463.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1463.Location = New System.Drawing.Point(238, 504)
        Me.Panel1463.Name = "Panel1463"
        Me.Panel1463.Size = New System.Drawing.Size(15, 15)
        Me.Panel1463.TabIndex = 1703
        '
        'Panel1464
        '
        Me.Panel1464.BackColor = System.Drawing.Color.White
        Me.Panel1464.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1464.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1464.Location = New System.Drawing.Point(224, 504)
        Me.Panel1464.Name = "Panel1464"
        Me.Panel1464.Size = New System.Drawing.Size(15, 15)
        Me.Panel1464.TabIndex = 1702
        '
        'Panel1465
        '
        Me.Panel1465.BackColor = System.Drawing.Color.White
        Me.Panel1465.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1465.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1465.Location = New System.Drawing.Point(210, 504)
        Me.Panel1465.Name = "Panel1465"
        Me.Panel1465.Size = New System.Drawing.Size(15, 15)
        Me.Panel1465.TabIndex = 1701
        '
        'Panel1466
        '
        Me.Panel1466.BackColor = System.Drawing.Color.White
        Me.Panel1466.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1466.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1466.Location = New System.Drawing.Point(196, 504)
        Me.Panel1466.Name = "Panel1466"
        Me.Panel1466.Size = New System.Drawing.Size(15, 15)
        Me.Panel1466.TabIndex = 1700
        '
        'Panel1467
        '
        Me.Panel1467.BackColor = System.Drawing.Color.White
        Me.Panel1467.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1467.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1467.Location = New System.Drawing.Point(182, 504)
        Me.Panel1467.Name = "Panel1467"
        Me.Panel1467.Size = New System.Drawing.Size(15, 15)
        Me.Panel1467.TabIndex = 1699
        '
        'Panel1468
        '
        Me.Panel1468.BackColor = System.Drawing.Color.White
        Me.Panel1468.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1468.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1468.Location = New System.Drawing.Point(168, 504)
        Me.Panel1468.Name = "Panel1468"
        Me.Panel1468.Size = New System.Drawing.Size(15, 15)
        Me.Panel1468.TabIndex = 1698
        '
        'Panel1469
        '
        Me.Panel1469.BackColor = System.Drawing.Color.White
        Me.Panel1469.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1469.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1469.Location = New System.Drawing.Point(154, 504)
        Me.Panel1469.Name = "Panel1469"
        Me.Panel1469.Size = New System.Drawing.Size(15, 15)
        Me.Panel1469.TabIndex = 1697
        '
        'Panel1470
        '
        Me.Panel1470.BackColor = System.Drawing.Color.White
        Me.Panel1470.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1470.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1470.Location = New System.Drawing.Point(140, 504)
        Me.Panel1470.Name = "Panel1470"
        Me.Panel1470.Size = New System.Drawing.Size(15, 15)
        Me.Panel1470.TabIndex = 1696
        '
        'Panel1471
        '
        Me.Panel1471.BackColor = System.Drawing.Color.White
        Me.Panel1471.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1471.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1471.Location = New System.Drawing.Point(126, 504)
        Me.Panel1471.Name = "Panel1471"
        Me.Panel1471.Size = New System.Drawing.Size(15, 15)
        Me.Panel1471.TabIndex = 1695
        '
        'Panel1472
        '
        Me.Panel1472.BackColor = System.Drawing.Color.White
        Me.Panel1472.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1472.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1472.Location = New System.Drawing.Point(112, 504)
        Me.Panel1472.Name = "Panel1472"
        Me.Panel1472.Size = New System.Drawing.Size(15, 15)
        Me.Panel1472.TabIndex = 1694
        '
        'Panel1473
        '
        Me.Panel1473.BackColor = System.Drawing.Color.White
        Me.Panel1473.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1473.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1473.Location = New System.Drawing.Point(98, 504)
        Me.Panel1473.Name = "Panel1473"
        Me.Panel1473.Size = New System.Drawing.Size(15, 15)
        Me.Panel1473.TabIndex = 1693
        '
        'Panel1474
        '
        Me.Panel1474.BackColor = System.Drawing.Color.White
        Me.Panel1474.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1474.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1474.Location = New System.Drawing.Point(84, 504)
        Me.Panel1474.Name = "Panel1474"
        Me.Panel1474.Size = New System.Drawing.Size(15, 15)
        Me.Panel1474.TabIndex = 1692
        '
        'Panel1475
        '
        Me.Panel1475.BackColor = System.Drawing.Color.White
        Me.Panel1475.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1475.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1475.Location = New System.Drawing.Point(70, 504)
        Me.Panel1475.Name = "Panel1475"
        Me.Panel1475.Size = New System.Drawing.Size(15, 15)
        Me.Panel1475.TabIndex = 1691
        '
        'Panel1476
        '
        Me.Panel1476.BackColor = System.Drawing.Color.White
        Me.Panel1476.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1476.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1476.Location = New System.Drawing.Point(56, 504)
        Me.Panel1476.Name = "Panel1476"
        Me.Panel1476.Size = New System.Drawing.Size(15, 15)
        Me.Panel1476.TabIndex = 1690
        '
        'Panel1477
        '
        Me.Panel1477.BackColor = System.Drawing.Color.White
        Me.Panel1477.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1477.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1477.Location = New System.Drawing.Point(42, 504)
        Me.Panel1477.Name = "Panel1477"
        Me.Panel1477.Size = New System.Drawing.Size(15, 15)
        Me.Panel1477.TabIndex = 1689
        '
        'Panel1478
        '
        Me.Panel1478.BackColor = System.Drawing.Color.White
        Me.Panel1478.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1478.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1478.Location = New System.Drawing.Point(28, 504)
        Me.Panel1478.Name = "Panel1478"
        Me.Panel1478.Size = New System.Drawing.Size(15, 15)
        Me.Panel1478.TabIndex = 1688
        '
        'Panel1479
        '
        Me.Panel1479.BackColor = System.Drawing.Color.White
        Me.Panel1479.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1479.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1479.Location = New System.Drawing.Point(14, 504)
        Me.Panel1479.Name = "Panel1479"
        Me.Panel1479.Size = New System.Drawing.Size(15, 15)
        Me.Panel1479.TabIndex = 1687
        '
        'Panel1480
        '
        Me.Panel1480.BackColor = System.Drawing.Color.White
        Me.Panel1480.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1480.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1480.Location = New System.Drawing.Point(0, 504)
        Me.Panel1480.Name = "Panel1480"
        Me.Panel1480.Size = New System.Drawing.Size(15, 15)
        Me.Panel1480.TabIndex = 1686
        '
        'Panel1401
        '
        Me.Panel1401.BackColor = System.Drawing.Color.White
        Me.Panel1401.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1401.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1401.Location = New System.Drawing.Point(546, 490)
        Me.Panel1401.Name = "Panel1401"
        Me.Panel1401.Size = New System.Drawing.Size(15, 15)
        Me.Panel1401.TabIndex = 1685
        '
    End Sub

End Class
