Option Strict Off
Option Explicit On

Partial Public Class PatientSurvey
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Patient_HealthRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CholesterolHDL6() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.CholesterolHDL6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CholesterolHDL6' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.CholesterolHDL6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CholesterolHDL7() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.CholesterolHDL7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CholesterolHDL7' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.CholesterolHDL7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CholesterolHDL8() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.CholesterolHDL8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CholesterolHDL8' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.CholesterolHDL8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CholesterolHDL9() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.CholesterolHDL9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CholesterolHDL9' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.CholesterolHDL9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CholesterolHDL10() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.CholesterolHDL10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CholesterolHDL10' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.CholesterolHDL10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSADate1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.PSADate1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSADate1' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.PSADate1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSADate2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.PSADate2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSADate2' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.PSADate2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSADate3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.PSADate3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSADate3' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.PSADate3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSADate4() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.PSADate4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSADate4' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.PSADate4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSADate5() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.PSADate5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSADate5' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.PSADate5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSADate6() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.PSADate6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSADate6' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.PSADate6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSADate7() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.PSADate7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSADate7' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.PSADate7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSADate8() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.PSADate8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSADate8' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.PSADate8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSADate9() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.PSADate9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSADate9' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.PSADate9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSADate10() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.PSADate10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSADate10' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.PSADate10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSAReading1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.PSAReading1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSAReading1' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.PSAReading1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSAReading2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.PSAReading2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSAReading2' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.PSAReading2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSAReading3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.PSAReading3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSAReading3' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.PSAReading3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSAReading4() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.PSAReading4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSAReading4' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.PSAReading4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSAReading5() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.PSAReading5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSAReading5' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.PSAReading5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSAReading6() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.PSAReading6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSAReading6' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.PSAReading6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSAReading7() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.PSAReading7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSAReading7' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.PSAReading7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSAReading8() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.PSAReading8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSAReading8' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.PSAReading8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSAReading9() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.PSAReading9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSAReading9' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.PSAReading9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PSAReading10() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.PSAReading10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PSAReading10' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.PSAReading10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Major_Complaints_3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.Major_Complaints_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Major Complaints 3' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.Major_Complaints_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrent_Pain_Numbness_FlagNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.Current_Pain_Numbness_FlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrent_Pain_Numbness_FlagNull()
            Me(Me.tablePatient_Health.Current_Pain_Numbness_FlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhysicianNameNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.PhysicianNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhysicianNameNull()
            Me(Me.tablePatient_Health.PhysicianNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPracticeNameNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.PracticeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPracticeNameNull()
            Me(Me.tablePatient_Health.PracticeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhysicianAddressNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.PhysicianAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhysicianAddressNull()
            Me(Me.tablePatient_Health.PhysicianAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhysicianCityNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.PhysicianCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhysicianCityNull()
            Me(Me.tablePatient_Health.PhysicianCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhysicianStateNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.PhysicianStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhysicianStateNull()
            Me(Me.tablePatient_Health.PhysicianStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhysicianZipNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.PhysicianZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhysicianZipNull()
            Me(Me.tablePatient_Health.PhysicianZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhysicianPhoneNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.PhysicianPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhysicianPhoneNull()
            Me(Me.tablePatient_Health.PhysicianPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhysicianFaxNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.PhysicianFaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhysicianFaxNull()
            Me(Me.tablePatient_Health.PhysicianFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddMedName1Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.AddMedName1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddMedName1Null()
            Me(Me.tablePatient_Health.AddMedName1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddMedPhone1Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.AddMedPhone1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddMedPhone1Null()
            Me(Me.tablePatient_Health.AddMedPhone1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddMedName2Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.AddMedName2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddMedName2Null()
            Me(Me.tablePatient_Health.AddMedName2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddMedPhone2Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.AddMedPhone2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddMedPhone2Null()
            Me(Me.tablePatient_Health.AddMedPhone2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDentistNameNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.DentistNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDentistNameNull()
            Me(Me.tablePatient_Health.DentistNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDentistAddressNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.DentistAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDentistAddressNull()
            Me(Me.tablePatient_Health.DentistAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDentistCityNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.DentistCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDentistCityNull()
            Me(Me.tablePatient_Health.DentistCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDentistStateNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.DentistStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDentistStateNull()
            Me(Me.tablePatient_Health.DentistStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDentistZipNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.DentistZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDentistZipNull()
            Me(Me.tablePatient_Health.DentistZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDentistPhoneNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.DentistPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDentistPhoneNull()
            Me(Me.tablePatient_Health.DentistPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDentistFaxNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.DentistFaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDentistFaxNull()
            Me(Me.tablePatient_Health.DentistFaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDentalInsCompanyNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.DentalInsCompanyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDentalInsCompanyNull()
            Me(Me.tablePatient_Health.DentalInsCompanyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactPhoneNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.ContactPhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactPhoneNull()
            Me(Me.tablePatient_Health.ContactPhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddDetName1Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.AddDetName1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddDetName1Null()
            Me(Me.tablePatient_Health.AddDetName1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddDetPhone1Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.AddDetPhone1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddDetPhone1Null()
            Me(Me.tablePatient_Health.AddDetPhone1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddDetName2Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.AddDetName2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddDetName2Null()
            Me(Me.tablePatient_Health.AddDetName2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddDetPhone2Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.AddDetPhone2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddDetPhone2Null()
            Me(Me.tablePatient_Health.AddDetPhone2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddMedName3Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.AddMedName3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddMedName3Null()
            Me(Me.tablePatient_Health.AddMedName3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddMedPhone3Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.AddMedPhone3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddMedPhone3Null()
            Me(Me.tablePatient_Health.AddMedPhone3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddMedName4Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.AddMedName4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddMedName4Null()
            Me(Me.tablePatient_Health.AddMedName4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddMedPhone4Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.AddMedPhone4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddMedPhone4Null()
            Me(Me.tablePatient_Health.AddMedPhone4Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
