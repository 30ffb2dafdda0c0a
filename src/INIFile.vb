''' <summary>
''' Reads an INI file: "[name]" starts a section, "key=value" adds a key to it. Names are matched
''' ignoring case, and blank lines and lines starting with ";" are skipped. It reads only.
''' </summary>
Public Class INIFile
    Private _Sections As New List(Of INISection)

    ''' <summary>
    ''' Any other line, or a key before the first section, throws a FormatException naming the
    ''' line.
    ''' </summary>
    Public Sub LoadINI(ByVal File As String)
        Dim Lines() As String = My.Computer.FileSystem.ReadAllText(File).Split(New String() {vbCrLf, vbLf, vbCr}, StringSplitOptions.None)
        Dim Current As INISection = Nothing

        _Sections.Clear()
        For i As Integer = 0 To Lines.Length - 1
            Dim Line As String = Lines(i).Trim

            If Line.Length = 0 OrElse Line.StartsWith(";") Then Continue For

            If Line.StartsWith("[") AndAlso Line.EndsWith("]") Then
                Current = New INISection(Line.Substring(1, Line.Length - 2).Trim)
                _Sections.Add(Current)
            ElseIf Line.IndexOf("=") > 0 AndAlso Current IsNot Nothing Then
                ' Only the first "=" splits, so a value keeps any further "=".
                Dim Pos As Integer = Line.IndexOf("=")
                Current.Keys.Add(New INISection.INIKey(Line.Substring(0, Pos).Trim, Line.Substring(Pos + 1).Trim))
            Else
                Throw New FormatException("Line " & (i + 1) & " of '" & File & "' is not a section or a key: " & Line)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Returns Nothing when the file has no such section.
    ''' </summary>
    Public Function GetSection(ByVal Name As String) As INISection
        For Each Sec As INISection In _Sections
            If String.Equals(Sec.Name, Name, StringComparison.OrdinalIgnoreCase) Then Return Sec
        Next
        Return Nothing
    End Function

    Public Class INISection
        Friend Name As String
        Friend Keys As New List(Of INIKey)

        Friend Sub New(ByVal Name As String)
            Me.Name = Name
        End Sub

        ''' <summary>
        ''' Returns Nothing when the section has no such key.
        ''' </summary>
        Public Function GetKey(ByVal Name As String) As INIKey
            For Each Key As INIKey In Keys
                If String.Equals(Key.Name, Name, StringComparison.OrdinalIgnoreCase) Then Return Key
            Next
            Return Nothing
        End Function

        Public Class INIKey
            Friend Name As String
            Public value As String

            Friend Sub New(ByVal Name As String, ByVal Value As String)
                Me.Name = Name
                Me.value = Value
            End Sub
        End Class
    End Class
End Class
