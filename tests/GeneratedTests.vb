''' <summary>
''' Checks through reflection that Resources2's static non-public Bitmap properties yield 13 Bitmaps
''' under the default culture and under fr-FR. Also checks that Settings is the synchronized
''' MySettings.Default instance and that it can save and reload.
''' </summary>
Public Class GeneratedTests
    Private Shared Function Images() As Object()
        Return (From p In GetType(Resources2).GetProperties(BindingFlags.Static Or BindingFlags.NonPublic)
                Where p.PropertyType Is GetType(Bitmap)
                Select p.GetValue(Nothing)).ToArray()
    End Function

    <Fact>
    Public Sub EveryImageIsABitmapAlsoInACultureWithoutImagesOfItsOwn()
        Assert.Equal(13, Images().Count(Function(i) TypeOf i Is Bitmap))
        Resources2.Culture = New CultureInfo("fr-FR")
        Try
            Assert.Equal(13, Images().Count(Function(i) TypeOf i Is Bitmap))
        Finally
            ' Resetting Culture in Finally keeps fr-FR from leaking into later tests, even when
            ' the assertion fails.
            Resources2.Culture = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub SettingsIsTheOneSynchronizedDefaultAndSavesAndReloads()
        Assert.Same(App.Generated.My.MySettings.Default, Settings)
        Assert.True(Settings.IsSynchronized)
        Settings.Save()
        Settings.Reload()
    End Sub
End Class
