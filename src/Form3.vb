Partial Public Class Form3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills this window from Form1's small grid: each PanelN here takes the colour of Form1's
    ''' PanelN, N from 1 to 400. Then the window is raised and both timers start.
    ''' </summary>
    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For Each cell As Panel In GridPanel400.Controls
            ' Only the exact text "black" gives the cells lines between them, as in Form7.
            If Form1.savegrid = "black" Then cell.BorderStyle = BorderStyle.FixedSingle
            cell.BackColor = Form1.GridPanel400.Controls(cell.Name).BackColor
        Next
        Me.BringToFront()
        Timer1.Enabled = True
        Timer2.Enabled = True
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Any error jumps to the end, leaving the form open with Timer1 stopped.
        On Error GoTo enddime
        Timer1.Enabled = False
        Dim s As New ScreenShot.ScreenCapture
        Dim m As Image
        Dim fmt As System.Drawing.Imaging.ImageFormat
        ' The capture is taken before the save dialog opens, so the dialog is not in the image.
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

    ''' <summary>
    ''' FileOk is raised inside ShowDialog, so Form10 opens before the image is written.
    ''' </summary>
    Private Sub SaveFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        If My.Settings.cloudupload = True Then
            Form10.Show()
        End If
    End Sub
End Class
