Partial Public Class PatientSurvey
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Patient_HealthDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnMajor_Complaints As Global.System.Data.DataColumn
        
        Private columnPresent_Neck_Pain_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Middle_Back_Pain_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Low_Back_Pain_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Headache_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Dizziness_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Convulsions_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Fainting_Visual_Disturbances_Nausea_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Shoulder_Pain_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Pain_in_upper_arms_or_elbows_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Hand_Pain_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Pain_in_upper_leg_or_hip_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Pain_in_lower_leg_or_knee_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Pain_in_Ankle_or_foot_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Swelling_Stiffness_of_Joints_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Jaw_Pain_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Tinnitus_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Rapid_Heart_Beat_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Chest_Pain_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Loss_of_Appetite_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Blood_Disorder_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Excessive_Thirst_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Chronic_Cough_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Chronic_Sinusitis_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_General_Fatigue_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Painful_Urination_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Frequent_Urination_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Abdominal_Pain_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Difficulty_in_Swallowing_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Depression_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_High_Blood_Pressure_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Angina_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Heart_Attack_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Stroke_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Asthma_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Cancer_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Emphysema_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Arthritis_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Diabetes_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Ulcer_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Bladder_Infection_Flag As Global.System.Data.DataColumn
        
        Private columnPresent_Colitis_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Neck_Pain_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Middle_Back_Pain_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Low_Back_Pain_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Headache_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Dizziness_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Convulsions_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Fainting_Visual_Disturbances_Nausea_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Shoulder_Pain_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Pain_in_upper_arms_or_elbows_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Hand_Pain_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Pain_in_upper_leg_or_hip_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Pain_in_lower_leg_or_knee_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Pain_in_Ankle_or_foot_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Swelling_Stiffness_of_Joints_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Jaw_Pain_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Tinnitus_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Rapid_Heart_Beat_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Chest_Pain_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Loss_of_Appetite_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Blood_Disorder_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Excessive_Thirst_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Chronic_Cough_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Chronic_Sinusitis_Flag As Global.System.Data.DataColumn
        
        Private columnPast_General_Fatigue_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Painful_Urination_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Frequent_Urination_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Abdominal_Pain_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Difficulty_in_Swallowing_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Depression_Flag As Global.System.Data.DataColumn
        
        Private columnPast_High_Blood_Pressure_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Angina_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Heart_Attack_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Stroke_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Asthma_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Cancer_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Emphysema_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Arthritis_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Diabetes_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Ulcer_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Bladder_Infection_Flag As Global.System.Data.DataColumn
        
        Private columnPast_Colitis_Flag As Global.System.Data.DataColumn
        
        Private columnCurrent_Pain_Sharp_Shooting_Flag As Global.System.Data.DataColumn
        
        Private columnCurrent_Pain_Sharp_Dull_Flag As Global.System.Data.DataColumn
        
        Private columnCurrent_Pain_Aches_Flag As Global.System.Data.DataColumn
        
        Private columnCurrent_Pain_Dull_Flag As Global.System.Data.DataColumn
        
        Private columnCurrent_Pain_Soreness_Flag As Global.System.Data.DataColumn
        
        Private columnCurrent_Pain_Weakness_Flag As Global.System.Data.DataColumn
        
        Private columnCurrent_Pain_Throbbing_Gnawing_Flag As Global.System.Data.DataColumn
        
        Private columnCurrent_Pain_Shooting_Flag As Global.System.Data.DataColumn
        
        Private columnCurrent_Pain_Numbness_Flag As Global.System.Data.DataColumn
        
        Private columnCurrent_Pain_Gripping_Constricting_Flag As Global.System.Data.DataColumn
        
        Private columnCurrent_Pain_Burning_Flag As Global.System.Data.DataColumn
        
        Private columnCurrent_Pain_Tingling_Flag As Global.System.Data.DataColumn
        
        Private columnProblem_Began As Global.System.Data.DataColumn
        
        Private columnDescribe_how_your_problem_began As Global.System.Data.DataColumn
        
        Private columnTreatement_Received_Surgery_Flag As Global.System.Data.DataColumn
        
        Private columnTreatement_Received_Spinal_Injections_Flag As Global.System.Data.DataColumn
        
        Private columnTreatement_Received_Physical_Therapy_Flag As Global.System.Data.DataColumn
        
        Private columnTreatement_Received_Chiropractic_Flag As Global.System.Data.DataColumn
        
        Private columnTreatement_Received_Medecine_Flag As Global.System.Data.DataColumn
        
        Private _columnTreatement_Received_X_Ray_Flag As Global.System.Data.DataColumn
        
        Private columnTreatement_Received_Acupucture_Flag As Global.System.Data.DataColumn
        
        Private columnTreatement_Received_OccupationalTherapy_Flag As Global.System.Data.DataColumn
        
        Private columnTreatement_Received_Other_Flag As Global.System.Data.DataColumn
        
        Private columnTreatement_Received_Other As Global.System.Data.DataColumn
        
        Private columnTreated_previously_for_same_condition_Flag As Global.System.Data.DataColumn
        
        Private columnTreated_previously_by_MD_Flag As Global.System.Data.DataColumn
        
        Private columnTreated_previously_by_Chiropractor_Flag As Global.System.Data.DataColumn
        
        Private columnTreated_previously_by_Physical_Therapist_Flag As Global.System.Data.DataColumn
        
        Private columnTreated_previously_by_Occupational_Therapist_Flag As Global.System.Data.DataColumn
        
        Private columnTreated_previously_by_Other_Flag As Global.System.Data.DataColumn
        
        Private columnTreated_previously_by_Other As Global.System.Data.DataColumn
        
        Private columnMakes_Problem_Better_Nothing_Flag As Global.System.Data.DataColumn
        
        Private columnMakes_Problem_Better_Lying_Down_Flag As Global.System.Data.DataColumn
        
        Private columnMakes_problem_better_Walking_Flag As Global.System.Data.DataColumn
        
        Private columnMakes_Problem_Better_Standing_Flag As Global.System.Data.DataColumn
        
        Private columnMakes_Problem_Better_Sitting_Flag As Global.System.Data.DataColumn
        
        Private columnMakes_Problem_Better_Movement_Exercise_Flag As Global.System.Data.DataColumn
        
        Private columnMakes_Problem_Better_Inactivity_Flag As Global.System.Data.DataColumn
        
        Private columnMakes_Problem_Better_Other_Flag As Global.System.Data.DataColumn
        
        Private columnMakes_Problem_Better_Other As Global.System.Data.DataColumn
        
        Private columnMakes_Problem_Worse_Nothing_Flag As Global.System.Data.DataColumn
        
        Private columnMakes_Problem_Worse_Lying_Down_Flag As Global.System.Data.DataColumn
        
        Private columnMakes_Problem_Worse_Walking_Flag As Global.System.Data.DataColumn
        
        Private columnMakes_Problem_Worse_Standing_Flag As Global.System.Data.DataColumn
        
        Private columnMakes_Problem_Worse_Sitting_Flag As Global.System.Data.DataColumn
        
        Private columnMakes_Problem_Worse_Movement_Exercise_Flag As Global.System.Data.DataColumn
        
        Private columnMakes_Problem_Worse_Inactivity_Flag As Global.System.Data.DataColumn
        
        Private columnMakes_Problem_Worse_Other_Flag As Global.System.Data.DataColumn
        
        Private columnMakes_Problem_Worse_Other As Global.System.Data.DataColumn
        
        Private columnDo_you_work_Flag As Global.System.Data.DataColumn
        
        Private columnWork_Type As Global.System.Data.DataColumn
        
        Private columnComplaintsAffect As Global.System.Data.DataColumn
        
        Private columnComplaintsAffectOther As Global.System.Data.DataColumn
        
        Private columnCurrently_Taking_Medication_Flag As Global.System.Data.DataColumn
        
        Private columnCurrently_Taking_Medication As Global.System.Data.DataColumn
        
        Private columnDo_you_smoke_Flag As Global.System.Data.DataColumn
        
        Private columnSmoke_packs_a_day As Global.System.Data.DataColumn
        
        Private columnDo_you_suffer_from_Allergies_Flag As Global.System.Data.DataColumn
        
        Private columnAllergies As Global.System.Data.DataColumn
        
        Private columnHave_you_had_any_surgery_Flag As Global.System.Data.DataColumn
        
        Private columnSurgeries As Global.System.Data.DataColumn
        
        Private columnDo_you_have_Drug_Allergies_Flag As Global.System.Data.DataColumn
        
        Private columnDrug_Allergies As Global.System.Data.DataColumn
        
        Private columnAre_you_Pregnant As Global.System.Data.DataColumn
        
        Private columnPatients_Initials As Global.System.Data.DataColumn
        
        Private columnPhysicianName As Global.System.Data.DataColumn
        
        Private columnPracticeName As Global.System.Data.DataColumn
        
        Private columnPhysicianAddress As Global.System.Data.DataColumn
        
        Private columnPhysicianCity As Global.System.Data.DataColumn
        
        Private columnPhysicianState As Global.System.Data.DataColumn
        
        Private columnPhysicianZip As Global.System.Data.DataColumn
        
        Private columnPhysicianPhone As Global.System.Data.DataColumn
        
        Private columnPhysicianFax As Global.System.Data.DataColumn
        
        Private columnAddMedName1 As Global.System.Data.DataColumn
        
        Private columnAddMedPhone1 As Global.System.Data.DataColumn
        
        Private columnAddMedName2 As Global.System.Data.DataColumn
        
        Private columnAddMedPhone2 As Global.System.Data.DataColumn
        
        Private columnDentistName As Global.System.Data.DataColumn
        
        Private columnDentistAddress As Global.System.Data.DataColumn
        
        Private columnDentistCity As Global.System.Data.DataColumn
        
        Private columnDentistState As Global.System.Data.DataColumn
        
        Private columnDentistZip As Global.System.Data.DataColumn
        
        Private columnDentistPhone As Global.System.Data.DataColumn
        
        Private columnDentistFax As Global.System.Data.DataColumn
        
        Private columnDentalInsCompany As Global.System.Data.DataColumn
        
        Private columnContactPhone As Global.System.Data.DataColumn
        
        Private columnAddDetName1 As Global.System.Data.DataColumn
        
        Private columnAddDetPhone1 As Global.System.Data.DataColumn
        
        Private columnAddDetName2 As Global.System.Data.DataColumn
        
        Private columnAddDetPhone2 As Global.System.Data.DataColumn
        
        Private columnAddMedName3 As Global.System.Data.DataColumn
        
        Private columnAddMedPhone3 As Global.System.Data.DataColumn
        
        Private columnAddMedName4 As Global.System.Data.DataColumn
        
        Private columnAddMedPhone4 As Global.System.Data.DataColumn
        
        Private columnAddOtherName1 As Global.System.Data.DataColumn
        
        Private columnAddOtherName2 As Global.System.Data.DataColumn
        
        Private columnAddOtherName3 As Global.System.Data.DataColumn
        
        Private columnAddOtherName4 As Global.System.Data.DataColumn
        
        Private columnAddOtherPhone1 As Global.System.Data.DataColumn
        
        Private columnAddOtherPhone2 As Global.System.Data.DataColumn
        
        Private columnAddOtherPhone3 As Global.System.Data.DataColumn
        
        Private columnDentistPracticeName As Global.System.Data.DataColumn
        
        Private columnAddOtherPhone4 As Global.System.Data.DataColumn
        
        Private columnTreatments As Global.System.Data.DataColumn
        
        Private columnBloodType As Global.System.Data.DataColumn
        
        Private columnBloodPreasureDate1 As Global.System.Data.DataColumn
        
        Private columnBloodPreasureDate2 As Global.System.Data.DataColumn
        
        Private columnBloodPreasureDate3 As Global.System.Data.DataColumn
        
        Private columnBloodPreasureDate4 As Global.System.Data.DataColumn
        
        Private columnBloodPreasureDate5 As Global.System.Data.DataColumn
        
        Private columnBloodPreasureDate6 As Global.System.Data.DataColumn
        
        Private columnBloodPreasureDate7 As Global.System.Data.DataColumn
        
        Private columnBloodPreasureDate8 As Global.System.Data.DataColumn
        
        Private columnBloodPreasureDate9 As Global.System.Data.DataColumn
        
        Private columnBloodPreasureDate10 As Global.System.Data.DataColumn
        
        Private columnBloodPreasureReadingA1 As Global.System.Data.DataColumn
        
        Private columnBloodPreasureReadingA2 As Global.System.Data.DataColumn
        
        Private columnBloodPreasureReadingA3 As Global.System.Data.DataColumn
        
        Private columnBloodPreasureReadingA4 As Global.System.Data.DataColumn
        
        Private columnBloodPreasureReadingA5 As Global.System.Data.DataColumn
        
        Private columnBloodPreasureReadingA6 As Global.System.Data.DataColumn
        
        Private columnBloodPreasureReadingA7 As Global.System.Data.DataColumn
        
        Private columnBloodPreasureReadingA8 As Global.System.Data.DataColumn
        
        Private columnBloodPreasureReadingA9 As Global.System.Data.DataColumn
        
        Private columnBloodPreasureReadingA10 As Global.System.Data.DataColumn
        
        Private columnBloodPreasureReadingB1 As Global.System.Data.DataColumn
        
        Private columnBloodPreasureReadingB2 As Global.System.Data.DataColumn
        
        Private columnBloodPreasureReadingB3 As Global.System.Data.DataColumn
        
        Private columnBloodPreasureReadingB4 As Global.System.Data.DataColumn
        
        Private columnBloodPreasureReadingB5 As Global.System.Data.DataColumn
        
        Private columnBloodPreasureReadingB6 As Global.System.Data.DataColumn
        
        Private columnBloodPreasureReadingB7 As Global.System.Data.DataColumn
        
        Private columnBloodPreasureReadingB8 As Global.System.Data.DataColumn
        
        Private columnBloodPreasureReadingB9 As Global.System.Data.DataColumn
        
        Private columnBloodPreasureReadingB10 As Global.System.Data.DataColumn
        
        Private columnBloodSugarDate1 As Global.System.Data.DataColumn
        
        Private columnBloodSugarDate2 As Global.System.Data.DataColumn
        
        Private columnBloodSugarDate3 As Global.System.Data.DataColumn
        
        Private columnBloodSugarDate4 As Global.System.Data.DataColumn
        
        Private columnBloodSugarDate5 As Global.System.Data.DataColumn
        
        Private columnBloodSugarDate6 As Global.System.Data.DataColumn
        
        Private columnBloodSugarDate7 As Global.System.Data.DataColumn
        
        Private columnBloodSugarDate8 As Global.System.Data.DataColumn
        
        Private columnBloodSugarDate9 As Global.System.Data.DataColumn
        
        Private columnBloodSugarDate10 As Global.System.Data.DataColumn
        
        Private columnBloodSugarReading1 As Global.System.Data.DataColumn
        
        Private columnBloodSugarReading2 As Global.System.Data.DataColumn
        
        Private columnBloodSugarReading3 As Global.System.Data.DataColumn
        
        Private columnBloodSugarReading4 As Global.System.Data.DataColumn
        
        Private columnBloodSugarReading5 As Global.System.Data.DataColumn
        
        Private columnBloodSugarReading6 As Global.System.Data.DataColumn
        
        Private columnBloodSugarReading7 As Global.System.Data.DataColumn
        
        Private columnBloodSugarReading8 As Global.System.Data.DataColumn
        
        Private columnBloodSugarReading9 As Global.System.Data.DataColumn
        
        Private columnBloodSugarReading10 As Global.System.Data.DataColumn
        
        Private columnCholesterolDate1 As Global.System.Data.DataColumn
        
        Private columnCholesterolDate2 As Global.System.Data.DataColumn
        
        Private columnCholesterolDate3 As Global.System.Data.DataColumn
        
        Private columnCholesterolDate4 As Global.System.Data.DataColumn
        
        Private columnCholesterolDate5 As Global.System.Data.DataColumn
        
        Private columnCholesterolDate6 As Global.System.Data.DataColumn
        
        Private columnCholesterolDate7 As Global.System.Data.DataColumn
        
        Private columnCholesterolDate8 As Global.System.Data.DataColumn
        
        Private columnCholesterolDate9 As Global.System.Data.DataColumn
        
        Private columnCholesterolDate10 As Global.System.Data.DataColumn
        
        Private columnCholesterolLDL1 As Global.System.Data.DataColumn
        
        Private columnCholesterolLDL2 As Global.System.Data.DataColumn
        
        Private columnCholesterolLDL3 As Global.System.Data.DataColumn
        
        Private columnCholesterolLDL4 As Global.System.Data.DataColumn
        
        Private columnCholesterolLDL5 As Global.System.Data.DataColumn
        
        Private columnCholesterolLDL6 As Global.System.Data.DataColumn
        
        Private columnCholesterolLDL7 As Global.System.Data.DataColumn
        
        Private columnCholesterolLDL8 As Global.System.Data.DataColumn
        
        Private columnCholesterolLDL9 As Global.System.Data.DataColumn
        
        Private columnCholesterolLDL10 As Global.System.Data.DataColumn
        
        Private columnCholesterolHDL1 As Global.System.Data.DataColumn
        
        Private columnCholesterolHDL2 As Global.System.Data.DataColumn
        
        Private columnCholesterolHDL3 As Global.System.Data.DataColumn
        
        Private columnCholesterolHDL4 As Global.System.Data.DataColumn
        
        Private columnCholesterolHDL5 As Global.System.Data.DataColumn
        
        Private columnCholesterolHDL6 As Global.System.Data.DataColumn
        
        Private columnCholesterolHDL7 As Global.System.Data.DataColumn
        
        Private columnCholesterolHDL8 As Global.System.Data.DataColumn
        
        Private columnCholesterolHDL9 As Global.System.Data.DataColumn
        
        Private columnCholesterolHDL10 As Global.System.Data.DataColumn
        
        Private columnPSADate1 As Global.System.Data.DataColumn
        
        Private columnPSADate2 As Global.System.Data.DataColumn
        
        Private columnPSADate3 As Global.System.Data.DataColumn
        
        Private columnPSADate4 As Global.System.Data.DataColumn
        
        Private columnPSADate5 As Global.System.Data.DataColumn
        
        Private columnPSADate6 As Global.System.Data.DataColumn
        
        Private columnPSADate7 As Global.System.Data.DataColumn
        
        Private columnPSADate8 As Global.System.Data.DataColumn
        
        Private columnPSADate9 As Global.System.Data.DataColumn
        
        Private columnPSADate10 As Global.System.Data.DataColumn
        
        Private columnPSAReading1 As Global.System.Data.DataColumn
        
        Private columnPSAReading2 As Global.System.Data.DataColumn
        
        Private columnPSAReading3 As Global.System.Data.DataColumn
        
        Private columnPSAReading4 As Global.System.Data.DataColumn
        
        Private columnPSAReading5 As Global.System.Data.DataColumn
        
        Private columnPSAReading6 As Global.System.Data.DataColumn
        
        Private columnPSAReading7 As Global.System.Data.DataColumn
        
        Private columnPSAReading8 As Global.System.Data.DataColumn
        
        Private columnPSAReading9 As Global.System.Data.DataColumn
        
        Private columnPSAReading10 As Global.System.Data.DataColumn
        
        Private columnMajor_Complaints_3 As Global.System.Data.DataColumn
        
        Public Event Patient_HealthRowChanging As Patient_HealthRowChangeEventHandler
        
        Public Event Patient_HealthRowChanged As Patient_HealthRowChangeEventHandler
        
        Public Event Patient_HealthRowDeleting As Patient_HealthRowChangeEventHandler
        
        Public Event Patient_HealthRowDeleted As Patient_HealthRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Patient Health"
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
        Public ReadOnly Property Major_ComplaintsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMajor_Complaints
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Neck_Pain_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Neck_Pain_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Middle_Back_Pain_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Middle_Back_Pain_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Low_Back_Pain_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Low_Back_Pain_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Headache_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Headache_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Dizziness_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Dizziness_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Convulsions_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Convulsions_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Fainting_Visual_Disturbances_Nausea_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Fainting_Visual_Disturbances_Nausea_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Shoulder_Pain_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Shoulder_Pain_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Pain_in_upper_arms_or_elbows_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Pain_in_upper_arms_or_elbows_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Hand_Pain_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Hand_Pain_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Pain_in_upper_leg_or_hip_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Pain_in_upper_leg_or_hip_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Pain_in_lower_leg_or_knee_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Pain_in_lower_leg_or_knee_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Pain_in_Ankle_or_foot_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Pain_in_Ankle_or_foot_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Swelling_Stiffness_of_Joints_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Swelling_Stiffness_of_Joints_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Jaw_Pain_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Jaw_Pain_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Tinnitus_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Tinnitus_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Rapid_Heart_Beat_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Rapid_Heart_Beat_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Chest_Pain_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Chest_Pain_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Loss_of_Appetite_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Loss_of_Appetite_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Blood_Disorder_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Blood_Disorder_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Excessive_Thirst_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Excessive_Thirst_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Chronic_Cough_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Chronic_Cough_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Chronic_Sinusitis_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Chronic_Sinusitis_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_General_Fatigue_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_General_Fatigue_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Painful_Urination_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Painful_Urination_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Frequent_Urination_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Frequent_Urination_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Abdominal_Pain_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Abdominal_Pain_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Difficulty_in_Swallowing_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Difficulty_in_Swallowing_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Depression_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Depression_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_High_Blood_Pressure_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_High_Blood_Pressure_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Angina_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Angina_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Heart_Attack_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Heart_Attack_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Stroke_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Stroke_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Asthma_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Asthma_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Cancer_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Cancer_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Emphysema_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Emphysema_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Arthritis_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Arthritis_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Diabetes_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Diabetes_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Ulcer_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Ulcer_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Bladder_Infection_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Bladder_Infection_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Present_Colitis_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPresent_Colitis_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Neck_Pain_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Neck_Pain_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Middle_Back_Pain_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Middle_Back_Pain_Flag
            End Get
        End Property
        
    End Class
    
End Class
