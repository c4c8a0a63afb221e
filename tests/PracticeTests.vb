Imports System.Reflection
Imports System.Text.RegularExpressions

Public Class PracticeTests

    ''' <summary>
    ''' The problem panel's controls are found by tag: 10 to 19 hold the first operands, 20 to 29
    ''' the second, 30 to 39 the answer boxes, 40 to 49 the right answers shown under wrong ones,
    ''' and 50 the operation sign. Top reads problem i's first operand as a number, so it throws if
    ''' the label is not numeric.
    ''' </summary>
    Private Shared Function Top(form As Form1, i As Integer) As Double
        Return CDbl(Ui.Tagged(form, 10 + i).Text)
    End Function

    ''' <summary>
    ''' Reads problem i's second operand (tag 20 + i) as a number.
    ''' </summary>
    Private Shared Function Bottom(form As Form1, i As Integer) As Double
        Return CDbl(Ui.Tagged(form, 20 + i).Text)
    End Function

    ''' <summary>
    ''' The operation is chosen by list index, which the sign theory below pairs as 0 "+", 1 "-", 2
    ''' "x" and 3 division. The range is typed as text and Begin is pressed, as a user would do it.
    ''' </summary>
    Private Shared Sub Begin(form As Form1, operation As Integer, min As String, max As String)
        form.cboOperation.SelectedIndex = operation
        form.txtMin.Text = min
        form.txtMax.Text = max
        form.btnBegin.PerformClick()
    End Sub

    <Theory>
    <InlineData(0, "+")>
    <InlineData(1, "-")>
    <InlineData(2, "x")>
    <InlineData(3, ChrW(&HF7))>
    Public Sub BeginFillsTenWholeNumberProblemsWithinTheRange(operation As Integer, sign As String)
        Ui.Run(
            Sub(form, ui)
                Begin(form, operation, "-3", "6")
                ' No modal window opened, so a valid whole-number range starts a set without any
                ' warning.
                Assert.Empty(ui.Seen)
                Assert.True(form.btnCheckAnswers.Enabled)
                Assert.Equal(sign, Ui.Tagged(form, 50).Text)
                For i As Integer = 0 To 9
                    Assert.True(Ui.Tagged(form, 30 + i).Visible)
                    ' A leading minus and digits only: in whole-number mode no decimal point may
                    ' appear.
                    Assert.Matches("^-?\d+$", Ui.Tagged(form, 10 + i).Text)
                    Dim first As Double = Top(form, i)
                    ' For division the range applies to the quotient and the divisor, not the
                    ' dividend. With divisor 5 and quotient -3 the top label shows -15, outside -3
                    ' to 6, so the check divides back and requires a whole quotient.
                    If operation = 3 Then
                        ' The dividend is the product of the quotient and the divisor.
                        Assert.NotEqual(0.0, Bottom(form, i))
                        first = Top(form, i) / Bottom(form, i)
                        Assert.Equal(Math.Round(first), first)
                    End If
                    ' InRange includes both ends, so -3 and 6 themselves are allowed.
                    Assert.InRange(first, -3.0, 6.0)
                    Assert.InRange(Bottom(form, i), -3.0, 6.0)
                Next
            End Sub)
    End Sub

    ''' <summary>
    ''' Checks that the operand and sign labels actually paint something, not merely hold text. The
    ''' pixels are read from the screen, so the form must be shown and painted first.
    ''' </summary>
    <Fact>
    Public Sub BeginShowsEachProblemsNumbersAndSignOnTheScreen()
        Ui.Run(
            Sub(form, ui)
                Begin(form, 0, "2", "9")
                ' Lets the pending paint messages run so that the captured pixels show the new
                ' text.
                Application.DoEvents()
                ' Tags of 10 and above select the operand labels and the sign label (50). Labels
                ' with lower tags are skipped.
                For Each label As Control In form.pnlProblems.Controls.OfType(Of Label)().Where(Function(c) CInt(c.Tag) >= 10)
                    Dim shot As New Bitmap(label.Width, label.Height)
                    Using g As Graphics = Graphics.FromImage(shot)
                        ' CopyFromScreen reads whatever is on the screen at the label's place, so
                        ' a window covering the form would spoil the check.
                        g.CopyFromScreen(label.PointToScreen(Point.Empty), Point.Empty, label.Size)
                    End Using
                    ' A pixel below half brightness is taken as ink of the label's text.
                    Assert.True(Ui.Holds(shot, Function(pixel) pixel.GetBrightness() < 0.5), "Nothing shows in the label tagged " & CStr(label.Tag) & " for """ & label.Text & """.")
                Next
            End Sub)
    End Sub

    ''' <summary>
    ''' In decimal mode the list index is the number of places for index 1 and up. Addition gives no
    ''' message, while multiplication and division first show a rule message. That message says
    ''' "place" for 1 and "places" for more.
    ''' </summary>
    <Theory>
    <InlineData(0, 3, "")>
    <InlineData(2, 2, "Multiplication: For multiplication exercises, provide the exact answer.")>
    <InlineData(3, 1, "Division: For division exercises, provide the answer to at least 1 decimal place.")>
    <InlineData(3, 4, "Division: For division exercises, provide the answer to at least 4 decimal places.")>
    Public Sub BeginWithDecimalsGivesTheRuleMessageFirst(operation As Integer, places As Integer, message As String)
        Ui.Run(
            Sub(form, ui)
                form.radDecimals.PerformClick()
                form.cbo_NumberDecimals.SelectedIndex = places
                ' The answer must be queued before Begin, because the message box blocks
                ' PerformClick until the timer presses OK. Without it Ui records a failure and
                ' closes the box.
                If message <> "" Then ui.Answer(Ui.Press("OK"))
                Begin(form, operation, "1", "5")
                If message = "" Then
                    Assert.Empty(ui.Seen)
                Else
                    ' StartsWith lets the message run on past the rule text.
                    Assert.StartsWith(message, Assert.Single(ui.Seen))
                End If
                For i As Integer = 0 To 9
                    ' Exactly that many digits after the point, so at 2 places a value such as 3.1
                    ' must show as 3.10. With a range of 1 to 5 no minus sign can appear.
                    Assert.Matches("^\d+\.\d{" & places & "}$", Ui.Tagged(form, 20 + i).Text)
                    Assert.InRange(Bottom(form, i), 1.0, 5.0)
                Next
            End Sub)
    End Sub

    ''' <summary>
    ''' Index 0 of the decimals list means a count picked at Begin. The list is then moved to the
    ''' picked count, from 1 to 5, and the operands show that many places.
    ''' </summary>
    <Fact>
    Public Sub BeginWithRandomDecimalsPicksAndShowsTheCount()
        Ui.Run(
            Sub(form, ui)
                form.radDecimals.PerformClick()
                form.cbo_NumberDecimals.SelectedIndex = 0
                Begin(form, 0, "1", "5")
                Dim places As Integer = form.cbo_NumberDecimals.SelectedIndex
                Assert.InRange(places, 1, 5)
                ' A single digit before the point fits the range 1 to 5.
                Assert.Matches("^\d\.\d{" & places & "}$", Ui.Tagged(form, 10).Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' Each missing or unusable range gives exactly one message and lays out no set. An empty box
    ''' and the "Enter Value" placeholder both count as missing, text that is not a number is
    ''' invalid, and division rejects a range holding only zero, since no divisor could be drawn.
    ''' </summary>
    <Theory>
    <InlineData(0, "", "5", "Missing parameter: Please select a minimum value for the exercise.")>
    <InlineData(0, "Enter Value", "5", "Missing parameter: Please select a minimum value for the exercise.")>
    <InlineData(0, "1", "", "Missing parameter: Please select a maximum value for the exercise.")>
    <InlineData(0, "1", "five", "Invalid parameter: At least one parameter is missing or not valid.")>
    <InlineData(3, "0", "0", "Invalid parameter: Division needs a range of values with a number other than zero.")>
    Public Sub BeginWithAMissingOrUnusableRangeGivesNoProblems(operation As Integer, min As String, max As String, message As String)
        Ui.Run(
            Sub(form, ui)
                ' One OK is queued; Assert.Single below confirms that no second box opened.
                ui.Answer(Ui.Press("OK"))
                Begin(form, operation, min, max)
                Assert.StartsWith(message, Assert.Single(ui.Seen))
                ' A hidden first answer box and an empty first operand show that no problems were
                ' filled in.
                Assert.False(Ui.Tagged(form, 30).Visible)
                Assert.Equal("", Ui.Tagged(form, 10).Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' A minimum above the maximum is swapped without a message, so 9 to 7 behaves as 7 to 9. For
    ''' subtraction both operands, not the difference, stay in range.
    ''' </summary>
    <Fact>
    Public Sub BeginSwapsAMinimumAboveTheMaximum()
        Ui.Run(
            Sub(form, ui)
                Begin(form, 1, "9", "7")
                Assert.Empty(ui.Seen)
                For i As Integer = 0 To 9
                    Assert.InRange(Top(form, i), 7.0, 9.0)
                    Assert.InRange(Bottom(form, i), 7.0, 9.0)
                Next
            End Sub)
    End Sub

    ''' <summary>
    ''' Eight-digit factors give products near 10^14, fifteen digits. That is too wide for the
    ''' boxes, so one message is shown and no set is laid out.
    ''' </summary>
    <Fact>
    Public Sub BeginWithNumbersTooWideForTheBoxesSaysSo()
        Ui.Run(
            Sub(form, ui)
                ui.Answer(Ui.Press("OK"))
                Begin(form, 2, "10000000", "10000010")
                Assert.StartsWith("Maximum Space Allowance Exceeded: The results of these operations require",
                                  Assert.Single(ui.Seen))
                Assert.False(Ui.Tagged(form, 30).Visible)
            End Sub)
    End Sub

    ''' <summary>
    ''' Ten typed answers cover the accepted forms and the failures. Problems 0 to 3 and 7 to 9 are
    ''' right, and 4 (off by one), 5 (blank) and 6 (not a number) are wrong, so the set scores 7 of
    ''' 10.
    ''' </summary>
    <Fact>
    Public Sub CheckAnswersMarksEachAnswerAndCountsTheSet()
        Ui.Run(
            Sub(form, ui)
                Begin(form, 0, "2", "9")
                Dim sums(9) As Double
                For i As Integer = 0 To 9
                    sums(i) = Top(form, i) + Bottom(form, i)
                Next
                ' & binds looser than the arithmetic, so a sum of 11 is typed as "11.0", "22/2"
                ' and "10 2/2". Each of these must read back as 11.
                Dim typed As String() = {CStr(sums(0)), sums(1) & ".0", 2 * sums(2) & "/2", sums(3) - 1 & " 2/2",
                                         CStr(sums(4) + 1), "", "abc", CStr(sums(7)), CStr(sums(8)), CStr(sums(9))}
                For i As Integer = 0 To 9
                    Ui.Tagged(form, 30 + i).Text = typed(i)
                Next
                form.btnCheckAnswers.PerformClick()

                For Each i As Integer In {0, 1, 2, 3, 7, 8, 9}
                    ' A right answer turns light green and keeps its correction label hidden.
                    Assert.Equal(Color.LightGreen, Ui.Tagged(form, 30 + i).BackColor)
                    Assert.False(Ui.Tagged(form, 40 + i).Visible)
                Next
                For Each i As Integer In {4, 5, 6}
                    ' Blank and unreadable answers are marked like a wrong number: pink, with the
                    ' right sum shown beneath in CStr form.
                    Assert.Equal(Color.Pink, Ui.Tagged(form, 30 + i).BackColor)
                    Assert.True(Ui.Tagged(form, 40 + i).Visible)
                    Assert.Equal(CStr(sums(i)), Ui.Tagged(form, 40 + i).Text)
                Next
                ' The _10 boxes hold this set and the plain boxes the running totals. After one
                ' set they agree, and the percent is written with a space before "%".
                Assert.Equal({"10", "7", "3", "70 %"},
                             {form.txtAttempted_10.Text, form.txtCorrect_10.Text, form.txtIncorrect_10.Text, form.txtPercentCorrect_10.Text})
                Assert.Equal({"10", "7", "3", "70 %"},
                             {form.txtAttempted.Text, form.txtCorrect.Text, form.txtIncorrect.Text, form.txtPercentCorrect.Text})
                ' A quick set is timed in seconds only. The minute form is checked separately.
                Assert.Matches("^\d+ seconds$", form.txtTime.Text)
                ' The default of 20 problems, less the 10 just checked, leaves 10.
                Assert.Equal("You have 10 problems left.", form.txtResults.Text)
                ' Continue replaces Check Answers while problems remain.
                Assert.True(form.btnContinue.Visible)
                Assert.False(form.btnCheckAnswers.Visible)
                Assert.Empty(ui.Seen)
            End Sub)
    End Sub

    ''' <summary>
    ''' The private shared nSeconds is set by reflection, with Nothing as the target since it is
    ''' static. The time shown is that value plus the set's own time: 75 gives "1 minute, 15
    ''' seconds", or 16 if a second ticks over. 150 gives "2 minutes, 30" or "31", plural.
    ''' </summary>
    <Theory>
    <InlineData(75, "1 minute, 1[56] seconds")>
    <InlineData(150, "2 minutes, 3[01] seconds")>
    Public Sub CheckAnswersGivesTheTotalTimeInMinutes(secondsBefore As Long, time As String)
        Ui.Run(
            Sub(form, ui)
                Begin(form, 0, "2", "9")
                GetType(Form1).GetField("nSeconds", BindingFlags.NonPublic Or BindingFlags.Static).SetValue(Nothing, secondsBefore)
                form.btnCheckAnswers.PerformClick()
                Assert.Matches("^" & time & "$", form.txtTime.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub ContinueGivesANewSetUntilTheExerciseIsDone()
        Ui.Run(
            Sub(form, ui)
                Begin(form, 0, "2", "9")
                ' Operands of 2 to 9 sum to at least 4, so "1" is wrong. Its pink box is one that
                ' Continue must reset to white.
                Ui.Tagged(form, 30).Text = "1"
                form.btnCheckAnswers.PerformClick()
                form.btnContinue.PerformClick()
                Assert.True(form.btnCheckAnswers.Visible)
                Assert.True(form.btnCheckAnswers.Enabled)
                Assert.False(form.btnContinue.Visible)
                Assert.Equal("+", Ui.Tagged(form, 50).Text)
                For i As Integer = 0 To 9
                    Assert.True(Ui.Tagged(form, 30 + i).Visible)
                    Assert.Equal("", Ui.Tagged(form, 30 + i).Text)
                    Assert.Equal(Color.White, Ui.Tagged(form, 30 + i).BackColor)
                    Assert.False(Ui.Tagged(form, 40 + i).Visible)
                    ' The new set keeps the operation (+) and draws fresh operands from the same
                    ' range.
                    Assert.InRange(Top(form, i), 2.0, 9.0)
                Next
                form.btnCheckAnswers.PerformClick()
                ' txtAttempted keeps counting across sets, while txtAttempted_10 restarts with
                ' each set. After 20 of 20 the exercise is done and Continue stays hidden.
                Assert.Equal("20", form.txtAttempted.Text)
                Assert.Equal("10", form.txtAttempted_10.Text)
                Assert.Equal("You have completed this exercise. Your results are shown above.", form.txtResults.Text)
                Assert.False(form.btnContinue.Visible)
            End Sub)
    End Sub

    ''' <summary>
    ''' Changes the problem count, number type and operation, plays a set, then resets. Index 1 of
    ''' the problem list is the default " 20 Problems". No answer is queued, so subtraction in
    ''' decimal mode must also open no message box, since an unanswered one fails the run.
    ''' </summary>
    <Fact>
    Public Sub ResetParametersGoesBackToTheDefaults()
        Ui.Run(
            Sub(form, ui)
                form.cboProblems.SelectedIndex = 4
                form.radDecimals.PerformClick()
                Begin(form, 1, "2", "9")
                form.btnCheckAnswers.PerformClick()
                form.btnReset.PerformClick()
                Assert.Equal(0, form.cboOperation.SelectedIndex)
                Assert.Equal(1, form.cboProblems.SelectedIndex)
                Assert.True(form.radIntegers.Checked)
                Assert.False(form.cbo_NumberDecimals.Visible)
                Assert.Equal("Enter Value", form.txtMin.Text)
                Assert.Equal("Enter Value", form.txtMax.Text)
                Assert.False(form.btnCheckAnswers.Enabled)
                Assert.False(form.txtResults.Visible)
                ' The score and time boxes are emptied as well, not just hidden.
                Assert.All({form.txtAttempted, form.txtCorrect, form.txtPercentCorrect_10, form.txtTime},
                           Sub(box) Assert.Equal("", box.Text))
                Assert.False(Ui.Tagged(form, 30).Visible)
            End Sub)
    End Sub

    ''' <summary>
    ''' Choosing decimals shows the list and its label with index 1 (one place) selected. Choosing
    ''' whole numbers hides both again.
    ''' </summary>
    <Fact>
    Public Sub NumberTypeShowsOrHidesTheDecimalsList()
        Ui.Run(
            Sub(form, ui)
                form.radDecimals.PerformClick()
                Assert.True(form.cbo_NumberDecimals.Visible)
                Assert.True(form.lblDecimals.Visible)
                Assert.Equal(1, form.cbo_NumberDecimals.SelectedIndex)
                form.radIntegers.PerformClick()
                Assert.False(form.cbo_NumberDecimals.Visible)
                Assert.False(form.lblDecimals.Visible)
            End Sub)
    End Sub

    ''' <summary>
    ''' OnDoubleClick is protected, so it is called by reflection to raise DoubleClick as a real
    ''' double click would. Both boxes start with the "Enter Value" placeholder and must end empty.
    ''' </summary>
    <Fact>
    Public Sub DoubleClickingARangeBoxClearsIt()
        Ui.Run(
            Sub(form, ui)
                Dim doubleClick As MethodInfo = GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance)
                doubleClick.Invoke(form.txtMin, {EventArgs.Empty})
                doubleClick.Invoke(form.txtMax, {EventArgs.Empty})
                Assert.Equal("", form.txtMin.Text)
                Assert.Equal("", form.txtMax.Text)
            End Sub)
    End Sub
End Class
