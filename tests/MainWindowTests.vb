Imports System.Linq
Imports PetHealth

''' <summary>The main window's start and buttons, each used as a user does.</summary>
Public Class MainWindowTests
    Inherits FormTest

    ''' <summary>
    ''' Fills both name boxes and clicks Save as a user would; whether that inserts or updates
    ''' depends on whether a pet was selected first.
    ''' </summary>
    Private Sub Save(ByVal pet As String, ByVal owner As String)
        Form.PetName.Text = pet
        Form.OwnerName.Text = owner
        Form.ButtonSave.PerformClick()
    End Sub

    <Fact>
    Public Sub StartListsTheStoredNames()
        ' Both rows are stored before the window opens, so the list at start can only come from
        ' the database, and Rex comes before Bella in insertion order.
        Insert("DogName", "Rex", "OwnerName", "Ann")
        Insert("DogName", "Bella", "OwnerName", "Bob")
        Open()
        Assert.Equal({"Rex", "Bella"}, Names())
        ' The tab captions are compared in order, so renaming or reordering the tab pages fails
        ' this test.
        Assert.Equal({"General", "Medical", "Grooming", "Emergency"}, Form.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(page) page.Text))
    End Sub

    <Fact>
    Public Sub SaveInsertsANewPetThenUpdatesTheLoadedOne()
        Open()
        ' With no pet selected, Save adds a row instead of changing one.
        Save("Rex", "Ann")
        Assert.Equal({"Rex"}, Names())
        Assert.Equal("Ann", Stored("Rex").Single().OwnerName)

        ' Once Rex is loaded, the same Save changes that row in place: the old name is gone and
        ' only one Rexy row exists.
        SelectPet("Rex")
        Save("Rexy", "Ann Smith")
        Assert.Equal({"Rexy"}, Names())
        Assert.Empty(Stored("Rex"))
        Assert.Equal("Ann Smith", Stored("Rexy").Single().OwnerName)
    End Sub

    <Fact>
    Public Sub SelectLoadsTheChosenPet()
        Insert("DogName", "Rex", "OwnerName", "Ann")
        ' Only Bella has a Breed, so selecting Rex after her checks that an empty column clears
        ' its box instead of keeping the previous pet's value.
        Insert("DogName", "Bella", "OwnerName", "Bob", "Breed", "Collie")
        Open()
        SelectPet("Bella")
        Assert.Equal("Collie", Form.Breed.Text)
        SelectPet("Rex")
        Assert.Equal("Rex", Form.PetName.Text)
        Assert.Equal("Ann", Form.OwnerName.Text)
        Assert.Equal("", Form.Breed.Text)
    End Sub

    <Fact>
    Public Sub AddSavesTheShownPetAndClearsTheBoxes()
        Open()
        Form.PetName.Text = "Rex"
        Form.Rabies.Text = "2026-01-05"
        ' Add shows one message, answered OK, and saves the shown pet before clearing the boxes,
        ' since Rex's rabies date is stored afterwards.
        Dim messages = Answering("OK", Sub() Form.ButtonAdd.PerformClick())
        Assert.Equal({"New Pet Added.  Please begin entering information"}, messages)
        Assert.Equal("", Form.PetName.Text)
        Assert.Equal("", Form.Rabies.Text)
        Assert.Equal("2026-01-05", Stored("Rex").Single().Rabies)
    End Sub

    <Fact>
    Public Sub DeleteAnsweredYesRemovesTheShownPet()
        Open()
        Save("Rex", "Ann")
        SelectPet("Rex")
        ' Answering Yes to the confirmation leads to a second message, and both come back in the
        ' order shown.
        Dim messages = Answering("Yes", Sub() Form.ButtonDelete.PerformClick())
        Assert.Equal({"Are you sure you want to delete this pet?", "Pet Deleted"}, messages)
        Assert.Empty(Stored("Rex"))
        Assert.Empty(Names())
    End Sub

    <Fact>
    Public Sub DeleteAnsweredNoKeepsThePet()
        Open()
        Save("Rex", "Ann")
        SelectPet("Rex")
        ' On No, only the confirmation appears and the row stays.
        Answering("No", Sub() Form.ButtonDelete.PerformClick())
        Assert.Single(Stored("Rex"))
    End Sub

    <Fact>
    Public Sub DeleteOfAPetThatIsNoLongerStoredSaysItFailed()
        Open()
        Save("Rex", "Ann")
        SelectPet("Rex")
        ' Empties the Data table without the form knowing, so the selected pet is gone when Delete
        ' runs; ExecuteNonQuery needs the connection open, hence the Open and Close around it.
        Dim command = Form.Conn.CreateCommand()
        command.CommandText = "DELETE FROM Data"
        Form.Conn.Open()
        command.ExecuteNonQuery()
        Form.Conn.Close()
        Dim messages = Answering("Yes", Sub() Form.ButtonDelete.PerformClick())
        Assert.Equal({"Are you sure you want to delete this pet?", "Error Clearing The Database."}, messages)
        ' The failed delete leaves the list as it was.
        Assert.Equal({"Rex"}, Names())
    End Sub

    <Fact>
    Public Sub APhotoIsCopiedBesideTheProgramAndShownAgainWithThePet()
        ' A unique name keeps this run's copy beside the program from meeting a file left by an
        ' earlier run.
        Dim name As String = Guid.NewGuid().ToString("N") & ".png"
        Dim picked As String = IO.Path.Combine(Folder, name)
        ' The program's directory joined directly to the name, which is the exact value
        ' PhotoString must hold later.
        Dim copy As String = FileManip.CurrentDirectory() & name
        ' A 7 by 5 picture has a size that shows the loaded image is this file.
        Using picture As New Drawing.Bitmap(7, 5)
            picture.Save(picked, Drawing.Imaging.ImageFormat.Png)
        End Using
        Open()
        ' PerformClick does not return until the modal file dialog closes, so this timer, ticking
        ' inside the dialog's message loop, is what answers it.
        Using timer As New Timer With {.Interval = 50}
            ' The file dialog takes the picked path in its file name box, then Open.
            AddHandler timer.Tick,
                Sub()
                    ' ToArray takes a snapshot because clicking Open closes the dialog and changes
                    ' the open forms during the loop.
                    For Each dialog As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToArray()
                        dialog.Controls.OfType(Of ComboBox)().First(Function(box) box.DropDownStyle = ComboBoxStyle.DropDown).Text = picked
                        dialog.Controls.OfType(Of Button)().First(Function(button) button.Text = "Open").PerformClick()
                    Next
                End Sub
            timer.Start()
            Form.ButtonAddPic.PerformClick()
        End Using
        ' The copy lies outside the test folder, so Finally deletes it even when an assertion
        ' fails.
        Try
            Assert.True(IO.File.Exists(copy))
            Assert.Equal(New Drawing.Size(7, 5), Form.PictureBox.Image.Size)
            Form.PetName.Text = "Rex"
            Form.ButtonSave.PerformClick()
            ' Add clears the picture box, so selecting Rex must load the photo again from its
            ' stored path.
            Answering("OK", Sub() Form.ButtonAdd.PerformClick())
            SelectPet("Rex")
            Assert.Equal(copy, Stored("Rex").Single().PhotoString)
            Assert.Equal(New Drawing.Size(7, 5), Form.PictureBox.Image.Size)
        Finally
            IO.File.Delete(copy)
        End Try
    End Sub

    <Fact>
    Public Sub PrintWithNoPrinterSaysSo()
        Open()
        ' The window partly past the screen's right edge, where a user may have dragged it.
        Form.Left = SystemInformation.VirtualScreen.Right - 200
        ' A CUPS server where nothing listens: no printers, even on a machine that has some.
        Environment.SetEnvironmentVariable("CUPS_SERVER", IO.Path.Combine(Folder, "cups.sock"))
        ' Mono's page setup tells of the missing printer itself and answers Cancel, which ends the print.
        Assert.Equal({"No printers are installed."}, Answering("OK", Sub() Form.ButtonPrint.PerformClick()))
    End Sub

    <Fact>
    Public Sub HelpHandsTheHelpPageToTheBrowser()
        Open()
        ' Help shows no message; it only hands the page's address to the browser.
        Form.ButtonHelp.PerformClick()
        Assert.Equal({"http://www.software-vendor.example/software/help.html"}, Browsed())
    End Sub

    <Fact>
    Public Sub CloseSavesTheShownPetThenOpensTheSite()
        Open()
        Form.PetName.Text = "Rex"
        ' Close saves the shown pet, opens the site, then disposes the window.
        Form.ButtonClose.PerformClick()
        Assert.Equal({"http://www.companionrecords.example"}, Browsed())
        Assert.True(Form.IsDisposed)
        ' A fresh window reads the database again, so Rex in its list proves the save on close.
        Open()
        Assert.Equal({"Rex"}, Names())
    End Sub

    <Fact>
    Public Sub CloseThatCannotSaveSaysSo()
        Open()
        Form.PetName.Text = "Rex"
        ' Longer than the 50 characters of the VetAddress column.
        Form.VetAddress1.Text = "1234 Long Meadow Road, Suite 200, Springfield, IL 62704"
        ' The too-long address makes the save fail, and its error is the only message shown.
        Assert.Equal({"Error Saving To The Database."}, Answering("OK", Sub() Form.ButtonClose.PerformClick()))
        ' The browsed addresses are fetched but not checked; only the message matters here.
        Browsed()
    End Sub
End Class
