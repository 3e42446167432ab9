Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel1795 As System.Windows.Forms.Panel
    Friend WithEvents Panel1796 As System.Windows.Forms.Panel
    Friend WithEvents Panel1797 As System.Windows.Forms.Panel
    Friend WithEvents Panel1798 As System.Windows.Forms.Panel
    Friend WithEvents Panel1799 As System.Windows.Forms.Panel
    Friend WithEvents Panel1800 As System.Windows.Forms.Panel
    Friend WithEvents Panel1801 As System.Windows.Forms.Panel
    Friend WithEvents Panel1802 As System.Windows.Forms.Panel
    Friend WithEvents Panel1803 As System.Windows.Forms.Panel
    Friend WithEvents Panel1804 As System.Windows.Forms.Panel
    Friend WithEvents Panel1805 As System.Windows.Forms.Panel
    Friend WithEvents Panel1806 As System.Windows.Forms.Panel
    Friend WithEvents Panel1807 As System.Windows.Forms.Panel
    Friend WithEvents Panel1808 As System.Windows.Forms.Panel
    Friend WithEvents Panel1809 As System.Windows.Forms.Panel
    Friend WithEvents Panel1810 As System.Windows.Forms.Panel
    Friend WithEvents Panel1811 As System.Windows.Forms.Panel
    Friend WithEvents Panel1812 As System.Windows.Forms.Panel
    Friend WithEvents Panel1813 As System.Windows.Forms.Panel
    Friend WithEvents Panel1814 As System.Windows.Forms.Panel
    Friend WithEvents Panel1815 As System.Windows.Forms.Panel
    Friend WithEvents Panel1816 As System.Windows.Forms.Panel
    Friend WithEvents Panel1817 As System.Windows.Forms.Panel
    Friend WithEvents Panel1818 As System.Windows.Forms.Panel
    Friend WithEvents Panel1819 As System.Windows.Forms.Panel
    Friend WithEvents Panel1820 As System.Windows.Forms.Panel
    Friend WithEvents Panel1821 As System.Windows.Forms.Panel
    Friend WithEvents Panel1822 As System.Windows.Forms.Panel
    Friend WithEvents Panel1823 As System.Windows.Forms.Panel
    Friend WithEvents Panel1824 As System.Windows.Forms.Panel
    Friend WithEvents Panel1825 As System.Windows.Forms.Panel
    Friend WithEvents Panel1826 As System.Windows.Forms.Panel
    Friend WithEvents Panel1827 As System.Windows.Forms.Panel
    Friend WithEvents Panel1828 As System.Windows.Forms.Panel
    Friend WithEvents Panel1829 As System.Windows.Forms.Panel
    Friend WithEvents Panel1830 As System.Windows.Forms.Panel
    Friend WithEvents Panel1831 As System.Windows.Forms.Panel
    Friend WithEvents Panel1832 As System.Windows.Forms.Panel
    Friend WithEvents Panel1833 As System.Windows.Forms.Panel
    Friend WithEvents Panel1834 As System.Windows.Forms.Panel
    Friend WithEvents Panel1835 As System.Windows.Forms.Panel
    Friend WithEvents Panel1836 As System.Windows.Forms.Panel
    Friend WithEvents Panel1837 As System.Windows.Forms.Panel
    Friend WithEvents Panel1838 As System.Windows.Forms.Panel
    Friend WithEvents Panel1839 As System.Windows.Forms.Panel
    Friend WithEvents Panel1840 As System.Windows.Forms.Panel

End Class
