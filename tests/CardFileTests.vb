''' <summary>Cards as files: first run, demo data, save and open, auto-fill, browse and delete.</summary>
Public Class CardFileTests

    <Fact>
    Public Sub FirstRunInstallsTheDefaultCardsAndDemoDataLoads57()
        Ui.Run(Sub()
                   Try
                       ' DeleteSetting throws ArgumentException when nothing is stored, so a run
                       ' on a machine that has never started the program still goes on to the
                       ' first-run path.
                       DeleteSetting("Create-A-Card", "Startup", "DefaultFolder")
                   Catch ex As ArgumentException
                   End Try
                   ' The install folder under My Documents is removed as well, so the start below
                   ' must copy the cards in rather than find them there already.
                   Dim installed As String = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DorneRen Security Software"
                   If IO.Directory.Exists(installed) Then IO.Directory.Delete(installed, True)
                   Using dialogs As New Dialogs()
                       Dim main As Form1 = StartForm1()
                       Assert.Contains(dialogs.Messages, Function(m) m.Contains("Code Cards have been successfully installed"))
                       ' The three default cards are compared by name, sorted, so the order the
                       ' file system lists them in cannot fail the test.
                       Assert.Equal({"12.crd", "57.crd", "88.crd"}, IO.Directory.GetFiles(CardFolder()).Select(AddressOf IO.Path.GetFileName).OrderBy(Function(n) n))
                       main.DemoDataToolStripMenuItem.PerformClick()
                       ' Demo data opens card 57, whose second space reads .301; the browse test
                       ' below expects the same value from that card.
                       Assert.Equal(".301", main.TextBox2.Text)
                       Assert.Equal("57", main.txtCardNumber.Text)
                       main.Close()

                       ' The cards are there already: a start with no stored folder, then Restore
                       Dim folder As String = CardFolder()
                       ' The second start finds no stored folder, but this time the cards already
                       ' exist in the install folder.
                       DeleteSetting("Create-A-Card", "Startup", "DefaultFolder")
                       ' Messages are cleared so the checks below see only what this start and the
                       ' Restore click show.
                       dialogs.Messages.Clear()
                       StartForm1().Close()
                       Dim options As New frmOptions()
                       options.Show()
                       ' Button.PerformClick does nothing while the button cannot be selected, so
                       ' the hidden Restore button is shown first.
                       options.Button2.Visible = True
                       options.Button2.PerformClick()
                       options.Close()
                       ' The folder setting written by the restore is the same path as the first
                       ' run's.
                       Assert.Equal(folder, CardFolder())
                       Assert.Equal({"12.crd", "57.crd", "88.crd"}, IO.Directory.GetFiles(folder).Select(AddressOf IO.Path.GetFileName).OrderBy(Function(n) n))
                       Assert.Contains(dialogs.Messages, Function(m) m.Contains("Code Cards have been successfully installed"))
                       Assert.Contains(dialogs.Messages, Function(m) m.Contains("Card files have been successfully installed"))
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub SavedCardOpensAgainFieldForFieldAndAtTheNextStart()
        Ui.Run(Sub()
                   Using dialogs As New Dialogs()
                       Dim main As Form1 = StartForm1()
                       Dim boxes As TextBox() = AllTextBoxes(main.TabPage1)
                       For i As Integer = 0 To boxes.Length - 1
                           boxes(i).Text = "v" & i
                       Next
                       main.TipStopB.Checked = True
                       main.JawBottom.Checked = True
                       ' Changing the cutter options alone marks the card as changed.
                       Assert.True(main.SaveToolStripButton.Enabled) ' the cutter changed

                       ' With FileName set, Dialogs types this path into the save dialog and
                       ' presses its default button.
                       dialogs.FileName = IO.Path.Combine(Cards.NewFolder(), "typed.crd")
                       main.SaveCardAsToolStripMenuItem.PerformClick()
                       ' A save makes the card unchanged again.
                       Assert.False(main.SaveToolStripButton.Enabled)
                       main.NewToolStripButton.PerformClick()
                       Assert.All(boxes, Sub(box) Assert.Equal("", box.Text))
                       Assert.False(main.TipStopB.Checked)

                       main.OpenMyCard(dialogs.FileName)
                       For i As Integer = 0 To boxes.Length - 1
                           Assert.Equal("v" & i, boxes(i).Text)
                       Next
                       Assert.True(main.TipStopB.Checked)
                       Assert.True(main.JawBottom.Checked)
                       main.Close()

                       ' ShowLastCard makes the next start reopen the last saved card; it is set
                       ' back to False right after that start so that later tests start empty.
                       SaveSetting("Create-A-Card", "Startup", "ShowLastCard", "True")
                       Dim again As Form1 = StartForm1()
                       SaveSetting("Create-A-Card", "Startup", "ShowLastCard", "False")
                       ' "v0" went into the first box in page order, which this expects to be the
                       ' card number.
                       Assert.Equal("v0", again.txtCardNumber.Text)
                       again.Close()
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub MissingOrShortCardFileIsReported()
        Ui.Run(Sub()
                   Using dialogs As New Dialogs()
                       Dim main As Form1 = StartForm1()
                       Dim folder As String = Cards.NewFolder()
                       Dim shortCard As String = IO.Path.Combine(folder, "short.crd")
                       dialogs.Messages.Clear()
                       ' This card has only two lines, fewer than a full card holds.
                       IO.File.WriteAllLines(shortCard, {"99", "Cut short"})
                       ' A known card number shows whether either failed load changed the window.
                       main.txtCardNumber.Text = "12"
                       main.OpenMyCard(shortCard)
                       main.OpenMyCard(IO.Path.Combine(folder, "none.crd"))
                       Assert.Equal("12", main.txtCardNumber.Text)
                       ' There is one message for each bad file; the first, for the short file,
                       ' says it is not complete.
                       Assert.Equal(2, dialogs.Messages.Count)
                       Assert.Contains("is not complete", dialogs.Messages(0))
                       main.Close()
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub AutoFillWritesTheSeriesAndEmptiesTheRest()
        Ui.Run(Sub()
                   Using dialogs As New Dialogs()
                       Dim main As Form1 = StartForm1()
                       main.TabControl2.SelectedTab = main.TabPage5
                       main.txtFirstDepth.Text = ".330"
                       main.txtSecondDepth.Text = ".312"
                       main.txtNumberOfDepths.Text = "4"
                       main.radio1.Checked = True
                       main.TextBox15.Text = "old"
                       ' The step is .312 − .330 = −.018, giving .330, .312, .294, .276 for four
                       ' depths; the fifth box is emptied.
                       main.btnApplyDepths.PerformClick()
                       Assert.Equal({".330", ".312", ".294", ".276", ""}, {main.TextBox11.Text, main.TextBox12.Text, main.TextBox13.Text, main.TextBox14.Text, main.TextBox15.Text})
                       ' Each filled depth also gets its number, 1 to 4, and the unused fifth
                       ' number box is emptied.
                       Assert.Equal({"1", "2", "3", "4", ""}, {main.TextBox22.Text, main.TextBox23.Text, main.TextBox24.Text, main.TextBox25.Text, main.TextBox26.Text})

                       main.txtFirstSpace.Text = ".185"
                       main.txtSecondSpace.Text = ".301"
                       main.txtNumberOfSpaces.Text = "3"
                       main.TextBox4.Text = "old"
                       main.btnApplySpaces.PerformClick()
                       ' The step .301 − .185 = .116 gives .417 for the third space, and the
                       ' fourth box is emptied.
                       Assert.Equal({".185", ".301", ".417", ""}, {main.TextBox1.Text, main.TextBox2.Text, main.TextBox3.Text, main.TextBox4.Text})
                       main.Close()
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub BrowseListsTheFolderAndDeleteAsksFirst()
        Ui.Run(Sub()
                   Using dialogs As New Dialogs()
                       ' Only cards 12 and 57 are copied, so the list must show exactly those two,
                       ' without the .crd extension.
                       Dim folder As String = Cards.NewFolder("12", "57")
                       SaveSetting("Create-A-Card", "Startup", "DefaultFolder", folder)
                       Dim main As Form1 = StartForm1()
                       main.TabControl2.SelectedTab = main.TabPage8
                       main.BrowseCards.PerformClick()
                       Assert.True(main.gpBrowse.Visible)
                       Assert.Equal({"12", "57"}, main.ListBox2.Items.Cast(Of String))

                       main.ListBox2.SelectedItem = "57"
                       ' Selecting a list entry opens that card at once.
                       Assert.Equal(".301", main.TextBox2.Text)
                       ' Answering No keeps the file, and answering Yes deletes it and removes it
                       ' from the list.
                       dialogs.Answer = DialogResult.No
                       main.DeleteCard.PerformClick()
                       Assert.True(IO.File.Exists(IO.Path.Combine(folder, "57.crd")))
                       dialogs.Answer = DialogResult.Yes
                       main.DeleteCard.PerformClick()
                       Assert.False(IO.File.Exists(IO.Path.Combine(folder, "57.crd")))
                       Assert.Equal({"12"}, main.ListBox2.Items.Cast(Of String))
                       ' Cancelling the folder dialog leaves the stored folder as it was.
                       dialogs.Answer = DialogResult.Cancel
                       main.Button2.PerformClick() ' Change folder, then Cancel
                       Assert.Equal(folder, CardFolder())

                       ' The Browse button toggles, so a second click hides the panel.
                       main.BrowseCards.PerformClick()
                       Assert.False(main.gpBrowse.Visible)
                       main.Close()
                   End Using
               End Sub)
    End Sub

    ''' <summary>Every text box of a page, the card's fields, in the order the page holds them.</summary>
    Private Shared Function AllTextBoxes(ByVal parent As Control) As TextBox()
        ' Boxes are gathered depth first, each control before its own children, in the Controls
        ' order of each parent.
        Dim found As New List(Of TextBox)
        For Each child As Control In parent.Controls
            ' Visible reads false for any box whose parent chain is hidden, so only boxes shown on
            ' the page are gathered.
            If TypeOf child Is TextBox AndAlso child.Visible Then found.Add(child)
            found.AddRange(AllTextBoxes(child))
        Next
        Return found.ToArray()
    End Function
End Class
