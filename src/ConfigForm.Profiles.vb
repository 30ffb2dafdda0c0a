' Lets the user pick, edit and activate effect profiles: on load it reads settings.ini, then
' builds the profile list from a default profile plus each .ini file in the profile folder that
' parses. CbProfiles mirrors Settings.Profiles index for index, with a trailing "<Load from file>"
' entry, and the Settings event handlers keep the two in step. Selecting an entry runs
' LoadProfile, which copies the profile's ENBSettings into the controls; SaveCurrentProfile copies
' them back and writes the profile file. A "*" on the window title is the unsaved-changes flag,
' checked before switching profiles or closing. The main profile is also written to enbseries.ini.
Partial Public Class ConfigForm
    Inherits System.Windows.Forms.Form

#Region "Shared variables"

    ''' <summary>
    ''' Holds the application settings and the profile collection; WithEvents lets the handlers
    ''' below keep CbProfiles in step with its ProfileAdded, ProfileRemoved and MainProfileChanged
    ''' events.
    ''' </summary>
    Public WithEvents Settings As New Settings

    ''' <summary>
    ''' The unsaved-changes flag lives in the window title rather than in a field: it is true
    ''' exactly when the title ends with "*".
    ''' </summary>
    Private Property SettingsChanged As Boolean
        Get
            Return Me.Text.EndsWith("*")
        End Get
        Set(value As Boolean)
            ' Setting true appends the mark once, and only while a non-default profile is loaded,
            ' so the default profile is never reported as changed and never prompts for saving.
            If value Then
                If Me.CurrentProfile IsNot Nothing Then
                    If Not Me.CurrentProfile.IsDefault AndAlso Not Me.SettingsChanged Then
                        Me.Text = Me.Text & "*"
                    End If
                End If
            Else
                ' Clearing restores the plain application title, which drops the mark.
                Me.Text = My.Application.Info.Title
            End If
        End Set
    End Property

#End Region

#Region "Settings form and profile loading"

    Private Sub ConfigForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Settings are read first because building the profile list depends on their ProfileFolder
        ' and MainProfileName.
        LoadSettings()
        LoadProfileList()

        If Me.Settings.CheckForUpdates Then
            Tools.CheckForUpdates(True)
        End If

    End Sub

    Private Sub ConfigForm_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Closing is cancelled only when the user answers Cancel in CheckSaveChanges.
        If Me.SettingsChanged Then
            If Not Me.CheckSaveChanges Then
                e.Cancel = True
            End If
        End If

    End Sub

    Private Sub ConfigForm_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Runs only when closing was not cancelled, and writes settings.ini on every close.
        Me.SaveSettings()
    End Sub

    ''' <summary>
    ''' Loads the current application settings from file (settings.ini)
    ''' </summary>
    Private Sub LoadSettings()

        ' When no settings.ini exists, the values already held by Settings stay in place and
        ' FirstRunTimer is started instead.
        If My.Computer.FileSystem.FileExists(Settings.AppDataBaseFolder & "\settings.ini") Then
            ' A settings file that fails to load is ignored without a message, and the form
            ' continues with whatever Settings holds.
            Try
                Me.Settings.Load(Settings.AppDataBaseFolder & "\settings.ini")
            Catch ex As Exception
            End Try
        Else
            FirstRunTimer.Start()
        End If

    End Sub

    ''' <summary>
    ''' Saves the applications current settings to file (settings.ini)
    ''' </summary>
    Private Sub SaveSettings()

        Try
            Me.Settings.Save(Settings.AppDataBaseFolder & "\settings.ini")
        Catch ex As Exception
            ' The failure is reported but not rethrown, so closing still goes ahead.
            MsgBox("Unable to save the application settings." & vbNewLine & vbNewLine & "Reason: " & ex.Message, MsgBoxStyle.Exclamation)
        End Try

    End Sub

#End Region

#Region "Settings events"

    Public Sub Settings_ProfileAdded(sender As Settings, Prof As Profile, ProfName As String) Handles Settings.ProfileAdded

        ' Inserting just before the last item keeps "<Load from file>" at the end, so combo
        ' indices match Settings.Profiles indices. This relies on LoadProfileList having added
        ' that entry first.
        Me.CbProfiles.Items.Insert(Me.CbProfiles.Items.Count - 1, ProfName)

        ' A count of 2 means the first profile was just added; selecting it raises
        ' CbProfiles_SelectedIndexChanged, which loads it.
        If Me.CbProfiles.Items.Count = 2 Then
            Me.CbProfiles.SelectedIndex = 0
        End If
        ' The main profile is selected at its new position, Count - 2. Example: with [<Default>,
        ' A, <Load from file>], adding main profile B gives Count 4 and selects index 2.
        If Prof.Name = Me.Settings.MainProfileName Then
            Me.CbProfiles.SelectedIndex = Me.CbProfiles.Items.Count - 2

            ' The box is checked only when Prof actually became the current profile.
            If Equals(Me.CurrentProfile, Prof) Then
                Me.CbActiveProfile.Checked = True
            End If
        End If

    End Sub

    Public Sub Settings_ProfileRemoved(sender As Settings, Prof As Profile, index As Integer) Handles Settings.ProfileRemoved

        ' The event index is the profile's position in Settings.Profiles, which is also its
        ' position in the combo.
        Me.CbProfiles.Items.RemoveAt(index)

        ' The file name follows the same folder\name.ini pattern used when saving and loading
        ' profiles. A failed delete is reported, but the profile stays removed from the list.
        Dim filename = Me.Settings.ProfileFolder & "\" & Prof.Name & ".ini"
        If My.Computer.FileSystem.FileExists(filename) Then
            Try
                My.Computer.FileSystem.DeleteFile(filename)
            Catch ex As Exception
                MsgBox("Unable to delete the profile file '" & Prof.Name & ".ini': " & ex.Message, MsgBoxStyle.Exclamation)
            End Try
        End If

        ' After removal, the entry that slid into index is selected if it is a real profile. If
        ' index now points at "<Load from file>", the previous profile is chosen instead. Example:
        ' removing B from [<Default>, A, B, <Load from file>] at index 2 leaves Count 3, so index
        ' 1 (A) is selected.
        If index < Me.CbProfiles.Items.Count And index <> Me.CbProfiles.Items.Count - 1 Then
            Me.CbProfiles.SelectedIndex = index
        Else
            Me.CbProfiles.SelectedIndex = index - 1
        End If

    End Sub

    Public Sub Settings_MainProfileChanged(sender As Settings, Prof As Profile, Index As Integer) Handles Settings.MainProfileChanged

        ' Writing the new main profile to enbseries.ini straight away keeps that file in line with
        ' the main profile choice.
        SaveToENBFile(Prof)

    End Sub

#End Region

#Region "Profile loading/saving/deleting"

    ''' <summary>
    ''' Loads all profiles from the profile folder
    ''' </summary>
    Private Sub LoadProfileList()

        ' This entry is added before any profile, so every later Insert at Count - 1 lands in
        ' front of it.
        Me.CbProfiles.Items.Add("<Load from file>")

        'Load all the profiles from the profile folder
        Dim files As ObjectModel.ReadOnlyCollection(Of String)

        ' If the folder cannot be created, the method stops early. The list then holds only "<Load
        ' from file>" and no default profile.
        If Not My.Computer.FileSystem.DirectoryExists(Me.Settings.ProfileFolder) Then
            Try
                My.Computer.FileSystem.CreateDirectory(Me.Settings.ProfileFolder)
            Catch ex As Exception
                MsgBox("Unable to create the profile folder. Reason:" & vbNewLine & vbNewLine & ex.Message & vbNewLine & vbNewLine & "To fix this problem: go to Settings, then change the profile folder location.", MsgBoxStyle.Exclamation)
                Exit Sub
            End Try
        End If

        ' The default profile is added first, so it sits at index 0 in both Settings.Profiles and
        ' the combo.
        Me.Settings.AddProfile(New Profile("<Default>"))

        ' An empty main profile name falls back to the default profile.
        If Me.Settings.MainProfileName = "" Then
            Me.Settings.MainProfileName = "<Default>"
        End If

        Try
            ' Only top-level .ini files are read. Each one becomes a profile named by
            ' Profile.GetProfileNameFromFile.
            files = My.Computer.FileSystem.GetFiles(Me.Settings.ProfileFolder, FileIO.SearchOption.SearchTopLevelOnly, "*.ini")
        Catch ex As Exception
            MsgBox("Unable to retrieve the files inside the profile folder (" & Me.Settings.ProfileFolder & "):" & vbNewLine & vbNewLine & ex.Message, MsgBoxStyle.Exclamation)
            Exit Sub
        End Try

        For Each File As String In files

            Dim P As ENBSettings = Nothing

            ' A file that fails to parse is reported and skipped, while the remaining files still
            ' load.
            Try
                P = New ENBSettings(File)
            Catch ex As Exception
                MsgBox("Unable to load profile '" & Profile.GetProfileNameFromFile(File) & "'." & vbNewLine & vbNewLine & ex.Message, MsgBoxStyle.Exclamation)
            End Try

            If P IsNot Nothing Then
                Dim Name = Profile.GetProfileNameFromFile(File)
                Me.Settings.AddProfile(New Profile(Name, P))
            End If

        Next

    End Sub

    ''' <summary>
    ''' Checks if the settings are changed, plus it reminds the user to save his changes
    ''' </summary>
    ''' <returns>If returns false: cancel</returns>
    ''' <remarks>Called when the user tries to exit the application or when it changes profiles</remarks>
    Private Function CheckSaveChanges() As Boolean

        ' Returns True (go ahead) when no profile is loaded or nothing has changed.
        If Me.CurrentProfile IsNot Nothing Then
            If Me.SettingsChanged Then

                ' With AutoSave on, changes are saved without asking.
                If Me.Settings.AutoSave Then
                    Me.Save()
                Else

                    Select Case MsgBox("Would you like to save the changes made to profile '" & Me.CurrentProfile.Name & "'?", MsgBoxStyle.YesNoCancel, "Save changes")
                        Case MsgBoxResult.Cancel
                            Return False
                        Case MsgBoxResult.Yes
                            Me.Save()
                            Return True
                        ' No discards the changes: the caller proceeds without saving.
                        Case Else
                            Return True

                    End Select

                End If

            End If

        End If

        Return True

    End Function

    ''' <summary>
    ''' Loads a profile
    ''' </summary>
    ''' <param name="Prof">Profile to load</param>
    Public Sub LoadProfile(Prof As Profile)

        If Prof Is Nothing Then
            Throw New ArgumentNullException
        End If

        ' Delete is unavailable for the default profile.
        Me.BDelete.Enabled = Not Prof.IsDefault

        ' A Cancel answer about unsaved changes in the current profile aborts the switch and
        ' leaves all controls as they were.
        If Not CheckSaveChanges() Then
            Exit Sub
        End If

        ' Relies on the combo and Settings.Profiles sharing indices. If this index differs from
        ' the current selection, CbProfiles_SelectedIndexChanged runs and calls LoadProfile for
        ' this same profile.
        Me.CbProfiles.SelectedIndex = Me.Settings.Profiles.IndexOf(Prof)

        ' CurrentProfile is set before CbActiveProfile is touched, because its CheckedChanged
        ' handler reads CurrentProfile.Name.
        Me.CurrentProfile = Prof
        Dim s As ENBSettings = Prof.ENBSettings

        Me.CbStart.Checked = s.UseEffect

        Me.CbAlternativeDepth.Checked = s.AlternativeDepth
        Me.CbAA.Checked = s.AllowAntialias
        Me.CbEnableShaders3_0.Checked = s.EnableShaders_3_0
        Me.CbSkipShaderOptim.Checked = s.SkipShaderOptimization
        Me.CbQuadVertexBuffer.Checked = s.QuadVertexBuffer

        ' The MRT option is always shown unchecked and disabled, whatever the profile holds.
        Me.CbMRT.Checked = False
        Me.CbMRT.Enabled = False

        Me.CbForceAF.Checked = s.ForceAnisotropicFiltering
        ' Stored values are used directly as list positions, so each must lie between 0 and the
        ' list's item count minus one, or SelectedIndex throws ArgumentOutOfRangeException.
        Me.CbAFLevel.SelectedIndex = s.MaxAnisotropy
        Me.CbForceRR.Checked = s.ForceDisplayRefreshRate
        ' The refresh-rate list always shows its first entry; the profile's refresh rate is not
        ' read here.
        Me.CbRR.SelectedIndex = 0
        Me.CbBugFixMode.SelectedIndex = s.BugFixMode

        'Depth buffer
        Me.LtbDepthBias.Value = s.DepthBias

        'Bloom
        Me.CbBloom.Checked = s.EnableBloom
        Me.CbBloomQ.SelectedIndex = s.BloomQuality
        ' The fade time is stored in milliseconds and shown in whole seconds, rounded up. For
        ' example, 2500 ms shows as 3, and saving then writes 3000.
        Me.NudBloomFadeTime.Value = Math.Ceiling(s.BloomFadeTime / 1000)
        Me.LtbBloomPowerDay.Value = s.BloomPowerDay
        Me.LtbBloomPowerNight.Value = s.BloomPowerNight
        Me.LtbBloomConstantPowerDay.Value = s.BloomConstantDay
        Me.LtbBloomConstantPowerNight.Value = s.BloomConstantNight
        Me.LtbBloomScreenLevelDay.Value = s.BloomScreenLevelDay
        Me.LtbBloomScreenLevelNight.Value = s.BloomScreenLevelNight
        Me.LtbBloomAdaptationMult.Value = s.BloomAdaptationMultiplier
        Me.LtbBloomAdaptation.Value = s.BloomAdaptationScreenLevel
        Me.LtbBloomCurveDay.Value = s.BloomCurveDay
        Me.LtbBloomCurveNight.Value = s.BloomCurveNight
        Me.LtbBloomLimit.Value = s.BloomMaxLimit
        Me.CbOversaturation.Checked = s.BloomAllowOversaturation

        'Reflection 
        Me.CbReflection.Checked = s.EnableReflection
        Me.CbReflectionQ.SelectedIndex = s.ReflectionQuality
        Me.LtbReflectionPower.Value = s.ReflectionPower
        Me.LtbReflectionChromePower.Value = s.ChromePower
        Me.LtbReflectionSourceSpecular.Value = s.ReflectionSourceSpecular
        Me.LtbReflectionSourceTFactor.Value = s.ReflectionSourceTFactor
        Me.LtbReflectionDepthBias.Value = s.ReflectionDepthBias
        Me.CbCurrentFrame.Checked = s.UseCurrentFrameReflection
        Me.CbAdditiveReflection.Checked = s.UseAdditiveReflection
        Me.CbLowRes.Checked = s.UseLowResReflection
        Me.CbSinglePass.Checked = s.ReflectionSinglePass
        Me.CbReflectionFlip.Checked = s.ReflectionFlip
        Me.CbEnvBump.Checked = s.UseEnvBump
        Me.LtbEnvBumpAmount.Value = s.EnvBumpAmount
        Me.LtbEnvBumpOffset.Value = s.EnvBumpOffset

        'Ambient occlusion
        Me.CbOcclusion.Checked = s.EnableOcclusion
        Me.CbOcclusionQ.SelectedIndex = s.OcclusionQuality
        Me.CbOcclusionFilter.Checked = s.UseFilter
        Me.CbOcclusionFilterQ.SelectedIndex = s.FilterQuality
        Me.CbAmbientOcclusion.Checked = s.UseAmbientOcclusion
        Me.CbIndirectLighting.Checked = s.UseIndirectLightning
        Me.LtbOccDarkeningLevel.Value = s.DarkeningLevel
        Me.LtbOccBrighteningLevel.Value = s.BrighteningLevel
        Me.LtbOccIlluminationLevel.Value = s.IlluminationLevel
        Me.LtbOccAdditiveIlluminationLevel.Value = s.AdditiveIlluminationLevel

        'Shadows
        Me.CbShadow.Checked = s.EnableShadow
        Me.CbShadowQ.SelectedIndex = s.ShadowQuality
        Me.CbShadowFilter.Checked = s.UseShadowFilter
        Me.CbShadowFilterQ.SelectedIndex = s.ShadowFilterQuality
        Me.LtbShadowFadeStart.Value = s.ShadowFadeStart
        Me.LtbShadowFadeEnd.Value = s.ShadowFadeEnd
        Me.LtbShadowIntensityDay.Value = s.ShadowAmountDay
        Me.LtbShadowIntensityNight.Value = s.ShadowAmountNight
        Me.LtbShadowScreenLevelDay.Value = s.ShadowScreenLevelDay
        Me.LtbShadowScreenLevelNight.Value = s.ShadowScreenLevelNight
        Me.LtbShadowBlurRange.Value = s.ShadowBlurRange

        'Water
        Me.CbWater.Checked = s.EnableWater
        Me.CbWaterQ.SelectedIndex = s.WaterQuality
        ' The water smoothing option stays disabled regardless of the profile.
        Me.CbWaterSmooth.Enabled = False
        Me.LtbWaterFactor.Value = s.WaterDeepness

        'DoF
        Me.CbDof.Checked = s.EnableDepthOfField
        Me.CbDofQ.SelectedIndex = s.DOFQuality
        Me.LtbDofFocusRange.Value = s.DOFFocusRange
        Me.LtbDofBlurinessRange.Value = s.DOFBlurinessRange
        Me.LtbDofPasses.Value = s.DOFNumberOfPasses

        'Motion blur
        Me.CbMotionBlur.Checked = s.EnableMotionBlur
        Me.CbMotionBlurQ.SelectedIndex = s.MotionBlurQuality
        Me.LtbMotionBlurVelocity.Value = s.MotionBlurVelocity
        Me.LtbMotionBlurRotation.Value = s.MotionBlurRotation

        'Color/Per-pixel lightning
        Me.LtbPPLSpecularColorMin.Value = s.SpecularColorMin
        Me.LtbPPLSpecularColorMax.Value = s.SpecularColorMax
        Me.LtbPPLSpecularColorMult.Value = s.SpecularColorMultiplier
        Me.LtbPPLSpecularGlossMin.Value = s.SpecularGlossinessMin
        Me.LtbPPLSpecularGlossMax.Value = s.SpecularGlossinessMax
        Me.LtbPPLSpecularGlossMult.Value = s.SpecularGlossinessMultiplier
        Me.LtbColorDarkeningDay.Value = s.DarkeningAmountDay
        Me.LtbColorDarkeningNight.Value = s.DarkeningAmountNight
        Me.LtbColorScreenDay.Value = s.ScreenLevelDay
        Me.LtbColorScreenNight.Value = s.ScreenLevelNight
        Me.LtbColorCurveDay.Value = s.GammaCurveDay
        Me.LtbColorCurveNight.Value = s.GammaCurveNight
        Me.LtbColorSaturationDay.Value = s.ColorSaturationDay
        Me.LtbColorSaturationNight.Value = s.ColorSaturationNight
        Me.CbPaletteTexture.Checked = s.UsePaletteTexture

        'Key bindings
        Me.IkbMod.InputKey = s.KeyUseEffect
        Me.IkbBloom.InputKey = s.KeyBloom
        Me.IkbOcclusion.InputKey = s.KeyOcclusion
        Me.IkbReflection.InputKey = s.KeyReflection
        Me.IkbShadow.InputKey = s.KeyShadow
        Me.IkbWater.InputKey = s.KeyWater
        Me.IkbCombination.InputKey = s.KeyCombination
        Me.IkbScreenshot.InputKey = s.KeyScreenshot
        Me.IkbFps.InputKey = s.KeyShowFPS

        ' Resetting the title marks the freshly loaded profile as unchanged, so the next
        ' CheckSaveChanges does not prompt for it.
        Me.SettingsChanged = False

        ' Checking the box runs CbActiveProfile_CheckedChanged, which writes this name back as the
        ' main profile; unchecking only changes the box's text and image.
        If Me.Settings.MainProfileName = Prof.Name Then
            Me.CbActiveProfile.Checked = True
        Else
            Me.CbActiveProfile.Checked = False
        End If

    End Sub

    ''' <summary>
    ''' Saves the current profile details/settings
    ''' </summary>
    Private Sub SaveCurrentProfile()

        ' The default profile is read-only, so saving it is an error; callers must not reach this
        ' point with it loaded.
        If Me.CurrentProfile.IsDefault Then
            Throw New InvalidOperationException
        End If

        ' Control values are copied into the profile's ENBSettings object in the same groups
        ' LoadProfile reads them from.
        Dim s As ENBSettings = Me.CurrentProfile.ENBSettings

        s.UseEffect = CbStart.Checked

        s.AlternativeDepth = CbAlternativeDepth.Checked

        s.AllowAntialias = CbAA.Checked
        s.EnableShaders_3_0 = CbEnableShaders3_0.Checked
        s.SkipShaderOptimization = CbSkipShaderOptim.Checked
        s.QuadVertexBuffer = CbQuadVertexBuffer.Checked
        s.BugFixMode = CbBugFixMode.SelectedIndex
        s.ForceAnisotropicFiltering = CbForceAF.Checked
        s.MaxAnisotropy = CbAFLevel.SelectedIndex
        s.ForceDisplayRefreshRate = CbForceRR.Checked
        ' The refresh rate is always written as 60 Hz, independent of CbRR.
        s.DisplayRefreshRateHz = 60

        'Depth buffer
        s.DepthBias = LtbDepthBias.Value

        'Bloom
        s.EnableBloom = CbBloom.Checked
        s.BloomQuality = CbBloomQ.SelectedIndex
        ' Seconds from the spin box are converted back to milliseconds.
        s.BloomFadeTime = NudBloomFadeTime.Value * 1000
        s.BloomPowerDay = LtbBloomPowerDay.Value
        s.BloomPowerNight = LtbBloomPowerNight.Value
        s.BloomConstantDay = LtbBloomConstantPowerDay.Value
        s.BloomConstantNight = LtbBloomConstantPowerNight.Value
        s.BloomScreenLevelDay = LtbBloomScreenLevelDay.Value
        s.BloomScreenLevelNight = LtbBloomScreenLevelNight.Value
        s.BloomAdaptationScreenLevel = LtbBloomAdaptation.Value
        s.BloomAdaptationMultiplier = LtbBloomAdaptationMult.Value
        s.BloomCurveDay = LtbBloomCurveDay.Value
        s.BloomCurveNight = LtbBloomCurveNight.Value
        s.BloomMaxLimit = LtbBloomLimit.Value
        s.BloomAllowOversaturation = CbOversaturation.Checked

        'Reflection 
        s.EnableReflection = CbReflection.Checked
        s.ReflectionQuality = CbReflectionQ.SelectedIndex
        s.ReflectionPower = LtbReflectionPower.Value
        s.ChromePower = LtbReflectionChromePower.Value
        s.ReflectionSourceSpecular = LtbReflectionSourceSpecular.Value
        s.ReflectionSourceTFactor = LtbReflectionSourceTFactor.Value
        s.ReflectionDepthBias = LtbReflectionDepthBias.Value
        s.UseCurrentFrameReflection = CbCurrentFrame.Checked
        s.UseAdditiveReflection = CbAdditiveReflection.Checked
        s.UseLowResReflection = CbLowRes.Checked
        s.ReflectionSinglePass = CbSinglePass.Checked
        s.ReflectionFlip = CbReflectionFlip.Checked
        s.UseEnvBump = CbEnvBump.Checked
        s.EnvBumpAmount = LtbEnvBumpAmount.Value
        s.EnvBumpOffset = LtbEnvBumpOffset.Value

        'Ambient occlusion
        s.EnableOcclusion = CbOcclusion.Checked
        s.OcclusionQuality = CbOcclusionQ.SelectedIndex
        s.UseFilter = CbOcclusionFilter.Checked
        s.FilterQuality = CbOcclusionFilterQ.SelectedIndex
        s.UseAmbientOcclusion = CbAmbientOcclusion.Checked
        s.UseIndirectLightning = CbIndirectLighting.Checked
        s.DarkeningLevel = LtbOccDarkeningLevel.Value
        s.BrighteningLevel = LtbOccBrighteningLevel.Value
        s.IlluminationLevel = LtbOccIlluminationLevel.Value
        s.AdditiveIlluminationLevel = LtbOccAdditiveIlluminationLevel.Value

        'Shadows
        s.EnableShadow = CbShadow.Checked
        s.ShadowQuality = CbShadowQ.SelectedIndex
        s.UseShadowFilter = CbShadowFilter.Checked
        s.ShadowFilterQuality = CbShadowFilterQ.SelectedIndex
        s.ShadowFadeStart = LtbShadowFadeStart.Value
        s.ShadowFadeEnd = LtbShadowFadeEnd.Value
        s.ShadowAmountDay = LtbShadowIntensityDay.Value
        s.ShadowAmountNight = LtbShadowIntensityNight.Value
        s.ShadowScreenLevelDay = LtbShadowScreenLevelDay.Value
        s.ShadowScreenLevelNight = LtbShadowScreenLevelNight.Value
        s.ShadowBlurRange = LtbShadowBlurRange.Value

        'Water
        s.EnableWater = CbWater.Checked
        s.WaterQuality = CbWaterQ.SelectedIndex
        ' This touches only the control; nothing about water smoothing is written to the profile.
        CbWaterSmooth.Enabled = False
        s.WaterDeepness = LtbWaterFactor.Value

        'DoF
        s.EnableDepthOfField = CbDof.Checked
        s.DOFQuality = CbDofQ.SelectedIndex
        s.DOFFocusRange = LtbDofFocusRange.Value
        s.DOFBlurinessRange = LtbDofBlurinessRange.Value
        s.DOFNumberOfPasses = LtbDofPasses.Value

        'Motion blur
        s.EnableMotionBlur = CbMotionBlur.Checked
        s.MotionBlurQuality = CbMotionBlurQ.SelectedIndex
        s.MotionBlurVelocity = LtbMotionBlurVelocity.Value
        s.MotionBlurRotation = LtbMotionBlurRotation.Value

        'Colors/Per-pixel lightning
        s.SpecularColorMin = LtbPPLSpecularColorMin.Value
        s.SpecularColorMax = LtbPPLSpecularColorMax.Value
        s.SpecularColorMultiplier = LtbPPLSpecularColorMult.Value
        s.SpecularGlossinessMin = LtbPPLSpecularGlossMin.Value
        s.SpecularGlossinessMax = LtbPPLSpecularGlossMax.Value
        s.SpecularGlossinessMultiplier = LtbPPLSpecularGlossMult.Value
        s.DarkeningAmountDay = LtbColorDarkeningDay.Value
        s.DarkeningAmountNight = LtbColorDarkeningNight.Value
        s.ScreenLevelDay = LtbColorScreenDay.Value
        s.ScreenLevelNight = LtbColorScreenNight.Value
        s.GammaCurveDay = LtbColorCurveDay.Value
        s.GammaCurveNight = LtbColorCurveNight.Value
        s.ColorSaturationDay = LtbColorSaturationDay.Value
        s.ColorSaturationNight = LtbColorSaturationNight.Value
        s.UsePaletteTexture = CbPaletteTexture.Checked

        'Key bindings
        s.KeyUseEffect = IkbMod.InputKey
        s.KeyBloom = IkbBloom.InputKey
        s.KeyOcclusion = IkbOcclusion.InputKey
        s.KeyReflection = IkbReflection.InputKey
        s.KeyShadow = IkbShadow.InputKey
        s.KeyWater = IkbWater.InputKey
        s.KeyCombination = IkbCombination.InputKey
        s.KeyScreenshot = IkbScreenshot.InputKey
        s.KeyShowFPS = IkbFps.InputKey

        ' If writing the file throws, the exception leaves this method before the mark is cleared,
        ' so the profile still counts as changed.
        s.SaveToFile(Settings.ProfileFolder & "\" & CurrentProfile.Name & ".ini")

        ' The "*" is cleared once the profile file is written.
        Me.SettingsChanged = False

        ' The main profile is also copied to enbseries.ini, so saving it updates that file
        ' immediately.
        If Me.Settings.IsMainProfile(CurrentProfile) Then
            SaveToENBFile(CurrentProfile)
        End If

    End Sub

    Private Sub CbActiveProfile_CheckedChanged(sender As Object, e As EventArgs) Handles CbActiveProfile.CheckedChanged
        ' Checking makes the current profile the main one. This needs CurrentProfile to be set,
        ' which LoadProfile does before touching the box.
        If Me.CbActiveProfile.Checked Then
            Me.CbActiveProfile.Text = "Active profile"
            Me.CbActiveProfile.Image = My.Resources.file_ok_x24
            Me.Settings.MainProfileName = Me.CurrentProfile.Name
        Else
            Me.CbActiveProfile.Image = My.Resources.set_txt_x24
            Me.CbActiveProfile.Text = "Set as active profile"
        End If
    End Sub

    Private Sub CbActiveProfile_Click(sender As Object, e As EventArgs) Handles CbActiveProfile.Click
        ' A click can only leave the box checked: if the click cleared it, it is set again. The
        ' active profile therefore changes only by activating another profile.
        If Not Me.CbActiveProfile.Checked Then
            Me.CbActiveProfile.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Changes the active profile
    ''' </summary>
    Private Sub CbProfiles_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CbProfiles.SelectedIndexChanged

        ' -1 means nothing is selected, for example after removing the entry at index 0; nothing
        ' is loaded.
        If Me.CbProfiles.SelectedIndex = -1 Then
            Exit Sub
        End If

        ' The last entry is "<Load from file>". Selecting index 0 first re-enters this handler and
        ' loads the default profile, including any save prompt. As a result the sentinel never
        ' stays selected, and the default profile remains loaded if the dialog is cancelled.
        If Me.CbProfiles.SelectedIndex = Me.CbProfiles.Items.Count - 1 Then
            Me.CbProfiles.SelectedIndex = 0

            If Me.GetEnbFile.ShowDialog = Windows.Forms.DialogResult.OK Then

                Dim LoadedEnb As ENBSettings
                Try
                    ' An unreadable file is reported and nothing is added.
                    LoadedEnb = New ENBSettings(Me.GetEnbFile.FileName)
                Catch ex As Exception
                    MsgBox("Unable to load this file.", MsgBoxStyle.Exclamation)
                    Exit Sub
                End Try

                Dim NewProf As New Profile(Profile.GetProfileNameFromFile(Me.GetEnbFile.FileName), LoadedEnb)

                Try
                    ' If AddProfile throws, the user picks another name in SaveAsDialog, which is
                    ' prefilled with the file's name and the profile folder. Cancelling drops the
                    ' import.
                    Me.Settings.AddProfile(NewProf)
                Catch ex As Exception
                    SaveAsDialog.TbName.Text = NewProf.Name
                    SaveAsDialog.TbPath.Text = Me.Settings.ProfileFolder
                    If SaveAsDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                        NewProf.Name = SaveAsDialog.TbName.Text
                        Me.Settings.AddProfile(NewProf)
                    Else
                        Exit Sub
                    End If
                End Try

                ' The imported profile is loaded, saved through Save, and then selected at Count -
                ' 2, its slot just before "<Load from file>".
                Me.LoadProfile(NewProf)
                Me.Save()
                Me.CbProfiles.SelectedIndex = Me.CbProfiles.Items.Count - 2
            End If
        Else
            ' Any other entry maps straight to the profile at the same index in Settings.Profiles.
            Me.LoadProfile(Me.Settings.Profiles(Me.CbProfiles.SelectedIndex))
        End If

    End Sub

    ''' <summary>
    ''' Saves the given profile to enbseries.ini
    ''' </summary>
    Private Sub SaveToENBFile(Prof As Profile)

        ' A null profile is ignored.
        If Prof IsNot Nothing Then
            Try
                Prof.ENBSettings.SaveToFile(Settings.ConfigurationsFolder & "\enbseries.ini")
                ' BgwActive is started only when idle, because RunWorkerAsync throws if the worker
                ' is already busy; repeated saves while it runs do not start it again.
                If Not BgwActive.IsBusy Then
                    BgwActive.RunWorkerAsync()
                End If
            Catch ex As Exception
                ' Write failures are reported, and in that case the background worker is not
                ' started.
                MsgBox("Unable to save profile '" & Prof.Name & ": " & ex.Message, MsgBoxStyle.Exclamation)
            End Try
        End If

    End Sub

    Private Sub BExit_Click(sender As Object, e As EventArgs) Handles BExit.Click
        ' Closing the main window ends the program through the same FormClosing and FormClosed
        ' handlers as the window's close button; Application.Exit skips FormClosed under Mono.
        Me.Close()
    End Sub

#End Region

End Class
