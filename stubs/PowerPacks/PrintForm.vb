' Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm, for running the program on Linux/Mono.
' Only what Form1.vb (ToolStripMenuItem2_STAMPA_Click) uses: PrinterSettings, PrintAction and
' Print(form, option), which prints (or previews) an image of the form scaled to the page.

' Global: the file is compiled into Butlers (root namespace Butlers); without it the class would
' land in Butlers.Microsoft... and hide the real Microsoft.VisualBasic namespace there.
Namespace Global.Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

        ' What part of the form goes on the page; Form1 passes FullWindow, the whole window.
        Public Enum PrintOption
            FullWindow = 3
        End Enum

        Private _printerSettings As New PrinterSettings()

        Public Property PrinterSettings As PrinterSettings
            Get
                Return _printerSettings
            End Get
            Set(value As PrinterSettings)
                _printerSettings = value
            End Set
        End Property

        Public Property PrintAction As PrintAction = PrintAction.PrintToPrinter

        Public Sub Print(form As Form, [option] As PrintOption)
            Dim image As Bitmap = TakeImage(form)

            Dim doc As New PrintDocument()
            If _printerSettings IsNot Nothing Then
                doc.PrinterSettings = _printerSettings
                doc.DefaultPageSettings = CType(_printerSettings.DefaultPageSettings.Clone(), PageSettings)
            End If
            doc.DocumentName = form.Text
            AddHandler doc.PrintPage,
                Sub(sender As Object, e As PrintPageEventArgs)
                    ' Mono gives the margins of a landscape page but draws the page portrait, so the
                    ' image goes where both fit.
                    Dim m As Margins = e.PageSettings.Margins
                    Dim page As New Rectangle(m.Left, m.Top, e.PageBounds.Width - m.Left - m.Right, e.PageBounds.Height - m.Top - m.Bottom)
                    Dim area As Rectangle = Rectangle.Intersect(e.MarginBounds, page)
                    Dim scale As Double = Math.Min(area.Width / CDbl(image.Width), area.Height / CDbl(image.Height))
                    Dim w As Integer = CInt(image.Width * scale)
                    Dim h As Integer = CInt(image.Height * scale)
                    e.Graphics.DrawImage(image, New Rectangle(area.X, area.Y, w, h))
                    e.HasMorePages = False
                End Sub

            If PrintAction = PrintAction.PrintToPreview Then
                Using dlg As New PrintPreviewDialog()
                    dlg.Document = doc
                    dlg.Size = form.Size
                    dlg.ShowDialog(form)
                End Using
            Else
                doc.Print()
            End If
            doc.Dispose()
            image.Dispose()
        End Sub

        ' Image of the whole window (Form1 asks for the full window, option 3).
        Private Shared Function TakeImage(form As Form) As Bitmap
            Dim whole As Bitmap = Nothing
            ' Mono's DrawToBitmap paints only the form itself, not its child controls:
            ' there the window is copied from the screen instead.
            If Type.GetType("Mono.Runtime") IsNot Nothing Then whole = CopyWindowFromScreen(form)
            If whole Is Nothing Then
                whole = New Bitmap(Math.Max(1, form.Width), Math.Max(1, form.Height))
                form.DrawToBitmap(whole, New Rectangle(0, 0, whole.Width, whole.Height))
            End If
            Return whole
        End Function

        Private Shared Function CopyWindowFromScreen(form As Form) As Bitmap
            If Not form.Visible OrElse form.WindowState = FormWindowState.Minimized Then Return Nothing
            Try
                form.Refresh()
                Application.DoEvents()
                ' The window as drawn on the screen: its client area, without Mono's guess of a frame.
                Dim bounds As Rectangle = form.RectangleToScreen(form.ClientRectangle)
                Dim image As New Bitmap(Math.Max(1, bounds.Width), Math.Max(1, bounds.Height))
                Using g As Graphics = Graphics.FromImage(image)
                    g.CopyFromScreen(bounds.Location, Point.Empty, image.Size)
                End Using
                Return image
            Catch ex As Exception
                Return Nothing
            End Try
        End Function

    End Class

End Namespace
