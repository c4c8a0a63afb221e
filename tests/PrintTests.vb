''' <summary>
''' Checks the Print button. With the preview device it shows the answered form on a page whose
''' orientation follows Print Options. The printer and file devices each give a message instead.
''' Preview keeps a copy of each page shown, and AnswerASet leaves one right answer and nine blank
''' wrong ones coloured on the screen.
''' </summary>
Public Class PrintTests

    ''' <summary>A handler for the print preview: it keeps the page that the preview shows, then closes it.</summary>
    Private Shared Function Preview(pages As List(Of Bitmap)) As Action(Of Form)
        Return Sub(window)
                   ' A copy of the page is kept so it can still be read after the window closes.
                   pages.AddRange(window.Controls.OfType(Of PictureBox)().Select(Function(box) New Bitmap(box.Image)))
                   window.Close()
               End Sub
    End Function

    Private Shared Sub AnswerASet(form As Form1)
        form.txtMin.Text = "2"
        form.txtMax.Text = "9"
        form.btnBegin.PerformClick()
        ' Only the first answer is made right; the nine left blank are marked wrong, so the page
        ' holds both green and pink.
        Ui.Tagged(form, 30).Text = CStr(CDbl(Ui.Tagged(form, 10).Text) + CDbl(Ui.Tagged(form, 20).Text))
        form.btnCheckAnswers.PerformClick()
        ' Lets the new colours paint, since printing captures the form from the screen.
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub PrintShowsAPreviewOfTheAnsweredFormOnALandscapePage()
        Dim pages As New List(Of Bitmap)
        Dim ui As Ui = Ui.Run(
            Sub(form, test)
                AnswerASet(form)
                test.Answer(Preview(pages))
                form.btnPrint.PerformClick()
            End Sub)
        ' Only the preview window opened, so the default settings print with no message.
        Assert.Equal("Print preview: ", Assert.Single(ui.Seen))
        Dim page As Bitmap = Assert.Single(pages)
        ' The default orientation is landscape, so the page is wider than tall.
        Assert.True(page.Width > page.Height)
        Assert.True(Ui.Holds(page, Function(pixel) pixel.ToArgb() = Color.LightGreen.ToArgb()))
        Assert.True(Ui.Holds(page, Function(pixel) pixel.ToArgb() = Color.Pink.ToArgb()))
    End Sub

    <Fact>
    Public Sub PrintAfterChoosingPortraitShowsAPortraitPage()
        Dim pages As New List(Of Bitmap)
        Ui.Run(
            Sub(form, test)
                test.Answer(Sub(window)
                                Dim options As Print_Options = DirectCast(window, Print_Options)
                                options.cboOrientation.SelectedIndex = 0
                                options.btnAcceptChanges.PerformClick()
                                options.Close()
                            End Sub,
                            Ui.Press("OK"), Preview(pages))
                ' The windows come in this order: the options dialog, the acceptance message, then
                ' the preview.
                form.btnPrintOptions.PerformClick()
                AnswerASet(form)
                form.btnPrint.PerformClick()
            End Sub)
        Dim page As Bitmap = Assert.Single(pages)
        Assert.True(page.Height > page.Width)
        Assert.True(Ui.Holds(page, Function(pixel) pixel.ToArgb() = Color.LightGreen.ToArgb()))
    End Sub

    <Theory>
    <InlineData(0, "Unable to Print: Unable to print this form.")>
    <InlineData(2, "Non-Numerical Parameter: Print to file option is not currently active.")>
    Public Sub PrintToAPrinterOrFileSaysWhatItCannotDo(device As Short, message As String)
        Dim ui As Ui = Ui.Run(
            Sub(form, test)
                Form1.printDevice = device
                test.Answer(Ui.Press("OK"), Ui.Press("OK"))
                form.btnPrint.PerformClick()
            End Sub)
        Assert.StartsWith(message, ui.Seen(0))
    End Sub
End Class
