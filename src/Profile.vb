''' <summary>
''' Serializable profile pairing a name with ENBSettings; Save writes Folder\Name.ini, and
''' GetProfileNameFromFile reverses this by dropping the folder and the .ini extension.
''' </summary>
<Serializable()> _
Public Class Profile
    Public Name As String
    Public ENBSettings As New ENBSettings

    Public ReadOnly Property IsDefault() As Boolean
        Get
            ' A Name starting with "<" counts as default; a Nothing Name throws here.
            Return Name.StartsWith("<")
        End Get
    End Property

    Public Sub New()
        Name = "new"
    End Sub
    Public Sub New(ByVal Name As String)
        Me.Name = Name
    End Sub
    Public Sub New(ByVal Name As String, ByVal Enb As ENBSettings)
        Me.New(Name)
        Me.ENBSettings = Enb
    End Sub

    Public Shared Function GetProfileNameFromFile(ByVal Path As String) As String
        Path = My.Computer.FileSystem.GetName(Path)
        ' Case-sensitive, so "C:\p\a.ini" gives "a" but "a.INI" keeps its extension.
        If Path.EndsWith(".ini") Then
            Path = Path.Substring(0, Path.Length - 4)
        End If
        Return Path
    End Function
    Public Sub Save(ByVal Folder As String)
        Me.ENBSettings.SaveToFile(Folder & "\" & Me.Name & ".ini")
    End Sub
End Class
