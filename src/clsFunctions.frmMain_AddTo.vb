' Builds one console key-binding line of the form bind <keys> "cmd1;cmd2;..." from up to four
' ticked command slots, then hands it to a text box form or a list. The first ticked slot opens
' the quoted command string and each later ticked slot is joined with a semicolon. The fourth
' slot, or the step that runs when it is unticked, adds the closing quote. Commands that take an
' argument ask for it through an InputBox before being appended. The line is built up in the
' module's shared TheBind value, and each block of the method relies on what the blocks before it
' have already written there.
Partial Module clsFunctions
    ''' <summary>
    ''' Parameters are declared without types, so they arrive as Object and Select Case compares
    ''' them late-bound against True or False; command1 to command4 are tick states, cbText1 to
    ''' cbText4 the chosen command names, keys the key text and list picks the destination.
    ''' </summary>
    Sub frmMain_AddTo(ByVal command1, ByVal command2, ByVal command3, ByVal command4, ByVal keys, ByVal cbText1, ByVal cbText2, ByVal cbText3, ByVal cbText4, ByVal list)
        ' Holds the argument typed for the current slot; each prompting case overwrites it, and it
        ' is only read straight after it is set.
        Dim TextToSay As String
        ' Resetting TheBind here drops anything left from an earlier call. For example, keys F1
        ' gives "bind F1" as the starting text.
        TheBind = "bind " & keys

        ' Slot 1 never needs a separator: when ticked, it always opens the quoted command string
        ' with a space and a quote.
        Select Case command1
            Case True
                Select Case cbText1
                    ' The echo, say, say_team, exec and record cases differ only in prompt text;
                    ' each appends the name, one space and the typed text. If the box is
                    ' cancelled, InputBox returns an empty string, so only the name and a trailing
                    ' space are added.
                    Case "echo"
                        TextToSay = InputBox("Please enter what you would like the 'echo' command should say", "Getting text")
                        TheBind = TheBind & " """ & cbText1 & " " & TextToSay
                    Case "say"
                        TextToSay = InputBox("Please enter what you would like the 'say' command should say", "Getting text")
                        TheBind = TheBind & " """ & cbText1 & " " & TextToSay
                    Case "say_team"
                        TextToSay = InputBox("Please enter what you would like the 'say_team' command should say", "Getting text")
                        TheBind = TheBind & " """ & cbText1 & " " & TextToSay
                    Case "exec"
                        TextToSay = InputBox("Please enter what you would like the 'exec' command should say", "Getting text")
                        TheBind = TheBind & " """ & cbText1 & " " & TextToSay
                    Case "record"
                        ' Only this prompt warns against spaces in the entered text; nothing in
                        ' the code removes or checks spaces.
                        TextToSay = InputBox("Please enter what you would like the 'record' enteredcommand. !!!! ADD NO SPACES !!!!", "Getting text")
                        TheBind = TheBind & " """ & cbText1 & " " & TextToSay
                    ' Any other command name is appended bare, with no prompt and no argument.
                    Case Else
                        TheBind = TheBind & " """ & cbText1
                End Select
            ' An unticked slot 1 adds nothing, so a later slot has to open the quote itself.
            Case False
        End Select

        ' Slot 2 uses slot 1's tick state to choose a separator: a semicolon if slot 1 already
        ' opened the quote, otherwise a space and an opening quote.
        Select Case command2
            Case True
                ' The nested Select decides only the separator; the list of command names below is
                ' the same in both branches.
                Select Case command1
                    Case True
                        Select Case cbText2
                            Case "echo"
                                TextToSay = InputBox("Please enter what you would like the 'echo' command should say", "Getting text")
                                TheBind = TheBind & ";" & cbText2 & " " & TextToSay
                            Case "say"
                                TextToSay = InputBox("Please enter what you would like the 'say' command should say", "Getting text")
                                TheBind = TheBind & ";" & cbText2 & " " & TextToSay
                            Case "say_team"
                                TextToSay = InputBox("Please enter what you would like the 'say_team' command should say", "Getting text")
                                TheBind = TheBind & ";" & cbText2 & " " & TextToSay
                            Case "exec"
                                TextToSay = InputBox("Please enter what you would like the 'exec' command should say", "Getting text")
                                TheBind = TheBind & ";" & cbText2 & " " & TextToSay
                            Case "record"
                                TextToSay = InputBox("Please enter what you would like the 'record' enteredcommand. !!!! ADD NO SPACES !!!!", "Getting text")
                                TheBind = TheBind & ";" & cbText2 & " " & TextToSay
                            Case Else
                                TheBind = TheBind & ";" & cbText2
                        End Select
                    ' Slot 1 was unticked, so slot 2 becomes the first command and opens the
                    ' quote.
                    Case False
                        Select Case cbText2
                            Case "echo"
                                TextToSay = InputBox("Please enter what you would like the 'echo' command should say", "Getting text")
                                TheBind = TheBind & " """ & cbText2 & " " & TextToSay
                            Case "say"
                                TextToSay = InputBox("Please enter what you would like the 'say' command should say", "Getting text")
                                TheBind = TheBind & " """ & cbText2 & " " & TextToSay
                            Case "say_team"
                                TextToSay = InputBox("Please enter what you would like the 'say_team' command should say", "Getting text")
                                TheBind = TheBind & " """ & cbText2 & " " & TextToSay
                            Case "exec"
                                TextToSay = InputBox("Please enter what you would like the 'exec' command should say", "Getting text")
                                TheBind = TheBind & " """ & cbText2 & " " & TextToSay
                            Case "record"
                                TextToSay = InputBox("Please enter what you would like the 'record' enteredcommand. !!!! ADD NO SPACES !!!!", "Getting text")
                                TheBind = TheBind & " """ & cbText2 & " " & TextToSay
                            Case Else
                                TheBind = TheBind & " """ & cbText2
                        End Select
                End Select
        End Select

        ' Slot 3 treats the quote as already open if either slot 1 or slot 2 is ticked, checking
        ' slot 1 first and then slot 2.
        Select Case command3
            Case True
                ' Slot 1 ticked means the quote is open, so slot 3 is joined with a semicolon.
                Select Case command1
                    Case True
                        Select Case cbText3
                            Case "echo"
                                TextToSay = InputBox("Please enter what you would like the 'echo' command should say", "Getting text")
                                TheBind = TheBind & ";" & cbText3 & " " & TextToSay
                            Case "say"
                                TextToSay = InputBox("Please enter what you would like the 'say' command should say", "Getting text")
                                TheBind = TheBind & ";" & cbText3 & " " & TextToSay
                            Case "say_team"
                                TextToSay = InputBox("Please enter what you would like the 'say_team' command should say", "Getting text")
                                TheBind = TheBind & ";" & cbText3 & " " & TextToSay
                            Case "exec"
                                TextToSay = InputBox("Please enter what you would like the 'exec' command should say", "Getting text")
                                TheBind = TheBind & ";" & cbText3 & " " & TextToSay
                            Case "record"
                                TextToSay = InputBox("Please enter what you would like the 'record' enteredcommand. !!!! ADD NO SPACES !!!!", "Getting text")
                                TheBind = TheBind & ";" & cbText3 & " " & TextToSay
                            Case Else
                                TheBind = TheBind & ";" & cbText3
                        End Select

                    ' With slot 1 unticked, slot 2's tick decides whether slot 3 joins with a
                    ' semicolon or opens the quote.
                    Case False
                        ' Slot 2 ticked means it opened the quote at its own step, so slot 3 joins
                        ' with a semicolon.
                        Select Case command2
                            Case True
                                Select Case cbText3
                                    Case "echo"
                                        TextToSay = InputBox("Please enter what you would like the 'echo' command should say", "Getting text")
                                        TheBind = TheBind & ";" & cbText3 & " " & TextToSay
                                    Case "say"
                                        TextToSay = InputBox("Please enter what you would like the 'say' command should say", "Getting text")
                                        TheBind = TheBind & ";" & cbText3 & " " & TextToSay
                                    Case "say_team"
                                        TextToSay = InputBox("Please enter what you would like the 'say_team' command should say", "Getting text")
                                        TheBind = TheBind & ";" & cbText3 & " " & TextToSay
                                    Case "exec"
                                        TextToSay = InputBox("Please enter what you would like the 'exec' command should say", "Getting text")
                                        TheBind = TheBind & ";" & cbText3 & " " & TextToSay
                                    Case "record"
                                        TextToSay = InputBox("Please enter what you would like the 'record' enteredcommand. !!!! ADD NO SPACES !!!!", "Getting text")
                                        TheBind = TheBind & ";" & cbText3 & " " & TextToSay
                                    Case Else
                                        TheBind = TheBind & ";" & cbText3
                                End Select
                            ' Neither earlier slot is ticked, so slot 3 opens the quote. Example:
                            ' keys F1, only slot 3 ticked with "jump" gives "bind F1 "jump" at
                            ' this point.
                            Case False
                                Select Case cbText3
                                    Case "echo"
                                        TextToSay = InputBox("Please enter what you would like the 'echo' command should say", "Getting text")
                                        TheBind = TheBind & " """ & cbText3 & " " & TextToSay
                                    Case "say"
                                        TextToSay = InputBox("Please enter what you would like the 'say' command should say", "Getting text")
                                        TheBind = TheBind & " """ & cbText3 & " " & TextToSay
                                    Case "say_team"
                                        TextToSay = InputBox("Please enter what you would like the 'say_team' command should say", "Getting text")
                                        TheBind = TheBind & " """ & cbText3 & " " & TextToSay
                                    Case "exec"
                                        TextToSay = InputBox("Please enter what you would like the 'exec' command should say", "Getting text")
                                        TheBind = TheBind & " """ & cbText3 & " " & TextToSay
                                    Case "record"
                                        TextToSay = InputBox("Please enter what you would like the 'record' enteredcommand. !!!! ADD NO SPACES !!!!", "Getting text")
                                        TheBind = TheBind & " """ & cbText3 & " " & TextToSay
                                    Case Else
                                        TheBind = TheBind & " """ & cbText3
                                End Select
                        End Select
                End Select
        End Select

        ' Slot 4 always closes the quote after its own text. Whether it needs a semicolon or must
        ' open the quote as well depends on the three earlier slots.
        Select Case command4
            Case True
                ' If slot 3 is ticked, the quote is open whatever slots 1 and 2 hold, so all three
                ' inner branches below join with a semicolon.
                Select Case command3
                    Case True
                        ' This split on slot 1, and then on slot 2, produces the same
                        ' semicolon-joined text in every branch.
                        Select Case command1
                            Case True
                                Select Case cbText4
                                    Case "echo"
                                        TextToSay = InputBox("Please enter what you would like the 'echo' command should say", "Getting text")
                                        ' The doubled quote at the end of the concatenation writes
                                        ' one literal quote character, which closes the command
                                        ' string.
                                        TheBind = TheBind & ";" & cbText4 & " " & TextToSay & """"
                                    Case "say"
                                        TextToSay = InputBox("Please enter what you would like the 'say' command should say", "Getting text")
                                        TheBind = TheBind & ";" & cbText4 & " " & TextToSay & """"

                                    Case "say_team"
                                        TextToSay = InputBox("Please enter what you would like the 'say_team' command should say", "Getting text")
                                        TheBind = TheBind & ";" & cbText4 & " " & TextToSay & """"

                                    Case "exec"
                                        TextToSay = InputBox("Please enter what you would like the 'exec' command should say", "Getting text")
                                        TheBind = TheBind & ";" & cbText4 & " " & TextToSay & """"

                                    Case "record"
                                        TextToSay = InputBox("Please enter what you would like the 'record' enteredcommand. !!!! ADD NO SPACES !!!!", "Getting text")
                                        TheBind = TheBind & ";" & cbText4 & " " & TextToSay & """"

                                    ' A command without an argument is appended bare and followed
                                    ' straight away by the closing quote.
                                    Case Else
                                        TheBind = TheBind & ";" & cbText4 & """"
                                End Select
                            ' Slot 1 is unticked here, but slot 3 already opened the quote, so
                            ' slot 4 is still joined with a semicolon.
                            Case False
                                Select Case command2
                                    Case True
                                        Select Case cbText4
                                            Case "echo"
                                                TextToSay = InputBox("Please enter what you would like the 'echo' command should say", "Getting text")
                                                TheBind = TheBind & ";" & cbText4 & " " & TextToSay & """"
                                            Case "say"
                                                TextToSay = InputBox("Please enter what you would like the 'say' command should say", "Getting text")
                                                TheBind = TheBind & ";" & cbText4 & " " & TextToSay & """"
                                            Case "say_team"
                                                TextToSay = InputBox("Please enter what you would like the 'say_team' command should say", "Getting text")
                                                TheBind = TheBind & ";" & cbText4 & " " & TextToSay & """"
                                            Case "exec"
                                                TextToSay = InputBox("Please enter what you would like the 'exec' command should say", "Getting text")
                                                TheBind = TheBind & ";" & cbText4 & " " & TextToSay & """"
                                            Case "record"
                                                TextToSay = InputBox("Please enter what you would like the 'record' enteredcommand. !!!! ADD NO SPACES !!!!", "Getting text")
                                                TheBind = TheBind & ";" & cbText4 & " " & TextToSay & """"
                                            Case Else
                                                TheBind = TheBind & ";" & cbText4 & """"
                                        End Select
                                    ' Both slot 1 and slot 2 are unticked, yet slot 3 is ticked,
                                    ' so the quote is open and the semicolon form still applies.
                                    Case False
                                        Select Case cbText4
                                            Case "echo"
                                                TextToSay = InputBox("Please enter what you would like the 'echo' command should say", "Getting text")
                                                TheBind = TheBind & ";" & cbText4 & " " & TextToSay & """"
                                            Case "say"
                                                TextToSay = InputBox("Please enter what you would like the 'say' command should say", "Getting text")
                                                TheBind = TheBind & ";" & cbText4 & " " & TextToSay & """"
                                            Case "say_team"
                                                TextToSay = InputBox("Please enter what you would like the 'say_team' command should say", "Getting text")
                                                TheBind = TheBind & ";" & cbText4 & " " & TextToSay & """"
                                            Case "exec"
                                                TextToSay = InputBox("Please enter what you would like the 'exec' command should say", "Getting text")
                                                TheBind = TheBind & ";" & cbText4 & " " & TextToSay & """"
                                            Case "record"
                                                TextToSay = InputBox("Please enter what you would like the 'record' enteredcommand. !!!! ADD NO SPACES !!!!", "Getting text")
                                                TheBind = TheBind & ";" & cbText4 & " " & TextToSay & """"
                                            Case Else
                                                TheBind = TheBind & ";" & cbText4 & """"
                                        End Select
                                End Select
                        End Select
                    ' With command3 unticked, command1 or command2 decides the separator.
                    Case False
                        ' Or on the untyped tick values is resolved late-bound and gives True if
                        ' either slot 1 or slot 2 was ticked.
                        Select Case command1 Or command2
                            Case True
                                Select Case cbText4
                                    Case "echo"
                                        TextToSay = InputBox("Please enter what you would like the 'echo' command should say", "Getting text")
                                        TheBind = TheBind & ";" & cbText4 & " " & TextToSay & """"
                                    Case "say"
                                        TextToSay = InputBox("Please enter what you would like the 'say' command should say", "Getting text")
                                        TheBind = TheBind & ";" & cbText4 & " " & TextToSay & """"
                                    Case "say_team"
                                        TextToSay = InputBox("Please enter what you would like the 'say_team' command should say", "Getting text")
                                        TheBind = TheBind & ";" & cbText4 & " " & TextToSay & """"
                                    Case "exec"
                                        TextToSay = InputBox("Please enter what you would like the 'exec' command should say", "Getting text")
                                        TheBind = TheBind & ";" & cbText4 & " " & TextToSay & """"
                                    Case "record"
                                        TextToSay = InputBox("Please enter what you would like the 'record' enteredcommand. !!!! ADD NO SPACES !!!!", "Getting text")
                                        TheBind = TheBind & ";" & cbText4 & " " & TextToSay & """"
                                    Case Else
                                        TheBind = TheBind & ";" & cbText4 & """"
                                End Select
                            ' No earlier command is ticked, so this branch opens the
                            ' quote before the fourth command and closes it in the same step.
                            Case False
                                Select Case cbText4
                                    Case "echo"
                                        TextToSay = InputBox("Please enter what you would like the 'echo' command should say", "Getting text")
                                        ' Example: keys F1, only slot 4 ticked with "exec" and the
                                        ' text cfg typed gives bind F1 "exec cfg" in a single
                                        ' step.
                                        TheBind = TheBind & " """ & cbText4 & " " & TextToSay & """"
                                    Case "say"
                                        TextToSay = InputBox("Please enter what you would like the 'say' command should say", "Getting text")
                                        TheBind = TheBind & " """ & cbText4 & " " & TextToSay & """"
                                    Case "say_team"
                                        TextToSay = InputBox("Please enter what you would like the 'say_team' command should say", "Getting text")
                                        TheBind = TheBind & " """ & cbText4 & " " & TextToSay & """"
                                    Case "exec"
                                        TextToSay = InputBox("Please enter what you would like the 'exec' command should say", "Getting text")
                                        TheBind = TheBind & " """ & cbText4 & " " & TextToSay & """"
                                    Case "record"
                                        TextToSay = InputBox("Please enter what you would like the 'record' enteredcommand. !!!! ADD NO SPACES !!!!", "Getting text")
                                        TheBind = TheBind & " """ & cbText4 & " " & TextToSay & """"
                                    Case Else
                                        ' Even a bare command gets both the opening and the
                                        ' closing quote here, because no earlier slot wrote the
                                        ' opening quote.
                                        TheBind = TheBind & " """ & cbText4 & """"
                                End Select
                        End Select
                End Select
            ' With slot 4 unticked, only the closing quote is added after whatever the earlier
            ' slots wrote. Example: slot 1 "say" with hi and slot 3 "jump" give bind F1 "say
            ' hi;jump".
            Case False
                TheBind = TheBind & """"
        End Select

        ' The finished line goes to exactly one place, chosen by list; it is not added to both.
        Select Case list
            Case True
                ' The form is shown before its text box is filled, so txtBind holds the new bind
                ' by the time the call returns.
                Call frmTextBox.Show()
                frmTextBox.txtBind.Text = TheBind
            Case False
                ' Each call adds a new item, so building the same bind twice leaves two identical
                ' entries in lstFile.
                frmMain.lstFile.Items.Add(TheBind)
            ' A list value that matches neither True nor False falls through here, and the built
            ' bind is kept only in TheBind.
            Case Else

        End Select

    End Sub
End Module
