Option Strict Off
Option Explicit On

Partial Public Class PatientSurvey
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Patient_HealthDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Low_Back_Pain_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Low_Back_Pain_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Headache_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Headache_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Dizziness_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Dizziness_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Convulsions_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Convulsions_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Fainting_Visual_Disturbances_Nausea_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Fainting_Visual_Disturbances_Nausea_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Shoulder_Pain_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Shoulder_Pain_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Pain_in_upper_arms_or_elbows_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Pain_in_upper_arms_or_elbows_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Hand_Pain_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Hand_Pain_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Pain_in_upper_leg_or_hip_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Pain_in_upper_leg_or_hip_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Pain_in_lower_leg_or_knee_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Pain_in_lower_leg_or_knee_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Pain_in_Ankle_or_foot_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Pain_in_Ankle_or_foot_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Swelling_Stiffness_of_Joints_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Swelling_Stiffness_of_Joints_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Jaw_Pain_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Jaw_Pain_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Tinnitus_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Tinnitus_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Rapid_Heart_Beat_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Rapid_Heart_Beat_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Chest_Pain_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Chest_Pain_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Loss_of_Appetite_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Loss_of_Appetite_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Blood_Disorder_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Blood_Disorder_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Excessive_Thirst_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Excessive_Thirst_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Chronic_Cough_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Chronic_Cough_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Chronic_Sinusitis_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Chronic_Sinusitis_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_General_Fatigue_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_General_Fatigue_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Painful_Urination_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Painful_Urination_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Frequent_Urination_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Frequent_Urination_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Abdominal_Pain_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Abdominal_Pain_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Difficulty_in_Swallowing_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Difficulty_in_Swallowing_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Depression_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Depression_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_High_Blood_Pressure_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_High_Blood_Pressure_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Angina_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Angina_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Heart_Attack_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Heart_Attack_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Stroke_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Stroke_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Asthma_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Asthma_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Cancer_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Cancer_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Emphysema_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Emphysema_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Arthritis_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Arthritis_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Diabetes_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Diabetes_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Ulcer_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Ulcer_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Bladder_Infection_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Bladder_Infection_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Past_Colitis_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPast_Colitis_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Current_Pain_Sharp_Shooting_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrent_Pain_Sharp_Shooting_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Current_Pain_Sharp_Dull_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrent_Pain_Sharp_Dull_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Current_Pain_Aches_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrent_Pain_Aches_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Current_Pain_Dull_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrent_Pain_Dull_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Current_Pain_Soreness_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrent_Pain_Soreness_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Current_Pain_Weakness_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrent_Pain_Weakness_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Current_Pain_Throbbing_Gnawing_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrent_Pain_Throbbing_Gnawing_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Current_Pain_Shooting_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrent_Pain_Shooting_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Current_Pain_Numbness_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrent_Pain_Numbness_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Current_Pain_Gripping_Constricting_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrent_Pain_Gripping_Constricting_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Current_Pain_Burning_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrent_Pain_Burning_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Current_Pain_Tingling_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrent_Pain_Tingling_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Problem_BeganColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProblem_Began
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Describe_how_your_problem_beganColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescribe_how_your_problem_began
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Treatement_Received_Surgery_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTreatement_Received_Surgery_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Treatement_Received_Spinal_Injections_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTreatement_Received_Spinal_Injections_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Treatement_Received_Physical_Therapy_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTreatement_Received_Physical_Therapy_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Treatement_Received_Chiropractic_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTreatement_Received_Chiropractic_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Treatement_Received_Medecine_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTreatement_Received_Medecine_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _Treatement_Received_X_Ray_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnTreatement_Received_X_Ray_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Treatement_Received_Acupucture_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTreatement_Received_Acupucture_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Treatement_Received_OccupationalTherapy_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTreatement_Received_OccupationalTherapy_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Treatement_Received_Other_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTreatement_Received_Other_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Treatement_Received_OtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTreatement_Received_Other
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Treated_previously_for_same_condition_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTreated_previously_for_same_condition_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Treated_previously_by_MD_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTreated_previously_by_MD_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Treated_previously_by_Chiropractor_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTreated_previously_by_Chiropractor_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Treated_previously_by_Physical_Therapist_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTreated_previously_by_Physical_Therapist_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Treated_previously_by_Occupational_Therapist_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTreated_previously_by_Occupational_Therapist_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Treated_previously_by_Other_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTreated_previously_by_Other_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Treated_previously_by_OtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTreated_previously_by_Other
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Makes_Problem_Better_Nothing_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMakes_Problem_Better_Nothing_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Makes_Problem_Better_Lying_Down_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMakes_Problem_Better_Lying_Down_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Makes_problem_better_Walking_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMakes_problem_better_Walking_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Makes_Problem_Better_Standing_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMakes_Problem_Better_Standing_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Makes_Problem_Better_Sitting_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMakes_Problem_Better_Sitting_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Makes_Problem_Better_Movement_Exercise_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMakes_Problem_Better_Movement_Exercise_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Makes_Problem_Better_Inactivity_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMakes_Problem_Better_Inactivity_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Makes_Problem_Better_Other_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMakes_Problem_Better_Other_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Makes_Problem_Better_OtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMakes_Problem_Better_Other
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Makes_Problem_Worse_Nothing_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMakes_Problem_Worse_Nothing_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Makes_Problem_Worse_Lying_Down_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMakes_Problem_Worse_Lying_Down_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Makes_Problem_Worse_Walking_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMakes_Problem_Worse_Walking_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Makes_Problem_Worse_Standing_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMakes_Problem_Worse_Standing_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Makes_Problem_Worse_Sitting_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMakes_Problem_Worse_Sitting_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Makes_Problem_Worse_Movement_Exercise_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMakes_Problem_Worse_Movement_Exercise_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Makes_Problem_Worse_Inactivity_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMakes_Problem_Worse_Inactivity_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Makes_Problem_Worse_Other_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMakes_Problem_Worse_Other_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Makes_Problem_Worse_OtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMakes_Problem_Worse_Other
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Do_you_work_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDo_you_work_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Work_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWork_Type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ComplaintsAffectColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplaintsAffect
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ComplaintsAffectOtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComplaintsAffectOther
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Currently_Taking_Medication_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrently_Taking_Medication_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Currently_Taking_MedicationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurrently_Taking_Medication
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Do_you_smoke_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDo_you_smoke_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Smoke_packs_a_dayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmoke_packs_a_day
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Do_you_suffer_from_Allergies_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDo_you_suffer_from_Allergies_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AllergiesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAllergies
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Have_you_had_any_surgery_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHave_you_had_any_surgery_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SurgeriesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSurgeries
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Do_you_have_Drug_Allergies_FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDo_you_have_Drug_Allergies_Flag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Drug_AllergiesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrug_Allergies
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Are_you_PregnantColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAre_you_Pregnant
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Patients_InitialsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatients_Initials
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhysicianNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhysicianName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PracticeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPracticeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhysicianAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhysicianAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhysicianCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhysicianCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhysicianStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhysicianState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhysicianZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhysicianZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhysicianPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhysicianPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhysicianFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhysicianFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddMedName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddMedName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddMedPhone1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddMedPhone1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddMedName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddMedName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddMedPhone2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddMedPhone2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DentistNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDentistName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DentistAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDentistAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DentistCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDentistCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DentistStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDentistState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DentistZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDentistZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DentistPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDentistPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DentistFaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDentistFax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DentalInsCompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDentalInsCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContactPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddDetName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddDetName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddDetPhone1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddDetPhone1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddDetName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddDetName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddDetPhone2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddDetPhone2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddMedName3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddMedName3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddMedPhone3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddMedPhone3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddMedName4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddMedName4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddMedPhone4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddMedPhone4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddOtherName1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddOtherName1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddOtherName2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddOtherName2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddOtherName3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddOtherName3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddOtherName4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddOtherName4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddOtherPhone1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddOtherPhone1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddOtherPhone2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddOtherPhone2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddOtherPhone3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddOtherPhone3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DentistPracticeNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDentistPracticeName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddOtherPhone4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddOtherPhone4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TreatmentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTreatments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodPreasureDate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodPreasureDate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodPreasureDate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodPreasureDate2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodPreasureDate3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodPreasureDate3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodPreasureDate4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodPreasureDate4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodPreasureDate5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodPreasureDate5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodPreasureDate6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodPreasureDate6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodPreasureDate7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodPreasureDate7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodPreasureDate8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodPreasureDate8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodPreasureDate9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodPreasureDate9
            End Get
        End Property
        
    End Class
    
End Class
