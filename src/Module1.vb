Module Module1


    ''' <summary>
    ''' Any name not listed leaves the black default, so an unknown color never fails.
    ''' </summary>
    Public Sub GetColor(ByVal mycolor As String, ByRef PenColor As Pen)
        ' Shared system pens; callers must not dispose them.
        PenColor = Pens.Black
        Select Case mycolor

            Case "Black"
                PenColor = Pens.Black

            Case "Red"
                PenColor = Pens.Red

            Case "Blue"
                PenColor = Pens.Blue

            Case "Gray"
                PenColor = Pens.Gray

            Case "Green"
                PenColor = Pens.Green

            Case "Navy"
                PenColor = Pens.Navy

            Case "Maroon"
                PenColor = Pens.Maroon

            Case "Purple"
                PenColor = Pens.Purple

        End Select
    End Sub

    ''' <summary>
    ''' Same mapping as GetColor, returning shared system brushes that callers must not dispose.
    ''' </summary>
    Public Sub GetFontColor(ByVal myTextColor As String, ByRef myFontColor As SolidBrush)
        myFontColor = Brushes.Black
        Select Case myTextColor

            Case "Black"
                myFontColor = Brushes.Black

            Case "Red"
                myFontColor = Brushes.Red

            Case "Blue"
                myFontColor = Brushes.Blue

            Case "Gray"
                myFontColor = Brushes.Gray

            Case "Green"
                myFontColor = Brushes.Green

            Case "Navy"
                myFontColor = Brushes.Navy

            Case "Maroon"
                myFontColor = Brushes.Maroon

            Case "Purple"
                myFontColor = Brushes.Purple
        End Select

    End Sub
    Public Sub FirstTimeUse()
        ' Relative path, resolved against the process's current working directory.
        Dim directoryName As String = "KSCards"
        Dim targetDirectory As String = _
      System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\DorneRen Security Software\Code Cards\"

        ' Files of the same name already in the target are overwritten.
        Try
            ' Copy the folder and all files to user's My Documents
            My.Computer.FileSystem.CopyDirectory(directoryName, targetDirectory, True)
        Catch ex As Exception
            MessageBox.Show(ErrorToString(), "Error message... ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' On failure nothing is renamed and no default folder is saved.
            Return
        End Try

        ' Create a new DirectoryInfo for the specified files folder in users My Documents folder
        Dim myFolder As New IO.DirectoryInfo(targetDirectory)

        'Change default Extension of card files from .txt to .crd 
        Dim strNewExtension As String = "crd"
        Dim strNewName As String
        ' A .crd file of that name already there is replaced by the default card; a failure stops
        ' the loop and no default folder is saved.
        Try
            ' Loop through all the text files in target
            For Each myFile As IO.FileInfo In myFolder.GetFiles("*.txt")
                ' get each file's name and change the extension
                Dim strOldName As String = myFile.Name
                ' For example, "card1.txt" becomes "card1.crd".
                strNewName = IO.Path.ChangeExtension(strOldName, strNewExtension)
                ' Now rename the files with the new extension
                My.Computer.FileSystem.MoveFile(targetDirectory & strOldName, targetDirectory & strNewName, True)
            Next myFile
        Catch ex As Exception
            MessageBox.Show(ErrorToString(), "Error message... ", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End Try
        frmOptions.txtDefaultFolder.Text = targetDirectory
        ' Saved with its trailing backslash under the app's Startup section.
        SaveSetting(My.Settings.MyAppName, "Startup", "DefaultFolder", frmOptions.txtDefaultFolder.Text)
        MessageBox.Show("Your Working Folder has been successfully created." & vbCrLf & " Your default set of Code Cards have been successfully installed", "Set up Working Folder, Add Code Cards.", MessageBoxButtons.OK, MessageBoxIcon.Information)


    End Sub
End Module
