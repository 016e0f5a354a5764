Partial Public Class PatientSurvey
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Patient_HealthRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Makes_Problem_Better_Movement_Exercise_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Makes_Problem_Better_Movement_Exercise_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Makes_Problem_Better_Movement_Exercise_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Makes_Problem_Better_Inactivity_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Makes_Problem_Better_Inactivity_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Makes_Problem_Better_Inactivity_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Makes_Problem_Better_Other_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Makes_Problem_Better_Other_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Makes_Problem_Better_Other_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Makes_Problem_Better_Other() As String
            Get
                Return CType(Me(Me.tablePatient_Health.Makes_Problem_Better_OtherColumn),String)
            End Get
            Set
                Me(Me.tablePatient_Health.Makes_Problem_Better_OtherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Makes_Problem_Worse_Nothing_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Makes_Problem_Worse_Nothing_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Makes_Problem_Worse_Nothing_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Makes_Problem_Worse_Lying_Down_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Makes_Problem_Worse_Lying_Down_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Makes_Problem_Worse_Lying_Down_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Makes_Problem_Worse_Walking_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Makes_Problem_Worse_Walking_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Makes_Problem_Worse_Walking_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Makes_Problem_Worse_Standing_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Makes_Problem_Worse_Standing_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Makes_Problem_Worse_Standing_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Makes_Problem_Worse_Sitting_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Makes_Problem_Worse_Sitting_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Makes_Problem_Worse_Sitting_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Makes_Problem_Worse_Movement_Exercise_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Makes_Problem_Worse_Movement_Exercise_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Makes_Problem_Worse_Movement_Exercise_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Makes_Problem_Worse_Inactivity_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Makes_Problem_Worse_Inactivity_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Makes_Problem_Worse_Inactivity_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Makes_Problem_Worse_Other_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Makes_Problem_Worse_Other_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Makes_Problem_Worse_Other_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Makes_Problem_Worse_Other() As String
            Get
                Return CType(Me(Me.tablePatient_Health.Makes_Problem_Worse_OtherColumn),String)
            End Get
            Set
                Me(Me.tablePatient_Health.Makes_Problem_Worse_OtherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Do_you_work_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Do_you_work_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Do_you_work_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Work_Type() As String
            Get
                Return CType(Me(Me.tablePatient_Health.Work_TypeColumn),String)
            End Get
            Set
                Me(Me.tablePatient_Health.Work_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ComplaintsAffect() As String
            Get
                Return CType(Me(Me.tablePatient_Health.ComplaintsAffectColumn),String)
            End Get
            Set
                Me(Me.tablePatient_Health.ComplaintsAffectColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ComplaintsAffectOther() As String
            Get
                Return CType(Me(Me.tablePatient_Health.ComplaintsAffectOtherColumn),String)
            End Get
            Set
                Me(Me.tablePatient_Health.ComplaintsAffectOtherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Currently_Taking_Medication_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Currently_Taking_Medication_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Currently_Taking_Medication_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Currently_Taking_Medication() As String
            Get
                Return CType(Me(Me.tablePatient_Health.Currently_Taking_MedicationColumn),String)
            End Get
            Set
                Me(Me.tablePatient_Health.Currently_Taking_MedicationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Do_you_smoke_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Do_you_smoke_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Do_you_smoke_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Smoke_packs_a_day() As String
            Get
                Return CType(Me(Me.tablePatient_Health.Smoke_packs_a_dayColumn),String)
            End Get
            Set
                Me(Me.tablePatient_Health.Smoke_packs_a_dayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Do_you_suffer_from_Allergies_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Do_you_suffer_from_Allergies_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Do_you_suffer_from_Allergies_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Allergies() As String
            Get
                Return CType(Me(Me.tablePatient_Health.AllergiesColumn),String)
            End Get
            Set
                Me(Me.tablePatient_Health.AllergiesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Have_you_had_any_surgery_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Have_you_had_any_surgery_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Have_you_had_any_surgery_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Surgeries() As String
            Get
                Return CType(Me(Me.tablePatient_Health.SurgeriesColumn),String)
            End Get
            Set
                Me(Me.tablePatient_Health.SurgeriesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Do_you_have_Drug_Allergies_Flag() As Boolean
            Get
                Return CType(Me(Me.tablePatient_Health.Do_you_have_Drug_Allergies_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tablePatient_Health.Do_you_have_Drug_Allergies_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Drug_Allergies() As String
            Get
                Return CType(Me(Me.tablePatient_Health.Drug_AllergiesColumn),String)
            End Get
            Set
                Me(Me.tablePatient_Health.Drug_AllergiesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Are_you_Pregnant() As String
            Get
                Return CType(Me(Me.tablePatient_Health.Are_you_PregnantColumn),String)
            End Get
            Set
                Me(Me.tablePatient_Health.Are_you_PregnantColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Patients_Initials() As String
            Get
                Return CType(Me(Me.tablePatient_Health.Patients_InitialsColumn),String)
            End Get
            Set
                Me(Me.tablePatient_Health.Patients_InitialsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PhysicianName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.PhysicianNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhysicianName' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.PhysicianNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PracticeName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.PracticeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PracticeName' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.PracticeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PhysicianAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.PhysicianAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhysicianAddress' in table 'Patient Health' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.PhysicianAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PhysicianCity() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.PhysicianCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhysicianCity' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.PhysicianCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PhysicianState() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.PhysicianStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhysicianState' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.PhysicianStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PhysicianZip() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.PhysicianZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhysicianZip' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.PhysicianZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PhysicianPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.PhysicianPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhysicianPhone' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.PhysicianPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PhysicianFax() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.PhysicianFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhysicianFax' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.PhysicianFaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddMedName1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.AddMedName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddMedName1' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.AddMedName1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddMedPhone1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.AddMedPhone1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddMedPhone1' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.AddMedPhone1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddMedName2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.AddMedName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddMedName2' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.AddMedName2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddMedPhone2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.AddMedPhone2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddMedPhone2' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.AddMedPhone2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DentistName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.DentistNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DentistName' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.DentistNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DentistAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.DentistAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DentistAddress' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.DentistAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DentistCity() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.DentistCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DentistCity' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.DentistCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DentistState() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.DentistStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DentistState' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.DentistStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DentistZip() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.DentistZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DentistZip' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.DentistZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DentistPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.DentistPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DentistPhone' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.DentistPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DentistFax() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.DentistFaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DentistFax' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.DentistFaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DentalInsCompany() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.DentalInsCompanyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DentalInsCompany' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.DentalInsCompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContactPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.ContactPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContactPhone' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.ContactPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddDetName1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.AddDetName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddDetName1' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.AddDetName1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddDetPhone1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.AddDetPhone1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddDetPhone1' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.AddDetPhone1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddDetName2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.AddDetName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddDetName2' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.AddDetName2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddDetPhone2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.AddDetPhone2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddDetPhone2' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.AddDetPhone2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddMedName3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.AddMedName3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddMedName3' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.AddMedName3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddMedPhone3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.AddMedPhone3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddMedPhone3' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.AddMedPhone3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddMedName4() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.AddMedName4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddMedName4' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.AddMedName4Column) = value
            End Set
        End Property
        
    End Class
    
End Class
