Option Strict Off
Option Explicit On

Namespace AccessLegacyProcedureDataset4InstInfoTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class INSTRUMENT_INFORMATIONTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _connection As Global.System.Data.OleDb.OleDbConnection
        
        Private _commandCollection() As Global.System.Data.OleDb.OleDbCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend ReadOnly Property Connection() As Global.System.Data.OleDb.OleDbConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.OleDb.OleDbCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "INSTRUMENT_INFORMATION"
            tableMapping.ColumnMappings.Add("INSTRUMENT_DESCRIPTION", "INSTRUMENT_DESCRIPTION")
            tableMapping.ColumnMappings.Add("MANUFACTURER", "MANUFACTURER")
            tableMapping.ColumnMappings.Add("MODEL_NUMBER", "MODEL_NUMBER")
            tableMapping.ColumnMappings.Add("VERSION_NUMBER", "VERSION_NUMBER")
            tableMapping.ColumnMappings.Add("IDENT/STORES_NUMBER", "IDENT/STORES_NUMBER")
            tableMapping.ColumnMappings.Add("IEEE_INTERPRETER_FILE", "IEEE_INTERPRETER_FILE")
            tableMapping.ColumnMappings.Add("CUSTOM_UNCERT", "CUSTOM_UNCERT")
            tableMapping.ColumnMappings.Add("COMM(1)", "COMM(1)")
            tableMapping.ColumnMappings.Add("COMM(2)", "COMM(2)")
            tableMapping.ColumnMappings.Add("COMM(3)", "COMM(3)")
            tableMapping.ColumnMappings.Add("COMM(4)", "COMM(4)")
            tableMapping.ColumnMappings.Add("COMM(5)", "COMM(5)")
            tableMapping.ColumnMappings.Add("5051TERM", "5051TERM")
            tableMapping.ColumnMappings.Add("TOL_TITLE", "TOL_TITLE")
            tableMapping.ColumnMappings.Add("TEST_VAL_TITLE", "TEST_VAL_TITLE")
            tableMapping.ColumnMappings.Add("READING_TITLE", "READING_TITLE")
            tableMapping.ColumnMappings.Add("RESULT_OPT", "RESULT_OPT")
            tableMapping.ColumnMappings.Add("IEEE_TRACE", "IEEE_TRACE")
            tableMapping.ColumnMappings.Add("SPARE(1)", "SPARE(1)")
            tableMapping.ColumnMappings.Add("SPARE(2)", "SPARE(2)")
            tableMapping.ColumnMappings.Add("SPARE(3)", "SPARE(3)")
            tableMapping.ColumnMappings.Add("SPARE(4)", "SPARE(4)")
            tableMapping.ColumnMappings.Add("SPARE(5)", "SPARE(5)")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.OleDb.OleDbConnection()
            Me._connection.ConnectionString = Global.Procedure_Converter.My.MySettings.Default.AccessProcedureConnection
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.OleDb.OleDbCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.OleDb.OleDbCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT INSTRUMENT_DESCRIPTION, MANUFACTURER, MODEL_NUMBER, VERSION_NUMBER, [IDEN"& _ 
                "T/STORES_NUMBER], IEEE_INTERPRETER_FILE, CUSTOM_UNCERT, [COMM(1)], [COMM(2)], [C"& _ 
                "OMM(3)], [COMM(4)], [COMM(5)], [5051TERM], TOL_TITLE, TEST_VAL_TITLE, READING_TI"& _ 
                "TLE, RESULT_OPT, IEEE_TRACE, [SPARE(1)], [SPARE(2)], [SPARE(3)], [SPARE(4)], [SP"& _ 
                "ARE(5)] FROM INSTRUMENT_INFORMATION"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As AccessLegacyProcedureDataset4InstInfo.INSTRUMENT_INFORMATIONDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
