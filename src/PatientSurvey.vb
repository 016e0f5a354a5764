Option Strict Off
Option Explicit On

Partial Public Class PatientSurvey
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ImmunizationRecordsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column is built, kept in its own field so it can be reached later without a name
        ''' lookup, and then attached with Columns.Add. Both steps are needed for every column. A
        ''' column stored in its field but never added belongs to no table. A column added but never
        ''' stored leaves its field Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Every immunization column is typed String, so dates are stored as free text and no
            ' date format is enforced. MappingType.Element writes each column as a child element
            ' named after the column. Renaming a column therefore changes the XML element name,
            ' and XML written with the old name will not load into it. The order of the Add calls
            ' sets the column index order and the order of elements in written XML.
            Me.columnPolio1Date = New Global.System.Data.DataColumn("Polio1Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' Columns.Add gives the column the next free index in the table. If a column with the
            ' same name is already present, it throws DuplicateNameException. Running this method
            ' twice on one table therefore fails at this first Add.
            MyBase.Columns.Add(Me.columnPolio1Date)
            Me.columnPolio2Date = New Global.System.Data.DataColumn("Polio2Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolio2Date)
            Me.columnPolio3Date = New Global.System.Data.DataColumn("Polio3Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolio3Date)
            Me.columnPolio4Date = New Global.System.Data.DataColumn("Polio4Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolio4Date)
            Me.columnPolio5Date = New Global.System.Data.DataColumn("Polio5Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolio5Date)
            ' Each dose has its own column rather than a repeated element. A record with three DTP
            ' doses leaves DTP4Date and DTP5Date unset. These columns get no default value, so
            ' unset cells hold DBNull.
            Me.columnDTP1Date = New Global.System.Data.DataColumn("DTP1Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDTP1Date)
            Me.columnDTP2Date = New Global.System.Data.DataColumn("DTP2Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDTP2Date)
            Me.columnDTP3Date = New Global.System.Data.DataColumn("DTP3Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDTP3Date)
            Me.columnDTP4Date = New Global.System.Data.DataColumn("DTP4Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDTP4Date)
            Me.columnDTP5Date = New Global.System.Data.DataColumn("DTP5Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDTP5Date)
            ' The booster is its own column after the five numbered DTP doses. Its element is
            ' written after DTP5Date and before MMR1Date.
            Me.columnDTPBoosterDate = New Global.System.Data.DataColumn("DTPBoosterDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDTPBoosterDate)
            Me.columnMMR1Date = New Global.System.Data.DataColumn("MMR1Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMMR1Date)
            Me.columnMMR2Date = New Global.System.Data.DataColumn("MMR2Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMMR2Date)
            ' The HIB group has four dose columns, one more than the hepatitis B group below. A
            ' column for a further dose would need its own field assignment and Add call at the
            ' point in this order where its element should appear.
            Me.columnHIB1Date = New Global.System.Data.DataColumn("HIB1Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHIB1Date)
            Me.columnHIB2Date = New Global.System.Data.DataColumn("HIB2Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHIB2Date)
            Me.columnHIB3Date = New Global.System.Data.DataColumn("HIB3Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHIB3Date)
            Me.columnHIB4Date = New Global.System.Data.DataColumn("HIB4Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHIB4Date)
            Me.columnHepatitisB1Date = New Global.System.Data.DataColumn("HepatitisB1Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHepatitisB1Date)
            Me.columnHepatitisB2Date = New Global.System.Data.DataColumn("HepatitisB2Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHepatitisB2Date)
            Me.columnHepatitisB3Date = New Global.System.Data.DataColumn("HepatitisB3Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHepatitisB3Date)
            ' Like every other column here, the varicella columns hold text. Sorting or comparing
            ' them compares strings, not dates.
            Me.columnVaricella1Date = New Global.System.Data.DataColumn("Varicella1Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVaricella1Date)
            Me.columnVaricella2Date = New Global.System.Data.DataColumn("Varicella2Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVaricella2Date)
            Me.columnHepatitisA1Date = New Global.System.Data.DataColumn("HepatitisA1Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHepatitisA1Date)
            Me.columnHepatitisA2Date = New Global.System.Data.DataColumn("HepatitisA2Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' This is the last Add, so HepatitisA2Date is the last element of each written row. A
            ' column added after this line would appear after it in the XML and take the next
            ' index.
            MyBase.Columns.Add(Me.columnHepatitisA2Date)
        End Sub
        
        ''' <summary>
        ''' Returns a detached row that has this table's columns. It is not yet in Rows and raises
        ''' none of the row events below until it is passed to Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewImmunizationRecordsRow() As ImmunizationRecordsRow
            ' NewRow builds the row through NewRowFromBuilder, which always returns an
            ' ImmunizationRecordsRow, so this cast cannot fail.
            Return CType(Me.NewRow,ImmunizationRecordsRow)
        End Function
        
        ''' <summary>
        ''' The table builds every row through this override, so every row it holds is an
        ''' ImmunizationRecordsRow. The casts in NewImmunizationRecordsRow and in the row event
        ''' overrides rely on this.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ImmunizationRecordsRow(builder)
        End Function
        
        ''' <summary>
        ''' Must name the same class that NewRowFromBuilder constructs. Otherwise the table's
        ''' declared row type and the rows it actually builds would disagree.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ImmunizationRecordsRow)
        End Function
        
        ''' <summary>
        ''' The base call runs first, so handlers on the plain RowChanged event see the change
        ''' before handlers on the typed event. The check on the backing field skips building the
        ''' typed event object when no handler is attached.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ImmunizationRecordsRowChangedEvent) Is Nothing) Then
                ' e.Action is passed on unchanged. A typed handler can therefore tell an Add from
                ' a Change, a Delete or a Commit in the same way as with the plain event.
                RaiseEvent ImmunizationRecordsRowChanged(Me, New ImmunizationRecordsRowChangeEvent(CType(e.Row,ImmunizationRecordsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' This runs before the proposed value is committed. The row passed to the typed handler
        ''' still reports the change as pending, and the base handlers run before the typed ones, as
        ''' in OnRowChanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ImmunizationRecordsRowChangingEvent) Is Nothing) Then
                RaiseEvent ImmunizationRecordsRowChanging(Me, New ImmunizationRecordsRowChangeEvent(CType(e.Row,ImmunizationRecordsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Once a row is deleted, reading its current values throws
        ''' DeletedRowInaccessibleException. Handlers of the typed Deleted event must read the
        ''' Original version or use only the row reference.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ImmunizationRecordsRowDeletedEvent) Is Nothing) Then
                RaiseEvent ImmunizationRecordsRowDeleted(Me, New ImmunizationRecordsRowChangeEvent(CType(e.Row,ImmunizationRecordsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' This raises the typed Deleting event before the row's state changes, so its current
        ''' values can still be read here. The cast relies on the same NewRowFromBuilder rule as the
        ''' other row events.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ImmunizationRecordsRowDeletingEvent) Is Nothing) Then
                RaiseEvent ImmunizationRecordsRowDeleting(Me, New ImmunizationRecordsRowChangeEvent(CType(e.Row,ImmunizationRecordsRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out of the table at once instead of only marking it Deleted.
        ''' No pending deletion is kept for a later update. Calling Delete on the row instead keeps
        ''' that change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveImmunizationRecordsRow(ByVal row As ImmunizationRecordsRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Returns a complex type that wraps this table's XML. As a side effect, it adds the data
        ''' set's schema to the caller's set xs unless an identical schema is already there. The
        ''' returned type itself is never added to xs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Builds the schema type that describes this table when it is serialized as XML. The
            ' new data set is created only to read its namespace and schema.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            ' The two wildcards are added to this sequence in order, the schema wildcard before
            ' the diffgram wildcard. XML that matches must therefore give any inline schema before
            ' the diffgram.
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PatientSurvey = New PatientSurvey()
            ' The empty constructor leaves the wildcard unrestricted until Namespace is set below.
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows an optional inline XML Schema before the data. It may
            ' occur zero times or without limit.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            ' Adding this wildcard first is what puts the inline schema ahead of the diffgram in
            ' the sequence.
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' The second wildcard requires exactly one diffgram element, which carries the row
            ' values and their change state. Lax processing means an element is checked against a
            ' schema only if the set knows one for it.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' Only Name is set, so these are local, unqualified attributes on the wrapper type.
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attributes let a reader check that the XML matches this data set's namespace
            ' and this table type before it loads the rows.
            attribute1.FixedValue = ds.Namespace
            ' ds is a fresh data set. The fixed value is the namespace its constructor sets, not
            ' that of any particular instance being serialized.
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' This is a literal string, so it does not follow the class name. If the table class
            ' is renamed, this value must be changed by hand to match.
            attribute2.FixedValue = "ImmunizationRecordsDataTable"
            type.Attributes.Add(attribute2)
            ' The particle is attached only after both wildcards are in the sequence, so the type
            ' is complete when it is returned from either path below.
            type.Particle = sequence
            ' GetSchemaSerializable gives this data set's schema. Its TargetNamespace is the key
            ' used to look up candidate schemas already in xs.
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' If the set already holds a schema with this target namespace, compare the schemas
            ' byte by byte so the same schema is not added twice. If no schema uses this
            ' namespace, fall through and add it.
            If xs.Contains(dsSchema.TargetNamespace) Then
                ' s1 holds the data set's own schema and is written only once. s2 is reused for
                ' every candidate, so the loop creates no new stream per schema.
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The data set schema is written once. Each candidate in the set is written
                    ' again into s2 for comparison.
                    dsSchema.Write(s1)
                    ' xs.Schemas with a namespace argument returns only the schemas whose target
                    ' namespace equals this one. Schemas under other namespaces are never
                    ' compared.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        ' Every entry in that collection is an XmlSchema, so this cast does not
                        ' fail.
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clear s2 before each candidate. Otherwise a longer earlier schema would
                        ' leave trailing bytes and the lengths would never match.
                        s2.SetLength(0)
                        ' Writing a candidate serializes it in the same way as dsSchema. Two
                        ' schemas built from the same definition then give byte streams of equal
                        ' length that can be compared directly.
                        schema.Write(s2)
                        ' Compare only when the lengths are equal. This also means s2 cannot run
                        ' out before s1 inside the loop.
                        If (s1.Length = s2.Length) Then
                            ' Both streams are left at their ends by Write, so they are rewound
                            ' before reading. Example: for 100-byte streams that first differ at
                            ' byte 40, both ReadByte calls consume that byte. The loop stops with
                            ' s1.Position at 41, which is short of 100, so the next candidate is
                            ' tried.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty on purpose. The condition moves both streams
                            ' forward one byte at a time and stops at the first difference or at
                            ' the end of s1.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte matched. The schema is
                            ' already in the set, so the type is returned without adding a
                            ' duplicate.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block also runs on the early return above, so both streams are
                    ' always closed.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This is reached when no identical schema was found, including when the set held
            ' other schemas under the same namespace.
            xs.Add(dsSchema)
            ' The caller gets the same wrapper type on this path and on the early return. The only
            ' difference between the two is whether xs was changed.
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Patient_InformationRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached in the constructor so each property can reach its column without casting Table
        ''' again.
        ''' </summary>
        Private tablePatient_Information As Patient_InformationDataTable
        
        ''' <summary>
        ''' The constructor is Friend, so code outside this assembly cannot create rows directly.
        ''' Rows reach it through a DataRowBuilder supplied by the table's row creation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' If the builder's table is not a Patient_InformationDataTable, this cast throws
            ' InvalidCastException during construction rather than at the first property access.
            Me.tablePatient_Information = CType(Me.Table,Patient_InformationDataTable)
        End Sub
        
        ''' <summary>
        ''' Each getter reads the cell through the cached table's column object. When the cell holds
        ''' DBNull, CType to String throws InvalidCastException, which is rethrown as
        ''' StrongTypingException with the original as its inner exception. Example: after
        ''' SetReferred_By_NameNull, IsReferred_By_NameNull returns True and this getter throws.
        ''' Callers must check the Is...Null method first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Referred_By_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Information.Referred_By_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Referred By Name' in table 'Patient Information' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning through the row indexer raises the table's RowChanging and RowChanged
                ' events. A value of Nothing is stored as given and is not converted here.
                Me(Me.tablePatient_Information.Referred_By_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Referred_By_Email_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Information.Referred_By_Email_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message is split into two literals joined with &. The resulting text
                    ' ends in "DBNull." like every other message in this class.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Referred By Email Address' in table 'Patient Information' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                ' As with the other setters, this writes through the row indexer. The new value
                ' goes through the table's change events before it is stored.
                Me(Me.tablePatient_Information.Referred_By_Email_AddressColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An empty string is a real value, not DBNull. After Last_Name = "", IsLast_NameNull
        ''' returns False and this getter returns "" without throwing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Last_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Information.Last_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Last Name' in table 'Patient Information' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Information.Last_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property First_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Information.First_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'First Name' in table 'Patient Information' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Information.First_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Middle_Initial() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Information.Middle_InitialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Middle Initial' in table 'Patient Information' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Information.Middle_InitialColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Address, City, State and Zip are stored independently. Nothing in this row checks that
        ''' they agree with one another.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Information.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'Patient Information' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Information.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Information.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'Patient Information' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Information.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Information.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'Patient Information' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Information.StateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Zip is held as String, so leading zeros are kept exactly as entered. No length or digit
        ''' check is applied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zip() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Information.ZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zip' in table 'Patient Information' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Information.ZipColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' All three phone properties hold free text. Any format, including an empty string, is
        ''' accepted and returned unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Home_Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Information.Home_PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Home Phone' in table 'Patient Information' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Information.Home_PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Work_Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Information.Work_PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Work Phone' in table 'Patient Information' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Information.Work_PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cell_Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Information.Cell_PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cell Phone' in table 'Patient Information' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Information.Cell_PhoneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Age is a String and is stored separately from Date_of_Birth. Nothing in this row derives
        ''' one from the other or keeps them consistent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Age() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Information.AgeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Age' in table 'Patient Information' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Information.AgeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This is the one Date property in the row. Its getter follows the same pattern, because
        ''' CType of DBNull to Date also throws InvalidCastException, which is wrapped in the same
        ''' way.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date_of_Birth() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Information.Date_of_BirthColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Date of Birth' in table 'Patient Information' is DBNull.", e)
                End Try
            End Get
            Set
                ' The value is a Date, a value type that cannot carry DBNull. Assigning Nothing
                ' stores Date's default of 1 January 0001 as a real date, and IsDate_of_BirthNull
                ' then returns False. Only SetDate_of_BirthNull empties the cell.
                Me(Me.tablePatient_Information.Date_of_BirthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sex() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Information.SexColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Sex' in table 'Patient Information' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Information.SexColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' SSN is a plain String column with no format or length check. It follows the same get and
        ''' set pattern as the other text columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSN() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Information.SSNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSN' in table 'Patient Information' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Information.SSNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Marital_Status() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Information.Marital_StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Marital Status' in table 'Patient Information' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Information.Marital_StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Spouse_Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Information.Spouse_NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Spouse Name' in table 'Patient Information' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Information.Spouse_NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The insurance type is free text. Two rows that mean the same type can hold different
        ''' strings, and nothing here compares or normalizes them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type_of_Insurance() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Information.Type_of_InsuranceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Type of Insurance' in table 'Patient Information' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Information.Type_of_InsuranceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull returns True only when the cell holds DBNull. This is the check to make before
        ''' reading Referred_By_Name when the cell may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReferred_By_NameNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Information.Referred_By_NameColumn)
        End Function
        
        ''' <summary>
        ''' DBNull is written through the same row indexer as the setter, so clearing a value raises
        ''' the same change events as assigning one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReferred_By_NameNull()
            Me(Me.tablePatient_Information.Referred_By_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReferred_By_Email_AddressNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Information.Referred_By_Email_AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReferred_By_Email_AddressNull()
            Me(Me.tablePatient_Information.Referred_By_Email_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This returns False for an empty string, because only DBNull counts as null here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLast_NameNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Information.Last_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLast_NameNull()
            Me(Me.tablePatient_Information.Last_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirst_NameNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Information.First_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirst_NameNull()
            Me(Me.tablePatient_Information.First_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMiddle_InitialNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Information.Middle_InitialColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMiddle_InitialNull()
            Me(Me.tablePatient_Information.Middle_InitialColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Address is checked on its own. A row can have a null Address while City, State and Zip
        ''' hold values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Information.AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressNull()
            Me(Me.tablePatient_Information.AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Information.CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCityNull()
            Me(Me.tablePatient_Information.CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Information.StateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStateNull()
            Me(Me.tablePatient_Information.StateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsZipNull is the only way to tell a missing zip from one that was entered. The Zip
        ''' getter throws rather than returning an empty value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZipNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Information.ZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZipNull()
            Me(Me.tablePatient_Information.ZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHome_PhoneNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Information.Home_PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHome_PhoneNull()
            Me(Me.tablePatient_Information.Home_PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWork_PhoneNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Information.Work_PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWork_PhoneNull()
            Me(Me.tablePatient_Information.Work_PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCell_PhoneNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Information.Cell_PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCell_PhoneNull()
            Me(Me.tablePatient_Information.Cell_PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgeNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Information.AgeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgeNull()
            Me(Me.tablePatient_Information.AgeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This check matters most for Date_of_Birth. The getter cannot return an empty date, so a
        ''' DBNull cell is seen only here or as a StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate_of_BirthNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Information.Date_of_BirthColumn)
        End Function
        
        ''' <summary>
        ''' This is the only way in this row to empty the date cell. Passing Nothing through the
        ''' property stores a real default date instead.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate_of_BirthNull()
            Me(Me.tablePatient_Information.Date_of_BirthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSexNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Information.SexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSexNull()
            Me(Me.tablePatient_Information.SexColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Like the other Is...Null checks, this tests only for DBNull. An SSN holding an empty
        ''' string is reported as not null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSNNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Information.SSNColumn)
        End Function
        
    End Class
    
End Class
