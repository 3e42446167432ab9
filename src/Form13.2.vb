Partial Public Class Form13
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' FileOk runs only when the user confirms a file name. e.Cancel is never set here, so the
    ''' dialog always closes and the chosen name is always accepted.
    ''' </summary>
    Private Sub SaveFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        ' The setting is read on every confirm, so changing it takes effect on the next save
        ' without restarting.
        If My.Settings.cloudupload = True Then
            ' Show is not modal and returns at once, so FileOk finishes while the upload window is
            ' open. Form10 here is the default instance; while it stays open, a second save shows
            ' the same window rather than a new one.
            Form10.Show()

        End If
    End Sub
End Class
