' Stand-in for PrintForm of the Visual Basic Power Packs (Microsoft.VisualBasic.PowerPacks.Printing),
' which is not to be had here. It holds only the members that FractionCalculator.Print calls, and
' prints an image of the form's client area, as it is shown on the screen, through a PrintDocument.
Namespace Global.Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm

        Public Property Form As System.Windows.Forms.Form
        Public Property PrintAction As System.Drawing.Printing.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Public ReadOnly Property PrinterSettings As New System.Drawing.Printing.PrinterSettings

        Public Sub Print()
            Dim image As New Bitmap(Form.ClientSize.Width, Form.ClientSize.Height)
            Using g As Graphics = Graphics.FromImage(image)
                g.CopyFromScreen(Form.PointToScreen(Point.Empty), Point.Empty, Form.ClientSize)
            End Using

            Dim document As New System.Drawing.Printing.PrintDocument
            document.PrinterSettings = PrinterSettings
            document.DefaultPageSettings = PrinterSettings.DefaultPageSettings
            AddHandler document.PrintPage,
                Sub(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs)
                    ' The image is shrunk to fit within the margins where it is wider or taller.
                    Dim scale As Single = Math.Min(1.0F, Math.Min(e.MarginBounds.Width / image.Width, e.MarginBounds.Height / image.Height))
                    e.Graphics.DrawImage(image, e.MarginBounds.X, e.MarginBounds.Y, image.Width * scale, image.Height * scale)
                End Sub

            If PrintAction = System.Drawing.Printing.PrintAction.PrintToPreview Then
                Using preview As New PrintPreviewDialog
                    preview.Document = document
                    preview.ShowDialog(Form)
                End Using
            Else
                PrinterSettings.PrintToFile = (PrintAction = System.Drawing.Printing.PrintAction.PrintToFile)
                document.Print()
            End If
        End Sub
    End Class
End Namespace
