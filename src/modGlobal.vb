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

    ''' <summary>
    ''' Sets Culture from My.Settings.Culture and makes it the interface language; "AutoSelect"
    ''' keeps the language of the system.
    ''' </summary>
    Public Sub SetCulture()
        If My.Settings.Culture = "AutoSelect" Then
            Culture = Globalization.CultureInfo.InstalledUICulture.TwoLetterISOLanguageName
        Else
            Culture = My.Settings.Culture
            My.Application.ChangeUICulture(Culture)
        End If
    End Sub

    ''' <summary>
    ''' Reads the update information from My.Settings.UpdateUrl, its first line the newest version,
    ''' its second the additional languages, and offers the update when that version is newer than
    ''' this program. Returns False when nothing is offered, else what the dialog returns.
    ''' </summary>
    Public Function CheckForUpdate() As Boolean
        Dim arrInfo() As String
        Try
            Using oClient As New Net.WebClient
                arrInfo = Split(Replace(oClient.DownloadString(My.Settings.UpdateUrl), vbCr, "") & vbLf, vbLf)
            End Using
            If New Version(VersionNo(arrInfo(0))) <= New Version(VersionNo(Nothing)) Then Return False
        Catch
            'Update-Information nicht lesbar: ohne Angebot weiter
            Return False
        End Try
        Return frmUpdate.AutoUpdate(VersionNo(arrInfo(0)), arrInfo(1))
    End Function
End Module
