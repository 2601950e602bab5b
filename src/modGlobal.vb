Public Module modGlobal

    ''' <summary>
    ''' The tag of the interface language in use, e.g. "de".
    ''' </summary>
    Public Culture As String

    ''' <summary>
    ''' Counts how often sChars occurs in sText.
    ''' </summary>
    Public Function CharCount(ByVal sText As String, ByVal sChars As String, ByVal bIgnoreCase As Boolean) As Long
        Dim eCompare As CompareMethod = If(bIgnoreCase, CompareMethod.Text, CompareMethod.Binary)
        CharCount = (Len(sText) - Len(Replace(sText, sChars, "", , , eCompare))) \ Len(sChars)
    End Function

    ''' <summary>
    ''' Gives a version as "Major.Minor.Build"; Nothing gives the version of this program.
    ''' </summary>
    Public Function VersionNo(ByVal sVersion As String) As String
        Dim oVersion As Version
        If sVersion Is Nothing Then
            oVersion = Reflection.Assembly.GetExecutingAssembly.GetName.Version
        Else
            oVersion = New Version(sVersion)
        End If
        VersionNo = oVersion.Major & "." & oVersion.Minor & "." & Math.Max(oVersion.Build, 0)
    End Function

    ''' <summary>
    ''' Creates the folder sDir in the program's folder, e.g. the folder of a language tag.
    ''' </summary>
    Public Sub CreateDir(ByVal sDir As String)
        IO.Directory.CreateDirectory(IO.Path.Combine(My.Application.Info.DirectoryPath, sDir))
    End Sub

    ''' <summary>
    ''' bGetTag False: gives the name of the language with the tag sLanguage ("de" gives "Deutsch").
    ''' bGetTag True: gives the tag of the language named sLanguage ("Deutsch" gives "de").
    ''' </summary>
    Public Function GetLanguage(ByVal sLanguage As String, ByVal bGetTag As Boolean) As String
        For Each oCulture As Globalization.CultureInfo In Globalization.CultureInfo.GetCultures(Globalization.CultureTypes.NeutralCultures)
            If bGetTag Then
                If StrComp(oCulture.NativeName, sLanguage, CompareMethod.Text) = 0 Then Return oCulture.TwoLetterISOLanguageName
            ElseIf oCulture.TwoLetterISOLanguageName = sLanguage Then
                Return oCulture.NativeName
            End If
        Next 'oCulture
        Return sLanguage
    End Function
End Module
