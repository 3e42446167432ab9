' Uploads the image whose path is stored in settings to an image host, pulls a link out of the XML
' reply into TextBox1, and lets the user copy that link or open a share page for it in Form5's
' browser. An upload has to fill TextBox1 before the copy or share buttons have a link to use. The
' share handlers stop with a message when TextBox1 is empty. FBValue and TWValue keep the last
' link sent to each share page.
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Web.HttpUtility
Imports System.Drawing.Imaging

Public Class Form10
    Public FBValue As String
    Public TWValue As String

    Private Function Upload(ByVal path As String) As String
        ' Any failure, from a missing file to a reply without the expected tags, jumps to Err,
        ' shows the message and makes the function return Nothing.
        On Error GoTo Err
        Const Key As String = "YOUR_IMGUR_API_KEY"
        Dim fs As System.IO.FileStream = System.IO.File.OpenRead(path)
        ' The upper bound is Length - 1 because VB array bounds are inclusive, so the buffer holds
        ' the whole file.
        Dim imageData As Byte() = New Byte(fs.Length - 1) {}
        fs.Read(imageData, 0, imageData.Length)
        fs.Close()
        ' The form-encoded body sends the Base64 of the file bytes as image, then key; Base64's +,
        ' / and = are percent-encoded so they survive form decoding.
        Dim parameters As String = System.Web.HttpUtility.UrlEncode("image", System.Text.Encoding.UTF8) & "=" &
                                   System.Web.HttpUtility.UrlEncode(System.Convert.ToBase64String(imageData)) & "&" &
                                   System.Web.HttpUtility.UrlEncode("key", System.Text.Encoding.UTF8) & "=" &
                                   System.Web.HttpUtility.UrlEncode(Key, System.Text.Encoding.UTF8)
        Dim request As System.Net.HttpWebRequest = DirectCast(System.Net.WebRequest.Create(My.Settings.imagehost & "/2/upload.xml"), System.Net.HttpWebRequest)
        request.Method = "POST"
        request.ContentType = "application/x-www-form-urlencoded"
        ' Sends the body at once instead of waiting for a 100-continue reply.
        request.ServicePoint.Expect100Continue = False
        Dim requestWriter As System.IO.StreamWriter = New System.IO.StreamWriter(request.GetRequestStream())
        requestWriter.Write(parameters)
        requestWriter.Close()
        Dim response As System.Net.WebResponse = request.GetResponse()
        Dim responseStream As System.IO.Stream = response.GetResponseStream()
        Dim responseReader As New System.IO.StreamReader(responseStream)
        Dim returnresult As String = responseReader.ReadToEnd()
        responseReader.Close()
        response.Close()
        Dim SplitOnce As String = Split(returnresult, "<original>", -1)(1)
        TextBox1.Text = SplitOnce.Split("<")(0)
        Dim SplitOnce2 As String = Split(returnresult, "<imgur_page>", -1)(1)
        ' The imgur_page value replaces the one set above, so TextBox1 ends up holding the page
        ' link.
        TextBox1.Text = SplitOnce2.Split("<")(0)
        Return returnresult
Err:
        MsgBox("An error has occured (Error Code MZE-7).", MsgBoxStyle.Critical, "An Error Has Occured")
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' The returned reply is discarded; the copy and share buttons read the link from TextBox1.
        Upload(My.Settings.picturelocation)
    End Sub

    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        Clipboard.SetText(TextBox1.Text)
        MsgBox("The image URL has been copied to your clipboard!", MsgBoxStyle.Information, "Image URL Copied")
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' The = comparison with Nothing is also true for empty text, so an empty box stops the
        ' share.
        If TextBox1.Text = Nothing Then
            MsgBox("Please upload an image first.", MsgBoxStyle.Information, "No Image Uploaded")
        Else
            Form5.Show()
            FBValue = TextBox1.Text
            FBValue = FBValue.Replace("/", "%2F")
            FBValue = FBValue.Replace(":", "%3A")
            Form5.WebBrowser1.Navigate("https://www.facebook.com/sharer/sharer.php?u=" & FBValue)
        End If
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If TextBox1.Text = Nothing Then
            MsgBox("Please upload an image first.", MsgBoxStyle.Information, "No Image Uploaded")
        Else
            Form5.Show()
            TWValue = TextBox1.Text
            ' The link goes into the url parameter unescaped, followed by a fixed, already-encoded
            ' text parameter.
            Form5.WebBrowser1.Navigate("http://twitter.com/share?url=" & TWValue & "&text=Created%20using%20Pixel%20Art%20by%20@ExampleStudio")
        End If
    End Sub
End Class
