<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LoginForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(LoginForm))
        Me.cboUserName = New System.Windows.Forms.ComboBox()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.txtUserLevel = New System.Windows.Forms.TextBox()
        Me.lblUserLevel = New System.Windows.Forms.Label()
        Me.lblPassword = New System.Windows.Forms.Label()
        Me.txtpassword = New System.Windows.Forms.TextBox()
        Me.btnOK = New System.Windows.Forms.Button()
        Me.SQLDataset = New Procedure_Converter.SQLDataset()
        Me.UserDBBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UserDBTableAdapter = New Procedure_Converter.SQLDatasetTableAdapters.UserDBTableAdapter()
        Me.TableAdapterManager = New Procedure_Converter.SQLDatasetTableAdapters.TableAdapterManager()
        Me.Logins_HistoryTableAdapter = New Procedure_Converter.SQLDatasetTableAdapters.Logins_HistoryTableAdapter()
        Me.Logins_HistoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.cmdExit = New System.Windows.Forms.Button()
        CType(Me.SQLDataset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserDBBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Logins_HistoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboUserName
        '
        Me.cboUserName.FormattingEnabled = True
        Me.cboUserName.Location = New System.Drawing.Point(92, 19)
        Me.cboUserName.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cboUserName.Name = "cboUserName"
        Me.cboUserName.Size = New System.Drawing.Size(264, 25)
        Me.cboUserName.TabIndex = 0
        '
        'lblUserName
        '
        Me.lblUserName.AutoSize = True
        Me.lblUserName.Location = New System.Drawing.Point(10, 21)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(74, 17)
        Me.lblUserName.TabIndex = 1
        Me.lblUserName.Text = "User Name"
        '
        'txtUserLevel
        '
        Me.txtUserLevel.Location = New System.Drawing.Point(92, 50)
        Me.txtUserLevel.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtUserLevel.Name = "txtUserLevel"
        Me.txtUserLevel.ReadOnly = True
        Me.txtUserLevel.Size = New System.Drawing.Size(264, 25)
        Me.txtUserLevel.TabIndex = 2
        '
        'lblUserLevel
        '
        Me.lblUserLevel.AutoSize = True
        Me.lblUserLevel.Location = New System.Drawing.Point(10, 53)
        Me.lblUserLevel.Name = "lblUserLevel"
        Me.lblUserLevel.Size = New System.Drawing.Size(68, 17)
        Me.lblUserLevel.TabIndex = 3
        Me.lblUserLevel.Text = "User Level"
        '
        'lblPassword
        '
        Me.lblPassword.AutoSize = True
        Me.lblPassword.Location = New System.Drawing.Point(10, 84)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(64, 17)
        Me.lblPassword.TabIndex = 5
        Me.lblPassword.Text = "Password"
        '
        'txtpassword
        '
        Me.txtpassword.Location = New System.Drawing.Point(92, 82)
        Me.txtpassword.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtpassword.Name = "txtpassword"
        Me.txtpassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtpassword.Size = New System.Drawing.Size(264, 25)
        Me.txtpassword.TabIndex = 4
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(92, 128)
        Me.btnOK.Margin = New System.Windows.Forms.Padding(2)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(84, 48)
        Me.btnOK.TabIndex = 6
        Me.btnOK.Text = "Log In"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'SQLDataset
        '
        Me.SQLDataset.DataSetName = "SQLDataset"
        Me.SQLDataset.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'UserDBBindingSource
        '
        Me.UserDBBindingSource.DataMember = "UserDB"
        Me.UserDBBindingSource.DataSource = Me.SQLDataset
        '
        'UserDBTableAdapter
        '
        Me.UserDBTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Logins_HistoryTableAdapter = Me.Logins_HistoryTableAdapter
        Me.TableAdapterManager.Proc_InstInfoTableAdapter = Nothing
        Me.TableAdapterManager.Proc_QRefTableAdapter = Nothing
        Me.TableAdapterManager.Proc_TestInfoTableAdapter = Nothing
        Me.TableAdapterManager.ProcPathTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = Procedure_Converter.SQLDatasetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager.UserDBTableAdapter = Me.UserDBTableAdapter
        '
        'Logins_HistoryTableAdapter
        '
        Me.Logins_HistoryTableAdapter.ClearBeforeFill = True
        '
        'Logins_HistoryBindingSource
        '
        Me.Logins_HistoryBindingSource.DataMember = "Logins_History"
        Me.Logins_HistoryBindingSource.DataSource = Me.SQLDataset
        '
        'cmdExit
        '
        Me.cmdExit.Location = New System.Drawing.Point(213, 128)
        Me.cmdExit.Margin = New System.Windows.Forms.Padding(2)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(84, 48)
        Me.cmdExit.TabIndex = 7
        Me.cmdExit.Text = "Exit"
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'LoginForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(379, 187)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.lblPassword)
        Me.Controls.Add(Me.txtpassword)
        Me.Controls.Add(Me.lblUserLevel)
        Me.Controls.Add(Me.txtUserLevel)
        Me.Controls.Add(Me.lblUserName)
        Me.Controls.Add(Me.cboUserName)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "LoginForm"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "User Login"
        Me.TopMost = True
        CType(Me.SQLDataset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserDBBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Logins_HistoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents cboUserName As ComboBox
    Friend WithEvents lblUserName As Label
    Friend WithEvents txtUserLevel As TextBox
    Friend WithEvents lblUserLevel As Label
    Friend WithEvents lblPassword As Label
    Friend WithEvents txtpassword As TextBox
    Friend WithEvents btnOK As Button
    Friend WithEvents SQLDataset As SQLDataset
    Friend WithEvents UserDBBindingSource As BindingSource
    Friend WithEvents UserDBTableAdapter As SQLDatasetTableAdapters.UserDBTableAdapter
    Friend WithEvents TableAdapterManager As SQLDatasetTableAdapters.TableAdapterManager
    Friend WithEvents Logins_HistoryTableAdapter As SQLDatasetTableAdapters.Logins_HistoryTableAdapter
    Friend WithEvents Logins_HistoryBindingSource As BindingSource
    Friend WithEvents cmdExit As Button
End Class
