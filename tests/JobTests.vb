''' <summary>
''' Checks that both bitmaps keep fixed sizes with and without a resource culture, and that the
''' settings object is the synchronized default.
''' </summary>
Public Class JobTests

    <Fact>
    Public Sub ImagesComeBackAsThePlaceholderBitmaps()
        For Each culture In {Nothing, New Globalization.CultureInfo("de-DE")}
            My.Resources.Resource1.Culture = culture
            Assert.Equal(New Drawing.Size(16, 16), My.Resources.Resource1.Image1.Size)
            Assert.Equal(New Drawing.Size(32, 24), My.Resources.Resource1.Image2.Size)
        Next
        ' This resets the shared resource culture so later tests get default lookups.
        My.Resources.Resource1.Culture = Nothing
    End Sub

    <Fact>
    Public Sub SettingsAreTheOneSynchronizedDefaultAndSaveAndReload()
        Assert.Same(My.MySettings.Default, My.Settings)
        Assert.True(My.Settings.IsSynchronized)
        My.Settings.Save()
        My.Settings.Reload()
    End Sub
End Class
