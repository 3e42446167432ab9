Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel1703 As System.Windows.Forms.Panel
    Friend WithEvents Panel1704 As System.Windows.Forms.Panel
    Friend WithEvents Panel1705 As System.Windows.Forms.Panel
    Friend WithEvents Panel1706 As System.Windows.Forms.Panel
    Friend WithEvents Panel1707 As System.Windows.Forms.Panel
    Friend WithEvents Panel1708 As System.Windows.Forms.Panel
    Friend WithEvents Panel1709 As System.Windows.Forms.Panel
    Friend WithEvents Panel1710 As System.Windows.Forms.Panel
    Friend WithEvents Panel1711 As System.Windows.Forms.Panel
    Friend WithEvents Panel1712 As System.Windows.Forms.Panel
    Friend WithEvents Panel1713 As System.Windows.Forms.Panel
    Friend WithEvents Panel1714 As System.Windows.Forms.Panel
    Friend WithEvents Panel1715 As System.Windows.Forms.Panel
    Friend WithEvents Panel1716 As System.Windows.Forms.Panel
    Friend WithEvents Panel1717 As System.Windows.Forms.Panel
    Friend WithEvents Panel1718 As System.Windows.Forms.Panel
    Friend WithEvents Panel1719 As System.Windows.Forms.Panel
    Friend WithEvents Panel1720 As System.Windows.Forms.Panel
    Friend WithEvents Panel1721 As System.Windows.Forms.Panel
    Friend WithEvents Panel1722 As System.Windows.Forms.Panel
    Friend WithEvents Panel1723 As System.Windows.Forms.Panel
    Friend WithEvents Panel1724 As System.Windows.Forms.Panel
    Friend WithEvents Panel1725 As System.Windows.Forms.Panel
    Friend WithEvents Panel1726 As System.Windows.Forms.Panel
    Friend WithEvents Panel1727 As System.Windows.Forms.Panel
    Friend WithEvents Panel1728 As System.Windows.Forms.Panel
    Friend WithEvents Panel1729 As System.Windows.Forms.Panel
    Friend WithEvents Panel1730 As System.Windows.Forms.Panel
    Friend WithEvents Panel1731 As System.Windows.Forms.Panel
    Friend WithEvents Panel1732 As System.Windows.Forms.Panel
    Friend WithEvents Panel1733 As System.Windows.Forms.Panel
    Friend WithEvents Panel1734 As System.Windows.Forms.Panel
    Friend WithEvents Panel1735 As System.Windows.Forms.Panel
    Friend WithEvents Panel1736 As System.Windows.Forms.Panel
    Friend WithEvents Panel1737 As System.Windows.Forms.Panel
    Friend WithEvents Panel1738 As System.Windows.Forms.Panel
    Friend WithEvents Panel1739 As System.Windows.Forms.Panel
    Friend WithEvents Panel1740 As System.Windows.Forms.Panel
    Friend WithEvents Panel1741 As System.Windows.Forms.Panel
    Friend WithEvents Panel1742 As System.Windows.Forms.Panel
    Friend WithEvents Panel1743 As System.Windows.Forms.Panel
    Friend WithEvents Panel1744 As System.Windows.Forms.Panel
    Friend WithEvents Panel1745 As System.Windows.Forms.Panel
    Friend WithEvents Panel1746 As System.Windows.Forms.Panel
    Friend WithEvents Panel1747 As System.Windows.Forms.Panel
    Friend WithEvents Panel1748 As System.Windows.Forms.Panel

End Class
