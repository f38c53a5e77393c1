''' <summary>
''' Drives frmCBS through frmMain's Create Bind button and checks the bind lines it produces. Each
''' test runs inside Run on its own thread. Answer is started before a click because the click
''' blocks while a modal dialog is open.
''' </summary>
Public Class frmCBSTests

    'Opens frmCBS from frmMain's "Create Bind..." button and fills it in.
    Private Shared Sub Fill(ByVal key As String, ByVal ParamArray commands As String())
        Forms.frmMain.Show()
        ' Opening frmCBS this way runs its Load handler, which fills the key and command lists
        ' checked below.
        Forms.frmMain.btnCreateBind.PerformClick()
        With Forms.frmCBS
            .cbKey1.Text = key
            Dim boxes = { .cbCommands1, .cbCommands2, .cbCommands3, .cbCommands4}
            For i As Integer = 0 To commands.Length - 1
                boxes(i).Text = commands(i)
            Next
        End With
    End Sub

    <Fact>
    Sub AddToFileAddsTheBindLineToTheList()
        Run(Sub()
                Fill("F1", "+jump", "say")
                Assert.Contains("+jump", Forms.frmCBS.cbCommands4.Items.Cast(Of String))
                Assert.Contains("F1", Forms.frmCBS.cbKey1.Items.Cast(Of String))
                For Each entry In {"use gg_xm1014", "equip_hat Deal With It", "equip_model Power Armor Outcast", "equip_trail Minecraft Dirt", "equip_trail Minecraft Wood"}
                    Assert.Contains(entry, Forms.frmCBS.cbCommands4.Items.Cast(Of String))
                Next
                ' Queued before the click because the say command prompts for text, and hi becomes
                ' its argument.
                Answer("hi")
                Forms.frmCBS.btnAddToFile.PerformClick()
                ' The key follows bind, and the commands join with ; inside one pair of quotes.
                ' The prompted text follows say after a space.
                Assert.Equal({"bind F1 ""+jump;say hi"""}, Forms.frmMain.lstFile.Items.Cast(Of String))
            End Sub)
    End Sub

    <Fact>
    Sub ShowPutsTheBindLineInTheTextWindow()
        Run(Sub()
                Fill("F1", "+jump")
                Forms.frmCBS.btnShow.PerformClick()
                Assert.Equal("bind F1 ""+jump""", Forms.frmTextBox.txtBind.Text)
                Assert.Empty(Forms.frmMain.lstFile.Items)
            End Sub)
    End Sub

    <Theory>
    <InlineData("Select Key")>
    <InlineData("F13")>
    Sub AKeyNotChosenOrNotValidAddsNothing(ByVal key As String)
        Run(Sub()
                Fill(key, "+jump")
                ' Both a placeholder key and F13 end at one abort message, which the empty answer
                ' closes.
                Dim dialogs = Answer("")
                Forms.frmCBS.btnAddToFile.PerformClick()
                ' Exactly one dialog means no command prompt followed the refusal.
                Assert.Single(dialogs)
                Assert.Empty(Forms.frmMain.lstFile.Items)
            End Sub)
    End Sub

    'A keypad key typed in, and an arrow key from the list, are valid keys. Answer closes the
    'MsgBox that a refused key would open.
    <Theory>
    <InlineData("KP_DOWNARROW")>
    <InlineData("UPARROW")>
    Sub KeypadAndArrowKeysMakeABind(ByVal key As String)
        Run(Sub()
                Fill(key, "+jump")
                ' Queued so that a refusal message could not block the test.
                Answer("")
                Forms.frmCBS.btnAddToFile.PerformClick()
                Assert.Equal({"bind " & key & " ""+jump"""}, Forms.frmMain.lstFile.Items.Cast(Of String))
            End Sub)
    End Sub

    'The first chosen command opens the quote, later ones join with ";", the closing quote comes last.
    <Theory>
    <InlineData("bind F1 ""kill""", "Select Command", "", "Select Command", "kill")>
    <InlineData("bind F1 ""+jump;kill""", "+jump", "Select Command", "kill", "")>
    <InlineData("bind F1 ""+jump;kill""", "+jump", "", "", "kill")>
    <InlineData("bind F1 ""+jump;+duck;kill""", "", "+jump", "+duck", "kill")>
    Sub QuotesOpenAtTheFirstCommandAndCloseAtTheEnd(ByVal expected As String, ByVal ParamArray commands As String())
        Run(Sub()
                ' Blank boxes and Select Command count as unchosen and are left out of the line.
                Fill("F1", commands)
                Forms.frmCBS.btnAddToFile.PerformClick()
                Assert.Equal(expected, Forms.frmMain.lstFile.Items(0))
            End Sub)
    End Sub

End Class
