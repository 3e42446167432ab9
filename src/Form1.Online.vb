' Checks a paste host for a newer version and a help link on a background worker, and shows one
' randomly chosen advert image. DoWork reads the version text and compares it with
' Application.ProductVersion. If they differ, it stores a download link in papublink and shows a
' tray balloon; clicking the balloon opens that link. It then fetches HelpURL. Timer3_Tick must
' create objRandom before it calls SynergyAdvertisingSystem, because GetRandomNumber uses it.
' Clicking SAS_Image opens the location the advert was loaded from.
Imports System.ComponentModel
Imports System.Net
Imports System.IO
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon

    ''' <summary>
    ''' Set by DoWork to the text between the first "&lt;url&gt;" and the next "&lt;" of the help
    ''' paste.
    ''' </summary>
    Public HelpURL As String
    ''' <summary>
    ''' Set only when the version check finds a mismatch, just before the balloon that opens it is
    ''' shown.
    ''' </summary>
    Public papublink As String
    ''' <summary>
    ''' Stays Nothing until Timer3_Tick assigns it, so GetRandomNumber fails if it is called
    ''' earlier.
    ''' </summary>
    Dim objRandom As Random
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        ' Errors in the version check go to the update label, which exits. When that happens, the
        ' help URL below is not fetched.
        On Error GoTo update
        ' ORs TLS 1.2 into the protocols already enabled instead of replacing them.
        ServicePointManager.SecurityProtocol = ServicePointManager.SecurityProtocol Or SecurityProtocolType.Tls12
        If My.Computer.Network.IsAvailable = True Then
            Dim request As HttpWebRequest = WebRequest.Create(My.Settings.pastehost & "/raw.php?i=ygF43uYX")
            Dim responsepa As HttpWebResponse = request.GetResponse
            Dim reader1 As New StreamReader(responsepa.GetResponseStream)
            Dim retrieveparesponse As String
            Dim currentversion As String
            retrieveparesponse = reader1.ReadToEnd
            reader1.Close()
            responsepa.Close()
            currentversion = Split(retrieveparesponse, "<pa>")(1).Split("<")(0)
            retrieveparesponse = Split(retrieveparesponse, "<pa>")(1).Split(" ")(0)
            Dim gpv As String = Application.ProductVersion
            If currentversion.Contains(gpv) Then
                My.Settings.updateavailable = "False"
            Else
                Dim request1 As HttpWebRequest = WebRequest.Create(My.Settings.pastehost & "/raw.php?i=WK3KpKLV")
                Dim response1 As WebResponse = request1.GetResponse
                Dim dataStream1 As IO.Stream = response1.GetResponseStream
                Dim reader2 As New IO.StreamReader(dataStream1)
                Dim responseFromServer1 As String = reader2.ReadToEnd()
                reader2.Close()
                response1.Close()
                ' Takes the link between the first "#" and the next "*" in the second paste.
                Me.papublink = Split(responseFromServer1, "#")(1).Split("*")(0)
                NotifyIcon1.BalloonTipTitle = "Update Available"
                NotifyIcon1.BalloonTipText = "Pixel Art " + retrieveparesponse + " is available for download. Click here to download it now."
                NotifyIcon1.BalloonTipIcon = ToolTipIcon.Info
                ' The tray icon must be visible before a balloon can appear on it.
                NotifyIcon1.Visible = True
                ' The balloon is a window of the form's own thread, not of this worker's.
                Me.BeginInvoke(Sub() NotifyIcon1.ShowBalloonTip(500))
            End If
        End If
        ' From here on, errors go to hp instead, so a failed help fetch reports its own code.
        On Error GoTo hp
        If My.Computer.Network.IsAvailable = True Then
            Dim request As HttpWebRequest = WebRequest.Create(My.Settings.pastehost & "/raw.php?i=whg9n3H3")
            Dim response As WebResponse = request.GetResponse
            Dim dataStream As IO.Stream = response.GetResponseStream
            Dim reader As New IO.StreamReader(dataStream)
            Dim responseFromServer As String = reader.ReadToEnd()
            reader.Close()
            response.Close()
            Me.HelpURL = Split(responseFromServer, "<url>")(1).Split("<")(0)
        End If
        Exit Sub


