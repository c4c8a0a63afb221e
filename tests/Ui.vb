Imports System.Reflection
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs a test on a thread of its own with Form1 shown, as the program shows it, and answers the
''' modal windows (message boxes and dialogs) that open meanwhile, in turn, from a timer on that
''' thread. What each of them showed is kept in Seen as "caption: message".
''' </summary>
Friend Class Ui
    Public ReadOnly Seen As New List(Of String)
    Private ReadOnly answers As New Queue(Of Action(Of Form))
    Private ReadOnly handled As New List(Of Form)
    Private failure As Exception
    Private WithEvents timer As New System.Windows.Forms.Timer With {.Interval = 50}

    Public Shared Function Run(test As Action(Of Form1, Ui)) As Ui
        Dim ui As Ui = Nothing
        Dim thread As New Thread(
            Sub()
                ui = New Ui
                Dim form As New Form1
                Try
                    form.Show()
                    Application.DoEvents()
                    ui.timer.Start()
                    test(form, ui)
                Catch ex As Exception
                    If ui.failure Is Nothing Then ui.failure = ex
                Finally
                    ui.timer.Stop()
                    ' The windows that were answered are disposed while Form1 still stands.
                    For Each window As Form In Enumerable.Reverse(ui.handled)
                        window.Dispose()
                    Next
                    form.Hide()
                    form.Dispose()
                End Try
            End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        If Not thread.Join(TimeSpan.FromMinutes(1)) Then Throw New TimeoutException("The test's form did not finish within a minute.")
        If ui.failure IsNot Nothing Then
            Throw New Exception("The test failed on its form's thread: " & ui.failure.Message, ui.failure)
        End If
        Return ui
    End Function

    ''' <summary>The next modal windows are handed to these, one each, in this order.</summary>
    Public Sub Answer(ParamArray handlers() As Action(Of Form))
        For Each handler As Action(Of Form) In handlers
            answers.Enqueue(handler)
        Next
    End Sub

    ''' <summary>A handler that clicks the button showing this text, such as "OK", "Yes" or "No".</summary>
    Public Shared Function Press(text As String) As Action(Of Form)
        Return Sub(window) FindButton(window, text).PerformClick()
    End Function

    Private Shared Function FindButton(parent As Control, text As String) As Button
        For Each child As Control In parent.Controls
            If TypeOf child Is Button AndAlso child.Text.Replace("&", "") = text Then Return DirectCast(child, Button)
            Dim found As Button = FindButton(child, text)
            If found IsNot Nothing Then Return found
        Next
        Return Nothing
    End Function

    Private Sub timer_Tick(sender As Object, e As EventArgs) Handles timer.Tick
        For Each window As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If Not window.Modal OrElse Not window.Visible OrElse handled.Contains(window) Then Continue For
            handled.Add(window)
            ' Mono's message box keeps its text in this field; other windows show only their caption.
            Dim message As FieldInfo = window.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
            Seen.Add(window.Text & ": " & If(message Is Nothing, "", CStr(message.GetValue(window))))
            Dim answer As Action(Of Form) = If(answers.Count = 0, Nothing, answers.Dequeue())
            ' The answer runs from the window's message loop after this tick, so that the timer can
            ' tick again for a window that the answer opens.
            window.BeginInvoke(New Action(Sub() Reply(window, answer)))
        Next
    End Sub

    Private Sub Reply(window As Form, answer As Action(Of Form))
        Try
            If answer Is Nothing Then Throw New Exception("Nothing was set to answer """ & Seen.Last() & """.")
            answer(window)
        Catch ex As Exception
            If failure Is Nothing Then failure = ex
            window.Close()
        End Try
    End Sub

    ''' <summary>Whether any pixel of the image passes the test.</summary>
    Public Shared Function Holds(image As Bitmap, test As Func(Of Color, Boolean)) As Boolean
        For x As Integer = 0 To image.Width - 1
            For y As Integer = 0 To image.Height - 1
                If test(image.GetPixel(x, y)) Then Return True
            Next
        Next
        Return False
    End Function

    ''' <summary>The label or text box of the problem panel that carries this tag.</summary>
    Public Shared Function Tagged(form As Form1, tag As Integer) As Control
        Return form.pnlProblems.Controls.Cast(Of Control)().First(Function(c) CInt(c.Tag) = tag)
    End Function
End Class
