Imports Pixel_Art_9

''' <summary>
''' Checks the first state of a new main form, and that settings survive Save and a fresh
''' MySettings.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MainFormShowsSmallGridAndRestoresSlotsFromSettings()
        Ui.Run(Sub()
                   ' Load restores the slots once per instance: start from a new one.
                   Global.Pixel_Art_9.My.MyProject.Forms.Form1 = Nothing
                   ' Set before MainForm runs, so that Load finds Red in CuC3 and shows it in that
                   ' slot.
                   Global.Pixel_Art_9.My.MySettings.Default.CuC3 = Color.Red
                   Dim main = Ui.MainForm()
                   ' MainForm must return the very instance that My.Forms now holds.
                   Assert.Same(Global.Pixel_Art_9.My.MyProject.Forms.Form1, main)
                   Assert.True(main.GridPanel400.Visible)
                   Assert.False(main.GridPanel900.Visible)
                   Assert.False(main.GridPanel1600.Visible)
                   Assert.Equal(Color.Red, main.CuC3.BackColor)
               End Sub)
    End Sub

    <Fact>
    Public Sub UntouchedSlotsAndThemeSurviveSaveAndReload()
        ' New instances read user.config afresh, as the next start does.
        Dim settings As New Global.Pixel_Art_9.My.MySettings()
        ' The original values are kept so that Finally can put CuC1 back and save, leaving
        ' user.config as it was found.
        Dim before = settings.CuC1, untouched = settings.CuC2, theme = settings.theme
        Try
            settings.CuC1 = Color.Magenta
            settings.Save()
            Dim saved As New Global.Pixel_Art_9.My.MySettings()
            Assert.Equal(Color.Magenta, saved.CuC1)
            Assert.Equal(untouched, saved.CuC2)
            Assert.Equal(theme, saved.theme)
        Finally
            settings.CuC1 = before
            settings.Save()
        End Try
    End Sub
End Class
