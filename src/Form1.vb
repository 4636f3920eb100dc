' Runs the main window of a program that lays out a key's cut spaces and depths on a card: an
' input page of text boxes for one card, a picture box that draws it to scale, and a printer path
' that draws the same card on paper. Cards are plain text files of 58 lines that SaveCard writes
' and OpenMyCard reads, mapping lines to boxes through CardTextFields, and a browse list shows the
' .crd files of a folder. A color name for each card part lives in shared variables set by
' ListBox3, the scheme combo or the registry section "Startup", and DrawCard reads them on every
' paint. ViewCard selects the card tab while the input tab hides the card, so PictureBox2.Visible
' tells handlers which view is active and Button9's caption tracks it. A license object loaded at
' start, in print preview and on each printed page decides whether the demo marks show.
Imports LogicNP.CryptoLicensing
Imports LogicNP

Imports System.Runtime.InteropServices
Imports System
Imports Microsoft.Win32
Imports VB = Microsoft.VisualBasic
Imports System.Drawing.Printing

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lets the user type a space without its point: "150" becomes ".150" when focus leaves, while
    ''' text whose first or second character is already a point, such as ".150" or "0.150", stays as
    ''' typed. Adding the point changes the text, so txtSecondSpace_TextChanged runs again and
    ''' recomputes the increment from the new value.
    ''' </summary>
    Private Sub txtSecondSpace_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSecondSpace.LostFocus
        If VB.Mid(txtSecondSpace.Text, 2, 1) = "." Then Exit Sub ' never mind

        If VB.Left(txtSecondSpace.Text, 1) = "." Then Exit Sub ' never mind

        txtSecondSpace.Text = "." & txtSecondSpace.Text 'Put the decimal point back in the text
    End Sub

    Private Sub txtSecondSpace_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSecondSpace.TextChanged
        'set the space increment to the difference between
        ' the first two numbers entered. 
        If Not String.IsNullOrEmpty(txtSecondSpace.Text) Then
            ' Val reads the leading number and gives 0 for text it cannot read, and Abs drops the
            ' sign, so a first space of .335 and a second of .320 put a difference of about .015
            ' here whichever is larger; btnApplySpaces_Click adds it as it stands, so spaces step
            ' upward from the first unless this box is edited by hand.
            txtSpaceInc.Text = Math.Abs(Val(txtFirstSpace.Text) - Val(txtSecondSpace.Text))
        End If
    End Sub

    ''' <summary>
    ''' Shows in ListBox3 the color now held for the part picked here. When that changes ListBox3's
    ''' selection, ListBox3_SelectedIndexChanged writes the color back to the same part and redraws,
    ''' so picking a part also switches to the card view. These part names must match the items of
    ''' ListBox1 and the cases in ListBox3_SelectedIndexChanged; a name with no Case leaves ListBox3
    ''' as it was.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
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

    ''' <summary>
    ''' Writes the part colors held in memory to the registry, where StartupSettings reads them back
    ''' at the next start or when Button1 is pressed; until this runs, a choice from a list or a
    ''' scheme lasts only for the session.
    ''' </summary>
    Private Sub btnSaveColors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveColors.Click

        ' save the colors in the registry
        Try
            ' SaveSetting stores each value as text under the current user's Visual Basic program
            ' settings in the registry, grouped by the application name from My.Settings.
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
            Return
        End Try
    End Sub

    ''' <summary>
    ''' Reads the stored options into the options form and the part colors into memory, each with a
    ''' default for when nothing is stored: black for every part but the special notes, which
    ''' default to red. The colors must be in place before any ViewCard, since the paint reads them.
    ''' Values read before a failing read stay set, because the Catch only reports the error.
    ''' </summary>
    Private Sub StartupSettings()
        '
        ' Retrieve any setting from the registry that were saved for this program
        ' When this program is started it will load old settings from the last run
        ' if the user has saved a registry
        Dim sDefaultFolder As String ' If user browses use this folder as default

        Try
            ' The default folder is also where the browse list, the demo card and the file dialogs
            ' start.
            frmOptions.txtDefaultFolder.Text = GetSetting(My.Settings.MyAppName, "Startup", "DefaultFolder", "")
            ' GetSetting returns text, so the stored "-1" or "0" is converted to Boolean on
            ' assignment: the default "-1" checks CardType1 and "0" leaves CardType2 clear, while
            ' text that is not a number raises an error that lands in the Catch.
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
            ' With browsing saved as on, the form opens with the list of the default folder's
            ' cards in place of the logo group, and BrowseCards reads "Hide Browse" so its next
            ' click hides the list.
            If frmOptions.ckBrowse.Checked = True Then
                sDefaultFolder = GetSetting(My.Settings.MyAppName, "Startup", "DefaultFolder", "")
                ' Browse only appends to ListBox2, so the list is emptied first to keep names from
                ' appearing twice.
                ListBox2.Items.Clear()
                Browse(sDefaultFolder) ' user wants to see saved cards
                TabControl2.SelectedTab = TabPage8
                ListBox2.Visible = True
                DeleteCard.Visible = True
                BrowseCards.Text = "Hide Browse"
                gpLogo.Visible = False
                gpBrowse.Visible = True
            End If

            ' With card viewing saved as on, the card is drawn at once and Button9 offers the way
            ' back to the input page.
            frmOptions.ckShowCard.Checked = GetSetting(My.Settings.MyAppName, "Startup", "ViewCard", "0")
            If frmOptions.ckShowCard.Checked = True Then
                ViewCard()
                Button9.Text = "Card Input"
            End If

            ' Only the check box is set here; Form1_Load reads it after this method returns to
            ' decide whether to reopen the last card.
            frmOptions.ckShowLastCard.Checked = GetSetting(My.Settings.MyAppName, "Startup", "ShowLastCard", "0")

            ' Nothing has been edited yet, so the save commands start disabled until CardChanged
            ' turns them on.
            Dirty = False
            SaveToolStripButton.Enabled = False
            SaveToolStripMenuItem.Enabled = False
        Catch ex As Exception
            ' ErrorToString with no argument gives the message of the error just caught.
            MessageBox.Show(ErrorToString, "Error message... ", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Stores the color picked here for the part picked in ListBox1, then redraws. With no part or
    ''' no color selected, calling ToString on Nothing throws and the Catch skips the store, but the
    ''' card is still redrawn.
    ''' </summary>
    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        ' Change the color of a part of the card
        ' Then view the new card

        Try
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
        ' DrawCard offsets the card by this value on every paint, so an immediate repaint moves
        ' the whole card at once rather than leaving the old drawing behind.
        PictureBox2.Refresh() 'get rid of ghosting
    End Sub

    ''' <summary>
    ''' ShowColor adds a color choice to the font dialog; on any result but Cancel the chosen font's
    ''' name, color text and size text are kept in the text-font variables.
    ''' </summary>
    Private Sub FontToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FontDialog1.ShowColor = True

        If FontDialog1.ShowDialog <> System.Windows.Forms.DialogResult.Cancel Then
            TextFont = FontDialog1.Font.Name
            TextFontColor = FontDialog1.Color.ToString
            TextFontSize = FontDialog1.Font.Size.ToString
        End If
    End Sub

    Private Sub DemoDataToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DemoDataToolStripMenuItem.Click
        'Fill in all of the information for the first card in the directory
        Dim sPath As String

        ' The demo card is the file 57.crd in the stored default folder.
        sPath = GetSetting(My.Settings.MyAppName, "Startup", "DefaultFolder", "") & "\57.crd"

        OpenMyCard(sPath)
        ' OpenMyCard reports its own failures and leaves the boxes as they were, so the demo load
        ' is judged by whether the second space box now holds exactly ".301"; any other text stops
        ' here before the card is drawn.
        If TextBox2.Text <> ".301" Then
            MessageBox.Show("Something went wrong")
            Exit Sub
        End If

        ' View this new card only if that was already the way the user was viewing 
        If PictureBox2.Visible Then
            ViewCard()
        End If
    End Sub

    ''' <summary>
    ''' Loads the same demo card as the menu item, then always draws it, with the wait cursor shown
    ''' while ViewCard runs.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim sPath As String
        sPath = GetSetting(My.Settings.MyAppName, "Startup", "DefaultFolder", "") & "\57.crd"
        OpenMyCard(sPath)

        Me.Cursor = Cursors.WaitCursor
        ViewCard()
        ' Button9's caption names the view it switches to, so once the card shows it must read
        ' "Card Input".
        If Button9.Text = "View Card" Then Button9.Text = "Card Input"
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Reloads every stored setting, dropping colors chosen since the last save and marking the
        ' card as saved, then draws the card in those colors.
        StartupSettings()
        ViewCard()

    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Each scheme sets all fourteen part colors at once; a selection with no matching Case
        ' changes nothing but still redraws. The colors stay in memory until btnSaveColors_Click
        ' stores them.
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
                GeneralText = "Purple"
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

    Private Sub optJawA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optJawA.CheckedChanged
        ' Each option writes its letter into txtJawType, which DrawCard prints as "Jaw: A" or
        ' "Jaw: B"; the event also fires when the option is unchecked, and that case writes
        ' nothing.
        If optJawA.Checked = True Then txtJawType.Text = "A"
    End Sub

    Private Sub optJawB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optJawB.CheckedChanged
        If optJawB.Checked = True Then txtJawType.Text = "B"
    End Sub

    ''' <summary>
    ''' Starts a blank card: every box and option is emptied, the input page is shown with focus on
    ''' the card number, and Button9 offers the card view. Clearing a cutter box that held text
    ''' raises txtCutter_TextChanged, so the blank card can count as changed.
    ''' </summary>
    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click, NewToolStripButton.Click, ClearCardInputToolStripMenuItem.Click
        ClearCardInformation()
        InputCardInformation()
        txtCardNumber.Focus()
        ' Selecting the first tab also hides the card through TabControl1_SelectedIndexChanged.
        TabControl1.SelectedIndex = 0
        Button9.Text = "View Card"
        LabDemo.Visible = False
    End Sub

    Private Sub PrintPreviewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripMenuItem.Click
        ' A fresh license object is loaded on each use; an evaluation license shows LabDemo on the
        ' card view, and PrintPage draws that label's text across printed cards.
        Dim lic As CryptoLicense = Me.CreateLicense()
        lic.Load()
        If (lic.IsEvaluationLicense()) Then
            Me.LabDemo.Visible = True
        End If

        ViewCard()
        If Button9.Text = "View Card" Then Button9.Text = "Card Input"
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        About.ShowDialog()
    End Sub

    Private Sub ContentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem.Click
        Help.Show()
    End Sub

    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click
        Help.Show()
    End Sub

    Private Sub MicrometerToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MicrometerToolStripMenuItem.Click
        ' The item's check tells DrawCard whether to draw the micrometer scale, so the card is
        ' redrawn after each toggle; turning it on also switches Button9 to "Card Input".
        If MicrometerToolStripMenuItem.Checked = True Then
            MicrometerToolStripMenuItem.Checked = False
            ViewCard()
        Else
            MicrometerToolStripMenuItem.Checked = True
            ViewCard()
            Button9.Text = "Card Input"

        End If
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        frmOptions.ShowDialog()
    End Sub

 
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim sDefaultFolder As String
        frmOptions.FolderBrowserDialog1.Description = "Choose a path"
        frmOptions.FolderBrowserDialog1.ShowDialog()
        sDefaultFolder = frmOptions.FolderBrowserDialog1.SelectedPath
        ' On cancel, SelectedPath keeps its earlier value, and is empty before any choice: an empty
        ' path leaves the stored folder as it is.
        If sDefaultFolder > "" Then SaveSetting(My.Settings.MyAppName, "Startup", "DefaultFolder", sDefaultFolder)

        ' Browse appends names and records the folder that saves and deletes later rebuild from,
        ' so the list is emptied first.
        If sDefaultFolder > "" Then
            ListBox2.Items.Clear()
            Browse(sDefaultFolder)

        End If
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        frmOptions.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        Process.Start("https://vendor.example/")
    End Sub

    Private Sub GetSupportToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GetSupportToolStripMenuItem.Click
        'On the toolstrip Help menu there is a link " Get support "
        Process.Start("http://www.vendor.example/help/support_a1.htm")

    End Sub
    Private Sub CardInputToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CardInputToolStripMenuItem.Click
        InputCardInformation()
        TabControl1.SelectedIndex = 0
        Button9.Text = "View Card"
        LabDemo.Visible = False
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Puts the card box at a fixed place and size in pixels on a white ground and shows it;
        ' the paint handler then draws the card in it.
        PictureBox2.Top = 370
        PictureBox2.Left = 30
        PictureBox2.Width = 435
        PictureBox2.Height = 240
        PictureBox2.BackColor = Color.White
        PictureBox2.Visible = True
        PictureBox2.Refresh()

    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        PictureBox2.Refresh()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        PictureBox2.Visible = False
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Hiding the card on the input tab is what lets OpenCardAndView and the demo menu tell
        ' that the user is not viewing the card.
        If TabControl1.SelectedIndex = 0 Then PictureBox2.Visible = False
    End Sub

    Private Sub SaveCardAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveCardAsToolStripMenuItem.Click
        SaveCard()
    End Sub

    Private Sub Form1_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ResizeEnd
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'Auto-fill sample
        Dim paths As String
        ' The help pages sit in the AppHelp folder beside the program; the help form is shown and
        ' its browser sent to the auto-fill page.
        paths = System.Windows.Forms.Application.StartupPath + "\AppHelp\"


        Help.Show()
        Help.WebBrowser1.Navigate(paths + "auto-fill.html")

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        'Colors
        'Create the path to find the help file
        Dim paths As String
        paths = System.Windows.Forms.Application.StartupPath + "\AppHelp\"
        'Load the show
        Help.Show()
        Help.WebBrowser1.Navigate(paths + "colors.html")

    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        'Use the Caliper - Calibrate help screen
        Dim paths As String
        paths = System.Windows.Forms.Application.StartupPath + "\AppHelp\"


        Help.Show()
        Help.WebBrowser1.Navigate(paths + "calibration.html")

    End Sub


    Private Sub CheckForUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub PrintToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem1.Click, PrintToolStripButton.Click
        Print()
    End Sub

    Private Sub BtnBuyNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBuyNow.Click
        ' Take purchasers to the webpage
        Process.Start("https://vendor.example/docs/orderpage.htm")
    End Sub

    ''' <summary>
    ''' Loads the license and shows its evaluation dialog on demand; the attribute keeps the runtime
    ''' from inlining or optimizing this method.
    ''' </summary>
    <System.Runtime.CompilerServices.MethodImpl(System.Runtime.CompilerServices.MethodImplOptions.NoInlining Or System.Runtime.CompilerServices.MethodImplOptions.NoOptimization)>
    Private Sub EnterLicenseKeyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnterLicenseKeyToolStripMenuItem.Click
        ' The storage settings are set on the new license before Load reads it.
        Dim lic As CryptoLicense = Me.CreateLicense()
        lic.StorageMode = CType(2, LicenseStorageMode)
        lic.RegistryStoragePath = lic.RegistryStoragePath
        lic.Load()

        ' When the evaluation dialog returns False, End stops the whole program at once, without
        ' the usual closing of forms.
        If lic.ShowEvaluationInfoDialog("Create-A-Card 4.1", "https://vendor.example/docs/orderpage.htm") = False Then
            MessageBox.Show("Closing! " & vbLf & vbLf & "Either your evaluation has expired" & vbLf & "or you clicked Exit Program", Me.Text)
            End
        End If

        ' An evaluation license shows the demo notice and the buy button; a full license leaves
        ' both as they were.
        If (lic.IsEvaluationLicense()) Then
            MessageBox.Show("This is a fully working program with Print restrictions for evaluation only.", _
          "Evaluation", MessageBoxButtons.OK, _
          MessageBoxIcon.Asterisk)
            Me.LabDemoMode.Visible = True
            BtnBuyNow.Visible = True
        End If

    End Sub

    Private Sub txtCutter_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCutter.TextChanged
        ' Editing the cutter box marks the card as changed and enables the save commands.
        CardChanged()
    End Sub

    Private Dirty As Boolean ' The card on the input page has changes that are not saved
    Private sBrowseFolder As String ' The folder whose cards ListBox2 lists

    ''' <summary>
    ''' The order matters: the license decides the demo marks, FirstTimeUse runs while no default
    ''' folder is stored, StartupSettings then loads options and colors, and only after that does
    ''' ckShowLastCard hold the stored choice used to reopen the card that CardFiled recorded.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim lic As CryptoLicense = Me.CreateLicense()
        lic.Load()
        If (lic.IsEvaluationLicense()) Then
            Me.LabDemoMode.Visible = True
            BtnBuyNow.Visible = True
        End If

        ' No working folder yet: this is the first run, so install the default cards
        If GetSetting(My.Settings.MyAppName, "Startup", "DefaultFolder", "") = "" Then FirstTimeUse()
        StartupSettings()

        If frmOptions.ckShowLastCard.Checked Then
            Dim sLastCard As String = GetSetting(My.Settings.MyAppName, "Startup", "LastCard", "")
            ' OpenCardAndView draws the reopened card only if StartupSettings already switched to
            ' the card view.
            If sLastCard > "" Then OpenCardAndView(sLastCard)
        End If
    End Sub

    Friend Function CreateLicense() As CryptoLicense
        ' Each caller gets its own new license object and must call Load before asking whether it
        ' is an evaluation.
        Return New CryptoLicense()
    End Function

    Private Function SpaceFields() As TextBox()
        ' The ten space boxes in card order; DrawCard numbers each space by its place here, 1 to
        ' 10.
        Return New TextBox() {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10}
    End Function

    Private Function DepthFields() As TextBox()
        ' The eleven depth boxes; depth i pairs with box i of DepthNumberFields when drawn and
        ' when filled by btnApplyDepths_Click.
        Return New TextBox() {TextBox11, TextBox12, TextBox13, TextBox14, TextBox15, TextBox16, TextBox17, TextBox18, TextBox19, TextBox20, TextBox21}
    End Function

    Private Function DepthNumberFields() As TextBox()
        ' The labels drawn beside each depth, in the same order as DepthFields.
        Return New TextBox() {TextBox22, TextBox23, TextBox24, TextBox25, TextBox26, TextBox27, TextBox28, TextBox29, TextBox30, TextBox31, TextBox32}
    End Function

    ''' <summary>
    ''' The card's text fields in the order that a card file holds them, one a line. In the file the
    ''' tip stop and the jaw (face or bottom) stand between the first six and the spaces.
    ''' </summary>
    Private Function CardTextFields() As TextBox()
        ' Six header boxes first; with 10 spaces, 11 depths, 11 depth numbers and 18 notes the
        ' list holds 56 boxes, and the file with its two inserted lines holds 58. Reordering this
        ' list changes the file format, and existing card files would then load into the wrong
        ' boxes.
        Dim fields As New List(Of TextBox) From {txtCardNumber, txtCardTitle, txtCodeSeries, txtBlanks, txtCutter, txtJawType}
        fields.AddRange(SpaceFields())
        fields.AddRange(DepthFields())
        fields.AddRange(DepthNumberFields())
        fields.AddRange({txtNotes1, txtNotes2, txtNotes3, txtNotes4, txtNotes5, txtNotes6, txtNotes7, txtNotes8, txtNotes9})
        fields.AddRange({txtNotesA1, txtNotesA2, txtNotesA3, txtNotesB1, txtNotesB2, txtNotesB3, txtSpecialNotes1, txtSpecialNotes2, txtSpecialNotes3})
        Return fields.ToArray
    End Function

    Private Function TipStop() As String
        ' The first checked option wins; with none checked the result is empty, which the card
        ' file stores as a blank line and DrawCard leaves out of the titles.
        If TipStopA.Checked Then Return "A"
        If TipStopB.Checked Then Return "B"
        If TipStopNo.Checked Then Return "No"
        Return ""
    End Function

    Private Function JawSide() As String
        ' Works as TipStop does for the jaw side: "Face", "Bottom" or empty.
        If JawFace.Checked Then Return "Face"
        If JawBottom.Checked Then Return "Bottom"
        Return ""
    End Function

    Friend Sub SaveCard()
        ' The dialog opens in the default folder with the card number as the suggested name;
        ' Cancel leaves everything untouched.
        SaveFileDialog1.InitialDirectory = GetSetting(My.Settings.MyAppName, "Startup", "DefaultFolder", "")
        SaveFileDialog1.FileName = txtCardNumber.Text
        If SaveFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        Dim lines As New List(Of String)
        For Each field As TextBox In CardTextFields()
            lines.Add(field.Text)
        Next
        ' Index 6 falls right after txtJawType, so the file reads: six header lines, tip stop, jaw
        ' side, then the rest; OpenMyCard removes the two lines at the same index before filling
        ' the boxes. Each box must hold a single line, since a line break inside a box would add a
        ' line and shift every later field on reading.
        lines.InsertRange(6, {TipStop(), JawSide()})
        Try
            ' WriteAllLines replaces any file of that name; a failed write is reported and the
            ' card keeps its changed state.
            IO.File.WriteAllLines(SaveFileDialog1.FileName, lines)
        Catch ex As Exception
            MessageBox.Show(ErrorToString, "Error message... ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        ' Only a written file clears the changed flag and becomes the last card.
        CardFiled(SaveFileDialog1.FileName)
        ' A visible browse list is rebuilt from the folder it shows, so a card saved there appears
        ' in it at once.
        If gpBrowse.Visible Then
            ListBox2.Items.Clear()
            Browse(sBrowseFolder)
        End If
    End Sub

    Friend Sub OpenMyCard(ByVal sPath As String)
        Dim fields() As TextBox = CardTextFields()
        Dim lines As List(Of String)
        Try
            ' A file that cannot be read is reported and the boxes keep their old text.
            lines = New List(Of String)(IO.File.ReadAllLines(sPath))
        Catch ex As Exception
            MessageBox.Show(ErrorToString, "Error message... ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        ' The file needs the 56 box lines plus the tip stop and jaw lines; a shorter file is
        ' refused before any box changes, and lines past the 58th are ignored.
        If lines.Count < fields.Length + 2 Then
            MessageBox.Show("The card file " & sPath & " is not complete.", "Error message... ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' Each option is set to whether the line equals its text, so at most one is checked, and
        ' any other text, an empty line included, clears all three.
        TipStopA.Checked = lines(6) = "A"
        TipStopB.Checked = lines(6) = "B"
        TipStopNo.Checked = lines(6) = "No"
        JawFace.Checked = lines(7) = "Face"
        JawBottom.Checked = lines(7) = "Bottom"
        lines.RemoveRange(6, 2)
        For i As Integer = 0 To fields.Length - 1
            fields(i).Text = lines(i)
        Next
        ' Filling the boxes can raise txtCutter_TextChanged and mark the card changed, so
        ' CardFiled must come after the loop to leave the opened card marked as saved.
        CardFiled(sPath)
    End Sub

    ''' <summary>
    ''' A card just opened or saved has no unsaved changes, and is the one that "Open last card
    ''' file on Startup" opens.
    ''' </summary>
    Private Sub CardFiled(ByVal sPath As String)
        SaveSetting(My.Settings.MyAppName, "Startup", "LastCard", sPath)
        ' Clearing the flag and disabling both save commands undoes what CardChanged sets.
        Dirty = False
        SaveToolStripButton.Enabled = False
        SaveToolStripMenuItem.Enabled = False
    End Sub

    Private Sub OpenCardAndView(ByVal sPath As String)
        OpenMyCard(sPath)
        ' Redraw the card only if that was already the way the user was viewing
        If PictureBox2.Visible Then ViewCard()
    End Sub

    Friend Sub ClearCardInformation()
        ' Empties all 56 card boxes; a box that was already empty raises no TextChanged.
        For Each field As TextBox In CardTextFields()
            field.Clear()
        Next
        ' Unchecks every tip stop, jaw side and jaw type option, so TipStop and JawSide return
        ' empty until one is picked again.
        For Each choice As RadioButton In {TipStopA, TipStopB, TipStopNo, JawFace, JawBottom, optJawA, optJawB}
            choice.Checked = False
        Next
    End Sub

    Friend Sub InputCardInformation()
        ' Only switches to the input tab, which also hides the card through
        ' TabControl1_SelectedIndexChanged.
        TabControl1.SelectedTab = TabPage1
    End Sub

    Private Sub CardChanged()
        ' Sets the changed flag and enables both save commands; CardFiled is the counterpart that
        ' clears them.
        Dirty = True
        SaveToolStripButton.Enabled = True
        SaveToolStripMenuItem.Enabled = True
    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click, SaveToolStripButton.Click
        SaveCard()
    End Sub

    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click, OpenToolStripButton.Click
        OpenFileDialog1.InitialDirectory = GetSetting(My.Settings.MyAppName, "Startup", "DefaultFolder", "")
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then OpenCardAndView(OpenFileDialog1.FileName)
    End Sub

    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        Me.Close()
    End Sub

    Private Sub ViewCardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewCardToolStripMenuItem.Click
        ViewCard()
        Button9.Text = "Card Input"
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' The caption records which view the button switches to: "View Card" means the input page
        ' is showing, any other caption sends the user back to it.
        If Button9.Text = "View Card" Then
            ViewCardToolStripMenuItem_Click(sender, e)
        Else
            CardInputToolStripMenuItem_Click(sender, e)
        End If
    End Sub

    Friend Sub Browse(ByVal sFolder As String)
        ' The folder is recorded before the check, so a later save or delete rebuilds the list
        ' from it even when it did not exist.
        sBrowseFolder = sFolder
        ' A missing folder adds nothing and raises no error; the callers clear the list first, so
        ' it stays empty.
        If Not IO.Directory.Exists(sFolder) Then Exit Sub
        For Each sFile As String In IO.Directory.GetFiles(sFolder, "*.crd")
            ' Names are listed without the ".crd" extension, and BrowsedCard adds it back to
            ' rebuild the path; GetFiles promises no order.
            ListBox2.Items.Add(IO.Path.GetFileNameWithoutExtension(sFile))
        Next
    End Sub

    Private Function BrowsedCard() As String
        ' Needs a selected item: the listed name "57" becomes 57.crd in the recorded browse
        ' folder.
        Return IO.Path.Combine(sBrowseFolder, ListBox2.SelectedItem.ToString & ".crd")
    End Function

    Private Sub BrowseCards_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseCards.Click
        ' The caption says what this click does: "Browse" shows the list, rebuilt from the default
        ' folder, and any other caption hides it.
        Dim bShow As Boolean = BrowseCards.Text = "Browse"
        If bShow Then
            ListBox2.Items.Clear()
            Browse(GetSetting(My.Settings.MyAppName, "Startup", "DefaultFolder", ""))
        End If
        BrowseCards.Text = If(bShow, "Hide Browse", "Browse")
        gpLogo.Visible = Not bShow
        gpBrowse.Visible = bShow
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        ' Clearing the list for a rebuild can raise this event with nothing selected, which the
        ' check skips; picking a name opens that card and redraws it only in card view.
        If ListBox2.SelectedItem IsNot Nothing Then OpenCardAndView(BrowsedCard())
    End Sub

    Private Sub DeleteCard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteCard.Click
        If ListBox2.SelectedItem Is Nothing Then Exit Sub
        ' Deletes only after a Yes, then rebuilds the list from the recorded folder so the name
        ' disappears; the boxes keep whatever card was loaded.
        If MessageBox.Show("Delete the card " & ListBox2.SelectedItem.ToString & "?", "Delete Card", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            IO.File.Delete(BrowsedCard())
            ListBox2.Items.Clear()
            Browse(sBrowseFolder)
        End If
    End Sub

    Private Sub txtSecondDepth_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSecondDepth.TextChanged
        If Not String.IsNullOrEmpty(txtSecondDepth.Text) Then
            ' Same rule as the space increment: depths of .335 and .320 give a step of about .015,
            ' with no sign.
            txtDepthInc.Text = Math.Abs(Val(txtFirstDepth.Text) - Val(txtSecondDepth.Text))
        End If
    End Sub

    Private Sub btnApplyDepths_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApplyDepths.Click
        ' txtDepthInc holds a size; the sign comes from comparing the two depths.
        Dim dStep As Double = Val(txtDepthInc.Text)
        ' Depths step down from the first unless the second depth is the larger
        If Val(txtSecondDepth.Text) < Val(txtFirstDepth.Text) Then dStep = -dStep
        ' Example: first .335, second .320 and four depths put .335, .320, .305 and .290 in the
        ' first four depth boxes and empty the other seven. The count text passes through Val and
        ' is rounded to a whole number on its way into FillSeries.
        FillSeries(DepthFields(), Val(txtFirstDepth.Text), dStep, Val(txtNumberOfDepths.Text), ".000")
        ' Depth numbers count from 1 when radio1 is checked and from 0 otherwise, one per filled
        ' depth: 1 to 4 or 0 to 3 in the example above.
        FillSeries(DepthNumberFields(), If(radio1.Checked, 1, 0), 1, Val(txtNumberOfDepths.Text), "0")
    End Sub

    Private Sub btnApplySpaces_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnApplySpaces.Click
        ' First .150, increment .015 and three spaces fill .150, .165 and .180.
        FillSeries(SpaceFields(), Val(txtFirstSpace.Text), Val(txtSpaceInc.Text), Val(txtNumberOfSpaces.Text), ".000")
    End Sub

    ''' <summary>
    ''' Writes count values into the boxes, from first on by stepBy, and empties the boxes after them.
    ''' </summary>
    Private Sub FillSeries(ByVal boxes() As TextBox, ByVal first As Double, ByVal stepBy As Double, ByVal count As Integer, ByVal sFormat As String)
        ' Boxes past count are emptied, a count above the number of boxes fills them all, and a
        ' count of 0 or less empties them all. Each value is first plus i steps rather than a
        ' running sum, and Format rounds it, so floating-point error neither builds up nor shows;
        ' ".000" gives three decimals with no leading zero.
        For i As Integer = 0 To boxes.Length - 1
            boxes(i).Text = If(i < count, Format(first + i * stepBy, sFormat), "")
        Next
    End Sub

    Friend Sub ViewCard()
        ' Selecting the card tab and showing PictureBox2 makes its Visible flag mark the card
        ' view; Refresh forces an immediate repaint, so DrawCard runs with the current boxes and
        ' colors.
        TabControl1.SelectedTab = TabPage2
        PictureBox2.Visible = True
        PictureBox2.Refresh()
    End Sub

    Friend Sub Print()
        PrintDialog1.Document = PrintDocument1
        ' PrintPage draws the card and asks for no further page, so one page is printed.
        If PrintDialog1.ShowDialog() = DialogResult.OK Then PrintDocument1.Print()
    End Sub

    Private Sub PictureBox2_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PictureBox2.Paint
        ' The screen counts in pixels; the card in hundredths of an inch, as a printer does
        e.Graphics.ScaleTransform(e.Graphics.DpiX / 100, e.Graphics.DpiY / 100)
        ' Example: at 96 dots per inch the scale is .96, so the card's 460-unit width becomes
        ' about 442 pixels; a printer's Graphics already counts in hundredths of an inch, so
        ' PrintPage draws without this step.
        DrawCard(e.Graphics)
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The card is drawn first so that the demo mark, drawn after it, lies on top.
        DrawCard(e.Graphics)
        ' An evaluation prints the demo mark across the card
        Dim lic As CryptoLicense = Me.CreateLicense()
        lic.Load()
        If (lic.IsEvaluationLicense()) Then
            Using mark As New Font("Arial", 24, FontStyle.Bold)
                ' The mark starts at (60, 110) in card units, and 24 points become about 33 units
                ' of height.
                DrawText(e.Graphics, LabDemo.Text, mark, Brushes.Red, 60, 110)
            End Using
        End If
    End Sub

    ''' <summary>
    ''' Draws the card from the input page in hundredths of an inch, the printer's own unit, so that
    ''' the printed card is true to size and lies over a key: the key's shoulder is at X0 and the bottom of its blade at
    ''' YBase, each space is a line at its distance from the shoulder and each depth a line at its
    ''' height above the bottom. NumericUpDown1 and 2 scale the card (percent) and NumericUpDown3 and
    ''' 4 move it (hundredths of an inch) to calibrate a screen or a printer.
    ''' </summary>
    Private Sub DrawCard(ByVal g As Graphics)
        ' X0 and YBase are in hundredths of an inch from the card's corner: the shoulder line sits
        ' .80 inch in and the blade bottom 1.95 inches down, so a space of .150 draws at x 95 and
        ' a depth of .320 at y 163.
        Const X0 As Single = 80, YBase As Single = 195
        ' Both start as Nothing and are handed, with a part's color name, to GetColor or
        ' GetFontColor before each part is drawn.
        Dim myPen As Pen = Nothing
        Dim myBrush As SolidBrush = Nothing
        Using small As New Font("Arial", 5), plain As New Font("Arial", 6), bold As New Font("Arial", 9, FontStyle.Bold)
            ' Each new transform applies before those already set, so points are scaled first and
            ' moved afterwards: the offset stays in hundredths of an inch whatever the scale, and
            ' scaling works about the card's corner. NumericUpDown1 at 102 widens everything by
            ' 2%, while NumericUpDown3 at 5 moves it .05 inch right.
            g.TranslateTransform(NumericUpDown3.Value, NumericUpDown4.Value)
            g.ScaleTransform(NumericUpDown1.Value / 100, NumericUpDown2.Value / 100)

            GetColor(OutlineColor, myPen)
            ' The outline is 4.60 by 2.45 inches from (5, 5); the side title box shares its left
            ' edge and is .35 inch wide.
            g.DrawRectangle(myPen, 5, 5, 460, 245)
            GetColor(SideTitleBox, myPen)
            g.DrawRectangle(myPen, 5, 5, 35, 245)
            GetFontColor(SideTitle, myBrush)
            ' The card number and code series run down the side box; Trim drops the spacing when
            ' either is empty, so "57" alone draws as "57".
            DrawVertical(g, Trim(txtCardNumber.Text & "   " & txtCodeSeries.Text), bold, myBrush, 30, 12)

            Dim titles As New List(Of String)
            ' Each filled field adds one title, and String.Join puts five spaces between them, as
            ' in "Blanks: X     Cutter: Y"; an empty field leaves no gap.
            If txtBlanks.Text > "" Then titles.Add("Blanks: " & txtBlanks.Text)
            If txtCutter.Text > "" Then titles.Add("Cutter: " & txtCutter.Text)
            If txtJawType.Text > "" Then titles.Add("Jaw: " & txtJawType.Text)
            If TipStop() > "" Then titles.Add("Tip stop: " & TipStop())
            If JawSide() > "" Then titles.Add(JawSide())
            GetFontColor(TopTitles, myBrush)
            DrawText(g, txtCardTitle.Text, bold, myBrush, 50, 10)
            DrawText(g, String.Join("     ", titles), plain, myBrush, 50, 26)

            GetFontColor(NotesText, myBrush)
            ' DrawLines steps 8 units a line, so each three-line group covers y 38 to 54, the A
            ' notes from x 50 and the B notes from x 200.
            DrawLines(g, {txtNotesA1, txtNotesA2, txtNotesA3}, plain, myBrush, 50, 38)
            DrawLines(g, {txtNotesB1, txtNotesB2, txtNotesB3}, plain, myBrush, 200, 38)
            GetFontColor(GeneralText, myBrush)
            ' The nine general notes stand at the right, from y 70 down to 134.
            DrawLines(g, {txtNotes1, txtNotes2, txtNotes3, txtNotes4, txtNotes5, txtNotes6, txtNotes7, txtNotes8, txtNotes9}, plain, myBrush, 345, 70)
            GetFontColor(SpecialNotesText, myBrush)
            ' The special notes run along the bottom, from y 224 to 240, inside the outline's
            ' bottom edge at 250.
            DrawLines(g, {txtSpecialNotes1, txtSpecialNotes2, txtSpecialNotes3}, plain, myBrush, 50, 224)

            ' The spaces: a line each, its number above and its value below
            Dim spaces() As TextBox = SpaceFields()
            Dim xs As New List(Of Single)
            ' Boxes whose text is not numeric are skipped but keep their place, so a space in the
            ' fourth box is numbered 4 even when the third is empty.
            For i As Integer = 0 To spaces.Length - 1
                If IsNumeric(spaces(i).Text) Then
                    ' A space in inches times 100 is its distance from the shoulder in card units;
                    ' its line runs from 90 units above the blade bottom down to it.
                    Dim x As Single = X0 + Val(spaces(i).Text) * 100
                    xs.Add(x)
                    GetColor(SpaceLines, myPen)
                    g.DrawLine(myPen, x, YBase - 90, x, YBase)
                    GetFontColor(SpaceNumbers, myBrush)
                    ' The space number sits 110 units above the blade bottom, 20 above the top of
                    ' its line, shifted 3 units left.
                    DrawText(g, CStr(i + 1), small, myBrush, x - 3, YBase - 110)
                    GetFontColor(TextNumbers, myBrush)
                    ' The value is written downwards just right of the line, starting 2 units
                    ' below the blade bottom.
                    DrawVertical(g, spaces(i).Text, small, myBrush, x + 4, YBase + 2)
                End If
            Next
            ' A single space gives the arc no width, so it takes two or more.
            If xs.Count > 1 Then
                GetColor(ArcSpaces, myPen)
                ' The ellipse spans the outermost space lines from 100 to 80 units above the blade
                ' bottom; sweeping 180 degrees from 180 draws its upper half, whose ends land at
                ' 90 units up, on the tops of the outermost lines.
                g.DrawArc(myPen, xs.Min, YBase - 100, xs.Max - xs.Min, 20, 180, 180)
            End If

            ' The depths: a line each across the spaces, its value left and its number right
            Dim xEnd As Single = Math.Min(If(xs.Count > 0, xs.Max + 15, X0 + 100), 300)
            Dim depths() As TextBox = DepthFields(), numbers() As TextBox = DepthNumberFields()
            Dim ys As New List(Of Single)
            For i As Integer = 0 To depths.Length - 1
                If IsNumeric(depths(i).Text) Then
                    ' Depths are heights above the blade bottom: .320 draws 32 units up, at y 163.
                    Dim y As Single = YBase - Val(depths(i).Text) * 100
                    ys.Add(y)
                    GetColor(DepthLines, myPen)
                    ' The lines end at xEnd: 15 units past the last space line, or 1 inch past the
                    ' shoulder when no space is numeric, and never beyond x 300; spaces .150 and
                    ' .300 give 110 + 15 = 125.
                    g.DrawLine(myPen, X0 - 10, y, xEnd, y)
                    GetFontColor(DepthNumbers, myBrush)
                    ' Even and odd depths alternate between 10 and 20 units past the line end,
                    ' staggering neighbouring labels; y - 3 lifts the small text, about 7 units
                    ' tall, by roughly half its height.
                    DrawText(g, numbers(i).Text, small, myBrush, xEnd + 10 + (i Mod 2) * 10, y - 3)
                    GetFontColor(TextNumbers, myBrush)
                    ' Depth values go in the gap between the side box and the shoulder, at x 42 or
                    ' 55 by the same alternation.
                    DrawText(g, depths(i).Text, small, myBrush, 42 + (i Mod 2) * 13, y - 3)
                End If
            Next
            If ys.Count > 1 Then
                GetColor(ArcDepths, myPen)
                ' A 16-unit-wide ellipse centred on the line ends spans the highest to the lowest
                ' depth; from 270 degrees a 180-degree sweep runs clockwise through 0, drawing its
                ' right half, which reaches 8 units past xEnd.
                g.DrawArc(myPen, xEnd - 8, ys.Min, 16, ys.Max - ys.Min, 270, 180)
            End If

            ' The micrometer: a tick every .010", a longer one every .050", a figure every .100"
            If MicrometerToolStripMenuItem.Checked Then
                ' One unit is .01 inch, so i from 0 to 380 covers 3.80 inches from the shoulder.
                For i As Integer = 0 To 380
                    ' Every tick starts at y 60; every fifth reaches 66 instead of 63.
                    g.DrawLine(Pens.Black, X0 + i, 60, X0 + i, If(i Mod 5 = 0, 66, 63))
                    ' At i = 150 the figure "1.5" is drawn at x 226, 4 units left of its tick.
                    If i Mod 10 = 0 Then DrawText(g, Format(i / 100, "0.0"), small, Brushes.Black, X0 + i - 4, 67)
                Next
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Draws text downwards from (x, y), its tops to the left.
    ''' </summary>
    Private Sub DrawVertical(ByVal g As Graphics, ByVal text As String, ByVal myFont As Font, ByVal myBrush As Brush, ByVal x As Single, ByVal y As Single)
        ' Saving the graphics state and restoring it afterwards keeps the move and the rotation
        ' from affecting anything drawn later.
        Dim state As Drawing2D.GraphicsState = g.Save()
        g.TranslateTransform(x, y)
        ' A 90-degree turn is clockwise in screen coordinates, so the text runs down from (x, y).
        g.RotateTransform(90)
        DrawText(g, text, myFont, myBrush, 0, 0)
        g.Restore(state)
    End Sub

    ''' <summary>
    ''' Draws text as a shape in the card's units, so that it stands where the lines do on the
    ''' screen and on paper alike (Mono's printer places drawn strings in points).
    ''' </summary>
    Private Sub DrawText(ByVal g As Graphics, ByVal text As String, ByVal myFont As Font, ByVal myBrush As Brush, ByVal x As Single, ByVal y As Single)
        Using path As New Drawing2D.GraphicsPath()
            ' The path is sized in the card's unit, points times 100/72, so a 9-point font is 12.5
            ' units tall and a 5-point font about 6.9; (x, y) is the top left of the text's layout
            ' box, and the current transform scales the path like any line.
            path.AddString(text, myFont.FontFamily, myFont.Style, myFont.SizeInPoints * 100 / 72, New PointF(x, y), StringFormat.GenericDefault)
            g.FillPath(myBrush, path)
        End Using
    End Sub

    Private Sub DrawLines(ByVal g As Graphics, ByVal fields() As TextBox, ByVal myFont As Font, ByVal myBrush As Brush, ByVal x As Single, ByVal y As Single)
        For i As Integer = 0 To fields.Length - 1
            ' Each line is drawn 8 units below the one before; a 6-point font is about 8.3 units
            ' tall, so the lines nearly touch, and an empty box draws nothing but keeps its place.
            DrawText(g, fields(i).Text, myFont, myBrush, x, y + i * 8)
        Next
    End Sub

End Class
