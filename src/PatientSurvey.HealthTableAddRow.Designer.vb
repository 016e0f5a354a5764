Partial Public Class PatientSurvey
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Patient_HealthDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPatient_HealthRow( _
                    ByVal Major_Complaints As String,  _
                    ByVal Present_Neck_Pain_Flag As Boolean,  _
                    ByVal Present_Middle_Back_Pain_Flag As Boolean,  _
                    ByVal Present_Low_Back_Pain_Flag As Boolean,  _
                    ByVal Present_Headache_Flag As Boolean,  _
                    ByVal Present_Dizziness_Flag As Boolean,  _
                    ByVal Present_Convulsions_Flag As Boolean,  _
                    ByVal Present_Fainting_Visual_Disturbances_Nausea_Flag As Boolean,  _
                    ByVal Present_Shoulder_Pain_Flag As Boolean,  _
                    ByVal Present_Pain_in_upper_arms_or_elbows_Flag As Boolean,  _
                    ByVal Present_Hand_Pain_Flag As Boolean,  _
                    ByVal Present_Pain_in_upper_leg_or_hip_Flag As Boolean,  _
                    ByVal Present_Pain_in_lower_leg_or_knee_Flag As Boolean,  _
                    ByVal Present_Pain_in_Ankle_or_foot_Flag As Boolean,  _
                    ByVal Present_Swelling_Stiffness_of_Joints_Flag As Boolean,  _
                    ByVal Present_Jaw_Pain_Flag As Boolean,  _
                    ByVal Present_Tinnitus_Flag As Boolean,  _
                    ByVal Present_Rapid_Heart_Beat_Flag As Boolean,  _
                    ByVal Present_Chest_Pain_Flag As Boolean,  _
                    ByVal Present_Loss_of_Appetite_Flag As Boolean,  _
                    ByVal Present_Blood_Disorder_Flag As Boolean,  _
                    ByVal Present_Excessive_Thirst_Flag As Boolean,  _
                    ByVal Present_Chronic_Cough_Flag As Boolean,  _
                    ByVal Present_Chronic_Sinusitis_Flag As Boolean,  _
                    ByVal Present_General_Fatigue_Flag As Boolean,  _
                    ByVal Present_Painful_Urination_Flag As Boolean,  _
                    ByVal Present_Frequent_Urination_Flag As Boolean,  _
                    ByVal Present_Abdominal_Pain_Flag As Boolean,  _
                    ByVal Present_Difficulty_in_Swallowing_Flag As Boolean,  _
                    ByVal Present_Depression_Flag As Boolean,  _
                    ByVal Present_High_Blood_Pressure_Flag As Boolean,  _
                    ByVal Present_Angina_Flag As Boolean,  _
                    ByVal Present_Heart_Attack_Flag As Boolean,  _
                    ByVal Present_Stroke_Flag As Boolean,  _
                    ByVal Present_Asthma_Flag As Boolean,  _
                    ByVal Present_Cancer_Flag As Boolean,  _
                    ByVal Present_Emphysema_Flag As Boolean,  _
                    ByVal Present_Arthritis_Flag As Boolean,  _
                    ByVal Present_Diabetes_Flag As Boolean,  _
                    ByVal Present_Ulcer_Flag As Boolean,  _
                    ByVal Present_Bladder_Infection_Flag As Boolean,  _
                    ByVal Present_Colitis_Flag As Boolean,  _
                    ByVal Past_Neck_Pain_Flag As Boolean,  _
                    ByVal Past_Middle_Back_Pain_Flag As Boolean,  _
                    ByVal Past_Low_Back_Pain_Flag As Boolean,  _
                    ByVal Past_Headache_Flag As Boolean,  _
                    ByVal Past_Dizziness_Flag As Boolean,  _
                    ByVal Past_Convulsions_Flag As Boolean,  _
                    ByVal Past_Fainting_Visual_Disturbances_Nausea_Flag As Boolean,  _
                    ByVal Past_Shoulder_Pain_Flag As Boolean,  _
                    ByVal Past_Pain_in_upper_arms_or_elbows_Flag As Boolean,  _
                    ByVal Past_Hand_Pain_Flag As Boolean,  _
                    ByVal Past_Pain_in_upper_leg_or_hip_Flag As Boolean,  _
                    ByVal Past_Pain_in_lower_leg_or_knee_Flag As Boolean,  _
                    ByVal Past_Pain_in_Ankle_or_foot_Flag As Boolean,  _
                    ByVal Past_Swelling_Stiffness_of_Joints_Flag As Boolean,  _
                    ByVal Past_Jaw_Pain_Flag As Boolean,  _
                    ByVal Past_Tinnitus_Flag As Boolean,  _
                    ByVal Past_Rapid_Heart_Beat_Flag As Boolean,  _
                    ByVal Past_Chest_Pain_Flag As Boolean,  _
                    ByVal Past_Loss_of_Appetite_Flag As Boolean,  _
                    ByVal Past_Blood_Disorder_Flag As Boolean,  _
                    ByVal Past_Excessive_Thirst_Flag As Boolean,  _
                    ByVal Past_Chronic_Cough_Flag As Boolean,  _
                    ByVal Past_Chronic_Sinusitis_Flag As Boolean,  _
                    ByVal Past_General_Fatigue_Flag As Boolean,  _
                    ByVal Past_Painful_Urination_Flag As Boolean,  _
                    ByVal Past_Frequent_Urination_Flag As Boolean,  _
                    ByVal Past_Abdominal_Pain_Flag As Boolean,  _
                    ByVal Past_Difficulty_in_Swallowing_Flag As Boolean,  _
                    ByVal Past_Depression_Flag As Boolean,  _
                    ByVal Past_High_Blood_Pressure_Flag As Boolean,  _
                    ByVal Past_Angina_Flag As Boolean,  _
                    ByVal Past_Heart_Attack_Flag As Boolean,  _
                    ByVal Past_Stroke_Flag As Boolean,  _
                    ByVal Past_Asthma_Flag As Boolean,  _
                    ByVal Past_Cancer_Flag As Boolean,  _
                    ByVal Past_Emphysema_Flag As Boolean,  _
                    ByVal Past_Arthritis_Flag As Boolean,  _
                    ByVal Past_Diabetes_Flag As Boolean,  _
                    ByVal Past_Ulcer_Flag As Boolean,  _
                    ByVal Past_Bladder_Infection_Flag As Boolean,  _
                    ByVal Past_Colitis_Flag As Boolean,  _
                    ByVal Current_Pain_Sharp_Shooting_Flag As Boolean,  _
                    ByVal Current_Pain_Sharp_Dull_Flag As Boolean,  _
                    ByVal Current_Pain_Aches_Flag As Boolean,  _
                    ByVal Current_Pain_Dull_Flag As Boolean,  _
                    ByVal Current_Pain_Soreness_Flag As Boolean,  _
                    ByVal Current_Pain_Weakness_Flag As Boolean,  _
                    ByVal Current_Pain_Throbbing_Gnawing_Flag As Boolean,  _
                    ByVal Current_Pain_Shooting_Flag As Boolean,  _
                    ByVal Current_Pain_Numbness_Flag As String,  _
                    ByVal Current_Pain_Gripping_Constricting_Flag As Boolean,  _
                    ByVal Current_Pain_Burning_Flag As Boolean,  _
                    ByVal Current_Pain_Tingling_Flag As Boolean,  _
                    ByVal Problem_Began As String,  _
                    ByVal Describe_how_your_problem_began As String,  _
                    ByVal Treatement_Received_Surgery_Flag As Boolean,  _
                    ByVal Treatement_Received_Spinal_Injections_Flag As Boolean,  _
                    ByVal Treatement_Received_Physical_Therapy_Flag As Boolean,  _
                    ByVal Treatement_Received_Chiropractic_Flag As Boolean,  _
                    ByVal Treatement_Received_Medecine_Flag As Boolean,  _
                    ByVal _Treatement_Received_X_Ray_Flag As Boolean,  _
                    ByVal Treatement_Received_Acupucture_Flag As Boolean,  _
                    ByVal Treatement_Received_OccupationalTherapy_Flag As Boolean,  _
                    ByVal Treatement_Received_Other_Flag As Boolean,  _
                    ByVal Treatement_Received_Other As String,  _
                    ByVal Treated_previously_for_same_condition_Flag As Boolean,  _
                    ByVal Treated_previously_by_MD_Flag As Boolean,  _
                    ByVal Treated_previously_by_Chiropractor_Flag As Boolean,  _
                    ByVal Treated_previously_by_Physical_Therapist_Flag As Boolean,  _
                    ByVal Treated_previously_by_Occupational_Therapist_Flag As Boolean,  _
                    ByVal Treated_previously_by_Other_Flag As Boolean,  _
                    ByVal Treated_previously_by_Other As String,  _
                    ByVal Makes_Problem_Better_Nothing_Flag As Boolean,  _
                    ByVal Makes_Problem_Better_Lying_Down_Flag As Boolean,  _
                    ByVal Makes_problem_better_Walking_Flag As Boolean,  _
                    ByVal Makes_Problem_Better_Standing_Flag As Boolean,  _
                    ByVal Makes_Problem_Better_Sitting_Flag As Boolean,  _
                    ByVal Makes_Problem_Better_Movement_Exercise_Flag As Boolean,  _
                    ByVal Makes_Problem_Better_Inactivity_Flag As Boolean,  _
                    ByVal Makes_Problem_Better_Other_Flag As Boolean,  _
                    ByVal Makes_Problem_Better_Other As String,  _
                    ByVal Makes_Problem_Worse_Nothing_Flag As Boolean,  _
                    ByVal Makes_Problem_Worse_Lying_Down_Flag As Boolean,  _
                    ByVal Makes_Problem_Worse_Walking_Flag As Boolean,  _
                    ByVal Makes_Problem_Worse_Standing_Flag As Boolean,  _
                    ByVal Makes_Problem_Worse_Sitting_Flag As Boolean,  _
                    ByVal Makes_Problem_Worse_Movement_Exercise_Flag As Boolean,  _
                    ByVal Makes_Problem_Worse_Inactivity_Flag As Boolean,  _
                    ByVal Makes_Problem_Worse_Other_Flag As Boolean,  _
                    ByVal Makes_Problem_Worse_Other As String,  _
                    ByVal Do_you_work_Flag As Boolean,  _
                    ByVal Work_Type As String,  _
                    ByVal ComplaintsAffect As String,  _
                    ByVal ComplaintsAffectOther As String,  _
                    ByVal Currently_Taking_Medication_Flag As Boolean,  _
                    ByVal Currently_Taking_Medication As String,  _
                    ByVal Do_you_smoke_Flag As Boolean,  _
                    ByVal Smoke_packs_a_day As String,  _
                    ByVal Do_you_suffer_from_Allergies_Flag As Boolean,  _
                    ByVal Allergies As String,  _
                    ByVal Have_you_had_any_surgery_Flag As Boolean,  _
                    ByVal Surgeries As String,  _
                    ByVal Do_you_have_Drug_Allergies_Flag As Boolean,  _
                    ByVal Drug_Allergies As String,  _
                    ByVal Are_you_Pregnant As String,  _
                    ByVal Patients_Initials As String,  _
                    ByVal PhysicianName As String,  _
                    ByVal PracticeName As String,  _
                    ByVal PhysicianAddress As String,  _
                    ByVal PhysicianCity As String,  _
                    ByVal PhysicianState As String,  _
                    ByVal PhysicianZip As String,  _
                    ByVal PhysicianPhone As String,  _
                    ByVal PhysicianFax As String,  _
                    ByVal AddMedName1 As String,  _
                    ByVal AddMedPhone1 As String,  _
                    ByVal AddMedName2 As String,  _
                    ByVal AddMedPhone2 As String,  _
                    ByVal DentistName As String,  _
                    ByVal DentistAddress As String,  _
                    ByVal DentistCity As String,  _
                    ByVal DentistState As String,  _
                    ByVal DentistZip As String,  _
                    ByVal DentistPhone As String,  _
                    ByVal DentistFax As String,  _
                    ByVal DentalInsCompany As String,  _
                    ByVal ContactPhone As String,  _
                    ByVal AddDetName1 As String,  _
                    ByVal AddDetPhone1 As String,  _
                    ByVal AddDetName2 As String,  _
                    ByVal AddDetPhone2 As String,  _
                    ByVal AddMedName3 As String,  _
                    ByVal AddMedPhone3 As String,  _
                    ByVal AddMedName4 As String,  _
                    ByVal AddMedPhone4 As String,  _
                    ByVal AddOtherName1 As String,  _
                    ByVal AddOtherName2 As String,  _
                    ByVal AddOtherName3 As String,  _
                    ByVal AddOtherName4 As String,  _
                    ByVal AddOtherPhone1 As String,  _
                    ByVal AddOtherPhone2 As String,  _
                    ByVal AddOtherPhone3 As String,  _
                    ByVal DentistPracticeName As String,  _
                    ByVal AddOtherPhone4 As String,  _
                    ByVal Treatments As String,  _
                    ByVal BloodType As String,  _
                    ByVal BloodPreasureDate1 As String,  _
                    ByVal BloodPreasureDate2 As String,  _
                    ByVal BloodPreasureDate3 As String,  _
                    ByVal BloodPreasureDate4 As String,  _
                    ByVal BloodPreasureDate5 As String,  _
                    ByVal BloodPreasureDate6 As String,  _
                    ByVal BloodPreasureDate7 As String,  _
                    ByVal BloodPreasureDate8 As String,  _
                    ByVal BloodPreasureDate9 As String,  _
                    ByVal BloodPreasureDate10 As String,  _
                    ByVal BloodPreasureReadingA1 As String,  _
                    ByVal BloodPreasureReadingA2 As String,  _
                    ByVal BloodPreasureReadingA3 As String,  _
                    ByVal BloodPreasureReadingA4 As String,  _
                    ByVal BloodPreasureReadingA5 As String,  _
                    ByVal BloodPreasureReadingA6 As String,  _
                    ByVal BloodPreasureReadingA7 As String,  _
                    ByVal BloodPreasureReadingA8 As String,  _
                    ByVal BloodPreasureReadingA9 As String,  _
                    ByVal BloodPreasureReadingA10 As String,  _
                    ByVal BloodPreasureReadingB1 As String,  _
                    ByVal BloodPreasureReadingB2 As String,  _
                    ByVal BloodPreasureReadingB3 As String,  _
                    ByVal BloodPreasureReadingB4 As String,  _
                    ByVal BloodPreasureReadingB5 As String,  _
                    ByVal BloodPreasureReadingB6 As String,  _
                    ByVal BloodPreasureReadingB7 As String,  _
                    ByVal BloodPreasureReadingB8 As String,  _
                    ByVal BloodPreasureReadingB9 As String,  _
                    ByVal BloodPreasureReadingB10 As String,  _
                    ByVal BloodSugarDate1 As String,  _
                    ByVal BloodSugarDate2 As String,  _
                    ByVal BloodSugarDate3 As String,  _
                    ByVal BloodSugarDate4 As String,  _
                    ByVal BloodSugarDate5 As String,  _
                    ByVal BloodSugarDate6 As String,  _
                    ByVal BloodSugarDate7 As String,  _
                    ByVal BloodSugarDate8 As String,  _
                    ByVal BloodSugarDate9 As String,  _
                    ByVal BloodSugarDate10 As String,  _
                    ByVal BloodSugarReading1 As String,  _
                    ByVal BloodSugarReading2 As String,  _
                    ByVal BloodSugarReading3 As String,  _
                    ByVal BloodSugarReading4 As String,  _
                    ByVal BloodSugarReading5 As String,  _
                    ByVal BloodSugarReading6 As String,  _
                    ByVal BloodSugarReading7 As String,  _
                    ByVal BloodSugarReading8 As String,  _
                    ByVal BloodSugarReading9 As String,  _
                    ByVal BloodSugarReading10 As String,  _
                    ByVal CholesterolDate1 As String,  _
                    ByVal CholesterolDate2 As String,  _
                    ByVal CholesterolDate3 As String,  _
                    ByVal CholesterolDate4 As String,  _
                    ByVal CholesterolDate5 As String,  _
                    ByVal CholesterolDate6 As String,  _
                    ByVal CholesterolDate7 As String,  _
                    ByVal CholesterolDate8 As String,  _
                    ByVal CholesterolDate9 As String,  _
                    ByVal CholesterolDate10 As String,  _
                    ByVal CholesterolLDL1 As String,  _
                    ByVal CholesterolLDL2 As String,  _
                    ByVal CholesterolLDL3 As String,  _
                    ByVal CholesterolLDL4 As String,  _
                    ByVal CholesterolLDL5 As String,  _
                    ByVal CholesterolLDL6 As String,  _
                    ByVal CholesterolLDL7 As String,  _
                    ByVal CholesterolLDL8 As String,  _
                    ByVal CholesterolLDL9 As String,  _
                    ByVal CholesterolLDL10 As String,  _
                    ByVal CholesterolHDL1 As String,  _
                    ByVal CholesterolHDL2 As String,  _
                    ByVal CholesterolHDL3 As String,  _
                    ByVal CholesterolHDL4 As String,  _
                    ByVal CholesterolHDL5 As String,  _
                    ByVal CholesterolHDL6 As String,  _
                    ByVal CholesterolHDL7 As String,  _
                    ByVal CholesterolHDL8 As String,  _
                    ByVal CholesterolHDL9 As String,  _
                    ByVal CholesterolHDL10 As String,  _
                    ByVal PSADate1 As String,  _
                    ByVal PSADate2 As String,  _
                    ByVal PSADate3 As String,  _
                    ByVal PSADate4 As String,  _
                    ByVal PSADate5 As String,  _
                    ByVal PSADate6 As String,  _
                    ByVal PSADate7 As String,  _
                    ByVal PSADate8 As String,  _
                    ByVal PSADate9 As String,  _
                    ByVal PSADate10 As String,  _
                    ByVal PSAReading1 As String,  _
                    ByVal PSAReading2 As String,  _
                    ByVal PSAReading3 As String,  _
                    ByVal PSAReading4 As String,  _
                    ByVal PSAReading5 As String,  _
                    ByVal PSAReading6 As String,  _
                    ByVal PSAReading7 As String,  _
                    ByVal PSAReading8 As String,  _
                    ByVal PSAReading9 As String,  _
                    ByVal PSAReading10 As String,  _
                    ByVal Major_Complaints_3 As String) As Patient_HealthRow
            Dim rowPatient_HealthRow As Patient_HealthRow = CType(Me.NewRow,Patient_HealthRow)
            Dim columnValuesArray() As Object = New Object() {Major_Complaints, Present_Neck_Pain_Flag, Present_Middle_Back_Pain_Flag, Present_Low_Back_Pain_Flag, Present_Headache_Flag, Present_Dizziness_Flag, Present_Convulsions_Flag, Present_Fainting_Visual_Disturbances_Nausea_Flag, Present_Shoulder_Pain_Flag, Present_Pain_in_upper_arms_or_elbows_Flag, Present_Hand_Pain_Flag, Present_Pain_in_upper_leg_or_hip_Flag, Present_Pain_in_lower_leg_or_knee_Flag, Present_Pain_in_Ankle_or_foot_Flag, Present_Swelling_Stiffness_of_Joints_Flag, Present_Jaw_Pain_Flag, Present_Tinnitus_Flag, Present_Rapid_Heart_Beat_Flag, Present_Chest_Pain_Flag, Present_Loss_of_Appetite_Flag, Present_Blood_Disorder_Flag, Present_Excessive_Thirst_Flag, Present_Chronic_Cough_Flag, Present_Chronic_Sinusitis_Flag, Present_General_Fatigue_Flag, Present_Painful_Urination_Flag, Present_Frequent_Urination_Flag, Present_Abdominal_Pain_Flag, Present_Difficulty_in_Swallowing_Flag, Present_Depression_Flag, Present_High_Blood_Pressure_Flag, Present_Angina_Flag, Present_Heart_Attack_Flag, Present_Stroke_Flag, Present_Asthma_Flag, Present_Cancer_Flag, Present_Emphysema_Flag, Present_Arthritis_Flag, Present_Diabetes_Flag, Present_Ulcer_Flag, Present_Bladder_Infection_Flag, Present_Colitis_Flag, Past_Neck_Pain_Flag, Past_Middle_Back_Pain_Flag, Past_Low_Back_Pain_Flag, Past_Headache_Flag, Past_Dizziness_Flag, Past_Convulsions_Flag, Past_Fainting_Visual_Disturbances_Nausea_Flag, Past_Shoulder_Pain_Flag, Past_Pain_in_upper_arms_or_elbows_Flag, Past_Hand_Pain_Flag, Past_Pain_in_upper_leg_or_hip_Flag, Past_Pain_in_lower_leg_or_knee_Flag, Past_Pain_in_Ankle_or_foot_Flag, Past_Swelling_Stiffness_of_Joints_Flag, Past_Jaw_Pain_Flag, Past_Tinnitus_Flag, Past_Rapid_Heart_Beat_Flag, Past_Chest_Pain_Flag, Past_Loss_of_Appetite_Flag, Past_Blood_Disorder_Flag, Past_Excessive_Thirst_Flag, Past_Chronic_Cough_Flag, Past_Chronic_Sinusitis_Flag, Past_General_Fatigue_Flag, Past_Painful_Urination_Flag, Past_Frequent_Urination_Flag, Past_Abdominal_Pain_Flag, Past_Difficulty_in_Swallowing_Flag, Past_Depression_Flag, Past_High_Blood_Pressure_Flag, Past_Angina_Flag, Past_Heart_Attack_Flag, Past_Stroke_Flag, Past_Asthma_Flag, Past_Cancer_Flag, Past_Emphysema_Flag, Past_Arthritis_Flag, Past_Diabetes_Flag, Past_Ulcer_Flag, Past_Bladder_Infection_Flag, Past_Colitis_Flag, Current_Pain_Sharp_Shooting_Flag, Current_Pain_Sharp_Dull_Flag, Current_Pain_Aches_Flag, Current_Pain_Dull_Flag, Current_Pain_Soreness_Flag, Current_Pain_Weakness_Flag, Current_Pain_Throbbing_Gnawing_Flag, Current_Pain_Shooting_Flag, Current_Pain_Numbness_Flag, Current_Pain_Gripping_Constricting_Flag, Current_Pain_Burning_Flag, Current_Pain_Tingling_Flag, Problem_Began, Describe_how_your_problem_began, Treatement_Received_Surgery_Flag, Treatement_Received_Spinal_Injections_Flag, Treatement_Received_Physical_Therapy_Flag, Treatement_Received_Chiropractic_Flag, Treatement_Received_Medecine_Flag, _Treatement_Received_X_Ray_Flag, Treatement_Received_Acupucture_Flag, Treatement_Received_OccupationalTherapy_Flag, Treatement_Received_Other_Flag, Treatement_Received_Other, Treated_previously_for_same_condition_Flag, Treated_previously_by_MD_Flag, Treated_previously_by_Chiropractor_Flag, Treated_previously_by_Physical_Therapist_Flag, Treated_previously_by_Occupational_Therapist_Flag, Treated_previously_by_Other_Flag, Treated_previously_by_Other, Makes_Problem_Better_Nothing_Flag, Makes_Problem_Better_Lying_Down_Flag, Makes_problem_better_Walking_Flag, Makes_Problem_Better_Standing_Flag, Makes_Problem_Better_Sitting_Flag, Makes_Problem_Better_Movement_Exercise_Flag, Makes_Problem_Better_Inactivity_Flag, Makes_Problem_Better_Other_Flag, Makes_Problem_Better_Other, Makes_Problem_Worse_Nothing_Flag, Makes_Problem_Worse_Lying_Down_Flag, Makes_Problem_Worse_Walking_Flag, Makes_Problem_Worse_Standing_Flag, Makes_Problem_Worse_Sitting_Flag, Makes_Problem_Worse_Movement_Exercise_Flag, Makes_Problem_Worse_Inactivity_Flag, Makes_Problem_Worse_Other_Flag, Makes_Problem_Worse_Other, Do_you_work_Flag, Work_Type, ComplaintsAffect, ComplaintsAffectOther, Currently_Taking_Medication_Flag, Currently_Taking_Medication, Do_you_smoke_Flag, Smoke_packs_a_day, Do_you_suffer_from_Allergies_Flag, Allergies, Have_you_had_any_surgery_Flag, Surgeries, Do_you_have_Drug_Allergies_Flag, Drug_Allergies, Are_you_Pregnant, Patients_Initials, PhysicianName, PracticeName, PhysicianAddress, PhysicianCity, PhysicianState, PhysicianZip, PhysicianPhone, PhysicianFax, AddMedName1, AddMedPhone1, AddMedName2, AddMedPhone2, DentistName, DentistAddress, DentistCity, DentistState, DentistZip, DentistPhone, DentistFax, DentalInsCompany, ContactPhone, AddDetName1, AddDetPhone1, AddDetName2, AddDetPhone2, AddMedName3, AddMedPhone3, AddMedName4, AddMedPhone4, AddOtherName1, AddOtherName2, AddOtherName3, AddOtherName4, AddOtherPhone1, AddOtherPhone2, AddOtherPhone3, DentistPracticeName, AddOtherPhone4, Treatments, BloodType, BloodPreasureDate1, BloodPreasureDate2, BloodPreasureDate3, BloodPreasureDate4, BloodPreasureDate5, BloodPreasureDate6, BloodPreasureDate7, BloodPreasureDate8, BloodPreasureDate9, BloodPreasureDate10, BloodPreasureReadingA1, BloodPreasureReadingA2, BloodPreasureReadingA3, BloodPreasureReadingA4, BloodPreasureReadingA5, BloodPreasureReadingA6, BloodPreasureReadingA7, BloodPreasureReadingA8, BloodPreasureReadingA9, BloodPreasureReadingA10, BloodPreasureReadingB1, BloodPreasureReadingB2, BloodPreasureReadingB3, BloodPreasureReadingB4, BloodPreasureReadingB5, BloodPreasureReadingB6, BloodPreasureReadingB7, BloodPreasureReadingB8, BloodPreasureReadingB9, BloodPreasureReadingB10, BloodSugarDate1, BloodSugarDate2, BloodSugarDate3, BloodSugarDate4, BloodSugarDate5, BloodSugarDate6, BloodSugarDate7, BloodSugarDate8, BloodSugarDate9, BloodSugarDate10, BloodSugarReading1, BloodSugarReading2, BloodSugarReading3, BloodSugarReading4, BloodSugarReading5, BloodSugarReading6, BloodSugarReading7, BloodSugarReading8, BloodSugarReading9, BloodSugarReading10, CholesterolDate1, CholesterolDate2, CholesterolDate3, CholesterolDate4, CholesterolDate5, CholesterolDate6, CholesterolDate7, CholesterolDate8, CholesterolDate9, CholesterolDate10, CholesterolLDL1, CholesterolLDL2, CholesterolLDL3, CholesterolLDL4, CholesterolLDL5, 
                        CholesterolLDL6, CholesterolLDL7, CholesterolLDL8, CholesterolLDL9, CholesterolLDL10, CholesterolHDL1, CholesterolHDL2, CholesterolHDL3, CholesterolHDL4, CholesterolHDL5, CholesterolHDL6, CholesterolHDL7, CholesterolHDL8, CholesterolHDL9, CholesterolHDL10, PSADate1, PSADate2, PSADate3, PSADate4, PSADate5, PSADate6, PSADate7, PSADate8, PSADate9, PSADate10, PSAReading1, PSAReading2, PSAReading3, PSAReading4, PSAReading5, PSAReading6, PSAReading7, PSAReading8, PSAReading9, PSAReading10, Major_Complaints_3}
            rowPatient_HealthRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPatient_HealthRow)
            Return rowPatient_HealthRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Patient_HealthDataTable = CType(MyBase.Clone,Patient_HealthDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Patient_HealthDataTable()
        End Function
        
    End Class
    
End Class
