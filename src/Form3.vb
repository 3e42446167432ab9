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
        SaveCapture(Me, PictureBox1, SaveFileDialog1, Timer1)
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
