''' <summary>
''' Checks a chosen key and up to four commands, then passes them to frmMain_AddTo to build one bind
''' line. Loading fills the key and command lists, and one handler serves both buttons, telling them
''' apart by sender.
''' </summary>
Public Class frmCBS

    Private Sub frmCBS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        frmCBScbKey()
        frmCBSComboBoxes()
    End Sub

    'Add To File puts the bind line into frmMain.lstFile; Show puts it in frmTextBox.
    Private Sub btnAddToFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddToFile.Click, btnShow.Click
        cbKey_Command_Test(cbKey1.Text)
        If cont = False Then
            MsgBox("No key was chosen. Bind creation aborted!")
            Exit Sub
        End If
        ' Reset first, so a False left over from an earlier refused key does not abort this one.
        key = True
        cbKeys(cbKey1.Text)
        If key = False Then
            MsgBox("The key '" & cbKey1.Text & "' is not valid. Bind creation aborted!")
            Exit Sub
        End If
        cbKey_Command_Test(cbCommands1.Text)
        ' Each result is copied at once, because the next test overwrites cont.
        Dim command1 As Boolean = cont
        cbKey_Command_Test(cbCommands2.Text)
        Dim command2 As Boolean = cont
        cbKey_Command_Test(cbCommands3.Text)
        Dim command3 As Boolean = cont
        cbKey_Command_Test(cbCommands4.Text)
        Dim command4 As Boolean = cont
        frmMain_AddTo(command1, command2, command3, command4, cbKey1.Text, cbCommands1.Text, cbCommands2.Text, cbCommands3.Text, cbCommands4.Text, sender Is btnShow)
    End Sub

End Class
