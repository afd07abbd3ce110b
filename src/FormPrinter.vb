''' <summary>
''' Captures a picture of a form and prints it on a single page through the standard page-setup and
''' print dialogs. PrintForm stores the requested size in the shared module fields, creates new
''' dialogs and a new document, grabs the image into Pic, then runs page setup, the print dialog and
''' Print. Print raises PrintPage, which reads oWidth, oHeight and Pic, so PrintForm must set them
''' before each print.
''' </summary>
Module FormPrinter
    Private WithEvents PrintDocument1 As Printing.PrintDocument
    Public PageSetupDialog1 As PageSetupDialog
    Public PrintDialog1 As PrintDialog
    Public oWidth As Long
    Public oHeight As Long
    Public Pic As PictureBox

    Sub PrintForm(ByVal TheForm As Form, Optional ByVal Width As Long = 100, Optional ByVal Height As Long = 100)
        oWidth = Width
        oHeight = Height

        PageSetupDialog1 = New PageSetupDialog
        PrintDocument1 = New Printing.PrintDocument
        PrintDialog1 = New PrintDialog

        Pic = New PictureBox

        ' Alt+PrintScreen puts the active window on the clipboard; this runs before any dialog
        ' opens so the form, not a dialog, is captured. Where the clipboard holds no picture of
        ' it yet, the form is copied from the screen instead.
        SendKeys.SendWait("%{PRTSC}")
        Pic.Image = CType(Clipboard.GetDataObject.GetData(DataFormats.Bitmap), Bitmap)
        If Pic.Image Is Nothing Then
            Pic.Image = New Bitmap(TheForm.Width, TheForm.Height)
            Using Canvas As Graphics = Graphics.FromImage(Pic.Image)
                Canvas.CopyFromScreen(TheForm.Location, Point.Empty, TheForm.Size)
            End Using
        End If

        ' The dialog edits the document's default settings, and the result is copied back only
        ' when the user presses OK.
        PageSetupDialog1.PageSettings = PrintDocument1.DefaultPageSettings
        PageSetupDialog1.AllowOrientation = True

        ' The printer-specific catch must come before the general one, or the general catch would
        ' take it.
        Try
            If PageSetupDialog1.ShowDialog = DialogResult.OK Then
                PrintDocument1.DefaultPageSettings = PageSetupDialog1.PageSettings
            Else
                Exit Sub
            End If
        Catch ex As Printing.InvalidPrinterException
            MsgBox("There are no printers installed")
            Exit Sub
        Catch e As Exception
            MsgBox(e.Message)
            Exit Sub
        End Try

        PrintDialog1.Document = PrintDocument1

        ' Only Cancel stops here; any other result goes on to print.
        If PrintDialog1.ShowDialog = DialogResult.Cancel Then Exit Sub

        Try
            PrintDocument1.Print()
        Catch ec As Exception
            Windows.Forms.MessageBox.Show(ec.ToString, "Print Error!", Windows.Forms.MessageBoxButtons.OK, Windows.Forms.MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The whole image is stretched into oWidth by oHeight, ignoring the form's proportions; for
    ''' example, a 400 by 300 form printed with the defaults and margins of 100 becomes a 100 by 100
    ''' square at (100, 100).
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim bounds As RectangleF
        bounds.Width = oWidth
        bounds.Height = oHeight
        bounds.X = PrintDocument1.DefaultPageSettings.Margins.Left
        bounds.Y = PrintDocument1.DefaultPageSettings.Margins.Top
        e.Graphics.DrawImage(Pic.Image, bounds)
        ' Only one page is ever printed.
        e.HasMorePages = False
    End Sub
End Module
