Imports System.IO
Imports Pixel_Art_9

''' <summary>
''' Each test saves the grid through the form's own save path and reads back the written PNG,
''' checking the pixels at cell middles.
''' </summary>
Public Class ImageTests
    Private Shared Function NewPicturePath() As String
        ' A GUID file name in the temp folder is new for each save, so File.Exists can only turn
        ' true through the save under test.
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".png")
    End Function

    ''' <summary>Saves the shown grid as a picture through the toolbar, answering the save dialog.</summary>
    Private Shared Function SaveImage(main As Form1) As Bitmap
        ' PictureBox20 is the toolbar control that starts the save.
        Return SavedPicture(Sub() Ui.Raise(main.PictureBox20, "OnClick"))
    End Function

    ''' <summary>The picture that the save step writes, answering its boxes and then the save dialog.</summary>
    Private Shared Function SavedPicture(save As Action, ParamArray answers As Action(Of Form)()) As Bitmap
        Dim file = NewPicturePath()
        Ui.Answering(Sub()
                         save()
                         ' Form3, Form7 and Form13 each write the picture in Timer1_Tick and only
                         ' then call Me.Close. Waiting until the file exists and none of them is
                         ' open therefore means the write has finished.
                         Ui.PumpUntil(Function() IO.File.Exists(file) AndAlso Not Application.OpenForms.OfType(Of Form).Any(Function(f) TypeOf f Is Form3 OrElse TypeOf f Is Form7 OrElse TypeOf f Is Form13))
                     End Sub, answers.Concat({Ui.FileAnswer(file)}).ToArray())
        ' ReadAllBytes closes the file before the Bitmap is made, so the picture does not hold the
        ' temp file open.
        Using stream As New MemoryStream(IO.File.ReadAllBytes(file))
            Return New Bitmap(stream)
        End Using
    End Function

    ''' <summary>The middle of a cell, where it shows in its grid and in the saved picture.</summary>
    Private Shared Function Middle(cell As Control) As Point
        ' Integer division picks the centre. For example, a cell with Left 40 and Width 20 gives x
        ' = 40 + 10 = 50.
        Return New Point(cell.Left + cell.Width \ 2, cell.Top + cell.Height \ 2)
    End Function

    ''' <summary>The top left and the bottom right cell of a grid.</summary>
    Private Shared Function Corners(grid As Panel) As Control()
        ' The key Top*10000+Left orders cells row by row while Left stays below 10000. For
        ' example, Top 20, Left 5 gives 200005, which sorts before Top 21, Left 0 at 210000. So
        ' the first cell is the top left and the last is the bottom right.
        Dim cells = grid.Controls.Cast(Of Control)().OrderBy(Function(c) c.Top * 10000 + c.Left).ToArray()
        Return {cells.First(), cells.Last()}
    End Function

    <Fact>
    Public Sub EachGridSizeIsSavedAsAPictureOfItsCells()
        Ui.Run(Sub()
                   Dim main = Ui.MainForm()
                   ' Any text but "black" leaves the cells without border lines, so the sampled
                   ' pixels show only cell colours.
                   main.savegrid = ""
                   ' The two arrays pair by index: PictureBox3 with GridPanel400, PictureBox12
                   ' with GridPanel900 and PictureBox4 with GridPanel1600.
                   Dim sizes = {main.PictureBox3, main.PictureBox12, main.PictureBox4}
                   Dim grids = {main.GridPanel400, main.GridPanel900, main.GridPanel1600}
                   For size = 0 To 2
                       Ui.Raise(sizes(size), "OnClick")
                       For Each cell As Control In grids(size).Controls
                           ' Whitening every cell first leaves the two corners as the only
                           ' coloured cells.
                           cell.BackColor = Color.White
                       Next
                       Dim topLeft = Corners(grids(size))(0), bottomRight = Corners(grids(size))(1)
                       topLeft.BackColor = Color.Red
                       bottomRight.BackColor = Color.Blue
                       Dim picture = SaveImage(main)
                       Assert.Equal(Color.Red.ToArgb(), picture.GetPixel(Middle(topLeft).X, Middle(topLeft).Y).ToArgb())
                       Assert.Equal(Color.Blue.ToArgb(), picture.GetPixel(Middle(bottomRight).X, Middle(bottomRight).Y).ToArgb())
                       ' Top-left's X with bottom-right's Y falls in the bottom-left cell, which
                       ' must stay White. This shows the picture is not one colour filling the
                       ' whole grid.
                       Assert.Equal(Color.White.ToArgb(), picture.GetPixel(Middle(topLeft).X, Middle(bottomRight).Y).ToArgb())
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub TheBlackGridOptionDrawsLinesBetweenTheCells()
        Ui.Run(Sub()
                   Dim main = Ui.MainForm()
                   Ui.Raise(main.PictureBox12, "OnClick")
                   Dim topLeft = Corners(main.GridPanel900)(0)
                   topLeft.BackColor = Color.White
                   Ui.Raise(main.PictureBox14, "OnClick")
                   Dim picture = SaveImage(main)
                   ' PictureBox16 is raised only after the picture is taken, so it cannot affect
                   ' the pixels checked below.
                   Ui.Raise(main.PictureBox16, "OnClick")
                   Assert.Equal(Color.White.ToArgb(), picture.GetPixel(Middle(topLeft).X, Middle(topLeft).Y).ToArgb())
                   ' The cell's own left edge is expected to be Black, the line drawn between
                   ' cells, while its middle stays White.
                   Assert.Equal(Color.Black.ToArgb(), picture.GetPixel(topLeft.Left, Middle(topLeft).Y).ToArgb())
               End Sub)
    End Sub

    <Fact>
    Public Sub ClosingAsksToSaveCancelKeepsTheWindowAndYesSavesThePicture()
        Ui.Run(Sub()
                   Dim main = Ui.MainForm()
                   ' Answering Cancel to the close prompt must leave the form undisposed.
                   Ui.Answering(Sub() main.Close(), Ui.Reply(DialogResult.Cancel))
                   Assert.False(main.IsDisposed)
                   Ui.Raise(main.PictureBox3, "OnClick")
                   main.savegrid = ""
                   main.Panel1.BackColor = Color.Green
                   ' The middle is taken while the form is open, because the picture is read only
                   ' after Close has disposed the form.
                   Dim middle1 = Middle(main.Panel1)
                   Using picture = SavedPicture(Sub() main.Close(), Ui.Reply(DialogResult.Yes))
                       Assert.True(main.IsDisposed)
                       Assert.Equal(Color.Green.ToArgb(), picture.GetPixel(middle1.X, middle1.Y).ToArgb())
                   End Using
                   ' On the medium grid, Yes saves that grid, not the hidden small one.
                   main = Ui.MainForm()
                   Ui.Raise(main.PictureBox12, "OnClick")
                   Dim topLeft = Corners(main.GridPanel900)(0)
                   topLeft.BackColor = Color.Green
                   Using picture = SavedPicture(Sub() main.Close(), Ui.Reply(DialogResult.Yes))
                       ' The cell's position inside GridPanel900 is used as the pixel position in
                       ' the saved picture.
                       Assert.Equal(Color.Green.ToArgb(), picture.GetPixel(Middle(topLeft).X, Middle(topLeft).Y).ToArgb())
                   End Using
               End Sub)
    End Sub
End Class
