' Connects the configuration form's buttons, dialogs and edit controls to profile management and
' application settings. The checkboxes, combo boxes, track bars and key boxes share one handler
' per kind. That handler only raises SettingsChanged, which records that the shown values differ
' from what was last saved. Saving goes through Save, which sends the default profile to SaveAs so
' Save never writes it in place. SaveAs and NewProfile both register a new Profile with Settings
' before using it. The mouse-enter handlers treat each control's Tag as a resource key and show
' its title and description in that tab's info label. The dialog handlers copy fields into
' Settings only when the dialog returns OK.
Partial Public Class ConfigForm
    Inherits System.Windows.Forms.Form

#Region " Profile Clicks-ups "
    ''' <summary>
    ''' If the current profile is the default one, the user is asked for a new name through SaveAs.
    ''' Any other profile is written over by SaveCurrentProfile.
    ''' </summary>
    Private Sub Save()
        If CurrentProfile.IsDefault Then
            SaveAs()
        Else
            SaveCurrentProfile()
        End If
    End Sub

    Private Sub SaveAs() Handles BSaveAs.Click
        ' The folder is prefilled and the name cleared before showing, so each save-as starts
        ' empty rather than with an earlier entry.
        SaveAsDialog.TbPath.Text = Settings.ProfileFolder
        SaveAsDialog.TbName.Text = ""

        ' Cancelling or closing the dialog leaves the profile list and CurrentProfile untouched.
        If SaveAsDialog.ShowDialog <> Windows.Forms.DialogResult.OK Then Exit Sub

        ' The name is taken exactly as typed. Nothing here rejects an empty name or one that
        ' already exists.
        Dim Name = SaveAsDialog.TbName.Text

        Dim NewProfile = New Profile(Name)
        Settings.AddProfile(NewProfile)
        ' The order matters: CurrentProfile is reassigned before SaveCurrentProfile runs, so any
        ' use of CurrentProfile inside that call sees the new profile and not the one that was
        ' loaded before.
        CurrentProfile = NewProfile

        SaveCurrentProfile()

        ' The file goes to Settings.ProfileFolder, not to whatever the dialog's TbPath shows.
        NewProfile.Save(Settings.ProfileFolder)
    End Sub

    ''' <summary>
    ''' Unlike SaveAs, this neither copies the current control values nor sets CurrentProfile
    ''' itself. The created profile is handed to LoadProfile after it has been added to Settings.
    ''' </summary>
    Private Sub NewProfile() Handles BNew.Click
        NewProfileDialog.TbPath.Text = Settings.ProfileFolder
        NewProfileDialog.TbName.Text = ""

        If NewProfileDialog.ShowDialog <> Windows.Forms.DialogResult.OK Then Exit Sub

        Dim Name = NewProfileDialog.TbName.Text

        Dim CreatedProfile = New Profile(Name)
        Settings.AddProfile(CreatedProfile)

        LoadProfile(CreatedProfile)
    End Sub
#End Region

