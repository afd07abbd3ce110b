Module FileManip
    Function FilenameFromPath(ByVal Str As String) As String
        Dim Items As Array
        ' Splits only on backslash, so "C:\Pets\rex.jpg" gives "rex.jpg" and a string without one
        ' comes back whole.
        Items = Str.Split("\")
        Return (Items(Items.Length - 1))
    End Function

    Sub CopyFile(ByVal FromPath As String, ByVal ToPath As String, Optional ByVal Overwrite As Boolean = False)
        ' With Overwrite left False, an existing target file makes the copy throw.
        System.IO.File.Copy(FromPath, ToPath, Overwrite)
    End Sub

    Function CurrentDirectory() As String
        ' This is the application's folder, not the process working directory.
        Return (AppDomain.CurrentDomain.BaseDirectory)
    End Function
End Module
