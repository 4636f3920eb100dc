<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptions
    Inherits System.Windows.Forms.Form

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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtDefaultFolder = New System.Windows.Forms.TextBox()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.btnCloseSave = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CardType1 = New System.Windows.Forms.RadioButton()
        Me.CardType2 = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.gpStartup = New System.Windows.Forms.GroupBox()
        Me.ckShowCard = New System.Windows.Forms.CheckBox()
        Me.ckShowLastCard = New System.Windows.Forms.CheckBox()
        Me.ckBrowse = New System.Windows.Forms.CheckBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox2.SuspendLayout()
        Me.gpStartup.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(287, 148)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(129, 23)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Browse for folder"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtDefaultFolder
        '
        Me.txtDefaultFolder.Location = New System.Drawing.Point(17, 180)
        Me.txtDefaultFolder.Multiline = True
        Me.txtDefaultFolder.Name = "txtDefaultFolder"
        Me.txtDefaultFolder.Size = New System.Drawing.Size(399, 41)
        Me.txtDefaultFolder.TabIndex = 0
        '
        'btnCloseSave
        '
        Me.btnCloseSave.Location = New System.Drawing.Point(151, 241)
        Me.btnCloseSave.Name = "btnCloseSave"
        Me.btnCloseSave.Size = New System.Drawing.Size(103, 23)
        Me.btnCloseSave.TabIndex = 1
        Me.btnCloseSave.Text = "Save and Close"
        Me.btnCloseSave.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(341, 241)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CardType1)
        Me.GroupBox2.Controls.Add(Me.CardType2)
        Me.GroupBox2.Location = New System.Drawing.Point(283, 21)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(133, 78)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Default Card Type"
        '
        'CardType1
        '
        Me.CardType1.AutoSize = True
        Me.CardType1.Checked = True
        Me.CardType1.Location = New System.Drawing.Point(18, 25)
        Me.CardType1.Name = "CardType1"
        Me.CardType1.Size = New System.Drawing.Size(79, 17)
        Me.CardType1.TabIndex = 1
        Me.CardType1.TabStop = True
        Me.CardType1.Text = "Card type 1"
        Me.CardType1.UseVisualStyleBackColor = True
        '
        'CardType2
        '
        Me.CardType2.AutoSize = True
        Me.CardType2.Location = New System.Drawing.Point(18, 48)
        Me.CardType2.Name = "CardType2"
        Me.CardType2.Size = New System.Drawing.Size(79, 17)
        Me.CardType2.TabIndex = 0
        Me.CardType2.Text = "Card type 2"
        Me.CardType2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(21, 158)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Working Folder"
        '
        'gpStartup
        '
        Me.gpStartup.Controls.Add(Me.ckShowCard)
        Me.gpStartup.Controls.Add(Me.ckShowLastCard)
        Me.gpStartup.Controls.Add(Me.ckBrowse)
        Me.gpStartup.Location = New System.Drawing.Point(17, 21)
        Me.gpStartup.Name = "gpStartup"
        Me.gpStartup.Size = New System.Drawing.Size(260, 106)
        Me.gpStartup.TabIndex = 7
        Me.gpStartup.TabStop = False
        Me.gpStartup.Text = "Startup Options"
        '
        'ckShowCard
        '
        Me.ckShowCard.AutoSize = True
        Me.ckShowCard.Location = New System.Drawing.Point(25, 29)
        Me.ckShowCard.Name = "ckShowCard"
        Me.ckShowCard.Size = New System.Drawing.Size(156, 17)
        Me.ckShowCard.TabIndex = 8
        Me.ckShowCard.Text = "Show Card View on Startup"
        Me.ckShowCard.UseVisualStyleBackColor = True
        '
        'ckShowLastCard
        '
        Me.ckShowLastCard.AutoSize = True
        Me.ckShowLastCard.Location = New System.Drawing.Point(25, 75)
        Me.ckShowLastCard.Name = "ckShowLastCard"
        Me.ckShowLastCard.Size = New System.Drawing.Size(163, 17)
        Me.ckShowLastCard.TabIndex = 7
        Me.ckShowLastCard.Text = "Open last card file on Startup"
        Me.ckShowLastCard.UseVisualStyleBackColor = True
        '
        'ckBrowse
        '
        Me.ckBrowse.AutoSize = True
        Me.ckBrowse.Location = New System.Drawing.Point(25, 52)
        Me.ckBrowse.Name = "ckBrowse"
        Me.ckBrowse.Size = New System.Drawing.Size(207, 17)
        Me.ckBrowse.TabIndex = 6
        Me.ckBrowse.Text = "Show Browse Card window on Startup"
        Me.ckBrowse.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(28, 275)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(260, 241)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 10
        Me.Button3.Text = "&Help"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'frmOptions
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(430, 276)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.gpStartup)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnCloseSave)
        Me.Controls.Add(Me.txtDefaultFolder)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmOptions"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Set User Options"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.gpStartup.ResumeLayout(False)
        Me.gpStartup.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtDefaultFolder As System.Windows.Forms.TextBox
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents btnCloseSave As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents CardType1 As System.Windows.Forms.RadioButton
    Friend WithEvents CardType2 As System.Windows.Forms.RadioButton
    Friend WithEvents gpStartup As System.Windows.Forms.GroupBox
    Friend WithEvents ckBrowse As System.Windows.Forms.CheckBox
    Friend WithEvents ckShowLastCard As System.Windows.Forms.CheckBox
    Friend WithEvents ckShowCard As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
End Class
