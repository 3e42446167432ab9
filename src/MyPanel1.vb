Public Class MyPanel1     ' A modified version of "Panel" control
    Inherits Panel ' It supports Border Color and Width
    Private bWidth As Integer ' Border width
    Private bColor As Color   ' Border Color
    Public Sub New()
        ' The built-in border is off so only the painted border shows.
        Me.BorderStyle = Windows.Forms.BorderStyle.None
    End Sub
    Public Overloads Property BorderWidth As Integer
        ' Border Width property
        Get
            Return Me.bWidth
        End Get
        Set(ByVal value As Integer)
            ' Negative widths are stored as their absolute value, e.g. -3 becomes 3.
            Me.bWidth = Math.Abs(value)
            Me.Refresh()
        End Set
    End Property
    Public Overloads Property BorderColor As Color
        ' Border Color property
        Get
            Return Me.bColor
        End Get
        Set(ByVal value As Color)
            Me.bColor = value
            Me.Refresh()
        End Set
    End Property
    ''' <summary>
    ''' The pen is centred on the client edges, so half a wide border falls outside and is clipped.
    ''' </summary>
    Public Overridable Sub MyPanel_Paint(ByVal sender As Object, _
                                         ByVal e As PaintEventArgs) Handles Me.Paint
        ' Paint Event Handler
        Using p As New Pen(Me.bColor, Me.bWidth)
            e.Graphics.DrawRectangle(p, Me.ClientRectangle)
        End Using
    End Sub
End Class
