''' <summary>
''' Checks CheckForUpdate against a temporary file read through a file URI, and SetCulture against
''' the saved Culture; both use the shared MySettings.Default.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub UpdateIsOfferedOnlyWhenTheServedVersionIsNewer()
        Dim sFile As String = IO.Path.GetTempFileName
        PasteCopy.My.MySettings.Default.UpdateUrl = New Uri(sFile).AbsoluteUri
        'ohne Sprachen gibt AutoUpdate so True zurück, ohne zu fragen
        PasteCopy.My.MySettings.Default.ForceUpdate = True
        Try
            ' 2.0.0 is newer than the running version, so the offer reaches AutoUpdate.
            IO.File.WriteAllText(sFile, "2.0.0" & vbCrLf & vbCrLf)
            Assert.True(CheckForUpdate())
            ' The program's own version is not newer, so no offer is made.
            IO.File.WriteAllText(sFile, VersionNo(Nothing) & vbLf & vbLf)
            Assert.False(CheckForUpdate())
            IO.File.Delete(sFile)
            ' With the file gone, the download throws and the Catch returns False.
            Assert.False(CheckForUpdate())
        Finally
            PasteCopy.My.MySettings.Default.ForceUpdate = False
        End Try
    End Sub

    <Fact>
    Public Sub CultureComesFromTheSavedSetting()
        PasteCopy.My.MySettings.Default.Culture = "de"
        SetCulture()
        Assert.Equal("de", Culture)
        Assert.Equal("de", Threading.Thread.CurrentThread.CurrentUICulture.TwoLetterISOLanguageName)
        PasteCopy.My.MySettings.Default.Culture = "AutoSelect"
        SetCulture()
        Assert.Equal(Globalization.CultureInfo.InstalledUICulture.TwoLetterISOLanguageName, Culture)
    End Sub
End Class
