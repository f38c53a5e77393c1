Public Class frmMain

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        frmMain_CheckFileLocation()
    End Sub

    Private Sub btnCreateBind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateBind.Click
        frmCBS.Show()
    End Sub

End Class
