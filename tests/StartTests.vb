''' <summary>
''' Checks Form1 as it first opens: addition, 20 problems and whole numbers, with the decimals list
''' hidden. The range boxes hold placeholders, Check Answers is disabled, and no message box
''' appears.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub Form1OpensWithItsDefaults()
        Ui.Run(
            Sub(form, ui)
                Assert.Equal(" Addition (+)", form.cboOperation.Text)
                Assert.Equal(" 20 Problems", form.cboProblems.Text)
                Assert.True(form.radIntegers.Checked)
                Assert.False(form.cbo_NumberDecimals.Visible)
                Assert.Equal("Enter Value", form.txtMin.Text)
                Assert.Equal("Enter Value", form.txtMax.Text)
                Assert.False(form.btnCheckAnswers.Enabled)
                Assert.Empty(ui.Seen)
            End Sub)
    End Sub
End Class
