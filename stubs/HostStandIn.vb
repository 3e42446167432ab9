' Stand-in for the two outside servers Pixel Art calls, which can't be had here: the paste host
' (GET /raw.php?i=ID answers the text of paste ID) and the image host (POST /2/upload.xml takes an
' image and answers where it is kept). It serves one folder on 127.0.0.1: paste ID is the file named
' ID there, an upload is stored there, and GET of any other path serves that file from the folder.
' Run: HostStandIn.exe <folder> <port>
Imports System.IO
Imports System.Net
Imports System.Security.Cryptography
Imports System.Threading

Public Class HostStandIn
    Private ReadOnly folder As String
    Private ReadOnly listener As New HttpListener()

    ''' <summary>The address the stand-in answers on, without a trailing slash.</summary>
    Public ReadOnly Property Address As String

    Public Sub New(folder As String, port As Integer)
        Me.folder = Path.GetFullPath(folder)
        Address = "http://127.0.0.1:" & port
        listener.Prefixes.Add(Address & "/")
    End Sub

    Public Sub Start()
        listener.Start()
        Dim serving As New Thread(AddressOf Serve) With {.IsBackground = True}
        serving.Start()
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    Private Sub Serve()
        Do While listener.IsListening
            Dim context As HttpListenerContext
            Try
                context = listener.GetContext()
            Catch ex As HttpListenerException
                Exit Do
            Catch ex As ObjectDisposedException
                Exit Do
            End Try
            Try
                Answer(context)
            Catch ex As Exception
                context.Response.StatusCode = 500
            End Try
            context.Response.Close()
        Loop
    End Sub

    Private Sub Answer(context As HttpListenerContext)
        Dim request = context.Request
        Dim name As String
        If request.HttpMethod = "POST" AndAlso request.Url.AbsolutePath = "/2/upload.xml" Then
            Dim form As String
            Using reader As New StreamReader(request.InputStream)
                form = reader.ReadToEnd()
            End Using
            Dim image = Convert.FromBase64String(Web.HttpUtility.ParseQueryString(form)("image"))
            Using sha As SHA1 = SHA1.Create()
                name = BitConverter.ToString(sha.ComputeHash(image)).Replace("-", "").Substring(0, 7).ToLowerInvariant() & ".png"
            End Using
            File.WriteAllBytes(Path.Combine(folder, name), image)
            ' The stand-in has no page of its own for an image: its page is the image itself.
            Dim link = Address & "/" & name
            Write(context, "text/xml", "<?xml version=""1.0"" encoding=""utf-8""?>" &
                  "<upload><image><hash>" & Path.GetFileNameWithoutExtension(name) & "</hash></image>" &
                  "<links><original>" & link & "</original><imgur_page>" & link & "</imgur_page></links></upload>")
            Return
        End If
        If request.Url.AbsolutePath = "/raw.php" Then
            name = request.QueryString("i")
        Else
            name = Uri.UnescapeDataString(request.Url.AbsolutePath.TrimStart("/"c))
        End If
        Dim stored = Path.GetFullPath(Path.Combine(folder, name))
        If name = "" OrElse Not stored.StartsWith(folder) OrElse Not File.Exists(stored) Then
            context.Response.StatusCode = 404
            Return
        End If
        context.Response.ContentType = If(request.Url.AbsolutePath = "/raw.php", "text/plain", "application/octet-stream")
        Dim data = File.ReadAllBytes(stored)
        context.Response.OutputStream.Write(data, 0, data.Length)
    End Sub

    Private Shared Sub Write(context As HttpListenerContext, type As String, text As String)
        context.Response.ContentType = type
        Dim data = System.Text.Encoding.UTF8.GetBytes(text)
        context.Response.OutputStream.Write(data, 0, data.Length)
    End Sub

    Public Shared Sub Main(args As String())
        Dim host As New HostStandIn(args(0), CInt(args(1)))
        host.Start()
        Console.WriteLine("Serving " & host.folder & " on " & host.Address)
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Class