' Reached on any failure from the update check, including a network error or a missing "<pa>"
' marker.
update:
        MsgBox("An error has occured (Error Code MZE-B1x5).", MsgBoxStyle.Critical, "An Error Has Occured")
        ' Only requests cancellation. The code after each label still ends the method itself with
        ' Exit Sub or End Sub.
        BackgroundWorker1.CancelAsync()
        Exit Sub
' Reached only when the version check succeeded but the help URL fetch or parse failed.
hp:
        MsgBox("An error has occured (Error Code MZE-B1x9).", MsgBoxStyle.Critical, "An Error Has Occured")
        BackgroundWorker1.CancelAsync()
    End Sub
    Public Function GetRandomNumber(Optional ByVal Low As Integer = 1 _
            , Optional ByVal High As Integer = 10) As Integer
        ' Random.Next excludes its upper bound, so High + 1 makes High reachable. With the
        ' defaults, the result is 1 through 10. High + 1 overflows when High is Integer.MaxValue.
        Return objRandom.Next(Low, High + 1)
    End Function
    Public Sub SynergyAdvertisingSystem()
        On Error GoTo display
        ServicePointManager.SecurityProtocol = ServicePointManager.SecurityProtocol Or SecurityProtocolType.Tls12
' Any slot containing ">" jumps back here to draw a new number and download the list again. This
' repeats until a slot without ">" is drawn, or stops when every slot contains ">".
still:

        Dim AdvertisementNumber As Integer
        AdvertisementNumber = GetRandomNumber(1, 10)
        ' Label1 shows the drawn number, updated on every retry.
        Label1.Text = AdvertisementNumber.ToString

        ' Each retry through still downloads the list again, so edits on the host are seen
        ' mid-loop.
        Dim request As HttpWebRequest = WebRequest.Create(My.Settings.pastehost & "/raw.php?i=NNahf7zc")
        Dim response As WebResponse = request.GetResponse
        Dim dataStream As IO.Stream = response.GetResponseStream
        Dim reader As New IO.StreamReader(dataStream)
        Dim responseFromServer As String = reader.ReadToEnd()
        reader.Close()
        response.Close()
        Dim red As String = Split(responseFromServer, "!")(1).Split("@")(0)
        Dim yellow As String = Split(responseFromServer, "@")(1).Split("#")(0)
        Dim blue As String = Split(responseFromServer, "#")(1).Split("$")(0)
        Dim orange As String = Split(responseFromServer, "$")(1).Split("%")(0)
        Dim purple As String = Split(responseFromServer, "%")(1).Split("^")(0)
        Dim navyblue As String = Split(responseFromServer, "^")(1).Split("&")(0)
        Dim darkred As String = Split(responseFromServer, "&")(1).Split("*")(0)
        Dim aqua As String = Split(responseFromServer, "*")(1).Split("(")(0)
        Dim fuscia As String = Split(responseFromServer, "(")(1).Split(")")(0)
        Dim black As String = Split(responseFromServer, ")")(1).Split("~")(0)
        ' When every slot contains ">", no slot can be chosen. This exit is the only end to the
        ' retry loop, and it leaves the current image unchanged.
        If red.Contains(">") AndAlso yellow.Contains(">") AndAlso blue.Contains(">") AndAlso orange.Contains(">") AndAlso purple.Contains(">") AndAlso navyblue.Contains(">") AndAlso darkred.Contains(">") AndAlso aqua.Contains(">") AndAlso fuscia.Contains(">") AndAlso black.Contains(">") Then Exit Sub

        ' Maps the drawn number to that slot's marker in Label4; the chain below then dispatches
        ' on it. For example, 3 gives "#", which selects blue.
        If AdvertisementNumber = 1 Then
            Label4.Text = "!"
        End If
        If AdvertisementNumber = 2 Then
            Label4.Text = "@"
        End If
        If AdvertisementNumber = 3 Then
            Label4.Text = "#"
        End If
        If AdvertisementNumber = 4 Then
            Label4.Text = "$"
        End If
        If AdvertisementNumber = 5 Then
            Label4.Text = "%"
        End If
        If AdvertisementNumber = 6 Then
            Label4.Text = "^"
        End If
        If AdvertisementNumber = 7 Then
            Label4.Text = "&"
        End If
        If AdvertisementNumber = 8 Then
            Label4.Text = "*"
        End If
        If AdvertisementNumber = 9 Then
            Label4.Text = "("
        End If
        If AdvertisementNumber = 10 Then
            Label4.Text = ")"
        End If
        If Label4.Text = "!" Then
            If red.Contains(">") Then
                ' A slot containing ">" is never shown; a new number is drawn instead.
                GoTo still
            End If
            ' The PictureBox loads the image from the slot text as a path or URL.
            SAS_Image.ImageLocation = red
        ElseIf Label4.Text = "@" Then
            If yellow.Contains(">") Then
                GoTo still
            End If
            SAS_Image.ImageLocation = yellow
        ElseIf Label4.Text = "#" Then
            If blue.Contains(">") Then
                GoTo still
            End If
            SAS_Image.ImageLocation = blue
        ElseIf Label4.Text = "$" Then
            If orange.Contains(">") Then
                GoTo still
            End If
            SAS_Image.ImageLocation = orange
        ElseIf Label4.Text = "%" Then
            If purple.Contains(">") Then
                GoTo still
            End If
            SAS_Image.ImageLocation = purple
        ElseIf Label4.Text = "^" Then
            If navyblue.Contains(">") Then
                GoTo still
            End If
            SAS_Image.ImageLocation = navyblue
        ElseIf Label4.Text = "&" Then
            If darkred.Contains(">") Then
                GoTo still
            End If
            SAS_Image.ImageLocation = darkred
        ElseIf Label4.Text = "*" Then
            If aqua.Contains(">") Then
                GoTo still
            End If
            SAS_Image.ImageLocation = aqua
        ElseIf Label4.Text = "(" Then
            If fuscia.Contains(">") Then
                GoTo still
            End If
            SAS_Image.ImageLocation = fuscia
        ElseIf Label4.Text = ")" Then
            If black.Contains(">") Then
                GoTo still
            End If
            SAS_Image.ImageLocation = black
        End If
        Exit Sub
