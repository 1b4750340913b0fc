' Stand-in for PowerPacks' PrintForm, which can't be had here: only what Printout calls. It prints
' the form's client area as one page through System.Drawing.Printing.
Namespace Microsoft.VisualBasic.PowerPacks.Printing
    Public Class PrintForm
        Inherits Component

        Public Enum PrintOption
            Scrollable
        End Enum

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property DocumentName As String
        Public Property Form As Form
        Public Property PrintAction As PrintAction
        Public Property PrinterSettings As PrinterSettings
        Public Property PrintFileName As String

        ' The printer named by PrinterSettings, else the default one, gets the whole client area,
        ' scaled down where it is larger than the page's margins. A printer that doesn't exist throws.
        Public Sub Print(ByVal printForm As Form, ByVal printFormOption As PrintOption)
            Dim area As Size = printForm.ClientSize
            Using image As New Bitmap(area.Width, area.Height), document As New PrintDocument()
                Draw(printForm, image, New Rectangle(Point.Empty, area))
                document.DocumentName = DocumentName
                If PrinterSettings IsNot Nothing Then document.PrinterSettings = PrinterSettings
                ' Mono drops a job for a printer that doesn't exist without a word.
                If Not document.PrinterSettings.IsValid Then Throw New InvalidPrinterException(document.PrinterSettings)
                AddHandler document.PrintPage,
                    Sub(sender As Object, e As PrintPageEventArgs)
                        Dim bounds As Rectangle = e.MarginBounds
                        Dim scale As Single = Math.Min(1.0F, Math.Min(bounds.Width / area.Width, bounds.Height / area.Height))
                        e.Graphics.DrawImage(image, bounds.X, bounds.Y, area.Width * scale, area.Height * scale)
                    End Sub
                document.Print()
            End Using
        End Sub

        ' Mono's DrawToBitmap paints a control without its children, so they are drawn here, back
        ' to front.
        Private Shared Sub Draw(ByVal control As Control, ByVal image As Bitmap, ByVal bounds As Rectangle)
            control.DrawToBitmap(image, bounds)
            For index As Integer = control.Controls.Count - 1 To 0 Step -1
                Dim child As Control = control.Controls(index)
                If child.Visible Then Draw(child, image, New Rectangle(bounds.X + child.Left, bounds.Y + child.Top, child.Width, child.Height))
            Next
        End Sub
    End Class
End Namespace
