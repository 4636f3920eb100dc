<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Windows Forms designer maintains this file and may overwrite hand edits when it
    ''' regenerates the code, so add or change controls through the designer. Non-control components
    ''' such as dialogs are normally registered in this container so that they are disposed along
    ''' with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer: creates every control with its parent, place and text.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.FileToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.EditToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveCardAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPreviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClearCardInputToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewCardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CardInputToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MicrometerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.DemoDataToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.toolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.GetSupportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.EnterLicenseKeyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtCardNumber = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtCardTitle = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtCodeSeries = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtBlanks = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtCutter = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtJawType = New System.Windows.Forms.TextBox()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.optJawA = New System.Windows.Forms.RadioButton()
        Me.optJawB = New System.Windows.Forms.RadioButton()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.TipStopA = New System.Windows.Forms.RadioButton()
        Me.TipStopB = New System.Windows.Forms.RadioButton()
        Me.TipStopNo = New System.Windows.Forms.RadioButton()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.JawFace = New System.Windows.Forms.RadioButton()
        Me.JawBottom = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.txtNotes1 = New System.Windows.Forms.TextBox()
        Me.txtNotes2 = New System.Windows.Forms.TextBox()
        Me.txtNotes3 = New System.Windows.Forms.TextBox()
        Me.txtNotes4 = New System.Windows.Forms.TextBox()
        Me.txtNotes5 = New System.Windows.Forms.TextBox()
        Me.txtNotes6 = New System.Windows.Forms.TextBox()
        Me.txtNotes7 = New System.Windows.Forms.TextBox()
        Me.txtNotes8 = New System.Windows.Forms.TextBox()
        Me.txtNotes9 = New System.Windows.Forms.TextBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.txtNotesA1 = New System.Windows.Forms.TextBox()
        Me.txtNotesA2 = New System.Windows.Forms.TextBox()
        Me.txtNotesA3 = New System.Windows.Forms.TextBox()
        Me.txtNotesB1 = New System.Windows.Forms.TextBox()
        Me.txtNotesB2 = New System.Windows.Forms.TextBox()
        Me.txtNotesB3 = New System.Windows.Forms.TextBox()
        Me.txtSpecialNotes1 = New System.Windows.Forms.TextBox()
        Me.txtSpecialNotes2 = New System.Windows.Forms.TextBox()
        Me.txtSpecialNotes3 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.txtTest1 = New System.Windows.Forms.TextBox()
        Me.txtTest2 = New System.Windows.Forms.TextBox()
        Me.txtAdj1 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.LabDemo = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NumericUpDown3 = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NumericUpDown4 = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtFirstDepth = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtSecondDepth = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txtDepthInc = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txtNumberOfDepths = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.radio0 = New System.Windows.Forms.RadioButton()
        Me.radio1 = New System.Windows.Forms.RadioButton()
        Me.btnApplyDepths = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txtFirstSpace = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.txtSecondSpace = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.txtSpaceInc = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.txtNumberOfSpaces = New System.Windows.Forms.TextBox()
        Me.btnApplySpaces = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.BrowseCards = New System.Windows.Forms.Button()
        Me.gpBrowse = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.DeleteCard = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.gpLogo = New System.Windows.Forms.GroupBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.btnSaveColors = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.LabDemoMode = New System.Windows.Forms.Label()
        Me.BtnBuyNow = New System.Windows.Forms.Button()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem1, Me.EditToolStripMenuItem1, Me.ViewToolStripMenuItem, Me.HelpToolStripMenuItem2})
        Me.MenuStrip1.Name = "MenuStrip1"
        '
        'FileToolStripMenuItem1
        '
        Me.FileToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.OpenToolStripMenuItem, Me.toolStripSeparator7, Me.SaveToolStripMenuItem, Me.SaveCardAsToolStripMenuItem, Me.toolStripSeparator8, Me.PrintToolStripMenuItem1, Me.PrintPreviewToolStripMenuItem, Me.toolStripSeparator9, Me.ExitToolStripMenuItem1})
        Me.FileToolStripMenuItem1.Name = "FileToolStripMenuItem1"
        Me.FileToolStripMenuItem1.Text = "&File"
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.Text = "&New"
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Text = "&Open"
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Text = "&Save"
        Me.SaveCardAsToolStripMenuItem.Name = "SaveCardAsToolStripMenuItem"
        Me.SaveCardAsToolStripMenuItem.Text = "Save Card &As"
        Me.PrintToolStripMenuItem1.Name = "PrintToolStripMenuItem1"
        Me.PrintToolStripMenuItem1.Text = "&Print"
        Me.PrintPreviewToolStripMenuItem.Name = "PrintPreviewToolStripMenuItem"
        Me.PrintPreviewToolStripMenuItem.Text = "Print Pre&view"
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Text = "E&xit"
        '
        'EditToolStripMenuItem1
        '
        Me.EditToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ClearCardInputToolStripMenuItem, Me.ToolStripSeparator1, Me.OptionsToolStripMenuItem})
        Me.EditToolStripMenuItem1.Name = "EditToolStripMenuItem1"
        Me.EditToolStripMenuItem1.Text = "&Edit"
        Me.ClearCardInputToolStripMenuItem.Name = "ClearCardInputToolStripMenuItem"
        Me.ClearCardInputToolStripMenuItem.Text = "&Clear card input"
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Text = "&Options"
        '
        'ViewToolStripMenuItem
        '
        Me.ViewToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewCardToolStripMenuItem, Me.CardInputToolStripMenuItem, Me.MicrometerToolStripMenuItem, Me.ToolStripSeparator5, Me.DemoDataToolStripMenuItem})
        Me.ViewToolStripMenuItem.Name = "ViewToolStripMenuItem"
        Me.ViewToolStripMenuItem.Text = "&View"
        Me.ViewCardToolStripMenuItem.Name = "ViewCardToolStripMenuItem"
        Me.ViewCardToolStripMenuItem.Text = "&View card"
        Me.CardInputToolStripMenuItem.Name = "CardInputToolStripMenuItem"
        Me.CardInputToolStripMenuItem.Text = "Card &Input"
        Me.MicrometerToolStripMenuItem.Name = "MicrometerToolStripMenuItem"
        Me.MicrometerToolStripMenuItem.Text = "&Micrometer"
        Me.DemoDataToolStripMenuItem.Name = "DemoDataToolStripMenuItem"
        Me.DemoDataToolStripMenuItem.Text = "&Demo Data"
        '
        'HelpToolStripMenuItem2
        '
        Me.HelpToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.toolStripSeparator12, Me.GetSupportToolStripMenuItem, Me.ToolStripMenuItem1, Me.ToolStripSeparator10, Me.EnterLicenseKeyToolStripMenuItem, Me.ToolStripSeparator4, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem2.Name = "HelpToolStripMenuItem2"
        Me.HelpToolStripMenuItem2.Text = "&Help"
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.Text = "&Contents"
        Me.GetSupportToolStripMenuItem.Name = "GetSupportToolStripMenuItem"
        Me.GetSupportToolStripMenuItem.Text = "Get &Support"
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Text = "&Home page"
        Me.EnterLicenseKeyToolStripMenuItem.Name = "EnterLicenseKeyToolStripMenuItem"
        Me.EnterLicenseKeyToolStripMenuItem.Text = "Enter &License Key"
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Text = "&About"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButton, Me.OpenToolStripButton, Me.SaveToolStripButton, Me.PrintToolStripButton, Me.toolStripSeparator, Me.ToolStripButton2, Me.ToolStripSeparator6, Me.HelpToolStripButton})
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Text = "&New"
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Text = "&Open"
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Text = "&Save"
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Text = "&Print"
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Text = "Options"
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Text = "He&lp"
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(5, 52)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(560, 640)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        '
        'TabPage1
        '
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "Card Input"
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Controls.Add(Me.GroupBox12)
        Me.TabPage1.Controls.Add(Me.GroupBox8)
        Me.TabPage1.Controls.Add(Me.GroupBox11)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Controls.Add(Me.TabControl3)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Button7)
        Me.TabPage1.Controls.Add(Me.Button8)
        Me.TabPage1.Controls.Add(Me.txtTest1)
        Me.TabPage1.Controls.Add(Me.txtTest2)
        Me.TabPage1.Controls.Add(Me.txtAdj1)
        Me.TabPage1.Controls.Add(Me.TextBox33)
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        '
        'TabPage2
        '
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "View Card"
        Me.TabPage2.Controls.Add(Me.LabDemo)
        Me.TabPage2.Controls.Add(Me.PictureBox2)
        '
        'GroupBox5
        '
        Me.GroupBox5.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(540, 102)
        Me.GroupBox5.Text = "Card"
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.txtCardNumber)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.txtCardTitle)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.txtCodeSeries)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.txtBlanks)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.txtCutter)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.txtJawType)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(10, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Card number"
        '
        'txtCardNumber
        '
        Me.txtCardNumber.Location = New System.Drawing.Point(90, 19)
        Me.txtCardNumber.Name = "txtCardNumber"
        Me.txtCardNumber.Size = New System.Drawing.Size(90, 20)
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(190, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Title"
        '
        'txtCardTitle
        '
        Me.txtCardTitle.Location = New System.Drawing.Point(240, 19)
        Me.txtCardTitle.Name = "txtCardTitle"
        Me.txtCardTitle.Size = New System.Drawing.Size(290, 20)
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(10, 48)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Code series"
        '
        'txtCodeSeries
        '
        Me.txtCodeSeries.Location = New System.Drawing.Point(90, 45)
        Me.txtCodeSeries.Name = "txtCodeSeries"
        Me.txtCodeSeries.Size = New System.Drawing.Size(90, 20)
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(190, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "Blanks"
        '
        'txtBlanks
        '
        Me.txtBlanks.Location = New System.Drawing.Point(240, 45)
        Me.txtBlanks.Name = "txtBlanks"
        Me.txtBlanks.Size = New System.Drawing.Size(120, 20)
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(370, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "Cutter"
        '
        'txtCutter
        '
        Me.txtCutter.Location = New System.Drawing.Point(420, 45)
        Me.txtCutter.Name = "txtCutter"
        Me.txtCutter.Size = New System.Drawing.Size(110, 20)
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(10, 74)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Jaw type"
        '
        'txtJawType
        '
        Me.txtJawType.Location = New System.Drawing.Point(90, 71)
        Me.txtJawType.Name = "txtJawType"
        Me.txtJawType.Size = New System.Drawing.Size(40, 20)
        '
        'GroupBox12
        '
        Me.GroupBox12.Location = New System.Drawing.Point(6, 112)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(130, 48)
        Me.GroupBox12.Text = "Jaw type"
        Me.GroupBox12.Controls.Add(Me.optJawA)
        Me.GroupBox12.Controls.Add(Me.optJawB)
        '
        'optJawA
        '
        Me.optJawA.Location = New System.Drawing.Point(10, 20)
        Me.optJawA.Name = "optJawA"
        Me.optJawA.Size = New System.Drawing.Size(50, 20)
        Me.optJawA.Text = "A"
        '
        'optJawB
        '
        Me.optJawB.Location = New System.Drawing.Point(65, 20)
        Me.optJawB.Name = "optJawB"
        Me.optJawB.Size = New System.Drawing.Size(50, 20)
        Me.optJawB.Text = "B"
        '
        'GroupBox8
        '
        Me.GroupBox8.Location = New System.Drawing.Point(142, 112)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(200, 48)
        Me.GroupBox8.Text = "Tip stop"
        Me.GroupBox8.Controls.Add(Me.TipStopA)
        Me.GroupBox8.Controls.Add(Me.TipStopB)
        Me.GroupBox8.Controls.Add(Me.TipStopNo)
        '
        'TipStopA
        '
        Me.TipStopA.Location = New System.Drawing.Point(10, 20)
        Me.TipStopA.Name = "TipStopA"
        Me.TipStopA.Size = New System.Drawing.Size(45, 20)
        Me.TipStopA.Text = "A"
        '
        'TipStopB
        '
        Me.TipStopB.Location = New System.Drawing.Point(60, 20)
        Me.TipStopB.Name = "TipStopB"
        Me.TipStopB.Size = New System.Drawing.Size(45, 20)
        Me.TipStopB.Text = "B"
        '
        'TipStopNo
        '
        Me.TipStopNo.Location = New System.Drawing.Point(110, 20)
        Me.TipStopNo.Name = "TipStopNo"
        Me.TipStopNo.Size = New System.Drawing.Size(80, 20)
        Me.TipStopNo.Text = "None"
        '
        'GroupBox11
        '
        Me.GroupBox11.Location = New System.Drawing.Point(348, 112)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(198, 48)
        Me.GroupBox11.Text = "Jaw"
        Me.GroupBox11.Controls.Add(Me.JawFace)
        Me.GroupBox11.Controls.Add(Me.JawBottom)
        '
        'JawFace
        '
        Me.JawFace.Location = New System.Drawing.Point(10, 20)
        Me.JawFace.Name = "JawFace"
        Me.JawFace.Size = New System.Drawing.Size(70, 20)
        Me.JawFace.Text = "Face"
        '
        'JawBottom
        '
        Me.JawBottom.Location = New System.Drawing.Point(90, 20)
        Me.JawBottom.Name = "JawBottom"
        Me.JawBottom.Size = New System.Drawing.Size(90, 20)
        Me.JawBottom.Text = "Bottom"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(6, 164)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(150, 290)
        Me.GroupBox1.Text = "Spaces"
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Controls.Add(Me.TextBox6)
        Me.GroupBox1.Controls.Add(Me.TextBox7)
        Me.GroupBox1.Controls.Add(Me.TextBox8)
        Me.GroupBox1.Controls.Add(Me.TextBox9)
        Me.GroupBox1.Controls.Add(Me.TextBox10)
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(10, 20)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(120, 20)
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(10, 46)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(120, 20)
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(10, 72)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(120, 20)
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(10, 98)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(120, 20)
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(10, 124)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(120, 20)
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(10, 150)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(120, 20)
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(10, 176)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(120, 20)
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(10, 202)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(120, 20)
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(10, 228)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(120, 20)
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(10, 254)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(120, 20)
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(162, 164)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(384, 290)
        Me.GroupBox2.Text = "Depths"
        Me.GroupBox2.Controls.Add(Me.GroupBox3)
        Me.GroupBox2.Controls.Add(Me.GroupBox4)
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(8, 14)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(180, 270)
        Me.GroupBox3.Text = "Depth"
        Me.GroupBox3.Controls.Add(Me.TextBox11)
        Me.GroupBox3.Controls.Add(Me.TextBox12)
        Me.GroupBox3.Controls.Add(Me.TextBox13)
        Me.GroupBox3.Controls.Add(Me.TextBox14)
        Me.GroupBox3.Controls.Add(Me.TextBox15)
        Me.GroupBox3.Controls.Add(Me.TextBox16)
        Me.GroupBox3.Controls.Add(Me.TextBox17)
        Me.GroupBox3.Controls.Add(Me.TextBox18)
        Me.GroupBox3.Controls.Add(Me.TextBox19)
        Me.GroupBox3.Controls.Add(Me.TextBox20)
        Me.GroupBox3.Controls.Add(Me.TextBox21)
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(10, 18)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(150, 20)
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(10, 41)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(150, 20)
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(10, 64)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(150, 20)
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(10, 87)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(150, 20)
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(10, 110)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(150, 20)
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(10, 133)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(150, 20)
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(10, 156)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(150, 20)
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(10, 179)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(150, 20)
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(10, 202)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(150, 20)
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(10, 225)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(150, 20)
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(10, 248)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(150, 20)
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(196, 14)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(180, 270)
        Me.GroupBox4.Text = "Number"
        Me.GroupBox4.Controls.Add(Me.TextBox22)
        Me.GroupBox4.Controls.Add(Me.TextBox23)
        Me.GroupBox4.Controls.Add(Me.TextBox24)
        Me.GroupBox4.Controls.Add(Me.TextBox25)
        Me.GroupBox4.Controls.Add(Me.TextBox26)
        Me.GroupBox4.Controls.Add(Me.TextBox27)
        Me.GroupBox4.Controls.Add(Me.TextBox28)
        Me.GroupBox4.Controls.Add(Me.TextBox29)
        Me.GroupBox4.Controls.Add(Me.TextBox30)
        Me.GroupBox4.Controls.Add(Me.TextBox31)
        Me.GroupBox4.Controls.Add(Me.TextBox32)
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(10, 18)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(150, 20)
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(10, 41)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(150, 20)
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(10, 64)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(150, 20)
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(10, 87)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(150, 20)
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(10, 110)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(150, 20)
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(10, 133)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(150, 20)
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(10, 156)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(150, 20)
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(10, 179)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(150, 20)
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(10, 202)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(150, 20)
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(10, 225)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(150, 20)
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(10, 248)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(150, 20)
        '
        'TabControl3
        '
        Me.TabControl3.Location = New System.Drawing.Point(6, 458)
        Me.TabControl3.Name = "TabControl3"
        Me.TabControl3.Size = New System.Drawing.Size(540, 150)
        Me.TabControl3.Controls.Add(Me.TabPage6)
        Me.TabControl3.Controls.Add(Me.TabPage7)
        '
        'TabPage6
        '
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Text = "Notes"
        Me.TabPage6.Controls.Add(Me.GroupBox9)
        '
        'TabPage7
        '
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Text = "Special notes"
        Me.TabPage7.Controls.Add(Me.GroupBox10)
        '
        'GroupBox9
        '
        Me.GroupBox9.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(526, 115)
        Me.GroupBox9.Text = "General text"
        Me.GroupBox9.Controls.Add(Me.txtNotes1)
        Me.GroupBox9.Controls.Add(Me.txtNotes2)
        Me.GroupBox9.Controls.Add(Me.txtNotes3)
        Me.GroupBox9.Controls.Add(Me.txtNotes4)
        Me.GroupBox9.Controls.Add(Me.txtNotes5)
        Me.GroupBox9.Controls.Add(Me.txtNotes6)
        Me.GroupBox9.Controls.Add(Me.txtNotes7)
        Me.GroupBox9.Controls.Add(Me.txtNotes8)
        Me.GroupBox9.Controls.Add(Me.txtNotes9)
        '
        'txtNotes1
        '
        Me.txtNotes1.Location = New System.Drawing.Point(8, 20)
        Me.txtNotes1.Name = "txtNotes1"
        Me.txtNotes1.Size = New System.Drawing.Size(164, 20)
        '
        'txtNotes2
        '
        Me.txtNotes2.Location = New System.Drawing.Point(8, 50)
        Me.txtNotes2.Name = "txtNotes2"
        Me.txtNotes2.Size = New System.Drawing.Size(164, 20)
        '
        'txtNotes3
        '
        Me.txtNotes3.Location = New System.Drawing.Point(8, 80)
        Me.txtNotes3.Name = "txtNotes3"
        Me.txtNotes3.Size = New System.Drawing.Size(164, 20)
        '
        'txtNotes4
        '
        Me.txtNotes4.Location = New System.Drawing.Point(180, 20)
        Me.txtNotes4.Name = "txtNotes4"
        Me.txtNotes4.Size = New System.Drawing.Size(164, 20)
        '
        'txtNotes5
        '
        Me.txtNotes5.Location = New System.Drawing.Point(180, 50)
        Me.txtNotes5.Name = "txtNotes5"
        Me.txtNotes5.Size = New System.Drawing.Size(164, 20)
        '
        'txtNotes6
        '
        Me.txtNotes6.Location = New System.Drawing.Point(180, 80)
        Me.txtNotes6.Name = "txtNotes6"
        Me.txtNotes6.Size = New System.Drawing.Size(164, 20)
        '
        'txtNotes7
        '
        Me.txtNotes7.Location = New System.Drawing.Point(352, 20)
        Me.txtNotes7.Name = "txtNotes7"
        Me.txtNotes7.Size = New System.Drawing.Size(164, 20)
        '
        'txtNotes8
        '
        Me.txtNotes8.Location = New System.Drawing.Point(352, 50)
        Me.txtNotes8.Name = "txtNotes8"
        Me.txtNotes8.Size = New System.Drawing.Size(164, 20)
        '
        'txtNotes9
        '
        Me.txtNotes9.Location = New System.Drawing.Point(352, 80)
        Me.txtNotes9.Name = "txtNotes9"
        Me.txtNotes9.Size = New System.Drawing.Size(164, 20)
        '
        'GroupBox10
        '
        Me.GroupBox10.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(526, 115)
        Me.GroupBox10.Text = "Notes and special notes"
        Me.GroupBox10.Controls.Add(Me.txtNotesA1)
        Me.GroupBox10.Controls.Add(Me.txtNotesA2)
        Me.GroupBox10.Controls.Add(Me.txtNotesA3)
        Me.GroupBox10.Controls.Add(Me.txtNotesB1)
        Me.GroupBox10.Controls.Add(Me.txtNotesB2)
        Me.GroupBox10.Controls.Add(Me.txtNotesB3)
        Me.GroupBox10.Controls.Add(Me.txtSpecialNotes1)
        Me.GroupBox10.Controls.Add(Me.txtSpecialNotes2)
        Me.GroupBox10.Controls.Add(Me.txtSpecialNotes3)
        '
        'txtNotesA1
        '
        Me.txtNotesA1.Location = New System.Drawing.Point(8, 20)
        Me.txtNotesA1.Name = "txtNotesA1"
        Me.txtNotesA1.Size = New System.Drawing.Size(164, 20)
        '
        'txtNotesA2
        '
        Me.txtNotesA2.Location = New System.Drawing.Point(8, 50)
        Me.txtNotesA2.Name = "txtNotesA2"
        Me.txtNotesA2.Size = New System.Drawing.Size(164, 20)
        '
        'txtNotesA3
        '
        Me.txtNotesA3.Location = New System.Drawing.Point(8, 80)
        Me.txtNotesA3.Name = "txtNotesA3"
        Me.txtNotesA3.Size = New System.Drawing.Size(164, 20)
        '
        'txtNotesB1
        '
        Me.txtNotesB1.Location = New System.Drawing.Point(180, 20)
        Me.txtNotesB1.Name = "txtNotesB1"
        Me.txtNotesB1.Size = New System.Drawing.Size(164, 20)
        '
        'txtNotesB2
        '
        Me.txtNotesB2.Location = New System.Drawing.Point(180, 50)
        Me.txtNotesB2.Name = "txtNotesB2"
        Me.txtNotesB2.Size = New System.Drawing.Size(164, 20)
        '
        'txtNotesB3
        '
        Me.txtNotesB3.Location = New System.Drawing.Point(180, 80)
        Me.txtNotesB3.Name = "txtNotesB3"
        Me.txtNotesB3.Size = New System.Drawing.Size(164, 20)
        '
        'txtSpecialNotes1
        '
        Me.txtSpecialNotes1.Location = New System.Drawing.Point(352, 20)
        Me.txtSpecialNotes1.Name = "txtSpecialNotes1"
        Me.txtSpecialNotes1.Size = New System.Drawing.Size(164, 20)
        '
        'txtSpecialNotes2
        '
        Me.txtSpecialNotes2.Location = New System.Drawing.Point(352, 50)
        Me.txtSpecialNotes2.Name = "txtSpecialNotes2"
        Me.txtSpecialNotes2.Size = New System.Drawing.Size(164, 20)
        '
        'txtSpecialNotes3
        '
        Me.txtSpecialNotes3.Location = New System.Drawing.Point(352, 80)
        Me.txtSpecialNotes3.Name = "txtSpecialNotes3"
        Me.txtSpecialNotes3.Size = New System.Drawing.Size(164, 20)
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(0, 0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.Text = "Button3"
        Me.Button3.Visible = False
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(0, 0)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.Text = "Button7"
        Me.Button7.Visible = False
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(0, 0)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.Text = "Button8"
        Me.Button8.Visible = False
        '
        'txtTest1
        '
        Me.txtTest1.Location = New System.Drawing.Point(0, 0)
        Me.txtTest1.Name = "txtTest1"
        Me.txtTest1.Size = New System.Drawing.Size(60, 20)
        Me.txtTest1.Visible = False
        '
        'txtTest2
        '
        Me.txtTest2.Location = New System.Drawing.Point(0, 0)
        Me.txtTest2.Name = "txtTest2"
        Me.txtTest2.Size = New System.Drawing.Size(60, 20)
        Me.txtTest2.Visible = False
        '
        'txtAdj1
        '
        Me.txtAdj1.Location = New System.Drawing.Point(0, 0)
        Me.txtAdj1.Name = "txtAdj1"
        Me.txtAdj1.Size = New System.Drawing.Size(60, 20)
        Me.txtAdj1.Visible = False
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(0, 0)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(60, 20)
        Me.TextBox33.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox1.Visible = False
        '
        'LabDemo
        '
        Me.LabDemo.Location = New System.Drawing.Point(60, 250)
        Me.LabDemo.Name = "LabDemo"
        Me.LabDemo.Size = New System.Drawing.Size(420, 60)
        Me.LabDemo.Text = "DEMO - EVALUATION COPY"
        Me.LabDemo.Font = New System.Drawing.Font("Arial", 20.0!, System.Drawing.FontStyle.Bold)
        Me.LabDemo.ForeColor = System.Drawing.Color.Red
        Me.LabDemo.BackColor = System.Drawing.Color.Transparent
        Me.LabDemo.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(5, 5)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(540, 600)
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Visible = False
        '
        'TabControl2
        '
        Me.TabControl2.Location = New System.Drawing.Point(570, 52)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.Size = New System.Drawing.Size(420, 470)
        Me.TabControl2.Controls.Add(Me.TabPage3)
        Me.TabControl2.Controls.Add(Me.TabPage5)
        Me.TabControl2.Controls.Add(Me.TabPage8)
        Me.TabControl2.Controls.Add(Me.TabPage10)
        '
        'TabPage3
        '
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Text = "Calibrate"
        Me.TabPage3.Controls.Add(Me.Label5)
        Me.TabPage3.Controls.Add(Me.Label1)
        Me.TabPage3.Controls.Add(Me.NumericUpDown1)
        Me.TabPage3.Controls.Add(Me.Label2)
        Me.TabPage3.Controls.Add(Me.NumericUpDown2)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.NumericUpDown3)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.NumericUpDown4)
        Me.TabPage3.Controls.Add(Me.GroupBox14)
        Me.TabPage3.Controls.Add(Me.Button13)
        Me.TabPage3.Controls.Add(Me.Label6)
        '
        'TabPage5
        '
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Text = "Auto-fill"
        Me.TabPage5.Controls.Add(Me.Label13)
        Me.TabPage5.Controls.Add(Me.GroupBox6)
        Me.TabPage5.Controls.Add(Me.GroupBox7)
        Me.TabPage5.Controls.Add(Me.Button4)
        Me.TabPage5.Controls.Add(Me.Label14)
        Me.TabPage5.Controls.Add(Me.Label16)
        Me.TabPage5.Controls.Add(Me.Label33)
        Me.TabPage5.Controls.Add(Me.Label34)
        '
        'TabPage8
        '
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Text = "Browse"
        Me.TabPage8.Controls.Add(Me.BrowseCards)
        Me.TabPage8.Controls.Add(Me.gpBrowse)
        Me.TabPage8.Controls.Add(Me.gpLogo)
        Me.TabPage8.Controls.Add(Me.GroupBox13)
        '
        'TabPage10
        '
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Text = "Colors"
        Me.TabPage10.Controls.Add(Me.Label26)
        Me.TabPage10.Controls.Add(Me.ListBox1)
        Me.TabPage10.Controls.Add(Me.Label27)
        Me.TabPage10.Controls.Add(Me.ListBox3)
        Me.TabPage10.Controls.Add(Me.Label28)
        Me.TabPage10.Controls.Add(Me.ComboBox1)
        Me.TabPage10.Controls.Add(Me.Label32)
        Me.TabPage10.Controls.Add(Me.btnSaveColors)
        Me.TabPage10.Controls.Add(Me.Button1)
        Me.TabPage10.Controls.Add(Me.Button5)
        Me.TabPage10.Controls.Add(Me.Button6)
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(10, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(390, 30)
        Me.Label5.Text = "Adjust the scale and offset until a printed card lies over a key."
        Me.Label5.AutoSize = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Horizontal scale (%)"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(160, 50)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(80, 20)
        Me.NumericUpDown1.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown1.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown1.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown1.DecimalPlaces = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 83)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Vertical scale (%)"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(160, 80)
        Me.NumericUpDown2.Name = "NumericUpDown2"
        Me.NumericUpDown2.Size = New System.Drawing.Size(80, 20)
        Me.NumericUpDown2.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.NumericUpDown2.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NumericUpDown2.Value = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NumericUpDown2.DecimalPlaces = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 113)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Left offset (1/100 in)"
        '
        'NumericUpDown3
        '
        Me.NumericUpDown3.Location = New System.Drawing.Point(160, 110)
        Me.NumericUpDown3.Name = "NumericUpDown3"
        Me.NumericUpDown3.Size = New System.Drawing.Size(80, 20)
        Me.NumericUpDown3.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDown3.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 143)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Top offset (1/100 in)"
        '
        'NumericUpDown4
        '
        Me.NumericUpDown4.Location = New System.Drawing.Point(160, 140)
        Me.NumericUpDown4.Name = "NumericUpDown4"
        Me.NumericUpDown4.Size = New System.Drawing.Size(80, 20)
        Me.NumericUpDown4.Minimum = New Decimal(New Integer() {100, 0, 0, -2147483648})
        Me.NumericUpDown4.Maximum = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'GroupBox14
        '
        Me.GroupBox14.Location = New System.Drawing.Point(10, 180)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(390, 90)
        Me.GroupBox14.Text = "Test card"
        Me.GroupBox14.Controls.Add(Me.Label31)
        Me.GroupBox14.Controls.Add(Me.Button12)
        Me.GroupBox14.Controls.Add(Me.Button10)
        Me.GroupBox14.Controls.Add(Me.Button11)
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(10, 20)
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "Shows the card at its test size and place on the View Card page."
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(10, 50)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(90, 23)
        Me.Button12.Text = "Show"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(110, 50)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(90, 23)
        Me.Button10.Text = "Refresh"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(210, 50)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(90, 23)
        Me.Button11.Text = "Hide"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(325, 400)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(75, 23)
        Me.Button13.Text = "Help"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Visible = False
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(10, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(390, 30)
        Me.Label13.Text = "Type the first two values and how many there are; Apply fills in the rest."
        Me.Label13.AutoSize = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Location = New System.Drawing.Point(10, 40)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(390, 175)
        Me.GroupBox6.Text = "Depths"
        Me.GroupBox6.Controls.Add(Me.Label17)
        Me.GroupBox6.Controls.Add(Me.txtFirstDepth)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Controls.Add(Me.txtSecondDepth)
        Me.GroupBox6.Controls.Add(Me.Label19)
        Me.GroupBox6.Controls.Add(Me.txtDepthInc)
        Me.GroupBox6.Controls.Add(Me.Label20)
        Me.GroupBox6.Controls.Add(Me.txtNumberOfDepths)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.radio0)
        Me.GroupBox6.Controls.Add(Me.radio1)
        Me.GroupBox6.Controls.Add(Me.btnApplyDepths)
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(10, 23)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "First depth"
        '
        'txtFirstDepth
        '
        Me.txtFirstDepth.Location = New System.Drawing.Point(130, 20)
        Me.txtFirstDepth.Name = "txtFirstDepth"
        Me.txtFirstDepth.Size = New System.Drawing.Size(80, 20)
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(10, 49)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "Second depth"
        '
        'txtSecondDepth
        '
        Me.txtSecondDepth.Location = New System.Drawing.Point(130, 46)
        Me.txtSecondDepth.Name = "txtSecondDepth"
        Me.txtSecondDepth.Size = New System.Drawing.Size(80, 20)
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(10, 75)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "Increment"
        '
        'txtDepthInc
        '
        Me.txtDepthInc.Location = New System.Drawing.Point(130, 72)
        Me.txtDepthInc.Name = "txtDepthInc"
        Me.txtDepthInc.Size = New System.Drawing.Size(80, 20)
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(10, 101)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "Number of depths"
        '
        'txtNumberOfDepths
        '
        Me.txtNumberOfDepths.Location = New System.Drawing.Point(130, 98)
        Me.txtNumberOfDepths.Name = "txtNumberOfDepths"
        Me.txtNumberOfDepths.Size = New System.Drawing.Size(80, 20)
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(10, 130)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Number from"
        '
        'radio0
        '
        Me.radio0.Location = New System.Drawing.Point(130, 128)
        Me.radio0.Name = "radio0"
        Me.radio0.Size = New System.Drawing.Size(40, 20)
        Me.radio0.Text = "0"
        Me.radio0.Checked = True
        '
        'radio1
        '
        Me.radio1.Location = New System.Drawing.Point(180, 128)
        Me.radio1.Name = "radio1"
        Me.radio1.Size = New System.Drawing.Size(40, 20)
        Me.radio1.Text = "1"
        '
        'btnApplyDepths
        '
        Me.btnApplyDepths.Location = New System.Drawing.Point(260, 125)
        Me.btnApplyDepths.Name = "btnApplyDepths"
        Me.btnApplyDepths.Size = New System.Drawing.Size(110, 23)
        Me.btnApplyDepths.Text = "Apply depths"
        '
        'GroupBox7
        '
        Me.GroupBox7.Location = New System.Drawing.Point(10, 225)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(390, 140)
        Me.GroupBox7.Text = "Spaces"
        Me.GroupBox7.Controls.Add(Me.Label22)
        Me.GroupBox7.Controls.Add(Me.txtFirstSpace)
        Me.GroupBox7.Controls.Add(Me.Label23)
        Me.GroupBox7.Controls.Add(Me.txtSecondSpace)
        Me.GroupBox7.Controls.Add(Me.Label24)
        Me.GroupBox7.Controls.Add(Me.txtSpaceInc)
        Me.GroupBox7.Controls.Add(Me.Label25)
        Me.GroupBox7.Controls.Add(Me.txtNumberOfSpaces)
        Me.GroupBox7.Controls.Add(Me.btnApplySpaces)
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(10, 23)
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "First space"
        '
        'txtFirstSpace
        '
        Me.txtFirstSpace.Location = New System.Drawing.Point(130, 20)
        Me.txtFirstSpace.Name = "txtFirstSpace"
        Me.txtFirstSpace.Size = New System.Drawing.Size(80, 20)
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(10, 49)
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "Second space"
        '
        'txtSecondSpace
        '
        Me.txtSecondSpace.Location = New System.Drawing.Point(130, 46)
        Me.txtSecondSpace.Name = "txtSecondSpace"
        Me.txtSecondSpace.Size = New System.Drawing.Size(80, 20)
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(10, 75)
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "Increment"
        '
        'txtSpaceInc
        '
        Me.txtSpaceInc.Location = New System.Drawing.Point(130, 72)
        Me.txtSpaceInc.Name = "txtSpaceInc"
        Me.txtSpaceInc.Size = New System.Drawing.Size(80, 20)
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(10, 101)
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "Number of spaces"
        '
        'txtNumberOfSpaces
        '
        Me.txtNumberOfSpaces.Location = New System.Drawing.Point(130, 98)
        Me.txtNumberOfSpaces.Name = "txtNumberOfSpaces"
        Me.txtNumberOfSpaces.Size = New System.Drawing.Size(80, 20)
        '
        'btnApplySpaces
        '
        Me.btnApplySpaces.Location = New System.Drawing.Point(260, 98)
        Me.btnApplySpaces.Name = "btnApplySpaces"
        Me.btnApplySpaces.Size = New System.Drawing.Size(110, 23)
        Me.btnApplySpaces.Text = "Apply spaces"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(325, 400)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.Text = "Help"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(0, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Visible = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(0, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Visible = False
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(0, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Visible = False
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(0, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Visible = False
        '
        'BrowseCards
        '
        Me.BrowseCards.Location = New System.Drawing.Point(10, 10)
        Me.BrowseCards.Name = "BrowseCards"
        Me.BrowseCards.Size = New System.Drawing.Size(110, 23)
        Me.BrowseCards.Text = "Browse"
        '
        'gpBrowse
        '
        Me.gpBrowse.Location = New System.Drawing.Point(10, 40)
        Me.gpBrowse.Name = "gpBrowse"
        Me.gpBrowse.Size = New System.Drawing.Size(390, 390)
        Me.gpBrowse.Text = "Browse cards"
        Me.gpBrowse.Visible = False
        Me.gpBrowse.Controls.Add(Me.Label21)
        Me.gpBrowse.Controls.Add(Me.ListBox2)
        Me.gpBrowse.Controls.Add(Me.DeleteCard)
        Me.gpBrowse.Controls.Add(Me.Button2)
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(10, 20)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "Cards in the working folder"
        '
        'ListBox2
        '
        Me.ListBox2.Location = New System.Drawing.Point(10, 40)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(370, 300)
        Me.ListBox2.Sorted = True
        '
        'DeleteCard
        '
        Me.DeleteCard.Location = New System.Drawing.Point(10, 350)
        Me.DeleteCard.Name = "DeleteCard"
        Me.DeleteCard.Size = New System.Drawing.Size(100, 23)
        Me.DeleteCard.Text = "Delete card"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(120, 350)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(120, 23)
        Me.Button2.Text = "Change folder"
        '
        'gpLogo
        '
        Me.gpLogo.Location = New System.Drawing.Point(10, 40)
        Me.gpLogo.Name = "gpLogo"
        Me.gpLogo.Size = New System.Drawing.Size(390, 390)
        Me.gpLogo.Controls.Add(Me.Label30)
        Me.gpLogo.Controls.Add(Me.Label29)
        Me.gpLogo.Controls.Add(Me.PictureBox3)
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(20, 30)
        Me.Label30.Name = "Label30"
        Me.Label30.Text = "Create-A-Card"
        Me.Label30.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold)
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(22, 70)
        Me.Label29.Name = "Label29"
        Me.Label29.Text = "Key code cards, drawn to true size."
        '
        'PictureBox3
        '
        Me.PictureBox3.Location = New System.Drawing.Point(20, 100)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(100, 100)
        '
        'GroupBox13
        '
        Me.GroupBox13.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(10, 10)
        Me.GroupBox13.Visible = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(10, 10)
        Me.Label26.Name = "Label26"
        Me.Label26.Text = "Part of the card"
        '
        'ListBox1
        '
        Me.ListBox1.Location = New System.Drawing.Point(10, 30)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(180, 200)
        Me.ListBox1.Items.AddRange(New Object() {"Outline", "Side title box", "Depth arc", "Depth lines", "Depth numbers", "Space arc", "Space lines", "Space numbers", "Side title", "Top titles", "Text numbers", "General text", "Notes text", "Special notes text"})
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(210, 10)
        Me.Label27.Name = "Label27"
        Me.Label27.Text = "Colour"
        '
        'ListBox3
        '
        Me.ListBox3.Location = New System.Drawing.Point(210, 30)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(120, 120)
        Me.ListBox3.Items.AddRange(New Object() {"Black", "Red", "Blue", "Gray", "Green", "Navy", "Maroon", "Purple"})
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(210, 160)
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "Scheme"
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(210, 180)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(120, 21)
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.Items.AddRange(New Object() {"Blues", "Reds", "Greens", "Rainbow", "Dark", "Black"})
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(10, 245)
        Me.Label32.Name = "Label32"
        Me.Label32.Text = "Save the colours to keep them for the next start."
        '
        'btnSaveColors
        '
        Me.btnSaveColors.Location = New System.Drawing.Point(10, 270)
        Me.btnSaveColors.Name = "btnSaveColors"
        Me.btnSaveColors.Size = New System.Drawing.Size(110, 23)
        Me.btnSaveColors.Text = "Save colours"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(130, 270)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(110, 23)
        Me.Button1.Text = "Saved colours"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(250, 270)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(110, 23)
        Me.Button5.Text = "Sample card"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(325, 400)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.Text = "Help"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(575, 530)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(110, 23)
        Me.Button9.Text = "View Card"
        '
        'LabDemoMode
        '
        Me.LabDemoMode.AutoSize = True
        Me.LabDemoMode.Location = New System.Drawing.Point(575, 570)
        Me.LabDemoMode.Name = "LabDemoMode"
        Me.LabDemoMode.Text = "Evaluation version"
        Me.LabDemoMode.ForeColor = System.Drawing.Color.Red
        Me.LabDemoMode.Visible = False
        '
        'BtnBuyNow
        '
        Me.BtnBuyNow.Location = New System.Drawing.Point(700, 565)
        Me.BtnBuyNow.Name = "BtnBuyNow"
        Me.BtnBuyNow.Size = New System.Drawing.Size(90, 23)
        Me.BtnBuyNow.Text = "Buy Now"
        Me.BtnBuyNow.Visible = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox5.Visible = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(10, 10)
        Me.PictureBox6.Visible = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Card files (*.crd)|*.crd"
        Me.SaveFileDialog1.Filter = "Card files (*.crd)|*.crd"
        Me.SaveFileDialog1.DefaultExt = "crd"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TabControl2)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.LabDemoMode)
        Me.Controls.Add(Me.BtnBuyNow)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Create-A-Card"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    ''' <summary>
    ''' Each control is declared WithEvents so that handlers in the other part of Form1 can attach
    ''' to it through Handles clauses. Assigning a new control to one of these fields moves those
    ''' handlers to the new control. Removing WithEvents stops any Handles clause that names the
    ''' field from compiling.
    ''' </summary>
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ViewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewCardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DemoDataToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These text boxes are told apart only by the number in their names. Renaming or renumbering
    ''' one has to be matched everywhere it is referred to by name.
    ''' </summary>
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The txt prefix names the card fields that code reads by name. A renamed field breaks every
    ''' reference to it in the other part of Form1.
    ''' </summary>
    Friend WithEvents txtCutter As System.Windows.Forms.TextBox
    Friend WithEvents txtCardNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtBlanks As System.Windows.Forms.TextBox
    Friend WithEvents txtCodeSeries As System.Windows.Forms.TextBox
    Friend WithEvents txtCardTitle As System.Windows.Forms.TextBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents txtTest1 As System.Windows.Forms.TextBox
    Friend WithEvents txtTest2 As System.Windows.Forms.TextBox
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents txtAdj1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal, so mixing it with Double arithmetic needs an explicit
    ''' conversion under Option Strict On.
    ''' </summary>
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents NumericUpDown3 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown4 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents btnApplyDepths As System.Windows.Forms.Button
    Friend WithEvents btnApplySpaces As System.Windows.Forms.Button
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Radio buttons share one checked state only among siblings in the same parent container.
    ''' Moving one of these into a different group box lets two of them be checked at once.
    ''' </summary>
    Friend WithEvents TipStopB As System.Windows.Forms.RadioButton
    Friend WithEvents TipStopA As System.Windows.Forms.RadioButton
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtSecondDepth As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstDepth As System.Windows.Forms.TextBox
    Friend WithEvents txtDepthInc As System.Windows.Forms.TextBox
    Friend WithEvents txtNumberOfDepths As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents radio1 As System.Windows.Forms.RadioButton
    Friend WithEvents radio0 As System.Windows.Forms.RadioButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents NewToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents SaveToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents PrintToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents HelpToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNotes9 As System.Windows.Forms.TextBox
    Friend WithEvents txtNotes8 As System.Windows.Forms.TextBox
    Friend WithEvents txtNotes7 As System.Windows.Forms.TextBox
    Friend WithEvents txtNotes6 As System.Windows.Forms.TextBox
    Friend WithEvents txtNotes5 As System.Windows.Forms.TextBox
    Friend WithEvents txtNotes4 As System.Windows.Forms.TextBox
    Friend WithEvents txtNotes3 As System.Windows.Forms.TextBox
    Friend WithEvents txtNotes2 As System.Windows.Forms.TextBox
    Friend WithEvents txtNotes1 As System.Windows.Forms.TextBox
    Friend WithEvents TabControl3 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents txtNotesB3 As System.Windows.Forms.TextBox
    Friend WithEvents txtNotesB2 As System.Windows.Forms.TextBox
    Friend WithEvents txtNotesB1 As System.Windows.Forms.TextBox
    Friend WithEvents txtNotesA3 As System.Windows.Forms.TextBox
    Friend WithEvents txtNotesA2 As System.Windows.Forms.TextBox
    Friend WithEvents txtNotesA1 As System.Windows.Forms.TextBox
    Friend WithEvents txtSpecialNotes3 As System.Windows.Forms.TextBox
    Friend WithEvents txtSpecialNotes2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSpecialNotes1 As System.Windows.Forms.TextBox
    Friend WithEvents TipStopNo As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents JawBottom As System.Windows.Forms.RadioButton
    Friend WithEvents JawFace As System.Windows.Forms.RadioButton
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents BrowseCards As System.Windows.Forms.Button
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents DeleteCard As System.Windows.Forms.Button
    Friend WithEvents FileToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PrintToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintPreviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EditToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents toolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CardInputToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearCardInputToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents optJawA As System.Windows.Forms.RadioButton
    Friend WithEvents optJawB As System.Windows.Forms.RadioButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txtSpaceInc As System.Windows.Forms.TextBox
    Friend WithEvents txtSecondSpace As System.Windows.Forms.TextBox
    Friend WithEvents txtFirstSpace As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtNumberOfSpaces As System.Windows.Forms.TextBox
    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents btnSaveColors As System.Windows.Forms.Button
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtJawType As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents gpLogo As System.Windows.Forms.GroupBox
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MicrometerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents gpBrowse As System.Windows.Forms.GroupBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GetSupportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents SaveCardAsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents LabDemo As System.Windows.Forms.Label
    Friend WithEvents BtnBuyNow As System.Windows.Forms.Button
    Friend WithEvents LabDemoMode As System.Windows.Forms.Label
    Friend WithEvents EnterLicenseKeyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' These settings are Shared, so every Form1 instance reads and writes the same copy, and a
    ''' second open Form1 would change the first one's values too. Each starts as Nothing, not an
    ''' empty string, until code assigns it, so any reader has to handle Nothing.
    ''' </summary>
    Private Shared OutlineColor As String
    Private Shared SideTitleBox As String
    Private Shared TopTitles As String
    Private Shared ArcDepths As String
    Private Shared DepthLines As String
    Private Shared DepthNumbers As String
    Private Shared ArcSpaces As String
    Private Shared SpaceLines As String
    Private Shared SpaceNumbers As String
    Private Shared SideTitle As String
    Private Shared TextFont As String
    ''' <summary>
    ''' Like the other settings here, this colour is held as text and has to be converted to a Color
    ''' before it can be used for drawing.
    ''' </summary>
    Private Shared TextFontColor As String
    ''' <summary>
    ''' The font size is kept as text and has to be converted before a Font can be built. A
    ''' culture-aware conversion such as CSng reads "8.5" differently under a culture that uses a
    ''' comma as the decimal mark.
    ''' </summary>
    Private Shared TextFontSize As String
    Private Shared SideText As String
    Private Shared TextNumbers As String
    Private Shared GeneralText As String
    Private Shared NotesText As String
    Private Shared SpecialNotesText As String

End Class
