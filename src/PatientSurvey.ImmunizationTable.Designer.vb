Option Strict Off
Option Explicit On

Partial Public Class PatientSurvey
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Family_HistoryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnMother_Diabetes_Flag = New Global.System.Data.DataColumn("Mother Diabetes Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMother_Diabetes_Flag)
            Me.columnMother_Heart_Flag = New Global.System.Data.DataColumn("Mother Heart Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMother_Heart_Flag)
            Me.columnMother_Kidney_Flag = New Global.System.Data.DataColumn("Mother Kidney Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMother_Kidney_Flag)
            Me.columnMother_Cancer_Flag = New Global.System.Data.DataColumn("Mother Cancer Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMother_Cancer_Flag)
            Me.columnMother_Back_Flag = New Global.System.Data.DataColumn("Mother Back Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMother_Back_Flag)
            Me.columnMother_Other_Flag = New Global.System.Data.DataColumn("Mother Other Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMother_Other_Flag)
            Me.columnMother_Other_Conditions = New Global.System.Data.DataColumn("Mother Other Conditions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMother_Other_Conditions)
            Me.columnFather_Diabetes_Flag = New Global.System.Data.DataColumn("Father Diabetes Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFather_Diabetes_Flag)
            Me.columnFather_Heart_Flag = New Global.System.Data.DataColumn("Father Heart Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFather_Heart_Flag)
            Me.columnFather_Kidney_Flag = New Global.System.Data.DataColumn("Father Kidney Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFather_Kidney_Flag)
            Me.columnFather_Cancer_Flag = New Global.System.Data.DataColumn("Father Cancer Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFather_Cancer_Flag)
            Me.columnFather_Back_Flag = New Global.System.Data.DataColumn("Father Back Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFather_Back_Flag)
            Me.columnFather_Other_Flag = New Global.System.Data.DataColumn("Father Other Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFather_Other_Flag)
            Me.columnFather_Other_Conditions = New Global.System.Data.DataColumn("Father Other Conditions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFather_Other_Conditions)
            Me.columnBrother_Diabetes_Flag = New Global.System.Data.DataColumn("Brother Diabetes Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrother_Diabetes_Flag)
            Me.columnBrother_Heart_Flag = New Global.System.Data.DataColumn("Brother Heart Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrother_Heart_Flag)
            Me.columnBrother_Kidney_Flag = New Global.System.Data.DataColumn("Brother Kidney Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrother_Kidney_Flag)
            Me.columnBrother_Cancer_Flag = New Global.System.Data.DataColumn("Brother Cancer Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrother_Cancer_Flag)
            Me.columnBrother_Back_Flag = New Global.System.Data.DataColumn("Brother Back Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrother_Back_Flag)
            Me.columnBrother_Other_Flag = New Global.System.Data.DataColumn("Brother Other Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrother_Other_Flag)
            Me.columnBrother_Other_Conditions = New Global.System.Data.DataColumn("Brother Other Conditions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBrother_Other_Conditions)
            Me.columnSister_Diabetes_Flag = New Global.System.Data.DataColumn("Sister Diabetes Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSister_Diabetes_Flag)
            Me.columnSister_Heart_Flag = New Global.System.Data.DataColumn("Sister Heart Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSister_Heart_Flag)
            Me.columnSister_Kidney_Flag = New Global.System.Data.DataColumn("Sister Kidney Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSister_Kidney_Flag)
            Me.columnSister_Cancer_Flag = New Global.System.Data.DataColumn("Sister Cancer Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSister_Cancer_Flag)
            Me.columnSister_Back_Flag = New Global.System.Data.DataColumn("Sister Back Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSister_Back_Flag)
            Me.columnSister_Other_Flag = New Global.System.Data.DataColumn("Sister Other Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSister_Other_Flag)
            Me.columnSister_Other_Conditions = New Global.System.Data.DataColumn("Sister Other Conditions", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSister_Other_Conditions)
            Me.columnMother_Diabetes_Flag.AllowDBNull = false
            Me.columnMother_Diabetes_Flag.[DefaultValue] = false
            Me.columnMother_Heart_Flag.AllowDBNull = false
            Me.columnMother_Heart_Flag.[DefaultValue] = false
            Me.columnMother_Kidney_Flag.AllowDBNull = false
            Me.columnMother_Kidney_Flag.[DefaultValue] = false
            Me.columnMother_Cancer_Flag.AllowDBNull = false
            Me.columnMother_Cancer_Flag.[DefaultValue] = false
            Me.columnMother_Back_Flag.AllowDBNull = false
            Me.columnMother_Back_Flag.[DefaultValue] = false
            Me.columnMother_Other_Flag.AllowDBNull = false
            Me.columnMother_Other_Flag.[DefaultValue] = false
            Me.columnMother_Other_Conditions.AllowDBNull = false
            Me.columnMother_Other_Conditions.[DefaultValue] = CType("""""",String)
            Me.columnFather_Diabetes_Flag.AllowDBNull = false
            Me.columnFather_Diabetes_Flag.[DefaultValue] = false
            Me.columnFather_Heart_Flag.AllowDBNull = false
            Me.columnFather_Heart_Flag.[DefaultValue] = false
            Me.columnFather_Kidney_Flag.AllowDBNull = false
            Me.columnFather_Kidney_Flag.[DefaultValue] = false
            Me.columnFather_Cancer_Flag.AllowDBNull = false
            Me.columnFather_Cancer_Flag.[DefaultValue] = false
            Me.columnFather_Back_Flag.AllowDBNull = false
            Me.columnFather_Back_Flag.[DefaultValue] = false
            Me.columnFather_Other_Flag.AllowDBNull = false
            Me.columnFather_Other_Flag.[DefaultValue] = false
            Me.columnFather_Other_Conditions.AllowDBNull = false
            Me.columnFather_Other_Conditions.[DefaultValue] = CType("""""",String)
            Me.columnBrother_Diabetes_Flag.AllowDBNull = false
            Me.columnBrother_Diabetes_Flag.[DefaultValue] = false
            Me.columnBrother_Heart_Flag.AllowDBNull = false
            Me.columnBrother_Heart_Flag.[DefaultValue] = false
            Me.columnBrother_Kidney_Flag.AllowDBNull = false
            Me.columnBrother_Kidney_Flag.[DefaultValue] = false
            Me.columnBrother_Cancer_Flag.AllowDBNull = false
            Me.columnBrother_Cancer_Flag.[DefaultValue] = false
            Me.columnBrother_Back_Flag.AllowDBNull = false
            Me.columnBrother_Back_Flag.[DefaultValue] = false
            Me.columnBrother_Other_Flag.AllowDBNull = false
            Me.columnBrother_Other_Flag.[DefaultValue] = false
            Me.columnBrother_Other_Conditions.AllowDBNull = false
            Me.columnBrother_Other_Conditions.[DefaultValue] = CType("""""",String)
            Me.columnSister_Diabetes_Flag.AllowDBNull = false
            Me.columnSister_Diabetes_Flag.[DefaultValue] = false
            Me.columnSister_Heart_Flag.AllowDBNull = false
            Me.columnSister_Heart_Flag.[DefaultValue] = false
            Me.columnSister_Kidney_Flag.AllowDBNull = false
            Me.columnSister_Kidney_Flag.[DefaultValue] = false
            Me.columnSister_Cancer_Flag.AllowDBNull = false
            Me.columnSister_Cancer_Flag.[DefaultValue] = false
            Me.columnSister_Back_Flag.AllowDBNull = false
            Me.columnSister_Back_Flag.[DefaultValue] = false
            Me.columnSister_Other_Flag.AllowDBNull = false
            Me.columnSister_Other_Flag.[DefaultValue] = false
            Me.columnSister_Other_Conditions.AllowDBNull = false
            Me.columnSister_Other_Conditions.[DefaultValue] = CType("""""",String)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFamily_HistoryRow() As Family_HistoryRow
            Return CType(Me.NewRow,Family_HistoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Family_HistoryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Family_HistoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Family_HistoryRowChangedEvent) Is Nothing) Then
                RaiseEvent Family_HistoryRowChanged(Me, New Family_HistoryRowChangeEvent(CType(e.Row,Family_HistoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Family_HistoryRowChangingEvent) Is Nothing) Then
                RaiseEvent Family_HistoryRowChanging(Me, New Family_HistoryRowChangeEvent(CType(e.Row,Family_HistoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Family_HistoryRowDeletedEvent) Is Nothing) Then
                RaiseEvent Family_HistoryRowDeleted(Me, New Family_HistoryRowChangeEvent(CType(e.Row,Family_HistoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Family_HistoryRowDeletingEvent) Is Nothing) Then
                RaiseEvent Family_HistoryRowDeleting(Me, New Family_HistoryRowChangeEvent(CType(e.Row,Family_HistoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFamily_HistoryRow(ByVal row As Family_HistoryRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PatientSurvey = New PatientSurvey()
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
            attribute2.FixedValue = "Family_HistoryDataTable"
            type.Attributes.Add(attribute2)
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
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ImmunizationRecordsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPolio1Date As Global.System.Data.DataColumn
        
        Private columnPolio2Date As Global.System.Data.DataColumn
        
        Private columnPolio3Date As Global.System.Data.DataColumn
        
        Private columnPolio4Date As Global.System.Data.DataColumn
        
        Private columnPolio5Date As Global.System.Data.DataColumn
        
        Private columnDTP1Date As Global.System.Data.DataColumn
        
        Private columnDTP2Date As Global.System.Data.DataColumn
        
        Private columnDTP3Date As Global.System.Data.DataColumn
        
        Private columnDTP4Date As Global.System.Data.DataColumn
        
        Private columnDTP5Date As Global.System.Data.DataColumn
        
        Private columnDTPBoosterDate As Global.System.Data.DataColumn
        
        Private columnMMR1Date As Global.System.Data.DataColumn
        
        Private columnMMR2Date As Global.System.Data.DataColumn
        
        Private columnHIB1Date As Global.System.Data.DataColumn
        
        Private columnHIB2Date As Global.System.Data.DataColumn
        
        Private columnHIB3Date As Global.System.Data.DataColumn
        
        Private columnHIB4Date As Global.System.Data.DataColumn
        
        Private columnHepatitisB1Date As Global.System.Data.DataColumn
        
        Private columnHepatitisB2Date As Global.System.Data.DataColumn
        
        Private columnHepatitisB3Date As Global.System.Data.DataColumn
        
        Private columnVaricella1Date As Global.System.Data.DataColumn
        
        Private columnVaricella2Date As Global.System.Data.DataColumn
        
        Private columnHepatitisA1Date As Global.System.Data.DataColumn
        
        Private columnHepatitisA2Date As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ImmunizationRecords"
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
        Public ReadOnly Property Polio1DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPolio1Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Polio2DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPolio2Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Polio3DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPolio3Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Polio4DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPolio4Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Polio5DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPolio5Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DTP1DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDTP1Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DTP2DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDTP2Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DTP3DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDTP3Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DTP4DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDTP4Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DTP5DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDTP5Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DTPBoosterDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDTPBoosterDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MMR1DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMMR1Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MMR2DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMMR2Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HIB1DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHIB1Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HIB2DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHIB2Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HIB3DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHIB3Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HIB4DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHIB4Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HepatitisB1DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHepatitisB1Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HepatitisB2DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHepatitisB2Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HepatitisB3DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHepatitisB3Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Varicella1DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVaricella1Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Varicella2DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVaricella2Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HepatitisA1DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHepatitisA1Date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HepatitisA2DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHepatitisA2Date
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As ImmunizationRecordsRow
            Get
                Return CType(Me.Rows(index),ImmunizationRecordsRow)
            End Get
        End Property
        
        Public Event ImmunizationRecordsRowChanging As ImmunizationRecordsRowChangeEventHandler
        
        Public Event ImmunizationRecordsRowChanged As ImmunizationRecordsRowChangeEventHandler
        
        Public Event ImmunizationRecordsRowDeleting As ImmunizationRecordsRowChangeEventHandler
        
        Public Event ImmunizationRecordsRowDeleted As ImmunizationRecordsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddImmunizationRecordsRow(ByVal row As ImmunizationRecordsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddImmunizationRecordsRow( _
                    ByVal Polio1Date As String,  _
                    ByVal Polio2Date As String,  _
                    ByVal Polio3Date As String,  _
                    ByVal Polio4Date As String,  _
                    ByVal Polio5Date As String,  _
                    ByVal DTP1Date As String,  _
                    ByVal DTP2Date As String,  _
                    ByVal DTP3Date As String,  _
                    ByVal DTP4Date As String,  _
                    ByVal DTP5Date As String,  _
                    ByVal DTPBoosterDate As String,  _
                    ByVal MMR1Date As String,  _
                    ByVal MMR2Date As String,  _
                    ByVal HIB1Date As String,  _
                    ByVal HIB2Date As String,  _
                    ByVal HIB3Date As String,  _
                    ByVal HIB4Date As String,  _
                    ByVal HepatitisB1Date As String,  _
                    ByVal HepatitisB2Date As String,  _
                    ByVal HepatitisB3Date As String,  _
                    ByVal Varicella1Date As String,  _
                    ByVal Varicella2Date As String,  _
                    ByVal HepatitisA1Date As String,  _
                    ByVal HepatitisA2Date As String) As ImmunizationRecordsRow
            Dim rowImmunizationRecordsRow As ImmunizationRecordsRow = CType(Me.NewRow,ImmunizationRecordsRow)
            Dim columnValuesArray() As Object = New Object() {Polio1Date, Polio2Date, Polio3Date, Polio4Date, Polio5Date, DTP1Date, DTP2Date, DTP3Date, DTP4Date, DTP5Date, DTPBoosterDate, MMR1Date, MMR2Date, HIB1Date, HIB2Date, HIB3Date, HIB4Date, HepatitisB1Date, HepatitisB2Date, HepatitisB3Date, Varicella1Date, Varicella2Date, HepatitisA1Date, HepatitisA2Date}
            rowImmunizationRecordsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowImmunizationRecordsRow)
            Return rowImmunizationRecordsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ImmunizationRecordsDataTable = CType(MyBase.Clone,ImmunizationRecordsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ImmunizationRecordsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPolio1Date = MyBase.Columns("Polio1Date")
            Me.columnPolio2Date = MyBase.Columns("Polio2Date")
            Me.columnPolio3Date = MyBase.Columns("Polio3Date")
            Me.columnPolio4Date = MyBase.Columns("Polio4Date")
            Me.columnPolio5Date = MyBase.Columns("Polio5Date")
            Me.columnDTP1Date = MyBase.Columns("DTP1Date")
            Me.columnDTP2Date = MyBase.Columns("DTP2Date")
            Me.columnDTP3Date = MyBase.Columns("DTP3Date")
            Me.columnDTP4Date = MyBase.Columns("DTP4Date")
            Me.columnDTP5Date = MyBase.Columns("DTP5Date")
            Me.columnDTPBoosterDate = MyBase.Columns("DTPBoosterDate")
            Me.columnMMR1Date = MyBase.Columns("MMR1Date")
            Me.columnMMR2Date = MyBase.Columns("MMR2Date")
            Me.columnHIB1Date = MyBase.Columns("HIB1Date")
            Me.columnHIB2Date = MyBase.Columns("HIB2Date")
            Me.columnHIB3Date = MyBase.Columns("HIB3Date")
            Me.columnHIB4Date = MyBase.Columns("HIB4Date")
            Me.columnHepatitisB1Date = MyBase.Columns("HepatitisB1Date")
            Me.columnHepatitisB2Date = MyBase.Columns("HepatitisB2Date")
            Me.columnHepatitisB3Date = MyBase.Columns("HepatitisB3Date")
            Me.columnVaricella1Date = MyBase.Columns("Varicella1Date")
            Me.columnVaricella2Date = MyBase.Columns("Varicella2Date")
            Me.columnHepatitisA1Date = MyBase.Columns("HepatitisA1Date")
            Me.columnHepatitisA2Date = MyBase.Columns("HepatitisA2Date")
        End Sub
        
    End Class
    
End Class
