Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        '
        'Panel1812
        '
        Me.Panel1812.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1812.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1812.Location = New System.Drawing.Point(112, 378)
        Me.Panel1812.Name = "Panel1812"
        Me.Panel1812.Size = New System.Drawing.Size(15, 15)
        Me.Panel1812.TabIndex = 1334
        '
        'Panel1813
        '
        Me.Panel1813.BackColor = System.Drawing.Color.White
        Me.Panel1813.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1813.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1813.Location = New System.Drawing.Point(98, 378)
        Me.Panel1813.Name = "Panel1813"
        Me.Panel1813.Size = New System.Drawing.Size(15, 15)
        Me.Panel1813.TabIndex = 1333
        '
        'Panel1814
        '
        Me.Panel1814.BackColor = System.Drawing.Color.White
        Me.Panel1814.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1814.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1814.Location = New System.Drawing.Point(84, 378)
        Me.Panel1814.Name = "Panel1814"
        Me.Panel1814.Size = New System.Drawing.Size(15, 15)
        Me.Panel1814.TabIndex = 1332
        '
        'Panel1815
        '
        Me.Panel1815.BackColor = System.Drawing.Color.White
        Me.Panel1815.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1815.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1815.Location = New System.Drawing.Point(70, 378)
        Me.Panel1815.Name = "Panel1815"
        Me.Panel1815.Size = New System.Drawing.Size(15, 15)
        Me.Panel1815.TabIndex = 1331
        '
        'Panel1816
        '
        Me.Panel1816.BackColor = System.Drawing.Color.White
        Me.Panel1816.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1816.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1816.Location = New System.Drawing.Point(56, 378)
        Me.Panel1816.Name = "Panel1816"
        Me.Panel1816.Size = New System.Drawing.Size(15, 15)
        Me.Panel1816.TabIndex = 1330
        '
        'Panel1817
        '
        Me.Panel1817.BackColor = System.Drawing.Color.White
        Me.Panel1817.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1817.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1817.Location = New System.Drawing.Point(42, 378)
        Me.Panel1817.Name = "Panel1817"
        Me.Panel1817.Size = New System.Drawing.Size(15, 15)
        Me.Panel1817.TabIndex = 1329
        '
        'Panel1818
        '
        Me.Panel1818.BackColor = System.Drawing.Color.White
        Me.Panel1818.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1818.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1818.Location = New System.Drawing.Point(28, 378)
        Me.Panel1818.Name = "Panel1818"
        Me.Panel1818.Size = New System.Drawing.Size(15, 15)
        Me.Panel1818.TabIndex = 1328
        '
        'Panel1819
        '
        Me.Panel1819.BackColor = System.Drawing.Color.White
        Me.Panel1819.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1819.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1819.Location = New System.Drawing.Point(14, 378)
        Me.Panel1819.Name = "Panel1819"
        Me.Panel1819.Size = New System.Drawing.Size(15, 15)
        Me.Panel1819.TabIndex = 1327
        '
        'Panel1820
        '
        Me.Panel1820.BackColor = System.Drawing.Color.White
        Me.Panel1820.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1820.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1820.Location = New System.Drawing.Point(0, 378)
        Me.Panel1820.Name = "Panel1820"
        Me.Panel1820.Size = New System.Drawing.Size(15, 15)
        Me.Panel1820.TabIndex = 1326
        '
        'Panel1821
        '
        Me.Panel1821.BackColor = System.Drawing.Color.White
        Me.Panel1821.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1821.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1821.Location = New System.Drawing.Point(546, 364)
        Me.Panel1821.Name = "Panel1821"
        Me.Panel1821.Size = New System.Drawing.Size(15, 15)
        Me.Panel1821.TabIndex = 1325
        '
        'Panel1822
        '
        Me.Panel1822.BackColor = System.Drawing.Color.White
        Me.Panel1822.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1822.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1822.Location = New System.Drawing.Point(532, 364)
        Me.Panel1822.Name = "Panel1822"
        Me.Panel1822.Size = New System.Drawing.Size(15, 15)
        Me.Panel1822.TabIndex = 1324
        '
        'Panel1823
        '
        Me.Panel1823.BackColor = System.Drawing.Color.White
        Me.Panel1823.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1823.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1823.Location = New System.Drawing.Point(518, 364)
        Me.Panel1823.Name = "Panel1823"
        Me.Panel1823.Size = New System.Drawing.Size(15, 15)
        Me.Panel1823.TabIndex = 1323
        '
        'Panel1824
        '
        Me.Panel1824.BackColor = System.Drawing.Color.White
        Me.Panel1824.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1824.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1824.Location = New System.Drawing.Point(504, 364)
        Me.Panel1824.Name = "Panel1824"
        Me.Panel1824.Size = New System.Drawing.Size(15, 15)
        Me.Panel1824.TabIndex = 1322
        '
        'Panel1825
        '
        Me.Panel1825.BackColor = System.Drawing.Color.White
        Me.Panel1825.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1825.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1825.Location = New System.Drawing.Point(490, 364)
        Me.Panel1825.Name = "Panel1825"
        Me.Panel1825.Size = New System.Drawing.Size(15, 15)
        Me.Panel1825.TabIndex = 1321
        '
        'Panel1826
        '
        Me.Panel1826.BackColor = System.Drawing.Color.White
        Me.Panel1826.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1826.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1826.Location = New System.Drawing.Point(476, 364)
        Me.Panel1826.Name = "Panel1826"
        Me.Panel1826.Size = New System.Drawing.Size(15, 15)
        Me.Panel1826.TabIndex = 1320
        '
        'Panel1827
        '
        Me.Panel1827.BackColor = System.Drawing.Color.White
        Me.Panel1827.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1827.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1827.Location = New System.Drawing.Point(462, 364)
        Me.Panel1827.Name = "Panel1827"
        Me.Panel1827.Size = New System.Drawing.Size(15, 15)
        Me.Panel1827.TabIndex = 1319
        '
        'Panel1828
        '
        Me.Panel1828.BackColor = System.Drawing.Color.White
        Me.Panel1828.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1828.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1828.Location = New System.Drawing.Point(448, 364)
        Me.Panel1828.Name = "Panel1828"
        Me.Panel1828.Size = New System.Drawing.Size(15, 15)
        Me.Panel1828.TabIndex = 1318
        '
        'Panel1829
        '
        Me.Panel1829.BackColor = System.Drawing.Color.White
        Me.Panel1829.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1829.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1829.Location = New System.Drawing.Point(434, 364)
        Me.Panel1829.Name = "Panel1829"
        Me.Panel1829.Size = New System.Drawing.Size(15, 15)
        Me.Panel1829.TabIndex = 1317
        '
        'Panel1830
        '
        Me.Panel1830.BackColor = System.Drawing.Color.White
        Me.Panel1830.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1830.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1830.Location = New System.Drawing.Point(420, 364)
        Me.Panel1830.Name = "Panel1830"
        Me.Panel1830.Size = New System.Drawing.Size(15, 15)
        Me.Panel1830.TabIndex = 1316
        '
        'Panel1831
        '
        Me.Panel1831.BackColor = System.Drawing.Color.White
        Me.Panel1831.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1831.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1831.Location = New System.Drawing.Point(406, 364)
        Me.Panel1831.Name = "Panel1831"
        Me.Panel1831.Size = New System.Drawing.Size(15, 15)
        Me.Panel1831.TabIndex = 1315
        '
        'Panel1832
        '
        Me.Panel1832.BackColor = System.Drawing.Color.White
        Me.Panel1832.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1832.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1832.Location = New System.Drawing.Point(392, 364)
        Me.Panel1832.Name = "Panel1832"
        Me.Panel1832.Size = New System.Drawing.Size(15, 15)
        Me.Panel1832.TabIndex = 1314
        '
        'Panel1833
        '
        Me.Panel1833.BackColor = System.Drawing.Color.White
        Me.Panel1833.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1833.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1833.Location = New System.Drawing.Point(378, 364)
        Me.Panel1833.Name = "Panel1833"
        Me.Panel1833.Size = New System.Drawing.Size(15, 15)
        Me.Panel1833.TabIndex = 1313
        '
        'Panel1834
        '
        Me.Panel1834.BackColor = System.Drawing.Color.White
        Me.Panel1834.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1834.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1834.Location = New System.Drawing.Point(364, 364)
        Me.Panel1834.Name = "Panel1834"
        Me.Panel1834.Size = New System.Drawing.Size(15, 15)
        Me.Panel1834.TabIndex = 1312
        '
        'Panel1835
        '
        Me.Panel1835.BackColor = System.Drawing.Color.White
        Me.Panel1835.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1835.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1835.Location = New System.Drawing.Point(350, 364)
        Me.Panel1835.Name = "Panel1835"
        Me.Panel1835.Size = New System.Drawing.Size(15, 15)
        Me.Panel1835.TabIndex = 1311
        '
        'Panel1836
        '
        Me.Panel1836.BackColor = System.Drawing.Color.White
        Me.Panel1836.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1836.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1836.Location = New System.Drawing.Point(336, 364)
        Me.Panel1836.Name = "Panel1836"
        Me.Panel1836.Size = New System.Drawing.Size(15, 15)
        Me.Panel1836.TabIndex = 1310
        '
        'Panel1837
        '
        Me.Panel1837.BackColor = System.Drawing.Color.White
        Me.Panel1837.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1837.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1837.Location = New System.Drawing.Point(322, 364)
        Me.Panel1837.Name = "Panel1837"
        Me.Panel1837.Size = New System.Drawing.Size(15, 15)
        Me.Panel1837.TabIndex = 1309
        '
        'Panel1838
        '
        Me.Panel1838.BackColor = System.Drawing.Color.White
        Me.Panel1838.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1838.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1838.Location = New System.Drawing.Point(308, 364)
        Me.Panel1838.Name = "Panel1838"
        Me.Panel1838.Size = New System.Drawing.Size(15, 15)
        Me.Panel1838.TabIndex = 1308
        '
        'Panel1839
        '
        Me.Panel1839.BackColor = System.Drawing.Color.White
        Me.Panel1839.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1839.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1839.Location = New System.Drawing.Point(294, 364)
        Me.Panel1839.Name = "Panel1839"
        Me.Panel1839.Size = New System.Drawing.Size(15, 15)
        Me.Panel1839.TabIndex = 1307
        '
        'Panel1840
        '
        Me.Panel1840.BackColor = System.Drawing.Color.White
        Me.Panel1840.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1840.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1840.Location = New System.Drawing.Point(280, 364)
        Me.Panel1840.Name = "Panel1840"
        Me.Panel1840.Size = New System.Drawing.Size(15, 15)
        Me.Panel1840.TabIndex = 1306
        '
        'Panel1841
        '
        Me.Panel1841.BackColor = System.Drawing.Color.White
        Me.Panel1841.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1841.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1841.Location = New System.Drawing.Point(266, 364)
        Me.Panel1841.Name = "Panel1841"
        Me.Panel1841.Size = New System.Drawing.Size(15, 15)
        Me.Panel1841.TabIndex = 1305
        '
        'Panel1842
        '
        Me.Panel1842.BackColor = System.Drawing.Color.White
        Me.Panel1842.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1842.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1842.Location = New System.Drawing.Point(252, 364)
        Me.Panel1842.Name = "Panel1842"
        Me.Panel1842.Size = New System.Drawing.Size(15, 15)
        Me.Panel1842.TabIndex = 1304
        '
        'Panel1843
        '
        Me.Panel1843.BackColor = System.Drawing.Color.White
        Me.Panel1843.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1843.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1843.Location = New System.Drawing.Point(238, 364)
        Me.Panel1843.Name = "Panel1843"
        Me.Panel1843.Size = New System.Drawing.Size(15, 15)
        Me.Panel1843.TabIndex = 1303
        '
        'Panel1844
        '
        Me.Panel1844.BackColor = System.Drawing.Color.White
        Me.Panel1844.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1844.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1844.Location = New System.Drawing.Point(224, 364)
        Me.Panel1844.Name = "Panel1844"
        Me.Panel1844.Size = New System.Drawing.Size(15, 15)
        Me.Panel1844.TabIndex = 1302
        '
        'Panel1845
        '
        Me.Panel1845.BackColor = System.Drawing.Color.White
        Me.Panel1845.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1845.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1845.Location = New System.Drawing.Point(210, 364)
        Me.Panel1845.Name = "Panel1845"
        Me.Panel1845.Size = New System.Drawing.Size(15, 15)
        Me.Panel1845.TabIndex = 1301
        '
        'Panel1846
        '
        Me.Panel1846.BackColor = System.Drawing.Color.White
        Me.Panel1846.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1846.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1846.Location = New System.Drawing.Point(196, 364)
        Me.Panel1846.Name = "Panel1846"
        Me.Panel1846.Size = New System.Drawing.Size(15, 15)
        Me.Panel1846.TabIndex = 1300
        '
        'Panel1847
        '
        Me.Panel1847.BackColor = System.Drawing.Color.White
        Me.Panel1847.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1847.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1847.Location = New System.Drawing.Point(182, 364)
        Me.Panel1847.Name = "Panel1847"
        Me.Panel1847.Size = New System.Drawing.Size(15, 15)
        Me.Panel1847.TabIndex = 1299
        '
        'Panel1848
        '
        Me.Panel1848.BackColor = System.Drawing.Color.White
        Me.Panel1848.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1848.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1848.Location = New System.Drawing.Point(168, 364)
        Me.Panel1848.Name = "Panel1848"
        Me.Panel1848.Size = New System.Drawing.Size(15, 15)
        Me.Panel1848.TabIndex = 1298
        '
        'Panel1849
        '
        Me.Panel1849.BackColor = System.Drawing.Color.White
        Me.Panel1849.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1849.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1849.Location = New System.Drawing.Point(154, 364)
        Me.Panel1849.Name = "Panel1849"
        Me.Panel1849.Size = New System.Drawing.Size(15, 15)
        Me.Panel1849.TabIndex = 1297
        '
        'Panel1850
        '
        Me.Panel1850.BackColor = System.Drawing.Color.White
        Me.Panel1850.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1850.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1850.Location = New System.Drawing.Point(140, 364)
        Me.Panel1850.Name = "Panel1850"
        Me.Panel1850.Size = New System.Drawing.Size(15, 15)
        Me.Panel1850.TabIndex = 1296
        '
        'Panel1851
        '
        Me.Panel1851.BackColor = System.Drawing.Color.White
        Me.Panel1851.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1851.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1851.Location = New System.Drawing.Point(126, 364)
        Me.Panel1851.Name = "Panel1851"
        Me.Panel1851.Size = New System.Drawing.Size(15, 15)
        Me.Panel1851.TabIndex = 1295
        '
        'Panel1852
        '
        Me.Panel1852.BackColor = System.Drawing.Color.White
        Me.Panel1852.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1852.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1852.Location = New System.Drawing.Point(112, 364)
        Me.Panel1852.Name = "Panel1852"
        Me.Panel1852.Size = New System.Drawing.Size(15, 15)
        Me.Panel1852.TabIndex = 1294
        '
        'Panel1853
        '
        Me.Panel1853.BackColor = System.Drawing.Color.White
        Me.Panel1853.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1853.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1853.Location = New System.Drawing.Point(98, 364)
        Me.Panel1853.Name = "Panel1853"
        Me.Panel1853.Size = New System.Drawing.Size(15, 15)
        Me.Panel1853.TabIndex = 1293
        '
        'Panel1854
        '
        Me.Panel1854.BackColor = System.Drawing.Color.White
        Me.Panel1854.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1854.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1854.Location = New System.Drawing.Point(84, 364)
        Me.Panel1854.Name = "Panel1854"
        Me.Panel1854.Size = New System.Drawing.Size(15, 15)
        Me.Panel1854.TabIndex = 1292
        '
        'Panel1855
        '
        Me.Panel1855.BackColor = System.Drawing.Color.White
        Me.Panel1855.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1855.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1855.Location = New System.Drawing.Point(70, 364)
        Me.Panel1855.Name = "Panel1855"
        Me.Panel1855.Size = New System.Drawing.Size(15, 15)
        Me.Panel1855.TabIndex = 1291
        '
        'Panel1856
        '
        Me.Panel1856.BackColor = System.Drawing.Color.White
        Me.Panel1856.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1856.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1856.Location = New System.Drawing.Point(56, 364)
        Me.Panel1856.Name = "Panel1856"
        Me.Panel1856.Size = New System.Drawing.Size(15, 15)
        Me.Panel1856.TabIndex = 1290
        '
        'Panel1857
        '
        Me.Panel1857.BackColor = System.Drawing.Color.White
        Me.Panel1857.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1857.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1857.Location = New System.Drawing.Point(42, 364)
        Me.Panel1857.Name = "Panel1857"
        Me.Panel1857.Size = New System.Drawing.Size(15, 15)
        Me.Panel1857.TabIndex = 1289
        '
        'Panel1858
        '
        Me.Panel1858.BackColor = System.Drawing.Color.White
        Me.Panel1858.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1858.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1858.Location = New System.Drawing.Point(28, 364)
        Me.Panel1858.Name = "Panel1858"
        Me.Panel1858.Size = New System.Drawing.Size(15, 15)
        Me.Panel1858.TabIndex = 1288
        '
        'Panel1859
        '
        Me.Panel1859.BackColor = System.Drawing.Color.White
        Me.Panel1859.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1859.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1859.Location = New System.Drawing.Point(14, 364)
        Me.Panel1859.Name = "Panel1859"
        Me.Panel1859.Size = New System.Drawing.Size(15, 15)
        Me.Panel1859.TabIndex = 1287
        '
        'Panel1860
        '
        Me.Panel1860.BackColor = System.Drawing.Color.White
        Me.Panel1860.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1860.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1860.Location = New System.Drawing.Point(0, 364)
        Me.Panel1860.Name = "Panel1860"
        Me.Panel1860.Size = New System.Drawing.Size(15, 15)
        Me.Panel1860.TabIndex = 1286
        '
        'Panel1861
        '
        Me.Panel1861.BackColor = System.Drawing.Color.White
        Me.Panel1861.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1861.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1861.Location = New System.Drawing.Point(546, 350)
        Me.Panel1861.Name = "Panel1861"
        Me.Panel1861.Size = New System.Drawing.Size(15, 15)
        Me.Panel1861.TabIndex = 1285
        '
        'Panel1862
        '
        Me.Panel1862.BackColor = System.Drawing.Color.White
        Me.Panel1862.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1862.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1862.Location = New System.Drawing.Point(532, 350)
        Me.Panel1862.Name = "Panel1862"
        Me.Panel1862.Size = New System.Drawing.Size(15, 15)
        Me.Panel1862.TabIndex = 1284
        '
        'Panel1863
        '
        Me.Panel1863.BackColor = System.Drawing.Color.White
        Me.Panel1863.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1863.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1863.Location = New System.Drawing.Point(518, 350)
        Me.Panel1863.Name = "Panel1863"
        Me.Panel1863.Size = New System.Drawing.Size(15, 15)
        Me.Panel1863.TabIndex = 1283
        '
        'Panel1864
        '
        Me.Panel1864.BackColor = System.Drawing.Color.White
        Me.Panel1864.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1864.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1864.Location = New System.Drawing.Point(504, 350)
        Me.Panel1864.Name = "Panel1864"
        Me.Panel1864.Size = New System.Drawing.Size(15, 15)
        Me.Panel1864.TabIndex = 1282
        '
        'Panel1865
        '
        Me.Panel1865.BackColor = System.Drawing.Color.White
        Me.Panel1865.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1865.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1865.Location = New System.Drawing.Point(490, 350)
        Me.Panel1865.Name = "Panel1865"
        Me.Panel1865.Size = New System.Drawing.Size(15, 15)
        Me.Panel1865.TabIndex = 1281
        '
        'Panel1866
        '
        Me.Panel1866.BackColor = System.Drawing.Color.White
        Me.Panel1866.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1866.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1866.Location = New System.Drawing.Point(476, 350)
        Me.Panel1866.Name = "Panel1866"
        Me.Panel1866.Size = New System.Drawing.Size(15, 15)
        Me.Panel1866.TabIndex = 1280
        '
        'Panel1867
        '
        Me.Panel1867.BackColor = System.Drawing.Color.White
        Me.Panel1867.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1867.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1867.Location = New System.Drawing.Point(462, 350)
        Me.Panel1867.Name = "Panel1867"
        Me.Panel1867.Size = New System.Drawing.Size(15, 15)
        Me.Panel1867.TabIndex = 1279
        '
        'Panel1868
        '
        Me.Panel1868.BackColor = System.Drawing.Color.White
        Me.Panel1868.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1868.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1868.Location = New System.Drawing.Point(448, 350)
        Me.Panel1868.Name = "Panel1868"
        Me.Panel1868.Size = New System.Drawing.Size(15, 15)
        Me.Panel1868.TabIndex = 1278
        '
        'Panel1869
        '
        Me.Panel1869.BackColor = System.Drawing.Color.White
        Me.Panel1869.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1869.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1869.Location = New System.Drawing.Point(434, 350)
        Me.Panel1869.Name = "Panel1869"
        Me.Panel1869.Size = New System.Drawing.Size(15, 15)
        Me.Panel1869.TabIndex = 1277
        '
        'Panel1870
        '
        Me.Panel1870.BackColor = System.Drawing.Color.White
        Me.Panel1870.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1870.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1870.Location = New System.Drawing.Point(420, 350)
        Me.Panel1870.Name = "Panel1870"
        Me.Panel1870.Size = New System.Drawing.Size(15, 15)
        Me.Panel1870.TabIndex = 1276
        '
        'Panel1871
        '
        Me.Panel1871.BackColor = System.Drawing.Color.White
        Me.Panel1871.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1871.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1871.Location = New System.Drawing.Point(406, 350)
        Me.Panel1871.Name = "Panel1871"
        Me.Panel1871.Size = New System.Drawing.Size(15, 15)
        Me.Panel1871.TabIndex = 1275
        '
        'Panel1872
        '
        Me.Panel1872.BackColor = System.Drawing.Color.White
        Me.Panel1872.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1872.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1872.Location = New System.Drawing.Point(392, 350)
        Me.Panel1872.Name = "Panel1872"
        Me.Panel1872.Size = New System.Drawing.Size(15, 15)
        Me.Panel1872.TabIndex = 1274
        '
        'Panel1873
        '
        Me.Panel1873.BackColor = System.Drawing.Color.White
        Me.Panel1873.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1873.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1873.Location = New System.Drawing.Point(378, 350)
        Me.Panel1873.Name = "Panel1873"
        Me.Panel1873.Size = New System.Drawing.Size(15, 15)
        Me.Panel1873.TabIndex = 1273
        '
        'Panel1874
        '
        Me.Panel1874.BackColor = System.Drawing.Color.White
        Me.Panel1874.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1874.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1874.Location = New System.Drawing.Point(364, 350)
        Me.Panel1874.Name = "Panel1874"
        Me.Panel1874.Size = New System.Drawing.Size(15, 15)
        Me.Panel1874.TabIndex = 1272
        '
        'Panel1875
        '
        Me.Panel1875.BackColor = System.Drawing.Color.White
        Me.Panel1875.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1875.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1875.Location = New System.Drawing.Point(350, 350)
        Me.Panel1875.Name = "Panel1875"
        Me.Panel1875.Size = New System.Drawing.Size(15, 15)
        Me.Panel1875.TabIndex = 1271
        '
        'Panel1876
        '
        Me.Panel1876.BackColor = System.Drawing.Color.White
        Me.Panel1876.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1876.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1876.Location = New System.Drawing.Point(336, 350)
        Me.Panel1876.Name = "Panel1876"
        Me.Panel1876.Size = New System.Drawing.Size(15, 15)
        Me.Panel1876.TabIndex = 1270
        '
        'Panel1877
        '
        Me.Panel1877.BackColor = System.Drawing.Color.White
        Me.Panel1877.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1877.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1877.Location = New System.Drawing.Point(322, 350)
        Me.Panel1877.Name = "Panel1877"
        Me.Panel1877.Size = New System.Drawing.Size(15, 15)
        Me.Panel1877.TabIndex = 1269
        '
        'Panel1878
        '
        Me.Panel1878.BackColor = System.Drawing.Color.White
        Me.Panel1878.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1878.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1878.Location = New System.Drawing.Point(308, 350)
        Me.Panel1878.Name = "Panel1878"
        Me.Panel1878.Size = New System.Drawing.Size(15, 15)
        Me.Panel1878.TabIndex = 1268
        '
        'Panel1879
        '
        Me.Panel1879.BackColor = System.Drawing.Color.White
        Me.Panel1879.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1879.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1879.Location = New System.Drawing.Point(294, 350)
        Me.Panel1879.Name = "Panel1879"
        Me.Panel1879.Size = New System.Drawing.Size(15, 15)
        Me.Panel1879.TabIndex = 1267
        '
        'Panel1880
        '
        Me.Panel1880.BackColor = System.Drawing.Color.White
        Me.Panel1880.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1880.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1880.Location = New System.Drawing.Point(280, 350)
        Me.Panel1880.Name = "Panel1880"
        Me.Panel1880.Size = New System.Drawing.Size(15, 15)
        Me.Panel1880.TabIndex = 1266
        '
        'Panel1881
        '
        Me.Panel1881.BackColor = System.Drawing.Color.White
        Me.Panel1881.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1881.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1881.Location = New System.Drawing.Point(266, 350)
        Me.Panel1881.Name = "Panel1881"
        Me.Panel1881.Size = New System.Drawing.Size(15, 15)
        Me.Panel1881.TabIndex = 1265
        '
        'Panel1882
        '
        Me.Panel1882.BackColor = System.Drawing.Color.White
        Me.Panel1882.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1882.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1882.Location = New System.Drawing.Point(252, 350)
        Me.Panel1882.Name = "Panel1882"
        Me.Panel1882.Size = New System.Drawing.Size(15, 15)
        Me.Panel1882.TabIndex = 1264
        '
        'Panel1883
        '
        Me.Panel1883.BackColor = System.Drawing.Color.White
        Me.Panel1883.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1883.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1883.Location = New System.Drawing.Point(238, 350)
        Me.Panel1883.Name = "Panel1883"
        Me.Panel1883.Size = New System.Drawing.Size(15, 15)
        Me.Panel1883.TabIndex = 1263
        '
        'Panel1884
        '
        Me.Panel1884.BackColor = System.Drawing.Color.White
        Me.Panel1884.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1884.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1884.Location = New System.Drawing.Point(224, 350)
        Me.Panel1884.Name = "Panel1884"
        Me.Panel1884.Size = New System.Drawing.Size(15, 15)
        Me.Panel1884.TabIndex = 1262
        '
        'Panel1885
        '
        Me.Panel1885.BackColor = System.Drawing.Color.White
        Me.Panel1885.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1885.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1885.Location = New System.Drawing.Point(210, 350)
        Me.Panel1885.Name = "Panel1885"
        Me.Panel1885.Size = New System.Drawing.Size(15, 15)
        Me.Panel1885.TabIndex = 1261
        '
        'Panel1886
        '
        Me.Panel1886.BackColor = System.Drawing.Color.White
        Me.Panel1886.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1886.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1886.Location = New System.Drawing.Point(196, 350)
        Me.Panel1886.Name = "Panel1886"
        Me.Panel1886.Size = New System.Drawing.Size(15, 15)
        Me.Panel1886.TabIndex = 1260
        '
        'Panel1887
        '
        Me.Panel1887.BackColor = System.Drawing.Color.White
        Me.Panel1887.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1887.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1887.Location = New System.Drawing.Point(182, 350)
        Me.Panel1887.Name = "Panel1887"
        Me.Panel1887.Size = New System.Drawing.Size(15, 15)
        Me.Panel1887.TabIndex = 1259
        '
        'Panel1888
        '
        Me.Panel1888.BackColor = System.Drawing.Color.White
        Me.Panel1888.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1888.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1888.Location = New System.Drawing.Point(168, 350)
        Me.Panel1888.Name = "Panel1888"
        Me.Panel1888.Size = New System.Drawing.Size(15, 15)
        Me.Panel1888.TabIndex = 1258
        '
        'Panel1889
        '
        Me.Panel1889.BackColor = System.Drawing.Color.White
        Me.Panel1889.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1889.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1889.Location = New System.Drawing.Point(154, 350)
        Me.Panel1889.Name = "Panel1889"
        Me.Panel1889.Size = New System.Drawing.Size(15, 15)
        Me.Panel1889.TabIndex = 1257
        '
        'Panel1890
        '
        Me.Panel1890.BackColor = System.Drawing.Color.White
        Me.Panel1890.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1890.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1890.Location = New System.Drawing.Point(140, 350)
        Me.Panel1890.Name = "Panel1890"
        Me.Panel1890.Size = New System.Drawing.Size(15, 15)
        Me.Panel1890.TabIndex = 1256
        '
        'Panel1891
        '
        Me.Panel1891.BackColor = System.Drawing.Color.White
        Me.Panel1891.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1891.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1891.Location = New System.Drawing.Point(126, 350)
        Me.Panel1891.Name = "Panel1891"
        Me.Panel1891.Size = New System.Drawing.Size(15, 15)
        Me.Panel1891.TabIndex = 1255
        '
        'Panel1892
        '
        Me.Panel1892.BackColor = System.Drawing.Color.White
        Me.Panel1892.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1892.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1892.Location = New System.Drawing.Point(112, 350)
        Me.Panel1892.Name = "Panel1892"
        Me.Panel1892.Size = New System.Drawing.Size(15, 15)
        Me.Panel1892.TabIndex = 1254
        '
        'Panel1893
        '
        Me.Panel1893.BackColor = System.Drawing.Color.White
        Me.Panel1893.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1893.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1893.Location = New System.Drawing.Point(98, 350)
        Me.Panel1893.Name = "Panel1893"
        Me.Panel1893.Size = New System.Drawing.Size(15, 15)
        Me.Panel1893.TabIndex = 1253
        '
        'Panel1894
        '
        Me.Panel1894.BackColor = System.Drawing.Color.White
        Me.Panel1894.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1894.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1894.Location = New System.Drawing.Point(84, 350)
        Me.Panel1894.Name = "Panel1894"
        Me.Panel1894.Size = New System.Drawing.Size(15, 15)
        Me.Panel1894.TabIndex = 1252
        '
        'Panel1895
        '
        Me.Panel1895.BackColor = System.Drawing.Color.White
        Me.Panel1895.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1895.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1895.Location = New System.Drawing.Point(70, 350)
        Me.Panel1895.Name = "Panel1895"
        Me.Panel1895.Size = New System.Drawing.Size(15, 15)
        Me.Panel1895.TabIndex = 1251
        '
        'Panel1896
        '
        Me.Panel1896.BackColor = System.Drawing.Color.White
        Me.Panel1896.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1896.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1896.Location = New System.Drawing.Point(56, 350)
        Me.Panel1896.Name = "Panel1896"
        Me.Panel1896.Size = New System.Drawing.Size(15, 15)
        Me.Panel1896.TabIndex = 1250
        '
        'Panel1897
        '
        Me.Panel1897.BackColor = System.Drawing.Color.White
        Me.Panel1897.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1897.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1897.Location = New System.Drawing.Point(42, 350)
        Me.Panel1897.Name = "Panel1897"
        Me.Panel1897.Size = New System.Drawing.Size(15, 15)
        Me.Panel1897.TabIndex = 1249
        '
        'Panel1898
        '
        Me.Panel1898.BackColor = System.Drawing.Color.White
        Me.Panel1898.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1898.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1898.Location = New System.Drawing.Point(28, 350)
        Me.Panel1898.Name = "Panel1898"
        Me.Panel1898.Size = New System.Drawing.Size(15, 15)
        Me.Panel1898.TabIndex = 1248
        '
        'Panel1899
        '
        Me.Panel1899.BackColor = System.Drawing.Color.White
        Me.Panel1899.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1899.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1899.Location = New System.Drawing.Point(14, 350)
        Me.Panel1899.Name = "Panel1899"
        Me.Panel1899.Size = New System.Drawing.Size(15, 15)
        Me.Panel1899.TabIndex = 1247
        '
        'Panel1900
        '
        Me.Panel1900.BackColor = System.Drawing.Color.White
        Me.Panel1900.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1900.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1900.Location = New System.Drawing.Point(0, 350)
        Me.Panel1900.Name = "Panel1900"
        Me.Panel1900.Size = New System.Drawing.Size(15, 15)
        Me.Panel1900.TabIndex = 1246
        '
        'Panel1901
        '
        Me.Panel1901.BackColor = System.Drawing.Color.White
        Me.Panel1901.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1901.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1901.Location = New System.Drawing.Point(546, 336)
        Me.Panel1901.Name = "Panel1901"
        Me.Panel1901.Size = New System.Drawing.Size(15, 15)
        Me.Panel1901.TabIndex = 1245
        '
        'Panel1902
        '
        Me.Panel1902.BackColor = System.Drawing.Color.White
        Me.Panel1902.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1902.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1902.Location = New System.Drawing.Point(532, 336)
        Me.Panel1902.Name = "Panel1902"
        Me.Panel1902.Size = New System.Drawing.Size(15, 15)
        Me.Panel1902.TabIndex = 1244
        '
        'Panel1903
        '
        Me.Panel1903.BackColor = System.Drawing.Color.White
        Me.Panel1903.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1903.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1903.Location = New System.Drawing.Point(518, 336)
        Me.Panel1903.Name = "Panel1903"
        Me.Panel1903.Size = New System.Drawing.Size(15, 15)
        Me.Panel1903.TabIndex = 1243
        '
        'Panel1904
        '
        Me.Panel1904.BackColor = System.Drawing.Color.White
        Me.Panel1904.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1904.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1904.Location = New System.Drawing.Point(504, 336)
        Me.Panel1904.Name = "Panel1904"
        Me.Panel1904.Size = New System.Drawing.Size(15, 15)
        Me.Panel1904.TabIndex = 1242
        '
        'Panel1905
        '
        Me.Panel1905.BackColor = System.Drawing.Color.White
        Me.Panel1905.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1905.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1905.Location = New System.Drawing.Point(490, 336)
        Me.Panel1905.Name = "Panel1905"
        Me.Panel1905.Size = New System.Drawing.Size(15, 15)
        Me.Panel1905.TabIndex = 1241
        '
        'Panel1906
        '
        Me.Panel1906.BackColor = System.Drawing.Color.White
        Me.Panel1906.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1906.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1906.Location = New System.Drawing.Point(476, 336)
        Me.Panel1906.Name = "Panel1906"
        Me.Panel1906.Size = New System.Drawing.Size(15, 15)
        Me.Panel1906.TabIndex = 1240
        '
        'Panel1907
        '
        Me.Panel1907.BackColor = System.Drawing.Color.White
        Me.Panel1907.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1907.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1907.Location = New System.Drawing.Point(462, 336)
        Me.Panel1907.Name = "Panel1907"
        Me.Panel1907.Size = New System.Drawing.Size(15, 15)
        Me.Panel1907.TabIndex = 1239
        '
        'Panel1908
        '
        Me.Panel1908.BackColor = System.Drawing.Color.White
        Me.Panel1908.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1908.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1908.Location = New System.Drawing.Point(448, 336)
        Me.Panel1908.Name = "Panel1908"
        Me.Panel1908.Size = New System.Drawing.Size(15, 15)
        Me.Panel1908.TabIndex = 1238
        '
        'Panel1909
        '
        Me.Panel1909.BackColor = System.Drawing.Color.White
        Me.Panel1909.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1909.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1909.Location = New System.Drawing.Point(434, 336)
        Me.Panel1909.Name = "Panel1909"
        Me.Panel1909.Size = New System.Drawing.Size(15, 15)
        Me.Panel1909.TabIndex = 1237
        '
        'Panel1910
        '
        Me.Panel1910.BackColor = System.Drawing.Color.White
        Me.Panel1910.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1910.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1910.Location = New System.Drawing.Point(420, 336)
        Me.Panel1910.Name = "Panel1910"
        Me.Panel1910.Size = New System.Drawing.Size(15, 15)
        Me.Panel1910.TabIndex = 1236
        '
        'Panel1911
        '
        Me.Panel1911.BackColor = System.Drawing.Color.White
        Me.Panel1911.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1911.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1911.Location = New System.Drawing.Point(406, 336)
        Me.Panel1911.Name = "Panel1911"
        Me.Panel1911.Size = New System.Drawing.Size(15, 15)
        Me.Panel1911.TabIndex = 1235
        '
        'Panel1912
        '
        Me.Panel1912.BackColor = System.Drawing.Color.White
        Me.Panel1912.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1912.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1912.Location = New System.Drawing.Point(392, 336)
        Me.Panel1912.Name = "Panel1912"
        Me.Panel1912.Size = New System.Drawing.Size(15, 15)
        Me.Panel1912.TabIndex = 1234
        '
        'Panel1913
        '
        Me.Panel1913.BackColor = System.Drawing.Color.White
        Me.Panel1913.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1913.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1913.Location = New System.Drawing.Point(378, 336)
        Me.Panel1913.Name = "Panel1913"
        Me.Panel1913.Size = New System.Drawing.Size(15, 15)
        Me.Panel1913.TabIndex = 1233
        '
        'Panel1914
        '
        Me.Panel1914.BackColor = System.Drawing.Color.White
        Me.Panel1914.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1914.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1914.Location = New System.Drawing.Point(364, 336)
        Me.Panel1914.Name = "Panel1914"
        Me.Panel1914.Size = New System.Drawing.Size(15, 15)
        Me.Panel1914.TabIndex = 1232
        '
        'Panel1915
        '
        Me.Panel1915.BackColor = System.Drawing.Color.White
        Me.Panel1915.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1915.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1915.Location = New System.Drawing.Point(350, 336)
        Me.Panel1915.Name = "Panel1915"
        Me.Panel1915.Size = New System.Drawing.Size(15, 15)
        Me.Panel1915.TabIndex = 1231
        '
        'Panel1916
        '
        Me.Panel1916.BackColor = System.Drawing.Color.White
        Me.Panel1916.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1916.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1916.Location = New System.Drawing.Point(336, 336)
        Me.Panel1916.Name = "Panel1916"
        Me.Panel1916.Size = New System.Drawing.Size(15, 15)
        Me.Panel1916.TabIndex = 1230
        '
        'Panel1917
        '
        Me.Panel1917.BackColor = System.Drawing.Color.White
        Me.Panel1917.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1917.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1917.Location = New System.Drawing.Point(322, 336)
        Me.Panel1917.Name = "Panel1917"
        Me.Panel1917.Size = New System.Drawing.Size(15, 15)
        Me.Panel1917.TabIndex = 1229
        '
        'Panel1918
        '
        Me.Panel1918.BackColor = System.Drawing.Color.White
        Me.Panel1918.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1918.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1918.Location = New System.Drawing.Point(308, 336)
        Me.Panel1918.Name = "Panel1918"
        Me.Panel1918.Size = New System.Drawing.Size(15, 15)
        Me.Panel1918.TabIndex = 1228
        '
        'Panel1919
        '
        Me.Panel1919.BackColor = System.Drawing.Color.White
        Me.Panel1919.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1919.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1919.Location = New System.Drawing.Point(294, 336)
        Me.Panel1919.Name = "Panel1919"
        Me.Panel1919.Size = New System.Drawing.Size(15, 15)
        Me.Panel1919.TabIndex = 1227
        '
        'Panel1920
        '
        Me.Panel1920.BackColor = System.Drawing.Color.White
        Me.Panel1920.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1920.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1920.Location = New System.Drawing.Point(280, 336)
        Me.Panel1920.Name = "Panel1920"
        Me.Panel1920.Size = New System.Drawing.Size(15, 15)
        Me.Panel1920.TabIndex = 1226
        '
        'Panel1921
        '
        Me.Panel1921.BackColor = System.Drawing.Color.White
        Me.Panel1921.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1921.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1921.Location = New System.Drawing.Point(266, 336)
        Me.Panel1921.Name = "Panel1921"
        Me.Panel1921.Size = New System.Drawing.Size(15, 15)
        Me.Panel1921.TabIndex = 1225
        '
        'Panel1922
        '
        Me.Panel1922.BackColor = System.Drawing.Color.White
        Me.Panel1922.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1922.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1922.Location = New System.Drawing.Point(252, 336)
        Me.Panel1922.Name = "Panel1922"
        Me.Panel1922.Size = New System.Drawing.Size(15, 15)
        Me.Panel1922.TabIndex = 1224
        '
        'Panel1923
        '
        Me.Panel1923.BackColor = System.Drawing.Color.White
        Me.Panel1923.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1923.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1923.Location = New System.Drawing.Point(238, 336)
        Me.Panel1923.Name = "Panel1923"
        Me.Panel1923.Size = New System.Drawing.Size(15, 15)
        Me.Panel1923.TabIndex = 1223
        '
        'Panel1924
        '
        Me.Panel1924.BackColor = System.Drawing.Color.White
        Me.Panel1924.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1924.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1924.Location = New System.Drawing.Point(224, 336)
        Me.Panel1924.Name = "Panel1924"
        Me.Panel1924.Size = New System.Drawing.Size(15, 15)
        Me.Panel1924.TabIndex = 1222
        '
        'Panel1925
        '
        Me.Panel1925.BackColor = System.Drawing.Color.White
        Me.Panel1925.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1925.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1925.Location = New System.Drawing.Point(210, 336)
        Me.Panel1925.Name = "Panel1925"
        Me.Panel1925.Size = New System.Drawing.Size(15, 15)
        Me.Panel1925.TabIndex = 1221
        '
        'Panel1926
        '
        Me.Panel1926.BackColor = System.Drawing.Color.White
        Me.Panel1926.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1926.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1926.Location = New System.Drawing.Point(196, 336)
        Me.Panel1926.Name = "Panel1926"
        Me.Panel1926.Size = New System.Drawing.Size(15, 15)
        Me.Panel1926.TabIndex = 1220
        '
        'Panel1927
        '
        Me.Panel1927.BackColor = System.Drawing.Color.White
        Me.Panel1927.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1927.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1927.Location = New System.Drawing.Point(182, 336)
        Me.Panel1927.Name = "Panel1927"
        Me.Panel1927.Size = New System.Drawing.Size(15, 15)
        Me.Panel1927.TabIndex = 1219
        '
        'Panel1928
        '
        Me.Panel1928.BackColor = System.Drawing.Color.White
        Me.Panel1928.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1928.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel1928.Location = New System.Drawing.Point(168, 336)
    End Sub

End Class
