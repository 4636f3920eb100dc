''' <summary>Card files for the tests, made from the default card set.</summary>
Friend Module Cards
    ''' <summary>A new folder holding copies of the named default cards as .crd files.</summary>
    Public Function NewFolder(ByVal ParamArray names() As String) As String
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(folder)
        For Each name As String In names
            IO.File.Copy(IO.Path.Combine("KSCards", name & ".txt"), IO.Path.Combine(folder, name & ".crd"))
        Next
        Return folder
    End Function
End Module
