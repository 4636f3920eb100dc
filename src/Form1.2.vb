Imports LogicNP.CryptoLicensing
Imports LogicNP

Imports System.Runtime.InteropServices
Imports System
Imports Microsoft.Win32
Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub txtSecondSpace_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        ' A value already written as "0.301" (point second) or ".301" (point first) is left as it
        ' is. Any other text, such as "301", gets a leading point. Empty text becomes just ".".
        If VB.Mid(txtSecondSpace.Text, 2, 1) = "." Then Exit Sub ' never mind

        If VB.Left(txtSecondSpace.Text, 1) = "." Then Exit Sub ' never mind

        txtSecondSpace.Text = "." & txtSecondSpace.Text 'Put the decimal point back in the text
    End Sub

    ''' <summary>
    ''' Runs on every keystroke, so the increment tracks partial input. With first space ".210",
    ''' typing "366" briefly gives 365.79. When the box loses focus and the point is added, it
    ''' becomes 0.156.
    ''' </summary>
    Private Sub txtSecondSpace_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        'set the space increment to the difference between
        ' the first two numbers entered. 
        If Not String.IsNullOrEmpty(txtSecondSpace.Text) Then
            ' Val reads the leading number and gives 0 for text that is not a number. Math.Abs
            ' makes the result the same whichever of the two spaces is larger.
            txtSpaceInc.Text = Math.Abs(Val(txtFirstSpace.Text) - Val(txtSecondSpace.Text))
        End If
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' These case strings must match the ListBox1 items and the cases in
        ' ListBox3_SelectedIndexChanged exactly, since the two handlers pair up by text.
        Select Case ListBox1.SelectedItem

            Case "Outline" : ListBox3.SelectedItem = OutlineColor
            Case "Side title box" : ListBox3.SelectedItem = SideTitleBox
            Case "Depth arc" : ListBox3.SelectedItem = ArcDepths
            Case "Depth lines" : ListBox3.SelectedItem = DepthLines
            Case "Depth numbers" : ListBox3.SelectedItem = DepthNumbers
            Case "Space arc" : ListBox3.SelectedItem = ArcSpaces
            Case "Space lines" : ListBox3.SelectedItem = SpaceLines
            Case "Space numbers" : ListBox3.SelectedItem = SpaceNumbers
            Case "Side title" : ListBox3.SelectedItem = SideTitle
            Case "Top titles" : ListBox3.SelectedItem = TopTitles
            Case "Special notes text" : ListBox3.SelectedItem = SpecialNotesText
            Case "General text" : ListBox3.SelectedItem = GeneralText
            Case "Text numbers" : ListBox3.SelectedItem = TextNumbers
            Case "Notes text" : ListBox3.SelectedItem = NotesText

        End Select
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' save the colors in the registry
        Try
            ' These key names must match the ones read in StartupSettings, or saved colors will
            ' not come back on the next run. SaveSetting writes under the current user's VB and
            ' VBA Program Settings registry key.
            SaveSetting(My.Settings.MyAppName, "Startup", "OutlineColor", OutlineColor)
            SaveSetting(My.Settings.MyAppName, "Startup", "SideTitleBox", SideTitleBox)
            SaveSetting(My.Settings.MyAppName, "Startup", "ArcDepths", ArcDepths)
            SaveSetting(My.Settings.MyAppName, "Startup", "DepthLines", DepthLines)
            SaveSetting(My.Settings.MyAppName, "Startup", "DepthNumbers", DepthNumbers)
            SaveSetting(My.Settings.MyAppName, "Startup", "ArcSpaces", ArcSpaces)
            SaveSetting(My.Settings.MyAppName, "Startup", "SpaceLines", SpaceLines)
            SaveSetting(My.Settings.MyAppName, "Startup", "SpaceNumbers", SpaceNumbers)
            SaveSetting(My.Settings.MyAppName, "Startup", "SideTitle", SideTitle)
            SaveSetting(My.Settings.MyAppName, "Startup", "TopTitles", TopTitles)
            SaveSetting(My.Settings.MyAppName, "Startup", "TopTitles", TopTitles)
            SaveSetting(My.Settings.MyAppName, "Startup", "TextNumbers", TextNumbers)
            SaveSetting(My.Settings.MyAppName, "Startup", "GeneralText", GeneralText)
            SaveSetting(My.Settings.MyAppName, "Startup", "NotesText", NotesText)
            SaveSetting(My.Settings.MyAppName, "Startup", "SpecialNotesText", SpecialNotesText)

            ' Change the card to show the new colors
            ViewCard()
        Catch ex As Exception
            ' Any failed write ends the handler silently. Colors saved before the failure stay
            ' written, and the card is not redrawn.
            Return
        End Try
    End Sub

    Private Sub StartupSettings()
        '
        ' Retrieve any setting from the registry that were saved for this program
        ' When this program is started it will load old settings from the last run
        ' if the user has saved a registry
        Dim sDefaultFolder As String ' If user browses use this folder as default

        Try
            frmOptions.txtDefaultFolder.Text = GetSetting(My.Settings.MyAppName, "Startup", "DefaultFolder", "")
            ' GetSetting returns a string, and the implicit conversion to Boolean turns "-1" into
            ' True and "0" into False. A stored value that cannot convert throws, which jumps to
            ' the Catch and skips every setting after it.
            frmOptions.CardType1.Checked = GetSetting(My.Settings.MyAppName, "Startup", "CardType1", "-1")
            frmOptions.CardType2.Checked = GetSetting(My.Settings.MyAppName, "Startup", "CardType2", "0")
            OutlineColor = GetSetting(My.Settings.MyAppName, "Startup", "OutlineColor", "Black")
            SideTitleBox = GetSetting(My.Settings.MyAppName, "Startup", "SideTitleBox", "Black")
            ArcDepths = GetSetting(My.Settings.MyAppName, "Startup", "ArcDepths", "Black")
            DepthLines = GetSetting(My.Settings.MyAppName, "Startup", "DepthLines", "Black")
            DepthNumbers = GetSetting(My.Settings.MyAppName, "Startup", "DepthNumbers", "Black")
            ArcSpaces = GetSetting(My.Settings.MyAppName, "Startup", "ArcSpaces", "Black")
            SpaceLines = GetSetting(My.Settings.MyAppName, "Startup", "SpaceLines", "Black")
            SpaceNumbers = GetSetting(My.Settings.MyAppName, "Startup", "SpaceNumbers", "Black")
            SideTitle = GetSetting(My.Settings.MyAppName, "Startup", "SideTitle", "Black")
            TopTitles = GetSetting(My.Settings.MyAppName, "Startup", "TopTitles", "Black")
            TextFont = GetSetting(My.Settings.MyAppName, "Startup", "TextFont", "Black")
            TextNumbers = GetSetting(My.Settings.MyAppName, "Startup", "TextNumbers", "Black")
            GeneralText = GetSetting(My.Settings.MyAppName, "Startup", "GeneralText", "Black")
            NotesText = GetSetting(My.Settings.MyAppName, "Startup", "NotesText", "Black")
            SpecialNotesText = GetSetting(My.Settings.MyAppName, "Startup", "SpecialNotesText", "Red")
            frmOptions.ckBrowse.Checked = GetSetting(My.Settings.MyAppName, "Startup", "ShowBrowse", "0")
            If frmOptions.ckBrowse.Checked = True Then
                ' This reads the same registry key as the options text box above.
                sDefaultFolder = GetSetting(My.Settings.MyAppName, "Startup", "DefaultFolder", "")
                ListBox2.Items.Clear()
                Browse(sDefaultFolder) ' user wants to see saved cards
                TabControl2.SelectedTab = TabPage8
                ListBox2.Visible = True
                DeleteCard.Visible = True
                BrowseCards.Text = "Hide Browse"
                gpLogo.Visible = False
                gpBrowse.Visible = True
            End If

            frmOptions.ckShowCard.Checked = GetSetting(My.Settings.MyAppName, "Startup", "ViewCard", "0")
            If frmOptions.ckShowCard.Checked = True Then
                ViewCard()
                Button9.Text = "Card Input"
            End If

            frmOptions.ckShowLastCard.Checked = GetSetting(My.Settings.MyAppName, "Startup", "ShowLastCard", "0")

            ' Loading settings may have redrawn or filled in the card. The form is marked clean
            ' only at the end, so none of this counts as an unsaved edit. An exception earlier in
            ' the Try skips this reset.
            Dirty = False
            SaveToolStripButton.Enabled = False
            SaveToolStripMenuItem.Enabled = False
        Catch ex As Exception
            ' ErrorToString with no argument gives the message of the current error.
            MessageBox.Show(ErrorToString, "Error message... ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Change the color of a part of the card
        ' Then view the new card

        Try
            ' A missing selection in either list throws here and is swallowed. The redraw below
            ' sits outside the Try, so it still runs with the colors unchanged.
            Select Case ListBox1.SelectedItem.ToString

                Case "Outline" : OutlineColor = ListBox3.SelectedItem.ToString
                Case "Side title box" : SideTitleBox = ListBox3.SelectedItem.ToString
                Case "Depth arc" : ArcDepths = ListBox3.SelectedItem.ToString
                Case "Depth lines" : DepthLines = ListBox3.SelectedItem.ToString
                Case "Depth numbers" : DepthNumbers = ListBox3.SelectedItem.ToString
                Case "Space arc" : ArcSpaces = ListBox3.SelectedItem.ToString
                Case "Space lines" : SpaceLines = ListBox3.SelectedItem.ToString
                Case "Space numbers" : SpaceNumbers = ListBox3.SelectedItem.ToString
                Case "Side title" : SideTitle = ListBox3.SelectedItem.ToString
                Case "Top titles" : TopTitles = ListBox3.SelectedItem.ToString
                Case "Text numbers" : TextNumbers = ListBox3.SelectedItem.ToString
                Case "General text" : GeneralText = ListBox3.SelectedItem.ToString
                Case "Notes text" : NotesText = ListBox3.SelectedItem.ToString
                Case "Special notes text" : SpecialNotesText = ListBox3.SelectedItem.ToString

            End Select
        Catch ex As Exception
        End Try

        ViewCard()

    End Sub

    Private Sub NumericUpDown4_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown4.ValueChanged
        PictureBox2.Refresh() 'get rid of ghosting
    End Sub

    Private Sub FontToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FontDialog1.ShowColor = True

        If FontDialog1.ShowDialog <> System.Windows.Forms.DialogResult.Cancel Then
            TextFont = FontDialog1.Font.Name.ToString
            ' Color.ToString gives text in the form "Color [Red]", not a bare name like the other
            ' color fields hold.
            TextFontColor = FontDialog1.Color.ToString
            TextFontSize = FontDialog1.Font.Size.ToString
        End If
    End Sub

    Private Sub DemoDataToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DemoDataToolStripMenuItem.Click
        'Fill in all of the information for the first card in the directory
        Dim sPath As String
        Dim sTemp As String

        ' With no default folder stored, the path becomes "\57.crd" at the root of the current
        ' drive.
        sPath = GetSetting(My.Settings.MyAppName, "Startup", "DefaultFolder", "") & "\57.crd"

        OpenMyCard(sPath)
        sTemp = TextBox2.Text
        ' After loading, TextBox2 must hold exactly this text. Anything else is treated as a
        ' failed load and the card is not redrawn.
        If sTemp <> ".301" Then
            MessageBox.Show("Something went wrong")
            Exit Sub
        End If

        ' View this new card only if that was already the way the user was viewing 
        If PictureBox2.Visible Then
            ViewCard()
        End If
    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sPath As String
        ' Unlike the demo-data menu item, this loads the same file without checking the result
        ' before drawing.
        sPath = GetSetting(My.Settings.MyAppName, "Startup", "DefaultFolder", "") & "\57.crd"
        OpenMyCard(sPath)

        Me.Cursor = Cursors.WaitCursor
        ViewCard()
        ' Button9 names the view it will switch to. While the card is shown it reads "Card Input",
        ' and on the input tab it reads "View Card".
        If Button9.Text = "View Card" Then Button9.Text = "Card Input"
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        StartupSettings()
        ViewCard()

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Each scheme sets all fourteen part colors together. An unmatched item leaves the colors
        ' as they were but still redraws. A scheme reaches the registry only when the colors are
        ' saved.
        Select Case ComboBox1.SelectedItem

            Case "Blues"
                OutlineColor = "Blue"
                SideTitleBox = "Black"
                ArcDepths = "Blue"
                DepthLines = "Blue"
                DepthNumbers = "Blue"
                ArcSpaces = "Blue"
                SpaceLines = "Blue"
                SpaceNumbers = "Blue"
                SideTitle = "Blue"
                TopTitles = "Black"
                TextNumbers = "Gray"
                GeneralText = "Black"
                NotesText = "Black"
                SpecialNotesText = "Red"

            Case "Reds"
                OutlineColor = "Red"
                SideTitleBox = "Black"
                ArcDepths = "Red"
                DepthLines = "Red"
                DepthNumbers = "Red"
                ArcSpaces = "Red"
                SpaceLines = "Red"
                SpaceNumbers = "Red"
                SideTitle = "Red"
                TopTitles = "Red"
                TextNumbers = "Black"
                GeneralText = "Black"
                NotesText = "Black"
                SpecialNotesText = "Red"

            Case "Greens"
                OutlineColor = "Green"
                SideTitleBox = "Black"
                ArcDepths = "Green"
                DepthLines = "Green"
                DepthNumbers = "Green"
                ArcSpaces = "Green"
                SpaceLines = "Green"
                SpaceNumbers = "Green"
                SideTitle = "Green"
                TopTitles = "Green"
                TextNumbers = "Black"
                GeneralText = "Black"
                NotesText = "Black"
                SpecialNotesText = "Red"

            Case "Rainbow"
                OutlineColor = "Red"
                SideTitleBox = "Purple"
                ArcDepths = "Red"
                DepthLines = "Green"
                DepthNumbers = "Blue"
                ArcSpaces = "Green"
                SpaceLines = "Maroon"
                SpaceNumbers = "Red"
                SideTitle = "Red"
                TopTitles = "Black"
                TextNumbers = "Green"
                GeneralText = "purple"
                NotesText = "Black"
                SpecialNotesText = "Blue"

            Case "Dark"
                OutlineColor = "Black"
                SideTitleBox = "Gray"
                ArcDepths = "Gray"
                DepthLines = "Black"
                DepthNumbers = "Black"
                ArcSpaces = "Gray"
                SpaceLines = "Black"
                SpaceNumbers = "Black"
                SideTitle = "Black"
                TopTitles = "Black"
                TextNumbers = "Gray"
                GeneralText = "Black"
                NotesText = "Gray"
                SpecialNotesText = "Red"

            Case "Black"
                OutlineColor = "Black"
                SideTitleBox = "Black"
                ArcDepths = "Black"
                DepthLines = "Black"
                DepthNumbers = "Black"
                ArcSpaces = "Black"
                SpaceLines = "Black"
                SpaceNumbers = "Black"
                SideTitle = "Black"
                TopTitles = "Black"
                TextNumbers = "Black"
                GeneralText = "Black"
                NotesText = "Black"
                SpecialNotesText = "Black"
        End Select
        ViewCard()



    End Sub

    Private Sub CopyToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        My.Computer.Clipboard.Clear()
        My.Computer.Clipboard.SetText("Alex")
    End Sub

    Private Sub optJawA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If optJawA.Checked = True Then txtJawType.Text = "A"
    End Sub

    Private Sub optJawB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If optJawB.Checked = True Then txtJawType.Text = "B"
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The card data is cleared before the input view is shown. Selecting tab 0 fires
        ' TabControl1_SelectedIndexChanged, which hides the preview, but only when the tab
        ' actually changes.
        ClearCardInformation()
        InputCardInformation()
        txtCardNumber.Focus()
        TabControl1.SelectedIndex = 0
        Button9.Text = "View Card"
        LabDemo.Visible = False
    End Sub

    Private Sub PrintPreviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The demo label is made visible before drawing, so an evaluation preview shows it.
        Dim lic As CryptoLicense = Me.CreateLicense()
        lic.Load()
        If (lic.IsEvaluationLicense()) Then
            Me.LabDemo.Visible = True
        End If

        ViewCard()
        If Button9.Text = "View Card" Then Button9.Text = "Card Input"
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        About.ShowDialog()
    End Sub

    Private Sub ContentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Help.Show()
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Help.Show()
    End Sub

    Private Sub MicrometerToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Only switching the micrometer view on changes Button9. Switching it off just redraws.
        If MicrometerToolStripMenuItem.Checked = True Then
            MicrometerToolStripMenuItem.Checked = False
            ViewCard()
        Else
            MicrometerToolStripMenuItem.Checked = True
            ViewCard()
            Button9.Text = "Card Input"

        End If
    End Sub

    Private Sub OptionsToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmOptions.ShowDialog()
    End Sub

 
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim sDefaultFolder As String
        frmOptions.FolderBrowserDialog1.Description = "Choose a path"
        frmOptions.FolderBrowserDialog1.ShowDialog()
        sDefaultFolder = frmOptions.FolderBrowserDialog1.SelectedPath
        ' The path is saved whatever the dialog result. On cancel, SelectedPath keeps its earlier
        ' value.
        SaveSetting(My.Settings.MyAppName, "Startup", "DefaultFolder", sDefaultFolder)

        ' A string comparison with "" is true for any non-empty path, so the list is refilled only
        ' when a folder is known.
        If sDefaultFolder > "" Then
            ListBox2.Items.Clear()
            Browse(sDefaultFolder)

        End If
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmOptions.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Process.Start("https://vendor.example/")
    End Sub

    Private Sub GetSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'On the toolstrip Help menu there is a link " Get support "
        Process.Start("http://www.vendor.example/help/support_a1.htm")

    End Sub
    Private Sub CardInputToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        InputCardInformation()
        TabControl1.SelectedIndex = 0
        Button9.Text = "View Card"
        LabDemo.Visible = False
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Fixed pixel placement: 435 by 240 at left 30, top 370.
        PictureBox2.Top = 370
        PictureBox2.Left = 30
        PictureBox2.Width = 435
        PictureBox2.Height = 240
        PictureBox2.BackColor = Color.White
        PictureBox2.Visible = True
        PictureBox2.Refresh()

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PictureBox2.Refresh()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PictureBox2.Visible = False
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Index 0 is the input tab, and the preview picture is hidden there.
        If TabControl1.SelectedIndex.ToString = "0" Then PictureBox2.Visible = False
    End Sub

    Private Sub SaveCardAToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        SaveCard()
    End Sub

    Private Sub Form1_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'Auto-fill sample
        Dim paths As String
        ' Help pages are expected in an AppHelp folder beside the executable.
        paths = System.Windows.Forms.Application.StartupPath + "\AppHelp\"


        Help.Show()
        Help.WebBrowser1.Navigate(paths + "auto-fill.html")

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'Colors
        'Create the path to find the help file
        Dim paths As String
        paths = System.Windows.Forms.Application.StartupPath + "\AppHelp\"
        'Load the show
        Help.Show()
        Help.WebBrowser1.Navigate(paths + "colors.html")

    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'Use the Caliper - Calibrate help screen
        Dim paths As String
        paths = System.Windows.Forms.Application.StartupPath + "\AppHelp\"


        Help.Show()
        Help.WebBrowser1.Navigate(paths + "calibration.html")

    End Sub


    Private Sub CheckForUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub PrintToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Print()
    End Sub

    Private Sub BtnBuyNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Take purchasers to the webpage
        Process.Start("https://vendor.example/docs/orderpage.htm")
    End Sub

    ''' <summary>
    ''' Tells the JIT not to inline or optimize this method.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining Or System.Runtime.CompilerServices.MethodImplOptions.NoOptimization)>
    Private Sub EnterLicenseKeyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim lic As CryptoLicense = Me.CreateLicense()
        lic.StorageMode = CType(2, LicenseStorageMode)
        lic.RegistryStoragePath = lic.RegistryStoragePath
        lic.Load()

        ' A False result ends the process at once with End, which skips the forms' closing events.
        If lic.ShowEvaluationInfoDialog("Create-A-Card 4.1", "https://vendor.example/docs/orderpage.htm") = False Then
            MessageBox.Show("Closing! " & vbLf & vbLf & "Either your evaluation has expired" & vbLf & "or you clicked Exit Program", Me.Text)
            End
        End If

        ' An evaluation license keeps the program working but shows the demo label and the buy
        ' button.
        If (lic.IsEvaluationLicense()) Then
            MessageBox.Show("This is a fully working program with Print restrictions for evaluation only.", _
          "Evaluation", MessageBoxButtons.OK, _
          MessageBoxIcon.Asterisk)
            Me.LabDemoMode.Visible = True
            BtnBuyNow.Visible = True
        End If

    End Sub

    Private Sub txtCutter_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCutter.TextChanged
        CardChanged()
    End Sub

End Class
