Partial Class Form7
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '  
        'Panel890
        '  
        Me.Panel890.Location = New System.Drawing.Point(140, 406)
        Me.Panel890.Name = "Panel890"
        Me.Panel890.Size = New System.Drawing.Size(15, 15)
        Me.Panel890.TabIndex = 778
        '  
        'Panel891
        '  
        Me.Panel891.BackColor = System.Drawing.Color.White
        Me.Panel891.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel891.Location = New System.Drawing.Point(126, 406)
        Me.Panel891.Name = "Panel891"
        Me.Panel891.Size = New System.Drawing.Size(15, 15)
        Me.Panel891.TabIndex = 785
        '  
        'Panel892
        '  
        Me.Panel892.BackColor = System.Drawing.Color.White
        Me.Panel892.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel892.Location = New System.Drawing.Point(112, 406)
        Me.Panel892.Name = "Panel892"
        Me.Panel892.Size = New System.Drawing.Size(15, 15)
        Me.Panel892.TabIndex = 777
        '  
        'Panel893
        '  
        Me.Panel893.BackColor = System.Drawing.Color.White
        Me.Panel893.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel893.Location = New System.Drawing.Point(98, 406)
        Me.Panel893.Name = "Panel893"
        Me.Panel893.Size = New System.Drawing.Size(15, 15)
        Me.Panel893.TabIndex = 776
        '  
        'Panel894
        '  
        Me.Panel894.BackColor = System.Drawing.Color.White
        Me.Panel894.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel894.Location = New System.Drawing.Point(84, 406)
        Me.Panel894.Name = "Panel894"
        Me.Panel894.Size = New System.Drawing.Size(15, 15)
        Me.Panel894.TabIndex = 775
        '  
        'Panel895
        '  
        Me.Panel895.BackColor = System.Drawing.Color.White
        Me.Panel895.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel895.Location = New System.Drawing.Point(70, 406)
        Me.Panel895.Name = "Panel895"
        Me.Panel895.Size = New System.Drawing.Size(15, 15)
        Me.Panel895.TabIndex = 782
        '  
        'Panel896
        '  
        Me.Panel896.BackColor = System.Drawing.Color.White
        Me.Panel896.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel896.Location = New System.Drawing.Point(56, 406)
        Me.Panel896.Name = "Panel896"
        Me.Panel896.Size = New System.Drawing.Size(15, 15)
        Me.Panel896.TabIndex = 774
        '  
        'Panel897
        '  
        Me.Panel897.BackColor = System.Drawing.Color.White
        Me.Panel897.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel897.Location = New System.Drawing.Point(42, 406)
        Me.Panel897.Name = "Panel897"
        Me.Panel897.Size = New System.Drawing.Size(15, 15)
        Me.Panel897.TabIndex = 773
        '  
        'Panel898
        '  
        Me.Panel898.BackColor = System.Drawing.Color.White
        Me.Panel898.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel898.Location = New System.Drawing.Point(28, 406)
        Me.Panel898.Name = "Panel898"
        Me.Panel898.Size = New System.Drawing.Size(15, 15)
        Me.Panel898.TabIndex = 772
        '  
        'Panel899
        '  
        Me.Panel899.BackColor = System.Drawing.Color.White
        Me.Panel899.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel899.Location = New System.Drawing.Point(14, 406)
        Me.Panel899.Name = "Panel899"
        Me.Panel899.Size = New System.Drawing.Size(15, 15)
        Me.Panel899.TabIndex = 771
        '  
        'Panel900
        '  
        Me.Panel900.BackColor = System.Drawing.Color.White
        Me.Panel900.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel900.Location = New System.Drawing.Point(0, 406)
        Me.Panel900.Name = "Panel900"
        Me.Panel900.Size = New System.Drawing.Size(15, 15)
        Me.Panel900.TabIndex = 770
        '  
        'Panel841
        '  
        Me.Panel841.BackColor = System.Drawing.Color.White
        Me.Panel841.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel841.Location = New System.Drawing.Point(406, 392)
        Me.Panel841.Name = "Panel841"
        Me.Panel841.Size = New System.Drawing.Size(15, 15)
        Me.Panel841.TabIndex = 769
        '  
        'Panel842
        '  
        Me.Panel842.BackColor = System.Drawing.Color.White
        Me.Panel842.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel842.Location = New System.Drawing.Point(392, 392)
        Me.Panel842.Name = "Panel842"
        Me.Panel842.Size = New System.Drawing.Size(15, 15)
        Me.Panel842.TabIndex = 768
        '  
        'Panel843
        '  
        Me.Panel843.BackColor = System.Drawing.Color.White
        Me.Panel843.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel843.Location = New System.Drawing.Point(378, 392)
        Me.Panel843.Name = "Panel843"
        Me.Panel843.Size = New System.Drawing.Size(15, 15)
        Me.Panel843.TabIndex = 767
        '  
        'Panel844
        '  
        Me.Panel844.BackColor = System.Drawing.Color.White
        Me.Panel844.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel844.Location = New System.Drawing.Point(364, 392)
        Me.Panel844.Name = "Panel844"
        Me.Panel844.Size = New System.Drawing.Size(15, 15)
        Me.Panel844.TabIndex = 766
        '  
        'Panel845
        '  
        Me.Panel845.BackColor = System.Drawing.Color.White
        Me.Panel845.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel845.Location = New System.Drawing.Point(350, 392)
        Me.Panel845.Name = "Panel845"
        Me.Panel845.Size = New System.Drawing.Size(15, 15)
        Me.Panel845.TabIndex = 765
        '  
        'Panel846
        '  
        Me.Panel846.BackColor = System.Drawing.Color.White
        Me.Panel846.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel846.Location = New System.Drawing.Point(336, 392)
        Me.Panel846.Name = "Panel846"
        Me.Panel846.Size = New System.Drawing.Size(15, 15)
        Me.Panel846.TabIndex = 764
        '  
        'Panel847
        '  
        Me.Panel847.BackColor = System.Drawing.Color.White
        Me.Panel847.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel847.Location = New System.Drawing.Point(322, 392)
        Me.Panel847.Name = "Panel847"
        Me.Panel847.Size = New System.Drawing.Size(15, 15)
        Me.Panel847.TabIndex = 763
        '  
        'Panel848
        '  
        Me.Panel848.BackColor = System.Drawing.Color.White
        Me.Panel848.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel848.Location = New System.Drawing.Point(308, 392)
        Me.Panel848.Name = "Panel848"
        Me.Panel848.Size = New System.Drawing.Size(15, 15)
        Me.Panel848.TabIndex = 762
        '  
        'Panel849
        '  
        Me.Panel849.BackColor = System.Drawing.Color.White
        Me.Panel849.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel849.Location = New System.Drawing.Point(294, 392)
        Me.Panel849.Name = "Panel849"
        Me.Panel849.Size = New System.Drawing.Size(15, 15)
        Me.Panel849.TabIndex = 761
        '  
        'Panel850
        '  
        Me.Panel850.BackColor = System.Drawing.Color.White
        Me.Panel850.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel850.Location = New System.Drawing.Point(280, 392)
        Me.Panel850.Name = "Panel850"
        Me.Panel850.Size = New System.Drawing.Size(15, 15)
        Me.Panel850.TabIndex = 760
        '  
        'Panel851
        '  
        Me.Panel851.BackColor = System.Drawing.Color.White
        Me.Panel851.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel851.Location = New System.Drawing.Point(266, 392)
        Me.Panel851.Name = "Panel851"
        Me.Panel851.Size = New System.Drawing.Size(15, 15)
        Me.Panel851.TabIndex = 759
        '  
        'Panel852
        '  
        Me.Panel852.BackColor = System.Drawing.Color.White
        Me.Panel852.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel852.Location = New System.Drawing.Point(252, 392)
        Me.Panel852.Name = "Panel852"
        Me.Panel852.Size = New System.Drawing.Size(15, 15)
        Me.Panel852.TabIndex = 758
        '  
        'Panel853
        '  
        Me.Panel853.BackColor = System.Drawing.Color.White
        Me.Panel853.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel853.Location = New System.Drawing.Point(238, 392)
        Me.Panel853.Name = "Panel853"
        Me.Panel853.Size = New System.Drawing.Size(15, 15)
        Me.Panel853.TabIndex = 757
        '  
        'Panel854
        '  
        Me.Panel854.BackColor = System.Drawing.Color.White
        Me.Panel854.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel854.Location = New System.Drawing.Point(224, 392)
        Me.Panel854.Name = "Panel854"
        Me.Panel854.Size = New System.Drawing.Size(15, 15)
        Me.Panel854.TabIndex = 754
        '  
        'Panel855
        '  
        Me.Panel855.BackColor = System.Drawing.Color.White
        Me.Panel855.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel855.Location = New System.Drawing.Point(210, 392)
        Me.Panel855.Name = "Panel855"
        Me.Panel855.Size = New System.Drawing.Size(15, 15)
        Me.Panel855.TabIndex = 753
        '  
        'Panel856
        '  
        Me.Panel856.BackColor = System.Drawing.Color.White
        Me.Panel856.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel856.Location = New System.Drawing.Point(196, 392)
        Me.Panel856.Name = "Panel856"
        Me.Panel856.Size = New System.Drawing.Size(15, 15)
        Me.Panel856.TabIndex = 751
        '  
        'Panel857
        '  
        Me.Panel857.BackColor = System.Drawing.Color.White
        Me.Panel857.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel857.Location = New System.Drawing.Point(182, 392)
        Me.Panel857.Name = "Panel857"
        Me.Panel857.Size = New System.Drawing.Size(15, 15)
        Me.Panel857.TabIndex = 756
        '  
        'Panel858
        '  
        Me.Panel858.BackColor = System.Drawing.Color.White
        Me.Panel858.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel858.Location = New System.Drawing.Point(168, 392)
        Me.Panel858.Name = "Panel858"
        Me.Panel858.Size = New System.Drawing.Size(15, 15)
        Me.Panel858.TabIndex = 750
        '  
        'Panel859
        '  
        Me.Panel859.BackColor = System.Drawing.Color.White
        Me.Panel859.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel859.Location = New System.Drawing.Point(154, 392)
        Me.Panel859.Name = "Panel859"
        Me.Panel859.Size = New System.Drawing.Size(15, 15)
        Me.Panel859.TabIndex = 749
        '  
        'Panel860
        '  
        Me.Panel860.BackColor = System.Drawing.Color.White
        Me.Panel860.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel860.Location = New System.Drawing.Point(140, 392)
        Me.Panel860.Name = "Panel860"
        Me.Panel860.Size = New System.Drawing.Size(15, 15)
        Me.Panel860.TabIndex = 748
        '  
        'Panel861
        '  
        Me.Panel861.BackColor = System.Drawing.Color.White
        Me.Panel861.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel861.Location = New System.Drawing.Point(126, 392)
        Me.Panel861.Name = "Panel861"
        Me.Panel861.Size = New System.Drawing.Size(15, 15)
        Me.Panel861.TabIndex = 755
        '  
        'Panel862
        '  
        Me.Panel862.BackColor = System.Drawing.Color.White
        Me.Panel862.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel862.Location = New System.Drawing.Point(112, 392)
        Me.Panel862.Name = "Panel862"
        Me.Panel862.Size = New System.Drawing.Size(15, 15)
        Me.Panel862.TabIndex = 747
        '  
        'Panel863
        '  
        Me.Panel863.BackColor = System.Drawing.Color.White
        Me.Panel863.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel863.Location = New System.Drawing.Point(98, 392)
        Me.Panel863.Name = "Panel863"
        Me.Panel863.Size = New System.Drawing.Size(15, 15)
        Me.Panel863.TabIndex = 746
        '  
        'Panel864
        '  
        Me.Panel864.BackColor = System.Drawing.Color.White
        Me.Panel864.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel864.Location = New System.Drawing.Point(84, 392)
        Me.Panel864.Name = "Panel864"
        Me.Panel864.Size = New System.Drawing.Size(15, 15)
        Me.Panel864.TabIndex = 745
        '  
        'Panel865
        '  
        Me.Panel865.BackColor = System.Drawing.Color.White
        Me.Panel865.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel865.Location = New System.Drawing.Point(70, 392)
        Me.Panel865.Name = "Panel865"
        Me.Panel865.Size = New System.Drawing.Size(15, 15)
        Me.Panel865.TabIndex = 752
        '  
        'Panel866
        '  
        Me.Panel866.BackColor = System.Drawing.Color.White
        Me.Panel866.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel866.Location = New System.Drawing.Point(56, 392)
        Me.Panel866.Name = "Panel866"
        Me.Panel866.Size = New System.Drawing.Size(15, 15)
        Me.Panel866.TabIndex = 744
        '  
        'Panel867
        '  
        Me.Panel867.BackColor = System.Drawing.Color.White
        Me.Panel867.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel867.Location = New System.Drawing.Point(42, 392)
        Me.Panel867.Name = "Panel867"
        Me.Panel867.Size = New System.Drawing.Size(15, 15)
        Me.Panel867.TabIndex = 743
        '  
        'Panel868
        '  
        Me.Panel868.BackColor = System.Drawing.Color.White
        Me.Panel868.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel868.Location = New System.Drawing.Point(28, 392)
        Me.Panel868.Name = "Panel868"
        Me.Panel868.Size = New System.Drawing.Size(15, 15)
        Me.Panel868.TabIndex = 742
        '  
        'Panel869
        '  
        Me.Panel869.BackColor = System.Drawing.Color.White
        Me.Panel869.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel869.Location = New System.Drawing.Point(14, 392)
        Me.Panel869.Name = "Panel869"
        Me.Panel869.Size = New System.Drawing.Size(15, 15)
        Me.Panel869.TabIndex = 741
        '  
        'Panel870
        '  
        Me.Panel870.BackColor = System.Drawing.Color.White
        Me.Panel870.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel870.Location = New System.Drawing.Point(0, 392)
        Me.Panel870.Name = "Panel870"
        Me.Panel870.Size = New System.Drawing.Size(15, 15)
        Me.Panel870.TabIndex = 740
        '  
        'Panel811
        '  
        Me.Panel811.BackColor = System.Drawing.Color.White
        Me.Panel811.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel811.Location = New System.Drawing.Point(406, 378)
        Me.Panel811.Name = "Panel811"
        Me.Panel811.Size = New System.Drawing.Size(15, 15)
        Me.Panel811.TabIndex = 739
        '  
        'Panel812
        '  
        Me.Panel812.BackColor = System.Drawing.Color.White
        Me.Panel812.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel812.Location = New System.Drawing.Point(392, 378)
        Me.Panel812.Name = "Panel812"
        Me.Panel812.Size = New System.Drawing.Size(15, 15)
        Me.Panel812.TabIndex = 738
        '  
        'Panel813
        '  
        Me.Panel813.BackColor = System.Drawing.Color.White
        Me.Panel813.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel813.Location = New System.Drawing.Point(378, 378)
        Me.Panel813.Name = "Panel813"
        Me.Panel813.Size = New System.Drawing.Size(15, 15)
        Me.Panel813.TabIndex = 737
        '  
        'Panel814
        '  
        Me.Panel814.BackColor = System.Drawing.Color.White
        Me.Panel814.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel814.Location = New System.Drawing.Point(364, 378)
        Me.Panel814.Name = "Panel814"
        Me.Panel814.Size = New System.Drawing.Size(15, 15)
        Me.Panel814.TabIndex = 736
        '  
        'Panel815
        '  
        Me.Panel815.BackColor = System.Drawing.Color.White
        Me.Panel815.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel815.Location = New System.Drawing.Point(350, 378)
        Me.Panel815.Name = "Panel815"
        Me.Panel815.Size = New System.Drawing.Size(15, 15)
        Me.Panel815.TabIndex = 735
        '  
        'Panel816
        '  
        Me.Panel816.BackColor = System.Drawing.Color.White
        Me.Panel816.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel816.Location = New System.Drawing.Point(336, 378)
        Me.Panel816.Name = "Panel816"
        Me.Panel816.Size = New System.Drawing.Size(15, 15)
        Me.Panel816.TabIndex = 734
        '  
        'Panel817
        '  
        Me.Panel817.BackColor = System.Drawing.Color.White
        Me.Panel817.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel817.Location = New System.Drawing.Point(322, 378)
        Me.Panel817.Name = "Panel817"
        Me.Panel817.Size = New System.Drawing.Size(15, 15)
        Me.Panel817.TabIndex = 733
        '  
        'Panel818
        '  
        Me.Panel818.BackColor = System.Drawing.Color.White
        Me.Panel818.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel818.Location = New System.Drawing.Point(308, 378)
        Me.Panel818.Name = "Panel818"
        Me.Panel818.Size = New System.Drawing.Size(15, 15)
        Me.Panel818.TabIndex = 732
        '  
        'Panel819
        '  
        Me.Panel819.BackColor = System.Drawing.Color.White
        Me.Panel819.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel819.Location = New System.Drawing.Point(294, 378)
        Me.Panel819.Name = "Panel819"
        Me.Panel819.Size = New System.Drawing.Size(15, 15)
        Me.Panel819.TabIndex = 731
        '  
        'Panel820
        '  
        Me.Panel820.BackColor = System.Drawing.Color.White
        Me.Panel820.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel820.Location = New System.Drawing.Point(280, 378)
        Me.Panel820.Name = "Panel820"
        Me.Panel820.Size = New System.Drawing.Size(15, 15)
        Me.Panel820.TabIndex = 730
        '  
        'Panel821
        '  
        Me.Panel821.BackColor = System.Drawing.Color.White
        Me.Panel821.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel821.Location = New System.Drawing.Point(266, 378)
        Me.Panel821.Name = "Panel821"
        Me.Panel821.Size = New System.Drawing.Size(15, 15)
        Me.Panel821.TabIndex = 729
        '  
        'Panel822
        '  
        Me.Panel822.BackColor = System.Drawing.Color.White
        Me.Panel822.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel822.Location = New System.Drawing.Point(252, 378)
        Me.Panel822.Name = "Panel822"
        Me.Panel822.Size = New System.Drawing.Size(15, 15)
        Me.Panel822.TabIndex = 728
        '  
        'Panel823
        '  
        Me.Panel823.BackColor = System.Drawing.Color.White
        Me.Panel823.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel823.Location = New System.Drawing.Point(238, 378)
        Me.Panel823.Name = "Panel823"
        Me.Panel823.Size = New System.Drawing.Size(15, 15)
        Me.Panel823.TabIndex = 727
        '  
        'Panel824
        '  
        Me.Panel824.BackColor = System.Drawing.Color.White
        Me.Panel824.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel824.Location = New System.Drawing.Point(224, 378)
        Me.Panel824.Name = "Panel824"
        Me.Panel824.Size = New System.Drawing.Size(15, 15)
        Me.Panel824.TabIndex = 724
        '  
        'Panel825
        '  
        Me.Panel825.BackColor = System.Drawing.Color.White
        Me.Panel825.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel825.Location = New System.Drawing.Point(210, 378)
        Me.Panel825.Name = "Panel825"
        Me.Panel825.Size = New System.Drawing.Size(15, 15)
        Me.Panel825.TabIndex = 723
        '  
        'Panel826
        '  
        Me.Panel826.BackColor = System.Drawing.Color.White
        Me.Panel826.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel826.Location = New System.Drawing.Point(196, 378)
        Me.Panel826.Name = "Panel826"
        Me.Panel826.Size = New System.Drawing.Size(15, 15)
        Me.Panel826.TabIndex = 721
        '  
        'Panel827
        '  
        Me.Panel827.BackColor = System.Drawing.Color.White
        Me.Panel827.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel827.Location = New System.Drawing.Point(182, 378)
        Me.Panel827.Name = "Panel827"
        Me.Panel827.Size = New System.Drawing.Size(15, 15)
        Me.Panel827.TabIndex = 726
        '  
        'Panel828
        '  
        Me.Panel828.BackColor = System.Drawing.Color.White
        Me.Panel828.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel828.Location = New System.Drawing.Point(168, 378)
        Me.Panel828.Name = "Panel828"
        Me.Panel828.Size = New System.Drawing.Size(15, 15)
        Me.Panel828.TabIndex = 720
        '  
        'Panel829
        '  
        Me.Panel829.BackColor = System.Drawing.Color.White
        Me.Panel829.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel829.Location = New System.Drawing.Point(154, 378)
        Me.Panel829.Name = "Panel829"
        Me.Panel829.Size = New System.Drawing.Size(15, 15)
        Me.Panel829.TabIndex = 719
        '  
        'Panel830
        '  
        Me.Panel830.BackColor = System.Drawing.Color.White
        Me.Panel830.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel830.Location = New System.Drawing.Point(140, 378)
        Me.Panel830.Name = "Panel830"
        Me.Panel830.Size = New System.Drawing.Size(15, 15)
        Me.Panel830.TabIndex = 718
        '  
        'Panel831
        '  
        Me.Panel831.BackColor = System.Drawing.Color.White
        Me.Panel831.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel831.Location = New System.Drawing.Point(126, 378)
        Me.Panel831.Name = "Panel831"
        Me.Panel831.Size = New System.Drawing.Size(15, 15)
        Me.Panel831.TabIndex = 725
        '  
        'Panel832
        '  
        Me.Panel832.BackColor = System.Drawing.Color.White
        Me.Panel832.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel832.Location = New System.Drawing.Point(112, 378)
        Me.Panel832.Name = "Panel832"
        Me.Panel832.Size = New System.Drawing.Size(15, 15)
        Me.Panel832.TabIndex = 717
        '  
        'Panel833
        '  
        Me.Panel833.BackColor = System.Drawing.Color.White
        Me.Panel833.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel833.Location = New System.Drawing.Point(98, 378)
        Me.Panel833.Name = "Panel833"
        Me.Panel833.Size = New System.Drawing.Size(15, 15)
        Me.Panel833.TabIndex = 716
        '  
        'Panel834
        '  
        Me.Panel834.BackColor = System.Drawing.Color.White
        Me.Panel834.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel834.Location = New System.Drawing.Point(84, 378)
        Me.Panel834.Name = "Panel834"
        Me.Panel834.Size = New System.Drawing.Size(15, 15)
        Me.Panel834.TabIndex = 715
        '  
        'Panel835
        '  
        Me.Panel835.BackColor = System.Drawing.Color.White
        Me.Panel835.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel835.Location = New System.Drawing.Point(70, 378)
        Me.Panel835.Name = "Panel835"
        Me.Panel835.Size = New System.Drawing.Size(15, 15)
        Me.Panel835.TabIndex = 722
        '  
        'Panel836
        '  
        Me.Panel836.BackColor = System.Drawing.Color.White
        Me.Panel836.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel836.Location = New System.Drawing.Point(56, 378)
        Me.Panel836.Name = "Panel836"
        Me.Panel836.Size = New System.Drawing.Size(15, 15)
        Me.Panel836.TabIndex = 714
        '  
        'Panel837
        '  
        Me.Panel837.BackColor = System.Drawing.Color.White
        Me.Panel837.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel837.Location = New System.Drawing.Point(42, 378)
        Me.Panel837.Name = "Panel837"
        Me.Panel837.Size = New System.Drawing.Size(15, 15)
        Me.Panel837.TabIndex = 713
        '  
        'Panel838
        '  
        Me.Panel838.BackColor = System.Drawing.Color.White
        Me.Panel838.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel838.Location = New System.Drawing.Point(28, 378)
        Me.Panel838.Name = "Panel838"
        Me.Panel838.Size = New System.Drawing.Size(15, 15)
        Me.Panel838.TabIndex = 712
        '  
        'Panel839
        '  
        Me.Panel839.BackColor = System.Drawing.Color.White
        Me.Panel839.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel839.Location = New System.Drawing.Point(14, 378)
        Me.Panel839.Name = "Panel839"
        Me.Panel839.Size = New System.Drawing.Size(15, 15)
        Me.Panel839.TabIndex = 711
        '  
        'Panel840
        '  
        Me.Panel840.BackColor = System.Drawing.Color.White
        Me.Panel840.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel840.Location = New System.Drawing.Point(0, 378)
        Me.Panel840.Name = "Panel840"
        Me.Panel840.Size = New System.Drawing.Size(15, 15)
        Me.Panel840.TabIndex = 710
        '  
        'Panel781
        '  
        Me.Panel781.BackColor = System.Drawing.Color.White
        Me.Panel781.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel781.Location = New System.Drawing.Point(406, 364)
        Me.Panel781.Name = "Panel781"
        Me.Panel781.Size = New System.Drawing.Size(15, 15)
        Me.Panel781.TabIndex = 709
        '  
        'Panel782
        '  
        Me.Panel782.BackColor = System.Drawing.Color.White
        Me.Panel782.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel782.Location = New System.Drawing.Point(392, 364)
        Me.Panel782.Name = "Panel782"
        Me.Panel782.Size = New System.Drawing.Size(15, 15)
        Me.Panel782.TabIndex = 708
        '  
        'Panel783
        '  
        Me.Panel783.BackColor = System.Drawing.Color.White
        Me.Panel783.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel783.Location = New System.Drawing.Point(378, 364)
        Me.Panel783.Name = "Panel783"
        Me.Panel783.Size = New System.Drawing.Size(15, 15)
        Me.Panel783.TabIndex = 707
        '  
        'Panel784
        '  
        Me.Panel784.BackColor = System.Drawing.Color.White
        Me.Panel784.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel784.Location = New System.Drawing.Point(364, 364)
        Me.Panel784.Name = "Panel784"
        Me.Panel784.Size = New System.Drawing.Size(15, 15)
        Me.Panel784.TabIndex = 706
        '  
        'Panel785
        '  
        Me.Panel785.BackColor = System.Drawing.Color.White
        Me.Panel785.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel785.Location = New System.Drawing.Point(350, 364)
        Me.Panel785.Name = "Panel785"
        Me.Panel785.Size = New System.Drawing.Size(15, 15)
        Me.Panel785.TabIndex = 705
        '  
        'Panel786
        '  
        Me.Panel786.BackColor = System.Drawing.Color.White
        Me.Panel786.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel786.Location = New System.Drawing.Point(336, 364)
        Me.Panel786.Name = "Panel786"
        Me.Panel786.Size = New System.Drawing.Size(15, 15)
        Me.Panel786.TabIndex = 704
        '  
        'Panel787
        '  
        Me.Panel787.BackColor = System.Drawing.Color.White
        Me.Panel787.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel787.Location = New System.Drawing.Point(322, 364)
        Me.Panel787.Name = "Panel787"
        Me.Panel787.Size = New System.Drawing.Size(15, 15)
        Me.Panel787.TabIndex = 703
        '  
        'Panel788
        '  
        Me.Panel788.BackColor = System.Drawing.Color.White
        Me.Panel788.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel788.Location = New System.Drawing.Point(308, 364)
        Me.Panel788.Name = "Panel788"
        Me.Panel788.Size = New System.Drawing.Size(15, 15)
        Me.Panel788.TabIndex = 702
        '  
        'Panel789
        '  
        Me.Panel789.BackColor = System.Drawing.Color.White
        Me.Panel789.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel789.Location = New System.Drawing.Point(294, 364)
        Me.Panel789.Name = "Panel789"
        Me.Panel789.Size = New System.Drawing.Size(15, 15)
        Me.Panel789.TabIndex = 701
        '  
        'Panel790
        '  
        Me.Panel790.BackColor = System.Drawing.Color.White
        Me.Panel790.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel790.Location = New System.Drawing.Point(280, 364)
        Me.Panel790.Name = "Panel790"
        Me.Panel790.Size = New System.Drawing.Size(15, 15)
        Me.Panel790.TabIndex = 700
        '  
        'Panel791
        '  
        Me.Panel791.BackColor = System.Drawing.Color.White
        Me.Panel791.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel791.Location = New System.Drawing.Point(266, 364)
        Me.Panel791.Name = "Panel791"
        Me.Panel791.Size = New System.Drawing.Size(15, 15)
        Me.Panel791.TabIndex = 699
        '  
        'Panel792
        '  
        Me.Panel792.BackColor = System.Drawing.Color.White
        Me.Panel792.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel792.Location = New System.Drawing.Point(252, 364)
        Me.Panel792.Name = "Panel792"
        Me.Panel792.Size = New System.Drawing.Size(15, 15)
        Me.Panel792.TabIndex = 698
        '  
        'Panel793
        '  
        Me.Panel793.BackColor = System.Drawing.Color.White
        Me.Panel793.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel793.Location = New System.Drawing.Point(238, 364)
        Me.Panel793.Name = "Panel793"
        Me.Panel793.Size = New System.Drawing.Size(15, 15)
        Me.Panel793.TabIndex = 697
        '  
        'Panel794
        '  
        Me.Panel794.BackColor = System.Drawing.Color.White
        Me.Panel794.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel794.Location = New System.Drawing.Point(224, 364)
        Me.Panel794.Name = "Panel794"
        Me.Panel794.Size = New System.Drawing.Size(15, 15)
        Me.Panel794.TabIndex = 694
        '  
        'Panel795
        '  
        Me.Panel795.BackColor = System.Drawing.Color.White
        Me.Panel795.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel795.Location = New System.Drawing.Point(210, 364)
        Me.Panel795.Name = "Panel795"
        Me.Panel795.Size = New System.Drawing.Size(15, 15)
        Me.Panel795.TabIndex = 693
        '  
        'Panel796
        '  
        Me.Panel796.BackColor = System.Drawing.Color.White
        Me.Panel796.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel796.Location = New System.Drawing.Point(196, 364)
        Me.Panel796.Name = "Panel796"
        Me.Panel796.Size = New System.Drawing.Size(15, 15)
        Me.Panel796.TabIndex = 691
        '  
        'Panel797
        '  
        Me.Panel797.BackColor = System.Drawing.Color.White
        Me.Panel797.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel797.Location = New System.Drawing.Point(182, 364)
        Me.Panel797.Name = "Panel797"
        Me.Panel797.Size = New System.Drawing.Size(15, 15)
        Me.Panel797.TabIndex = 696
        '  
        'Panel798
        '  
        Me.Panel798.BackColor = System.Drawing.Color.White
        Me.Panel798.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel798.Location = New System.Drawing.Point(168, 364)
        Me.Panel798.Name = "Panel798"
        Me.Panel798.Size = New System.Drawing.Size(15, 15)
        Me.Panel798.TabIndex = 690
        '  
        'Panel799
        '  
        Me.Panel799.BackColor = System.Drawing.Color.White
        Me.Panel799.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel799.Location = New System.Drawing.Point(154, 364)
        Me.Panel799.Name = "Panel799"
        Me.Panel799.Size = New System.Drawing.Size(15, 15)
        Me.Panel799.TabIndex = 689
        '  
        'Panel800
        '  
        Me.Panel800.BackColor = System.Drawing.Color.White
        Me.Panel800.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel800.Location = New System.Drawing.Point(140, 364)
        Me.Panel800.Name = "Panel800"
        Me.Panel800.Size = New System.Drawing.Size(15, 15)
        Me.Panel800.TabIndex = 688
        '  
        'Panel801
        '  
        Me.Panel801.BackColor = System.Drawing.Color.White
        Me.Panel801.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel801.Location = New System.Drawing.Point(126, 364)
        Me.Panel801.Name = "Panel801"
        Me.Panel801.Size = New System.Drawing.Size(15, 15)
        Me.Panel801.TabIndex = 695
        '  
        'Panel802
        '  
        Me.Panel802.BackColor = System.Drawing.Color.White
        Me.Panel802.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel802.Location = New System.Drawing.Point(112, 364)
        Me.Panel802.Name = "Panel802"
        Me.Panel802.Size = New System.Drawing.Size(15, 15)
        Me.Panel802.TabIndex = 687
        '  
        'Panel803
        '  
        Me.Panel803.BackColor = System.Drawing.Color.White
        Me.Panel803.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel803.Location = New System.Drawing.Point(98, 364)
        Me.Panel803.Name = "Panel803"
        Me.Panel803.Size = New System.Drawing.Size(15, 15)
        Me.Panel803.TabIndex = 686
        '  
        'Panel804
        '  
        Me.Panel804.BackColor = System.Drawing.Color.White
        Me.Panel804.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel804.Location = New System.Drawing.Point(84, 364)
        Me.Panel804.Name = "Panel804"
        Me.Panel804.Size = New System.Drawing.Size(15, 15)
        Me.Panel804.TabIndex = 685
        '  
        'Panel805
        '  
        Me.Panel805.BackColor = System.Drawing.Color.White
        Me.Panel805.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel805.Location = New System.Drawing.Point(70, 364)
        Me.Panel805.Name = "Panel805"
        Me.Panel805.Size = New System.Drawing.Size(15, 15)
        Me.Panel805.TabIndex = 692
        '  
        'Panel806
        '  
        Me.Panel806.BackColor = System.Drawing.Color.White
        Me.Panel806.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel806.Location = New System.Drawing.Point(56, 364)
        Me.Panel806.Name = "Panel806"
        Me.Panel806.Size = New System.Drawing.Size(15, 15)
        Me.Panel806.TabIndex = 684
        '  
        'Panel807
        '  
        Me.Panel807.BackColor = System.Drawing.Color.White
        Me.Panel807.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel807.Location = New System.Drawing.Point(42, 364)
        Me.Panel807.Name = "Panel807"
        Me.Panel807.Size = New System.Drawing.Size(15, 15)
        Me.Panel807.TabIndex = 683
        '  
        'Panel808
        '  
        Me.Panel808.BackColor = System.Drawing.Color.White
        Me.Panel808.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel808.Location = New System.Drawing.Point(28, 364)
        Me.Panel808.Name = "Panel808"
        Me.Panel808.Size = New System.Drawing.Size(15, 15)
        Me.Panel808.TabIndex = 682
        '  
        'Panel809
        '  
        Me.Panel809.BackColor = System.Drawing.Color.White
        Me.Panel809.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel809.Location = New System.Drawing.Point(14, 364)
        Me.Panel809.Name = "Panel809"
        Me.Panel809.Size = New System.Drawing.Size(15, 15)
        Me.Panel809.TabIndex = 681
        '  
        'Panel810
        '  
        Me.Panel810.BackColor = System.Drawing.Color.White
        Me.Panel810.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel810.Location = New System.Drawing.Point(0, 364)
        Me.Panel810.Name = "Panel810"
        Me.Panel810.Size = New System.Drawing.Size(15, 15)
        Me.Panel810.TabIndex = 680
        '  
        'Panel751
        '  
        Me.Panel751.BackColor = System.Drawing.Color.White
        Me.Panel751.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel751.Location = New System.Drawing.Point(406, 350)
        Me.Panel751.Name = "Panel751"
        Me.Panel751.Size = New System.Drawing.Size(15, 15)
        Me.Panel751.TabIndex = 679
        '  
        'Panel752
        '  
        Me.Panel752.BackColor = System.Drawing.Color.White
        Me.Panel752.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel752.Location = New System.Drawing.Point(392, 350)
        Me.Panel752.Name = "Panel752"
        Me.Panel752.Size = New System.Drawing.Size(15, 15)
        Me.Panel752.TabIndex = 678
        '  
        'Panel753
        '  
        Me.Panel753.BackColor = System.Drawing.Color.White
        Me.Panel753.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel753.Location = New System.Drawing.Point(378, 350)
        Me.Panel753.Name = "Panel753"
        Me.Panel753.Size = New System.Drawing.Size(15, 15)
        Me.Panel753.TabIndex = 677
        '  
        'Panel754
        '  
        Me.Panel754.BackColor = System.Drawing.Color.White
        Me.Panel754.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel754.Location = New System.Drawing.Point(364, 350)
        Me.Panel754.Name = "Panel754"
        Me.Panel754.Size = New System.Drawing.Size(15, 15)
        Me.Panel754.TabIndex = 676
        '  
        'Panel755
        '  
        Me.Panel755.BackColor = System.Drawing.Color.White
        Me.Panel755.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel755.Location = New System.Drawing.Point(350, 350)
        Me.Panel755.Name = "Panel755"
        Me.Panel755.Size = New System.Drawing.Size(15, 15)
        Me.Panel755.TabIndex = 675
        '  
        'Panel756
        '  
        Me.Panel756.BackColor = System.Drawing.Color.White
        Me.Panel756.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel756.Location = New System.Drawing.Point(336, 350)
        Me.Panel756.Name = "Panel756"
        Me.Panel756.Size = New System.Drawing.Size(15, 15)
        Me.Panel756.TabIndex = 674
        '  
        'Panel757
        '  
        Me.Panel757.BackColor = System.Drawing.Color.White
        Me.Panel757.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel757.Location = New System.Drawing.Point(322, 350)
        Me.Panel757.Name = "Panel757"
        Me.Panel757.Size = New System.Drawing.Size(15, 15)
        Me.Panel757.TabIndex = 673
        '  
        'Panel758
        '  
        Me.Panel758.BackColor = System.Drawing.Color.White
        Me.Panel758.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel758.Location = New System.Drawing.Point(308, 350)
        Me.Panel758.Name = "Panel758"
        Me.Panel758.Size = New System.Drawing.Size(15, 15)
        Me.Panel758.TabIndex = 672
        '  
        'Panel759
        '  
        Me.Panel759.BackColor = System.Drawing.Color.White
        Me.Panel759.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel759.Location = New System.Drawing.Point(294, 350)
        Me.Panel759.Name = "Panel759"
        Me.Panel759.Size = New System.Drawing.Size(15, 15)
        Me.Panel759.TabIndex = 671
        '  
        'Panel760
        '  
        Me.Panel760.BackColor = System.Drawing.Color.White
        Me.Panel760.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel760.Location = New System.Drawing.Point(280, 350)
        Me.Panel760.Name = "Panel760"
        Me.Panel760.Size = New System.Drawing.Size(15, 15)
        Me.Panel760.TabIndex = 670
        '  
        'Panel761
        '  
        Me.Panel761.BackColor = System.Drawing.Color.White
        Me.Panel761.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel761.Location = New System.Drawing.Point(266, 350)
        Me.Panel761.Name = "Panel761"
        Me.Panel761.Size = New System.Drawing.Size(15, 15)
        Me.Panel761.TabIndex = 669
        '  
        'Panel762
        '  
        Me.Panel762.BackColor = System.Drawing.Color.White
        Me.Panel762.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel762.Location = New System.Drawing.Point(252, 350)
        Me.Panel762.Name = "Panel762"
        Me.Panel762.Size = New System.Drawing.Size(15, 15)
        Me.Panel762.TabIndex = 668
        '  
        'Panel763
        '  
        Me.Panel763.BackColor = System.Drawing.Color.White
        Me.Panel763.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel763.Location = New System.Drawing.Point(238, 350)
        Me.Panel763.Name = "Panel763"
        Me.Panel763.Size = New System.Drawing.Size(15, 15)
        Me.Panel763.TabIndex = 667
        '  
        'Panel764
        '  
        Me.Panel764.BackColor = System.Drawing.Color.White
        Me.Panel764.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel764.Location = New System.Drawing.Point(224, 350)
        Me.Panel764.Name = "Panel764"
        Me.Panel764.Size = New System.Drawing.Size(15, 15)
        Me.Panel764.TabIndex = 664
        '  
        'Panel765
        '  
        Me.Panel765.BackColor = System.Drawing.Color.White
        Me.Panel765.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel765.Location = New System.Drawing.Point(210, 350)
        Me.Panel765.Name = "Panel765"
        Me.Panel765.Size = New System.Drawing.Size(15, 15)
        Me.Panel765.TabIndex = 663
        '  
        'Panel766
        '  
        Me.Panel766.BackColor = System.Drawing.Color.White
        Me.Panel766.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel766.Location = New System.Drawing.Point(196, 350)
        Me.Panel766.Name = "Panel766"
        Me.Panel766.Size = New System.Drawing.Size(15, 15)
        Me.Panel766.TabIndex = 661
        '  
        'Panel767
        '  
        Me.Panel767.BackColor = System.Drawing.Color.White
        Me.Panel767.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel767.Location = New System.Drawing.Point(182, 350)
        Me.Panel767.Name = "Panel767"
        Me.Panel767.Size = New System.Drawing.Size(15, 15)
        Me.Panel767.TabIndex = 666
        '  
        'Panel768
        '  
        Me.Panel768.BackColor = System.Drawing.Color.White
        Me.Panel768.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel768.Location = New System.Drawing.Point(168, 350)
        Me.Panel768.Name = "Panel768"
        Me.Panel768.Size = New System.Drawing.Size(15, 15)
        Me.Panel768.TabIndex = 660
        '  
        'Panel769
        '  
        Me.Panel769.BackColor = System.Drawing.Color.White
        Me.Panel769.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel769.Location = New System.Drawing.Point(154, 350)
        Me.Panel769.Name = "Panel769"
        Me.Panel769.Size = New System.Drawing.Size(15, 15)
        Me.Panel769.TabIndex = 659
        '  
        'Panel770
        '  
        Me.Panel770.BackColor = System.Drawing.Color.White
        Me.Panel770.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel770.Location = New System.Drawing.Point(140, 350)
        Me.Panel770.Name = "Panel770"
        Me.Panel770.Size = New System.Drawing.Size(15, 15)
        Me.Panel770.TabIndex = 658
        '  
        'Panel771
        '  
        Me.Panel771.BackColor = System.Drawing.Color.White
        Me.Panel771.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel771.Location = New System.Drawing.Point(126, 350)
        Me.Panel771.Name = "Panel771"
        Me.Panel771.Size = New System.Drawing.Size(15, 15)
        Me.Panel771.TabIndex = 665
        '  
        'Panel772
        '  
        Me.Panel772.BackColor = System.Drawing.Color.White
        Me.Panel772.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel772.Location = New System.Drawing.Point(112, 350)
        Me.Panel772.Name = "Panel772"
        Me.Panel772.Size = New System.Drawing.Size(15, 15)
        Me.Panel772.TabIndex = 657
        '  
        'Panel773
        '  
        Me.Panel773.BackColor = System.Drawing.Color.White
        Me.Panel773.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel773.Location = New System.Drawing.Point(98, 350)
        Me.Panel773.Name = "Panel773"
        Me.Panel773.Size = New System.Drawing.Size(15, 15)
        Me.Panel773.TabIndex = 656
        '  
        'Panel774
        '  
        Me.Panel774.BackColor = System.Drawing.Color.White
        Me.Panel774.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel774.Location = New System.Drawing.Point(84, 350)
        Me.Panel774.Name = "Panel774"
        Me.Panel774.Size = New System.Drawing.Size(15, 15)
        Me.Panel774.TabIndex = 655
        '  
        'Panel775
        '  
        Me.Panel775.BackColor = System.Drawing.Color.White
        Me.Panel775.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel775.Location = New System.Drawing.Point(70, 350)
        Me.Panel775.Name = "Panel775"
        Me.Panel775.Size = New System.Drawing.Size(15, 15)
        Me.Panel775.TabIndex = 662
        '  
        'Panel776
        '  
        Me.Panel776.BackColor = System.Drawing.Color.White
        Me.Panel776.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel776.Location = New System.Drawing.Point(56, 350)
        Me.Panel776.Name = "Panel776"
        Me.Panel776.Size = New System.Drawing.Size(15, 15)
        Me.Panel776.TabIndex = 654
        '  
        'Panel777
        '  
        Me.Panel777.BackColor = System.Drawing.Color.White
        Me.Panel777.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel777.Location = New System.Drawing.Point(42, 350)
        Me.Panel777.Name = "Panel777"
        Me.Panel777.Size = New System.Drawing.Size(15, 15)
        Me.Panel777.TabIndex = 653
        '  
        'Panel778
        '  
        Me.Panel778.BackColor = System.Drawing.Color.White
        Me.Panel778.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel778.Location = New System.Drawing.Point(28, 350)
        Me.Panel778.Name = "Panel778"
        Me.Panel778.Size = New System.Drawing.Size(15, 15)
        Me.Panel778.TabIndex = 652
        '  
        'Panel779
        '  
        Me.Panel779.BackColor = System.Drawing.Color.White
        Me.Panel779.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel779.Location = New System.Drawing.Point(14, 350)
        Me.Panel779.Name = "Panel779"
        Me.Panel779.Size = New System.Drawing.Size(15, 15)
        Me.Panel779.TabIndex = 651
        '  
        'Panel780
        '  
        Me.Panel780.BackColor = System.Drawing.Color.White
        Me.Panel780.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel780.Location = New System.Drawing.Point(0, 350)
        Me.Panel780.Name = "Panel780"
        Me.Panel780.Size = New System.Drawing.Size(15, 15)
        Me.Panel780.TabIndex = 650
        '  
        'Panel721
        '  
        Me.Panel721.BackColor = System.Drawing.Color.White
        Me.Panel721.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel721.Location = New System.Drawing.Point(406, 336)
        Me.Panel721.Name = "Panel721"
        Me.Panel721.Size = New System.Drawing.Size(15, 15)
        Me.Panel721.TabIndex = 649
        '  
        'Panel722
        '  
        Me.Panel722.BackColor = System.Drawing.Color.White
        Me.Panel722.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel722.Location = New System.Drawing.Point(392, 336)
        Me.Panel722.Name = "Panel722"
        Me.Panel722.Size = New System.Drawing.Size(15, 15)
        Me.Panel722.TabIndex = 648
        '  
        'Panel723
        '  
        Me.Panel723.BackColor = System.Drawing.Color.White
        Me.Panel723.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel723.Location = New System.Drawing.Point(378, 336)
        Me.Panel723.Name = "Panel723"
        Me.Panel723.Size = New System.Drawing.Size(15, 15)
        Me.Panel723.TabIndex = 647
        '  
        'Panel724
        '  
        Me.Panel724.BackColor = System.Drawing.Color.White
        Me.Panel724.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel724.Location = New System.Drawing.Point(364, 336)
        Me.Panel724.Name = "Panel724"
        Me.Panel724.Size = New System.Drawing.Size(15, 15)
        Me.Panel724.TabIndex = 646
        '  
        'Panel725
        '  
        Me.Panel725.BackColor = System.Drawing.Color.White
        Me.Panel725.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel725.Location = New System.Drawing.Point(350, 336)
        Me.Panel725.Name = "Panel725"
        Me.Panel725.Size = New System.Drawing.Size(15, 15)
        Me.Panel725.TabIndex = 645
        '  
        'Panel726
        '  
        Me.Panel726.BackColor = System.Drawing.Color.White
        Me.Panel726.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel726.Location = New System.Drawing.Point(336, 336)
        Me.Panel726.Name = "Panel726"
        Me.Panel726.Size = New System.Drawing.Size(15, 15)
        Me.Panel726.TabIndex = 644
        '  
        'Panel727
        '  
        Me.Panel727.BackColor = System.Drawing.Color.White
        Me.Panel727.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel727.Location = New System.Drawing.Point(322, 336)
        Me.Panel727.Name = "Panel727"
        Me.Panel727.Size = New System.Drawing.Size(15, 15)
        Me.Panel727.TabIndex = 643
        '  
        'Panel728
        '  
        Me.Panel728.BackColor = System.Drawing.Color.White
        Me.Panel728.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel728.Location = New System.Drawing.Point(308, 336)
        Me.Panel728.Name = "Panel728"
        Me.Panel728.Size = New System.Drawing.Size(15, 15)
        Me.Panel728.TabIndex = 642
        '  
        'Panel729
        '  
        Me.Panel729.BackColor = System.Drawing.Color.White
        Me.Panel729.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel729.Location = New System.Drawing.Point(294, 336)
        Me.Panel729.Name = "Panel729"
        Me.Panel729.Size = New System.Drawing.Size(15, 15)
        Me.Panel729.TabIndex = 641
        '  
        'Panel730
        '  
        Me.Panel730.BackColor = System.Drawing.Color.White
        Me.Panel730.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel730.Location = New System.Drawing.Point(280, 336)
        Me.Panel730.Name = "Panel730"
        Me.Panel730.Size = New System.Drawing.Size(15, 15)
        Me.Panel730.TabIndex = 640
        '  
        'Panel731
        '  
        Me.Panel731.BackColor = System.Drawing.Color.White
        Me.Panel731.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel731.Location = New System.Drawing.Point(266, 336)
        Me.Panel731.Name = "Panel731"
        Me.Panel731.Size = New System.Drawing.Size(15, 15)
        Me.Panel731.TabIndex = 639
        '  
        'Panel732
        '  
        Me.Panel732.BackColor = System.Drawing.Color.White
        Me.Panel732.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel732.Location = New System.Drawing.Point(252, 336)
        Me.Panel732.Name = "Panel732"
        Me.Panel732.Size = New System.Drawing.Size(15, 15)
        Me.Panel732.TabIndex = 638
        '  
        'Panel733
        '  
        Me.Panel733.BackColor = System.Drawing.Color.White
        Me.Panel733.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Panel733.Location = New System.Drawing.Point(238, 336)
        Me.Panel733.Name = "Panel733"
        Me.Panel733.Size = New System.Drawing.Size(15, 15)
        Me.Panel733.TabIndex = 637
    End Sub

End Class
