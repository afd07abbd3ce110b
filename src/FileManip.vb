Module FileManip
    Function FilenameFromPath(ByVal Str As String) As String
        Dim Items As Array
        ' Splits on backslash and on the system's separator, so "C:\Pets\rex.jpg" and
        ' "/home/ann/rex.jpg" give "rex.jpg" and a string without one comes back whole.
        Items = Str.Split("\"c, IO.Path.DirectorySeparatorChar)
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
