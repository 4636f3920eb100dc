''' <summary>
''' A help window that shows local HTML pages from the AppHelp folder under the program's startup
''' path in an embedded browser, and remembers its size and position between sessions. Load reads
''' the four bounds values that FormClosing wrote through the VB settings store, falling back to
''' defaults the first time. Selecting a tree node navigates to the page matching the node's Tag,
''' and the toolbar buttons move back, forward or to the index page.
''' </summary>
Public Class Help

    Private Sub Help_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'Save Position for Next Startup, the normal one when minimized or maximized
        Dim bounds As Rectangle = If(Me.WindowState = FormWindowState.Normal, Me.Bounds, Me.RestoreBounds)
        SaveSetting(My.Settings.MyAppName, "Startup", "HelpStartupTop", bounds.Top)
        SaveSetting(My.Settings.MyAppName, "Startup", "HelpStartupLeft", bounds.Left)
        SaveSetting(My.Settings.MyAppName, "Startup", "HelpStartupWidth", bounds.Width)
        SaveSetting(My.Settings.MyAppName, "Startup", "HelpStartupHeight", bounds.Height)
    End Sub

    Private Sub Help_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Size is set before position. When nothing has been saved yet, the defaults give a 450 by
        ' 600 window at 50,50.
        Me.Width = CInt(GetSetting(My.Settings.MyAppName, "Startup", "HelpStartupWidth", "450"))
        Me.Height = CInt(GetSetting(My.Settings.MyAppName, "Startup", "HelpStartupHeight", "600"))
        Me.Top = CInt(GetSetting(My.Settings.MyAppName, "Startup", "HelpStartupTop", "50"))
        Me.Left = CInt(GetSetting(My.Settings.MyAppName, "Startup", "HelpStartupLeft", "50"))

    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' GoBack returns False and stays on the current page when there is no earlier page in the
        ' history.
        WebBrowser1.GoBack()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        WebBrowser1.GoForward()
    End Sub

    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect
        Dim HPath As String = Application.StartupPath & "\AppHelp\"
        ' The first root node is expanded on every selection, not just the first one.
        TreeView1.Nodes.Item(0).Expand()
        ' The index page is loaded first. Each matching Tag below issues a second Navigate that
        ' replaces it, so an untagged or unknown node leaves the index shown.
        WebBrowser1.Navigate(HPath & "index.html")
        If TreeView1.SelectedNode.Tag = "Overview" Then
            WebBrowser1.Navigate(HPath & "instructions.htm")
        End If
        If TreeView1.SelectedNode.Tag = "FileMenu" Then
            WebBrowser1.Navigate(HPath & "filemenu.html")
        End If
        If TreeView1.SelectedNode.Tag = "ViewMenu" Then
            WebBrowser1.Navigate(HPath & "viewmenu.html")
        End If
        If TreeView1.SelectedNode.Tag = "EditMenu" Then
            WebBrowser1.Navigate(HPath & "editmenu.html")
        End If
        If TreeView1.SelectedNode.Tag = "Browse" Then
            WebBrowser1.Navigate(HPath & "browse.html")
        End If
        If TreeView1.SelectedNode.Tag = "CardColors" Then
            WebBrowser1.Navigate(HPath & "colors.html")
        End If
        If TreeView1.SelectedNode.Tag = "Calibrate" Then
            WebBrowser1.Navigate(HPath & "calibration.html")
        End If
        If TreeView1.SelectedNode.Tag = "AutoFill" Then
            WebBrowser1.Navigate(HPath & "auto-fill.html")
        End If
        If TreeView1.SelectedNode.Tag = "CardColors" Then
            WebBrowser1.Navigate(HPath & "colors.html")
        End If
        If TreeView1.SelectedNode.Tag = "HelpMenu" Then
            WebBrowser1.Navigate(HPath & "helpmenu.html")
        End If
        If TreeView1.SelectedNode.Tag = "GetSupport" Then
            WebBrowser1.Navigate(HPath & "support.html")
        End If
        If TreeView1.SelectedNode.Tag = "Options" Then
            WebBrowser1.Navigate(HPath & "options.html")
        End If
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        ' This path is built the same way as in the tree handler, so moving the help folder means
        ' changing both places.
        Dim HPath As String = Application.StartupPath & "\AppHelp\"
        WebBrowser1.Navigate(HPath & "index.html")
    End Sub
End Class
