''' <summary>
''' Holds shared state and helpers for checking a chosen key or command. cbKey_Command_Test sets
''' cont to False for an empty entry or either placeholder prompt. cbKeys runs its check only while
''' cont is True, and it only ever clears key, for names not in its accepted list. So
''' cbKey_Command_Test must run first, and key must be set True beforehand. pause waits without
''' freezing the form.
''' </summary>
Module clsFunctions

    ''' <summary>
    ''' Only ever set to False here, and only by cbKeys; an accepted name leaves it unchanged.
    ''' </summary>
    Public key As Boolean
    ''' <summary>
    ''' Set on every call to cbKey_Command_Test; while False, cbKeys does nothing.
    ''' </summary>
    Public cont As Boolean
    Public frmMainCommand01 As Boolean
    Public frmMainCommand02 As Boolean
    Public frmMainCommand03 As Boolean
    Public frmMainCommand04 As Boolean
    Public frmMainCommand05 As Boolean
    Public frmMainCommand06 As Boolean
    Public TheBind As String
    Public InputBoxOutput As String
    Public ver As String = "vDev"

    ''' <summary>
    ''' enteredkey is untyped, so each comparison works on the value as passed; "Select Key" gives
    ''' cont False, "F1" gives cont True.
    ''' </summary>
    Sub cbKey_Command_Test(ByVal enteredkey)
        If enteredkey = "" Or enteredkey = "Select Key" Or enteredkey = "Select Command" Then
            cont = False
        Else
            cont = True
        End If
    End Sub

    Function pause(milliseconds As Integer)
        ' TickCount counts milliseconds: pause(500) waits about half a second.
        Dim expire As Double = System.Environment.TickCount + milliseconds
        Do While System.Environment.TickCount < expire
            ' Sleeping 1 ms stops the loop spinning at full CPU, and DoEvents processes pending
            ' window messages, so event handlers can run during the pause.
            Threading.Thread.Sleep(1)
            Application.DoEvents()
        Loop
    End Function

    Sub cbKeys(ByVal enteredkey)
        If cont = True Then
            ' Accepted names are letters, digits, punctuation, named keys, keypad keys, MOUSE1 to
            ' MOUSE10 and F1 to F12. For example "KP_5" keeps key as it was, while "KP_ENTER" is
            ' not listed and clears it.
            If enteredkey = "A" Or enteredkey = "B" Or enteredkey = "C" Or enteredkey = "D" Or enteredkey = "E" Or enteredkey = "F" Or enteredkey = "G" Or enteredkey = "H" Or enteredkey = "I" Or enteredkey = "J" Or enteredkey = "K" Or enteredkey = "L" Or enteredkey = "I" Or enteredkey = "J" Or enteredkey = "K" Or enteredkey = "L" Or enteredkey = "M" Or enteredkey = "N" Or enteredkey = "O" Or enteredkey = "P" Or enteredkey = "Q" Or enteredkey = "R" Or enteredkey = "S" Or enteredkey = "T" Or enteredkey = "U" Or enteredkey = "V" Or enteredkey = "W" Or enteredkey = "X" Or enteredkey = "Y" Or enteredkey = "Z" Or enteredkey = "0" Or enteredkey = "1" Or enteredkey = "2" Or enteredkey = "3" Or enteredkey = "4" Or enteredkey = "5" Or enteredkey = "6" Or enteredkey = "7" Or enteredkey = "8" Or enteredkey = "9" Or enteredkey = "`" Or enteredkey = "-" Or enteredkey = "=" Or enteredkey = "[" Or enteredkey = "]" Or enteredkey = "\" Or enteredkey = ";" Or enteredkey = "'" Or enteredkey = "," Or enteredkey = "." Or enteredkey = "/" Or enteredkey = "L" Or enteredkey = "ESC" Or enteredkey = "TAB" Or enteredkey = "CAPSLOCK" Or enteredkey = "SHIFT" Or enteredkey = "CTRL" Or enteredkey = "ALT" Or enteredkey = "SPACE" Or enteredkey = "BACKSPACE" Or enteredkey = "ENTER" Or enteredkey = "PAUSE" Or enteredkey = "INS" Or enteredkey = "DEL" Or enteredkey = "HOME" Or enteredkey = "END" Or enteredkey = "PGUP" Or enteredkey = "PGDN" Or enteredkey = "UPARROW" Or enteredkey = "DOWNARROW" Or enteredkey = "LEFTARROW" Or enteredkey = "RIGHTARROW" Or enteredkey = "MWHEELUP" Or enteredkey = "MWHEELDOWN" Or enteredkey = "KP_HOME" Or enteredkey = "KP_UPARROW" Or enteredkey = "KP_PGUP" Or enteredkey = "KP_LEFTARROW" Or enteredkey = "KP_5" Or enteredkey = "KP_RIGHTARROW" Or enteredkey = "KP_END" Or enteredkey = "KP_DOWNARROW" Or enteredkey = "KP_PGDN" Or enteredkey = "KP_INS" Or enteredkey = "KP_DEL" Or enteredkey = "KP_SLASH" Or enteredkey = "KP_MINUS" Or enteredkey = "KP_PLUS" Or enteredkey = "*" Or enteredkey = "MOUSE1" Or enteredkey = "MOUSE2" Or enteredkey = "MOUSE3" Or enteredkey = "MOUSE4" Or enteredkey = "MOUSE5" Or enteredkey = "MOUSE6" Or enteredkey = "MOUSE7" Or enteredkey = "MOUSE8" Or enteredkey = "MOUSE9" Or enteredkey = "MOUSE10" Or enteredkey = "F1" Or enteredkey = "F2" Or enteredkey = "F3" Or enteredkey = "F4" Or enteredkey = "F5" Or enteredkey = "F6" Or enteredkey = "F7" Or enteredkey = "F8" Or enteredkey = "F9" Or enteredkey = "F10" Or enteredkey = "F11" Or enteredkey = "F12" Then
                'do nothing
            Else
                key = False
            End If
        End If

    End Sub

End Module
