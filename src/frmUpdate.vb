' Shows a modal update dialog that shows the current and available version numbers and lets the
' user pick extra language packs and an interface language. AutoUpdate fills the captions and the
' language list, and hides the language controls when no languages are offered. It then either
' returns early or shows the dialog and acts on the user's choice. While the dialog is open,
' checking items in the list rebuilds the language combo box that AutoUpdate reads afterwards.
Imports PasteCopy.My.Resources

Public NotInheritable Class frmUpdate

    ''' <summary>
    ''' Returns True when an update should proceed. With On Error Resume Next, a failing statement
    ''' is skipped and execution continues with the next one.
    ''' </summary>
    Public Function AutoUpdate(ByVal sNewVersion As String, ByVal sLanguages As String) As Boolean
        On Error Resume Next

        Me.Text = Update_Available
        btnOK.Text = Update_btnDownload
        btnCancel.Text = My.Resources.btnCancel
        lblCurrentVersion.Text = Update_CurrentVersion
        lblAvailableVersion.Text = Update_AvailableVersion
        lblUserInterface.Text = Global_UserInterface & ":"
        lblLanguages.Text = Update_AdditionalLanguages

        'Versionen setzen
        lblCurrentVersionNo.Text = VersionNo(Nothing)
        lblAvailableVersionNo.Text = VersionNo(sNewVersion)

        'Sprachenliste eintragen
        lvwLanguages.Columns(0).Width = lvwLanguages.Width - 30
        lvwLanguages.Items.Clear()
        ' Entries are comma-separated "name;tag" pairs. The loop stops before the last element, so
        ' "German;de,French;fr," gives UBound 2, adds two items and sets bLang.
        Dim arrLanguages() As String = Split(sLanguages, ",")
        Dim arrLang As String()
        Dim oItem As ListViewItem
        For v As Integer = 0 To UBound(arrLanguages) - 1
            arrLang = Split(arrLanguages(v), ";")
            oItem = lvwLanguages.Items.Add(arrLang(0))
            oItem.Tag = arrLang(1)
        Next 'v
        oItem = Nothing
        Dim bLang As Boolean = (UBound(arrLanguages) <> 0)
        arrLanguages = Nothing
        arrLang = Nothing
        If bLang Then
            ' The taller height leaves room for the language controls shown below.
            Me.Height = 223
        Else
            Me.Height = 123
            BackgroundImage = Nothing
        End If
        picHline2.Visible = bLang
        lblLanguages.Visible = bLang
        tlpLanguages.Visible = bLang
        lblUserInterface.Visible = bLang
        cboLanguage.Visible = bLang

        'Auto Update
        If My.Settings.ForceUpdate AndAlso Not bLang Then Return True

        'Dialog anzeigen
        ShowDialog(frmMain)

        If DialogResult = Windows.Forms.DialogResult.OK Then
            'Directories erstellen
            If bLang Then
                ' Each checked language gets a directory named by its tag.
                For Each oItem In lvwLanguages.Items
                    If oItem.Checked Then
                        CreateDir(CStr(oItem.Tag))
                    End If
                Next 'oItem
            End If
            oItem = Nothing

            'Prüfen, zu verwendende Sprache eruieren
            If cboLanguage.Items.Count Then
                Culture = GetLanguage(cboLanguage.SelectedItem.ToString, True)
                My.Settings.Culture = Culture
            End If
        End If

        Return (DialogResult = Windows.Forms.DialogResult.OK)
    End Function

    Private Sub lvwLanguages_ItemChecked(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckedEventArgs) Handles lvwLanguages.ItemChecked
        Dim bWasChanged As Boolean
        Dim sSelection As String = cboLanguage.Text

        'Liste zurücksetzen
        cboLanguage.Items.Clear()
        cboLanguage.Items.Add(GetLanguage(Culture, False))

        'nach Sprache suchen
        Try
            For Each oItem As ListViewItem In lvwLanguages.Items
                If oItem.Checked Then
                    'Sprache der Liste zufügen
                    cboLanguage.Items.Add(oItem.Text)
                    If Not bWasChanged Then sSelection = oItem.Text
                    'hat sich was verändert?
                    bWasChanged = True
                End If
            Next 'oItem
        Catch
            ' Leaves the combo with no selected index.
            Exit Sub
        End Try

        'index neu festlegen
        Dim v As Integer = cboLanguage.FindString(sSelection)
        If v < 0 Then v = 0
        cboLanguage.SelectedIndex = v
    End Sub

    ''' <summary>
    ''' Both buttons only close the form. AutoUpdate reads DialogResult after ShowDialog returns.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
