<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDataBaseMng
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDataBaseMng))
        Me.grdDataBase = New System.Windows.Forms.DataGridView
        Me.grdDataBase_DATABASENAME = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdDataBase_DATABASESIZE = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdDataBase_REMARKS = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DATABASESBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsDataBaseMng = New solnetor.DsDataBaseMng
        Me.grpDbConnection = New System.Windows.Forms.GroupBox
        Me.btnSearch = New System.Windows.Forms.Button
        Me.txtPassword = New System.Windows.Forms.MaskedTextBox
        Me.lblPassword = New System.Windows.Forms.Label
        Me.txtUserName = New System.Windows.Forms.TextBox
        Me.lblUserName = New System.Windows.Forms.Label
        Me.txtServerName = New System.Windows.Forms.TextBox
        Me.lblServerName = New System.Windows.Forms.Label
        Me.rdbSQL = New System.Windows.Forms.RadioButton
        Me.rdbWindows = New System.Windows.Forms.RadioButton
        Me.btnCreDb = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.lblDbName = New System.Windows.Forms.Label
        Me.txtNewDbName = New System.Windows.Forms.TextBox
        CType(Me.grdDataBase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DATABASESBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDataBaseMng, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDbConnection.SuspendLayout()
        Me.SuspendLayout()
        '
        'grdDataBase
        '
        Me.grdDataBase.AllowUserToAddRows = False
        Me.grdDataBase.AllowUserToDeleteRows = False
        Me.grdDataBase.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdDataBase.AutoGenerateColumns = False
        Me.grdDataBase.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdDataBase.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdDataBase_DATABASENAME, Me.grdDataBase_DATABASESIZE, Me.grdDataBase_REMARKS})
        Me.grdDataBase.DataSource = Me.DATABASESBindingSource
        Me.grdDataBase.Location = New System.Drawing.Point(12, 178)
        Me.grdDataBase.Name = "grdDataBase"
        Me.grdDataBase.ReadOnly = True
        Me.grdDataBase.RowTemplate.Height = 21
        Me.grdDataBase.Size = New System.Drawing.Size(568, 190)
        Me.grdDataBase.TabIndex = 20
        '
        'grdDataBase_DATABASENAME
        '
        Me.grdDataBase_DATABASENAME.DataPropertyName = "DATABASE_NAME"
        Me.grdDataBase_DATABASENAME.HeaderText = "DB名"
        Me.grdDataBase_DATABASENAME.Name = "grdDataBase_DATABASENAME"
        Me.grdDataBase_DATABASENAME.ReadOnly = True
        Me.grdDataBase_DATABASENAME.Width = 150
        '
        'grdDataBase_DATABASESIZE
        '
        Me.grdDataBase_DATABASESIZE.DataPropertyName = "DATABASE_SIZE"
        Me.grdDataBase_DATABASESIZE.HeaderText = "DBサイズ"
        Me.grdDataBase_DATABASESIZE.Name = "grdDataBase_DATABASESIZE"
        Me.grdDataBase_DATABASESIZE.ReadOnly = True
        Me.grdDataBase_DATABASESIZE.Width = 150
        '
        'grdDataBase_REMARKS
        '
        Me.grdDataBase_REMARKS.DataPropertyName = "REMARKS"
        Me.grdDataBase_REMARKS.HeaderText = "REMARKS"
        Me.grdDataBase_REMARKS.Name = "grdDataBase_REMARKS"
        Me.grdDataBase_REMARKS.ReadOnly = True
        Me.grdDataBase_REMARKS.Visible = False
        '
        'DATABASESBindingSource
        '
        Me.DATABASESBindingSource.DataMember = "DATABASES"
        Me.DATABASESBindingSource.DataSource = Me.DsDataBaseMng
        '
        'DsDataBaseMng
        '
        Me.DsDataBaseMng.DataSetName = "DsDataBaseMng"
        Me.DsDataBaseMng.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'grpDbConnection
        '
        Me.grpDbConnection.BackColor = System.Drawing.Color.Transparent
        Me.grpDbConnection.Controls.Add(Me.btnSearch)
        Me.grpDbConnection.Controls.Add(Me.txtPassword)
        Me.grpDbConnection.Controls.Add(Me.lblPassword)
        Me.grpDbConnection.Controls.Add(Me.txtUserName)
        Me.grpDbConnection.Controls.Add(Me.lblUserName)
        Me.grpDbConnection.Controls.Add(Me.txtServerName)
        Me.grpDbConnection.Controls.Add(Me.lblServerName)
        Me.grpDbConnection.Controls.Add(Me.rdbSQL)
        Me.grpDbConnection.Controls.Add(Me.rdbWindows)
        Me.grpDbConnection.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.grpDbConnection.Location = New System.Drawing.Point(13, 13)
        Me.grpDbConnection.Margin = New System.Windows.Forms.Padding(4)
        Me.grpDbConnection.Name = "grpDbConnection"
        Me.grpDbConnection.Padding = New System.Windows.Forms.Padding(4)
        Me.grpDbConnection.Size = New System.Drawing.Size(566, 158)
        Me.grpDbConnection.TabIndex = 10
        Me.grpDbConnection.TabStop = False
        Me.grpDbConnection.Text = "DB接続情報"
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.BackColor = System.Drawing.SystemColors.Control
        Me.btnSearch.Location = New System.Drawing.Point(483, 109)
        Me.btnSearch.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 35)
        Me.btnSearch.TabIndex = 60
        Me.btnSearch.Text = "DB表示"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(116, 115)
        Me.txtPassword.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtPassword.Size = New System.Drawing.Size(266, 23)
        Me.txtPassword.TabIndex = 50
        '
        'lblPassword
        '
        Me.lblPassword.AutoSize = True
        Me.lblPassword.Location = New System.Drawing.Point(8, 114)
        Me.lblPassword.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(70, 16)
        Me.lblPassword.TabIndex = 6
        Me.lblPassword.Text = "パスワード"
        '
        'txtUserName
        '
        Me.txtUserName.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtUserName.Location = New System.Drawing.Point(116, 84)
        Me.txtUserName.Margin = New System.Windows.Forms.Padding(4)
        Me.txtUserName.MaxLength = 64
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(266, 23)
        Me.txtUserName.TabIndex = 40
        '
        'lblUserName
        '
        Me.lblUserName.AutoSize = True
        Me.lblUserName.Location = New System.Drawing.Point(8, 83)
        Me.lblUserName.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(76, 16)
        Me.lblUserName.TabIndex = 4
        Me.lblUserName.Text = "ユーザー名"
        '
        'txtServerName
        '
        Me.txtServerName.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtServerName.Location = New System.Drawing.Point(116, 53)
        Me.txtServerName.Margin = New System.Windows.Forms.Padding(4)
        Me.txtServerName.MaxLength = 64
        Me.txtServerName.Name = "txtServerName"
        Me.txtServerName.Size = New System.Drawing.Size(266, 23)
        Me.txtServerName.TabIndex = 30
        '
        'lblServerName
        '
        Me.lblServerName.AutoSize = True
        Me.lblServerName.Location = New System.Drawing.Point(8, 56)
        Me.lblServerName.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblServerName.Name = "lblServerName"
        Me.lblServerName.Size = New System.Drawing.Size(77, 16)
        Me.lblServerName.TabIndex = 2
        Me.lblServerName.Text = "サーバー名"
        '
        'rdbSQL
        '
        Me.rdbSQL.AutoSize = True
        Me.rdbSQL.Location = New System.Drawing.Point(276, 20)
        Me.rdbSQL.Margin = New System.Windows.Forms.Padding(4)
        Me.rdbSQL.Name = "rdbSQL"
        Me.rdbSQL.Size = New System.Drawing.Size(88, 20)
        Me.rdbSQL.TabIndex = 20
        Me.rdbSQL.TabStop = True
        Me.rdbSQL.Text = "SQL認証"
        Me.rdbSQL.UseVisualStyleBackColor = True
        '
        'rdbWindows
        '
        Me.rdbWindows.AutoSize = True
        Me.rdbWindows.Location = New System.Drawing.Point(142, 20)
        Me.rdbWindows.Margin = New System.Windows.Forms.Padding(4)
        Me.rdbWindows.Name = "rdbWindows"
        Me.rdbWindows.Size = New System.Drawing.Size(114, 20)
        Me.rdbWindows.TabIndex = 10
        Me.rdbWindows.TabStop = True
        Me.rdbWindows.Text = "Windows認証"
        Me.rdbWindows.UseVisualStyleBackColor = True
        '
        'btnCreDb
        '
        Me.btnCreDb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCreDb.BackColor = System.Drawing.SystemColors.Control
        Me.btnCreDb.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.btnCreDb.Location = New System.Drawing.Point(302, 375)
        Me.btnCreDb.Margin = New System.Windows.Forms.Padding(4)
        Me.btnCreDb.Name = "btnCreDb"
        Me.btnCreDb.Size = New System.Drawing.Size(75, 35)
        Me.btnCreDb.TabIndex = 40
        Me.btnCreDb.Text = "DB作成"
        Me.btnCreDb.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.BackColor = System.Drawing.SystemColors.Control
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.btnClose.Location = New System.Drawing.Point(504, 375)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 35)
        Me.btnClose.TabIndex = 50
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'lblDbName
        '
        Me.lblDbName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblDbName.AutoSize = True
        Me.lblDbName.BackColor = System.Drawing.Color.Transparent
        Me.lblDbName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.lblDbName.Location = New System.Drawing.Point(12, 384)
        Me.lblDbName.Name = "lblDbName"
        Me.lblDbName.Size = New System.Drawing.Size(76, 16)
        Me.lblDbName.TabIndex = 94
        Me.lblDbName.Text = "新規DB名"
        '
        'txtNewDbName
        '
        Me.txtNewDbName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.txtNewDbName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.txtNewDbName.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNewDbName.Location = New System.Drawing.Point(94, 381)
        Me.txtNewDbName.MaxLength = 32
        Me.txtNewDbName.Name = "txtNewDbName"
        Me.txtNewDbName.Size = New System.Drawing.Size(188, 23)
        Me.txtNewDbName.TabIndex = 30
        Me.txtNewDbName.Text = "Salesup"
        '
        'FrmDataBaseMng
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(592, 423)
        Me.Controls.Add(Me.txtNewDbName)
        Me.Controls.Add(Me.lblDbName)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnCreDb)
        Me.Controls.Add(Me.grpDbConnection)
        Me.Controls.Add(Me.grdDataBase)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmDataBaseMng"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DB管理"
        CType(Me.grdDataBase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DATABASESBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDataBaseMng, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDbConnection.ResumeLayout(False)
        Me.grpDbConnection.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdDataBase As System.Windows.Forms.DataGridView
    Friend WithEvents grpDbConnection As System.Windows.Forms.GroupBox
    Friend WithEvents txtPassword As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents lblUserName As System.Windows.Forms.Label
    Friend WithEvents txtServerName As System.Windows.Forms.TextBox
    Friend WithEvents lblServerName As System.Windows.Forms.Label
    Friend WithEvents rdbSQL As System.Windows.Forms.RadioButton
    Friend WithEvents rdbWindows As System.Windows.Forms.RadioButton
    Friend WithEvents DATABASESBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsDataBaseMng As solnetor.DsDataBaseMng
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents btnCreDb As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblDbName As System.Windows.Forms.Label
    Friend WithEvents txtNewDbName As System.Windows.Forms.TextBox
    Friend WithEvents grdDataBase_DATABASENAME As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDataBase_DATABASESIZE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDataBase_REMARKS As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
