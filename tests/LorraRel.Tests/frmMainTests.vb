''' <summary>
''' Tests drive the main form through its controls: each test fills the two command slots, supplies
''' prompt answers through Answer, clicks a button, then checks the list, the text window or a file.
''' Every body runs inside Run, and Slots must come before the click because it shows the form and
''' sets both slot texts.
''' </summary>
Public Class frmMainTests

    <Fact>
    Sub ShowingTheMainWindowSaysThereIsNoFileToSaveTo()
        Run(Sub()
                Forms.frmMain.Show()
                Assert.Equal("No File To Save To!!!!", Forms.frmMain.lblFileLocation.Text)
                Assert.Equal("Bind Manager - vDev - By: DevTeam", Forms.frmMain.Text)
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
                ' "exec" takes an argument, so the answer is appended after a space, and the slots
                ' are joined with a semicolon: "exec" + " autoexec" + ";kill".
                Answer("autoexec")
                Forms.frmMain.btnAdd.PerformClick()
                Assert.Equal({"exec autoexec;kill"}, Forms.frmMain.lstFile.Items.Cast(Of String))
            End Sub)
    End Sub

    'Known commands typed into slot 1 are kept in front of slot 2.
    <Theory>
    <InlineData("use jb_awp")>
    <InlineData("equip_hat Santa Hat")>
    Sub ATypedKnownCommandInSlot1StaysInTheLine(ByVal command As String)
        Run(Sub()
                ' No answer is supplied here because the typed command already carries its
                ' argument, so the line is the command plus ";kill".
                Slots(command, "kill")
                Forms.frmMain.btnAdd.PerformClick()
                Assert.Equal({command & ";kill"}, Forms.frmMain.lstFile.Items.Cast(Of String))
            End Sub)
    End Sub

    <Fact>
    Sub ShowPutsTheSlotLineInTheTextWindow()
        Run(Sub()
                Slots("kill", "echo")
                Answer("bye")
                ' Show builds the same joined line but sends it to the text window, so the list
                ' stays empty.
                Forms.frmMain.btnShow.PerformClick()
                Assert.Equal("kill;echo bye", Forms.frmTextBox.txtBind.Text)
                Assert.Empty(Forms.frmMain.lstFile.Items)
            End Sub)
    End Sub

    <Fact>
    Sub ASlotLeftUnchosenTurnsRedAndAddsNothing()
        Run(Sub()
                Slots("Select Command", "kill")
                ' "Select Command" counts as an unchosen slot: exactly one prompt is expected, the
                ' slot turns red and nothing is added.
                Dim dialogs = Answer("")
                Forms.frmMain.btnAdd.PerformClick()
                Assert.Single(dialogs)
                Assert.Equal(Drawing.Color.Red, Forms.frmMain.cbCommands5.BackColor)
                Assert.Empty(Forms.frmMain.lstFile.Items)
            End Sub)
    End Sub

    <Fact>
    Sub AnAnswerWithASpaceIsAskedAgain()
        Run(Sub()
                Slots("kill", "connect")
                ' The first answer contains a space, so a second prompt is expected, and only the
                ' space-free answer reaches the line.
                Dim dialogs = Answer("my server", "myserver")
                Forms.frmMain.btnAdd.PerformClick()
                Assert.Equal(2, dialogs.Count)
                Assert.Equal({"kill;connect myserver"}, Forms.frmMain.lstFile.Items.Cast(Of String))
            End Sub)
    End Sub

    <Fact>
    Sub CustomTakesTheTypedTextAsTheWholeCommand()
        Run(Sub()
                Slots("Custom...", "kill")
                ' With "Custom..." the answer becomes the whole slot 1 command, spaces included.
                Answer("say hello there")
                Forms.frmMain.btnAdd.PerformClick()
                Assert.Equal({"say hello there;kill"}, Forms.frmMain.lstFile.Items.Cast(Of String))
            End Sub)
    End Sub

    <Fact>
    Sub SaveWritesTheListToTheChosenFileInOrder()
        ' Save is pointed at an existing temp file through the label text, and the file is read
        ' and deleted after Run returns.
        Dim path As String = IO.Path.GetTempFileName()
        Run(Sub()
                Forms.frmMain.Show()
                Forms.frmMain.lstFile.Items.AddRange({"bind F1 ""+jump""", "exec autoexec;kill"})
                Forms.frmMain.lblFileLocation.Text = path
                Forms.frmMain.btnSave.PerformClick()
            End Sub)
        Assert.Equal({"bind F1 ""+jump""", "exec autoexec;kill"}, IO.File.ReadAllLines(path))
        IO.File.Delete(path)
    End Sub

    <Fact>
    Sub NewAddressOpensTheWebWindowWithItsTitle()
        Dim page As String = IO.Path.GetTempFileName()
        Run(Sub()
                ' A file URI for a temp page is passed, and the window title is expected to start
                ' with the given title followed by the application caption.
                frmWeb_NewAddress(New Uri(page).AbsoluteUri, "Help")
                Assert.Equal("Help - Bind Manager - vDev - By: DevTeam - http://bindmanager.example", Forms.frmWeb.Text)
                Assert.True(Forms.frmWeb.Visible)
            End Sub)
        IO.File.Delete(page)
    End Sub

End Class
