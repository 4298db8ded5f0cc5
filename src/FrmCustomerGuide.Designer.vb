<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCustomerGuide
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCustomerGuide))
        Me.DsMstCustomerGrp = New solnetor.DsMstCustomerGrp()
        Me.DsMstCustomer = New solnetor.DsMstCustomer()
        Me.Mst_CustomerTableAdapter = New solnetor.DsMstCustomerTableAdapters.Mst_CustomerTableAdapter()
        Me.DsMstCustomerGrpSearch = New solnetor.DsMstCustomerGrp()
        Me.cboSearchCustomerGrp = New System.Windows.Forms.ComboBox()
        Me.lblSearchCustomerGrp = New System.Windows.Forms.Label()
        Me.txtAddress = New System.Windows.Forms.TextBox()
        Me.lblAddress = New System.Windows.Forms.Label()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.txtCustomerName = New System.Windows.Forms.TextBox()
        Me.lblCustomerName = New System.Windows.Forms.Label()
        Me.btnSelect = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.grdCustomer = New solnetor.ClsDataGridView()
        Me.grdCustomer_CustomerCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCustomer_CustomerName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCustomer_CustomerNameKana = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCustomer_ZipCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCustomer_Address = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCustomer_Building = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCustomer_Tel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCustomer_Fax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCustomer_CustomerGrpCD = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.grdCustomer_RegDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCustomer_RegMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCustomer_ChgDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCustomer_ChgMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCustomer_DelDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCustomer_DelMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCustomer_Select = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.txtCustomerNameKana = New System.Windows.Forms.TextBox()
        Me.lblCustomerNameKana = New System.Windows.Forms.Label()
        CType(Me.DsMstCustomerGrp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstCustomerGrpSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DsMstCustomerGrp
        '
        Me.DsMstCustomerGrp.DataSetName = "DsMstCustomerGrp"
        Me.DsMstCustomerGrp.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsMstCustomer
        '
        Me.DsMstCustomer.DataSetName = "DsMstCustomer"
        Me.DsMstCustomer.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Mst_CustomerTableAdapter
        '
        Me.Mst_CustomerTableAdapter.ClearBeforeFill = True
        '
        'DsMstCustomerGrpSearch
        '
        Me.DsMstCustomerGrpSearch.DataSetName = "DsMstCustomerGrp"
        Me.DsMstCustomerGrpSearch.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'cboSearchCustomerGrp
        '
        Me.cboSearchCustomerGrp.DataSource = Me.DsMstCustomerGrpSearch.CustomerGrp_Select
        Me.cboSearchCustomerGrp.DisplayMember = "CustomerGrpName"
        Me.cboSearchCustomerGrp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSearchCustomerGrp.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboSearchCustomerGrp.FormattingEnabled = True
        Me.cboSearchCustomerGrp.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboSearchCustomerGrp.Location = New System.Drawing.Point(663, 18)
        Me.cboSearchCustomerGrp.Name = "cboSearchCustomerGrp"
        Me.cboSearchCustomerGrp.Size = New System.Drawing.Size(100, 24)
        Me.cboSearchCustomerGrp.TabIndex = 30
        Me.cboSearchCustomerGrp.TabStop = False
        Me.cboSearchCustomerGrp.ValueMember = "CustomerGrpCD"
        '
        'lblSearchCustomerGrp
        '
        Me.lblSearchCustomerGrp.AutoSize = True
        Me.lblSearchCustomerGrp.BackColor = System.Drawing.Color.Transparent
        Me.lblSearchCustomerGrp.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSearchCustomerGrp.Location = New System.Drawing.Point(569, 21)
        Me.lblSearchCustomerGrp.Name = "lblSearchCustomerGrp"
        Me.lblSearchCustomerGrp.Size = New System.Drawing.Size(88, 16)
        Me.lblSearchCustomerGrp.TabIndex = 120
        Me.lblSearchCustomerGrp.Text = "得意先区分"
        '
        'txtAddress
        '
        Me.txtAddress.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAddress.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtAddress.Location = New System.Drawing.Point(463, 18)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(100, 23)
        Me.txtAddress.TabIndex = 20
        Me.txtAddress.TabStop = False
        '
        'lblAddress
        '
        Me.lblAddress.AutoSize = True
        Me.lblAddress.BackColor = System.Drawing.Color.Transparent
        Me.lblAddress.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAddress.Location = New System.Drawing.Point(417, 21)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(40, 16)
        Me.lblAddress.TabIndex = 117
        Me.lblAddress.Text = "住所"
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSearch.Location = New System.Drawing.Point(795, 12)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 35)
        Me.btnSearch.TabIndex = 40
        Me.btnSearch.Text = "検索"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'txtCustomerName
        '
        Me.txtCustomerName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCustomerName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtCustomerName.Location = New System.Drawing.Point(311, 18)
        Me.txtCustomerName.Name = "txtCustomerName"
        Me.txtCustomerName.Size = New System.Drawing.Size(100, 23)
        Me.txtCustomerName.TabIndex = 10
        '
        'lblCustomerName
        '
        Me.lblCustomerName.AutoSize = True
        Me.lblCustomerName.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomerName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCustomerName.Location = New System.Drawing.Point(233, 21)
        Me.lblCustomerName.Name = "lblCustomerName"
        Me.lblCustomerName.Size = New System.Drawing.Size(72, 16)
        Me.lblCustomerName.TabIndex = 114
        Me.lblCustomerName.Text = "得意先名"
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSelect.Location = New System.Drawing.Point(12, 476)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(75, 35)
        Me.btnSelect.TabIndex = 60
        Me.btnSelect.Text = "選択"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(795, 476)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 35)
        Me.btnClose.TabIndex = 70
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'grdCustomer
        '
        Me.grdCustomer.AllowUserToAddRows = False
        Me.grdCustomer.AllowUserToDeleteRows = False
        Me.grdCustomer.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdCustomer.AutoGenerateColumns = False
        Me.grdCustomer.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdCustomer.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdCustomer_CustomerCD, Me.grdCustomer_CustomerName, Me.grdCustomer_CustomerNameKana, Me.grdCustomer_ZipCD, Me.grdCustomer_Address, Me.grdCustomer_Building, Me.grdCustomer_Tel, Me.grdCustomer_Fax, Me.grdCustomer_CustomerGrpCD, Me.grdCustomer_RegDate, Me.grdCustomer_RegMachine, Me.grdCustomer_ChgDate, Me.grdCustomer_ChgMachine, Me.grdCustomer_DelDate, Me.grdCustomer_DelMachine, Me.grdCustomer_Select})
        Me.grdCustomer.DataMember = "Mst_Customer"
        Me.grdCustomer.DataSource = Me.DsMstCustomer
        Me.grdCustomer.Location = New System.Drawing.Point(12, 53)
        Me.grdCustomer.MultiSelect = False
        Me.grdCustomer.Name = "grdCustomer"
        Me.grdCustomer.ReadOnly = True
        Me.grdCustomer.RowTemplate.Height = 21
        Me.grdCustomer.Size = New System.Drawing.Size(858, 417)
        Me.grdCustomer.TabIndex = 50
        '
        'grdCustomer_CustomerCD
        '
        Me.grdCustomer_CustomerCD.DataPropertyName = "CustomerCD"
        Me.grdCustomer_CustomerCD.HeaderText = "CD"
        Me.grdCustomer_CustomerCD.Name = "grdCustomer_CustomerCD"
        Me.grdCustomer_CustomerCD.ReadOnly = True
        Me.grdCustomer_CustomerCD.Width = 40
        '
        'grdCustomer_CustomerName
        '
        Me.grdCustomer_CustomerName.DataPropertyName = "CustomerName"
        Me.grdCustomer_CustomerName.HeaderText = "得意先名"
        Me.grdCustomer_CustomerName.Name = "grdCustomer_CustomerName"
        Me.grdCustomer_CustomerName.ReadOnly = True
        Me.grdCustomer_CustomerName.Width = 120
        '
        'grdCustomer_CustomerNameKana
        '
        Me.grdCustomer_CustomerNameKana.DataPropertyName = "CustomerNameKana"
        Me.grdCustomer_CustomerNameKana.HeaderText = "得意先名かな"
        Me.grdCustomer_CustomerNameKana.Name = "grdCustomer_CustomerNameKana"
        Me.grdCustomer_CustomerNameKana.ReadOnly = True
        '
        'grdCustomer_ZipCD
        '
        Me.grdCustomer_ZipCD.DataPropertyName = "ZipCD"
        Me.grdCustomer_ZipCD.HeaderText = "〒"
        Me.grdCustomer_ZipCD.Name = "grdCustomer_ZipCD"
        Me.grdCustomer_ZipCD.ReadOnly = True
        Me.grdCustomer_ZipCD.Width = 60
        '
        'grdCustomer_Address
        '
        Me.grdCustomer_Address.DataPropertyName = "Address"
        Me.grdCustomer_Address.HeaderText = "住所"
        Me.grdCustomer_Address.Name = "grdCustomer_Address"
        Me.grdCustomer_Address.ReadOnly = True
        '
        'grdCustomer_Building
        '
        Me.grdCustomer_Building.DataPropertyName = "Building"
        Me.grdCustomer_Building.HeaderText = "ビル・建物"
        Me.grdCustomer_Building.Name = "grdCustomer_Building"
        Me.grdCustomer_Building.ReadOnly = True
        Me.grdCustomer_Building.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdCustomer_Building.Width = 60
        '
        'grdCustomer_Tel
        '
        Me.grdCustomer_Tel.DataPropertyName = "Tel"
        Me.grdCustomer_Tel.HeaderText = "TEL"
        Me.grdCustomer_Tel.Name = "grdCustomer_Tel"
        Me.grdCustomer_Tel.ReadOnly = True
        Me.grdCustomer_Tel.Width = 90
        '
        'grdCustomer_Fax
        '
        Me.grdCustomer_Fax.DataPropertyName = "Fax"
        Me.grdCustomer_Fax.HeaderText = "FAX"
        Me.grdCustomer_Fax.Name = "grdCustomer_Fax"
        Me.grdCustomer_Fax.ReadOnly = True
        Me.grdCustomer_Fax.Width = 90
        '
        'grdCustomer_CustomerGrpCD
        '
        Me.grdCustomer_CustomerGrpCD.DataPropertyName = "CustomerGrpCD"
        Me.grdCustomer_CustomerGrpCD.DataSource = Me.DsMstCustomerGrp.CustomerGrp_Select
        Me.grdCustomer_CustomerGrpCD.DisplayMember = "CustomerGrpName"
        Me.grdCustomer_CustomerGrpCD.HeaderText = "得意先区分"
        Me.grdCustomer_CustomerGrpCD.Name = "grdCustomer_CustomerGrpCD"
        Me.grdCustomer_CustomerGrpCD.ReadOnly = True
        Me.grdCustomer_CustomerGrpCD.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdCustomer_CustomerGrpCD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.grdCustomer_CustomerGrpCD.ValueMember = "CustomerGrpCD"
        Me.grdCustomer_CustomerGrpCD.Width = 90
        '
        'grdCustomer_RegDate
        '
        Me.grdCustomer_RegDate.DataPropertyName = "RegDate"
        Me.grdCustomer_RegDate.HeaderText = "RegDate"
        Me.grdCustomer_RegDate.Name = "grdCustomer_RegDate"
        Me.grdCustomer_RegDate.ReadOnly = True
        Me.grdCustomer_RegDate.Visible = False
        '
        'grdCustomer_RegMachine
        '
        Me.grdCustomer_RegMachine.DataPropertyName = "RegMachine"
        Me.grdCustomer_RegMachine.HeaderText = "RegMachine"
        Me.grdCustomer_RegMachine.Name = "grdCustomer_RegMachine"
        Me.grdCustomer_RegMachine.ReadOnly = True
        Me.grdCustomer_RegMachine.Visible = False
        '
        'grdCustomer_ChgDate
        '
        Me.grdCustomer_ChgDate.DataPropertyName = "ChgDate"
        Me.grdCustomer_ChgDate.HeaderText = "ChgDate"
        Me.grdCustomer_ChgDate.Name = "grdCustomer_ChgDate"
        Me.grdCustomer_ChgDate.ReadOnly = True
        Me.grdCustomer_ChgDate.Visible = False
        '
        'grdCustomer_ChgMachine
        '
        Me.grdCustomer_ChgMachine.DataPropertyName = "ChgMachine"
        Me.grdCustomer_ChgMachine.HeaderText = "ChgMachine"
        Me.grdCustomer_ChgMachine.Name = "grdCustomer_ChgMachine"
        Me.grdCustomer_ChgMachine.ReadOnly = True
        Me.grdCustomer_ChgMachine.Visible = False
        '
        'grdCustomer_DelDate
        '
        Me.grdCustomer_DelDate.DataPropertyName = "DelDate"
        Me.grdCustomer_DelDate.HeaderText = "DelDate"
        Me.grdCustomer_DelDate.Name = "grdCustomer_DelDate"
        Me.grdCustomer_DelDate.ReadOnly = True
        Me.grdCustomer_DelDate.Visible = False
        '
        'grdCustomer_DelMachine
        '
        Me.grdCustomer_DelMachine.DataPropertyName = "DelMachine"
        Me.grdCustomer_DelMachine.HeaderText = "DelMachine"
        Me.grdCustomer_DelMachine.Name = "grdCustomer_DelMachine"
        Me.grdCustomer_DelMachine.ReadOnly = True
        Me.grdCustomer_DelMachine.Visible = False
        '
        'grdCustomer_Select
        '
        Me.grdCustomer_Select.HeaderText = ""
        Me.grdCustomer_Select.Name = "grdCustomer_Select"
        Me.grdCustomer_Select.ReadOnly = True
        Me.grdCustomer_Select.Text = "選択"
        Me.grdCustomer_Select.UseColumnTextForButtonValue = True
        Me.grdCustomer_Select.Width = 40
        '
        'txtCustomerNameKana
        '
        Me.txtCustomerNameKana.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCustomerNameKana.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtCustomerNameKana.Location = New System.Drawing.Point(127, 18)
        Me.txtCustomerNameKana.Name = "txtCustomerNameKana"
        Me.txtCustomerNameKana.Size = New System.Drawing.Size(100, 23)
        Me.txtCustomerNameKana.TabIndex = 8
        '
        'lblCustomerNameKana
        '
        Me.lblCustomerNameKana.AutoSize = True
        Me.lblCustomerNameKana.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomerNameKana.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCustomerNameKana.Location = New System.Drawing.Point(12, 21)
        Me.lblCustomerNameKana.Name = "lblCustomerNameKana"
        Me.lblCustomerNameKana.Size = New System.Drawing.Size(109, 16)
        Me.lblCustomerNameKana.TabIndex = 122
        Me.lblCustomerNameKana.Text = "得意先名(かな)"
        '
        'FrmCustomerGuide
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(882, 523)
        Me.Controls.Add(Me.txtCustomerNameKana)
        Me.Controls.Add(Me.lblCustomerNameKana)
        Me.Controls.Add(Me.cboSearchCustomerGrp)
        Me.Controls.Add(Me.lblSearchCustomerGrp)
        Me.Controls.Add(Me.txtAddress)
        Me.Controls.Add(Me.lblAddress)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.txtCustomerName)
        Me.Controls.Add(Me.lblCustomerName)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.grdCustomer)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(888, 500)
        Me.Name = "FrmCustomerGuide"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "得意先/仕入先選択ガイド"
        CType(Me.DsMstCustomerGrp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstCustomerGrpSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DsMstCustomerGrp As solnetor.DsMstCustomerGrp
    Friend WithEvents DsMstCustomer As solnetor.DsMstCustomer
    Friend WithEvents Mst_CustomerTableAdapter As solnetor.DsMstCustomerTableAdapters.Mst_CustomerTableAdapter
    Friend WithEvents DsMstCustomerGrpSearch As solnetor.DsMstCustomerGrp
    Friend WithEvents cboSearchCustomerGrp As System.Windows.Forms.ComboBox
    Friend WithEvents lblSearchCustomerGrp As System.Windows.Forms.Label
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents txtCustomerName As System.Windows.Forms.TextBox
    Friend WithEvents lblCustomerName As System.Windows.Forms.Label
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents grdCustomer As System.Windows.Forms.DataGridView
    Friend WithEvents txtCustomerNameKana As System.Windows.Forms.TextBox
    Friend WithEvents lblCustomerNameKana As System.Windows.Forms.Label
    Friend WithEvents grdCustomer_CustomerCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomer_CustomerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomer_CustomerNameKana As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomer_ZipCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomer_Address As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomer_Building As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomer_Tel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomer_Fax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomer_CustomerGrpCD As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents grdCustomer_RegDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomer_RegMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomer_ChgDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomer_ChgMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomer_DelDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomer_DelMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomer_Select As System.Windows.Forms.DataGridViewButtonColumn
End Class
