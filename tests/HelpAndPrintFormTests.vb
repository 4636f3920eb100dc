Imports System.Drawing.Printing

''' <summary>The help window, its pages, and the card print form.</summary>
Public Class HelpAndPrintFormTests

    <Fact>
    Public Sub EveryHelpTopicOpensAndItsPageLiesBesideTheProgram()
        Ui.Run(Sub()
                   ' Help pages are looked up beside the program's own assembly, not the test's
                   ' working folder.
                   Dim program As String = IO.Path.GetDirectoryName(GetType(Form1).Assembly.Location)
                   For Each page As String In {"index.html", "instructions.htm", "filemenu.html", "editmenu.html", "viewmenu.html", "helpmenu.html",
                                               "browse.html", "auto-fill.html", "colors.html", "calibration.html", "options.html", "support.html"}
                       Assert.True(IO.File.Exists(IO.Path.Combine(program, "AppHelp", page)), page)
                   Next

                   Dim topics As New Create_a_Card_2010.Help()
                   topics.Show()
                   topics.SetBounds(70, 80, 500, 420)
                   ' A stack visits every node of the tree, children included; each selection must
                   ' stick and must not throw.
                   Dim nodes As New Stack(Of TreeNode)(topics.TreeView1.Nodes.Cast(Of TreeNode))
                   Do While nodes.Count > 0
                       Dim node As TreeNode = nodes.Pop()
                       topics.TreeView1.SelectedNode = node
                       Assert.Same(node, topics.TreeView1.SelectedNode)
                       For Each child As TreeNode In node.Nodes
                           nodes.Push(child)
                       Next
                   Loop
                   topics.Close()

                   ' A new help window opens at the bounds the closed one had.
                   Dim again As New Create_a_Card_2010.Help()
                   again.Show()
                   Assert.Equal(New Rectangle(70, 80, 500, 420), again.Bounds)
                   again.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub ViewCardPrintButtonPrintsTheWindowsDrawing()
        Ui.Run(Sub()
                   Using dialogs As New Dialogs()
                       Dim view As New frmViewCard()
                       view.Show()
                       ' Preview routes the print through PrintPreviewDialog, which Dialogs
                       ' answers by rendering the first page into Page.
                       view.PrintForm1.PrintAction = PrintAction.PrintToPreview
                       view.PrintButton.PerformClick()
                       ' The Print button is visible again after printing.
                       Assert.True(view.PrintButton.Visible) ' again, for the next print
                       Dim red As Integer = 0, blue As Integer = 0
                       For x As Integer = 0 To dialogs.Page.Width - 1
                           For y As Integer = 0 To dialogs.Page.Height - 1
                               Dim c As Color = dialogs.Page.GetPixel(x, y)
                               If c.R > 200 AndAlso c.G < 80 AndAlso c.B < 80 Then red += 1
                               If c.B > 200 AndAlso c.R < 80 AndAlso c.G < 80 Then blue += 1
                           Next
                       Next
                       ' Both red and blue ink must appear on the printed page, so the window's
                       ' own drawing was captured and not just its background.
                       Assert.True(red > 300 AndAlso blue > 300, red & " red, " & blue & " blue pixels")
                       view.Close()
                   End Using
               End Sub)
    End Sub
End Class
