Public Class frmMain

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        frmMain_CheckFileLocation()
    End Sub

    Private Sub btnCreateBind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateBind.Click
        frmCBS.Show()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        frmMain_AddTo_NonKey(False)
    End Sub

    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        frmMain_AddTo_NonKey(True)
    End Sub

End Class
