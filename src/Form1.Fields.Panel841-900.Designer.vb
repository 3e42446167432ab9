Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel876 As System.Windows.Forms.Panel
    Friend WithEvents Panel877 As System.Windows.Forms.Panel
    Friend WithEvents Panel878 As System.Windows.Forms.Panel
    Friend WithEvents Panel879 As System.Windows.Forms.Panel
    Friend WithEvents Panel880 As System.Windows.Forms.Panel
    Friend WithEvents Panel881 As System.Windows.Forms.Panel
    Friend WithEvents Panel882 As System.Windows.Forms.Panel
    Friend WithEvents Panel883 As System.Windows.Forms.Panel
    Friend WithEvents Panel884 As System.Windows.Forms.Panel
    Friend WithEvents Panel885 As System.Windows.Forms.Panel
    Friend WithEvents Panel886 As System.Windows.Forms.Panel
    Friend WithEvents Panel887 As System.Windows.Forms.Panel
    Friend WithEvents Panel888 As System.Windows.Forms.Panel
    Friend WithEvents Panel889 As System.Windows.Forms.Panel
    Friend WithEvents Panel890 As System.Windows.Forms.Panel
    Friend WithEvents Panel891 As System.Windows.Forms.Panel
    Friend WithEvents Panel892 As System.Windows.Forms.Panel
    Friend WithEvents Panel893 As System.Windows.Forms.Panel
    Friend WithEvents Panel894 As System.Windows.Forms.Panel
    Friend WithEvents Panel895 As System.Windows.Forms.Panel
    Friend WithEvents Panel896 As System.Windows.Forms.Panel
    Friend WithEvents Panel897 As System.Windows.Forms.Panel
    Friend WithEvents Panel898 As System.Windows.Forms.Panel
    Friend WithEvents Panel899 As System.Windows.Forms.Panel
    Friend WithEvents Panel900 As System.Windows.Forms.Panel
    Friend WithEvents Panel841 As System.Windows.Forms.Panel
    Friend WithEvents Panel842 As System.Windows.Forms.Panel
    Friend WithEvents Panel843 As System.Windows.Forms.Panel
    Friend WithEvents Panel844 As System.Windows.Forms.Panel
    Friend WithEvents Panel845 As System.Windows.Forms.Panel
    Friend WithEvents Panel846 As System.Windows.Forms.Panel
    Friend WithEvents Panel847 As System.Windows.Forms.Panel
    Friend WithEvents Panel848 As System.Windows.Forms.Panel
    Friend WithEvents Panel849 As System.Windows.Forms.Panel
    Friend WithEvents Panel850 As System.Windows.Forms.Panel
    Friend WithEvents Panel851 As System.Windows.Forms.Panel
    Friend WithEvents Panel852 As System.Windows.Forms.Panel
    Friend WithEvents Panel853 As System.Windows.Forms.Panel
    Friend WithEvents Panel854 As System.Windows.Forms.Panel
    Friend WithEvents Panel855 As System.Windows.Forms.Panel
    Friend WithEvents Panel856 As System.Windows.Forms.Panel
    Friend WithEvents Panel857 As System.Windows.Forms.Panel
    Friend WithEvents Panel858 As System.Windows.Forms.Panel
    Friend WithEvents Panel859 As System.Windows.Forms.Panel
    Friend WithEvents Panel860 As System.Windows.Forms.Panel
    Friend WithEvents Panel861 As System.Windows.Forms.Panel
    Friend WithEvents Panel862 As System.Windows.Forms.Panel
    Friend WithEvents Panel863 As System.Windows.Forms.Panel

End Class
