Option Strict Off
Option Explicit On

Namespace AccessLegacyProcedureDataset3TableAdapters
    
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
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class TEST_INFORMATIONTableAdapter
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
            tableMapping.DataSetTable = "TEST_INFORMATION"
            tableMapping.ColumnMappings.Add("TEST_NUMBER", "TEST_NUMBER")
            tableMapping.ColumnMappings.Add("TEST_FUNCTION", "TEST_FUNCTION")
            tableMapping.ColumnMappings.Add("TEST_TYPE", "TEST_TYPE")
            tableMapping.ColumnMappings.Add("TEST_TITLE", "TEST_TITLE")
            tableMapping.ColumnMappings.Add("TEST_VALUE", "TEST_VALUE")
            tableMapping.ColumnMappings.Add("INPUT_METHOD", "INPUT_METHOD")
            tableMapping.ColumnMappings.Add("FREQUENCY", "FREQUENCY")
            tableMapping.ColumnMappings.Add("UNCERTAINTIES", "UNCERTAINTIES")
            tableMapping.ColumnMappings.Add("WAVEFORM", "WAVEFORM")
            tableMapping.ColumnMappings.Add("GRATICULE_HEIGHT", "GRATICULE_HEIGHT")
            tableMapping.ColumnMappings.Add("TOLERANCE(%)", "TOLERANCE(%)")
            tableMapping.ColumnMappings.Add("TOLERANCE(+VALUE)", "TOLERANCE(+VALUE)")
            tableMapping.ColumnMappings.Add("TOLERANCE(-VALUE)", "TOLERANCE(-VALUE)")
            tableMapping.ColumnMappings.Add("INST_RANGE", "INST_RANGE")
            tableMapping.ColumnMappings.Add("%READING", "%READING")
            tableMapping.ColumnMappings.Add("%FULL_SCALE", "%FULL_SCALE")
            tableMapping.ColumnMappings.Add("INST_ZERO", "INST_ZERO")
            tableMapping.ColumnMappings.Add("IEEE_TO_INST(1)", "IEEE_TO_INST(1)")
            tableMapping.ColumnMappings.Add("IEEE_TO_INST(2)", "IEEE_TO_INST(2)")
            tableMapping.ColumnMappings.Add("IEEE_TO_INST(3)", "IEEE_TO_INST(3)")
            tableMapping.ColumnMappings.Add("IEEE_TO_INST(4)", "IEEE_TO_INST(4)")
            tableMapping.ColumnMappings.Add("IEEE_TO_INST(5)", "IEEE_TO_INST(5)")
            tableMapping.ColumnMappings.Add("IEEE_TO_INST(6)", "IEEE_TO_INST(6)")
            tableMapping.ColumnMappings.Add("IEEE_TO_INST(7)", "IEEE_TO_INST(7)")
            tableMapping.ColumnMappings.Add("IEEE_TO_INST(8)", "IEEE_TO_INST(8)")
            tableMapping.ColumnMappings.Add("IEEE_TO_INST(9)", "IEEE_TO_INST(9)")
            tableMapping.ColumnMappings.Add("IEEE_TO_INST(10)", "IEEE_TO_INST(10)")
            tableMapping.ColumnMappings.Add("RS232_TO_INST(1)", "RS232_TO_INST(1)")
            tableMapping.ColumnMappings.Add("RS232_TO_INST(2)", "RS232_TO_INST(2)")
            tableMapping.ColumnMappings.Add("IEEE_CAL_COMMAND", "IEEE_CAL_COMMAND")
            tableMapping.ColumnMappings.Add("PROMPT_BEFORE_TEST", "PROMPT_BEFORE_TEST")
            tableMapping.ColumnMappings.Add("BEFORE_TEST_SCAN/TEXT", "BEFORE_TEST_SCAN/TEXT")
            tableMapping.ColumnMappings.Add("BEFORE_TEST_PROMPT", "BEFORE_TEST_PROMPT")
            tableMapping.ColumnMappings.Add("CALIBRATION_SCAN/TEXT", "CALIBRATION_SCAN/TEXT")
            tableMapping.ColumnMappings.Add("CALIBRATION_PROMPT", "CALIBRATION_PROMPT")
            tableMapping.ColumnMappings.Add("BLASTER_TEXT", "BLASTER_TEXT")
            tableMapping.ColumnMappings.Add("OUTPUT_TO_5051", "OUTPUT_TO_5051")
            tableMapping.ColumnMappings.Add("CAL_INSTRUMENT", "CAL_INSTRUMENT")
            tableMapping.ColumnMappings.Add("DELAY_BEFORE_MEASUREMENT", "DELAY_BEFORE_MEASUREMENT")
            tableMapping.ColumnMappings.Add("PROCEED_ON_PASS", "PROCEED_ON_PASS")
            tableMapping.ColumnMappings.Add("PRINT_RESULTS", "PRINT_RESULTS")
            tableMapping.ColumnMappings.Add("NUMBER_OF_DECIMAL_PLACES", "NUMBER_OF_DECIMAL_PLACES")
            tableMapping.ColumnMappings.Add("METER_RANGE", "METER_RANGE")
            tableMapping.ColumnMappings.Add("FORMULATION", "FORMULATION")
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
            Me._commandCollection(0).CommandText = "SELECT TEST_NUMBER, TEST_FUNCTION, TEST_TYPE, TEST_TITLE, TEST_VALUE, INPUT_METH"& _ 
                "OD, FREQUENCY, UNCERTAINTIES, WAVEFORM, GRATICULE_HEIGHT, [TOLERANCE(%)], [TOLER"& _ 
                "ANCE(+VALUE)], [TOLERANCE(-VALUE)], INST_RANGE, [%READING], [%FULL_SCALE], INST_"& _ 
                "ZERO, [IEEE_TO_INST(1)], [IEEE_TO_INST(2)], [IEEE_TO_INST(3)], [IEEE_TO_INST(4)]"& _ 
                ", [IEEE_TO_INST(5)], [IEEE_TO_INST(6)], [IEEE_TO_INST(7)], [IEEE_TO_INST(8)], [I"& _ 
                "EEE_TO_INST(9)], [IEEE_TO_INST(10)], [RS232_TO_INST(1)], [RS232_TO_INST(2)], IEE"& _ 
                "E_CAL_COMMAND, PROMPT_BEFORE_TEST, [BEFORE_TEST_SCAN/TEXT], BEFORE_TEST_PROMPT, "& _ 
                "[CALIBRATION_SCAN/TEXT], CALIBRATION_PROMPT, BLASTER_TEXT, OUTPUT_TO_5051, CAL_I"& _ 
                "NSTRUMENT, DELAY_BEFORE_MEASUREMENT, PROCEED_ON_PASS, PRINT_RESULTS, NUMBER_OF_D"& _ 
                "ECIMAL_PLACES, METER_RANGE, FORMULATION FROM TEST_INFORMATION"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As AccessLegacyProcedureDataset3.TEST_INFORMATIONDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerDesigner, Microsoft.VSD"& _ 
        "esigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapterManager")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _iNSTRUMENT_INFORMATIONTableAdapter As INSTRUMENT_INFORMATIONTableAdapter
        
        Private _tEST_INFORMATIONTableAdapter As TEST_INFORMATIONTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property INSTRUMENT_INFORMATIONTableAdapter() As INSTRUMENT_INFORMATIONTableAdapter
            Get
                Return Me._iNSTRUMENT_INFORMATIONTableAdapter
            End Get
            Set
                Me._iNSTRUMENT_INFORMATIONTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TEST_INFORMATIONTableAdapter() As TEST_INFORMATIONTableAdapter
            Get
                Return Me._tEST_INFORMATIONTableAdapter
            End Get
            Set
                Me._tEST_INFORMATIONTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
            
            UpdateInsertDelete = 1
        End Enum
    End Class
End Namespace
