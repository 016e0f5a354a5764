Partial Public Class PatientSurvey
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Patient_HealthRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddOtherName1Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.AddOtherName1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddOtherName1Null()
            Me(Me.tablePatient_Health.AddOtherName1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddOtherName2Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.AddOtherName2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddOtherName2Null()
            Me(Me.tablePatient_Health.AddOtherName2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddOtherName3Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.AddOtherName3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddOtherName3Null()
            Me(Me.tablePatient_Health.AddOtherName3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddOtherName4Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.AddOtherName4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddOtherName4Null()
            Me(Me.tablePatient_Health.AddOtherName4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddOtherPhone1Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.AddOtherPhone1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddOtherPhone1Null()
            Me(Me.tablePatient_Health.AddOtherPhone1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddOtherPhone2Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.AddOtherPhone2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddOtherPhone2Null()
            Me(Me.tablePatient_Health.AddOtherPhone2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddOtherPhone3Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.AddOtherPhone3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddOtherPhone3Null()
            Me(Me.tablePatient_Health.AddOtherPhone3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDentistPracticeNameNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.DentistPracticeNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDentistPracticeNameNull()
            Me(Me.tablePatient_Health.DentistPracticeNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddOtherPhone4Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.AddOtherPhone4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddOtherPhone4Null()
            Me(Me.tablePatient_Health.AddOtherPhone4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTreatmentsNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.TreatmentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTreatmentsNull()
            Me(Me.tablePatient_Health.TreatmentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodTypeNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodTypeNull()
            Me(Me.tablePatient_Health.BloodTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodPreasureDate1Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodPreasureDate1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodPreasureDate1Null()
            Me(Me.tablePatient_Health.BloodPreasureDate1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodPreasureDate2Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodPreasureDate2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodPreasureDate2Null()
            Me(Me.tablePatient_Health.BloodPreasureDate2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodPreasureDate3Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodPreasureDate3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodPreasureDate3Null()
            Me(Me.tablePatient_Health.BloodPreasureDate3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodPreasureDate4Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodPreasureDate4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodPreasureDate4Null()
            Me(Me.tablePatient_Health.BloodPreasureDate4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodPreasureDate5Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodPreasureDate5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodPreasureDate5Null()
            Me(Me.tablePatient_Health.BloodPreasureDate5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodPreasureDate6Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodPreasureDate6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodPreasureDate6Null()
            Me(Me.tablePatient_Health.BloodPreasureDate6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodPreasureDate7Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodPreasureDate7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodPreasureDate7Null()
            Me(Me.tablePatient_Health.BloodPreasureDate7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodPreasureDate8Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodPreasureDate8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodPreasureDate8Null()
            Me(Me.tablePatient_Health.BloodPreasureDate8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodPreasureDate9Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodPreasureDate9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodPreasureDate9Null()
            Me(Me.tablePatient_Health.BloodPreasureDate9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodPreasureDate10Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodPreasureDate10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodPreasureDate10Null()
            Me(Me.tablePatient_Health.BloodPreasureDate10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodPreasureReadingA1Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodPreasureReadingA1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodPreasureReadingA1Null()
            Me(Me.tablePatient_Health.BloodPreasureReadingA1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodPreasureReadingA2Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodPreasureReadingA2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodPreasureReadingA2Null()
            Me(Me.tablePatient_Health.BloodPreasureReadingA2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodPreasureReadingA3Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodPreasureReadingA3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodPreasureReadingA3Null()
            Me(Me.tablePatient_Health.BloodPreasureReadingA3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodPreasureReadingA4Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodPreasureReadingA4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodPreasureReadingA4Null()
            Me(Me.tablePatient_Health.BloodPreasureReadingA4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodPreasureReadingA5Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodPreasureReadingA5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodPreasureReadingA5Null()
            Me(Me.tablePatient_Health.BloodPreasureReadingA5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodPreasureReadingA6Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodPreasureReadingA6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodPreasureReadingA6Null()
            Me(Me.tablePatient_Health.BloodPreasureReadingA6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodPreasureReadingA7Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodPreasureReadingA7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodPreasureReadingA7Null()
            Me(Me.tablePatient_Health.BloodPreasureReadingA7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodPreasureReadingA8Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodPreasureReadingA8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodPreasureReadingA8Null()
            Me(Me.tablePatient_Health.BloodPreasureReadingA8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodPreasureReadingA9Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodPreasureReadingA9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodPreasureReadingA9Null()
            Me(Me.tablePatient_Health.BloodPreasureReadingA9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodPreasureReadingA10Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodPreasureReadingA10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodPreasureReadingA10Null()
            Me(Me.tablePatient_Health.BloodPreasureReadingA10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodPreasureReadingB1Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodPreasureReadingB1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodPreasureReadingB1Null()
            Me(Me.tablePatient_Health.BloodPreasureReadingB1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodPreasureReadingB2Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodPreasureReadingB2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodPreasureReadingB2Null()
            Me(Me.tablePatient_Health.BloodPreasureReadingB2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodPreasureReadingB3Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodPreasureReadingB3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodPreasureReadingB3Null()
            Me(Me.tablePatient_Health.BloodPreasureReadingB3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodPreasureReadingB4Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodPreasureReadingB4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodPreasureReadingB4Null()
            Me(Me.tablePatient_Health.BloodPreasureReadingB4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodPreasureReadingB5Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodPreasureReadingB5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodPreasureReadingB5Null()
            Me(Me.tablePatient_Health.BloodPreasureReadingB5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodPreasureReadingB6Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodPreasureReadingB6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodPreasureReadingB6Null()
            Me(Me.tablePatient_Health.BloodPreasureReadingB6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodPreasureReadingB7Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodPreasureReadingB7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodPreasureReadingB7Null()
            Me(Me.tablePatient_Health.BloodPreasureReadingB7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodPreasureReadingB8Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodPreasureReadingB8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodPreasureReadingB8Null()
            Me(Me.tablePatient_Health.BloodPreasureReadingB8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodPreasureReadingB9Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodPreasureReadingB9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodPreasureReadingB9Null()
            Me(Me.tablePatient_Health.BloodPreasureReadingB9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodPreasureReadingB10Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodPreasureReadingB10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodPreasureReadingB10Null()
            Me(Me.tablePatient_Health.BloodPreasureReadingB10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodSugarDate1Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodSugarDate1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodSugarDate1Null()
            Me(Me.tablePatient_Health.BloodSugarDate1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodSugarDate2Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodSugarDate2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodSugarDate2Null()
            Me(Me.tablePatient_Health.BloodSugarDate2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodSugarDate3Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodSugarDate3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodSugarDate3Null()
            Me(Me.tablePatient_Health.BloodSugarDate3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodSugarDate4Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodSugarDate4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodSugarDate4Null()
            Me(Me.tablePatient_Health.BloodSugarDate4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodSugarDate5Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodSugarDate5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodSugarDate5Null()
            Me(Me.tablePatient_Health.BloodSugarDate5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodSugarDate6Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodSugarDate6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodSugarDate6Null()
            Me(Me.tablePatient_Health.BloodSugarDate6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodSugarDate7Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodSugarDate7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodSugarDate7Null()
            Me(Me.tablePatient_Health.BloodSugarDate7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodSugarDate8Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodSugarDate8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodSugarDate8Null()
            Me(Me.tablePatient_Health.BloodSugarDate8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodSugarDate9Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodSugarDate9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodSugarDate9Null()
            Me(Me.tablePatient_Health.BloodSugarDate9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodSugarDate10Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodSugarDate10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodSugarDate10Null()
            Me(Me.tablePatient_Health.BloodSugarDate10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodSugarReading1Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodSugarReading1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodSugarReading1Null()
            Me(Me.tablePatient_Health.BloodSugarReading1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodSugarReading2Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodSugarReading2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodSugarReading2Null()
            Me(Me.tablePatient_Health.BloodSugarReading2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodSugarReading3Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodSugarReading3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodSugarReading3Null()
            Me(Me.tablePatient_Health.BloodSugarReading3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodSugarReading4Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodSugarReading4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodSugarReading4Null()
            Me(Me.tablePatient_Health.BloodSugarReading4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodSugarReading5Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodSugarReading5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodSugarReading5Null()
            Me(Me.tablePatient_Health.BloodSugarReading5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodSugarReading6Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodSugarReading6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodSugarReading6Null()
            Me(Me.tablePatient_Health.BloodSugarReading6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodSugarReading7Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodSugarReading7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodSugarReading7Null()
            Me(Me.tablePatient_Health.BloodSugarReading7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodSugarReading8Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodSugarReading8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodSugarReading8Null()
            Me(Me.tablePatient_Health.BloodSugarReading8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodSugarReading9Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodSugarReading9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodSugarReading9Null()
            Me(Me.tablePatient_Health.BloodSugarReading9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodSugarReading10Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.BloodSugarReading10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodSugarReading10Null()
            Me(Me.tablePatient_Health.BloodSugarReading10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesterolDate1Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.CholesterolDate1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesterolDate1Null()
            Me(Me.tablePatient_Health.CholesterolDate1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesterolDate2Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.CholesterolDate2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesterolDate2Null()
            Me(Me.tablePatient_Health.CholesterolDate2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesterolDate3Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.CholesterolDate3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesterolDate3Null()
            Me(Me.tablePatient_Health.CholesterolDate3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesterolDate4Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.CholesterolDate4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesterolDate4Null()
            Me(Me.tablePatient_Health.CholesterolDate4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesterolDate5Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.CholesterolDate5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesterolDate5Null()
            Me(Me.tablePatient_Health.CholesterolDate5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesterolDate6Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.CholesterolDate6Column)
        End Function
        
    End Class
    
End Class
