<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.btnCloseForm = New System.Windows.Forms.Button()
        Me.btnPrintOptions = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtAttempted = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtCorrect = New System.Windows.Forms.TextBox()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txtIncorrect = New System.Windows.Forms.TextBox()
        Me.txtPercentCorrect = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.txtTime = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txtAttempted_10 = New System.Windows.Forms.TextBox()
        Me.txtCorrect_10 = New System.Windows.Forms.TextBox()
        Me.txtIncorrect_10 = New System.Windows.Forms.TextBox()
        Me.txtPercentCorrect_10 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.txtResults = New System.Windows.Forms.TextBox()
        Me.txtA1 = New System.Windows.Forms.TextBox()
        Me.lbl1Top = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl1Bot = New System.Windows.Forms.Label()
        Me.lblOp1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.btnCheckAnswers = New System.Windows.Forms.Button()
        Me.btnContinue = New System.Windows.Forms.Button()
        Me.pnlProblems = New System.Windows.Forms.Panel()
        Me.cboProblems = New System.Windows.Forms.ComboBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.cboOperation = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtMin = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtMax = New System.Windows.Forms.TextBox()
        Me.btnBegin = New System.Windows.Forms.Button()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.radIntegers = New System.Windows.Forms.RadioButton()
        Me.lblDecimals = New System.Windows.Forms.Label()
        Me.radDecimals = New System.Windows.Forms.RadioButton()
        Me.cbo_NumberDecimals = New System.Windows.Forms.ComboBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.txttest = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Panel2.SuspendLayout()
        Me.pnlProblems.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCloseForm
        '
        Me.btnCloseForm.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnCloseForm.Location = New System.Drawing.Point(905, 524)
        Me.btnCloseForm.Name = "btnCloseForm"
        Me.btnCloseForm.Size = New System.Drawing.Size(91, 26)
        Me.btnCloseForm.TabIndex = 298
        Me.btnCloseForm.Text = "Close"
        Me.btnCloseForm.UseCompatibleTextRendering = True
        Me.btnCloseForm.UseVisualStyleBackColor = True
        '
        'btnPrintOptions
        '
        Me.btnPrintOptions.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrintOptions.Location = New System.Drawing.Point(690, 524)
        Me.btnPrintOptions.Name = "btnPrintOptions"
        Me.btnPrintOptions.Size = New System.Drawing.Size(102, 26)
        Me.btnPrintOptions.TabIndex = 297
        Me.btnPrintOptions.Text = "Set Print Options"
        Me.btnPrintOptions.UseCompatibleTextRendering = True
        Me.btnPrintOptions.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Location = New System.Drawing.Point(803, 524)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(91, 26)
        Me.btnPrint.TabIndex = 465
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseCompatibleTextRendering = True
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(20, 78)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(96, 19)
        Me.Label47.TabIndex = 302
        Me.Label47.Text = "Number Correct:"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label47.UseCompatibleTextRendering = True
        '
        'txtAttempted
        '
        Me.txtAttempted.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAttempted.ForeColor = System.Drawing.Color.DarkMagenta
        Me.txtAttempted.Location = New System.Drawing.Point(211, 49)
        Me.txtAttempted.Name = "txtAttempted"
        Me.txtAttempted.ReadOnly = True
        Me.txtAttempted.Size = New System.Drawing.Size(54, 21)
        Me.txtAttempted.TabIndex = 468
        Me.txtAttempted.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(20, 50)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(111, 19)
        Me.Label45.TabIndex = 299
        Me.Label45.Text = "Number Attempted:"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label45.UseCompatibleTextRendering = True
        '
        'txtCorrect
        '
        Me.txtCorrect.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCorrect.ForeColor = System.Drawing.Color.DarkMagenta
        Me.txtCorrect.Location = New System.Drawing.Point(211, 77)
        Me.txtCorrect.Name = "txtCorrect"
        Me.txtCorrect.ReadOnly = True
        Me.txtCorrect.Size = New System.Drawing.Size(54, 21)
        Me.txtCorrect.TabIndex = 470
        Me.txtCorrect.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnReset
        '
        Me.btnReset.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReset.Location = New System.Drawing.Point(280, 10)
        Me.btnReset.Name = "btnReset"
        Me.btnReset.Size = New System.Drawing.Size(80, 50)
        Me.btnReset.TabIndex = 300
        Me.btnReset.Text = "Reset" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Parameters"
        Me.btnReset.UseCompatibleTextRendering = True
        Me.btnReset.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("High Tower Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label44.Location = New System.Drawing.Point(20, 12)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(58, 24)
        Me.Label44.TabIndex = 471
        Me.Label44.Text = "Results"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label44.UseCompatibleTextRendering = True
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(20, 106)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(103, 19)
        Me.Label50.TabIndex = 472
        Me.Label50.Text = "Number Incorrect:"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label50.UseCompatibleTextRendering = True
        '
        'txtIncorrect
        '
        Me.txtIncorrect.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIncorrect.ForeColor = System.Drawing.Color.DarkMagenta
        Me.txtIncorrect.Location = New System.Drawing.Point(211, 105)
        Me.txtIncorrect.Name = "txtIncorrect"
        Me.txtIncorrect.ReadOnly = True
        Me.txtIncorrect.Size = New System.Drawing.Size(54, 21)
        Me.txtIncorrect.TabIndex = 473
        Me.txtIncorrect.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPercentCorrect
        '
        Me.txtPercentCorrect.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPercentCorrect.ForeColor = System.Drawing.Color.DarkMagenta
        Me.txtPercentCorrect.Location = New System.Drawing.Point(211, 133)
        Me.txtPercentCorrect.Name = "txtPercentCorrect"
        Me.txtPercentCorrect.ReadOnly = True
        Me.txtPercentCorrect.Size = New System.Drawing.Size(54, 21)
        Me.txtPercentCorrect.TabIndex = 474
        Me.txtPercentCorrect.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.Black
        Me.Label46.Location = New System.Drawing.Point(20, 134)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(94, 19)
        Me.Label46.TabIndex = 475
        Me.Label46.Text = "Percent Correct:"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label46.UseCompatibleTextRendering = True
        '
        'txtTime
        '
        Me.txtTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTime.ForeColor = System.Drawing.Color.DarkMagenta
        Me.txtTime.Location = New System.Drawing.Point(39, 194)
        Me.txtTime.Name = "txtTime"
        Me.txtTime.ReadOnly = True
        Me.txtTime.Size = New System.Drawing.Size(205, 21)
        Me.txtTime.TabIndex = 477
        Me.txtTime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label48
        '
        Me.Label48.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.Black
        Me.Label48.Location = New System.Drawing.Point(39, 167)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(205, 20)
        Me.Label48.TabIndex = 476
        Me.Label48.Text = "Total Time on Problems:"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label48.UseCompatibleTextRendering = True
        '
        'txtAttempted_10
        '
        Me.txtAttempted_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAttempted_10.ForeColor = System.Drawing.Color.DarkMagenta
        Me.txtAttempted_10.Location = New System.Drawing.Point(143, 49)
        Me.txtAttempted_10.Name = "txtAttempted_10"
        Me.txtAttempted_10.ReadOnly = True
        Me.txtAttempted_10.Size = New System.Drawing.Size(54, 21)
        Me.txtAttempted_10.TabIndex = 478
        Me.txtAttempted_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtCorrect_10
        '
        Me.txtCorrect_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCorrect_10.ForeColor = System.Drawing.Color.DarkMagenta
        Me.txtCorrect_10.Location = New System.Drawing.Point(143, 77)
        Me.txtCorrect_10.Name = "txtCorrect_10"
        Me.txtCorrect_10.ReadOnly = True
        Me.txtCorrect_10.Size = New System.Drawing.Size(54, 21)
        Me.txtCorrect_10.TabIndex = 479
        Me.txtCorrect_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtIncorrect_10
        '
        Me.txtIncorrect_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtIncorrect_10.ForeColor = System.Drawing.Color.DarkMagenta
        Me.txtIncorrect_10.Location = New System.Drawing.Point(143, 105)
        Me.txtIncorrect_10.Name = "txtIncorrect_10"
        Me.txtIncorrect_10.ReadOnly = True
        Me.txtIncorrect_10.Size = New System.Drawing.Size(54, 21)
        Me.txtIncorrect_10.TabIndex = 480
        Me.txtIncorrect_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPercentCorrect_10
        '
        Me.txtPercentCorrect_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPercentCorrect_10.ForeColor = System.Drawing.Color.DarkMagenta
        Me.txtPercentCorrect_10.Location = New System.Drawing.Point(143, 133)
        Me.txtPercentCorrect_10.Name = "txtPercentCorrect_10"
        Me.txtPercentCorrect_10.ReadOnly = True
        Me.txtPercentCorrect_10.Size = New System.Drawing.Size(54, 21)
        Me.txtPercentCorrect_10.TabIndex = 481
        Me.txtPercentCorrect_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label54
        '
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(143, 12)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(54, 32)
        Me.Label54.TabIndex = 482
        Me.Label54.Text = "Current" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label54.UseCompatibleTextRendering = True
        '
        'Label55
        '
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(211, 12)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(54, 32)
        Me.Label55.TabIndex = 483
        Me.Label55.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Total"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label55.UseCompatibleTextRendering = True
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.Label55)
        Me.Panel2.Controls.Add(Me.Label54)
        Me.Panel2.Controls.Add(Me.txtPercentCorrect_10)
        Me.Panel2.Controls.Add(Me.txtIncorrect_10)
        Me.Panel2.Controls.Add(Me.txtCorrect_10)
        Me.Panel2.Controls.Add(Me.txtAttempted_10)
        Me.Panel2.Controls.Add(Me.Label48)
        Me.Panel2.Controls.Add(Me.txtTime)
        Me.Panel2.Controls.Add(Me.Label46)
        Me.Panel2.Controls.Add(Me.txtPercentCorrect)
        Me.Panel2.Controls.Add(Me.txtIncorrect)
        Me.Panel2.Controls.Add(Me.Label50)
        Me.Panel2.Controls.Add(Me.Label44)
        Me.Panel2.Controls.Add(Me.txtCorrect)
        Me.Panel2.Controls.Add(Me.Label45)
        Me.Panel2.Controls.Add(Me.txtAttempted)
        Me.Panel2.Controls.Add(Me.Label47)
        Me.Panel2.Location = New System.Drawing.Point(714, 12)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(282, 230)
        Me.Panel2.TabIndex = 472
        '
        'txtResults
        '
        Me.txtResults.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtResults.ForeColor = System.Drawing.Color.DarkMagenta
        Me.txtResults.Location = New System.Drawing.Point(22, 524)
        Me.txtResults.Name = "txtResults"
        Me.txtResults.Size = New System.Drawing.Size(606, 24)
        Me.txtResults.TabIndex = 474
        Me.txtResults.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.txtResults.Visible = False
        '
        'txtA1
        '
        Me.txtA1.BackColor = System.Drawing.Color.White
        Me.txtA1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtA1.ForeColor = System.Drawing.Color.Blue
        Me.txtA1.Location = New System.Drawing.Point(48, 60)
        Me.txtA1.Name = "txtA1"
        Me.txtA1.Size = New System.Drawing.Size(101, 24)
        Me.txtA1.TabIndex = 306
        Me.txtA1.Tag = "30"
        Me.txtA1.Text = "Answer "
        Me.txtA1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl1Top
        '
        Me.lbl1Top.BackColor = System.Drawing.Color.Transparent
        Me.lbl1Top.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1Top.ForeColor = System.Drawing.Color.Black
        Me.lbl1Top.Location = New System.Drawing.Point(74, 14)
        Me.lbl1Top.Name = "lbl1Top"
        Me.lbl1Top.Size = New System.Drawing.Size(75, 16)
        Me.lbl1Top.TabIndex = 307
        Me.lbl1Top.Tag = "10"
        Me.lbl1Top.Text = "32"
        Me.lbl1Top.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl1Top.UseCompatibleTextRendering = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Black
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(49, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(100, 1)
        Me.Label2.TabIndex = 308
        Me.Label2.Text = "Label2"
        '
        'lbl1Bot
        '
        Me.lbl1Bot.BackColor = System.Drawing.Color.Transparent
        Me.lbl1Bot.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl1Bot.ForeColor = System.Drawing.Color.Black
        Me.lbl1Bot.Location = New System.Drawing.Point(74, 34)
        Me.lbl1Bot.Name = "lbl1Bot"
        Me.lbl1Bot.Size = New System.Drawing.Size(75, 16)
        Me.lbl1Bot.TabIndex = 309
        Me.lbl1Bot.Tag = "20"
        Me.lbl1Bot.Text = "32"
        Me.lbl1Bot.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lbl1Bot.UseCompatibleTextRendering = True
        '
        'lblOp1
        '
        Me.lblOp1.BackColor = System.Drawing.Color.Transparent
        Me.lblOp1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOp1.ForeColor = System.Drawing.Color.Black
        Me.lblOp1.Location = New System.Drawing.Point(48, 34)
        Me.lblOp1.Name = "lblOp1"
        Me.lblOp1.Size = New System.Drawing.Size(20, 16)
        Me.lblOp1.TabIndex = 310
        Me.lblOp1.Tag = "50"
        Me.lblOp1.Text = "+"
        Me.lblOp1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblOp1.UseCompatibleTextRendering = True
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Blue
        Me.TextBox1.Location = New System.Drawing.Point(204, 60)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(101, 24)
        Me.TextBox1.TabIndex = 311
        Me.TextBox1.Tag = "31"
        Me.TextBox1.Text = "Answer "
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(230, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 16)
        Me.Label8.TabIndex = 312
        Me.Label8.Tag = "11"
        Me.Label8.Text = "32"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label8.UseCompatibleTextRendering = True
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Black
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(205, 54)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(100, 1)
        Me.Label7.TabIndex = 313
        Me.Label7.Text = "Label7"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(230, 34)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(75, 16)
        Me.Label6.TabIndex = 314
        Me.Label6.Tag = "21"
        Me.Label6.Text = "32"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label6.UseCompatibleTextRendering = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(204, 34)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(20, 16)
        Me.Label4.TabIndex = 315
        Me.Label4.Tag = "50"
        Me.Label4.Text = "+"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.UseCompatibleTextRendering = True
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Blue
        Me.TextBox2.Location = New System.Drawing.Point(361, 60)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(101, 24)
        Me.TextBox2.TabIndex = 316
        Me.TextBox2.Tag = "32"
        Me.TextBox2.Text = "Answer "
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(387, 14)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(75, 16)
        Me.Label12.TabIndex = 317
        Me.Label12.Tag = "12"
        Me.Label12.Text = "32"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label12.UseCompatibleTextRendering = True
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Black
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(362, 54)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(100, 1)
        Me.Label11.TabIndex = 318
        Me.Label11.Text = "Label11"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(387, 34)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(75, 16)
        Me.Label10.TabIndex = 319
        Me.Label10.Tag = "22"
        Me.Label10.Text = "32"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label10.UseCompatibleTextRendering = True
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(361, 34)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(20, 16)
        Me.Label9.TabIndex = 320
        Me.Label9.Tag = "50"
        Me.Label9.Text = "+"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.UseCompatibleTextRendering = True
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.White
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.ForeColor = System.Drawing.Color.Blue
        Me.TextBox3.Location = New System.Drawing.Point(518, 60)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(101, 24)
        Me.TextBox3.TabIndex = 321
        Me.TextBox3.Tag = "33"
        Me.TextBox3.Text = "Answer "
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(544, 14)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(75, 16)
        Me.Label16.TabIndex = 322
        Me.Label16.Tag = "13"
        Me.Label16.Text = "32"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label16.UseCompatibleTextRendering = True
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Black
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(519, 54)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 1)
        Me.Label15.TabIndex = 323
        Me.Label15.Text = "Label15"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(544, 34)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(75, 16)
        Me.Label14.TabIndex = 324
        Me.Label14.Tag = "23"
        Me.Label14.Text = "32"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label14.UseCompatibleTextRendering = True
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(518, 34)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(20, 16)
        Me.Label13.TabIndex = 325
        Me.Label13.Tag = "50"
        Me.Label13.Text = "+"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label13.UseCompatibleTextRendering = True
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.White
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.Blue
        Me.TextBox4.Location = New System.Drawing.Point(675, 60)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(101, 24)
        Me.TextBox4.TabIndex = 326
        Me.TextBox4.Tag = "34"
        Me.TextBox4.Text = "Answer "
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(701, 14)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(75, 16)
        Me.Label20.TabIndex = 327
        Me.Label20.Tag = "14"
        Me.Label20.Text = "32"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label20.UseCompatibleTextRendering = True
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Black
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(676, 54)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(100, 1)
        Me.Label19.TabIndex = 328
        Me.Label19.Text = "Label19"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(701, 34)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(75, 16)
        Me.Label18.TabIndex = 329
        Me.Label18.Tag = "24"
        Me.Label18.Text = "32"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label18.UseCompatibleTextRendering = True
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(675, 34)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(20, 16)
        Me.Label17.TabIndex = 330
        Me.Label17.Tag = "50"
        Me.Label17.Text = "+"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label17.UseCompatibleTextRendering = True
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.White
        Me.TextBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox9.ForeColor = System.Drawing.Color.Blue
        Me.TextBox9.Location = New System.Drawing.Point(48, 179)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(101, 24)
        Me.TextBox9.TabIndex = 331
        Me.TextBox9.Tag = "35"
        Me.TextBox9.Text = "Answer "
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(74, 133)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(75, 16)
        Me.Label41.TabIndex = 332
        Me.Label41.Tag = "15"
        Me.Label41.Text = "32"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label41.UseCompatibleTextRendering = True
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Black
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(49, 173)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(100, 1)
        Me.Label40.TabIndex = 333
        Me.Label40.Text = "Label40"
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(74, 153)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(75, 16)
        Me.Label39.TabIndex = 334
        Me.Label39.Tag = "25"
        Me.Label39.Text = "32"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label39.UseCompatibleTextRendering = True
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(48, 153)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(20, 16)
        Me.Label38.TabIndex = 335
        Me.Label38.Tag = "50"
        Me.Label38.Text = "+"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label38.UseCompatibleTextRendering = True
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.White
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.ForeColor = System.Drawing.Color.Blue
        Me.TextBox8.Location = New System.Drawing.Point(204, 179)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(101, 24)
        Me.TextBox8.TabIndex = 336
        Me.TextBox8.Tag = "36"
        Me.TextBox8.Text = "Answer "
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(230, 133)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(75, 16)
        Me.Label37.TabIndex = 337
        Me.Label37.Tag = "16"
        Me.Label37.Text = "32"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label37.UseCompatibleTextRendering = True
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.Black
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(205, 173)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(100, 1)
        Me.Label36.TabIndex = 338
        Me.Label36.Text = "Label36"
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.Black
        Me.Label35.Location = New System.Drawing.Point(230, 153)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(75, 16)
        Me.Label35.TabIndex = 339
        Me.Label35.Tag = "26"
        Me.Label35.Text = "32"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label35.UseCompatibleTextRendering = True
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(204, 153)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(20, 16)
        Me.Label34.TabIndex = 340
        Me.Label34.Tag = "50"
        Me.Label34.Text = "+"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label34.UseCompatibleTextRendering = True
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.White
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.ForeColor = System.Drawing.Color.Blue
        Me.TextBox7.Location = New System.Drawing.Point(361, 179)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(101, 24)
        Me.TextBox7.TabIndex = 341
        Me.TextBox7.Tag = "37"
        Me.TextBox7.Text = "Answer "
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(387, 133)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(75, 16)
        Me.Label33.TabIndex = 342
        Me.Label33.Tag = "17"
        Me.Label33.Text = "32"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label33.UseCompatibleTextRendering = True
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.Black
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(362, 173)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(100, 1)
        Me.Label32.TabIndex = 343
        Me.Label32.Text = "Label32"
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(387, 153)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(75, 16)
        Me.Label31.TabIndex = 344
        Me.Label31.Tag = "27"
        Me.Label31.Text = "32"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label31.UseCompatibleTextRendering = True
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(361, 153)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(20, 16)
        Me.Label30.TabIndex = 345
        Me.Label30.Tag = "50"
        Me.Label30.Text = "+"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label30.UseCompatibleTextRendering = True
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.White
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.ForeColor = System.Drawing.Color.Blue
        Me.TextBox6.Location = New System.Drawing.Point(518, 179)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(101, 24)
        Me.TextBox6.TabIndex = 346
        Me.TextBox6.Tag = "38"
        Me.TextBox6.Text = "Answer "
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(544, 133)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(75, 16)
        Me.Label29.TabIndex = 347
        Me.Label29.Tag = "18"
        Me.Label29.Text = "32"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label29.UseCompatibleTextRendering = True
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.Black
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(519, 173)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(100, 1)
        Me.Label28.TabIndex = 348
        Me.Label28.Text = "Label28"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(544, 153)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(75, 16)
        Me.Label27.TabIndex = 349
        Me.Label27.Tag = "28"
        Me.Label27.Text = "32"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label27.UseCompatibleTextRendering = True
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(518, 153)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(20, 16)
        Me.Label26.TabIndex = 350
        Me.Label26.Tag = "50"
        Me.Label26.Text = "+"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label26.UseCompatibleTextRendering = True
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.White
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.ForeColor = System.Drawing.Color.Blue
        Me.TextBox5.Location = New System.Drawing.Point(675, 179)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(101, 24)
        Me.TextBox5.TabIndex = 351
        Me.TextBox5.Tag = "39"
        Me.TextBox5.Text = "Answer "
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(701, 133)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(75, 16)
        Me.Label25.TabIndex = 352
        Me.Label25.Tag = "19"
        Me.Label25.Text = "32"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label25.UseCompatibleTextRendering = True
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Black
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(676, 173)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(100, 1)
        Me.Label24.TabIndex = 353
        Me.Label24.Text = "Label24"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(701, 153)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(75, 16)
        Me.Label23.TabIndex = 354
        Me.Label23.Tag = "29"
        Me.Label23.Text = "32"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label23.UseCompatibleTextRendering = True
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(675, 153)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(20, 16)
        Me.Label22.TabIndex = 355
        Me.Label22.Tag = "50"
        Me.Label22.Text = "+"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label22.UseCompatibleTextRendering = True
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.White
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.ForeColor = System.Drawing.Color.Red
        Me.TextBox16.Location = New System.Drawing.Point(48, 90)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(101, 24)
        Me.TextBox16.TabIndex = 356
        Me.TextBox16.Tag = "40"
        Me.TextBox16.Text = "Correct  "
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox16.Visible = False
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.White
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.ForeColor = System.Drawing.Color.Red
        Me.TextBox15.Location = New System.Drawing.Point(204, 90)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(101, 24)
        Me.TextBox15.TabIndex = 357
        Me.TextBox15.Tag = "41"
        Me.TextBox15.Text = "Correct  "
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox15.Visible = False
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.White
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.ForeColor = System.Drawing.Color.Red
        Me.TextBox14.Location = New System.Drawing.Point(361, 90)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.Size = New System.Drawing.Size(101, 24)
        Me.TextBox14.TabIndex = 358
        Me.TextBox14.Tag = "42"
        Me.TextBox14.Text = "Correct  "
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox14.Visible = False
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.White
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.ForeColor = System.Drawing.Color.Red
        Me.TextBox11.Location = New System.Drawing.Point(518, 90)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(101, 24)
        Me.TextBox11.TabIndex = 359
        Me.TextBox11.Tag = "43"
        Me.TextBox11.Text = "Correct  "
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox11.Visible = False
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.Color.White
        Me.TextBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox10.ForeColor = System.Drawing.Color.Red
        Me.TextBox10.Location = New System.Drawing.Point(675, 90)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(101, 24)
        Me.TextBox10.TabIndex = 360
        Me.TextBox10.Tag = "44"
        Me.TextBox10.Text = "Correct  "
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox10.Visible = False
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.Color.White
        Me.TextBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox21.ForeColor = System.Drawing.Color.Red
        Me.TextBox21.Location = New System.Drawing.Point(48, 209)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(101, 24)
        Me.TextBox21.TabIndex = 361
        Me.TextBox21.Tag = "45"
        Me.TextBox21.Text = "Correct  "
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox21.Visible = False
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.White
        Me.TextBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox20.ForeColor = System.Drawing.Color.Red
        Me.TextBox20.Location = New System.Drawing.Point(204, 209)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(101, 24)
        Me.TextBox20.TabIndex = 362
        Me.TextBox20.Tag = "46"
        Me.TextBox20.Text = "Correct  "
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox20.Visible = False
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.White
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.ForeColor = System.Drawing.Color.Red
        Me.TextBox19.Location = New System.Drawing.Point(361, 209)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(101, 24)
        Me.TextBox19.TabIndex = 363
        Me.TextBox19.Tag = "47"
        Me.TextBox19.Text = "Correct  "
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox19.Visible = False
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.White
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.ForeColor = System.Drawing.Color.Red
        Me.TextBox18.Location = New System.Drawing.Point(518, 209)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.ReadOnly = True
        Me.TextBox18.Size = New System.Drawing.Size(101, 24)
        Me.TextBox18.TabIndex = 364
        Me.TextBox18.Tag = "48"
        Me.TextBox18.Text = "Correct  "
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox18.Visible = False
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.White
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.ForeColor = System.Drawing.Color.Red
        Me.TextBox17.Location = New System.Drawing.Point(675, 209)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.ReadOnly = True
        Me.TextBox17.Size = New System.Drawing.Size(101, 24)
        Me.TextBox17.TabIndex = 365
        Me.TextBox17.Tag = "49"
        Me.TextBox17.Text = "Correct  "
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox17.Visible = False
        '
        'btnCheckAnswers
        '
        Me.btnCheckAnswers.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCheckAnswers.Location = New System.Drawing.Point(820, 34)
        Me.btnCheckAnswers.Name = "btnCheckAnswers"
        Me.btnCheckAnswers.Size = New System.Drawing.Size(105, 97)
        Me.btnCheckAnswers.TabIndex = 366
        Me.btnCheckAnswers.Text = "Check Answers"
        Me.btnCheckAnswers.UseCompatibleTextRendering = True
        Me.btnCheckAnswers.UseVisualStyleBackColor = True
        '
        'btnContinue
        '
        Me.btnContinue.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnContinue.Location = New System.Drawing.Point(820, 153)
        Me.btnContinue.Name = "btnContinue"
        Me.btnContinue.Size = New System.Drawing.Size(105, 63)
        Me.btnContinue.TabIndex = 367
        Me.btnContinue.Text = "Continue"
        Me.btnContinue.UseCompatibleTextRendering = True
        Me.btnContinue.UseVisualStyleBackColor = True
        '
        'pnlProblems
        '
        Me.pnlProblems.BackColor = System.Drawing.Color.White
        Me.pnlProblems.Controls.Add(Me.btnContinue)
        Me.pnlProblems.Controls.Add(Me.btnCheckAnswers)
        Me.pnlProblems.Controls.Add(Me.TextBox17)
        Me.pnlProblems.Controls.Add(Me.TextBox18)
        Me.pnlProblems.Controls.Add(Me.TextBox19)
        Me.pnlProblems.Controls.Add(Me.TextBox20)
        Me.pnlProblems.Controls.Add(Me.TextBox21)
        Me.pnlProblems.Controls.Add(Me.TextBox10)
        Me.pnlProblems.Controls.Add(Me.TextBox11)
        Me.pnlProblems.Controls.Add(Me.TextBox14)
        Me.pnlProblems.Controls.Add(Me.TextBox15)
        Me.pnlProblems.Controls.Add(Me.TextBox16)
        Me.pnlProblems.Controls.Add(Me.Label22)
        Me.pnlProblems.Controls.Add(Me.Label23)
        Me.pnlProblems.Controls.Add(Me.Label24)
        Me.pnlProblems.Controls.Add(Me.Label25)
        Me.pnlProblems.Controls.Add(Me.TextBox5)
        Me.pnlProblems.Controls.Add(Me.Label26)
        Me.pnlProblems.Controls.Add(Me.Label27)
        Me.pnlProblems.Controls.Add(Me.Label28)
        Me.pnlProblems.Controls.Add(Me.Label29)
        Me.pnlProblems.Controls.Add(Me.TextBox6)
        Me.pnlProblems.Controls.Add(Me.Label30)
        Me.pnlProblems.Controls.Add(Me.Label31)
        Me.pnlProblems.Controls.Add(Me.Label32)
        Me.pnlProblems.Controls.Add(Me.Label33)
        Me.pnlProblems.Controls.Add(Me.TextBox7)
        Me.pnlProblems.Controls.Add(Me.Label34)
        Me.pnlProblems.Controls.Add(Me.Label35)
        Me.pnlProblems.Controls.Add(Me.Label36)
        Me.pnlProblems.Controls.Add(Me.Label37)
        Me.pnlProblems.Controls.Add(Me.TextBox8)
        Me.pnlProblems.Controls.Add(Me.Label38)
        Me.pnlProblems.Controls.Add(Me.Label39)
        Me.pnlProblems.Controls.Add(Me.Label40)
        Me.pnlProblems.Controls.Add(Me.Label41)
        Me.pnlProblems.Controls.Add(Me.TextBox9)
        Me.pnlProblems.Controls.Add(Me.Label17)
        Me.pnlProblems.Controls.Add(Me.Label18)
        Me.pnlProblems.Controls.Add(Me.Label19)
        Me.pnlProblems.Controls.Add(Me.Label20)
        Me.pnlProblems.Controls.Add(Me.TextBox4)
        Me.pnlProblems.Controls.Add(Me.Label13)
        Me.pnlProblems.Controls.Add(Me.Label14)
        Me.pnlProblems.Controls.Add(Me.Label15)
        Me.pnlProblems.Controls.Add(Me.Label16)
        Me.pnlProblems.Controls.Add(Me.TextBox3)
        Me.pnlProblems.Controls.Add(Me.Label9)
        Me.pnlProblems.Controls.Add(Me.Label10)
        Me.pnlProblems.Controls.Add(Me.Label11)
        Me.pnlProblems.Controls.Add(Me.Label12)
        Me.pnlProblems.Controls.Add(Me.TextBox2)
        Me.pnlProblems.Controls.Add(Me.Label4)
        Me.pnlProblems.Controls.Add(Me.Label6)
        Me.pnlProblems.Controls.Add(Me.Label7)
        Me.pnlProblems.Controls.Add(Me.Label8)
        Me.pnlProblems.Controls.Add(Me.TextBox1)
        Me.pnlProblems.Controls.Add(Me.lblOp1)
        Me.pnlProblems.Controls.Add(Me.lbl1Bot)
        Me.pnlProblems.Controls.Add(Me.Label2)
        Me.pnlProblems.Controls.Add(Me.lbl1Top)
        Me.pnlProblems.Controls.Add(Me.txtA1)
        Me.pnlProblems.Location = New System.Drawing.Point(22, 256)
        Me.pnlProblems.Name = "pnlProblems"
        Me.pnlProblems.Size = New System.Drawing.Size(960, 254)
        Me.pnlProblems.TabIndex = 308
        '
        'cboProblems
        '
        Me.cboProblems.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboProblems.FormattingEnabled = True
        Me.cboProblems.Location = New System.Drawing.Point(156, 72)
        Me.cboProblems.Name = "cboProblems"
        Me.cboProblems.Size = New System.Drawing.Size(104, 21)
        Me.cboProblems.TabIndex = 305
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(33, 156)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(73, 19)
        Me.Label42.TabIndex = 466
        Me.Label42.Text = "lowest value"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label42.UseCompatibleTextRendering = True
        '
        'cboOperation
        '
        Me.cboOperation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboOperation.FormattingEnabled = True
        Me.cboOperation.Location = New System.Drawing.Point(156, 42)
        Me.cboOperation.Name = "cboOperation"
        Me.cboOperation.Size = New System.Drawing.Size(104, 21)
        Me.cboOperation.TabIndex = 304
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(179, 156)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(15, 19)
        Me.Label3.TabIndex = 467
        Me.Label3.Text = "to"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.UseCompatibleTextRendering = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(20, 71)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 19)
        Me.Label1.TabIndex = 302
        Me.Label1.Text = "How Many Problems?"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.UseCompatibleTextRendering = True
        '
        'txtMin
        '
        Me.txtMin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMin.ForeColor = System.Drawing.Color.Red
        Me.txtMin.Location = New System.Drawing.Point(109, 157)
        Me.txtMin.Name = "txtMin"
        Me.txtMin.Size = New System.Drawing.Size(66, 20)
        Me.txtMin.TabIndex = 468
        Me.txtMin.Text = "Enter Value"
        Me.txtMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(20, 132)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(323, 19)
        Me.Label21.TabIndex = 469
        Me.Label21.Text = "Select Range of Values for Problems (enter integers only):"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label21.UseCompatibleTextRendering = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(20, 44)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(97, 19)
        Me.Label5.TabIndex = 299
        Me.Label5.Text = "Select operation:"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.UseCompatibleTextRendering = True
        '
        'txtMax
        '
        Me.txtMax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMax.ForeColor = System.Drawing.Color.Red
        Me.txtMax.Location = New System.Drawing.Point(197, 157)
        Me.txtMax.Name = "txtMax"
        Me.txtMax.Size = New System.Drawing.Size(66, 20)
        Me.txtMax.TabIndex = 470
        Me.txtMax.Text = "Enter Value"
        Me.txtMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnBegin
        '
        Me.btnBegin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBegin.Location = New System.Drawing.Point(33, 190)
        Me.btnBegin.Name = "btnBegin"
        Me.btnBegin.Size = New System.Drawing.Size(310, 24)
        Me.btnBegin.TabIndex = 300
        Me.btnBegin.Text = "Begin"
        Me.btnBegin.UseCompatibleTextRendering = True
        Me.btnBegin.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("High Tower Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label43.Location = New System.Drawing.Point(20, 12)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(157, 24)
        Me.Label43.TabIndex = 471
        Me.Label43.Text = "Selection Parameters"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label43.UseCompatibleTextRendering = True
        '
        'radIntegers
        '
        Me.radIntegers.AutoSize = True
        Me.radIntegers.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radIntegers.Location = New System.Drawing.Point(52, 102)
        Me.radIntegers.Name = "radIntegers"
        Me.radIntegers.Size = New System.Drawing.Size(67, 20)
        Me.radIntegers.TabIndex = 472
        Me.radIntegers.TabStop = True
        Me.radIntegers.Text = "Integers"
        Me.radIntegers.UseCompatibleTextRendering = True
        Me.radIntegers.UseVisualStyleBackColor = True
        '
        'lblDecimals
        '
        Me.lblDecimals.AutoSize = True
        Me.lblDecimals.Font = New System.Drawing.Font("Cambria", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDecimals.ForeColor = System.Drawing.Color.SteelBlue
        Me.lblDecimals.Location = New System.Drawing.Point(196, 103)
        Me.lblDecimals.Name = "lblDecimals"
        Me.lblDecimals.Size = New System.Drawing.Size(76, 20)
        Me.lblDecimals.TabIndex = 473
        Me.lblDecimals.Text = "How many?"
        Me.lblDecimals.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDecimals.UseCompatibleTextRendering = True
        '
        'radDecimals
        '
        Me.radDecimals.AutoSize = True
        Me.radDecimals.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.radDecimals.Location = New System.Drawing.Point(121, 102)
        Me.radDecimals.Name = "radDecimals"
        Me.radDecimals.Size = New System.Drawing.Size(73, 20)
        Me.radDecimals.TabIndex = 475
        Me.radDecimals.TabStop = True
        Me.radDecimals.Text = "Decimals"
        Me.radDecimals.UseCompatibleTextRendering = True
        Me.radDecimals.UseVisualStyleBackColor = True
        '
        'cbo_NumberDecimals
        '
        Me.cbo_NumberDecimals.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_NumberDecimals.FormattingEnabled = True
        Me.cbo_NumberDecimals.Location = New System.Drawing.Point(276, 102)
        Me.cbo_NumberDecimals.Name = "cbo_NumberDecimals"
        Me.cbo_NumberDecimals.Size = New System.Drawing.Size(72, 21)
        Me.cbo_NumberDecimals.TabIndex = 476
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Location = New System.Drawing.Point(20, 101)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(30, 19)
        Me.Label53.TabIndex = 477
        Me.Label53.Text = "Use:"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label53.UseCompatibleTextRendering = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Label56)
        Me.Panel1.Controls.Add(Me.Label53)
        Me.Panel1.Controls.Add(Me.cbo_NumberDecimals)
        Me.Panel1.Controls.Add(Me.radDecimals)
        Me.Panel1.Controls.Add(Me.lblDecimals)
        Me.Panel1.Controls.Add(Me.radIntegers)
        Me.Panel1.Controls.Add(Me.Label43)
        Me.Panel1.Controls.Add(Me.btnBegin)
        Me.Panel1.Controls.Add(Me.txtMax)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.btnReset)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.txtMin)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.cboOperation)
        Me.Panel1.Controls.Add(Me.Label42)
        Me.Panel1.Controls.Add(Me.cboProblems)
        Me.Panel1.Location = New System.Drawing.Point(320, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(372, 230)
        Me.Panel1.TabIndex = 471
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Font = New System.Drawing.Font("High Tower Text", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label49.Location = New System.Drawing.Point(20, 12)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(195, 24)
        Me.Label49.TabIndex = 471
        Me.Label49.Text = "Arithmetic Speed Practice"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label49.UseCompatibleTextRendering = True
        '
        'Label51
        '
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(20, 42)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(240, 57)
        Me.Label51.TabIndex = 472
        Me.Label51.Text = "Use this app to practice your arithmetic.  Enter the operation you wish to practi" & _
            "ce, how many problems you want to try, and the range of values you wish to work " & _
            "on."
        Me.Label51.UseCompatibleTextRendering = True
        '
        'Label52
        '
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.Black
        Me.Label52.Location = New System.Drawing.Point(20, 106)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(240, 114)
        Me.Label52.TabIndex = 473
        Me.Label52.Text = resources.GetString("Label52.Text")
        Me.Label52.UseCompatibleTextRendering = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.Label52)
        Me.Panel3.Controls.Add(Me.Label51)
        Me.Panel3.Controls.Add(Me.Label49)
        Me.Panel3.Location = New System.Drawing.Point(12, 12)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(286, 230)
        Me.Panel3.TabIndex = 473
        '
        'txttest
        '
        Me.txttest.BackColor = System.Drawing.Color.White
        Me.txttest.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txttest.ForeColor = System.Drawing.Color.Magenta
        Me.txttest.Location = New System.Drawing.Point(152, 2)
        Me.txttest.Multiline = True
        Me.txttest.Name = "txttest"
        Me.txttest.ReadOnly = True
        Me.txttest.Size = New System.Drawing.Size(345, 6)
        Me.txttest.TabIndex = 475
        Me.txttest.Visible = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(267, 156)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(77, 19)
        Me.Label56.TabIndex = 478
        Me.Label56.Text = "highest value"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label56.UseCompatibleTextRendering = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 562)
        Me.Controls.Add(Me.txttest)
        Me.Controls.Add(Me.txtResults)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.pnlProblems)
        Me.Controls.Add(Me.btnCloseForm)
        Me.Controls.Add(Me.btnPrintOptions)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Arithmetic Speed Practice Program 600 - Integers (v. 2.1)    Developed by " & _
            "Jordan Pike.    Copyright 2012 Reno, NV.    All rights reserved."
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.pnlProblems.ResumeLayout(False)
        Me.pnlProblems.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnPrintOptions As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents txtResults As System.Windows.Forms.TextBox
    Friend WithEvents txtA1 As System.Windows.Forms.TextBox
    Friend WithEvents lbl1Top As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lbl1Bot As System.Windows.Forms.Label
    Friend WithEvents lblOp1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
End Class
