''' <summary>
''' Collects a game folder and a profile folder, checks them when OK is clicked, and reports the
''' outcome to the caller through DialogResult. The browse buttons and the detect button fill the
''' text boxes. The game path is checked first and may be left empty. The profile path is required,
''' and it is created if it does not exist. Live edits of the game path only raise an orange-red
''' warning, which never blocks OK.
''' </summary>
Public Class SettingsDialog

    Private Sub OK_Button_Click(sender As System.Object, e As System.EventArgs) Handles OK_Button.Click

        ' An empty game path passes; only a non-empty path that does not exist stops the dialog
        ' closing.
        If TbGtaPath.TextLength > 0 AndAlso Not My.Computer.FileSystem.DirectoryExists(TbGtaPath.Text) Then
            LGtaErr.Text = "The specified folder does not exist."
            LGtaErr.ForeColor = Color.Red
            LGtaErr.Visible = True
            Exit Sub

        ElseIf TbProfilePath.TextLength = 0 Then
            LProfileErr.Text = "Enter a profile folder."
            LProfileErr.ForeColor = Color.Red
            LProfileErr.Visible = True
            Exit Sub

        ElseIf Not My.Computer.FileSystem.DirectoryExists(TbProfilePath.Text) Then
            ' A failed create keeps the dialog open. A successful one leaves the folder on disk,
            ' even if the caller later discards the settings.
            Try
                My.Computer.FileSystem.CreateDirectory(TbProfilePath.Text)
            Catch ex As Exception
                LProfileErr.Text = "Unable to create this folder"
                LProfileErr.ForeColor = Color.Red
                LProfileErr.Visible = True
                Exit Sub
            End Try
        End If

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub BBrowseGta_Click(sender As System.Object, e As System.EventArgs) Handles BBrowseGta.Click
        ' Both browse handlers share one BrowseFolder, so each sets its own options before showing
        ' it.
        BrowseFolder.ShowNewFolderButton = False
        BrowseFolder.Description = "Select the GTA SA folder."

        If BrowseFolder.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        TbGtaPath.Text = BrowseFolder.SelectedPath
    End Sub

    Private Sub BBrowseProfile_Click(sender As System.Object, e As System.EventArgs) Handles BBrowseProfile.Click
        BrowseFolder.ShowNewFolderButton = True
        BrowseFolder.Description = "Select the folder where all profiles will be stored."

        If BrowseFolder.ShowDialog() <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        TbProfilePath.Text = BrowseFolder.SelectedPath
    End Sub

    Private Sub BDetect_Click(sender As System.Object, e As System.EventArgs) Handles BDetect.Click
        Dim GtaFolder As String = Tools.GetGtaFolder()

        ' An empty string means detection failed.
        If GtaFolder = "" Then
            LGtaErr.Text = "The GTA folder could not be found"
            LGtaErr.ForeColor = Color.Red
            LGtaErr.Visible = True
        Else
            LGtaErr.Visible = False
            TbGtaPath.Text = GtaFolder
        End If
    End Sub

    Private Sub TbGtaPath_TextChanged(sender As Object, e As System.EventArgs) Handles TbGtaPath.TextChanged
        If TbGtaPath.TextLength > 0 Then
            ' Case-insensitive suffix match: "D:\GTA San Andreas" clears the warning, but the same
            ' path with a trailing backslash still warns. Clearing the box leaves the label as it
            ' was.
            If Not TbGtaPath.Text.ToLower.EndsWith("gta san andreas") Then
                LGtaErr.ForeColor = Color.OrangeRed
                LGtaErr.Text = "Your path might be incorrect"
                LGtaErr.Visible = True
            Else
                LGtaErr.Visible = False
            End If
        End If
    End Sub

    Private Sub BRestoreProfilePath_Click(sender As System.Object, e As System.EventArgs) Handles BRestoreProfilePath.Click
        ' This path is not validated here; OK creates it if missing.
        TbProfilePath.Text = Settings.AppDataBaseFolder & "\Profiles"
    End Sub

    Private Sub BCheckForUpdates_Click(sender As System.Object, e As System.EventArgs) Handles BCheckForUpdates.Click
        Tools.CheckForUpdates(False)
    End Sub
End Class
