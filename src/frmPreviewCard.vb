''' <summary>
''' Form with a picture box Paint handler that draws nothing extra.
''' </summary>
Public Class frmPreviewCard

    Private Sub PictureBox1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox1.Paint

    End Sub
End Class
