''' <summary>
''' The card as printed: each pixel of a previewed page is a hundredth of an inch, the card's own
''' unit, so a space at .200" from the shoulder (80) lies in column 100.
''' </summary>
Public Class DrawingTests

    ''' <summary>A started window holding a card of two spaces (.200, .400) and two depths (.300, .200).</summary>
    Private Shared Function WindowWithCard() As Form1
        Dim main As Form1 = StartForm1()
        ' New empties any card a previous start left in the window.
        main.NewToolStripMenuItem.PerformClick()
        main.TextBox1.Text = ".200"
        main.TextBox2.Text = ".400"
        main.TextBox3.Text = "x" ' not a number: skipped, not a crash
        main.TextBox11.Text = ".300"
        main.TextBox12.Text = ".200"
        ' The colour page is selected so the colour and scheme controls used by the tests are in
        ' view.
        main.TabControl2.SelectedTab = main.TabPage10
        Return main
    End Function

    ''' <summary>The colour of the first ink within a pixel of (x, y), across a line, or White.</summary>
    Private Shared Function Ink(ByVal page As Bitmap, ByVal x As Integer, ByVal y As Integer, ByVal across As Size) As Color
        ' The pixel before, at and after (x, y) along the given direction is checked, so a line
        ' one pixel off through rounding still counts.
        For i As Integer = -1 To 1
            Dim c As Color = page.GetPixel(x + i * across.Width, y + i * across.Height)
            If c.ToArgb() <> Color.White.ToArgb() Then Return c
        Next
        Return Color.White
    End Function

    <Fact>
    Public Sub SpaceAndDepthLinesLandAtTheirValuesInTheirPartsColours()
        Ui.Run(Sub()
                   Using dialogs As New Dialogs()
                       Dim main As Form1 = WindowWithCard()
                       ' The colour picked in ListBox3 applies to the part selected in ListBox1,
                       ' so each part is selected before its colour.
                       main.ListBox1.SelectedItem = "Space lines"
                       main.ListBox3.SelectedItem = "Red"
                       main.ListBox1.SelectedItem = "Depth lines"
                       main.ListBox3.SelectedItem = "Blue"
                       ' Choosing a colour has switched the main tabs to the View Card page.
                       Assert.Same(main.TabPage2, main.TabControl1.SelectedTab)

                       Dim page As Bitmap = PrintedPage(main.PrintDocument1)
                       Dim across As New Size(1, 0), down As New Size(0, 1)
                       ' Spaces of .200 and .400 land at 80 + 20 = 100 and 80 + 40 = 120; column
                       ' 110 between them has no ink.
                       Assert.Equal(Color.Red.ToArgb(), Ink(page, 100, 155, across).ToArgb())
                       Assert.Equal(Color.Red.ToArgb(), Ink(page, 120, 155, across).ToArgb())
                       Assert.Equal(Color.White.ToArgb(), Ink(page, 110, 155, across).ToArgb())
                       ' Depth lines run across the card, so they are checked going down in column
                       ' 75, left of the shoulder; the .100 between the two depths is 10 pixels,
                       ' with the larger depth higher on the page.
                       Assert.Equal(Color.Blue.ToArgb(), Ink(page, 75, 165, down).ToArgb())
                       Assert.Equal(Color.Blue.ToArgb(), Ink(page, 75, 175, down).ToArgb())
                       Assert.Equal(Color.White.ToArgb(), Ink(page, 75, 170, down).ToArgb())
                       main.Close()
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub SchemeRecoloursTheCardAndMicrometerAddsItsScale()
        Ui.Run(Sub()
                   Using dialogs As New Dialogs()
                       Dim main As Form1 = WindowWithCard()
                       main.ComboBox1.SelectedItem = "Greens"
                       Dim page As Bitmap = PrintedPage(main.PrintDocument1)
                       ' Greens colours both the outline at the top and the space line at 100.
                       Assert.Equal(Color.Green.ToArgb(), Ink(page, 300, 5, New Size(0, 1)).ToArgb()) ' outline
                       Assert.Equal(Color.Green.ToArgb(), Ink(page, 100, 155, New Size(1, 0)).ToArgb())
                       ' Without the micrometer, the point of its .050 tick, 80 + 5 = 85, is
                       ' blank.
                       Assert.Equal(Color.White.ToArgb(), page.GetPixel(85, 62).ToArgb())
                       main.ComboBox1.SelectedItem = "Rainbow"
                       main.ListBox1.SelectedItem = "General text"
                       ' Rainbow gives General text its own colour, Purple.
                       Assert.Equal("Purple", main.ListBox3.SelectedItem)

                       main.MicrometerToolStripMenuItem.PerformClick()
                       page = PrintedPage(main.PrintDocument1)
                       Assert.Equal(Color.Black.ToArgb(), Ink(page, 85, 62, New Size(1, 0)).ToArgb()) ' the .050" tick
                       ' The menu item toggles, so a second click turns the scale back off.
                       main.MicrometerToolStripMenuItem.PerformClick()
                       main.Close()
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub CalibrationMovesAndScalesTheCard()
        Ui.Run(Sub()
                   Using dialogs As New Dialogs()
                       Dim main As Form1 = WindowWithCard()
                       main.ComboBox1.SelectedItem = "Black"
                       main.NumericUpDown3.Value = 10
                       ' An offset of 10 moves the .200 space from 100 to 110.
                       Assert.Equal(Color.Black.ToArgb(), Ink(PrintedPage(main.PrintDocument1), 110, 155, New Size(1, 0)).ToArgb())
                       main.NumericUpDown1.Value = 50
                       ' A scale of 50 halves the distance from the page edge: (80 + 20) / 2 + 10
                       ' = 60.
                       Assert.Equal(Color.Black.ToArgb(), Ink(PrintedPage(main.PrintDocument1), 60, 155, New Size(1, 0)).ToArgb()) ' (80 + 20) / 2 + 10
                       main.Close()
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub PrintedCardInEvaluationCarriesTheDemoMark()
        Ui.Run(Sub()
                   Using dialogs As New Dialogs()
                       Dim main As Form1 = WindowWithCard()
                       main.ComboBox1.SelectedItem = "Black"
                       Dim page As Bitmap = PrintedPage(main.PrintDocument1)
                       Dim red As Integer = 0
                       ' With the Black scheme, strongly red pixels in this band can come only
                       ' from the evaluation mark; the loose thresholds let smoothed edges count.
                       For x As Integer = 60 To 460
                           For y As Integer = 110 To 150
                               Dim c As Color = page.GetPixel(x, y)
                               If c.R > 200 AndAlso c.G < 80 AndAlso c.B < 80 Then red += 1
                           Next
                       Next
                       Assert.True(red > 500, red & " red pixels")
                       main.Close()
                   End Using
               End Sub)
    End Sub
End Class
