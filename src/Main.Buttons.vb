' Drives the pet record form: each button moves data between the form's boxes and DataSet.Data,
' which DataAdapter fills from and updates to a database. Every row access in these handlers goes
' to Rows(0), so only one pet is on screen at a time. FillAll copies that row into the boxes, and
' SaveAll, ClearAll and LoadNames are called around each change of row. Select, Add and a
' successful Delete all call ClearAll, so values from one pet do not stay on screen for the next.
' The photo is kept as a file path in the PhotoString column and shown through DisplayPic.
Imports System.Windows.Forms
Imports System.Data
Imports System.Drawing
Imports Microsoft.VisualBasic
Imports PetHealth.Web
Imports PetHealth.FileManip


Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " Public Functions"
    ''' <summary>
    ''' Copies row 0 of DataSet.Data into the boxes, one column per control; column and control
    ''' names do not always match, for example DogName fills PetName, SiresName fills SiresRegName
    ''' and Emergency fills EmergencyNote. A DBNull column leaves its box as it was, which is why
    ''' ButtonSelect runs ClearAll before this, or the previous pet's value would stay visible. With
    ''' no rows loaded nothing changes.
    ''' </summary>
    Public Sub FillAll()
        With DataSet.Data
            If .Rows.Count > 0 Then
                With .Rows(0)
                    If Not IsDBNull(.Item("OwnerName")) Then
                        OwnerName.Text = .Item("OwnerName")
                    End If
                    If Not IsDBNull(.Item("DogName")) Then
                        PetName.Text = .Item("DogName")
                    End If
                    If Not IsDBNull(.Item("OwnerAddress")) Then
                        Address.Text = .Item("OwnerAddress")
                    End If
                    If Not IsDBNull(.Item("HomePhone")) Then
                        HomePhone.Text = .Item("HomePhone")
                    End If
                    If Not IsDBNull(.Item("WorkPhone")) Then
                        WorkPhone.Text = .Item("WorkPhone")
                    End If
                    If Not IsDBNull(.Item("CellPhone")) Then
                        CellPhone.Text = .Item("CellPhone")
                    End If
                    If Not IsDBNull(.Item("OtherPhone")) Then
                        OtherPhone.Text = .Item("OtherPhone")
                    End If
                    If Not IsDBNull(.Item("Gender")) Then
                        Gender.Text = .Item("Gender")
                    End If
                    If Not IsDBNull(.Item("DOB")) Then
                        DOB.Text = .Item("DOB")
                    End If
                    If Not IsDBNull(.Item("Height")) Then
                        PetHeight.Text = .Item("Height")
                    End If
                    If Not IsDBNull(.Item("Weight")) Then
                        Weight.Text = .Item("Weight")
                    End If
                    If Not IsDBNull(.Item("Breed")) Then
                        Breed.Text = .Item("Breed")
                    End If
                    If Not IsDBNull(.Item("RegisteredNum")) Then
                        RegisteredNum.Text = .Item("RegisteredNum")
                    End If
                    If Not IsDBNull(.Item("RegisteredName")) Then
                        RegisteredName.Text = .Item("RegisteredName")
                    End If
                    If Not IsDBNull(.Item("SiresName")) Then
                        SiresRegName.Text = .Item("SiresName")
                    End If
                    If Not IsDBNull(.Item("SiresRegNum")) Then
                        SiresRegNum.Text = .Item("SiresRegNum")
                    End If
                    If Not IsDBNull(.Item("SiresBreed")) Then
                        SiresBreed.Text = .Item("SiresBreed")
                    End If
                    If Not IsDBNull(.Item("DamsName")) Then
                        DamesRegName.Text = .Item("DamsName")
                    End If
                    If Not IsDBNull(.Item("DamsBreed")) Then
                        DamesBreed.Text = .Item("DamsBreed")
                    End If
                    If Not IsDBNull(.Item("DamsRegNum")) Then
                        DamesRegNum.Text = .Item("DamsRegNum")
                    End If
                    If Not IsDBNull(.Item("VetName")) Then
                        VetName1.Text = .Item("VetName")
                    End If
                    If Not IsDBNull(.Item("VetPhone")) Then
                        VetPhone1.Text = .Item("VetPhone")
                    End If
                    If Not IsDBNull(.Item("EmergencyPhone")) Then
                        EmPhone.Text = .Item("EmergencyPhone")
                    End If
                    If Not IsDBNull(.Item("VetAddress")) Then
                        VetAddress1.Text = .Item("VetAddress")
                    End If
                    If Not IsDBNull(.Item("LicenseNum")) Then
                        LicenseNum.Text = .Item("LicenseNum")
                    End If
                    If Not IsDBNull(.Item("ID1")) Then
                        ID1.Text = .Item("ID1")
                    End If
                    If Not IsDBNull(.Item("ID2")) Then
                        ID2.Text = .Item("ID2")
                    End If
                    If Not IsDBNull(.Item("ID3")) Then
                        ID3.Text = .Item("ID3")
                    End If
                    If Not IsDBNull(.Item("ID4")) Then
                        ID4.Text = .Item("ID4")
                    End If
                    If Not IsDBNull(.Item("ID5")) Then
                        ID5.Text = .Item("ID5")
                    End If
                    If Not IsDBNull(.Item("SpecialDiet")) Then
                        SpecialDiet.Text = .Item("SpecialDiet")
                    End If
                    If Not IsDBNull(.Item("Allergies")) Then
                        Allergies.Text = .Item("Allergies")
                    End If
                    If Not IsDBNull(.Item("Med1")) Then
                        Med1.Text = .Item("Med1")
                    End If
                    If Not IsDBNull(.Item("Med2")) Then
                        Med2.Text = .Item("Med2")
                    End If
                    If Not IsDBNull(.Item("Med3")) Then
                        Med3.Text = .Item("Med3")
                    End If
                    If Not IsDBNull(.Item("Med4")) Then
                        Med4.Text = .Item("Med4")
                    End If
                    If Not IsDBNull(.Item("Med5")) Then
                        Med5.Text = .Item("Med5")
                    End If
                    If Not IsDBNull(.Item("Distemper")) Then
                        Distemper.Text = .Item("Distemper")
                    End If
                    If Not IsDBNull(.Item("Hepatitis")) Then
                        Hepatitis.Text = .Item("Hepatitis")
                    End If
                    If Not IsDBNull(.Item("Parainfluenza")) Then
                        Parainfluenza.Text = .Item("Parainfluenza")
                    End If
                    If Not IsDBNull(.Item("Corona")) Then
                        Corona.Text = .Item("Corona")
                    End If
                    If Not IsDBNull(.Item("Leptospirosis")) Then
                        Leptospirosis.Text = .Item("Leptospirosis")
                    End If
                    If Not IsDBNull(.Item("Bordetella")) Then
                        Bordetella.Text = .Item("Bordetella")
                    End If
                    If Not IsDBNull(.Item("LimeDisease")) Then
                        LimeDisease.Text = .Item("LimeDisease")
                    End If
                    If Not IsDBNull(.Item("Rabies")) Then
                        Rabies.Text = .Item("Rabies")
                    End If
                    If Not IsDBNull(.Item("Dental")) Then
                        Dental.Text = .Item("Dental")
                    End If
                    If Not IsDBNull(.Item("Heartworm")) Then
                        Heartworm.Text = .Item("Heartworm")
                    End If
                    If Not IsDBNull(.Item("Ear")) Then
                        Ear.Text = .Item("Ear")
                    End If
                    If Not IsDBNull(.Item("Physical")) Then
                        Physical.Text = .Item("Physical")
                    End If
                    If Not IsDBNull(.Item("Fecal")) Then
                        Fecal.Text = .Item("Fecal")
                    End If
                    If Not IsDBNull(.Item("GroomerName")) Then
                        GroomerName.Text = .Item("GroomerName")
                    End If
                    If Not IsDBNull(.Item("GroomerPhone")) Then
                        GroomerPhone.Text = .Item("GroomerPhone")
                    End If
                    If Not IsDBNull(.Item("Shampoo")) Then
                        Shampoo.Text = .Item("Shampoo")
                    End If
                    If Not IsDBNull(.Item("LastBath")) Then
                        LastBath.Text = .Item("LastBath")
                    End If
                    If Not IsDBNull(.Item("CollarSize")) Then
                        CollarSize.Text = .Item("CollarSize")
                    End If
                    If Not IsDBNull(.Item("GroomerComments")) Then
                        GroomerComments.Text = .Item("GroomerComments")
                    End If
                    If Not IsDBNull(.Item("Sit")) Then
                        Sit.Text = .Item("Sit")
                    End If
                    If Not IsDBNull(.Item("Come")) Then
                        Come.Text = .Item("Come")
                    End If
                    If Not IsDBNull(.Item("Down")) Then
                        Down.Text = .Item("Down")
                    End If
                    If Not IsDBNull(.Item("Heel")) Then
                        Heel.Text = .Item("Heel")
                    End If
                    If Not IsDBNull(.Item("Stay")) Then
                        Stay.Text = .Item("Stay")
                    End If
                    If Not IsDBNull(.Item("Wait")) Then
                        Wait.Text = .Item("Wait")
                    End If
                    If Not IsDBNull(.Item("Roll")) Then
                        Roll.Text = .Item("Roll")
                    End If
                    If Not IsDBNull(.Item("Speak")) Then
                        Speak.Text = .Item("Speak")
                    End If
                    If Not IsDBNull(.Item("Shake")) Then
                        Shake.Text = .Item("Shake")
                    End If
                    If Not IsDBNull(.Item("Other")) Then
                        Other.Text = .Item("Other")
                    End If
                    If Not IsDBNull(.Item("Emergency")) Then
                        EmergencyNote.Text = .Item("Emergency")
                    End If
                    If Not IsDBNull(.Item("RelativeFriendName")) Then
                        RelativeFriendName.Text = .Item("RelativeFriendName")
                    End If
                    If Not IsDBNull(.Item("RelativeFriendPhone")) Then
                        RelativeFriendPhone.Text = .Item("RelativeFriendPhone")
                    End If
                    If Not IsDBNull(.Item("EmergencyPhone1")) Then
                        EmergencyPhone1.Text = .Item("EmergencyPhone1")
                    End If
                    If Not IsDBNull(.Item("EmergencyPhone2")) Then
                        EmergencyPhone2.Text = .Item("EmergencyPhone2")
                    End If
                    ' PhotoString holds a file path; if it is DBNull, is not a usable path, or
                    ' names a missing or non-image file, the conversion or Image.FromFile throws
                    ' and the AddPhoto resource picture is shown instead.
                    Try
                        PictureBox.Image = Image.FromFile(.Item("PhotoString"))
                    Catch
                        PictureBox.Image = My.Resources.AddPhoto
                    End Try
                End With
            End If
        End With
    End Sub
    ''' <summary>
    ''' Shows the image at FileName, with the same fallback to AddPhoto as FillAll on any load
    ''' error. Dispose is called on the current image unconditionally, so PictureBox.Image must
    ''' already hold an image when this runs.
    ''' </summary>
    Public Sub DisplayPic(ByVal FileName As String)
        ' The shown picture is let go first, so no file stays open behind it.
        PictureBox.Image.Dispose()
        Try
            PictureBox.Image = Image.FromFile(FileName)
        Catch
            PictureBox.Image = My.Resources.AddPhoto
        End Try
    End Sub
