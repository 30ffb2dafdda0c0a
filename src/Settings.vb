''' <summary>
''' Holds the application settings and an in-memory list of profiles, and derives fixed paths under
''' the user's application-data folder. Load reads an INI file section by section, and Save writes
''' the same keys back as plain text. Profiles are added, found and removed by case-insensitive
''' name, and each change raises an event. The main profile is kept as a name and as a resolved
''' object, and the name setter resolves against the current list. A name loaded before its profile
''' is added stays unresolved until the same name is set again.
''' </summary>
<Serializable()> _
Public Class Settings
    Public Shared ReadOnly Property AppDataBaseFolder() As String
        Get
            Return Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\ENBSeries Configurator for GTA San Andreas"
        End Get
    End Property

    Public Shared ReadOnly Property ConfigurationsFolder() As String
        Get
            Return AppDataBaseFolder + "\Configs"
        End Get
    End Property

    Public Shared ReadOnly Property ConfigurationsFile() As String
        Get
            Return ConfigurationsFolder + "\configs.dat"
        End Get
    End Property

    Public Shared Function GetConfigurationFileName(ByVal clocks() As Integer) As String
        ' Needs at least three elements; for example, {1, 2, 3} gives "1-2-3.ini".
        Return clocks(0) & "-" & clocks(1) & "-" & clocks(2) & ".ini"
    End Function

    Public GtaPath As String = Tools.GetGtaFolder
    Public ProfileFolder As String = Settings.AppDataBaseFolder & "\Profiles"
    Public AutoSave As Boolean = False
    Public CheckForUpdates As Boolean = True

    Public Sub Load(ByVal File As String)
        Dim InI As New INIFile
        InI.LoadINI(File)

        Dim Sec As INIFile.INISection = InI.GetSection("GTA")
        ' A missing key yields an empty string, which replaces the value set at construction.
        GtaPath = GetIniValue(Sec, "GtaPath")


        Sec = InI.GetSection("Profile")
        ProfileFolder = GetIniValue(Sec, "ProfilePath", Settings.AppDataBaseFolder + "\Profiles")
        ' Goes through the MainProfileName setter, so MainProfile stays Nothing unless a matching
        ' profile is already in the list.
        MainProfileName = GetIniValue(Sec, "MainProfile")
        AutoSave = GetBooleanValue(GetIniValue(Sec, "AutoSave"), False)

        Sec = InI.GetSection("Update")
        ' Visual Basic's implicit conversion turns the returned string into a Boolean, with "true"
        ' when the key is missing.
        CheckForUpdates = GetIniValue(Sec, "CheckForUpdates", "true")
    End Sub

    Public Sub Save(ByVal File As String)
        'INIFile doesn't support writing yet, so...
        Dim sw As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(File, False)

        Try
            With sw
                .WriteLine("[GTA]")
                .WriteLine("GtaPath=" & GtaPath)

                .WriteLine("[Profile]")
                .WriteLine("ProfilePath=" & ProfileFolder)
                .WriteLine("MainProfile=" & MainProfileName)
                ' Booleans are written as True or False, which the readers in Load parse back.
                .WriteLine("AutoSave=" & AutoSave)

                .WriteLine("[Update]")
                .WriteLine("CheckForUpdates=" & CheckForUpdates)
            End With
        Finally
            ' Closing in Finally releases the file even when a write throws.
            sw.Close()
        End Try
    End Sub

    Public Class ProfileNameInUseException
        Inherits Exception
        Public Sub New(ByVal prof As Profile)
            MyBase.New("There already exists a profile with the name '" + prof.Name + "'")
        End Sub
    End Class

    Private _Profiles As New List(Of Profile)

    Public Sub AddProfile(ByVal Prof As Profile)
        ' Rejects Nothing and any name already present in any letter case, and raises the event
        ' only after the profile is in the list.
        If Prof Is Nothing Then
            Throw New ArgumentException("Profile is null")
        ElseIf IsNameInUse(Prof.Name) Then
            Throw New ProfileNameInUseException(Prof)
        End If

        _Profiles.Add(Prof)

        RaiseEvent ProfileAdded(Me, Prof, Prof.Name)
    End Sub

    Public Function GetProfileByName(ByVal Name As String) As Profile
        ' Returns the first profile whose name matches ignoring case, or Nothing when none does.
        Name = Name.ToLower

        For Each Prof As Profile In _Profiles
            If Prof.Name.ToLower = Name Then
                Return Prof
            End If
        Next

        Return Nothing
    End Function

    Public Sub RemoveProfile(ByVal Prof As Profile)
        ' IndexOf relies on Profile equality, and the index is taken before removal so the event
        ' reports the old position.
        Dim Index As Integer = _Profiles.IndexOf(Prof)

        If Index <> -1 Then
            _Profiles.RemoveAt(Index)

            If IsMainProfile(Prof) Then
                ' Clearing the name raises MainProfileChanged with no profile before
                ' ProfileRemoved fires.
                MainProfileName = ""
            End If

            RaiseEvent ProfileRemoved(Me, Prof, Index)
        End If
    End Sub

    ReadOnly Property Profiles() As ObjectModel.ReadOnlyCollection(Of Profile)
        Get
            ' Each call wraps the live list, so callers see later changes but cannot modify it.
            Return New ObjectModel.ReadOnlyCollection(Of Profile)(_Profiles)
        End Get
    End Property

    Dim _MainProfileName As String = ""
    Dim _MainProfile As Profile = Nothing

    Public Property MainProfileName() As String
        Get
            Return _MainProfileName
        End Get
        Set(ByVal Value As String)
            ' For the same name in any case, the object is resolved only if it is still Nothing,
            ' and the event carries its index; if nothing matches, no event fires.
            If Value.ToLower = _MainProfileName.ToLower Then
                'We might just be updating the pointer

                If _MainProfile Is Nothing Then
                    Dim Index As Integer = 0

                    For Each Prof As Profile In Profiles
                        If Prof.Name.ToLower = Value.ToLower Then
                            _MainProfile = Prof
                            RaiseEvent MainProfileChanged(Me, Prof, Index)
                            Exit Property
                        End If
                        Index += 1
                    Next
                Else
                    'do nothing, we're just setting the same name
                    Exit Property
                End If

                'Profile previously null, can't continue
                Exit Property
            End If

            'New profile name
            _MainProfileName = Value

            ' Any other name is stored as given and the old object is dropped. For example, with
            ' profiles A and B, setting "b" selects B and reports index 1.
            If String.IsNullOrEmpty(Value) Then
                _MainProfile = Nothing
                RaiseEvent MainProfileChanged(Me, Nothing, -1)
            Else
                _MainProfile = Nothing
                Dim Index As Integer = 0

                For Each Prof As Profile In Profiles
                    If Prof.Name.ToLower = Value.ToLower Then
                        _MainProfile = Prof
                        RaiseEvent MainProfileChanged(Me, Prof, Index)
                        Exit Property
                    End If
                    Index += 1
                Next

                'if we came until here, we didn't find anything
                RaiseEvent MainProfileChanged(Me, Nothing, -1)
            End If
        End Set
    End Property

    Public ReadOnly Property MainProfile() As Profile
        Get
            Return _MainProfile
        End Get
    End Property

    Public Function IsNameInUse(ByVal Name As String) As Boolean
        Name = Name.ToLower

        For Each Prof As Profile In _Profiles
            If Prof.Name.ToLower = Name Then
                Return True
            End If
        Next

        Return False
    End Function

    Public Function IsMainProfile(ByVal Prof As Profile) As Boolean
        ' Only names are compared, so a different object that carries the main profile's name also
        ' counts.
        Return Prof.Name.ToLower = Me.MainProfileName.ToLower
    End Function

    'Events
    Public Event ProfileAdded(ByVal sender As Settings, ByVal Prof As Profile, ByVal ProfName As String)
    Public Event ProfileRemoved(ByVal sender As Settings, ByVal Prof As Profile, ByVal Index As Integer)

    Public Event MainProfileChanged(ByVal sender As Settings, ByVal Prof As Profile, ByVal Index As Integer) '-1 = no profile


    'INI Settings
    Private Shared Function GetIniValue(ByVal Section As INIFile.INISection, ByVal Key As String, Optional ByVal DefaultValue As String = "") As String
        Dim dat As INIFile.INISection.INIKey = Section.GetKey(Key)
        ' A key that exists returns its value even when that value is empty, and only a missing
        ' key falls back to DefaultValue.
        If (Not dat Is Nothing) Then
            Return dat.value
        End If
        Return DefaultValue
    End Function

    Private Shared Function GetIntegerValue(ByVal Val As String, ByVal DefaultValue As Integer, Optional ByVal MinVal As Integer = Integer.MinValue, Optional ByVal MaxVal As Integer = Integer.MaxValue) As Integer
        Dim Num As Integer = DefaultValue

        ' For example, "150" with MaxVal 100 gives 100, while text that fails to parse returns
        ' DefaultValue without clamping.
        If Integer.TryParse(Val, Num) Then
            Num = Math.Max(Num, MinVal)
            Num = Math.Min(Num, MaxVal)

            Return Num
        Else
            Return DefaultValue
        End If
    End Function

    Private Shared Function GetBooleanValue(ByVal Val As String, ByVal DefaultValue As Boolean) As Boolean
        Dim Bol As Boolean = DefaultValue

        ' Only true or false in any letter case parse; any other text, including an empty string,
        ' returns DefaultValue.
        If Boolean.TryParse(Val, Bol) Then
            Return Bol
        End If

        Return DefaultValue
    End Function
End Class
