''' <summary>
''' Starts without a settings file, checks the 260×350 default size, saves a location and a culture,
''' and reads them back through a new instance whose unsaved size still has its default.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub ValuesAreSavedBesideTheProgramAndReadBack()
        Dim sFile As String = IO.Path.Combine(My.Application.Info.DirectoryPath, "PasteCopy.settings")
        IO.File.Delete(sFile)
        Dim oSettings As New PasteCopy.My.MySettings
        Assert.Equal(New Drawing.Size(260, 350), oSettings.WindowSize)
        oSettings.WindowLocation = New Drawing.Point(5, 6)
        oSettings.Culture = "de"
        oSettings.Save()
        Assert.True(IO.File.Exists(sFile))

        oSettings = New PasteCopy.My.MySettings
        Assert.Equal(New Drawing.Point(5, 6), oSettings.WindowLocation)
        Assert.Equal("de", oSettings.Culture)
        Assert.Equal(New Drawing.Size(260, 350), oSettings.WindowSize)
        IO.File.Delete(sFile)
    End Sub
End Class