#End Region

#Region " Form Events "
    Private Sub ButtonClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonClose.Click
        Me.Close()
    End Sub
    Private Sub ButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click
        FormPrinter.PrintForm(Me, 600, 400)
    End Sub
    ''' <summary>
    ''' Deletes the loaded pet after a Yes answer; with no row loaded the button does nothing.
    ''' </summary>
    Private Sub ButtonDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonDelete.Click
        If DataSet.Data.Rows.Count > 0 Then
            If MsgBox("Are you sure you want to delete this pet?", MsgBoxStyle.YesNo, "Continue") = MsgBoxResult.Yes Then
                Try
                    ' Delete only marks the row as deleted in memory; the following
                    ' DataAdapter.Update is what sends the delete to the database.
                    DataSet.Data.Rows(0).Delete()
                    DataAdapter.Update(DataSet.Data)
                Catch
                    MsgBox("Error Clearing The Database.")
                    ' Leaving here skips ClearAll and LoadNames, so after a failed delete the
                    ' boxes still show the pet.
                    Exit Sub
                End Try
                ' The deleted pet leaves the boxes too, so no later save stores it again.
                ClearAll()
                MsgBox("Pet Deleted")
                LoadNames()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Starts a new pet: the current entries go through SaveAll, the boxes are blanked, and one
    ''' blank row is added. Nothing is written to the database for the new row in this handler; it
    ''' exists only in DataSet.Data.
    ''' </summary>
    Private Sub ButtonAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAdd.Click
        SaveAll()
        ClearAll()
        ' Clearing every table first makes the blank row the only row, so it is Rows(0) for
        ' FillAll, ButtonAddPic and ButtonDelete.
        DataSet.Clear()
        Dim NewRow As DataRow = DataSet.Data.NewRow()
        DataSet.Data.Rows.Add(NewRow)
        MsgBox("New Pet Added.  Please begin entering information")
    End Sub
    ''' <summary>
    ''' Loads the pet chosen in Pet: the adapter's select command is run with Pet.Text, and FillAll
    ''' shows the first row returned. If no row matches, the boxes stay blank after ClearAll.
    ''' </summary>
    Private Sub ButtonSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSelect.Click
        ' And, unlike AndAlso, evaluates both conditions every time; SaveAll runs only when a row
        ' is loaded and Pet.Name is not empty.
        If DataSet.Data.Rows.Count > 0 And Pet.Name <> "" Then
            SaveAll()
        End If
        ClearAll()
        DataSet.Clear()
        ' The select command must declare at least one parameter, because it is set by position,
        ' not by name.
        DataAdapter.SelectCommand.Parameters.Item(0).Value = Pet.Text
        DataAdapter.Fill(DataSet.Data)
        FillAll()
    End Sub
    ''' <summary>
    ''' SaveAll is called before LoadNames.
    ''' </summary>
    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        SaveAll()
        LoadNames()
    End Sub
    ''' <summary>
    ''' Lets the user pick a picture, copies it to CurrentDirectory() plus the name FilenameFromPath
    ''' gives, records the copy's path in PhotoString of row 0, and shows it.
    ''' </summary>
    Private Sub ButtonAddPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAddPic.Click
        ' Row 0 must exist before PhotoString is written, so a blank row is added when nothing is
        ' loaded; that row stays even if the dialog is then cancelled.
        If DataSet.Data.Rows.Count = 0 Then
            Dim NewRow As DataRow = DataSet.Data.NewRow()
            DataSet.Data.Rows.Add(NewRow)
        End If
        Dim Picture As New OpenFileDialog
        ' Cancelling leaves without copying, without changing PhotoString and with the current
        ' picture still shown.
        If Picture.ShowDialog() <> DialogResult.OK Then Exit Sub
        Dim PicFromFileName As String
        Dim PicToFileName As String
        PicFromFileName = Picture.FileName
        PicToFileName = CurrentDirectory() & FilenameFromPath(PicFromFileName)
        CopyFile(PicFromFileName, PicToFileName, True)
        With DataSet.Data.Rows(0)
            ' Only the in-memory row changes here; this handler makes no adapter update.
            .Item("PhotoString") = PicToFileName
        End With
        ' The copy is shown, not the picked original, so the screen matches the path FillAll will
        ' load from PhotoString.
        DisplayPic(PicToFileName)
    End Sub
#End Region

    ''' <summary>
    ''' Opens the help page through OpenWeb.
    ''' </summary>
    Private Sub ButtonHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonHelp.Click
        OpenWeb("http://www.software-vendor.example/software/help.html")
    End Sub
End Class
