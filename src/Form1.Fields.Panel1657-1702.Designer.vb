Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents binds any Handles clause on these fields to whichever Panel the field holds at
    ''' the time. Assigning a new Panel moves those handlers to it, and setting Nothing detaches
    ''' them. Each field is Nothing until assigned, so its cell raises no handled events before
    ''' then.
    ''' </summary>
    Friend WithEvents Panel1657 As System.Windows.Forms.Panel
    Friend WithEvents Panel1658 As System.Windows.Forms.Panel
    Friend WithEvents Panel1659 As System.Windows.Forms.Panel
    Friend WithEvents Panel1660 As System.Windows.Forms.Panel
    Friend WithEvents Panel1661 As System.Windows.Forms.Panel
    Friend WithEvents Panel1662 As System.Windows.Forms.Panel
    Friend WithEvents Panel1663 As System.Windows.Forms.Panel
    Friend WithEvents Panel1664 As System.Windows.Forms.Panel
    Friend WithEvents Panel1665 As System.Windows.Forms.Panel
    Friend WithEvents Panel1666 As System.Windows.Forms.Panel
    Friend WithEvents Panel1667 As System.Windows.Forms.Panel
    Friend WithEvents Panel1668 As System.Windows.Forms.Panel
    Friend WithEvents Panel1669 As System.Windows.Forms.Panel
    Friend WithEvents Panel1670 As System.Windows.Forms.Panel
    Friend WithEvents Panel1671 As System.Windows.Forms.Panel
    Friend WithEvents Panel1672 As System.Windows.Forms.Panel
    Friend WithEvents Panel1673 As System.Windows.Forms.Panel
    Friend WithEvents Panel1674 As System.Windows.Forms.Panel
    Friend WithEvents Panel1675 As System.Windows.Forms.Panel
    Friend WithEvents Panel1676 As System.Windows.Forms.Panel
    Friend WithEvents Panel1677 As System.Windows.Forms.Panel
    Friend WithEvents Panel1678 As System.Windows.Forms.Panel
    Friend WithEvents Panel1679 As System.Windows.Forms.Panel
    Friend WithEvents Panel1680 As System.Windows.Forms.Panel
    Friend WithEvents Panel1681 As System.Windows.Forms.Panel
    Friend WithEvents Panel1682 As System.Windows.Forms.Panel
    Friend WithEvents Panel1683 As System.Windows.Forms.Panel
    Friend WithEvents Panel1684 As System.Windows.Forms.Panel
    Friend WithEvents Panel1685 As System.Windows.Forms.Panel
    Friend WithEvents Panel1686 As System.Windows.Forms.Panel
    Friend WithEvents Panel1687 As System.Windows.Forms.Panel
    Friend WithEvents Panel1688 As System.Windows.Forms.Panel
    Friend WithEvents Panel1689 As System.Windows.Forms.Panel
    Friend WithEvents Panel1690 As System.Windows.Forms.Panel
    Friend WithEvents Panel1691 As System.Windows.Forms.Panel
    Friend WithEvents Panel1692 As System.Windows.Forms.Panel
    Friend WithEvents Panel1693 As System.Windows.Forms.Panel
    Friend WithEvents Panel1694 As System.Windows.Forms.Panel
    Friend WithEvents Panel1695 As System.Windows.Forms.Panel
    Friend WithEvents Panel1696 As System.Windows.Forms.Panel
    Friend WithEvents Panel1697 As System.Windows.Forms.Panel
    Friend WithEvents Panel1698 As System.Windows.Forms.Panel
    Friend WithEvents Panel1699 As System.Windows.Forms.Panel
    Friend WithEvents Panel1700 As System.Windows.Forms.Panel
    Friend WithEvents Panel1701 As System.Windows.Forms.Panel
    Friend WithEvents Panel1702 As System.Windows.Forms.Panel
End Class
