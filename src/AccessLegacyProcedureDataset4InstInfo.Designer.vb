'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AccessLegacyProcedureDataset4InstInfo"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class AccessLegacyProcedureDataset4InstInfo
    Inherits Global.System.Data.DataSet
    
    Private tableINSTRUMENT_INFORMATION As INSTRUMENT_INFORMATIONDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("INSTRUMENT_INFORMATION")) Is Nothing) Then
                MyBase.Tables.Add(New INSTRUMENT_INFORMATIONDataTable(ds.Tables("INSTRUMENT_INFORMATION")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property INSTRUMENT_INFORMATION() As INSTRUMENT_INFORMATIONDataTable
        Get
            Return Me.tableINSTRUMENT_INFORMATION
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As AccessLegacyProcedureDataset4InstInfo = CType(MyBase.Clone,AccessLegacyProcedureDataset4InstInfo)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("INSTRUMENT_INFORMATION")) Is Nothing) Then
                MyBase.Tables.Add(New INSTRUMENT_INFORMATIONDataTable(ds.Tables("INSTRUMENT_INFORMATION")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableINSTRUMENT_INFORMATION = CType(MyBase.Tables("INSTRUMENT_INFORMATION"),INSTRUMENT_INFORMATIONDataTable)
        If (initTable = true) Then
            If (Not (Me.tableINSTRUMENT_INFORMATION) Is Nothing) Then
                Me.tableINSTRUMENT_INFORMATION.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "AccessLegacyProcedureDataset4InstInfo"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/AccessLegacyProcedureDataset4InstInfo.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableINSTRUMENT_INFORMATION = New INSTRUMENT_INFORMATIONDataTable()
        MyBase.Tables.Add(Me.tableINSTRUMENT_INFORMATION)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeINSTRUMENT_INFORMATION() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As AccessLegacyProcedureDataset4InstInfo = New AccessLegacyProcedureDataset4InstInfo()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub INSTRUMENT_INFORMATIONRowChangeEventHandler(ByVal sender As Object, ByVal e As INSTRUMENT_INFORMATIONRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "INSTRUMENT_INFORMATION"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property INSTRUMENT_DESCRIPTIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINSTRUMENT_DESCRIPTION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MANUFACTURERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMANUFACTURER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MODEL_NUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMODEL_NUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VERSION_NUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVERSION_NUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _IDENT_STORES_NUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnIDENT_STORES_NUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IEEE_INTERPRETER_FILEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIEEE_INTERPRETER_FILE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CUSTOM_UNCERTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTOM_UNCERT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _COMM_1_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnCOMM_1_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _COMM_2_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnCOMM_2_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _COMM_3_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnCOMM_3_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _COMM_4_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnCOMM_4_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _COMM_5_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnCOMM_5_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _5051TERMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.column5051TERM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TOL_TITLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOL_TITLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TEST_VAL_TITLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTEST_VAL_TITLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property READING_TITLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREADING_TITLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RESULT_OPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRESULT_OPT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IEEE_TRACEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIEEE_TRACE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _SPARE_1_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnSPARE_1_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _SPARE_2_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnSPARE_2_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _SPARE_3_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnSPARE_3_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _SPARE_4_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnSPARE_4_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _SPARE_5_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnSPARE_5_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As INSTRUMENT_INFORMATIONRow
            Get
                Return CType(Me.Rows(index),INSTRUMENT_INFORMATIONRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event INSTRUMENT_INFORMATIONRowChanging As INSTRUMENT_INFORMATIONRowChangeEventHandler
        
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
                    ByVal _SPARE_5_ As String) As INSTRUMENT_INFORMATIONRow
            Dim rowINSTRUMENT_INFORMATIONRow As INSTRUMENT_INFORMATIONRow = CType(Me.NewRow,INSTRUMENT_INFORMATIONRow)
            Dim columnValuesArray() As Object = New Object() {INSTRUMENT_DESCRIPTION, MANUFACTURER, MODEL_NUMBER, VERSION_NUMBER, _IDENT_STORES_NUMBER, IEEE_INTERPRETER_FILE, CUSTOM_UNCERT, _COMM_1_, _COMM_2_, _COMM_3_, _COMM_4_, _COMM_5_, _5051TERM, TOL_TITLE, TEST_VAL_TITLE, READING_TITLE, RESULT_OPT, IEEE_TRACE, _SPARE_1_, _SPARE_2_, _SPARE_3_, _SPARE_4_, _SPARE_5_}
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
            Dim ds As AccessLegacyProcedureDataset4InstInfo = New AccessLegacyProcedureDataset4InstInfo()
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INSTRUMENT_DESCRIPTION' in table 'INSTRUMENT_INFORMATION' i"& _ 
                            "s DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MANUFACTURER' in table 'INSTRUMENT_INFORMATION' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableINSTRUMENT_INFORMATION.MANUFACTURERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MODEL_NUMBER() As String
            Get
                Try 
                    Return CType(Me(Me.tableINSTRUMENT_INFORMATION.MODEL_NUMBERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MODEL_NUMBER' in table 'INSTRUMENT_INFORMATION' is DBNull"& _ 
                            ".", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VERSION_NUMBER' in table 'INSTRUMENT_INFORMATION' is DBN"& _ 
                            "ull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDENT/STORES_NUMBER' in table 'INSTRUMENT_INFORMATION' is"& _ 
                            " DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IEEE_INTERPRETER_FILE' in table 'INSTRUMENT_INFORMATION' "& _ 
                            "is DBNull.", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CUSTOM_UNCERT' in table 'INSTRUMENT_INFORMATION' is DBNul"& _ 
                            "l.", e)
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
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class INSTRUMENT_INFORMATIONRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As INSTRUMENT_INFORMATIONRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As INSTRUMENT_INFORMATIONRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As INSTRUMENT_INFORMATIONRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