' Reached on any download or parse failure, and when objRandom is still Nothing. SAS_Image is left
' as it was.
display:
        MsgBox("An error has occured (Error Code MZE-B1x8).", MsgBoxStyle.Critical, "An Error Has Occured")
        Exit Sub
    End Sub

    ''' <summary>
    ''' The update balloon's "Click here to download it now" opens the link DoWork fetched.
    ''' </summary>
    Private Sub NotifyIcon1_BalloonTipClicked(sender As Object, e As EventArgs) Handles NotifyIcon1.BalloonTipClicked
        ' The shell opens the link fetched by DoWork.
        Process.Start(papublink)
    End Sub

    ''' <summary>
    ''' Form1_Load starts Timer3 once the worker runs; the advert is shown once.
    ''' </summary>
    Private Sub Timer3_Tick(sender As Object, e As EventArgs) Handles Timer3.Tick
        Timer3.Enabled = False
        ' This must be created before the call below, which draws through GetRandomNumber.
        objRandom = New Random()
        SynergyAdvertisingSystem()
    End Sub

    Private Sub SAS_Image_Click(sender As Object, e As EventArgs) Handles SAS_Image.Click
        ' Passes the advert's image location to the shell, so the image click opens the same
        ' address the picture came from.
        Process.Start(SAS_Image.ImageLocation)
    End Sub
End Class
