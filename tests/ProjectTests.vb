Imports System.IO
Imports Pixel_Art_9

''' <summary>
''' Save and open go through Form9, with their file dialogs answered by Ui.FileAnswer. Each check
''' waits until no Form9 is open.
''' </summary>
Public Class ProjectTests
    Private Shared Function NewPath() As String
        ' A fresh name in the temp folder on every call, so no two tests ever share a file.
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".pxlp")
    End Function

    Private Shared Function Form9Closed() As Boolean
        Return Not Application.OpenForms.OfType(Of Form9)().Any()
    End Function

    Private Shared Function Cell(main As Form1, number As Integer) As Control
        ' Searches nested controls for the cell with that number. Single fails if the number
        ' matches no cell or more than one.
        Return main.Controls.Find("Panel" & number, True).Single()
    End Function

    <Fact>
    Public Sub SaveAndOpenGiveBackADrawingOfEachGridSize()
        Ui.Run(Sub()
                   Dim main = Ui.MainForm()
                   Dim sizes = {main.PictureBox3, main.PictureBox12, main.PictureBox4}
                   Dim grids = {main.GridPanel400, main.GridPanel900, main.GridPanel1600}
                   ' The number of the first cell in each grid. The last cell is that number plus
                   ' the grid's control count minus one; for a count n in the middle grid, that is
                   ' 401 + n - 1.
                   Dim firsts = {1, 401, 1301}
                   For size = 0 To 2
                       Dim first = firsts(size), last = first + grids(size).Controls.Count - 1
                       Ui.Raise(sizes(size), "OnClick")
                       Cell(main, first).BackColor = Color.Red
                       ' An unnamed ARGB colour is saved beside the named Red and White, so both
                       ' kinds must come back.
                       Cell(main, first + 1).BackColor = Color.FromArgb(12, 34, 56)
                       Cell(main, last).BackColor = Color.White
                       Dim file = NewPath()
                       Ui.Answering(Sub()
                                        Ui.Raise(main.PictureBox19, "OnClick")
                                        Ui.PumpUntil(AddressOf Form9Closed)
                                    End Sub, Ui.FileAnswer(file))
                       Assert.Equal(Path.GetFileName(file) & " - Pixel Art", main.Text)

                       ' Overwriting the three cells and then switching size ((size + 1) Mod 3, so
                       ' 2 wraps to 0) means the open must restore both the colours and the grid
                       ' the file was saved from.
                       Cell(main, first).BackColor = Color.Blue
                       Cell(main, first + 1).BackColor = Color.Blue
                       Cell(main, last).BackColor = Color.Blue
                       Ui.Raise(sizes((size + 1) Mod 3), "OnClick")
                       Ui.Answering(Sub()
                                        Ui.Raise(main.PictureBox17, "OnClick")
                                        Ui.PumpUntil(AddressOf Form9Closed)
                                    End Sub, Ui.FileAnswer(file))
                       Assert.True(grids(size).Visible)
                       Assert.False(grids((size + 1) Mod 3).Visible)
                       Assert.Equal(Color.Red, Cell(main, first).BackColor)
                       Assert.Equal(Color.FromArgb(12, 34, 56), Cell(main, first + 1).BackColor)
                       Assert.Equal(Color.White, Cell(main, last).BackColor)
                       ' White must come back as the named colour, not merely as the same ARGB
                       ' value.
                       Assert.True(Cell(main, last).BackColor.IsNamedColor)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub NewWhitensTheShownGridAfterYesOnly()
        Ui.Run(Sub()
                   Dim main = Ui.MainForm()
                   Ui.Raise(main.PictureBox3, "OnClick")
                   main.Panel7.BackColor = Color.Red
                   ' Answering No to New leaves the drawing untouched. Answering Yes through the
                   ' menu item must whiten the shown grid and reset the title to "Pixel Art".
                   Ui.Answering(Sub() Ui.Raise(main.PictureBox2, "OnClick"), Ui.Reply(DialogResult.No))
                   Assert.Equal(Color.Red, main.Panel7.BackColor)
                   Ui.Answering(Sub() main.NewToolStripMenuItem.PerformClick(), Ui.Reply(DialogResult.Yes))
                   Assert.Equal(Color.White, main.Panel7.BackColor)
                   Assert.Equal("Pixel Art", main.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AFileGivenOnTheCommandLineOpensAtStart()
        Dim file = NewPath()
        ' The file has a first line with 900, then 900 colour names. lines(5) is the fifth cell,
        ' which in a grid numbered from 401 is Panel405; Panel404 comes from lines(4) and stays
        ' White.
        Dim lines = Enumerable.Repeat("White", 901).ToArray()
        lines(0) = "900"
        lines(5) = "Red"
        IO.File.WriteAllLines(file, lines)
        Ui.Run(Sub()
                   ' A new instance, so that Load sees the command line passed to MainForm.
                   Global.Pixel_Art_9.My.MyProject.Forms.Form1 = Nothing
                   Dim main = Ui.MainForm(file)
                   Ui.PumpUntil(AddressOf Form9Closed)
                   Assert.True(main.GridPanel900.Visible)
                   Assert.False(main.GridPanel400.Visible)
                   Assert.Equal(Color.Red, main.Panel405.BackColor)
                   Assert.Equal(Color.White, main.Panel404.BackColor)
               End Sub)
    End Sub

    <Fact>
    Public Sub ADamagedFileIsRefusedAndLeavesTheDrawing()
        Dim file = NewPath()
        ' The third line is not a colour name, so opening this file must fail.
        IO.File.WriteAllLines(file, {"400", "Red", "not a colour"})
        Ui.Run(Sub()
                   Dim main = Ui.MainForm()
                   ' The middle grid is shown and two cells are set green, one in the shown grid
                   ' and one in the hidden small grid. This lets the checks tell that neither the
                   ' grid size nor any colour changed.
                   Ui.Raise(main.PictureBox12, "OnClick")
                   main.Panel1.BackColor = Color.Green
                   main.Panel401.BackColor = Color.Green
                   Dim shown As New List(Of String)
                   Ui.Answering(Sub()
                                    Ui.Raise(main.PictureBox17, "OnClick")
                                    ' Waits for both the error box and the closing of Form9, in
                                    ' whichever order they happen.
                                    Ui.PumpUntil(Function() shown.Count = 1 AndAlso Form9Closed())
                                End Sub, Ui.FileAnswer(file), Ui.Reply(DialogResult.OK, shown))
                   Assert.Equal("Pixel Art was unable to open the selected file.", shown.Single())
                   Assert.True(main.GridPanel900.Visible)
                   Assert.Equal(Color.Green, main.Panel401.BackColor)
                   Assert.Equal(Color.Green, main.Panel1.BackColor)
               End Sub)
    End Sub
End Class
