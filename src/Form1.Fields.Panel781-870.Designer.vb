Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel864 As System.Windows.Forms.Panel
    Friend WithEvents Panel865 As System.Windows.Forms.Panel
    Friend WithEvents Panel866 As System.Windows.Forms.Panel
    Friend WithEvents Panel867 As System.Windows.Forms.Panel
    Friend WithEvents Panel868 As System.Windows.Forms.Panel
    Friend WithEvents Panel869 As System.Windows.Forms.Panel
    Friend WithEvents Panel870 As System.Windows.Forms.Panel
    Friend WithEvents Panel811 As System.Windows.Forms.Panel
    Friend WithEvents Panel812 As System.Windows.Forms.Panel
    Friend WithEvents Panel813 As System.Windows.Forms.Panel
    Friend WithEvents Panel814 As System.Windows.Forms.Panel
    Friend WithEvents Panel815 As System.Windows.Forms.Panel
    Friend WithEvents Panel816 As System.Windows.Forms.Panel
    Friend WithEvents Panel817 As System.Windows.Forms.Panel
    Friend WithEvents Panel818 As System.Windows.Forms.Panel
    Friend WithEvents Panel819 As System.Windows.Forms.Panel
    Friend WithEvents Panel820 As System.Windows.Forms.Panel
    Friend WithEvents Panel821 As System.Windows.Forms.Panel
    Friend WithEvents Panel822 As System.Windows.Forms.Panel
    Friend WithEvents Panel823 As System.Windows.Forms.Panel
    Friend WithEvents Panel824 As System.Windows.Forms.Panel
    Friend WithEvents Panel825 As System.Windows.Forms.Panel
    Friend WithEvents Panel826 As System.Windows.Forms.Panel
    Friend WithEvents Panel827 As System.Windows.Forms.Panel
    Friend WithEvents Panel828 As System.Windows.Forms.Panel
    Friend WithEvents Panel829 As System.Windows.Forms.Panel
    Friend WithEvents Panel830 As System.Windows.Forms.Panel
    Friend WithEvents Panel831 As System.Windows.Forms.Panel
    Friend WithEvents Panel832 As System.Windows.Forms.Panel
    Friend WithEvents Panel833 As System.Windows.Forms.Panel
    Friend WithEvents Panel834 As System.Windows.Forms.Panel
    Friend WithEvents Panel835 As System.Windows.Forms.Panel
    Friend WithEvents Panel836 As System.Windows.Forms.Panel
    Friend WithEvents Panel837 As System.Windows.Forms.Panel
    Friend WithEvents Panel838 As System.Windows.Forms.Panel
    Friend WithEvents Panel839 As System.Windows.Forms.Panel
    Friend WithEvents Panel840 As System.Windows.Forms.Panel
    Friend WithEvents Panel781 As System.Windows.Forms.Panel
    Friend WithEvents Panel782 As System.Windows.Forms.Panel
    Friend WithEvents Panel783 As System.Windows.Forms.Panel
    Friend WithEvents Panel784 As System.Windows.Forms.Panel
    Friend WithEvents Panel785 As System.Windows.Forms.Panel
    Friend WithEvents Panel786 As System.Windows.Forms.Panel
    Friend WithEvents Panel787 As System.Windows.Forms.Panel
    Friend WithEvents Panel788 As System.Windows.Forms.Panel
    Friend WithEvents Panel789 As System.Windows.Forms.Panel
    Friend WithEvents Panel790 As System.Windows.Forms.Panel
    Friend WithEvents Panel791 As System.Windows.Forms.Panel

End Class
