Option Strict Off
Option Explicit On

Partial Public Class AccessLegacyProcedureDataset3
    Inherits Global.System.Data.DataSet
    
    Partial Public Class INSTRUMENT_INFORMATIONDataTable
        Inherits Global.System.Data.TypedTableBase(Of INSTRUMENT_INFORMATIONRow)
        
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
            Me._columnSPARE_5_.MaxLength = 100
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
            If (Not (Me.INSTRUMENT_INFORMATIONRowChangedEvent) Is Nothing) Then
                RaiseEvent INSTRUMENT_INFORMATIONRowChanged(Me, New INSTRUMENT_INFORMATIONRowChangeEvent(CType(e.Row,INSTRUMENT_INFORMATIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.INSTRUMENT_INFORMATIONRowChangingEvent) Is Nothing) Then
                RaiseEvent INSTRUMENT_INFORMATIONRowChanging(Me, New INSTRUMENT_INFORMATIONRowChangeEvent(CType(e.Row,INSTRUMENT_INFORMATIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.INSTRUMENT_INFORMATIONRowDeletedEvent) Is Nothing) Then
                RaiseEvent INSTRUMENT_INFORMATIONRowDeleted(Me, New INSTRUMENT_INFORMATIONRowChangeEvent(CType(e.Row,INSTRUMENT_INFORMATIONRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.INSTRUMENT_INFORMATIONRowDeletingEvent) Is Nothing) Then
                RaiseEvent INSTRUMENT_INFORMATIONRowDeleting(Me, New INSTRUMENT_INFORMATIONRowChangeEvent(CType(e.Row,INSTRUMENT_INFORMATIONRow), e.Action))
            End If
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
            Dim ds As AccessLegacyProcedureDataset3 = New AccessLegacyProcedureDataset3()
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOLERANCE(+VALUE)' in table 'TEST_INFORMATION' is DBNul"& _ 
                            "l.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOLERANCE(-VALUE)' in table 'TEST_INFORMATION' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableTEST_INFORMATION.__TOLERANCE__VALUE_Column) = value
            End Set
        End Property
        
    End Class
    
End Class
