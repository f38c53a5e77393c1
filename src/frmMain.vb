''' <summary>
''' Main window holding the list of bind lines that can be saved to a file. Its buttons open frmCBS
''' for keyed binds or build a slot bind through frmMain_AddTo_NonKey.
''' </summary>
Public Class frmMain

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "Bind Manager - " & ver & " - By: DevTeam"
        frmMain_CheckFileLocation()
    End Sub

    Private Sub btnCreateBind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateBind.Click
        frmCBS.Show()
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' False appends the built line to lstFile.
        frmMain_AddTo_NonKey(False)
    End Sub

    Private Sub btnShow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShow.Click
        ' True shows the line in frmTextBox instead of storing it.
        frmMain_AddTo_NonKey(True)
    End Sub

    'Asks for the file while none is chosen, then writes every line of the list to it.
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The label text doubles as the no-file marker, so once a path is stored there, later
        ' saves skip the dialog.
        If lblFileLocation.Text = "No File To Save To!!!!" Then
            ' Cancelling leaves the marker in place, so the next save asks again.
            If sfdFile.ShowDialog() <> DialogResult.OK Then Exit Sub
            lblFileLocation.Text = sfdFile.FileName
        End If
        IO.File.WriteAllLines(lblFileLocation.Text, lstFile.Items.Cast(Of String)())
    End Sub

    Private Sub btnWebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWebsite.Click
        frmWeb_NewAddress("http://bindmanager.example", "Website")
    End Sub

End Class
