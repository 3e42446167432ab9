Partial Class Form13
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        '
        'Panel1660
        '
        Me.Panel1660.Location = New System.Drawing.Point(0, 434)
        Me.Panel1660.Name = "Panel1660"
        Me.Panel1660.Size = New System.Drawing.Size(15, 15)
        Me.Panel1660.TabIndex = 1486
        '
        'Panel1661
        '
        Me.Panel1661.BackColor = System.Drawing.Color.White
        Me.Panel1661.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1661.Location = New System.Drawing.Point(546, 420)
        Me.Panel1661.Name = "Panel1661"
        Me.Panel1661.Size = New System.Drawing.Size(15, 15)
        Me.Panel1661.TabIndex = 1485
        '
        'Panel1662
        '
        Me.Panel1662.BackColor = System.Drawing.Color.White
        Me.Panel1662.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1662.Location = New System.Drawing.Point(532, 420)
        Me.Panel1662.Name = "Panel1662"
        Me.Panel1662.Size = New System.Drawing.Size(15, 15)
        Me.Panel1662.TabIndex = 1484
        '
        'Panel1663
        '
        Me.Panel1663.BackColor = System.Drawing.Color.White
        Me.Panel1663.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1663.Location = New System.Drawing.Point(518, 420)
        Me.Panel1663.Name = "Panel1663"
        Me.Panel1663.Size = New System.Drawing.Size(15, 15)
        Me.Panel1663.TabIndex = 1483
        '
        'Panel1664
        '
        Me.Panel1664.BackColor = System.Drawing.Color.White
        Me.Panel1664.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1664.Location = New System.Drawing.Point(504, 420)
        Me.Panel1664.Name = "Panel1664"
        Me.Panel1664.Size = New System.Drawing.Size(15, 15)
        Me.Panel1664.TabIndex = 1482
        '
        'Panel1665
        '
        Me.Panel1665.BackColor = System.Drawing.Color.White
        Me.Panel1665.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1665.Location = New System.Drawing.Point(490, 420)
        Me.Panel1665.Name = "Panel1665"
        Me.Panel1665.Size = New System.Drawing.Size(15, 15)
        Me.Panel1665.TabIndex = 1481
        '
        'Panel1666
        '
        Me.Panel1666.BackColor = System.Drawing.Color.White
        Me.Panel1666.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1666.Location = New System.Drawing.Point(476, 420)
        Me.Panel1666.Name = "Panel1666"
        Me.Panel1666.Size = New System.Drawing.Size(15, 15)
        Me.Panel1666.TabIndex = 1480
        '
        'Panel1667
        '
        Me.Panel1667.BackColor = System.Drawing.Color.White
        Me.Panel1667.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1667.Location = New System.Drawing.Point(462, 420)
        Me.Panel1667.Name = "Panel1667"
        Me.Panel1667.Size = New System.Drawing.Size(15, 15)
        Me.Panel1667.TabIndex = 1479
        '
        'Panel1668
        '
        Me.Panel1668.BackColor = System.Drawing.Color.White
        Me.Panel1668.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1668.Location = New System.Drawing.Point(448, 420)
        Me.Panel1668.Name = "Panel1668"
        Me.Panel1668.Size = New System.Drawing.Size(15, 15)
        Me.Panel1668.TabIndex = 1478
        '
        'Panel1669
        '
        Me.Panel1669.BackColor = System.Drawing.Color.White
        Me.Panel1669.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1669.Location = New System.Drawing.Point(434, 420)
        Me.Panel1669.Name = "Panel1669"
        Me.Panel1669.Size = New System.Drawing.Size(15, 15)
        Me.Panel1669.TabIndex = 1477
        '
        'Panel1670
        '
        Me.Panel1670.BackColor = System.Drawing.Color.White
        Me.Panel1670.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1670.Location = New System.Drawing.Point(420, 420)
        Me.Panel1670.Name = "Panel1670"
        Me.Panel1670.Size = New System.Drawing.Size(15, 15)
        Me.Panel1670.TabIndex = 1476
        '
        'Panel1671
        '
        Me.Panel1671.BackColor = System.Drawing.Color.White
        Me.Panel1671.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1671.Location = New System.Drawing.Point(406, 420)
        Me.Panel1671.Name = "Panel1671"
        Me.Panel1671.Size = New System.Drawing.Size(15, 15)
        Me.Panel1671.TabIndex = 1475
        '
        'Panel1672
        '
        Me.Panel1672.BackColor = System.Drawing.Color.White
        Me.Panel1672.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1672.Location = New System.Drawing.Point(392, 420)
        Me.Panel1672.Name = "Panel1672"
        Me.Panel1672.Size = New System.Drawing.Size(15, 15)
        Me.Panel1672.TabIndex = 1474
        '
        'Panel1673
        '
        Me.Panel1673.BackColor = System.Drawing.Color.White
        Me.Panel1673.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1673.Location = New System.Drawing.Point(378, 420)
        Me.Panel1673.Name = "Panel1673"
        Me.Panel1673.Size = New System.Drawing.Size(15, 15)
        Me.Panel1673.TabIndex = 1473
        '
        'Panel1674
        '
        Me.Panel1674.BackColor = System.Drawing.Color.White
        Me.Panel1674.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1674.Location = New System.Drawing.Point(364, 420)
        Me.Panel1674.Name = "Panel1674"
        Me.Panel1674.Size = New System.Drawing.Size(15, 15)
        Me.Panel1674.TabIndex = 1472
        '
        'Panel1675
        '
        Me.Panel1675.BackColor = System.Drawing.Color.White
        Me.Panel1675.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1675.Location = New System.Drawing.Point(350, 420)
        Me.Panel1675.Name = "Panel1675"
        Me.Panel1675.Size = New System.Drawing.Size(15, 15)
        Me.Panel1675.TabIndex = 1471
        '
        'Panel1676
        '
        Me.Panel1676.BackColor = System.Drawing.Color.White
        Me.Panel1676.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1676.Location = New System.Drawing.Point(336, 420)
        Me.Panel1676.Name = "Panel1676"
        Me.Panel1676.Size = New System.Drawing.Size(15, 15)
        Me.Panel1676.TabIndex = 1470
        '
        'Panel1677
        '
        Me.Panel1677.BackColor = System.Drawing.Color.White
        Me.Panel1677.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1677.Location = New System.Drawing.Point(322, 420)
        Me.Panel1677.Name = "Panel1677"
        Me.Panel1677.Size = New System.Drawing.Size(15, 15)
        Me.Panel1677.TabIndex = 1469
        '
        'Panel1678
        '
        Me.Panel1678.BackColor = System.Drawing.Color.White
        Me.Panel1678.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1678.Location = New System.Drawing.Point(308, 420)
        Me.Panel1678.Name = "Panel1678"
        Me.Panel1678.Size = New System.Drawing.Size(15, 15)
        Me.Panel1678.TabIndex = 1468
        '
        'Panel1679
        '
        Me.Panel1679.BackColor = System.Drawing.Color.White
        Me.Panel1679.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1679.Location = New System.Drawing.Point(294, 420)
        Me.Panel1679.Name = "Panel1679"
        Me.Panel1679.Size = New System.Drawing.Size(15, 15)
        Me.Panel1679.TabIndex = 1467
        '
        'Panel1680
        '
        Me.Panel1680.BackColor = System.Drawing.Color.White
        Me.Panel1680.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1680.Location = New System.Drawing.Point(280, 420)
        Me.Panel1680.Name = "Panel1680"
        Me.Panel1680.Size = New System.Drawing.Size(15, 15)
        Me.Panel1680.TabIndex = 1466
        '
        'Panel1681
        '
        Me.Panel1681.BackColor = System.Drawing.Color.White
        Me.Panel1681.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1681.Location = New System.Drawing.Point(266, 420)
        Me.Panel1681.Name = "Panel1681"
        Me.Panel1681.Size = New System.Drawing.Size(15, 15)
        Me.Panel1681.TabIndex = 1465
        '
        'Panel1682
        '
        Me.Panel1682.BackColor = System.Drawing.Color.White
        Me.Panel1682.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1682.Location = New System.Drawing.Point(252, 420)
        Me.Panel1682.Name = "Panel1682"
        Me.Panel1682.Size = New System.Drawing.Size(15, 15)
        Me.Panel1682.TabIndex = 1464
        '
        'Panel1683
        '
        Me.Panel1683.BackColor = System.Drawing.Color.White
        Me.Panel1683.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1683.Location = New System.Drawing.Point(238, 420)
        Me.Panel1683.Name = "Panel1683"
        Me.Panel1683.Size = New System.Drawing.Size(15, 15)
        Me.Panel1683.TabIndex = 1463
        '
        'Panel1684
        '
        Me.Panel1684.BackColor = System.Drawing.Color.White
        Me.Panel1684.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1684.Location = New System.Drawing.Point(224, 420)
        Me.Panel1684.Name = "Panel1684"
        Me.Panel1684.Size = New System.Drawing.Size(15, 15)
        Me.Panel1684.TabIndex = 1462
        '
        'Panel1685
        '
        Me.Panel1685.BackColor = System.Drawing.Color.White
        Me.Panel1685.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1685.Location = New System.Drawing.Point(210, 420)
        Me.Panel1685.Name = "Panel1685"
        Me.Panel1685.Size = New System.Drawing.Size(15, 15)
        Me.Panel1685.TabIndex = 1461
        '
        'Panel1686
        '
        Me.Panel1686.BackColor = System.Drawing.Color.White
        Me.Panel1686.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1686.Location = New System.Drawing.Point(196, 420)
        Me.Panel1686.Name = "Panel1686"
        Me.Panel1686.Size = New System.Drawing.Size(15, 15)
        Me.Panel1686.TabIndex = 1460
        '
        'Panel1687
        '
        Me.Panel1687.BackColor = System.Drawing.Color.White
        Me.Panel1687.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1687.Location = New System.Drawing.Point(182, 420)
        Me.Panel1687.Name = "Panel1687"
        Me.Panel1687.Size = New System.Drawing.Size(15, 15)
        Me.Panel1687.TabIndex = 1459
        '
        'Panel1688
        '
        Me.Panel1688.BackColor = System.Drawing.Color.White
        Me.Panel1688.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1688.Location = New System.Drawing.Point(168, 420)
        Me.Panel1688.Name = "Panel1688"
        Me.Panel1688.Size = New System.Drawing.Size(15, 15)
        Me.Panel1688.TabIndex = 1458
        '
        'Panel1689
        '
        Me.Panel1689.BackColor = System.Drawing.Color.White
        Me.Panel1689.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1689.Location = New System.Drawing.Point(154, 420)
        Me.Panel1689.Name = "Panel1689"
        Me.Panel1689.Size = New System.Drawing.Size(15, 15)
        Me.Panel1689.TabIndex = 1457
        '
        'Panel1690
        '
        Me.Panel1690.BackColor = System.Drawing.Color.White
        Me.Panel1690.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1690.Location = New System.Drawing.Point(140, 420)
        Me.Panel1690.Name = "Panel1690"
        Me.Panel1690.Size = New System.Drawing.Size(15, 15)
        Me.Panel1690.TabIndex = 1456
        '
        'Panel1691
        '
        Me.Panel1691.BackColor = System.Drawing.Color.White
        Me.Panel1691.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1691.Location = New System.Drawing.Point(126, 420)
        Me.Panel1691.Name = "Panel1691"
        Me.Panel1691.Size = New System.Drawing.Size(15, 15)
        Me.Panel1691.TabIndex = 1455
        '
        'Panel1692
        '
        Me.Panel1692.BackColor = System.Drawing.Color.White
        Me.Panel1692.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1692.Location = New System.Drawing.Point(112, 420)
        Me.Panel1692.Name = "Panel1692"
        Me.Panel1692.Size = New System.Drawing.Size(15, 15)
        Me.Panel1692.TabIndex = 1454
        '
        'Panel1693
        '
        Me.Panel1693.BackColor = System.Drawing.Color.White
        Me.Panel1693.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1693.Location = New System.Drawing.Point(98, 420)
        Me.Panel1693.Name = "Panel1693"
        Me.Panel1693.Size = New System.Drawing.Size(15, 15)
        Me.Panel1693.TabIndex = 1453
        '
        'Panel1694
        '
        Me.Panel1694.BackColor = System.Drawing.Color.White
        Me.Panel1694.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1694.Location = New System.Drawing.Point(84, 420)
        Me.Panel1694.Name = "Panel1694"
        Me.Panel1694.Size = New System.Drawing.Size(15, 15)
        Me.Panel1694.TabIndex = 1452
        '
        'Panel1695
        '
        Me.Panel1695.BackColor = System.Drawing.Color.White
        Me.Panel1695.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1695.Location = New System.Drawing.Point(70, 420)
        Me.Panel1695.Name = "Panel1695"
        Me.Panel1695.Size = New System.Drawing.Size(15, 15)
        Me.Panel1695.TabIndex = 1451
        '
        'Panel1696
        '
        Me.Panel1696.BackColor = System.Drawing.Color.White
        Me.Panel1696.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1696.Location = New System.Drawing.Point(56, 420)
        Me.Panel1696.Name = "Panel1696"
        Me.Panel1696.Size = New System.Drawing.Size(15, 15)
        Me.Panel1696.TabIndex = 1450
        '
        'Panel1697
        '
        Me.Panel1697.BackColor = System.Drawing.Color.White
        Me.Panel1697.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1697.Location = New System.Drawing.Point(42, 420)
        Me.Panel1697.Name = "Panel1697"
        Me.Panel1697.Size = New System.Drawing.Size(15, 15)
        Me.Panel1697.TabIndex = 1449
        '
        'Panel1698
        '
        Me.Panel1698.BackColor = System.Drawing.Color.White
        Me.Panel1698.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1698.Location = New System.Drawing.Point(28, 420)
        Me.Panel1698.Name = "Panel1698"
        Me.Panel1698.Size = New System.Drawing.Size(15, 15)
        Me.Panel1698.TabIndex = 1448
        '
        'Panel1699
        '
        Me.Panel1699.BackColor = System.Drawing.Color.White
        Me.Panel1699.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1699.Location = New System.Drawing.Point(14, 420)
        Me.Panel1699.Name = "Panel1699"
        Me.Panel1699.Size = New System.Drawing.Size(15, 15)
        Me.Panel1699.TabIndex = 1447
        '
        'Panel1700
        '
        Me.Panel1700.BackColor = System.Drawing.Color.White
        Me.Panel1700.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1700.Location = New System.Drawing.Point(0, 420)
        Me.Panel1700.Name = "Panel1700"
        Me.Panel1700.Size = New System.Drawing.Size(15, 15)
        Me.Panel1700.TabIndex = 1446
        '
        'Panel1701
        '
        Me.Panel1701.BackColor = System.Drawing.Color.White
        Me.Panel1701.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1701.Location = New System.Drawing.Point(546, 406)
        Me.Panel1701.Name = "Panel1701"
        Me.Panel1701.Size = New System.Drawing.Size(15, 15)
        Me.Panel1701.TabIndex = 1445
        '
        'Panel1702
        '
        Me.Panel1702.BackColor = System.Drawing.Color.White
        Me.Panel1702.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1702.Location = New System.Drawing.Point(532, 406)
        Me.Panel1702.Name = "Panel1702"
        Me.Panel1702.Size = New System.Drawing.Size(15, 15)
        Me.Panel1702.TabIndex = 1444
        '
        'Panel1703
        '
        Me.Panel1703.BackColor = System.Drawing.Color.White
        Me.Panel1703.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1703.Location = New System.Drawing.Point(518, 406)
        Me.Panel1703.Name = "Panel1703"
        Me.Panel1703.Size = New System.Drawing.Size(15, 15)
        Me.Panel1703.TabIndex = 1443
        '
        'Panel1704
        '
        Me.Panel1704.BackColor = System.Drawing.Color.White
        Me.Panel1704.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1704.Location = New System.Drawing.Point(504, 406)
        Me.Panel1704.Name = "Panel1704"
        Me.Panel1704.Size = New System.Drawing.Size(15, 15)
        Me.Panel1704.TabIndex = 1442
        '
        'Panel1705
        '
        Me.Panel1705.BackColor = System.Drawing.Color.White
        Me.Panel1705.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1705.Location = New System.Drawing.Point(490, 406)
        Me.Panel1705.Name = "Panel1705"
        Me.Panel1705.Size = New System.Drawing.Size(15, 15)
        Me.Panel1705.TabIndex = 1441
        '
        'Panel1706
        '
        Me.Panel1706.BackColor = System.Drawing.Color.White
        Me.Panel1706.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1706.Location = New System.Drawing.Point(476, 406)
        Me.Panel1706.Name = "Panel1706"
        Me.Panel1706.Size = New System.Drawing.Size(15, 15)
        Me.Panel1706.TabIndex = 1440
        '
        'Panel1707
        '
        Me.Panel1707.BackColor = System.Drawing.Color.White
        Me.Panel1707.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1707.Location = New System.Drawing.Point(462, 406)
        Me.Panel1707.Name = "Panel1707"
        Me.Panel1707.Size = New System.Drawing.Size(15, 15)
        Me.Panel1707.TabIndex = 1439
        '
        'Panel1708
        '
        Me.Panel1708.BackColor = System.Drawing.Color.White
        Me.Panel1708.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1708.Location = New System.Drawing.Point(448, 406)
        Me.Panel1708.Name = "Panel1708"
        Me.Panel1708.Size = New System.Drawing.Size(15, 15)
        Me.Panel1708.TabIndex = 1438
        '
        'Panel1709
        '
        Me.Panel1709.BackColor = System.Drawing.Color.White
        Me.Panel1709.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1709.Location = New System.Drawing.Point(434, 406)
        Me.Panel1709.Name = "Panel1709"
        Me.Panel1709.Size = New System.Drawing.Size(15, 15)
        Me.Panel1709.TabIndex = 1437
        '
        'Panel1710
        '
        Me.Panel1710.BackColor = System.Drawing.Color.White
        Me.Panel1710.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1710.Location = New System.Drawing.Point(420, 406)
        Me.Panel1710.Name = "Panel1710"
        Me.Panel1710.Size = New System.Drawing.Size(15, 15)
        Me.Panel1710.TabIndex = 1436
        '
        'Panel1711
        '
        Me.Panel1711.BackColor = System.Drawing.Color.White
        Me.Panel1711.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1711.Location = New System.Drawing.Point(406, 406)
        Me.Panel1711.Name = "Panel1711"
        Me.Panel1711.Size = New System.Drawing.Size(15, 15)
        Me.Panel1711.TabIndex = 1435
        '
        'Panel1712
        '
        Me.Panel1712.BackColor = System.Drawing.Color.White
        Me.Panel1712.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1712.Location = New System.Drawing.Point(392, 406)
        Me.Panel1712.Name = "Panel1712"
        Me.Panel1712.Size = New System.Drawing.Size(15, 15)
        Me.Panel1712.TabIndex = 1434
        '
        'Panel1713
        '
        Me.Panel1713.BackColor = System.Drawing.Color.White
        Me.Panel1713.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1713.Location = New System.Drawing.Point(378, 406)
        Me.Panel1713.Name = "Panel1713"
        Me.Panel1713.Size = New System.Drawing.Size(15, 15)
        Me.Panel1713.TabIndex = 1433
        '
        'Panel1714
        '
        Me.Panel1714.BackColor = System.Drawing.Color.White
        Me.Panel1714.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1714.Location = New System.Drawing.Point(364, 406)
        Me.Panel1714.Name = "Panel1714"
        Me.Panel1714.Size = New System.Drawing.Size(15, 15)
        Me.Panel1714.TabIndex = 1432
        '
        'Panel1715
        '
        Me.Panel1715.BackColor = System.Drawing.Color.White
        Me.Panel1715.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1715.Location = New System.Drawing.Point(350, 406)
        Me.Panel1715.Name = "Panel1715"
        Me.Panel1715.Size = New System.Drawing.Size(15, 15)
        Me.Panel1715.TabIndex = 1431
        '
        'Panel1716
        '
        Me.Panel1716.BackColor = System.Drawing.Color.White
        Me.Panel1716.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1716.Location = New System.Drawing.Point(336, 406)
        Me.Panel1716.Name = "Panel1716"
        Me.Panel1716.Size = New System.Drawing.Size(15, 15)
        Me.Panel1716.TabIndex = 1430
        '
        'Panel1717
        '
        Me.Panel1717.BackColor = System.Drawing.Color.White
        Me.Panel1717.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1717.Location = New System.Drawing.Point(322, 406)
        Me.Panel1717.Name = "Panel1717"
        Me.Panel1717.Size = New System.Drawing.Size(15, 15)
        Me.Panel1717.TabIndex = 1429
        '
        'Panel1718
        '
        Me.Panel1718.BackColor = System.Drawing.Color.White
        Me.Panel1718.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1718.Location = New System.Drawing.Point(308, 406)
        Me.Panel1718.Name = "Panel1718"
        Me.Panel1718.Size = New System.Drawing.Size(15, 15)
        Me.Panel1718.TabIndex = 1428
        '
        'Panel1719
        '
        Me.Panel1719.BackColor = System.Drawing.Color.White
        Me.Panel1719.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1719.Location = New System.Drawing.Point(294, 406)
        Me.Panel1719.Name = "Panel1719"
        Me.Panel1719.Size = New System.Drawing.Size(15, 15)
        Me.Panel1719.TabIndex = 1427
        '
        'Panel1720
        '
        Me.Panel1720.BackColor = System.Drawing.Color.White
        Me.Panel1720.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1720.Location = New System.Drawing.Point(280, 406)
        Me.Panel1720.Name = "Panel1720"
        Me.Panel1720.Size = New System.Drawing.Size(15, 15)
        Me.Panel1720.TabIndex = 1426
        '
        'Panel1721
        '
        Me.Panel1721.BackColor = System.Drawing.Color.White
        Me.Panel1721.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1721.Location = New System.Drawing.Point(266, 406)
        Me.Panel1721.Name = "Panel1721"
        Me.Panel1721.Size = New System.Drawing.Size(15, 15)
        Me.Panel1721.TabIndex = 1425
        '
        'Panel1722
        '
        Me.Panel1722.BackColor = System.Drawing.Color.White
        Me.Panel1722.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1722.Location = New System.Drawing.Point(252, 406)
        Me.Panel1722.Name = "Panel1722"
        Me.Panel1722.Size = New System.Drawing.Size(15, 15)
        Me.Panel1722.TabIndex = 1424
        '
        'Panel1723
        '
        Me.Panel1723.BackColor = System.Drawing.Color.White
        Me.Panel1723.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1723.Location = New System.Drawing.Point(238, 406)
        Me.Panel1723.Name = "Panel1723"
        Me.Panel1723.Size = New System.Drawing.Size(15, 15)
        Me.Panel1723.TabIndex = 1423
        '
        'Panel1724
        '
        Me.Panel1724.BackColor = System.Drawing.Color.White
        Me.Panel1724.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1724.Location = New System.Drawing.Point(224, 406)
        Me.Panel1724.Name = "Panel1724"
        Me.Panel1724.Size = New System.Drawing.Size(15, 15)
        Me.Panel1724.TabIndex = 1422
        '
        'Panel1725
        '
        Me.Panel1725.BackColor = System.Drawing.Color.White
        Me.Panel1725.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1725.Location = New System.Drawing.Point(210, 406)
        Me.Panel1725.Name = "Panel1725"
        Me.Panel1725.Size = New System.Drawing.Size(15, 15)
        Me.Panel1725.TabIndex = 1421
        '
        'Panel1726
        '
        Me.Panel1726.BackColor = System.Drawing.Color.White
        Me.Panel1726.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1726.Location = New System.Drawing.Point(196, 406)
        Me.Panel1726.Name = "Panel1726"
        Me.Panel1726.Size = New System.Drawing.Size(15, 15)
        Me.Panel1726.TabIndex = 1420
        '
        'Panel1727
        '
        Me.Panel1727.BackColor = System.Drawing.Color.White
        Me.Panel1727.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1727.Location = New System.Drawing.Point(182, 406)
        Me.Panel1727.Name = "Panel1727"
        Me.Panel1727.Size = New System.Drawing.Size(15, 15)
        Me.Panel1727.TabIndex = 1419
        '
        'Panel1728
        '
        Me.Panel1728.BackColor = System.Drawing.Color.White
        Me.Panel1728.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1728.Location = New System.Drawing.Point(168, 406)
        Me.Panel1728.Name = "Panel1728"
        Me.Panel1728.Size = New System.Drawing.Size(15, 15)
        Me.Panel1728.TabIndex = 1418
        '
        'Panel1729
        '
        Me.Panel1729.BackColor = System.Drawing.Color.White
        Me.Panel1729.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1729.Location = New System.Drawing.Point(154, 406)
        Me.Panel1729.Name = "Panel1729"
        Me.Panel1729.Size = New System.Drawing.Size(15, 15)
        Me.Panel1729.TabIndex = 1417
        '
        'Panel1730
        '
        Me.Panel1730.BackColor = System.Drawing.Color.White
        Me.Panel1730.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1730.Location = New System.Drawing.Point(140, 406)
        Me.Panel1730.Name = "Panel1730"
        Me.Panel1730.Size = New System.Drawing.Size(15, 15)
        Me.Panel1730.TabIndex = 1416
        '
        'Panel1731
        '
        Me.Panel1731.BackColor = System.Drawing.Color.White
        Me.Panel1731.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1731.Location = New System.Drawing.Point(126, 406)
        Me.Panel1731.Name = "Panel1731"
        Me.Panel1731.Size = New System.Drawing.Size(15, 15)
        Me.Panel1731.TabIndex = 1415
        '
        'Panel1732
        '
        Me.Panel1732.BackColor = System.Drawing.Color.White
        Me.Panel1732.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1732.Location = New System.Drawing.Point(112, 406)
        Me.Panel1732.Name = "Panel1732"
        Me.Panel1732.Size = New System.Drawing.Size(15, 15)
        Me.Panel1732.TabIndex = 1414
        '
        'Panel1733
        '
        Me.Panel1733.BackColor = System.Drawing.Color.White
        Me.Panel1733.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1733.Location = New System.Drawing.Point(98, 406)
        Me.Panel1733.Name = "Panel1733"
        Me.Panel1733.Size = New System.Drawing.Size(15, 15)
        Me.Panel1733.TabIndex = 1413
        '
        'Panel1734
        '
        Me.Panel1734.BackColor = System.Drawing.Color.White
        Me.Panel1734.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1734.Location = New System.Drawing.Point(84, 406)
        Me.Panel1734.Name = "Panel1734"
        Me.Panel1734.Size = New System.Drawing.Size(15, 15)
        Me.Panel1734.TabIndex = 1412
        '
        'Panel1735
        '
        Me.Panel1735.BackColor = System.Drawing.Color.White
        Me.Panel1735.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1735.Location = New System.Drawing.Point(70, 406)
        Me.Panel1735.Name = "Panel1735"
        Me.Panel1735.Size = New System.Drawing.Size(15, 15)
        Me.Panel1735.TabIndex = 1411
        '
        'Panel1736
        '
        Me.Panel1736.BackColor = System.Drawing.Color.White
        Me.Panel1736.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1736.Location = New System.Drawing.Point(56, 406)
        Me.Panel1736.Name = "Panel1736"
        Me.Panel1736.Size = New System.Drawing.Size(15, 15)
        Me.Panel1736.TabIndex = 1410
        '
        'Panel1737
        '
        Me.Panel1737.BackColor = System.Drawing.Color.White
        Me.Panel1737.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1737.Location = New System.Drawing.Point(42, 406)
        Me.Panel1737.Name = "Panel1737"
        Me.Panel1737.Size = New System.Drawing.Size(15, 15)
        Me.Panel1737.TabIndex = 1409
        '
        'Panel1738
        '
        Me.Panel1738.BackColor = System.Drawing.Color.White
        Me.Panel1738.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1738.Location = New System.Drawing.Point(28, 406)
        Me.Panel1738.Name = "Panel1738"
        Me.Panel1738.Size = New System.Drawing.Size(15, 15)
        Me.Panel1738.TabIndex = 1408
        '
        'Panel1739
        '
        Me.Panel1739.BackColor = System.Drawing.Color.White
        Me.Panel1739.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1739.Location = New System.Drawing.Point(14, 406)
        Me.Panel1739.Name = "Panel1739"
        Me.Panel1739.Size = New System.Drawing.Size(15, 15)
        Me.Panel1739.TabIndex = 1407
        '
        'Panel1740
        '
        Me.Panel1740.BackColor = System.Drawing.Color.White
        Me.Panel1740.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1740.Location = New System.Drawing.Point(0, 406)
        Me.Panel1740.Name = "Panel1740"
        Me.Panel1740.Size = New System.Drawing.Size(15, 15)
        Me.Panel1740.TabIndex = 1406
        '
        'Panel1741
        '
        Me.Panel1741.BackColor = System.Drawing.Color.White
        Me.Panel1741.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1741.Location = New System.Drawing.Point(546, 392)
        Me.Panel1741.Name = "Panel1741"
        Me.Panel1741.Size = New System.Drawing.Size(15, 15)
        Me.Panel1741.TabIndex = 1405
        '
        'Panel1742
        '
        Me.Panel1742.BackColor = System.Drawing.Color.White
        Me.Panel1742.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1742.Location = New System.Drawing.Point(532, 392)
        Me.Panel1742.Name = "Panel1742"
        Me.Panel1742.Size = New System.Drawing.Size(15, 15)
        Me.Panel1742.TabIndex = 1404
        '
        'Panel1743
        '
        Me.Panel1743.BackColor = System.Drawing.Color.White
        Me.Panel1743.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1743.Location = New System.Drawing.Point(518, 392)
        Me.Panel1743.Name = "Panel1743"
        Me.Panel1743.Size = New System.Drawing.Size(15, 15)
        Me.Panel1743.TabIndex = 1403
        '
        'Panel1744
        '
        Me.Panel1744.BackColor = System.Drawing.Color.White
        Me.Panel1744.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1744.Location = New System.Drawing.Point(504, 392)
        Me.Panel1744.Name = "Panel1744"
        Me.Panel1744.Size = New System.Drawing.Size(15, 15)
        Me.Panel1744.TabIndex = 1402
        '
        'Panel1745
        '
        Me.Panel1745.BackColor = System.Drawing.Color.White
        Me.Panel1745.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1745.Location = New System.Drawing.Point(490, 392)
        Me.Panel1745.Name = "Panel1745"
        Me.Panel1745.Size = New System.Drawing.Size(15, 15)
        Me.Panel1745.TabIndex = 1401
        '
        'Panel1746
        '
        Me.Panel1746.BackColor = System.Drawing.Color.White
        Me.Panel1746.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1746.Location = New System.Drawing.Point(476, 392)
        Me.Panel1746.Name = "Panel1746"
        Me.Panel1746.Size = New System.Drawing.Size(15, 15)
        Me.Panel1746.TabIndex = 1400
        '
        'Panel1747
        '
        Me.Panel1747.BackColor = System.Drawing.Color.White
        Me.Panel1747.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1747.Location = New System.Drawing.Point(462, 392)
        Me.Panel1747.Name = "Panel1747"
        Me.Panel1747.Size = New System.Drawing.Size(15, 15)
        Me.Panel1747.TabIndex = 1399
        '
        'Panel1748
        '
        Me.Panel1748.BackColor = System.Drawing.Color.White
        Me.Panel1748.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1748.Location = New System.Drawing.Point(448, 392)
        Me.Panel1748.Name = "Panel1748"
        Me.Panel1748.Size = New System.Drawing.Size(15, 15)
        Me.Panel1748.TabIndex = 1398
        '
        'Panel1749
        '
        Me.Panel1749.BackColor = System.Drawing.Color.White
        Me.Panel1749.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1749.Location = New System.Drawing.Point(434, 392)
        Me.Panel1749.Name = "Panel1749"
        Me.Panel1749.Size = New System.Drawing.Size(15, 15)
        Me.Panel1749.TabIndex = 1397
        '
        'Panel1750
        '
        Me.Panel1750.BackColor = System.Drawing.Color.White
        Me.Panel1750.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1750.Location = New System.Drawing.Point(420, 392)
        Me.Panel1750.Name = "Panel1750"
        Me.Panel1750.Size = New System.Drawing.Size(15, 15)
        Me.Panel1750.TabIndex = 1396
        '
        'Panel1751
        '
        Me.Panel1751.BackColor = System.Drawing.Color.White
        Me.Panel1751.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1751.Location = New System.Drawing.Point(406, 392)
        Me.Panel1751.Name = "Panel1751"
        Me.Panel1751.Size = New System.Drawing.Size(15, 15)
        Me.Panel1751.TabIndex = 1395
        '
        'Panel1752
        '
        Me.Panel1752.BackColor = System.Drawing.Color.White
        Me.Panel1752.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1752.Location = New System.Drawing.Point(392, 392)
        Me.Panel1752.Name = "Panel1752"
        Me.Panel1752.Size = New System.Drawing.Size(15, 15)
        Me.Panel1752.TabIndex = 1394
        '
        'Panel1753
        '
        Me.Panel1753.BackColor = System.Drawing.Color.White
        Me.Panel1753.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1753.Location = New System.Drawing.Point(378, 392)
        Me.Panel1753.Name = "Panel1753"
        Me.Panel1753.Size = New System.Drawing.Size(15, 15)
        Me.Panel1753.TabIndex = 1393
        '
        'Panel1754
        '
        Me.Panel1754.BackColor = System.Drawing.Color.White
        Me.Panel1754.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1754.Location = New System.Drawing.Point(364, 392)
        Me.Panel1754.Name = "Panel1754"
        Me.Panel1754.Size = New System.Drawing.Size(15, 15)
        Me.Panel1754.TabIndex = 1392
        '
        'Panel1755
        '
        Me.Panel1755.BackColor = System.Drawing.Color.White
        Me.Panel1755.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1755.Location = New System.Drawing.Point(350, 392)
        Me.Panel1755.Name = "Panel1755"
        Me.Panel1755.Size = New System.Drawing.Size(15, 15)
        Me.Panel1755.TabIndex = 1391
        '
        'Panel1756
        '
        Me.Panel1756.BackColor = System.Drawing.Color.White
        Me.Panel1756.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1756.Location = New System.Drawing.Point(336, 392)
        Me.Panel1756.Name = "Panel1756"
        Me.Panel1756.Size = New System.Drawing.Size(15, 15)
        Me.Panel1756.TabIndex = 1390
        '
        'Panel1757
        '
        Me.Panel1757.BackColor = System.Drawing.Color.White
        Me.Panel1757.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1757.Location = New System.Drawing.Point(322, 392)
        Me.Panel1757.Name = "Panel1757"
        Me.Panel1757.Size = New System.Drawing.Size(15, 15)
        Me.Panel1757.TabIndex = 1389
        '
        'Panel1758
        '
        Me.Panel1758.BackColor = System.Drawing.Color.White
        Me.Panel1758.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1758.Location = New System.Drawing.Point(308, 392)
        Me.Panel1758.Name = "Panel1758"
        Me.Panel1758.Size = New System.Drawing.Size(15, 15)
        Me.Panel1758.TabIndex = 1388
        '
        'Panel1759
        '
        Me.Panel1759.BackColor = System.Drawing.Color.White
        Me.Panel1759.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1759.Location = New System.Drawing.Point(294, 392)
        Me.Panel1759.Name = "Panel1759"
        Me.Panel1759.Size = New System.Drawing.Size(15, 15)
        Me.Panel1759.TabIndex = 1387
        '
        'Panel1760
        '
        Me.Panel1760.BackColor = System.Drawing.Color.White
        Me.Panel1760.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1760.Location = New System.Drawing.Point(280, 392)
        Me.Panel1760.Name = "Panel1760"
        Me.Panel1760.Size = New System.Drawing.Size(15, 15)
        Me.Panel1760.TabIndex = 1386
        '
        'Panel1761
        '
        Me.Panel1761.BackColor = System.Drawing.Color.White
        Me.Panel1761.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1761.Location = New System.Drawing.Point(266, 392)
        Me.Panel1761.Name = "Panel1761"
        Me.Panel1761.Size = New System.Drawing.Size(15, 15)
        Me.Panel1761.TabIndex = 1385
        '
        'Panel1762
        '
        Me.Panel1762.BackColor = System.Drawing.Color.White
        Me.Panel1762.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1762.Location = New System.Drawing.Point(252, 392)
        Me.Panel1762.Name = "Panel1762"
        Me.Panel1762.Size = New System.Drawing.Size(15, 15)
        Me.Panel1762.TabIndex = 1384
        '
        'Panel1763
        '
        Me.Panel1763.BackColor = System.Drawing.Color.White
        Me.Panel1763.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1763.Location = New System.Drawing.Point(238, 392)
        Me.Panel1763.Name = "Panel1763"
        Me.Panel1763.Size = New System.Drawing.Size(15, 15)
        Me.Panel1763.TabIndex = 1383
        '
        'Panel1764
        '
        Me.Panel1764.BackColor = System.Drawing.Color.White
        Me.Panel1764.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1764.Location = New System.Drawing.Point(224, 392)
        Me.Panel1764.Name = "Panel1764"
        Me.Panel1764.Size = New System.Drawing.Size(15, 15)
        Me.Panel1764.TabIndex = 1382
        '
        'Panel1765
        '
        Me.Panel1765.BackColor = System.Drawing.Color.White
        Me.Panel1765.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1765.Location = New System.Drawing.Point(210, 392)
        Me.Panel1765.Name = "Panel1765"
        Me.Panel1765.Size = New System.Drawing.Size(15, 15)
        Me.Panel1765.TabIndex = 1381
        '
        'Panel1766
        '
        Me.Panel1766.BackColor = System.Drawing.Color.White
        Me.Panel1766.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1766.Location = New System.Drawing.Point(196, 392)
        Me.Panel1766.Name = "Panel1766"
        Me.Panel1766.Size = New System.Drawing.Size(15, 15)
        Me.Panel1766.TabIndex = 1380
        '
        'Panel1767
        '
        Me.Panel1767.BackColor = System.Drawing.Color.White
        Me.Panel1767.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1767.Location = New System.Drawing.Point(182, 392)
        Me.Panel1767.Name = "Panel1767"
        Me.Panel1767.Size = New System.Drawing.Size(15, 15)
        Me.Panel1767.TabIndex = 1379
        '
        'Panel1768
        '
        Me.Panel1768.BackColor = System.Drawing.Color.White
        Me.Panel1768.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1768.Location = New System.Drawing.Point(168, 392)
        Me.Panel1768.Name = "Panel1768"
        Me.Panel1768.Size = New System.Drawing.Size(15, 15)
        Me.Panel1768.TabIndex = 1378
        '
        'Panel1769
        '
        Me.Panel1769.BackColor = System.Drawing.Color.White
        Me.Panel1769.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1769.Location = New System.Drawing.Point(154, 392)
        Me.Panel1769.Name = "Panel1769"
        Me.Panel1769.Size = New System.Drawing.Size(15, 15)
        Me.Panel1769.TabIndex = 1377
        '
        'Panel1770
        '
        Me.Panel1770.BackColor = System.Drawing.Color.White
        Me.Panel1770.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1770.Location = New System.Drawing.Point(140, 392)
        Me.Panel1770.Name = "Panel1770"
        Me.Panel1770.Size = New System.Drawing.Size(15, 15)
        Me.Panel1770.TabIndex = 1376
        '
        'Panel1771
        '
        Me.Panel1771.BackColor = System.Drawing.Color.White
        Me.Panel1771.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1771.Location = New System.Drawing.Point(126, 392)
        Me.Panel1771.Name = "Panel1771"
        Me.Panel1771.Size = New System.Drawing.Size(15, 15)
        Me.Panel1771.TabIndex = 1375
        '
        'Panel1772
        '
        Me.Panel1772.BackColor = System.Drawing.Color.White
        Me.Panel1772.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1772.Location = New System.Drawing.Point(112, 392)
        Me.Panel1772.Name = "Panel1772"
        Me.Panel1772.Size = New System.Drawing.Size(15, 15)
        Me.Panel1772.TabIndex = 1374
        '
        'Panel1773
        '
        Me.Panel1773.BackColor = System.Drawing.Color.White
        Me.Panel1773.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1773.Location = New System.Drawing.Point(98, 392)
        Me.Panel1773.Name = "Panel1773"
        Me.Panel1773.Size = New System.Drawing.Size(15, 15)
        Me.Panel1773.TabIndex = 1373
        '
        'Panel1774
        '
        Me.Panel1774.BackColor = System.Drawing.Color.White
        Me.Panel1774.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1774.Location = New System.Drawing.Point(84, 392)
        Me.Panel1774.Name = "Panel1774"
        Me.Panel1774.Size = New System.Drawing.Size(15, 15)
        Me.Panel1774.TabIndex = 1372
        '
        'Panel1775
        '
        Me.Panel1775.BackColor = System.Drawing.Color.White
        Me.Panel1775.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1775.Location = New System.Drawing.Point(70, 392)
        Me.Panel1775.Name = "Panel1775"
        Me.Panel1775.Size = New System.Drawing.Size(15, 15)
        Me.Panel1775.TabIndex = 1371
        '
        'Panel1776
        '
        Me.Panel1776.BackColor = System.Drawing.Color.White
        Me.Panel1776.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1776.Location = New System.Drawing.Point(56, 392)
        Me.Panel1776.Name = "Panel1776"
        Me.Panel1776.Size = New System.Drawing.Size(15, 15)
        Me.Panel1776.TabIndex = 1370
        '
        'Panel1777
        '
        Me.Panel1777.BackColor = System.Drawing.Color.White
        Me.Panel1777.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1777.Location = New System.Drawing.Point(42, 392)
        Me.Panel1777.Name = "Panel1777"
        Me.Panel1777.Size = New System.Drawing.Size(15, 15)
        Me.Panel1777.TabIndex = 1369
        '
        'Panel1778
        '
        Me.Panel1778.BackColor = System.Drawing.Color.White
        Me.Panel1778.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1778.Location = New System.Drawing.Point(28, 392)
        Me.Panel1778.Name = "Panel1778"
        Me.Panel1778.Size = New System.Drawing.Size(15, 15)
        Me.Panel1778.TabIndex = 1368
        '
        'Panel1779
        '
        Me.Panel1779.BackColor = System.Drawing.Color.White
        Me.Panel1779.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1779.Location = New System.Drawing.Point(14, 392)
        Me.Panel1779.Name = "Panel1779"
        Me.Panel1779.Size = New System.Drawing.Size(15, 15)
        Me.Panel1779.TabIndex = 1367
        '
        'Panel1780
        '
        Me.Panel1780.BackColor = System.Drawing.Color.White
        Me.Panel1780.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1780.Location = New System.Drawing.Point(0, 392)
        Me.Panel1780.Name = "Panel1780"
        Me.Panel1780.Size = New System.Drawing.Size(15, 15)
        Me.Panel1780.TabIndex = 1366
        '
        'Panel1781
        '
        Me.Panel1781.BackColor = System.Drawing.Color.White
        Me.Panel1781.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1781.Location = New System.Drawing.Point(546, 378)
        Me.Panel1781.Name = "Panel1781"
        Me.Panel1781.Size = New System.Drawing.Size(15, 15)
        Me.Panel1781.TabIndex = 1365
        '
        'Panel1782
        '
        Me.Panel1782.BackColor = System.Drawing.Color.White
        Me.Panel1782.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1782.Location = New System.Drawing.Point(532, 378)
        Me.Panel1782.Name = "Panel1782"
        Me.Panel1782.Size = New System.Drawing.Size(15, 15)
        Me.Panel1782.TabIndex = 1364
        '
        'Panel1783
        '
        Me.Panel1783.BackColor = System.Drawing.Color.White
        Me.Panel1783.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1783.Location = New System.Drawing.Point(518, 378)
        Me.Panel1783.Name = "Panel1783"
        Me.Panel1783.Size = New System.Drawing.Size(15, 15)
        Me.Panel1783.TabIndex = 1363
        '
        'Panel1784
        '
        Me.Panel1784.BackColor = System.Drawing.Color.White
        Me.Panel1784.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1784.Location = New System.Drawing.Point(504, 378)
        Me.Panel1784.Name = "Panel1784"
        Me.Panel1784.Size = New System.Drawing.Size(15, 15)
        Me.Panel1784.TabIndex = 1362
        '
        'Panel1785
        '
        Me.Panel1785.BackColor = System.Drawing.Color.White
        Me.Panel1785.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1785.Location = New System.Drawing.Point(490, 378)
        Me.Panel1785.Name = "Panel1785"
        Me.Panel1785.Size = New System.Drawing.Size(15, 15)
        Me.Panel1785.TabIndex = 1361
        '
        'Panel1786
        '
        Me.Panel1786.BackColor = System.Drawing.Color.White
        Me.Panel1786.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1786.Location = New System.Drawing.Point(476, 378)
        Me.Panel1786.Name = "Panel1786"
        Me.Panel1786.Size = New System.Drawing.Size(15, 15)
        Me.Panel1786.TabIndex = 1360
        '
        'Panel1787
        '
        Me.Panel1787.BackColor = System.Drawing.Color.White
        Me.Panel1787.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1787.Location = New System.Drawing.Point(462, 378)
        Me.Panel1787.Name = "Panel1787"
        Me.Panel1787.Size = New System.Drawing.Size(15, 15)
        Me.Panel1787.TabIndex = 1359
        '
        'Panel1788
        '
        Me.Panel1788.BackColor = System.Drawing.Color.White
        Me.Panel1788.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1788.Location = New System.Drawing.Point(448, 378)
        Me.Panel1788.Name = "Panel1788"
        Me.Panel1788.Size = New System.Drawing.Size(15, 15)
        Me.Panel1788.TabIndex = 1358
        '
        'Panel1789
        '
        Me.Panel1789.BackColor = System.Drawing.Color.White
        Me.Panel1789.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1789.Location = New System.Drawing.Point(434, 378)
        Me.Panel1789.Name = "Panel1789"
        Me.Panel1789.Size = New System.Drawing.Size(15, 15)
        Me.Panel1789.TabIndex = 1357
        '
        'Panel1790
        '
        Me.Panel1790.BackColor = System.Drawing.Color.White
        Me.Panel1790.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1790.Location = New System.Drawing.Point(420, 378)
        Me.Panel1790.Name = "Panel1790"
        Me.Panel1790.Size = New System.Drawing.Size(15, 15)
        Me.Panel1790.TabIndex = 1356
        '
        'Panel1791
        '
        Me.Panel1791.BackColor = System.Drawing.Color.White
        Me.Panel1791.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1791.Location = New System.Drawing.Point(406, 378)
        Me.Panel1791.Name = "Panel1791"
        Me.Panel1791.Size = New System.Drawing.Size(15, 15)
        Me.Panel1791.TabIndex = 1355
        '
        'Panel1792
        '
        Me.Panel1792.BackColor = System.Drawing.Color.White
        Me.Panel1792.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1792.Location = New System.Drawing.Point(392, 378)
        Me.Panel1792.Name = "Panel1792"
        Me.Panel1792.Size = New System.Drawing.Size(15, 15)
        Me.Panel1792.TabIndex = 1354
        '
        'Panel1793
        '
        Me.Panel1793.BackColor = System.Drawing.Color.White
        Me.Panel1793.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1793.Location = New System.Drawing.Point(378, 378)
        Me.Panel1793.Name = "Panel1793"
        Me.Panel1793.Size = New System.Drawing.Size(15, 15)
        Me.Panel1793.TabIndex = 1353
        '
        'Panel1794
        '
        Me.Panel1794.BackColor = System.Drawing.Color.White
        Me.Panel1794.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1794.Location = New System.Drawing.Point(364, 378)
        Me.Panel1794.Name = "Panel1794"
        Me.Panel1794.Size = New System.Drawing.Size(15, 15)
        Me.Panel1794.TabIndex = 1352
        '
        'Panel1795
        '
        Me.Panel1795.BackColor = System.Drawing.Color.White
        Me.Panel1795.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1795.Location = New System.Drawing.Point(350, 378)
        Me.Panel1795.Name = "Panel1795"
        Me.Panel1795.Size = New System.Drawing.Size(15, 15)
        Me.Panel1795.TabIndex = 1351
        '
        'Panel1796
        '
        Me.Panel1796.BackColor = System.Drawing.Color.White
        Me.Panel1796.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1796.Location = New System.Drawing.Point(336, 378)
        Me.Panel1796.Name = "Panel1796"
        Me.Panel1796.Size = New System.Drawing.Size(15, 15)
        Me.Panel1796.TabIndex = 1350
        '
        'Panel1797
        '
        Me.Panel1797.BackColor = System.Drawing.Color.White
        Me.Panel1797.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1797.Location = New System.Drawing.Point(322, 378)
        Me.Panel1797.Name = "Panel1797"
        Me.Panel1797.Size = New System.Drawing.Size(15, 15)
    End Sub
End Class
