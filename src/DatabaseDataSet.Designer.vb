'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DatabaseDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class DatabaseDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableData As DataDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            Dim schemaReader As Global.System.Xml.XmlTextReader = New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema))
            schemaReader.DtdProcessing = Global.System.Xml.DtdProcessing.Prohibit
            ds.ReadXmlSchema(schemaReader)
            If (Not (ds.Tables("Data")) Is Nothing) Then
                MyBase.Tables.Add(New DataDataTable(ds.Tables("Data")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Dim schemaTextReader As Global.System.Xml.XmlTextReader = New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema))
            schemaTextReader.DtdProcessing = Global.System.Xml.DtdProcessing.Prohibit
            Me.ReadXmlSchema(schemaTextReader)
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Data() As DataDataTable
        Get
            Return Me.tableData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DatabaseDataSet = CType(MyBase.Clone,DatabaseDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Data")) Is Nothing) Then
                MyBase.Tables.Add(New DataDataTable(ds.Tables("Data")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableData = CType(MyBase.Tables("Data"),DataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableData) Is Nothing) Then
                Me.tableData.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DatabaseDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DatabaseDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableData = New DataDataTable()
        MyBase.Tables.Add(Me.tableData)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DatabaseDataSet = New DatabaseDataSet()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    Public Delegate Sub DataRowChangeEventHandler(ByVal sender As Object, ByVal e As DataRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnOwnerName As Global.System.Data.DataColumn
        
        Private columnOwnerAddress As Global.System.Data.DataColumn
        
        Private columnHomePhone As Global.System.Data.DataColumn
        
        Private columnWorkPhone As Global.System.Data.DataColumn
        
        Private columnCellPhone As Global.System.Data.DataColumn
        
        Private columnOtherPhone As Global.System.Data.DataColumn
        
        Private columnDogName As Global.System.Data.DataColumn
        
        Private columnGender As Global.System.Data.DataColumn
        
        Private columnDOB As Global.System.Data.DataColumn
        
        Private columnHeight As Global.System.Data.DataColumn
        
        Private columnWeight As Global.System.Data.DataColumn
        
        Private columnBreed As Global.System.Data.DataColumn
        
        Private columnRegisteredNum As Global.System.Data.DataColumn
        
        Private columnRegisteredName As Global.System.Data.DataColumn
        
        Private columnSiresName As Global.System.Data.DataColumn
        
        Private columnSiresBreed As Global.System.Data.DataColumn
        
        Private columnSiresRegNum As Global.System.Data.DataColumn
        
        Private columnDamsName As Global.System.Data.DataColumn
        
        Private columnDamsBreed As Global.System.Data.DataColumn
        
        Private columnDamsRegNum As Global.System.Data.DataColumn
        
        Private columnVetName As Global.System.Data.DataColumn
        
        Private columnVetPhone As Global.System.Data.DataColumn
        
        Private columnEmergencyPhone As Global.System.Data.DataColumn
        
        Private columnVetAddress As Global.System.Data.DataColumn
        
        Private columnLicenseNum As Global.System.Data.DataColumn
        
        Private columnID1 As Global.System.Data.DataColumn
        
        Private columnID2 As Global.System.Data.DataColumn
        
        Private columnID3 As Global.System.Data.DataColumn
        
        Private columnID4 As Global.System.Data.DataColumn
        
        Private columnID5 As Global.System.Data.DataColumn
        
        Private columnPhotoString As Global.System.Data.DataColumn
        
        Private columnSpecialDiet As Global.System.Data.DataColumn
        
        Private columnAllergies As Global.System.Data.DataColumn
        
        Private columnMed1 As Global.System.Data.DataColumn
        
        Private columnMed2 As Global.System.Data.DataColumn
        
        Private columnMed3 As Global.System.Data.DataColumn
        
        Private columnMed4 As Global.System.Data.DataColumn
        
        Private columnMed5 As Global.System.Data.DataColumn
        
        Private columnDistemper As Global.System.Data.DataColumn
        
        Private columnHepatitis As Global.System.Data.DataColumn
        
        Private columnParainfluenza As Global.System.Data.DataColumn
        
        Private columnCorona As Global.System.Data.DataColumn
        
        Private columnLeptospirosis As Global.System.Data.DataColumn
        
        Private columnBordetella As Global.System.Data.DataColumn
        
        Private columnLimeDisease As Global.System.Data.DataColumn
        
        Private columnRabies As Global.System.Data.DataColumn
        
        Private columnDental As Global.System.Data.DataColumn
        
        Private columnHeartworm As Global.System.Data.DataColumn
        
        Private columnEar As Global.System.Data.DataColumn
        
        Private columnPhysical As Global.System.Data.DataColumn
        
        Private columnFecal As Global.System.Data.DataColumn
        
        Private columnGroomerName As Global.System.Data.DataColumn
        
        Private columnGroomerPhone As Global.System.Data.DataColumn
        
        Private columnShampoo As Global.System.Data.DataColumn
        
        Private columnLastBath As Global.System.Data.DataColumn
        
        Private columnCollarSize As Global.System.Data.DataColumn
        
        Private columnGroomerComments As Global.System.Data.DataColumn
        
        Private columnSit As Global.System.Data.DataColumn
        
        Private columnCome As Global.System.Data.DataColumn
        
        Private columnDown As Global.System.Data.DataColumn
        
        Private columnHeel As Global.System.Data.DataColumn
        
        Private columnStay As Global.System.Data.DataColumn
        
        Private columnWait As Global.System.Data.DataColumn
        
        Private columnRoll As Global.System.Data.DataColumn
        
        Private columnSpeak As Global.System.Data.DataColumn
        
        Private columnShake As Global.System.Data.DataColumn
        
        Private columnOther As Global.System.Data.DataColumn
        
        Private columnEmergency As Global.System.Data.DataColumn
        
        Private columnRelativeFriendName As Global.System.Data.DataColumn
        
        Private columnRelativeFriendPhone As Global.System.Data.DataColumn
        
        Private columnEmergencyPhone1 As Global.System.Data.DataColumn
        
        Private columnEmergencyPhone2 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Data"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OwnerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OwnerAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOwnerAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HomePhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHomePhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WorkPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CellPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCellPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOtherPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DogNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDogName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GenderColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGender
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DOBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDOB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WeightColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWeight
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BreedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBreed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegisteredNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegisteredNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegisteredNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegisteredName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SiresNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiresName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SiresBreedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiresBreed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SiresRegNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSiresRegNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DamsNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDamsName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DamsBreedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDamsBreed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DamsRegNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDamsRegNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VetNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVetName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VetPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVetPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmergencyPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmergencyPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VetAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVetAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LicenseNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLicenseNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnID1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnID2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnID3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnID4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ID5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnID5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhotoStringColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhotoString
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpecialDietColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpecialDiet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllergiesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllergies
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Med1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMed1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Med2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMed2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Med3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMed3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Med4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMed4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Med5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMed5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DistemperColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDistemper
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HepatitisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHepatitis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ParainfluenzaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnParainfluenza
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CoronaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCorona
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LeptospirosisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeptospirosis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BordetellaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBordetella
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LimeDiseaseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLimeDisease
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RabiesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRabies
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DentalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDental
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HeartwormColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeartworm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhysicalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhysical
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FecalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GroomerNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroomerName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GroomerPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroomerPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShampooColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShampoo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastBathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastBath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CollarSizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCollarSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GroomerCommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGroomerComments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ComeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DownColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDown
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HeelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHeel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WaitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWait
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RollColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoll
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SpeakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpeak
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShakeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShake
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOther
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmergencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmergency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RelativeFriendNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRelativeFriendName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RelativeFriendPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRelativeFriendPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmergencyPhone1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmergencyPhone1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmergencyPhone2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmergencyPhone2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DataRow
            Get
                Return CType(Me.Rows(index),DataRow)
            End Get
        End Property
        
        Public Event DataRowChanging As DataRowChangeEventHandler
        
        Public Event DataRowChanged As DataRowChangeEventHandler
        
        Public Event DataRowDeleting As DataRowChangeEventHandler
        
        Public Event DataRowDeleted As DataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDataRow(ByVal row As DataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDataRow( _
                    ByVal OwnerName As String,  _
                    ByVal OwnerAddress As String,  _
                    ByVal HomePhone As String,  _
                    ByVal WorkPhone As String,  _
                    ByVal CellPhone As String,  _
                    ByVal OtherPhone As String,  _
                    ByVal DogName As String,  _
                    ByVal Gender As String,  _
                    ByVal DOB As String,  _
                    ByVal Height As String,  _
                    ByVal Weight As String,  _
                    ByVal Breed As String,  _
                    ByVal RegisteredNum As String,  _
                    ByVal RegisteredName As String,  _
                    ByVal SiresName As String,  _
                    ByVal SiresBreed As String,  _
                    ByVal SiresRegNum As String,  _
                    ByVal DamsName As String,  _
                    ByVal DamsBreed As String,  _
                    ByVal DamsRegNum As String,  _
                    ByVal VetName As String,  _
                    ByVal VetPhone As String,  _
                    ByVal EmergencyPhone As String,  _
                    ByVal VetAddress As String,  _
                    ByVal LicenseNum As String,  _
                    ByVal ID1 As String,  _
                    ByVal ID2 As String,  _
                    ByVal ID3 As String,  _
                    ByVal ID4 As String,  _
                    ByVal ID5 As String,  _
                    ByVal PhotoString As String,  _
                    ByVal SpecialDiet As String,  _
                    ByVal Allergies As String,  _
                    ByVal Med1 As String,  _
                    ByVal Med2 As String,  _
                    ByVal Med3 As String,  _
                    ByVal Med4 As String,  _
                    ByVal Med5 As String,  _
                    ByVal Distemper As String,  _
                    ByVal Hepatitis As String,  _
                    ByVal Parainfluenza As String,  _
                    ByVal Corona As String,  _
                    ByVal Leptospirosis As String,  _
                    ByVal Bordetella As String,  _
                    ByVal LimeDisease As String,  _
                    ByVal Rabies As String,  _
                    ByVal Dental As String,  _
                    ByVal Heartworm As String,  _
                    ByVal Ear As String,  _
                    ByVal Physical As String,  _
                    ByVal Fecal As String,  _
                    ByVal GroomerName As String,  _
                    ByVal GroomerPhone As String,  _
                    ByVal Shampoo As String,  _
                    ByVal LastBath As String,  _
                    ByVal CollarSize As String,  _
                    ByVal GroomerComments As String,  _
                    ByVal Sit As String,  _
                    ByVal Come As String,  _
                    ByVal Down As String,  _
                    ByVal Heel As String,  _
                    ByVal Stay As String,  _
                    ByVal Wait As String,  _
                    ByVal Roll As String,  _
                    ByVal Speak As String,  _
                    ByVal Shake As String,  _
                    ByVal Other As String,  _
                    ByVal Emergency As String,  _
                    ByVal RelativeFriendName As String,  _
                    ByVal RelativeFriendPhone As String,  _
                    ByVal EmergencyPhone1 As String,  _
                    ByVal EmergencyPhone2 As String) As DataRow
            Dim rowDataRow As DataRow = CType(Me.NewRow,DataRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, OwnerName, OwnerAddress, HomePhone, WorkPhone, CellPhone, OtherPhone, DogName, Gender, DOB, Height, Weight, Breed, RegisteredNum, RegisteredName, SiresName, SiresBreed, SiresRegNum, DamsName, DamsBreed, DamsRegNum, VetName, VetPhone, EmergencyPhone, VetAddress, LicenseNum, ID1, ID2, ID3, ID4, ID5, PhotoString, SpecialDiet, Allergies, Med1, Med2, Med3, Med4, Med5, Distemper, Hepatitis, Parainfluenza, Corona, Leptospirosis, Bordetella, LimeDisease, Rabies, Dental, Heartworm, Ear, Physical, Fecal, GroomerName, GroomerPhone, Shampoo, LastBath, CollarSize, GroomerComments, Sit, Come, Down, Heel, Stay, Wait, Roll, Speak, Shake, Other, Emergency, RelativeFriendName, RelativeFriendPhone, EmergencyPhone1, EmergencyPhone2}
            rowDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDataRow)
            Return rowDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As DataRow
            Return CType(Me.Rows.Find(New Object() {ID}),DataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DataDataTable = CType(MyBase.Clone,DataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DataDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnOwnerName = MyBase.Columns("OwnerName")
            Me.columnOwnerAddress = MyBase.Columns("OwnerAddress")
            Me.columnHomePhone = MyBase.Columns("HomePhone")
            Me.columnWorkPhone = MyBase.Columns("WorkPhone")
            Me.columnCellPhone = MyBase.Columns("CellPhone")
            Me.columnOtherPhone = MyBase.Columns("OtherPhone")
            Me.columnDogName = MyBase.Columns("DogName")
            Me.columnGender = MyBase.Columns("Gender")
            Me.columnDOB = MyBase.Columns("DOB")
            Me.columnHeight = MyBase.Columns("Height")
            Me.columnWeight = MyBase.Columns("Weight")
            Me.columnBreed = MyBase.Columns("Breed")
            Me.columnRegisteredNum = MyBase.Columns("RegisteredNum")
            Me.columnRegisteredName = MyBase.Columns("RegisteredName")
            Me.columnSiresName = MyBase.Columns("SiresName")
            Me.columnSiresBreed = MyBase.Columns("SiresBreed")
            Me.columnSiresRegNum = MyBase.Columns("SiresRegNum")
            Me.columnDamsName = MyBase.Columns("DamsName")
            Me.columnDamsBreed = MyBase.Columns("DamsBreed")
            Me.columnDamsRegNum = MyBase.Columns("DamsRegNum")
            Me.columnVetName = MyBase.Columns("VetName")
            Me.columnVetPhone = MyBase.Columns("VetPhone")
            Me.columnEmergencyPhone = MyBase.Columns("EmergencyPhone")
            Me.columnVetAddress = MyBase.Columns("VetAddress")
            Me.columnLicenseNum = MyBase.Columns("LicenseNum")
            Me.columnID1 = MyBase.Columns("ID1")
            Me.columnID2 = MyBase.Columns("ID2")
            Me.columnID3 = MyBase.Columns("ID3")
            Me.columnID4 = MyBase.Columns("ID4")
            Me.columnID5 = MyBase.Columns("ID5")
            Me.columnPhotoString = MyBase.Columns("PhotoString")
            Me.columnSpecialDiet = MyBase.Columns("SpecialDiet")
            Me.columnAllergies = MyBase.Columns("Allergies")
            Me.columnMed1 = MyBase.Columns("Med1")
            Me.columnMed2 = MyBase.Columns("Med2")
            Me.columnMed3 = MyBase.Columns("Med3")
            Me.columnMed4 = MyBase.Columns("Med4")
            Me.columnMed5 = MyBase.Columns("Med5")
            Me.columnDistemper = MyBase.Columns("Distemper")
            Me.columnHepatitis = MyBase.Columns("Hepatitis")
            Me.columnParainfluenza = MyBase.Columns("Parainfluenza")
            Me.columnCorona = MyBase.Columns("Corona")
            Me.columnLeptospirosis = MyBase.Columns("Leptospirosis")
            Me.columnBordetella = MyBase.Columns("Bordetella")
            Me.columnLimeDisease = MyBase.Columns("LimeDisease")
            Me.columnRabies = MyBase.Columns("Rabies")
            Me.columnDental = MyBase.Columns("Dental")
            Me.columnHeartworm = MyBase.Columns("Heartworm")
            Me.columnEar = MyBase.Columns("Ear")
            Me.columnPhysical = MyBase.Columns("Physical")
            Me.columnFecal = MyBase.Columns("Fecal")
            Me.columnGroomerName = MyBase.Columns("GroomerName")
            Me.columnGroomerPhone = MyBase.Columns("GroomerPhone")
            Me.columnShampoo = MyBase.Columns("Shampoo")
            Me.columnLastBath = MyBase.Columns("LastBath")
            Me.columnCollarSize = MyBase.Columns("CollarSize")
            Me.columnGroomerComments = MyBase.Columns("GroomerComments")
            Me.columnSit = MyBase.Columns("Sit")
            Me.columnCome = MyBase.Columns("Come")
            Me.columnDown = MyBase.Columns("Down")
            Me.columnHeel = MyBase.Columns("Heel")
            Me.columnStay = MyBase.Columns("Stay")
            Me.columnWait = MyBase.Columns("Wait")
            Me.columnRoll = MyBase.Columns("Roll")
            Me.columnSpeak = MyBase.Columns("Speak")
            Me.columnShake = MyBase.Columns("Shake")
            Me.columnOther = MyBase.Columns("Other")
            Me.columnEmergency = MyBase.Columns("Emergency")
            Me.columnRelativeFriendName = MyBase.Columns("RelativeFriendName")
            Me.columnRelativeFriendPhone = MyBase.Columns("RelativeFriendPhone")
            Me.columnEmergencyPhone1 = MyBase.Columns("EmergencyPhone1")
            Me.columnEmergencyPhone2 = MyBase.Columns("EmergencyPhone2")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnOwnerName = New Global.System.Data.DataColumn("OwnerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerName)
            Me.columnOwnerAddress = New Global.System.Data.DataColumn("OwnerAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOwnerAddress)
            Me.columnHomePhone = New Global.System.Data.DataColumn("HomePhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHomePhone)
            Me.columnWorkPhone = New Global.System.Data.DataColumn("WorkPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorkPhone)
            Me.columnCellPhone = New Global.System.Data.DataColumn("CellPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCellPhone)
            Me.columnOtherPhone = New Global.System.Data.DataColumn("OtherPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOtherPhone)
            Me.columnDogName = New Global.System.Data.DataColumn("DogName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDogName)
            Me.columnGender = New Global.System.Data.DataColumn("Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGender)
            Me.columnDOB = New Global.System.Data.DataColumn("DOB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOB)
            Me.columnHeight = New Global.System.Data.DataColumn("Height", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeight)
            Me.columnWeight = New Global.System.Data.DataColumn("Weight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight)
            Me.columnBreed = New Global.System.Data.DataColumn("Breed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBreed)
            Me.columnRegisteredNum = New Global.System.Data.DataColumn("RegisteredNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegisteredNum)
            Me.columnRegisteredName = New Global.System.Data.DataColumn("RegisteredName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegisteredName)
            Me.columnSiresName = New Global.System.Data.DataColumn("SiresName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiresName)
            Me.columnSiresBreed = New Global.System.Data.DataColumn("SiresBreed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiresBreed)
            Me.columnSiresRegNum = New Global.System.Data.DataColumn("SiresRegNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSiresRegNum)
            Me.columnDamsName = New Global.System.Data.DataColumn("DamsName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDamsName)
            Me.columnDamsBreed = New Global.System.Data.DataColumn("DamsBreed", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDamsBreed)
            Me.columnDamsRegNum = New Global.System.Data.DataColumn("DamsRegNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDamsRegNum)
            Me.columnVetName = New Global.System.Data.DataColumn("VetName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVetName)
            Me.columnVetPhone = New Global.System.Data.DataColumn("VetPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVetPhone)
            Me.columnEmergencyPhone = New Global.System.Data.DataColumn("EmergencyPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmergencyPhone)
            Me.columnVetAddress = New Global.System.Data.DataColumn("VetAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVetAddress)
            Me.columnLicenseNum = New Global.System.Data.DataColumn("LicenseNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLicenseNum)
            Me.columnID1 = New Global.System.Data.DataColumn("ID1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID1)
            Me.columnID2 = New Global.System.Data.DataColumn("ID2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID2)
            Me.columnID3 = New Global.System.Data.DataColumn("ID3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID3)
            Me.columnID4 = New Global.System.Data.DataColumn("ID4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID4)
            Me.columnID5 = New Global.System.Data.DataColumn("ID5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID5)
            Me.columnPhotoString = New Global.System.Data.DataColumn("PhotoString", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhotoString)
            Me.columnSpecialDiet = New Global.System.Data.DataColumn("SpecialDiet", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpecialDiet)
            Me.columnAllergies = New Global.System.Data.DataColumn("Allergies", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAllergies)
            Me.columnMed1 = New Global.System.Data.DataColumn("Med1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMed1)
            Me.columnMed2 = New Global.System.Data.DataColumn("Med2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMed2)
            Me.columnMed3 = New Global.System.Data.DataColumn("Med3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMed3)
            Me.columnMed4 = New Global.System.Data.DataColumn("Med4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMed4)
            Me.columnMed5 = New Global.System.Data.DataColumn("Med5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMed5)
            Me.columnDistemper = New Global.System.Data.DataColumn("Distemper", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDistemper)
            Me.columnHepatitis = New Global.System.Data.DataColumn("Hepatitis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHepatitis)
            Me.columnParainfluenza = New Global.System.Data.DataColumn("Parainfluenza", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnParainfluenza)
            Me.columnCorona = New Global.System.Data.DataColumn("Corona", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCorona)
            Me.columnLeptospirosis = New Global.System.Data.DataColumn("Leptospirosis", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeptospirosis)
            Me.columnBordetella = New Global.System.Data.DataColumn("Bordetella", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBordetella)
            Me.columnLimeDisease = New Global.System.Data.DataColumn("LimeDisease", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLimeDisease)
            Me.columnRabies = New Global.System.Data.DataColumn("Rabies", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRabies)
            Me.columnDental = New Global.System.Data.DataColumn("Dental", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDental)
            Me.columnHeartworm = New Global.System.Data.DataColumn("Heartworm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeartworm)
            Me.columnEar = New Global.System.Data.DataColumn("Ear", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEar)
            Me.columnPhysical = New Global.System.Data.DataColumn("Physical", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhysical)
            Me.columnFecal = New Global.System.Data.DataColumn("Fecal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecal)
            Me.columnGroomerName = New Global.System.Data.DataColumn("GroomerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroomerName)
            Me.columnGroomerPhone = New Global.System.Data.DataColumn("GroomerPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroomerPhone)
            Me.columnShampoo = New Global.System.Data.DataColumn("Shampoo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShampoo)
            Me.columnLastBath = New Global.System.Data.DataColumn("LastBath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastBath)
            Me.columnCollarSize = New Global.System.Data.DataColumn("CollarSize", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCollarSize)
            Me.columnGroomerComments = New Global.System.Data.DataColumn("GroomerComments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGroomerComments)
            Me.columnSit = New Global.System.Data.DataColumn("Sit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSit)
            Me.columnCome = New Global.System.Data.DataColumn("Come", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCome)
            Me.columnDown = New Global.System.Data.DataColumn("Down", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDown)
            Me.columnHeel = New Global.System.Data.DataColumn("Heel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHeel)
            Me.columnStay = New Global.System.Data.DataColumn("Stay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStay)
            Me.columnWait = New Global.System.Data.DataColumn("Wait", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWait)
            Me.columnRoll = New Global.System.Data.DataColumn("Roll", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoll)
            Me.columnSpeak = New Global.System.Data.DataColumn("Speak", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSpeak)
            Me.columnShake = New Global.System.Data.DataColumn("Shake", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShake)
            Me.columnOther = New Global.System.Data.DataColumn("Other", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther)
            Me.columnEmergency = New Global.System.Data.DataColumn("Emergency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmergency)
            Me.columnRelativeFriendName = New Global.System.Data.DataColumn("RelativeFriendName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelativeFriendName)
            Me.columnRelativeFriendPhone = New Global.System.Data.DataColumn("RelativeFriendPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelativeFriendPhone)
            Me.columnEmergencyPhone1 = New Global.System.Data.DataColumn("EmergencyPhone1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmergencyPhone1)
            Me.columnEmergencyPhone2 = New Global.System.Data.DataColumn("EmergencyPhone2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmergencyPhone2)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnOwnerName.MaxLength = 50
            Me.columnOwnerAddress.MaxLength = 100
            Me.columnHomePhone.MaxLength = 50
            Me.columnWorkPhone.MaxLength = 50
            Me.columnCellPhone.MaxLength = 50
            Me.columnOtherPhone.MaxLength = 50
            Me.columnDogName.MaxLength = 50
            Me.columnGender.MaxLength = 50
            Me.columnDOB.MaxLength = 50
            Me.columnHeight.MaxLength = 50
            Me.columnWeight.MaxLength = 50
            Me.columnBreed.MaxLength = 50
            Me.columnRegisteredNum.MaxLength = 50
            Me.columnRegisteredName.MaxLength = 50
            Me.columnSiresName.MaxLength = 50
            Me.columnSiresBreed.MaxLength = 50
            Me.columnSiresRegNum.MaxLength = 50
            Me.columnDamsName.MaxLength = 50
            Me.columnDamsBreed.MaxLength = 50
            Me.columnDamsRegNum.MaxLength = 50
            Me.columnVetName.MaxLength = 50
            Me.columnVetPhone.MaxLength = 50
            Me.columnEmergencyPhone.MaxLength = 50
            Me.columnVetAddress.MaxLength = 50
            Me.columnLicenseNum.MaxLength = 50
            Me.columnID1.MaxLength = 50
            Me.columnID2.MaxLength = 50
            Me.columnID3.MaxLength = 50
            Me.columnID4.MaxLength = 50
            Me.columnID5.MaxLength = 50
            Me.columnPhotoString.MaxLength = 255
            Me.columnSpecialDiet.MaxLength = 100
            Me.columnAllergies.MaxLength = 100
            Me.columnMed1.MaxLength = 50
            Me.columnMed2.MaxLength = 50
            Me.columnMed3.MaxLength = 50
            Me.columnMed4.MaxLength = 50
            Me.columnMed5.MaxLength = 50
            Me.columnDistemper.MaxLength = 50
            Me.columnHepatitis.MaxLength = 50
            Me.columnParainfluenza.MaxLength = 50
            Me.columnCorona.MaxLength = 50
            Me.columnLeptospirosis.MaxLength = 50
            Me.columnBordetella.MaxLength = 50
            Me.columnLimeDisease.MaxLength = 50
            Me.columnRabies.MaxLength = 50
            Me.columnDental.MaxLength = 50
            Me.columnHeartworm.MaxLength = 50
            Me.columnEar.MaxLength = 50
            Me.columnPhysical.MaxLength = 50
            Me.columnFecal.MaxLength = 50
            Me.columnGroomerName.MaxLength = 50
            Me.columnGroomerPhone.MaxLength = 50
            Me.columnShampoo.MaxLength = 50
            Me.columnLastBath.MaxLength = 50
            Me.columnCollarSize.MaxLength = 50
            Me.columnGroomerComments.MaxLength = 100
            Me.columnSit.MaxLength = 50
            Me.columnCome.MaxLength = 50
            Me.columnDown.MaxLength = 50
            Me.columnHeel.MaxLength = 50
            Me.columnStay.MaxLength = 50
            Me.columnWait.MaxLength = 50
            Me.columnRoll.MaxLength = 50
            Me.columnSpeak.MaxLength = 50
            Me.columnShake.MaxLength = 50
            Me.columnOther.MaxLength = 50
            Me.columnEmergency.MaxLength = 536870910
            Me.columnRelativeFriendName.MaxLength = 50
            Me.columnRelativeFriendPhone.MaxLength = 50
            Me.columnEmergencyPhone1.MaxLength = 50
            Me.columnEmergencyPhone2.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDataRow() As DataRow
            Return CType(Me.NewRow,DataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DataRowChangedEvent) Is Nothing) Then
                RaiseEvent DataRowChanged(Me, New DataRowChangeEvent(CType(e.Row,DataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DataRowChangingEvent) Is Nothing) Then
                RaiseEvent DataRowChanging(Me, New DataRowChangeEvent(CType(e.Row,DataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DataRowDeletedEvent) Is Nothing) Then
                RaiseEvent DataRowDeleted(Me, New DataRowChangeEvent(CType(e.Row,DataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DataRowDeletingEvent) Is Nothing) Then
                RaiseEvent DataRowDeleting(Me, New DataRowChangeEvent(CType(e.Row,DataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDataRow(ByVal row As DataRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DatabaseDataSet = New DatabaseDataSet()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DataDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DataRow
        Inherits Global.System.Data.DataRow
        
        Private tableData As DataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableData = CType(Me.Table,DataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableData.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableData.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OwnerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.OwnerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OwnerName' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.OwnerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OwnerAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.OwnerAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OwnerAddress' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.OwnerAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HomePhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.HomePhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HomePhone' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.HomePhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WorkPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.WorkPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WorkPhone' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.WorkPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CellPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.CellPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CellPhone' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.CellPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.OtherPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherPhone' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.OtherPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DogName() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.DogNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DogName' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.DogNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Gender() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.GenderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Gender' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.GenderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOB() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.DOBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOB' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.DOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Height() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.HeightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Height' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.HeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Weight() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.WeightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weight' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.WeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Breed() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.BreedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Breed' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.BreedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegisteredNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.RegisteredNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegisteredNum' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.RegisteredNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegisteredName() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.RegisteredNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegisteredName' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.RegisteredNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiresName() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.SiresNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiresName' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.SiresNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiresBreed() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.SiresBreedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiresBreed' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.SiresBreedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SiresRegNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.SiresRegNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SiresRegNum' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.SiresRegNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DamsName() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.DamsNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DamsName' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.DamsNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DamsBreed() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.DamsBreedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DamsBreed' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.DamsBreedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DamsRegNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.DamsRegNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DamsRegNum' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.DamsRegNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VetName() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.VetNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VetName' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.VetNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VetPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.VetPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VetPhone' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.VetPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmergencyPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.EmergencyPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmergencyPhone' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.EmergencyPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VetAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.VetAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VetAddress' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.VetAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LicenseNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.LicenseNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LicenseNum' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.LicenseNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID1() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.ID1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID1' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.ID1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID2() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.ID2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID2' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.ID2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID3() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.ID3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID3' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.ID3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID4() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.ID4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID4' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.ID4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID5() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.ID5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID5' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.ID5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PhotoString() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.PhotoStringColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhotoString' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.PhotoStringColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SpecialDiet() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.SpecialDietColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SpecialDiet' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.SpecialDietColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Allergies() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.AllergiesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Allergies' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.AllergiesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Med1() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.Med1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Med1' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.Med1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Med2() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.Med2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Med2' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.Med2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Med3() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.Med3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Med3' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.Med3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Med4() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.Med4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Med4' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.Med4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Med5() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.Med5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Med5' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.Med5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Distemper() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.DistemperColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Distemper' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.DistemperColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hepatitis() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.HepatitisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hepatitis' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.HepatitisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Parainfluenza() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.ParainfluenzaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Parainfluenza' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.ParainfluenzaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Corona() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.CoronaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Corona' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.CoronaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Leptospirosis() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.LeptospirosisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Leptospirosis' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.LeptospirosisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bordetella() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.BordetellaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Bordetella' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.BordetellaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LimeDisease() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.LimeDiseaseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LimeDisease' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.LimeDiseaseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rabies() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.RabiesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rabies' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.RabiesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dental() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.DentalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dental' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.DentalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Heartworm() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.HeartwormColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Heartworm' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.HeartwormColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ear() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.EarColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ear' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.EarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Physical() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.PhysicalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Physical' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.PhysicalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fecal() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.FecalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fecal' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.FecalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroomerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.GroomerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroomerName' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.GroomerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroomerPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.GroomerPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroomerPhone' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.GroomerPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shampoo() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.ShampooColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shampoo' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.ShampooColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastBath() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.LastBathColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastBath' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.LastBathColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CollarSize() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.CollarSizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CollarSize' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.CollarSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroomerComments() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.GroomerCommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroomerComments' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.GroomerCommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sit() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.SitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sit' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.SitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Come() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.ComeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Come' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.ComeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Down() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.DownColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Down' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.DownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Heel() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.HeelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Heel' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.HeelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Stay() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.StayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Stay' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.StayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wait() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.WaitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wait' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.WaitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Roll() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.RollColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Roll' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.RollColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Speak() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.SpeakColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Speak' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.SpeakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Shake() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.ShakeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shake' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.ShakeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Other() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.OtherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Other' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.OtherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Emergency() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.EmergencyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Emergency' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.EmergencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RelativeFriendName() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.RelativeFriendNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RelativeFriendName' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.RelativeFriendNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RelativeFriendPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.RelativeFriendPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RelativeFriendPhone' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.RelativeFriendPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmergencyPhone1() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.EmergencyPhone1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmergencyPhone1' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.EmergencyPhone1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmergencyPhone2() As String
            Get
                Try 
                    Return CType(Me(Me.tableData.EmergencyPhone2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmergencyPhone2' in table 'Data' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableData.EmergencyPhone2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOwnerNameNull() As Boolean
            Return Me.IsNull(Me.tableData.OwnerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOwnerNameNull()
            Me(Me.tableData.OwnerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOwnerAddressNull() As Boolean
            Return Me.IsNull(Me.tableData.OwnerAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOwnerAddressNull()
            Me(Me.tableData.OwnerAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHomePhoneNull() As Boolean
            Return Me.IsNull(Me.tableData.HomePhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHomePhoneNull()
            Me(Me.tableData.HomePhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWorkPhoneNull() As Boolean
            Return Me.IsNull(Me.tableData.WorkPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWorkPhoneNull()
            Me(Me.tableData.WorkPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCellPhoneNull() As Boolean
            Return Me.IsNull(Me.tableData.CellPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCellPhoneNull()
            Me(Me.tableData.CellPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherPhoneNull() As Boolean
            Return Me.IsNull(Me.tableData.OtherPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherPhoneNull()
            Me(Me.tableData.OtherPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDogNameNull() As Boolean
            Return Me.IsNull(Me.tableData.DogNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDogNameNull()
            Me(Me.tableData.DogNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGenderNull() As Boolean
            Return Me.IsNull(Me.tableData.GenderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGenderNull()
            Me(Me.tableData.GenderColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOBNull() As Boolean
            Return Me.IsNull(Me.tableData.DOBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOBNull()
            Me(Me.tableData.DOBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHeightNull() As Boolean
            Return Me.IsNull(Me.tableData.HeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHeightNull()
            Me(Me.tableData.HeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWeightNull() As Boolean
            Return Me.IsNull(Me.tableData.WeightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWeightNull()
            Me(Me.tableData.WeightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBreedNull() As Boolean
            Return Me.IsNull(Me.tableData.BreedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBreedNull()
            Me(Me.tableData.BreedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegisteredNumNull() As Boolean
            Return Me.IsNull(Me.tableData.RegisteredNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegisteredNumNull()
            Me(Me.tableData.RegisteredNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegisteredNameNull() As Boolean
            Return Me.IsNull(Me.tableData.RegisteredNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegisteredNameNull()
            Me(Me.tableData.RegisteredNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiresNameNull() As Boolean
            Return Me.IsNull(Me.tableData.SiresNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiresNameNull()
            Me(Me.tableData.SiresNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiresBreedNull() As Boolean
            Return Me.IsNull(Me.tableData.SiresBreedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiresBreedNull()
            Me(Me.tableData.SiresBreedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSiresRegNumNull() As Boolean
            Return Me.IsNull(Me.tableData.SiresRegNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSiresRegNumNull()
            Me(Me.tableData.SiresRegNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDamsNameNull() As Boolean
            Return Me.IsNull(Me.tableData.DamsNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDamsNameNull()
            Me(Me.tableData.DamsNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDamsBreedNull() As Boolean
            Return Me.IsNull(Me.tableData.DamsBreedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDamsBreedNull()
            Me(Me.tableData.DamsBreedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDamsRegNumNull() As Boolean
            Return Me.IsNull(Me.tableData.DamsRegNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDamsRegNumNull()
            Me(Me.tableData.DamsRegNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVetNameNull() As Boolean
            Return Me.IsNull(Me.tableData.VetNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVetNameNull()
            Me(Me.tableData.VetNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVetPhoneNull() As Boolean
            Return Me.IsNull(Me.tableData.VetPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVetPhoneNull()
            Me(Me.tableData.VetPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmergencyPhoneNull() As Boolean
            Return Me.IsNull(Me.tableData.EmergencyPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmergencyPhoneNull()
            Me(Me.tableData.EmergencyPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVetAddressNull() As Boolean
            Return Me.IsNull(Me.tableData.VetAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVetAddressNull()
            Me(Me.tableData.VetAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLicenseNumNull() As Boolean
            Return Me.IsNull(Me.tableData.LicenseNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLicenseNumNull()
            Me(Me.tableData.LicenseNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID1Null() As Boolean
            Return Me.IsNull(Me.tableData.ID1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID1Null()
            Me(Me.tableData.ID1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID2Null() As Boolean
            Return Me.IsNull(Me.tableData.ID2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID2Null()
            Me(Me.tableData.ID2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID3Null() As Boolean
            Return Me.IsNull(Me.tableData.ID3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID3Null()
            Me(Me.tableData.ID3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID4Null() As Boolean
            Return Me.IsNull(Me.tableData.ID4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID4Null()
            Me(Me.tableData.ID4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsID5Null() As Boolean
            Return Me.IsNull(Me.tableData.ID5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetID5Null()
            Me(Me.tableData.ID5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhotoStringNull() As Boolean
            Return Me.IsNull(Me.tableData.PhotoStringColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhotoStringNull()
            Me(Me.tableData.PhotoStringColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpecialDietNull() As Boolean
            Return Me.IsNull(Me.tableData.SpecialDietColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpecialDietNull()
            Me(Me.tableData.SpecialDietColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAllergiesNull() As Boolean
            Return Me.IsNull(Me.tableData.AllergiesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAllergiesNull()
            Me(Me.tableData.AllergiesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMed1Null() As Boolean
            Return Me.IsNull(Me.tableData.Med1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMed1Null()
            Me(Me.tableData.Med1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMed2Null() As Boolean
            Return Me.IsNull(Me.tableData.Med2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMed2Null()
            Me(Me.tableData.Med2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMed3Null() As Boolean
            Return Me.IsNull(Me.tableData.Med3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMed3Null()
            Me(Me.tableData.Med3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMed4Null() As Boolean
            Return Me.IsNull(Me.tableData.Med4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMed4Null()
            Me(Me.tableData.Med4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMed5Null() As Boolean
            Return Me.IsNull(Me.tableData.Med5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMed5Null()
            Me(Me.tableData.Med5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDistemperNull() As Boolean
            Return Me.IsNull(Me.tableData.DistemperColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDistemperNull()
            Me(Me.tableData.DistemperColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHepatitisNull() As Boolean
            Return Me.IsNull(Me.tableData.HepatitisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHepatitisNull()
            Me(Me.tableData.HepatitisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParainfluenzaNull() As Boolean
            Return Me.IsNull(Me.tableData.ParainfluenzaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParainfluenzaNull()
            Me(Me.tableData.ParainfluenzaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoronaNull() As Boolean
            Return Me.IsNull(Me.tableData.CoronaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoronaNull()
            Me(Me.tableData.CoronaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeptospirosisNull() As Boolean
            Return Me.IsNull(Me.tableData.LeptospirosisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeptospirosisNull()
            Me(Me.tableData.LeptospirosisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBordetellaNull() As Boolean
            Return Me.IsNull(Me.tableData.BordetellaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBordetellaNull()
            Me(Me.tableData.BordetellaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLimeDiseaseNull() As Boolean
            Return Me.IsNull(Me.tableData.LimeDiseaseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLimeDiseaseNull()
            Me(Me.tableData.LimeDiseaseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRabiesNull() As Boolean
            Return Me.IsNull(Me.tableData.RabiesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRabiesNull()
            Me(Me.tableData.RabiesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDentalNull() As Boolean
            Return Me.IsNull(Me.tableData.DentalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDentalNull()
            Me(Me.tableData.DentalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHeartwormNull() As Boolean
            Return Me.IsNull(Me.tableData.HeartwormColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHeartwormNull()
            Me(Me.tableData.HeartwormColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEarNull() As Boolean
            Return Me.IsNull(Me.tableData.EarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEarNull()
            Me(Me.tableData.EarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhysicalNull() As Boolean
            Return Me.IsNull(Me.tableData.PhysicalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhysicalNull()
            Me(Me.tableData.PhysicalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFecalNull() As Boolean
            Return Me.IsNull(Me.tableData.FecalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFecalNull()
            Me(Me.tableData.FecalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroomerNameNull() As Boolean
            Return Me.IsNull(Me.tableData.GroomerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroomerNameNull()
            Me(Me.tableData.GroomerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroomerPhoneNull() As Boolean
            Return Me.IsNull(Me.tableData.GroomerPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroomerPhoneNull()
            Me(Me.tableData.GroomerPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShampooNull() As Boolean
            Return Me.IsNull(Me.tableData.ShampooColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShampooNull()
            Me(Me.tableData.ShampooColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastBathNull() As Boolean
            Return Me.IsNull(Me.tableData.LastBathColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastBathNull()
            Me(Me.tableData.LastBathColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCollarSizeNull() As Boolean
            Return Me.IsNull(Me.tableData.CollarSizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCollarSizeNull()
            Me(Me.tableData.CollarSizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroomerCommentsNull() As Boolean
            Return Me.IsNull(Me.tableData.GroomerCommentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroomerCommentsNull()
            Me(Me.tableData.GroomerCommentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSitNull() As Boolean
            Return Me.IsNull(Me.tableData.SitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSitNull()
            Me(Me.tableData.SitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComeNull() As Boolean
            Return Me.IsNull(Me.tableData.ComeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComeNull()
            Me(Me.tableData.ComeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDownNull() As Boolean
            Return Me.IsNull(Me.tableData.DownColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDownNull()
            Me(Me.tableData.DownColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHeelNull() As Boolean
            Return Me.IsNull(Me.tableData.HeelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHeelNull()
            Me(Me.tableData.HeelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStayNull() As Boolean
            Return Me.IsNull(Me.tableData.StayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStayNull()
            Me(Me.tableData.StayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWaitNull() As Boolean
            Return Me.IsNull(Me.tableData.WaitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWaitNull()
            Me(Me.tableData.WaitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRollNull() As Boolean
            Return Me.IsNull(Me.tableData.RollColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRollNull()
            Me(Me.tableData.RollColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpeakNull() As Boolean
            Return Me.IsNull(Me.tableData.SpeakColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpeakNull()
            Me(Me.tableData.SpeakColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShakeNull() As Boolean
            Return Me.IsNull(Me.tableData.ShakeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShakeNull()
            Me(Me.tableData.ShakeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherNull() As Boolean
            Return Me.IsNull(Me.tableData.OtherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherNull()
            Me(Me.tableData.OtherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmergencyNull() As Boolean
            Return Me.IsNull(Me.tableData.EmergencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmergencyNull()
            Me(Me.tableData.EmergencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRelativeFriendNameNull() As Boolean
            Return Me.IsNull(Me.tableData.RelativeFriendNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRelativeFriendNameNull()
            Me(Me.tableData.RelativeFriendNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRelativeFriendPhoneNull() As Boolean
            Return Me.IsNull(Me.tableData.RelativeFriendPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRelativeFriendPhoneNull()
            Me(Me.tableData.RelativeFriendPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmergencyPhone1Null() As Boolean
            Return Me.IsNull(Me.tableData.EmergencyPhone1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmergencyPhone1Null()
            Me(Me.tableData.EmergencyPhone1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmergencyPhone2Null() As Boolean
            Return Me.IsNull(Me.tableData.EmergencyPhone2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmergencyPhone2Null()
            Me(Me.tableData.EmergencyPhone2Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DataRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As DataRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DataRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As DataRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
