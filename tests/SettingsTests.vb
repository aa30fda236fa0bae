Imports Xunit

Public Class SettingsTests
    <Fact>
    Public Sub GivesDefaultsAndReadsBackSavedChanges()
        ' The expected 741 by 360 is the shipped default for PresetSize.
        Assert.Equal(New Drawing.Size(741, 360), VentsimSafety.My.Settings.PresetSize)

        Dim original = VentsimSafety.My.Settings.legendWidth
        Try
            VentsimSafety.My.Settings.legendWidth = original + 58
            VentsimSafety.My.Settings.Save()
            ' Putting the old value back in memory before Reload means the assertion can only pass
            ' if Save wrote the changed width to the store.
            VentsimSafety.My.Settings.legendWidth = original
            VentsimSafety.My.Settings.Reload()
            Assert.Equal(original + 58, VentsimSafety.My.Settings.legendWidth)
        Finally
            ' Restoring and saving again keeps the stored width unchanged for later runs, even if
            ' the assertion fails.
            VentsimSafety.My.Settings.legendWidth = original
            VentsimSafety.My.Settings.Save()
        End Try
    End Sub
End Class
