' Typed accessors for rows of the PatientSurvey DataSet. Each property reads or writes one cell of
' the underlying DataRow, using a column object taken from the row's typed table. Each Is...Null
' and Set...Null pair tests for DBNull in one column or stores it there. The typed table reference
' is set once, in the row's Friend constructor, by casting the base Table, so every accessor
' relies on that cast having succeeded. Injury getters turn a failed String conversion into a
' StrongTypingException that names the column. Employer getters let the conversion's own exception
' through.
Option Strict Off
Option Explicit On

Partial Public Class PatientSurvey
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Patient_InformationRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Marks the SSN cell as empty by storing DBNull, not Nothing or an empty string, so the
        ''' inherited IsNull check on SSNColumn then returns True. The write goes through the
        ''' DataRow indexer, so the table's ColumnChanging and ColumnChanged events fire, and inside
        ''' a BeginEdit it changes only the proposed version.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSNNull()
            ' Convert.DBNull is the DBNull.Value singleton, so this stores exactly what IsNull
            ' looks for.
            Me(Me.tablePatient_Information.SSNColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when the Marital_Status cell holds DBNull; an empty string counts as a real
        ''' value and returns False. Test this before converting the cell to String, because a
        ''' DBNull cell cannot be cast.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMarital_StatusNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Information.Marital_StatusColumn)
        End Function
        
        ''' <summary>
        ''' After this call, IsMarital_StatusNull returns True until a non-null value is assigned to
        ''' the column again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMarital_StatusNull()
            Me(Me.tablePatient_Information.Marital_StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Looks the column up through tablePatient_Information, the same typed table reference the
        ''' other accessors in this row use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSpouse_NameNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Information.Spouse_NameColumn)
        End Function
        
        ''' <summary>
        ''' Clears Spouse_Name by writing DBNull rather than an empty string, so IsSpouse_NameNull
        ''' can tell "not given" apart from "given as blank".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSpouse_NameNull()
            Me(Me.tablePatient_Information.Spouse_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether Type_of_Insurance is DBNull, using the column object from the row's own
        ''' typed table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsType_of_InsuranceNull() As Boolean
            Return Me.IsNull(Me.tablePatient_Information.Type_of_InsuranceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetType_of_InsuranceNull()
            ' Same DBNull write as the other Set...Null methods; it goes through the DataRow
            ' indexer and raises the table's column-change events.
            Me(Me.tablePatient_Information.Type_of_InsuranceColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    ''' <summary>
    ''' Typed view over one employer row. Every String property forwards to the DataRow indexer with
    ''' a column object held by tableEmployer_Information. These getters do not catch the conversion
    ''' failure, so reading a DBNull cell throws the InvalidCastException from the String conversion
    ''' itself. The injury row below wraps that same failure in a StrongTypingException instead.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Employer_InformationRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The typed table for this row, cached once by the constructor. Every property reads its
        ''' column objects from it, which avoids casting Me.Table on each access.
        ''' </summary>
        Private tableEmployer_Information As Employer_InformationDataTable
        
        ''' <summary>
        ''' Takes a DataRowBuilder, which the DataTable machinery supplies when it makes a row (for
        ''' example through NewRow). Rows of this type therefore come from their table, and Friend
        ''' scope keeps the constructor out of other assemblies.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The base constructor has already bound the row to its table. If that table is not an
            ' Employer_InformationDataTable, this CType throws InvalidCastException and the row is
            ' never constructed.
            Me.tableEmployer_Information = CType(Me.Table,Employer_InformationDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Occupation() As String
            Get
                ' The indexer returns Object. A String cell comes back unchanged, while a DBNull
                ' cell makes CType throw InvalidCastException straight to the caller.
                Return CType(Me(Me.tableEmployer_Information.OccupationColumn),String)
            End Get
            Set
                ' Assigning through the indexer runs the column's checks: a read-only column or a
                ' string longer than the column's MaxLength makes the assignment throw. It also
                ' raises ColumnChanging and ColumnChanged, where a handler can inspect the value.
                Me(Me.tableEmployer_Information.OccupationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same read and write pattern as Occupation, against EmployerColumn. The value lives only
        ''' in the DataRow, never in a field of this class, so two references to the same row always
        ''' agree.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Employer() As String
            Get
                Return CType(Me(Me.tableEmployer_Information.EmployerColumn),String)
            End Get
            Set
                Me(Me.tableEmployer_Information.EmployerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Address, City, State and Zip are separate String columns. Nothing here joins or
        ''' validates them together, so a partial address is stored exactly as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Return CType(Me(Me.tableEmployer_Information.AddressColumn),String)
            End Get
            Set
                Me(Me.tableEmployer_Information.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City() As String
            Get
                ' Reading City when it is DBNull throws InvalidCastException. Use the inherited
                ' IsNull with the same column object first if the cell may be empty.
                Return CType(Me(Me.tableEmployer_Information.CityColumn),String)
            End Get
            Set
                Me(Me.tableEmployer_Information.CityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This State is the stored column value. The row's edit state is the separate inherited
        ''' RowState property, which this accessor neither reads nor changes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property State() As String
            Get
                Return CType(Me(Me.tableEmployer_Information.StateColumn),String)
            End Get
            Set
                Me(Me.tableEmployer_Information.StateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Zip is kept as a String, so values keep whatever formatting the caller gave them,
        ''' leading zeros included. No format is checked here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zip() As String
            Get
                Return CType(Me(Me.tableEmployer_Information.ZipColumn),String)
            End Get
            Set
                Me(Me.tableEmployer_Information.ZipColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Business_Phone and Fax are plain String columns with no parsing or format check. Any
        ''' text that passes the column's own constraints is stored.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Business_Phone() As String
            Get
                Return CType(Me(Me.tableEmployer_Information.Business_PhoneColumn),String)
            End Get
            Set
                Me(Me.tableEmployer_Information.Business_PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fax() As String
            Get
                ' Like every getter in this class, this conversion has no Try block, so a DBNull
                ' Fax surfaces as InvalidCastException rather than StrongTypingException.
                Return CType(Me(Me.tableEmployer_Information.FaxColumn),String)
            End Get
            Set
                Me(Me.tableEmployer_Information.FaxColumn) = value
            End Set
        End Property
        
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class Injury_InformationRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Built from a DataRowBuilder, like the employer row. The cast stores the typed table in
        ''' tableInjury_Information, which every property and Is...Null or Set...Null method of this
        ''' class reads, so none of them are reachable if the cast fails.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' An InvalidCastException here means the row's table is not an
            ' Injury_InformationDataTable.
            Me.tableInjury_Information = CType(Me.Table,Injury_InformationDataTable)
        End Sub
        
        ''' <summary>
        ''' Every getter in this class follows the same steps: fetch the cell as Object, convert it
        ''' to String, and on InvalidCastException throw StrongTypingException with the original
        ''' exception as the inner one. For example, after SetInsurance_TypeNull the cell holds
        ''' DBNull, the conversion fails, and the caller gets a StrongTypingException whose message
        ''' names 'Insurance Type'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Insurance_Type() As String
            Get
                ' The Try guards only this conversion. Other failures from the indexer, such as
                ' reading the current values of a deleted row, are not caught and pass through
                ' unchanged.
                Try 
                    Return CType(Me(Me.tableInjury_Information.Insurance_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message uses the column's display text with spaces ('Insurance Type',
                    ' 'Injury Information') rather than the property name, so search logs for that
                    ' text.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Insurance Type' in table 'Injury Information' is DBNull.", e)
                End Try
            End Get
            Set
                ' The setter does no null handling of its own. To empty the column, call
                ' SetInsurance_TypeNull, which writes DBNull explicitly.
                Me(Me.tableInjury_Information.Insurance_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Patients_relationship_to_insured() As String
            Get
                Try 
                    ' Same conversion as Insurance_Type. Only a DBNull cell, or a value that
                    ' cannot become a String, reaches the catch below.
                    Return CType(Me(Me.tableInjury_Information.Patients_relationship_to_insuredColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message is built from two literals joined with &, which produce one
                    ' string when the program runs. The break inside a word is only source layout
                    ' and is not part of the text.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Patients relationship to insured' in table 'Injury Informat"& _ 
                            "ion' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjury_Information.Patients_relationship_to_insuredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Describe_how_injury_happened() As String
            Get
                Try 
                    ' Free-text description stored as a single String column. Length is limited
                    ' only by the column's MaxLength, if one is set on the table.
                    Return CType(Me(Me.tableInjury_Information.Describe_how_injury_happenedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Describe how injury happened' in table 'Injury Information"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjury_Information.Describe_how_injury_happenedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name_of_Insurance_Company() As String
            Get
                Try 
                    Return CType(Me(Me.tableInjury_Information.Name_of_Insurance_CompanyColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' This message spells the column as 'Name of insurance company', lower case,
                    ' unlike the property name. Anything matching on message text must use this
                    ' exact spelling.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name of insurance company' in table 'Injury Information' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjury_Information.Name_of_Insurance_CompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Insurance_Phone() As String
            Get
                Try 
                    ' Insurance_Phone, Insurance_Address, Policy and Claim_Number below all repeat
                    ' the pattern: String in, String out, DBNull reported as
                    ' StrongTypingException.
                    Return CType(Me(Me.tableInjury_Information.Insurance_PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Insurance Phone' in table 'Injury Information' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjury_Information.Insurance_PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Insurance_Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableInjury_Information.Insurance_AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Insurance Address' in table 'Injury Information' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjury_Information.Insurance_AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Policy() As String
            Get
                Try 
                    ' Policy holds whatever text was assigned. No check links it to
                    ' Name_of_Insurance_Company or to Claim_Number.
                    Return CType(Me(Me.tableInjury_Information.PolicyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Policy' in table 'Injury Information' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjury_Information.PolicyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Claim_Number() As String
            Get
                Try 
                    Return CType(Me(Me.tableInjury_Information.Claim_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Claim Number' in table 'Injury Information' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjury_Information.Claim_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Workers_Comp_Number() As String
            Get
                Try 
                    ' Workers_Comp_Number is independent of Claim_Number; either can be DBNull
                    ' while the other holds a value.
                    Return CType(Me(Me.tableInjury_Information.Workers_Comp_NumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Workers Comp Number' in table 'Injury Information' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableInjury_Information.Workers_Comp_NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Report_injury_Flag() As String
            Get
                Try 
                    ' The Flag columns are String, not Boolean, so callers must compare against
                    ' the exact stored text. This class converts no flag values in either
                    ' direction.
                    Return CType(Me(Me.tableInjury_Information.Report_injury_FlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Report injury Flag' in table 'Injury Information' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjury_Information.Report_injury_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reported_injury_to() As String
            Get
                Try 
                    ' Reported_injury_to is stored separately from Report_injury_Flag. Nothing
                    ' here keeps the two consistent, such as clearing one when the other changes.
                    Return CType(Me(Me.tableInjury_Information.Reported_injury_toColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reported injury to' in table 'Injury Information' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjury_Information.Reported_injury_toColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hospitalized_Flag() As String
            Get
                Try 
                    ' Another String flag. A DBNull cell means no value was stored, which differs
                    ' from any text value the flag might hold.
                    Return CType(Me(Me.tableInjury_Information.Hospitalized_FlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hospitalized Flag' in table 'Injury Information' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjury_Information.Hospitalized_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hospitalized_where() As String
            Get
                Try 
                    ' Hospitalized_where has no tie to Hospitalized_Flag in this class; either can
                    ' be set or cleared on its own.
                    Return CType(Me(Me.tableInjury_Information.Hospitalized_whereColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hospitalized where' in table 'Injury Information' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjury_Information.Hospitalized_whereColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _X_Rays_taken_Flag() As String
            Get
                Try 
                    Return CType(Me(Me.tableInjury_Information._X_Rays_taken_FlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message names the column 'X-Rays taken Flag'. Use that text, not the
                    ' property name, when searching logs for this failure.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'X-Rays taken Flag' in table 'Injury Information' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjury_Information._X_Rays_taken_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _X_Rays_taken_by() As String
            Get
                Try 
                    ' Same pattern as _X_Rays_taken_Flag, with its own column object taken from
                    ' the typed table.
                    Return CType(Me(Me.tableInjury_Information._X_Rays_taken_byColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'X-Rays taken by' in table 'Injury Information' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjury_Information._X_Rays_taken_byColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Were_you_working_Flag() As String
            Get
                Try 
                    Return CType(Me(Me.tableInjury_Information.Were_you_working_FlagColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message is split across two literals joined with &, which form one
                    ' string when the program runs.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Were you working Flag' in table 'Injury Information' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjury_Information.Were_you_working_FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lost_work_start_date() As String
            Get
                Try 
                    ' Both Lost_work dates are stored and returned as String. Nothing here parses
                    ' them or checks that the end date follows the start date, so date logic
                    ' belongs to callers.
                    Return CType(Me(Me.tableInjury_Information.Lost_work_start_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lost work start date' in table 'Injury Information' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjury_Information.Lost_work_start_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Lost_work_end_date() As String
            Get
                Try 
                    ' Reading this when it is DBNull throws StrongTypingException. Test
                    ' IsLost_work_end_dateNull on the typed row first if an open-ended period is
                    ' possible.
                    Return CType(Me(Me.tableInjury_Information.Lost_work_end_dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Lost work end date' in table 'Injury Information' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjury_Information.Lost_work_end_dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Other_doctors_seen_for_this_injury() As String
            Get
                Try 
                    ' Free-text list in one String column. Nothing here splits it into separate
                    ' names.
                    Return CType(Me(Me.tableInjury_Information.Other_doctors_seen_for_this_injuryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Other doctors seen for this injury' in table 'Injury Inform"& _ 
                            "ation' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjury_Information.Other_doctors_seen_for_this_injuryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Auto_Injury_Type() As String
            Get
                Try 
                    ' Auto_Injury_Type, Number_of_people_in_vehicle, Wore_seatbelt_flag and
                    ' Did_airbag_inflate_flag follow the same String pattern as the other injury
                    ' columns.
                    Return CType(Me(Me.tableInjury_Information.Auto_Injury_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Auto Injury Type' in table 'Injury Information' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjury_Information.Auto_Injury_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Number_of_people_in_vehicle() As String
            Get
                Try 
                    ' The count is held as a String, so arithmetic needs an explicit parse that
                    ' handles non-numeric text. With Option Strict Off an implicit conversion to a
                    ' number compiles but throws InvalidCastException at run time on such text.
                    Return CType(Me(Me.tableInjury_Information.Number_of_people_in_vehicleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Number of people in vehicle' in table 'Injury Information' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjury_Information.Number_of_people_in_vehicleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wore_seatbelt_flag() As String
            Get
                Try 
                    ' Another String flag. Compare against the exact stored text, and test for
                    ' DBNull first to avoid the StrongTypingException.
                    Return CType(Me(Me.tableInjury_Information.Wore_seatbelt_flagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wore seatbelt flag' in table 'Injury Information' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjury_Information.Wore_seatbelt_flagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Did_airbag_inflate_flag() As String
            Get
                Try 
                    Return CType(Me(Me.tableInjury_Information.Did_airbag_inflate_flagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Did airbag inflate flag' in table 'Injury Information' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjury_Information.Did_airbag_inflate_flagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name_of_Attorney() As String
            Get
                Try 
                    ' Attorney name, phone and fax are three separate String columns with no
                    ' cross-checks. Each can be DBNull on its own.
                    Return CType(Me(Me.tableInjury_Information.Name_of_AttorneyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name of Attorney' in table 'Injury Information' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjury_Information.Name_of_AttorneyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Attorneys_Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableInjury_Information.Attorneys_PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Attorneys Phone' in table 'Injury Information' is DBNull.", e)
                End Try
            End Get
            Set
                ' Setting an empty string stores an empty value, not DBNull. Use the typed row's
                ' Set...Null method for this column to mark it as absent.
                Me(Me.tableInjury_Information.Attorneys_PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Attorneys_Fax() As String
            Get
                Try 
                    ' Last getter in the class. The same catch turns a DBNull Attorneys_Fax into a
                    ' StrongTypingException that names the column.
                    Return CType(Me(Me.tableInjury_Information.Attorneys_FaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Attorneys Fax' in table 'Injury Information' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableInjury_Information.Attorneys_FaxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' From here the methods come in per-column pairs. Is...Null calls the inherited IsNull
        ''' with the column object and returns True only for DBNull. Set...Null writes
        ''' Convert.DBNull, which is DBNull.Value. Calling Is...Null first is how to read a column
        ''' without risking its getter's StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInsurance_TypeNull() As Boolean
            Return Me.IsNull(Me.tableInjury_Information.Insurance_TypeColumn)
        End Function
        
        ''' <summary>
        ''' After this, IsInsurance_TypeNull returns True and the Insurance_Type getter throws until
        ''' a string is assigned again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInsurance_TypeNull()
            Me(Me.tableInjury_Information.Insurance_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPatients_relationship_to_insuredNull() As Boolean
            Return Me.IsNull(Me.tableInjury_Information.Patients_relationship_to_insuredColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPatients_relationship_to_insuredNull()
            ' Writes DBNull through the indexer, so ColumnChanging and ColumnChanged fire just as
            ' they do for a normal assignment.
            Me(Me.tableInjury_Information.Patients_relationship_to_insuredColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescribe_how_injury_happenedNull() As Boolean
            Return Me.IsNull(Me.tableInjury_Information.Describe_how_injury_happenedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescribe_how_injury_happenedNull()
            Me(Me.tableInjury_Information.Describe_how_injury_happenedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsName_of_Insurance_CompanyNull() As Boolean
            ' An empty string stored by the setter makes this return False. Only DBNull counts as
            ' null.
            Return Me.IsNull(Me.tableInjury_Information.Name_of_Insurance_CompanyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetName_of_Insurance_CompanyNull()
            Me(Me.tableInjury_Information.Name_of_Insurance_CompanyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInsurance_PhoneNull() As Boolean
            Return Me.IsNull(Me.tableInjury_Information.Insurance_PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInsurance_PhoneNull()
            Me(Me.tableInjury_Information.Insurance_PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInsurance_AddressNull() As Boolean
            Return Me.IsNull(Me.tableInjury_Information.Insurance_AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInsurance_AddressNull()
            Me(Me.tableInjury_Information.Insurance_AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPolicyNull() As Boolean
            ' Checks the same PolicyColumn object the Policy property uses, so the test and the
            ' read always refer to the same cell.
            Return Me.IsNull(Me.tableInjury_Information.PolicyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPolicyNull()
            Me(Me.tableInjury_Information.PolicyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClaim_NumberNull() As Boolean
            Return Me.IsNull(Me.tableInjury_Information.Claim_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClaim_NumberNull()
            Me(Me.tableInjury_Information.Claim_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWorkers_Comp_NumberNull() As Boolean
            ' Lets callers skip Workers_Comp_Number when it is absent instead of catching the
            ' getter's exception.
            Return Me.IsNull(Me.tableInjury_Information.Workers_Comp_NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWorkers_Comp_NumberNull()
            Me(Me.tableInjury_Information.Workers_Comp_NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReport_injury_FlagNull() As Boolean
            ' Check this before comparing Report_injury_Flag's text, because the getter throws on
            ' DBNull instead of returning an empty value.
            Return Me.IsNull(Me.tableInjury_Information.Report_injury_FlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReport_injury_FlagNull()
            Me(Me.tableInjury_Information.Report_injury_FlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReported_injury_toNull() As Boolean
            Return Me.IsNull(Me.tableInjury_Information.Reported_injury_toColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReported_injury_toNull()
            Me(Me.tableInjury_Information.Reported_injury_toColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHospitalized_FlagNull() As Boolean
            Return Me.IsNull(Me.tableInjury_Information.Hospitalized_FlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHospitalized_FlagNull()
            Me(Me.tableInjury_Information.Hospitalized_FlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHospitalized_whereNull() As Boolean
            Return Me.IsNull(Me.tableInjury_Information.Hospitalized_whereColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHospitalized_whereNull()
            Me(Me.tableInjury_Information.Hospitalized_whereColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_X_Rays_taken_FlagNull() As Boolean
            ' Uses the same underscore-prefixed column member as the _X_Rays_taken_Flag property,
            ' so the test and the read refer to the same column.
            Return Me.IsNull(Me.tableInjury_Information._X_Rays_taken_FlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_X_Rays_taken_FlagNull()
            Me(Me.tableInjury_Information._X_Rays_taken_FlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_X_Rays_taken_byNull() As Boolean
            Return Me.IsNull(Me.tableInjury_Information._X_Rays_taken_byColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_X_Rays_taken_byNull()
            Me(Me.tableInjury_Information._X_Rays_taken_byColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports DBNull for Were_you_working_Flag. Call it before reading that property, whose
        ''' getter throws StrongTypingException on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWere_you_working_FlagNull() As Boolean
            Return Me.IsNull(Me.tableInjury_Information.Were_you_working_FlagColumn)
        End Function
        
    End Class
    
End Class
