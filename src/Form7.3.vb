Imports System.ComponentModel

Partial Public Class Form7
    Inherits System.Windows.Forms.Form

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        SaveCapture(Me, PictureBox1, SaveFileDialog1, Timer1)
    End Sub
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer1.Enabled = False
    End Sub
    ''' <summary>
    ''' FileOk is raised inside ShowDialog, so Form10 opens before the image is written.
    ''' </summary>
    Private Sub SaveFileDialog1_FileOk(sender As Object, e As CancelEventArgs) Handles SaveFileDialog1.FileOk
        If My.Settings.cloudupload = True Then
            Form10.Show()
        End If
    End Sub
End Class
