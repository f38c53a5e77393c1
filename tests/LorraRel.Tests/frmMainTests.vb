Public Class frmMainTests

    <Fact>
    Sub ShowingTheMainWindowSaysThereIsNoFileToSaveTo()
        Run(Sub()
                Forms.frmMain.Show()
                Assert.Equal("No File To Save To!!!!", Forms.frmMain.lblFileLocation.Text)
            End Sub)
    End Sub

End Class
