' Small working replacement for Microsoft.VisualBasic.PowerPacks.Printing.PrintForm, which is on no
' registry. It holds the members that frmViewCard calls, and prints an image of its form's client
' area as it is shown, child controls and their drawing included, through a PrintDocument.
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
                Using graphics As Graphics = Graphics.FromImage(image)
                    DrawChildren(Form, graphics)
                End Using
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

        ' Draws the visible children of a control over the form's image, the bottom of the z-order
        ' first, each where it stands in the client area: Mono's DrawToBitmap draws one control alone.
        Private Sub DrawChildren(ByVal parent As Control, ByVal graphics As Graphics)
            For Each child As Control In parent.Controls.Cast(Of Control)().Reverse()
                If child.Visible AndAlso child.Width > 0 AndAlso child.Height > 0 Then
                    Using image As New Bitmap(child.Width, child.Height)
                        child.DrawToBitmap(image, New Rectangle(Point.Empty, child.Size))
                        graphics.DrawImage(image, Form.PointToClient(parent.PointToScreen(child.Location)))
                    End Using
                    DrawChildren(child, graphics)
                End If
            Next
        End Sub
    End Class
End Namespace