#Region " Settings Changes"
    ''' <summary>
    ''' One shared handler covers every listed checkbox. It only marks unsaved changes; the checked
    ''' state is read elsewhere when saving.
    ''' </summary>
    Private Sub Checkbox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbSkipShaderOptim.CheckedChanged, CbAA.CheckedChanged, CbAlternativeDepth.CheckedChanged, CbStart.CheckedChanged, CbCurrentFrame.CheckedChanged, CbLowRes.CheckedChanged, CbAdditiveReflection.CheckedChanged, CbOversaturation.CheckedChanged, CbOcclusionFilter.CheckedChanged, CbIndirectLighting.CheckedChanged, CbAmbientOcclusion.CheckedChanged, CbWaterSmooth.CheckedChanged, CbMRT.CheckedChanged, CbEnableShaders3_0.CheckedChanged, CbReflectionFlip.CheckedChanged, CbEnvBump.CheckedChanged, CbSinglePass.CheckedChanged, CbShadowFilter.CheckedChanged, CbQuadVertexBuffer.CheckedChanged, CbOcclusion.CheckedChanged, CbBloom.CheckedChanged, CbPaletteTexture.CheckedChanged, CbWater.CheckedChanged, CbShadow.CheckedChanged, CbForceRR.CheckedChanged, CbForceAF.CheckedChanged, CbReflection.CheckedChanged, CbMotionBlur.CheckedChanged, CbDof.CheckedChanged
        SettingsChanged = True
    End Sub

    ''' <summary>
    ''' Fires for each listed combo box on any selection change, including one made from code, and
    ''' does nothing but flag changes.
    ''' </summary>
    Private Sub ComboBox_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbAFLevel.SelectedValueChanged, CbBloomQ.SelectedValueChanged, CbBugFixMode.SelectedValueChanged, CbDofQ.SelectedValueChanged, CbMotionBlurQ.SelectedValueChanged, CbOcclusionFilterQ.SelectedValueChanged, CbOcclusionQ.SelectedValueChanged, CbReflectionQ.SelectedValueChanged, CbRR.SelectedValueChanged, CbShadowFilterQ.SelectedValueChanged, CbShadowQ.SelectedValueChanged, CbWaterQ.SelectedValueChanged
        SettingsChanged = True
    End Sub

    ''' <summary>
    ''' NudBloomFadeTime is routed here together with the track bars because it raises the same
    ''' ValueChanged event.
    ''' </summary>
    Private Sub TrackBar_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LtbWaterFactor.ValueChanged, LtbShadowScreenLevelNight.ValueChanged, LtbShadowScreenLevelDay.ValueChanged, LtbShadowIntensityNight.ValueChanged, LtbShadowIntensityDay.ValueChanged, LtbShadowFadeStart.ValueChanged, LtbShadowFadeEnd.ValueChanged, LtbShadowBlurRange.ValueChanged, NudBloomFadeTime.ValueChanged, LtbReflectionSourceTFactor.ValueChanged, LtbReflectionSourceSpecular.ValueChanged, LtbReflectionPower.ValueChanged, LtbReflectionDepthBias.ValueChanged, LtbReflectionChromePower.ValueChanged, LtbPPLSpecularGlossMult.ValueChanged, LtbPPLSpecularGlossMin.ValueChanged, LtbPPLSpecularGlossMax.ValueChanged, LtbPPLSpecularColorMult.ValueChanged, LtbPPLSpecularColorMin.ValueChanged, LtbPPLSpecularColorMax.ValueChanged, LtbOccIlluminationLevel.ValueChanged, LtbOccDarkeningLevel.ValueChanged, LtbOccBrighteningLevel.ValueChanged, LtbOccAdditiveIlluminationLevel.ValueChanged, LtbMotionBlurVelocity.ValueChanged, LtbMotionBlurRotation.ValueChanged, LtbDofPasses.ValueChanged, LtbDofFocusRange.ValueChanged, LtbDofBlurinessRange.ValueChanged, LtbDepthBias.ValueChanged, LtbColorSaturationNight.ValueChanged, LtbColorSaturationDay.ValueChanged, LtbColorScreenNight.ValueChanged, LtbColorScreenDay.ValueChanged, LtbColorDarkeningNight.ValueChanged, LtbColorDarkeningDay.ValueChanged, LtbColorCurveNight.ValueChanged, LtbColorCurveDay.ValueChanged, LtbBloomScreenLevelNight.ValueChanged, LtbBloomScreenLevelDay.ValueChanged, LtbBloomPowerNight.ValueChanged, LtbBloomPowerDay.ValueChanged, LtbBloomLimit.ValueChanged, LtbBloomConstantPowerNight.ValueChanged, LtbBloomConstantPowerDay.ValueChanged, LtbBloomCurveNight.ValueChanged, LtbBloomCurveDay.ValueChanged, LtbBloomAdaptationMult.ValueChanged, LtbBloomAdaptation.ValueChanged, LtbEnvBumpAmount.ValueChanged, LtbEnvBumpOffset.ValueChanged
        SettingsChanged = True
    End Sub
