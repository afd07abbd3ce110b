Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' LoadNames fills only DataSetNames through DataAdapterNames, a separate dataset from the
    ''' record that SaveAll writes. Reloading the names therefore leaves the fields being edited
    ''' alone.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'load dog names
        LoadNames()
    End Sub

    Private Sub Main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' SaveAll runs first and never sets e.Cancel. Errors from filling or updating the row
        ' are caught inside SaveAll, so a failed save shows its message and the form still
        ' closes.
        SaveAll()
        'open my website!
        OpenWeb("www.companionrecords.example")

    End Sub


    'this method will (re)load the dog names
    Sub LoadNames()

        'empty the dataset
        DataSetNames.Clear()
        'begin refill
        DataAdapterNames.Fill(DataSetNames)

    End Sub

    'empty all the fields when New is clicked
    Sub ClearAll()

        ' These are the same boxes that SaveAll writes. Clearing them does not touch DataSet,
        ' so closing right after a clear writes blanks over row 0. A new field must be added
        ' here, in SaveAll, and as a table column.
        OwnerName.Text = ""
        PetName.Text = ""
        ' The box goes back to the AddPhoto resource rather than Nothing. SaveAll has no image
        ' column, so the picture is never stored in the row.
        ' The shown picture is let go first, so no file stays open behind it.
        PictureBox.Image.Dispose()
        PictureBox.Image = My.Resources.AddPhoto
        Address.Text = ""
        HomePhone.Text = ""
        WorkPhone.Text = ""
        CellPhone.Text = ""
        OtherPhone.Text = ""
        Gender.Text = ""
        DOB.Text = ""
        PetHeight.Text = ""
        Weight.Text = ""
        Breed.Text = ""
        RegisteredNum.Text = ""
        RegisteredName.Text = ""
        SiresRegName.Text = ""
        SiresRegNum.Text = ""
        SiresBreed.Text = ""
        DamesRegName.Text = ""
        DamesBreed.Text = ""
        DamesRegNum.Text = ""
        VetName1.Text = ""
        VetPhone1.Text = ""
        EmPhone.Text = "" 'emergency phone
        VetAddress1.Text = ""
        LicenseNum.Text = ""
        ID1.Text = ""
        ID2.Text = ""
        ID3.Text = ""
        ID4.Text = ""
        ID5.Text = ""
        SpecialDiet.Text = ""
        Allergies.Text = ""
        Med1.Text = ""
        Med2.Text = ""
        Med3.Text = ""
        Med4.Text = ""
        Med5.Text = ""
        Distemper.Text = ""
        Hepatitis.Text = ""
        Parainfluenza.Text = ""
        Corona.Text = ""
        Leptospirosis.Text = ""
        Bordetella.Text = ""
        LimeDisease.Text = ""
        Rabies.Text = ""
        Dental.Text = ""
        Heartworm.Text = ""
        Ear.Text = ""
        Physical.Text = ""
        Fecal.Text = ""
        GroomerName.Text = ""
        GroomerPhone.Text = ""
        Shampoo.Text = ""
        LastBath.Text = ""
        CollarSize.Text = ""
        GroomerComments.Text = ""
        Sit.Text = ""
        Come.Text = ""
        Down.Text = ""
        Heel.Text = ""
        Stay.Text = ""
        Wait.Text = ""
        Roll.Text = ""
        Speak.Text = ""
        Shake.Text = ""
        Other.Text = ""
        EmergencyNote.Text = ""
        RelativeFriendName.Text = ""
        RelativeFriendPhone.Text = ""
        EmergencyPhone1.Text = ""
        EmergencyPhone2.Text = ""
    End Sub

    'this method will save to the database
    Sub SaveAll()

        'ensure there is at least one row in the dataset
        'in case the program is closed when no save button has been clicked
        'in case the program is closed before any info is entered
        If DataSet.Data.Rows.Count = 0 Then

            'Add a new instance of a DataRow to the Data table
            Dim DR As DataRow = DataSet.Data.NewRow()
            ' A row added here has state Added, so DataAdapter.Update sends an insert. An
            ' existing row 0 is modified instead, so Update sends an update. Columns stay at
            ' their defaults or DBNull until the assignments below fill them.
            DataSet.Data.Rows.Add(DR)

        End If

        'enter try catch in case the fields are blank
        Try
            'this line enters the text in the text boxes into the dataset row based on its column name
            'Right hand is Textbox, left hand column name in the database tree
            'It sure does take a lot of typing!
            With DataSet.Data.Rows(0)
                ' Only Rows(0) is written, and any other rows in Data are left as loaded. Each
                ' column name is a string looked up at run time, so a misspelled or missing
                ' column throws at that line. The Catch then skips every later assignment and
                ' the Update, and the earlier values stay changed only in memory.
                .Item("OwnerName") = OwnerName.Text
                ' The DogName column takes the PetName box, so the column and control names do
                ' not match.
                .Item("DogName") = PetName.Text
                ' The OwnerAddress column takes the Address box.
                .Item("OwnerAddress") = Address.Text
                .Item("HomePhone") = HomePhone.Text
                .Item("WorkPhone") = WorkPhone.Text
                .Item("CellPhone") = CellPhone.Text
                .Item("OtherPhone") = OtherPhone.Text
                .Item("Gender") = Gender.Text
                .Item("DOB") = DOB.Text
                ' The Height column takes the PetHeight box.
                .Item("Height") = PetHeight.Text
                .Item("Weight") = Weight.Text
                .Item("Breed") = Breed.Text
                .Item("RegisteredNum") = RegisteredNum.Text
                .Item("RegisteredName") = RegisteredName.Text
                ' The sire's name column is SiresName but its box is SiresRegName. The dam
                ' columns below are spelled Dams while their boxes are spelled Dames.
                .Item("SiresName") = SiresRegName.Text
                .Item("SiresRegNum") = SiresRegNum.Text
                .Item("SiresBreed") = SiresBreed.Text
                .Item("DamsName") = DamesRegName.Text
                .Item("DamsBreed") = DamesBreed.Text
                .Item("DamsRegNum") = DamesRegNum.Text
                ' The vet columns read VetName1, VetPhone1, EmPhone and VetAddress1, not the
                ' boxes without the 1 suffix. Renaming a control here means renaming the
                ' matching assignment in ClearAll too.
                .Item("VetName") = VetName1.Text
                .Item("VetPhone") = VetPhone1.Text
                .Item("EmergencyPhone") = EmPhone.Text
                .Item("VetAddress") = VetAddress1.Text
                .Item("LicenseNum") = LicenseNum.Text
                .Item("ID1") = ID1.Text
                .Item("ID2") = ID2.Text
                .Item("ID3") = ID3.Text
                .Item("ID4") = ID4.Text
                .Item("ID5") = ID5.Text
                .Item("SpecialDiet") = SpecialDiet.Text
                .Item("Allergies") = Allergies.Text
                .Item("Med1") = Med1.Text
                .Item("Med2") = Med2.Text
                .Item("Med3") = Med3.Text
                .Item("Med4") = Med4.Text
                .Item("Med5") = Med5.Text
                ' Vaccination and exam values are stored as plain text, just as they were
                ' typed. No date or number parsing happens, so any entry reaches the database
                ' unchanged.
                .Item("Distemper") = Distemper.Text
                .Item("Hepatitis") = Hepatitis.Text
                .Item("Parainfluenza") = Parainfluenza.Text
                .Item("Corona") = Corona.Text
                .Item("Leptospirosis") = Leptospirosis.Text
                .Item("Bordetella") = Bordetella.Text
                .Item("LimeDisease") = LimeDisease.Text
                .Item("Rabies") = Rabies.Text
                .Item("Dental") = Dental.Text
                .Item("Heartworm") = Heartworm.Text
                .Item("Ear") = Ear.Text
                .Item("Physical") = Physical.Text
                .Item("Fecal") = Fecal.Text
                .Item("GroomerName") = GroomerName.Text
                .Item("GroomerPhone") = GroomerPhone.Text
                .Item("Shampoo") = Shampoo.Text
                .Item("LastBath") = LastBath.Text
                .Item("CollarSize") = CollarSize.Text
                .Item("GroomerComments") = GroomerComments.Text
                ' The training command boxes map one to one onto columns with identical names,
                ' Sit through Other.
                .Item("Sit") = Sit.Text
                .Item("Come") = Come.Text
                .Item("Down") = Down.Text
                .Item("Heel") = Heel.Text
                .Item("Stay") = Stay.Text
                .Item("Wait") = Wait.Text
                .Item("Roll") = Roll.Text
                .Item("Speak") = Speak.Text
                .Item("Shake") = Shake.Text
                .Item("Other") = Other.Text
                .Item("Emergency") = EmergencyNote.Text
                ' The relative, friend and emergency phone values come from the Emergency
                ' tab's controls. Their column names match the box names exactly.
                .Item("RelativeFriendName") = RelativeFriendName.Text
                .Item("RelativeFriendPhone") = RelativeFriendPhone.Text
                .Item("EmergencyPhone1") = EmergencyPhone1.Text
                .Item("EmergencyPhone2") = EmergencyPhone2.Text
            End With

            'this line updates the database with (hopefully) the new data
            DataAdapter.Update(DataSet.Data)
        Catch
            MsgBox("Error Saving To The Database.")
        End Try

    End Sub

    'a new row takes the number that the database gave it, so the next save updates that pet
    Private Sub DataAdapter_RowUpdated(ByVal sender As Object, ByVal e As System.Data.Common.RowUpdatedEventArgs) Handles DataAdapter.RowUpdated
        If e.StatementType = StatementType.Insert Then
            e.Row("ID") = New System.Data.OleDb.OleDbCommand("SELECT @@IDENTITY", Conn).ExecuteScalar()
        End If
    End Sub

End Class
