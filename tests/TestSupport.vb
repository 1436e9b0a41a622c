Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading
Imports Radio_App.My

<Assembly: Apartment(ApartmentState.STA)>

''' <summary>
''' Starts the stand-in update server once for the whole run and points the program at it through
''' http_proxy, serving the program's own version unless a test says otherwise.
''' </summary>
<SetUpFixture>
Public Class UpdateServerSetup
    Public Shared VersionFile As String = Path.GetTempFileName()

    <OneTimeSetUp>
    Public Sub StartServer()
        Dim port As Integer = FreePort()
        ServeVersion(ProgramVersion)
        Dim server As New Thread(Sub() UpdateServer.Main(New String() {port.ToString(), VersionFile})) With {.IsBackground = True}
        server.Start()
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & port)
    End Sub

    ''' <summary>A port on 127.0.0.1 that nothing listens on.</summary>
    Public Shared Function FreePort() As Integer
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
    End Function

    ''' <summary>The version that Application.ProductVersion gives when the program runs as itself.</summary>
    Public Shared ReadOnly ProgramVersion As String = GetType(Radio_App.Radio).Assembly.GetCustomAttribute(Of AssemblyInformationalVersionAttribute)().InformationalVersion

    Public Shared Sub ServeVersion(ByVal version As String)
        File.WriteAllText(VersionFile, version)
    End Sub
End Class

''' <summary>
''' Each test starts from no saved default station and leaves no window of the program behind.
''' </summary>
Public MustInherit Class ProgramTest

    <SetUp>
    Public Sub ClearSettings()
        MySettings.Default.Reset()
    End Sub

    <TearDown>
    Public Sub CloseWindows()
        UpdateServerSetup.ServeVersion(UpdateServerSetup.ProgramVersion)
        MyProject.Forms.mini = Nothing
        MyProject.Forms.about = Nothing
        MyProject.Forms.Form1 = Nothing
        MyProject.Forms.Radio = Nothing
    End Sub

    Protected ReadOnly Property Radio As Radio_App.Radio
        Get
            Return MyProject.Forms.Radio
        End Get
    End Property

    Protected ReadOnly Property Mini As Radio_App.mini
        Get
            Return MyProject.Forms.mini
        End Get
    End Property

    Protected ReadOnly Property Options As Radio_App.Form1
        Get
            Return MyProject.Forms.Form1
        End Get
    End Property

    ''' <summary>Starts the program as its Main does and runs the action once its window is up.</summary>
    Protected Sub RunProgram(ByVal action As Action)
        Dim done As Boolean = False
        Dim onIdle As EventHandler = Sub(sender, e)
                                         If done Then Return
                                         done = True
                                         action()
                                         If Not MyProject.Forms.Radio.IsDisposed Then MyProject.Forms.Radio.Close()
                                     End Sub
        AddHandler System.Windows.Forms.Application.Idle, onIdle
        Try
            MyProject.Application.Run(New String() {})
        Finally
            RemoveHandler System.Windows.Forms.Application.Idle, onIdle
        End Try
    End Sub

    ''' <summary>Lets the program's own events run for a while.</summary>
    Protected Shared Sub Pump(ByVal milliseconds As Integer)
        Dim until As DateTime = DateTime.Now.AddMilliseconds(milliseconds)
        Do While DateTime.Now < until
            System.Windows.Forms.Application.DoEvents()
            Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>The message boxes open now, found among the open windows.</summary>
    Protected Shared Function MessageBoxes() As List(Of Form)
        Return System.Windows.Forms.Application.OpenForms.Cast(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
    End Function

    ''' <summary>
    ''' Answers the message boxes that come next, in turn, with the buttons named, and returns their
    ''' messages. A timer on this thread answers them, so it also reaches a box that is shown modally
    ''' on this thread; each box must be shown on the window's thread, not on a worker thread.
    ''' </summary>
    Protected Shared Function Answer(ByVal ParamArray buttons As String()) As String()
        Dim texts As New List(Of String)
        Dim answered As New List(Of Form)
        Dim problems As New List(Of String)
        Dim clicker As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler clicker.Tick, Sub()
                                     Dim box As Form = MessageBoxes().FirstOrDefault(Function(f) Not answered.Contains(f))
                                     If box Is Nothing OrElse texts.Count = buttons.Length Then Return
                                     Dim choices As List(Of Button) = box.Controls.OfType(Of Button)().ToList()
                                     If choices.Count = 0 Then Return
                                     Dim target As Button = choices.FirstOrDefault(Function(b) b.Text.Replace("&", "") = buttons(texts.Count))
                                     Dim text As String = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                                     If box.InvokeRequired Then problems.Add("shown off the window's thread: " & text)
                                     If target Is Nothing Then problems.Add("no " & buttons(texts.Count) & " button: " & text)
                                     texts.Add(text)
                                     answered.Add(box)
                                     box.Invoke(New Action(AddressOf If(target, choices(0)).PerformClick))
                                 End Sub
        clicker.Start()
        Dim until As DateTime = DateTime.Now.AddSeconds(15)
        Do While texts.Count < buttons.Length OrElse MessageBoxes().Intersect(answered).Any()
            If DateTime.Now > until Then Exit Do
            Pump(50)
        Loop
        clicker.Stop()
        Assert.That(texts.Count, [Is].EqualTo(buttons.Length), "message boxes answered before the time ran out")
        Assert.That(problems, [Is].Empty)
        Return texts.ToArray()
    End Function
End Class