#End Region

#Region " Input "
    Private Sub BDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BDelete.Click
        ' The default profile can never be deleted. The user is told so and nothing else happens.
        If CurrentProfile.IsDefault Then
            MsgBox("You cannot delete the default profile", MsgBoxStyle.Information)
            Exit Sub
        End If

        ' Only an explicit Yes continues; both No and Cancel abort the delete.
        If MsgBox("Are you sure you want to permanently delete profile '" & CurrentProfile.Name & "'?", MsgBoxStyle.YesNoCancel) <> MsgBoxResult.Yes Then
            Exit Sub
        End If

        ' Removal is delegated to Settings. This handler does not itself pick a new CurrentProfile
        ' or reload the controls.
        Settings.RemoveProfile(CurrentProfile)
    End Sub

    Private Sub BRestoreInput_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BRestoreInput.Click
        ' Only the key boxes are reset from ENBSettings.DefaultSettings. All other settings on the
        ' form keep their current values.
        Dim DefaultSettings = ENBSettings.DefaultSettings
        IkbBloom.InputKey = DefaultSettings.KeyBloom
        IkbCombination.InputKey = DefaultSettings.KeyCombination
        IkbFps.InputKey = DefaultSettings.KeyShowFPS
        IkbMod.InputKey = DefaultSettings.KeyUseEffect
        IkbOcclusion.InputKey = DefaultSettings.KeyOcclusion
        IkbReflection.InputKey = DefaultSettings.KeyReflection
        IkbScreenshot.InputKey = DefaultSettings.KeyScreenshot
        IkbShadow.InputKey = DefaultSettings.KeyShadow
        IkbWater.InputKey = DefaultSettings.KeyWater
    End Sub

    ''' <summary>
    ''' Besides the key boxes, TpInput.TextChanged is hooked too, so a text change on that control
    ''' also marks the settings as changed.
    ''' </summary>
    Private Sub InputKeyBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IkbBloom.TextChanged, IkbCombination.TextChanged, IkbFps.TextChanged, IkbMod.TextChanged, IkbOcclusion.TextChanged, IkbReflection.TextChanged, IkbScreenshot.TextChanged, IkbShadow.TextChanged, IkbWater.TextChanged, TpInput.TextChanged
        SettingsChanged = True
    End Sub
#End Region

#Region "Settings Dialog"
    Private Sub BSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BSettings.Click
        ' The dialog is filled from the current Settings each time, so edits made in an earlier
        ' cancelled showing are not kept.
        SettingsDialog.TbGtaPath.Text = Settings.GtaPath
        SettingsDialog.TbProfilePath.Text = Settings.ProfileFolder
        SettingsDialog.CbAutoSave.Checked = Settings.AutoSave
        SettingsDialog.CbAutoUpdate.Checked = Settings.CheckForUpdates

        If SettingsDialog.ShowDialog <> Windows.Forms.DialogResult.OK Then Exit Sub

        ' The game path is stored as typed, without any check that it exists.
        Settings.GtaPath = SettingsDialog.TbGtaPath.Text

        ' The comparison ignores case, so "C:\Profiles" and "c:\profiles" count as the same folder
        ' and nothing is copied.
        If SettingsDialog.TbProfilePath.Text.ToLower <> Settings.ProfileFolder.ToLower Then
            Try
                ' Only top-level .ini files are copied. The two-argument CopyFile does not
                ' overwrite, so a file of the same name already in the target raises an exception.
                ' The loop stops at that file and the message box below reports it.
                For Each File In My.Computer.FileSystem.GetFiles(Settings.ProfileFolder, FileIO.SearchOption.SearchTopLevelOnly, "*.ini")
                    ' The target path joins the new folder and the file name with a backslash. For
                    ' example, "D:\P" and "a.ini" give "D:\P\a.ini".
                    Dim NewFile = SettingsDialog.TbProfilePath.Text & "\" & My.Computer.FileSystem.GetName(File)

                    My.Computer.FileSystem.CopyFile(File, NewFile)
                Next
            Catch Ex As Exception
                MsgBox("Unable to copy the profiles to the new profile folder. Reason:" & vbNewLine & vbNewLine & Ex.Message, MsgBoxStyle.Exclamation)
            End Try
        End If

        ' The new folder is stored even when copying failed, so later saves and loads use it
        ' regardless.
        Settings.ProfileFolder = SettingsDialog.TbProfilePath.Text
        Settings.AutoSave = SettingsDialog.CbAutoSave.Checked
        Settings.CheckForUpdates = SettingsDialog.CbAutoUpdate.Checked

    End Sub
