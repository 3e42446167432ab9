Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Media
Imports System.Web
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Current drawing colour. Every handler that changes it also sets Primary_Colour.BackColor, so
    ''' the preview and the drawing colour stay in step.
    ''' </summary>
    Public colour As Color

    Public eastersave As Boolean

    Friend WithEvents CuC10 As System.Windows.Forms.Button
    Friend WithEvents CuC9 As System.Windows.Forms.Button
    Friend WithEvents CuC8 As System.Windows.Forms.Button
    Friend WithEvents CuC7 As System.Windows.Forms.Button
    Friend WithEvents CuC6 As System.Windows.Forms.Button
    Friend WithEvents CuC5 As System.Windows.Forms.Button
    Friend WithEvents CuC4 As System.Windows.Forms.Button
    Friend WithEvents CuC3 As System.Windows.Forms.Button
    Friend WithEvents CuC2 As System.Windows.Forms.Button
    Friend WithEvents CuC1 As System.Windows.Forms.Button

    Private Sub OvalShape24_Click(sender As Object, e As MouseEventArgs)
        ' Right clicks do nothing here; only other buttons pick the slot's colour.
        If e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            ' White marks an empty slot, so clicking a cleared slot leaves the current colour
            ' unchanged. A slot set to white in the picker therefore behaves as empty. Color
            ' equality also compares whether a colour is named, so only the named White matches
            ' here; an unnamed ARGB white would be picked.
            If My.Settings.CuC6 = Color.White Then
            Else
                ' The drawing colour and the preview are set from the same setting, so both always
                ' match.
                colour = My.Settings.CuC6
                Primary_Colour.BackColor = My.Settings.CuC6
            End If
        End If
    End Sub

    Private Sub OvalShape25_Click(sender As Object, e As MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            If My.Settings.CuC7 = Color.White Then
            Else
                colour = My.Settings.CuC7
                Primary_Colour.BackColor = My.Settings.CuC7
            End If
        End If
    End Sub

    Private Sub OvalShape26_Click(sender As Object, e As MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            If My.Settings.CuC8 = Color.White Then
            Else
                colour = My.Settings.CuC8
                Primary_Colour.BackColor = My.Settings.CuC8
            End If
        End If
    End Sub

    Private Sub OvalShape27_Click(sender As Object, e As MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            If My.Settings.CuC9 = Color.White Then
            Else
                colour = My.Settings.CuC9
                Primary_Colour.BackColor = My.Settings.CuC9
            End If
        End If
    End Sub

    Private Sub OvalShape28_Click(sender As Object, e As MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            If My.Settings.CuC10 = Color.White Then
            Else
                colour = My.Settings.CuC10
                Primary_Colour.BackColor = My.Settings.CuC10
            End If
        End If
    End Sub

    Private Sub OvalShape29_Click(sender As Object, e As MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            ' This handler picks slot CuC1, even though the numbers in the names differ; the same
            ' offset applies to the handlers around it.
            If My.Settings.CuC1 = Color.White Then
            Else
                colour = My.Settings.CuC1
                Primary_Colour.BackColor = My.Settings.CuC1
            End If
        End If
    End Sub

    Private Sub OvalShape30_Click(sender As Object, e As MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            If My.Settings.CuC2 = Color.White Then
            Else
                colour = My.Settings.CuC2
                Primary_Colour.BackColor = My.Settings.CuC2
            End If
        End If
    End Sub

    Private Sub OvalShape1_Click(sender As Object, e As MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            If My.Settings.CuC3 = Color.White Then
            Else
                colour = My.Settings.CuC3
                Primary_Colour.BackColor = My.Settings.CuC3
            End If
        End If
    End Sub

    Private Sub OvalShape2_Click(sender As Object, e As MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            If My.Settings.CuC4 = Color.White Then
            Else
                colour = My.Settings.CuC4
                Primary_Colour.BackColor = My.Settings.CuC4
            End If
        End If
    End Sub

    Private Sub OvalShape31_Click(sender As Object, e As MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            If My.Settings.CuC5 = Color.White Then
            Else
                colour = My.Settings.CuC5
                Primary_Colour.BackColor = My.Settings.CuC5
            End If
        End If

    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        Dim ColorChoice As New ColorDialog()
        ' Cancel returns before anything changes, so the slot keeps its old colour in both the
        ' button and the settings.
        If ColorChoice.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Return
        ' The button and the stored setting are written together so the visible slot matches what
        ' is saved.
        CuC1.BackColor = ColorChoice.Color
        My.Settings.CuC1 = ColorChoice.Color
    End Sub

    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        ' Clearing stores White, the empty marker that the pick handlers skip.
        My.Settings.CuC1 = Color.White
        CuC1.BackColor = Color.White
        ' The drawing colour always resets to black, even if the current colour did not come from
        ' this slot.
        colour = Color.Black
        Primary_Colour.BackColor = Color.Black
    End Sub

    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        Dim ColorChoice As New ColorDialog()
        If ColorChoice.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Return
        CuC2.BackColor = ColorChoice.Color
        My.Settings.CuC2 = ColorChoice.Color
    End Sub

    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        My.Settings.CuC2 = Color.White
        CuC2.BackColor = Color.White
        colour = Color.Black
        Primary_Colour.BackColor = Color.Black
    End Sub

    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        Dim ColorChoice As New ColorDialog()
        If ColorChoice.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Return
        CuC3.BackColor = ColorChoice.Color
        My.Settings.CuC3 = ColorChoice.Color
    End Sub

    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click
        My.Settings.CuC3 = Color.White
        CuC3.BackColor = Color.White
        colour = Color.Black
        Primary_Colour.BackColor = Color.Black
    End Sub

    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ColorChoice As New ColorDialog()
        If ColorChoice.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Return
        CuC4.BackColor = ColorChoice.Color
        My.Settings.CuC4 = ColorChoice.Color
    End Sub

    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click
        My.Settings.CuC4 = Color.White
        CuC4.BackColor = Color.White
        colour = Color.Black
        Primary_Colour.BackColor = Color.Black
    End Sub

    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim ColorChoice As New ColorDialog()
        If ColorChoice.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Return
        CuC5.BackColor = ColorChoice.Color
        My.Settings.CuC5 = ColorChoice.Color
    End Sub

    Private Sub ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        My.Settings.CuC5 = Color.White
        CuC5.BackColor = Color.White
        colour = Color.Black
        Primary_Colour.BackColor = Color.Black
    End Sub

    Private Sub SaveImage()
        ' Both flags are cleared before any save window is shown, so they are already False when a
        ' window opens.
        My.Settings.cloudupload = False
        eastersave = False
        ' Each visible grid opens its own save window. If several are visible, all of them open;
        ' if none is, nothing happens.
        If GridPanel400.Visible Then
            Form3.Show()
            ' Show alone does not raise a window that is already open, so BringToFront brings it
            ' to the front.
            Form3.BringToFront()
        End If

        If GridPanel900.Visible Then
            Form7.Show()
            Form7.BringToFront()
        End If

        If GridPanel1600.Visible Then
            Form13.Show()
            Form13.BringToFront()
        End If
    End Sub

End Class
