Partial Public Class PatientSurvey
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Patient_HealthRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddMedPhone4() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.AddMedPhone4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddMedPhone4' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.AddMedPhone4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddOtherName1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.AddOtherName1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddOtherName1' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.AddOtherName1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddOtherName2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.AddOtherName2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddOtherName2' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.AddOtherName2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddOtherName3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.AddOtherName3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddOtherName3' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.AddOtherName3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddOtherName4() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.AddOtherName4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddOtherName4' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.AddOtherName4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddOtherPhone1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.AddOtherPhone1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddOtherPhone1' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.AddOtherPhone1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddOtherPhone2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.AddOtherPhone2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddOtherPhone2' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.AddOtherPhone2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddOtherPhone3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.AddOtherPhone3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddOtherPhone3' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.AddOtherPhone3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DentistPracticeName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.DentistPracticeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DentistPracticeName' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.DentistPracticeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddOtherPhone4() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.AddOtherPhone4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddOtherPhone4' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.AddOtherPhone4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Treatments() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.TreatmentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Treatments' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.TreatmentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodType() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodType' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodPreasureDate1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodPreasureDate1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodPreasureDate1' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodPreasureDate1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodPreasureDate2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodPreasureDate2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodPreasureDate2' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodPreasureDate2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodPreasureDate3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodPreasureDate3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodPreasureDate3' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodPreasureDate3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodPreasureDate4() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodPreasureDate4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodPreasureDate4' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodPreasureDate4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodPreasureDate5() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodPreasureDate5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodPreasureDate5' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodPreasureDate5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodPreasureDate6() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodPreasureDate6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodPreasureDate6' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodPreasureDate6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodPreasureDate7() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodPreasureDate7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodPreasureDate7' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodPreasureDate7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodPreasureDate8() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodPreasureDate8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodPreasureDate8' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodPreasureDate8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodPreasureDate9() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodPreasureDate9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodPreasureDate9' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodPreasureDate9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodPreasureDate10() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodPreasureDate10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodPreasureDate10' in table 'Patient Health' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodPreasureDate10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodPreasureReadingA1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodPreasureReadingA1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodPreasureReadingA1' in table 'Patient Health' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodPreasureReadingA1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodPreasureReadingA2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodPreasureReadingA2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodPreasureReadingA2' in table 'Patient Health' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodPreasureReadingA2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodPreasureReadingA3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodPreasureReadingA3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodPreasureReadingA3' in table 'Patient Health' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodPreasureReadingA3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodPreasureReadingA4() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodPreasureReadingA4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodPreasureReadingA4' in table 'Patient Health' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodPreasureReadingA4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodPreasureReadingA5() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodPreasureReadingA5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodPreasureReadingA5' in table 'Patient Health' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodPreasureReadingA5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodPreasureReadingA6() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodPreasureReadingA6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodPreasureReadingA6' in table 'Patient Health' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodPreasureReadingA6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodPreasureReadingA7() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodPreasureReadingA7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodPreasureReadingA7' in table 'Patient Health' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodPreasureReadingA7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodPreasureReadingA8() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodPreasureReadingA8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodPreasureReadingA8' in table 'Patient Health' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodPreasureReadingA8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodPreasureReadingA9() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodPreasureReadingA9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodPreasureReadingA9' in table 'Patient Health' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodPreasureReadingA9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodPreasureReadingA10() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodPreasureReadingA10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodPreasureReadingA10' in table 'Patient Health' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodPreasureReadingA10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodPreasureReadingB1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodPreasureReadingB1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodPreasureReadingB1' in table 'Patient Health' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodPreasureReadingB1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodPreasureReadingB2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodPreasureReadingB2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodPreasureReadingB2' in table 'Patient Health' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodPreasureReadingB2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodPreasureReadingB3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodPreasureReadingB3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodPreasureReadingB3' in table 'Patient Health' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodPreasureReadingB3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodPreasureReadingB4() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodPreasureReadingB4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodPreasureReadingB4' in table 'Patient Health' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodPreasureReadingB4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodPreasureReadingB5() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodPreasureReadingB5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodPreasureReadingB5' in table 'Patient Health' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodPreasureReadingB5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodPreasureReadingB6() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodPreasureReadingB6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodPreasureReadingB6' in table 'Patient Health' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodPreasureReadingB6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodPreasureReadingB7() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodPreasureReadingB7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodPreasureReadingB7' in table 'Patient Health' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodPreasureReadingB7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodPreasureReadingB8() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodPreasureReadingB8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodPreasureReadingB8' in table 'Patient Health' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodPreasureReadingB8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodPreasureReadingB9() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodPreasureReadingB9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodPreasureReadingB9' in table 'Patient Health' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodPreasureReadingB9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodPreasureReadingB10() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodPreasureReadingB10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodPreasureReadingB10' in table 'Patient Health' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodPreasureReadingB10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodSugarDate1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodSugarDate1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodSugarDate1' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodSugarDate1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
