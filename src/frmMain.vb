Public Class frmMain

    Private Sub frmMain_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If My.Settings.CheckAutomatically Then CheckForUpdate()
    End Sub
End Class
