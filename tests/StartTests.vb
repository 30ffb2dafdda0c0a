Public Class StartTests
    <Fact>
    Public Sub MainWindowListsDefaultThenProfilesAndSelectsTheMainProfile()
        Using T As New TestApp(MainProfile:="Night")
            T.AddProfileFile("Night", New ENBSettings With {.BloomPowerDay = 55})
            Dim F = T.Open()

            Assert.Equal({"<Default>", "Night", "<Load from file>"}, F.CbProfiles.Items.Cast(Of String).ToArray)
            Assert.Equal("Night", F.CbProfiles.Text)
            Assert.Equal(55, F.LtbBloomPowerDay.Value)
            Assert.True(F.CbActiveProfile.Checked)
        End Using
    End Sub
End Class
