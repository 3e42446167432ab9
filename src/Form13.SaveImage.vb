' Captures this window from the screen when Timer1 fires, lays the picture over the form in
' PictureBox1, and saves it as a PNG wherever the save dialog points before closing. With
' cloudupload on, FileOk opens Form10 during the dialog, before the file is written and
' picturelocation is set.
Partial Public Class Form13
    Inherits System.Windows.Forms.Form

    Private Sub SaveFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        If My.Settings.cloudupload = True Then
            Form10.Show()

        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Any error jumps to the end, leaving the form open with Timer1 stopped.
        On Error GoTo enddime
        ' Stopped first, since ticks keep coming while the save dialog is modal.
        Timer1.Enabled = False
        Dim s As New ScreenShot.ScreenCapture
        Dim m As Image
        Dim fmt As System.Drawing.Imaging.ImageFormat
        m = s.CaptureWindow(Me.Handle)
        PictureBox1.BackgroundImage = m
        PictureBox1.BringToFront()
        fmt = System.Drawing.Imaging.ImageFormat.Png
        SaveFileDialog1.ShowDialog()
        PictureBox1.BackgroundImage.Save(SaveFileDialog1.FileName, fmt)
        If My.Settings.cloudupload = True Then
            My.Settings.picturelocation = SaveFileDialog1.FileName
        End If
        Me.Close()
        Exit Sub
enddime:
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer1.Enabled = False
    End Sub
End Class
