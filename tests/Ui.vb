Imports System.Collections.Concurrent
Imports System.IO
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

''' <summary>
''' Runs every test body on one STA thread, where the program's forms are created and their
''' messages pumped, and reaches the main form the way My.Application makes it.
''' </summary>
Module Ui
    Private Const Hidden As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly Worker As Thread = StartWorker()

    ''' <summary>The program's version, as its Application.ProductVersion gives it.</summary>
    Friend ReadOnly ProgramVersion As String = GetType(Pixel_Art_9.Form1).Assembly.GetCustomAttribute(Of AssemblyInformationalVersionAttribute)().InformationalVersion

    ''' <summary>The folder of the stand-in hosts (stubs/) that the program's two host settings name.</summary>
    Friend ReadOnly Pastes As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))).FullName
    Friend ReadOnly Hosts As HostStandIn.HostStandIn = StartHosts()

    Private Function StartHosts() As HostStandIn.HostStandIn
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        Dim port = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        Dim host As New HostStandIn.HostStandIn(Pastes, port)
        host.Start()
        Pixel_Art_9.My.MySettings.Default("pastehost") = host.Address
        Pixel_Art_9.My.MySettings.Default("imagehost") = host.Address
        ' Pastes that let every start go quietly: this very version, a help link and adverts.
        Paste("ygF43uYX", "<pa>" & ProgramVersion & "</pa>")
        Paste("WK3KpKLV", "#" & host.Address & "/download*")
        Paste("whg9n3H3", "<url>" & host.Address & "/help</url>")
        Paste("NNahf7zc", Adverts(Enumerable.Repeat(host.Address & "/advert.png", 10)))
        Using advert As New Bitmap(260, 40)
            advert.Save(Path.Combine(Pastes, "advert.png"))
        End Using
        Return host
    End Function

    ''' <summary>Puts text into the stand-in's paste of that ID.</summary>
    Sub Paste(id As String, text As String)
        File.WriteAllText(Path.Combine(Pastes, id), text)
    End Sub

    ''' <summary>The advert list paste of ten entries, each opened by its marker.</summary>
    Function Adverts(entries As IEnumerable(Of String)) As String
        Return String.Concat("!@#$%^&*()".Zip(entries, Function(marker, entry) marker & entry)) & "~"
    End Function

    Private Function StartWorker() As Thread
        Dim t As New Thread(Sub()
                                For Each a In Work.GetConsumingEnumerable()
                                    a()
                                Next
                            End Sub)
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    Sub Run(body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim done As New ManualResetEventSlim()
        Work.Add(Sub()
                     Try
                         body()
                     Catch ex As Exception
                         failure = ExceptionDispatchInfo.Capture(ex)
                     Finally
                         done.Set()
                     End Try
                 End Sub)
        done.Wait()
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>Lets queued messages and timers run for a while.</summary>
    Sub Pump(Optional milliseconds As Integer = 300)
        Dim until = Date.Now.AddMilliseconds(milliseconds)
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While Date.Now < until
    End Sub

    ''' <summary>Pumps messages until the condition holds.</summary>
    Sub PumpUntil(condition As Func(Of Boolean), Optional seconds As Integer = 10)
        Dim until = Date.Now.AddSeconds(seconds)
        Do Until condition()
            Assert.True(Date.Now < until, "timed out")
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>
    ''' The form that My.Application's OnCreateMainForm makes the main form, shown and loaded,
    ''' started with the given command line.
    ''' </summary>
    Function MainForm(ParamArray commandLine As String()) As Pixel_Art_9.Form1
        Dim app = Pixel_Art_9.My.MyProject.Application
        app.GetType().GetProperty("InternalCommandLine", Hidden).SetValue(app, Array.AsReadOnly(commandLine))
        app.GetType().GetMethod("OnCreateMainForm", Hidden).Invoke(app, Nothing)
        Dim main = CType(app.GetType().GetProperty("MainForm", Hidden).GetValue(app), Pixel_Art_9.Form1)
        If Not main.Visible Then
            main.Show()
            Pump()
        End If
        Return main
    End Function

    ''' <summary>Raises a control's event the way the control itself does, through its On... method.</summary>
    Sub Raise(target As Object, method As String, Optional args As EventArgs = Nothing)
        target.GetType().GetMethod(method, Hidden).Invoke(target, {If(args, EventArgs.Empty)})
    End Sub

    ''' <summary>
    ''' Runs body; each modal window it opens (a message box or a common dialog) is handed to the
    ''' next of answers, in turn.
    ''' </summary>
    Sub Answering(body As Action, ParamArray answers As Action(Of Form)())
        Dim answered As New List(Of Form)
        Dim timer As New Windows.Forms.Timer() With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.Modal AndAlso Not answered.Contains(f) AndAlso answered.Count < answers.Length Then
                                           answered.Add(f)
                                           answers(answered.Count - 1)(f)
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            body()
        Finally
            timer.Stop()
        End Try
        Assert.Equal(answers.Length, answered.Count)
    End Sub

    ''' <summary>The common dialog (ColorDialog, SaveFileDialog...) that an open modal window shows.</summary>
    Function DialogOf(Of T As CommonDialog)(window As Form) As T
        Return CType(window.GetType().GetField("owner", Hidden).GetValue(window), T)
    End Function

    ''' <summary>Answers a colour dialog with the given colour.</summary>
    Function Choose(c As Color) As Action(Of Form)
        Return Sub(window)
                   DialogOf(Of ColorDialog)(window).Color = c
                   window.DialogResult = DialogResult.OK
               End Sub
    End Function

    ''' <summary>Answers a file dialog with the given path, as if typed and confirmed.</summary>
    Function FileAnswer(path As String) As Action(Of Form)
        Return Sub(window)
                   Dim dialog = DialogOf(Of FileDialog)(window)
                   CType(GetType(FileDialog).GetField("fileNameComboBox", Hidden).GetValue(dialog), ComboBox).Text = path
                   CType(GetType(FileDialog).GetField("openSaveButton", Hidden).GetValue(dialog), Button).PerformClick()
               End Sub
    End Function

    ''' <summary>Answers a message box with the given button, adding its text to shown.</summary>
    Function Reply(result As DialogResult, Optional shown As List(Of String) = Nothing) As Action(Of Form)
        Return Sub(box)
                   If shown IsNot Nothing Then shown.Add(CStr(box.GetType().GetField("msgbox_text", Hidden).GetValue(box)))
                   box.DialogResult = result
               End Sub
    End Function

    ''' <summary>Holds Shift down or lets it go, as the X keyboard state that Control.ModifierKeys reads.</summary>
    Sub HoldShift(down As Boolean)
        Dim x11 = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUIX11")
        Dim keyboard = x11.GetField("Keyboard", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        Dim table = CType(keyboard.GetType().GetField("key_state_table", Hidden).GetValue(keyboard), Byte())
        table(Keys.ShiftKey) = If(down, CByte(&H80), CByte(0))
    End Sub

    ''' <summary>Whether two of the program's flat placeholder pictures are the same one.</summary>
    Function SamePicture(shown As Image, resource As Image) As Boolean
        Return CType(shown, Bitmap).GetPixel(0, 0) = CType(resource, Bitmap).GetPixel(0, 0)
    End Function
End Module
