Option Strict Off
Option Explicit On

Partial Public Class PatientSurvey
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Patient_HealthRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesterolDate6Null()
            Me(Me.tablePatient_Health.CholesterolDate6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesterolDate7Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.CholesterolDate7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesterolDate7Null()
            Me(Me.tablePatient_Health.CholesterolDate7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesterolDate8Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.CholesterolDate8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesterolDate8Null()
            Me(Me.tablePatient_Health.CholesterolDate8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesterolDate9Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.CholesterolDate9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesterolDate9Null()
            Me(Me.tablePatient_Health.CholesterolDate9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesterolDate10Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.CholesterolDate10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesterolDate10Null()
            Me(Me.tablePatient_Health.CholesterolDate10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesterolLDL1Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.CholesterolLDL1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesterolLDL1Null()
            Me(Me.tablePatient_Health.CholesterolLDL1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesterolLDL2Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.CholesterolLDL2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesterolLDL2Null()
            Me(Me.tablePatient_Health.CholesterolLDL2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesterolLDL3Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.CholesterolLDL3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesterolLDL3Null()
            Me(Me.tablePatient_Health.CholesterolLDL3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesterolLDL4Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.CholesterolLDL4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesterolLDL4Null()
            Me(Me.tablePatient_Health.CholesterolLDL4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesterolLDL5Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.CholesterolLDL5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesterolLDL5Null()
            Me(Me.tablePatient_Health.CholesterolLDL5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesterolLDL6Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.CholesterolLDL6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesterolLDL6Null()
            Me(Me.tablePatient_Health.CholesterolLDL6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesterolLDL7Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.CholesterolLDL7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesterolLDL7Null()
            Me(Me.tablePatient_Health.CholesterolLDL7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesterolLDL8Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.CholesterolLDL8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesterolLDL8Null()
            Me(Me.tablePatient_Health.CholesterolLDL8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesterolLDL9Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.CholesterolLDL9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesterolLDL9Null()
            Me(Me.tablePatient_Health.CholesterolLDL9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesterolLDL10Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.CholesterolLDL10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesterolLDL10Null()
            Me(Me.tablePatient_Health.CholesterolLDL10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesterolHDL1Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.CholesterolHDL1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesterolHDL1Null()
            Me(Me.tablePatient_Health.CholesterolHDL1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesterolHDL2Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.CholesterolHDL2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesterolHDL2Null()
            Me(Me.tablePatient_Health.CholesterolHDL2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesterolHDL3Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.CholesterolHDL3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesterolHDL3Null()
            Me(Me.tablePatient_Health.CholesterolHDL3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesterolHDL4Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.CholesterolHDL4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesterolHDL4Null()
            Me(Me.tablePatient_Health.CholesterolHDL4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesterolHDL5Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.CholesterolHDL5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesterolHDL5Null()
            Me(Me.tablePatient_Health.CholesterolHDL5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesterolHDL6Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.CholesterolHDL6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesterolHDL6Null()
            Me(Me.tablePatient_Health.CholesterolHDL6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesterolHDL7Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.CholesterolHDL7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesterolHDL7Null()
            Me(Me.tablePatient_Health.CholesterolHDL7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesterolHDL8Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.CholesterolHDL8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesterolHDL8Null()
            Me(Me.tablePatient_Health.CholesterolHDL8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesterolHDL9Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.CholesterolHDL9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesterolHDL9Null()
            Me(Me.tablePatient_Health.CholesterolHDL9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCholesterolHDL10Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.CholesterolHDL10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCholesterolHDL10Null()
            Me(Me.tablePatient_Health.CholesterolHDL10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSADate1Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.PSADate1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSADate1Null()
            Me(Me.tablePatient_Health.PSADate1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSADate2Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.PSADate2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSADate2Null()
            Me(Me.tablePatient_Health.PSADate2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSADate3Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.PSADate3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSADate3Null()
            Me(Me.tablePatient_Health.PSADate3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSADate4Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.PSADate4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSADate4Null()
            Me(Me.tablePatient_Health.PSADate4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSADate5Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.PSADate5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSADate5Null()
            Me(Me.tablePatient_Health.PSADate5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSADate6Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.PSADate6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSADate6Null()
            Me(Me.tablePatient_Health.PSADate6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSADate7Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.PSADate7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSADate7Null()
            Me(Me.tablePatient_Health.PSADate7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSADate8Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.PSADate8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSADate8Null()
            Me(Me.tablePatient_Health.PSADate8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSADate9Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.PSADate9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSADate9Null()
            Me(Me.tablePatient_Health.PSADate9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSADate10Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.PSADate10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSADate10Null()
            Me(Me.tablePatient_Health.PSADate10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSAReading1Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.PSAReading1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSAReading1Null()
            Me(Me.tablePatient_Health.PSAReading1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSAReading2Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.PSAReading2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSAReading2Null()
            Me(Me.tablePatient_Health.PSAReading2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSAReading3Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.PSAReading3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSAReading3Null()
            Me(Me.tablePatient_Health.PSAReading3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSAReading4Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.PSAReading4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSAReading4Null()
            Me(Me.tablePatient_Health.PSAReading4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSAReading5Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.PSAReading5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSAReading5Null()
            Me(Me.tablePatient_Health.PSAReading5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSAReading6Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.PSAReading6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSAReading6Null()
            Me(Me.tablePatient_Health.PSAReading6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSAReading7Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.PSAReading7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSAReading7Null()
            Me(Me.tablePatient_Health.PSAReading7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSAReading8Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.PSAReading8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSAReading8Null()
            Me(Me.tablePatient_Health.PSAReading8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSAReading9Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.PSAReading9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSAReading9Null()
            Me(Me.tablePatient_Health.PSAReading9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPSAReading10Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.PSAReading10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPSAReading10Null()
            Me(Me.tablePatient_Health.PSAReading10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMajor_Complaints_3Null() As Boolean
            Return Me.IsNull(Me.tablePatient_Health.Major_Complaints_3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMajor_Complaints_3Null()
            Me(Me.tablePatient_Health.Major_Complaints_3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Family_HistoryRow
        Inherits Global.System.Data.DataRow
        
        Private tableFamily_History As Family_HistoryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFamily_History = CType(Me.Table,Family_HistoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mother_Diabetes_Flag() As Boolean
            Get
                Return CType(Me(Me.tableFamily_History.Mother_Diabetes_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableFamily_History.Mother_Diabetes_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mother_Heart_Flag() As Boolean
            Get
                Return CType(Me(Me.tableFamily_History.Mother_Heart_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableFamily_History.Mother_Heart_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mother_Kidney_Flag() As Boolean
            Get
                Return CType(Me(Me.tableFamily_History.Mother_Kidney_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableFamily_History.Mother_Kidney_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mother_Cancer_Flag() As Boolean
            Get
                Return CType(Me(Me.tableFamily_History.Mother_Cancer_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableFamily_History.Mother_Cancer_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mother_Back_Flag() As Boolean
            Get
                Return CType(Me(Me.tableFamily_History.Mother_Back_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableFamily_History.Mother_Back_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mother_Other_Flag() As Boolean
            Get
                Return CType(Me(Me.tableFamily_History.Mother_Other_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableFamily_History.Mother_Other_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mother_Other_Conditions() As String
            Get
                Return CType(Me(Me.tableFamily_History.Mother_Other_ConditionsColumn),String)
            End Get
            Set
                Me(Me.tableFamily_History.Mother_Other_ConditionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Father_Diabetes_Flag() As Boolean
            Get
                Return CType(Me(Me.tableFamily_History.Father_Diabetes_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableFamily_History.Father_Diabetes_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Father_Heart_Flag() As Boolean
            Get
                Return CType(Me(Me.tableFamily_History.Father_Heart_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableFamily_History.Father_Heart_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Father_Kidney_Flag() As Boolean
            Get
                Return CType(Me(Me.tableFamily_History.Father_Kidney_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableFamily_History.Father_Kidney_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Father_Cancer_Flag() As Boolean
            Get
                Return CType(Me(Me.tableFamily_History.Father_Cancer_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableFamily_History.Father_Cancer_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Father_Back_Flag() As Boolean
            Get
                Return CType(Me(Me.tableFamily_History.Father_Back_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableFamily_History.Father_Back_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Father_Other_Flag() As Boolean
            Get
                Return CType(Me(Me.tableFamily_History.Father_Other_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableFamily_History.Father_Other_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Father_Other_Conditions() As String
            Get
                Return CType(Me(Me.tableFamily_History.Father_Other_ConditionsColumn),String)
            End Get
            Set
                Me(Me.tableFamily_History.Father_Other_ConditionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brother_Diabetes_Flag() As Boolean
            Get
                Return CType(Me(Me.tableFamily_History.Brother_Diabetes_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableFamily_History.Brother_Diabetes_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brother_Heart_Flag() As Boolean
            Get
                Return CType(Me(Me.tableFamily_History.Brother_Heart_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableFamily_History.Brother_Heart_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brother_Kidney_Flag() As Boolean
            Get
                Return CType(Me(Me.tableFamily_History.Brother_Kidney_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableFamily_History.Brother_Kidney_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brother_Cancer_Flag() As Boolean
            Get
                Return CType(Me(Me.tableFamily_History.Brother_Cancer_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableFamily_History.Brother_Cancer_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brother_Back_Flag() As Boolean
            Get
                Return CType(Me(Me.tableFamily_History.Brother_Back_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableFamily_History.Brother_Back_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brother_Other_Flag() As Boolean
            Get
                Return CType(Me(Me.tableFamily_History.Brother_Other_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableFamily_History.Brother_Other_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Brother_Other_Conditions() As String
            Get
                Return CType(Me(Me.tableFamily_History.Brother_Other_ConditionsColumn),String)
            End Get
            Set
                Me(Me.tableFamily_History.Brother_Other_ConditionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sister_Diabetes_Flag() As Boolean
            Get
                Return CType(Me(Me.tableFamily_History.Sister_Diabetes_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableFamily_History.Sister_Diabetes_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sister_Heart_Flag() As Boolean
            Get
                Return CType(Me(Me.tableFamily_History.Sister_Heart_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableFamily_History.Sister_Heart_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sister_Kidney_Flag() As Boolean
            Get
                Return CType(Me(Me.tableFamily_History.Sister_Kidney_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableFamily_History.Sister_Kidney_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sister_Cancer_Flag() As Boolean
            Get
                Return CType(Me(Me.tableFamily_History.Sister_Cancer_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableFamily_History.Sister_Cancer_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sister_Back_Flag() As Boolean
            Get
                Return CType(Me(Me.tableFamily_History.Sister_Back_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableFamily_History.Sister_Back_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sister_Other_Flag() As Boolean
            Get
                Return CType(Me(Me.tableFamily_History.Sister_Other_FlagColumn),Boolean)
            End Get
            Set
                Me(Me.tableFamily_History.Sister_Other_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Sister_Other_Conditions() As String
            Get
                Return CType(Me(Me.tableFamily_History.Sister_Other_ConditionsColumn),String)
            End Get
            Set
                Me(Me.tableFamily_History.Sister_Other_ConditionsColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
