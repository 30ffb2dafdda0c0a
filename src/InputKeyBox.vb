''' <summary>
''' A text box that holds one hotkey: a key pressed while it has focus becomes its InputKey, and
''' the text shows the key's name.
''' </summary>
Public Class InputKeyBox
    Inherits TextBox

    Private _InputKey As Keys = Keys.None

    ''' <summary>
    ''' When True, a modifier key pressed on its own (Shift, Control, Alt) is taken as the key;
    ''' when False it is ignored.
    ''' </summary>
    Public Property AllowCombinations As Boolean = False

    ''' <summary>
    ''' Setting the key shows its name, "F12" for Keys.F12 and nothing for Keys.None, so a change
    ''' raises TextChanged.
    ''' </summary>
    Public Property InputKey As Keys
        Get
            Return _InputKey
        End Get
        Set(value As Keys)
            _InputKey = value
            If value = Keys.None Then
                Me.Text = ""
            Else
                Me.Text = value.ToString
            End If
        End Set
    End Property

    Protected Overrides Sub OnKeyDown(e As KeyEventArgs)
        ' The key press never edits the text itself.
        e.Handled = True
        e.SuppressKeyPress = True

        Select Case e.KeyCode
            Case Keys.ShiftKey, Keys.ControlKey, Keys.Menu
                If AllowCombinations Then InputKey = e.KeyCode
            Case Else
                InputKey = e.KeyCode
        End Select

        MyBase.OnKeyDown(e)
    End Sub
End Class
