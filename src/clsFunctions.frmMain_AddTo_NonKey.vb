' Builds a console bind from two command slots on the main form and either displays it or adds it
' to a list. Both slot texts are first passed to cbCommand, then checked one at a time through
' cbKey_Command_Test, which is read back through the shared flag cont; slot 2 is checked only
' after slot 1 passes. Each slot whose flag (frmMainCommand05 or frmMainCommand06) is True adds
' its command, asking for an argument where the command needs one, and the two parts are joined
' with ";" into the shared TheBind. The list argument then decides where TheBind ends up.
Partial Module clsFunctions

#Region "Subs"
    Public Sub frmMain_AddTo_NonKey(ByVal list)
        ' Both slots go through cbCommand before either is validated, so this runs even when
        ' validation later aborts.
        cbCommand(frmMain.cbCommands5.Text, "frmMain.cbCommands5")
        cbCommand(frmMain.cbCommands6.Text, "frmMain.cbCommands6")
        ' cbKey_Command_Test reports its result only through cont, so cont must be read straight
        ' after each call before anything else changes it.
        cbKey_Command_Test(frmMain.cbCommands5.Text)
        If Not cont = True Then
            MsgBox("No commad for 'slot 1' was entered. Bind creation aborted!")
            ' A failed slot is painted red and the routine ends without touching TheBind, the text
            ' box or the list.
            frmMain.cbCommands5.BackColor = Color.Red
        Else
            ' Resetting to white clears the red left by an earlier failed attempt once the slot
            ' passes.
            frmMain.cbCommands5.BackColor = Color.White
            cbKey_Command_Test(frmMain.cbCommands6.Text)
            If Not cont = True Then
                MsgBox("No commad for 'slot 2' was entered. Bind creation aborted!")
                frmMain.cbCommands6.BackColor = Color.Red
            Else
                frmMain.cbCommands6.BackColor = Color.White
                ' This block runs only when frmMainCommand05 is True. If neither flag is True,
                ' TheBind keeps the value it held from the previous call.
                Select Case frmMainCommand05
                    Case True
                        ' For slot 1, "exec", "echo", "connect" and "password" get their text
                        ' appended after one space; for example "echo" with an answer of "hi"
                        ' gives "echo hi".
                        Select Case frmMain.cbCommands5.Text
                            Case "exec"
                                ' Info_Grab_IB leaves the user's answer in InputBoxOutput, which
                                ' is read on the next line.
                                Info_Grab_IB("Please enter what you would like the 'exec' command to execute. No Spaces!", "Getting Text", "", True, "Failed to get text. Please try again!", "ERROR")
                                TheBind = frmMain.cbCommands5.Text & " " & InputBoxOutput
                            Case "echo"
                                Info_Grab_IB("Please enter what you would like the 'echo' command to say in consle. No Spaces!", "Getting Text", "", True, "Failed to get text. Please try again!", "ERROR")
                                TheBind = frmMain.cbCommands5.Text & " " & InputBoxOutput
                            Case "connect"
                                Info_Grab_IB("Please enter what you would like the 'connect' command to connect to. No Spaces!", "Getting Text", "", True, "Failed to get text. Please try again!", "ERROR")
                                TheBind = frmMain.cbCommands5.Text & " " & InputBoxOutput
                            Case "password"
                                Info_Grab_IB("Please enter what you would like the 'password' command to use. No Spaces!", "Getting Text", "", True, "Failed to get text. Please try again!", "ERROR")
                                TheBind = frmMain.cbCommands5.Text & " " & InputBoxOutput
                            Case "Custom..."
                                ' Unlike the fixed commands, this call passes False as its fourth
                                ' argument, and the answer becomes the whole command with no slot
                                ' text in front.
                                Info_Grab_IB("Please enter a command with everything required. There is not second input box for this", "Getting Text", "", False, "Failed to get text. Please try again!", "ERROR")
                                TheBind = InputBoxOutput
                            Case Else
                                ' Any other command is used exactly as chosen, with no argument
                                ' prompt.
                                TheBind = frmMain.cbCommands5.Text
                        End Select
                End Select

                Select Case frmMainCommand06
                    Case True
                        ' When slot 1 was not used, slot 2 replaces TheBind instead of appending
                        ' to it, so no leading ";" is produced.
                        If frmMainCommand05 = False Then
                            Select Case frmMain.cbCommands6.Text
                                Case "exec"
                                    Info_Grab_IB("Please enter what you would like the 'exec' command to execute. No Spaces!", "Getting Text", "", True, "Failed to get text. Please try again!", "ERROR")
                                    TheBind = frmMain.cbCommands6.Text & " " & InputBoxOutput
                                Case "echo"
                                    Info_Grab_IB("Please enter what you would like the 'echo' command to say in consle. No Spaces!", "Getting Text", "", True, "Failed to get text. Please try again!", "ERROR")
                                    TheBind = frmMain.cbCommands6.Text & " " & InputBoxOutput
                                Case "connect"
                                    Info_Grab_IB("Please enter what you would like the 'connect' command to connect to. No Spaces!", "Getting Text", "", True, "Failed to get text. Please try again!", "ERROR")
                                    TheBind = frmMain.cbCommands6.Text & " " & InputBoxOutput
                                Case "password"
                                    Info_Grab_IB("Please enter what you would like the 'password' command to use. No Spaces!", "Getting Text", "", True, "Failed to get text. Please try again!", "ERROR")
                                    TheBind = frmMain.cbCommands6.Text & " " & InputBoxOutput
                                Case "Custom..."
                                    Info_Grab_IB("Please enter a command with everything required. There is not second input box for this", "Getting Text", "", False, "Failed to get text. Please try again!", "ERROR")
                                    TheBind = InputBoxOutput
                                Case Else
                                    TheBind = frmMain.cbCommands6.Text
                            End Select
                        ElseIf frmMainCommand05 = True Then
                            ' When slot 1 was used, slot 2 is appended after a ";"; for example
                            ' "echo hi" plus "exec cfg" gives "echo hi;exec cfg".
                            Select Case frmMain.cbCommands6.Text
                                Case "exec"
                                    Info_Grab_IB("Please enter what you would like the 'exec' command to execute. No Spaces!", "Getting Text", "", True, "Failed to get text. Please try again!", "ERROR")
                                    TheBind = TheBind & ";" & frmMain.cbCommands6.Text & " " & InputBoxOutput
                                Case "echo"
                                    Info_Grab_IB("Please enter what you would like the 'echo' command to say in consle. No Spaces!", "Getting Text", "", True, "Failed to get text. Please try again!", "ERROR")
                                    TheBind = TheBind & ";" & frmMain.cbCommands6.Text & " " & InputBoxOutput
                                Case "connect"
                                    Info_Grab_IB("Please enter what you would like the 'connect' command to connect to. No Spaces!", "Getting Text", "", True, "Failed to get text. Please try again!", "ERROR")
                                    TheBind = TheBind & ";" & frmMain.cbCommands6.Text & " " & InputBoxOutput
                                Case "password"
                                    Info_Grab_IB("Please enter what you would like the 'password' command to use. No Spaces!", "Getting Text", "", True, "Failed to get text. Please try again!", "ERROR")
                                    TheBind = TheBind & ";" & frmMain.cbCommands6.Text & " " & InputBoxOutput
                                Case "Custom..."
                                    Info_Grab_IB("Please enter a command with everything required. There is not second input box for this", "Getting Text", "", False, "Failed to get text. Please try again!", "ERROR")
                                    ' A custom slot 2 entry is appended as typed, still separated
                                    ' by ";".
                                    TheBind = TheBind & ";" & InputBoxOutput
                                Case Else
                                    ' The slot 2 text is appended directly when that command needs
                                    ' no argument.
                                    TheBind = TheBind & ";" & frmMain.cbCommands6.Text
                            End Select
                        End If

                End Select


                ' The list parameter is untyped; True sends the bind to the text box window, False
                ' adds it to the file list, and any other value matches the empty Case Else, so
                ' the bind is built but neither shown nor stored.
                Select Case list
                    Case True
                        ' The window is shown before its text is set, so txtBind is filled on a
                        ' form that is already open.
                        frmTextBox.Show()
                        frmTextBox.txtBind.Text = TheBind
                    Case False
                        ' Each successful call adds one new entry, so repeating the same bind
                        ' creates duplicate list items.
                        frmMain.lstFile.Items.Add(TheBind)
                    Case Else

                End Select
            End If
        End If
    End Sub

#End Region

End Module
