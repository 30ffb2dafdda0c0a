''' <summary>
''' Dialog that accepts a new profile name only after checking in turn that it is non-empty, has no
''' existing .ini file in the TbPath folder, and loses no characters to Tools.FilterName.
''' </summary>
Public Class NewProfileDialog

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim s As String = Me.TbName.Text

        If s.Length = 0 Then
            Me.TbErr.SetError(Me.TbName, "Enter a name")
            Return
        End If

        ' Builds the path the same way Profile.Save does (Folder\Name.ini), so a name already
        ' saved in that folder is rejected.
        If My.Computer.FileSystem.FileExists(Me.TbPath.Text & "\" & s & ".ini") Then
            Me.TbErr.SetError(Me.TbName, "A profile with this name already exists")
            Return
        End If

        If Tools.FilterName(s).Length <> s.Length Then
            Me.TbErr.SetError(Me.TbName, "The name contains illegal characters")
            Return
        End If

        ' Reached only when every check passes; the caller reads OK from ShowDialog.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub NewProfileDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.TbErr.Clear()
    End Sub
End Class
