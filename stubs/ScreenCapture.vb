' Stand-in for Windows' Alt+PrintScreen, which puts a picture of the active window on the
' clipboard: under Mono, SendKeys only posts the keystroke and the clipboard gives Nothing.
' Compiled into the program only off Windows; FormPrinter's SendKeys and Clipboard bind to these
' classes of the program's root namespace. SendWait copies the active window (else the program's
' open form) from the screen, inside its frame and as far as the screen shows it (X refuses a copy
' past the screen's edge), and GetDataObject hands that picture back as a Bitmap.
Friend Class SendKeys
    Public Shared Sub SendWait(ByVal keys As String)
        Dim window As Form = If(Form.ActiveForm, Application.OpenForms(0))
        Dim area As Rectangle = window.RectangleToScreen(window.ClientRectangle)
        area.Intersect(SystemInformation.VirtualScreen)
        Dim picture As New Bitmap(area.Width, area.Height)
        Using canvas As Graphics = Graphics.FromImage(picture)
            canvas.CopyFromScreen(area.Location, Point.Empty, area.Size)
        End Using
        Clipboard.Data = New DataObject(DataFormats.Bitmap, picture)
    End Sub
End Class

Friend Class Clipboard
    Friend Shared Data As IDataObject

    Public Shared Function GetDataObject() As IDataObject
        Return Data
    End Function
End Class
