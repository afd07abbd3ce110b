<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.General = New System.Windows.Forms.TabPage
        Me.Medical = New System.Windows.Forms.TabPage
        Me.Grooming = New System.Windows.Forms.TabPage
        Me.Emergency = New System.Windows.Forms.TabPage
        Me.ButtonClose = New System.Windows.Forms.Button
        Me.Pet = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ButtonAdd = New System.Windows.Forms.Button
        Me.ButtonDelete = New System.Windows.Forms.Button
        Me.ButtonPrint = New System.Windows.Forms.Button
        Me.ButtonSelect = New System.Windows.Forms.Button
        Me.ButtonSave = New System.Windows.Forms.Button
        Me.PetName = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.OwnerName = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.WorkPhone = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.HomePhone = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Address = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.OtherPhone = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.CellPhone = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Weight = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.VetAddress1 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.DOB = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Gender = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.DamesRegName = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.DamesRegNum = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.DamesBreed = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.SiresRegName = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.SiresRegNum = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.SiresBreed = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.RegisteredName = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.RegisteredNum = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Breed = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.ID5 = New System.Windows.Forms.TextBox
        Me.ID4 = New System.Windows.Forms.TextBox
        Me.ID3 = New System.Windows.Forms.TextBox
        Me.ID2 = New System.Windows.Forms.TextBox
        Me.LicenseNum = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.ID1 = New System.Windows.Forms.TextBox
        Me.PictureBox = New System.Windows.Forms.PictureBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.VetName1 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.EmPhone = New System.Windows.Forms.TextBox
        Me.VetPhone1 = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.VetName = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.VetAddress = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.EmergencyPhone = New System.Windows.Forms.TextBox
        Me.VetPhone = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.ButtonAddPic = New System.Windows.Forms.Button
        Me.PetHeight = New System.Windows.Forms.TextBox
        Me.ButtonHelp = New System.Windows.Forms.Button
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Med3 = New System.Windows.Forms.TextBox
        Me.Med4 = New System.Windows.Forms.TextBox
        Me.Med1 = New System.Windows.Forms.TextBox
        Me.Med2 = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.SpecialDiet = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.Allergiesl = New System.Windows.Forms.Label
        Me.Allergies = New System.Windows.Forms.TextBox
        Me.Med5 = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Fecal = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Physical = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Ear = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Heartworm = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Dental = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Rabies = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.LimeDisease = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.Bordetella = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.Leptospirosis = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.Corona = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Parainfluenza = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Hepatitis = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.Distemper = New System.Windows.Forms.TextBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Sit = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.GroomerComments = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.CollarSize = New System.Windows.Forms.TextBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.LastBath = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.GroomerName = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Shampoo = New System.Windows.Forms.TextBox
        Me.GroomerPhone = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.Other = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.Shake = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.Speak = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.Roll = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.Wait = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.Stay = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.Heel = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.Down = New System.Windows.Forms.TextBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.Come = New System.Windows.Forms.TextBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.RelativeFriendName = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.RelativeFriendPhone = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.EmergencyPhone2 = New System.Windows.Forms.TextBox
        Me.EmergencyPhone1 = New System.Windows.Forms.TextBox
        Me.EmergencyNote = New System.Windows.Forms.RichTextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Conn = New System.Data.OleDb.OleDbConnection
        Me.DataAdapter = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.DataAdapterNames = New System.Data.OleDb.OleDbDataAdapter
        Me.OleDbCommand3 = New System.Data.OleDb.OleDbCommand
        Me.DataSet = New PetHealth.DatabaseDataSet
        Me.DataSetNames = New PetHealth.DatabaseDataSet
        Me.TabControl1.SuspendLayout()
        Me.General.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Medical.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Grooming.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.Emergency.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetNames, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.General)
        Me.TabControl1.Controls.Add(Me.Medical)
        Me.TabControl1.Controls.Add(Me.Grooming)
        Me.TabControl1.Controls.Add(Me.Emergency)
        Me.TabControl1.Location = New System.Drawing.Point(12, 45)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(816, 543)
        '
        'General
        '
        Me.General.Controls.Add(Me.GroupBox1)
        Me.General.Controls.Add(Me.GroupBox2)
        Me.General.Controls.Add(Me.Label13)
        Me.General.Controls.Add(Me.SiresRegName)
        Me.General.Controls.Add(Me.Label14)
        Me.General.Controls.Add(Me.SiresRegNum)
        Me.General.Controls.Add(Me.Label18)
        Me.General.Controls.Add(Me.SiresBreed)
        Me.General.Controls.Add(Me.Label19)
        Me.General.Controls.Add(Me.DamesRegName)
        Me.General.Controls.Add(Me.Label20)
        Me.General.Controls.Add(Me.DamesRegNum)
        Me.General.Controls.Add(Me.Label21)
        Me.General.Controls.Add(Me.DamesBreed)
        Me.General.Controls.Add(Me.GroupBox4)
        Me.General.Controls.Add(Me.GroupBox3)
        Me.General.Controls.Add(Me.PictureBox)
        Me.General.Controls.Add(Me.ButtonAddPic)
        Me.General.Controls.Add(Me.PictureBox1)
        Me.General.Padding = New System.Windows.Forms.Padding(3)
        Me.General.Location = New System.Drawing.Point(4, 22)
        Me.General.Name = "General"
        Me.General.Size = New System.Drawing.Size(808, 517)
        Me.General.Text = "General"
        '
        'Medical
        '
        Me.Medical.Controls.Add(Me.GroupBox5)
        Me.Medical.Controls.Add(Me.GroupBox6)
        Me.Medical.Controls.Add(Me.GroupBox7)
        Me.Medical.Controls.Add(Me.PictureBox2)
        Me.Medical.Padding = New System.Windows.Forms.Padding(3)
        Me.Medical.Location = New System.Drawing.Point(4, 22)
        Me.Medical.Name = "Medical"
        Me.Medical.Size = New System.Drawing.Size(808, 517)
        Me.Medical.Text = "Medical"
        '
        'Grooming
        '
        Me.Grooming.Controls.Add(Me.GroupBox8)
        Me.Grooming.Controls.Add(Me.GroupBox9)
        Me.Grooming.Controls.Add(Me.Label63)
        Me.Grooming.Controls.Add(Me.RichTextBox1)
        Me.Grooming.Controls.Add(Me.PictureBox3)
        Me.Grooming.Padding = New System.Windows.Forms.Padding(3)
        Me.Grooming.Location = New System.Drawing.Point(4, 22)
        Me.Grooming.Name = "Grooming"
        Me.Grooming.Size = New System.Drawing.Size(808, 517)
        Me.Grooming.Text = "Grooming"
        '
        'Emergency
        '
        Me.Emergency.Controls.Add(Me.GroupBox10)
        Me.Emergency.Controls.Add(Me.Label22)
        Me.Emergency.Controls.Add(Me.VetName)
        Me.Emergency.Controls.Add(Me.Label27)
        Me.Emergency.Controls.Add(Me.VetPhone)
        Me.Emergency.Controls.Add(Me.Label26)
        Me.Emergency.Controls.Add(Me.EmergencyPhone)
        Me.Emergency.Controls.Add(Me.Label24)
        Me.Emergency.Controls.Add(Me.VetAddress)
        Me.Emergency.Controls.Add(Me.PictureBox4)
        Me.Emergency.Padding = New System.Windows.Forms.Padding(3)
        Me.Emergency.Location = New System.Drawing.Point(4, 22)
        Me.Emergency.Name = "Emergency"
        Me.Emergency.Size = New System.Drawing.Size(808, 517)
        Me.Emergency.Text = "Emergency"
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(748, 10)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(75, 25)
        Me.ButtonClose.Text = "Close"
        '
        'Pet
        '
        Me.Pet.DataSource = Me.DataSetNames.Data
        Me.Pet.DisplayMember = "DogName"
        Me.Pet.Location = New System.Drawing.Point(50, 12)
        Me.Pet.Name = "Pet"
        Me.Pet.Size = New System.Drawing.Size(200, 21)
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 17)
        Me.Label1.Text = "Pet:"
        '
        'ButtonAdd
        '
        Me.ButtonAdd.Location = New System.Drawing.Point(343, 10)
        Me.ButtonAdd.Name = "ButtonAdd"
        Me.ButtonAdd.Size = New System.Drawing.Size(75, 25)
        Me.ButtonAdd.Text = "Add"
        '
        'ButtonDelete
        '
        Me.ButtonDelete.Location = New System.Drawing.Point(505, 10)
        Me.ButtonDelete.Name = "ButtonDelete"
        Me.ButtonDelete.Size = New System.Drawing.Size(75, 25)
        Me.ButtonDelete.Text = "Delete"
        '
        'ButtonPrint
        '
        Me.ButtonPrint.Location = New System.Drawing.Point(586, 10)
        Me.ButtonPrint.Name = "ButtonPrint"
        Me.ButtonPrint.Size = New System.Drawing.Size(75, 25)
        Me.ButtonPrint.Text = "Print"
        '
        'ButtonSelect
        '
        Me.ButtonSelect.Location = New System.Drawing.Point(262, 10)
        Me.ButtonSelect.Name = "ButtonSelect"
        Me.ButtonSelect.Size = New System.Drawing.Size(75, 25)
        Me.ButtonSelect.Text = "Select"
        '
        'ButtonSave
        '
        Me.ButtonSave.Location = New System.Drawing.Point(424, 10)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(75, 25)
        Me.ButtonSave.Text = "Save"
        '
        'PetName
        '
        Me.PetName.Location = New System.Drawing.Point(90, 20)
        Me.PetName.Name = "PetName"
        Me.PetName.Size = New System.Drawing.Size(165, 20)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 17)
        Me.Label3.Text = "Name"
        '
        'OwnerName
        '
        Me.OwnerName.Location = New System.Drawing.Point(90, 20)
        Me.OwnerName.Name = "OwnerName"
        Me.OwnerName.Size = New System.Drawing.Size(165, 20)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 17)
        Me.Label2.Text = "Name"
        '
        'WorkPhone
        '
        Me.WorkPhone.Location = New System.Drawing.Point(90, 101)
        Me.WorkPhone.Name = "WorkPhone"
        Me.WorkPhone.Size = New System.Drawing.Size(165, 20)
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(80, 17)
        Me.Label6.Text = "Work Phone"
        '
        'HomePhone
        '
        Me.HomePhone.Location = New System.Drawing.Point(90, 74)
        Me.HomePhone.Name = "HomePhone"
        Me.HomePhone.Size = New System.Drawing.Size(165, 20)
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 77)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(80, 17)
        Me.Label5.Text = "Home Phone"
        '
        'Address
        '
        Me.Address.Location = New System.Drawing.Point(90, 47)
        Me.Address.Name = "Address"
        Me.Address.Size = New System.Drawing.Size(165, 20)
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 17)
        Me.Label4.Text = "Address"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.PetName)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Gender)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.DOB)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.PetHeight)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.Weight)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Breed)
        Me.GroupBox2.Controls.Add(Me.Label15)
        Me.GroupBox2.Controls.Add(Me.RegisteredName)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.RegisteredNum)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 202)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(262, 245)
        Me.GroupBox2.Text = "Pet"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.OwnerName)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Address)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.HomePhone)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.WorkPhone)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.CellPhone)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.OtherPhone)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(262, 190)
        Me.GroupBox1.Text = "Owner"
        '
        'OtherPhone
        '
        Me.OtherPhone.Location = New System.Drawing.Point(90, 155)
        Me.OtherPhone.Name = "OtherPhone"
        Me.OtherPhone.Size = New System.Drawing.Size(165, 20)
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 158)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(80, 17)
        Me.Label7.Text = "Other Phone"
        '
        'CellPhone
        '
        Me.CellPhone.Location = New System.Drawing.Point(90, 128)
        Me.CellPhone.Name = "CellPhone"
        Me.CellPhone.Size = New System.Drawing.Size(165, 20)
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 131)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(80, 17)
        Me.Label8.Text = "Cell Phone"
        '
        'Weight
        '
        Me.Weight.Location = New System.Drawing.Point(90, 128)
        Me.Weight.Name = "Weight"
        Me.Weight.Size = New System.Drawing.Size(165, 20)
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 131)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(80, 17)
        Me.Label11.Text = "Weight"
        '
        'VetAddress1
        '
        Me.VetAddress1.Location = New System.Drawing.Point(85, 101)
        Me.VetAddress1.Name = "VetAddress1"
        Me.VetAddress1.Size = New System.Drawing.Size(170, 20)
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(8, 104)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 17)
        Me.Label12.Text = "Height"
        '
        'DOB
        '
        Me.DOB.Location = New System.Drawing.Point(90, 74)
        Me.DOB.Name = "DOB"
        Me.DOB.Size = New System.Drawing.Size(165, 20)
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 77)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 17)
        Me.Label10.Text = "Birth Date"
        '
        'Gender
        '
        Me.Gender.Location = New System.Drawing.Point(90, 47)
        Me.Gender.Name = "Gender"
        Me.Gender.Size = New System.Drawing.Size(165, 20)
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 50)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 17)
        Me.Label9.Text = "Gender"
        '
        'DamesRegName
        '
        Me.DamesRegName.Location = New System.Drawing.Point(365, 93)
        Me.DamesRegName.Name = "DamesRegName"
        Me.DamesRegName.Size = New System.Drawing.Size(170, 20)
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(278, 96)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(85, 17)
        Me.Label19.Text = "Dam's Name"
        '
        'DamesRegNum
        '
        Me.DamesRegNum.Location = New System.Drawing.Point(365, 120)
        Me.DamesRegNum.Name = "DamesRegNum"
        Me.DamesRegNum.Size = New System.Drawing.Size(170, 20)
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(278, 123)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(85, 17)
        Me.Label20.Text = "Dam's Reg. #"
        '
        'DamesBreed
        '
        Me.DamesBreed.Location = New System.Drawing.Point(365, 147)
        Me.DamesBreed.Name = "DamesBreed"
        Me.DamesBreed.Size = New System.Drawing.Size(170, 20)
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(278, 150)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(85, 17)
        Me.Label21.Text = "Dam's Breed"
        '
        'SiresRegName
        '
        Me.SiresRegName.Location = New System.Drawing.Point(365, 12)
        Me.SiresRegName.Name = "SiresRegName"
        Me.SiresRegName.Size = New System.Drawing.Size(170, 20)
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(278, 15)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 17)
        Me.Label13.Text = "Sire's Name"
        '
        'SiresRegNum
        '
        Me.SiresRegNum.Location = New System.Drawing.Point(365, 39)
        Me.SiresRegNum.Name = "SiresRegNum"
        Me.SiresRegNum.Size = New System.Drawing.Size(170, 20)
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(278, 42)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(85, 17)
        Me.Label14.Text = "Sire's Reg. #"
        '
        'SiresBreed
        '
        Me.SiresBreed.Location = New System.Drawing.Point(365, 66)
        Me.SiresBreed.Name = "SiresBreed"
        Me.SiresBreed.Size = New System.Drawing.Size(170, 20)
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(278, 69)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 17)
        Me.Label18.Text = "Sire's Breed"
        '
        'RegisteredName
        '
        Me.RegisteredName.Location = New System.Drawing.Point(90, 182)
        Me.RegisteredName.Name = "RegisteredName"
        Me.RegisteredName.Size = New System.Drawing.Size(165, 20)
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(8, 185)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 17)
        Me.Label15.Text = "Reg. Name"
        '
        'RegisteredNum
        '
        Me.RegisteredNum.Location = New System.Drawing.Point(90, 209)
        Me.RegisteredNum.Name = "RegisteredNum"
        Me.RegisteredNum.Size = New System.Drawing.Size(165, 20)
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(8, 212)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(80, 17)
        Me.Label16.Text = "Reg. Number"
        '
        'Breed
        '
        Me.Breed.Location = New System.Drawing.Point(90, 155)
        Me.Breed.Name = "Breed"
        Me.Breed.Size = New System.Drawing.Size(165, 20)
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(8, 158)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 17)
        Me.Label17.Text = "Breed"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label23)
        Me.GroupBox4.Controls.Add(Me.LicenseNum)
        Me.GroupBox4.Controls.Add(Me.Label25)
        Me.GroupBox4.Controls.Add(Me.ID1)
        Me.GroupBox4.Controls.Add(Me.ID2)
        Me.GroupBox4.Controls.Add(Me.ID3)
        Me.GroupBox4.Controls.Add(Me.ID4)
        Me.GroupBox4.Controls.Add(Me.ID5)
        Me.GroupBox4.Location = New System.Drawing.Point(274, 180)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(262, 105)
        Me.GroupBox4.Text = "Identification"
        '
        'ID5
        '
        Me.ID5.Location = New System.Drawing.Point(143, 74)
        Me.ID5.Name = "ID5"
        Me.ID5.Size = New System.Drawing.Size(54, 20)
        '
        'ID4
        '
        Me.ID4.Location = New System.Drawing.Point(85, 74)
        Me.ID4.Name = "ID4"
        Me.ID4.Size = New System.Drawing.Size(54, 20)
        '
        'ID3
        '
        Me.ID3.Location = New System.Drawing.Point(201, 47)
        Me.ID3.Name = "ID3"
        Me.ID3.Size = New System.Drawing.Size(54, 20)
        '
        'ID2
        '
        Me.ID2.Location = New System.Drawing.Point(143, 47)
        Me.ID2.Name = "ID2"
        Me.ID2.Size = New System.Drawing.Size(54, 20)
        '
        'LicenseNum
        '
        Me.LicenseNum.Location = New System.Drawing.Point(85, 20)
        Me.LicenseNum.Name = "LicenseNum"
        Me.LicenseNum.Size = New System.Drawing.Size(170, 20)
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(8, 23)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(75, 17)
        Me.Label23.Text = "License #"
        '
        'Label25
        '
        Me.Label25.Location = New System.Drawing.Point(8, 50)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(75, 17)
        Me.Label25.Text = "IDs"
        '
        'ID1
        '
        Me.ID1.Location = New System.Drawing.Point(85, 47)
        Me.ID1.Name = "ID1"
        Me.ID1.Size = New System.Drawing.Size(54, 20)
        '
        'PictureBox
        '
        Me.PictureBox.Image = Global.PetHealth.My.Resources.Resources.AddPhoto
        Me.PictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox.Location = New System.Drawing.Point(546, 12)
        Me.PictureBox.Name = "PictureBox"
        Me.PictureBox.Size = New System.Drawing.Size(254, 220)
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label28)
        Me.GroupBox3.Controls.Add(Me.VetName1)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.VetPhone1)
        Me.GroupBox3.Controls.Add(Me.Label30)
        Me.GroupBox3.Controls.Add(Me.EmPhone)
        Me.GroupBox3.Controls.Add(Me.Label31)
        Me.GroupBox3.Controls.Add(Me.VetAddress1)
        Me.GroupBox3.Location = New System.Drawing.Point(274, 292)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(262, 140)
        Me.GroupBox3.Text = "Veterinarian"
        '
        'VetName1
        '
        Me.VetName1.Location = New System.Drawing.Point(85, 20)
        Me.VetName1.Name = "VetName1"
        Me.VetName1.Size = New System.Drawing.Size(170, 20)
        '
        'Label28
        '
        Me.Label28.Location = New System.Drawing.Point(8, 23)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(75, 17)
        Me.Label28.Text = "Name"
        '
        'Label29
        '
        Me.Label29.Location = New System.Drawing.Point(8, 50)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(75, 17)
        Me.Label29.Text = "Phone"
        '
        'Label30
        '
        Me.Label30.Location = New System.Drawing.Point(8, 77)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(75, 17)
        Me.Label30.Text = "Emergency"
        '
        'EmPhone
        '
        Me.EmPhone.Location = New System.Drawing.Point(85, 74)
        Me.EmPhone.Name = "EmPhone"
        Me.EmPhone.Size = New System.Drawing.Size(170, 20)
        '
        'VetPhone1
        '
        Me.VetPhone1.Location = New System.Drawing.Point(85, 47)
        Me.VetPhone1.Name = "VetPhone1"
        Me.VetPhone1.Size = New System.Drawing.Size(170, 20)
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(8, 104)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(75, 17)
        Me.Label31.Text = "Address"
        '
        'VetName
        '
        Me.VetName.Location = New System.Drawing.Point(518, 12)
        Me.VetName.Name = "VetName"
        Me.VetName.Size = New System.Drawing.Size(280, 20)
        '
        'Label22
        '
        Me.Label22.Location = New System.Drawing.Point(406, 15)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(110, 17)
        Me.Label22.Text = "Vet Name"
        '
        'Label24
        '
        Me.Label24.Location = New System.Drawing.Point(406, 96)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(110, 17)
        Me.Label24.Text = "Vet Address"
        '
        'VetAddress
        '
        Me.VetAddress.Location = New System.Drawing.Point(518, 93)
        Me.VetAddress.Name = "VetAddress"
        Me.VetAddress.Size = New System.Drawing.Size(280, 20)
        '
        'Label26
        '
        Me.Label26.Location = New System.Drawing.Point(406, 69)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(110, 17)
        Me.Label26.Text = "Emergency Phone"
        '
        'EmergencyPhone
        '
        Me.EmergencyPhone.Location = New System.Drawing.Point(518, 66)
        Me.EmergencyPhone.Name = "EmergencyPhone"
        Me.EmergencyPhone.Size = New System.Drawing.Size(280, 20)
        '
        'VetPhone
        '
        Me.VetPhone.Location = New System.Drawing.Point(518, 39)
        Me.VetPhone.Name = "VetPhone"
        Me.VetPhone.Size = New System.Drawing.Size(280, 20)
        '
        'Label27
        '
        Me.Label27.Location = New System.Drawing.Point(406, 42)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(110, 17)
        Me.Label27.Text = "Vet Phone"
        '
        'ButtonAddPic
        '
        Me.ButtonAddPic.Location = New System.Drawing.Point(546, 238)
        Me.ButtonAddPic.Name = "ButtonAddPic"
        Me.ButtonAddPic.Size = New System.Drawing.Size(254, 25)
        Me.ButtonAddPic.Text = "Add Photo..."
        '
        'PetHeight
        '
        Me.PetHeight.Location = New System.Drawing.Point(90, 101)
        Me.PetHeight.Name = "PetHeight"
        Me.PetHeight.Size = New System.Drawing.Size(165, 20)
        '
        'ButtonHelp
        '
        Me.ButtonHelp.Location = New System.Drawing.Point(667, 10)
        Me.ButtonHelp.Name = "ButtonHelp"
        Me.ButtonHelp.Size = New System.Drawing.Size(75, 25)
        Me.ButtonHelp.Text = "Help"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Med1)
        Me.GroupBox6.Controls.Add(Me.Med2)
        Me.GroupBox6.Controls.Add(Me.Med3)
        Me.GroupBox6.Controls.Add(Me.Med4)
        Me.GroupBox6.Controls.Add(Me.Med5)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 92)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(390, 165)
        Me.GroupBox6.Text = "Medicines"
        '
        'Med3
        '
        Me.Med3.Location = New System.Drawing.Point(10, 74)
        Me.Med3.Name = "Med3"
        Me.Med3.Size = New System.Drawing.Size(370, 20)
        '
        'Med4
        '
        Me.Med4.Location = New System.Drawing.Point(10, 101)
        Me.Med4.Name = "Med4"
        Me.Med4.Size = New System.Drawing.Size(370, 20)
        '
        'Med1
        '
        Me.Med1.Location = New System.Drawing.Point(10, 20)
        Me.Med1.Name = "Med1"
        Me.Med1.Size = New System.Drawing.Size(370, 20)
        '
        'Med2
        '
        Me.Med2.Location = New System.Drawing.Point(10, 47)
        Me.Med2.Name = "Med2"
        Me.Med2.Size = New System.Drawing.Size(370, 20)
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label32)
        Me.GroupBox5.Controls.Add(Me.SpecialDiet)
        Me.GroupBox5.Controls.Add(Me.Allergiesl)
        Me.GroupBox5.Controls.Add(Me.Allergies)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(390, 80)
        Me.GroupBox5.Text = "Diet and Allergies"
        '
        'SpecialDiet
        '
        Me.SpecialDiet.Location = New System.Drawing.Point(100, 20)
        Me.SpecialDiet.Name = "SpecialDiet"
        Me.SpecialDiet.Size = New System.Drawing.Size(280, 20)
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(8, 23)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(90, 17)
        Me.Label32.Text = "Special Diet"
        '
        'Allergiesl
        '
        Me.Allergiesl.Location = New System.Drawing.Point(8, 50)
        Me.Allergiesl.Name = "Allergiesl"
        Me.Allergiesl.Size = New System.Drawing.Size(90, 17)
        Me.Allergiesl.Text = "Allergies"
        '
        'Allergies
        '
        Me.Allergies.Location = New System.Drawing.Point(100, 47)
        Me.Allergies.Name = "Allergies"
        Me.Allergies.Size = New System.Drawing.Size(280, 20)
        '
        'Med5
        '
        Me.Med5.Location = New System.Drawing.Point(10, 128)
        Me.Med5.Name = "Med5"
        Me.Med5.Size = New System.Drawing.Size(370, 20)
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Label33)
        Me.GroupBox7.Controls.Add(Me.Distemper)
        Me.GroupBox7.Controls.Add(Me.Label34)
        Me.GroupBox7.Controls.Add(Me.Hepatitis)
        Me.GroupBox7.Controls.Add(Me.Label35)
        Me.GroupBox7.Controls.Add(Me.Parainfluenza)
        Me.GroupBox7.Controls.Add(Me.Label36)
        Me.GroupBox7.Controls.Add(Me.Corona)
        Me.GroupBox7.Controls.Add(Me.Label37)
        Me.GroupBox7.Controls.Add(Me.Leptospirosis)
        Me.GroupBox7.Controls.Add(Me.Label38)
        Me.GroupBox7.Controls.Add(Me.Bordetella)
        Me.GroupBox7.Controls.Add(Me.Label39)
        Me.GroupBox7.Controls.Add(Me.LimeDisease)
        Me.GroupBox7.Controls.Add(Me.Label40)
        Me.GroupBox7.Controls.Add(Me.Rabies)
        Me.GroupBox7.Controls.Add(Me.Label41)
        Me.GroupBox7.Controls.Add(Me.Dental)
        Me.GroupBox7.Controls.Add(Me.Label42)
        Me.GroupBox7.Controls.Add(Me.Heartworm)
        Me.GroupBox7.Controls.Add(Me.Label43)
        Me.GroupBox7.Controls.Add(Me.Ear)
        Me.GroupBox7.Controls.Add(Me.Label44)
        Me.GroupBox7.Controls.Add(Me.Physical)
        Me.GroupBox7.Controls.Add(Me.Label45)
        Me.GroupBox7.Controls.Add(Me.Fecal)
        Me.GroupBox7.Location = New System.Drawing.Point(402, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(400, 380)
        Me.GroupBox7.Text = "Vaccinations and Exams"
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(8, 347)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(110, 17)
        Me.Label45.Text = "Fecal"
        '
        'Fecal
        '
        Me.Fecal.Location = New System.Drawing.Point(120, 344)
        Me.Fecal.Name = "Fecal"
        Me.Fecal.Size = New System.Drawing.Size(270, 20)
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(8, 320)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(110, 17)
        Me.Label44.Text = "Physical"
        '
        'Physical
        '
        Me.Physical.Location = New System.Drawing.Point(120, 317)
        Me.Physical.Name = "Physical"
        Me.Physical.Size = New System.Drawing.Size(270, 20)
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(8, 293)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(110, 17)
        Me.Label43.Text = "Ear"
        '
        'Ear
        '
        Me.Ear.Location = New System.Drawing.Point(120, 290)
        Me.Ear.Name = "Ear"
        Me.Ear.Size = New System.Drawing.Size(270, 20)
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(8, 266)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(110, 17)
        Me.Label42.Text = "Heartworm"
        '
        'Heartworm
        '
        Me.Heartworm.Location = New System.Drawing.Point(120, 263)
        Me.Heartworm.Name = "Heartworm"
        Me.Heartworm.Size = New System.Drawing.Size(270, 20)
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(8, 239)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(110, 17)
        Me.Label41.Text = "Dental"
        '
        'Dental
        '
        Me.Dental.Location = New System.Drawing.Point(120, 236)
        Me.Dental.Name = "Dental"
        Me.Dental.Size = New System.Drawing.Size(270, 20)
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(8, 212)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(110, 17)
        Me.Label40.Text = "Rabies"
        '
        'Rabies
        '
        Me.Rabies.Location = New System.Drawing.Point(120, 209)
        Me.Rabies.Name = "Rabies"
        Me.Rabies.Size = New System.Drawing.Size(270, 20)
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(8, 185)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(110, 17)
        Me.Label39.Text = "Lyme Disease"
        '
        'LimeDisease
        '
        Me.LimeDisease.Location = New System.Drawing.Point(120, 182)
        Me.LimeDisease.Name = "LimeDisease"
        Me.LimeDisease.Size = New System.Drawing.Size(270, 20)
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(8, 158)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(110, 17)
        Me.Label38.Text = "Bordetella"
        '
        'Bordetella
        '
        Me.Bordetella.Location = New System.Drawing.Point(120, 155)
        Me.Bordetella.Name = "Bordetella"
        Me.Bordetella.Size = New System.Drawing.Size(270, 20)
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(8, 131)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(110, 17)
        Me.Label37.Text = "Leptospirosis"
        '
        'Leptospirosis
        '
        Me.Leptospirosis.Location = New System.Drawing.Point(120, 128)
        Me.Leptospirosis.Name = "Leptospirosis"
        Me.Leptospirosis.Size = New System.Drawing.Size(270, 20)
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(8, 104)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(110, 17)
        Me.Label36.Text = "Corona"
        '
        'Corona
        '
        Me.Corona.Location = New System.Drawing.Point(120, 101)
        Me.Corona.Name = "Corona"
        Me.Corona.Size = New System.Drawing.Size(270, 20)
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(8, 77)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(110, 17)
        Me.Label35.Text = "Parainfluenza"
        '
        'Parainfluenza
        '
        Me.Parainfluenza.Location = New System.Drawing.Point(120, 74)
        Me.Parainfluenza.Name = "Parainfluenza"
        Me.Parainfluenza.Size = New System.Drawing.Size(270, 20)
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(8, 50)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(110, 17)
        Me.Label34.Text = "Hepatitis"
        '
        'Hepatitis
        '
        Me.Hepatitis.Location = New System.Drawing.Point(120, 47)
        Me.Hepatitis.Name = "Hepatitis"
        Me.Hepatitis.Size = New System.Drawing.Size(270, 20)
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(8, 23)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(110, 17)
        Me.Label33.Text = "Distemper"
        '
        'Distemper
        '
        Me.Distemper.Location = New System.Drawing.Point(120, 20)
        Me.Distemper.Name = "Distemper"
        Me.Distemper.Size = New System.Drawing.Size(270, 20)
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label58)
        Me.GroupBox9.Controls.Add(Me.Label55)
        Me.GroupBox9.Controls.Add(Me.Sit)
        Me.GroupBox9.Controls.Add(Me.Label52)
        Me.GroupBox9.Controls.Add(Me.Come)
        Me.GroupBox9.Controls.Add(Me.Label53)
        Me.GroupBox9.Controls.Add(Me.Down)
        Me.GroupBox9.Controls.Add(Me.Label54)
        Me.GroupBox9.Controls.Add(Me.Heel)
        Me.GroupBox9.Controls.Add(Me.Label56)
        Me.GroupBox9.Controls.Add(Me.Stay)
        Me.GroupBox9.Controls.Add(Me.Label62)
        Me.GroupBox9.Controls.Add(Me.Wait)
        Me.GroupBox9.Controls.Add(Me.Label61)
        Me.GroupBox9.Controls.Add(Me.Roll)
        Me.GroupBox9.Controls.Add(Me.Label60)
        Me.GroupBox9.Controls.Add(Me.Speak)
        Me.GroupBox9.Controls.Add(Me.Label59)
        Me.GroupBox9.Controls.Add(Me.Shake)
        Me.GroupBox9.Controls.Add(Me.Label57)
        Me.GroupBox9.Controls.Add(Me.Other)
        Me.GroupBox9.Location = New System.Drawing.Point(402, 6)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(400, 330)
        Me.GroupBox9.Text = "Training"
        '
        'Sit
        '
        Me.Sit.Location = New System.Drawing.Point(110, 40)
        Me.Sit.Name = "Sit"
        Me.Sit.Size = New System.Drawing.Size(270, 20)
        '
        'Label55
        '
        Me.Label55.Location = New System.Drawing.Point(8, 43)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(100, 17)
        Me.Label55.Text = "Sit"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label46)
        Me.GroupBox8.Controls.Add(Me.GroomerName)
        Me.GroupBox8.Controls.Add(Me.Label49)
        Me.GroupBox8.Controls.Add(Me.GroomerPhone)
        Me.GroupBox8.Controls.Add(Me.Label48)
        Me.GroupBox8.Controls.Add(Me.Shampoo)
        Me.GroupBox8.Controls.Add(Me.Label47)
        Me.GroupBox8.Controls.Add(Me.LastBath)
        Me.GroupBox8.Controls.Add(Me.Label50)
        Me.GroupBox8.Controls.Add(Me.CollarSize)
        Me.GroupBox8.Controls.Add(Me.Label51)
        Me.GroupBox8.Controls.Add(Me.GroomerComments)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(390, 190)
        Me.GroupBox8.Text = "Groomer"
        '
        'GroomerComments
        '
        Me.GroomerComments.Location = New System.Drawing.Point(100, 155)
        Me.GroomerComments.Name = "GroomerComments"
        Me.GroomerComments.Size = New System.Drawing.Size(280, 20)
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(8, 158)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(90, 17)
        Me.Label51.Text = "Comments"
        '
        'CollarSize
        '
        Me.CollarSize.Location = New System.Drawing.Point(100, 128)
        Me.CollarSize.Name = "CollarSize"
        Me.CollarSize.Size = New System.Drawing.Size(280, 20)
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(8, 131)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(90, 17)
        Me.Label50.Text = "Collar Size"
        '
        'LastBath
        '
        Me.LastBath.Location = New System.Drawing.Point(100, 101)
        Me.LastBath.Name = "LastBath"
        Me.LastBath.Size = New System.Drawing.Size(280, 20)
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(8, 104)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(90, 17)
        Me.Label47.Text = "Last Bath"
        '
        'GroomerName
        '
        Me.GroomerName.Location = New System.Drawing.Point(100, 20)
        Me.GroomerName.Name = "GroomerName"
        Me.GroomerName.Size = New System.Drawing.Size(280, 20)
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(8, 23)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(90, 17)
        Me.Label46.Text = "Name"
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(8, 77)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(90, 17)
        Me.Label48.Text = "Shampoo"
        '
        'Shampoo
        '
        Me.Shampoo.Location = New System.Drawing.Point(100, 74)
        Me.Shampoo.Name = "Shampoo"
        Me.Shampoo.Size = New System.Drawing.Size(280, 20)
        '
        'GroomerPhone
        '
        Me.GroomerPhone.Location = New System.Drawing.Point(100, 47)
        Me.GroomerPhone.Name = "GroomerPhone"
        Me.GroomerPhone.Size = New System.Drawing.Size(280, 20)
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(8, 50)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(90, 17)
        Me.Label49.Text = "Phone"
        '
        'Label58
        '
        Me.Label58.Location = New System.Drawing.Point(110, 18)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(270, 17)
        Me.Label58.Text = "Date learned"
        '
        'Other
        '
        Me.Other.Location = New System.Drawing.Point(110, 283)
        Me.Other.Name = "Other"
        Me.Other.Size = New System.Drawing.Size(270, 20)
        '
        'Label57
        '
        Me.Label57.Location = New System.Drawing.Point(8, 286)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(100, 17)
        Me.Label57.Text = "Other"
        '
        'Shake
        '
        Me.Shake.Location = New System.Drawing.Point(110, 256)
        Me.Shake.Name = "Shake"
        Me.Shake.Size = New System.Drawing.Size(270, 20)
        '
        'Label59
        '
        Me.Label59.Location = New System.Drawing.Point(8, 259)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(100, 17)
        Me.Label59.Text = "Shake"
        '
        'Speak
        '
        Me.Speak.Location = New System.Drawing.Point(110, 229)
        Me.Speak.Name = "Speak"
        Me.Speak.Size = New System.Drawing.Size(270, 20)
        '
        'Label60
        '
        Me.Label60.Location = New System.Drawing.Point(8, 232)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(100, 17)
        Me.Label60.Text = "Speak"
        '
        'Roll
        '
        Me.Roll.Location = New System.Drawing.Point(110, 202)
        Me.Roll.Name = "Roll"
        Me.Roll.Size = New System.Drawing.Size(270, 20)
        '
        'Label61
        '
        Me.Label61.Location = New System.Drawing.Point(8, 205)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(100, 17)
        Me.Label61.Text = "Roll Over"
        '
        'Wait
        '
        Me.Wait.Location = New System.Drawing.Point(110, 175)
        Me.Wait.Name = "Wait"
        Me.Wait.Size = New System.Drawing.Size(270, 20)
        '
        'Label62
        '
        Me.Label62.Location = New System.Drawing.Point(8, 178)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(100, 17)
        Me.Label62.Text = "Wait"
        '
        'Stay
        '
        Me.Stay.Location = New System.Drawing.Point(110, 148)
        Me.Stay.Name = "Stay"
        Me.Stay.Size = New System.Drawing.Size(270, 20)
        '
        'Label56
        '
        Me.Label56.Location = New System.Drawing.Point(8, 151)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(100, 17)
        Me.Label56.Text = "Stay"
        '
        'Heel
        '
        Me.Heel.Location = New System.Drawing.Point(110, 121)
        Me.Heel.Name = "Heel"
        Me.Heel.Size = New System.Drawing.Size(270, 20)
        '
        'Label54
        '
        Me.Label54.Location = New System.Drawing.Point(8, 124)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(100, 17)
        Me.Label54.Text = "Heel"
        '
        'Down
        '
        Me.Down.Location = New System.Drawing.Point(110, 94)
        Me.Down.Name = "Down"
        Me.Down.Size = New System.Drawing.Size(270, 20)
        '
        'Label53
        '
        Me.Label53.Location = New System.Drawing.Point(8, 97)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(100, 17)
        Me.Label53.Text = "Down"
        '
        'Come
        '
        Me.Come.Location = New System.Drawing.Point(110, 67)
        Me.Come.Name = "Come"
        Me.Come.Size = New System.Drawing.Size(270, 20)
        '
        'Label52
        '
        Me.Label52.Location = New System.Drawing.Point(8, 70)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(100, 17)
        Me.Label52.Text = "Come"
        '
        'Label63
        '
        Me.Label63.Location = New System.Drawing.Point(6, 205)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(390, 17)
        Me.Label63.Text = "Notes"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(6, 225)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(390, 120)
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label65)
        Me.GroupBox10.Controls.Add(Me.RelativeFriendName)
        Me.GroupBox10.Controls.Add(Me.Label66)
        Me.GroupBox10.Controls.Add(Me.RelativeFriendPhone)
        Me.GroupBox10.Controls.Add(Me.Label68)
        Me.GroupBox10.Controls.Add(Me.EmergencyPhone1)
        Me.GroupBox10.Controls.Add(Me.EmergencyPhone2)
        Me.GroupBox10.Controls.Add(Me.Label64)
        Me.GroupBox10.Controls.Add(Me.EmergencyNote)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(390, 300)
        Me.GroupBox10.Text = "Emergency Contacts"
        '
        'Label65
        '
        Me.Label65.Location = New System.Drawing.Point(8, 23)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(110, 17)
        Me.Label65.Text = "Relative/Friend"
        '
        'RelativeFriendName
        '
        Me.RelativeFriendName.Location = New System.Drawing.Point(120, 20)
        Me.RelativeFriendName.Name = "RelativeFriendName"
        Me.RelativeFriendName.Size = New System.Drawing.Size(260, 20)
        '
        'Label64
        '
        Me.Label64.Location = New System.Drawing.Point(8, 104)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(110, 17)
        Me.Label64.Text = "Note"
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(8, 50)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(110, 17)
        Me.Label66.Text = "Phone"
        '
        'RelativeFriendPhone
        '
        Me.RelativeFriendPhone.Location = New System.Drawing.Point(120, 47)
        Me.RelativeFriendPhone.Name = "RelativeFriendPhone"
        Me.RelativeFriendPhone.Size = New System.Drawing.Size(260, 20)
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(8, 77)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(110, 17)
        Me.Label68.Text = "Emergency Phones"
        '
        'EmergencyPhone2
        '
        Me.EmergencyPhone2.Location = New System.Drawing.Point(252, 74)
        Me.EmergencyPhone2.Name = "EmergencyPhone2"
        Me.EmergencyPhone2.Size = New System.Drawing.Size(128, 20)
        '
        'EmergencyPhone1
        '
        Me.EmergencyPhone1.Location = New System.Drawing.Point(120, 74)
        Me.EmergencyPhone1.Name = "EmergencyPhone1"
        Me.EmergencyPhone1.Size = New System.Drawing.Size(128, 20)
        '
        'EmergencyNote
        '
        Me.EmergencyNote.Location = New System.Drawing.Point(10, 124)
        Me.EmergencyNote.Name = "EmergencyNote"
        Me.EmergencyNote.Size = New System.Drawing.Size(370, 166)
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = Global.PetHealth.My.Resources.Resources.pet_health
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(546, 300)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(254, 130)
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = Global.PetHealth.My.Resources.Resources.pet_health
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.Location = New System.Drawing.Point(402, 130)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(400, 150)
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = Global.PetHealth.My.Resources.Resources.pet_health
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.Location = New System.Drawing.Point(6, 270)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(390, 130)
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = Global.PetHealth.My.Resources.Resources.pet_health
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox3.Location = New System.Drawing.Point(6, 355)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(390, 130)
        '
        'Conn
        '
        Me.Conn.ConnectionString = Global.PetHealth.My.MySettings.Default.DatabaseConnectionString
        '
        'DataAdapter
        '
        Me.DataAdapter.DeleteCommand = Me.OleDbDeleteCommand1
        Me.DataAdapter.InsertCommand = Me.OleDbInsertCommand1
        Me.DataAdapter.SelectCommand = Me.OleDbSelectCommand1
        Me.DataAdapter.UpdateCommand = Me.OleDbUpdateCommand1
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = "SELECT ID, OwnerName, OwnerAddress, HomePhone, WorkPhone, CellPhone, OtherPhone, DogName, Gender, DOB, Height, Weight, Breed, RegisteredNum, RegisteredName, SiresName, SiresBreed, SiresRegNum, DamsName, DamsBreed, DamsRegNum, VetName, VetPhone, EmergencyPhone, VetAddress, LicenseNum, ID1, ID2, ID3, ID4, ID5, PhotoString, SpecialDiet, Allergies, Med1, Med2, Med3, Med4, Med5, Distemper, Hepatitis, Parainfluenza, Corona, Leptospirosis, Bordetella, LimeDisease, Rabies, Dental, Heartworm, Ear, Physical, Fecal, GroomerName, GroomerPhone, Shampoo, LastBath, CollarSize, GroomerComments, Sit, Come, Down, Heel, Stay, Wait, Roll, Speak, Shake, Other, Emergency, RelativeFriendName, RelativeFriendPhone, EmergencyPhone1, EmergencyPhone2 FROM Data WHERE (DogName = ?)"
        Me.OleDbSelectCommand1.Connection = Me.Conn
        Me.OleDbSelectCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("DogName", System.Data.OleDb.OleDbType.VarWChar, 50, "DogName")})
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = "INSERT INTO Data (OwnerName, OwnerAddress, HomePhone, WorkPhone, CellPhone, OtherPhone, DogName, Gender, DOB, Height, Weight, Breed, RegisteredNum, RegisteredName, SiresName, SiresBreed, SiresRegNum, DamsName, DamsBreed, DamsRegNum, VetName, VetPhone, EmergencyPhone, VetAddress, LicenseNum, ID1, ID2, ID3, ID4, ID5, PhotoString, SpecialDiet, Allergies, Med1, Med2, Med3, Med4, Med5, Distemper, Hepatitis, Parainfluenza, Corona, Leptospirosis, Bordetella, LimeDisease, Rabies, Dental, Heartworm, Ear, Physical, Fecal, GroomerName, GroomerPhone, Shampoo, LastBath, CollarSize, GroomerComments, Sit, Come, Down, Heel, Stay, Wait, Roll, Speak, Shake, Other, Emergency, RelativeFriendName, RelativeFriendPhone, EmergencyPhone1, EmergencyPhone2) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        Me.OleDbInsertCommand1.Connection = Me.Conn
        Me.OleDbInsertCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("OwnerName", System.Data.OleDb.OleDbType.VarWChar, 0, "OwnerName"), New System.Data.OleDb.OleDbParameter("OwnerAddress", System.Data.OleDb.OleDbType.VarWChar, 0, "OwnerAddress"), New System.Data.OleDb.OleDbParameter("HomePhone", System.Data.OleDb.OleDbType.VarWChar, 0, "HomePhone"), New System.Data.OleDb.OleDbParameter("WorkPhone", System.Data.OleDb.OleDbType.VarWChar, 0, "WorkPhone"), New System.Data.OleDb.OleDbParameter("CellPhone", System.Data.OleDb.OleDbType.VarWChar, 0, "CellPhone"), New System.Data.OleDb.OleDbParameter("OtherPhone", System.Data.OleDb.OleDbType.VarWChar, 0, "OtherPhone"), New System.Data.OleDb.OleDbParameter("DogName", System.Data.OleDb.OleDbType.VarWChar, 0, "DogName"), New System.Data.OleDb.OleDbParameter("Gender", System.Data.OleDb.OleDbType.VarWChar, 0, "Gender"), New System.Data.OleDb.OleDbParameter("DOB", System.Data.OleDb.OleDbType.VarWChar, 0, "DOB"), New System.Data.OleDb.OleDbParameter("Height", System.Data.OleDb.OleDbType.VarWChar, 0, "Height"), New System.Data.OleDb.OleDbParameter("Weight", System.Data.OleDb.OleDbType.VarWChar, 0, "Weight"), New System.Data.OleDb.OleDbParameter("Breed", System.Data.OleDb.OleDbType.VarWChar, 0, "Breed"), New System.Data.OleDb.OleDbParameter("RegisteredNum", System.Data.OleDb.OleDbType.VarWChar, 0, "RegisteredNum"), New System.Data.OleDb.OleDbParameter("RegisteredName", System.Data.OleDb.OleDbType.VarWChar, 0, "RegisteredName"), New System.Data.OleDb.OleDbParameter("SiresName", System.Data.OleDb.OleDbType.VarWChar, 0, "SiresName"), New System.Data.OleDb.OleDbParameter("SiresBreed", System.Data.OleDb.OleDbType.VarWChar, 0, "SiresBreed"), New System.Data.OleDb.OleDbParameter("SiresRegNum", System.Data.OleDb.OleDbType.VarWChar, 0, "SiresRegNum"), New System.Data.OleDb.OleDbParameter("DamsName", System.Data.OleDb.OleDbType.VarWChar, 0, "DamsName"), New System.Data.OleDb.OleDbParameter("DamsBreed", System.Data.OleDb.OleDbType.VarWChar, 0, "DamsBreed"), New System.Data.OleDb.OleDbParameter("DamsRegNum", System.Data.OleDb.OleDbType.VarWChar, 0, "DamsRegNum"), New System.Data.OleDb.OleDbParameter("VetName", System.Data.OleDb.OleDbType.VarWChar, 0, "VetName"), New System.Data.OleDb.OleDbParameter("VetPhone", System.Data.OleDb.OleDbType.VarWChar, 0, "VetPhone"), New System.Data.OleDb.OleDbParameter("EmergencyPhone", System.Data.OleDb.OleDbType.VarWChar, 0, "EmergencyPhone"), New System.Data.OleDb.OleDbParameter("VetAddress", System.Data.OleDb.OleDbType.VarWChar, 0, "VetAddress"), New System.Data.OleDb.OleDbParameter("LicenseNum", System.Data.OleDb.OleDbType.VarWChar, 0, "LicenseNum"), New System.Data.OleDb.OleDbParameter("ID1", System.Data.OleDb.OleDbType.VarWChar, 0, "ID1"), New System.Data.OleDb.OleDbParameter("ID2", System.Data.OleDb.OleDbType.VarWChar, 0, "ID2"), New System.Data.OleDb.OleDbParameter("ID3", System.Data.OleDb.OleDbType.VarWChar, 0, "ID3"), New System.Data.OleDb.OleDbParameter("ID4", System.Data.OleDb.OleDbType.VarWChar, 0, "ID4"), New System.Data.OleDb.OleDbParameter("ID5", System.Data.OleDb.OleDbType.VarWChar, 0, "ID5"), New System.Data.OleDb.OleDbParameter("PhotoString", System.Data.OleDb.OleDbType.VarWChar, 0, "PhotoString"), New System.Data.OleDb.OleDbParameter("SpecialDiet", System.Data.OleDb.OleDbType.VarWChar, 0, "SpecialDiet"), New System.Data.OleDb.OleDbParameter("Allergies", System.Data.OleDb.OleDbType.VarWChar, 0, "Allergies"), New System.Data.OleDb.OleDbParameter("Med1", System.Data.OleDb.OleDbType.VarWChar, 0, "Med1"), New System.Data.OleDb.OleDbParameter("Med2", System.Data.OleDb.OleDbType.VarWChar, 0, "Med2"), New System.Data.OleDb.OleDbParameter("Med3", System.Data.OleDb.OleDbType.VarWChar, 0, "Med3"), New System.Data.OleDb.OleDbParameter("Med4", System.Data.OleDb.OleDbType.VarWChar, 0, "Med4"), New System.Data.OleDb.OleDbParameter("Med5", System.Data.OleDb.OleDbType.VarWChar, 0, "Med5"), New System.Data.OleDb.OleDbParameter("Distemper", System.Data.OleDb.OleDbType.VarWChar, 0, "Distemper"), New System.Data.OleDb.OleDbParameter("Hepatitis", System.Data.OleDb.OleDbType.VarWChar, 0, "Hepatitis"), New System.Data.OleDb.OleDbParameter("Parainfluenza", System.Data.OleDb.OleDbType.VarWChar, 0, "Parainfluenza"), New System.Data.OleDb.OleDbParameter("Corona", System.Data.OleDb.OleDbType.VarWChar, 0, "Corona"), New System.Data.OleDb.OleDbParameter("Leptospirosis", System.Data.OleDb.OleDbType.VarWChar, 0, "Leptospirosis"), New System.Data.OleDb.OleDbParameter("Bordetella", System.Data.OleDb.OleDbType.VarWChar, 0, "Bordetella"), New System.Data.OleDb.OleDbParameter("LimeDisease", System.Data.OleDb.OleDbType.VarWChar, 0, "LimeDisease"), New System.Data.OleDb.OleDbParameter("Rabies", System.Data.OleDb.OleDbType.VarWChar, 0, "Rabies"), New System.Data.OleDb.OleDbParameter("Dental", System.Data.OleDb.OleDbType.VarWChar, 0, "Dental"), New System.Data.OleDb.OleDbParameter("Heartworm", System.Data.OleDb.OleDbType.VarWChar, 0, "Heartworm"), New System.Data.OleDb.OleDbParameter("Ear", System.Data.OleDb.OleDbType.VarWChar, 0, "Ear"), New System.Data.OleDb.OleDbParameter("Physical", System.Data.OleDb.OleDbType.VarWChar, 0, "Physical"), New System.Data.OleDb.OleDbParameter("Fecal", System.Data.OleDb.OleDbType.VarWChar, 0, "Fecal"), New System.Data.OleDb.OleDbParameter("GroomerName", System.Data.OleDb.OleDbType.VarWChar, 0, "GroomerName"), New System.Data.OleDb.OleDbParameter("GroomerPhone", System.Data.OleDb.OleDbType.VarWChar, 0, "GroomerPhone"), New System.Data.OleDb.OleDbParameter("Shampoo", System.Data.OleDb.OleDbType.VarWChar, 0, "Shampoo"), New System.Data.OleDb.OleDbParameter("LastBath", System.Data.OleDb.OleDbType.VarWChar, 0, "LastBath"), New System.Data.OleDb.OleDbParameter("CollarSize", System.Data.OleDb.OleDbType.VarWChar, 0, "CollarSize"), New System.Data.OleDb.OleDbParameter("GroomerComments", System.Data.OleDb.OleDbType.VarWChar, 0, "GroomerComments"), New System.Data.OleDb.OleDbParameter("Sit", System.Data.OleDb.OleDbType.VarWChar, 0, "Sit"), New System.Data.OleDb.OleDbParameter("Come", System.Data.OleDb.OleDbType.VarWChar, 0, "Come"), New System.Data.OleDb.OleDbParameter("Down", System.Data.OleDb.OleDbType.VarWChar, 0, "Down"), New System.Data.OleDb.OleDbParameter("Heel", System.Data.OleDb.OleDbType.VarWChar, 0, "Heel"), New System.Data.OleDb.OleDbParameter("Stay", System.Data.OleDb.OleDbType.VarWChar, 0, "Stay"), New System.Data.OleDb.OleDbParameter("Wait", System.Data.OleDb.OleDbType.VarWChar, 0, "Wait"), New System.Data.OleDb.OleDbParameter("Roll", System.Data.OleDb.OleDbType.VarWChar, 0, "Roll"), New System.Data.OleDb.OleDbParameter("Speak", System.Data.OleDb.OleDbType.VarWChar, 0, "Speak"), New System.Data.OleDb.OleDbParameter("Shake", System.Data.OleDb.OleDbType.VarWChar, 0, "Shake"), New System.Data.OleDb.OleDbParameter("Other", System.Data.OleDb.OleDbType.VarWChar, 0, "Other"), New System.Data.OleDb.OleDbParameter("Emergency", System.Data.OleDb.OleDbType.VarWChar, 0, "Emergency"), New System.Data.OleDb.OleDbParameter("RelativeFriendName", System.Data.OleDb.OleDbType.VarWChar, 0, "RelativeFriendName"), New System.Data.OleDb.OleDbParameter("RelativeFriendPhone", System.Data.OleDb.OleDbType.VarWChar, 0, "RelativeFriendPhone"), New System.Data.OleDb.OleDbParameter("EmergencyPhone1", System.Data.OleDb.OleDbType.VarWChar, 0, "EmergencyPhone1"), New System.Data.OleDb.OleDbParameter("EmergencyPhone2", System.Data.OleDb.OleDbType.VarWChar, 0, "EmergencyPhone2")})
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = "UPDATE Data SET OwnerName = ?, OwnerAddress = ?, HomePhone = ?, WorkPhone = ?, CellPhone = ?, OtherPhone = ?, DogName = ?, Gender = ?, DOB = ?, Height = ?, Weight = ?, Breed = ?, RegisteredNum = ?, RegisteredName = ?, SiresName = ?, SiresBreed = ?, SiresRegNum = ?, DamsName = ?, DamsBreed = ?, DamsRegNum = ?, VetName = ?, VetPhone = ?, EmergencyPhone = ?, VetAddress = ?, LicenseNum = ?, ID1 = ?, ID2 = ?, ID3 = ?, ID4 = ?, ID5 = ?, PhotoString = ?, SpecialDiet = ?, Allergies = ?, Med1 = ?, Med2 = ?, Med3 = ?, Med4 = ?, Med5 = ?, Distemper = ?, Hepatitis = ?, Parainfluenza = ?, Corona = ?, Leptospirosis = ?, Bordetella = ?, LimeDisease = ?, Rabies = ?, Dental = ?, Heartworm = ?, Ear = ?, Physical = ?, Fecal = ?, GroomerName = ?, GroomerPhone = ?, Shampoo = ?, LastBath = ?, CollarSize = ?, GroomerComments = ?, Sit = ?, Come = ?, Down = ?, Heel = ?, Stay = ?, Wait = ?, Roll = ?, Speak = ?, Shake = ?, Other = ?, Emergency = ?, RelativeFriendName = ?, RelativeFriendPhone = ?, EmergencyPhone1 = ?, EmergencyPhone2 = ? WHERE (ID = ?)"
        Me.OleDbUpdateCommand1.Connection = Me.Conn
        Me.OleDbUpdateCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("OwnerName", System.Data.OleDb.OleDbType.VarWChar, 0, "OwnerName"), New System.Data.OleDb.OleDbParameter("OwnerAddress", System.Data.OleDb.OleDbType.VarWChar, 0, "OwnerAddress"), New System.Data.OleDb.OleDbParameter("HomePhone", System.Data.OleDb.OleDbType.VarWChar, 0, "HomePhone"), New System.Data.OleDb.OleDbParameter("WorkPhone", System.Data.OleDb.OleDbType.VarWChar, 0, "WorkPhone"), New System.Data.OleDb.OleDbParameter("CellPhone", System.Data.OleDb.OleDbType.VarWChar, 0, "CellPhone"), New System.Data.OleDb.OleDbParameter("OtherPhone", System.Data.OleDb.OleDbType.VarWChar, 0, "OtherPhone"), New System.Data.OleDb.OleDbParameter("DogName", System.Data.OleDb.OleDbType.VarWChar, 0, "DogName"), New System.Data.OleDb.OleDbParameter("Gender", System.Data.OleDb.OleDbType.VarWChar, 0, "Gender"), New System.Data.OleDb.OleDbParameter("DOB", System.Data.OleDb.OleDbType.VarWChar, 0, "DOB"), New System.Data.OleDb.OleDbParameter("Height", System.Data.OleDb.OleDbType.VarWChar, 0, "Height"), New System.Data.OleDb.OleDbParameter("Weight", System.Data.OleDb.OleDbType.VarWChar, 0, "Weight"), New System.Data.OleDb.OleDbParameter("Breed", System.Data.OleDb.OleDbType.VarWChar, 0, "Breed"), New System.Data.OleDb.OleDbParameter("RegisteredNum", System.Data.OleDb.OleDbType.VarWChar, 0, "RegisteredNum"), New System.Data.OleDb.OleDbParameter("RegisteredName", System.Data.OleDb.OleDbType.VarWChar, 0, "RegisteredName"), New System.Data.OleDb.OleDbParameter("SiresName", System.Data.OleDb.OleDbType.VarWChar, 0, "SiresName"), New System.Data.OleDb.OleDbParameter("SiresBreed", System.Data.OleDb.OleDbType.VarWChar, 0, "SiresBreed"), New System.Data.OleDb.OleDbParameter("SiresRegNum", System.Data.OleDb.OleDbType.VarWChar, 0, "SiresRegNum"), New System.Data.OleDb.OleDbParameter("DamsName", System.Data.OleDb.OleDbType.VarWChar, 0, "DamsName"), New System.Data.OleDb.OleDbParameter("DamsBreed", System.Data.OleDb.OleDbType.VarWChar, 0, "DamsBreed"), New System.Data.OleDb.OleDbParameter("DamsRegNum", System.Data.OleDb.OleDbType.VarWChar, 0, "DamsRegNum"), New System.Data.OleDb.OleDbParameter("VetName", System.Data.OleDb.OleDbType.VarWChar, 0, "VetName"), New System.Data.OleDb.OleDbParameter("VetPhone", System.Data.OleDb.OleDbType.VarWChar, 0, "VetPhone"), New System.Data.OleDb.OleDbParameter("EmergencyPhone", System.Data.OleDb.OleDbType.VarWChar, 0, "EmergencyPhone"), New System.Data.OleDb.OleDbParameter("VetAddress", System.Data.OleDb.OleDbType.VarWChar, 0, "VetAddress"), New System.Data.OleDb.OleDbParameter("LicenseNum", System.Data.OleDb.OleDbType.VarWChar, 0, "LicenseNum"), New System.Data.OleDb.OleDbParameter("ID1", System.Data.OleDb.OleDbType.VarWChar, 0, "ID1"), New System.Data.OleDb.OleDbParameter("ID2", System.Data.OleDb.OleDbType.VarWChar, 0, "ID2"), New System.Data.OleDb.OleDbParameter("ID3", System.Data.OleDb.OleDbType.VarWChar, 0, "ID3"), New System.Data.OleDb.OleDbParameter("ID4", System.Data.OleDb.OleDbType.VarWChar, 0, "ID4"), New System.Data.OleDb.OleDbParameter("ID5", System.Data.OleDb.OleDbType.VarWChar, 0, "ID5"), New System.Data.OleDb.OleDbParameter("PhotoString", System.Data.OleDb.OleDbType.VarWChar, 0, "PhotoString"), New System.Data.OleDb.OleDbParameter("SpecialDiet", System.Data.OleDb.OleDbType.VarWChar, 0, "SpecialDiet"), New System.Data.OleDb.OleDbParameter("Allergies", System.Data.OleDb.OleDbType.VarWChar, 0, "Allergies"), New System.Data.OleDb.OleDbParameter("Med1", System.Data.OleDb.OleDbType.VarWChar, 0, "Med1"), New System.Data.OleDb.OleDbParameter("Med2", System.Data.OleDb.OleDbType.VarWChar, 0, "Med2"), New System.Data.OleDb.OleDbParameter("Med3", System.Data.OleDb.OleDbType.VarWChar, 0, "Med3"), New System.Data.OleDb.OleDbParameter("Med4", System.Data.OleDb.OleDbType.VarWChar, 0, "Med4"), New System.Data.OleDb.OleDbParameter("Med5", System.Data.OleDb.OleDbType.VarWChar, 0, "Med5"), New System.Data.OleDb.OleDbParameter("Distemper", System.Data.OleDb.OleDbType.VarWChar, 0, "Distemper"), New System.Data.OleDb.OleDbParameter("Hepatitis", System.Data.OleDb.OleDbType.VarWChar, 0, "Hepatitis"), New System.Data.OleDb.OleDbParameter("Parainfluenza", System.Data.OleDb.OleDbType.VarWChar, 0, "Parainfluenza"), New System.Data.OleDb.OleDbParameter("Corona", System.Data.OleDb.OleDbType.VarWChar, 0, "Corona"), New System.Data.OleDb.OleDbParameter("Leptospirosis", System.Data.OleDb.OleDbType.VarWChar, 0, "Leptospirosis"), New System.Data.OleDb.OleDbParameter("Bordetella", System.Data.OleDb.OleDbType.VarWChar, 0, "Bordetella"), New System.Data.OleDb.OleDbParameter("LimeDisease", System.Data.OleDb.OleDbType.VarWChar, 0, "LimeDisease"), New System.Data.OleDb.OleDbParameter("Rabies", System.Data.OleDb.OleDbType.VarWChar, 0, "Rabies"), New System.Data.OleDb.OleDbParameter("Dental", System.Data.OleDb.OleDbType.VarWChar, 0, "Dental"), New System.Data.OleDb.OleDbParameter("Heartworm", System.Data.OleDb.OleDbType.VarWChar, 0, "Heartworm"), New System.Data.OleDb.OleDbParameter("Ear", System.Data.OleDb.OleDbType.VarWChar, 0, "Ear"), New System.Data.OleDb.OleDbParameter("Physical", System.Data.OleDb.OleDbType.VarWChar, 0, "Physical"), New System.Data.OleDb.OleDbParameter("Fecal", System.Data.OleDb.OleDbType.VarWChar, 0, "Fecal"), New System.Data.OleDb.OleDbParameter("GroomerName", System.Data.OleDb.OleDbType.VarWChar, 0, "GroomerName"), New System.Data.OleDb.OleDbParameter("GroomerPhone", System.Data.OleDb.OleDbType.VarWChar, 0, "GroomerPhone"), New System.Data.OleDb.OleDbParameter("Shampoo", System.Data.OleDb.OleDbType.VarWChar, 0, "Shampoo"), New System.Data.OleDb.OleDbParameter("LastBath", System.Data.OleDb.OleDbType.VarWChar, 0, "LastBath"), New System.Data.OleDb.OleDbParameter("CollarSize", System.Data.OleDb.OleDbType.VarWChar, 0, "CollarSize"), New System.Data.OleDb.OleDbParameter("GroomerComments", System.Data.OleDb.OleDbType.VarWChar, 0, "GroomerComments"), New System.Data.OleDb.OleDbParameter("Sit", System.Data.OleDb.OleDbType.VarWChar, 0, "Sit"), New System.Data.OleDb.OleDbParameter("Come", System.Data.OleDb.OleDbType.VarWChar, 0, "Come"), New System.Data.OleDb.OleDbParameter("Down", System.Data.OleDb.OleDbType.VarWChar, 0, "Down"), New System.Data.OleDb.OleDbParameter("Heel", System.Data.OleDb.OleDbType.VarWChar, 0, "Heel"), New System.Data.OleDb.OleDbParameter("Stay", System.Data.OleDb.OleDbType.VarWChar, 0, "Stay"), New System.Data.OleDb.OleDbParameter("Wait", System.Data.OleDb.OleDbType.VarWChar, 0, "Wait"), New System.Data.OleDb.OleDbParameter("Roll", System.Data.OleDb.OleDbType.VarWChar, 0, "Roll"), New System.Data.OleDb.OleDbParameter("Speak", System.Data.OleDb.OleDbType.VarWChar, 0, "Speak"), New System.Data.OleDb.OleDbParameter("Shake", System.Data.OleDb.OleDbType.VarWChar, 0, "Shake"), New System.Data.OleDb.OleDbParameter("Other", System.Data.OleDb.OleDbType.VarWChar, 0, "Other"), New System.Data.OleDb.OleDbParameter("Emergency", System.Data.OleDb.OleDbType.VarWChar, 0, "Emergency"), New System.Data.OleDb.OleDbParameter("RelativeFriendName", System.Data.OleDb.OleDbType.VarWChar, 0, "RelativeFriendName"), New System.Data.OleDb.OleDbParameter("RelativeFriendPhone", System.Data.OleDb.OleDbType.VarWChar, 0, "RelativeFriendPhone"), New System.Data.OleDb.OleDbParameter("EmergencyPhone1", System.Data.OleDb.OleDbType.VarWChar, 0, "EmergencyPhone1"), New System.Data.OleDb.OleDbParameter("EmergencyPhone2", System.Data.OleDb.OleDbType.VarWChar, 0, "EmergencyPhone2"), New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = "DELETE FROM Data WHERE (ID = ?)"
        Me.OleDbDeleteCommand1.Connection = Me.Conn
        Me.OleDbDeleteCommand1.Parameters.AddRange(New System.Data.OleDb.OleDbParameter() {New System.Data.OleDb.OleDbParameter("Original_ID", System.Data.OleDb.OleDbType.[Integer], 0, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), "ID", System.Data.DataRowVersion.Original, Nothing)})
        '
        'DataAdapterNames
        '
        Me.DataAdapterNames.SelectCommand = Me.OleDbCommand3
        Me.DataAdapterNames.TableMappings.AddRange(New System.Data.Common.DataTableMapping() {New System.Data.Common.DataTableMapping("Table", "Data", New System.Data.Common.DataColumnMapping() {New System.Data.Common.DataColumnMapping("DogName", "DogName")})})
        '
        'OleDbCommand3
        '
        Me.OleDbCommand3.CommandText = "SELECT DogName FROM Data"
        Me.OleDbCommand3.Connection = Me.Conn
        '
        'DataSet
        '
        Me.DataSet.DataSetName = "DatabaseDataSet"
        Me.DataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataSetNames
        '
        Me.DataSetNames.DataSetName = "DatabaseDataSet"
        Me.DataSetNames.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(840, 600)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Pet)
        Me.Controls.Add(Me.ButtonSelect)
        Me.Controls.Add(Me.ButtonAdd)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.ButtonDelete)
        Me.Controls.Add(Me.ButtonPrint)
        Me.Controls.Add(Me.ButtonHelp)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "Main"
        Me.Text = "Pet Health"
        Me.TabControl1.ResumeLayout(False)
        Me.General.ResumeLayout(False)
        Me.General.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.Medical.ResumeLayout(False)
        Me.Medical.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.Grooming.ResumeLayout(False)
        Me.Grooming.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.Emergency.ResumeLayout(False)
        Me.Emergency.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.PictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetNames, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents General As System.Windows.Forms.TabPage
    Friend WithEvents Medical As System.Windows.Forms.TabPage
    Friend WithEvents Grooming As System.Windows.Forms.TabPage
    Friend WithEvents Emergency As System.Windows.Forms.TabPage
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
    Friend WithEvents Pet As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButtonAdd As System.Windows.Forms.Button
    Friend WithEvents ButtonDelete As System.Windows.Forms.Button
    Friend WithEvents ButtonPrint As System.Windows.Forms.Button
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DataAdapter As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents Conn As System.Data.OleDb.OleDbConnection
    Friend WithEvents DataAdapterNames As System.Data.OleDb.OleDbDataAdapter
    Friend WithEvents OleDbCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DataSet As PetHealth.DatabaseDataSet
    Friend WithEvents DataSetNames As PetHealth.DatabaseDataSet
    Friend WithEvents ButtonSelect As System.Windows.Forms.Button
    Friend WithEvents ButtonSave As System.Windows.Forms.Button
    Friend WithEvents PetName As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents OwnerName As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents WorkPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents HomePhone As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Address As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents OtherPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CellPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Weight As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents VetAddress1 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents DOB As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Gender As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents DamesRegName As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents DamesRegNum As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents DamesBreed As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents SiresRegName As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents SiresRegNum As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents SiresBreed As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents RegisteredName As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents RegisteredNum As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Breed As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ID5 As System.Windows.Forms.TextBox
    Friend WithEvents ID4 As System.Windows.Forms.TextBox
    Friend WithEvents ID3 As System.Windows.Forms.TextBox
    Friend WithEvents ID2 As System.Windows.Forms.TextBox
    Friend WithEvents LicenseNum As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents ID1 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents VetName1 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents EmPhone As System.Windows.Forms.TextBox
    Friend WithEvents VetPhone1 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents VetName As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents VetAddress As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents EmergencyPhone As System.Windows.Forms.TextBox
    Friend WithEvents VetPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents ButtonAddPic As System.Windows.Forms.Button
    Friend WithEvents PetHeight As System.Windows.Forms.TextBox
    Friend WithEvents ButtonHelp As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Med3 As System.Windows.Forms.TextBox
    Friend WithEvents Med4 As System.Windows.Forms.TextBox
    Friend WithEvents Med1 As System.Windows.Forms.TextBox
    Friend WithEvents Med2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents SpecialDiet As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Allergiesl As System.Windows.Forms.Label
    Friend WithEvents Allergies As System.Windows.Forms.TextBox
    Friend WithEvents Med5 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Fecal As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Physical As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Ear As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Heartworm As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Dental As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Rabies As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents LimeDisease As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Bordetella As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Leptospirosis As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Corona As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Parainfluenza As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Hepatitis As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Distemper As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Sit As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroomerComments As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents CollarSize As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents LastBath As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents GroomerName As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Shampoo As System.Windows.Forms.TextBox
    Friend WithEvents GroomerPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Other As System.Windows.Forms.TextBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Shake As System.Windows.Forms.TextBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Speak As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Roll As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Wait As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Stay As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Heel As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Down As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Come As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents RelativeFriendName As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents RelativeFriendPhone As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents EmergencyPhone2 As System.Windows.Forms.TextBox
    Friend WithEvents EmergencyPhone1 As System.Windows.Forms.TextBox
    Friend WithEvents EmergencyNote As System.Windows.Forms.RichTextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
End Class
