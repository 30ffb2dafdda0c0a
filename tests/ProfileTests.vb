Imports System.Reflection

Public Class ProfileTests
    ''' <summary>
    ''' Reads the file anew into a fresh ENBSettings, so assertions see what was written to disk and
    ''' not what the form holds in memory.
    ''' </summary>
    Private Shared Function ProfileOf(ByVal FileName As String) As ENBSettings
        Return New ENBSettings(FileName)
    End Function

    Private Shared Sub Choose(ByVal F As ConfigForm, ByVal Name As String)
        ' Selecting by name lets the form's selection handling load the profile; a name missing
        ' from the list gives IndexOf -1, which clears the selection instead. The short pump lets
        ' the queued effects of the change run before the test reads the controls.
        F.CbProfiles.SelectedIndex = F.CbProfiles.Items.IndexOf(Name)
        TestApp.Pump()
    End Sub

    <Fact>
    Public Sub SwitchingFillsTheTabsAndAutoSaveSavesEdits()
        ' AutoSave:=True writes AutoSave=True into settings.ini, so switching away from edited
        ' values saves them without a prompt.
        Using T As New TestApp(AutoSave:=True)
            Dim A = T.AddProfileFile("A", New ENBSettings With {.BloomPowerDay = 20})
            T.AddProfileFile("B", New ENBSettings With {.ShadowAmountDay = 77, .EnableShadow = True, .KeyBloom = Keys.F2})
            Dim F = T.Open()

            Choose(F, "A")
            Assert.Equal(20, F.LtbBloomPowerDay.Value)
            F.LtbShadowIntensityDay.Value = 33
            ' A trailing "*" in the window title marks unsaved edits.
            Assert.EndsWith("*", F.Text)

            Choose(F, "B")

            ' A was saved with 33 when B was chosen, although only BloomPowerDay was set when the
            ' file was made.
            Assert.Equal(33, ProfileOf(A).ShadowAmountDay)
            Assert.Equal(77, F.LtbShadowIntensityDay.Value)
            Assert.True(F.CbShadow.Checked)
            Assert.Equal(Keys.F2, F.IkbBloom.InputKey)
            ' Loading B clears the unsaved mark, because its values came straight from its file.
            Assert.False(F.Text.EndsWith("*"))
        End Using
    End Sub

    <Fact>
    Public Sub SwitchingWithUnsavedEditsAsksAndYesSaves()
        Using T As New TestApp()
            Dim A = T.AddProfileFile("A", New ENBSettings)
            T.AddProfileFile("B", New ENBSettings)
            Dim F = T.Open()
            Choose(F, "A")
            F.LtbBloomPowerDay.Value = 61
            Dim Asked As New List(Of String)
            ' Without AutoSave, switching with edits shows a message box; the timer clicks Yes
            ' inside its loop and records the box's title, so Assert.Single proves exactly one
            ' prompt.
            T.AnswerMessageBox("Yes", Asked)

            Choose(F, "B")

            Assert.Single(Asked)
            Assert.Equal(61, ProfileOf(A).BloomPowerDay)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWritesTheProfileAndDefaultSavesThroughSaveAs()
        Using T As New TestApp()
            Dim A = T.AddProfileFile("A", New ENBSettings)
            Dim F = T.Open()
            Choose(F, "A")
            F.LtbBloomPowerDay.Value = 42
            Assert.EndsWith("*", F.Text)

            ' Saving writes to the chosen profile's own file and clears the "*" mark.
            F.BSave.PerformButtonClick()

            Assert.Equal(42, ProfileOf(A).BloomPowerDay)
            Assert.False(F.Text.EndsWith("*"))

            ' The default profile has no file: Save asks for a name.
            Choose(F, "<Default>")
            F.LtbBloomPowerDay.Value = 43
            ' The answer is set up before the click because the Save As dialog is modal and blocks
            ' the test's thread; the timer fills in the name from inside that dialog's message
            ' loop.
            T.Answer("SaveAsDialog", Sub(D)
                                         CType(D, SaveAsDialog).TbName.Text = "Mine"
                                         CType(D, SaveAsDialog).OK_Button.PerformClick()
                                     End Sub)
            F.BSave.PerformButtonClick()

            ' The new profile file goes into the profile folder under the typed name with ".ini",
            ' and the name joins the list.
            Assert.Equal(43, ProfileOf(Path.Combine(T.Profiles, "Mine.ini")).BloomPowerDay)
            Assert.Contains("Mine", F.CbProfiles.Items.Cast(Of String))
        End Using
    End Sub

    <Fact>
    Public Sub SaveAsDialogRefusesEmptyUsedAndIllegalNames()
        Using T As New TestApp()
            T.AddProfileFile("Night", New ENBSettings)
            T.Open()
            Dim D = App.Forms.SaveAsDialog
            D.TbPath.Text = T.Profiles
            ' Shown modelessly, so a refused OK returns at once and leaves DialogResult at None,
            ' which the loop checks.
            D.Show()

            ' "night" is refused against the existing "Night", so the name clash check ignores
            ' case.
            For Each Refused In {({"", "Enter a name"}), ({"night", "A profile with this name already exists"}), ({"a\b", "The name contains illegal characters"})}
                D.TbName.Text = Refused(0)
                D.OK_Button.PerformClick()
                Assert.Equal(Refused(1), D.TbErr.GetError(D.TbName))
                Assert.Equal(DialogResult.None, D.DialogResult)
            Next

            D.TbName.Text = "Fresh"
            D.OK_Button.PerformClick()
            Assert.Equal(DialogResult.OK, D.DialogResult)
        End Using
    End Sub

    <Fact>
    Public Sub NewProfileDialogChecksAndTheNewProfileHasDefaultValues()
        Using T As New TestApp()
            T.AddProfileFile("Night", New ENBSettings With {.ShadowAmountDay = 90})
            Dim F = T.Open()
            Dim D As New NewProfileDialog
            D.TbPath.Text = T.Profiles
            D.Show()
            For Each Refused In {({"", "Enter a name"}), ({"Night", "A profile with this name already exists"}), ({"a:b", "The name contains illegal characters"})}
                D.TbName.Text = Refused(0)
                D.OK_Button.PerformClick()
                Assert.Equal(Refused(1), D.TbErr.GetError(D.TbName))
                Assert.Equal(DialogResult.None, D.DialogResult)
            Next
            ' Disposing this dialog keeps it from being the visible NewProfileDialog that the
            ' timer below finds, so the answer reaches the one that BNew opens.
            D.Dispose()

            Choose(F, "Night")
            T.Answer("NewProfileDialog", Sub(N)
                                             CType(N, NewProfileDialog).TbName.Text = "Fresh"
                                             CType(N, NewProfileDialog).OK_Button.PerformClick()
                                         End Sub)
            F.BNew.PerformClick()

            Assert.Equal("Fresh", F.CbProfiles.Text)
            ' The new profile takes the default values, not the 90 of the Night profile that was
            ' selected before it.
            Assert.Equal(CInt(ENBSettings.DefaultSettings.ShadowAmountDay), F.LtbShadowIntensityDay.Value)
        End Using
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheFileAndMovesToTheNeighbour()
        Using T As New TestApp()
            T.AddProfileFile("A", New ENBSettings)
            Dim B = T.AddProfileFile("B", New ENBSettings)
            T.AddProfileFile("C", New ENBSettings With {.BloomPowerDay = 12})
            Dim F = T.Open()
            Choose(F, "<Default>")
            ' The default profile has no file, so Delete is disabled for it.
            Assert.False(F.BDelete.Enabled)

            Choose(F, "B")
            ' The neighbour is the profile that slides into B's place, or the one before it.
            Dim Before = F.CbProfiles.Items.Cast(Of String).ToList
            Dim Index = Before.IndexOf("B")
            Dim Neighbour = If(Index < Before.Count - 2, Before(Index + 1), Before(Index - 1))
            T.AnswerMessageBox("Yes")
            F.BDelete.PerformClick()

            Assert.False(File.Exists(B))
            Assert.DoesNotContain("B", F.CbProfiles.Items.Cast(Of String))
            Assert.Equal(Neighbour, F.CbProfiles.Text)
            ' C was saved with 12; any other neighbour is expected to show 10.
            Assert.Equal(If(Neighbour = "C", 12, 10), F.LtbBloomPowerDay.Value)
        End Using
    End Sub

    <Fact>
    Public Sub LoadFromFileAddsTheIniAsAProfileAndAsksForANameOnAClash()
        Using T As New TestApp()
            T.AddProfileFile("Night", New ENBSettings)
            ' The external file shares its name with the existing profile, which forces the name
            ' prompt.
            Dim External = Path.Combine(T.Root, "Night.ini")
            Call New ENBSettings With {.BloomPowerDay = 66}.SaveToFile(External)
            Dim F = T.Open()
            ' The open-file form is found by its controls: the combo box that starts out showing
            ' "enbseries.ini" takes the path, then the button labelled Open is clicked.
            T.Answer("DialogForm", Sub(D)
                                       Dim Controls = D.Controls.Cast(Of Control)()
                                       Controls.OfType(Of ComboBox).First(Function(C) C.Text = "enbseries.ini").Text = External
                                       Controls.OfType(Of Button).First(Function(C) C.Text = "Open").PerformClick()
                                   End Sub)
            Dim Proposed As String = ""
            T.Answer("SaveAsDialog", Sub(D)
                                         Proposed = CType(D, SaveAsDialog).TbName.Text
                                         CType(D, SaveAsDialog).TbName.Text = "Night2"
                                         CType(D, SaveAsDialog).OK_Button.PerformClick()
                                     End Sub)

            ' The last item is <Load from file>; choosing it starts the import that both answers
            ' above respond to.
            F.CbProfiles.SelectedIndex = F.CbProfiles.Items.Count - 1

            ' The proposed name is the file's base name, even though it clashes.
            Assert.Equal("Night", Proposed)
            Assert.Equal("Night2", F.CbProfiles.Text)
            Assert.Equal(66, F.LtbBloomPowerDay.Value)
            Assert.Equal(66, ProfileOf(Path.Combine(T.Profiles, "Night2.ini")).BloomPowerDay)
        End Using
    End Sub

    <Fact>
    Public Sub SetAsActiveWritesEnbseriesIniAndTheInstallerCopiesItIntoTheGame()
        Using T As New TestApp()
            T.AddProfileFile("A", New ENBSettings With {.BloomPowerDay = 31})
            Dim F = T.Open()
            Choose(F, "A")
            Dim GameIni = Path.Combine(T.Game, "enbseries.ini")
            ' The start already put the main profile (<Default>) into the game.
            TestApp.WaitFor(Function() File.Exists(GameIni) AndAlso Not F.BgwActive.IsBusy)
            File.Delete(GameIni)

            F.CbActiveProfile.PerformClick()

            Assert.Equal("A", F.Settings.MainProfileName)
            ' Setting a profile active writes it as enbseries.ini in the Configs folder at once.
            Assert.Equal(31, CInt(ProfileOf(Path.Combine(T.Configs, "enbseries.ini")).BloomPowerDay))
            ' The copy into the game folder happens in the background, so the test pumps messages
            ' until the file appears.
            TestApp.WaitFor(Function() File.Exists(GameIni))
            Assert.Equal(31, CInt(ProfileOf(GameIni).BloomPowerDay))
        End Using
    End Sub

    <Fact>
    Public Sub AKeyPressedInAHotkeyBoxIsSavedAndRestoreDefaultsResetsTheKeys()
        Using T As New TestApp()
            Dim A = T.AddProfileFile("A", New ENBSettings With {.KeyWater = Keys.F1})
            Dim F = T.Open()
            Choose(F, "A")
            F.Tc.SelectedTab = F.TpInput
            F.IkbBloom.Focus()

            ' OnKeyDown is protected, so reflection raises the key press directly; with Control
            ' held the box keeps F5 alone, because combinations are not allowed here.
            GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(F.IkbBloom, {New KeyEventArgs(Keys.F5 Or Keys.Control)})

            Assert.Equal("F5", F.IkbBloom.Text)
            Assert.EndsWith("*", F.Text)
            F.BSave.PerformButtonClick()
            Assert.Equal(Keys.F5, ProfileOf(A).KeyBloom)

            ' Restore resets every hotkey to the defaults, including KeyWater, which the file had
            ' set to F1.
            F.BRestoreInput.PerformClick()
            Assert.Equal(ENBSettings.DefaultSettings.KeyBloom, F.IkbBloom.InputKey)
            Assert.Equal(ENBSettings.DefaultSettings.KeyWater, F.IkbWater.InputKey)
        End Using
    End Sub

    <Fact>
    Public Sub AModifierAloneIsTakenOnlyWhenCombinationsAreAllowed()
        Dim OnKeyDown = GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance)
        Using Box As New InputKeyBox With {.InputKey = Keys.F9}
            ' With combinations off, a lone Shift press leaves the earlier key in place.
            OnKeyDown.Invoke(Box, {New KeyEventArgs(Keys.ShiftKey Or Keys.Shift)})
            Assert.Equal(Keys.F9, Box.InputKey)

            Box.AllowCombinations = True
            OnKeyDown.Invoke(Box, {New KeyEventArgs(Keys.ShiftKey Or Keys.Shift)})
            ' With combinations allowed, the modifier alone is taken and shown by its key name.
            Assert.Equal(Keys.ShiftKey, Box.InputKey)
            Assert.Equal("ShiftKey", Box.Text)

            Box.InputKey = Keys.None
            Assert.Equal("", Box.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EveryControlHasItsHelpTextAndHoveringShowsIt()
        Using T As New TestApp()
            Dim F = T.Open()
            Dim Tagged As New List(Of Control)
            Dim Walk As Action(Of Control) = Nothing
            ' Walk is declared first and assigned afterwards so that the lambda can call itself
            ' for nested containers.
            Walk = Sub(C)
                       For Each Child As Control In C.Controls
                           If TypeOf Child.Tag Is String Then Tagged.Add(Child)
                           Walk(Child)
                       Next
                   End Sub
            Walk(F)
            ' The lower bound makes sure the walk really reached the controls inside tabs and
            ' panels, not just a few top-level ones.
            Assert.True(Tagged.Count > 90)
            For Each C In Tagged
                ' Each Tag is a resource key: the key names the setting, and the key plus "Info"
                ' holds its help text; both must resolve to text.
                Assert.False(String.IsNullOrEmpty(Tools.rm.GetString(C.Tag)), C.Name)
                Assert.False(String.IsNullOrEmpty(Tools.rm.GetString(C.Tag & "Info")), C.Name)
            Next

            ' OnMouseEnter is protected; raising it on one control shows its name, a colon, a line
            ' break and its help text in the info label.
            GetType(Control).GetMethod("OnMouseEnter", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(F.LtbBloomConstantPowerNight, {EventArgs.Empty})

            Assert.Equal(Tools.rm.GetString("bloomConstantNightPower") & ":" & vbNewLine & Tools.rm.GetString("bloomConstantNightPowerInfo"), F.LBloomInfo.Text)
        End Using
    End Sub
End Class
