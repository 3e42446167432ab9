Imports Pixel_Art_9

Public Class StartTests
    <Fact>
    Public Sub MainFormShowsSmallGridAndRestoresSlotsFromSettings()
        Ui.Run(Sub()
                   ' Load restores the slots once per instance: start from a new one.
                   Global.Pixel_Art_9.My.MyProject.Forms.Form1 = Nothing
                   Global.Pixel_Art_9.My.MySettings.Default.CuC3 = Color.Red
                   Dim main = Ui.MainForm()
                   Assert.Same(Global.Pixel_Art_9.My.MyProject.Forms.Form1, main)
                   Assert.True(main.GridPanel400.Visible)
                   Assert.False(main.GridPanel900.Visible)
                   Assert.False(main.GridPanel1600.Visible)
                   Assert.Equal(Color.Red, main.CuC3.BackColor)
               End Sub)
    End Sub
End Class
