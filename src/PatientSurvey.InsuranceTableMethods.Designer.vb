Partial Public Class PatientSurvey
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Medical_InsuranceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event Medical_InsuranceRowChanging As Medical_InsuranceRowChangeEventHandler
        
        Public Event Medical_InsuranceRowChanged As Medical_InsuranceRowChangeEventHandler
        
        Public Event Medical_InsuranceRowDeleting As Medical_InsuranceRowChangeEventHandler
        
        Public Event Medical_InsuranceRowDeleted As Medical_InsuranceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMedical_InsuranceRow(ByVal row As Medical_InsuranceRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMedical_InsuranceRow( _
                    ByVal Insureds_Name As String,  _
                    ByVal SSN As String,  _
                    ByVal Relationship_to_Insured As String,  _
                    ByVal Name_of_Insurance_Company As String,  _
                    ByVal Address As String,  _
                    ByVal Insurance_Phone As String,  _
                    ByVal Policy As String,  _
                    ByVal SI_Insureds_Name As String,  _
                    ByVal SI_SSN As String,  _
                    ByVal SI_Name_of_Insurance As String,  _
                    ByVal SI_Address As String,  _
                    ByVal SI_Insurance_Phone As String,  _
                    ByVal SI_Policy As String,  _
                    ByVal SI_Policy_Group As String,  _
                    ByVal Policy_Group As String) As Medical_InsuranceRow
            Dim rowMedical_InsuranceRow As Medical_InsuranceRow = CType(Me.NewRow,Medical_InsuranceRow)
            Dim columnValuesArray() As Object = New Object() {Insureds_Name, SSN, Relationship_to_Insured, Name_of_Insurance_Company, Address, Insurance_Phone, Policy, SI_Insureds_Name, SI_SSN, SI_Name_of_Insurance, SI_Address, SI_Insurance_Phone, SI_Policy, SI_Policy_Group, Policy_Group}
            rowMedical_InsuranceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMedical_InsuranceRow)
            Return rowMedical_InsuranceRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Medical_InsuranceDataTable = CType(MyBase.Clone,Medical_InsuranceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Medical_InsuranceDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnInsureds_Name = MyBase.Columns("Insureds Name")
            Me.columnSSN = MyBase.Columns("SSN")
            Me.columnRelationship_to_Insured = MyBase.Columns("Relationship to Insured")
            Me.columnName_of_Insurance_Company = MyBase.Columns("Name of Insurance Company")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnInsurance_Phone = MyBase.Columns("Insurance Phone")
            Me.columnPolicy = MyBase.Columns("Policy")
            Me.columnSI_Insureds_Name = MyBase.Columns("SI Insureds Name")
            Me.columnSI_SSN = MyBase.Columns("SI SSN")
            Me.columnSI_Name_of_Insurance = MyBase.Columns("SI Name of Insurance")
            Me.columnSI_Address = MyBase.Columns("SI Address")
            Me.columnSI_Insurance_Phone = MyBase.Columns("SI Insurance Phone")
            Me.columnSI_Policy = MyBase.Columns("SI Policy")
            Me.columnSI_Policy_Group = MyBase.Columns("SI Policy Group")
            Me.columnPolicy_Group = MyBase.Columns("Policy Group")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnInsureds_Name = New Global.System.Data.DataColumn("Insureds Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsureds_Name)
            Me.columnSSN = New Global.System.Data.DataColumn("SSN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSN)
            Me.columnRelationship_to_Insured = New Global.System.Data.DataColumn("Relationship to Insured", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelationship_to_Insured)
            Me.columnName_of_Insurance_Company = New Global.System.Data.DataColumn("Name of Insurance Company", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName_of_Insurance_Company)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnInsurance_Phone = New Global.System.Data.DataColumn("Insurance Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsurance_Phone)
            Me.columnPolicy = New Global.System.Data.DataColumn("Policy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolicy)
            Me.columnSI_Insureds_Name = New Global.System.Data.DataColumn("SI Insureds Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSI_Insureds_Name)
            Me.columnSI_SSN = New Global.System.Data.DataColumn("SI SSN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSI_SSN)
            Me.columnSI_Name_of_Insurance = New Global.System.Data.DataColumn("SI Name of Insurance", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSI_Name_of_Insurance)
            Me.columnSI_Address = New Global.System.Data.DataColumn("SI Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSI_Address)
            Me.columnSI_Insurance_Phone = New Global.System.Data.DataColumn("SI Insurance Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSI_Insurance_Phone)
            Me.columnSI_Policy = New Global.System.Data.DataColumn("SI Policy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSI_Policy)
            Me.columnSI_Policy_Group = New Global.System.Data.DataColumn("SI Policy Group", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSI_Policy_Group)
            Me.columnPolicy_Group = New Global.System.Data.DataColumn("Policy Group", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPolicy_Group)
            Me.columnInsureds_Name.AllowDBNull = false
            Me.columnInsureds_Name.DefaultValue = CType("""""",Object)
            Me.columnSSN.AllowDBNull = false
            Me.columnSSN.DefaultValue = CType("""""",Object)
            Me.columnRelationship_to_Insured.AllowDBNull = false
            Me.columnRelationship_to_Insured.DefaultValue = CType("""""",Object)
            Me.columnName_of_Insurance_Company.AllowDBNull = false
            Me.columnName_of_Insurance_Company.DefaultValue = CType("""""",Object)
            Me.columnAddress.AllowDBNull = false
            Me.columnAddress.DefaultValue = CType("""""",Object)
            Me.columnInsurance_Phone.AllowDBNull = false
            Me.columnInsurance_Phone.DefaultValue = CType("""""",Object)
            Me.columnPolicy.AllowDBNull = false
            Me.columnPolicy.DefaultValue = CType("""""",Object)
            Me.columnSI_Insureds_Name.AllowDBNull = false
            Me.columnSI_Insureds_Name.DefaultValue = CType("""""",Object)
            Me.columnSI_SSN.AllowDBNull = false
            Me.columnSI_SSN.DefaultValue = CType("""""",Object)
            Me.columnSI_Name_of_Insurance.AllowDBNull = false
            Me.columnSI_Name_of_Insurance.DefaultValue = CType("""""",Object)
            Me.columnSI_Address.AllowDBNull = false
            Me.columnSI_Address.DefaultValue = CType("""""",Object)
            Me.columnSI_Insurance_Phone.AllowDBNull = false
            Me.columnSI_Insurance_Phone.DefaultValue = CType("""""",Object)
            Me.columnSI_Policy.AllowDBNull = false
            Me.columnSI_Policy.DefaultValue = CType("""""",Object)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMedical_InsuranceRow() As Medical_InsuranceRow
            Return CType(Me.NewRow,Medical_InsuranceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Medical_InsuranceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Medical_InsuranceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Medical_InsuranceRowChangedEvent) Is Nothing) Then
                RaiseEvent Medical_InsuranceRowChanged(Me, New Medical_InsuranceRowChangeEvent(CType(e.Row,Medical_InsuranceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Medical_InsuranceRowChangingEvent) Is Nothing) Then
                RaiseEvent Medical_InsuranceRowChanging(Me, New Medical_InsuranceRowChangeEvent(CType(e.Row,Medical_InsuranceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Medical_InsuranceRowDeletedEvent) Is Nothing) Then
                RaiseEvent Medical_InsuranceRowDeleted(Me, New Medical_InsuranceRowChangeEvent(CType(e.Row,Medical_InsuranceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Medical_InsuranceRowDeletingEvent) Is Nothing) Then
                RaiseEvent Medical_InsuranceRowDeleting(Me, New Medical_InsuranceRowChangeEvent(CType(e.Row,Medical_InsuranceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMedical_InsuranceRow(ByVal row As Medical_InsuranceRow)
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
            attribute2.FixedValue = "Medical_InsuranceDataTable"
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
    End Class
    
End Class
