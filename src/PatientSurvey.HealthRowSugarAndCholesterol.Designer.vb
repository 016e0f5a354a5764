Option Strict Off
Option Explicit On

Partial Public Class PatientSurvey
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Patient_HealthRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodSugarDate2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodSugarDate2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodSugarDate2' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodSugarDate2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodSugarDate3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodSugarDate3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodSugarDate3' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodSugarDate3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodSugarDate4() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodSugarDate4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodSugarDate4' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodSugarDate4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodSugarDate5() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodSugarDate5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodSugarDate5' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodSugarDate5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodSugarDate6() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodSugarDate6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodSugarDate6' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodSugarDate6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodSugarDate7() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodSugarDate7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodSugarDate7' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodSugarDate7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodSugarDate8() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodSugarDate8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodSugarDate8' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodSugarDate8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodSugarDate9() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodSugarDate9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodSugarDate9' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodSugarDate9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodSugarDate10() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodSugarDate10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodSugarDate10' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodSugarDate10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodSugarReading1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodSugarReading1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodSugarReading1' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodSugarReading1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodSugarReading2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodSugarReading2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodSugarReading2' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodSugarReading2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodSugarReading3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodSugarReading3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodSugarReading3' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodSugarReading3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodSugarReading4() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodSugarReading4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodSugarReading4' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodSugarReading4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodSugarReading5() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodSugarReading5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodSugarReading5' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodSugarReading5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodSugarReading6() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodSugarReading6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodSugarReading6' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodSugarReading6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodSugarReading7() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodSugarReading7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodSugarReading7' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodSugarReading7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodSugarReading8() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodSugarReading8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodSugarReading8' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodSugarReading8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodSugarReading9() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodSugarReading9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodSugarReading9' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodSugarReading9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BloodSugarReading10() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.BloodSugarReading10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BloodSugarReading10' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.BloodSugarReading10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CholesterolDate1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.CholesterolDate1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CholesterolDate1' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.CholesterolDate1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CholesterolDate2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.CholesterolDate2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CholesterolDate2' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.CholesterolDate2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CholesterolDate3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.CholesterolDate3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CholesterolDate3' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.CholesterolDate3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CholesterolDate4() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.CholesterolDate4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CholesterolDate4' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.CholesterolDate4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CholesterolDate5() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.CholesterolDate5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CholesterolDate5' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.CholesterolDate5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CholesterolDate6() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.CholesterolDate6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CholesterolDate6' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.CholesterolDate6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CholesterolDate7() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.CholesterolDate7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CholesterolDate7' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.CholesterolDate7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CholesterolDate8() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.CholesterolDate8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CholesterolDate8' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.CholesterolDate8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CholesterolDate9() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.CholesterolDate9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CholesterolDate9' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.CholesterolDate9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CholesterolDate10() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.CholesterolDate10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CholesterolDate10' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.CholesterolDate10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CholesterolLDL1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.CholesterolLDL1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CholesterolLDL1' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.CholesterolLDL1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CholesterolLDL2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.CholesterolLDL2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CholesterolLDL2' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.CholesterolLDL2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CholesterolLDL3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.CholesterolLDL3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CholesterolLDL3' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.CholesterolLDL3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CholesterolLDL4() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.CholesterolLDL4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CholesterolLDL4' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.CholesterolLDL4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CholesterolLDL5() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.CholesterolLDL5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CholesterolLDL5' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.CholesterolLDL5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CholesterolLDL6() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.CholesterolLDL6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CholesterolLDL6' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.CholesterolLDL6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CholesterolLDL7() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.CholesterolLDL7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CholesterolLDL7' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.CholesterolLDL7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CholesterolLDL8() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.CholesterolLDL8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CholesterolLDL8' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.CholesterolLDL8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CholesterolLDL9() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.CholesterolLDL9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CholesterolLDL9' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.CholesterolLDL9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CholesterolLDL10() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.CholesterolLDL10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CholesterolLDL10' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.CholesterolLDL10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CholesterolHDL1() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.CholesterolHDL1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CholesterolHDL1' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.CholesterolHDL1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CholesterolHDL2() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.CholesterolHDL2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CholesterolHDL2' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.CholesterolHDL2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CholesterolHDL3() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.CholesterolHDL3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CholesterolHDL3' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.CholesterolHDL3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CholesterolHDL4() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.CholesterolHDL4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CholesterolHDL4' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.CholesterolHDL4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CholesterolHDL5() As String
            Get
                Try 
                    Return CType(Me(Me.tablePatient_Health.CholesterolHDL5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CholesterolHDL5' in table 'Patient Health' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePatient_Health.CholesterolHDL5Column) = value
            End Set
        End Property
        
    End Class
    
End Class
