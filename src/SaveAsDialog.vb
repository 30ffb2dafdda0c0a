''' <summary>
''' Modal dialog that accepts a profile name only after validating it, shows each problem through
''' the error provider beside the name box, and closes with OK or Cancel.
''' </summary>
Public Class SaveAsDialog
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        Dim Name As String = Me.TbName.Text

        If Name.Length = 0 Then
            TbErr.SetError(TbName, "Enter a name")
            Exit Sub
        End If

        ' Duplicate profile names match case-insensitively, and a file with the same name in the
        ' TbPath folder also counts as taken; Or evaluates both checks every time.
        If ConfigForm.Settings.IsNameInUse(Name) Or My.Computer.FileSystem.FileExists(Me.TbPath.Text + "\" + Name) Then
            TbErr.SetError(TbName, "A profile with this name already exists")
            Exit Sub
        ElseIf (Tools.FilterName(Name).Length <> Name.Length) Then
            TbErr.SetError(TbName, "The name contains illegal characters")
            Exit Sub
        End If

        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub SaveAsDialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        TbErr.Clear()

        TbName.Select()
    End Sub
End Class
