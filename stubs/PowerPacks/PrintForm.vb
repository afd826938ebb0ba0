' Stand-in for the PowerPacks PrintForm component, which is not available on this platform.
' Print draws the form into a bitmap and prints it through a PrintDocument.
Public Class PrintForm
    Inherits Component

    Public Property DocumentName As String = "document"
    Public Property Form As Form
    Public Property PrintAction As PrintAction = PrintAction.PrintToPrinter
    Public Property PrinterSettings As PrinterSettings
    Public Property PrintFileName As String

    Public Sub New()
    End Sub

    Public Sub New(ByVal container As IContainer)
        container.Add(Me)
    End Sub

    Public Sub Print()
        Dim image As New Bitmap(Form.ClientSize.Width, Form.ClientSize.Height)
        DrawControl(Form, image, Point.Empty)
        Using document As New PrintDocument()
            document.DocumentName = DocumentName
            If PrinterSettings IsNot Nothing Then document.PrinterSettings = PrinterSettings
            AddHandler document.PrintPage, Sub(sender, e) DrawPage(image, e)
            Select Case PrintAction
                Case PrintAction.PrintToPreview
                    Using preview As New PrintPreviewDialog()
                        preview.Document = document
                        ' Mono's preview has a print button that prints nothing: it prints here.
                        For Each bar As ToolBar In preview.Controls.OfType(Of ToolBar)()
                            AddHandler bar.ButtonClick, Sub(sender, e) If e.Button Is bar.Buttons(0) Then PrintNow(document)
                        Next
                        preview.ShowDialog()
                    End Using
                Case PrintAction.PrintToFile
                    document.PrinterSettings.PrintToFile = True
                    document.PrinterSettings.PrintFileName = PrintFileName
                    PrintNow(document)
                Case Else
                    PrintNow(document)
            End Select
        End Using
        image.Dispose()
    End Sub

    Private Shared Sub PrintNow(ByVal document As PrintDocument)
        document.PrintController = New StandardPrintController()
        document.Print()
    End Sub

    ' Draws the control, then its visible children over it from back to front: Mono's
    ' DrawToBitmap paints a control without its children.
    Private Shared Sub DrawControl(ByVal control As Control, ByVal image As Bitmap, ByVal offset As Point)
        control.DrawToBitmap(image, New Rectangle(offset, control.Size))
        For index As Integer = control.Controls.Count - 1 To 0 Step -1
            Dim child As Control = control.Controls(index)
            If child.Visible Then DrawControl(child, image, offset + New Size(child.Location))
        Next
    End Sub

    ' The image goes to the top left of the margins, scaled down only where it is larger.
    Private Shared Sub DrawPage(ByVal image As Bitmap, ByVal e As PrintPageEventArgs)
        Dim area As Rectangle = e.MarginBounds
        Dim scale As Double = Math.Min(1.0, Math.Min(area.Width / image.Width, area.Height / image.Height))
        e.Graphics.DrawImage(image, area.Left, area.Top, CSng(image.Width * scale), CSng(image.Height * scale))
    End Sub
End Class
