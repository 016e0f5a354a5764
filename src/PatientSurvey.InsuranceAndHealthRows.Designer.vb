Option Strict Off
Option Explicit On

Partial Public Class PatientSurvey
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Injury_InformationRow
        Inherits Global.System.Data.DataRow
        
        Private tableInjury_Information As Injury_InformationDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWere_you_working_FlagNull()
            Me(Me.tableInjury_Information.Were_you_working_FlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLost_work_start_dateNull() As Boolean
            Return Me.IsNull(Me.tableInjury_Information.Lost_work_start_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLost_work_start_dateNull()
            Me(Me.tableInjury_Information.Lost_work_start_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLost_work_end_dateNull() As Boolean
            Return Me.IsNull(Me.tableInjury_Information.Lost_work_end_dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLost_work_end_dateNull()
            Me(Me.tableInjury_Information.Lost_work_end_dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOther_doctors_seen_for_this_injuryNull() As Boolean
            Return Me.IsNull(Me.tableInjury_Information.Other_doctors_seen_for_this_injuryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOther_doctors_seen_for_this_injuryNull()
            Me(Me.tableInjury_Information.Other_doctors_seen_for_this_injuryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAuto_Injury_TypeNull() As Boolean
            Return Me.IsNull(Me.tableInjury_Information.Auto_Injury_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAuto_Injury_TypeNull()
            Me(Me.tableInjury_Information.Auto_Injury_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumber_of_people_in_vehicleNull() As Boolean
            Return Me.IsNull(Me.tableInjury_Information.Number_of_people_in_vehicleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumber_of_people_in_vehicleNull()
            Me(Me.tableInjury_Information.Number_of_people_in_vehicleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWore_seatbelt_flagNull() As Boolean
            Return Me.IsNull(Me.tableInjury_Information.Wore_seatbelt_flagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWore_seatbelt_flagNull()
            Me(Me.tableInjury_Information.Wore_seatbelt_flagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDid_airbag_inflate_flagNull() As Boolean
            Return Me.IsNull(Me.tableInjury_Information.Did_airbag_inflate_flagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDid_airbag_inflate_flagNull()
            Me(Me.tableInjury_Information.Did_airbag_inflate_flagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsName_of_AttorneyNull() As Boolean
            Return Me.IsNull(Me.tableInjury_Information.Name_of_AttorneyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetName_of_AttorneyNull()
            Me(Me.tableInjury_Information.Name_of_AttorneyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAttorneys_PhoneNull() As Boolean
            Return Me.IsNull(Me.tableInjury_Information.Attorneys_PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAttorneys_PhoneNull()
            Me(Me.tableInjury_Information.Attorneys_PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAttorneys_FaxNull() As Boolean
            Return Me.IsNull(Me.tableInjury_Information.Attorneys_FaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAttorneys_FaxNull()
            Me(Me.tableInjury_Information.Attorneys_FaxColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Medical_InsuranceRow
        Inherits Global.System.Data.DataRow
        
        Private tableMedical_Insurance As Medical_InsuranceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMedical_Insurance = CType(Me.Table,Medical_InsuranceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Insureds_Name() As String
            Get
                Return CType(Me(Me.tableMedical_Insurance.Insureds_NameColumn),String)
            End Get
            Set
                Me(Me.tableMedical_Insurance.Insureds_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSN() As String
            Get
                Return CType(Me(Me.tableMedical_Insurance.SSNColumn),String)
            End Get
            Set
                Me(Me.tableMedical_Insurance.SSNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Relationship_to_Insured() As String
            Get
                Return CType(Me(Me.tableMedical_Insurance.Relationship_to_InsuredColumn),String)
            End Get
            Set
                Me(Me.tableMedical_Insurance.Relationship_to_InsuredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name_of_Insurance_Company() As String
            Get
                Return CType(Me(Me.tableMedical_Insurance.Name_of_Insurance_CompanyColumn),String)
            End Get
            Set
                Me(Me.tableMedical_Insurance.Name_of_Insurance_CompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Return CType(Me(Me.tableMedical_Insurance.AddressColumn),String)
            End Get
            Set
                Me(Me.tableMedical_Insurance.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Insurance_Phone() As String
            Get
                Return CType(Me(Me.tableMedical_Insurance.Insurance_PhoneColumn),String)
            End Get
            Set
                Me(Me.tableMedical_Insurance.Insurance_PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Policy() As String
            Get
                Return CType(Me(Me.tableMedical_Insurance.PolicyColumn),String)
            End Get
            Set
                Me(Me.tableMedical_Insurance.PolicyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SI_Insureds_Name() As String
            Get
                Return CType(Me(Me.tableMedical_Insurance.SI_Insureds_NameColumn),String)
            End Get
            Set
                Me(Me.tableMedical_Insurance.SI_Insureds_NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SI_SSN() As String
            Get
                Return CType(Me(Me.tableMedical_Insurance.SI_SSNColumn),String)
            End Get
            Set
                Me(Me.tableMedical_Insurance.SI_SSNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SI_Name_of_Insurance() As String
            Get
                Return CType(Me(Me.tableMedical_Insurance.SI_Name_of_InsuranceColumn),String)
            End Get
            Set
                Me(Me.tableMedical_Insurance.SI_Name_of_InsuranceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SI_Address() As String
            Get
                Return CType(Me(Me.tableMedical_Insurance.SI_AddressColumn),String)
            End Get
            Set
                Me(Me.tableMedical_Insurance.SI_AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SI_Insurance_Phone() As String
            Get
                Return CType(Me(Me.tableMedical_Insurance.SI_Insurance_PhoneColumn),String)
            End Get
            Set
                Me(Me.tableMedical_Insurance.SI_Insurance_PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SI_Policy() As String
            Get
                Return CType(Me(Me.tableMedical_Insurance.SI_PolicyColumn),String)
            End Get
            Set
                Me(Me.tableMedical_Insurance.SI_PolicyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SI_Policy_Group() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedical_Insurance.SI_Policy_GroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SI Policy Group' in table 'Medical Insurance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedical_Insurance.SI_Policy_GroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Policy_Group() As String
            Get
                Try 
                    Return CType(Me(Me.tableMedical_Insurance.Policy_GroupColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Policy Group' in table 'Medical Insurance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMedical_Insurance.Policy_GroupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSI_Policy_GroupNull() As Boolean
            Return Me.IsNull(Me.tableMedical_Insurance.SI_Policy_GroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSI_Policy_GroupNull()
            Me(Me.tableMedical_Insurance.SI_Policy_GroupColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolicy_GroupNull() As Boolean
            Return Me.IsNull(Me.tableMedical_Insurance.Policy_GroupColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolicy_GroupNull()
            Me(Me.tableMedical_Insurance.Policy_GroupColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Patient_HealthRow
        Inherits Global.System.Data.DataRow
        
        Private tablePatient_Health As Patient_HealthDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePatient_Health = CType(Me.Table,Patient_HealthDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Major_Complaints() As String
            Get
                Return CType(Me(Me.tablePatient_Health.Major_ComplaintsColumn),String)
            End Get
            Set
                Me(Me.tablePatient_Health.Major_ComplaintsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Neck_Pain_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Neck_Pain_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Neck_Pain_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Middle_Back_Pain_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Middle_Back_Pain_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Middle_Back_Pain_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Low_Back_Pain_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Low_Back_Pain_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Low_Back_Pain_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Headache_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Headache_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Headache_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Dizziness_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Dizziness_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Dizziness_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Convulsions_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Convulsions_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Convulsions_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Fainting_Visual_Disturbances_Nausea_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Fainting_Visual_Disturbances_Nausea_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Fainting_Visual_Disturbances_Nausea_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Shoulder_Pain_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Shoulder_Pain_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Shoulder_Pain_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Pain_in_upper_arms_or_elbows_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Pain_in_upper_arms_or_elbows_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Pain_in_upper_arms_or_elbows_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Hand_Pain_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Hand_Pain_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Hand_Pain_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Pain_in_upper_leg_or_hip_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Pain_in_upper_leg_or_hip_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Pain_in_upper_leg_or_hip_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Pain_in_lower_leg_or_knee_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Pain_in_lower_leg_or_knee_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Pain_in_lower_leg_or_knee_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Pain_in_Ankle_or_foot_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Pain_in_Ankle_or_foot_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Pain_in_Ankle_or_foot_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Swelling_Stiffness_of_Joints_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Swelling_Stiffness_of_Joints_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Swelling_Stiffness_of_Joints_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Jaw_Pain_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Jaw_Pain_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Jaw_Pain_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Tinnitus_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Tinnitus_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Tinnitus_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Rapid_Heart_Beat_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Rapid_Heart_Beat_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Rapid_Heart_Beat_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Chest_Pain_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Chest_Pain_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Chest_Pain_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Loss_of_Appetite_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Loss_of_Appetite_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Loss_of_Appetite_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Blood_Disorder_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Blood_Disorder_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Blood_Disorder_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Excessive_Thirst_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Excessive_Thirst_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Excessive_Thirst_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Chronic_Cough_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Chronic_Cough_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Chronic_Cough_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Chronic_Sinusitis_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Chronic_Sinusitis_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Chronic_Sinusitis_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_General_Fatigue_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_General_Fatigue_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_General_Fatigue_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Painful_Urination_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Painful_Urination_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Painful_Urination_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Frequent_Urination_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Frequent_Urination_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Frequent_Urination_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Abdominal_Pain_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Abdominal_Pain_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Abdominal_Pain_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Difficulty_in_Swallowing_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Difficulty_in_Swallowing_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Difficulty_in_Swallowing_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Depression_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Depression_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Depression_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_High_Blood_Pressure_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_High_Blood_Pressure_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_High_Blood_Pressure_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Angina_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Angina_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Angina_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Heart_Attack_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Heart_Attack_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Heart_Attack_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Stroke_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Stroke_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Stroke_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Asthma_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Asthma_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Asthma_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Cancer_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Cancer_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Cancer_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Emphysema_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Emphysema_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Emphysema_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Arthritis_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Arthritis_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Arthritis_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Diabetes_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Diabetes_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Diabetes_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Ulcer_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Ulcer_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Ulcer_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Bladder_Infection_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Bladder_Infection_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Bladder_Infection_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Present_Colitis_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Present_Colitis_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Present_Colitis_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Neck_Pain_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Neck_Pain_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Neck_Pain_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Middle_Back_Pain_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Middle_Back_Pain_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Middle_Back_Pain_FlagColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
