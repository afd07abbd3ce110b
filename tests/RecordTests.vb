Imports System.Linq
Imports PetHealth

''' <summary>Each pet's record kept whole through the form: its note, its own row, its deletion.</summary>
Public Class RecordTests
    Inherits FormTest

    <Fact>
    Public Sub TheEmergencyNoteIsSavedAndShownWhileTheTabKeepsItsCaption()
        Open()
        Form.PetName.Text = "Rex"
        Form.EmergencyNote.Text = "Allergic to bees"
        Form.ButtonSave.PerformClick()
        ' Add saves the note and clears its box, yet the tab page text must stay Emergency, so the
        ' note box and the tab caption are separate.
        Answering("OK", Sub() Form.ButtonAdd.PerformClick())
        Assert.Equal("Emergency", Form.Emergency.Text)
        Assert.Equal("", Form.EmergencyNote.Text)

        SelectPet("Rex")
        Assert.Equal("Allergic to bees", Form.EmergencyNote.Text)
        Assert.Equal("Emergency", Form.Emergency.Text)
    End Sub

    <Fact>
    Public Sub ANewPetSavedTwiceStaysOneRowAndLeavesTheOthers()
        Insert("DogName", "Bella", "OwnerName", "Bob")
        Open()
        ' After Rex is added and the boxes cleared, Max's first Save inserts a row and the second
        ' must update that same row, leaving one Max and Bella untouched.
        Form.PetName.Text = "Rex"
        Form.ButtonSave.PerformClick()
        Answering("OK", Sub() Form.ButtonAdd.PerformClick())
        Form.PetName.Text = "Max"
        Form.ButtonSave.PerformClick()
        Form.OwnerName.Text = "Ann"
        Form.ButtonSave.PerformClick()

        Assert.Equal("Ann", Stored("Max").Single().OwnerName)
        Assert.Equal("Bob", Stored("Bella").Single().OwnerName)
        ' The list holds the earlier row first, then the new pets in the order added.
        Assert.Equal({"Bella", "Rex", "Max"}, Names())
    End Sub

    <Fact>
    Public Sub ADeletedPetStaysGoneAfterClosing()
        Insert("DogName", "Rex", "OwnerName", "Ann")
        Open()
        SelectPet("Rex")
        ' Yes confirms the delete, which also clears the name box.
        Answering("Yes", Sub() Form.ButtonDelete.PerformClick())
        Assert.Equal("", Form.PetName.Text)
        Form.Close()
        Browsed()

        ' A new window reads the database, so this checks the deletion was stored and not only
        ' removed from the list.
        Open()
        Assert.Empty(Stored("Rex"))
    End Sub
End Class
