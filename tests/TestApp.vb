Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

''' <summary>
''' One test's program: an app-data folder (with the Configs folder the setup lays there), a
''' profile folder and a game folder of its own, and the main window as the program opens it,
''' the My.Forms default instance, on the test's thread.
''' </summary>
Public NotInheritable Class TestApp
    Implements IDisposable

    Public ReadOnly Root As String = Path.Combine(Path.GetTempPath(), "enbcfg-" & Guid.NewGuid.ToString("N"))
    Public ReadOnly AppData As String = Path.Combine(Root, "ENBSeries Configurator for GTA San Andreas")
    Public ReadOnly Profiles As String = Path.Combine(AppData, "Profiles")
    Public ReadOnly Configs As String = Path.Combine(AppData, "Configs")
    Public ReadOnly Game As String = Path.Combine(Root, "GTA San Andreas")
    Private ReadOnly OldContext As SynchronizationContext = SynchronizationContext.Current
    Private ReadOnly Timers As New List(Of System.Windows.Forms.Timer)
    Private ReadOnly OldProxy As IWebProxy = WebRequest.DefaultWebProxy
    Private Server As Process

    ''' <summary>
    ''' Without a settings.ini the program takes it for its first run.
    ''' </summary>
    Public Sub New(Optional ByVal WriteSettings As Boolean = True, Optional ByVal MainProfile As String = "", Optional ByVal AutoSave As Boolean = False)
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Root)
        Directory.CreateDirectory(Profiles)
        Directory.CreateDirectory(Game)
        Directory.CreateDirectory(Configs)
        For Each F In Directory.GetFiles(RepoPath("src/Configs"))
            File.Copy(F, Path.Combine(Configs, Path.GetFileName(F)))
        Next
        If WriteSettings Then
            File.WriteAllText(Path.Combine(AppData, "settings.ini"), "[GTA]" & vbCrLf & "GtaPath=" & Game & vbCrLf & "[Profile]" & vbCrLf & "ProfilePath=" & Profiles & vbCrLf &
                              "MainProfile=" & MainProfile & vbCrLf & "AutoSave=" & AutoSave & vbCrLf & "[Update]" & vbCrLf & "CheckForUpdates=False" & vbCrLf)
        End If
        ' Background workers hand their results back through the Windows Forms context, as in
        ' the program.
        SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext)
    End Sub

    Public Shared Function RepoPath(ByVal RelativePath As String) As String
        Return Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../..", RelativePath))
    End Function

    ''' <summary>
    ''' Writes a profile file as the program saves it.
    ''' </summary>
    Public Function AddProfileFile(ByVal Name As String, ByVal Enb As ENBSettings) As String
        Dim FileName As String = Path.Combine(Profiles, Name & ".ini")
        Enb.SaveToFile(FileName)
        Return FileName
    End Function

    ''' <summary>
    ''' Starts the web stand-in on a free port, serving the given folder, and sends the program's
    ''' requests to it as http_proxy does in the start command.
    ''' </summary>
    Public Sub StartWebServer(ByVal DataFolder As String)
        Dim Probe As New TcpListener(IPAddress.Loopback, 0)
        Probe.Start()
        Dim Port As Integer = CType(Probe.LocalEndpoint, IPEndPoint).Port
        Probe.Stop()
        Server = Process.Start(New ProcessStartInfo(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WebServer.exe"), Port & " """ & DataFolder & """") With {.UseShellExecute = False})
        WaitFor(Function()
                    Try
                        Using Client As New TcpClient("127.0.0.1", Port)
                        End Using
                        Return True
                    Catch ex As SocketException
                        Return False
                    End Try
                End Function)
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & Port)
    End Sub

    Public ReadOnly Property Form As ConfigForm
        Get
            Return App.Forms.ConfigForm
        End Get
    End Property

    Public Function Open() As ConfigForm
        Form.Show()
        Pump()
        Return Form
    End Function

    Public Shared Sub Pump(Optional ByVal Milliseconds As Integer = 50)
        Dim Until As Date = Date.Now.AddMilliseconds(Milliseconds)
        Do
            Application.DoEvents()
            Thread.Sleep(10)
        Loop While Date.Now < Until
    End Sub

    ''' <summary>
    ''' Pumps messages until the condition holds, for at most 20 seconds.
    ''' </summary>
    Public Shared Sub WaitFor(ByVal Condition As Func(Of Boolean))
        Dim Until As Date = Date.Now.AddSeconds(20)
        Do Until Condition() OrElse Date.Now > Until
            Pump(20)
        Loop
        Assert.True(Condition(), "Condition not met in time")
    End Sub

    ''' <summary>
    ''' A modal dialog or message box blocks the test's thread in its own message loop; this
    ''' answers it from there once an open form of that type name shows.
    ''' </summary>
    Public Sub Answer(ByVal FormTypeName As String, ByVal Act As Action(Of Form))
        Dim T As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler T.Tick, Sub()
                               For Each F As Form In Application.OpenForms
                                   If F.GetType.Name = FormTypeName AndAlso F.Visible Then
                                       T.Stop()
                                       Act(F)
                                       Exit For
                                   End If
                               Next
                           End Sub
        Timers.Add(T)
        T.Start()
    End Sub

    ''' <summary>
    ''' Answers the next message box by clicking the button with the given text.
    ''' </summary>
    Public Sub AnswerMessageBox(ByVal ButtonText As String, Optional ByVal Shown As List(Of String) = Nothing)
        Answer("MessageBoxForm", Sub(F)
                                     If Shown IsNot Nothing Then Shown.Add(F.Text)
                                     For Each C As Control In F.Controls
                                         If TypeOf C Is Button AndAlso C.Text.Replace("&", "") = ButtonText Then CType(C, Button).PerformClick()
                                     Next
                                 End Sub)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each T In Timers
            T.Dispose()
        Next
        ' No unsaved-changes prompt on the way out.
        App.Forms.ConfigForm.Text = ""
        App.Forms.ConfigForm = Nothing
        App.Forms.SaveAsDialog = Nothing
        App.Forms.NewProfileDialog = Nothing
        App.Forms.SettingsDialog = Nothing
        App.Forms.UpdateDialog = Nothing
        App.Forms.AutoConfigDialog = Nothing
        App.Forms.AutoConfigActionDialog = Nothing
        App.Forms.AboutEnbCfg = Nothing
        App.Forms.FirstRunDialog = Nothing
        SynchronizationContext.SetSynchronizationContext(OldContext)
        WebRequest.DefaultWebProxy = OldProxy
        If Server IsNot Nothing Then Server.Kill()
        Environment.SetEnvironmentVariable("GPUZ_CARD", Nothing)
        Try
            Directory.Delete(Root, True)
        Catch ex As IOException
        End Try
    End Sub
End Class
