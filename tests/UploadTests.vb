Imports System.IO
Imports System.Net
Imports Pixel_Art_9

Public Class UploadTests
    ''' <summary>
    ''' Saves the drawing through PictureBox21's file dialog, then returns the Form10 that opens. It
    ''' waits until both the file exists and Form10 is open.
    ''' </summary>
    Private Shared Function Upload(main As Form1) As Form10
        Dim file = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".png")
        Ui.Answering(Sub()
                         Ui.Raise(main.PictureBox21, "OnClick")
                         Ui.PumpUntil(Function() IO.File.Exists(file) AndAlso Application.OpenForms.OfType(Of Form10)().Any())
                     End Sub, Ui.FileAnswer(file))
        ' The chosen path is stored in picturelocation, which the later byte comparison reads.
        Assert.Equal(file, Global.Pixel_Art_9.My.MySettings.Default.picturelocation)
        Return Application.OpenForms.OfType(Of Form10)().Single()
    End Function

    <Fact>
    Public Sub UploadShowsTheLinkTheHostGaveForThatImage()
        Ui.Run(Sub()
                   Dim main = Ui.MainForm()
                   Ui.Raise(main.PictureBox3, "OnClick")
                   main.Panel1.BackColor = Color.Purple
                   Dim window = Upload(main)
                   ' Button1 uploads the image. The link shown must be on the local host and must
                   ' serve back exactly the saved file's bytes.
                   window.Button1.PerformClick()
                   Assert.StartsWith(Ui.Hosts.Address & "/", window.TextBox1.Text)
                   Using client As New WebClient()
                       Assert.Equal(IO.File.ReadAllBytes(Global.Pixel_Art_9.My.MySettings.Default.picturelocation), client.DownloadData(window.TextBox1.Text))
                   End Using
                   window.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub CopyPutsTheLinkOnTheClipboard()
        Ui.Run(Sub()
                   ' Uses the My.Forms Form10 directly, with no upload, so the link can be set by
                   ' hand.
                   Dim window = Global.Pixel_Art_9.My.MyProject.Forms.Form10
                   window.Show()
                   window.TextBox1.Text = Ui.Hosts.Address & "/abc1234.png"
                   ' Copy shows one message box, which is answered with OK.
                   Ui.Answering(Sub() window.Button2.PerformClick(), Ui.Reply(DialogResult.OK))
                   Assert.Equal(Ui.Hosts.Address & "/abc1234.png", Clipboard.GetText())
                   window.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub FacebookNeedsALinkAndThenOpensTheShareWindow()
        Ui.Run(Sub()
                   Dim window = Global.Pixel_Art_9.My.MyProject.Forms.Form10
                   window.Show()
                   window.TextBox1.Text = ""
                   Dim shown As New List(Of String)
                   ' With an empty link, a single message asks for an upload first, and no Form5
                   ' may open.
                   Ui.Answering(Sub() window.Button4.PerformClick(), Ui.Reply(DialogResult.OK, shown))
                   Assert.Equal("Please upload an image first.", shown.Single())
                   Assert.False(Application.OpenForms.OfType(Of Form5)().Any())
                   window.TextBox1.Text = "http://example.test/abc.png"
                   window.Button4.PerformClick()
                   ' Mono's WebBrowser keeps no address without an engine: the link part is what the share address is built from.
                   Application.OpenForms.OfType(Of Form5)().Single().Close()
                   ' FBValue holds the link URL-encoded: ":" becomes %3A and "/" becomes %2F.
                   Assert.Equal("http%3A%2F%2Fexample.test%2Fabc.png", window.FBValue)
                   window.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub TwitterNeedsALinkAndThenOpensTheShareWindowOnItsAddress()
        Ui.Run(Sub()
                   Dim window = Global.Pixel_Art_9.My.MyProject.Forms.Form10
                   window.Show()
                   window.TextBox1.Text = ""
                   Dim shown As New List(Of String)
                   Ui.Answering(Sub() window.Button5.PerformClick(), Ui.Reply(DialogResult.OK, shown))
                   Assert.Equal("Please upload an image first.", shown.Single())
                   Assert.False(Application.OpenForms.OfType(Of Form5)().Any())
                   window.TextBox1.Text = "http://example.test/abc.png"
                   window.Button5.PerformClick()
                   Application.OpenForms.OfType(Of Form5)().Single().Close()
                   ' TWValue, unlike FBValue, keeps the link as typed.
                   Assert.Equal("http://example.test/abc.png", window.TWValue)
                   window.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub AHostAnswerWithoutTheLinksIsAnErrorAndLeavesNoLink()
        Ui.Run(Sub()
                   Dim settings = Global.Pixel_Art_9.My.MySettings.Default
                   Directory.CreateDirectory(Path.Combine(Ui.Pastes, "broken", "2"))
                   ' With imagehost pointed at /broken, the host answers the upload from this
                   ' file: an error element and no link.
                   IO.File.WriteAllText(Path.Combine(Ui.Pastes, "broken", "2", "upload.xml"), "<upload><error>no</error></upload>")
                   ' The advert.png that StartHosts wrote serves as the picture to upload.
                   Dim file = Path.Combine(Ui.Pastes, "advert.png")
                   settings.picturelocation = file
                   settings("imagehost") = Ui.Hosts.Address & "/broken"
                   Dim window = Global.Pixel_Art_9.My.MyProject.Forms.Form10
                   window.Show()
                   window.TextBox1.Text = ""
                   Dim shown As New List(Of String)
                   Try
                       Ui.Answering(Sub() window.Button1.PerformClick(), Ui.Reply(DialogResult.OK, shown))
                   Finally
                       ' Put back even if Answering fails, because every later start and upload
                       ' reads imagehost.
                       settings("imagehost") = Ui.Hosts.Address
                   End Try
                   Assert.Equal("An error has occured (Error Code MZE-7).", shown.Single())
                   ' The error leaves the link box empty.
                   Assert.Equal("", window.TextBox1.Text)
                   window.Close()
               End Sub)
    End Sub
End Class
