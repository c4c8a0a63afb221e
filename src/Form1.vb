' Sets up a timed arithmetic drill form. Load fills the operation, problem-count and decimal-place
' combos and sets the shared print margins. The Begin click reads those choices into shared
' fields, fills the problem panel and starts the clock. State lives in Shared fields, so every
' Form1 instance sees the same settings, operands and answers. The Begin handler keeps a fixed
' order: reset, read settings, read limits, fill problems, label and clear the panel's tagged
' controls, show any notice, and only then record the start time.
Option Explicit On
Option Infer Off
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents btnCheckAnswers As System.Windows.Forms.Button
    Friend WithEvents btnContinue As System.Windows.Forms.Button
    Friend WithEvents pnlProblems As System.Windows.Forms.Panel
    Friend WithEvents cboProblems As System.Windows.Forms.ComboBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents cboOperation As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtMin As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtMax As System.Windows.Forms.TextBox
    Friend WithEvents btnBegin As System.Windows.Forms.Button
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents radIntegers As System.Windows.Forms.RadioButton
    Friend WithEvents lblDecimals As System.Windows.Forms.Label
    Friend WithEvents radDecimals As System.Windows.Forms.RadioButton
    Friend WithEvents cbo_NumberDecimals As System.Windows.Forms.ComboBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txttest As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents btnCloseForm As System.Windows.Forms.Button
    Friend WithEvents btnReset As System.Windows.Forms.Button

    'Shared (static) variables
    Private Shared nSeconds As Long
    ''' <summary>
    ''' iBegin holds the start reading from FractionCalculator.iNow, taken at the very end of the
    ''' Begin click; nSeconds is zeroed at the same moment.
    ''' </summary>
    Private Shared iBegin As Long
    Private Shared iEnd As Long
    Private Shared iTime As Long
    Private Shared nMinutes As Long
    Private Shared minValue As Long
    Private Shared maxValue As Long
    Private Shared randValue1 As Double
    Private Shared randValue2 As Double
    ''' <summary>
    ''' Index into opSigns that matches the operation combo order: 0 addition, 1 subtraction, 2
    ''' multiplication, 3 division.
    ''' </summary>
    Private Shared opIndex As Short
    ''' <summary>
    ''' Ten times the problem-count combo index plus one, so index 0 gives 10 and index 9 gives 100.
    ''' </summary>
    Private Shared numProblems As Short
    ''' <summary>
    ''' Checked after ReadMinMax and after FillProblems; any value above zero ends the Begin click
    ''' before the answer check is enabled.
    ''' </summary>
    Private Shared iError As Short
    Public Const DEFAULT_MARGIN_TOP As Single = 0.3F 'Leave the original margin setting (remains constant)
    Public Shared printDevice As Short
    Public Shared printOrientation As Short
    Public Shared marginLeft As Single
    Public Shared marginRight As Single
    Public Shared marginTop As Single
    Public Shared marginBottom As Single
    ''' <summary>
    ''' Any value above zero makes the Begin click show txttest and append the chosen decimal count
    ''' to it.
    ''' </summary>
    Private Shared iDebug As Short = 0
    ''' <summary>
    ''' Decimal places for the drill: 0 in integer mode, otherwise 1 to 5 taken from the decimals
    ''' combo.
    ''' </summary>
    Private Shared nDec As Short = 0
    Public Shared multSign As Char = ChrW(&H2219)
    Public Shared divideSign As Char = ChrW(&HF7)
    Public Shared sqRootSign As Char = ChrW(&H221A)
    Public Shared cubeRootSign As Char = ChrW(&H221B)
    Public Shared fourthRootSign As Char = ChrW(&H221C)
    ''' <summary>
    ''' Each of these four arrays has ten elements, indices 0 through 9.
    ''' </summary>
    Private Shared topNum(9) As Double
    Private Shared botNum(9) As Double
    Private Shared answerCorrect(9) As Double
    Private Shared answerEntered(9) As Double
    ''' <summary>
    ''' The fourth entry is replaced by divideSign during Load, so the division sign on the panel
    ''' matches the text in the operation combo.
    ''' </summary>
    Private Shared opSigns As String() = New String() {"+", "-", "x", "/"}  'Default = "/" symbol
    Private Shared wrongColor As System.Drawing.Color = Drawing.Color.Pink
    Private Shared rightColor As System.Drawing.Color = Drawing.Color.LightGreen
    Private Shared resetColor As System.Drawing.Color = Drawing.Color.White
    Private Shared Output_Font8 As New Drawing.Font("SanSerif", 8.25F, FontStyle.Regular)
    Private Shared Output_Font10 As New Drawing.Font("SanSerif", 9.75F, FontStyle.Regular)
    Private Shared Output_Font12 As New Drawing.Font("SanSerif", 11.25F, FontStyle.Regular)
    Private Shared Output_Font14 As New Drawing.Font("SanSerif", 11.25F, FontStyle.Regular)

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Set global printer settings
        printDevice = 1                 'Printer=1 , Microsoft XPS Document Writer = 2
        printOrientation = 1            '0 = Portrait , 1 = Landscape
        marginLeft = 0.2F
        marginRight = 0.2F
        marginTop = DEFAULT_MARGIN_TOP
        marginBottom = 0.2F
        'Populate Operations combo
        cboOperation.Items.Clear()
        cboOperation.Items.Add(" Addition (+)")
        cboOperation.Items.Add(" Subtraction (-)")
        cboOperation.Items.Add(" Multiplication (x)")
        cboOperation.Items.Add(" Division (" & divideSign & ")")
        cboOperation.EndUpdate()
        opSigns(3) = divideSign
        'Populate #Problems combo
        cboProblems.Items.Clear()
        cboProblems.Items.Add(" 10 Problems")
        cboProblems.Items.Add(" 20 Problems")
        cboProblems.Items.Add(" 30 Problems")
        cboProblems.Items.Add(" 40 Problems")
        cboProblems.Items.Add(" 50 Problems")
        cboProblems.Items.Add(" 60 Problems")
        cboProblems.Items.Add(" 70 Problems")
        cboProblems.Items.Add(" 80 Problems")
        cboProblems.Items.Add(" 90 Problems")
        cboProblems.Items.Add("100 Problems")
        cboProblems.EndUpdate()
        'Populate Decimals combo
        cbo_NumberDecimals.Items.Clear()
        cbo_NumberDecimals.Items.Add(" Random")
        ' Index 0 is Random and indices 1 to 5 hold the matching digit count, which lets the Begin
        ' click use SelectedIndex directly as nDec.
        For i As Short = 1 To 5
            cbo_NumberDecimals.Items.Add("      " & i)
        Next i
        cbo_NumberDecimals.EndUpdate()
        Reset()
        ResetScore()
        btnCloseForm.Select()
    End Sub

    ''' <summary>
    ''' Example: with Subtraction, "30 Problems" and 2 decimals selected, opIndex is 1, numProblems
    ''' is 30, nDec is 2, and every Tag 50 control on the panel shows "-".
    ''' </summary>
    Private Sub btnBegin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBegin.Click
        Dim rnd As New Random
        If iDebug > 0 Then
            txttest.Show()
            txttest.Text = ""
        End If
        ResetControls()
        ResetFonts()
        ResetScore()
        'Read Operations button:  Addition=0, Subtraction=1, Multiplication=2, Division=3)
        opIndex = cboOperation.SelectedIndex
        'Read # Problems button
        numProblems = (cboProblems.SelectedIndex + 1) * 10  '10-100
        'Read #Decimals button
        If radIntegers.Checked = True Then
            nDec = 0
        Else
            If cbo_NumberDecimals.SelectedIndex = 0 Then
                ' Random.Next(5) returns 0 to 4, so nDec is 1 to 5. Writing it back to the combo
                ' shows the user the count that was drawn; for example, a draw of 2 selects item
                ' "3".
                nDec = rnd.Next(5) + 1
                cbo_NumberDecimals.SelectedIndex = nDec
            Else
                nDec = cbo_NumberDecimals.SelectedIndex
            End If
        End If
        If iDebug > 0 Then txttest.Text &= "Number of Decimals = " & nDec
        ReadMinMax()           'Read Minimum and Maximum values
        ' Stops before FillProblems when reading the limits left an error flag; an error after
        ' FillProblems instead moves focus to the Reset button before leaving.
        If iError > 0 Then Exit Sub
        FillProblems()
        If iError > 0 Then
            btnReset.Select()
            Exit Sub
        End If
        btnCheckAnswers.Enabled = True
        ' Controls in pnlProblems whose Tag equals 50 receive the operator sign for the chosen
        ' operation and are made visible.
        For Each ctrl As System.Windows.Forms.Control In pnlProblems.Controls
            If (TypeOf (ctrl) Is Label Or TypeOf (ctrl) Is TextBox) And ctrl.Tag = 50 Then
                ctrl.Text = opSigns(opIndex)
                ctrl.Show()
            End If
        Next
        'Reset and hide surplus controls
        For I As Short = 30 To 49
            ' Tags 30 to 49 each get a white background and empty text. Only tags 30 to 39 are
            ' shown, while 40 to 49 keep their current visibility. The whole panel is rescanned
            ' once per tag value.
            For Each ctrl As System.Windows.Forms.Control In pnlProblems.Controls
                If (TypeOf (ctrl) Is Label Or TypeOf (ctrl) Is TextBox) And ctrl.Tag = I Then
                    ctrl.BackColor = resetColor
                    ctrl.Text = ""
                    If I < 40 Or I = 50 Then ctrl.Show()
                End If
            Next
        Next I
        ' Only multiplication and division with decimals get a notice. The division wording
        ' switches to singular when nDec is 1. Addition, subtraction and integer drills skip the
        ' message.
        If opIndex = 2 And nDec > 0 Then
            MessageBox.Show("For multiplication exercises, provide the exact answer.  Do not round your answer." &
                            "  Timing will begin when you click on the ""Okay"" button",
                            "Multiplication", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        ElseIf opIndex = 3 And nDec = 1 Then
            MessageBox.Show("For division exercises, provide the answer to at least 1 decimal place.  Timing will begin when you click on the ""Okay"" button",
                            "Division", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        ElseIf opIndex = 3 And nDec > 0 Then
            MessageBox.Show("For division exercises, provide the answer to at least " & nDec & " decimal places.  Timing will begin when you click on the ""Okay"" button",
                            "Division", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End If
        ' MessageBox.Show is modal, so the start time is taken only after the user closes any
        ' notice, which keeps reading time out of the measured interval.
        nSeconds = 0 : iBegin = FractionCalculator.iNow() 'Initialize clock for exercise to begin
        btnCloseForm.Select()
    End Sub
End Class
