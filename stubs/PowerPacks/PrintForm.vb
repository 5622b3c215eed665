' Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm, which is not to be had:
' prints the image of a form's client area, as shown on screen, through a PrintDocument.

Namespace Printing

    Public Class PrintForm
        Private ReadOnly form As Form

        Public Enum PrintMode_ENUM
            FitToPage
        End Enum

        Public Sub New(form As Form)
            Me.form = form
        End Sub

        ''' <summary>
        ''' Shows the print dialog first when showDialog is True; Cancel prints nothing. An empty
        ''' printerName prints on the default printer. The image is scaled into the page's margins.
        ''' </summary>
        Public Sub Print(showDialog As Boolean, printMode As PrintMode_ENUM, documentName As String, printerName As String)
            ' Pending repaints are done first, so controls the caller has just hidden are not captured.
            Application.DoEvents()
            form.Update()
            Dim area = form.RectangleToScreen(form.ClientRectangle)
            Dim image As New Bitmap(area.Width, area.Height)
            Using g = Graphics.FromImage(image)
                g.CopyFromScreen(area.Location, Point.Empty, area.Size)
            End Using

            Using doc As New PrintDocument()
                doc.DocumentName = documentName
                If printerName <> "" Then doc.PrinterSettings.PrinterName = printerName
                If showDialog Then
                    Using dialog As New PrintDialog()
                        dialog.Document = doc
                        If dialog.ShowDialog(form) <> DialogResult.OK Then Return
                    End Using
                End If
                AddHandler doc.PrintPage,
                    Sub(sender, e)
                        Dim m = e.MarginBounds
                        Dim scale = Math.Min(m.Width / image.Width, m.Height / image.Height)
                        e.Graphics.DrawImage(image, m.X, m.Y, CSng(image.Width * scale), CSng(image.Height * scale))
                    End Sub
                doc.Print()
            End Using
        End Sub
    End Class
End Namespace
