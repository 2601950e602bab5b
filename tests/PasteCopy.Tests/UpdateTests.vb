<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Tests run one at a time, with parallelization off for the assembly, because they share Culture,
''' MySettings.Default and the language folders.
''' </summary>
Public Class UpdateTests

    ''' <summary>
    ''' Name;tag pairs separated by commas; the tests rely on Deutsch being list item 0 and Svenska
    ''' item 1.
    ''' </summary>
    Private Const Languages As String = "Deutsch;de,Svenska;sv,"

    ''' <summary>
    ''' Opens the dialog with AutoUpdate, lets answer act on it once it is shown, and gives back
    ''' what AutoUpdate returned.
    ''' </summary>
    Private Shared Function AutoUpdate(ByVal oDialog As frmUpdate, ByVal sLanguages As String, ByVal answer As Action) As Boolean
        ' The answer runs inside the Shown event, so each answer ends by clicking OK or Cancel or
        ' by closing the dialog.
        AddHandler oDialog.Shown, Sub() answer()
        Return oDialog.AutoUpdate("2.0.0", sLanguages)
    End Function

    Private Shared Function LanguageFolder(ByVal sTag As String) As String
        LanguageFolder = IO.Path.Combine(My.Application.Info.DirectoryPath, sTag)
        ' Removes a folder left by an earlier run, so the later Exists checks see only what this
        ' test made; Delete without recursion needs the folder to be empty.
        If IO.Directory.Exists(LanguageFolder) Then IO.Directory.Delete(LanguageFolder)
    End Function

    <Fact>
    Public Sub OkCreatesCheckedLanguageFolderAndStoresLanguage()
        Dim oDialog As New frmUpdate
        Dim sFolder As String = LanguageFolder("sv")
        ' English as the current language, so sv can be seen to replace it.
        Culture = "en"
        Dim sShown As String = Nothing
        Dim bResult As Boolean = AutoUpdate(oDialog, Languages,
            Sub()
                ' Read while the dialog is shown: the test build's 1.0.0 and the offered 2.0.0.
                sShown = oDialog.lblCurrentVersionNo.Text & " " & oDialog.lblAvailableVersionNo.Text
                oDialog.lvwLanguages.Items(1).Checked = True
                oDialog.btnOK.PerformClick()
            End Sub)
        ' OK with Svenska checked returns True, creates the sv folder, and makes sv both the
        ' module Culture and the saved setting.
        Assert.True(bResult)
        Assert.Equal("1.0.0 2.0.0", sShown)
        Assert.True(IO.Directory.Exists(sFolder))
        Assert.Equal("sv", Culture)
        Assert.Equal("sv", PasteCopy.My.MySettings.Default.Culture)
    End Sub

    <Fact>
    Public Sub CancelChangesNothing()
        Dim oDialog As New frmUpdate
        Dim sFolder As String = LanguageFolder("sv")
        Culture = "en"
        ' Set first so that an unchanged setting after Cancel can be seen.
        PasteCopy.My.MySettings.Default.Culture = "AutoSelect"
        Dim bResult As Boolean = AutoUpdate(oDialog, Languages,
            Sub()
                oDialog.lvwLanguages.Items(1).Checked = True
                oDialog.btnCancel.PerformClick()
            End Sub)
        Assert.False(bResult)
        Assert.False(IO.Directory.Exists(sFolder))
        Assert.Equal("en", Culture)
        Assert.Equal("AutoSelect", PasteCopy.My.MySettings.Default.Culture)
    End Sub

    <Fact>
    Public Sub ForceUpdateWithoutLanguagesAsksNothing()
        Dim oDialog As New frmUpdate
        Dim bShown As Boolean
        ' With ForceUpdate on and an empty language list, AutoUpdate returns True without showing
        ' the dialog, so bShown stays False.
        PasteCopy.My.MySettings.Default.ForceUpdate = True
        Try
            Assert.True(AutoUpdate(oDialog, "",
                Sub()
                    bShown = True
                    oDialog.Close()
                End Sub))
        Finally
            ' Reset in Finally because MySettings.Default is shared with the other tests.
            PasteCopy.My.MySettings.Default.ForceUpdate = False
        End Try
        Assert.False(bShown)
    End Sub

    <Fact>
    Public Sub LanguagePickerListsCurrentThenCheckedLanguages()
        Dim oDialog As New frmUpdate
        Dim arrItems() As Object = Nothing
        Dim sSelected As String = Nothing
        Culture = "en"
        AutoUpdate(oDialog, Languages,
            Sub()
                oDialog.lvwLanguages.Items(0).Checked = True
                oDialog.lvwLanguages.Items(1).Checked = True
                arrItems = oDialog.cboLanguage.Items.Cast(Of Object).ToArray
                sSelected = oDialog.cboLanguage.Text
                oDialog.btnCancel.PerformClick()
            End Sub)
        ' The current language comes first, then the checked ones in list order, with Deutsch
        ' preselected.
        Assert.Equal(New Object() {"English", "Deutsch", "Svenska"}, arrItems)
        Assert.Equal("Deutsch", sSelected)
    End Sub
End Class
