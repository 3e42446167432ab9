Imports Pixel_Art_9

''' <summary>
''' Each test changes the main form or Settings, raises events on its controls and then compares
''' colours. Settings is the shared default instance, so slot colours written by one test stay set
''' for later tests in the same process.
''' </summary>
Public Class DrawingTests
    ''' <summary>
    ''' My.Settings inside the application returns this same MySettings.Default object, so the CuC
    ''' slots written here are the ones the form sees.
    ''' </summary>
    Private Shared ReadOnly Settings As Global.Pixel_Art_9.My.MySettings = Global.Pixel_Art_9.My.MySettings.Default

    <Fact>
    Public Sub ClickPaintsTheCellWithTheCurrentColourIncludingPanel2341()
        Ui.Run(Sub()
                   Dim main = Ui.MainForm()
                   ' Setting the colour field directly skips the palette and swatches, so only the
                   ' click path is tested.
                   main.colour = Color.Red
                   Ui.Raise(main.Panel1, "OnClick")
                   ' Panel2341 sits far along the numbering from Panel1, so the test covers more
                   ' than the first cell.
                   Ui.Raise(main.Panel2341, "OnClick")
                   Assert.Equal(Color.Red, main.Panel1.BackColor)
                   Assert.Equal(Color.Red, main.Panel2341.BackColor)
               End Sub)
    End Sub

    <Fact>
    Public Sub HoverPaintsOnlyWhileShiftIsHeld()
        Ui.Run(Sub()
                   Dim main = Ui.MainForm()
                   main.colour = Color.Blue
                   main.Panel2.BackColor = Color.White
                   Ui.Raise(main.Panel2, "OnMouseEnter")
                   ' Without Shift, entering the cell must leave it White even though the current
                   ' colour is Blue.
                   Assert.Equal(Color.White, main.Panel2.BackColor)
                   Ui.HoldShift(True)
                   ' The Finally makes HoldShift(False) run even when the raise throws, so a
                   ' failure here cannot leave Shift held for the tests that follow.
                   Try
                       Ui.Raise(main.Panel2, "OnMouseEnter")
                   Finally
                       Ui.HoldShift(False)
                   End Try
                   Assert.Equal(Color.Blue, main.Panel2.BackColor)
               End Sub)
    End Sub

    <Fact>
    Public Sub PaletteButtonBecomesTheCurrentAndPrimaryColour()
        Ui.Run(Sub()
                   Dim main = Ui.MainForm()
                   main.Button7.PerformClick()
                   ' Whatever colour the button was given, both the colour field and the
                   ' Primary_Colour swatch must end up with that colour.
                   Assert.Equal(main.Button7.BackColor, main.colour)
                   Assert.Equal(main.Button7.BackColor, main.Primary_Colour.BackColor)
               End Sub)
    End Sub

    <Fact>
    Public Sub PrimaryColourIsChosenInTheColourDialog()
        Ui.Run(Sub()
                   Dim main = Ui.MainForm()
                   Ui.Answering(Sub() Ui.Raise(main.Primary_Colour, "OnClick"), Ui.Choose(Color.Teal))
                   Assert.Equal(Color.Teal, main.Primary_Colour.BackColor)
                   ' Teal is expected in both the swatch and the colour field, so the dialog
                   ' choice must update both.
                   Assert.Equal(Color.Teal, main.colour)
               End Sub)
    End Sub

    <Fact>
    Public Sub SwapExchangesTheSwatchesAndTheColourFollowsThePrimary()
        Ui.Run(Sub()
                   Dim main = Ui.MainForm()
                   main.Primary_Colour.BackColor = Color.Red
                   main.Secondary_Colour.BackColor = Color.Yellow
                   ' With Red and Yellow swatches, clicking PictureBox15 swaps them: Primary
                   ' becomes Yellow, Secondary becomes Red and the colour is Yellow. The menu item
                   ' then swaps them back, and the colour returns to Red.
                   Ui.Raise(main.PictureBox15, "OnClick")
                   Assert.Equal(Color.Yellow, main.Primary_Colour.BackColor)
                   Assert.Equal(Color.Red, main.Secondary_Colour.BackColor)
                   Assert.Equal(Color.Yellow, main.colour)
                   main.SwapColoursToolStripMenuItem.PerformClick()
                   Assert.Equal(Color.Red, main.colour)
               End Sub)
    End Sub

    <Fact>
    Public Sub SlotLeftClickTakesItsColourButAWhiteSlotLeavesTheColour()
        Ui.Run(Sub()
                   Dim main = Ui.MainForm()
                   ' Only Settings is written, not the CuC panels' BackColor, so a slot click is
                   ' expected to take its colour from the setting.
                   Settings.CuC3 = Color.Green
                   Settings.CuC4 = Color.White
                   ' This is a left-button single click at (5, 5) with a wheel delta of 0.
                   Dim left As New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
                   Ui.Raise(main.CuC3, "OnMouseClick", left)
                   Assert.Equal(Color.Green, main.colour)
                   ' CuC4 holds White, and the colour and Primary are expected to stay Green, so a
                   ' white slot counts as empty and changes nothing.
                   Ui.Raise(main.CuC4, "OnMouseClick", left)
                   Assert.Equal(Color.Green, main.colour)
                   Assert.Equal(Color.Green, main.Primary_Colour.BackColor)
               End Sub)
    End Sub

    <Fact>
    Public Sub ColourPickerTakesTheNextClickedCellIntoTheSlot()
        Ui.Run(Sub()
                   Dim main = Ui.MainForm()
                   main.Panel10.BackColor = Color.Orange
                   main.colour = Color.Black
                   main.ColourPickerToolStripMenuItem4.PerformClick()
                   ' Picking mode is checked through the cell's cursor, which must stop being
                   ' Hand.
                   Assert.NotEqual(Cursors.Hand, main.Panel10.Cursor)
                   Ui.Raise(main.Panel10, "OnClick")
                   ' The picked Orange must reach both the CuC5 panel and its setting.
                   Assert.Equal(Color.Orange, main.CuC5.BackColor)
                   Assert.Equal(Color.Orange, Settings.CuC5)
                   ' The cell keeps its Orange instead of being painted Black.
                   Assert.Equal(Color.Orange, main.Panel10.BackColor)
                   Assert.Equal(Cursors.Hand, main.Panel10.Cursor)
                   ' Picking lasts only one click, so this second click paints the cell with the
                   ' current Black.
                   Ui.Raise(main.Panel10, "OnClick")
                   Assert.Equal(Color.Black, main.Panel10.BackColor)
               End Sub)
    End Sub

    <Fact>
    Public Sub ResetAllColoursWhitensEverySlotAndSetsBlack()
        Ui.Run(Sub()
                   Dim main = Ui.MainForm()
                   ' Red is placed in a setting (CuC1) and in a panel (CuC10), so Button24 must
                   ' whiten both stores and reset the colour and Primary to Black.
                   Settings.CuC1 = Color.Red
                   main.CuC10.BackColor = Color.Red
                   main.colour = Color.Red
                   main.Button24.PerformClick()
                   Assert.Equal(Color.White, Settings.CuC1)
                   Assert.Equal(Color.White, main.CuC10.BackColor)
                   Assert.Equal(Color.Black, main.colour)
                   Assert.Equal(Color.Black, main.Primary_Colour.BackColor)
               End Sub)
    End Sub
End Class
