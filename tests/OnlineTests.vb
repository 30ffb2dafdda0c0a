Public Class OnlineTests
    <Fact>
    Public Sub UpdateDialogWhenNewerAndAMessageOnlyForAManualCheckOtherwise()
        Using T As New TestApp()
            Dim VersionFile = Path.Combine(T.Root, "web/configurator.example/enb/version/version.dat")
            Directory.CreateDirectory(Path.GetDirectoryName(VersionFile))
            File.WriteAllText(VersionFile, "1100")
            T.StartWebServer(Path.Combine(T.Root, "web"))
            Dim SettingsIni = Path.Combine(T.AppData, "settings.ini")
            ' Update checks are switched on in the saved settings before the program opens, so the
            ' check at start runs.
            File.WriteAllText(SettingsIni, File.ReadAllText(SettingsIni).Replace("CheckForUpdates=False", "CheckForUpdates=True"))
            Dim UpdateShown As Integer = 0
            ' Counts each showing of the update dialog, so a second showing would fail the final
            ' assert.
            T.Answer("UpdateDialog", Sub(D)
                                         UpdateShown += 1
                                         CType(D, UpdateDialog).CbAutoUpdate.Checked = True
                                         CType(D, UpdateDialog).BClose.PerformClick()
                                     End Sub)

            ' The start checks, and the dialog's box turns the automatic check off.
            Dim F = T.Open()
            TestApp.WaitFor(Function() UpdateShown = 1 AndAlso Not F.Settings.CheckForUpdates)

            File.WriteAllText(VersionFile, "1000")
            ' Nothing is newer now. The call with True is made before any message-box answer is
            ' set up, and only the call with False is expected to produce a message.
            Tools.CheckForUpdates(True)
            Dim Messages As New List(Of String)
            T.AnswerMessageBox("OK", Messages)
            Tools.CheckForUpdates(False)
            TestApp.WaitFor(Function() Messages.Count = 1)
            ' A further 300 ms gives any late dialog or second message time to appear before the
            ' counts are checked.
            TestApp.Pump(300)
            Assert.Equal(1, UpdateShown)
            Assert.Single(Messages)
        End Using
    End Sub

    <Fact>
    Public Sub OnlineAutoConfigurationLoadsTheNearestServerConfigAndStoresIt()
        Using T As New TestApp()
            T.StartWebServer(TestApp.RepoPath("stubs/web"))
            ' The card is 640-990-1490 with shader model 3.0. The nearest server config is
            ' 650-1000-1500, which must be saved to the configs folder and listed in configs.dat.
            Environment.SetEnvironmentVariable("GPUZ_CARD", "640,990,1490,3.0")
            Dim F = T.Open()
            Dim D = App.Forms.AutoConfigActionDialog
            D.OnlineMode = True

            D.Show()
            ' The Cancel button reads "Close" once configuration has finished.
            TestApp.WaitFor(Function() D.BCancel.Text = "Close")

            Assert.Equal("autoconfig", F.CbProfiles.Text)
            Assert.True(F.CbOcclusion.Checked And F.CbShadow.Checked And Not F.CbMotionBlur.Checked)
            Assert.True(F.CbEnableShaders3_0.Checked)
            Assert.True(File.Exists(Path.Combine(T.Configs, "650-1000-1500.ini")))
            ' configs.dat holds one config per line as tab-separated core, memory and shader
            ' clocks, and the new entry must be the last line.
            Assert.EndsWith(vbCrLf & "650" & vbTab & "1000" & vbTab & "1500", File.ReadAllText(Path.Combine(T.Configs, "configs.dat")))
        End Using
    End Sub

    <Fact>
    Public Sub ClosingTheDialogDuringTheDownloadCancelsOnlineAutoConfiguration()
        Using T As New TestApp()
            T.StartWebServer(TestApp.RepoPath("stubs/web"))
            Environment.SetEnvironmentVariable("GPUZ_CARD", "640,990,1490,3.0")
            Dim F = T.Open()
            Dim D = App.Forms.AutoConfigActionDialog
            D.OnlineMode = True

            ' The web stand-in answers one connection at a time, so an idle one holds the
            ' program's download until the dialog has been closed.
            Dim Idle As New Net.Sockets.TcpClient("127.0.0.1", CType(Net.WebRequest.DefaultWebProxy, Net.WebProxy).Address.Port)
            ' Closing while the worker is busy is the case under test. The idle connection is
            ' dropped only after that, so the server can then reach the held download.
            T.Answer("AutoConfigActionDialog", Sub()
                                                   TestApp.WaitFor(Function() D.BgwOnline.IsBusy)
                                                   D.Close()
                                                   Idle.Close()
                                               End Sub)
            D.ShowDialog()

            ' The dialog closes once the download has stopped, and nothing of it is kept.
            Assert.False(D.BgwOnline.IsBusy)
            ' Waiting 300 ms lets any late profile or file writing show up before the checks.
            TestApp.Pump(300)
            Assert.Null(F.Settings.GetProfileByName("autoconfig"))
            Assert.False(File.Exists(Path.Combine(T.Configs, "650-1000-1500.ini")))
        End Using
    End Sub

    <Fact>
    Public Sub OfflineAutoConfigurationWeighsConfigsAboveTheCardMore()
        Using T As New TestApp()
            ' 750-1100-1700 lies 340 above this card and 575-900-1350 lies 385 below it; above
            ' counts 1.5 times, so the lower one is nearer.
            Environment.SetEnvironmentVariable("GPUZ_CARD", "670,1010,1530,2.0")
            ' A list that ends with a line break reads as the same three configs.
            File.AppendAllText(Path.Combine(T.Configs, "configs.dat"), vbCrLf)
            Dim F = T.Open()
            Dim D = App.Forms.AutoConfigActionDialog
            ' Offline mode picks from the local configs.dat, and this test never starts the web
            ' server.
            D.OnlineMode = False

            D.Show()
            TestApp.WaitFor(Function() D.BCancel.Text = "Close")

            Assert.Equal("autoconfig", F.CbProfiles.Text)
            Assert.True(F.CbReflection.Checked And Not F.CbOcclusion.Checked And Not F.CbDof.Checked)
            ' This card reports shader model 2.0, and the 3.0 shaders box must stay unticked.
            Assert.False(F.CbEnableShaders3_0.Checked)
        End Using
    End Sub
End Class
