Option Strict Off
Option Explicit On

Partial Public Class PatientSurvey
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Injury_InformationDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Insurance_PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsurance_Phone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Insurance_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsurance_Address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PolicyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPolicy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Claim_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClaim_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Workers_Comp_NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorkers_Comp_Number
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Report_injury_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReport_injury_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Reported_injury_toColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReported_injury_to
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Hospitalized_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHospitalized_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Hospitalized_whereColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHospitalized_where
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _X_Rays_taken_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnX_Rays_taken_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _X_Rays_taken_byColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnX_Rays_taken_by
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Were_you_working_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWere_you_working_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Lost_work_start_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLost_work_start_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Lost_work_end_dateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLost_work_end_date
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Other_doctors_seen_for_this_injuryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOther_doctors_seen_for_this_injury
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Auto_Injury_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAuto_Injury_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Number_of_people_in_vehicleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumber_of_people_in_vehicle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Wore_seatbelt_flagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWore_seatbelt_flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Did_airbag_inflate_flagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDid_airbag_inflate_flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Name_of_AttorneyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName_of_Attorney
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Attorneys_PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttorneys_Phone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Attorneys_FaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAttorneys_Fax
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Injury_InformationRow
            Get
                Return CType(Me.Rows(index),Injury_InformationRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddInjury_InformationRow(ByVal row As Injury_InformationRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddInjury_InformationRow( _
                    ByVal Insurance_Type As String,  _
                    ByVal Patients_relationship_to_insured As String,  _
                    ByVal Describe_how_injury_happened As String,  _
                    ByVal Name_of_Insurance_Company As String,  _
                    ByVal Insurance_Phone As String,  _
                    ByVal Insurance_Address As String,  _
                    ByVal Policy As String,  _
                    ByVal Claim_Number As String,  _
                    ByVal Workers_Comp_Number As String,  _
                    ByVal Report_injury_Flag As String,  _
                    ByVal Reported_injury_to As String,  _
                    ByVal Hospitalized_Flag As String,  _
                    ByVal Hospitalized_where As String,  _
                    ByVal _X_Rays_taken_Flag As String,  _
                    ByVal _X_Rays_taken_by As String,  _
                    ByVal Were_you_working_Flag As String,  _
                    ByVal Lost_work_start_date As String,  _
                    ByVal Lost_work_end_date As String,  _
                    ByVal Other_doctors_seen_for_this_injury As String,  _
                    ByVal Auto_Injury_Type As String,  _
                    ByVal Number_of_people_in_vehicle As String,  _
                    ByVal Wore_seatbelt_flag As String,  _
                    ByVal Did_airbag_inflate_flag As String,  _
                    ByVal Name_of_Attorney As String,  _
                    ByVal Attorneys_Phone As String,  _
                    ByVal Attorneys_Fax As String) As Injury_InformationRow
            Dim rowInjury_InformationRow As Injury_InformationRow = CType(Me.NewRow,Injury_InformationRow)
            Dim columnValuesArray() As Object = New Object() {Insurance_Type, Patients_relationship_to_insured, Describe_how_injury_happened, Name_of_Insurance_Company, Insurance_Phone, Insurance_Address, Policy, Claim_Number, Workers_Comp_Number, Report_injury_Flag, Reported_injury_to, Hospitalized_Flag, Hospitalized_where, _X_Rays_taken_Flag, _X_Rays_taken_by, Were_you_working_Flag, Lost_work_start_date, Lost_work_end_date, Other_doctors_seen_for_this_injury, Auto_Injury_Type, Number_of_people_in_vehicle, Wore_seatbelt_flag, Did_airbag_inflate_flag, Name_of_Attorney, Attorneys_Phone, Attorneys_Fax}
            rowInjury_InformationRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowInjury_InformationRow)
            Return rowInjury_InformationRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Injury_InformationDataTable = CType(MyBase.Clone,Injury_InformationDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Injury_InformationDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnInsurance_Type = Me.Columns("Insurance Type")
            Me.columnPatients_relationship_to_insured = Me.Columns("Patients relationship to insured")
            Me.columnDescribe_how_injury_happened = Me.Columns("Describe how injury happened")
            Me.columnName_of_Insurance_Company = Me.Columns("Name of insurance company")
            Me.columnInsurance_Phone = Me.Columns("Insurance Phone")
            Me.columnInsurance_Address = Me.Columns("Insurance Address")
            Me.columnPolicy = Me.Columns("Policy")
            Me.columnClaim_Number = Me.Columns("Claim Number")
            Me.columnWorkers_Comp_Number = Me.Columns("Workers Comp Number")
            Me.columnReport_injury_Flag = Me.Columns("Report injury Flag")
            Me.columnReported_injury_to = Me.Columns("Reported injury to")
            Me.columnHospitalized_Flag = Me.Columns("Hospitalized Flag")
            Me.columnHospitalized_where = Me.Columns("Hospitalized where")
            Me._columnX_Rays_taken_Flag = Me.Columns("X-Rays taken Flag")
            Me._columnX_Rays_taken_by = Me.Columns("X-Rays taken by")
            Me.columnWere_you_working_Flag = Me.Columns("Were you working Flag")
            Me.columnLost_work_start_date = Me.Columns("Lost work start date")
            Me.columnLost_work_end_date = Me.Columns("Lost work end date")
            Me.columnOther_doctors_seen_for_this_injury = Me.Columns("Other doctors seen for this injury")
            Me.columnAuto_Injury_Type = Me.Columns("Auto Injury Type")
            Me.columnNumber_of_people_in_vehicle = Me.Columns("Number of people in vehicle")
            Me.columnWore_seatbelt_flag = Me.Columns("Wore seatbelt flag")
            Me.columnDid_airbag_inflate_flag = Me.Columns("Did airbag inflate flag")
            Me.columnName_of_Attorney = Me.Columns("Name of Attorney")
            Me.columnAttorneys_Phone = Me.Columns("Attorneys Phone")
            Me.columnAttorneys_Fax = Me.Columns("Attorneys Fax")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnInsurance_Type = New Global.System.Data.DataColumn("Insurance Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnInsurance_Type)
            Me.columnPatients_relationship_to_insured = New Global.System.Data.DataColumn("Patients relationship to insured", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPatients_relationship_to_insured)
            Me.columnDescribe_how_injury_happened = New Global.System.Data.DataColumn("Describe how injury happened", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDescribe_how_injury_happened)
            Me.columnName_of_Insurance_Company = New Global.System.Data.DataColumn("Name of insurance company", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnName_of_Insurance_Company.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Name_of_Insurance_Company")
            Me.columnName_of_Insurance_Company.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "Name_of_Insurance_CompanyColumn")
            Me.columnName_of_Insurance_Company.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnName_of_Insurance_Company")
            Me.columnName_of_Insurance_Company.ExtendedProperties.Add("Generator_UserColumnName", "Name of insurance company")
            Me.Columns.Add(Me.columnName_of_Insurance_Company)
            Me.columnInsurance_Phone = New Global.System.Data.DataColumn("Insurance Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnInsurance_Phone)
            Me.columnInsurance_Address = New Global.System.Data.DataColumn("Insurance Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnInsurance_Address)
            Me.columnPolicy = New Global.System.Data.DataColumn("Policy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnPolicy)
            Me.columnClaim_Number = New Global.System.Data.DataColumn("Claim Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnClaim_Number)
            Me.columnWorkers_Comp_Number = New Global.System.Data.DataColumn("Workers Comp Number", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnWorkers_Comp_Number)
            Me.columnReport_injury_Flag = New Global.System.Data.DataColumn("Report injury Flag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnReport_injury_Flag)
            Me.columnReported_injury_to = New Global.System.Data.DataColumn("Reported injury to", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnReported_injury_to)
            Me.columnHospitalized_Flag = New Global.System.Data.DataColumn("Hospitalized Flag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHospitalized_Flag)
            Me.columnHospitalized_where = New Global.System.Data.DataColumn("Hospitalized where", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnHospitalized_where)
            Me._columnX_Rays_taken_Flag = New Global.System.Data.DataColumn("X-Rays taken Flag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnX_Rays_taken_Flag.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnX_Rays_taken_Flag")
            Me._columnX_Rays_taken_Flag.ExtendedProperties.Add("Generator_UserColumnName", "X-Rays taken Flag")
            Me.Columns.Add(Me._columnX_Rays_taken_Flag)
            Me._columnX_Rays_taken_by = New Global.System.Data.DataColumn("X-Rays taken by", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnX_Rays_taken_by.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnX_Rays_taken_by")
            Me._columnX_Rays_taken_by.ExtendedProperties.Add("Generator_UserColumnName", "X-Rays taken by")
            Me.Columns.Add(Me._columnX_Rays_taken_by)
            Me.columnWere_you_working_Flag = New Global.System.Data.DataColumn("Were you working Flag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnWere_you_working_Flag)
            Me.columnLost_work_start_date = New Global.System.Data.DataColumn("Lost work start date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLost_work_start_date)
            Me.columnLost_work_end_date = New Global.System.Data.DataColumn("Lost work end date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnLost_work_end_date)
            Me.columnOther_doctors_seen_for_this_injury = New Global.System.Data.DataColumn("Other doctors seen for this injury", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnOther_doctors_seen_for_this_injury)
            Me.columnAuto_Injury_Type = New Global.System.Data.DataColumn("Auto Injury Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAuto_Injury_Type)
            Me.columnNumber_of_people_in_vehicle = New Global.System.Data.DataColumn("Number of people in vehicle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnNumber_of_people_in_vehicle)
            Me.columnWore_seatbelt_flag = New Global.System.Data.DataColumn("Wore seatbelt flag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnWore_seatbelt_flag)
            Me.columnDid_airbag_inflate_flag = New Global.System.Data.DataColumn("Did airbag inflate flag", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnDid_airbag_inflate_flag)
            Me.columnName_of_Attorney = New Global.System.Data.DataColumn("Name of Attorney", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnName_of_Attorney)
            Me.columnAttorneys_Phone = New Global.System.Data.DataColumn("Attorneys Phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAttorneys_Phone)
            Me.columnAttorneys_Fax = New Global.System.Data.DataColumn("Attorneys Fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnAttorneys_Fax)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewInjury_InformationRow() As Injury_InformationRow
            Return CType(Me.NewRow,Injury_InformationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New Injury_InformationRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(Injury_InformationRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.Injury_InformationRowChangedEvent) Is Nothing) Then
                RaiseEvent Injury_InformationRowChanged(Me, New Injury_InformationRowChangeEvent(CType(e.Row,Injury_InformationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.Injury_InformationRowChangingEvent) Is Nothing) Then
                RaiseEvent Injury_InformationRowChanging(Me, New Injury_InformationRowChangeEvent(CType(e.Row,Injury_InformationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.Injury_InformationRowDeletedEvent) Is Nothing) Then
                RaiseEvent Injury_InformationRowDeleted(Me, New Injury_InformationRowChangeEvent(CType(e.Row,Injury_InformationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.Injury_InformationRowDeletingEvent) Is Nothing) Then
                RaiseEvent Injury_InformationRowDeleting(Me, New Injury_InformationRowChangeEvent(CType(e.Row,Injury_InformationRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveInjury_InformationRow(ByVal row As Injury_InformationRow)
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
            attribute2.FixedValue = "Injury_InformationDataTable"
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Medical_InsuranceDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnInsureds_Name As Global.System.Data.DataColumn
        
        Private columnSSN As Global.System.Data.DataColumn
        
        Private columnRelationship_to_Insured As Global.System.Data.DataColumn
        
        Private columnName_of_Insurance_Company As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnInsurance_Phone As Global.System.Data.DataColumn
        
        Private columnPolicy As Global.System.Data.DataColumn
        
        Private columnSI_Insureds_Name As Global.System.Data.DataColumn
        
        Private columnSI_SSN As Global.System.Data.DataColumn
        
        Private columnSI_Name_of_Insurance As Global.System.Data.DataColumn
        
        Private columnSI_Address As Global.System.Data.DataColumn
        
        Private columnSI_Insurance_Phone As Global.System.Data.DataColumn
        
        Private columnSI_Policy As Global.System.Data.DataColumn
        
        Private columnSI_Policy_Group As Global.System.Data.DataColumn
        
        Private columnPolicy_Group As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Medical Insurance"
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
        Public ReadOnly Property Insureds_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsureds_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Relationship_to_InsuredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRelationship_to_Insured
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Name_of_Insurance_CompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName_of_Insurance_Company
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Insurance_PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsurance_Phone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PolicyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPolicy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SI_Insureds_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSI_Insureds_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SI_SSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSI_SSN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SI_Name_of_InsuranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSI_Name_of_Insurance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SI_AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSI_Address
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SI_Insurance_PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSI_Insurance_Phone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SI_PolicyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSI_Policy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SI_Policy_GroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSI_Policy_Group
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Policy_GroupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPolicy_Group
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As Medical_InsuranceRow
            Get
                Return CType(Me.Rows(index),Medical_InsuranceRow)
            End Get
        End Property
        
    End Class
    
End Class
