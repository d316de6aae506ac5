<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.btnImportProcedures = New System.Windows.Forms.Button()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.lblStatus = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lblProcCount = New System.Windows.Forms.Label()
        Me.progBar = New System.Windows.Forms.ProgressBar()
        Me.AccessQrefDataSet = New Procedure_Converter.AccessQrefDataSet()
        Me.INSTINFOBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.accessINSTINFOTableAdapter = New Procedure_Converter.AccessQrefDataSetTableAdapters.INSTINFOTableAdapter()
        Me.accessTableAdapterManager = New Procedure_Converter.AccessQrefDataSetTableAdapters.TableAdapterManager()
        Me.SQLDataset = New Procedure_Converter.SQLDataset()
        Me.Proc_QRefBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Proc_QRefTableAdapter = New Procedure_Converter.SQLDatasetTableAdapters.Proc_QRefTableAdapter()
        Me.TableAdapterManager1 = New Procedure_Converter.SQLDatasetTableAdapters.TableAdapterManager()
        Me.sqlProc_InstInfoTableAdapter = New Procedure_Converter.SQLDatasetTableAdapters.Proc_InstInfoTableAdapter()
        Me.sqlProc_TestInfoTableAdapter = New Procedure_Converter.SQLDatasetTableAdapters.Proc_TestInfoTableAdapter()
        Me.sqlProc_InstInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.sqlProc_TestInfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProcPathBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProcPathTableAdapter = New Procedure_Converter.SQLDatasetTableAdapters.ProcPathTableAdapter()
        Me.AccessLegacyProcedureDataset = New Procedure_Converter.AccessLegacyProcedureDataset()
        Me.INSTRUMENT_INFORMATIONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.legacyINSTRUMENT_INFORMATIONTableAdapter = New Procedure_Converter.AccessLegacyProcedureDatasetTableAdapters.INSTRUMENT_INFORMATIONTableAdapter()
        Me.TableAdapterManager = New Procedure_Converter.AccessLegacyProcedureDatasetTableAdapters.TableAdapterManager()
        Me.legacyTEST_INFORMATIONTableAdapter = New Procedure_Converter.AccessLegacyProcedureDatasetTableAdapters.TEST_INFORMATIONTableAdapter()
        Me.TEST_INFORMATIONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccessLegacyProcedureDataset3 = New Procedure_Converter.AccessLegacyProcedureDataset3()
        Me.legacy3TEST_INFORMATIONTableAdapter = New Procedure_Converter.AccessLegacyProcedureDataset3TableAdapters.TEST_INFORMATIONTableAdapter()
        Me.legacyTableAdapterManager3 = New Procedure_Converter.AccessLegacyProcedureDataset3TableAdapters.TableAdapterManager()
        Me.AccessLegacyProcedureDataset4InstInfo = New Procedure_Converter.AccessLegacyProcedureDataset4InstInfo()
        Me.legacyINSTRUMENT_INFORMATIONTableAdapterMissingFields = New Procedure_Converter.AccessLegacyProcedureDataset4InstInfoTableAdapters.INSTRUMENT_INFORMATIONTableAdapter()
        Me.AccessProcedureDataset = New Procedure_Converter.AccessProcedureDataset()
        Me.accessINSTRUMENT_INFORMATIONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.accessINSTRUMENT_INFORMATIONTableAdapter = New Procedure_Converter.AccessProcedureDatasetTableAdapters.INSTRUMENT_INFORMATIONTableAdapter()
        Me.accessTableAdapterManager2 = New Procedure_Converter.AccessProcedureDatasetTableAdapters.TableAdapterManager()
        Me.accessTEST_INFORMATIONTableAdapter = New Procedure_Converter.AccessProcedureDatasetTableAdapters.TEST_INFORMATIONTableAdapter()
        Me.accessTEST_INFORMATIONBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AccessLegacyProcedureDataset2 = New Procedure_Converter.AccessLegacyProcedureDataset2()
        Me.Legacy2INSTRUMENT_INFORMATIONTableAdapter = New Procedure_Converter.AccessLegacyProcedureDataset2TableAdapters.INSTRUMENT_INFORMATIONTableAdapter()
        Me.legacy2TEST_INFORMATIONTableAdapter = New Procedure_Converter.AccessLegacyProcedureDataset2TableAdapters.TEST_INFORMATIONTableAdapter()
        Me.TableAdapterManager2 = New Procedure_Converter.AccessLegacyProcedureDataset2TableAdapters.TableAdapterManager()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.AccessQrefDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.INSTINFOBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SQLDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Proc_QRefBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sqlProc_InstInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sqlProc_TestInfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProcPathBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccessLegacyProcedureDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.INSTRUMENT_INFORMATIONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TEST_INFORMATIONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccessLegacyProcedureDataset3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccessLegacyProcedureDataset4InstInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccessProcedureDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.accessINSTRUMENT_INFORMATIONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.accessTEST_INFORMATIONBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AccessLegacyProcedureDataset2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnImportProcedures
        '
        Me.btnImportProcedures.Location = New System.Drawing.Point(177, 65)
        Me.btnImportProcedures.Name = "btnImportProcedures"
        Me.btnImportProcedures.Size = New System.Drawing.Size(232, 42)
        Me.btnImportProcedures.TabIndex = 0
        Me.btnImportProcedures.Text = "Convert Procedures to SQL"
        Me.btnImportProcedures.UseVisualStyleBackColor = True
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblStatus})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 170)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Padding = New System.Windows.Forms.Padding(1, 0, 16, 0)
        Me.StatusStrip1.Size = New System.Drawing.Size(611, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'lblStatus
        '
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(0, 17)
        '
        'lblProcCount
        '
        Me.lblProcCount.AutoSize = True
        Me.lblProcCount.Location = New System.Drawing.Point(174, 32)
        Me.lblProcCount.Name = "lblProcCount"
        Me.lblProcCount.Size = New System.Drawing.Size(0, 15)
        Me.lblProcCount.TabIndex = 2
        '
        'progBar
        '
        Me.progBar.Location = New System.Drawing.Point(180, 111)
        Me.progBar.Name = "progBar"
        Me.progBar.Size = New System.Drawing.Size(228, 31)
        Me.progBar.TabIndex = 3
        '
        'AccessQrefDataSet
        '
        Me.AccessQrefDataSet.DataSetName = "AccessQrefDataSet"
        Me.AccessQrefDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'INSTINFOBindingSource
        '
        Me.INSTINFOBindingSource.DataMember = "INSTINFO"
        Me.INSTINFOBindingSource.DataSource = Me.AccessQrefDataSet
        '
        'accessINSTINFOTableAdapter
        '
        Me.accessINSTINFOTableAdapter.ClearBeforeFill = True
        '
        'accessTableAdapterManager
        '
        Me.accessTableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.accessTableAdapterManager.INSTINFOTableAdapter = Me.accessINSTINFOTableAdapter
        Me.accessTableAdapterManager.UpdateOrder = Procedure_Converter.AccessQrefDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'SQLDataset
        '
        Me.SQLDataset.DataSetName = "SQLDataset"
        Me.SQLDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Proc_QRefBindingSource
        '
        Me.Proc_QRefBindingSource.DataMember = "Proc_QRef"
        Me.Proc_QRefBindingSource.DataSource = Me.SQLDataset
        '
        'Proc_QRefTableAdapter
        '
        Me.Proc_QRefTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.Logins_HistoryTableAdapter = Nothing
        Me.TableAdapterManager1.Proc_InstInfoTableAdapter = Me.sqlProc_InstInfoTableAdapter
        Me.TableAdapterManager1.Proc_QRefTableAdapter = Me.Proc_QRefTableAdapter
        Me.TableAdapterManager1.Proc_TestInfoTableAdapter = Me.sqlProc_TestInfoTableAdapter
        Me.TableAdapterManager1.ProcPathTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = Procedure_Converter.SQLDatasetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.UserDBTableAdapter = Nothing
        '
        'sqlProc_InstInfoTableAdapter
        '
        Me.sqlProc_InstInfoTableAdapter.ClearBeforeFill = True
        '
        'sqlProc_TestInfoTableAdapter
        '
        Me.sqlProc_TestInfoTableAdapter.ClearBeforeFill = True
        '
        'sqlProc_InstInfoBindingSource
        '
        Me.sqlProc_InstInfoBindingSource.DataMember = "Proc_InstInfo"
        Me.sqlProc_InstInfoBindingSource.DataSource = Me.SQLDataset
        '
        'sqlProc_TestInfoBindingSource
        '
        Me.sqlProc_TestInfoBindingSource.DataMember = "Proc_TestInfo"
        Me.sqlProc_TestInfoBindingSource.DataSource = Me.SQLDataset
        '
        'ProcPathBindingSource
        '
        Me.ProcPathBindingSource.DataMember = "ProcPath"
        Me.ProcPathBindingSource.DataSource = Me.SQLDataset
        '
        'ProcPathTableAdapter
        '
        Me.ProcPathTableAdapter.ClearBeforeFill = True
        '
        'AccessLegacyProcedureDataset
        '
        Me.AccessLegacyProcedureDataset.DataSetName = "AccessLegacyProcedureDataset"
        Me.AccessLegacyProcedureDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'INSTRUMENT_INFORMATIONBindingSource
        '
        Me.INSTRUMENT_INFORMATIONBindingSource.DataMember = "INSTRUMENT_INFORMATION"
        Me.INSTRUMENT_INFORMATIONBindingSource.DataSource = Me.AccessLegacyProcedureDataset
        '
        'legacyINSTRUMENT_INFORMATIONTableAdapter
        '
        Me.legacyINSTRUMENT_INFORMATIONTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.INSTRUMENT_INFORMATIONTableAdapter = Me.legacyINSTRUMENT_INFORMATIONTableAdapter
        Me.TableAdapterManager.TEST_INFORMATIONTableAdapter = Me.legacyTEST_INFORMATIONTableAdapter
        Me.TableAdapterManager.UpdateOrder = Procedure_Converter.AccessLegacyProcedureDatasetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'legacyTEST_INFORMATIONTableAdapter
        '
        Me.legacyTEST_INFORMATIONTableAdapter.ClearBeforeFill = True
        '
        'TEST_INFORMATIONBindingSource
        '
        Me.TEST_INFORMATIONBindingSource.DataMember = "TEST_INFORMATION"
        Me.TEST_INFORMATIONBindingSource.DataSource = Me.AccessLegacyProcedureDataset
        '
        'AccessLegacyProcedureDataset3
        '
        Me.AccessLegacyProcedureDataset3.DataSetName = "AccessLegacyProcedureDataset3"
        Me.AccessLegacyProcedureDataset3.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'legacy3TEST_INFORMATIONTableAdapter
        '
        Me.legacy3TEST_INFORMATIONTableAdapter.ClearBeforeFill = True
        '
        'legacyTableAdapterManager3
        '
        Me.legacyTableAdapterManager3.BackupDataSetBeforeUpdate = False
        Me.legacyTableAdapterManager3.INSTRUMENT_INFORMATIONTableAdapter = Nothing
        Me.legacyTableAdapterManager3.TEST_INFORMATIONTableAdapter = Me.legacy3TEST_INFORMATIONTableAdapter
        Me.legacyTableAdapterManager3.UpdateOrder = Procedure_Converter.AccessLegacyProcedureDataset3TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'AccessLegacyProcedureDataset4InstInfo
        '
        Me.AccessLegacyProcedureDataset4InstInfo.DataSetName = "AccessLegacyProcedureDataset4InstInfo"
        Me.AccessLegacyProcedureDataset4InstInfo.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'legacyINSTRUMENT_INFORMATIONTableAdapterMissingFields
        '
        Me.legacyINSTRUMENT_INFORMATIONTableAdapterMissingFields.ClearBeforeFill = True
        '
        'AccessProcedureDataset
        '
        Me.AccessProcedureDataset.DataSetName = "AccessProcedureDataset"
        Me.AccessProcedureDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'accessINSTRUMENT_INFORMATIONBindingSource
        '
        Me.accessINSTRUMENT_INFORMATIONBindingSource.DataMember = "INSTRUMENT_INFORMATION"
        Me.accessINSTRUMENT_INFORMATIONBindingSource.DataSource = Me.AccessProcedureDataset
        '
        'accessINSTRUMENT_INFORMATIONTableAdapter
        '
        Me.accessINSTRUMENT_INFORMATIONTableAdapter.ClearBeforeFill = True
        '
        'accessTableAdapterManager2
        '
        Me.accessTableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.accessTableAdapterManager2.INSTRUMENT_INFORMATIONTableAdapter = Me.accessINSTRUMENT_INFORMATIONTableAdapter
        Me.accessTableAdapterManager2.TEST_INFORMATIONTableAdapter = Me.accessTEST_INFORMATIONTableAdapter
        Me.accessTableAdapterManager2.UpdateOrder = Procedure_Converter.AccessProcedureDatasetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'accessTEST_INFORMATIONTableAdapter
        '
        Me.accessTEST_INFORMATIONTableAdapter.ClearBeforeFill = True
        '
        'accessTEST_INFORMATIONBindingSource
        '
        Me.accessTEST_INFORMATIONBindingSource.DataMember = "TEST_INFORMATION"
        Me.accessTEST_INFORMATIONBindingSource.DataSource = Me.AccessProcedureDataset
        '
        'AccessLegacyProcedureDataset2
        '
        Me.AccessLegacyProcedureDataset2.DataSetName = "AccessLegacyProcedureDataset2"
        Me.AccessLegacyProcedureDataset2.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Legacy2INSTRUMENT_INFORMATIONTableAdapter
        '
        Me.Legacy2INSTRUMENT_INFORMATIONTableAdapter.ClearBeforeFill = True
        '
        'legacy2TEST_INFORMATIONTableAdapter
        '
        Me.legacy2TEST_INFORMATIONTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager2
        '
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.INSTRUMENT_INFORMATIONTableAdapter = Me.Legacy2INSTRUMENT_INFORMATIONTableAdapter
        Me.TableAdapterManager2.TEST_INFORMATIONTableAdapter = Me.legacy2TEST_INFORMATIONTableAdapter
        Me.TableAdapterManager2.UpdateOrder = Procedure_Converter.AccessLegacyProcedureDataset2TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(611, 192)
        Me.Controls.Add(Me.progBar)
        Me.Controls.Add(Me.lblProcCount)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.btnImportProcedures)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Procedure Conversion Utility (Access to SQL)"
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.AccessQrefDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.INSTINFOBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SQLDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Proc_QRefBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sqlProc_InstInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sqlProc_TestInfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProcPathBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccessLegacyProcedureDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.INSTRUMENT_INFORMATIONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TEST_INFORMATIONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccessLegacyProcedureDataset3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccessLegacyProcedureDataset4InstInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccessProcedureDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.accessINSTRUMENT_INFORMATIONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.accessTEST_INFORMATIONBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AccessLegacyProcedureDataset2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnImportProcedures As Button
    Friend WithEvents AccessQrefDataSet As AccessQrefDataSet
    Friend WithEvents INSTINFOBindingSource As BindingSource
    Friend WithEvents accessINSTINFOTableAdapter As AccessQrefDataSetTableAdapters.INSTINFOTableAdapter
    Friend WithEvents accessTableAdapterManager As AccessQrefDataSetTableAdapters.TableAdapterManager
    Friend WithEvents SQLDataset As SQLDataset
    Friend WithEvents Proc_QRefBindingSource As BindingSource
    Friend WithEvents Proc_QRefTableAdapter As SQLDatasetTableAdapters.Proc_QRefTableAdapter
    Friend WithEvents TableAdapterManager1 As SQLDatasetTableAdapters.TableAdapterManager
    Friend WithEvents AccessProcedureDataset As AccessProcedureDataset
    Friend WithEvents accessINSTRUMENT_INFORMATIONBindingSource As BindingSource
    Friend WithEvents accessINSTRUMENT_INFORMATIONTableAdapter As AccessProcedureDatasetTableAdapters.INSTRUMENT_INFORMATIONTableAdapter
    Friend WithEvents accessTableAdapterManager2 As AccessProcedureDatasetTableAdapters.TableAdapterManager
    Friend WithEvents accessTEST_INFORMATIONTableAdapter As AccessProcedureDatasetTableAdapters.TEST_INFORMATIONTableAdapter
    Friend WithEvents accessTEST_INFORMATIONBindingSource As BindingSource
    Friend WithEvents sqlProc_InstInfoTableAdapter As SQLDatasetTableAdapters.Proc_InstInfoTableAdapter
    Friend WithEvents sqlProc_InstInfoBindingSource As BindingSource
    Friend WithEvents sqlProc_TestInfoTableAdapter As SQLDatasetTableAdapters.Proc_TestInfoTableAdapter
    Friend WithEvents sqlProc_TestInfoBindingSource As BindingSource
    Friend WithEvents StatusStrip1 As StatusStrip
    Friend WithEvents lblStatus As ToolStripStatusLabel
    Friend WithEvents ProcPathBindingSource As BindingSource
    Friend WithEvents ProcPathTableAdapter As SQLDatasetTableAdapters.ProcPathTableAdapter
    Friend WithEvents lblProcCount As Label
    Friend WithEvents progBar As ProgressBar
    Friend WithEvents AccessLegacyProcedureDataset As AccessLegacyProcedureDataset
    Friend WithEvents INSTRUMENT_INFORMATIONBindingSource As BindingSource
    Friend WithEvents legacyINSTRUMENT_INFORMATIONTableAdapter As AccessLegacyProcedureDatasetTableAdapters.INSTRUMENT_INFORMATIONTableAdapter
    Friend WithEvents TableAdapterManager As AccessLegacyProcedureDatasetTableAdapters.TableAdapterManager
    Friend WithEvents legacyTEST_INFORMATIONTableAdapter As AccessLegacyProcedureDatasetTableAdapters.TEST_INFORMATIONTableAdapter
    Friend WithEvents TEST_INFORMATIONBindingSource As BindingSource
    Friend WithEvents AccessLegacyProcedureDataset2 As AccessLegacyProcedureDataset2
    Friend WithEvents Legacy2INSTRUMENT_INFORMATIONTableAdapter As AccessLegacyProcedureDataset2TableAdapters.INSTRUMENT_INFORMATIONTableAdapter
    Friend WithEvents legacy2TEST_INFORMATIONTableAdapter As AccessLegacyProcedureDataset2TableAdapters.TEST_INFORMATIONTableAdapter
    Friend WithEvents TableAdapterManager2 As AccessLegacyProcedureDataset2TableAdapters.TableAdapterManager
    Friend WithEvents AccessLegacyProcedureDataset3 As AccessLegacyProcedureDataset3
    Friend WithEvents legacy3TEST_INFORMATIONTableAdapter As AccessLegacyProcedureDataset3TableAdapters.TEST_INFORMATIONTableAdapter
    Friend WithEvents legacyTableAdapterManager3 As AccessLegacyProcedureDataset3TableAdapters.TableAdapterManager
    Friend WithEvents AccessLegacyProcedureDataset4InstInfo As AccessLegacyProcedureDataset4InstInfo
    Friend WithEvents legacyINSTRUMENT_INFORMATIONTableAdapterMissingFields As AccessLegacyProcedureDataset4InstInfoTableAdapters.INSTRUMENT_INFORMATIONTableAdapter
End Class