#End Region

#Region " Help Clicks "

    ''' <summary>
    ''' Public so code outside this form can open the update dialog. The setting is read back after
    ''' the modal dialog closes.
    ''' </summary>
    Public Sub ShowUpdateDialog()
        UpdateDialog.ShowDialog()
        ' The checkbox is inverted: ticking it turns update checks off, and leaving it clear turns
        ' them on.
        Settings.CheckForUpdates = Not UpdateDialog.CbAutoUpdate.Checked
    End Sub

    Private Sub BAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BAbout.Click
        AboutEnbCfg.ShowDialog()
    End Sub
#End Region

#Region " Mouse Enter Events "
    ' MouseEnter events
    Private Sub ControlGlobal_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbMRT.MouseEnter, CbRR.MouseEnter, CbAFLevel.MouseEnter, CbEnableShaders3_0.MouseEnter, CbSkipShaderOptim.MouseEnter, CbQuadVertexBuffer.MouseEnter, CbAlternativeDepth.MouseEnter, CbAA.MouseEnter, CbBugFixMode.MouseEnter, CbForceRR.MouseEnter, CbForceAF.MouseEnter, CbStart.MouseEnter, LtbDepthBias.MouseEnter
        ' sender.tag is late-bound and serves as a resource key. A Tag of "Key" shows the string
        ' for "Key", a colon, a line break, then the string for "KeyInfo". A control missing from
        ' this list never updates the label.
        LGlobalInfo.Text = rm.GetString(sender.tag) & ":" & vbNewLine & rm.GetString(sender.tag & "Info")
    End Sub
    ''' <summary>
    ''' NudBloomFadeTime is hooked through Enter, which fires on keyboard focus, not on the mouse.
    ''' Every other bloom control updates the bloom label on mouse-over.
    ''' </summary>
    Private Sub ControlBloom_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NudBloomFadeTime.Enter, LtbBloomScreenLevelNight.MouseEnter, LtbBloomScreenLevelDay.MouseEnter, LtbBloomPowerNight.MouseEnter, LtbBloomPowerDay.MouseEnter, LtbBloomLimit.MouseEnter, LtbBloomConstantPowerNight.MouseEnter, LtbBloomConstantPowerDay.MouseEnter, LtbBloomCurveNight.MouseEnter, LtbBloomCurveDay.MouseEnter, LtbBloomAdaptationMult.MouseEnter, LtbBloomAdaptation.MouseEnter, CbBloomQ.MouseEnter, CbOversaturation.MouseEnter, CbBloom.MouseEnter
        LBloomInfo.Text = rm.GetString(sender.tag) & ":" & vbNewLine & rm.GetString(sender.tag & "Info")
    End Sub
    Private Sub ControlReflection_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbCurrentFrame.MouseEnter, CbAdditiveReflection.MouseEnter, CbLowRes.MouseEnter, LtbEnvBumpAmount.MouseEnter, LtbEnvBumpOffset.MouseEnter, LtbReflectionChromePower.MouseEnter, LtbReflectionDepthBias.MouseEnter, LtbReflectionPower.MouseEnter, LtbReflectionSourceSpecular.MouseEnter, LtbReflectionSourceTFactor.MouseEnter, CbEnvBump.MouseEnter, CbReflectionQ.MouseEnter, CbReflection.MouseEnter, CbReflectionFlip.MouseEnter, CbSinglePass.MouseEnter
        ' Same Tag lookup as above, but the result goes to the reflection tab's label.
        LReflectionInfo.Text = rm.GetString(sender.tag) & ":" & vbNewLine & rm.GetString(sender.tag & "Info")
    End Sub
    Private Sub ControlOcclusion_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LtbOccAdditiveIlluminationLevel.MouseEnter, LtbOccBrighteningLevel.MouseEnter, LtbOccDarkeningLevel.MouseEnter, LtbOccIlluminationLevel.MouseEnter, CbAmbientOcclusion.MouseEnter, CbOcclusion.MouseEnter, CbOcclusionFilter.MouseEnter, CbOcclusionQ.MouseEnter, CbOcclusionFilterQ.MouseEnter, CbIndirectLighting.MouseEnter
        LOcclusionInfo.Text = rm.GetString(sender.tag) & ":" & vbNewLine & rm.GetString(sender.tag & "Info")
    End Sub
    Private Sub ControlShadow_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LtbShadowBlurRange.MouseEnter, LtbShadowFadeEnd.MouseEnter, LtbShadowFadeStart.MouseEnter, LtbShadowIntensityDay.MouseEnter, LtbShadowIntensityNight.MouseEnter, LtbShadowScreenLevelNight.MouseEnter, LtbShadowScreenLevelDay.MouseEnter, CbShadowFilterQ.MouseEnter, CbShadowQ.MouseEnter, CbShadowFilter.MouseEnter, CbShadow.MouseEnter
        LShadowInfo.Text = rm.GetString(sender.tag) & ":" & vbNewLine & rm.GetString(sender.tag & "Info")
    End Sub
    Private Sub ControlWater_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LtbWaterFactor.MouseEnter, CbWaterSmooth.MouseEnter, CbWaterQ.MouseEnter, CbWater.MouseEnter
        ' Same lookup, written to the water tab's label. Each tab has its own handler only because
        ' each writes to a different info label.
        LWaterInfo.Text = rm.GetString(sender.tag) & ":" & vbNewLine & rm.GetString(sender.tag & "Info")
    End Sub
    Private Sub ControlDof_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LtbDofPasses.MouseEnter, LtbDofFocusRange.MouseEnter, LtbDofBlurinessRange.MouseEnter, CbDofQ.MouseEnter, CbDof.MouseEnter
        LDofInfo.Text = rm.GetString(sender.tag) & ":" & vbNewLine & rm.GetString(sender.tag & "Info")
    End Sub
    Private Sub ControlMotionBlur_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LtbMotionBlurVelocity.MouseEnter, LtbMotionBlurRotation.MouseEnter, CbMotionBlurQ.MouseEnter, CbMotionBlur.MouseEnter
        LMotionBlurInfo.Text = rm.GetString(sender.tag) & ":" & vbNewLine & rm.GetString(sender.tag & "Info")
    End Sub
    Private Sub ControlPpl_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LtbPPLSpecularColorMin.MouseEnter, LtbPPLSpecularColorMax.MouseEnter, LtbPPLSpecularColorMult.MouseEnter, LtbPPLSpecularGlossMin.MouseEnter, LtbPPLSpecularGlossMax.MouseEnter, LtbPPLSpecularGlossMult.MouseEnter
        LPplInfo.Text = rm.GetString(sender.tag) & ":" & vbNewLine & rm.GetString(sender.tag & "Info")
    End Sub
    Private Sub ControlColor_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LtbColorScreenNight.MouseEnter, LtbColorScreenDay.MouseEnter, LtbColorSaturationNight.MouseEnter, LtbColorSaturationDay.MouseEnter, LtbColorDarkeningNight.MouseEnter, LtbColorDarkeningDay.MouseEnter, LtbColorCurveNight.MouseEnter, LtbColorCurveDay.MouseEnter, CbPaletteTexture.MouseEnter
        LColorInfo.Text = rm.GetString(sender.tag) & ":" & vbNewLine & rm.GetString(sender.tag & "Info")
    End Sub
    Private Sub ControlInput_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IkbScreenshot.MouseEnter, IkbWater.MouseEnter, IkbOcclusion.MouseEnter, IkbShadow.MouseEnter, IkbBloom.MouseEnter, IkbFps.MouseEnter, IkbMod.MouseEnter, IkbCombination.MouseEnter, IkbReflection.MouseEnter
        ' The key boxes use the same Tag convention, so each needs a Tag with matching "…Info"
        ' resources.
        LInputInfo.Text = rm.GetString(sender.tag) & ":" & vbNewLine & rm.GetString(sender.tag & "Info")
    End Sub
