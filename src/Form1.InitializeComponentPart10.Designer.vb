Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.Panel1695.Size = New System.Drawing.Size(15, 15)
        Me.Panel1695.TabIndex = 1451
        '
        'Panel1696
        '
        Me.Panel1696.BackColor = System.Drawing.Color.White
        Me.Panel1696.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1696.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1696.Location = New System.Drawing.Point(56, 420)
        Me.Panel1696.Name = "Panel1696"
        Me.Panel1696.Size = New System.Drawing.Size(15, 15)
        Me.Panel1696.TabIndex = 1450
        '
        'Panel1697
        '
        Me.Panel1697.BackColor = System.Drawing.Color.White
        Me.Panel1697.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1697.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1697.Location = New System.Drawing.Point(42, 420)
        Me.Panel1697.Name = "Panel1697"
        Me.Panel1697.Size = New System.Drawing.Size(15, 15)
        Me.Panel1697.TabIndex = 1449
        '
        'Panel1698
        '
        Me.Panel1698.BackColor = System.Drawing.Color.White
        Me.Panel1698.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1698.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1698.Location = New System.Drawing.Point(28, 420)
        Me.Panel1698.Name = "Panel1698"
        Me.Panel1698.Size = New System.Drawing.Size(15, 15)
        Me.Panel1698.TabIndex = 1448
        '
        'Panel1699
        '
        Me.Panel1699.BackColor = System.Drawing.Color.White
        Me.Panel1699.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1699.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1699.Location = New System.Drawing.Point(14, 420)
        Me.Panel1699.Name = "Panel1699"
        Me.Panel1699.Size = New System.Drawing.Size(15, 15)
        Me.Panel1699.TabIndex = 1447
        '
        'Panel1700
        '
        Me.Panel1700.BackColor = System.Drawing.Color.White
        Me.Panel1700.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1700.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1700.Location = New System.Drawing.Point(0, 420)
        Me.Panel1700.Name = "Panel1700"
        Me.Panel1700.Size = New System.Drawing.Size(15, 15)
        Me.Panel1700.TabIndex = 1446
        '
        'Panel1701
        '
        Me.Panel1701.BackColor = System.Drawing.Color.White
        Me.Panel1701.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1701.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1701.Location = New System.Drawing.Point(546, 406)
        Me.Panel1701.Name = "Panel1701"
        Me.Panel1701.Size = New System.Drawing.Size(15, 15)
        Me.Panel1701.TabIndex = 1445
        '
        'Panel1702
        '
        Me.Panel1702.BackColor = System.Drawing.Color.White
        Me.Panel1702.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1702.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1702.Location = New System.Drawing.Point(532, 406)
        Me.Panel1702.Name = "Panel1702"
        Me.Panel1702.Size = New System.Drawing.Size(15, 15)
        Me.Panel1702.TabIndex = 1444
        '
        'Panel1703
        '
        Me.Panel1703.BackColor = System.Drawing.Color.White
        Me.Panel1703.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1703.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1703.Location = New System.Drawing.Point(518, 406)
        Me.Panel1703.Name = "Panel1703"
        Me.Panel1703.Size = New System.Drawing.Size(15, 15)
        Me.Panel1703.TabIndex = 1443
        '
        'Panel1704
        '
        Me.Panel1704.BackColor = System.Drawing.Color.White
        Me.Panel1704.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1704.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1704.Location = New System.Drawing.Point(504, 406)
        Me.Panel1704.Name = "Panel1704"
        Me.Panel1704.Size = New System.Drawing.Size(15, 15)
        Me.Panel1704.TabIndex = 1442
        '
        'Panel1705
        '
        Me.Panel1705.BackColor = System.Drawing.Color.White
        Me.Panel1705.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1705.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1705.Location = New System.Drawing.Point(490, 406)
        Me.Panel1705.Name = "Panel1705"
        Me.Panel1705.Size = New System.Drawing.Size(15, 15)
        Me.Panel1705.TabIndex = 1441
        '
        'Panel1706
        '
        Me.Panel1706.BackColor = System.Drawing.Color.White
        Me.Panel1706.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1706.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1706.Location = New System.Drawing.Point(476, 406)
        Me.Panel1706.Name = "Panel1706"
        Me.Panel1706.Size = New System.Drawing.Size(15, 15)
        Me.Panel1706.TabIndex = 1440
        '
        'Panel1707
        '
        Me.Panel1707.BackColor = System.Drawing.Color.White
        Me.Panel1707.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1707.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1707.Location = New System.Drawing.Point(462, 406)
        Me.Panel1707.Name = "Panel1707"
        Me.Panel1707.Size = New System.Drawing.Size(15, 15)
        Me.Panel1707.TabIndex = 1439
        '
        'Panel1708
        '
        Me.Panel1708.BackColor = System.Drawing.Color.White
        Me.Panel1708.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1708.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1708.Location = New System.Drawing.Point(448, 406)
        Me.Panel1708.Name = "Panel1708"
        Me.Panel1708.Size = New System.Drawing.Size(15, 15)
        Me.Panel1708.TabIndex = 1438
        '
        'Panel1709
        '
        Me.Panel1709.BackColor = System.Drawing.Color.White
        Me.Panel1709.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1709.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1709.Location = New System.Drawing.Point(434, 406)
        Me.Panel1709.Name = "Panel1709"
        Me.Panel1709.Size = New System.Drawing.Size(15, 15)
        Me.Panel1709.TabIndex = 1437
        '
        'Panel1710
        '
        Me.Panel1710.BackColor = System.Drawing.Color.White
        Me.Panel1710.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1710.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1710.Location = New System.Drawing.Point(420, 406)
        Me.Panel1710.Name = "Panel1710"
        Me.Panel1710.Size = New System.Drawing.Size(15, 15)
        Me.Panel1710.TabIndex = 1436
        '
        'Panel1711
        '
        Me.Panel1711.BackColor = System.Drawing.Color.White
        Me.Panel1711.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1711.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1711.Location = New System.Drawing.Point(406, 406)
        Me.Panel1711.Name = "Panel1711"
        Me.Panel1711.Size = New System.Drawing.Size(15, 15)
        Me.Panel1711.TabIndex = 1435
        '
        'Panel1712
        '
        Me.Panel1712.BackColor = System.Drawing.Color.White
        Me.Panel1712.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1712.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1712.Location = New System.Drawing.Point(392, 406)
        Me.Panel1712.Name = "Panel1712"
        Me.Panel1712.Size = New System.Drawing.Size(15, 15)
        Me.Panel1712.TabIndex = 1434
        '
        'Panel1713
        '
        Me.Panel1713.BackColor = System.Drawing.Color.White
        Me.Panel1713.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1713.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1713.Location = New System.Drawing.Point(378, 406)
        Me.Panel1713.Name = "Panel1713"
        Me.Panel1713.Size = New System.Drawing.Size(15, 15)
        Me.Panel1713.TabIndex = 1433
        '
        'Panel1714
        '
        Me.Panel1714.BackColor = System.Drawing.Color.White
        Me.Panel1714.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1714.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1714.Location = New System.Drawing.Point(364, 406)
        Me.Panel1714.Name = "Panel1714"
        Me.Panel1714.Size = New System.Drawing.Size(15, 15)
        Me.Panel1714.TabIndex = 1432
        '
        'Panel1715
        '
        Me.Panel1715.BackColor = System.Drawing.Color.White
        Me.Panel1715.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1715.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1715.Location = New System.Drawing.Point(350, 406)
        Me.Panel1715.Name = "Panel1715"
        Me.Panel1715.Size = New System.Drawing.Size(15, 15)
        Me.Panel1715.TabIndex = 1431
        '
        'Panel1716
        '
        Me.Panel1716.BackColor = System.Drawing.Color.White
        Me.Panel1716.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1716.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1716.Location = New System.Drawing.Point(336, 406)
        Me.Panel1716.Name = "Panel1716"
        Me.Panel1716.Size = New System.Drawing.Size(15, 15)
        Me.Panel1716.TabIndex = 1430
        '
        'Panel1717
        '
        Me.Panel1717.BackColor = System.Drawing.Color.White
        Me.Panel1717.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1717.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1717.Location = New System.Drawing.Point(322, 406)
        Me.Panel1717.Name = "Panel1717"
        Me.Panel1717.Size = New System.Drawing.Size(15, 15)
        Me.Panel1717.TabIndex = 1429
        '
        'Panel1718
        '
        Me.Panel1718.BackColor = System.Drawing.Color.White
        Me.Panel1718.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1718.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1718.Location = New System.Drawing.Point(308, 406)
        Me.Panel1718.Name = "Panel1718"
        Me.Panel1718.Size = New System.Drawing.Size(15, 15)
        Me.Panel1718.TabIndex = 1428
        '
        'Panel1719
        '
        Me.Panel1719.BackColor = System.Drawing.Color.White
        Me.Panel1719.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1719.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1719.Location = New System.Drawing.Point(294, 406)
        Me.Panel1719.Name = "Panel1719"
        Me.Panel1719.Size = New System.Drawing.Size(15, 15)
        Me.Panel1719.TabIndex = 1427
        '
        'Panel1720
        '
        Me.Panel1720.BackColor = System.Drawing.Color.White
        Me.Panel1720.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1720.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1720.Location = New System.Drawing.Point(280, 406)
        Me.Panel1720.Name = "Panel1720"
        Me.Panel1720.Size = New System.Drawing.Size(15, 15)
        Me.Panel1720.TabIndex = 1426
        '
        'Panel1721
        '
        Me.Panel1721.BackColor = System.Drawing.Color.White
        Me.Panel1721.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1721.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1721.Location = New System.Drawing.Point(266, 406)
        Me.Panel1721.Name = "Panel1721"
        Me.Panel1721.Size = New System.Drawing.Size(15, 15)
        Me.Panel1721.TabIndex = 1425
        '
        'Panel1722
        '
        Me.Panel1722.BackColor = System.Drawing.Color.White
        Me.Panel1722.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1722.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1722.Location = New System.Drawing.Point(252, 406)
        Me.Panel1722.Name = "Panel1722"
        Me.Panel1722.Size = New System.Drawing.Size(15, 15)
        Me.Panel1722.TabIndex = 1424
        '
        'Panel1723
        '
        Me.Panel1723.BackColor = System.Drawing.Color.White
        Me.Panel1723.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1723.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1723.Location = New System.Drawing.Point(238, 406)
        Me.Panel1723.Name = "Panel1723"
        Me.Panel1723.Size = New System.Drawing.Size(15, 15)
        Me.Panel1723.TabIndex = 1423
        '
        'Panel1724
        '
        Me.Panel1724.BackColor = System.Drawing.Color.White
        Me.Panel1724.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1724.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1724.Location = New System.Drawing.Point(224, 406)
        Me.Panel1724.Name = "Panel1724"
        Me.Panel1724.Size = New System.Drawing.Size(15, 15)
        Me.Panel1724.TabIndex = 1422
        '
        'Panel1725
        '
        Me.Panel1725.BackColor = System.Drawing.Color.White
        Me.Panel1725.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1725.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1725.Location = New System.Drawing.Point(210, 406)
        Me.Panel1725.Name = "Panel1725"
        Me.Panel1725.Size = New System.Drawing.Size(15, 15)
        Me.Panel1725.TabIndex = 1421
        '
        'Panel1726
        '
        Me.Panel1726.BackColor = System.Drawing.Color.White
        Me.Panel1726.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1726.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1726.Location = New System.Drawing.Point(196, 406)
        Me.Panel1726.Name = "Panel1726"
        Me.Panel1726.Size = New System.Drawing.Size(15, 15)
        Me.Panel1726.TabIndex = 1420
        '
        'Panel1727
        '
        Me.Panel1727.BackColor = System.Drawing.Color.White
        Me.Panel1727.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1727.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1727.Location = New System.Drawing.Point(182, 406)
        Me.Panel1727.Name = "Panel1727"
        Me.Panel1727.Size = New System.Drawing.Size(15, 15)
        Me.Panel1727.TabIndex = 1419
        '
        'Panel1728
        '
        Me.Panel1728.BackColor = System.Drawing.Color.White
        Me.Panel1728.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1728.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1728.Location = New System.Drawing.Point(168, 406)
        Me.Panel1728.Name = "Panel1728"
        Me.Panel1728.Size = New System.Drawing.Size(15, 15)
        Me.Panel1728.TabIndex = 1418
        '
        'Panel1729
        '
        Me.Panel1729.BackColor = System.Drawing.Color.White
        Me.Panel1729.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1729.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1729.Location = New System.Drawing.Point(154, 406)
        Me.Panel1729.Name = "Panel1729"
        Me.Panel1729.Size = New System.Drawing.Size(15, 15)
        Me.Panel1729.TabIndex = 1417
        '
        'Panel1730
        '
        Me.Panel1730.BackColor = System.Drawing.Color.White
        Me.Panel1730.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1730.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1730.Location = New System.Drawing.Point(140, 406)
        Me.Panel1730.Name = "Panel1730"
        Me.Panel1730.Size = New System.Drawing.Size(15, 15)
        Me.Panel1730.TabIndex = 1416
        '
        'Panel1731
        '
        Me.Panel1731.BackColor = System.Drawing.Color.White
        Me.Panel1731.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1731.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1731.Location = New System.Drawing.Point(126, 406)
        Me.Panel1731.Name = "Panel1731"
        Me.Panel1731.Size = New System.Drawing.Size(15, 15)
        Me.Panel1731.TabIndex = 1415
        '
        'Panel1732
        '
        Me.Panel1732.BackColor = System.Drawing.Color.White
        Me.Panel1732.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1732.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1732.Location = New System.Drawing.Point(112, 406)
        Me.Panel1732.Name = "Panel1732"
        Me.Panel1732.Size = New System.Drawing.Size(15, 15)
        Me.Panel1732.TabIndex = 1414
        '
        'Panel1733
        '
        Me.Panel1733.BackColor = System.Drawing.Color.White
        Me.Panel1733.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1733.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1733.Location = New System.Drawing.Point(98, 406)
        Me.Panel1733.Name = "Panel1733"
        Me.Panel1733.Size = New System.Drawing.Size(15, 15)
        Me.Panel1733.TabIndex = 1413
        '
        'Panel1734
        '
        Me.Panel1734.BackColor = System.Drawing.Color.White
        Me.Panel1734.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1734.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1734.Location = New System.Drawing.Point(84, 406)
        Me.Panel1734.Name = "Panel1734"
        Me.Panel1734.Size = New System.Drawing.Size(15, 15)
        Me.Panel1734.TabIndex = 1412
        '
        'Panel1735
        '
        Me.Panel1735.BackColor = System.Drawing.Color.White
        Me.Panel1735.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1735.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1735.Location = New System.Drawing.Point(70, 406)
        Me.Panel1735.Name = "Panel1735"
        Me.Panel1735.Size = New System.Drawing.Size(15, 15)
        Me.Panel1735.TabIndex = 1411
        '
        'Panel1736
        '
        Me.Panel1736.BackColor = System.Drawing.Color.White
        Me.Panel1736.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1736.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1736.Location = New System.Drawing.Point(56, 406)
        Me.Panel1736.Name = "Panel1736"
        Me.Panel1736.Size = New System.Drawing.Size(15, 15)
        Me.Panel1736.TabIndex = 1410
        '
        'Panel1737
        '
        Me.Panel1737.BackColor = System.Drawing.Color.White
        Me.Panel1737.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1737.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1737.Location = New System.Drawing.Point(42, 406)
        Me.Panel1737.Name = "Panel1737"
        Me.Panel1737.Size = New System.Drawing.Size(15, 15)
        Me.Panel1737.TabIndex = 1409
        '
        'Panel1738
        '
        Me.Panel1738.BackColor = System.Drawing.Color.White
        Me.Panel1738.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1738.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1738.Location = New System.Drawing.Point(28, 406)
        Me.Panel1738.Name = "Panel1738"
        Me.Panel1738.Size = New System.Drawing.Size(15, 15)
        Me.Panel1738.TabIndex = 1408
        '
        'Panel1739
        '
        Me.Panel1739.BackColor = System.Drawing.Color.White
        Me.Panel1739.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1739.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1739.Location = New System.Drawing.Point(14, 406)
        Me.Panel1739.Name = "Panel1739"
        Me.Panel1739.Size = New System.Drawing.Size(15, 15)
        Me.Panel1739.TabIndex = 1407
        '
        'Panel1740
        '
        Me.Panel1740.BackColor = System.Drawing.Color.White
        Me.Panel1740.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1740.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1740.Location = New System.Drawing.Point(0, 406)
        Me.Panel1740.Name = "Panel1740"
        Me.Panel1740.Size = New System.Drawing.Size(15, 15)
        Me.Panel1740.TabIndex = 1406
        '
        'Panel1741
        '
        Me.Panel1741.BackColor = System.Drawing.Color.White
        Me.Panel1741.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1741.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1741.Location = New System.Drawing.Point(546, 392)
        Me.Panel1741.Name = "Panel1741"
        Me.Panel1741.Size = New System.Drawing.Size(15, 15)
        Me.Panel1741.TabIndex = 1405
        '
        'Panel1742
        '
        Me.Panel1742.BackColor = System.Drawing.Color.White
        Me.Panel1742.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1742.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1742.Location = New System.Drawing.Point(532, 392)
        Me.Panel1742.Name = "Panel1742"
        Me.Panel1742.Size = New System.Drawing.Size(15, 15)
        Me.Panel1742.TabIndex = 1404
        '
        'Panel1743
        '
        Me.Panel1743.BackColor = System.Drawing.Color.White
        Me.Panel1743.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1743.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1743.Location = New System.Drawing.Point(518, 392)
        Me.Panel1743.Name = "Panel1743"
        Me.Panel1743.Size = New System.Drawing.Size(15, 15)
        Me.Panel1743.TabIndex = 1403
        '
        'Panel1744
        '
        Me.Panel1744.BackColor = System.Drawing.Color.White
        Me.Panel1744.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1744.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1744.Location = New System.Drawing.Point(504, 392)
        Me.Panel1744.Name = "Panel1744"
        Me.Panel1744.Size = New System.Drawing.Size(15, 15)
        Me.Panel1744.TabIndex = 1402
        '
        'Panel1745
        '
        Me.Panel1745.BackColor = System.Drawing.Color.White
        Me.Panel1745.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1745.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1745.Location = New System.Drawing.Point(490, 392)
        Me.Panel1745.Name = "Panel1745"
        Me.Panel1745.Size = New System.Drawing.Size(15, 15)
        Me.Panel1745.TabIndex = 1401
        '
        'Panel1746
        '
        Me.Panel1746.BackColor = System.Drawing.Color.White
        Me.Panel1746.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1746.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1746.Location = New System.Drawing.Point(476, 392)
        Me.Panel1746.Name = "Panel1746"
        Me.Panel1746.Size = New System.Drawing.Size(15, 15)
        Me.Panel1746.TabIndex = 1400
        '
        'Panel1747
        '
        Me.Panel1747.BackColor = System.Drawing.Color.White
        Me.Panel1747.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1747.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1747.Location = New System.Drawing.Point(462, 392)
        Me.Panel1747.Name = "Panel1747"
        Me.Panel1747.Size = New System.Drawing.Size(15, 15)
        Me.Panel1747.TabIndex = 1399
        '
        'Panel1748
        '
        Me.Panel1748.BackColor = System.Drawing.Color.White
        Me.Panel1748.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1748.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1748.Location = New System.Drawing.Point(448, 392)
        Me.Panel1748.Name = "Panel1748"
        Me.Panel1748.Size = New System.Drawing.Size(15, 15)
        Me.Panel1748.TabIndex = 1398
        '
        'Panel1749
        '
        Me.Panel1749.BackColor = System.Drawing.Color.White
        Me.Panel1749.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1749.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1749.Location = New System.Drawing.Point(434, 392)
        Me.Panel1749.Name = "Panel1749"
        Me.Panel1749.Size = New System.Drawing.Size(15, 15)
        Me.Panel1749.TabIndex = 1397
        '
        'Panel1750
        '
        Me.Panel1750.BackColor = System.Drawing.Color.White
        Me.Panel1750.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1750.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1750.Location = New System.Drawing.Point(420, 392)
        Me.Panel1750.Name = "Panel1750"
        Me.Panel1750.Size = New System.Drawing.Size(15, 15)
        Me.Panel1750.TabIndex = 1396
        '
        'Panel1751
        '
        Me.Panel1751.BackColor = System.Drawing.Color.White
        Me.Panel1751.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1751.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1751.Location = New System.Drawing.Point(406, 392)
        Me.Panel1751.Name = "Panel1751"
        Me.Panel1751.Size = New System.Drawing.Size(15, 15)
        Me.Panel1751.TabIndex = 1395
        '
        'Panel1752
        '
        Me.Panel1752.BackColor = System.Drawing.Color.White
        Me.Panel1752.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1752.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1752.Location = New System.Drawing.Point(392, 392)
        Me.Panel1752.Name = "Panel1752"
        Me.Panel1752.Size = New System.Drawing.Size(15, 15)
        Me.Panel1752.TabIndex = 1394
        '
        'Panel1753
        '
        Me.Panel1753.BackColor = System.Drawing.Color.White
        Me.Panel1753.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1753.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1753.Location = New System.Drawing.Point(378, 392)
        Me.Panel1753.Name = "Panel1753"
        Me.Panel1753.Size = New System.Drawing.Size(15, 15)
        Me.Panel1753.TabIndex = 1393
        '
        'Panel1754
        '
        Me.Panel1754.BackColor = System.Drawing.Color.White
        Me.Panel1754.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1754.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1754.Location = New System.Drawing.Point(364, 392)
        Me.Panel1754.Name = "Panel1754"
        Me.Panel1754.Size = New System.Drawing.Size(15, 15)
        Me.Panel1754.TabIndex = 1392
        '
        'Panel1755
        '
        Me.Panel1755.BackColor = System.Drawing.Color.White
        Me.Panel1755.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1755.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1755.Location = New System.Drawing.Point(350, 392)
        Me.Panel1755.Name = "Panel1755"
        Me.Panel1755.Size = New System.Drawing.Size(15, 15)
        Me.Panel1755.TabIndex = 1391
        '
        'Panel1756
        '
        Me.Panel1756.BackColor = System.Drawing.Color.White
        Me.Panel1756.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1756.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1756.Location = New System.Drawing.Point(336, 392)
        Me.Panel1756.Name = "Panel1756"
        Me.Panel1756.Size = New System.Drawing.Size(15, 15)
        Me.Panel1756.TabIndex = 1390
        '
        'Panel1757
        '
        Me.Panel1757.BackColor = System.Drawing.Color.White
        Me.Panel1757.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1757.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1757.Location = New System.Drawing.Point(322, 392)
        Me.Panel1757.Name = "Panel1757"
        Me.Panel1757.Size = New System.Drawing.Size(15, 15)
        Me.Panel1757.TabIndex = 1389
        '
        'Panel1758
        '
        Me.Panel1758.BackColor = System.Drawing.Color.White
        Me.Panel1758.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1758.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1758.Location = New System.Drawing.Point(308, 392)
        Me.Panel1758.Name = "Panel1758"
        Me.Panel1758.Size = New System.Drawing.Size(15, 15)
        Me.Panel1758.TabIndex = 1388
        '
        'Panel1759
        '
        Me.Panel1759.BackColor = System.Drawing.Color.White
        Me.Panel1759.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1759.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1759.Location = New System.Drawing.Point(294, 392)
        Me.Panel1759.Name = "Panel1759"
        Me.Panel1759.Size = New System.Drawing.Size(15, 15)
        Me.Panel1759.TabIndex = 1387
        '
        'Panel1760
        '
        Me.Panel1760.BackColor = System.Drawing.Color.White
        Me.Panel1760.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1760.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1760.Location = New System.Drawing.Point(280, 392)
        Me.Panel1760.Name = "Panel1760"
        Me.Panel1760.Size = New System.Drawing.Size(15, 15)
        Me.Panel1760.TabIndex = 1386
        '
        'Panel1761
        '
        Me.Panel1761.BackColor = System.Drawing.Color.White
        Me.Panel1761.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1761.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1761.Location = New System.Drawing.Point(266, 392)
        Me.Panel1761.Name = "Panel1761"
        Me.Panel1761.Size = New System.Drawing.Size(15, 15)
        Me.Panel1761.TabIndex = 1385
        '
        'Panel1762
        '
        Me.Panel1762.BackColor = System.Drawing.Color.White
        Me.Panel1762.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1762.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1762.Location = New System.Drawing.Point(252, 392)
        Me.Panel1762.Name = "Panel1762"
        Me.Panel1762.Size = New System.Drawing.Size(15, 15)
        Me.Panel1762.TabIndex = 1384
        '
        'Panel1763
        '
        Me.Panel1763.BackColor = System.Drawing.Color.White
        Me.Panel1763.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1763.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1763.Location = New System.Drawing.Point(238, 392)
        Me.Panel1763.Name = "Panel1763"
        Me.Panel1763.Size = New System.Drawing.Size(15, 15)
        Me.Panel1763.TabIndex = 1383
        '
        'Panel1764
        '
        Me.Panel1764.BackColor = System.Drawing.Color.White
        Me.Panel1764.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1764.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1764.Location = New System.Drawing.Point(224, 392)
        Me.Panel1764.Name = "Panel1764"
        Me.Panel1764.Size = New System.Drawing.Size(15, 15)
        Me.Panel1764.TabIndex = 1382
        '
        'Panel1765
        '
        Me.Panel1765.BackColor = System.Drawing.Color.White
        Me.Panel1765.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1765.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1765.Location = New System.Drawing.Point(210, 392)
        Me.Panel1765.Name = "Panel1765"
        Me.Panel1765.Size = New System.Drawing.Size(15, 15)
        Me.Panel1765.TabIndex = 1381
        '
        'Panel1766
        '
        Me.Panel1766.BackColor = System.Drawing.Color.White
        Me.Panel1766.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1766.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1766.Location = New System.Drawing.Point(196, 392)
        Me.Panel1766.Name = "Panel1766"
        Me.Panel1766.Size = New System.Drawing.Size(15, 15)
        Me.Panel1766.TabIndex = 1380
        '
        'Panel1767
        '
        Me.Panel1767.BackColor = System.Drawing.Color.White
        Me.Panel1767.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1767.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1767.Location = New System.Drawing.Point(182, 392)
        Me.Panel1767.Name = "Panel1767"
        Me.Panel1767.Size = New System.Drawing.Size(15, 15)
        Me.Panel1767.TabIndex = 1379
        '
        'Panel1768
        '
        Me.Panel1768.BackColor = System.Drawing.Color.White
        Me.Panel1768.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1768.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1768.Location = New System.Drawing.Point(168, 392)
        Me.Panel1768.Name = "Panel1768"
        Me.Panel1768.Size = New System.Drawing.Size(15, 15)
        Me.Panel1768.TabIndex = 1378
        '
        'Panel1769
        '
        Me.Panel1769.BackColor = System.Drawing.Color.White
        Me.Panel1769.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1769.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1769.Location = New System.Drawing.Point(154, 392)
        Me.Panel1769.Name = "Panel1769"
        Me.Panel1769.Size = New System.Drawing.Size(15, 15)
        Me.Panel1769.TabIndex = 1377
        '
        'Panel1770
        '
        Me.Panel1770.BackColor = System.Drawing.Color.White
        Me.Panel1770.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1770.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1770.Location = New System.Drawing.Point(140, 392)
        Me.Panel1770.Name = "Panel1770"
        Me.Panel1770.Size = New System.Drawing.Size(15, 15)
        Me.Panel1770.TabIndex = 1376
        '
        'Panel1771
        '
        Me.Panel1771.BackColor = System.Drawing.Color.White
        Me.Panel1771.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1771.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1771.Location = New System.Drawing.Point(126, 392)
        Me.Panel1771.Name = "Panel1771"
        Me.Panel1771.Size = New System.Drawing.Size(15, 15)
        Me.Panel1771.TabIndex = 1375
        '
        'Panel1772
        '
        Me.Panel1772.BackColor = System.Drawing.Color.White
        Me.Panel1772.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1772.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1772.Location = New System.Drawing.Point(112, 392)
        Me.Panel1772.Name = "Panel1772"
        Me.Panel1772.Size = New System.Drawing.Size(15, 15)
        Me.Panel1772.TabIndex = 1374
        '
        'Panel1773
        '
        Me.Panel1773.BackColor = System.Drawing.Color.White
        Me.Panel1773.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1773.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1773.Location = New System.Drawing.Point(98, 392)
        Me.Panel1773.Name = "Panel1773"
        Me.Panel1773.Size = New System.Drawing.Size(15, 15)
        Me.Panel1773.TabIndex = 1373
        '
        'Panel1774
        '
        Me.Panel1774.BackColor = System.Drawing.Color.White
        Me.Panel1774.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1774.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1774.Location = New System.Drawing.Point(84, 392)
        Me.Panel1774.Name = "Panel1774"
        Me.Panel1774.Size = New System.Drawing.Size(15, 15)
        Me.Panel1774.TabIndex = 1372
        '
        'Panel1775
        '
        Me.Panel1775.BackColor = System.Drawing.Color.White
        Me.Panel1775.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1775.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1775.Location = New System.Drawing.Point(70, 392)
        Me.Panel1775.Name = "Panel1775"
        Me.Panel1775.Size = New System.Drawing.Size(15, 15)
        Me.Panel1775.TabIndex = 1371
        '
        'Panel1776
        '
        Me.Panel1776.BackColor = System.Drawing.Color.White
        Me.Panel1776.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1776.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1776.Location = New System.Drawing.Point(56, 392)
        Me.Panel1776.Name = "Panel1776"
        Me.Panel1776.Size = New System.Drawing.Size(15, 15)
        Me.Panel1776.TabIndex = 1370
        '
        'Panel1777
        '
        Me.Panel1777.BackColor = System.Drawing.Color.White
        Me.Panel1777.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1777.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1777.Location = New System.Drawing.Point(42, 392)
        Me.Panel1777.Name = "Panel1777"
        Me.Panel1777.Size = New System.Drawing.Size(15, 15)
        Me.Panel1777.TabIndex = 1369
        '
        'Panel1778
        '
        Me.Panel1778.BackColor = System.Drawing.Color.White
        Me.Panel1778.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1778.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1778.Location = New System.Drawing.Point(28, 392)
        Me.Panel1778.Name = "Panel1778"
        Me.Panel1778.Size = New System.Drawing.Size(15, 15)
        Me.Panel1778.TabIndex = 1368
        '
        'Panel1779
        '
        Me.Panel1779.BackColor = System.Drawing.Color.White
        Me.Panel1779.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1779.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1779.Location = New System.Drawing.Point(14, 392)
        Me.Panel1779.Name = "Panel1779"
        Me.Panel1779.Size = New System.Drawing.Size(15, 15)
        Me.Panel1779.TabIndex = 1367
        '
        'Panel1780
        '
        Me.Panel1780.BackColor = System.Drawing.Color.White
        Me.Panel1780.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1780.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1780.Location = New System.Drawing.Point(0, 392)
        Me.Panel1780.Name = "Panel1780"
        Me.Panel1780.Size = New System.Drawing.Size(15, 15)
        Me.Panel1780.TabIndex = 1366
        '
        'Panel1781
        '
        Me.Panel1781.BackColor = System.Drawing.Color.White
        Me.Panel1781.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1781.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1781.Location = New System.Drawing.Point(546, 378)
        Me.Panel1781.Name = "Panel1781"
        Me.Panel1781.Size = New System.Drawing.Size(15, 15)
        Me.Panel1781.TabIndex = 1365
        '
        'Panel1782
        '
        Me.Panel1782.BackColor = System.Drawing.Color.White
        Me.Panel1782.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1782.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1782.Location = New System.Drawing.Point(532, 378)
        Me.Panel1782.Name = "Panel1782"
        Me.Panel1782.Size = New System.Drawing.Size(15, 15)
        Me.Panel1782.TabIndex = 1364
        '
        'Panel1783
        '
        Me.Panel1783.BackColor = System.Drawing.Color.White
        Me.Panel1783.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1783.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1783.Location = New System.Drawing.Point(518, 378)
        Me.Panel1783.Name = "Panel1783"
        Me.Panel1783.Size = New System.Drawing.Size(15, 15)
        Me.Panel1783.TabIndex = 1363
        '
        'Panel1784
        '
        Me.Panel1784.BackColor = System.Drawing.Color.White
        Me.Panel1784.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1784.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1784.Location = New System.Drawing.Point(504, 378)
        Me.Panel1784.Name = "Panel1784"
        Me.Panel1784.Size = New System.Drawing.Size(15, 15)
        Me.Panel1784.TabIndex = 1362
        '
        'Panel1785
        '
        Me.Panel1785.BackColor = System.Drawing.Color.White
        Me.Panel1785.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1785.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1785.Location = New System.Drawing.Point(490, 378)
        Me.Panel1785.Name = "Panel1785"
        Me.Panel1785.Size = New System.Drawing.Size(15, 15)
        Me.Panel1785.TabIndex = 1361
        '
        'Panel1786
        '
        Me.Panel1786.BackColor = System.Drawing.Color.White
        Me.Panel1786.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1786.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1786.Location = New System.Drawing.Point(476, 378)
        Me.Panel1786.Name = "Panel1786"
        Me.Panel1786.Size = New System.Drawing.Size(15, 15)
        Me.Panel1786.TabIndex = 1360
        '
        'Panel1787
        '
        Me.Panel1787.BackColor = System.Drawing.Color.White
        Me.Panel1787.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1787.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1787.Location = New System.Drawing.Point(462, 378)
        Me.Panel1787.Name = "Panel1787"
        Me.Panel1787.Size = New System.Drawing.Size(15, 15)
        Me.Panel1787.TabIndex = 1359
        '
        'Panel1788
        '
        Me.Panel1788.BackColor = System.Drawing.Color.White
        Me.Panel1788.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1788.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1788.Location = New System.Drawing.Point(448, 378)
        Me.Panel1788.Name = "Panel1788"
        Me.Panel1788.Size = New System.Drawing.Size(15, 15)
        Me.Panel1788.TabIndex = 1358
        '
        'Panel1789
        '
        Me.Panel1789.BackColor = System.Drawing.Color.White
        Me.Panel1789.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1789.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1789.Location = New System.Drawing.Point(434, 378)
        Me.Panel1789.Name = "Panel1789"
        Me.Panel1789.Size = New System.Drawing.Size(15, 15)
        Me.Panel1789.TabIndex = 1357
        '
        'Panel1790
        '
        Me.Panel1790.BackColor = System.Drawing.Color.White
        Me.Panel1790.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1790.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1790.Location = New System.Drawing.Point(420, 378)
        Me.Panel1790.Name = "Panel1790"
        Me.Panel1790.Size = New System.Drawing.Size(15, 15)
        Me.Panel1790.TabIndex = 1356
        '
        'Panel1791
        '
        Me.Panel1791.BackColor = System.Drawing.Color.White
        Me.Panel1791.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1791.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1791.Location = New System.Drawing.Point(406, 378)
        Me.Panel1791.Name = "Panel1791"
        Me.Panel1791.Size = New System.Drawing.Size(15, 15)
        Me.Panel1791.TabIndex = 1355
        '
        'Panel1792
        '
        Me.Panel1792.BackColor = System.Drawing.Color.White
        Me.Panel1792.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1792.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1792.Location = New System.Drawing.Point(392, 378)
        Me.Panel1792.Name = "Panel1792"
        Me.Panel1792.Size = New System.Drawing.Size(15, 15)
        Me.Panel1792.TabIndex = 1354
        '
        'Panel1793
        '
        Me.Panel1793.BackColor = System.Drawing.Color.White
        Me.Panel1793.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1793.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1793.Location = New System.Drawing.Point(378, 378)
        Me.Panel1793.Name = "Panel1793"
        Me.Panel1793.Size = New System.Drawing.Size(15, 15)
        Me.Panel1793.TabIndex = 1353
        '
        'Panel1794
        '
        Me.Panel1794.BackColor = System.Drawing.Color.White
        Me.Panel1794.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1794.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1794.Location = New System.Drawing.Point(364, 378)
        Me.Panel1794.Name = "Panel1794"
        Me.Panel1794.Size = New System.Drawing.Size(15, 15)
        Me.Panel1794.TabIndex = 1352
        '
        'Panel1795
        '
        Me.Panel1795.BackColor = System.Drawing.Color.White
        Me.Panel1795.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1795.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1795.Location = New System.Drawing.Point(350, 378)
        Me.Panel1795.Name = "Panel1795"
        Me.Panel1795.Size = New System.Drawing.Size(15, 15)
        Me.Panel1795.TabIndex = 1351
        '
        'Panel1796
        '
        Me.Panel1796.BackColor = System.Drawing.Color.White
        Me.Panel1796.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1796.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1796.Location = New System.Drawing.Point(336, 378)
        Me.Panel1796.Name = "Panel1796"
        Me.Panel1796.Size = New System.Drawing.Size(15, 15)
        Me.Panel1796.TabIndex = 1350
        '
        'Panel1797
        '
        Me.Panel1797.BackColor = System.Drawing.Color.White
        Me.Panel1797.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1797.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1797.Location = New System.Drawing.Point(322, 378)
        Me.Panel1797.Name = "Panel1797"
        Me.Panel1797.Size = New System.Drawing.Size(15, 15)
        Me.Panel1797.TabIndex = 1349
        '
        'Panel1798
        '
        Me.Panel1798.BackColor = System.Drawing.Color.White
        Me.Panel1798.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1798.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1798.Location = New System.Drawing.Point(308, 378)
        Me.Panel1798.Name = "Panel1798"
        Me.Panel1798.Size = New System.Drawing.Size(15, 15)
        Me.Panel1798.TabIndex = 1348
        '
        'Panel1799
        '
        Me.Panel1799.BackColor = System.Drawing.Color.White
        Me.Panel1799.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1799.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1799.Location = New System.Drawing.Point(294, 378)
        Me.Panel1799.Name = "Panel1799"
        Me.Panel1799.Size = New System.Drawing.Size(15, 15)
        Me.Panel1799.TabIndex = 1347
        '
        'Panel1800
        '
        Me.Panel1800.BackColor = System.Drawing.Color.White
        Me.Panel1800.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1800.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1800.Location = New System.Drawing.Point(280, 378)
        Me.Panel1800.Name = "Panel1800"
        Me.Panel1800.Size = New System.Drawing.Size(15, 15)
        Me.Panel1800.TabIndex = 1346
        '
        'Panel1801
        '
        Me.Panel1801.BackColor = System.Drawing.Color.White
        Me.Panel1801.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1801.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1801.Location = New System.Drawing.Point(266, 378)
        Me.Panel1801.Name = "Panel1801"
        Me.Panel1801.Size = New System.Drawing.Size(15, 15)
        Me.Panel1801.TabIndex = 1345
        '
        'Panel1802
        '
        Me.Panel1802.BackColor = System.Drawing.Color.White
        Me.Panel1802.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1802.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1802.Location = New System.Drawing.Point(252, 378)
        Me.Panel1802.Name = "Panel1802"
        Me.Panel1802.Size = New System.Drawing.Size(15, 15)
        Me.Panel1802.TabIndex = 1344
        '
        'Panel1803
        '
        Me.Panel1803.BackColor = System.Drawing.Color.White
        Me.Panel1803.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1803.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1803.Location = New System.Drawing.Point(238, 378)
        Me.Panel1803.Name = "Panel1803"
        Me.Panel1803.Size = New System.Drawing.Size(15, 15)
        Me.Panel1803.TabIndex = 1343
        '
        'Panel1804
        '
        Me.Panel1804.BackColor = System.Drawing.Color.White
        Me.Panel1804.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1804.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1804.Location = New System.Drawing.Point(224, 378)
        Me.Panel1804.Name = "Panel1804"
        Me.Panel1804.Size = New System.Drawing.Size(15, 15)
        Me.Panel1804.TabIndex = 1342
        '
        'Panel1805
        '
        Me.Panel1805.BackColor = System.Drawing.Color.White
        Me.Panel1805.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1805.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1805.Location = New System.Drawing.Point(210, 378)
        Me.Panel1805.Name = "Panel1805"
        Me.Panel1805.Size = New System.Drawing.Size(15, 15)
        Me.Panel1805.TabIndex = 1341
        '
        'Panel1806
        '
        Me.Panel1806.BackColor = System.Drawing.Color.White
        Me.Panel1806.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1806.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1806.Location = New System.Drawing.Point(196, 378)
        Me.Panel1806.Name = "Panel1806"
        Me.Panel1806.Size = New System.Drawing.Size(15, 15)
        Me.Panel1806.TabIndex = 1340
        '
        'Panel1807
        '
        Me.Panel1807.BackColor = System.Drawing.Color.White
        Me.Panel1807.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1807.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1807.Location = New System.Drawing.Point(182, 378)
        Me.Panel1807.Name = "Panel1807"
        Me.Panel1807.Size = New System.Drawing.Size(15, 15)
        Me.Panel1807.TabIndex = 1339
        '
        'Panel1808
        '
        Me.Panel1808.BackColor = System.Drawing.Color.White
        Me.Panel1808.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1808.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1808.Location = New System.Drawing.Point(168, 378)
        Me.Panel1808.Name = "Panel1808"
        Me.Panel1808.Size = New System.Drawing.Size(15, 15)
        Me.Panel1808.TabIndex = 1338
        '
        'Panel1809
        '
        Me.Panel1809.BackColor = System.Drawing.Color.White
        Me.Panel1809.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1809.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1809.Location = New System.Drawing.Point(154, 378)
        Me.Panel1809.Name = "Panel1809"
        Me.Panel1809.Size = New System.Drawing.Size(15, 15)
        Me.Panel1809.TabIndex = 1337
        '
        'Panel1810
        '
        Me.Panel1810.BackColor = System.Drawing.Color.White
        Me.Panel1810.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1810.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1810.Location = New System.Drawing.Point(140, 378)
        Me.Panel1810.Name = "Panel1810"
        Me.Panel1810.Size = New System.Drawing.Size(15, 15)
        Me.Panel1810.TabIndex = 1336
        '
        'Panel1811
        '
        Me.Panel1811.BackColor = System.Drawing.Color.White
        Me.Panel1811.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1811.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1811.Location = New System.Drawing.Point(126, 378)
        Me.Panel1811.Name = "Panel1811"
        Me.Panel1811.Size = New System.Drawing.Size(15, 15)
        Me.Panel1811.TabIndex = 1335
        '
        'Panel1812
        '
        Me.Panel1812.BackColor = System.Drawing.Color.White
    End Sub
End Class
