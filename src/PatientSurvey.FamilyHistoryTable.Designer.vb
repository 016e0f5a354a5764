Option Strict Off
Option Explicit On

Partial Public Class PatientSurvey
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Patient_HealthDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPatient_HealthRow() As Patient_HealthRow
            Return CType(Me.NewRow,Patient_HealthRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Patient_HealthRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Patient_HealthRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Patient_HealthRowChangedEvent) Is Nothing) Then
                RaiseEvent Patient_HealthRowChanged(Me, New Patient_HealthRowChangeEvent(CType(e.Row,Patient_HealthRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Patient_HealthRowChangingEvent) Is Nothing) Then
                RaiseEvent Patient_HealthRowChanging(Me, New Patient_HealthRowChangeEvent(CType(e.Row,Patient_HealthRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Patient_HealthRowDeletedEvent) Is Nothing) Then
                RaiseEvent Patient_HealthRowDeleted(Me, New Patient_HealthRowChangeEvent(CType(e.Row,Patient_HealthRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Patient_HealthRowDeletingEvent) Is Nothing) Then
                RaiseEvent Patient_HealthRowDeleting(Me, New Patient_HealthRowChangeEvent(CType(e.Row,Patient_HealthRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePatient_HealthRow(ByVal row As Patient_HealthRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As PatientSurvey = New PatientSurvey
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "Patient_HealthDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        
        Private Sub Patient_HealthDataTable_ColumnChanging(ByVal sender As System.Object, ByVal e As System.Data.DataColumnChangeEventArgs) Handles Me.ColumnChanging
            If (e.Column.ColumnName = Me.AddMedPhone3Column.ColumnName) Then
            End If
        End Sub
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Family_HistoryDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMother_Diabetes_Flag As Global.System.Data.DataColumn
        
        Private columnMother_Heart_Flag As Global.System.Data.DataColumn
        
        Private columnMother_Kidney_Flag As Global.System.Data.DataColumn
        
        Private columnMother_Cancer_Flag As Global.System.Data.DataColumn
        
        Private columnMother_Back_Flag As Global.System.Data.DataColumn
        
        Private columnMother_Other_Flag As Global.System.Data.DataColumn
        
        Private columnMother_Other_Conditions As Global.System.Data.DataColumn
        
        Private columnFather_Diabetes_Flag As Global.System.Data.DataColumn
        
        Private columnFather_Heart_Flag As Global.System.Data.DataColumn
        
        Private columnFather_Kidney_Flag As Global.System.Data.DataColumn
        
        Private columnFather_Cancer_Flag As Global.System.Data.DataColumn
        
        Private columnFather_Back_Flag As Global.System.Data.DataColumn
        
        Private columnFather_Other_Flag As Global.System.Data.DataColumn
        
        Private columnFather_Other_Conditions As Global.System.Data.DataColumn
        
        Private columnBrother_Diabetes_Flag As Global.System.Data.DataColumn
        
        Private columnBrother_Heart_Flag As Global.System.Data.DataColumn
        
        Private columnBrother_Kidney_Flag As Global.System.Data.DataColumn
        
        Private columnBrother_Cancer_Flag As Global.System.Data.DataColumn
        
        Private columnBrother_Back_Flag As Global.System.Data.DataColumn
        
        Private columnBrother_Other_Flag As Global.System.Data.DataColumn
        
        Private columnBrother_Other_Conditions As Global.System.Data.DataColumn
        
        Private columnSister_Diabetes_Flag As Global.System.Data.DataColumn
        
        Private columnSister_Heart_Flag As Global.System.Data.DataColumn
        
        Private columnSister_Kidney_Flag As Global.System.Data.DataColumn
        
        Private columnSister_Cancer_Flag As Global.System.Data.DataColumn
        
        Private columnSister_Back_Flag As Global.System.Data.DataColumn
        
        Private columnSister_Other_Flag As Global.System.Data.DataColumn
        
        Private columnSister_Other_Conditions As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Family History"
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
        Public ReadOnly Property Mother_Diabetes_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMother_Diabetes_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mother_Heart_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMother_Heart_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mother_Kidney_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMother_Kidney_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mother_Cancer_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMother_Cancer_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mother_Back_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMother_Back_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mother_Other_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMother_Other_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Mother_Other_ConditionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMother_Other_Conditions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Father_Diabetes_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFather_Diabetes_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Father_Heart_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFather_Heart_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Father_Kidney_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFather_Kidney_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Father_Cancer_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFather_Cancer_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Father_Back_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFather_Back_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Father_Other_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFather_Other_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Father_Other_ConditionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFather_Other_Conditions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brother_Diabetes_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrother_Diabetes_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brother_Heart_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrother_Heart_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brother_Kidney_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrother_Kidney_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brother_Cancer_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrother_Cancer_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brother_Back_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrother_Back_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brother_Other_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrother_Other_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Brother_Other_ConditionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBrother_Other_Conditions
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sister_Diabetes_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSister_Diabetes_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sister_Heart_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSister_Heart_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sister_Kidney_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSister_Kidney_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sister_Cancer_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSister_Cancer_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sister_Back_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSister_Back_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sister_Other_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSister_Other_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Sister_Other_ConditionsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSister_Other_Conditions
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Family_HistoryRow
            Get
                Return CType(Me.Rows(index),Family_HistoryRow)
            End Get
        End Property
        
        Public Event Family_HistoryRowChanging As Family_HistoryRowChangeEventHandler
        
        Public Event Family_HistoryRowChanged As Family_HistoryRowChangeEventHandler
        
        Public Event Family_HistoryRowDeleting As Family_HistoryRowChangeEventHandler
        
        Public Event Family_HistoryRowDeleted As Family_HistoryRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFamily_HistoryRow(ByVal row As Family_HistoryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFamily_HistoryRow(ByVal Mother_Diabetes_Flag As Boolean, ByVal Mother_Heart_Flag As Boolean, ByVal Mother_Kidney_Flag As Boolean, ByVal Mother_Cancer_Flag As Boolean, ByVal Mother_Back_Flag As Boolean, ByVal Mother_Other_Flag As Boolean, ByVal Mother_Other_Conditions As String, ByVal Father_Diabetes_Flag As Boolean, ByVal Father_Heart_Flag As Boolean, ByVal Father_Kidney_Flag As Boolean, ByVal Father_Cancer_Flag As Boolean, ByVal Father_Back_Flag As Boolean, ByVal Father_Other_Flag As Boolean, ByVal Father_Other_Conditions As String, ByVal Brother_Diabetes_Flag As Boolean, ByVal Brother_Heart_Flag As Boolean, ByVal Brother_Kidney_Flag As Boolean, ByVal Brother_Cancer_Flag As Boolean, ByVal Brother_Back_Flag As Boolean, ByVal Brother_Other_Flag As Boolean, ByVal Brother_Other_Conditions As String, ByVal Sister_Diabetes_Flag As Boolean, ByVal Sister_Heart_Flag As Boolean, ByVal Sister_Kidney_Flag As Boolean, ByVal Sister_Cancer_Flag As Boolean, ByVal Sister_Back_Flag As Boolean, ByVal Sister_Other_Flag As Boolean, ByVal Sister_Other_Conditions As String) As Family_HistoryRow
            Dim rowFamily_HistoryRow As Family_HistoryRow = CType(Me.NewRow,Family_HistoryRow)
            Dim columnValuesArray() As Object = New Object() {Mother_Diabetes_Flag, Mother_Heart_Flag, Mother_Kidney_Flag, Mother_Cancer_Flag, Mother_Back_Flag, Mother_Other_Flag, Mother_Other_Conditions, Father_Diabetes_Flag, Father_Heart_Flag, Father_Kidney_Flag, Father_Cancer_Flag, Father_Back_Flag, Father_Other_Flag, Father_Other_Conditions, Brother_Diabetes_Flag, Brother_Heart_Flag, Brother_Kidney_Flag, Brother_Cancer_Flag, Brother_Back_Flag, Brother_Other_Flag, Brother_Other_Conditions, Sister_Diabetes_Flag, Sister_Heart_Flag, Sister_Kidney_Flag, Sister_Cancer_Flag, Sister_Back_Flag, Sister_Other_Flag, Sister_Other_Conditions}
            rowFamily_HistoryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFamily_HistoryRow)
            Return rowFamily_HistoryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Family_HistoryDataTable = CType(MyBase.Clone,Family_HistoryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Family_HistoryDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnMother_Diabetes_Flag = MyBase.Columns("Mother Diabetes Flag")
            Me.columnMother_Heart_Flag = MyBase.Columns("Mother Heart Flag")
            Me.columnMother_Kidney_Flag = MyBase.Columns("Mother Kidney Flag")
            Me.columnMother_Cancer_Flag = MyBase.Columns("Mother Cancer Flag")
            Me.columnMother_Back_Flag = MyBase.Columns("Mother Back Flag")
            Me.columnMother_Other_Flag = MyBase.Columns("Mother Other Flag")
            Me.columnMother_Other_Conditions = MyBase.Columns("Mother Other Conditions")
            Me.columnFather_Diabetes_Flag = MyBase.Columns("Father Diabetes Flag")
            Me.columnFather_Heart_Flag = MyBase.Columns("Father Heart Flag")
            Me.columnFather_Kidney_Flag = MyBase.Columns("Father Kidney Flag")
            Me.columnFather_Cancer_Flag = MyBase.Columns("Father Cancer Flag")
            Me.columnFather_Back_Flag = MyBase.Columns("Father Back Flag")
            Me.columnFather_Other_Flag = MyBase.Columns("Father Other Flag")
            Me.columnFather_Other_Conditions = MyBase.Columns("Father Other Conditions")
            Me.columnBrother_Diabetes_Flag = MyBase.Columns("Brother Diabetes Flag")
            Me.columnBrother_Heart_Flag = MyBase.Columns("Brother Heart Flag")
            Me.columnBrother_Kidney_Flag = MyBase.Columns("Brother Kidney Flag")
            Me.columnBrother_Cancer_Flag = MyBase.Columns("Brother Cancer Flag")
            Me.columnBrother_Back_Flag = MyBase.Columns("Brother Back Flag")
            Me.columnBrother_Other_Flag = MyBase.Columns("Brother Other Flag")
            Me.columnBrother_Other_Conditions = MyBase.Columns("Brother Other Conditions")
            Me.columnSister_Diabetes_Flag = MyBase.Columns("Sister Diabetes Flag")
            Me.columnSister_Heart_Flag = MyBase.Columns("Sister Heart Flag")
            Me.columnSister_Kidney_Flag = MyBase.Columns("Sister Kidney Flag")
            Me.columnSister_Cancer_Flag = MyBase.Columns("Sister Cancer Flag")
            Me.columnSister_Back_Flag = MyBase.Columns("Sister Back Flag")
            Me.columnSister_Other_Flag = MyBase.Columns("Sister Other Flag")
            Me.columnSister_Other_Conditions = MyBase.Columns("Sister Other Conditions")
        End Sub
        
    End Class
    
End Class
