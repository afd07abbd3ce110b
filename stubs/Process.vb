' Stand-in for the Windows shell's opening of a web address, which Mono's Process.Start(URL) cannot
' do here (it throws Win32Exception). Compiled into the program only off Windows; Web.OpenWeb's
' Process.Start(URL) binds to this class of the program's root namespace. It hands the address to
' xdg-open (xdg-utils), which opens the user's browser.
Friend Class Process
    Public Shared Sub Start(ByVal URL As String)
        ' The Windows shell opens an address without a scheme, such as "www...", as a web page.
        If Not URL.Contains("://") Then URL = "http://" & URL
        Dim info As New Global.System.Diagnostics.ProcessStartInfo("xdg-open", """" & URL & """")
        info.UseShellExecute = False
        Global.System.Diagnostics.Process.Start(info)
    End Sub
End Class
