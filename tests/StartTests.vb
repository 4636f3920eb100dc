''' <summary>The program's start, its main window and what it restores from the last run.</summary>
Public Class StartTests

    ''' <summary>
    ''' OnCreateMainForm is protected in the generated application class; this subclass calls it to
    ''' get the window the program itself would start with.
    ''' </summary>
    Private Class StartUp
        Inherits Global.Create_a_Card_2010.My.MyApplication

        Public Function CreateMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub ProgramStartLoadsForm1AsAnEvaluation()
        Ui.Run(Sub()
                   Using dialogs As New Dialogs()
                       Dim main As Form = New StartUp().CreateMainForm()
                       Assert.IsType(Of Form1)(main)
                       main.Show()
                       ' DoEvents lets the window's Load handler run before its state is checked.
                       Application.DoEvents()
                       Dim window As Form1 = main
                       ' The licensing class reports an evaluation licence, so the demo label and
                       ' the Buy Now button show.
                       Assert.True(window.LabDemoMode.Visible)
                       Assert.True(window.BtnBuyNow.Visible)
                       ' Assert.All also passes when no message was shown; any message that does
                       ' appear must be the install notice.
                       Assert.All(dialogs.Messages, Sub(m) Assert.Contains("successfully installed", m)) ' a first run's only message
                       main.Close()
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub WindowHasItsPagesMenusAndWiredButtons()
        Ui.Run(Sub()
                   Using dialogs As New Dialogs()
                       Dim main As Form1 = StartForm1()
                       Assert.Equal({"Card Input", "View Card"}, main.TabControl1.TabPages.Cast(Of TabPage).Select(Function(p) p.Text))
                       Assert.Equal({"Calibrate", "Auto-fill", "Browse", "Colors"}, main.TabControl2.TabPages.Cast(Of TabPage).Select(Function(p) p.Text))
                       Assert.Equal({"&File", "&Edit", "&View", "&Help"}, main.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text))
                       ' ListBox1 lists the 14 parts of the card that can be coloured.
                       Assert.Equal(14, main.ListBox1.Items.Count)
                       Assert.Same(main.TabPage1, main.TabControl1.SelectedTab)

                       ' Button9 switches between the two main pages, and its text names the page
                       ' it will switch to next.
                       main.Button9.PerformClick()
                       Assert.Same(main.TabPage2, main.TabControl1.SelectedTab)
                       Assert.True(main.PictureBox2.Visible)
                       Assert.Equal("Card Input", main.Button9.Text)
                       main.Button9.PerformClick()
                       Assert.Same(main.TabPage1, main.TabControl1.SelectedTab)
                       Assert.Equal("View Card", main.Button9.Text)
                       main.ViewCardToolStripMenuItem.PerformClick()
                       Assert.Same(main.TabPage2, main.TabControl1.SelectedTab)
                       main.Close()
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub SavedOptionsAndColoursComeBackAtTheNextStart()
        Ui.Run(Sub()
                   Using dialogs As New Dialogs()
                       Dim folder As String = Cards.NewFolder("57")
                       Dim options As New frmOptions()
                       options.Show()
                       options.txtDefaultFolder.Text = folder
                       options.ckBrowse.Checked = True
                       ' Saving the options stores the card folder and a browse panel that is
                       ' shown at start.
                       options.btnCloseSave.PerformClick()

                       Dim first As Form1 = StartForm1()
                       first.TabControl2.SelectedTab = first.TabPage10
                       first.ComboBox1.SelectedItem = "Reds"
                       ' Reds is saved, Blues is chosen over it, and Button1 brings the saved
                       ' colours back.
                       first.btnSaveColors.PerformClick()
                       first.ComboBox1.SelectedItem = "Blues"
                       first.Button1.PerformClick() ' the saved colours again
                       first.ListBox1.SelectedItem = "Space lines"
                       Assert.Equal("Red", first.ListBox3.SelectedItem)
                       ' Greens is chosen but not saved, so the next start must still show Reds.
                       first.ComboBox1.SelectedItem = "Greens"
                       first.Close()

                       Dim second As Form1 = StartForm1()
                       second.ListBox1.SelectedItem = "Outline"
                       Assert.Equal("Red", second.ListBox3.SelectedItem)
                       ' The stored option opens the browse panel at start, listing the one card
                       ' in the folder.
                       Assert.True(second.gpBrowse.Visible)
                       Assert.Equal("Hide Browse", second.BrowseCards.Text)
                       Assert.Equal({"57"}, second.ListBox2.Items.Cast(Of String))
                       second.Close()
                       ' ShowBrowse is reset so that later tests start without the browse panel.
                       SaveSetting("Create-A-Card", "Startup", "ShowBrowse", "False")
                   End Using
               End Sub)
    End Sub
End Class
