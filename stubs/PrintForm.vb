' Small working replacement for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm, which is on no
' registry. It holds the members that frmViewCard calls, and prints an image of its form's client
' area through a PrintDocument.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

Namespace Microsoft.VisualBasic.PowerPacks.Printing

    Public Class PrintForm
        Inherits Component

        Public Property Form As Form
        Public Property DocumentName As String = "document"
        Public Property PrintAction As PrintAction = PrintAction.PrintToPrinter
        Public Property PrinterSettings As PrinterSettings
        Public Property PrintFileName As String

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub Print()
            Using image As New Bitmap(Form.ClientSize.Width, Form.ClientSize.Height), document As New PrintDocument()
                Form.DrawToBitmap(image, New Rectangle(Point.Empty, Form.ClientSize))
                document.DocumentName = DocumentName
                If PrinterSettings IsNot Nothing Then document.PrinterSettings = PrinterSettings
                If PrintAction = PrintAction.PrintToFile Then
                    document.PrinterSettings.PrintToFile = True
                    document.PrinterSettings.PrintFileName = PrintFileName
                End If
                AddHandler document.PrintPage, Sub(sender, e) e.Graphics.DrawImage(image, e.MarginBounds.Location)
                If PrintAction = PrintAction.PrintToPreview Then
                    Using dialog As New PrintPreviewDialog()
                        dialog.Document = document
                        dialog.ShowDialog()
                    End Using
                Else
                    document.Print()
                End If
            End Using
        End Sub
    End Class
End Namespace
