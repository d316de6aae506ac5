Option Strict Off
Option Explicit On

Partial Public Class SQLDataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Proc_TestInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of Proc_TestInfoRow)
        
        Private columnTestInfo_ID As Global.System.Data.DataColumn
        
        Private columnProc_No As Global.System.Data.DataColumn
        
        Private columnTEST_NUMBER As Global.System.Data.DataColumn
        
        Private columnTEST_FUNCTION As Global.System.Data.DataColumn
        
        Private columnTEST_TYPE As Global.System.Data.DataColumn
        
        Private columnTEST_TITLE As Global.System.Data.DataColumn
        
        Private columnTEST_VALUE As Global.System.Data.DataColumn
        
        Private columnINPUT_METHOD As Global.System.Data.DataColumn
        
        Private columnFREQUENCY As Global.System.Data.DataColumn
        
        Private columnUNCERTAINTIES As Global.System.Data.DataColumn
        
        Private columnWAVEFORM As Global.System.Data.DataColumn
        
        Private columnGRATICULE_HEIGHT As Global.System.Data.DataColumn
        
        Private _columnTOLERANCE___ As Global.System.Data.DataColumn
        
        Private _columnTOLERANCE__VALUE_ As Global.System.Data.DataColumn
        
        Private __columnTOLERANCE__VALUE_ As Global.System.Data.DataColumn
        
        Private columnINST_RANGE As Global.System.Data.DataColumn
        
        Private _column_READING As Global.System.Data.DataColumn
        
        Private _column_FULL_SCALE As Global.System.Data.DataColumn
        
        Private columnINST_ZERO As Global.System.Data.DataColumn
        
        Private _columnIEEE_TO_INST_1_ As Global.System.Data.DataColumn
        
        Private _columnIEEE_TO_INST_2_ As Global.System.Data.DataColumn
        
        Private _columnIEEE_TO_INST_3_ As Global.System.Data.DataColumn
        
        Private _columnIEEE_TO_INST_4_ As Global.System.Data.DataColumn
        
        Private _columnIEEE_TO_INST_5_ As Global.System.Data.DataColumn
        
        Private _columnIEEE_TO_INST_6_ As Global.System.Data.DataColumn
        
        Private _columnIEEE_TO_INST_7_ As Global.System.Data.DataColumn
        
        Private _columnIEEE_TO_INST_8_ As Global.System.Data.DataColumn
        
        Private _columnIEEE_TO_INST_9_ As Global.System.Data.DataColumn
        
        Private _columnIEEE_TO_INST_10_ As Global.System.Data.DataColumn
        
        Private _columnRS232_TO_INST_1_ As Global.System.Data.DataColumn
        
        Private _columnRS232_TO_INST_2_ As Global.System.Data.DataColumn
        
        Private columnIEEE_CAL_COMMAND As Global.System.Data.DataColumn
        
        Private columnPROMPT_BEFORE_TEST As Global.System.Data.DataColumn
        
        Private _columnBEFORE_TEST_SCAN_TEXT As Global.System.Data.DataColumn
        
        Private columnBEFORE_TEST_PROMPT As Global.System.Data.DataColumn
        
        Private _columnCALIBRATION_SCAN_TEXT As Global.System.Data.DataColumn
        
        Private columnCALIBRATION_PROMPT As Global.System.Data.DataColumn
        
        Private columnBLASTER_TEXT As Global.System.Data.DataColumn
        
        Private columnOUTPUT_TO_5051 As Global.System.Data.DataColumn
        
        Private columnCAL_INSTRUMENT As Global.System.Data.DataColumn
        
        Private columnDELAY_BEFORE_MEASUREMENT As Global.System.Data.DataColumn
        
        Private columnPROCEED_ON_PASS As Global.System.Data.DataColumn
        
        Private columnPRINT_RESULTS As Global.System.Data.DataColumn
        
        Private columnNUMBER_OF_DECIMAL_PLACES As Global.System.Data.DataColumn
        
        Private columnMETER_RANGE As Global.System.Data.DataColumn
        
        Private columnFORMULATION As Global.System.Data.DataColumn
        
        Private columnRead_DP As Global.System.Data.DataColumn
        
        Private columnAutoUnits As Global.System.Data.DataColumn
        
        Private columnAutoUncerts As Global.System.Data.DataColumn
        
        Private columnNoise As Global.System.Data.DataColumn
        
        Private columnMinNoSamp As Global.System.Data.DataColumn
        
        Private columnExtConProg As Global.System.Data.DataColumn
        
        Private columnExtCalProg As Global.System.Data.DataColumn
        
        Private columnExtCalPerSpec As Global.System.Data.DataColumn
        
        Private columnReadback_Inst As Global.System.Data.DataColumn
        
        Private columnPre_Com As Global.System.Data.DataColumn
        
        Private columnPost_Com As Global.System.Data.DataColumn
        
        Private columnLabProcUncert As Global.System.Data.DataColumn
        
        Private columnTraceUncertLine As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event Proc_TestInfoRowDeleted As Proc_TestInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddProc_TestInfoRow(ByVal row As Proc_TestInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddProc_TestInfoRow( _
                    ByVal Proc_No As Short,  _
                    ByVal TEST_NUMBER As Short,  _
                    ByVal TEST_FUNCTION As String,  _
                    ByVal TEST_TYPE As String,  _
                    ByVal TEST_TITLE As String,  _
                    ByVal TEST_VALUE As String,  _
                    ByVal INPUT_METHOD As String,  _
                    ByVal FREQUENCY As String,  _
                    ByVal UNCERTAINTIES As String,  _
                    ByVal WAVEFORM As String,  _
                    ByVal GRATICULE_HEIGHT As String,  _
                    ByVal _TOLERANCE___ As String,  _
                    ByVal _TOLERANCE__VALUE_ As String,  _
                    ByVal __TOLERANCE__VALUE_ As String,  _
                    ByVal INST_RANGE As String,  _
                    ByVal __READING As String,  _
                    ByVal __FULL_SCALE As String,  _
                    ByVal INST_ZERO As String,  _
                    ByVal _IEEE_TO_INST_1_ As String,  _
                    ByVal _IEEE_TO_INST_2_ As String,  _
                    ByVal _IEEE_TO_INST_3_ As String,  _
                    ByVal _IEEE_TO_INST_4_ As String,  _
                    ByVal _IEEE_TO_INST_5_ As String,  _
                    ByVal _IEEE_TO_INST_6_ As String,  _
                    ByVal _IEEE_TO_INST_7_ As String,  _
                    ByVal _IEEE_TO_INST_8_ As String,  _
                    ByVal _IEEE_TO_INST_9_ As String,  _
                    ByVal _IEEE_TO_INST_10_ As String,  _
                    ByVal _RS232_TO_INST_1_ As String,  _
                    ByVal _RS232_TO_INST_2_ As String,  _
                    ByVal IEEE_CAL_COMMAND As String,  _
                    ByVal PROMPT_BEFORE_TEST As String,  _
                    ByVal _BEFORE_TEST_SCAN_TEXT As String,  _
                    ByVal BEFORE_TEST_PROMPT As String,  _
                    ByVal _CALIBRATION_SCAN_TEXT As String,  _
                    ByVal CALIBRATION_PROMPT As String,  _
                    ByVal BLASTER_TEXT As String,  _
                    ByVal OUTPUT_TO_5051 As String,  _
                    ByVal CAL_INSTRUMENT As String,  _
                    ByVal DELAY_BEFORE_MEASUREMENT As String,  _
                    ByVal PROCEED_ON_PASS As String,  _
                    ByVal PRINT_RESULTS As String,  _
                    ByVal NUMBER_OF_DECIMAL_PLACES As String,  _
                    ByVal METER_RANGE As String,  _
                    ByVal FORMULATION As String,  _
                    ByVal Read_DP As String,  _
                    ByVal AutoUnits As String,  _
                    ByVal AutoUncerts As String,  _
                    ByVal Noise As String,  _
                    ByVal MinNoSamp As String,  _
                    ByVal ExtConProg As String,  _
                    ByVal ExtCalProg As String,  _
                    ByVal ExtCalPerSpec As String,  _
                    ByVal Readback_Inst As String,  _
                    ByVal Pre_Com As String,  _
                    ByVal Post_Com As String,  _
                    ByVal LabProcUncert As String,  _
                    ByVal TraceUncertLine As String) As Proc_TestInfoRow
            Dim rowProc_TestInfoRow As Proc_TestInfoRow = CType(Me.NewRow,Proc_TestInfoRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Proc_No, TEST_NUMBER, TEST_FUNCTION, TEST_TYPE, TEST_TITLE, TEST_VALUE, INPUT_METHOD, FREQUENCY, UNCERTAINTIES, WAVEFORM, GRATICULE_HEIGHT, _TOLERANCE___, _TOLERANCE__VALUE_, __TOLERANCE__VALUE_, INST_RANGE, __READING, __FULL_SCALE, INST_ZERO, _IEEE_TO_INST_1_, _IEEE_TO_INST_2_, _IEEE_TO_INST_3_, _IEEE_TO_INST_4_, _IEEE_TO_INST_5_, _IEEE_TO_INST_6_, _IEEE_TO_INST_7_, _IEEE_TO_INST_8_, _IEEE_TO_INST_9_, _IEEE_TO_INST_10_, _RS232_TO_INST_1_, _RS232_TO_INST_2_, IEEE_CAL_COMMAND, PROMPT_BEFORE_TEST, _BEFORE_TEST_SCAN_TEXT, BEFORE_TEST_PROMPT, _CALIBRATION_SCAN_TEXT, CALIBRATION_PROMPT, BLASTER_TEXT, OUTPUT_TO_5051, CAL_INSTRUMENT, DELAY_BEFORE_MEASUREMENT, PROCEED_ON_PASS, PRINT_RESULTS, NUMBER_OF_DECIMAL_PLACES, METER_RANGE, FORMULATION, Read_DP, AutoUnits, AutoUncerts, Noise, MinNoSamp, ExtConProg, ExtCalProg, ExtCalPerSpec, Readback_Inst, Pre_Com, Post_Com, LabProcUncert, TraceUncertLine}
            rowProc_TestInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProc_TestInfoRow)
            Return rowProc_TestInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByTestInfo_ID(ByVal TestInfo_ID As Integer) As Proc_TestInfoRow
            Return CType(Me.Rows.Find(New Object() {TestInfo_ID}),Proc_TestInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As Proc_TestInfoDataTable = CType(MyBase.Clone,Proc_TestInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New Proc_TestInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTestInfo_ID = MyBase.Columns("TestInfo_ID")
            Me.columnProc_No = MyBase.Columns("Proc_No")
            Me.columnTEST_NUMBER = MyBase.Columns("TEST_NUMBER")
            Me.columnTEST_FUNCTION = MyBase.Columns("TEST_FUNCTION")
            Me.columnTEST_TYPE = MyBase.Columns("TEST_TYPE")
            Me.columnTEST_TITLE = MyBase.Columns("TEST_TITLE")
            Me.columnTEST_VALUE = MyBase.Columns("TEST_VALUE")
            Me.columnINPUT_METHOD = MyBase.Columns("INPUT_METHOD")
            Me.columnFREQUENCY = MyBase.Columns("FREQUENCY")
            Me.columnUNCERTAINTIES = MyBase.Columns("UNCERTAINTIES")
            Me.columnWAVEFORM = MyBase.Columns("WAVEFORM")
            Me.columnGRATICULE_HEIGHT = MyBase.Columns("GRATICULE_HEIGHT")
            Me._columnTOLERANCE___ = MyBase.Columns("TOLERANCE(%)")
            Me._columnTOLERANCE__VALUE_ = MyBase.Columns("TOLERANCE(+VALUE)")
            Me.__columnTOLERANCE__VALUE_ = MyBase.Columns("TOLERANCE(-VALUE)")
            Me.columnINST_RANGE = MyBase.Columns("INST_RANGE")
            Me._column_READING = MyBase.Columns("%READING")
            Me._column_FULL_SCALE = MyBase.Columns("%FULL_SCALE")
            Me.columnINST_ZERO = MyBase.Columns("INST_ZERO")
            Me._columnIEEE_TO_INST_1_ = MyBase.Columns("IEEE_TO_INST(1)")
            Me._columnIEEE_TO_INST_2_ = MyBase.Columns("IEEE_TO_INST(2)")
            Me._columnIEEE_TO_INST_3_ = MyBase.Columns("IEEE_TO_INST(3)")
            Me._columnIEEE_TO_INST_4_ = MyBase.Columns("IEEE_TO_INST(4)")
            Me._columnIEEE_TO_INST_5_ = MyBase.Columns("IEEE_TO_INST(5)")
            Me._columnIEEE_TO_INST_6_ = MyBase.Columns("IEEE_TO_INST(6)")
            Me._columnIEEE_TO_INST_7_ = MyBase.Columns("IEEE_TO_INST(7)")
            Me._columnIEEE_TO_INST_8_ = MyBase.Columns("IEEE_TO_INST(8)")
            Me._columnIEEE_TO_INST_9_ = MyBase.Columns("IEEE_TO_INST(9)")
            Me._columnIEEE_TO_INST_10_ = MyBase.Columns("IEEE_TO_INST(10)")
            Me._columnRS232_TO_INST_1_ = MyBase.Columns("RS232_TO_INST(1)")
            Me._columnRS232_TO_INST_2_ = MyBase.Columns("RS232_TO_INST(2)")
            Me.columnIEEE_CAL_COMMAND = MyBase.Columns("IEEE_CAL_COMMAND")
            Me.columnPROMPT_BEFORE_TEST = MyBase.Columns("PROMPT_BEFORE_TEST")
            Me._columnBEFORE_TEST_SCAN_TEXT = MyBase.Columns("BEFORE_TEST_SCAN/TEXT")
            Me.columnBEFORE_TEST_PROMPT = MyBase.Columns("BEFORE_TEST_PROMPT")
            Me._columnCALIBRATION_SCAN_TEXT = MyBase.Columns("CALIBRATION_SCAN/TEXT")
            Me.columnCALIBRATION_PROMPT = MyBase.Columns("CALIBRATION_PROMPT")
            Me.columnBLASTER_TEXT = MyBase.Columns("BLASTER_TEXT")
            Me.columnOUTPUT_TO_5051 = MyBase.Columns("OUTPUT_TO_5051")
            Me.columnCAL_INSTRUMENT = MyBase.Columns("CAL_INSTRUMENT")
            Me.columnDELAY_BEFORE_MEASUREMENT = MyBase.Columns("DELAY_BEFORE_MEASUREMENT")
            Me.columnPROCEED_ON_PASS = MyBase.Columns("PROCEED_ON_PASS")
            Me.columnPRINT_RESULTS = MyBase.Columns("PRINT_RESULTS")
            Me.columnNUMBER_OF_DECIMAL_PLACES = MyBase.Columns("NUMBER_OF_DECIMAL_PLACES")
            Me.columnMETER_RANGE = MyBase.Columns("METER_RANGE")
            Me.columnFORMULATION = MyBase.Columns("FORMULATION")
            Me.columnRead_DP = MyBase.Columns("Read_DP")
            Me.columnAutoUnits = MyBase.Columns("AutoUnits")
            Me.columnAutoUncerts = MyBase.Columns("AutoUncerts")
            Me.columnNoise = MyBase.Columns("Noise")
            Me.columnMinNoSamp = MyBase.Columns("MinNoSamp")
            Me.columnExtConProg = MyBase.Columns("ExtConProg")
            Me.columnExtCalProg = MyBase.Columns("ExtCalProg")
            Me.columnExtCalPerSpec = MyBase.Columns("ExtCalPerSpec")
            Me.columnReadback_Inst = MyBase.Columns("Readback Inst")
            Me.columnPre_Com = MyBase.Columns("Pre_Com")
            Me.columnPost_Com = MyBase.Columns("Post_Com")
            Me.columnLabProcUncert = MyBase.Columns("LabProcUncert")
            Me.columnTraceUncertLine = MyBase.Columns("TraceUncertLine")
        End Sub
        
    End Class
    
End Class
