Option Strict Off
Option Explicit On

Partial Public Class AccessLegacyProcedureDataset2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TEST_INFORMATIONDataTable
        Inherits Global.System.Data.TypedTableBase(Of TEST_INFORMATIONRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTEST_NUMBER = New Global.System.Data.DataColumn("TEST_NUMBER", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEST_NUMBER)
            Me.columnTEST_FUNCTION = New Global.System.Data.DataColumn("TEST_FUNCTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEST_FUNCTION)
            Me.columnTEST_TYPE = New Global.System.Data.DataColumn("TEST_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEST_TYPE)
            Me.columnTEST_TITLE = New Global.System.Data.DataColumn("TEST_TITLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEST_TITLE)
            Me.columnTEST_VALUE = New Global.System.Data.DataColumn("TEST_VALUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEST_VALUE)
            Me.columnINPUT_METHOD = New Global.System.Data.DataColumn("INPUT_METHOD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINPUT_METHOD)
            Me.columnFREQUENCY = New Global.System.Data.DataColumn("FREQUENCY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFREQUENCY)
            Me.columnUNCERTAINTIES = New Global.System.Data.DataColumn("UNCERTAINTIES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNCERTAINTIES)
            Me.columnWAVEFORM = New Global.System.Data.DataColumn("WAVEFORM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWAVEFORM)
            Me.columnGRATICULE_HEIGHT = New Global.System.Data.DataColumn("GRATICULE_HEIGHT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGRATICULE_HEIGHT)
            Me._columnTOLERANCE___ = New Global.System.Data.DataColumn("TOLERANCE(%)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnTOLERANCE___.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnTOLERANCE___")
            Me._columnTOLERANCE___.ExtendedProperties.Add("Generator_UserColumnName", "TOLERANCE(%)")
            MyBase.Columns.Add(Me._columnTOLERANCE___)
            Me._columnTOLERANCE__VALUE_ = New Global.System.Data.DataColumn("TOLERANCE(+VALUE)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnTOLERANCE__VALUE_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnTOLERANCE__VALUE_")
            Me._columnTOLERANCE__VALUE_.ExtendedProperties.Add("Generator_UserColumnName", "TOLERANCE(+VALUE)")
            MyBase.Columns.Add(Me._columnTOLERANCE__VALUE_)
            Me.__columnTOLERANCE__VALUE_ = New Global.System.Data.DataColumn("TOLERANCE(-VALUE)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.__columnTOLERANCE__VALUE_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "__columnTOLERANCE__VALUE_")
            Me.__columnTOLERANCE__VALUE_.ExtendedProperties.Add("Generator_UserColumnName", "TOLERANCE(-VALUE)")
            MyBase.Columns.Add(Me.__columnTOLERANCE__VALUE_)
            Me.columnINST_RANGE = New Global.System.Data.DataColumn("INST_RANGE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINST_RANGE)
            Me._column_READING = New Global.System.Data.DataColumn("%READING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column_READING.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_READING")
            Me._column_READING.ExtendedProperties.Add("Generator_UserColumnName", "%READING")
            MyBase.Columns.Add(Me._column_READING)
            Me._column_FULL_SCALE = New Global.System.Data.DataColumn("%FULL_SCALE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._column_FULL_SCALE.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_column_FULL_SCALE")
            Me._column_FULL_SCALE.ExtendedProperties.Add("Generator_UserColumnName", "%FULL_SCALE")
            MyBase.Columns.Add(Me._column_FULL_SCALE)
            Me.columnINST_ZERO = New Global.System.Data.DataColumn("INST_ZERO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINST_ZERO)
            Me._columnIEEE_TO_INST_1_ = New Global.System.Data.DataColumn("IEEE_TO_INST(1)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIEEE_TO_INST_1_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIEEE_TO_INST_1_")
            Me._columnIEEE_TO_INST_1_.ExtendedProperties.Add("Generator_UserColumnName", "IEEE_TO_INST(1)")
            MyBase.Columns.Add(Me._columnIEEE_TO_INST_1_)
            Me._columnIEEE_TO_INST_2_ = New Global.System.Data.DataColumn("IEEE_TO_INST(2)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIEEE_TO_INST_2_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIEEE_TO_INST_2_")
            Me._columnIEEE_TO_INST_2_.ExtendedProperties.Add("Generator_UserColumnName", "IEEE_TO_INST(2)")
            MyBase.Columns.Add(Me._columnIEEE_TO_INST_2_)
            Me._columnIEEE_TO_INST_3_ = New Global.System.Data.DataColumn("IEEE_TO_INST(3)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIEEE_TO_INST_3_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIEEE_TO_INST_3_")
            Me._columnIEEE_TO_INST_3_.ExtendedProperties.Add("Generator_UserColumnName", "IEEE_TO_INST(3)")
            MyBase.Columns.Add(Me._columnIEEE_TO_INST_3_)
            Me._columnIEEE_TO_INST_4_ = New Global.System.Data.DataColumn("IEEE_TO_INST(4)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIEEE_TO_INST_4_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIEEE_TO_INST_4_")
            Me._columnIEEE_TO_INST_4_.ExtendedProperties.Add("Generator_UserColumnName", "IEEE_TO_INST(4)")
            MyBase.Columns.Add(Me._columnIEEE_TO_INST_4_)
            Me._columnIEEE_TO_INST_5_ = New Global.System.Data.DataColumn("IEEE_TO_INST(5)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIEEE_TO_INST_5_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIEEE_TO_INST_5_")
            Me._columnIEEE_TO_INST_5_.ExtendedProperties.Add("Generator_UserColumnName", "IEEE_TO_INST(5)")
            MyBase.Columns.Add(Me._columnIEEE_TO_INST_5_)
            Me._columnIEEE_TO_INST_6_ = New Global.System.Data.DataColumn("IEEE_TO_INST(6)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIEEE_TO_INST_6_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIEEE_TO_INST_6_")
            Me._columnIEEE_TO_INST_6_.ExtendedProperties.Add("Generator_UserColumnName", "IEEE_TO_INST(6)")
            MyBase.Columns.Add(Me._columnIEEE_TO_INST_6_)
            Me._columnIEEE_TO_INST_7_ = New Global.System.Data.DataColumn("IEEE_TO_INST(7)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIEEE_TO_INST_7_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIEEE_TO_INST_7_")
            Me._columnIEEE_TO_INST_7_.ExtendedProperties.Add("Generator_UserColumnName", "IEEE_TO_INST(7)")
            MyBase.Columns.Add(Me._columnIEEE_TO_INST_7_)
            Me._columnIEEE_TO_INST_8_ = New Global.System.Data.DataColumn("IEEE_TO_INST(8)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIEEE_TO_INST_8_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIEEE_TO_INST_8_")
            Me._columnIEEE_TO_INST_8_.ExtendedProperties.Add("Generator_UserColumnName", "IEEE_TO_INST(8)")
            MyBase.Columns.Add(Me._columnIEEE_TO_INST_8_)
            Me._columnIEEE_TO_INST_9_ = New Global.System.Data.DataColumn("IEEE_TO_INST(9)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIEEE_TO_INST_9_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIEEE_TO_INST_9_")
            Me._columnIEEE_TO_INST_9_.ExtendedProperties.Add("Generator_UserColumnName", "IEEE_TO_INST(9)")
            MyBase.Columns.Add(Me._columnIEEE_TO_INST_9_)
            Me._columnIEEE_TO_INST_10_ = New Global.System.Data.DataColumn("IEEE_TO_INST(10)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIEEE_TO_INST_10_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIEEE_TO_INST_10_")
            Me._columnIEEE_TO_INST_10_.ExtendedProperties.Add("Generator_UserColumnName", "IEEE_TO_INST(10)")
            MyBase.Columns.Add(Me._columnIEEE_TO_INST_10_)
            Me._columnRS232_TO_INST_1_ = New Global.System.Data.DataColumn("RS232_TO_INST(1)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnRS232_TO_INST_1_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnRS232_TO_INST_1_")
            Me._columnRS232_TO_INST_1_.ExtendedProperties.Add("Generator_UserColumnName", "RS232_TO_INST(1)")
            MyBase.Columns.Add(Me._columnRS232_TO_INST_1_)
            Me._columnRS232_TO_INST_2_ = New Global.System.Data.DataColumn("RS232_TO_INST(2)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnRS232_TO_INST_2_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnRS232_TO_INST_2_")
            Me._columnRS232_TO_INST_2_.ExtendedProperties.Add("Generator_UserColumnName", "RS232_TO_INST(2)")
            MyBase.Columns.Add(Me._columnRS232_TO_INST_2_)
            Me.columnIEEE_CAL_COMMAND = New Global.System.Data.DataColumn("IEEE_CAL_COMMAND", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIEEE_CAL_COMMAND)
            Me.columnPROMPT_BEFORE_TEST = New Global.System.Data.DataColumn("PROMPT_BEFORE_TEST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROMPT_BEFORE_TEST)
            Me._columnBEFORE_TEST_SCAN_TEXT = New Global.System.Data.DataColumn("BEFORE_TEST_SCAN/TEXT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnBEFORE_TEST_SCAN_TEXT.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnBEFORE_TEST_SCAN_TEXT")
            Me._columnBEFORE_TEST_SCAN_TEXT.ExtendedProperties.Add("Generator_UserColumnName", "BEFORE_TEST_SCAN/TEXT")
            MyBase.Columns.Add(Me._columnBEFORE_TEST_SCAN_TEXT)
            Me.columnBEFORE_TEST_PROMPT = New Global.System.Data.DataColumn("BEFORE_TEST_PROMPT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBEFORE_TEST_PROMPT)
            Me._columnCALIBRATION_SCAN_TEXT = New Global.System.Data.DataColumn("CALIBRATION_SCAN/TEXT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCALIBRATION_SCAN_TEXT.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCALIBRATION_SCAN_TEXT")
            Me._columnCALIBRATION_SCAN_TEXT.ExtendedProperties.Add("Generator_UserColumnName", "CALIBRATION_SCAN/TEXT")
            MyBase.Columns.Add(Me._columnCALIBRATION_SCAN_TEXT)
            Me.columnCALIBRATION_PROMPT = New Global.System.Data.DataColumn("CALIBRATION_PROMPT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCALIBRATION_PROMPT)
            Me.columnBLASTER_TEXT = New Global.System.Data.DataColumn("BLASTER_TEXT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBLASTER_TEXT)
            Me.columnOUTPUT_TO_5051 = New Global.System.Data.DataColumn("OUTPUT_TO_5051", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOUTPUT_TO_5051)
            Me.columnCAL_INSTRUMENT = New Global.System.Data.DataColumn("CAL_INSTRUMENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAL_INSTRUMENT)
            Me.columnDELAY_BEFORE_MEASUREMENT = New Global.System.Data.DataColumn("DELAY_BEFORE_MEASUREMENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDELAY_BEFORE_MEASUREMENT)
            Me.columnPROCEED_ON_PASS = New Global.System.Data.DataColumn("PROCEED_ON_PASS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPROCEED_ON_PASS)
            Me.columnPRINT_RESULTS = New Global.System.Data.DataColumn("PRINT_RESULTS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPRINT_RESULTS)
            Me.columnNUMBER_OF_DECIMAL_PLACES = New Global.System.Data.DataColumn("NUMBER_OF_DECIMAL_PLACES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNUMBER_OF_DECIMAL_PLACES)
            Me.columnMETER_RANGE = New Global.System.Data.DataColumn("METER_RANGE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMETER_RANGE)
            Me.columnFORMULATION = New Global.System.Data.DataColumn("FORMULATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFORMULATION)
            Me.columnRead_DP = New Global.System.Data.DataColumn("Read_DP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRead_DP)
            Me.columnAutoUnits = New Global.System.Data.DataColumn("AutoUnits", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoUnits)
            Me.columnAutoUncerts = New Global.System.Data.DataColumn("AutoUncerts", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoUncerts)
            Me.columnNoise = New Global.System.Data.DataColumn("Noise", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoise)
            Me.columnMinNoSamp = New Global.System.Data.DataColumn("MinNoSamp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinNoSamp)
            Me.columnExtConProg = New Global.System.Data.DataColumn("ExtConProg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtConProg)
            Me.columnExtCalProg = New Global.System.Data.DataColumn("ExtCalProg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtCalProg)
            Me.columnExtCalPerSpec = New Global.System.Data.DataColumn("ExtCalPerSpec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtCalPerSpec)
            Me.columnTEST_FUNCTION.MaxLength = 2
            Me.columnTEST_TYPE.MaxLength = 1
            Me.columnTEST_TITLE.MaxLength = 20
            Me.columnTEST_VALUE.MaxLength = 14
            Me.columnINPUT_METHOD.MaxLength = 1
            Me.columnFREQUENCY.MaxLength = 6
            Me.columnUNCERTAINTIES.MaxLength = 10
            Me.columnWAVEFORM.MaxLength = 1
            Me.columnGRATICULE_HEIGHT.MaxLength = 2
            Me._columnTOLERANCE___.MaxLength = 6
            Me._columnTOLERANCE__VALUE_.MaxLength = 10
            Me.__columnTOLERANCE__VALUE_.MaxLength = 10
            Me.columnINST_RANGE.MaxLength = 15
            Me._column_READING.MaxLength = 15
            Me._column_FULL_SCALE.MaxLength = 15
            Me.columnINST_ZERO.MaxLength = 15
            Me._columnIEEE_TO_INST_1_.MaxLength = 30
            Me._columnIEEE_TO_INST_2_.MaxLength = 30
            Me._columnIEEE_TO_INST_3_.MaxLength = 15
            Me._columnIEEE_TO_INST_4_.MaxLength = 15
            Me._columnIEEE_TO_INST_5_.MaxLength = 15
            Me._columnIEEE_TO_INST_6_.MaxLength = 15
            Me._columnIEEE_TO_INST_7_.MaxLength = 15
            Me._columnIEEE_TO_INST_8_.MaxLength = 15
            Me._columnIEEE_TO_INST_9_.MaxLength = 15
            Me._columnIEEE_TO_INST_10_.MaxLength = 15
            Me._columnRS232_TO_INST_1_.MaxLength = 15
            Me._columnRS232_TO_INST_2_.MaxLength = 15
            Me.columnIEEE_CAL_COMMAND.MaxLength = 30
            Me.columnPROMPT_BEFORE_TEST.MaxLength = 1
            Me._columnBEFORE_TEST_SCAN_TEXT.MaxLength = 20
            Me.columnBEFORE_TEST_PROMPT.MaxLength = 80
            Me._columnCALIBRATION_SCAN_TEXT.MaxLength = 20
            Me.columnCALIBRATION_PROMPT.MaxLength = 80
            Me.columnBLASTER_TEXT.MaxLength = 80
            Me.columnOUTPUT_TO_5051.MaxLength = 15
            Me.columnCAL_INSTRUMENT.MaxLength = 2
            Me.columnDELAY_BEFORE_MEASUREMENT.MaxLength = 3
            Me.columnPROCEED_ON_PASS.MaxLength = 2
            Me.columnPRINT_RESULTS.MaxLength = 1
            Me.columnNUMBER_OF_DECIMAL_PLACES.MaxLength = 1
            Me.columnMETER_RANGE.MaxLength = 10
            Me.columnFORMULATION.MaxLength = 20
            Me.columnRead_DP.MaxLength = 2
            Me.columnAutoUnits.MaxLength = 1
            Me.columnAutoUncerts.MaxLength = 1
            Me.columnNoise.MaxLength = 10
            Me.columnMinNoSamp.MaxLength = 5
            Me.columnExtConProg.MaxLength = 80
            Me.columnExtCalProg.MaxLength = 80
            Me.columnExtCalPerSpec.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTEST_INFORMATIONRow() As TEST_INFORMATIONRow
            Return CType(Me.NewRow,TEST_INFORMATIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TEST_INFORMATIONRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TEST_INFORMATIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TEST_INFORMATIONRowChangedEvent) Is Nothing) Then
                RaiseEvent TEST_INFORMATIONRowChanged(Me, New TEST_INFORMATIONRowChangeEvent(CType(e.Row,TEST_INFORMATIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TEST_INFORMATIONRowChangingEvent) Is Nothing) Then
                RaiseEvent TEST_INFORMATIONRowChanging(Me, New TEST_INFORMATIONRowChangeEvent(CType(e.Row,TEST_INFORMATIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TEST_INFORMATIONRowDeletedEvent) Is Nothing) Then
                RaiseEvent TEST_INFORMATIONRowDeleted(Me, New TEST_INFORMATIONRowChangeEvent(CType(e.Row,TEST_INFORMATIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TEST_INFORMATIONRowDeletingEvent) Is Nothing) Then
                RaiseEvent TEST_INFORMATIONRowDeleting(Me, New TEST_INFORMATIONRowChangeEvent(CType(e.Row,TEST_INFORMATIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTEST_INFORMATIONRow(ByVal row As TEST_INFORMATIONRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AccessLegacyProcedureDataset2 = New AccessLegacyProcedureDataset2()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TEST_INFORMATIONDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class INSTRUMENT_INFORMATIONRow
        Inherits Global.System.Data.DataRow
        
        Private tableINSTRUMENT_INFORMATION As INSTRUMENT_INFORMATIONDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableINSTRUMENT_INFORMATION = CType(Me.Table,INSTRUMENT_INFORMATIONDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property INSTRUMENT_DESCRIPTION() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTRUMENT_INFORMATION.INSTRUMENT_DESCRIPTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INSTRUMENT_DESCRIPTION' in table 'INSTRUMENT_INFORMATION' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTRUMENT_INFORMATION.INSTRUMENT_DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MANUFACTURER() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTRUMENT_INFORMATION.MANUFACTURERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MANUFACTURER' in table 'INSTRUMENT_INFORMATION' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTRUMENT_INFORMATION.MANUFACTURERColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
