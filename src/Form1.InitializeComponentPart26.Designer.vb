Partial Public Class Form1

    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart26()
        '
        'Panel836
        '
        Panel836.Cursor = System.Windows.Forms.Cursors.Hand
        Panel836.Location = New System.Drawing.Point(56, 378)
        Panel836.Name = "Panel836"
        Panel836.Size = New System.Drawing.Size(15, 15)
        Panel836.TabIndex = 714
        '
        'Panel837
        '
        Panel837.BackColor = System.Drawing.Color.White
        Panel837.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel837.Cursor = System.Windows.Forms.Cursors.Hand
        Panel837.Location = New System.Drawing.Point(42, 378)
        Panel837.Name = "Panel837"
        Panel837.Size = New System.Drawing.Size(15, 15)
        Panel837.TabIndex = 713
        '
        'Panel838
        '
        Panel838.BackColor = System.Drawing.Color.White
        Panel838.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel838.Cursor = System.Windows.Forms.Cursors.Hand
        Panel838.Location = New System.Drawing.Point(28, 378)
        Panel838.Name = "Panel838"
        Panel838.Size = New System.Drawing.Size(15, 15)
        Panel838.TabIndex = 712
        '
        'Panel839
        '
        Panel839.BackColor = System.Drawing.Color.White
        Panel839.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel839.Cursor = System.Windows.Forms.Cursors.Hand
        Panel839.Location = New System.Drawing.Point(14, 378)
        Panel839.Name = "Panel839"
        Panel839.Size = New System.Drawing.Size(15, 15)
        Panel839.TabIndex = 711
        '
        'Panel840
        '
        Panel840.BackColor = System.Drawing.Color.White
        Panel840.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel840.Cursor = System.Windows.Forms.Cursors.Hand
        Panel840.Location = New System.Drawing.Point(0, 378)
        Panel840.Name = "Panel840"
        Panel840.Size = New System.Drawing.Size(15, 15)
        Panel840.TabIndex = 710
        '
        'Panel781
        '
        Panel781.BackColor = System.Drawing.Color.White
        Panel781.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel781.Cursor = System.Windows.Forms.Cursors.Hand
        Panel781.Location = New System.Drawing.Point(406, 364)
        Panel781.Name = "Panel781"
        Panel781.Size = New System.Drawing.Size(15, 15)
        Panel781.TabIndex = 709
        '
        'Panel782
        '
        Panel782.BackColor = System.Drawing.Color.White
        Panel782.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel782.Cursor = System.Windows.Forms.Cursors.Hand
        Panel782.Location = New System.Drawing.Point(392, 364)
        Panel782.Name = "Panel782"
        Panel782.Size = New System.Drawing.Size(15, 15)
        Panel782.TabIndex = 708
        '
        'Panel783
        '
        Panel783.BackColor = System.Drawing.Color.White
        Panel783.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel783.Cursor = System.Windows.Forms.Cursors.Hand
        Panel783.Location = New System.Drawing.Point(378, 364)
        Panel783.Name = "Panel783"
        Panel783.Size = New System.Drawing.Size(15, 15)
        Panel783.TabIndex = 707
        '
        'Panel784
        '
        Panel784.BackColor = System.Drawing.Color.White
        Panel784.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel784.Cursor = System.Windows.Forms.Cursors.Hand
        Panel784.Location = New System.Drawing.Point(364, 364)
        Panel784.Name = "Panel784"
        Panel784.Size = New System.Drawing.Size(15, 15)
        Panel784.TabIndex = 706
        '
        'Panel785
        '
        Panel785.BackColor = System.Drawing.Color.White
        Panel785.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel785.Cursor = System.Windows.Forms.Cursors.Hand
        Panel785.Location = New System.Drawing.Point(350, 364)
        Panel785.Name = "Panel785"
        Panel785.Size = New System.Drawing.Size(15, 15)
        Panel785.TabIndex = 705
        '
        'Panel786
        '
        Panel786.BackColor = System.Drawing.Color.White
        Panel786.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel786.Cursor = System.Windows.Forms.Cursors.Hand
        Panel786.Location = New System.Drawing.Point(336, 364)
        Panel786.Name = "Panel786"
        Panel786.Size = New System.Drawing.Size(15, 15)
        Panel786.TabIndex = 704
        '
        'Panel787
        '
        Panel787.BackColor = System.Drawing.Color.White
        Panel787.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel787.Cursor = System.Windows.Forms.Cursors.Hand
        Panel787.Location = New System.Drawing.Point(322, 364)
        Panel787.Name = "Panel787"
        Panel787.Size = New System.Drawing.Size(15, 15)
        Panel787.TabIndex = 703
        '
        'Panel788
        '
        Panel788.BackColor = System.Drawing.Color.White
        Panel788.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel788.Cursor = System.Windows.Forms.Cursors.Hand
        Panel788.Location = New System.Drawing.Point(308, 364)
        Panel788.Name = "Panel788"
        Panel788.Size = New System.Drawing.Size(15, 15)
        Panel788.TabIndex = 702
        '
        'Panel789
        '
        Panel789.BackColor = System.Drawing.Color.White
        Panel789.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel789.Cursor = System.Windows.Forms.Cursors.Hand
        Panel789.Location = New System.Drawing.Point(294, 364)
        Panel789.Name = "Panel789"
        Panel789.Size = New System.Drawing.Size(15, 15)
        Panel789.TabIndex = 701
        '
        'Panel790
        '
        Panel790.BackColor = System.Drawing.Color.White
        Panel790.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel790.Cursor = System.Windows.Forms.Cursors.Hand
        Panel790.Location = New System.Drawing.Point(280, 364)
        Panel790.Name = "Panel790"
        Panel790.Size = New System.Drawing.Size(15, 15)
        Panel790.TabIndex = 700
        '
        'Panel791
        '
        Panel791.BackColor = System.Drawing.Color.White
        Panel791.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel791.Cursor = System.Windows.Forms.Cursors.Hand
        Panel791.Location = New System.Drawing.Point(266, 364)
        Panel791.Name = "Panel791"
        Panel791.Size = New System.Drawing.Size(15, 15)
        Panel791.TabIndex = 699
        '
        'Panel792
        '
        Panel792.BackColor = System.Drawing.Color.White
        Panel792.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel792.Cursor = System.Windows.Forms.Cursors.Hand
        Panel792.Location = New System.Drawing.Point(252, 364)
        Panel792.Name = "Panel792"
        Panel792.Size = New System.Drawing.Size(15, 15)
        Panel792.TabIndex = 698
        '
        'Panel793
        '
        Panel793.BackColor = System.Drawing.Color.White
        Panel793.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel793.Cursor = System.Windows.Forms.Cursors.Hand
        Panel793.Location = New System.Drawing.Point(238, 364)
        Panel793.Name = "Panel793"
        Panel793.Size = New System.Drawing.Size(15, 15)
        Panel793.TabIndex = 697
        '
        'Panel794
        '
        Panel794.BackColor = System.Drawing.Color.White
        Panel794.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel794.Cursor = System.Windows.Forms.Cursors.Hand
        Panel794.Location = New System.Drawing.Point(224, 364)
        Panel794.Name = "Panel794"
        Panel794.Size = New System.Drawing.Size(15, 15)
        Panel794.TabIndex = 694
        '
        'Panel795
        '
        Panel795.BackColor = System.Drawing.Color.White
        Panel795.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel795.Cursor = System.Windows.Forms.Cursors.Hand
        Panel795.Location = New System.Drawing.Point(210, 364)
        Panel795.Name = "Panel795"
        Panel795.Size = New System.Drawing.Size(15, 15)
        Panel795.TabIndex = 693
        '
        'Panel796
        '
        Panel796.BackColor = System.Drawing.Color.White
        Panel796.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel796.Cursor = System.Windows.Forms.Cursors.Hand
        Panel796.Location = New System.Drawing.Point(196, 364)
        Panel796.Name = "Panel796"
        Panel796.Size = New System.Drawing.Size(15, 15)
        Panel796.TabIndex = 691
        '
        'Panel797
        '
        Panel797.BackColor = System.Drawing.Color.White
        Panel797.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel797.Cursor = System.Windows.Forms.Cursors.Hand
        Panel797.Location = New System.Drawing.Point(182, 364)
        Panel797.Name = "Panel797"
        Panel797.Size = New System.Drawing.Size(15, 15)
        Panel797.TabIndex = 696
        '
        'Panel798
        '
        Panel798.BackColor = System.Drawing.Color.White
        Panel798.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel798.Cursor = System.Windows.Forms.Cursors.Hand
        Panel798.Location = New System.Drawing.Point(168, 364)
        Panel798.Name = "Panel798"
        Panel798.Size = New System.Drawing.Size(15, 15)
        Panel798.TabIndex = 690
        '
        'Panel799
        '
        Panel799.BackColor = System.Drawing.Color.White
        Panel799.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel799.Cursor = System.Windows.Forms.Cursors.Hand
        Panel799.Location = New System.Drawing.Point(154, 364)
        Panel799.Name = "Panel799"
        Panel799.Size = New System.Drawing.Size(15, 15)
        Panel799.TabIndex = 689
        '
        'Panel800
        '
        Panel800.BackColor = System.Drawing.Color.White
        Panel800.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel800.Cursor = System.Windows.Forms.Cursors.Hand
        Panel800.Location = New System.Drawing.Point(140, 364)
        Panel800.Name = "Panel800"
        Panel800.Size = New System.Drawing.Size(15, 15)
        Panel800.TabIndex = 688
        '
        'Panel801
        '
        Panel801.BackColor = System.Drawing.Color.White
        Panel801.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel801.Cursor = System.Windows.Forms.Cursors.Hand
        Panel801.Location = New System.Drawing.Point(126, 364)
        Panel801.Name = "Panel801"
        Panel801.Size = New System.Drawing.Size(15, 15)
        Panel801.TabIndex = 695
        '
        'Panel802
        '
        Panel802.BackColor = System.Drawing.Color.White
        Panel802.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel802.Cursor = System.Windows.Forms.Cursors.Hand
        Panel802.Location = New System.Drawing.Point(112, 364)
        Panel802.Name = "Panel802"
        Panel802.Size = New System.Drawing.Size(15, 15)
        Panel802.TabIndex = 687
        '
        'Panel803
        '
        Panel803.BackColor = System.Drawing.Color.White
        Panel803.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel803.Cursor = System.Windows.Forms.Cursors.Hand
        Panel803.Location = New System.Drawing.Point(98, 364)
        Panel803.Name = "Panel803"
        Panel803.Size = New System.Drawing.Size(15, 15)
        Panel803.TabIndex = 686
        '
        'Panel804
        '
        Panel804.BackColor = System.Drawing.Color.White
        Panel804.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel804.Cursor = System.Windows.Forms.Cursors.Hand
        Panel804.Location = New System.Drawing.Point(84, 364)
        Panel804.Name = "Panel804"
        Panel804.Size = New System.Drawing.Size(15, 15)
        Panel804.TabIndex = 685
        '
        'Panel805
        '
        Panel805.BackColor = System.Drawing.Color.White
        Panel805.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel805.Cursor = System.Windows.Forms.Cursors.Hand
        Panel805.Location = New System.Drawing.Point(70, 364)
        Panel805.Name = "Panel805"
        Panel805.Size = New System.Drawing.Size(15, 15)
        Panel805.TabIndex = 692
        '
        'Panel806
        '
        Panel806.BackColor = System.Drawing.Color.White
        Panel806.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel806.Cursor = System.Windows.Forms.Cursors.Hand
        Panel806.Location = New System.Drawing.Point(56, 364)
        Panel806.Name = "Panel806"
        Panel806.Size = New System.Drawing.Size(15, 15)
        Panel806.TabIndex = 684
        '
        'Panel807
        '
        Panel807.BackColor = System.Drawing.Color.White
        Panel807.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel807.Cursor = System.Windows.Forms.Cursors.Hand
        Panel807.Location = New System.Drawing.Point(42, 364)
        Panel807.Name = "Panel807"
        Panel807.Size = New System.Drawing.Size(15, 15)
        Panel807.TabIndex = 683
        '
        'Panel808
        '
        Panel808.BackColor = System.Drawing.Color.White
        Panel808.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel808.Cursor = System.Windows.Forms.Cursors.Hand
        Panel808.Location = New System.Drawing.Point(28, 364)
        Panel808.Name = "Panel808"
        Panel808.Size = New System.Drawing.Size(15, 15)
        Panel808.TabIndex = 682
        '
        'Panel809
        '
        Panel809.BackColor = System.Drawing.Color.White
        Panel809.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel809.Cursor = System.Windows.Forms.Cursors.Hand
        Panel809.Location = New System.Drawing.Point(14, 364)
        Panel809.Name = "Panel809"
        Panel809.Size = New System.Drawing.Size(15, 15)
        Panel809.TabIndex = 681
        '
        'Panel810
        '
        Panel810.BackColor = System.Drawing.Color.White
        Panel810.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel810.Cursor = System.Windows.Forms.Cursors.Hand
        Panel810.Location = New System.Drawing.Point(0, 364)
        Panel810.Name = "Panel810"
        Panel810.Size = New System.Drawing.Size(15, 15)
        Panel810.TabIndex = 680
        '
        'Panel751
        '
        Panel751.BackColor = System.Drawing.Color.White
        Panel751.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel751.Cursor = System.Windows.Forms.Cursors.Hand
        Panel751.Location = New System.Drawing.Point(406, 350)
        Panel751.Name = "Panel751"
        Panel751.Size = New System.Drawing.Size(15, 15)
        Panel751.TabIndex = 679
        '
        'Panel752
        '
        Panel752.BackColor = System.Drawing.Color.White
        Panel752.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel752.Cursor = System.Windows.Forms.Cursors.Hand
        Panel752.Location = New System.Drawing.Point(392, 350)
        Panel752.Name = "Panel752"
        Panel752.Size = New System.Drawing.Size(15, 15)
        Panel752.TabIndex = 678
        '
        'Panel753
        '
        Panel753.BackColor = System.Drawing.Color.White
        Panel753.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel753.Cursor = System.Windows.Forms.Cursors.Hand
        Panel753.Location = New System.Drawing.Point(378, 350)
        Panel753.Name = "Panel753"
        Panel753.Size = New System.Drawing.Size(15, 15)
        Panel753.TabIndex = 677
        '
        'Panel754
        '
        Panel754.BackColor = System.Drawing.Color.White
        Panel754.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel754.Cursor = System.Windows.Forms.Cursors.Hand
        Panel754.Location = New System.Drawing.Point(364, 350)
        Panel754.Name = "Panel754"
        Panel754.Size = New System.Drawing.Size(15, 15)
        Panel754.TabIndex = 676
        '
        'Panel755
        '
        Panel755.BackColor = System.Drawing.Color.White
        Panel755.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel755.Cursor = System.Windows.Forms.Cursors.Hand
        Panel755.Location = New System.Drawing.Point(350, 350)
        Panel755.Name = "Panel755"
        Panel755.Size = New System.Drawing.Size(15, 15)
        Panel755.TabIndex = 675
        '
        'Panel756
        '
        Panel756.BackColor = System.Drawing.Color.White
        Panel756.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel756.Cursor = System.Windows.Forms.Cursors.Hand
        Panel756.Location = New System.Drawing.Point(336, 350)
        Panel756.Name = "Panel756"
        Panel756.Size = New System.Drawing.Size(15, 15)
        Panel756.TabIndex = 674
        '
        'Panel757
        '
        Panel757.BackColor = System.Drawing.Color.White
        Panel757.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel757.Cursor = System.Windows.Forms.Cursors.Hand
        Panel757.Location = New System.Drawing.Point(322, 350)
        Panel757.Name = "Panel757"
        Panel757.Size = New System.Drawing.Size(15, 15)
        Panel757.TabIndex = 673
        '
        'Panel758
        '
        Panel758.BackColor = System.Drawing.Color.White
        Panel758.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel758.Cursor = System.Windows.Forms.Cursors.Hand
        Panel758.Location = New System.Drawing.Point(308, 350)
        Panel758.Name = "Panel758"
        Panel758.Size = New System.Drawing.Size(15, 15)
        Panel758.TabIndex = 672
        '
        'Panel759
        '
        Panel759.BackColor = System.Drawing.Color.White
        Panel759.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel759.Cursor = System.Windows.Forms.Cursors.Hand
        Panel759.Location = New System.Drawing.Point(294, 350)
        Panel759.Name = "Panel759"
        Panel759.Size = New System.Drawing.Size(15, 15)
        Panel759.TabIndex = 671
        '
        'Panel760
        '
        Panel760.BackColor = System.Drawing.Color.White
        Panel760.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel760.Cursor = System.Windows.Forms.Cursors.Hand
        Panel760.Location = New System.Drawing.Point(280, 350)
        Panel760.Name = "Panel760"
        Panel760.Size = New System.Drawing.Size(15, 15)
        Panel760.TabIndex = 670
        '
        'Panel761
        '
        Panel761.BackColor = System.Drawing.Color.White
        Panel761.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel761.Cursor = System.Windows.Forms.Cursors.Hand
        Panel761.Location = New System.Drawing.Point(266, 350)
        Panel761.Name = "Panel761"
        Panel761.Size = New System.Drawing.Size(15, 15)
        Panel761.TabIndex = 669
        '
        'Panel762
        '
        Panel762.BackColor = System.Drawing.Color.White
        Panel762.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel762.Cursor = System.Windows.Forms.Cursors.Hand
        Panel762.Location = New System.Drawing.Point(252, 350)
        Panel762.Name = "Panel762"
        Panel762.Size = New System.Drawing.Size(15, 15)
        Panel762.TabIndex = 668
        '
        'Panel763
        '
        Panel763.BackColor = System.Drawing.Color.White
        Panel763.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel763.Cursor = System.Windows.Forms.Cursors.Hand
        Panel763.Location = New System.Drawing.Point(238, 350)
        Panel763.Name = "Panel763"
        Panel763.Size = New System.Drawing.Size(15, 15)
        Panel763.TabIndex = 667
        '
        'Panel764
        '
        Panel764.BackColor = System.Drawing.Color.White
        Panel764.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel764.Cursor = System.Windows.Forms.Cursors.Hand
        Panel764.Location = New System.Drawing.Point(224, 350)
        Panel764.Name = "Panel764"
        Panel764.Size = New System.Drawing.Size(15, 15)
        Panel764.TabIndex = 664
        '
        'Panel765
        '
        Panel765.BackColor = System.Drawing.Color.White
        Panel765.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel765.Cursor = System.Windows.Forms.Cursors.Hand
        Panel765.Location = New System.Drawing.Point(210, 350)
        Panel765.Name = "Panel765"
        Panel765.Size = New System.Drawing.Size(15, 15)
        Panel765.TabIndex = 663
        '
        'Panel766
        '
        Panel766.BackColor = System.Drawing.Color.White
        Panel766.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel766.Cursor = System.Windows.Forms.Cursors.Hand
        Panel766.Location = New System.Drawing.Point(196, 350)
        Panel766.Name = "Panel766"
        Panel766.Size = New System.Drawing.Size(15, 15)
        Panel766.TabIndex = 661
        '
        'Panel767
        '
        Panel767.BackColor = System.Drawing.Color.White
        Panel767.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel767.Cursor = System.Windows.Forms.Cursors.Hand
        Panel767.Location = New System.Drawing.Point(182, 350)
        Panel767.Name = "Panel767"
        Panel767.Size = New System.Drawing.Size(15, 15)
        Panel767.TabIndex = 666
        '
        'Panel768
        '
        Panel768.BackColor = System.Drawing.Color.White
        Panel768.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel768.Cursor = System.Windows.Forms.Cursors.Hand
        Panel768.Location = New System.Drawing.Point(168, 350)
        Panel768.Name = "Panel768"
        Panel768.Size = New System.Drawing.Size(15, 15)
        Panel768.TabIndex = 660
        '
        'Panel769
        '
        Panel769.BackColor = System.Drawing.Color.White
        Panel769.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel769.Cursor = System.Windows.Forms.Cursors.Hand
        Panel769.Location = New System.Drawing.Point(154, 350)
        Panel769.Name = "Panel769"
        Panel769.Size = New System.Drawing.Size(15, 15)
        Panel769.TabIndex = 659
        '
        'Panel770
        '
        Panel770.BackColor = System.Drawing.Color.White
        Panel770.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel770.Cursor = System.Windows.Forms.Cursors.Hand
        Panel770.Location = New System.Drawing.Point(140, 350)
        Panel770.Name = "Panel770"
        Panel770.Size = New System.Drawing.Size(15, 15)
        Panel770.TabIndex = 658
        '
        'Panel771
        '
        Panel771.BackColor = System.Drawing.Color.White
        Panel771.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel771.Cursor = System.Windows.Forms.Cursors.Hand
        Panel771.Location = New System.Drawing.Point(126, 350)
        Panel771.Name = "Panel771"
        Panel771.Size = New System.Drawing.Size(15, 15)
        Panel771.TabIndex = 665
        '
        'Panel772
        '
        Panel772.BackColor = System.Drawing.Color.White
        Panel772.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel772.Cursor = System.Windows.Forms.Cursors.Hand
        Panel772.Location = New System.Drawing.Point(112, 350)
        Panel772.Name = "Panel772"
        Panel772.Size = New System.Drawing.Size(15, 15)
        Panel772.TabIndex = 657
        '
        'Panel773
        '
        Panel773.BackColor = System.Drawing.Color.White
        Panel773.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel773.Cursor = System.Windows.Forms.Cursors.Hand
        Panel773.Location = New System.Drawing.Point(98, 350)
        Panel773.Name = "Panel773"
        Panel773.Size = New System.Drawing.Size(15, 15)
        Panel773.TabIndex = 656
        '
        'Panel774
        '
        Panel774.BackColor = System.Drawing.Color.White
        Panel774.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel774.Cursor = System.Windows.Forms.Cursors.Hand
        Panel774.Location = New System.Drawing.Point(84, 350)
        Panel774.Name = "Panel774"
        Panel774.Size = New System.Drawing.Size(15, 15)
        Panel774.TabIndex = 655
        '
        'Panel775
        '
        Panel775.BackColor = System.Drawing.Color.White
        Panel775.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel775.Cursor = System.Windows.Forms.Cursors.Hand
        Panel775.Location = New System.Drawing.Point(70, 350)
        Panel775.Name = "Panel775"
        Panel775.Size = New System.Drawing.Size(15, 15)
        Panel775.TabIndex = 662
        '
        'Panel776
        '
        Panel776.BackColor = System.Drawing.Color.White
        Panel776.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel776.Cursor = System.Windows.Forms.Cursors.Hand
        Panel776.Location = New System.Drawing.Point(56, 350)
        Panel776.Name = "Panel776"
        Panel776.Size = New System.Drawing.Size(15, 15)
        Panel776.TabIndex = 654
        '
        'Panel777
        '
        Panel777.BackColor = System.Drawing.Color.White
        Panel777.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel777.Cursor = System.Windows.Forms.Cursors.Hand
        Panel777.Location = New System.Drawing.Point(42, 350)
        Panel777.Name = "Panel777"
        Panel777.Size = New System.Drawing.Size(15, 15)
        Panel777.TabIndex = 653
        '
        'Panel778
        '
        Panel778.BackColor = System.Drawing.Color.White
        Panel778.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel778.Cursor = System.Windows.Forms.Cursors.Hand
        Panel778.Location = New System.Drawing.Point(28, 350)
        Panel778.Name = "Panel778"
        Panel778.Size = New System.Drawing.Size(15, 15)
        Panel778.TabIndex = 652
        '
        'Panel779
        '
        Panel779.BackColor = System.Drawing.Color.White
        Panel779.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel779.Cursor = System.Windows.Forms.Cursors.Hand
        Panel779.Location = New System.Drawing.Point(14, 350)
        Panel779.Name = "Panel779"
        Panel779.Size = New System.Drawing.Size(15, 15)
        Panel779.TabIndex = 651
        '
        'Panel780
        '
        Panel780.BackColor = System.Drawing.Color.White
        Panel780.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel780.Cursor = System.Windows.Forms.Cursors.Hand
        Panel780.Location = New System.Drawing.Point(0, 350)
        Panel780.Name = "Panel780"
        Panel780.Size = New System.Drawing.Size(15, 15)
        Panel780.TabIndex = 650
        '
        'Panel721
        '
        Panel721.BackColor = System.Drawing.Color.White
        Panel721.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel721.Cursor = System.Windows.Forms.Cursors.Hand
        Panel721.Location = New System.Drawing.Point(406, 336)
        Panel721.Name = "Panel721"
        Panel721.Size = New System.Drawing.Size(15, 15)
        Panel721.TabIndex = 649
        '
        'Panel722
        '
        Panel722.BackColor = System.Drawing.Color.White
        Panel722.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel722.Cursor = System.Windows.Forms.Cursors.Hand
        Panel722.Location = New System.Drawing.Point(392, 336)
        Panel722.Name = "Panel722"
        Panel722.Size = New System.Drawing.Size(15, 15)
        Panel722.TabIndex = 648
        '
        'Panel723
        '
        Panel723.BackColor = System.Drawing.Color.White
        Panel723.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel723.Cursor = System.Windows.Forms.Cursors.Hand
        Panel723.Location = New System.Drawing.Point(378, 336)
        Panel723.Name = "Panel723"
        Panel723.Size = New System.Drawing.Size(15, 15)
        Panel723.TabIndex = 647
        '
        'Panel724
        '
        Panel724.BackColor = System.Drawing.Color.White
        Panel724.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel724.Cursor = System.Windows.Forms.Cursors.Hand
        Panel724.Location = New System.Drawing.Point(364, 336)
        Panel724.Name = "Panel724"
        Panel724.Size = New System.Drawing.Size(15, 15)
        Panel724.TabIndex = 646
        '
        'Panel725
        '
        Panel725.BackColor = System.Drawing.Color.White
        Panel725.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel725.Cursor = System.Windows.Forms.Cursors.Hand
        Panel725.Location = New System.Drawing.Point(350, 336)
        Panel725.Name = "Panel725"
        Panel725.Size = New System.Drawing.Size(15, 15)
        Panel725.TabIndex = 645
        '
        'Panel726
        '
        Panel726.BackColor = System.Drawing.Color.White
        Panel726.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel726.Cursor = System.Windows.Forms.Cursors.Hand
        Panel726.Location = New System.Drawing.Point(336, 336)
        Panel726.Name = "Panel726"
        Panel726.Size = New System.Drawing.Size(15, 15)
        Panel726.TabIndex = 644
        '
        'Panel727
        '
        Panel727.BackColor = System.Drawing.Color.White
        Panel727.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel727.Cursor = System.Windows.Forms.Cursors.Hand
        Panel727.Location = New System.Drawing.Point(322, 336)
        Panel727.Name = "Panel727"
        Panel727.Size = New System.Drawing.Size(15, 15)
        Panel727.TabIndex = 643
        '
        'Panel728
        '
        Panel728.BackColor = System.Drawing.Color.White
        Panel728.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel728.Cursor = System.Windows.Forms.Cursors.Hand
        Panel728.Location = New System.Drawing.Point(308, 336)
        Panel728.Name = "Panel728"
        Panel728.Size = New System.Drawing.Size(15, 15)
        Panel728.TabIndex = 642
        '
        'Panel729
        '
        Panel729.BackColor = System.Drawing.Color.White
        Panel729.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel729.Cursor = System.Windows.Forms.Cursors.Hand
        Panel729.Location = New System.Drawing.Point(294, 336)
        Panel729.Name = "Panel729"
        Panel729.Size = New System.Drawing.Size(15, 15)
        Panel729.TabIndex = 641
        '
        'Panel730
        '
        Panel730.BackColor = System.Drawing.Color.White
        Panel730.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel730.Cursor = System.Windows.Forms.Cursors.Hand
        Panel730.Location = New System.Drawing.Point(280, 336)
        Panel730.Name = "Panel730"
        Panel730.Size = New System.Drawing.Size(15, 15)
        Panel730.TabIndex = 640
        '
        'Panel731
        '
        Panel731.BackColor = System.Drawing.Color.White
        Panel731.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel731.Cursor = System.Windows.Forms.Cursors.Hand
        Panel731.Location = New System.Drawing.Point(266, 336)
        Panel731.Name = "Panel731"
        Panel731.Size = New System.Drawing.Size(15, 15)
        Panel731.TabIndex = 639
        '
        'Panel732
        '
        Panel732.BackColor = System.Drawing.Color.White
        Panel732.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel732.Cursor = System.Windows.Forms.Cursors.Hand
        Panel732.Location = New System.Drawing.Point(252, 336)
        Panel732.Name = "Panel732"
        Panel732.Size = New System.Drawing.Size(15, 15)
        Panel732.TabIndex = 638
        '
        'Panel733
        '
        Panel733.BackColor = System.Drawing.Color.White
        Panel733.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel733.Cursor = System.Windows.Forms.Cursors.Hand
        Panel733.Location = New System.Drawing.Point(238, 336)
        Panel733.Name = "Panel733"
        Panel733.Size = New System.Drawing.Size(15, 15)
        Panel733.TabIndex = 637
        '
        'Panel734
        '
        Panel734.BackColor = System.Drawing.Color.White
        Panel734.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel734.Cursor = System.Windows.Forms.Cursors.Hand
        Panel734.Location = New System.Drawing.Point(224, 336)
        Panel734.Name = "Panel734"
        Panel734.Size = New System.Drawing.Size(15, 15)
        Panel734.TabIndex = 634
        '
        'Panel735
        '
        Panel735.BackColor = System.Drawing.Color.White
        Panel735.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel735.Cursor = System.Windows.Forms.Cursors.Hand
        Panel735.Location = New System.Drawing.Point(210, 336)
        Panel735.Name = "Panel735"
        Panel735.Size = New System.Drawing.Size(15, 15)
        Panel735.TabIndex = 633
        '
        'Panel736
        '
        Panel736.BackColor = System.Drawing.Color.White
        Panel736.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel736.Cursor = System.Windows.Forms.Cursors.Hand
        Panel736.Location = New System.Drawing.Point(196, 336)
        Panel736.Name = "Panel736"
        Panel736.Size = New System.Drawing.Size(15, 15)
        Panel736.TabIndex = 631
        '
        'Panel737
        '
        Panel737.BackColor = System.Drawing.Color.White
        Panel737.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel737.Cursor = System.Windows.Forms.Cursors.Hand
        Panel737.Location = New System.Drawing.Point(182, 336)
        Panel737.Name = "Panel737"
        Panel737.Size = New System.Drawing.Size(15, 15)
        Panel737.TabIndex = 636
        '
        'Panel738
        '
        Panel738.BackColor = System.Drawing.Color.White
        Panel738.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel738.Cursor = System.Windows.Forms.Cursors.Hand
        Panel738.Location = New System.Drawing.Point(168, 336)
        Panel738.Name = "Panel738"
        Panel738.Size = New System.Drawing.Size(15, 15)
        Panel738.TabIndex = 630
        '
        'Panel739
        '
        Panel739.BackColor = System.Drawing.Color.White
        Panel739.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel739.Cursor = System.Windows.Forms.Cursors.Hand
        Panel739.Location = New System.Drawing.Point(154, 336)
        Panel739.Name = "Panel739"
        Panel739.Size = New System.Drawing.Size(15, 15)
        Panel739.TabIndex = 629
        '
        'Panel740
        '
        Panel740.BackColor = System.Drawing.Color.White
        Panel740.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel740.Cursor = System.Windows.Forms.Cursors.Hand
        Panel740.Location = New System.Drawing.Point(140, 336)
        Panel740.Name = "Panel740"
        Panel740.Size = New System.Drawing.Size(15, 15)
        Panel740.TabIndex = 628
        '
        'Panel741
        '
        Panel741.BackColor = System.Drawing.Color.White
        Panel741.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel741.Cursor = System.Windows.Forms.Cursors.Hand
        Panel741.Location = New System.Drawing.Point(126, 336)
        Panel741.Name = "Panel741"
        Panel741.Size = New System.Drawing.Size(15, 15)
        Panel741.TabIndex = 635
        '
        'Panel742
        '
        Panel742.BackColor = System.Drawing.Color.White
        Panel742.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel742.Cursor = System.Windows.Forms.Cursors.Hand
        Panel742.Location = New System.Drawing.Point(112, 336)
        Panel742.Name = "Panel742"
        Panel742.Size = New System.Drawing.Size(15, 15)
        Panel742.TabIndex = 627
        '
        'Panel743
        '
        Panel743.BackColor = System.Drawing.Color.White
        Panel743.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel743.Cursor = System.Windows.Forms.Cursors.Hand
        Panel743.Location = New System.Drawing.Point(98, 336)
        Panel743.Name = "Panel743"
        Panel743.Size = New System.Drawing.Size(15, 15)
        Panel743.TabIndex = 626
        '
        'Panel744
        '
        Panel744.BackColor = System.Drawing.Color.White
        Panel744.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel744.Cursor = System.Windows.Forms.Cursors.Hand
        Panel744.Location = New System.Drawing.Point(84, 336)
        Panel744.Name = "Panel744"
        Panel744.Size = New System.Drawing.Size(15, 15)
        Panel744.TabIndex = 625
        '
        'Panel745
        '
        Panel745.BackColor = System.Drawing.Color.White
        Panel745.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel745.Cursor = System.Windows.Forms.Cursors.Hand
        Panel745.Location = New System.Drawing.Point(70, 336)
        Panel745.Name = "Panel745"
        Panel745.Size = New System.Drawing.Size(15, 15)
        Panel745.TabIndex = 632
        '
        'Panel746
        '
        Panel746.BackColor = System.Drawing.Color.White
        Panel746.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel746.Cursor = System.Windows.Forms.Cursors.Hand
        Panel746.Location = New System.Drawing.Point(56, 336)
        Panel746.Name = "Panel746"
        Panel746.Size = New System.Drawing.Size(15, 15)
        Panel746.TabIndex = 624
        '
        'Panel747
        '
        Panel747.BackColor = System.Drawing.Color.White
        Panel747.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel747.Cursor = System.Windows.Forms.Cursors.Hand
        Panel747.Location = New System.Drawing.Point(42, 336)
        Panel747.Name = "Panel747"
        Panel747.Size = New System.Drawing.Size(15, 15)
        Panel747.TabIndex = 623
        '
        'Panel748
        '
        Panel748.BackColor = System.Drawing.Color.White
        Panel748.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel748.Cursor = System.Windows.Forms.Cursors.Hand
        Panel748.Location = New System.Drawing.Point(28, 336)
        Panel748.Name = "Panel748"
        Panel748.Size = New System.Drawing.Size(15, 15)
        Panel748.TabIndex = 622
        '
        'Panel749
        '
        Panel749.BackColor = System.Drawing.Color.White
        Panel749.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel749.Cursor = System.Windows.Forms.Cursors.Hand
        Panel749.Location = New System.Drawing.Point(14, 336)
        Panel749.Name = "Panel749"
        Panel749.Size = New System.Drawing.Size(15, 15)
        Panel749.TabIndex = 621
        '
        'Panel750
        '
        Panel750.BackColor = System.Drawing.Color.White
        Panel750.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel750.Cursor = System.Windows.Forms.Cursors.Hand
        Panel750.Location = New System.Drawing.Point(0, 336)
        Panel750.Name = "Panel750"
        Panel750.Size = New System.Drawing.Size(15, 15)
        Panel750.TabIndex = 620
        '
        'Panel691
        '
        Panel691.BackColor = System.Drawing.Color.White
        Panel691.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel691.Cursor = System.Windows.Forms.Cursors.Hand
        Panel691.Location = New System.Drawing.Point(406, 322)
        Panel691.Name = "Panel691"
        Panel691.Size = New System.Drawing.Size(15, 15)
        Panel691.TabIndex = 619
        '
        'Panel692
        '
        Panel692.BackColor = System.Drawing.Color.White
        Panel692.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel692.Cursor = System.Windows.Forms.Cursors.Hand
        Panel692.Location = New System.Drawing.Point(392, 322)
        Panel692.Name = "Panel692"
        Panel692.Size = New System.Drawing.Size(15, 15)
        Panel692.TabIndex = 618
        '
        'Panel693
        '
        Panel693.BackColor = System.Drawing.Color.White
        Panel693.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel693.Cursor = System.Windows.Forms.Cursors.Hand
        Panel693.Location = New System.Drawing.Point(378, 322)
        Panel693.Name = "Panel693"
        Panel693.Size = New System.Drawing.Size(15, 15)
        Panel693.TabIndex = 617
        '
        'Panel694
        '
        Panel694.BackColor = System.Drawing.Color.White
        Panel694.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel694.Cursor = System.Windows.Forms.Cursors.Hand
        Panel694.Location = New System.Drawing.Point(364, 322)
        Panel694.Name = "Panel694"
        Panel694.Size = New System.Drawing.Size(15, 15)
        Panel694.TabIndex = 616
        '
        'Panel695
        '
        Panel695.BackColor = System.Drawing.Color.White
        Panel695.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel695.Cursor = System.Windows.Forms.Cursors.Hand
        Panel695.Location = New System.Drawing.Point(350, 322)
        Panel695.Name = "Panel695"
        Panel695.Size = New System.Drawing.Size(15, 15)
        Panel695.TabIndex = 615
        '
        'Panel696
        '
        Panel696.BackColor = System.Drawing.Color.White
        Panel696.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel696.Cursor = System.Windows.Forms.Cursors.Hand
        Panel696.Location = New System.Drawing.Point(336, 322)
        Panel696.Name = "Panel696"
        Panel696.Size = New System.Drawing.Size(15, 15)
        Panel696.TabIndex = 614
        '
        'Panel697
        '
        Panel697.BackColor = System.Drawing.Color.White
        Panel697.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel697.Cursor = System.Windows.Forms.Cursors.Hand
        Panel697.Location = New System.Drawing.Point(322, 322)
        Panel697.Name = "Panel697"
        Panel697.Size = New System.Drawing.Size(15, 15)
        Panel697.TabIndex = 613
        '
        'Panel698
        '
        Panel698.BackColor = System.Drawing.Color.White
        Panel698.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel698.Cursor = System.Windows.Forms.Cursors.Hand
        Panel698.Location = New System.Drawing.Point(308, 322)
        Panel698.Name = "Panel698"
        Panel698.Size = New System.Drawing.Size(15, 15)
        Panel698.TabIndex = 612
        '
        'Panel699
        '
        Panel699.BackColor = System.Drawing.Color.White
        Panel699.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel699.Cursor = System.Windows.Forms.Cursors.Hand
        Panel699.Location = New System.Drawing.Point(294, 322)
        Panel699.Name = "Panel699"
        Panel699.Size = New System.Drawing.Size(15, 15)
        Panel699.TabIndex = 611
        '
        'Panel700
        '
        Panel700.BackColor = System.Drawing.Color.White
        Panel700.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel700.Cursor = System.Windows.Forms.Cursors.Hand
        Panel700.Location = New System.Drawing.Point(280, 322)
        Panel700.Name = "Panel700"
        Panel700.Size = New System.Drawing.Size(15, 15)
        Panel700.TabIndex = 610
        '
        'Panel701
        '
        Panel701.BackColor = System.Drawing.Color.White
        Panel701.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel701.Cursor = System.Windows.Forms.Cursors.Hand
        Panel701.Location = New System.Drawing.Point(266, 322)
        Panel701.Name = "Panel701"
        Panel701.Size = New System.Drawing.Size(15, 15)
        Panel701.TabIndex = 609
        '
        'Panel702
        '
        Panel702.BackColor = System.Drawing.Color.White
        Panel702.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel702.Cursor = System.Windows.Forms.Cursors.Hand
        Panel702.Location = New System.Drawing.Point(252, 322)
        Panel702.Name = "Panel702"
        Panel702.Size = New System.Drawing.Size(15, 15)
        Panel702.TabIndex = 608
        '
        'Panel703
        '
        Panel703.BackColor = System.Drawing.Color.White
        Panel703.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel703.Cursor = System.Windows.Forms.Cursors.Hand
        Panel703.Location = New System.Drawing.Point(238, 322)
        Panel703.Name = "Panel703"
        Panel703.Size = New System.Drawing.Size(15, 15)
        Panel703.TabIndex = 607
        '
        'Panel704
        '
        Panel704.BackColor = System.Drawing.Color.White
        Panel704.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel704.Cursor = System.Windows.Forms.Cursors.Hand
        Panel704.Location = New System.Drawing.Point(224, 322)
        Panel704.Name = "Panel704"
        Panel704.Size = New System.Drawing.Size(15, 15)
        Panel704.TabIndex = 604
        '
        'Panel705
        '
        Panel705.BackColor = System.Drawing.Color.White
        Panel705.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel705.Cursor = System.Windows.Forms.Cursors.Hand
        Panel705.Location = New System.Drawing.Point(210, 322)
        Panel705.Name = "Panel705"
        Panel705.Size = New System.Drawing.Size(15, 15)
        Panel705.TabIndex = 603
        '
        'Panel706
        '
        Panel706.BackColor = System.Drawing.Color.White
        Panel706.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel706.Cursor = System.Windows.Forms.Cursors.Hand
        Panel706.Location = New System.Drawing.Point(196, 322)
        Panel706.Name = "Panel706"
        Panel706.Size = New System.Drawing.Size(15, 15)
        Panel706.TabIndex = 601
        '
        'Panel707
        '
        Panel707.BackColor = System.Drawing.Color.White
        Panel707.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel707.Cursor = System.Windows.Forms.Cursors.Hand
        Panel707.Location = New System.Drawing.Point(182, 322)
        Panel707.Name = "Panel707"
        Panel707.Size = New System.Drawing.Size(15, 15)
        Panel707.TabIndex = 606
        '
        'Panel708
        '
        Panel708.BackColor = System.Drawing.Color.White
        Panel708.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel708.Cursor = System.Windows.Forms.Cursors.Hand
        Panel708.Location = New System.Drawing.Point(168, 322)
        Panel708.Name = "Panel708"
        Panel708.Size = New System.Drawing.Size(15, 15)
        Panel708.TabIndex = 600
        '
        'Panel709
        '
        Panel709.BackColor = System.Drawing.Color.White
        Panel709.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel709.Cursor = System.Windows.Forms.Cursors.Hand
        Panel709.Location = New System.Drawing.Point(154, 322)
        Panel709.Name = "Panel709"
        Panel709.Size = New System.Drawing.Size(15, 15)
        Panel709.TabIndex = 599
        '
        'Panel710
        '
        Panel710.BackColor = System.Drawing.Color.White
        Panel710.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel710.Cursor = System.Windows.Forms.Cursors.Hand
        Panel710.Location = New System.Drawing.Point(140, 322)
        Panel710.Name = "Panel710"
        Panel710.Size = New System.Drawing.Size(15, 15)
        Panel710.TabIndex = 598
        '
        'Panel711
        '
        Panel711.BackColor = System.Drawing.Color.White
        Panel711.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel711.Cursor = System.Windows.Forms.Cursors.Hand
        Panel711.Location = New System.Drawing.Point(126, 322)
        Panel711.Name = "Panel711"
        Panel711.Size = New System.Drawing.Size(15, 15)
        Panel711.TabIndex = 605
        '
        'Panel712
        '
        Panel712.BackColor = System.Drawing.Color.White
        Panel712.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel712.Cursor = System.Windows.Forms.Cursors.Hand
        Panel712.Location = New System.Drawing.Point(112, 322)
        Panel712.Name = "Panel712"
        Panel712.Size = New System.Drawing.Size(15, 15)
        Panel712.TabIndex = 597
        '
        'Panel713
        '
        Panel713.BackColor = System.Drawing.Color.White
        Panel713.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel713.Cursor = System.Windows.Forms.Cursors.Hand
        Panel713.Location = New System.Drawing.Point(98, 322)
        Panel713.Name = "Panel713"
        Panel713.Size = New System.Drawing.Size(15, 15)
        Panel713.TabIndex = 596
        '
        'Panel714
        '
        Panel714.BackColor = System.Drawing.Color.White
        Panel714.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel714.Cursor = System.Windows.Forms.Cursors.Hand
        Panel714.Location = New System.Drawing.Point(84, 322)
        Panel714.Name = "Panel714"
    End Sub

End Class
