''' <summary>
''' Runs a two-stage background job that picks a stored configuration for the local graphics card
''' and installs it as the "autoconfig" profile. On Load, BgwHardware runs gpuz.exe to dump card
''' data to videocard.xml and parses four clock and shader values. Its completion handler then
''' either downloads the configuration list and the chosen file through BgwOnline, or reads the
''' local list, depending on OnlineMode. GetMatchingConfig scores every listed clock triple against
''' the card, and LoadAutoConfig applies the winning file on the UI thread. Worker threads touch the
''' controls only through the asynchronous setters, and a close requested while a worker is busy is
''' held back until the worker stops.
''' </summary>
Public Class AutoConfigActionDialog
    ''' <summary>
    ''' Holds the values parsed from the dump; each TryParse call overwrites its default and writes
    ''' 0 when the text does not parse, so a 0 clock later means an undetermined value.
    ''' </summary>
    Private Class VideocardInfo
        Public CoreClock As Integer = -1
        Public MemoryClock As Integer = -1
        Public ShaderClock As Integer = -1
        Public ShaderModel As Double = 1.0
    End Class

    ''' <summary>
    ''' Chooses the second stage: True downloads the list and the matching file, while False reads
    ''' Settings.ConfigurationsFile only; it must be set before Load, because it is read when the
    ''' hardware worker completes.
    ''' </summary>
    Public OnlineMode As Boolean = True

    Private Delegate Sub StatusDelegate(ByVal value As String)
    Private Delegate Sub TitleDelegate(ByVal value As String)
    Private Delegate Sub ProgressDelegate(ByVal value As Integer)
    Private StatusDlg As StatusDelegate = AddressOf SetStatus
    Private TitleDlg As TitleDelegate = AddressOf SetTitle
    Private ProgressDlg As ProgressDelegate = AddressOf SetProgress

    ''' <summary>
    ''' Callable from either thread; on a worker thread BeginInvoke queues this same method on the
    ''' UI thread without waiting, where InvokeRequired is False and the label is written directly.
    ''' </summary>
    Private Sub SetStatus(ByVal Status As String)

        If Me.InvokeRequired = True Then
            Me.BeginInvoke(StatusDlg, {Status})
        Else
            LStatus.Text = Status
        End If

    End Sub

    Private Sub SetTitle(ByVal Title As String)

        If Me.InvokeRequired = True Then
            Me.BeginInvoke(TitleDlg, {Title})
        Else
            LTitle.Text = Title
        End If

    End Sub

    ''' <summary>
    ''' Uses the same marshalling as SetStatus; a value of 0 switches the bar to Marquee for
    ''' indeterminate work and any other value switches it to Blocks, so 25 shows a quarter-filled
    ''' bar.
    ''' </summary>
    Private Sub SetProgress(ByVal value As Integer)

        If Me.InvokeRequired = True Then
            Me.BeginInvoke(ProgressDlg, {value})
        Else
            Me.Progress.Value = value
            If value = 0 Then
                Progress.Style = ProgressBarStyle.Marquee
            Else
                Progress.Style = ProgressBarStyle.Blocks
            End If
        End If

    End Sub

    ''' <summary>
    ''' The write-only wrappers let worker code assign StatusAsync, TitleAsync and ProgressAsync;
    ''' each simply forwards to its setter.
    ''' </summary>
    Private WriteOnly Property StatusAsync() As String
        Set(ByVal value As String)
            SetStatus(value)
        End Set
    End Property

    Private WriteOnly Property TitleAsync() As String
        Set(ByVal value As String)
            SetTitle(value)
        End Set
    End Property

    Private WriteOnly Property ProgressAsync() As Integer
        Set(ByVal value As Integer)
            SetProgress(value)
        End Set
    End Property

    Private Sub AutoConfigActionDialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BCancel.Text = "Cancel"

        DetectHardware()
    End Sub

    ''' <summary>
    ''' While a worker runs, the close is vetoed and cancellation is requested; a completion handler
    ''' that ends the dialog calls Close again, which arrives here with no worker busy and sets
    ''' DialogResult to Cancel.
    ''' </summary>
    Private Sub AutoConfigActionDialog_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        If BgwHardware.IsBusy Or BgwOnline.IsBusy Then
            BgwHardware.CancelAsync()
            BgwOnline.CancelAsync()
            LStatus.Text = "Cancelling..."
            e.Cancel = True
        Else
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End If
    End Sub

    Private Sub BCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BCancel.Click
        Me.Close()
    End Sub

    Private Sub DetectHardware()
        Me.Progress.Value = 0
        ' Marquee shows indeterminate progress while the external tool runs.
        Me.Progress.Style = ProgressBarStyle.Marquee

        BgwHardware.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Any failure shows a message and returns with e.Result still Nothing, which the completion
    ''' handler treats as a reason to close; only a full parse sets e.Result to a VideocardInfo.
    ''' </summary>
    Private Sub BgwHardware_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BgwHardware.DoWork
        Dim Process As Process
        Dim Info As VideocardInfo

        TitleAsync = "Detecting hardware configuration"
        StatusAsync = "Executing GPU-Z..."
        e.Result = Nothing

        Try
            Dim ProcessInfo As New ProcessStartInfo(My.Application.Info.DirectoryPath + "\gpuz.exe", "-dump videocard.xml")
            ' The runas verb asks the shell to start the tool elevated, so a declined elevation
            ' prompt surfaces as the exception caught below.
            ProcessInfo.Verb = "runas"
            ProcessInfo.WorkingDirectory = My.Application.Info.DirectoryPath
            Process = System.Diagnostics.Process.Start(ProcessInfo)

            ' Polls every 250 ms until the tool exits; cancellation is not checked during this
            ' wait.
            While Process.HasExited = False
                System.Threading.Thread.Sleep(250)
            End While
            Process.Dispose()
        Catch ex As Exception
            MsgBox("Unable to run GPU-Z: " + vbCrLf + vbCrLf + ex.Message, MsgBoxStyle.Critical)
            Return
        End Try

        StatusAsync = "Analyzing hardware configuration..."

        If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath + "\videocard.xml") = False Then
            MsgBox("The hardware information file is missing." + vbCrLf + vbCrLf + _
                   "Possible fixes:" + vbCrLf + vbCrLf + _
                   "- Check if GPU-Z version 0.3.8 is located inside the application folder (as gpuz.exe)" + vbCrLf + _
                   "- Try running ENBSeries Configurator as administrator" + vbCrLf + _
                   "- Check the application's permission settings", MsgBoxStyle.Critical)
            Return
        End If

        Info = New VideocardInfo

        ' This is the only cancellation point in this worker, and it is reached after the tool has
        ' finished and the dump file was found.
        If BgwHardware.CancellationPending Then
            e.Cancel = True
            Return
        End If

        Try
            Dim XMLDoc As New Xml.XmlDocument
            XMLDoc.Load(My.Application.Info.DirectoryPath + "\videocard.xml")

            ' Expects a gpuz_dump root with a card element; a missing element yields Nothing, and
            ' the member access that follows throws into the catch below.
            Dim GPUZDump As Xml.XmlNode = XMLDoc.SelectSingleNode("gpuz_dump")
            Dim Card As Xml.XmlNode = GPUZDump.SelectSingleNode("card")

            ' Unparsable text leaves 0 in the field, for example "N/A" for clockshader gives
            ' ShaderClock 0, which LoadAutoConfig reports as an incomplete detection.
            Integer.TryParse(Card.SelectSingleNode("clockgpu").InnerText, Info.CoreClock)
            Integer.TryParse(Card.SelectSingleNode("clockmem").InnerText, Info.MemoryClock)
            Integer.TryParse(Card.SelectSingleNode("clockshader").InnerText, Info.ShaderClock)
            Double.TryParse(Card.SelectSingleNode("shadermodel").InnerText, Info.ShaderModel)

        Catch ex As Exception
            MsgBox("An error occurred while parsing the hardware information file." + vbCrLf + vbCrLf + ex.Message, MsgBoxStyle.Critical)
            Return
        End Try

        e.Result = Info
    End Sub

    Private Sub BgwHardware_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BgwHardware.RunWorkerCompleted
        Dim Info As AutoConfigActionDialog.VideocardInfo

        ' Reading e.Result on a cancelled run would throw, so the cancel case is handled first.
        If e.Cancelled Then
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Me.Close()
            Return
        End If

        Info = e.Result

        If Info Is Nothing Then
            Me.Close()
            Return
        End If

        ' Both branches start on the UI thread; the online branch continues in a second worker,
        ' while the offline branch finishes synchronously.
        If OnlineMode = True Then
            RetrieveOnlineConfigs(Info)
        Else
            RetrieveOfflineConfigs(Info)
        End If
    End Sub


    Private Sub RetrieveOnlineConfigs(ByVal info As VideocardInfo)

        LTitle.Text = "Retrieving a matching configuration"
        LStatus.Text = "Connecting to the auto-configuration database..."

        BgwOnline.RunWorkerAsync(info)

    End Sub

    ''' <summary>
    ''' Downloads the list, matches it, downloads the chosen file, stores it locally and records its
    ''' clock triple; each failure shows a message and sets e.Cancel, so the completion handler
    ''' closes the dialog instead of reading e.Result.
    ''' </summary>
    Private Sub BgwOnline_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BgwOnline.DoWork
        Dim Info As VideocardInfo = e.Argument
        Dim ConfigsList As String
        Dim Request As System.Net.WebRequest
        Dim Response As System.Net.WebResponse = Nothing

        Try
            Request = System.Net.WebRequest.Create("http://configs.example/enb/config/configs.dat")
        Catch ex As Exception
            MsgBox("Unable to connect to the auto-configuration database. Check your internet connection or obtain the latest version of this application and then select offline auto-configuration mode.", MsgBoxStyle.Exclamation)
            e.Cancel = True
            Return
        End Try

        ConfigsList = ""

        StatusAsync = "Retrieving auto-configurations list..."

        Try
            Response = Request.GetResponse()
            Dim Stream As System.IO.Stream = Response.GetResponseStream

            ' Starting at 1 makes the loop run at least once; Read returning 0 marks the end of
            ' the stream.
            Dim ReadBytes As Int64 = 1
            Dim Bytes(1024 * 1024) As Byte

            Dim StringBuilder As New System.Text.StringBuilder

            While ReadBytes > 0
                If BgwOnline.CancellationPending Then
                    e.Cancel = True
                    Return
                End If

                ReadBytes = Stream.Read(Bytes, 0, Bytes.Length)
                ' Each chunk is decoded as ASCII on its own, so the list is expected to be plain
                ' ASCII text.
                StringBuilder.Append(System.Text.ASCIIEncoding.ASCII.GetString(Bytes, 0, ReadBytes))
            End While

            ConfigsList = StringBuilder.ToString
        Catch ex As Exception
            MsgBox("An error occurred while retrieving information from the auto-configuration database." + vbCrLf + vbCrLf + _
                   "Error message: " + ex.Message + vbCrLf + vbCrLf + _
                   "Download the latest version of this application and then select offline auto-configuration mode.", MsgBoxStyle.Exclamation)
            e.Cancel = True
            Return
        Finally
            If Response IsNot Nothing Then Response.Close()
        End Try

        If ConfigsList.Length > 0 Then
            Dim MatchingCfg() As Integer = GetMatchingConfig(Info, ConfigsList)

            If BgwOnline.CancellationPending Then
                e.Cancel = True
                Return
            End If

            StatusAsync = "Downloading the best matching configuration..."

            ' Settings derives the file name from the three clocks returned by the matcher.
            Dim ConfigName As String = Settings.GetConfigurationFileName(MatchingCfg)

            Try
                Request = System.Net.WebRequest.Create("http://configs.example/enb/config/" + ConfigName)
            Catch ex As Exception
                MsgBox("Unable to download the matching configuration.", MsgBoxStyle.Exclamation)
                e.Cancel = True
                Return
            End Try

            Dim ConfigData As String = ""

            Try
                Response = Request.GetResponse()
                Dim Stream As System.IO.Stream = Response.GetResponseStream

                Dim ReadBytes As Int64 = 1
                Dim Bytes(1024 * 1024) As Byte

                Dim StringBuilder As New System.Text.StringBuilder
                Dim Downloaded As Int64 = 0
                ' ContentLength is -1 when the server sends no length; in that case the bar is not
                ' updated until the final 100.
                Dim Length As Int64 = Response.ContentLength

                While ReadBytes > 0
                    If BgwOnline.CancellationPending Then
                        e.Cancel = True
                        Return
                    End If

                    ReadBytes = Stream.Read(Bytes, 0, Bytes.Length)
                    Downloaded += ReadBytes
                    If Length > 0 Then
                        ' The percentage comes from the bytes read so far, e.g. 300000 of 1200000
                        ' gives 25; a value that rounds to 0 switches the bar to Marquee until the
                        ' next chunk.
                        ProgressAsync = Math.Round((Downloaded / Length) * 100)
                    End If

                    StringBuilder.Append(System.Text.ASCIIEncoding.ASCII.GetString(Bytes, 0, ReadBytes))
                End While

                ProgressAsync = 100

                ConfigData = StringBuilder.ToString
            Catch ex As Exception
                MsgBox("Unable to download the matching configuration.", MsgBoxStyle.Exclamation)
                e.Cancel = True
                Return
            Finally
                If Response IsNot Nothing Then Response.Close()
            End Try

            ' The result is set before saving; a save failure sets e.Cancel, so the completion
            ' handler never reads it.
            e.Result = {Info, ConfigName}

            ' Try to save the configurations to the harddrive
            Try
                If My.Computer.FileSystem.DirectoryExists(Settings.ConfigurationsFolder) = False Then
                    My.Computer.FileSystem.CreateDirectory(Settings.ConfigurationsFolder)
                End If

                My.Computer.FileSystem.WriteAllText(Settings.ConfigurationsFolder + "\" + ConfigName, ConfigData, False)

                ' Try to save a new configurations file (in case this is a new reference)
                Dim ConfigsFileContent As String = My.Computer.FileSystem.ReadAllText(Settings.ConfigurationsFile)
                ' Builds a tab-separated triple in the layout GetMatchingConfig parses and appends
                ' it after a CRLF so it forms its own line; the Contains test keeps a triple that
                ' is already listed from being added twice.
                Dim ConfigsFileReference As String = MatchingCfg(0) & vbTab & MatchingCfg(1) & vbTab & MatchingCfg(2)

                If ConfigsFileContent.Contains(ConfigsFileReference) = False Then
                    My.Computer.FileSystem.WriteAllText(Settings.ConfigurationsFile, vbCrLf + ConfigsFileReference, True)
                End If
            Catch ex As Exception
                MsgBox("Unable to save the configuration file to your harddrive. Reason:" + vbCrLf + ex.Message, MsgBoxStyle.Critical)
                e.Cancel = True
                Return
            End Try

        Else
            MsgBox("Unable to retrieve data from the auto-configuration database." + vbCrLf + vbCrLf + _
                   "Download the latest version of this application and then select offline auto-configuration mode.", MsgBoxStyle.Exclamation)
            e.Cancel = True
            Return
        End If

    End Sub

    Private Sub BgwOnline_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BgwOnline.RunWorkerCompleted
        ' On success, e.Result holds the two-element array built by the worker: the card info
        ' first, then the file name.
        If e.Cancelled Or e.Error IsNot Nothing Then
            Me.Close()
        Else
            Dim Info As VideocardInfo = e.Result(0)
            Dim ConfigName As String = e.Result(1)

            LoadAutoConfig(ConfigName, Info)
        End If
    End Sub

    Private Sub RetrieveOfflineConfigs(ByVal info As VideocardInfo)
        Dim ConfigsList As String

        Try
            ConfigsList = My.Computer.FileSystem.ReadAllText(Settings.ConfigurationsFile)
        Catch ex As Exception
            ' A missing or unreadable list closes the dialog without matching.
            MsgBox("Unable to open 'configs.dat'. Check the application permissions, run as administrator or reinstall the program to attempt to fix this problem.", MsgBoxStyle.Critical)
            Me.Close()
            Return
        End Try

        Dim MatchingCfg() As Integer = GetMatchingConfig(info, ConfigsList)
        ' When no line is usable, the matcher returns {0, 0, 0} and the file name is built from
        ' that triple.
        LoadAutoConfig(Settings.GetConfigurationFileName(MatchingCfg), info)
    End Sub

    ''' <summary>
    ''' Reads the chosen file from the configurations folder and turns on the 3.0 shader option for
    ''' shader model 3.0 or higher. It stores the result in the "autoconfig" profile, creating the
    ''' profile when absent, and then loads it into ConfigForm.
    ''' </summary>
    Private Sub LoadAutoConfig(ByVal Filename As String, ByVal Info As AutoConfigActionDialog.VideocardInfo)

        ' Load and save the config file at the 'autoconfig' profile
        Try
            Dim ConfigSettings As New ENBSettings(Settings.ConfigurationsFolder + "\" + Filename)

            If Info.ShaderModel >= 3.0 Then
                ConfigSettings.EnableShaders_3_0 = True
            End If

            Dim AutoConfig As Profile = ConfigForm.Settings.GetProfileByName("autoconfig")
            If AutoConfig Is Nothing Then
                AutoConfig = New Profile("autoconfig", ConfigSettings)
                ConfigForm.Settings.AddProfile(AutoConfig)
            Else
                AutoConfig.ENBSettings = ConfigSettings
            End If

            ConfigForm.LoadProfile(AutoConfig)
        Catch ex As Exception
            MsgBox("An error occurred while loading the auto-configuration profile. Message: " + vbCrLf + ex.Message, MsgBoxStyle.Critical)
            ' After an error the dialog result is Cancel, but the labels and button below are
            ' still updated.
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
        End Try

        LTitle.Text = "Done creating the autoconfig profile"
        Progress.Value = 100
        Progress.Style = ProgressBarStyle.Blocks
        ' A 0 clock comes from an unparsable dump value, so the profile was matched on partial
        ' data.
        If Info.CoreClock = 0 Or Info.MemoryClock = 0 Or Info.ShaderClock = 0 Then
            LStatus.Text = "Your configuration could not fully be determined. The autoconfig profile may require tuning."
        Else
            LStatus.Text = "Auto-configuration profile created successfully."
        End If

        ' The button keeps calling Close, which now finds no worker busy.
        BCancel.Text = "Close"
    End Sub

    ''' <summary>
    ''' Returns the clock triple from configsText nearest to the card, using a signed distance in
    ''' which higher-clocked entries are penalised. It returns {0, 0, 0} when no line parses or
    ''' every distance has a magnitude of 100000 or more.
    ''' </summary>
    Private Function GetMatchingConfig(ByVal info As VideocardInfo, ByVal configsText As String) As Integer()
        Dim BestConfig() As Integer = {0, 0, 0}
        Dim GPUCoreClocks As Integer
        Dim GPUMemoryClocks As Integer
        Dim GPUShaderClocks As Integer
        Dim LineValues() As String
        Dim Distance As Integer
        ' The large starting magnitude lets the first parsed line win unless its distance is at
        ' least 100000 away.
        Dim BestDistance As Integer = -100000

        ' Lines end in CRLF; splitting on CR leaves the LF at the front of the next line, which is
        ' stripped below.
        For Each Line As String In configsText.Split(New Char() {ControlChars.Cr})
            ' Split the Line into three parts
            If Line.StartsWith(vbLf) Then
                Line = Line.Remove(0, 1)
            End If

            ' An empty or malformed line, such as the one after a closing line break, is passed over.
            LineValues = Line.Split(New Char() {ControlChars.Tab})
            If LineValues.Length < 3 OrElse Not Integer.TryParse(LineValues(0), GPUCoreClocks) OrElse _
               Not Integer.TryParse(LineValues(1), GPUMemoryClocks) OrElse Not Integer.TryParse(LineValues(2), GPUShaderClocks) Then
                Continue For
            End If

            ' Calculate where the configuration from the database differs from our configuration                  
            Distance = GPUCoreClocks - info.CoreClock + GPUMemoryClocks - info.MemoryClock
            ' List entries with a shader clock of 0 or less add no shader term.
            If GPUShaderClocks > 0 Then
                Distance += GPUShaderClocks - info.ShaderClock
            End If

            ' Configurations with higher clocks than ours get their distance multiplied with 1.5
            If Distance > 0 Then
                ' Continuing the example, 250 becomes 375, so 550/850/0 wins with a magnitude of
                ' 100; the product is rounded back to an Integer with ties to even, so 5 becomes 8
                ' and 3 becomes 4.
                Distance = Distance * 1.5
            End If

            ' Is the current distance closer to our configuration than the previous one?
            If Math.Abs(Distance) < Math.Abs(BestDistance) Then
                BestConfig = New Integer() {GPUCoreClocks, GPUMemoryClocks, GPUShaderClocks}
                BestDistance = Distance
            End If
        Next

        ' Return
        Return BestConfig
    End Function
End Class
