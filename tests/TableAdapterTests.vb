Imports System.Linq
Imports PetHealth

''' <summary>DataTableAdapter's public Insert and Update calls.</summary>
Public Class TableAdapterTests
    Inherits FormTest

    ''' <summary>Update's arguments: the new values, Original_ID, then the originals without Emergency.</summary>
    Private Shared Function Update(ByVal values As Object(), ByVal id As Integer, ByVal originals As Object()) As Integer
        ' The originals array sits one place lower than the table's columns, so Emergency's
        ' ordinal minus one is its index there; with an ordinal of 5, index 4 is dropped.
        Dim emergency As Integer = New DatabaseDataSet.DataDataTable().EmergencyColumn.Ordinal - 1
        ' Laid out as every new value, then the ID, then each original except Emergency's.
        Dim arguments = values.Concat({id}).Concat(originals.Where(Function(value, index) index <> emergency)).ToArray()
        ' Late binding picks Update by its arguments, and the row count it returns as Object is
        ' converted by CInt.
        Return CInt(CallByName(New DatabaseDataSetTableAdapters.DataTableAdapter(), "Update", CallType.Method, arguments))
    End Function

    <Fact>
    Public Sub InsertStoresEachValueInItsColumn()
        ' Insert returns 1 for the single row added; columns not named, such as Breed, stay null.
        Assert.Equal(1, Insert("OwnerName", "Ann", "DogName", "Rex", "PhotoString", "rex.png", "Emergency", "Call Bob", "EmergencyPhone2", "555-0102"))
        Open()
        Dim row = Stored("Rex").Single()
        Assert.Equal({"Ann", "rex.png", "Call Bob", "555-0102"}, {row.OwnerName, row.PhotoString, row.Emergency, row.EmergencyPhone2})
        Assert.True(row.IsBreedNull())
    End Sub

    <Fact>
    Public Sub UpdateWithTheTrueOriginalsChangesTheRow()
        ' The originals are exactly the inserted values, so Update's check against the stored row
        ' matches.
        Dim original = Values("OwnerName", "Ann", "DogName", "Rex", "Emergency", "Call Bob")
        Insert("OwnerName", "Ann", "DogName", "Rex", "Emergency", "Call Bob")
        Open()
        Dim id As Integer = Stored("Rex").Single().ID
        ' Breed is null in the row, and its null original matches only through its flag.
        Assert.Equal(1, Update(Values("OwnerName", "Ann Smith", "DogName", "Rex", "Breed", "Collie"), id, original))
        Dim row = Stored("Rex").Single()
        Assert.Equal({"Ann Smith", "Collie"}, {row.OwnerName, row.Breed})
        ' Emergency is not among the new values, so the update leaves it null.
        Assert.True(row.IsEmergencyNull())
    End Sub

    <Fact>
    Public Sub UpdateWithAStaleOriginalChangesNothing()
        Insert("OwnerName", "Ann", "DogName", "Rex")
        Open()
        Dim id As Integer = Stored("Rex").Single().ID
        ' The original OwnerName differs from the stored Ann, so no row matches, Update returns 0
        ' and the row is unchanged.
        Assert.Equal(0, Update(Values("OwnerName", "Bob", "DogName", "Rex"), id, Values("OwnerName", "Someone Else", "DogName", "Rex")))
        Assert.Equal("Ann", Stored("Rex").Single().OwnerName)
    End Sub
End Class
