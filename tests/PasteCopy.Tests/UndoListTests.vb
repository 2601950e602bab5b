Public Class UndoListTests

    <Fact>
    Public Sub CountCountsAStringInTheCurrentText()
        Dim oUndoList As New UndoList
        oUndoList.Add("abcABCabc", True)
        Assert.Equal(2L, oUndoList.Count("bc"))
    End Sub
End Class
