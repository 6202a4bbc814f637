' STAND-IN for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm, which is not to be had here.
' Only the members zF.Print calls: it prints the image of a shown form's client area, taken from
' the screen (under Mono, DrawToBitmap leaves the child controls out), on one page.
Imports System.Drawing.Printing

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Public Property Form As Form
        Public Property PrintAction As PrintAction = PrintAction.PrintToPrinter
        Public Property PrinterSettings As New PrinterSettings

        Public Sub Print()
            Dim area As Rectangle = Form.RectangleToScreen(Form.ClientRectangle)
            Using image As New Bitmap(area.Width, area.Height), document As New PrintDocument
                Form.Refresh()
                Using g As Graphics = Graphics.FromImage(image)
                    g.CopyFromScreen(area.Location, Point.Empty, area.Size)
                End Using
                document.PrinterSettings = PrinterSettings
                document.DefaultPageSettings = PrinterSettings.DefaultPageSettings
                document.DocumentName = Form.Text
                AddHandler document.PrintPage,
                    Sub(sender As Object, e As PrintPageEventArgs)
                        ' Scaled down, never up, to fit inside the margins.
                        Dim box As Rectangle = e.MarginBounds
                        Dim scale As Double = Math.Min(1.0, Math.Min(box.Width / image.Width, box.Height / image.Height))
                        e.Graphics.DrawImage(image, box.Left, box.Top, CInt(image.Width * scale), CInt(image.Height * scale))
                    End Sub
                If PrintAction = PrintAction.PrintToPreview Then
                    Using preview As New PrintPreviewDialog With {.Document = document}
                        preview.ShowDialog()
                    End Using
                Else
                    document.Print()
                End If
            End Using
        End Sub
    End Class

End Namespace
