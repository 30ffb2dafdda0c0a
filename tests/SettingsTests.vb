Imports Microsoft.Win32

Public Class SettingsTests
    <Fact>
    Public Sub SettingsDialogDetectsTheGameFolderAndChecksTheFolders()
        Using T As New TestApp()
            T.Open()
            ' The value is quoted and ends in the exe name, so detection has to strip both to
            ' arrive at the game folder.
            Registry.SetValue("HKEY_LOCAL_MACHINE\SOFTWARE\Rockstar Games\GTA San Andreas\Installation", "ExePath", """" & Path.Combine(T.Game, "gta_sa.exe") & """")
            Try
                Dim D = App.Forms.SettingsDialog
                D.Show()
                D.BDetect.PerformClick()
                Assert.Equal(T.Game, D.TbGtaPath.Text)

                ' A game folder that does not exist is refused with an error label.
                D.TbGtaPath.Text = Path.Combine(T.Root, "missing")
                D.OK_Button.PerformClick()
                Assert.Equal("The specified folder does not exist.", D.LGtaErr.Text)

                D.TbGtaPath.Text = T.Game
                D.TbProfilePath.Text = ""
                D.OK_Button.PerformClick()
                Assert.Equal("Enter a profile folder.", D.LProfileErr.Text)
                Assert.Equal(DialogResult.None, D.DialogResult)

                ' A profile folder that does not yet exist is created on OK instead of being
                ' refused.
                D.TbProfilePath.Text = Path.Combine(T.Root, "created")
                D.OK_Button.PerformClick()
                Assert.True(Directory.Exists(D.TbProfilePath.Text))
                Assert.Equal(DialogResult.OK, D.DialogResult)
            Finally
                ' False lets the cleanup pass even if the key is already gone.
                Registry.LocalMachine.DeleteSubKeyTree("SOFTWARE\Rockstar Games", False)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub ChangedSettingsCopyTheProfilesAndAreReadBackAtTheNextStart()
        Using T As New TestApp()
            T.AddProfileFile("Night", New ENBSettings With {.BloomPowerDay = 44})
            Dim F = T.Open()
            Dim NewFolder = Path.Combine(T.Root, "NewProfiles")
            T.Answer("SettingsDialog", Sub(D)
                                           CType(D, SettingsDialog).TbProfilePath.Text = NewFolder
                                           CType(D, SettingsDialog).CbAutoSave.Checked = True
                                           CType(D, SettingsDialog).OK_Button.PerformClick()
                                       End Sub)

            F.BSettings.PerformClick()

            ' Moving the profile folder copies the existing profiles into the new one.
            Assert.True(File.Exists(Path.Combine(NewFolder, "Night.ini")))
            F.Close()
            ' Clearing the default instance makes Open build a new form that reads settings.ini
            ' again.
            App.Forms.ConfigForm = Nothing
            Dim Again = T.Open()
            Assert.Equal(NewFolder, Again.Settings.ProfileFolder)
            Assert.True(Again.Settings.AutoSave)
            Assert.Contains("Night", Again.CbProfiles.Items.Cast(Of String))
        End Using
    End Sub
End Class
