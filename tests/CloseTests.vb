''' <summary>
''' Checks that answering No to the close prompt after one checked set leaves Form1 shown and
''' undisposed, with its counts unchanged. The prompt is the only modal window seen, so checking
''' answers opens none.
''' </summary>
Public Class CloseTests

    <Fact>
    Public Sub CloseAnsweredNoKeepsTheWindowAndItsScores()
        Dim ui As Ui = Ui.Run(
            Sub(form, test)
                form.txtMin.Text = "2"
                form.txtMax.Text = "9"
                form.btnBegin.PerformClick()
                form.btnCheckAnswers.PerformClick()
                test.Answer(Ui.Press("No"))
                form.btnCloseForm.PerformClick()
                Assert.True(form.Visible)
                Assert.False(form.IsDisposed)
                Assert.Equal("10", form.txtAttempted.Text)
                Assert.Equal("You have 10 problems left.", form.txtResults.Text)
            End Sub)
        Assert.Equal("Close: Do you want to close the Speed Practice Program?", Assert.Single(ui.Seen))
    End Sub
End Class
