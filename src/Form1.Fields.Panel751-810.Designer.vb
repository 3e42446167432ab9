Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Declarations 1"

#End Region

#Region "Declarations 2"

    ''' <summary>
    ''' WithEvents lets a handler list these panels in a Handles clause. The handler is attached
    ''' when a panel is assigned to the field and detached when the field is reassigned or set to
    ''' Nothing. Replacing a panel instance therefore moves its pointer and click wiring to the new
    ''' control.
    ''' </summary>
    Friend WithEvents Panel792 As System.Windows.Forms.Panel
    Friend WithEvents Panel793 As System.Windows.Forms.Panel
    Friend WithEvents Panel794 As System.Windows.Forms.Panel
    Friend WithEvents Panel795 As System.Windows.Forms.Panel
    Friend WithEvents Panel796 As System.Windows.Forms.Panel
    Friend WithEvents Panel797 As System.Windows.Forms.Panel
    Friend WithEvents Panel798 As System.Windows.Forms.Panel
    Friend WithEvents Panel799 As System.Windows.Forms.Panel
    Friend WithEvents Panel800 As System.Windows.Forms.Panel
    Friend WithEvents Panel801 As System.Windows.Forms.Panel
    Friend WithEvents Panel802 As System.Windows.Forms.Panel
    Friend WithEvents Panel803 As System.Windows.Forms.Panel
    Friend WithEvents Panel804 As System.Windows.Forms.Panel
    Friend WithEvents Panel805 As System.Windows.Forms.Panel
    Friend WithEvents Panel806 As System.Windows.Forms.Panel
    Friend WithEvents Panel807 As System.Windows.Forms.Panel
    Friend WithEvents Panel808 As System.Windows.Forms.Panel
    Friend WithEvents Panel809 As System.Windows.Forms.Panel
    Friend WithEvents Panel810 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The numbers jump back from 810 to 751. These fields have no initializers, so their
    ''' declaration order does not affect behavior.
    ''' </summary>
    Friend WithEvents Panel751 As System.Windows.Forms.Panel
    Friend WithEvents Panel752 As System.Windows.Forms.Panel
    Friend WithEvents Panel753 As System.Windows.Forms.Panel
    Friend WithEvents Panel754 As System.Windows.Forms.Panel
    Friend WithEvents Panel755 As System.Windows.Forms.Panel
    Friend WithEvents Panel756 As System.Windows.Forms.Panel
    Friend WithEvents Panel757 As System.Windows.Forms.Panel
    Friend WithEvents Panel758 As System.Windows.Forms.Panel
    Friend WithEvents Panel759 As System.Windows.Forms.Panel
    Friend WithEvents Panel760 As System.Windows.Forms.Panel
    Friend WithEvents Panel761 As System.Windows.Forms.Panel
    Friend WithEvents Panel762 As System.Windows.Forms.Panel
    Friend WithEvents Panel763 As System.Windows.Forms.Panel
    Friend WithEvents Panel764 As System.Windows.Forms.Panel
    Friend WithEvents Panel765 As System.Windows.Forms.Panel
    Friend WithEvents Panel766 As System.Windows.Forms.Panel
    Friend WithEvents Panel767 As System.Windows.Forms.Panel
    Friend WithEvents Panel768 As System.Windows.Forms.Panel
    Friend WithEvents Panel769 As System.Windows.Forms.Panel
    Friend WithEvents Panel770 As System.Windows.Forms.Panel
    Friend WithEvents Panel771 As System.Windows.Forms.Panel
    Friend WithEvents Panel772 As System.Windows.Forms.Panel
    Friend WithEvents Panel773 As System.Windows.Forms.Panel
    Friend WithEvents Panel774 As System.Windows.Forms.Panel
    Friend WithEvents Panel775 As System.Windows.Forms.Panel
    Friend WithEvents Panel776 As System.Windows.Forms.Panel
    Friend WithEvents Panel777 As System.Windows.Forms.Panel
    Friend WithEvents Panel778 As System.Windows.Forms.Panel
    Friend WithEvents Panel779 As System.Windows.Forms.Panel


#End Region

#Region "Declarations 3"

#End Region

#Region "Form and Toolbox Events"

#End Region

#Region "Picture Box Events"

#End Region

#Region "Panel Events"

#End Region

#Region "Undo, Redo, Macro Recorder Functions"

#End Region

#Region "Selection Functions, Subs, and Events"

#End Region

#Region "Asorted Subs and Functions"

#End Region

#Region "Collage Subs and Functions"

#End Region

#Region "Image Effect Subs"

#End Region

#Region "Paint Functions"

#End Region

End Class
