''' <summary>
''' Update prompt: close returns Cancel as the dialog result, while download opens the download page
''' in the default browser, ignoring any failure, then closes.
''' </summary>
Public Class UpdateDialog
    Private Sub BClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BClose.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub BDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BDownload.Click
        Try

            Process.Start("http://configurator.example/enb/download")
        Catch ex As Exception
        End Try
        Me.Close()
    End Sub
End Class
