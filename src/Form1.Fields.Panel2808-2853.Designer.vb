Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel2808 As System.Windows.Forms.Panel
    Friend WithEvents Panel2809 As System.Windows.Forms.Panel
    Friend WithEvents Panel2810 As System.Windows.Forms.Panel
    Friend WithEvents Panel2811 As System.Windows.Forms.Panel
    Friend WithEvents Panel2812 As System.Windows.Forms.Panel
    Friend WithEvents Panel2813 As System.Windows.Forms.Panel
    Friend WithEvents Panel2814 As System.Windows.Forms.Panel
    Friend WithEvents Panel2815 As System.Windows.Forms.Panel
    Friend WithEvents Panel2816 As System.Windows.Forms.Panel
    Friend WithEvents Panel2817 As System.Windows.Forms.Panel
    Friend WithEvents Panel2818 As System.Windows.Forms.Panel
    Friend WithEvents Panel2819 As System.Windows.Forms.Panel
    Friend WithEvents Panel2820 As System.Windows.Forms.Panel
    Friend WithEvents Panel2821 As System.Windows.Forms.Panel
    Friend WithEvents Panel2822 As System.Windows.Forms.Panel
    Friend WithEvents Panel2823 As System.Windows.Forms.Panel
    Friend WithEvents Panel2824 As System.Windows.Forms.Panel
    Friend WithEvents Panel2825 As System.Windows.Forms.Panel
    Friend WithEvents Panel2826 As System.Windows.Forms.Panel
    Friend WithEvents Panel2827 As System.Windows.Forms.Panel
    Friend WithEvents Panel2828 As System.Windows.Forms.Panel
    Friend WithEvents Panel2829 As System.Windows.Forms.Panel
    Friend WithEvents Panel2830 As System.Windows.Forms.Panel
    Friend WithEvents Panel2831 As System.Windows.Forms.Panel
    Friend WithEvents Panel2832 As System.Windows.Forms.Panel
    Friend WithEvents Panel2833 As System.Windows.Forms.Panel
    Friend WithEvents Panel2834 As System.Windows.Forms.Panel
    Friend WithEvents Panel2835 As System.Windows.Forms.Panel
    Friend WithEvents Panel2836 As System.Windows.Forms.Panel
    Friend WithEvents Panel2837 As System.Windows.Forms.Panel
    Friend WithEvents Panel2838 As System.Windows.Forms.Panel
    Friend WithEvents Panel2839 As System.Windows.Forms.Panel
    Friend WithEvents Panel2840 As System.Windows.Forms.Panel
    Friend WithEvents Panel2841 As System.Windows.Forms.Panel
    Friend WithEvents Panel2842 As System.Windows.Forms.Panel
    Friend WithEvents Panel2843 As System.Windows.Forms.Panel
    Friend WithEvents Panel2844 As System.Windows.Forms.Panel
    Friend WithEvents Panel2845 As System.Windows.Forms.Panel
    Friend WithEvents Panel2846 As System.Windows.Forms.Panel
    Friend WithEvents Panel2847 As System.Windows.Forms.Panel
    Friend WithEvents Panel2848 As System.Windows.Forms.Panel
    Friend WithEvents Panel2849 As System.Windows.Forms.Panel
    Friend WithEvents Panel2850 As System.Windows.Forms.Panel
    Friend WithEvents Panel2851 As System.Windows.Forms.Panel
    Friend WithEvents Panel2852 As System.Windows.Forms.Panel
    Friend WithEvents Panel2853 As System.Windows.Forms.Panel

End Class
