''' <summary>
''' Keeps txtEdit and UndoList1 in step. Each text change made outside an undo or redo is added to
''' the list, and both buttons follow CanUndo and CanRedo. Undo and Redo move in the list and write
''' its Txt back with bUndoRedo set, so the TextChanged raised by that write adds nothing. The
''' starting text is added on load, and an update check runs once the form is shown if
''' CheckAutomatically is set.
''' </summary>
Public Class frmMain

    ''' <summary>
    ''' True while txtEdit gets a text back from UndoList1, which must not be added again.
    ''' </summary>
    Private bUndoRedo As Boolean

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        UndoList1.Add(txtEdit.Text, True)
    End Sub

    Private Sub frmMain_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If My.Settings.CheckAutomatically Then CheckForUpdate()
    End Sub

    Private Sub txtEdit_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEdit.TextChanged
        If Not bUndoRedo Then UndoList1.Add(txtEdit.Text)
        btnUndo.Enabled = UndoList1.CanUndo
        btnRedo.Enabled = UndoList1.CanRedo
    End Sub

    Private Sub btnUndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUndo.Click
        UndoList1.Undo()
        ShowUndoListText()
    End Sub

    Private Sub btnRedo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRedo.Click
        UndoList1.Redo()
        ShowUndoListText()
    End Sub

    Private Sub ShowUndoListText()
        bUndoRedo = True
        txtEdit.Text = UndoList1.Txt
        bUndoRedo = False
    End Sub
End Class
