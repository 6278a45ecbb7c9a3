' Stand-in for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm, which cannot be had here: it
' prints an image of Form through System.Drawing.Printing, with only the members the designers use.
Namespace Microsoft.VisualBasic.PowerPacks.Printing
    Public Class PrintForm
        Inherits Component

        Private settings As New PrinterSettings

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property DocumentName As String
        Public Property Form As Form
        Public Property PrintAction As PrintAction
        Public Property PrintFileName As String

        ''' <summary>
        ''' A form whose resources hold no printer settings keeps those of the default printer.
        ''' </summary>
        Public Property PrinterSettings As PrinterSettings
            Get
                Return settings
            End Get
            Set(ByVal value As PrinterSettings)
                If value IsNot Nothing Then settings = value
            End Set
        End Property

        ''' <summary>
        ''' Draws the image of the form's client area on one page, within the margins and shrunk to
        ''' fit them, and previews, prints or writes it to PrintFileName as PrintAction says.
        ''' </summary>
        Public Sub Print()
            ' The image is taken from the screen, as the form shows there; DrawToBitmap leaves out
            ' the child controls under Mono.
            Dim bounds As Rectangle = Form.RectangleToScreen(Form.ClientRectangle)
            Using image As New Bitmap(bounds.Width, bounds.Height), document As New PrintDocument
                Using screen As Graphics = Graphics.FromImage(image)
                    screen.CopyFromScreen(bounds.Location, Point.Empty, bounds.Size)
                End Using
                document.DocumentName = DocumentName
                document.PrinterSettings = settings
                document.DefaultPageSettings = settings.DefaultPageSettings
                settings.PrintToFile = (PrintAction = PrintAction.PrintToFile)
                If settings.PrintToFile Then settings.PrintFileName = PrintFileName
                AddHandler document.PrintPage,
                    Sub(sender As Object, e As PrintPageEventArgs)
                        Dim area As Rectangle = e.MarginBounds
                        Dim scale As Single = Math.Min(1.0F, Math.Min(area.Width / CSng(image.Width), area.Height / CSng(image.Height)))
                        e.Graphics.DrawImage(image, area.X, area.Y, image.Width * scale, image.Height * scale)
                    End Sub
                If PrintAction = PrintAction.PrintToPreview Then
                    Using preview As New PrintPreviewDialog
                        preview.Document = document
                        preview.ShowDialog(Form)
                    End Using
                Else
                    document.Print()
                End If
            End Using
        End Sub
    End Class
End Namespace
