' Stand-in for PrintForm of the Visual Basic Power Packs (Microsoft.VisualBasic.PowerPacks.Printing),
' which is not to be had here. It holds only the members that FractionCalculator.Print calls. Print
' takes an image of the form's client area as it is shown on the screen and lays it on a letter page
' of the orientation and margins in PrinterSettings: a print preview window shows that page, and a
' printer gets it through a PrintDocument. The page settings are its own, because Mono's PageSettings
' cannot be read, nor previewed, where no printer is installed.
Namespace Global.Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm

        Public Property Form As System.Windows.Forms.Form
        Public Property PrintAction As System.Drawing.Printing.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Public ReadOnly Property PrinterSettings As New PrintFormSettings

        Public Sub Print()
            Dim image As New Bitmap(Form.ClientSize.Width, Form.ClientSize.Height)
            Using g As Graphics = Graphics.FromImage(image)
                g.CopyFromScreen(Form.PointToScreen(Point.Empty), Point.Empty, Form.ClientSize)
            End Using
            Dim settings As PrintFormPageSettings = PrinterSettings.DefaultPageSettings

            If PrintAction = System.Drawing.Printing.PrintAction.PrintToPreview Then
                ' The page is drawn in hundredths of an inch, one to a pixel, as printing measures it.
                Dim page As New Bitmap(If(settings.Landscape, 1100, 850), If(settings.Landscape, 850, 1100))
                Using g As Graphics = Graphics.FromImage(page)
                    g.Clear(Color.White)
                    Dim margins As System.Drawing.Printing.Margins = settings.Margins
                    DrawForm(g, image, Rectangle.FromLTRB(margins.Left, margins.Top, page.Width - margins.Right, page.Height - margins.Bottom))
                End Using
                Using preview As New System.Windows.Forms.Form With {.Text = "Print preview", .ClientSize = New Size(page.Width * 3 \ 4, page.Height * 3 \ 4)}
                    preview.Controls.Add(New PictureBox With {.Image = page, .Dock = DockStyle.Fill, .SizeMode = PictureBoxSizeMode.Zoom})
                    preview.ShowDialog(Form)
                End Using
            Else
                Dim document As New System.Drawing.Printing.PrintDocument
                document.PrinterSettings.PrintToFile = (PrintAction = System.Drawing.Printing.PrintAction.PrintToFile)
                document.DefaultPageSettings.Landscape = settings.Landscape
                document.DefaultPageSettings.Margins = settings.Margins
                AddHandler document.PrintPage, Sub(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) DrawForm(e.Graphics, image, e.MarginBounds)
                document.Print()
            End If
        End Sub

        ' The image is shrunk to fit within the margins where it is wider or taller.
        Private Shared Sub DrawForm(g As Graphics, image As Image, bounds As Rectangle)
            Dim scale As Single = Math.Min(1.0F, Math.Min(bounds.Width / image.Width, bounds.Height / image.Height))
            g.DrawImage(image, bounds.X, bounds.Y, image.Width * scale, image.Height * scale)
        End Sub
    End Class

    Public Class PrintFormSettings
        Public ReadOnly Property DefaultPageSettings As New PrintFormPageSettings
    End Class

    Public Class PrintFormPageSettings
        Public Property Landscape As Boolean
        Public ReadOnly Property Margins As New System.Drawing.Printing.Margins
    End Class
End Namespace
