Partial Public Class PatientSurvey
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Medical_InsuranceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Medical_InsuranceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ImmunizationRecordsRow
        Inherits Global.System.Data.DataRow
        
        Private tableImmunizationRecords As ImmunizationRecordsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableImmunizationRecords = CType(Me.Table,ImmunizationRecordsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Polio1Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmunizationRecords.Polio1DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Polio1Date' in table 'ImmunizationRecords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmunizationRecords.Polio1DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Polio2Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmunizationRecords.Polio2DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Polio2Date' in table 'ImmunizationRecords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmunizationRecords.Polio2DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Polio3Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmunizationRecords.Polio3DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Polio3Date' in table 'ImmunizationRecords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmunizationRecords.Polio3DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Polio4Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmunizationRecords.Polio4DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Polio4Date' in table 'ImmunizationRecords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmunizationRecords.Polio4DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Polio5Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmunizationRecords.Polio5DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Polio5Date' in table 'ImmunizationRecords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmunizationRecords.Polio5DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DTP1Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmunizationRecords.DTP1DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DTP1Date' in table 'ImmunizationRecords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmunizationRecords.DTP1DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DTP2Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmunizationRecords.DTP2DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DTP2Date' in table 'ImmunizationRecords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmunizationRecords.DTP2DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DTP3Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmunizationRecords.DTP3DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DTP3Date' in table 'ImmunizationRecords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmunizationRecords.DTP3DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DTP4Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmunizationRecords.DTP4DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DTP4Date' in table 'ImmunizationRecords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmunizationRecords.DTP4DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DTP5Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmunizationRecords.DTP5DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DTP5Date' in table 'ImmunizationRecords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmunizationRecords.DTP5DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DTPBoosterDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmunizationRecords.DTPBoosterDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DTPBoosterDate' in table 'ImmunizationRecords' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmunizationRecords.DTPBoosterDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MMR1Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmunizationRecords.MMR1DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MMR1Date' in table 'ImmunizationRecords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmunizationRecords.MMR1DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MMR2Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmunizationRecords.MMR2DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MMR2Date' in table 'ImmunizationRecords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmunizationRecords.MMR2DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HIB1Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmunizationRecords.HIB1DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HIB1Date' in table 'ImmunizationRecords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmunizationRecords.HIB1DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HIB2Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmunizationRecords.HIB2DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HIB2Date' in table 'ImmunizationRecords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmunizationRecords.HIB2DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HIB3Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmunizationRecords.HIB3DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HIB3Date' in table 'ImmunizationRecords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmunizationRecords.HIB3DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HIB4Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmunizationRecords.HIB4DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HIB4Date' in table 'ImmunizationRecords' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmunizationRecords.HIB4DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HepatitisB1Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmunizationRecords.HepatitisB1DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HepatitisB1Date' in table 'ImmunizationRecords' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmunizationRecords.HepatitisB1DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HepatitisB2Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmunizationRecords.HepatitisB2DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HepatitisB2Date' in table 'ImmunizationRecords' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmunizationRecords.HepatitisB2DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HepatitisB3Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmunizationRecords.HepatitisB3DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HepatitisB3Date' in table 'ImmunizationRecords' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmunizationRecords.HepatitisB3DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Varicella1Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmunizationRecords.Varicella1DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Varicella1Date' in table 'ImmunizationRecords' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmunizationRecords.Varicella1DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Varicella2Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmunizationRecords.Varicella2DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Varicella2Date' in table 'ImmunizationRecords' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmunizationRecords.Varicella2DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HepatitisA1Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmunizationRecords.HepatitisA1DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HepatitisA1Date' in table 'ImmunizationRecords' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmunizationRecords.HepatitisA1DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HepatitisA2Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableImmunizationRecords.HepatitisA2DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HepatitisA2Date' in table 'ImmunizationRecords' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableImmunizationRecords.HepatitisA2DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolio1DateNull() As Boolean
            Return Me.IsNull(Me.tableImmunizationRecords.Polio1DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolio1DateNull()
            Me(Me.tableImmunizationRecords.Polio1DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolio2DateNull() As Boolean
            Return Me.IsNull(Me.tableImmunizationRecords.Polio2DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolio2DateNull()
            Me(Me.tableImmunizationRecords.Polio2DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolio3DateNull() As Boolean
            Return Me.IsNull(Me.tableImmunizationRecords.Polio3DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolio3DateNull()
            Me(Me.tableImmunizationRecords.Polio3DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolio4DateNull() As Boolean
            Return Me.IsNull(Me.tableImmunizationRecords.Polio4DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolio4DateNull()
            Me(Me.tableImmunizationRecords.Polio4DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolio5DateNull() As Boolean
            Return Me.IsNull(Me.tableImmunizationRecords.Polio5DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolio5DateNull()
            Me(Me.tableImmunizationRecords.Polio5DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDTP1DateNull() As Boolean
            Return Me.IsNull(Me.tableImmunizationRecords.DTP1DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDTP1DateNull()
            Me(Me.tableImmunizationRecords.DTP1DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDTP2DateNull() As Boolean
            Return Me.IsNull(Me.tableImmunizationRecords.DTP2DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDTP2DateNull()
            Me(Me.tableImmunizationRecords.DTP2DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDTP3DateNull() As Boolean
            Return Me.IsNull(Me.tableImmunizationRecords.DTP3DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDTP3DateNull()
            Me(Me.tableImmunizationRecords.DTP3DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDTP4DateNull() As Boolean
            Return Me.IsNull(Me.tableImmunizationRecords.DTP4DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDTP4DateNull()
            Me(Me.tableImmunizationRecords.DTP4DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDTP5DateNull() As Boolean
            Return Me.IsNull(Me.tableImmunizationRecords.DTP5DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDTP5DateNull()
            Me(Me.tableImmunizationRecords.DTP5DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDTPBoosterDateNull() As Boolean
            Return Me.IsNull(Me.tableImmunizationRecords.DTPBoosterDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDTPBoosterDateNull()
            Me(Me.tableImmunizationRecords.DTPBoosterDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMMR1DateNull() As Boolean
            Return Me.IsNull(Me.tableImmunizationRecords.MMR1DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMMR1DateNull()
            Me(Me.tableImmunizationRecords.MMR1DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMMR2DateNull() As Boolean
            Return Me.IsNull(Me.tableImmunizationRecords.MMR2DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMMR2DateNull()
            Me(Me.tableImmunizationRecords.MMR2DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHIB1DateNull() As Boolean
            Return Me.IsNull(Me.tableImmunizationRecords.HIB1DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHIB1DateNull()
            Me(Me.tableImmunizationRecords.HIB1DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHIB2DateNull() As Boolean
            Return Me.IsNull(Me.tableImmunizationRecords.HIB2DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHIB2DateNull()
            Me(Me.tableImmunizationRecords.HIB2DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHIB3DateNull() As Boolean
            Return Me.IsNull(Me.tableImmunizationRecords.HIB3DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHIB3DateNull()
            Me(Me.tableImmunizationRecords.HIB3DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHIB4DateNull() As Boolean
            Return Me.IsNull(Me.tableImmunizationRecords.HIB4DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHIB4DateNull()
            Me(Me.tableImmunizationRecords.HIB4DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHepatitisB1DateNull() As Boolean
            Return Me.IsNull(Me.tableImmunizationRecords.HepatitisB1DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHepatitisB1DateNull()
            Me(Me.tableImmunizationRecords.HepatitisB1DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHepatitisB2DateNull() As Boolean
            Return Me.IsNull(Me.tableImmunizationRecords.HepatitisB2DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHepatitisB2DateNull()
            Me(Me.tableImmunizationRecords.HepatitisB2DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHepatitisB3DateNull() As Boolean
            Return Me.IsNull(Me.tableImmunizationRecords.HepatitisB3DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHepatitisB3DateNull()
            Me(Me.tableImmunizationRecords.HepatitisB3DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVaricella1DateNull() As Boolean
            Return Me.IsNull(Me.tableImmunizationRecords.Varicella1DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVaricella1DateNull()
            Me(Me.tableImmunizationRecords.Varicella1DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVaricella2DateNull() As Boolean
            Return Me.IsNull(Me.tableImmunizationRecords.Varicella2DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVaricella2DateNull()
            Me(Me.tableImmunizationRecords.Varicella2DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHepatitisA1DateNull() As Boolean
            Return Me.IsNull(Me.tableImmunizationRecords.HepatitisA1DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHepatitisA1DateNull()
            Me(Me.tableImmunizationRecords.HepatitisA1DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHepatitisA2DateNull() As Boolean
            Return Me.IsNull(Me.tableImmunizationRecords.HepatitisA2DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHepatitisA2DateNull()
            Me(Me.tableImmunizationRecords.HepatitisA2DateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Patient_InformationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Patient_InformationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Patient_InformationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Patient_InformationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Employer_InformationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Employer_InformationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Employer_InformationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Employer_InformationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Injury_InformationRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Injury_InformationRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Injury_InformationRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Injury_InformationRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
