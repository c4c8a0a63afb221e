''' <summary>
''' Drives the Print Options dialog from Form1 and checks how it reads and writes the print settings
''' kept in Form1's shared fields. Dialog records the six values the dialog shows as it opens,
''' Change enters a fixed set of new ones, and Settings reads the stored fields back. Each test can
''' thus compare what was shown, accepted and kept.
''' </summary>
Public Class PrintOptionsTests

    ''' <summary>A handler for the Print Options dialog: it notes what the dialog shows, then acts on it.</summary>
    Private Shared Function Dialog(shown As List(Of String), act As Action(Of Print_Options)) As Action(Of Form)
        Return Sub(window)
                   Dim options As Print_Options = DirectCast(window, Print_Options)
                   ' The record is taken before act runs, so it holds what the dialog opened with.
                   shown.Add(String.Join(", ", options.cboDevice.Text, options.cboOrientation.Text, options.txtMarginLeft.Text,
                                         options.txtMarginRight.Text, options.txtMarginTop.Text, options.txtMarginBottom.Text))
                   act(options)
               End Sub
    End Function

    Private Shared Sub Change(options As Print_Options)
        ' Index 0 shows as "Default Printer" and "Portrait", as the second opening below records.
        options.cboDevice.SelectedIndex = 0
        options.cboOrientation.SelectedIndex = 0
        options.txtMarginLeft.Text = "0.5"
        options.txtMarginRight.Text = "0.6"
        options.txtMarginTop.Text = "0.7"
        options.txtMarginBottom.Text = "0.8"
    End Sub

    Private Shared Function Settings() As String
        ' Device and orientation are stored as list indexes, so the values after Change read "0,
        ' 0, 0.5, 0.6, 0.7, 0.8".
        Return String.Join(", ", Form1.printDevice, Form1.printOrientation, Form1.marginLeft, Form1.marginRight,
                           Form1.marginTop, Form1.marginBottom)
    End Function

    <Fact>
    Public Sub AcceptChangesStoresTheSettingsAndTheNextOpeningShowsThem()
        Dim shown As New List(Of String)
        Dim ui As Ui = Ui.Run(
            Sub(form, test)
                ' The modal windows come in this order: the dialog, the "Changes Accepted" box,
                ' the close prompt, then the dialog opened a second time. A dialog is recorded by
                ' its caption alone, "Print Options: ".
                test.Answer(Dialog(shown, Sub(options)
                                              Change(options)
                                              options.btnAcceptChanges.PerformClick()
                                              options.btnCloseForm.PerformClick()
                                          End Sub),
                            Ui.Press("OK"), Ui.Press("Yes"),
                            Dialog(shown, Sub(options) options.Close()))
                form.btnPrintOptions.PerformClick()
                Assert.Equal("0, 0, 0.5, 0.6, 0.7, 0.8", Settings())
                form.btnPrintOptions.PerformClick()
            End Sub)
        ' The first opening shows the defaults, and the second the values accepted before closing.
        Assert.Equal({"Print Preview (default), Landscape (default), 0.2, 0.2, 0.3, 0.2",
                      "Default Printer, Portrait, 0.5, 0.6, 0.7, 0.8"}, shown)
        Assert.Equal({"Print Options: ", "Print Options: Changes Accepted.", "Close: Do you want to close ""Print Options""?",
                      "Print Options: "}, ui.Seen)
    End Sub

    ''' <summary>
    ''' marginLeft is set to 0.4 before opening. After the changes are accepted, Cancel brings back
    ''' the values the dialog opened with (left margin 0.4), while Reset gives the defaults (left
    ''' margin 0.2). Cancel thus undoes even an accepted change.
    ''' </summary>
    <Theory>
    <InlineData("btnCancelChanges", "1, 1, 0.4, 0.2, 0.3, 0.2", "Print Options: Changes Cancelled.")>
    <InlineData("btnResetDefault", "1, 1, 0.2, 0.2, 0.3, 0.2", "Print Options: Print Options Reset to Default Values.")>
    Public Sub CancelOrResetPutsBackTheSettingsTheDialogOpenedWithOrTheDefaults(button As String, settingsAfter As String, message As String)
        Dim shown As New List(Of String)
        Dim ui As Ui = Ui.Run(
            Sub(form, test)
                Form1.marginLeft = 0.4F
                test.Answer(Dialog(shown, Sub(options)
                                              Change(options)
                                              options.btnAcceptChanges.PerformClick()
                                              ' Controls(button) finds the button by its Name
                                              ' among the dialog's direct controls.
                                              DirectCast(options.Controls(button), Button).PerformClick()
                                              shown.Add(Settings())
                                              options.Close()
                                          End Sub),
                            Ui.Press("OK"), Ui.Press("OK"))
                form.btnPrintOptions.PerformClick()
            End Sub)
        Assert.Equal({"Print Preview (default), Landscape (default), 0.4, 0.2, 0.3, 0.2", settingsAfter}, shown)
        ' The third window seen follows the dialog and the acceptance message.
        Assert.Equal(message, ui.Seen(2))
    End Sub

    <Fact>
    Public Sub CloseAsksAndClosesOnlyOnYesAndTheClosedDialogIsDisposed()
        ' The flags carry results out of the form's thread and are asserted after Run returns.
        Dim visibleAfterNo, disposedAfterYes As Boolean
        Ui.Run(
            Sub(form, test)
                test.Answer(Sub(window)
                                Dim options As Print_Options = DirectCast(window, Print_Options)
                                options.btnCloseForm.PerformClick()
                                visibleAfterNo = options.Visible
                                options.btnCloseForm.PerformClick()
                            End Sub,
                            Ui.Press("No"), Ui.Press("Yes"))
                form.btnPrintOptions.PerformClick()
                ' After the dialog closes on Yes, the instance Form1 kept for it is disposed.
                disposedAfterYes = form.frmPrint_Options.IsDisposed
            End Sub)
        Assert.True(visibleAfterNo)
        Assert.True(disposedAfterYes)
    End Sub
End Class
