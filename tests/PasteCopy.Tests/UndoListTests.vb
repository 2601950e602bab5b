''' <summary>
''' Checks that Count finds "bc" twice in "abcABCabc", not counting "BC", and that Undo in frmMain
''' brings back the empty start text and Redo the edit; clearing CheckAutomatically keeps Show from
''' checking for updates.
''' </summary>
Public Class UndoListTests

    <Fact>
    Public Sub CountCountsAStringInTheCurrentText()
        Dim oUndoList As New UndoList
        oUndoList.Add("abcABCabc", True)
        Assert.Equal(2L, oUndoList.Count("bc"))
    End Sub

    <Fact>
    Public Sub MainWindowUndoesAndRedoesAnEdit()
        PasteCopy.My.MySettings.Default.CheckAutomatically = False
        Using oMain As New frmMain
            oMain.Show()
            oMain.txtEdit.Text = "edited"
            oMain.btnUndo.PerformClick()
            Assert.Equal("", oMain.txtEdit.Text)
            oMain.btnRedo.PerformClick()
            Assert.Equal("edited", oMain.txtEdit.Text)
        End Using
    End Sub
End Class
