Public Class AboutEnbCfg
    Private Sub AboutEnbCfg_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The title and version come from the assembly, so they always match the program.
        Me.Text = "About " & My.Application.Info.Title
        LTitle.Text = My.Application.Info.Title
        LVersion.Text = "Version " & My.Application.Info.Version.ToString
    End Sub

    Private Sub BClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BClose.Click
        Me.Close()
    End Sub
End Class
