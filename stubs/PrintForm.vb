' Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm, which can't be had here.
' It has only the members FormSearch uses. Print captures the form's client area as it is shown
' on the screen. The printer is a device that isn't here, so with PrintToPrinter the page goes to
' a PNG file named after DocumentName in the folder the program runs in.

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property DocumentName As String = "document"
        Public Property Form As Form
        Public Property PrintAction As PrintAction = PrintAction.PrintToPrinter
        Public Property PrinterSettings As PrinterSettings
        Public Property PrintFileName As String

        Public Sub Print()
            Dim area As Rectangle = Form.RectangleToScreen(Form.ClientRectangle)
            Using page As New Bitmap(area.Width, area.Height), canvas As Graphics = Graphics.FromImage(page)
                canvas.CopyFromScreen(area.Location, Point.Empty, area.Size)
                page.Save(IO.Path.Combine(Environment.CurrentDirectory, DocumentName & ".png"), Imaging.ImageFormat.Png)
            End Using
        End Sub
    End Class
End Namespace
