Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
 Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PatientSurvey"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class PatientSurvey
    Inherits Global.System.Data.DataSet
    
    Private tablePatient_Information As Patient_InformationDataTable

    Private tableEmployer_Information As Employer_InformationDataTable

    Private tableInjury_Information As Injury_InformationDataTable

    Private tableMedical_Insurance As Medical_InsuranceDataTable

    Private tablePatient_Health As Patient_HealthDataTable

    Private tableFamily_History As Family_HistoryDataTable

    Private tableImmunizationRecords As ImmunizationRecordsDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Patient Information")) Is Nothing) Then
                MyBase.Tables.Add(New Patient_InformationDataTable(ds.Tables("Patient Information")))
            End If
            If (Not (ds.Tables("Employer Information")) Is Nothing) Then
                MyBase.Tables.Add(New Employer_InformationDataTable(ds.Tables("Employer Information")))
            End If
            If (Not (ds.Tables("Injury Information")) Is Nothing) Then
                MyBase.Tables.Add(New Injury_InformationDataTable(ds.Tables("Injury Information")))
            End If
            If (Not (ds.Tables("Medical Insurance")) Is Nothing) Then
                MyBase.Tables.Add(New Medical_InsuranceDataTable(ds.Tables("Medical Insurance")))
            End If
            If (Not (ds.Tables("Patient Health")) Is Nothing) Then
                MyBase.Tables.Add(New Patient_HealthDataTable(ds.Tables("Patient Health")))
            End If
            If (Not (ds.Tables("Family History")) Is Nothing) Then
                MyBase.Tables.Add(New Family_HistoryDataTable(ds.Tables("Family History")))
            End If
            If (Not (ds.Tables("ImmunizationRecords")) Is Nothing) Then
                MyBase.Tables.Add(New ImmunizationRecordsDataTable(ds.Tables("ImmunizationRecords")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Patient_Information() As Patient_InformationDataTable
        Get
            Return Me.tablePatient_Information
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Employer_Information() As Employer_InformationDataTable
        Get
            Return Me.tableEmployer_Information
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Injury_Information() As Injury_InformationDataTable
        Get
            Return Me.tableInjury_Information
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Medical_Insurance() As Medical_InsuranceDataTable
        Get
            Return Me.tableMedical_Insurance
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Patient_Health() As Patient_HealthDataTable
        Get
            Return Me.tablePatient_Health
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property Family_History() As Family_HistoryDataTable
        Get
            Return Me.tableFamily_History
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ImmunizationRecords() As ImmunizationRecordsDataTable
        Get
            Return Me.tableImmunizationRecords
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.BrowsableAttribute(True), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)> _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set(ByVal value As Global.System.Data.SchemaSerializationMode)
            Me._schemaSerializationMode = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As PatientSurvey = CType(MyBase.Clone, PatientSurvey)
        cln.InitVars()
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset()
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Patient Information")) Is Nothing) Then
                MyBase.Tables.Add(New Patient_InformationDataTable(ds.Tables("Patient Information")))
            End If
            If (Not (ds.Tables("Employer Information")) Is Nothing) Then
                MyBase.Tables.Add(New Employer_InformationDataTable(ds.Tables("Employer Information")))
            End If
            If (Not (ds.Tables("Injury Information")) Is Nothing) Then
                MyBase.Tables.Add(New Injury_InformationDataTable(ds.Tables("Injury Information")))
            End If
            If (Not (ds.Tables("Medical Insurance")) Is Nothing) Then
                MyBase.Tables.Add(New Medical_InsuranceDataTable(ds.Tables("Medical Insurance")))
            End If
            If (Not (ds.Tables("Patient Health")) Is Nothing) Then
                MyBase.Tables.Add(New Patient_HealthDataTable(ds.Tables("Patient Health")))
            End If
            If (Not (ds.Tables("Family History")) Is Nothing) Then
                MyBase.Tables.Add(New Family_HistoryDataTable(ds.Tables("Family History")))
            End If
            If (Not (ds.Tables("ImmunizationRecords")) Is Nothing) Then
                MyBase.Tables.Add(New ImmunizationRecordsDataTable(ds.Tables("ImmunizationRecords")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXml(reader)
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars()
        Me.InitVars(True)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablePatient_Information = CType(MyBase.Tables("Patient Information"), Patient_InformationDataTable)
        If (initTable = True) Then
            If (Not (Me.tablePatient_Information) Is Nothing) Then
                Me.tablePatient_Information.InitVars()
            End If
        End If
        Me.tableEmployer_Information = CType(MyBase.Tables("Employer Information"), Employer_InformationDataTable)
        If (initTable = True) Then
            If (Not (Me.tableEmployer_Information) Is Nothing) Then
                Me.tableEmployer_Information.InitVars()
            End If
        End If
        Me.tableInjury_Information = CType(MyBase.Tables("Injury Information"), Injury_InformationDataTable)
        If (initTable = True) Then
            If (Not (Me.tableInjury_Information) Is Nothing) Then
                Me.tableInjury_Information.InitVars()
            End If
        End If
        Me.tableMedical_Insurance = CType(MyBase.Tables("Medical Insurance"), Medical_InsuranceDataTable)
        If (initTable = True) Then
            If (Not (Me.tableMedical_Insurance) Is Nothing) Then
                Me.tableMedical_Insurance.InitVars()
            End If
        End If
        Me.tablePatient_Health = CType(MyBase.Tables("Patient Health"), Patient_HealthDataTable)
        If (initTable = True) Then
            If (Not (Me.tablePatient_Health) Is Nothing) Then
                Me.tablePatient_Health.InitVars()
            End If
        End If
        Me.tableFamily_History = CType(MyBase.Tables("Family History"), Family_HistoryDataTable)
        If (initTable = True) Then
            If (Not (Me.tableFamily_History) Is Nothing) Then
                Me.tableFamily_History.InitVars()
            End If
        End If
        Me.tableImmunizationRecords = CType(MyBase.Tables("ImmunizationRecords"), ImmunizationRecordsDataTable)
        If (initTable = True) Then
            If (Not (Me.tableImmunizationRecords) Is Nothing) Then
                Me.tableImmunizationRecords.InitVars()
            End If
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitClass()
        Me.DataSetName = "PatientSurvey"
        Me.Prefix = ""
        Me.Namespace = "http://www.clinic-intake.example/PatientSurvey.xsd"
        Me.EnforceConstraints = True
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePatient_Information = New Patient_InformationDataTable()
        MyBase.Tables.Add(Me.tablePatient_Information)
        Me.tableEmployer_Information = New Employer_InformationDataTable()
        MyBase.Tables.Add(Me.tableEmployer_Information)
        Me.tableInjury_Information = New Injury_InformationDataTable()
        MyBase.Tables.Add(Me.tableInjury_Information)
        Me.tableMedical_Insurance = New Medical_InsuranceDataTable()
        MyBase.Tables.Add(Me.tableMedical_Insurance)
        Me.tablePatient_Health = New Patient_HealthDataTable()
        MyBase.Tables.Add(Me.tablePatient_Health)
        Me.tableFamily_History = New Family_HistoryDataTable()
        MyBase.Tables.Add(Me.tableFamily_History)
        Me.tableImmunizationRecords = New ImmunizationRecordsDataTable()
        MyBase.Tables.Add(Me.tableImmunizationRecords)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializePatient_Information() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeEmployer_Information() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeInjury_Information() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeMedical_Insurance() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializePatient_Health() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeFamily_History() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function ShouldSerializeImmunizationRecords() As Boolean
        Return False
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars()
        End If
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As PatientSurvey = New PatientSurvey()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0

                        Do While ((s1.Position <> s1.Length) _
                                    AndAlso (s1.ReadByte = s2.ReadByte))


                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If

                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close()
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close()
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Partial Public Class Patient_InformationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable

        Private columnReferred_By_Name As Global.System.Data.DataColumn

        Private columnReferred_By_Email_Address As Global.System.Data.DataColumn

        Private columnLast_Name As Global.System.Data.DataColumn

        Private columnFirst_Name As Global.System.Data.DataColumn

        Private columnMiddle_Initial As Global.System.Data.DataColumn

        Private columnAddress As Global.System.Data.DataColumn

        Private columnCity As Global.System.Data.DataColumn

        Private columnState As Global.System.Data.DataColumn

        Private columnZip As Global.System.Data.DataColumn

        Private columnHome_Phone As Global.System.Data.DataColumn

        Private columnWork_Phone As Global.System.Data.DataColumn

        Private columnCell_Phone As Global.System.Data.DataColumn

        Private columnAge As Global.System.Data.DataColumn

        Private columnDate_of_Birth As Global.System.Data.DataColumn

        Private columnSex As Global.System.Data.DataColumn

        Private columnSSN As Global.System.Data.DataColumn

        Private columnMarital_Status As Global.System.Data.DataColumn

        Private columnSpouse_Name As Global.System.Data.DataColumn

        Private columnType_of_Insurance As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.TableName = "Patient Information"
            Me.BeginInit()
            Me.InitClass()
            Me.EndInit()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New()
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

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars()
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Referred_By_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferred_By_Name
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Referred_By_Email_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferred_By_Email_Address
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Last_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLast_Name
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property First_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirst_Name
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Middle_InitialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMiddle_Initial
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property ZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZip
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Home_PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHome_Phone
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Work_PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWork_Phone
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Cell_PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCell_Phone
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property AgeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAge
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Date_of_BirthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate_of_Birth
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSex
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property SSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSN
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Marital_StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMarital_Status
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Spouse_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSpouse_Name
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public ReadOnly Property Type_of_InsuranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType_of_Insurance
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Patient_InformationRow
            Get
                Return CType(Me.Rows(index), Patient_InformationRow)
            End Get
        End Property

        Public Event Patient_InformationRowChanging As Patient_InformationRowChangeEventHandler

        Public Event Patient_InformationRowChanged As Patient_InformationRowChangeEventHandler

        Public Event Patient_InformationRowDeleting As Patient_InformationRowChangeEventHandler

        Public Event Patient_InformationRowDeleted As Patient_InformationRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddPatient_InformationRow(ByVal row As Patient_InformationRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddPatient_InformationRow( _
                    ByVal Referred_By_Name As String, _
                    ByVal Referred_By_Email_Address As String, _
                    ByVal Last_Name As String, _
                    ByVal First_Name As String, _
                    ByVal Middle_Initial As String, _
                    ByVal Address As String, _
                    ByVal City As String, _
                    ByVal State As String, _
                    ByVal Zip As String, _
                    ByVal Home_Phone As String, _
                    ByVal Work_Phone As String, _
                    ByVal Cell_Phone As String, _
                    ByVal Age As String, _
                    ByVal Date_of_Birth As Date, _
                    ByVal Sex As String, _
                    ByVal SSN As String, _
                    ByVal Marital_Status As String, _
                    ByVal Spouse_Name As String, _
                    ByVal Type_of_Insurance As String) As Patient_InformationRow
            Dim rowPatient_InformationRow As Patient_InformationRow = CType(Me.NewRow, Patient_InformationRow)
            Dim columnValuesArray() As Object = New Object() {Referred_By_Name, Referred_By_Email_Address, Last_Name, First_Name, Middle_Initial, Address, City, State, Zip, Home_Phone, Work_Phone, Cell_Phone, Age, Date_of_Birth, Sex, SSN, Marital_Status, Spouse_Name, Type_of_Insurance}
            rowPatient_InformationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPatient_InformationRow)
            Return rowPatient_InformationRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Patient_InformationDataTable = CType(MyBase.Clone, Patient_InformationDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Patient_InformationDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnReferred_By_Name = MyBase.Columns("Referred By Name")
            Me.columnReferred_By_Email_Address = MyBase.Columns("Referred By Email Address")
            Me.columnLast_Name = MyBase.Columns("Last Name")
            Me.columnFirst_Name = MyBase.Columns("First Name")
            Me.columnMiddle_Initial = MyBase.Columns("Middle Initial")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnZip = MyBase.Columns("Zip")
            Me.columnHome_Phone = MyBase.Columns("Home Phone")
            Me.columnWork_Phone = MyBase.Columns("Work Phone")
            Me.columnCell_Phone = MyBase.Columns("Cell Phone")
            Me.columnAge = MyBase.Columns("Age")
            Me.columnDate_of_Birth = MyBase.Columns("Date of Birth")
            Me.columnSex = MyBase.Columns("Sex")
            Me.columnSSN = MyBase.Columns("SSN")
            Me.columnMarital_Status = MyBase.Columns("Marital Status")
            Me.columnSpouse_Name = MyBase.Columns("Spouse Name")
            Me.columnType_of_Insurance = MyBase.Columns("Type of Insurance")
        End Sub

    End Class

End Class
