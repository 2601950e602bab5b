''' <summary>
''' Keeps successive versions of a string in the rich text box rtfEdit so that its own undo and redo
''' step between them. Add replaces the whole text, and Txt and Count read the current version.
''' </summary>
Public Class UndoList

	Public Sub New()
		MyBase.New()
		
		'This call is required by the Windows Form Designer.
		InitializeComponent()
		
	End Sub

    Public Sub Add(ByVal s As String, _
    Optional ByVal bClearUndoList As Boolean = False)
        If bClearUndoList Then
            rtfEdit.Text = s
        Else
            ' Replacing the selection, rather than setting Text, records an edit that Undo can
            ' reverse.
            rtfEdit.SelectAll()
            rtfEdit.SelectedText = s
        End If
    End Sub

    Public Sub Undo()
        If rtfEdit.CanUndo Then rtfEdit.Undo()
    End Sub

    Public Sub Redo()
        If rtfEdit.CanRedo Then rtfEdit.Redo()
    End Sub

    Public Function Count(ByVal sChars As String) As Long
        Count = CharCount(rtfEdit.Text, sChars, False)
    End Function

    Public Function CanUndo() As Boolean
        CanUndo = rtfEdit.CanUndo
    End Function

    Public Function CanRedo() As Boolean
        CanRedo = rtfEdit.CanRedo
    End Function

    Public Function Txt() As String
        Txt = rtfEdit.Text
    End Function
End Class
