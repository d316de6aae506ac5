Option Strict Off
Option Explicit On

Partial Public Class AccessProcedureDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TEST_INFORMATIONRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _IEEE_TO_INST_6_() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION._IEEE_TO_INST_6_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IEEE_TO_INST(6)' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION._IEEE_TO_INST_6_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _IEEE_TO_INST_7_() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION._IEEE_TO_INST_7_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IEEE_TO_INST(7)' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION._IEEE_TO_INST_7_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _IEEE_TO_INST_8_() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION._IEEE_TO_INST_8_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IEEE_TO_INST(8)' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION._IEEE_TO_INST_8_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _IEEE_TO_INST_9_() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION._IEEE_TO_INST_9_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IEEE_TO_INST(9)' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION._IEEE_TO_INST_9_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _IEEE_TO_INST_10_() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION._IEEE_TO_INST_10_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IEEE_TO_INST(10)' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION._IEEE_TO_INST_10_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _RS232_TO_INST_1_() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION._RS232_TO_INST_1_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RS232_TO_INST(1)' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION._RS232_TO_INST_1_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _RS232_TO_INST_2_() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION._RS232_TO_INST_2_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RS232_TO_INST(2)' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION._RS232_TO_INST_2_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IEEE_CAL_COMMAND() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.IEEE_CAL_COMMANDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IEEE_CAL_COMMAND' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.IEEE_CAL_COMMANDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROMPT_BEFORE_TEST() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.PROMPT_BEFORE_TESTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROMPT_BEFORE_TEST' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.PROMPT_BEFORE_TESTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _BEFORE_TEST_SCAN_TEXT() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION._BEFORE_TEST_SCAN_TEXTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BEFORE_TEST_SCAN/TEXT' in table 'TEST_INFORMATION' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION._BEFORE_TEST_SCAN_TEXTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BEFORE_TEST_PROMPT() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.BEFORE_TEST_PROMPTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BEFORE_TEST_PROMPT' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.BEFORE_TEST_PROMPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _CALIBRATION_SCAN_TEXT() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION._CALIBRATION_SCAN_TEXTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CALIBRATION_SCAN/TEXT' in table 'TEST_INFORMATION' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION._CALIBRATION_SCAN_TEXTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CALIBRATION_PROMPT() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.CALIBRATION_PROMPTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CALIBRATION_PROMPT' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.CALIBRATION_PROMPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BLASTER_TEXT() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.BLASTER_TEXTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BLASTER_TEXT' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.BLASTER_TEXTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OUTPUT_TO_5051() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.OUTPUT_TO_5051Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OUTPUT_TO_5051' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.OUTPUT_TO_5051Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CAL_INSTRUMENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.CAL_INSTRUMENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAL_INSTRUMENT' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.CAL_INSTRUMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DELAY_BEFORE_MEASUREMENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.DELAY_BEFORE_MEASUREMENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DELAY_BEFORE_MEASUREMENT' in table 'TEST_INFORMATION' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.DELAY_BEFORE_MEASUREMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROCEED_ON_PASS() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.PROCEED_ON_PASSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROCEED_ON_PASS' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.PROCEED_ON_PASSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PRINT_RESULTS() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.PRINT_RESULTSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PRINT_RESULTS' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.PRINT_RESULTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NUMBER_OF_DECIMAL_PLACES() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.NUMBER_OF_DECIMAL_PLACESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NUMBER_OF_DECIMAL_PLACES' in table 'TEST_INFORMATION' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.NUMBER_OF_DECIMAL_PLACESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property METER_RANGE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.METER_RANGEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'METER_RANGE' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.METER_RANGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FORMULATION() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.FORMULATIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FORMULATION' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.FORMULATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Read_DP() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.Read_DPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Read_DP' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.Read_DPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.AutoUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoUnits' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.AutoUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AutoUncerts() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.AutoUncertsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoUncerts' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.AutoUncertsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Noise() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.NoiseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Noise' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.NoiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MinNoSamp() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.MinNoSampColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinNoSamp' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.MinNoSampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExtConProg() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.ExtConProgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtConProg' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.ExtConProgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExtCalProg() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.ExtCalProgColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtCalProg' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.ExtCalProgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ExtCalPerSpec() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.ExtCalPerSpecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtCalPerSpec' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.ExtCalPerSpecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Readback_Inst() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.Readback_InstColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Readback Inst' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.Readback_InstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Pre_Com() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.Pre_ComColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Pre_Com' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.Pre_ComColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Post_Com() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.Post_ComColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Post_Com' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.Post_ComColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LabProcUncert() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.LabProcUncertColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LabProcUncert' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.LabProcUncertColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TraceUncertLine() As String
            Get
                Try 
                    Return CType(Me(Me.tableTEST_INFORMATION.TraceUncertLineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TraceUncertLine' in table 'TEST_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.TraceUncertLineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTEST_NUMBERNull() As Boolean
            Return Me.IsNull(Me.tableTEST_INFORMATION.TEST_NUMBERColumn)
        End Function
        
    End Class
    
End Class
