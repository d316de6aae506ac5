Option Strict Off
Option Explicit On

Partial Public Class AccessLegacyProcedureDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class INSTRUMENT_INFORMATIONRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_COMM_5_Null()
            Me(Me.tableINSTRUMENT_INFORMATION._COMM_5_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_5051TERMNull() As Boolean
            Return Me.IsNull(Me.tableINSTRUMENT_INFORMATION._5051TERMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_5051TERMNull()
            Me(Me.tableINSTRUMENT_INFORMATION._5051TERMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTOL_TITLENull() As Boolean
            Return Me.IsNull(Me.tableINSTRUMENT_INFORMATION.TOL_TITLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTOL_TITLENull()
            Me(Me.tableINSTRUMENT_INFORMATION.TOL_TITLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTEST_VAL_TITLENull() As Boolean
            Return Me.IsNull(Me.tableINSTRUMENT_INFORMATION.TEST_VAL_TITLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTEST_VAL_TITLENull()
            Me(Me.tableINSTRUMENT_INFORMATION.TEST_VAL_TITLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsREADING_TITLENull() As Boolean
            Return Me.IsNull(Me.tableINSTRUMENT_INFORMATION.READING_TITLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetREADING_TITLENull()
            Me(Me.tableINSTRUMENT_INFORMATION.READING_TITLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRESULT_OPTNull() As Boolean
            Return Me.IsNull(Me.tableINSTRUMENT_INFORMATION.RESULT_OPTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRESULT_OPTNull()
            Me(Me.tableINSTRUMENT_INFORMATION.RESULT_OPTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIEEE_TRACENull() As Boolean
            Return Me.IsNull(Me.tableINSTRUMENT_INFORMATION.IEEE_TRACEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIEEE_TRACENull()
            Me(Me.tableINSTRUMENT_INFORMATION.IEEE_TRACEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_SPARE_1_Null() As Boolean
            Return Me.IsNull(Me.tableINSTRUMENT_INFORMATION._SPARE_1_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_SPARE_1_Null()
            Me(Me.tableINSTRUMENT_INFORMATION._SPARE_1_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_SPARE_2_Null() As Boolean
            Return Me.IsNull(Me.tableINSTRUMENT_INFORMATION._SPARE_2_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_SPARE_2_Null()
            Me(Me.tableINSTRUMENT_INFORMATION._SPARE_2_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_SPARE_3_Null() As Boolean
            Return Me.IsNull(Me.tableINSTRUMENT_INFORMATION._SPARE_3_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_SPARE_3_Null()
            Me(Me.tableINSTRUMENT_INFORMATION._SPARE_3_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_SPARE_4_Null() As Boolean
            Return Me.IsNull(Me.tableINSTRUMENT_INFORMATION._SPARE_4_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_SPARE_4_Null()
            Me(Me.tableINSTRUMENT_INFORMATION._SPARE_4_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_SPARE_5_Null() As Boolean
            Return Me.IsNull(Me.tableINSTRUMENT_INFORMATION._SPARE_5_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_SPARE_5_Null()
            Me(Me.tableINSTRUMENT_INFORMATION._SPARE_5_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsReportNameNull() As Boolean
            Return Me.IsNull(Me.tableINSTRUMENT_INFORMATION.ReportNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetReportNameNull()
            Me(Me.tableINSTRUMENT_INFORMATION.ReportNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableINSTRUMENT_INFORMATION.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetNotesNull()
            Me(Me.tableINSTRUMENT_INFORMATION.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUncert_StateNull() As Boolean
            Return Me.IsNull(Me.tableINSTRUMENT_INFORMATION.Uncert_StateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUncert_StateNull()
            Me(Me.tableINSTRUMENT_INFORMATION.Uncert_StateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class TEST_INFORMATIONRow
        Inherits Global.System.Data.DataRow
        
        Private tableTEST_INFORMATION As TEST_INFORMATIONDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTEST_INFORMATION = CType(Me.Table,TEST_INFORMATIONDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEST_NUMBER() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.TEST_NUMBERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEST_NUMBER' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.TEST_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEST_FUNCTION() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.TEST_FUNCTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEST_FUNCTION' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.TEST_FUNCTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEST_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.TEST_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEST_TYPE' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.TEST_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEST_TITLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.TEST_TITLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEST_TITLE' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.TEST_TITLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEST_VALUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.TEST_VALUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEST_VALUE' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.TEST_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INPUT_METHOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.INPUT_METHODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INPUT_METHOD' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.INPUT_METHODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FREQUENCY() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.FREQUENCYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FREQUENCY' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.FREQUENCYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UNCERTAINTIES() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.UNCERTAINTIESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UNCERTAINTIES' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.UNCERTAINTIESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WAVEFORM() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.WAVEFORMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WAVEFORM' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.WAVEFORMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GRATICULE_HEIGHT() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.GRATICULE_HEIGHTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRATICULE_HEIGHT' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.GRATICULE_HEIGHTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _TOLERANCE___() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION._TOLERANCE___Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOLERANCE(%)' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION._TOLERANCE___Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _TOLERANCE__VALUE_() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION._TOLERANCE__VALUE_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOLERANCE(+VALUE)' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION._TOLERANCE__VALUE_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property __TOLERANCE__VALUE_() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.__TOLERANCE__VALUE_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOLERANCE(-VALUE)' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.__TOLERANCE__VALUE_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INST_RANGE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.INST_RANGEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INST_RANGE' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.INST_RANGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property __READING() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.__READINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '%READING' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.__READINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property __FULL_SCALE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.__FULL_SCALEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '%FULL_SCALE' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.__FULL_SCALEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INST_ZERO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.INST_ZEROColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INST_ZERO' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.INST_ZEROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _IEEE_TO_INST_1_() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION._IEEE_TO_INST_1_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IEEE_TO_INST(1)' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION._IEEE_TO_INST_1_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _IEEE_TO_INST_2_() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION._IEEE_TO_INST_2_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IEEE_TO_INST(2)' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION._IEEE_TO_INST_2_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _IEEE_TO_INST_3_() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION._IEEE_TO_INST_3_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IEEE_TO_INST(3)' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION._IEEE_TO_INST_3_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _IEEE_TO_INST_4_() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION._IEEE_TO_INST_4_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IEEE_TO_INST(4)' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION._IEEE_TO_INST_4_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _IEEE_TO_INST_5_() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION._IEEE_TO_INST_5_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IEEE_TO_INST(5)' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION._IEEE_TO_INST_5_Column) = value
            End Set
        End Property
        
    End Class
    
End Class
