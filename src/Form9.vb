''' <summary>
''' Shows a wait message while Form1 saves or opens a project, as chosen by Form1.ProjectCommand.
''' Load sets and centres the label, then starts Timer1, whose tick calls the matching Form1
''' routine.
''' </summary>
Public Class Form9

    Private Sub Form9_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If Form1.ProjectCommand = "save" Then
            Label1.Text = "Saving file, please wait..."
            ' Integer division centres the label, e.g. a 300-wide client and a 120-wide label give
            ' Left 90.
            Label1.Left = Me.ClientSize.Width \ 2 - Label1.Width \ 2
        Else
            Label1.Text = "Opening file, please wait..."
            Label1.Left = Me.ClientSize.Width \ 2 - Label1.Width \ 2
        End If
        ' The work runs from the timer tick, not from Load, so the form can show its message
        ' first.
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If Form1.ProjectCommand = "save" Then
            Form1.SaveProject()
        Else
            Form1.OpenProject()
        End If
        Me.Refresh()
    End Sub
End Class
