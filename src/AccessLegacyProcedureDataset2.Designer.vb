Partial Public Class AccessLegacyProcedureDataset2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class INSTRUMENT_INFORMATIONDataTable
        Inherits Global.System.Data.TypedTableBase(Of INSTRUMENT_INFORMATIONRow)
        
        Private columnINSTRUMENT_DESCRIPTION As Global.System.Data.DataColumn
        
        Private columnMANUFACTURER As Global.System.Data.DataColumn
        
        Private columnMODEL_NUMBER As Global.System.Data.DataColumn
        
        Private columnVERSION_NUMBER As Global.System.Data.DataColumn
        
        Private _columnIDENT_STORES_NUMBER As Global.System.Data.DataColumn
        
        Private columnIEEE_INTERPRETER_FILE As Global.System.Data.DataColumn
        
        Private columnCUSTOM_UNCERT As Global.System.Data.DataColumn
        
        Private _columnCOMM_1_ As Global.System.Data.DataColumn
        
        Private _columnCOMM_2_ As Global.System.Data.DataColumn
        
        Private _columnCOMM_3_ As Global.System.Data.DataColumn
        
        Private _columnCOMM_4_ As Global.System.Data.DataColumn
        
        Private _columnCOMM_5_ As Global.System.Data.DataColumn
        
        Private column5051TERM As Global.System.Data.DataColumn
        
        Private columnTOL_TITLE As Global.System.Data.DataColumn
        
        Private columnTEST_VAL_TITLE As Global.System.Data.DataColumn
        
        Private columnREADING_TITLE As Global.System.Data.DataColumn
        
        Private columnRESULT_OPT As Global.System.Data.DataColumn
        
        Private columnIEEE_TRACE As Global.System.Data.DataColumn
        
        Private _columnSPARE_1_ As Global.System.Data.DataColumn
        
        Private _columnSPARE_2_ As Global.System.Data.DataColumn
        
        Private _columnSPARE_3_ As Global.System.Data.DataColumn
        
        Private _columnSPARE_4_ As Global.System.Data.DataColumn
        
        Private _columnSPARE_5_ As Global.System.Data.DataColumn
        
        Private columnReportName As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnUncert_State As Global.System.Data.DataColumn
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event INSTRUMENT_INFORMATIONRowChanged As INSTRUMENT_INFORMATIONRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event INSTRUMENT_INFORMATIONRowDeleting As INSTRUMENT_INFORMATIONRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event INSTRUMENT_INFORMATIONRowDeleted As INSTRUMENT_INFORMATIONRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddINSTRUMENT_INFORMATIONRow(ByVal row As INSTRUMENT_INFORMATIONRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddINSTRUMENT_INFORMATIONRow( _
                    ByVal INSTRUMENT_DESCRIPTION As String,  _
                    ByVal MANUFACTURER As String,  _
                    ByVal MODEL_NUMBER As String,  _
                    ByVal VERSION_NUMBER As String,  _
                    ByVal _IDENT_STORES_NUMBER As String,  _
                    ByVal IEEE_INTERPRETER_FILE As String,  _
                    ByVal CUSTOM_UNCERT As String,  _
                    ByVal _COMM_1_ As String,  _
                    ByVal _COMM_2_ As String,  _
                    ByVal _COMM_3_ As String,  _
                    ByVal _COMM_4_ As String,  _
                    ByVal _COMM_5_ As String,  _
                    ByVal _5051TERM As String,  _
                    ByVal TOL_TITLE As String,  _
                    ByVal TEST_VAL_TITLE As String,  _
                    ByVal READING_TITLE As String,  _
                    ByVal RESULT_OPT As String,  _
                    ByVal IEEE_TRACE As String,  _
                    ByVal _SPARE_1_ As String,  _
                    ByVal _SPARE_2_ As String,  _
                    ByVal _SPARE_3_ As String,  _
                    ByVal _SPARE_4_ As String,  _
                    ByVal _SPARE_5_ As String,  _
                    ByVal ReportName As String,  _
                    ByVal Notes As String,  _
                    ByVal Uncert_State As String) As INSTRUMENT_INFORMATIONRow
            Dim rowINSTRUMENT_INFORMATIONRow As INSTRUMENT_INFORMATIONRow = CType(Me.NewRow,INSTRUMENT_INFORMATIONRow)
            Dim columnValuesArray() As Object = New Object() {INSTRUMENT_DESCRIPTION, MANUFACTURER, MODEL_NUMBER, VERSION_NUMBER, _IDENT_STORES_NUMBER, IEEE_INTERPRETER_FILE, CUSTOM_UNCERT, _COMM_1_, _COMM_2_, _COMM_3_, _COMM_4_, _COMM_5_, _5051TERM, TOL_TITLE, TEST_VAL_TITLE, READING_TITLE, RESULT_OPT, IEEE_TRACE, _SPARE_1_, _SPARE_2_, _SPARE_3_, _SPARE_4_, _SPARE_5_, ReportName, Notes, Uncert_State}
            rowINSTRUMENT_INFORMATIONRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowINSTRUMENT_INFORMATIONRow)
            Return rowINSTRUMENT_INFORMATIONRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As INSTRUMENT_INFORMATIONDataTable = CType(MyBase.Clone,INSTRUMENT_INFORMATIONDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New INSTRUMENT_INFORMATIONDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnINSTRUMENT_DESCRIPTION = MyBase.Columns("INSTRUMENT_DESCRIPTION")
            Me.columnMANUFACTURER = MyBase.Columns("MANUFACTURER")
            Me.columnMODEL_NUMBER = MyBase.Columns("MODEL_NUMBER")
            Me.columnVERSION_NUMBER = MyBase.Columns("VERSION_NUMBER")
            Me._columnIDENT_STORES_NUMBER = MyBase.Columns("IDENT/STORES_NUMBER")
            Me.columnIEEE_INTERPRETER_FILE = MyBase.Columns("IEEE_INTERPRETER_FILE")
            Me.columnCUSTOM_UNCERT = MyBase.Columns("CUSTOM_UNCERT")
            Me._columnCOMM_1_ = MyBase.Columns("COMM(1)")
            Me._columnCOMM_2_ = MyBase.Columns("COMM(2)")
            Me._columnCOMM_3_ = MyBase.Columns("COMM(3)")
            Me._columnCOMM_4_ = MyBase.Columns("COMM(4)")
            Me._columnCOMM_5_ = MyBase.Columns("COMM(5)")
            Me.column5051TERM = MyBase.Columns("5051TERM")
            Me.columnTOL_TITLE = MyBase.Columns("TOL_TITLE")
            Me.columnTEST_VAL_TITLE = MyBase.Columns("TEST_VAL_TITLE")
            Me.columnREADING_TITLE = MyBase.Columns("READING_TITLE")
            Me.columnRESULT_OPT = MyBase.Columns("RESULT_OPT")
            Me.columnIEEE_TRACE = MyBase.Columns("IEEE_TRACE")
            Me._columnSPARE_1_ = MyBase.Columns("SPARE(1)")
            Me._columnSPARE_2_ = MyBase.Columns("SPARE(2)")
            Me._columnSPARE_3_ = MyBase.Columns("SPARE(3)")
            Me._columnSPARE_4_ = MyBase.Columns("SPARE(4)")
            Me._columnSPARE_5_ = MyBase.Columns("SPARE(5)")
            Me.columnReportName = MyBase.Columns("ReportName")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnUncert_State = MyBase.Columns("Uncert_State")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnINSTRUMENT_DESCRIPTION = New Global.System.Data.DataColumn("INSTRUMENT_DESCRIPTION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINSTRUMENT_DESCRIPTION)
            Me.columnMANUFACTURER = New Global.System.Data.DataColumn("MANUFACTURER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMANUFACTURER)
            Me.columnMODEL_NUMBER = New Global.System.Data.DataColumn("MODEL_NUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMODEL_NUMBER)
            Me.columnVERSION_NUMBER = New Global.System.Data.DataColumn("VERSION_NUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVERSION_NUMBER)
            Me._columnIDENT_STORES_NUMBER = New Global.System.Data.DataColumn("IDENT/STORES_NUMBER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnIDENT_STORES_NUMBER.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnIDENT_STORES_NUMBER")
            Me._columnIDENT_STORES_NUMBER.ExtendedProperties.Add("Generator_UserColumnName", "IDENT/STORES_NUMBER")
            MyBase.Columns.Add(Me._columnIDENT_STORES_NUMBER)
            Me.columnIEEE_INTERPRETER_FILE = New Global.System.Data.DataColumn("IEEE_INTERPRETER_FILE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIEEE_INTERPRETER_FILE)
            Me.columnCUSTOM_UNCERT = New Global.System.Data.DataColumn("CUSTOM_UNCERT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTOM_UNCERT)
            Me._columnCOMM_1_ = New Global.System.Data.DataColumn("COMM(1)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCOMM_1_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCOMM_1_")
            Me._columnCOMM_1_.ExtendedProperties.Add("Generator_UserColumnName", "COMM(1)")
            MyBase.Columns.Add(Me._columnCOMM_1_)
            Me._columnCOMM_2_ = New Global.System.Data.DataColumn("COMM(2)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCOMM_2_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCOMM_2_")
            Me._columnCOMM_2_.ExtendedProperties.Add("Generator_UserColumnName", "COMM(2)")
            MyBase.Columns.Add(Me._columnCOMM_2_)
            Me._columnCOMM_3_ = New Global.System.Data.DataColumn("COMM(3)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCOMM_3_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCOMM_3_")
            Me._columnCOMM_3_.ExtendedProperties.Add("Generator_UserColumnName", "COMM(3)")
            MyBase.Columns.Add(Me._columnCOMM_3_)
            Me._columnCOMM_4_ = New Global.System.Data.DataColumn("COMM(4)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCOMM_4_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCOMM_4_")
            Me._columnCOMM_4_.ExtendedProperties.Add("Generator_UserColumnName", "COMM(4)")
            MyBase.Columns.Add(Me._columnCOMM_4_)
            Me._columnCOMM_5_ = New Global.System.Data.DataColumn("COMM(5)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCOMM_5_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCOMM_5_")
            Me._columnCOMM_5_.ExtendedProperties.Add("Generator_UserColumnName", "COMM(5)")
            MyBase.Columns.Add(Me._columnCOMM_5_)
            Me.column5051TERM = New Global.System.Data.DataColumn("5051TERM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.column5051TERM.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column5051TERM")
            Me.column5051TERM.ExtendedProperties.Add("Generator_UserColumnName", "5051TERM")
            MyBase.Columns.Add(Me.column5051TERM)
            Me.columnTOL_TITLE = New Global.System.Data.DataColumn("TOL_TITLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOL_TITLE)
            Me.columnTEST_VAL_TITLE = New Global.System.Data.DataColumn("TEST_VAL_TITLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTEST_VAL_TITLE)
            Me.columnREADING_TITLE = New Global.System.Data.DataColumn("READING_TITLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREADING_TITLE)
            Me.columnRESULT_OPT = New Global.System.Data.DataColumn("RESULT_OPT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRESULT_OPT)
            Me.columnIEEE_TRACE = New Global.System.Data.DataColumn("IEEE_TRACE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIEEE_TRACE)
            Me._columnSPARE_1_ = New Global.System.Data.DataColumn("SPARE(1)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSPARE_1_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSPARE_1_")
            Me._columnSPARE_1_.ExtendedProperties.Add("Generator_UserColumnName", "SPARE(1)")
            MyBase.Columns.Add(Me._columnSPARE_1_)
            Me._columnSPARE_2_ = New Global.System.Data.DataColumn("SPARE(2)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSPARE_2_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSPARE_2_")
            Me._columnSPARE_2_.ExtendedProperties.Add("Generator_UserColumnName", "SPARE(2)")
            MyBase.Columns.Add(Me._columnSPARE_2_)
            Me._columnSPARE_3_ = New Global.System.Data.DataColumn("SPARE(3)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSPARE_3_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSPARE_3_")
            Me._columnSPARE_3_.ExtendedProperties.Add("Generator_UserColumnName", "SPARE(3)")
            MyBase.Columns.Add(Me._columnSPARE_3_)
            Me._columnSPARE_4_ = New Global.System.Data.DataColumn("SPARE(4)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSPARE_4_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSPARE_4_")
            Me._columnSPARE_4_.ExtendedProperties.Add("Generator_UserColumnName", "SPARE(4)")
            MyBase.Columns.Add(Me._columnSPARE_4_)
            Me._columnSPARE_5_ = New Global.System.Data.DataColumn("SPARE(5)", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnSPARE_5_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnSPARE_5_")
            Me._columnSPARE_5_.ExtendedProperties.Add("Generator_UserColumnName", "SPARE(5)")
            MyBase.Columns.Add(Me._columnSPARE_5_)
            Me.columnReportName = New Global.System.Data.DataColumn("ReportName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReportName)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnUncert_State = New Global.System.Data.DataColumn("Uncert_State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUncert_State)
            Me.columnINSTRUMENT_DESCRIPTION.MaxLength = 40
            Me.columnMANUFACTURER.MaxLength = 20
            Me.columnMODEL_NUMBER.MaxLength = 10
            Me.columnVERSION_NUMBER.MaxLength = 10
            Me._columnIDENT_STORES_NUMBER.MaxLength = 10
            Me.columnIEEE_INTERPRETER_FILE.MaxLength = 20
            Me.columnCUSTOM_UNCERT.MaxLength = 10
            Me._columnCOMM_1_.MaxLength = 80
            Me._columnCOMM_2_.MaxLength = 80
            Me._columnCOMM_3_.MaxLength = 80
            Me._columnCOMM_4_.MaxLength = 80
            Me._columnCOMM_5_.MaxLength = 80
            Me.column5051TERM.MaxLength = 10
            Me.columnTOL_TITLE.MaxLength = 20
            Me.columnTEST_VAL_TITLE.MaxLength = 20
            Me.columnREADING_TITLE.MaxLength = 20
            Me.columnRESULT_OPT.MaxLength = 20
            Me.columnIEEE_TRACE.MaxLength = 30
            Me._columnSPARE_1_.MaxLength = 20
            Me._columnSPARE_2_.MaxLength = 20
            Me._columnSPARE_3_.MaxLength = 20
            Me._columnSPARE_4_.MaxLength = 20
            Me._columnSPARE_5_.MaxLength = 20
            Me.columnReportName.MaxLength = 80
            Me.columnNotes.MaxLength = 536870910
            Me.columnUncert_State.MaxLength = 80
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewINSTRUMENT_INFORMATIONRow() As INSTRUMENT_INFORMATIONRow
            Return CType(Me.NewRow,INSTRUMENT_INFORMATIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New INSTRUMENT_INFORMATIONRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(INSTRUMENT_INFORMATIONRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent INSTRUMENT_INFORMATIONRowChanged(Me, New INSTRUMENT_INFORMATIONRowChangeEvent(CType(e.Row,INSTRUMENT_INFORMATIONRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent INSTRUMENT_INFORMATIONRowChanging(Me, New INSTRUMENT_INFORMATIONRowChangeEvent(CType(e.Row,INSTRUMENT_INFORMATIONRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent INSTRUMENT_INFORMATIONRowDeleted(Me, New INSTRUMENT_INFORMATIONRowChangeEvent(CType(e.Row,INSTRUMENT_INFORMATIONRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent INSTRUMENT_INFORMATIONRowDeleting(Me, New INSTRUMENT_INFORMATIONRowChangeEvent(CType(e.Row,INSTRUMENT_INFORMATIONRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveINSTRUMENT_INFORMATIONRow(ByVal row As INSTRUMENT_INFORMATIONRow)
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
            attribute2.FixedValue = "INSTRUMENT_INFORMATIONDataTable"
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
    
End Class
