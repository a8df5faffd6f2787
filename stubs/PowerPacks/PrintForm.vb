' Stand-in for Visual Basic PowerPacks (not available here): PrintForm prints a form's client area as it looks on screen.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

        Public Enum PrintOption
            ClientAreaOnly
        End Enum

        Private _settings As PrinterSettings
        Public Property DocumentName As String
        Public Property Form As Form
        Public Property PrintAction As PrintAction
        Public Property PrintFileName As String

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property PrinterSettings As PrinterSettings
            Get
                If _settings Is Nothing Then _settings = New PrinterSettings()
                Return _settings
            End Get
            Set(value As PrinterSettings)
                _settings = value
            End Set
        End Property

        ' Captures the client area from the screen, then prints it once per copy (cups-pdf ignores the copies count).
        Public Sub Print(form As Form, printOption As PrintOption)
            ' Print ignores PrintAction, PrintFileName and printOption and always sends the screen
            ' capture to the printer, unlike the PowerPacks PrintForm, which can preview or print
            ' to a file as PrintAction says.
            Dim ps = PrinterSettings
            If Not ps.IsValid Then Throw New InvalidPrinterException(ps)
            form.BringToFront()
            form.Refresh()
            Application.DoEvents()
            Dim bmp As New Bitmap(form.ClientSize.Width, form.ClientSize.Height)
            Using g = Graphics.FromImage(bmp)
                g.CopyFromScreen(form.PointToScreen(Point.Empty), Point.Empty, form.ClientSize)
            End Using
            Dim margins = ps.DefaultPageSettings.Margins
            Dim left = ps.Copies
            Using doc As New PrintDocument()
                doc.DocumentName = DocumentName
                doc.PrinterSettings.PrinterName = ps.PrinterName
                doc.PrinterSettings.Copies = 1
                AddHandler doc.PrintPage, Sub(s, e)
                                              e.Graphics.DrawImage(bmp, margins.Left, margins.Top, bmp.Width, bmp.Height)
                                              left -= 1
                                              e.HasMorePages = left > 0
                                          End Sub
                doc.Print()
            End Using
            bmp.Dispose()
        End Sub
    End Class

End Namespace
