' Shared helpers: FilterName strips characters Windows forbids in file names, GetGtaFolder reads
' the game's install folder from the registry, and CheckForUpdates runs a version check off the UI
' thread. CheckForUpdates starts a BackgroundWorker whose DoWork handler downloads a version
' number and packs the pair {update found, silent} into e.Result. The completion handler runs on
' the starting thread when that thread has a synchronization context, unpacks the pair to show the
' update dialog or a message, then disposes the worker.
Imports System.ComponentModel
Imports System.IO
Imports System.Net
Module Tools
    Public rm As New System.Resources.ResourceManager("ENBSeries_Configurator_for_GTA_SA.Resources", System.Reflection.Assembly.GetExecutingAssembly)

#Region "Functions"
    Public Function FilterName(ByVal Name As String) As String
        Dim BadChars As Char() = {ControlChars.Quote, ":"c, "|"c, "\"c, "/"c, "?"c, "*"c, ">"c, "<"c}

        If String.IsNullOrEmpty(Name) Then Return ""

        Dim Filtered As String = ""
        For y As Integer = 0 To Name.Length - 1
            ' Round-trips each character through its ANSI code, so the result holds only
            ' characters the current code page can represent.
            Filtered &= Chr(Asc(Name(y)))
        Next

        For i As Integer = 0 To BadChars.Length - 1
            Filtered = Filtered.Replace(BadChars(i), "")
        Next

        Return Filtered
    End Function
    Public Function GetGtaFolder() As String
        Dim GtaPath = ""
        Try
            GtaPath = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Rockstar Games\GTA San Andreas\Installation", "ExePath", "")
            ' A 32-bit install on 64-bit Windows registers under Wow6432Node, so that key is tried
            ' when the first lookup yields nothing.
            If String.IsNullOrEmpty(GtaPath) Then GtaPath = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Wow6432Node\Rockstar Games\GTA San Andreas\Installation", "ExePath", "")

            If String.IsNullOrEmpty(GtaPath) = False Then
                GtaPath = GtaPath.Replace(ControlChars.Quote, "")

                If GtaPath <> "" Then
                    ' ExePath names the executable itself, so its parent directory is the game
                    ' folder.
                    Return My.Computer.FileSystem.GetParentPath(GtaPath)
                End If
            End If
        Catch ex As Exception

        End Try
        Return ""

    End Function

    Public Sub CheckForUpdates(Optional ByVal Silent As Boolean = True)
        Dim Worker As New BackgroundWorker
        AddHandler Worker.DoWork, AddressOf CheckForUpdatesAsync
        AddHandler Worker.RunWorkerCompleted, AddressOf CheckForUpdatesDone
        Worker.RunWorkerAsync(Silent)

    End Sub
    Private Sub CheckForUpdatesAsync(ByVal bgw As BackgroundWorker, ByVal e As DoWorkEventArgs)

        Dim wRequest As HttpWebRequest = HttpWebRequest.Create("http://configurator.example/enb/version/version.dat")
        Dim wResponse As HttpWebResponse = Nothing
        ' Preset so that any exception below still yields "no update" together with the caller's
        ' Silent flag.
        e.Result = {False, CBool(e.Argument)}

        Try
            wResponse = wRequest.GetResponse

            Dim Data As Stream = wResponse.GetResponseStream
            Dim Length As Long = 1
            Dim ByteArray(2 ^ 20) As Byte

            Dim sbData As New System.Text.StringBuilder
            ' Read returns 0 at the end of the stream, which ends the loop.
            Do While Length > 0
                Length = Data.Read(ByteArray, 0, ByteArray.Length)
                sbData.Append(System.Text.Encoding.ASCII.GetString(ByteArray, 0, Length))
            Loop

            Dim Value As Integer = 0

            If Integer.TryParse(sbData.ToString(), Value) Then
                ' The server's number has one digit for each part after the major one: 1100 is 1.1.0.0.
                If New Version(Value \ 1000, (Value \ 100) Mod 10, (Value \ 10) Mod 10, Value Mod 10) > My.Application.Info.Version Then e.Result(0) = True
            End If

        Catch ex As Exception
        Finally
            If wResponse IsNot Nothing Then wResponse.Close()
        End Try
    End Sub

    Private Sub CheckForUpdatesDone(ByVal bgw As BackgroundWorker, ByVal e As RunWorkerCompletedEventArgs)
        ' Unpacks the two-element array set in CheckForUpdatesAsync.
        Dim UpdateAvailable As Boolean = e.Result(0), Silent As Boolean = e.Result(1)
        If UpdateAvailable Then
            ConfigForm.ShowUpdateDialog()
        Else
            If Silent = False Then MsgBox("At the moment no newer version is available.", MsgBoxStyle.Information)
        End If

        bgw.Dispose()
    End Sub
#End Region

End Module