#End Region

#Region " Link Clicks "
    Private Sub BSysReq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BSysReq.Click
        Try
            ' Opens the page through the shell's default handler. Any failure, such as no
            ' registered browser, is swallowed without a message.
            System.Diagnostics.Process.Start("http://enbseries.gtamaps.net/doc_en.htm#systemrequirements")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BEnbWeb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BEnbWeb.Click
        Try
            System.Diagnostics.Process.Start("http://enbdev.com/")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BProblemSolving_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BProbSolve.Click
        Try
            System.Diagnostics.Process.Start("http://enbseries.gtamaps.net/doc_en.htm#problemsolving")
        Catch ex As Exception
        End Try
    End Sub
#End Region

    Private Sub ShowAutoConfig() Handles BAutoConfig.Click
        ' OnlineMode is copied across before the action dialog is shown, so the dialog has it when
        ' it opens.
        If AutoConfigDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            AutoConfigActionDialog.OnlineMode = AutoConfigDialog.OnlineMode
            AutoConfigActionDialog.ShowDialog()
        End If
    End Sub

    Private Sub BBrowseProfiles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BBrowseProfiles.Click
        Try
            ' The shell opens the folder in the system file browser. An error, such as a missing
            ' folder, is ignored silently.
            System.Diagnostics.Process.Start(Settings.ProfileFolder)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FirstRunTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstRunTimer.Tick
        ' The timer is stopped first because a modal dialog keeps processing messages. A running
        ' timer would tick again and open more dialogs while the first one is still shown.
        FirstRunTimer.Stop()

        ' Only OK leads on to the automatic configuration flow; any other result ends the
        ' first-run handling.
        If FirstRunDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            ShowAutoConfig()
        End If
    End Sub

    Private Sub BgwActive_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BgwActive.DoWork
        Try
            ' This runs on the BackgroundWorker's thread. The installer executable is expected in
            ' the application's own directory.
            Dim info As New ProcessStartInfo(My.Application.Info.DirectoryPath & "\ENBSeries Installer.exe")
            With info
                ' Each path is wrapped in double quotes so that paths with spaces stay single
                ' arguments. The result looks like /cfg "<ConfigurationsFolder>\enbseries.ini"
                ' "<GtaPath>".
                .Arguments = "/cfg """ & ENBSeries_Configurator_for_GTA_SA.Settings.ConfigurationsFolder & "\enbseries.ini"" """ & Settings.GtaPath & """"
                ' The "runas" verb asks the shell to start the process with elevation. If the user
                ' declines that prompt, Process.Start throws and the catch shows the message.
                .Verb = "runas"
                .ErrorDialog = True
                .WindowStyle = ProcessWindowStyle.Minimized
            End With

            ' Process.Start returns without waiting for the installer, so the background work ends
            ' as soon as it has launched.
            Process.Start(info)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' For a split button, ButtonClick fires only for the main part; the drop-down arrow does not
    ''' reach Save.
    ''' </summary>
    Private Sub BSave_ButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles BSave.ButtonClick
        Save()
    End Sub
End Class
