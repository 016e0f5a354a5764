Option Strict Off
Option Explicit On

Partial Public Class PatientSurvey
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Patient_HealthRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Low_Back_Pain_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Low_Back_Pain_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Low_Back_Pain_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Headache_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Headache_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Headache_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Dizziness_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Dizziness_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Dizziness_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Convulsions_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Convulsions_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Convulsions_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Fainting_Visual_Disturbances_Nausea_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Fainting_Visual_Disturbances_Nausea_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Fainting_Visual_Disturbances_Nausea_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Shoulder_Pain_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Shoulder_Pain_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Shoulder_Pain_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Pain_in_upper_arms_or_elbows_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Pain_in_upper_arms_or_elbows_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Pain_in_upper_arms_or_elbows_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Hand_Pain_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Hand_Pain_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Hand_Pain_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Pain_in_upper_leg_or_hip_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Pain_in_upper_leg_or_hip_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Pain_in_upper_leg_or_hip_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Pain_in_lower_leg_or_knee_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Pain_in_lower_leg_or_knee_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Pain_in_lower_leg_or_knee_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Pain_in_Ankle_or_foot_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Pain_in_Ankle_or_foot_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Pain_in_Ankle_or_foot_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Swelling_Stiffness_of_Joints_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Swelling_Stiffness_of_Joints_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Swelling_Stiffness_of_Joints_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Jaw_Pain_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Jaw_Pain_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Jaw_Pain_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Tinnitus_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Tinnitus_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Tinnitus_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Rapid_Heart_Beat_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Rapid_Heart_Beat_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Rapid_Heart_Beat_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Chest_Pain_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Chest_Pain_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Chest_Pain_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Loss_of_Appetite_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Loss_of_Appetite_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Loss_of_Appetite_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Blood_Disorder_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Blood_Disorder_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Blood_Disorder_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Excessive_Thirst_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Excessive_Thirst_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Excessive_Thirst_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Chronic_Cough_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Chronic_Cough_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Chronic_Cough_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Chronic_Sinusitis_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Chronic_Sinusitis_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Chronic_Sinusitis_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_General_Fatigue_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_General_Fatigue_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_General_Fatigue_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Painful_Urination_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Painful_Urination_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Painful_Urination_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Frequent_Urination_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Frequent_Urination_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Frequent_Urination_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Abdominal_Pain_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Abdominal_Pain_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Abdominal_Pain_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Difficulty_in_Swallowing_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Difficulty_in_Swallowing_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Difficulty_in_Swallowing_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Depression_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Depression_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Depression_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_High_Blood_Pressure_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_High_Blood_Pressure_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_High_Blood_Pressure_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Angina_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Angina_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Angina_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Heart_Attack_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Heart_Attack_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Heart_Attack_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Stroke_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Stroke_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Stroke_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Asthma_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Asthma_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Asthma_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Cancer_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Cancer_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Cancer_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Emphysema_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Emphysema_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Emphysema_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Arthritis_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Arthritis_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Arthritis_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Diabetes_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Diabetes_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Diabetes_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Ulcer_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Ulcer_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Ulcer_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Bladder_Infection_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Bladder_Infection_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Bladder_Infection_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past_Colitis_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Past_Colitis_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Past_Colitis_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Current_Pain_Sharp_Shooting_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Current_Pain_Sharp_Shooting_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Current_Pain_Sharp_Shooting_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Current_Pain_Sharp_Dull_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Current_Pain_Sharp_Dull_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Current_Pain_Sharp_Dull_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Current_Pain_Aches_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Current_Pain_Aches_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Current_Pain_Aches_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Current_Pain_Dull_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Current_Pain_Dull_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Current_Pain_Dull_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Current_Pain_Soreness_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Current_Pain_Soreness_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Current_Pain_Soreness_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Current_Pain_Weakness_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Current_Pain_Weakness_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Current_Pain_Weakness_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Current_Pain_Throbbing_Gnawing_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Current_Pain_Throbbing_Gnawing_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Current_Pain_Throbbing_Gnawing_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Current_Pain_Shooting_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Current_Pain_Shooting_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Current_Pain_Shooting_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Current_Pain_Numbness_Flag() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.Current_Pain_Numbness_FlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Current Pain Numbness Flag' in table 'Patient Health' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.Current_Pain_Numbness_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Current_Pain_Gripping_Constricting_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Current_Pain_Gripping_Constricting_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Current_Pain_Gripping_Constricting_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Current_Pain_Burning_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Current_Pain_Burning_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Current_Pain_Burning_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Current_Pain_Tingling_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Current_Pain_Tingling_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Current_Pain_Tingling_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Problem_Began() As String
            Get
                Return CType(Me(Me.tablePatient_Health.Problem_BeganColumn),String)
            End Get
            Set
                Me(Me.tablePatient_Health.Problem_BeganColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Describe_how_your_problem_began() As String
            Get
                Return CType(Me(Me.tablePatient_Health.Describe_how_your_problem_beganColumn),String)
            End Get
            Set
                Me(Me.tablePatient_Health.Describe_how_your_problem_beganColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Treatement_Received_Surgery_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Treatement_Received_Surgery_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Treatement_Received_Surgery_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Treatement_Received_Spinal_Injections_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Treatement_Received_Spinal_Injections_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Treatement_Received_Spinal_Injections_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Treatement_Received_Physical_Therapy_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Treatement_Received_Physical_Therapy_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Treatement_Received_Physical_Therapy_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Treatement_Received_Chiropractic_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Treatement_Received_Chiropractic_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Treatement_Received_Chiropractic_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Treatement_Received_Medecine_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Treatement_Received_Medecine_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Treatement_Received_Medecine_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Treatement_Received_X_Ray_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health._Treatement_Received_X_Ray_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health._Treatement_Received_X_Ray_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Treatement_Received_Acupucture_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Treatement_Received_Acupucture_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Treatement_Received_Acupucture_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Treatement_Received_OccupationalTherapy_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Treatement_Received_OccupationalTherapy_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Treatement_Received_OccupationalTherapy_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Treatement_Received_Other_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Treatement_Received_Other_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Treatement_Received_Other_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Treatement_Received_Other() As String
            Get
                Return CType(Me(Me.tablePatient_Health.Treatement_Received_OtherColumn),String)
            End Get
            Set
                Me(Me.tablePatient_Health.Treatement_Received_OtherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Treated_previously_for_same_condition_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Treated_previously_for_same_condition_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Treated_previously_for_same_condition_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Treated_previously_by_MD_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Treated_previously_by_MD_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Treated_previously_by_MD_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Treated_previously_by_Chiropractor_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Treated_previously_by_Chiropractor_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Treated_previously_by_Chiropractor_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Treated_previously_by_Physical_Therapist_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Treated_previously_by_Physical_Therapist_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Treated_previously_by_Physical_Therapist_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Treated_previously_by_Occupational_Therapist_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Treated_previously_by_Occupational_Therapist_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Treated_previously_by_Occupational_Therapist_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Treated_previously_by_Other_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Treated_previously_by_Other_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Treated_previously_by_Other_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Treated_previously_by_Other() As String
            Get
                Return CType(Me(Me.tablePatient_Health.Treated_previously_by_OtherColumn),String)
            End Get
            Set
                Me(Me.tablePatient_Health.Treated_previously_by_OtherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Makes_Problem_Better_Nothing_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Makes_Problem_Better_Nothing_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Makes_Problem_Better_Nothing_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Makes_Problem_Better_Lying_Down_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Makes_Problem_Better_Lying_Down_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Makes_Problem_Better_Lying_Down_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Makes_problem_better_Walking_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Makes_problem_better_Walking_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Makes_problem_better_Walking_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Makes_Problem_Better_Standing_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Makes_Problem_Better_Standing_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Makes_Problem_Better_Standing_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Makes_Problem_Better_Sitting_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Makes_Problem_Better_Sitting_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Makes_Problem_Better_Sitting_FlagColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
