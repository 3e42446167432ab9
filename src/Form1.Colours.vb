' Manages the colours used for painting. The shared colour field holds the active colour, and
' every handler here that changes it also sets Primary_Colour.BackColor to match; Secondary_Colour
' only holds a colour for swapping. Colours come from the fixed palette buttons, from colour
' dialogs on the two swatches, or from ten custom slot buttons whose colours are stored in
' My.Settings, with white marking an empty slot. Slot context menus set a slot through a
' ColorDialog, clear it back to white, or arm the eyedropper by recording the slot in pickslot and
' changing the cell cursors. Export goes through SaveImage, which opens the form matching the
' visible grid panel.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Media
Imports System.Web
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The active painting colour. Every handler in this file that assigns it also assigns the same
    ''' value to Primary_Colour.BackColor, so the two stay in step; a handler that sets only one of
    ''' them would let the swatch and the painted colour drift apart.
    ''' </summary>
    Public colour As Color

    ''' <summary>
    ''' SaveImage resets this to False at the start of every export, and nothing in this file sets
    ''' it True.
    ''' </summary>
    Public eastersave As Boolean

    ''' <summary>
    ''' Ten custom colour slots. Each button's Name matches a My.Settings entry of the same name,
    ''' and Button24_Click relies on that when it indexes My.Settings by slot.Name.
    ''' </summary>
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

    ''' <summary>
    ''' A left click loads the slot's stored colour into the active colour. White counts as an empty
    ''' slot and is ignored, so a slot given pure white through the dialog also does nothing when
    ''' clicked.
    ''' </summary>
    Private Sub CuC6_MouseClick(sender As Object, e As MouseEventArgs) Handles CuC6.MouseClick
        ' A right click does nothing here and leaves the active colour unchanged, so the slot's
        ' context menu is the only response to it.
        If e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            If My.Settings.CuC6 = Color.White Then
            Else
                colour = My.Settings.CuC6
                Primary_Colour.BackColor = My.Settings.CuC6
            End If
        End If
    End Sub

    Private Sub CuC7_MouseClick(sender As Object, e As MouseEventArgs) Handles CuC7.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            If My.Settings.CuC7 = Color.White Then
            Else
                colour = My.Settings.CuC7
                Primary_Colour.BackColor = My.Settings.CuC7
            End If
        End If
    End Sub

    Private Sub CuC8_MouseClick(sender As Object, e As MouseEventArgs) Handles CuC8.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            If My.Settings.CuC8 = Color.White Then
            Else
                colour = My.Settings.CuC8
                Primary_Colour.BackColor = My.Settings.CuC8
            End If
        End If
    End Sub

    Private Sub CuC9_MouseClick(sender As Object, e As MouseEventArgs) Handles CuC9.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            If My.Settings.CuC9 = Color.White Then
            Else
                colour = My.Settings.CuC9
                Primary_Colour.BackColor = My.Settings.CuC9
            End If
        End If
    End Sub

    Private Sub CuC10_MouseClick(sender As Object, e As MouseEventArgs) Handles CuC10.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            If My.Settings.CuC10 = Color.White Then
            Else
                colour = My.Settings.CuC10
                Primary_Colour.BackColor = My.Settings.CuC10
            End If
        End If
    End Sub

    ''' <summary>
    ''' Slots one to five follow the same rule as slot six. These five are also the slots whose set
    ''' and clear menu items appear below.
    ''' </summary>
    Private Sub CuC1_MouseClick(sender As Object, e As MouseEventArgs) Handles CuC1.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            If My.Settings.CuC1 = Color.White Then
            Else
                colour = My.Settings.CuC1
                Primary_Colour.BackColor = My.Settings.CuC1
            End If
        End If
    End Sub

    Private Sub CuC2_MouseClick(sender As Object, e As MouseEventArgs) Handles CuC2.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            If My.Settings.CuC2 = Color.White Then
            Else
                colour = My.Settings.CuC2
                Primary_Colour.BackColor = My.Settings.CuC2
            End If
        End If
    End Sub

    Private Sub CuC3_MouseClick(sender As Object, e As MouseEventArgs) Handles CuC3.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            If My.Settings.CuC3 = Color.White Then
            Else
                colour = My.Settings.CuC3
                Primary_Colour.BackColor = My.Settings.CuC3
            End If
        End If
    End Sub

    Private Sub CuC4_MouseClick(sender As Object, e As MouseEventArgs) Handles CuC4.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            If My.Settings.CuC4 = Color.White Then
            Else
                colour = My.Settings.CuC4
                Primary_Colour.BackColor = My.Settings.CuC4
            End If
        End If
    End Sub

    Private Sub CuC5_MouseClick(sender As Object, e As MouseEventArgs) Handles CuC5.MouseClick
        If e.Button = Windows.Forms.MouseButtons.Right Then
        Else
            If My.Settings.CuC5 = Color.White Then
            Else
                colour = My.Settings.CuC5
                Primary_Colour.BackColor = My.Settings.CuC5
            End If
        End If

    End Sub

    ''' <summary>
    ''' Sets slot one from a ColorDialog. Cancel returns before anything changes. The new colour
    ''' only goes to the button and its setting; it becomes the active colour only when the slot is
    ''' later clicked.
    ''' </summary>
    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        Dim ColorChoice As New ColorDialog()
        If ColorChoice.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Return
        CuC1.BackColor = ColorChoice.Color
        My.Settings.CuC1 = ColorChoice.Color
    End Sub

    ''' <summary>
    ''' Clears slot one back to white, the empty marker. It also resets the active colour to black,
    ''' even when the active colour came from somewhere other than this slot.
    ''' </summary>
    Private Sub ToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem10.Click
        My.Settings.CuC1 = Color.White
        CuC1.BackColor = Color.White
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

    ''' <summary>
    ''' Slots two to five are set and cleared exactly as slot one is, each writing its own setting
    ''' and button.
    ''' </summary>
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

    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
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

    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click
        Dim ColorChoice As New ColorDialog()
        If ColorChoice.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Return
        CuC5.BackColor = ColorChoice.Color
        My.Settings.CuC5 = ColorChoice.Color
    End Sub

    Private Sub ToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem18.Click
        My.Settings.CuC5 = Color.White
        CuC5.BackColor = Color.White
        colour = Color.Black
        Primary_Colour.BackColor = Color.Black
    End Sub

    ''' <summary>
    ''' The slot that the Colour Picker fills from the next cell clicked; Nothing while painting.
    ''' </summary>
    Private pickslot As Button

    ''' <summary>
    ''' Gives the slots in fixed order, CuC1 through CuC10. It is used both to find which slot owns
    ''' a context menu and to clear every slot.
    ''' </summary>
    Private Function Slots() As Button()
        Return {CuC1, CuC2, CuC3, CuC4, CuC5, CuC6, CuC7, CuC8, CuC9, CuC10}
    End Function

    ''' <summary>
    ''' One handler serves every fixed palette button: the button's own BackColor becomes the active
    ''' colour. For example, clicking a red palette button sets both colour and the primary swatch
    ''' to red.
    ''' </summary>
    Private Sub Palette_Click(sender As Object, e As EventArgs) Handles Button1.Click, Button4.Click, Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, Button10.Click, Button11.Click, Button12.Click, Button13.Click, Button14.Click, Button15.Click, Button16.Click, Button17.Click, Button18.Click, Button19.Click, Button20.Click, Button21.Click, Button22.Click
        colour = CType(sender, Button).BackColor
        Primary_Colour.BackColor = colour
    End Sub

    ''' <summary>
    ''' Picks a new active colour with a ColorDialog. Cancel leaves both the field and the swatch
    ''' unchanged.
    ''' </summary>
    Private Sub Primary_Colour_Click(sender As Object, e As EventArgs) Handles Primary_Colour.Click
        Dim ColorChoice As New ColorDialog()
        If ColorChoice.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Return
        colour = ColorChoice.Color
        Primary_Colour.BackColor = ColorChoice.Color
    End Sub

    ''' <summary>
    ''' Only the swatch changes here; colour is untouched, so the secondary colour affects painting
    ''' only after SwapColours.
    ''' </summary>
    Private Sub Secondary_Colour_Click(sender As Object, e As EventArgs) Handles Secondary_Colour.Click
        Dim ColorChoice As New ColorDialog()
        If ColorChoice.ShowDialog() = Windows.Forms.DialogResult.Cancel Then Return
        Secondary_Colour.BackColor = ColorChoice.Color
    End Sub

    ''' <summary>
    ''' Exchanges the two swatch colours, then re-reads the primary into colour. For example, with
    ''' primary red and secondary blue, the result is primary blue, secondary red, and colour blue.
    ''' </summary>
    Private Sub SwapColours(sender As Object, e As EventArgs) Handles PictureBox15.Click, SwapColoursToolStripMenuItem.Click
        Dim primary As Color = Primary_Colour.BackColor
        Primary_Colour.BackColor = Secondary_Colour.BackColor
        Secondary_Colour.BackColor = primary
        colour = Primary_Colour.BackColor
    End Sub

    Private Sub ColourPicker_Click(sender As Object, e As EventArgs) Handles ColourPickerToolStripMenuItem.Click, ColourPickerToolStripMenuItem1.Click, ColourPickerToolStripMenuItem2.Click, ColourPickerToolStripMenuItem3.Click, ColourPickerToolStripMenuItem4.Click, ColourPickerToolStripMenuItem5.Click, ColourPickerToolStripMenuItem6.Click, ColourPickerToolStripMenuItem7.Click, ColourPickerToolStripMenuItem8.Click, ColourPickerToolStripMenuItem9.Click
        ' Each slot's context menu holds its own Colour Picker item.
        Dim menu As ToolStrip = CType(sender, ToolStripMenuItem).Owner
        ' The slot whose ContextMenuStrip is the menu that raised the click becomes pickslot. If
        ' no slot matches, pickslot keeps whatever value it had before.
        For Each slot In Slots()
            If slot.ContextMenuStrip Is menu Then pickslot = slot
        Next
        ' The eyedropper cursor is built fresh from the embedded resource bytes on each pick and
        ' given to every cell.
        GridCursor(New Cursor(New IO.MemoryStream(My.Resources.eyedropper)))
    End Sub

    ''' <summary>
    ''' Gives every cell returned by Cells() the same Cursor instance.
    ''' </summary>
    Private Sub GridCursor(ByVal pointer As Cursor)
        For Each cell In Cells()
            cell.Cursor = pointer
        Next
    End Sub

    ''' <summary>
    ''' Clears all ten slots to white through the name-keyed settings indexer and resets the active
    ''' colour to black. A button renamed away from its setting name would break this lookup.
    ''' </summary>
    Private Sub Button24_Click(sender As Object, e As EventArgs) Handles Button24.Click
        For Each slot In Slots()
            My.Settings(slot.Name) = Color.White
            slot.BackColor = Color.White
        Next
        colour = Color.Black
        Primary_Colour.BackColor = Color.Black
    End Sub

    ''' <summary>
    ''' The toolbar picture and the Export menu item both lead to the same export routine.
    ''' </summary>
    Private Sub Image_Click(sender As Object, e As EventArgs) Handles PictureBox20.Click, ExportToolStripMenuItem.Click
        SaveImage()
    End Sub

    ''' <summary>
    ''' Opens the export form for the grid size currently on screen, using the VB default form
    ''' instances, and brings it to the front.
    ''' </summary>
    Private Sub SaveImage()
        ' Both flags are cleared before any export form opens, so a form shown from here sees them
        ' as False.
        My.Settings.cloudupload = False
        eastersave = False
        ' The three panel checks are independent, so every visible panel's form is shown. If none
        ' is visible, only the two flags change.
        If GridPanel400.Visible Then
            Form3.Show()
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
