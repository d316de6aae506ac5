Option Strict Off
Option Explicit On

Partial Public Class AccessLegacyProcedureDataset2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class INSTRUMENT_INFORMATIONRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MODEL_NUMBER() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTRUMENT_INFORMATION.MODEL_NUMBERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MODEL_NUMBER' in table 'INSTRUMENT_INFORMATION' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTRUMENT_INFORMATION.MODEL_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VERSION_NUMBER() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTRUMENT_INFORMATION.VERSION_NUMBERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VERSION_NUMBER' in table 'INSTRUMENT_INFORMATION' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTRUMENT_INFORMATION.VERSION_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _IDENT_STORES_NUMBER() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTRUMENT_INFORMATION._IDENT_STORES_NUMBERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDENT/STORES_NUMBER' in table 'INSTRUMENT_INFORMATION' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTRUMENT_INFORMATION._IDENT_STORES_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IEEE_INTERPRETER_FILE() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTRUMENT_INFORMATION.IEEE_INTERPRETER_FILEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IEEE_INTERPRETER_FILE' in table 'INSTRUMENT_INFORMATION'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTRUMENT_INFORMATION.IEEE_INTERPRETER_FILEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CUSTOM_UNCERT() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTRUMENT_INFORMATION.CUSTOM_UNCERTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSTOM_UNCERT' in table 'INSTRUMENT_INFORMATION' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTRUMENT_INFORMATION.CUSTOM_UNCERTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _COMM_1_() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTRUMENT_INFORMATION._COMM_1_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMM(1)' in table 'INSTRUMENT_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTRUMENT_INFORMATION._COMM_1_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _COMM_2_() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTRUMENT_INFORMATION._COMM_2_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMM(2)' in table 'INSTRUMENT_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTRUMENT_INFORMATION._COMM_2_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _COMM_3_() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTRUMENT_INFORMATION._COMM_3_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMM(3)' in table 'INSTRUMENT_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTRUMENT_INFORMATION._COMM_3_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _COMM_4_() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTRUMENT_INFORMATION._COMM_4_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMM(4)' in table 'INSTRUMENT_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTRUMENT_INFORMATION._COMM_4_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _COMM_5_() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTRUMENT_INFORMATION._COMM_5_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COMM(5)' in table 'INSTRUMENT_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTRUMENT_INFORMATION._COMM_5_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _5051TERM() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTRUMENT_INFORMATION._5051TERMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '5051TERM' in table 'INSTRUMENT_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTRUMENT_INFORMATION._5051TERMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOL_TITLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTRUMENT_INFORMATION.TOL_TITLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOL_TITLE' in table 'INSTRUMENT_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTRUMENT_INFORMATION.TOL_TITLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEST_VAL_TITLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTRUMENT_INFORMATION.TEST_VAL_TITLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEST_VAL_TITLE' in table 'INSTRUMENT_INFORMATION' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTRUMENT_INFORMATION.TEST_VAL_TITLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property READING_TITLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTRUMENT_INFORMATION.READING_TITLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'READING_TITLE' in table 'INSTRUMENT_INFORMATION' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTRUMENT_INFORMATION.READING_TITLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RESULT_OPT() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTRUMENT_INFORMATION.RESULT_OPTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RESULT_OPT' in table 'INSTRUMENT_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTRUMENT_INFORMATION.RESULT_OPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IEEE_TRACE() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTRUMENT_INFORMATION.IEEE_TRACEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IEEE_TRACE' in table 'INSTRUMENT_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTRUMENT_INFORMATION.IEEE_TRACEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _SPARE_1_() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTRUMENT_INFORMATION._SPARE_1_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPARE(1)' in table 'INSTRUMENT_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTRUMENT_INFORMATION._SPARE_1_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _SPARE_2_() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTRUMENT_INFORMATION._SPARE_2_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPARE(2)' in table 'INSTRUMENT_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTRUMENT_INFORMATION._SPARE_2_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _SPARE_3_() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTRUMENT_INFORMATION._SPARE_3_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPARE(3)' in table 'INSTRUMENT_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTRUMENT_INFORMATION._SPARE_3_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _SPARE_4_() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTRUMENT_INFORMATION._SPARE_4_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPARE(4)' in table 'INSTRUMENT_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTRUMENT_INFORMATION._SPARE_4_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _SPARE_5_() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTRUMENT_INFORMATION._SPARE_5_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPARE(5)' in table 'INSTRUMENT_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTRUMENT_INFORMATION._SPARE_5_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ReportName() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTRUMENT_INFORMATION.ReportNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReportName' in table 'INSTRUMENT_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTRUMENT_INFORMATION.ReportNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTRUMENT_INFORMATION.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'INSTRUMENT_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTRUMENT_INFORMATION.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Uncert_State() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTRUMENT_INFORMATION.Uncert_StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Uncert_State' in table 'INSTRUMENT_INFORMATION' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTRUMENT_INFORMATION.Uncert_StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsINSTRUMENT_DESCRIPTIONNull() As Boolean
            Return Me.IsNull(Me.tableINSTRUMENT_INFORMATION.INSTRUMENT_DESCRIPTIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetINSTRUMENT_DESCRIPTIONNull()
            Me(Me.tableINSTRUMENT_INFORMATION.INSTRUMENT_DESCRIPTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMANUFACTURERNull() As Boolean
            Return Me.IsNull(Me.tableINSTRUMENT_INFORMATION.MANUFACTURERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMANUFACTURERNull()
            Me(Me.tableINSTRUMENT_INFORMATION.MANUFACTURERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsMODEL_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tableINSTRUMENT_INFORMATION.MODEL_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetMODEL_NUMBERNull()
            Me(Me.tableINSTRUMENT_INFORMATION.MODEL_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsVERSION_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tableINSTRUMENT_INFORMATION.VERSION_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetVERSION_NUMBERNull()
            Me(Me.tableINSTRUMENT_INFORMATION.VERSION_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_IDENT_STORES_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tableINSTRUMENT_INFORMATION._IDENT_STORES_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_IDENT_STORES_NUMBERNull()
            Me(Me.tableINSTRUMENT_INFORMATION._IDENT_STORES_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIEEE_INTERPRETER_FILENull() As Boolean
            Return Me.IsNull(Me.tableINSTRUMENT_INFORMATION.IEEE_INTERPRETER_FILEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIEEE_INTERPRETER_FILENull()
            Me(Me.tableINSTRUMENT_INFORMATION.IEEE_INTERPRETER_FILEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCUSTOM_UNCERTNull() As Boolean
            Return Me.IsNull(Me.tableINSTRUMENT_INFORMATION.CUSTOM_UNCERTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCUSTOM_UNCERTNull()
            Me(Me.tableINSTRUMENT_INFORMATION.CUSTOM_UNCERTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_COMM_1_Null() As Boolean
            Return Me.IsNull(Me.tableINSTRUMENT_INFORMATION._COMM_1_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_COMM_1_Null()
            Me(Me.tableINSTRUMENT_INFORMATION._COMM_1_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_COMM_2_Null() As Boolean
            Return Me.IsNull(Me.tableINSTRUMENT_INFORMATION._COMM_2_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_COMM_2_Null()
            Me(Me.tableINSTRUMENT_INFORMATION._COMM_2_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_COMM_3_Null() As Boolean
            Return Me.IsNull(Me.tableINSTRUMENT_INFORMATION._COMM_3_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_COMM_3_Null()
            Me(Me.tableINSTRUMENT_INFORMATION._COMM_3_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_COMM_4_Null() As Boolean
            Return Me.IsNull(Me.tableINSTRUMENT_INFORMATION._COMM_4_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_COMM_4_Null()
            Me(Me.tableINSTRUMENT_INFORMATION._COMM_4_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_COMM_5_Null() As Boolean
            Return Me.IsNull(Me.tableINSTRUMENT_INFORMATION._COMM_5_Column)
        End Function
        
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
        
    End Class
    
End Class
