''' <summary>
''' Checks ini round trips through temporary files. A profile's values of several kinds (negative
''' numbers, enums, a key, a string holding "=", a flag) are written by SaveToFile and read back by
''' the constructor, and the program settings are written by Save and read by Load. Hand-written
''' text with comments, blank lines, mixed case and padding must load, with absent keys taking
''' defaults. A line that is neither a section nor a key must raise FormatException.
''' </summary>
Public Class IniTests
    <Fact>
    Public Sub AProfileSavedAndReadBackKeepsItsValues()
        Dim FileName = Path.GetTempFileName()
        ' -7 and -55 check that signs survive, and "d3d9=proxy.dll" checks that a value may itself
        ' contain "=".
        Dim Saved As New ENBSettings With {.BloomCurveDay = -7, .DarkeningAmountNight = -55, .MaxAnisotropy = ENBSettings.AnisotropyFilteringLevel.x16,
            .FilterQuality = ENBSettings.EffectQuality.Maximum, .ShadowFilterQuality = ENBSettings.EffectQuality.Average, .KeyBloom = Keys.F5, .ProxyLibrary = "d3d9=proxy.dll", .QuadVertexBuffer = True}
        Saved.SaveToFile(FileName)

        Dim Read As New ENBSettings(FileName)
        ' Deleting before the asserts means a failing assert leaves no temporary file behind.
        File.Delete(FileName)

        Assert.Equal(-7, CInt(Read.BloomCurveDay))
        Assert.Equal(-55, CInt(Read.DarkeningAmountNight))
        Assert.Equal(ENBSettings.AnisotropyFilteringLevel.x16, Read.MaxAnisotropy)
        Assert.Equal(ENBSettings.EffectQuality.Maximum, Read.FilterQuality)
        Assert.Equal(ENBSettings.EffectQuality.Average, Read.ShadowFilterQuality)
        Assert.Equal(Keys.F5, Read.KeyBloom)
        Assert.Equal("d3d9=proxy.dll", Read.ProxyLibrary)
        Assert.True(Read.QuadVertexBuffer)
    End Sub

    <Fact>
    Public Sub SettingsSavedAreReadBack()
        Dim FileName = Path.GetTempFileName()
        Dim Saved As New Settings With {.GtaPath = "/games/GTA San Andreas", .ProfileFolder = "/profiles", .AutoSave = True, .CheckForUpdates = False}
        Saved.MainProfileName = "Night"
        Saved.Save(FileName)

        Dim Read As New Settings
        Read.Load(FileName)
        File.Delete(FileName)

        Assert.Equal("/games/GTA San Andreas", Read.GtaPath)
        Assert.Equal("/profiles", Read.ProfileFolder)
        Assert.Equal("Night", Read.MainProfileName)
        Assert.True(Read.AutoSave)
        Assert.False(Read.CheckForUpdates)
    End Sub

    <Fact>
    Public Sub CommentsBlankLinesCaseAndSpacesAreReadAndMissingKeysTakeDefaults()
        Dim FileName = Path.GetTempFileName()
        ' Section and key names come in mixed case, the GtaPath value is padded with spaces that
        ' must be trimmed, and [Update] has no keys at all.
        File.WriteAllText(FileName, "; written by hand" & vbCrLf & vbCrLf & "[gta]" & vbCrLf & " GtaPath = /games/GTA " & vbCrLf & "[PROFILE]" & vbCrLf & "mainprofile=Night" & vbCrLf & "[Update]" & vbCrLf)

        Dim Read As New Settings
        Read.Load(FileName)
        File.Delete(FileName)

        Assert.Equal("/games/GTA", Read.GtaPath)
        Assert.Equal("Night", Read.MainProfileName)
        ' Keys missing from the file keep their defaults: a Profiles folder under the app-data
        ' folder, AutoSave off and update checks on.
        Assert.Equal(Settings.AppDataBaseFolder & "\Profiles", Read.ProfileFolder)
        Assert.False(Read.AutoSave)
        Assert.True(Read.CheckForUpdates)
    End Sub

    <Fact>
    Public Sub AFileThatIsNotAnIniFileCannotBeLoaded()
        Dim FileName = Path.GetTempFileName()
        File.WriteAllText(FileName, "[GLOBAL]" & vbCrLf & "this is not an ini line" & vbCrLf)

        ' The file is deleted only after the throw is checked, because the constructor still reads
        ' it.
        Assert.Throws(Of FormatException)(Function() New ENBSettings(FileName))
        File.Delete(FileName)
    End Sub
End Class
