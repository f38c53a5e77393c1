' Fills the cbKey1 drop-down on frmCBS with 88 fixed key labels in a set order: letters, digits,
' punctuation, named keys, function keys, navigation keys, wheel directions, then mouse buttons.
Partial Module clsFunctions

#Region "Key Lists"

    '''''''''''''''''''''''''''
    'Populates cbKey1 combobox
    '''''''''''''''''''''''''''
    Public Sub frmCBScbKey()

        ' Items are only appended and the list is never cleared first, so a second call lists
        ' every label twice, and a label no longer has a single index.
        With frmCBS
            ' Indexes follow the add order, so "A" sits at index 0 and "Z" at index 25.
            .cbKey1.Items.Add("A")
            .cbKey1.Items.Add("B")
            .cbKey1.Items.Add("C")
            .cbKey1.Items.Add("D")
            .cbKey1.Items.Add("E")
            .cbKey1.Items.Add("F")
            .cbKey1.Items.Add("G")
            .cbKey1.Items.Add("H")
            .cbKey1.Items.Add("I")
            .cbKey1.Items.Add("J")
            .cbKey1.Items.Add("K")
            .cbKey1.Items.Add("L")
            .cbKey1.Items.Add("M")
            .cbKey1.Items.Add("N")
            .cbKey1.Items.Add("O")
            .cbKey1.Items.Add("P")
            .cbKey1.Items.Add("Q")
            .cbKey1.Items.Add("R")
            .cbKey1.Items.Add("S")
            .cbKey1.Items.Add("T")
            .cbKey1.Items.Add("U")
            .cbKey1.Items.Add("V")
            .cbKey1.Items.Add("W")
            .cbKey1.Items.Add("X")
            .cbKey1.Items.Add("Y")
            .cbKey1.Items.Add("Z")
            ' Digits take indexes 26 to 35, right after the letters.
            .cbKey1.Items.Add("0")
            .cbKey1.Items.Add("1")
            .cbKey1.Items.Add("2")
            .cbKey1.Items.Add("3")
            .cbKey1.Items.Add("4")
            .cbKey1.Items.Add("5")
            .cbKey1.Items.Add("6")
            .cbKey1.Items.Add("7")
            .cbKey1.Items.Add("8")
            .cbKey1.Items.Add("9")
            ' Punctuation runs from index 36 ("`") to 46 ("."), and the backslash needs no
            ' escaping in a VB string literal.
            .cbKey1.Items.Add("`")
            .cbKey1.Items.Add("-")
            .cbKey1.Items.Add("=")
            .cbKey1.Items.Add("[")
            .cbKey1.Items.Add("]")
            .cbKey1.Items.Add("\")
            .cbKey1.Items.Add(";")
            .cbKey1.Items.Add("'")
            .cbKey1.Items.Add("/")
            .cbKey1.Items.Add(",")
            .cbKey1.Items.Add(".")
            ' Named keys start at index 47, with ENTER there and DOWNARROW at 57.
            .cbKey1.Items.Add("ENTER")
            .cbKey1.Items.Add("BACKSPACE")
            .cbKey1.Items.Add("SPACE")
            .cbKey1.Items.Add("ALT")
            .cbKey1.Items.Add("CTRL")
            .cbKey1.Items.Add("CAPSLOCK")
            .cbKey1.Items.Add("TAB")
            .cbKey1.Items.Add("LEFTARROW")
            .cbKey1.Items.Add("RIGHTARROW")
            .cbKey1.Items.Add("UPARROW")
            .cbKey1.Items.Add("DOWNARROW")
            ' F1 lands at index 58 and F12 at index 69.
            .cbKey1.Items.Add("F1")
            .cbKey1.Items.Add("F2")
            .cbKey1.Items.Add("F3")
            .cbKey1.Items.Add("F4")
            .cbKey1.Items.Add("F5")
            .cbKey1.Items.Add("F6")
            .cbKey1.Items.Add("F7")
            .cbKey1.Items.Add("F8")
            .cbKey1.Items.Add("F9")
            .cbKey1.Items.Add("F10")
            .cbKey1.Items.Add("F11")
            .cbKey1.Items.Add("F12")
            .cbKey1.Items.Add("INS")
            .cbKey1.Items.Add("DEL")
            .cbKey1.Items.Add("HOME")
            .cbKey1.Items.Add("END")
            .cbKey1.Items.Add("PGUP")
            .cbKey1.Items.Add("PGDN")
            ' Wheel directions sit at indexes 76 and 77, ahead of the mouse buttons.
            .cbKey1.Items.Add("MWHEELUP")
            .cbKey1.Items.Add("MWHEELDOWN")
            .cbKey1.Items.Add("MOUSE1")
            .cbKey1.Items.Add("MOUSE2")
            .cbKey1.Items.Add("MOUSE3")
            .cbKey1.Items.Add("MOUSE4")
            .cbKey1.Items.Add("MOUSE5")
            .cbKey1.Items.Add("MOUSE6")
            .cbKey1.Items.Add("MOUSE7")
            .cbKey1.Items.Add("MOUSE8")
            .cbKey1.Items.Add("MOUSE9")
            ' MOUSE10 is the last entry, at index 87, so one call adds 88 items.
            .cbKey1.Items.Add("MOUSE10")
        End With

    End Sub

#End Region

End Module
