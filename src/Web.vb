' Opens a given URL or path with Process.Start.
Imports System.Diagnostics.Process
Imports System.Diagnostics

Module Web
    Public Sub OpenWeb(ByVal URL As String)
        Process.Start(URL)
    End Sub
End Module
