Imports Pixel_Art_9
Imports Art = Pixel_Art_9.My.Resources.Resources

''' <summary>
''' Clicks and hovers are raised through each control's own On... method. Pictures are compared by
''' their top-left pixel with Ui.SamePicture, so each placeholder resource must differ at that
''' pixel.
''' </summary>
Public Class OptionsTests
    ''' <summary>
    ''' The back colour of an unselected option. A selected option shows LimeGreen instead.
    ''' </summary>
    Private Shared ReadOnly Grey As Color = Color.FromArgb(242, 242, 242)

    <Fact>
    Public Sub GridLinesTurnOffAndOnAgain()
        Ui.Run(Sub()
                   Dim main = Ui.MainForm()
                   ' Two clicks in a row: the first must leave every sampled cell without a
                   ' border, and the second must bring FixedSingle back, so the option toggles
                   ' both ways.
                   Ui.Raise(main.PictureBox5, "OnClick")
                   ' One cell from each grid, going by the first-cell numbers 1, 401 and 1301 used
                   ' in ProjectTests. Panel900 lies in the middle grid and Panel2900 in the large
                   ' one.
                   For Each cell In {main.Panel1, main.Panel900, main.Panel2900}
                       Assert.Equal(BorderStyle.None, cell.BorderStyle)
                   Next
                   Assert.Equal(Grey, main.PictureBox5.BackColor)
                   Assert.True(Ui.SamePicture(main.PictureBox5.BackgroundImage, Art.Off))
                   Ui.Raise(main.PictureBox5, "OnClick")
                   For Each cell In {main.Panel1, main.Panel900, main.Panel2900}
                       Assert.Equal(BorderStyle.FixedSingle, cell.BorderStyle)
                   Next
                   Assert.Equal(Color.LimeGreen, main.PictureBox5.BackColor)
                   Assert.True(Ui.SamePicture(main.PictureBox5.BackgroundImage, Art._On))
               End Sub)
    End Sub

    <Fact>
    Public Sub EachGridSizeShowsItsGridOnly()
        Ui.Run(Sub()
                   Dim main = Ui.MainForm()
                   Dim sizes = {main.PictureBox3, main.PictureBox12, main.PictureBox4}
                   Dim grids = {main.GridPanel400, main.GridPanel900, main.GridPanel1600}
                   ' The order 1, 2, 0 changes the size on every click and ends on index 0, the
                   ' small grid that a new form shows.
                   For Each chosen In {1, 2, 0}
                       Ui.Raise(sizes(chosen), "OnClick")
                       For i = 0 To 2
                           ' For every index, only the chosen grid may be visible, and only its
                           ' picture may be LimeGreen with On_Large. The other two must be grey
                           ' with Off_Large.
                           Assert.Equal(i = chosen, grids(i).Visible)
                           Assert.Equal(If(i = chosen, Color.LimeGreen, Grey), sizes(i).BackColor)
                           Assert.True(Ui.SamePicture(sizes(i).BackgroundImage, If(i = chosen, Art.On_Large, Art.Off_Large)))
                       Next
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub ImageGridOptionReachesSavegrid()
        Ui.Run(Sub()
                   Dim main = Ui.MainForm()
                   ' PictureBox6 opens SaveUploadBox, where the image-grid choices are shown.
                   Ui.Raise(main.PictureBox6, "OnClick")
                   Assert.True(main.SaveUploadBox.Visible)
                   Ui.Raise(main.PictureBox14, "OnClick")
                   ' savegrid holds "black" while the grid option is chosen and "" once it is
                   ' turned off.
                   Assert.Equal("black", main.savegrid)
                   Assert.Equal(Color.LimeGreen, main.PictureBox14.BackColor)
                   Assert.Equal(Grey, main.PictureBox16.BackColor)
                   Ui.Raise(main.PictureBox16, "OnClick")
                   Assert.Equal("", main.savegrid)
                   Assert.True(Ui.SamePicture(main.PictureBox14.BackgroundImage, Art.Off))
                   main.Button25.PerformClick()
                   Assert.False(main.SaveUploadBox.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ThemeStepsAndWrapsFromOrangeToYellow()
        Ui.Run(Sub()
                   Dim main = Ui.MainForm()
                   Dim settings = Global.Pixel_Art_9.My.MySettings.Default
                   ' Starting from orange, the first click must wrap round to yellow, and the
                   ' second shows the step after that, red. The theme setting is left at red
                   ' afterwards.
                   settings.theme = "orange"
                   Ui.Raise(main.PictureBox24, "OnClick")
                   Assert.Equal("yellow", settings.theme)
                   Assert.True(Ui.SamePicture(main.MenuPanelBckg.BackgroundImage, Art.Yellow))
                   Ui.Raise(main.PictureBox24, "OnClick")
                   Assert.Equal("red", settings.theme)
                   Assert.True(Ui.SamePicture(main.MenuPanelBckg.BackgroundImage, Art.Red))
               End Sub)
    End Sub

    <Fact>
    Public Sub ToolbarPicturesChangeUnderThePointer()
        Ui.Run(Sub()
                   Dim main = Ui.MainForm()
                   ' No real pointer moves here, so enter and leave are raised directly. Each
                   ' picture must swap to its hover image and then back again.
                   Ui.Raise(main.PictureBox2, "OnMouseEnter")
                   Assert.True(Ui.SamePicture(main.PictureBox2.BackgroundImage, Art.NewButton2))
                   Ui.Raise(main.PictureBox2, "OnMouseLeave")
                   Assert.True(Ui.SamePicture(main.PictureBox2.BackgroundImage, Art.NewButton1))
                   Ui.Raise(main.PictureBox6, "OnMouseEnter")
                   Assert.True(Ui.SamePicture(main.PictureBox6.BackgroundImage, Art.SettingsArrow_Enter))
                   Ui.Raise(main.PictureBox6, "OnMouseLeave")
                   Assert.True(Ui.SamePicture(main.PictureBox6.BackgroundImage, Art.SettingsArrow))
               End Sub)
    End Sub

    <Fact>
    Public Sub AboutNamesTheProgramAndItsVersion()
        Ui.Run(Sub()
                   Dim main = Ui.MainForm()
                   Dim shown As New List(Of String)
                   ' Answering hands the About box to Reply, which records its text and closes it
                   ' with OK. Single then fails unless exactly one box opened.
                   Ui.Answering(Sub() Ui.Raise(main.PictureBox23, "OnClick"), Ui.Reply(DialogResult.OK, shown))
                   Dim text = shown.Single()
                   Assert.StartsWith("Pixel Art", text)
                   ' The plain version number, with no source revision after it.
                   Assert.EndsWith("Version " & Ui.ProgramVersion, text)
                   ' Backs the EndsWith check: ProgramVersion must be digits and dots only, so
                   ' nothing can follow the number.
                   Assert.Matches("^[0-9.]+$", Ui.ProgramVersion)
               End Sub)
    End Sub
End Class
