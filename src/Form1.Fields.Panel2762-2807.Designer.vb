Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel2762 As Panel
    Friend WithEvents Panel2763 As Panel
    Friend WithEvents Panel2764 As Panel
    Friend WithEvents Panel2765 As Panel
    Friend WithEvents Panel2766 As Panel
    Friend WithEvents Panel2767 As Panel
    Friend WithEvents Panel2768 As Panel
    Friend WithEvents Panel2769 As Panel
    Friend WithEvents Panel2770 As Panel
    Friend WithEvents Panel2771 As Panel
    Friend WithEvents Panel2772 As Panel
    Friend WithEvents Panel2773 As Panel
    Friend WithEvents Panel2774 As Panel
    Friend WithEvents Panel2775 As Panel
    Friend WithEvents Panel2776 As Panel
    Friend WithEvents Panel2777 As Panel
    Friend WithEvents Panel2778 As Panel
    Friend WithEvents Panel2779 As Panel
    Friend WithEvents Panel2780 As Panel
    Friend WithEvents Panel2781 As Panel
    Friend WithEvents Panel2782 As Panel
    Friend WithEvents Panel2783 As Panel
    Friend WithEvents Panel2784 As Panel
    Friend WithEvents Panel2785 As Panel
    Friend WithEvents Panel2786 As Panel
    Friend WithEvents Panel2787 As Panel
    Friend WithEvents Panel2788 As Panel
    Friend WithEvents Panel2789 As Panel
    Friend WithEvents Panel2790 As Panel
    Friend WithEvents Panel2791 As Panel
    Friend WithEvents Panel2792 As Panel
    Friend WithEvents Panel2793 As Panel
    Friend WithEvents Panel2794 As Panel
    Friend WithEvents Panel2795 As Panel
    Friend WithEvents Panel2796 As Panel
    Friend WithEvents Panel2797 As Panel
    Friend WithEvents Panel2798 As Panel
    Friend WithEvents Panel2799 As Panel
    Friend WithEvents Panel2800 As Panel
    Friend WithEvents Panel2801 As Panel
    Friend WithEvents Panel2802 As Panel
    Friend WithEvents Panel2803 As Panel
    Friend WithEvents Panel2804 As Panel
    Friend WithEvents Panel2805 As Panel
    Friend WithEvents Panel2806 As Panel
    Friend WithEvents Panel2807 As Panel

End Class
