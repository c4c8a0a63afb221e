' Keeps the score tallies, number-type options and print and close commands of the main practice
' form. Two sets of Short counters with a Single percentage are Shared, so every instance of the
' form sees the same values: a running tally and a second tally marked _10. ResetScore clears both
' sets and their text boxes together. The integer and decimal radio buttons set nDec and show or
' hide the decimal-count controls. Printing is handed to FractionCalculator.Print, and any close
' goes through a Yes/No confirmation in the FormClosing handler.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'global declarations.
    '> > > > > > > > >  > > > >  global declarations for the Print_Options form. > > > > > > > > > 
    Public frmPrint_Options As Print_Options
    '> > > > > > > > >  < < < < < < < < < <  global declarations for the Print_Options Form. < <  < < < < < < < < < 
    'global declarations for the Problems Tab
    Private Shared numAttempted, numCorrect, numIncorrect As Short
    ''' <summary>
    ''' The _10 counters are a separate tally from the totals above, and ResetScore zeroes both
    ''' sets.
    ''' </summary>
    Private Shared numAttempted_10, numCorrect_10, numIncorrect_10 As Short
    Private Shared pctCorrect, pctCorrect_10 As Single
    '- - - - - - - - - - - - end global declarations - - - - - - - - - - - - - -

    Friend WithEvents txtAttempted As System.Windows.Forms.TextBox
    Friend WithEvents txtCorrect As System.Windows.Forms.TextBox
    Friend WithEvents txtIncorrect As System.Windows.Forms.TextBox
    Friend WithEvents txtPercentCorrect As System.Windows.Forms.TextBox
    Friend WithEvents txtTime As System.Windows.Forms.TextBox
    Friend WithEvents txtAttempted_10 As System.Windows.Forms.TextBox
    Friend WithEvents txtCorrect_10 As System.Windows.Forms.TextBox
    Friend WithEvents txtIncorrect_10 As System.Windows.Forms.TextBox
    Friend WithEvents txtPercentCorrect_10 As System.Windows.Forms.TextBox

    Private Sub ResetFonts()
        ' Only controls placed directly on pnlProblems are visited, so controls nested inside
        ' another container on the panel keep their font.
        For Each ctl As Control In Me.pnlProblems.Controls
            ' And binds tighter than Or, so every Label gets Output_Font14, while the Tag
            ' range 10 to 49 only limits which TextBoxes do.
            If TypeOf ctl Is Label Or TypeOf ctl Is TextBox And ctl.Tag >= 10 And ctl.Tag <= 49 Then
                ctl.Font = Output_Font14
            End If
        Next
    End Sub   'end ResetFonts

    ''' <summary>
    ''' Stored numbers and their text boxes are cleared in the same call, so no old value stays on
    ''' screen after a reset; the time box is cleared as well.
    ''' </summary>
    Private Sub ResetScore()
        numAttempted_10 = 0
        numCorrect_10 = 0
        numIncorrect_10 = 0
        pctCorrect_10 = 0
        txtAttempted_10.Text = ""
        txtCorrect_10.Text = ""
        txtIncorrect_10.Text = ""
        txtPercentCorrect_10.Text = ""
        numAttempted = 0
        numCorrect = 0
        numIncorrect = 0
        pctCorrect = 0
        txtAttempted.Text = ""
        txtCorrect.Text = ""
        txtIncorrect.Text = ""
        txtPercentCorrect.Text = ""
        txtTime.Text = ""
    End Sub   'end of ResetScore


    Private Sub txtMin_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMin.DoubleClick
        txtMin.Text = ""
    End Sub

    Private Sub txtMax_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMax.DoubleClick
        txtMax.Text = ""
    End Sub

    Private Sub radIntegers_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radIntegers.Click
        ' Integer problems use zero decimals, and the count is echoed to the debug box only when
        ' iDebug is positive.
        nDec = 0
        If iDebug > 0 Then
            txttest.Text = txttest.Text & "Number of Decimals = " & nDec
        End If
        Me.lblDecimals.Hide()
        Me.cbo_NumberDecimals.Hide()
    End Sub

    Private Sub radDecimals_click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radDecimals.Click
        nDec = 1
        ' Decimal mode starts with nDec at 1 and the count list set to its second entry, and the
        ' list is then shown so the count can be changed.
        Me.cbo_NumberDecimals.SelectedIndex = 1
        If iDebug > 0 Then
            txttest.Text = txttest.Text & "Number of Decimals = " & nDec
        End If
        Me.lblDecimals.Show()
        Me.cbo_NumberDecimals.Show()
    End Sub


    '--------------------------- Code for Print form Options ---------------------------


    Private Sub btnPrintOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintOptions.Click
        ' A new options form opens on the current settings each time. ShowDialog blocks this form
        ' until the options form is dismissed, and the closed form is then disposed.
        frmPrint_Options = New Print_Options
        frmPrint_Options.ShowDialog()
        frmPrint_Options.Dispose()
    End Sub

    '---------------------------------- End print_options form code ------------------------------

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' The form passes itself to FractionCalculator.Print, which does the printing.
        FractionCalculator.Print(Me)
    End Sub

    Private Sub Form_Closing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim response As DialogResult
        response = MessageBox.Show("Do you want to close the Speed Practice Program?", "Close", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' Yes runs End, which stops the whole program at once. No sets Cancel, so the form stays
        ' open.
        If response = DialogResult.Yes Then
            End
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub btnCloseForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseForm.Click
        ' Close raises FormClosing, so this button gets the same confirmation as the window's own
        ' close box.
        Me.Close()
    End Sub


End Class
