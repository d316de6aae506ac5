Option Strict Off
Option Explicit On

Partial Public Class SQLDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Proc_QRefRow
        Inherits Global.System.Data.DataRow
        
        Private tableProc_QRef As Proc_QRefDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsActiveNull() As Boolean
            Return Me.IsNull(Me.tableProc_QRef.ActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetActiveNull()
            Me(Me.tableProc_QRef.ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDate_CreatedNull() As Boolean
            Return Me.IsNull(Me.tableProc_QRef.Date_CreatedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDate_CreatedNull()
            Me(Me.tableProc_QRef.Date_CreatedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Proc_TestInfoRow
        Inherits Global.System.Data.DataRow
        
        Private tableProc_TestInfo As Proc_TestInfoDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProc_TestInfo = CType(Me.Table,Proc_TestInfoDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TestInfo_ID() As Integer
            Get
                Return CType(Me(Me.tableProc_TestInfo.TestInfo_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableProc_TestInfo.TestInfo_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Proc_No() As Short
            Get
                Return CType(Me(Me.tableProc_TestInfo.Proc_NoColumn),Short)
            End Get
            Set
                Me(Me.tableProc_TestInfo.Proc_NoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEST_NUMBER() As Short
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.TEST_NUMBERColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEST_NUMBER' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.TEST_NUMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEST_FUNCTION() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.TEST_FUNCTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEST_FUNCTION' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.TEST_FUNCTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEST_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.TEST_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEST_TYPE' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.TEST_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEST_TITLE() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.TEST_TITLEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEST_TITLE' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.TEST_TITLEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TEST_VALUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.TEST_VALUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TEST_VALUE' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.TEST_VALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INPUT_METHOD() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.INPUT_METHODColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INPUT_METHOD' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.INPUT_METHODColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FREQUENCY() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.FREQUENCYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FREQUENCY' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.FREQUENCYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UNCERTAINTIES() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.UNCERTAINTIESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UNCERTAINTIES' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.UNCERTAINTIESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property WAVEFORM() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.WAVEFORMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WAVEFORM' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.WAVEFORMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GRATICULE_HEIGHT() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.GRATICULE_HEIGHTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRATICULE_HEIGHT' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.GRATICULE_HEIGHTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _TOLERANCE___() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo._TOLERANCE___Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOLERANCE(%)' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo._TOLERANCE___Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _TOLERANCE__VALUE_() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo._TOLERANCE__VALUE_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOLERANCE(+VALUE)' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo._TOLERANCE__VALUE_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property __TOLERANCE__VALUE_() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.__TOLERANCE__VALUE_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOLERANCE(-VALUE)' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.__TOLERANCE__VALUE_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INST_RANGE() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.INST_RANGEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INST_RANGE' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.INST_RANGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property __READING() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.__READINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '%READING' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.__READINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property __FULL_SCALE() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.__FULL_SCALEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '%FULL_SCALE' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.__FULL_SCALEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INST_ZERO() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.INST_ZEROColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INST_ZERO' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.INST_ZEROColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _IEEE_TO_INST_1_() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo._IEEE_TO_INST_1_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IEEE_TO_INST(1)' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo._IEEE_TO_INST_1_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _IEEE_TO_INST_2_() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo._IEEE_TO_INST_2_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IEEE_TO_INST(2)' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo._IEEE_TO_INST_2_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _IEEE_TO_INST_3_() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo._IEEE_TO_INST_3_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IEEE_TO_INST(3)' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo._IEEE_TO_INST_3_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _IEEE_TO_INST_4_() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo._IEEE_TO_INST_4_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IEEE_TO_INST(4)' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo._IEEE_TO_INST_4_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _IEEE_TO_INST_5_() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo._IEEE_TO_INST_5_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IEEE_TO_INST(5)' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo._IEEE_TO_INST_5_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _IEEE_TO_INST_6_() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo._IEEE_TO_INST_6_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IEEE_TO_INST(6)' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo._IEEE_TO_INST_6_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _IEEE_TO_INST_7_() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo._IEEE_TO_INST_7_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IEEE_TO_INST(7)' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo._IEEE_TO_INST_7_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _IEEE_TO_INST_8_() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo._IEEE_TO_INST_8_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IEEE_TO_INST(8)' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo._IEEE_TO_INST_8_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _IEEE_TO_INST_9_() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo._IEEE_TO_INST_9_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IEEE_TO_INST(9)' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo._IEEE_TO_INST_9_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _IEEE_TO_INST_10_() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo._IEEE_TO_INST_10_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IEEE_TO_INST(10)' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo._IEEE_TO_INST_10_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _RS232_TO_INST_1_() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo._RS232_TO_INST_1_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RS232_TO_INST(1)' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo._RS232_TO_INST_1_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _RS232_TO_INST_2_() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo._RS232_TO_INST_2_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RS232_TO_INST(2)' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo._RS232_TO_INST_2_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IEEE_CAL_COMMAND() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.IEEE_CAL_COMMANDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IEEE_CAL_COMMAND' in table 'Proc_TestInfo' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.IEEE_CAL_COMMANDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PROMPT_BEFORE_TEST() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo.PROMPT_BEFORE_TESTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PROMPT_BEFORE_TEST' in table 'Proc_TestInfo' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo.PROMPT_BEFORE_TESTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _BEFORE_TEST_SCAN_TEXT() As String
            Get
                Try 
                    Return CType(Me(Me.tableProc_TestInfo._BEFORE_TEST_SCAN_TEXTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BEFORE_TEST_SCAN/TEXT' in table 'Proc_TestInfo' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProc_TestInfo._BEFORE_TEST_SCAN_TEXTColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
