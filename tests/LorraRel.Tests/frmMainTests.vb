Public Class frmMainTests

    <Fact>
    Sub ShowingTheMainWindowSaysThereIsNoFileToSaveTo()
        Run(Sub()
                Forms.frmMain.Show()
                Assert.Equal("No File To Save To!!!!", Forms.frmMain.lblFileLocation.Text)
            End Sub)
    End Sub

    'Fills the two slots on the shown main window.
    Private Shared Sub Slots(ByVal slot1 As String, ByVal slot2 As String)
        Forms.frmMain.Show()
        Forms.frmMain.cbCommands5.Text = slot1
        Forms.frmMain.cbCommands6.Text = slot2
    End Sub

    <Fact>
    Sub AddPutsTheSlotLineInTheList()
        Run(Sub()
                Slots("exec", "kill")
                Answer("autoexec")
                Forms.frmMain.btnAdd.PerformClick()
                Assert.Equal({"exec autoexec;kill"}, Forms.frmMain.lstFile.Items.Cast(Of String))
            End Sub)
    End Sub

    <Fact>
    Sub ShowPutsTheSlotLineInTheTextWindow()
        Run(Sub()
                Slots("kill", "echo")
                Answer("bye")
                Forms.frmMain.btnShow.PerformClick()
                Assert.Equal("kill;echo bye", Forms.frmTextBox.txtBind.Text)
                Assert.Empty(Forms.frmMain.lstFile.Items)
            End Sub)
    End Sub

    <Fact>
    Sub ASlotLeftUnchosenTurnsRedAndAddsNothing()
        Run(Sub()
                Slots("Select Command", "kill")
                Dim prompts = Answer("")
                Forms.frmMain.btnAdd.PerformClick()
                Assert.Single(prompts)
                Assert.Equal(Drawing.Color.Red, Forms.frmMain.cbCommands5.BackColor)
                Assert.Empty(Forms.frmMain.lstFile.Items)
            End Sub)
    End Sub

    <Fact>
    Sub AnAnswerWithASpaceIsAskedAgain()
        Run(Sub()
                Slots("kill", "connect")
                Dim prompts = Answer("my server", "myserver")
                Forms.frmMain.btnAdd.PerformClick()
                Assert.Equal(2, prompts.Count)
                Assert.Equal({"kill;connect myserver"}, Forms.frmMain.lstFile.Items.Cast(Of String))
            End Sub)
    End Sub

    <Fact>
    Sub CustomTakesTheTypedTextAsTheWholeCommand()
        Run(Sub()
                Slots("Custom...", "kill")
                Answer("say hello there")
                Forms.frmMain.btnAdd.PerformClick()
                Assert.Equal({"say hello there;kill"}, Forms.frmMain.lstFile.Items.Cast(Of String))
            End Sub)
    End Sub

End Class
