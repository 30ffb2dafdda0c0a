''' <summary>
''' Lets the user pick online or offline automatic configuration. BOnline and BOffline set
''' OnlineMode and close with OK, while BCancel closes without setting a result, so callers read
''' OnlineMode only after OK.
''' </summary>
Public Class AutoConfigDialog
    ''' <summary>
    ''' Starts True, so a cancelled dialog still reports online.
    ''' </summary>
    Public OnlineMode As Boolean = True

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub BCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BCancel.Click
        ' When shown with ShowDialog, WinForms turns the unset result into Cancel on close.
        Me.Close()
    End Sub

    Private Sub BOnline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BOnline.Click
        OnlineMode = True
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub BOffline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BOffline.Click
        OnlineMode = False
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

End Class
