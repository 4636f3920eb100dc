Public Class frmViewCard

    Private Sub frmViewCard_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        '' set initial dimenstions of the form
        Me.Width = 540
        Me.Height = 580

        ''dock the picturebox to the form
        PictureBox1.Dock = DockStyle.Fill
        PictureBox1.BackColor = Color.White
        ' PictureBox1_Paint has no Handles clause, so this is its only hookup.
        AddHandler PictureBox1.Paint, AddressOf PictureBox1_Paint

    End Sub

    Private Sub PictureBox1_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs)
        '' This is the routine that does the actual drawing on the
        ''    Creating graphics object
        Dim graphicsObj As Graphics
        ' The paint event owns this Graphics, so it is not disposed here.
        graphicsObj = e.Graphics

        '' draw the strings
        '' first string
        Using titleFont As New Font("Arial", 8)
            graphicsObj.DrawString("This is my Create-a-Card Title1", titleFont, Brushes.Red, New PointF(30.0F, 30.0F))
            '' draw second string
            graphicsObj.DrawString("This is my Cutter Title", titleFont, Brushes.Blue, New PointF(30.0F, 45.0F))
        End Using

        '' draws the first rectangle
        graphicsObj.DrawRectangle(Pens.Red, 10, 10, 398, 507)
        ' draws a rectangle around a logo
        graphicsObj.DrawRectangle(Pens.Blue, 10, 10, 398, 150)

        '' draw an arc
        graphicsObj.DrawArc(Pens.Blue, 40, 40, 250, 250, 180, 180)
        '' draw a second arc
        graphicsObj.DrawArc(Pens.Red, 140, 140, 140, 140, 180, 180)
        ''      draws a third arc
        graphicsObj.DrawArc(Pens.DarkGoldenrod, 100, 300, 140, 140, 180, 180)


        ''draw the bow line
        graphicsObj.DrawLine(System.Drawing.Pens.Crimson, 199, 400, 199, 520)


    End Sub

    Private Sub PrintButton_Click(sender As Object, e As System.EventArgs) Handles PrintButton.Click
        ' Hidden first so the button does not appear in the printed image of the window.
        PrintButton.Visible = False
        PrintForm1.Form = Me
        PrintForm1.Print()
        PrintButton.Visible = True
    End Sub

End Class
