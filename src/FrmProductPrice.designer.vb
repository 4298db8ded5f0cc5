<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmProductPrice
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmProductPrice))
        Me.btnReg = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.lblProductCD = New System.Windows.Forms.Label()
        Me.txtProductCD = New System.Windows.Forms.TextBox()
        Me.txtProductName = New System.Windows.Forms.TextBox()
        Me.lblProductName = New System.Windows.Forms.Label()
        Me.txtProductCategory = New System.Windows.Forms.TextBox()
        Me.lblProductCategory = New System.Windows.Forms.Label()
        Me.txtMaker = New System.Windows.Forms.TextBox()
        Me.lblMaker = New System.Windows.Forms.Label()
        Me.txtUnit = New System.Windows.Forms.TextBox()
        Me.lblUnit = New System.Windows.Forms.Label()
        Me.txtCostUnitPrice = New System.Windows.Forms.TextBox()
        Me.lblCostUnitPrice = New System.Windows.Forms.Label()
        Me.txtUnitPrice = New System.Windows.Forms.TextBox()
        Me.lblUnitPrice = New System.Windows.Forms.Label()
        Me.grdProductPrice = New solnetor.ClsDataGridView()
        Me.grdProductPrice_ProductCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProductPrice_CustomerCD = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.SelectCustomerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMstCustomer = New solnetor.DsMstCustomer()
        Me.grdProductPrice_UnitCostPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProductPrice_UnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProductPrice_Delete = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.grdProductPrice_RegDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProductPrice_RegMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProductPrice_ChgDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProductPrice_ChgMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MstProductPriceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMstProductPrice = New solnetor.DsMstProductPrice()
        Me.Mst_ProductPriceTableAdapter = New solnetor.DsMstProductPriceTableAdapters.Mst_ProductPriceTableAdapter()
        Me.SelectCustomerTableAdapter = New solnetor.DsMstCustomerTableAdapters.SelectCustomerTableAdapter()
        CType(Me.grdProductPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectCustomerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MstProductPriceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstProductPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnReg
        '
        Me.btnReg.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnReg.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReg.Location = New System.Drawing.Point(12, 511)
        Me.btnReg.Name = "btnReg"
        Me.btnReg.Size = New System.Drawing.Size(75, 35)
        Me.btnReg.TabIndex = 90
        Me.btnReg.Text = "登録"
        Me.btnReg.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(605, 511)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 35)
        Me.btnClose.TabIndex = 100
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'lblProductCD
        '
        Me.lblProductCD.AutoSize = True
        Me.lblProductCD.BackColor = System.Drawing.Color.Transparent
        Me.lblProductCD.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblProductCD.Location = New System.Drawing.Point(12, 15)
        Me.lblProductCD.Name = "lblProductCD"
        Me.lblProductCD.Size = New System.Drawing.Size(61, 16)
        Me.lblProductCD.TabIndex = 54
        Me.lblProductCD.Text = "商品CD"
        '
        'txtProductCD
        '
        Me.txtProductCD.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProductCD.Location = New System.Drawing.Point(90, 12)
        Me.txtProductCD.Name = "txtProductCD"
        Me.txtProductCD.ReadOnly = True
        Me.txtProductCD.Size = New System.Drawing.Size(118, 23)
        Me.txtProductCD.TabIndex = 10
        Me.txtProductCD.TabStop = False
        '
        'txtProductName
        '
        Me.txtProductName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProductName.Location = New System.Drawing.Point(90, 41)
        Me.txtProductName.Name = "txtProductName"
        Me.txtProductName.ReadOnly = True
        Me.txtProductName.Size = New System.Drawing.Size(316, 23)
        Me.txtProductName.TabIndex = 20
        Me.txtProductName.TabStop = False
        '
        'lblProductName
        '
        Me.lblProductName.AutoSize = True
        Me.lblProductName.BackColor = System.Drawing.Color.Transparent
        Me.lblProductName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblProductName.Location = New System.Drawing.Point(12, 44)
        Me.lblProductName.Name = "lblProductName"
        Me.lblProductName.Size = New System.Drawing.Size(56, 16)
        Me.lblProductName.TabIndex = 56
        Me.lblProductName.Text = "商品名"
        '
        'txtProductCategory
        '
        Me.txtProductCategory.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProductCategory.Location = New System.Drawing.Point(90, 70)
        Me.txtProductCategory.Name = "txtProductCategory"
        Me.txtProductCategory.ReadOnly = True
        Me.txtProductCategory.Size = New System.Drawing.Size(316, 23)
        Me.txtProductCategory.TabIndex = 30
        Me.txtProductCategory.TabStop = False
        '
        'lblProductCategory
        '
        Me.lblProductCategory.AutoSize = True
        Me.lblProductCategory.BackColor = System.Drawing.Color.Transparent
        Me.lblProductCategory.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblProductCategory.Location = New System.Drawing.Point(12, 73)
        Me.lblProductCategory.Name = "lblProductCategory"
        Me.lblProductCategory.Size = New System.Drawing.Size(72, 16)
        Me.lblProductCategory.TabIndex = 58
        Me.lblProductCategory.Text = "商品区分"
        '
        'txtMaker
        '
        Me.txtMaker.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtMaker.Location = New System.Drawing.Point(90, 99)
        Me.txtMaker.Name = "txtMaker"
        Me.txtMaker.ReadOnly = True
        Me.txtMaker.Size = New System.Drawing.Size(316, 23)
        Me.txtMaker.TabIndex = 40
        Me.txtMaker.TabStop = False
        '
        'lblMaker
        '
        Me.lblMaker.AutoSize = True
        Me.lblMaker.BackColor = System.Drawing.Color.Transparent
        Me.lblMaker.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaker.Location = New System.Drawing.Point(12, 102)
        Me.lblMaker.Name = "lblMaker"
        Me.lblMaker.Size = New System.Drawing.Size(56, 16)
        Me.lblMaker.TabIndex = 60
        Me.lblMaker.Text = "メーカー"
        '
        'txtUnit
        '
        Me.txtUnit.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUnit.Location = New System.Drawing.Point(90, 128)
        Me.txtUnit.Name = "txtUnit"
        Me.txtUnit.ReadOnly = True
        Me.txtUnit.Size = New System.Drawing.Size(118, 23)
        Me.txtUnit.TabIndex = 50
        Me.txtUnit.TabStop = False
        '
        'lblUnit
        '
        Me.lblUnit.AutoSize = True
        Me.lblUnit.BackColor = System.Drawing.Color.Transparent
        Me.lblUnit.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUnit.Location = New System.Drawing.Point(12, 131)
        Me.lblUnit.Name = "lblUnit"
        Me.lblUnit.Size = New System.Drawing.Size(40, 16)
        Me.lblUnit.TabIndex = 62
        Me.lblUnit.Text = "単位"
        '
        'txtCostUnitPrice
        '
        Me.txtCostUnitPrice.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCostUnitPrice.Location = New System.Drawing.Point(90, 157)
        Me.txtCostUnitPrice.Name = "txtCostUnitPrice"
        Me.txtCostUnitPrice.ReadOnly = True
        Me.txtCostUnitPrice.Size = New System.Drawing.Size(118, 23)
        Me.txtCostUnitPrice.TabIndex = 60
        Me.txtCostUnitPrice.TabStop = False
        '
        'lblCostUnitPrice
        '
        Me.lblCostUnitPrice.AutoSize = True
        Me.lblCostUnitPrice.BackColor = System.Drawing.Color.Transparent
        Me.lblCostUnitPrice.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCostUnitPrice.Location = New System.Drawing.Point(12, 160)
        Me.lblCostUnitPrice.Name = "lblCostUnitPrice"
        Me.lblCostUnitPrice.Size = New System.Drawing.Size(56, 16)
        Me.lblCostUnitPrice.TabIndex = 64
        Me.lblCostUnitPrice.Text = "原単価"
        '
        'txtUnitPrice
        '
        Me.txtUnitPrice.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtUnitPrice.Location = New System.Drawing.Point(90, 186)
        Me.txtUnitPrice.Name = "txtUnitPrice"
        Me.txtUnitPrice.ReadOnly = True
        Me.txtUnitPrice.Size = New System.Drawing.Size(118, 23)
        Me.txtUnitPrice.TabIndex = 70
        Me.txtUnitPrice.TabStop = False
        '
        'lblUnitPrice
        '
        Me.lblUnitPrice.AutoSize = True
        Me.lblUnitPrice.BackColor = System.Drawing.Color.Transparent
        Me.lblUnitPrice.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblUnitPrice.Location = New System.Drawing.Point(12, 189)
        Me.lblUnitPrice.Name = "lblUnitPrice"
        Me.lblUnitPrice.Size = New System.Drawing.Size(40, 16)
        Me.lblUnitPrice.TabIndex = 66
        Me.lblUnitPrice.Text = "単価"
        '
        'grdProductPrice
        '
        Me.grdProductPrice.AllowUserToDeleteRows = False
        Me.grdProductPrice.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdProductPrice.AutoGenerateColumns = False
        Me.grdProductPrice.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.grdProductPrice.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdProductPrice.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdProductPrice_ProductCD, Me.grdProductPrice_CustomerCD, Me.grdProductPrice_UnitCostPrice, Me.grdProductPrice_UnitPrice, Me.grdProductPrice_Delete, Me.grdProductPrice_RegDate, Me.grdProductPrice_RegMachine, Me.grdProductPrice_ChgDate, Me.grdProductPrice_ChgMachine})
        Me.grdProductPrice.DataSource = Me.MstProductPriceBindingSource
        Me.grdProductPrice.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.grdProductPrice.Location = New System.Drawing.Point(12, 215)
        Me.grdProductPrice.Name = "grdProductPrice"
        Me.grdProductPrice.RowTemplate.Height = 21
        Me.grdProductPrice.Size = New System.Drawing.Size(668, 290)
        Me.grdProductPrice.TabIndex = 80
        '
        'grdProductPrice_ProductCD
        '
        Me.grdProductPrice_ProductCD.DataPropertyName = "ProductCD"
        Me.grdProductPrice_ProductCD.HeaderText = "ProductCD"
        Me.grdProductPrice_ProductCD.Name = "grdProductPrice_ProductCD"
        Me.grdProductPrice_ProductCD.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdProductPrice_ProductCD.Visible = False
        '
        'grdProductPrice_CustomerCD
        '
        Me.grdProductPrice_CustomerCD.DataPropertyName = "CustomerCD"
        Me.grdProductPrice_CustomerCD.DataSource = Me.SelectCustomerBindingSource
        Me.grdProductPrice_CustomerCD.DisplayMember = "CustomerName"
        Me.grdProductPrice_CustomerCD.HeaderText = "得意先"
        Me.grdProductPrice_CustomerCD.Name = "grdProductPrice_CustomerCD"
        Me.grdProductPrice_CustomerCD.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdProductPrice_CustomerCD.ValueMember = "CustomerCD"
        Me.grdProductPrice_CustomerCD.Width = 200
        '
        'SelectCustomerBindingSource
        '
        Me.SelectCustomerBindingSource.DataMember = "SelectCustomer"
        Me.SelectCustomerBindingSource.DataSource = Me.DsMstCustomer
        '
        'DsMstCustomer
        '
        Me.DsMstCustomer.DataSetName = "DsMstCustomer"
        Me.DsMstCustomer.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'grdProductPrice_UnitCostPrice
        '
        Me.grdProductPrice_UnitCostPrice.DataPropertyName = "UnitCostPrice"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N0"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.grdProductPrice_UnitCostPrice.DefaultCellStyle = DataGridViewCellStyle1
        Me.grdProductPrice_UnitCostPrice.HeaderText = "原単価"
        Me.grdProductPrice_UnitCostPrice.MaxInputLength = 10
        Me.grdProductPrice_UnitCostPrice.Name = "grdProductPrice_UnitCostPrice"
        Me.grdProductPrice_UnitCostPrice.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'grdProductPrice_UnitPrice
        '
        Me.grdProductPrice_UnitPrice.DataPropertyName = "UnitPrice"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.grdProductPrice_UnitPrice.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdProductPrice_UnitPrice.HeaderText = "単価"
        Me.grdProductPrice_UnitPrice.MaxInputLength = 10
        Me.grdProductPrice_UnitPrice.Name = "grdProductPrice_UnitPrice"
        Me.grdProductPrice_UnitPrice.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'grdProductPrice_Delete
        '
        Me.grdProductPrice_Delete.HeaderText = ""
        Me.grdProductPrice_Delete.Name = "grdProductPrice_Delete"
        Me.grdProductPrice_Delete.Text = "削除"
        Me.grdProductPrice_Delete.UseColumnTextForButtonValue = True
        Me.grdProductPrice_Delete.Width = 40
        '
        'grdProductPrice_RegDate
        '
        Me.grdProductPrice_RegDate.DataPropertyName = "RegDate"
        Me.grdProductPrice_RegDate.HeaderText = "RegDate"
        Me.grdProductPrice_RegDate.Name = "grdProductPrice_RegDate"
        Me.grdProductPrice_RegDate.Visible = False
        '
        'grdProductPrice_RegMachine
        '
        Me.grdProductPrice_RegMachine.DataPropertyName = "RegMachine"
        Me.grdProductPrice_RegMachine.HeaderText = "RegMachine"
        Me.grdProductPrice_RegMachine.Name = "grdProductPrice_RegMachine"
        Me.grdProductPrice_RegMachine.Visible = False
        '
        'grdProductPrice_ChgDate
        '
        Me.grdProductPrice_ChgDate.DataPropertyName = "ChgDate"
        Me.grdProductPrice_ChgDate.HeaderText = "ChgDate"
        Me.grdProductPrice_ChgDate.Name = "grdProductPrice_ChgDate"
        Me.grdProductPrice_ChgDate.Visible = False
        '
        'grdProductPrice_ChgMachine
        '
        Me.grdProductPrice_ChgMachine.DataPropertyName = "ChgMachine"
        Me.grdProductPrice_ChgMachine.HeaderText = "ChgMachine"
        Me.grdProductPrice_ChgMachine.Name = "grdProductPrice_ChgMachine"
        Me.grdProductPrice_ChgMachine.Visible = False
        '
        'MstProductPriceBindingSource
        '
        Me.MstProductPriceBindingSource.DataMember = "Mst_ProductPrice"
        Me.MstProductPriceBindingSource.DataSource = Me.DsMstProductPrice
        '
        'DsMstProductPrice
        '
        Me.DsMstProductPrice.DataSetName = "DsMstProductPrice"
        Me.DsMstProductPrice.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Mst_ProductPriceTableAdapter
        '
        Me.Mst_ProductPriceTableAdapter.ClearBeforeFill = True
        '
        'SelectCustomerTableAdapter
        '
        Me.SelectCustomerTableAdapter.ClearBeforeFill = True
        '
        'FrmProductPrice
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(692, 558)
        Me.Controls.Add(Me.grdProductPrice)
        Me.Controls.Add(Me.txtUnitPrice)
        Me.Controls.Add(Me.lblUnitPrice)
        Me.Controls.Add(Me.txtCostUnitPrice)
        Me.Controls.Add(Me.lblCostUnitPrice)
        Me.Controls.Add(Me.txtUnit)
        Me.Controls.Add(Me.lblUnit)
        Me.Controls.Add(Me.txtMaker)
        Me.Controls.Add(Me.lblMaker)
        Me.Controls.Add(Me.txtProductCategory)
        Me.Controls.Add(Me.lblProductCategory)
        Me.Controls.Add(Me.txtProductName)
        Me.Controls.Add(Me.lblProductName)
        Me.Controls.Add(Me.txtProductCD)
        Me.Controls.Add(Me.lblProductCD)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnReg)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(700, 550)
        Me.Name = "FrmProductPrice"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "得意先別商品価格"
        CType(Me.grdProductPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectCustomerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MstProductPriceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstProductPrice, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnReg As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblProductCD As System.Windows.Forms.Label
    Friend WithEvents txtProductCD As System.Windows.Forms.TextBox
    Friend WithEvents txtProductName As System.Windows.Forms.TextBox
    Friend WithEvents lblProductName As System.Windows.Forms.Label
    Friend WithEvents txtProductCategory As System.Windows.Forms.TextBox
    Friend WithEvents lblProductCategory As System.Windows.Forms.Label
    Friend WithEvents txtMaker As System.Windows.Forms.TextBox
    Friend WithEvents lblMaker As System.Windows.Forms.Label
    Friend WithEvents txtUnit As System.Windows.Forms.TextBox
    Friend WithEvents lblUnit As System.Windows.Forms.Label
    Friend WithEvents txtCostUnitPrice As System.Windows.Forms.TextBox
    Friend WithEvents lblCostUnitPrice As System.Windows.Forms.Label
    Friend WithEvents txtUnitPrice As System.Windows.Forms.TextBox
    Friend WithEvents lblUnitPrice As System.Windows.Forms.Label
    Friend WithEvents grdProductPrice As System.Windows.Forms.DataGridView
    Friend WithEvents DsMstProductPrice As solnetor.DsMstProductPrice
    Friend WithEvents MstProductPriceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Mst_ProductPriceTableAdapter As solnetor.DsMstProductPriceTableAdapters.Mst_ProductPriceTableAdapter
    Friend WithEvents SelectCustomerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsMstCustomer As solnetor.DsMstCustomer
    Friend WithEvents SelectCustomerTableAdapter As solnetor.DsMstCustomerTableAdapters.SelectCustomerTableAdapter
    Friend WithEvents grdProductPrice_ProductCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProductPrice_CustomerCD As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents grdProductPrice_UnitCostPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProductPrice_UnitPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProductPrice_Delete As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents grdProductPrice_RegDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProductPrice_RegMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProductPrice_ChgDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProductPrice_ChgMachine As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
