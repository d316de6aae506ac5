Option Strict Off
Option Explicit On

Partial Public Class SQLDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Proc_TestInfoRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BEFORE_TEST_PROMPT() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.BEFORE_TEST_PROMPTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BEFORE_TEST_PROMPT' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.BEFORE_TEST_PROMPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _CALIBRATION_SCAN_TEXT() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo._CALIBRATION_SCAN_TEXTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CALIBRATION_SCAN/TEXT' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo._CALIBRATION_SCAN_TEXTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CALIBRATION_PROMPT() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.CALIBRATION_PROMPTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CALIBRATION_PROMPT' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.CALIBRATION_PROMPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BLASTER_TEXT() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.BLASTER_TEXTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLASTER_TEXT' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.BLASTER_TEXTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OUTPUT_TO_5051() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.OUTPUT_TO_5051Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OUTPUT_TO_5051' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.OUTPUT_TO_5051Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CAL_INSTRUMENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.CAL_INSTRUMENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAL_INSTRUMENT' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.CAL_INSTRUMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DELAY_BEFORE_MEASUREMENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.DELAY_BEFORE_MEASUREMENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELAY_BEFORE_MEASUREMENT' in table 'Proc_TestInfo' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.DELAY_BEFORE_MEASUREMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROCEED_ON_PASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.PROCEED_ON_PASSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROCEED_ON_PASS' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.PROCEED_ON_PASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRINT_RESULTS() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.PRINT_RESULTSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRINT_RESULTS' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.PRINT_RESULTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUMBER_OF_DECIMAL_PLACES() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.NUMBER_OF_DECIMAL_PLACESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NUMBER_OF_DECIMAL_PLACES' in table 'Proc_TestInfo' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.NUMBER_OF_DECIMAL_PLACESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property METER_RANGE() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.METER_RANGEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'METER_RANGE' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.METER_RANGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FORMULATION() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.FORMULATIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FORMULATION' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.FORMULATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Read_DP() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.Read_DPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Read_DP' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.Read_DPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.AutoUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoUnits' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.AutoUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoUncerts() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.AutoUncertsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoUncerts' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.AutoUncertsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Noise() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.NoiseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Noise' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.NoiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MinNoSamp() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.MinNoSampColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinNoSamp' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.MinNoSampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExtConProg() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.ExtConProgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtConProg' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.ExtConProgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExtCalProg() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.ExtCalProgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtCalProg' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.ExtCalProgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExtCalPerSpec() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.ExtCalPerSpecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtCalPerSpec' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.ExtCalPerSpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Readback_Inst() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.Readback_InstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Readback Inst' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.Readback_InstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pre_Com() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.Pre_ComColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pre_Com' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.Pre_ComColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Post_Com() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.Post_ComColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Post_Com' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.Post_ComColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabProcUncert() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.LabProcUncertColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabProcUncert' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.LabProcUncertColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TraceUncertLine() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.TraceUncertLineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TraceUncertLine' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.TraceUncertLineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTEST_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tableProc_TestInfo.TEST_NUMBERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTEST_NUMBERNull()
            Me(Me.tableProc_TestInfo.TEST_NUMBERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTEST_FUNCTIONNull() As Boolean
            Return Me.IsNull(Me.tableProc_TestInfo.TEST_FUNCTIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTEST_FUNCTIONNull()
            Me(Me.tableProc_TestInfo.TEST_FUNCTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTEST_TYPENull() As Boolean
            Return Me.IsNull(Me.tableProc_TestInfo.TEST_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTEST_TYPENull()
            Me(Me.tableProc_TestInfo.TEST_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTEST_TITLENull() As Boolean
            Return Me.IsNull(Me.tableProc_TestInfo.TEST_TITLEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTEST_TITLENull()
            Me(Me.tableProc_TestInfo.TEST_TITLEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTEST_VALUENull() As Boolean
            Return Me.IsNull(Me.tableProc_TestInfo.TEST_VALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTEST_VALUENull()
            Me(Me.tableProc_TestInfo.TEST_VALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsINPUT_METHODNull() As Boolean
            Return Me.IsNull(Me.tableProc_TestInfo.INPUT_METHODColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetINPUT_METHODNull()
            Me(Me.tableProc_TestInfo.INPUT_METHODColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFREQUENCYNull() As Boolean
            Return Me.IsNull(Me.tableProc_TestInfo.FREQUENCYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFREQUENCYNull()
            Me(Me.tableProc_TestInfo.FREQUENCYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsUNCERTAINTIESNull() As Boolean
            Return Me.IsNull(Me.tableProc_TestInfo.UNCERTAINTIESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetUNCERTAINTIESNull()
            Me(Me.tableProc_TestInfo.UNCERTAINTIESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsWAVEFORMNull() As Boolean
            Return Me.IsNull(Me.tableProc_TestInfo.WAVEFORMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetWAVEFORMNull()
            Me(Me.tableProc_TestInfo.WAVEFORMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGRATICULE_HEIGHTNull() As Boolean
            Return Me.IsNull(Me.tableProc_TestInfo.GRATICULE_HEIGHTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGRATICULE_HEIGHTNull()
            Me(Me.tableProc_TestInfo.GRATICULE_HEIGHTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_TOLERANCE___Null() As Boolean
            Return Me.IsNull(Me.tableProc_TestInfo._TOLERANCE___Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_TOLERANCE___Null()
            Me(Me.tableProc_TestInfo._TOLERANCE___Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_TOLERANCE__VALUE_Null() As Boolean
            Return Me.IsNull(Me.tableProc_TestInfo._TOLERANCE__VALUE_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_TOLERANCE__VALUE_Null()
            Me(Me.tableProc_TestInfo._TOLERANCE__VALUE_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is__TOLERANCE__VALUE_Null() As Boolean
            Return Me.IsNull(Me.tableProc_TestInfo.__TOLERANCE__VALUE_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set__TOLERANCE__VALUE_Null()
            Me(Me.tableProc_TestInfo.__TOLERANCE__VALUE_Column) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
