''' <summary>
''' Edits the print settings stored on Form1: device and orientation as combo-box indexes, plus four
''' margins. On load it fills the controls from Form1 and copies those values into shared snapshot
''' fields. Accept writes the controls back as they stand. Reset first loads fixed defaults into the
''' controls, and Cancel first restores the snapshot; both then write back through SetPrintOptions.
''' Cancel therefore only undoes changes made since the form last loaded, and closing asks for
''' confirmation first.
''' </summary>
Public Class Print_Options

    ''' <summary>
    ''' Snapshot taken at each Load; these are shared, so the most recent Load of any instance
    ''' overwrites them.
    ''' </summary>
    Public Shared currentPrintDevice As Short
    Public Shared currentPrintOrientation As Short
    Public Shared currentMarginLeft As Single
    Public Shared currentMarginRight As Single
    Public Shared currentMarginTop As Single
    Public Shared currentMarginBottom As Single

    Private Sub Print_Options_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' populate print device combo box
        cboDevice.Items.Clear()
        ' Item order defines the stored value, since SelectedIndex goes straight into
        ' Form1.printDevice: 0 is the default printer, 1 is preview and 2 is file. Reordering
        ' these changes what saved indexes mean.
        cboDevice.Items.Add("Default Printer")
        cboDevice.Items.Add("Print Preview (default)")
        cboDevice.Items.Add("Print to File")
        cboDevice.EndUpdate()

        ' set current values as default values in the user interface
        cboDevice.SelectedIndex = Form1.printDevice

        ' populate page orientation combo box
        cboOrientation.Items.Clear()
        ' Same rule here: 0 is portrait and 1 is landscape in Form1.printOrientation.
        cboOrientation.Items.Add("Portrait")
        cboOrientation.Items.Add("Landscape (default)")
        cboOrientation.EndUpdate()

        ' set current values as default values in the user interface
        cboOrientation.SelectedIndex = Form1.printOrientation

        ' set margin textboxes 
        txtMarginLeft.Text = Form1.marginLeft
        txtMarginRight.Text = Form1.marginRight
        txtMarginTop.Text = Form1.marginTop
        txtMarginBottom.Text = Form1.marginBottom

        ' keep the settings the form opened with, for Cancel Changes
        currentPrintDevice = Form1.printDevice
        currentPrintOrientation = Form1.printOrientation
        currentMarginLeft = Form1.marginLeft
        currentMarginRight = Form1.marginRight
        currentMarginTop = Form1.marginTop
        currentMarginBottom = Form1.marginBottom

        ' Focus starts on the close button rather than an editable field.
        btnCloseForm.Select()

    End Sub

    Private Sub btnAcceptChanges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAcceptChanges.Click

        ' set print options
        SetPrintOptions()

        MessageBox.Show("Changes Accepted.", "Print Options", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub btnCancelChanges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelChanges.Click

        ' reset values to previous values
        cboDevice.SelectedIndex = currentPrintDevice
        cboOrientation.SelectedIndex = currentPrintOrientation
        txtMarginLeft.Text = currentMarginLeft
        txtMarginRight.Text = currentMarginRight
        txtMarginTop.Text = currentMarginTop
        txtMarginBottom.Text = currentMarginBottom

        ' set print options
        SetPrintOptions()

        MessageBox.Show("Changes Cancelled.", "Print Options", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    Private Sub btnResetDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResetDefault.Click

        ' set print options to default values
        cboDevice.SelectedIndex = 1
        cboOrientation.SelectedIndex = 1
        txtMarginLeft.Text = 0.2!
        txtMarginRight.Text = 0.2!
        txtMarginTop.Text = Form1.DEFAULT_MARGIN_TOP
        txtMarginBottom.Text = 0.2!

        ' set print options
        SetPrintOptions()

        MessageBox.Show("Print Options Reset to Default Values.", "Print Options", MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub


    ''' <summary>
    ''' Copies every control to Form1 in one pass, so whatever the controls show when a button calls
    ''' this becomes the active setting.
    ''' </summary>
    Private Sub SetPrintOptions()

        ' change print options as desired
        Form1.printDevice = cboDevice.SelectedIndex
        Form1.printOrientation = cboOrientation.SelectedIndex
        Form1.marginLeft = txtMarginLeft.Text
        Form1.marginRight = txtMarginRight.Text
        Form1.marginTop = txtMarginTop.Text
        Form1.marginBottom = txtMarginBottom.Text

    End Sub


    ''' <summary>
    ''' The question quotes Me.Text, the form's caption; answering No leaves the form open.
    ''' </summary>
    Private Sub btnCloseForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseForm.Click

        ' close form on button click
        Dim myResponse As DialogResult = MessageBox.Show("Do you want to close """ & Me.Text & """?", "Close", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If myResponse = DialogResult.Yes Then
            Me.Close()
        End If

    End Sub
End Class
