Imports Pixel_Art_9

''' <summary>
''' Each test changes the pastes on the local host that Ui starts, then checks what a newly loaded
''' main form made of them. Each body runs through Ui.Run on its single STA thread.
''' </summary>
Public Class OnlineTests
    ''' <summary>A new main form, whose Load reads the pastes as the program's start does.</summary>
    Private Shared Function Start() As Form1
        ' Clearing the My.Forms instance makes Ui.MainForm build a new Form1, so its Load runs
        ' again and reads the pastes as they are now, not as an earlier test left them.
        Global.Pixel_Art_9.My.MyProject.Forms.Form1 = Nothing
        Dim main = Ui.MainForm()
        ' The asserts run only once BackgroundWorker1 is idle. PumpUntil fails with "timed out"
        ' after its default ten seconds.
        Ui.PumpUntil(Function() Not main.BackgroundWorker1.IsBusy)
        Return main
    End Function

    <Fact>
    Public Sub ANewerVersionShowsTheBalloonAndKeepsTheDownloadLink()
        Ui.Run(Sub()
                   Ui.Paste("ygF43uYX", "<pa>99.1 beta</pa>")
                   ' The download link sits between "#" and "*". The test expects it without those
                   ' two marks.
                   Ui.Paste("WK3KpKLV", "#" & Ui.Hosts.Address & "/PixelArt-99.1*")
                   Try
                       Dim main = Start()
                       Assert.Equal("Pixel Art 99.1 is available for download. Click here to download it now.", main.NotifyIcon1.BalloonTipText)
                       Assert.Equal(Ui.Hosts.Address & "/PixelArt-99.1", main.papublink)
                   Finally
                       ' Puts the version paste back to ProgramVersion, as StartHosts wrote it, so
                       ' later starts in other tests find this very version.
                       Ui.Paste("ygF43uYX", "<pa>" & Ui.ProgramVersion & "</pa>")
                   End Try
               End Sub)
    End Sub

    <Fact>
    Public Sub ThisVersionIsUpToDateAndTheHelpLinkIsKept()
        Ui.Run(Sub()
                   Ui.Paste("whg9n3H3", "Help: <url>" & Ui.Hosts.Address & "/help-page</url>")
                   ' Emptying updateavailable first means the "False" asserted below can only have
                   ' been written by this start.
                   Global.Pixel_Art_9.My.MySettings.Default.updateavailable = ""
                   Dim main = Start()
                   Assert.Equal("False", Global.Pixel_Art_9.My.MySettings.Default.updateavailable)
                   Assert.Null(main.papublink)
                   Assert.Equal(Ui.Hosts.Address & "/help-page", main.HelpURL)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheAdvertShownIsOneOfTheListNeverOneWithAnAngleBracket()
        Ui.Run(Sub()
                   Dim good = Ui.Hosts.Address & "/advert.png"
                   ' There are ten entries, one for each of the ten markers that Adverts zips
                   ' with. All but index 6 contain ">", so the seventh entry is the only one that
                   ' may be shown.
                   Dim entries = Enumerable.Repeat(Ui.Hosts.Address & "/x>y.png", 10).ToArray()
                   entries(6) = good
                   Ui.Paste("NNahf7zc", Ui.Adverts(entries))
                   Try
                       Dim main = Start()
                       ' Waits until SAS_Image has a location at all, before checking which one it
                       ' is.
                       Ui.PumpUntil(Function() main.SAS_Image.ImageLocation IsNot Nothing)
                       Assert.Equal(good, main.SAS_Image.ImageLocation)
                       ' With every entry bracketed there is none to show: the draw stops and the advert stays.
                       Ui.Paste("NNahf7zc", Ui.Adverts(Enumerable.Repeat(Ui.Hosts.Address & "/x>y.png", 10)))
                       ' The draw runs on a pool thread with a twenty-second limit, so a draw that
                       ' keeps searching for an entry fails the test instead of hanging the shared
                       ' worker thread.
                       Assert.True(Task.Run(AddressOf main.SynergyAdvertisingSystem).Wait(TimeSpan.FromSeconds(20)), "the advert draw never ends")
                       Assert.Equal(good, main.SAS_Image.ImageLocation)
                   Finally
                       ' Restores the ten plain advert entries that StartHosts wrote.
                       Ui.Paste("NNahf7zc", Ui.Adverts(Enumerable.Repeat(Ui.Hosts.Address & "/advert.png", 10)))
                   End Try
               End Sub)
    End Sub
End Class
