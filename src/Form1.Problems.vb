' Runs timed rounds of ten generated arithmetic drills on the form. ReadMinMax validates and
' orders the range bounds, and FillProblems draws ten operand pairs in that range with nDec
' decimals, stores their display values and correct answers, sizes the fonts and fills the tagged
' controls. Controls in pnlProblems are found by Tag: 10–19 and 20–29 hold the top and bottom
' operands, 30–39 the entered answers, 40–49 the shown corrections and 50 the operator sign.
' btnContinue_Click clears the panel, fills a new round and shows the answer boxes, and
' btnCheckAnswers_Click adds the elapsed time, grades through ReadAnswers and shows per-round and
' running scores. Failures set the shared iError flag, which btnContinue_Click checks before
' showing a round, and btnReset_Click restores the default settings and score.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Draws the ten problems of one round from minValue to maxValue in steps of 10^-nDec, working
    ''' in integers scaled by 10^nDec so every operand has exactly nDec decimals. Results go to
    ''' topNum, botNum and answerCorrect, and answerEntered is preset. Then fonts are sized from the
    ''' widest text and the operand controls are filled. Any failure sets iError and returns early,
    ''' leaving the arrays partly filled.
    ''' </summary>
    Private Sub FillProblems()
        Dim intValue1, intValue2 As Double
        Dim i As Int16
        Dim r As New Random()
        intValue1 = 0
        intValue2 = 0
        Dim rangeValue As Double
        Try
            ' Counts the possible scaled values with both ends included: minValue -10, maxValue 10
            ' and nDec 0 give 21, and minValue 0, maxValue 2 and nDec 1 also give 21, in steps of
            ' 0.1.
            rangeValue = (maxValue - minValue) * 10 ^ nDec + 1
        Catch ex As Exception
            If iDebug > 0 Then
                txttest.Text += vbCrLf + "maxValue = " + CStr(maxValue)
                txttest.Text += vbCrLf + "minValue = " + CStr(minValue)
                txttest.Text += vbCrLf + "difference = " + CStr(maxValue - minValue)
                txttest.Text += vbCrLf + "range = " + CStr(rangeValue)
            End If
            '------------------------------------------------------------------------------------------------
            '   Fatal error message - program termination
            '------------------------------------------------------------------------------------------------
            MessageBox.Show("The numbers you are trying to use are too large for the program. The program will now terminate. You may want to reset the program before proceeding. If the problem persists, close the program and reopen it; also, please notify Dana of the problem", "Maximum Numerical Values Exceeded", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' iError tells the caller to stop before showing the round, and focus moves to
            ' btnReset.
            iError = 1
            btnReset.Select()
            Exit Sub
        End Try
        Dim maxCharsInputs, maxCharsAnswers, answerChars As Int16
        maxCharsAnswers = 0
        maxCharsInputs = 0
        For i = 0 To 9
            Try
                ' r.Next takes an Integer, so rangeValue is narrowed from Double here, and a value
                ' beyond the Integer limit raises OverflowException, which the Catch below
                ' reports. The draw runs from 0 to rangeValue - 1, so the scaled value runs from
                ' minValue*10^nDec up to maxValue*10^nDec.
                intValue1 = FractionCalculator.Round(minValue * 10 ^ nDec + r.Next(rangeValue), 0)
                intValue2 = FractionCalculator.Round(minValue * 10 ^ nDec + r.Next(rangeValue), 0)
            Catch ex As Exception
                If iDebug > 0 Then
                    txttest.Text += vbCrLf + "maxValue = " + CStr(maxValue)
                    txttest.Text += vbCrLf + "minValue = " + CStr(minValue)
                    txttest.Text += vbCrLf + "difference = " + CStr(maxValue - minValue)
                    txttest.Text += vbCrLf + "range = " + CStr(rangeValue)
                End If
                '------------------------------------------------------------------------------------------------
                '   Fatal error message - program termination
                '------------------------------------------------------------------------------------------------
                MessageBox.Show("The numbers you are trying to use are too large for the program. The program will now terminate. You may want to reset the program before proceeding. If the problem persists, close the program and reopen it; also, please notify Dana of the problem", "Maximum Numerical Values Exceeded", MessageBoxButtons.OK, MessageBoxIcon.Error)
                iError = 1
                btnReset.Select()
                Exit Sub
            End Try
            ' Scales back to the real operand: with nDec 1, a scaled draw of 17 becomes 1.7.
            randValue1 = intValue1 / 10 ^ nDec
            If iDebug > 0 Then
                txttest.Text += vbCrLf + vbCrLf + "r1 = " + CStr(intValue1) + "     rV1 = " + CStr(randValue1)
            End If
            If opIndex = 3 Then                  ' only apply to divisions
                ' A zero divisor is drawn again until a nonzero one comes up. A range of zero alone
                ' has no other divisor, so it gives no problems.
                If minValue = 0 And maxValue = 0 Then
                    '------------------------------------------------------------------------------------------------
                    '   Non-fatal error message - Input validation
                    '------------------------------------------------------------------------------------------------
                    MessageBox.Show("Division needs a range of values with a number other than zero.  Please re-enter the parameters of your simulation.", "Invalid parameter", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    iError = 1
                    Exit Sub
                End If
                ' Redraws use the same range as the first draw. When zero lies outside the range,
                ' the first draw is already nonzero and the loop body never runs.
                Do Until intValue2 <> 0      'so that the divisor is never zero
                    intValue2 = minValue * 10 ^ nDec + r.Next(rangeValue)
                    If iDebug > 0 Then
                        txttest.Text += vbCrLf + "r2 = 0"
                    End If
                Loop
            End If
            randValue2 = intValue2 / 10 ^ nDec
            If iDebug > 0 Then
                txttest.Text += vbCrLf + "r2 = " + CStr(intValue2) + "     rV2 = " + CStr(randValue2)
            End If
            Select Case opIndex
                Case 0
                    topNum(i) = FractionCalculator.FormatFixedDecimal(randValue1, nDec)
                    botNum(i) = FractionCalculator.FormatFixedDecimal(randValue2, nDec)
                    answerCorrect(i) = randValue1 + randValue2
                    ' answerEntered is preset to the same large value for every operation, and
                    ' ReadAnswers overwrites it when it reads an entry.
                    answerEntered(i) = 100000000.0
                Case 1
                    topNum(i) = FractionCalculator.FormatFixedDecimal(randValue1, nDec)
                    botNum(i) = FractionCalculator.FormatFixedDecimal(randValue2, nDec)
                    answerCorrect(i) = randValue1 - randValue2
                    answerEntered(i) = 100000000.0
                Case 2
                    topNum(i) = FractionCalculator.FormatFixedDecimal(randValue1, nDec)
                    botNum(i) = FractionCalculator.FormatFixedDecimal(randValue2, nDec)
                    answerCorrect(i) = randValue1 * randValue2
                    answerEntered(i) = 100000000.0
                    If iDebug > 0 Then
                        txttest.Text += vbCrLf + CStr(topNum(i)) + " x " + CStr(botNum(i)) + " = " + CStr(answerCorrect(i))
                    End If
                Case 3
                    ' Division is built backwards from a product so that the quotient is one of
                    ' the drawn values: randValue1 2 and randValue2 3 give 6 / 3 with answer 2.
                    ' The answer is computed from the stored topNum and botNum rather than copied
                    ' from randValue1.
                    topNum(i) = FractionCalculator.FormatFixedDecimal(randValue1 * randValue2, nDec)
                    botNum(i) = FractionCalculator.FormatFixedDecimal(randValue2, nDec)
                    answerCorrect(i) = topNum(i) / botNum(i)
                    answerEntered(i) = 100000000.0
                    If iDebug > 0 Then
                        txttest.Text += vbCrLf + CStr(topNum(i)) + " / " + CStr(botNum(i)) + " = " + CStr(topNum(i) / botNum(i))
                    End If
            End Select


            ' Both operands are measured with 2*nDec decimals for every operation, and
            ' maxCharsInputs keeps the widest across all ten problems.
            maxCharsInputs = Math.Max(maxCharsInputs, FractionCalculator.FormatDecimal(topNum(i), 2 * nDec).Length)
            maxCharsInputs = Math.Max(maxCharsInputs, FractionCalculator.FormatDecimal(botNum(i), 2 * nDec).Length)
            ' Answers are measured with the decimal counts ReadAnswers uses to show corrections:
            ' 2*nDec for multiplication, since 1.5 x 2.5 = 3.75 needs two places when nDec is 1,
            ' and nDec for the other operations.
            If opIndex < 2 Then
                answerChars = FractionCalculator.FormatDecimal(answerCorrect(i), nDec).Length
            ElseIf opIndex = 2 Then
                answerChars = FractionCalculator.FormatDecimal(answerCorrect(i), 2 * nDec).Length
            Else ' division
                answerChars = FractionCalculator.FormatDecimal(answerCorrect(i), nDec).Length
            End If
            maxCharsAnswers = Math.Max(maxCharsAnswers, answerChars)
        Next
        If iDebug > 0 Then
            txttest.Text += vbCrLf + vbCrLf + "maxCharsInputs = " + CStr(maxCharsInputs) + vbCrLf + "maxCharsAnswers = " + CStr(maxCharsAnswers)
        End If
        ' Font size steps down as the widest input grows: 6 characters or fewer gets
        ' Output_Font14, 10 characters gets Output_Font8, and more than 12 is rejected. The limit
        ' check sits inside the loop, so it runs only when pnlProblems holds a Label tagged 10 to
        ' 29.
        For Each ctrl As Control In pnlProblems.Controls
            If TypeOf ctrl Is Label And ctrl.Tag >= 10 And ctrl.Tag <= 29 Then
                If maxCharsInputs <= 6 Then
                    ctrl.Font = Output_Font14
                ElseIf maxCharsInputs <= 7 Then
                    ctrl.Font = Output_Font12
                ElseIf maxCharsInputs <= 9 Then
                    ctrl.Font = Output_Font10
                ElseIf maxCharsInputs <= 12 Then
                    ctrl.Font = Output_Font8
                Else
                    '------------------------------------------------------------------------------------------------
                    '   Fatal error message - program termination
                    '------------------------------------------------------------------------------------------------
                    MessageBox.Show("These operations require the display of " + CStr(maxCharsInputs) + " characters in an input box. The program cannot display more than 12 characters in any input box. The program will now terminate. You may want to reset the program before proceeding.", "Maximum Space Allowance Exceeded", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    iError = 1
                    btnReset.Select()
                    Exit Sub
                End If
            End If
        Next
        ' Answer boxes tagged 30 to 49 get the same stepped sizing with wider limits of 9, 11, 14
        ' and 17 characters. For example, 13 characters selects Output_Font10.
        For Each ctrl As Control In pnlProblems.Controls
            If TypeOf ctrl Is TextBox And ctrl.Tag >= 30 And ctrl.Tag <= 49 Then
                If maxCharsAnswers <= 9 Then
                    ctrl.Font = Output_Font14
                ElseIf maxCharsAnswers <= 11 Then
                    ctrl.Font = Output_Font12
                ElseIf maxCharsAnswers <= 14 Then
                    ctrl.Font = Output_Font10
                ElseIf maxCharsAnswers <= 17 Then
                    ctrl.Font = Output_Font8
                Else
                    '------------------------------------------------------------------------------------------------
                    '   Fatal error message - program termination
                    '------------------------------------------------------------------------------------------------
                    MessageBox.Show("The results of these operations require the display of " + CStr(maxCharsAnswers) + " characters in an output box . The program cannot display more than 17 characters in any output box. The program will now terminate. You may want to reset the program before proceeding.", "Maximum Space Allowance Exceeded", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    iError = 1
                    btnReset.Select()
                    Exit Sub
                End If
            End If
        Next
        ' Problem i goes to the labels tagged 10 + i and 20 + i.
        For i = 0 To 9
            ' Matching is by tag equality, so every Label or TextBox bearing the tag receives the
            ' text.
            For Each ctrl As Control In pnlProblems.Controls
                If (TypeOf ctrl Is Label Or TypeOf ctrl Is TextBox) And ctrl.Tag = 10 + i Then
                    ctrl.Text = FractionCalculator.FormatFixedDecimal(topNum(i), nDec)
                End If
            Next
            For Each ctrl As Control In pnlProblems.Controls
                If (TypeOf ctrl Is Label Or TypeOf ctrl Is TextBox) And ctrl.Tag = 20 + i Then
                    ctrl.Text = FractionCalculator.FormatFixedDecimal(botNum(i), nDec)
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Reads the range bounds from txtMin and txtMax into minValue and maxValue. It clears iError
    ''' first, so afterwards the flag reflects only this call. A bound is rejected when its box is
    ''' empty, when it starts with "E" as the "Enter Value" text from Reset does, or when
    ''' FractionCalculator.ReadInteger throws. Each rejection shows a message, sets iError and
    ''' returns before the later checks.
    ''' </summary>
    Private Sub ReadMinMax()
        iError = 0
        If txtMin.Text.Length = 0 Then
            iError = 1
            '------------------------------------------------------------------------------------------------
            '   Non-fatal error message - Input validation
            '------------------------------------------------------------------------------------------------
            MessageBox.Show("Please select a minimum value for the exercise.", "Missing parameter", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtMin.Select()
            Exit Sub
        ElseIf txtMin.Text.Substring(0, 1) = "E" Then
            iError = 1
            '------------------------------------------------------------------------------------------------
            '   Non-fatal error message - Input validation
            '------------------------------------------------------------------------------------------------
            MessageBox.Show("Please select a minimum value for the exercise.", "Missing parameter", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtMin.Select()
            Exit Sub
        End If
        Try
            FractionCalculator.ReadInteger(minValue, txtMin)
        Catch ex As Exception
            iError = 1
            '------------------------------------------------------------------------------------------------
            '   Non-fatal error message - Input validation
            '------------------------------------------------------------------------------------------------
            MessageBox.Show("At least one parameter is missing or not valid.  Please re-enter the parameters of your simulation.", "Invalid parameter", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        If txtMax.Text.Length = 0 Then
            iError = 1
            '------------------------------------------------------------------------------------------------
            '   Non-fatal error message - Input validation
            '------------------------------------------------------------------------------------------------
            MessageBox.Show("Please select a maximum value for the exercise.", "Missing parameter", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtMax.Select()
            Exit Sub
        ElseIf txtMax.Text.Substring(0, 1) = "E" Then
            iError = 1
            '------------------------------------------------------------------------------------------------
            '   Non-fatal error message - Input validation
            '------------------------------------------------------------------------------------------------
            MessageBox.Show("Please select a maximum value for the exercise.", "Missing parameter", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtMax.Select()
            Exit Sub
        End If
        Try
            FractionCalculator.ReadInteger(maxValue, txtMax)
        Catch ex As Exception
            iError = 1
            '------------------------------------------------------------------------------------------------
            '   Non-fatal error message - Input validation
            '------------------------------------------------------------------------------------------------
            MessageBox.Show("At least one parameter is missing or not valid.  Please re-enter the parameters of your simulation.", "Invalid parameter", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        ' Reversed bounds are swapped instead of rejected: 5 and -3 become minValue -3 and
        ' maxValue 5, so the range FillProblems computes is not negative.
        If minValue > maxValue Then
            Dim dummy As Int64
            dummy = minValue
            minValue = maxValue
            maxValue = dummy
        End If
    End Sub

    ''' <summary>
    ''' Ends a round by adding the time since iBegin to nSeconds, counting ten attempts and grading
    ''' through ReadAnswers. It then shows the round's figures and the running totals. The round
    ''' counter is set to 10 before grading, so its percentage never divides by zero. The round
    ''' counters are zeroed after display, so the next ReadAnswers call counts from nothing.
    ''' </summary>
    Private Sub btnCheckAnswers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCheckAnswers.Click
        iEnd = FractionCalculator.iNow()
        iTime = iEnd - iBegin
        nSeconds += iTime
        numAttempted += 10
        numAttempted_10 = 10
        ReadAnswers()
        txtAttempted_10.Text = numAttempted_10.ToString
        txtCorrect_10.Text = numCorrect_10.ToString
        txtIncorrect_10.Text = numIncorrect_10.ToString
        pctCorrect_10 = 100 * numCorrect_10 / numAttempted_10
        txtPercentCorrect_10.Text = FractionCalculator.FormatDecimal(pctCorrect_10, 1) + " %"
        numAttempted_10 = 0
        numCorrect_10 = 0
        numIncorrect_10 = 0
        pctCorrect_10 = 0

        txtAttempted.Text = numAttempted.ToString
        txtCorrect.Text = numCorrect.ToString
        txtIncorrect.Text = numIncorrect.ToString
        ' numAttempted has just grown by 10, so this divisor is never zero.
        pctCorrect = 100 * numCorrect / numAttempted
        txtPercentCorrect.Text = FractionCalculator.FormatDecimal(pctCorrect, 1) + " %"
        btnCheckAnswers.Hide()

        ' For example, 135 gives nMinutes 2 and remainingSeconds 15, shown as "2 minutes, 15
        ' seconds", and exactly 60 gives "1 minute, 0 seconds".
        If nSeconds < 60 Then
            txtTime.Text = CStr(nSeconds) + " seconds"
        Else
            nMinutes = nSeconds \ 60
            Dim remainingSeconds As Long = nSeconds - (nMinutes * 60)
            If nMinutes = 1 Then
                txtTime.Text = "1 minute, " + CStr(remainingSeconds) + " seconds"
            Else
                txtTime.Text = CStr(nMinutes) + " minutes, " + CStr(remainingSeconds) + " seconds"
            End If
        End If
        ' With numProblems 20, the first check leaves 10, so btnContinue offers another round.
        ' Once numAttempted reaches numProblems, btnContinue stays hidden as ResetControls left
        ' it.
        If numAttempted < numProblems Then
            txtResults.Show()
            txtResults.Text = "You have " + CStr(numProblems - numAttempted) + " problems left."
            btnContinue.Show()
        Else
            txtResults.Show()
            txtResults.Text = "You have completed this exercise. Your results are shown above."
        End If
    End Sub

    ''' <summary>
    ''' Grades the ten answer boxes tagged 30 to 39 against answerCorrect, adding to both the
    ''' running and the per-round counters. A correct entry turns its box rightColor. An empty,
    ''' wrong or unreadable entry turns it wrongColor and shows the correct answer in the box tagged
    ''' 40 + i, with 2*nDec decimals for multiplication and nDec otherwise.
    ''' </summary>
    Private Sub ReadAnswers()
        For i = 0 To 9
            For Each ctrl As Control In pnlProblems.Controls
                If (TypeOf ctrl Is Label Or TypeOf ctrl Is TextBox) And ctrl.Tag = 30 + i Then
                    ' An empty entry is counted wrong without being read.
                    If ctrl.Text.Length = 0 Then
                        numIncorrect += 1
                        numIncorrect_10 += 1
                        For Each ctrlX As Control In pnlProblems.Controls
                            If TypeOf ctrlX Is TextBox And ctrlX.Tag = 40 + i Then
                                ctrlX.Show()
                                ctrl.BackColor = wrongColor
                                If opIndex < 2 Then
                                    ctrlX.Text = FractionCalculator.FormatDecimal(answerCorrect(i), nDec)
                                ElseIf opIndex = 2 Then
                                    ctrlX.Text = FractionCalculator.FormatDecimal(answerCorrect(i), 2 * nDec)
                                Else
                                    ctrlX.Text = FractionCalculator.FormatDecimal(answerCorrect(i), nDec)
                                End If
                            End If
                        Next
                    Else
                        Try
                            ' FractionCalculator.Read fills answerEntered(i) from the box, and if
                            ' it throws, the Catch below counts the entry wrong.
                            FractionCalculator.Read(answerEntered(i), ctrl)
                            ' An entry counts as correct when it lies within half of the last
                            ' decimal place of the answer: 0.5 when nDec is 0, 0.05 when nDec is 1,
                            ' and 0.005 for a product of numbers with one decimal.
                            If Math.Abs(answerEntered(i) - answerCorrect(i)) < 1 / (2 * 10 ^ If(opIndex = 2, 2 * nDec, nDec)) Then
                                numCorrect += 1
                                numCorrect_10 += 1
                                ctrl.BackColor = rightColor
                            Else
                                numIncorrect += 1
                                numIncorrect_10 += 1
                                For Each ctrlX As Control In pnlProblems.Controls
                                    If TypeOf ctrlX Is TextBox And ctrlX.Tag = 40 + i Then
                                        ctrlX.Show()
                                        ctrl.BackColor = wrongColor
                                        If opIndex < 2 Then
                                            ctrlX.Text = FractionCalculator.FormatDecimal(answerCorrect(i), nDec)
                                        ElseIf opIndex = 2 Then
                                            ctrlX.Text = FractionCalculator.FormatDecimal(answerCorrect(i), 2 * nDec)
                                        Else
                                            ctrlX.Text = FractionCalculator.FormatDecimal(answerCorrect(i), nDec)
                                        End If
                                    End If
                                Next
                            End If
                        Catch ex As Exception
                            ' Text that cannot be read is handled like a wrong answer, including
                            ' showing the correction.
                            numIncorrect += 1
                            numIncorrect_10 += 1
                            For Each ctrlX As Control In pnlProblems.Controls
                                If TypeOf ctrlX Is TextBox And ctrlX.Tag = 40 + i Then
                                    ctrlX.Show()
                                    ctrl.BackColor = wrongColor
                                    If opIndex < 2 Then
                                        ctrlX.Text = FractionCalculator.FormatDecimal(answerCorrect(i), nDec)
                                    ElseIf opIndex = 2 Then
                                        ctrlX.Text = FractionCalculator.FormatDecimal(answerCorrect(i), 2 * nDec)
                                    Else
                                        ctrlX.Text = FractionCalculator.FormatDecimal(answerCorrect(i), nDec)
                                    End If
                                End If
                            Next
                            Exit Try
                        End Try
                    End If
                End If
            Next
        Next
    End Sub

    ''' <summary>
    ''' Starts a round by recording the start time in iBegin, clearing the panel, and filling ten
    ''' new problems while numAttempted is below numProblems. Only when iError is zero does it
    ''' enable btnCheckAnswers, show answer boxes 30 to 39, and set the operator label tagged 50
    ''' from opSigns(opIndex).
    ''' </summary>
    Private Sub btnContinue_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnContinue.Click
        iBegin = FractionCalculator.iNow()
        ResetControls()
        Dim i As Int16
        If numAttempted < numProblems Then
            FillProblems()
        End If
        ' iError is checked but not cleared here, so it reflects FillProblems when that ran and
        ' otherwise the last value set elsewhere.
        If iError > 0 Then Exit Sub
        btnCheckAnswers.Enabled = True
        For i = 0 To 9
            For Each ctrl As Control In pnlProblems.Controls
                If TypeOf ctrl Is TextBox And ctrl.Tag = 30 + i Then
                    ctrl.Show()
                End If
            Next
        Next
        For Each ctrl As Control In pnlProblems.Controls
            If TypeOf ctrl Is Label And ctrl.Tag = 50 Then
                ctrl.Text = opSigns(opIndex)
                ctrl.Show()
            End If
        Next

    End Sub

    ''' <summary>
    ''' Restores the default settings first, then the score.
    ''' </summary>
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        Reset()
        ResetScore()
    End Sub

    ''' <summary>
    ''' Returns every setting to its default: operation index 0 (addition in FillProblems), 20
    ''' problems, integers with no decimals, and a range of -10 to 10. Both range boxes get "Enter
    ''' Value", which ReadMinMax rejects, so new bounds must be typed even though minValue and
    ''' maxValue hold -10 and 10. Each combo selection and its variable are set side by side, so
    ''' both must change together if a default changes.
    ''' </summary>
    Private Sub Reset()
        cboOperation.SelectedIndex = 0
        opIndex = cboOperation.SelectedIndex
        cboProblems.SelectedIndex = 1
        numProblems = 20
        radIntegers.Checked = True
        cbo_NumberDecimals.SelectedIndex = 1
        nDec = 0
        Me.lblDecimals.Hide()
        Me.cbo_NumberDecimals.Hide()
        txtMin.Text = "Enter Value"
        minValue = -10
        txtMax.Text = "Enter Value"
        maxValue = 10
        ResetControls()
        ResetFonts()
    End Sub

    ''' <summary>
    ''' Clears the panel for a new round. Every Label or TextBox tagged 10 through 50 gets
    ''' resetColor and empty text, and tags 30 to 49, the answer and correction boxes, are hidden.
    ''' The operand labels and the operator label stay visible but blank. btnCheckAnswers is shown
    ''' but disabled until btnContinue_Click enables it after a clean fill.
    ''' </summary>
    Private Sub ResetControls()
        btnCheckAnswers.Show()
        btnCheckAnswers.Enabled = False
        btnContinue.Hide()
        txtResults.Hide()
        For j As Int16 = 10 To 50
            For Each ctrl As Control In pnlProblems.Controls
                If (TypeOf ctrl Is Label Or TypeOf ctrl Is TextBox) And ctrl.Tag = j Then
                    ctrl.BackColor = resetColor
                    ctrl.Text = ""
                    If j >= 30 And j < 50 Then
                        ctrl.Hide()
                    End If
                End If
            Next
        Next
    End Sub
End Class
