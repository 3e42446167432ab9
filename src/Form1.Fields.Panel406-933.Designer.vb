Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel406 As System.Windows.Forms.Panel
    Friend WithEvents Panel407 As System.Windows.Forms.Panel
    Friend WithEvents Panel408 As System.Windows.Forms.Panel
    Friend WithEvents Panel409 As System.Windows.Forms.Panel
    Friend WithEvents Panel410 As System.Windows.Forms.Panel
    Friend WithEvents Panel411 As System.Windows.Forms.Panel
    Friend WithEvents Panel412 As System.Windows.Forms.Panel
    Friend WithEvents Panel413 As System.Windows.Forms.Panel
    Friend WithEvents Panel414 As System.Windows.Forms.Panel
    Friend WithEvents Panel415 As System.Windows.Forms.Panel
    Friend WithEvents Panel416 As System.Windows.Forms.Panel
    Friend WithEvents Panel417 As System.Windows.Forms.Panel
    Friend WithEvents Panel418 As System.Windows.Forms.Panel
    Friend WithEvents Panel419 As System.Windows.Forms.Panel
    Friend WithEvents Panel420 As System.Windows.Forms.Panel
    Friend WithEvents Panel901 As System.Windows.Forms.Panel
    Friend WithEvents Panel902 As System.Windows.Forms.Panel
    Friend WithEvents Panel903 As System.Windows.Forms.Panel
    Friend WithEvents Panel904 As System.Windows.Forms.Panel
    Friend WithEvents Panel905 As System.Windows.Forms.Panel
    Friend WithEvents Panel906 As System.Windows.Forms.Panel
    Friend WithEvents Panel907 As System.Windows.Forms.Panel
    Friend WithEvents Panel908 As System.Windows.Forms.Panel
    Friend WithEvents Panel909 As System.Windows.Forms.Panel
    Friend WithEvents Panel910 As System.Windows.Forms.Panel
    Friend WithEvents Panel911 As System.Windows.Forms.Panel
    Friend WithEvents Panel912 As System.Windows.Forms.Panel
    Friend WithEvents Panel913 As System.Windows.Forms.Panel
    Friend WithEvents Panel914 As System.Windows.Forms.Panel
    Friend WithEvents Panel915 As System.Windows.Forms.Panel
    Friend WithEvents Panel916 As System.Windows.Forms.Panel
    Friend WithEvents Panel917 As System.Windows.Forms.Panel
    Friend WithEvents Panel918 As System.Windows.Forms.Panel
    Friend WithEvents Panel919 As System.Windows.Forms.Panel
    Friend WithEvents Panel920 As System.Windows.Forms.Panel
    Friend WithEvents Panel921 As System.Windows.Forms.Panel
    Friend WithEvents Panel922 As System.Windows.Forms.Panel
    Friend WithEvents Panel923 As System.Windows.Forms.Panel
    Friend WithEvents Panel924 As System.Windows.Forms.Panel
    Friend WithEvents Panel925 As System.Windows.Forms.Panel
    Friend WithEvents Panel926 As System.Windows.Forms.Panel
    Friend WithEvents Panel927 As System.Windows.Forms.Panel
    Friend WithEvents Panel928 As System.Windows.Forms.Panel
    Friend WithEvents Panel929 As System.Windows.Forms.Panel
    Friend WithEvents Panel930 As System.Windows.Forms.Panel
    Friend WithEvents Panel931 As System.Windows.Forms.Panel
    Friend WithEvents Panel932 As System.Windows.Forms.Panel
    Friend WithEvents Panel933 As System.Windows.Forms.Panel

End Class
