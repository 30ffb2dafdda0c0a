''' <summary>
''' Tests of how the program starts, shows its About box and exits, each run against its own TestApp
''' folders. Settings given to TestApp decide the start: a MainProfile entry makes the form select
''' that profile and mark it active, and leaving out settings.ini makes it a first run. Modal
''' dialogs are answered by timers registered before the click or Open that shows them, because the
''' dialog then blocks the test's thread. Results are checked on the form's controls and on the
''' files left on disk.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MainWindowListsDefaultThenProfilesAndSelectsTheMainProfile()
        Using T As New TestApp(MainProfile:="Night")
            T.AddProfileFile("Night", New ENBSettings With {.BloomPowerDay = 55})
            Dim F = T.Open()

            Assert.Equal({"<Default>", "Night", "<Load from file>"}, F.CbProfiles.Items.Cast(Of String).ToArray)
            Assert.Equal("Night", F.CbProfiles.Text)
            Assert.Equal(55, F.LtbBloomPowerDay.Value)
            Assert.True(F.CbActiveProfile.Checked)
            ' Not a first run: settings.ini is there.
            Assert.False(F.FirstRunTimer.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub FirstRunWelcomesAndOkLeadsIntoAutoConfiguration()
        Using T As New TestApp(WriteSettings:=False)
            Dim AutoConfigShown As Boolean = False
            ' The first-run dialog and then the auto-configuration dialog appear after the form
            ' opens, so both answers are in place before Open.
            T.Answer("FirstRunDialog", Sub(D) CType(D, FirstRunDialog).OK_Button.PerformClick())
            T.Answer("AutoConfigDialog", Sub(D)
                                             AutoConfigShown = True
                                             CType(D, AutoConfigDialog).BCancel.PerformClick()
                                         End Sub)
            Dim F = T.Open()

            Assert.Equal({"<Default>", "<Load from file>"}, F.CbProfiles.Items.Cast(Of String).ToArray)
            ' Auto-configuration follows the welcome later, so the test pumps until its dialog has
            ' been answered.
            TestApp.WaitFor(Function() AutoConfigShown)
            Assert.Equal(DialogResult.OK, App.Forms.FirstRunDialog.DialogResult)
        End Using
    End Sub

    <Fact>
    Public Sub AboutBoxShowsTitleAndVersionAndCloses()
        Using T As New TestApp()
            Dim F = T.Open()
            Dim Title As String = "", Version As String = ""
            T.Answer("AboutEnbCfg", Sub(D)
                                        Title = CType(D, AboutEnbCfg).LTitle.Text
                                        Version = CType(D, AboutEnbCfg).LVersion.Text
                                        CType(D, AboutEnbCfg).BClose.PerformClick()
                                    End Sub)

            F.BAbout.PerformClick()

            Assert.Equal(App.Application.Info.Title, Title)
            Assert.Contains(App.Application.Info.Version.ToString, Version)
            Assert.False(App.Forms.AboutEnbCfg.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ExitAsksAboutUnsavedChangesAndWritesSettings()
        Using T As New TestApp(MainProfile:="Night")
            Dim Profile = T.AddProfileFile("Night", New ENBSettings)
            Dim Before = File.ReadAllText(Profile)
            Dim F = T.Open()
            F.LtbBloomPowerDay.Value = 77
            ' Changed only in memory; the settings file read back below proves that Exit writes
            ' it.
            F.Settings.GtaPath = T.Root
            Dim Asked As New List(Of String)
            ' No discards the edit, so the profile file stays byte for byte as it was while the
            ' settings are still saved.
            T.AnswerMessageBox("No", Asked)

            F.BExit.PerformClick()

            Assert.Single(Asked)
            Assert.Equal(Before, File.ReadAllText(Profile))
            Dim Saved As New Settings
            Saved.Load(Path.Combine(T.AppData, "settings.ini"))
            Assert.Equal(T.Root, Saved.GtaPath)
            Assert.Equal("Night", Saved.MainProfileName)
        End Using
    End Sub
End Class
