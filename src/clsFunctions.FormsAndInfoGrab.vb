' Helpers that act on the LorraRel forms: one puts a warning in the main form's file label when it
' is empty, one reopens the web form on a given address with a title built from the name, and one
' prompts for text. The prompt can optionally reject any answer containing a space, and it stores
' an accepted answer in the shared InputBoxOutput.
Partial Module clsFunctions

    '= frmMain ===================================================================

    '= Bottom Fill ===========================================
    Sub frmMain_CheckFileLocation()
        If LorraRel.frmMain.lblFileLocation.Text = "" Then
            LorraRel.frmMain.lblFileLocation.Text = "No File To Save To!!!!"
        End If
    End Sub

    '= frmWeb =====================================================================

    '= New Address ===========================================
    Sub frmWeb_NewAddress(ByVal url, ByVal name)
        LorraRel.frmWeb.Close()
        LorraRel.frmWeb.Show()
        LorraRel.frmWeb.Focus()
        LorraRel.frmWeb.Text = name & " - Bind Manager - vDev - By: DevTeam - http://bindmanager.example"

        'let's finally load our page.
        LorraRel.frmWeb.wbAll.Url = New System.Uri(url)
    End Sub

    '= Outside Functions ==========================================================

    '= Info Grab ==================================================================
    ''' <summary>
    ''' InputBoxOutput is set only when an answer is accepted. Cancel or empty input leaves its
    ''' earlier value in place.
    ''' </summary>
    Sub Info_Grab_IB(ByVal TFIB, ByVal Title, ByVal TextInBox, ByVal nospace, ByVal ErrorText, ByVal ErrorTitle)
        If nospace = True Then
            ' The outer Try swallows any other failure, leaving InputBoxOutput unchanged.
            Try
                Dim answer As String = InputBox(TFIB, Title, TextInBox)
                If answer.Length = 0 Then
                    Exit Sub
                End If

                Try
                    Dim secondPart As String
                    Do
                        ' Space detection relies on exceptions: for "abc", Split gives one element
                        ' and index 1 throws, ending the loop in the Catch; for "a b", it yields
                        ' "b", so the user is asked again.
                        secondPart = Split(answer, " ")(1)
                        answer = InputBox("YOU ENTERED A SPACE! " & TFIB, Title, TextInBox)
                        If answer.Length = 0 Then
                            Exit Sub
                        End If
                        ' Each new answer is rechecked the same way, so the loop runs until an
                        ' answer without a space makes this throw.
                        secondPart = Split(answer, " ")(1)
                    Loop
                Catch ex As Exception
                    If answer = "" Then
                        MsgBox(ErrorText, MsgBoxStyle.Information, ErrorTitle)
                        Exit Sub
                    End If
                    ' Reaching this line means the current answer contains no space.
                    InputBoxOutput = answer
                End Try
            Catch ex As Exception
            End Try
        Else
            Dim answer As String = InputBox(TFIB, Title, TextInBox)
            If answer.Length = 0 Then
                Exit Sub
            End If
            If answer = "" Then
                MsgBox(ErrorText, MsgBoxStyle.Information, ErrorTitle)
            Else
                InputBoxOutput = answer
            End If
        End If
    End Sub

End Module
