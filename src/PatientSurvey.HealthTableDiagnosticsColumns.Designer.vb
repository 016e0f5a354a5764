Option Strict Off
Option Explicit On

Partial Public Class PatientSurvey
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Patient_HealthDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodPreasureDate10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodPreasureDate10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodPreasureReadingA1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodPreasureReadingA1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodPreasureReadingA2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodPreasureReadingA2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodPreasureReadingA3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodPreasureReadingA3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodPreasureReadingA4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodPreasureReadingA4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodPreasureReadingA5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodPreasureReadingA5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodPreasureReadingA6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodPreasureReadingA6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodPreasureReadingA7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodPreasureReadingA7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodPreasureReadingA8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodPreasureReadingA8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodPreasureReadingA9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodPreasureReadingA9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodPreasureReadingA10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodPreasureReadingA10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodPreasureReadingB1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodPreasureReadingB1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodPreasureReadingB2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodPreasureReadingB2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodPreasureReadingB3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodPreasureReadingB3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodPreasureReadingB4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodPreasureReadingB4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodPreasureReadingB5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodPreasureReadingB5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodPreasureReadingB6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodPreasureReadingB6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodPreasureReadingB7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodPreasureReadingB7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodPreasureReadingB8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodPreasureReadingB8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodPreasureReadingB9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodPreasureReadingB9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodPreasureReadingB10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodPreasureReadingB10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodSugarDate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodSugarDate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodSugarDate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodSugarDate2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodSugarDate3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodSugarDate3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodSugarDate4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodSugarDate4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodSugarDate5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodSugarDate5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodSugarDate6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodSugarDate6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodSugarDate7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodSugarDate7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodSugarDate8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodSugarDate8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodSugarDate9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodSugarDate9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodSugarDate10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodSugarDate10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodSugarReading1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodSugarReading1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodSugarReading2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodSugarReading2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodSugarReading3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodSugarReading3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodSugarReading4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodSugarReading4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodSugarReading5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodSugarReading5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodSugarReading6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodSugarReading6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodSugarReading7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodSugarReading7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodSugarReading8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodSugarReading8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodSugarReading9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodSugarReading9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BloodSugarReading10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBloodSugarReading10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholesterolDate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholesterolDate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholesterolDate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholesterolDate2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholesterolDate3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholesterolDate3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholesterolDate4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholesterolDate4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholesterolDate5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholesterolDate5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholesterolDate6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholesterolDate6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholesterolDate7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholesterolDate7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholesterolDate8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholesterolDate8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholesterolDate9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholesterolDate9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholesterolDate10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholesterolDate10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholesterolLDL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholesterolLDL1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholesterolLDL2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholesterolLDL2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholesterolLDL3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholesterolLDL3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholesterolLDL4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholesterolLDL4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholesterolLDL5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholesterolLDL5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholesterolLDL6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholesterolLDL6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholesterolLDL7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholesterolLDL7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholesterolLDL8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholesterolLDL8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholesterolLDL9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholesterolLDL9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholesterolLDL10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholesterolLDL10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholesterolHDL1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholesterolHDL1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholesterolHDL2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholesterolHDL2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholesterolHDL3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholesterolHDL3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholesterolHDL4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholesterolHDL4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholesterolHDL5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholesterolHDL5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholesterolHDL6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholesterolHDL6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholesterolHDL7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholesterolHDL7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholesterolHDL8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholesterolHDL8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholesterolHDL9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholesterolHDL9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CholesterolHDL10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCholesterolHDL10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSADate1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSADate1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSADate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSADate2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSADate3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSADate3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSADate4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSADate4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSADate5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSADate5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSADate6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSADate6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSADate7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSADate7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSADate8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSADate8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSADate9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSADate9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSADate10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSADate10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSAReading1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSAReading1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSAReading2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSAReading2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSAReading3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSAReading3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSAReading4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSAReading4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSAReading5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSAReading5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSAReading6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSAReading6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSAReading7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSAReading7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSAReading8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSAReading8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSAReading9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSAReading9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PSAReading10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPSAReading10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Major_Complaints_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMajor_Complaints_3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As Patient_HealthRow
            Get
                Return CType(Me.Rows(index),Patient_HealthRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPatient_HealthRow(ByVal row As Patient_HealthRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
