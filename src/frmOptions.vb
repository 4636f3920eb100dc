Imports System.IO
Public Class frmOptions

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        'some local variables
        Dim fname As String = ""

        FolderBrowserDialog1.Description = "Choose a path"
        ' Browsing is rooted at the user's documents folder, so folders outside it cannot be
        ' picked.
        FolderBrowserDialog1.RootFolder = Environment.SpecialFolder.Personal
        FolderBrowserDialog1.ShowDialog()
        ' After a cancel, SelectedPath keeps any earlier choice or is empty; the empty case leaves
        ' the textbox unchanged.
        fname = FolderBrowserDialog1.SelectedPath

        'Set the textbox to the selected folder name only if
        'it is not an empty value
        If fname > "" Then
            'show it in path  textbox
            txtDefaultFolder.Text = fname
        End If

    End Sub

    Private Sub btnCloseSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseSave.Click
        'Creates or returns a section in the Windows Registry where settings can be saved, and returns the value for a given key.
        SaveSetting(My.Settings.MyAppName, "Startup", "DefaultFolder", txtDefaultFolder.Text)
        ' Both radio states are saved, as "True" or "False" strings.
        SaveSetting(My.Settings.MyAppName, "Startup", "CardType1", CardType1.Checked)
        SaveSetting(My.Settings.MyAppName, "Startup", "CardType2", CardType2.Checked)
        SaveSetting(My.Settings.MyAppName, "Startup", "ShowBrowse", ckBrowse.Checked)
        SaveSetting(My.Settings.MyAppName, "Startup", "ViewCard", ckShowCard.Checked)
        SaveSetting(My.Settings.MyAppName, "Startup", "ShowLastCard", ckShowLastCard.Checked)

        Me.Close()

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    Private Sub frmOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the folder is read back; other controls show designer values, which Save then
        ' writes.
        txtDefaultFolder.Text = GetSetting(My.Settings.MyAppName, "Startup", "DefaultFolder", "")
        ' Focus starts on Cancel, not the folder textbox.
        btnCancel.Select()


    End Sub

    Public Shared Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        'now recopy all the existing DorneRen cards across the users default folder.
        Dim src As String = "KSCards"
        Dim dstFolder As String
        ' The trailing backslash lets file names be appended directly when renaming below.
        dstFolder = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) + "\DorneRen Security Software\Code Cards\"


        ' need to copy each file and then dir rename the txt files into crd files.
        Try
            ' The source path is relative to the current directory; overwriting replaces
            ' same-named files and keeps any others.
            My.Computer.FileSystem.CopyDirectory(src, dstFolder, True)
        Catch ex As Exception
            MessageBox.Show(ErrorToString(), "Error message... ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        Dim dstFiles As IO.DirectoryInfo = New IO.DirectoryInfo(dstFolder)


        Dim fname As IO.FileInfo
        Dim fileext As String = "crd"
        Dim txtname As String
        Dim crdname As String
        Try
            For Each fname In dstFiles.GetFiles("*.txt")
                txtname = fname.Name
                ' For example, Card1.txt becomes Card1.crd.
                crdname = Path.ChangeExtension(txtname, fileext)
                ' An existing card of the new name is replaced by the default one.
                My.Computer.FileSystem.MoveFile(dstFolder + txtname, dstFolder + crdname, True)
            Next
        Catch ex As Exception
            MessageBox.Show(ErrorToString(), "Error message... ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try

        MessageBox.Show("Your Card files have been successfully installed.", "Install Default Cards", MessageBoxButtons.OK, MessageBoxIcon.Information)

        MessageBox.Show("You setup has been successfully completed." + vbCrLf + _
                        "A default Working Folder has been created in the following location:" + vbCrLf + dstFolder + vbCrLf + vbCrLf + _
                        "It will also copy the default set of Code Cards to this folder." + vbCrLf + _
                        "This will not remove any aditional cards you might have in this folder" + vbCrLf + vbCrLf + _
                        "Click Yes to continue.", "Restore Default Code Cards", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim myfolder As String = Application.StartupPath & "\AppHelp\"
        Help.Show()

        Help.WebBrowser1.Navigate(myfolder & "options.html")
    End Sub
End Class
