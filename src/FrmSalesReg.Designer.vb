Partial Class FrmSalesReg
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSalesReg))
        Me.msForm = New System.Windows.Forms.MenuStrip()
        Me.tsmFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmMasterMng = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmProduct = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmProductCategoryMst = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmMakerMst = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmOption = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmView = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmSalesCustomize = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmCostCustomize = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmFont = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblSalesNo = New System.Windows.Forms.Label()
        Me.txtSalesNo = New System.Windows.Forms.TextBox()
        Me.lblSalesDate = New System.Windows.Forms.Label()
        Me.txtSalesDate = New System.Windows.Forms.TextBox()
        Me.dtpSalesDate = New System.Windows.Forms.DateTimePicker()
        Me.btnPrvDoc = New System.Windows.Forms.Button()
        Me.btnAftDoc = New System.Windows.Forms.Button()
        Me.lblSubject = New System.Windows.Forms.Label()
        Me.txtSubject = New System.Windows.Forms.TextBox()
        Me.grpCustomer = New System.Windows.Forms.GroupBox()
        Me.lblCustomerCD = New System.Windows.Forms.Label()
        Me.txtCustomerCD = New System.Windows.Forms.TextBox()
        Me.btnSearchCustomer = New System.Windows.Forms.Button()
        Me.chkNewCustomer = New System.Windows.Forms.CheckBox()
        Me.lblCustomerName = New System.Windows.Forms.Label()
        Me.txtCustomerName = New System.Windows.Forms.TextBox()
        Me.lblCustomerMst_Honorific = New System.Windows.Forms.Label()
        Me.cboCustomerMst_Honorific = New System.Windows.Forms.ComboBox()
        Me.lblCustomerNameKana = New System.Windows.Forms.Label()
        Me.txtCustomerNameKana = New System.Windows.Forms.TextBox()
        Me.lblZipCD = New System.Windows.Forms.Label()
        Me.txtZipCD = New System.Windows.Forms.TextBox()
        Me.lblAddress = New System.Windows.Forms.Label()
        Me.txtAddress = New System.Windows.Forms.TextBox()
        Me.lblBuilding = New System.Windows.Forms.Label()
        Me.txtBuilding = New System.Windows.Forms.TextBox()
        Me.lblTel = New System.Windows.Forms.Label()
        Me.txtTel = New System.Windows.Forms.TextBox()
        Me.lblFax = New System.Windows.Forms.Label()
        Me.txtFax = New System.Windows.Forms.TextBox()
        Me.lblContactFor = New System.Windows.Forms.Label()
        Me.txtContactFor = New System.Windows.Forms.TextBox()
        Me.lblHonorific = New System.Windows.Forms.Label()
        Me.cboHonorific = New System.Windows.Forms.ComboBox()
        Me.lblStaff = New System.Windows.Forms.Label()
        Me.cboStaff = New System.Windows.Forms.ComboBox()
        Me.lblTaxRate = New System.Windows.Forms.Label()
        Me.txtTaxRate = New System.Windows.Forms.TextBox()
        Me.chkTotalPrintFlg = New System.Windows.Forms.CheckBox()
        Me.btnReference = New System.Windows.Forms.Button()
        Me.btnInsertRow = New System.Windows.Forms.Button()
        Me.btnDelRow = New System.Windows.Forms.Button()
        Me.tabSales = New System.Windows.Forms.CustomTabControl()
        Me.tbpSales = New System.Windows.Forms.TabPage()
        Me.grdSales = New solnetor.ClsDataGridView()
        Me.grdSales_SalesNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_DetailNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_ProductCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_ProductGuide = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.grdSales_ProductName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_Type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_ProductCategoryCD = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.grdSales_MakerCD = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.grdSales_Suu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_Unit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_UnitCostPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_CostPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_UnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_Price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_Note = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_InternalComment = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_RegDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_RegMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_ChgDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_ChgMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tbpCost = New System.Windows.Forms.TabPage()
        Me.grdCost = New solnetor.ClsDataGridView()
        Me.grdCost_SalesNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCost_DetailNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCost_ProductCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCost_ProductGuide = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.grdCost_ProductName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCost_Type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCost_ProductCategoryCD = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.grdCost_MakerCD = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.grdCost_Suu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCost_Unit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCost_UnitCostPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCost_CostPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCost_UnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCost_Price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCost_Note = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCost_InternalComment = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCost_RegDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCost_RegMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCost_ChgDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCost_ChgMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpTotal = New System.Windows.Forms.GroupBox()
        Me.lblPrice = New System.Windows.Forms.Label()
        Me.txtPrice = New System.Windows.Forms.TextBox()
        Me.lblTax = New System.Windows.Forms.Label()
        Me.txtTax = New System.Windows.Forms.TextBox()
        Me.lblTotalPrice = New System.Windows.Forms.Label()
        Me.txtTotalPrice = New System.Windows.Forms.TextBox()
        Me.lblCost = New System.Windows.Forms.Label()
        Me.txtCost = New System.Windows.Forms.TextBox()
        Me.lblProfit = New System.Windows.Forms.Label()
        Me.txtProfit = New System.Windows.Forms.TextBox()
        Me.lblRate = New System.Windows.Forms.Label()
        Me.txtRate = New System.Windows.Forms.TextBox()
        Me.lblNote = New System.Windows.Forms.Label()
        Me.txtNote = New System.Windows.Forms.TextBox()
        Me.btnRegist = New System.Windows.Forms.Button()
        Me.btnShowImage = New System.Windows.Forms.Button()
        Me.btnPrintInvoice = New System.Windows.Forms.Button()
        Me.btnPrintDemand = New System.Windows.Forms.Button()
        Me.btnCopy = New System.Windows.Forms.Button()
        Me.btnDel = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Tbl_SalesDetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSales = New solnetor.DsSales()
        Me.SelectProductCategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMstProductCategory = New solnetor.DsMstProductCategory()
        Me.SelectMakerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMstMaker = New solnetor.DsMstMaker()
        Me.SelectStaffBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMstStaff = New solnetor.DsMstStaff()
        Me.msForm.SuspendLayout()
        Me.grpCustomer.SuspendLayout()
        Me.tabSales.SuspendLayout()
        Me.tbpSales.SuspendLayout()
        Me.tbpCost.SuspendLayout()
        Me.grpTotal.SuspendLayout()
        CType(Me.grdSales, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbl_SalesDetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSales, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectProductCategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstProductCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectMakerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstMaker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectStaffBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstStaff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'msForm
        '
        Me.msForm.BackColor = System.Drawing.Color.Transparent
        Me.msForm.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.msForm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmFile, Me.tsmMasterMng, Me.tsmOption})
        Me.msForm.Location = New System.Drawing.Point(0, 0)
        Me.msForm.Name = "msForm"
        Me.msForm.Size = New System.Drawing.Size(984, 24)
        Me.msForm.TabIndex = 500
        Me.msForm.Text = "MenuStrip1"
        '
        'tsmFile
        '
        Me.tsmFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmClose})
        Me.tsmFile.Name = "tsmFile"
        Me.tsmFile.Size = New System.Drawing.Size(65, 20)
        Me.tsmFile.Text = "ファイル"
        '
        'tsmClose
        '
        Me.tsmClose.Name = "tsmClose"
        Me.tsmClose.Size = New System.Drawing.Size(180, 22)
        Me.tsmClose.Text = "閉じる"
        '
        'tsmMasterMng
        '
        Me.tsmMasterMng.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmProduct, Me.tsmProductCategoryMst, Me.tsmMakerMst})
        Me.tsmMasterMng.Name = "tsmMasterMng"
        Me.tsmMasterMng.Size = New System.Drawing.Size(87, 20)
        Me.tsmMasterMng.Text = "マスタ管理"
        '
        'tsmProduct
        '
        Me.tsmProduct.Name = "tsmProduct"
        Me.tsmProduct.Size = New System.Drawing.Size(180, 22)
        Me.tsmProduct.Text = "商品"
        '
        'tsmProductCategoryMst
        '
        Me.tsmProductCategoryMst.Name = "tsmProductCategoryMst"
        Me.tsmProductCategoryMst.Size = New System.Drawing.Size(180, 22)
        Me.tsmProductCategoryMst.Text = "商品区分"
        '
        'tsmMakerMst
        '
        Me.tsmMakerMst.Name = "tsmMakerMst"
        Me.tsmMakerMst.Size = New System.Drawing.Size(180, 22)
        Me.tsmMakerMst.Text = "メーカー"
        '
        'tsmOption
        '
        Me.tsmOption.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmView, Me.tsmFont})
        Me.tsmOption.Name = "tsmOption"
        Me.tsmOption.Size = New System.Drawing.Size(77, 20)
        Me.tsmOption.Text = "オプション"
        '
        'tsmView
        '
        Me.tsmView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmSalesCustomize, Me.tsmCostCustomize})
        Me.tsmView.Name = "tsmView"
        Me.tsmView.Size = New System.Drawing.Size(200, 22)
        Me.tsmView.Text = "明細の列設定"
        '
        'tsmSalesCustomize
        '
        Me.tsmSalesCustomize.Name = "tsmSalesCustomize"
        Me.tsmSalesCustomize.Size = New System.Drawing.Size(180, 22)
        Me.tsmSalesCustomize.Text = "売上情報"
        '
        'tsmCostCustomize
        '
        Me.tsmCostCustomize.Name = "tsmCostCustomize"
        Me.tsmCostCustomize.Size = New System.Drawing.Size(180, 22)
        Me.tsmCostCustomize.Text = "原価情報"
        '
        'tsmFont
        '
        Me.tsmFont.Name = "tsmFont"
        Me.tsmFont.Size = New System.Drawing.Size(200, 22)
        Me.tsmFont.Text = "明細のフォント"
        '
        'lblSalesNo
        '
        Me.lblSalesNo.AutoSize = True
        Me.lblSalesNo.BackColor = System.Drawing.Color.Transparent
        Me.lblSalesNo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSalesNo.Location = New System.Drawing.Point(12, 33)
        Me.lblSalesNo.Name = "lblSalesNo"
        Me.lblSalesNo.Size = New System.Drawing.Size(64, 16)
        Me.lblSalesNo.TabIndex = 501
        Me.lblSalesNo.Text = "売上No"
        '
        'txtSalesNo
        '
        Me.txtSalesNo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSalesNo.Location = New System.Drawing.Point(100, 30)
        Me.txtSalesNo.Name = "txtSalesNo"
        Me.txtSalesNo.ReadOnly = True
        Me.txtSalesNo.Size = New System.Drawing.Size(100, 23)
        Me.txtSalesNo.TabIndex = 502
        Me.txtSalesNo.TabStop = False
        '
        'lblSalesDate
        '
        Me.lblSalesDate.AutoSize = True
        Me.lblSalesDate.BackColor = System.Drawing.Color.Transparent
        Me.lblSalesDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSalesDate.Location = New System.Drawing.Point(220, 33)
        Me.lblSalesDate.Name = "lblSalesDate"
        Me.lblSalesDate.Size = New System.Drawing.Size(48, 16)
        Me.lblSalesDate.TabIndex = 503
        Me.lblSalesDate.Text = "売上日"
        '
        'txtSalesDate
        '
        Me.txtSalesDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSalesDate.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtSalesDate.Location = New System.Drawing.Point(290, 30)
        Me.txtSalesDate.MaxLength = 10
        Me.txtSalesDate.Name = "txtSalesDate"
        Me.txtSalesDate.Size = New System.Drawing.Size(100, 23)
        Me.txtSalesDate.TabIndex = 10
        '
        'dtpSalesDate
        '
        Me.dtpSalesDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dtpSalesDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpSalesDate.Location = New System.Drawing.Point(396, 30)
        Me.dtpSalesDate.Name = "dtpSalesDate"
        Me.dtpSalesDate.Size = New System.Drawing.Size(19, 23)
        Me.dtpSalesDate.TabIndex = 11
        Me.dtpSalesDate.TabStop = False
        '
        'btnPrvDoc
        '
        Me.btnPrvDoc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrvDoc.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPrvDoc.Location = New System.Drawing.Point(806, 27)
        Me.btnPrvDoc.Name = "btnPrvDoc"
        Me.btnPrvDoc.Size = New System.Drawing.Size(80, 27)
        Me.btnPrvDoc.TabIndex = 504
        Me.btnPrvDoc.TabStop = False
        Me.btnPrvDoc.Text = "前伝票"
        Me.btnPrvDoc.UseVisualStyleBackColor = True
        '
        'btnAftDoc
        '
        Me.btnAftDoc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAftDoc.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAftDoc.Location = New System.Drawing.Point(892, 27)
        Me.btnAftDoc.Name = "btnAftDoc"
        Me.btnAftDoc.Size = New System.Drawing.Size(80, 27)
        Me.btnAftDoc.TabIndex = 505
        Me.btnAftDoc.TabStop = False
        Me.btnAftDoc.Text = "次伝票"
        Me.btnAftDoc.UseVisualStyleBackColor = True
        '
        'lblSubject
        '
        Me.lblSubject.AutoSize = True
        Me.lblSubject.BackColor = System.Drawing.Color.Transparent
        Me.lblSubject.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSubject.Location = New System.Drawing.Point(12, 62)
        Me.lblSubject.Name = "lblSubject"
        Me.lblSubject.Size = New System.Drawing.Size(32, 16)
        Me.lblSubject.TabIndex = 506
        Me.lblSubject.Text = "要件"
        '
        'txtSubject
        '
        Me.txtSubject.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSubject.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSubject.Location = New System.Drawing.Point(100, 59)
        Me.txtSubject.MaxLength = 64
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.Size = New System.Drawing.Size(390, 23)
        Me.txtSubject.TabIndex = 20
        '
        'grpCustomer
        '
        Me.grpCustomer.BackColor = System.Drawing.Color.Transparent
        Me.grpCustomer.Controls.Add(Me.lblCustomerCD)
        Me.grpCustomer.Controls.Add(Me.txtCustomerCD)
        Me.grpCustomer.Controls.Add(Me.btnSearchCustomer)
        Me.grpCustomer.Controls.Add(Me.chkNewCustomer)
        Me.grpCustomer.Controls.Add(Me.lblCustomerName)
        Me.grpCustomer.Controls.Add(Me.txtCustomerName)
        Me.grpCustomer.Controls.Add(Me.lblCustomerMst_Honorific)
        Me.grpCustomer.Controls.Add(Me.cboCustomerMst_Honorific)
        Me.grpCustomer.Controls.Add(Me.lblCustomerNameKana)
        Me.grpCustomer.Controls.Add(Me.txtCustomerNameKana)
        Me.grpCustomer.Controls.Add(Me.lblZipCD)
        Me.grpCustomer.Controls.Add(Me.txtZipCD)
        Me.grpCustomer.Controls.Add(Me.lblAddress)
        Me.grpCustomer.Controls.Add(Me.txtAddress)
        Me.grpCustomer.Controls.Add(Me.lblBuilding)
        Me.grpCustomer.Controls.Add(Me.txtBuilding)
        Me.grpCustomer.Controls.Add(Me.lblTel)
        Me.grpCustomer.Controls.Add(Me.txtTel)
        Me.grpCustomer.Controls.Add(Me.lblFax)
        Me.grpCustomer.Controls.Add(Me.txtFax)
        Me.grpCustomer.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grpCustomer.Location = New System.Drawing.Point(12, 88)
        Me.grpCustomer.Name = "grpCustomer"
        Me.grpCustomer.Size = New System.Drawing.Size(480, 228)
        Me.grpCustomer.TabIndex = 30
        Me.grpCustomer.TabStop = False
        Me.grpCustomer.Text = "得意先"
        '
        'lblCustomerCD
        '
        Me.lblCustomerCD.AutoSize = True
        Me.lblCustomerCD.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomerCD.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCustomerCD.Location = New System.Drawing.Point(10, 25)
        Me.lblCustomerCD.Name = "lblCustomerCD"
        Me.lblCustomerCD.Size = New System.Drawing.Size(80, 16)
        Me.lblCustomerCD.TabIndex = 0
        Me.lblCustomerCD.Text = "得意先CD"
        '
        'txtCustomerCD
        '
        Me.txtCustomerCD.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCustomerCD.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCustomerCD.Location = New System.Drawing.Point(100, 22)
        Me.txtCustomerCD.MaxLength = 10
        Me.txtCustomerCD.Name = "txtCustomerCD"
        Me.txtCustomerCD.Size = New System.Drawing.Size(80, 23)
        Me.txtCustomerCD.TabIndex = 10
        '
        'btnSearchCustomer
        '
        Me.btnSearchCustomer.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSearchCustomer.Location = New System.Drawing.Point(186, 20)
        Me.btnSearchCustomer.Name = "btnSearchCustomer"
        Me.btnSearchCustomer.Size = New System.Drawing.Size(60, 27)
        Me.btnSearchCustomer.TabIndex = 20
        Me.btnSearchCustomer.Text = "検索"
        Me.btnSearchCustomer.UseVisualStyleBackColor = True
        '
        'chkNewCustomer
        '
        Me.chkNewCustomer.AutoSize = True
        Me.chkNewCustomer.BackColor = System.Drawing.Color.Transparent
        Me.chkNewCustomer.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkNewCustomer.Location = New System.Drawing.Point(262, 24)
        Me.chkNewCustomer.Name = "chkNewCustomer"
        Me.chkNewCustomer.Size = New System.Drawing.Size(100, 20)
        Me.chkNewCustomer.TabIndex = 30
        Me.chkNewCustomer.Text = "新規得意先"
        Me.chkNewCustomer.UseVisualStyleBackColor = False
        '
        'lblCustomerName
        '
        Me.lblCustomerName.AutoSize = True
        Me.lblCustomerName.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomerName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCustomerName.Location = New System.Drawing.Point(10, 54)
        Me.lblCustomerName.Name = "lblCustomerName"
        Me.lblCustomerName.Size = New System.Drawing.Size(64, 16)
        Me.lblCustomerName.TabIndex = 1
        Me.lblCustomerName.Text = "得意先名"
        '
        'txtCustomerName
        '
        Me.txtCustomerName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCustomerName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtCustomerName.Location = New System.Drawing.Point(100, 51)
        Me.txtCustomerName.MaxLength = 128
        Me.txtCustomerName.Name = "txtCustomerName"
        Me.txtCustomerName.ReadOnly = True
        Me.txtCustomerName.Size = New System.Drawing.Size(250, 23)
        Me.txtCustomerName.TabIndex = 40
        Me.txtCustomerName.TabStop = False
        '
        'lblCustomerMst_Honorific
        '
        Me.lblCustomerMst_Honorific.AutoSize = True
        Me.lblCustomerMst_Honorific.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomerMst_Honorific.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCustomerMst_Honorific.Location = New System.Drawing.Point(356, 54)
        Me.lblCustomerMst_Honorific.Name = "lblCustomerMst_Honorific"
        Me.lblCustomerMst_Honorific.Size = New System.Drawing.Size(32, 16)
        Me.lblCustomerMst_Honorific.TabIndex = 2
        Me.lblCustomerMst_Honorific.Text = "敬称"
        '
        'cboCustomerMst_Honorific
        '
        Me.cboCustomerMst_Honorific.Enabled = False
        Me.cboCustomerMst_Honorific.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboCustomerMst_Honorific.FormattingEnabled = True
        Me.cboCustomerMst_Honorific.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cboCustomerMst_Honorific.Items.AddRange(New Object() {"様", "御中"})
        Me.cboCustomerMst_Honorific.Location = New System.Drawing.Point(400, 51)
        Me.cboCustomerMst_Honorific.MaxLength = 8
        Me.cboCustomerMst_Honorific.Name = "cboCustomerMst_Honorific"
        Me.cboCustomerMst_Honorific.Size = New System.Drawing.Size(70, 24)
        Me.cboCustomerMst_Honorific.TabIndex = 60
        '
        'lblCustomerNameKana
        '
        Me.lblCustomerNameKana.AutoSize = True
        Me.lblCustomerNameKana.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomerNameKana.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCustomerNameKana.Location = New System.Drawing.Point(10, 83)
        Me.lblCustomerNameKana.Name = "lblCustomerNameKana"
        Me.lblCustomerNameKana.Size = New System.Drawing.Size(32, 16)
        Me.lblCustomerNameKana.TabIndex = 3
        Me.lblCustomerNameKana.Text = "かな"
        '
        'txtCustomerNameKana
        '
        Me.txtCustomerNameKana.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCustomerNameKana.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtCustomerNameKana.Location = New System.Drawing.Point(100, 80)
        Me.txtCustomerNameKana.MaxLength = 128
        Me.txtCustomerNameKana.Name = "txtCustomerNameKana"
        Me.txtCustomerNameKana.ReadOnly = True
        Me.txtCustomerNameKana.Size = New System.Drawing.Size(250, 23)
        Me.txtCustomerNameKana.TabIndex = 50
        Me.txtCustomerNameKana.TabStop = False
        '
        'lblZipCD
        '
        Me.lblZipCD.AutoSize = True
        Me.lblZipCD.BackColor = System.Drawing.Color.Transparent
        Me.lblZipCD.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblZipCD.Location = New System.Drawing.Point(10, 112)
        Me.lblZipCD.Name = "lblZipCD"
        Me.lblZipCD.Size = New System.Drawing.Size(64, 16)
        Me.lblZipCD.TabIndex = 4
        Me.lblZipCD.Text = "郵便番号"
        '
        'txtZipCD
        '
        Me.txtZipCD.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZipCD.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtZipCD.Location = New System.Drawing.Point(100, 109)
        Me.txtZipCD.MaxLength = 8
        Me.txtZipCD.Name = "txtZipCD"
        Me.txtZipCD.ReadOnly = True
        Me.txtZipCD.Size = New System.Drawing.Size(80, 23)
        Me.txtZipCD.TabIndex = 70
        Me.txtZipCD.TabStop = False
        '
        'lblAddress
        '
        Me.lblAddress.AutoSize = True
        Me.lblAddress.BackColor = System.Drawing.Color.Transparent
        Me.lblAddress.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAddress.Location = New System.Drawing.Point(10, 141)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(32, 16)
        Me.lblAddress.TabIndex = 5
        Me.lblAddress.Text = "住所"
        '
        'txtAddress
        '
        Me.txtAddress.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAddress.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtAddress.Location = New System.Drawing.Point(100, 138)
        Me.txtAddress.MaxLength = 128
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.ReadOnly = True
        Me.txtAddress.Size = New System.Drawing.Size(370, 23)
        Me.txtAddress.TabIndex = 80
        Me.txtAddress.TabStop = False
        '
        'lblBuilding
        '
        Me.lblBuilding.AutoSize = True
        Me.lblBuilding.BackColor = System.Drawing.Color.Transparent
        Me.lblBuilding.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBuilding.Location = New System.Drawing.Point(10, 170)
        Me.lblBuilding.Name = "lblBuilding"
        Me.lblBuilding.Size = New System.Drawing.Size(48, 16)
        Me.lblBuilding.TabIndex = 6
        Me.lblBuilding.Text = "ビル名"
        '
        'txtBuilding
        '
        Me.txtBuilding.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBuilding.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtBuilding.Location = New System.Drawing.Point(100, 167)
        Me.txtBuilding.MaxLength = 128
        Me.txtBuilding.Name = "txtBuilding"
        Me.txtBuilding.ReadOnly = True
        Me.txtBuilding.Size = New System.Drawing.Size(370, 23)
        Me.txtBuilding.TabIndex = 90
        Me.txtBuilding.TabStop = False
        '
        'lblTel
        '
        Me.lblTel.AutoSize = True
        Me.lblTel.BackColor = System.Drawing.Color.Transparent
        Me.lblTel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTel.Location = New System.Drawing.Point(10, 199)
        Me.lblTel.Name = "lblTel"
        Me.lblTel.Size = New System.Drawing.Size(48, 16)
        Me.lblTel.TabIndex = 7
        Me.lblTel.Text = "TEL"
        '
        'txtTel
        '
        Me.txtTel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTel.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTel.Location = New System.Drawing.Point(100, 196)
        Me.txtTel.MaxLength = 16
        Me.txtTel.Name = "txtTel"
        Me.txtTel.ReadOnly = True
        Me.txtTel.Size = New System.Drawing.Size(140, 23)
        Me.txtTel.TabIndex = 100
        Me.txtTel.TabStop = False
        '
        'lblFax
        '
        Me.lblFax.AutoSize = True
        Me.lblFax.BackColor = System.Drawing.Color.Transparent
        Me.lblFax.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFax.Location = New System.Drawing.Point(256, 199)
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Size = New System.Drawing.Size(48, 16)
        Me.lblFax.TabIndex = 8
        Me.lblFax.Text = "FAX"
        '
        'txtFax
        '
        Me.txtFax.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFax.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtFax.Location = New System.Drawing.Point(300, 196)
        Me.txtFax.MaxLength = 16
        Me.txtFax.Name = "txtFax"
        Me.txtFax.ReadOnly = True
        Me.txtFax.Size = New System.Drawing.Size(140, 23)
        Me.txtFax.TabIndex = 110
        Me.txtFax.TabStop = False
        '
        'lblContactFor
        '
        Me.lblContactFor.AutoSize = True
        Me.lblContactFor.BackColor = System.Drawing.Color.Transparent
        Me.lblContactFor.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblContactFor.Location = New System.Drawing.Point(510, 94)
        Me.lblContactFor.Name = "lblContactFor"
        Me.lblContactFor.Size = New System.Drawing.Size(80, 16)
        Me.lblContactFor.TabIndex = 507
        Me.lblContactFor.Text = "先方担当者"
        '
        'txtContactFor
        '
        Me.txtContactFor.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtContactFor.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtContactFor.Location = New System.Drawing.Point(610, 91)
        Me.txtContactFor.MaxLength = 64
        Me.txtContactFor.Name = "txtContactFor"
        Me.txtContactFor.Size = New System.Drawing.Size(200, 23)
        Me.txtContactFor.TabIndex = 40
        '
        'lblHonorific
        '
        Me.lblHonorific.AutoSize = True
        Me.lblHonorific.BackColor = System.Drawing.Color.Transparent
        Me.lblHonorific.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHonorific.Location = New System.Drawing.Point(820, 94)
        Me.lblHonorific.Name = "lblHonorific"
        Me.lblHonorific.Size = New System.Drawing.Size(32, 16)
        Me.lblHonorific.TabIndex = 508
        Me.lblHonorific.Text = "敬称"
        '
        'cboHonorific
        '
        Me.cboHonorific.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboHonorific.FormattingEnabled = True
        Me.cboHonorific.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cboHonorific.Items.AddRange(New Object() {"様", "御中"})
        Me.cboHonorific.Location = New System.Drawing.Point(866, 91)
        Me.cboHonorific.MaxLength = 8
        Me.cboHonorific.Name = "cboHonorific"
        Me.cboHonorific.Size = New System.Drawing.Size(70, 24)
        Me.cboHonorific.TabIndex = 50
        '
        'lblStaff
        '
        Me.lblStaff.AutoSize = True
        Me.lblStaff.BackColor = System.Drawing.Color.Transparent
        Me.lblStaff.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblStaff.Location = New System.Drawing.Point(510, 123)
        Me.lblStaff.Name = "lblStaff"
        Me.lblStaff.Size = New System.Drawing.Size(48, 16)
        Me.lblStaff.TabIndex = 509
        Me.lblStaff.Text = "担当者"
        '
        'cboStaff
        '
        Me.cboStaff.DataSource = Me.SelectStaffBindingSource
        Me.cboStaff.DisplayMember = "StaffName"
        Me.cboStaff.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStaff.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboStaff.FormattingEnabled = True
        Me.cboStaff.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboStaff.Location = New System.Drawing.Point(610, 120)
        Me.cboStaff.Name = "cboStaff"
        Me.cboStaff.Size = New System.Drawing.Size(200, 24)
        Me.cboStaff.TabIndex = 60
        Me.cboStaff.ValueMember = "StaffCD"
        '
        'lblTaxRate
        '
        Me.lblTaxRate.AutoSize = True
        Me.lblTaxRate.BackColor = System.Drawing.Color.Transparent
        Me.lblTaxRate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTaxRate.Location = New System.Drawing.Point(510, 152)
        Me.lblTaxRate.Name = "lblTaxRate"
        Me.lblTaxRate.Size = New System.Drawing.Size(64, 16)
        Me.lblTaxRate.TabIndex = 514
        Me.lblTaxRate.Text = "消費税率"
        '
        'txtTaxRate
        '
        Me.txtTaxRate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTaxRate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTaxRate.Location = New System.Drawing.Point(610, 149)
        Me.txtTaxRate.MaxLength = 5
        Me.txtTaxRate.Name = "txtTaxRate"
        Me.txtTaxRate.Size = New System.Drawing.Size(80, 23)
        Me.txtTaxRate.TabIndex = 110
        Me.txtTaxRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkTotalPrintFlg
        '
        Me.chkTotalPrintFlg.AutoSize = True
        Me.chkTotalPrintFlg.BackColor = System.Drawing.Color.Transparent
        Me.chkTotalPrintFlg.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkTotalPrintFlg.Location = New System.Drawing.Point(706, 151)
        Me.chkTotalPrintFlg.Name = "chkTotalPrintFlg"
        Me.chkTotalPrintFlg.Size = New System.Drawing.Size(132, 20)
        Me.chkTotalPrintFlg.TabIndex = 120
        Me.chkTotalPrintFlg.Text = "合計を印刷する"
        Me.chkTotalPrintFlg.UseVisualStyleBackColor = False
        '
        'btnReference
        '
        Me.btnReference.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReference.Location = New System.Drawing.Point(12, 321)
        Me.btnReference.Name = "btnReference"
        Me.btnReference.Size = New System.Drawing.Size(170, 27)
        Me.btnReference.TabIndex = 130
        Me.btnReference.Text = "過去の伝票から参照"
        Me.btnReference.UseVisualStyleBackColor = True
        '
        'btnInsertRow
        '
        Me.btnInsertRow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInsertRow.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnInsertRow.Location = New System.Drawing.Point(826, 321)
        Me.btnInsertRow.Name = "btnInsertRow"
        Me.btnInsertRow.Size = New System.Drawing.Size(70, 27)
        Me.btnInsertRow.TabIndex = 140
        Me.btnInsertRow.TabStop = False
        Me.btnInsertRow.Text = "行挿入"
        Me.btnInsertRow.UseVisualStyleBackColor = True
        '
        'btnDelRow
        '
        Me.btnDelRow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelRow.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDelRow.Location = New System.Drawing.Point(902, 321)
        Me.btnDelRow.Name = "btnDelRow"
        Me.btnDelRow.Size = New System.Drawing.Size(70, 27)
        Me.btnDelRow.TabIndex = 150
        Me.btnDelRow.TabStop = False
        Me.btnDelRow.Text = "行削除"
        Me.btnDelRow.UseVisualStyleBackColor = True
        '
        'tabSales
        '
        Me.tabSales.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabSales.Controls.Add(Me.tbpSales)
        Me.tabSales.Controls.Add(Me.tbpCost)
        Me.tabSales.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tabSales.Location = New System.Drawing.Point(12, 350)
        Me.tabSales.Name = "tabSales"
        Me.tabSales.SelectedIndex = 0
        Me.tabSales.Size = New System.Drawing.Size(960, 238)
        Me.tabSales.TabIndex = 200
        '
        'tbpSales
        '
        Me.tbpSales.Controls.Add(Me.grdSales)
        Me.tbpSales.Location = New System.Drawing.Point(4, 26)
        Me.tbpSales.Name = "tbpSales"
        Me.tbpSales.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpSales.Size = New System.Drawing.Size(952, 208)
        Me.tbpSales.TabIndex = 0
        Me.tbpSales.Text = "売上情報"
        Me.tbpSales.UseVisualStyleBackColor = True
        '
        'grdSales
        '
        Me.grdSales.AutoGenerateColumns = False
        Me.grdSales.AllowUserToDeleteRows = False
        Me.grdSales.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdSales.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdSales_SalesNo, Me.grdSales_DetailNo, Me.grdSales_ProductCD, Me.grdSales_ProductGuide, Me.grdSales_ProductName, Me.grdSales_Type, Me.grdSales_ProductCategoryCD, Me.grdSales_MakerCD, Me.grdSales_Suu, Me.grdSales_Unit, Me.grdSales_UnitCostPrice, Me.grdSales_CostPrice, Me.grdSales_UnitPrice, Me.grdSales_Price, Me.grdSales_Note, Me.grdSales_InternalComment, Me.grdSales_RegDate, Me.grdSales_RegMachine, Me.grdSales_ChgDate, Me.grdSales_ChgMachine})
        Me.grdSales.DataSource = Me.Tbl_SalesDetailBindingSource
        Me.grdSales.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdSales.Location = New System.Drawing.Point(3, 3)
        Me.grdSales.Name = "grdSales"
        Me.grdSales.RowTemplate.Height = 21
        Me.grdSales.Size = New System.Drawing.Size(946, 202)
        Me.grdSales.TabIndex = 0
        '
        'grdSales_SalesNo
        '
        Me.grdSales_SalesNo.DataPropertyName = "SalesNo"
        Me.grdSales_SalesNo.HeaderText = "売上No"
        Me.grdSales_SalesNo.Name = "grdSales_SalesNo"
        Me.grdSales_SalesNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSales_SalesNo.Visible = False
        '
        'grdSales_DetailNo
        '
        Me.grdSales_DetailNo.DataPropertyName = "DetailNo"
        Me.grdSales_DetailNo.HeaderText = "明細No"
        Me.grdSales_DetailNo.Name = "grdSales_DetailNo"
        Me.grdSales_DetailNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSales_DetailNo.Visible = False
        '
        'grdSales_ProductCD
        '
        Me.grdSales_ProductCD.DataPropertyName = "ProductCD"
        Me.grdSales_ProductCD.HeaderText = "商品CD"
        Me.grdSales_ProductCD.Name = "grdSales_ProductCD"
        Me.grdSales_ProductCD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSales_ProductCD.Width = 60
        '
        'grdSales_ProductGuide
        '
        Me.grdSales_ProductGuide.HeaderText = ""
        Me.grdSales_ProductGuide.Name = "grdSales_ProductGuide"
        Me.grdSales_ProductGuide.Text = "..."
        Me.grdSales_ProductGuide.UseColumnTextForButtonValue = True
        Me.grdSales_ProductGuide.Width = 20
        '
        'grdSales_ProductName
        '
        Me.grdSales_ProductName.DataPropertyName = "ProductName"
        Me.grdSales_ProductName.HeaderText = "商品名"
        Me.grdSales_ProductName.Name = "grdSales_ProductName"
        Me.grdSales_ProductName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSales_ProductName.Width = 150
        '
        'grdSales_Type
        '
        Me.grdSales_Type.DataPropertyName = "Type"
        Me.grdSales_Type.HeaderText = "型式番号"
        Me.grdSales_Type.Name = "grdSales_Type"
        Me.grdSales_Type.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSales_Type.Width = 80
        '
        'grdSales_ProductCategoryCD
        '
        Me.grdSales_ProductCategoryCD.DataPropertyName = "ProductCategoryCD"
        Me.grdSales_ProductCategoryCD.DataSource = Me.SelectProductCategoryBindingSource
        Me.grdSales_ProductCategoryCD.DisplayMember = "ProductCategoryName"
        Me.grdSales_ProductCategoryCD.HeaderText = "商品区分"
        Me.grdSales_ProductCategoryCD.Name = "grdSales_ProductCategoryCD"
        Me.grdSales_ProductCategoryCD.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdSales_ProductCategoryCD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSales_ProductCategoryCD.ValueMember = "ProductCategoryCD"
        Me.grdSales_ProductCategoryCD.Width = 80
        '
        'grdSales_MakerCD
        '
        Me.grdSales_MakerCD.DataPropertyName = "MakerCD"
        Me.grdSales_MakerCD.DataSource = Me.SelectMakerBindingSource
        Me.grdSales_MakerCD.DisplayMember = "MakerName"
        Me.grdSales_MakerCD.HeaderText = "メーカー"
        Me.grdSales_MakerCD.Name = "grdSales_MakerCD"
        Me.grdSales_MakerCD.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdSales_MakerCD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSales_MakerCD.ValueMember = "MakerCD"
        Me.grdSales_MakerCD.Width = 80
        '
        'grdSales_Suu
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "#,0.##"
        Me.grdSales_Suu.DataPropertyName = "Suu"
        Me.grdSales_Suu.DefaultCellStyle = DataGridViewCellStyle1
        Me.grdSales_Suu.HeaderText = "数量"
        Me.grdSales_Suu.Name = "grdSales_Suu"
        Me.grdSales_Suu.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSales_Suu.Width = 55
        '
        'grdSales_Unit
        '
        Me.grdSales_Unit.DataPropertyName = "Unit"
        Me.grdSales_Unit.HeaderText = "単位"
        Me.grdSales_Unit.Name = "grdSales_Unit"
        Me.grdSales_Unit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSales_Unit.Width = 55
        '
        'grdSales_UnitCostPrice
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "#,0.##"
        Me.grdSales_UnitCostPrice.DataPropertyName = "UnitCostPrice"
        Me.grdSales_UnitCostPrice.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdSales_UnitCostPrice.HeaderText = "原単価"
        Me.grdSales_UnitCostPrice.Name = "grdSales_UnitCostPrice"
        Me.grdSales_UnitCostPrice.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSales_UnitCostPrice.Visible = False
        Me.grdSales_UnitCostPrice.Width = 60
        '
        'grdSales_CostPrice
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "#,0"
        Me.grdSales_CostPrice.DataPropertyName = "CostPrice"
        Me.grdSales_CostPrice.DefaultCellStyle = DataGridViewCellStyle3
        Me.grdSales_CostPrice.HeaderText = "原価金額"
        Me.grdSales_CostPrice.Name = "grdSales_CostPrice"
        Me.grdSales_CostPrice.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSales_CostPrice.Visible = False
        Me.grdSales_CostPrice.Width = 60
        '
        'grdSales_UnitPrice
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "#,0.##"
        Me.grdSales_UnitPrice.DataPropertyName = "UnitPrice"
        Me.grdSales_UnitPrice.DefaultCellStyle = DataGridViewCellStyle4
        Me.grdSales_UnitPrice.HeaderText = "単価"
        Me.grdSales_UnitPrice.Name = "grdSales_UnitPrice"
        Me.grdSales_UnitPrice.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSales_UnitPrice.Width = 60
        '
        'grdSales_Price
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "#,0"
        Me.grdSales_Price.DataPropertyName = "Price"
        Me.grdSales_Price.DefaultCellStyle = DataGridViewCellStyle5
        Me.grdSales_Price.HeaderText = "金額"
        Me.grdSales_Price.Name = "grdSales_Price"
        Me.grdSales_Price.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSales_Price.Width = 60
        '
        'grdSales_Note
        '
        Me.grdSales_Note.DataPropertyName = "Note"
        Me.grdSales_Note.HeaderText = "備考"
        Me.grdSales_Note.Name = "grdSales_Note"
        Me.grdSales_Note.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSales_Note.Width = 100
        '
        'grdSales_InternalComment
        '
        Me.grdSales_InternalComment.DataPropertyName = "InternalComment"
        Me.grdSales_InternalComment.HeaderText = "社内コメント"
        Me.grdSales_InternalComment.Name = "grdSales_InternalComment"
        Me.grdSales_InternalComment.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSales_InternalComment.Width = 100
        '
        'grdSales_RegDate
        '
        Me.grdSales_RegDate.DataPropertyName = "RegDate"
        Me.grdSales_RegDate.HeaderText = "RegDate"
        Me.grdSales_RegDate.Name = "grdSales_RegDate"
        Me.grdSales_RegDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSales_RegDate.Visible = False
        '
        'grdSales_RegMachine
        '
        Me.grdSales_RegMachine.DataPropertyName = "RegMachine"
        Me.grdSales_RegMachine.HeaderText = "RegMachine"
        Me.grdSales_RegMachine.Name = "grdSales_RegMachine"
        Me.grdSales_RegMachine.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSales_RegMachine.Visible = False
        '
        'grdSales_ChgDate
        '
        Me.grdSales_ChgDate.DataPropertyName = "ChgDate"
        Me.grdSales_ChgDate.HeaderText = "ChgDate"
        Me.grdSales_ChgDate.Name = "grdSales_ChgDate"
        Me.grdSales_ChgDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSales_ChgDate.Visible = False
        '
        'grdSales_ChgMachine
        '
        Me.grdSales_ChgMachine.DataPropertyName = "ChgMachine"
        Me.grdSales_ChgMachine.HeaderText = "ChgMachine"
        Me.grdSales_ChgMachine.Name = "grdSales_ChgMachine"
        Me.grdSales_ChgMachine.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSales_ChgMachine.Visible = False
        '
        'tbpCost
        '
        Me.tbpCost.Controls.Add(Me.grdCost)
        Me.tbpCost.Location = New System.Drawing.Point(4, 26)
        Me.tbpCost.Name = "tbpCost"
        Me.tbpCost.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpCost.Size = New System.Drawing.Size(952, 208)
        Me.tbpCost.TabIndex = 1
        Me.tbpCost.Text = "原価情報"
        Me.tbpCost.UseVisualStyleBackColor = True
        '
        'grdCost
        '
        Me.grdCost.AutoGenerateColumns = False
        Me.grdCost.AllowUserToDeleteRows = False
        Me.grdCost.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdCost.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdCost_SalesNo, Me.grdCost_DetailNo, Me.grdCost_ProductCD, Me.grdCost_ProductGuide, Me.grdCost_ProductName, Me.grdCost_Type, Me.grdCost_ProductCategoryCD, Me.grdCost_MakerCD, Me.grdCost_Suu, Me.grdCost_Unit, Me.grdCost_UnitCostPrice, Me.grdCost_CostPrice, Me.grdCost_UnitPrice, Me.grdCost_Price, Me.grdCost_Note, Me.grdCost_InternalComment, Me.grdCost_RegDate, Me.grdCost_RegMachine, Me.grdCost_ChgDate, Me.grdCost_ChgMachine})
        Me.grdCost.DataMember = "Tbl_SalesDetail"
        Me.grdCost.DataSource = Me.DsSales
        Me.grdCost.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdCost.Location = New System.Drawing.Point(3, 3)
        Me.grdCost.Name = "grdCost"
        Me.grdCost.RowTemplate.Height = 21
        Me.grdCost.Size = New System.Drawing.Size(946, 202)
        Me.grdCost.TabIndex = 0
        '
        'grdCost_SalesNo
        '
        Me.grdCost_SalesNo.DataPropertyName = "SalesNo"
        Me.grdCost_SalesNo.HeaderText = "売上No"
        Me.grdCost_SalesNo.Name = "grdCost_SalesNo"
        Me.grdCost_SalesNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdCost_SalesNo.Visible = False
        '
        'grdCost_DetailNo
        '
        Me.grdCost_DetailNo.DataPropertyName = "DetailNo"
        Me.grdCost_DetailNo.HeaderText = "明細No"
        Me.grdCost_DetailNo.Name = "grdCost_DetailNo"
        Me.grdCost_DetailNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdCost_DetailNo.Visible = False
        '
        'grdCost_ProductCD
        '
        Me.grdCost_ProductCD.DataPropertyName = "ProductCD"
        Me.grdCost_ProductCD.HeaderText = "商品CD"
        Me.grdCost_ProductCD.Name = "grdCost_ProductCD"
        Me.grdCost_ProductCD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdCost_ProductCD.Width = 60
        '
        'grdCost_ProductGuide
        '
        Me.grdCost_ProductGuide.HeaderText = ""
        Me.grdCost_ProductGuide.Name = "grdCost_ProductGuide"
        Me.grdCost_ProductGuide.Text = "..."
        Me.grdCost_ProductGuide.UseColumnTextForButtonValue = True
        Me.grdCost_ProductGuide.Width = 20
        '
        'grdCost_ProductName
        '
        Me.grdCost_ProductName.DataPropertyName = "ProductName"
        Me.grdCost_ProductName.HeaderText = "商品名"
        Me.grdCost_ProductName.Name = "grdCost_ProductName"
        Me.grdCost_ProductName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdCost_ProductName.Width = 150
        '
        'grdCost_Type
        '
        Me.grdCost_Type.DataPropertyName = "Type"
        Me.grdCost_Type.HeaderText = "型式番号"
        Me.grdCost_Type.Name = "grdCost_Type"
        Me.grdCost_Type.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdCost_Type.Width = 80
        '
        'grdCost_ProductCategoryCD
        '
        Me.grdCost_ProductCategoryCD.DataPropertyName = "ProductCategoryCD"
        Me.grdCost_ProductCategoryCD.DataSource = Me.SelectProductCategoryBindingSource
        Me.grdCost_ProductCategoryCD.DisplayMember = "ProductCategoryName"
        Me.grdCost_ProductCategoryCD.HeaderText = "商品区分"
        Me.grdCost_ProductCategoryCD.Name = "grdCost_ProductCategoryCD"
        Me.grdCost_ProductCategoryCD.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdCost_ProductCategoryCD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdCost_ProductCategoryCD.ValueMember = "ProductCategoryCD"
        Me.grdCost_ProductCategoryCD.Width = 80
        '
        'grdCost_MakerCD
        '
        Me.grdCost_MakerCD.DataPropertyName = "MakerCD"
        Me.grdCost_MakerCD.DataSource = Me.SelectMakerBindingSource
        Me.grdCost_MakerCD.DisplayMember = "MakerName"
        Me.grdCost_MakerCD.HeaderText = "メーカー"
        Me.grdCost_MakerCD.Name = "grdCost_MakerCD"
        Me.grdCost_MakerCD.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdCost_MakerCD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdCost_MakerCD.ValueMember = "MakerCD"
        Me.grdCost_MakerCD.Width = 80
        '
        'grdCost_Suu
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "#,0.##"
        Me.grdCost_Suu.DataPropertyName = "Suu"
        Me.grdCost_Suu.DefaultCellStyle = DataGridViewCellStyle6
        Me.grdCost_Suu.HeaderText = "数量"
        Me.grdCost_Suu.Name = "grdCost_Suu"
        Me.grdCost_Suu.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdCost_Suu.Width = 55
        '
        'grdCost_Unit
        '
        Me.grdCost_Unit.DataPropertyName = "Unit"
        Me.grdCost_Unit.HeaderText = "単位"
        Me.grdCost_Unit.Name = "grdCost_Unit"
        Me.grdCost_Unit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdCost_Unit.Width = 55
        '
        'grdCost_UnitCostPrice
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "#,0.##"
        Me.grdCost_UnitCostPrice.DataPropertyName = "UnitCostPrice"
        Me.grdCost_UnitCostPrice.DefaultCellStyle = DataGridViewCellStyle7
        Me.grdCost_UnitCostPrice.HeaderText = "原単価"
        Me.grdCost_UnitCostPrice.Name = "grdCost_UnitCostPrice"
        Me.grdCost_UnitCostPrice.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdCost_UnitCostPrice.Width = 60
        '
        'grdCost_CostPrice
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "#,0"
        Me.grdCost_CostPrice.DataPropertyName = "CostPrice"
        Me.grdCost_CostPrice.DefaultCellStyle = DataGridViewCellStyle8
        Me.grdCost_CostPrice.HeaderText = "原価金額"
        Me.grdCost_CostPrice.Name = "grdCost_CostPrice"
        Me.grdCost_CostPrice.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdCost_CostPrice.Width = 60
        '
        'grdCost_UnitPrice
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "#,0.##"
        Me.grdCost_UnitPrice.DataPropertyName = "UnitPrice"
        Me.grdCost_UnitPrice.DefaultCellStyle = DataGridViewCellStyle9
        Me.grdCost_UnitPrice.HeaderText = "単価"
        Me.grdCost_UnitPrice.Name = "grdCost_UnitPrice"
        Me.grdCost_UnitPrice.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdCost_UnitPrice.Visible = False
        Me.grdCost_UnitPrice.Width = 60
        '
        'grdCost_Price
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "#,0"
        Me.grdCost_Price.DataPropertyName = "Price"
        Me.grdCost_Price.DefaultCellStyle = DataGridViewCellStyle10
        Me.grdCost_Price.HeaderText = "金額"
        Me.grdCost_Price.Name = "grdCost_Price"
        Me.grdCost_Price.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdCost_Price.Visible = False
        Me.grdCost_Price.Width = 60
        '
        'grdCost_Note
        '
        Me.grdCost_Note.DataPropertyName = "Note"
        Me.grdCost_Note.HeaderText = "備考"
        Me.grdCost_Note.Name = "grdCost_Note"
        Me.grdCost_Note.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdCost_Note.Width = 100
        '
        'grdCost_InternalComment
        '
        Me.grdCost_InternalComment.DataPropertyName = "InternalComment"
        Me.grdCost_InternalComment.HeaderText = "社内コメント"
        Me.grdCost_InternalComment.Name = "grdCost_InternalComment"
        Me.grdCost_InternalComment.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdCost_InternalComment.Width = 100
        '
        'grdCost_RegDate
        '
        Me.grdCost_RegDate.DataPropertyName = "RegDate"
        Me.grdCost_RegDate.HeaderText = "RegDate"
        Me.grdCost_RegDate.Name = "grdCost_RegDate"
        Me.grdCost_RegDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdCost_RegDate.Visible = False
        '
        'grdCost_RegMachine
        '
        Me.grdCost_RegMachine.DataPropertyName = "RegMachine"
        Me.grdCost_RegMachine.HeaderText = "RegMachine"
        Me.grdCost_RegMachine.Name = "grdCost_RegMachine"
        Me.grdCost_RegMachine.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdCost_RegMachine.Visible = False
        '
        'grdCost_ChgDate
        '
        Me.grdCost_ChgDate.DataPropertyName = "ChgDate"
        Me.grdCost_ChgDate.HeaderText = "ChgDate"
        Me.grdCost_ChgDate.Name = "grdCost_ChgDate"
        Me.grdCost_ChgDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdCost_ChgDate.Visible = False
        '
        'grdCost_ChgMachine
        '
        Me.grdCost_ChgMachine.DataPropertyName = "ChgMachine"
        Me.grdCost_ChgMachine.HeaderText = "ChgMachine"
        Me.grdCost_ChgMachine.Name = "grdCost_ChgMachine"
        Me.grdCost_ChgMachine.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdCost_ChgMachine.Visible = False
        '
        'grpTotal
        '
        Me.grpTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpTotal.BackColor = System.Drawing.Color.Transparent
        Me.grpTotal.Controls.Add(Me.lblPrice)
        Me.grpTotal.Controls.Add(Me.txtPrice)
        Me.grpTotal.Controls.Add(Me.lblTax)
        Me.grpTotal.Controls.Add(Me.txtTax)
        Me.grpTotal.Controls.Add(Me.lblTotalPrice)
        Me.grpTotal.Controls.Add(Me.txtTotalPrice)
        Me.grpTotal.Controls.Add(Me.lblCost)
        Me.grpTotal.Controls.Add(Me.txtCost)
        Me.grpTotal.Controls.Add(Me.lblProfit)
        Me.grpTotal.Controls.Add(Me.txtProfit)
        Me.grpTotal.Controls.Add(Me.lblRate)
        Me.grpTotal.Controls.Add(Me.txtRate)
        Me.grpTotal.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grpTotal.Location = New System.Drawing.Point(490, 594)
        Me.grpTotal.Name = "grpTotal"
        Me.grpTotal.Size = New System.Drawing.Size(482, 80)
        Me.grpTotal.TabIndex = 310
        Me.grpTotal.TabStop = False
        Me.grpTotal.Text = "合計"
        '
        'lblPrice
        '
        Me.lblPrice.AutoSize = True
        Me.lblPrice.BackColor = System.Drawing.Color.Transparent
        Me.lblPrice.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPrice.Location = New System.Drawing.Point(8, 23)
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Size = New System.Drawing.Size(64, 16)
        Me.lblPrice.TabIndex = 0
        Me.lblPrice.Text = "税抜合計"
        '
        'txtPrice
        '
        Me.txtPrice.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPrice.Location = New System.Drawing.Point(80, 20)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.ReadOnly = True
        Me.txtPrice.Size = New System.Drawing.Size(80, 23)
        Me.txtPrice.TabIndex = 1
        Me.txtPrice.TabStop = False
        Me.txtPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTax
        '
        Me.lblTax.AutoSize = True
        Me.lblTax.BackColor = System.Drawing.Color.Transparent
        Me.lblTax.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTax.Location = New System.Drawing.Point(168, 23)
        Me.lblTax.Name = "lblTax"
        Me.lblTax.Size = New System.Drawing.Size(48, 16)
        Me.lblTax.TabIndex = 2
        Me.lblTax.Text = "消費税"
        '
        'txtTax
        '
        Me.txtTax.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTax.Location = New System.Drawing.Point(230, 20)
        Me.txtTax.Name = "txtTax"
        Me.txtTax.ReadOnly = True
        Me.txtTax.Size = New System.Drawing.Size(80, 23)
        Me.txtTax.TabIndex = 3
        Me.txtTax.TabStop = False
        Me.txtTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTotalPrice
        '
        Me.lblTotalPrice.AutoSize = True
        Me.lblTotalPrice.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalPrice.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalPrice.Location = New System.Drawing.Point(318, 23)
        Me.lblTotalPrice.Name = "lblTotalPrice"
        Me.lblTotalPrice.Size = New System.Drawing.Size(64, 16)
        Me.lblTotalPrice.TabIndex = 4
        Me.lblTotalPrice.Text = "税込合計"
        '
        'txtTotalPrice
        '
        Me.txtTotalPrice.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalPrice.Location = New System.Drawing.Point(392, 20)
        Me.txtTotalPrice.Name = "txtTotalPrice"
        Me.txtTotalPrice.ReadOnly = True
        Me.txtTotalPrice.Size = New System.Drawing.Size(80, 23)
        Me.txtTotalPrice.TabIndex = 5
        Me.txtTotalPrice.TabStop = False
        Me.txtTotalPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCost
        '
        Me.lblCost.AutoSize = True
        Me.lblCost.BackColor = System.Drawing.Color.Transparent
        Me.lblCost.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCost.Location = New System.Drawing.Point(8, 52)
        Me.lblCost.Name = "lblCost"
        Me.lblCost.Size = New System.Drawing.Size(64, 16)
        Me.lblCost.TabIndex = 6
        Me.lblCost.Text = "原価合計"
        '
        'txtCost
        '
        Me.txtCost.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCost.Location = New System.Drawing.Point(80, 49)
        Me.txtCost.Name = "txtCost"
        Me.txtCost.ReadOnly = True
        Me.txtCost.Size = New System.Drawing.Size(80, 23)
        Me.txtCost.TabIndex = 7
        Me.txtCost.TabStop = False
        Me.txtCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblProfit
        '
        Me.lblProfit.AutoSize = True
        Me.lblProfit.BackColor = System.Drawing.Color.Transparent
        Me.lblProfit.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblProfit.Location = New System.Drawing.Point(168, 52)
        Me.lblProfit.Name = "lblProfit"
        Me.lblProfit.Size = New System.Drawing.Size(32, 16)
        Me.lblProfit.TabIndex = 8
        Me.lblProfit.Text = "利益"
        '
        'txtProfit
        '
        Me.txtProfit.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProfit.Location = New System.Drawing.Point(230, 49)
        Me.txtProfit.Name = "txtProfit"
        Me.txtProfit.ReadOnly = True
        Me.txtProfit.Size = New System.Drawing.Size(80, 23)
        Me.txtProfit.TabIndex = 9
        Me.txtProfit.TabStop = False
        Me.txtProfit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblRate
        '
        Me.lblRate.AutoSize = True
        Me.lblRate.BackColor = System.Drawing.Color.Transparent
        Me.lblRate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRate.Location = New System.Drawing.Point(318, 52)
        Me.lblRate.Name = "lblRate"
        Me.lblRate.Size = New System.Drawing.Size(48, 16)
        Me.lblRate.TabIndex = 10
        Me.lblRate.Text = "粗利率"
        '
        'txtRate
        '
        Me.txtRate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRate.Location = New System.Drawing.Point(392, 49)
        Me.txtRate.Name = "txtRate"
        Me.txtRate.ReadOnly = True
        Me.txtRate.Size = New System.Drawing.Size(80, 23)
        Me.txtRate.TabIndex = 11
        Me.txtRate.TabStop = False
        Me.txtRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblNote
        '
        Me.lblNote.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblNote.AutoSize = True
        Me.lblNote.BackColor = System.Drawing.Color.Transparent
        Me.lblNote.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNote.Location = New System.Drawing.Point(12, 597)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(32, 16)
        Me.lblNote.TabIndex = 515
        Me.lblNote.Text = "備考"
        '
        'txtNote
        '
        Me.txtNote.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNote.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNote.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNote.Location = New System.Drawing.Point(60, 594)
        Me.txtNote.MaxLength = 64
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Size = New System.Drawing.Size(420, 80)
        Me.txtNote.TabIndex = 300
        '
        'btnRegist
        '
        Me.btnRegist.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRegist.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRegist.Location = New System.Drawing.Point(12, 684)
        Me.btnRegist.Name = "btnRegist"
        Me.btnRegist.Size = New System.Drawing.Size(75, 35)
        Me.btnRegist.TabIndex = 400
        Me.btnRegist.Text = "登録"
        Me.btnRegist.UseVisualStyleBackColor = True
        '
        'btnShowImage
        '
        Me.btnShowImage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnShowImage.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnShowImage.Location = New System.Drawing.Point(93, 684)
        Me.btnShowImage.Name = "btnShowImage"
        Me.btnShowImage.Size = New System.Drawing.Size(100, 35)
        Me.btnShowImage.TabIndex = 410
        Me.btnShowImage.Text = "プレビュー"
        Me.btnShowImage.UseVisualStyleBackColor = True
        '
        'btnPrintInvoice
        '
        Me.btnPrintInvoice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrintInvoice.Enabled = False
        Me.btnPrintInvoice.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPrintInvoice.Location = New System.Drawing.Point(199, 684)
        Me.btnPrintInvoice.Name = "btnPrintInvoice"
        Me.btnPrintInvoice.Size = New System.Drawing.Size(115, 35)
        Me.btnPrintInvoice.TabIndex = 420
        Me.btnPrintInvoice.Text = "納品書再発行"
        Me.btnPrintInvoice.UseVisualStyleBackColor = True
        '
        'btnPrintDemand
        '
        Me.btnPrintDemand.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrintDemand.Enabled = False
        Me.btnPrintDemand.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPrintDemand.Location = New System.Drawing.Point(320, 684)
        Me.btnPrintDemand.Name = "btnPrintDemand"
        Me.btnPrintDemand.Size = New System.Drawing.Size(100, 35)
        Me.btnPrintDemand.TabIndex = 425
        Me.btnPrintDemand.Text = "請求書発行"
        Me.btnPrintDemand.UseVisualStyleBackColor = True
        '
        'btnCopy
        '
        Me.btnCopy.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCopy.Enabled = False
        Me.btnCopy.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCopy.Location = New System.Drawing.Point(426, 684)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(80, 35)
        Me.btnCopy.TabIndex = 430
        Me.btnCopy.Text = "コピー"
        Me.btnCopy.UseVisualStyleBackColor = True
        '
        'btnDel
        '
        Me.btnDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDel.Enabled = False
        Me.btnDel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDel.Location = New System.Drawing.Point(512, 684)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(80, 35)
        Me.btnDel.TabIndex = 440
        Me.btnDel.Text = "削除"
        Me.btnDel.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(897, 684)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 35)
        Me.btnClose.TabIndex = 450
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Tbl_SalesDetailBindingSource
        '
        Me.Tbl_SalesDetailBindingSource.DataMember = "Tbl_SalesDetail"
        Me.Tbl_SalesDetailBindingSource.DataSource = Me.DsSales
        '
        'DsSales
        '
        Me.DsSales.DataSetName = "DsSales"
        Me.DsSales.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SelectProductCategoryBindingSource
        '
        Me.SelectProductCategoryBindingSource.DataMember = "SelectProductCategory"
        Me.SelectProductCategoryBindingSource.DataSource = Me.DsMstProductCategory
        '
        'DsMstProductCategory
        '
        Me.DsMstProductCategory.DataSetName = "DsMstProductCategory"
        Me.DsMstProductCategory.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SelectMakerBindingSource
        '
        Me.SelectMakerBindingSource.DataMember = "SelectMaker"
        Me.SelectMakerBindingSource.DataSource = Me.DsMstMaker
        '
        'DsMstMaker
        '
        Me.DsMstMaker.DataSetName = "DsMstMaker"
        Me.DsMstMaker.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SelectStaffBindingSource
        '
        Me.SelectStaffBindingSource.DataMember = "SelectStaff"
        Me.SelectStaffBindingSource.DataSource = Me.DsMstStaff
        '
        'DsMstStaff
        '
        Me.DsMstStaff.DataSetName = "DsMstStaff"
        Me.DsMstStaff.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FrmSalesReg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(984, 731)
        Me.Controls.Add(Me.lblNote)
        Me.Controls.Add(Me.txtNote)
        Me.Controls.Add(Me.btnRegist)
        Me.Controls.Add(Me.btnShowImage)
        Me.Controls.Add(Me.btnPrintInvoice)
        Me.Controls.Add(Me.btnPrintDemand)
        Me.Controls.Add(Me.btnCopy)
        Me.Controls.Add(Me.btnDel)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.grpTotal)
        Me.Controls.Add(Me.tabSales)
        Me.Controls.Add(Me.btnReference)
        Me.Controls.Add(Me.btnInsertRow)
        Me.Controls.Add(Me.btnDelRow)
        Me.Controls.Add(Me.lblContactFor)
        Me.Controls.Add(Me.txtContactFor)
        Me.Controls.Add(Me.lblHonorific)
        Me.Controls.Add(Me.cboHonorific)
        Me.Controls.Add(Me.lblStaff)
        Me.Controls.Add(Me.cboStaff)
        Me.Controls.Add(Me.lblTaxRate)
        Me.Controls.Add(Me.txtTaxRate)
        Me.Controls.Add(Me.chkTotalPrintFlg)
        Me.Controls.Add(Me.grpCustomer)
        Me.Controls.Add(Me.lblSalesNo)
        Me.Controls.Add(Me.txtSalesNo)
        Me.Controls.Add(Me.lblSalesDate)
        Me.Controls.Add(Me.txtSalesDate)
        Me.Controls.Add(Me.dtpSalesDate)
        Me.Controls.Add(Me.btnPrvDoc)
        Me.Controls.Add(Me.btnAftDoc)
        Me.Controls.Add(Me.lblSubject)
        Me.Controls.Add(Me.txtSubject)
        Me.Controls.Add(Me.msForm)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.msForm
        Me.MinimumSize = New System.Drawing.Size(1000, 770)
        Me.Name = "FrmSalesReg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "売上入力"
        Me.msForm.ResumeLayout(False)
        Me.msForm.PerformLayout()
        Me.grpCustomer.ResumeLayout(False)
        Me.grpCustomer.PerformLayout()
        Me.tbpSales.ResumeLayout(False)
        Me.tbpCost.ResumeLayout(False)
        Me.tabSales.ResumeLayout(False)
        Me.grpTotal.ResumeLayout(False)
        Me.grpTotal.PerformLayout()
        CType(Me.grdSales, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbl_SalesDetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSales, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectProductCategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstProductCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectMakerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstMaker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectStaffBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstStaff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents btnPrintInvoice As System.Windows.Forms.Button
    Friend WithEvents grdCost As System.Windows.Forms.DataGridView
    Friend WithEvents grdSales As System.Windows.Forms.DataGridView
    Friend WithEvents grpTotal As System.Windows.Forms.GroupBox
    Friend WithEvents txtPrice As System.Windows.Forms.TextBox
    Friend WithEvents lblRate As System.Windows.Forms.Label
    Friend WithEvents lblPrice As System.Windows.Forms.Label
    Friend WithEvents txtRate As System.Windows.Forms.TextBox
    Friend WithEvents lblTax As System.Windows.Forms.Label
    Friend WithEvents txtProfit As System.Windows.Forms.TextBox
    Friend WithEvents txtTax As System.Windows.Forms.TextBox
    Friend WithEvents txtCost As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalPrice As System.Windows.Forms.TextBox
    Friend WithEvents lblProfit As System.Windows.Forms.Label
    Friend WithEvents lblTotalPrice As System.Windows.Forms.Label
    Friend WithEvents lblCost As System.Windows.Forms.Label
    Friend WithEvents txtSubject As System.Windows.Forms.TextBox
    Friend WithEvents lblSubject As System.Windows.Forms.Label
    Friend WithEvents dtpSalesDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblSalesDate As System.Windows.Forms.Label
    Friend WithEvents lblHonorific As System.Windows.Forms.Label
    Friend WithEvents lblStaff As System.Windows.Forms.Label
    Friend WithEvents txtContactFor As System.Windows.Forms.TextBox
    Friend WithEvents cboHonorific As System.Windows.Forms.ComboBox
    Friend WithEvents cboStaff As System.Windows.Forms.ComboBox
    Friend WithEvents lblContactFor As System.Windows.Forms.Label
    Friend WithEvents grpCustomer As System.Windows.Forms.GroupBox
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents txtTel As System.Windows.Forms.TextBox
    Friend WithEvents lblFax As System.Windows.Forms.Label
    Friend WithEvents lblTel As System.Windows.Forms.Label
    Friend WithEvents txtBuilding As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtZipCD As System.Windows.Forms.TextBox
    Friend WithEvents txtCustomerName As System.Windows.Forms.TextBox
    Friend WithEvents txtCustomerCD As System.Windows.Forms.TextBox
    Friend WithEvents lblZipCD As System.Windows.Forms.Label
    Friend WithEvents lblBuilding As System.Windows.Forms.Label
    Friend WithEvents chkNewCustomer As System.Windows.Forms.CheckBox
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents btnSearchCustomer As System.Windows.Forms.Button
    Friend WithEvents lblCustomerName As System.Windows.Forms.Label
    Friend WithEvents lblCustomerCD As System.Windows.Forms.Label
    Friend WithEvents btnRegist As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lblSalesNo As System.Windows.Forms.Label
    Friend WithEvents txtSalesNo As System.Windows.Forms.TextBox
    Friend WithEvents btnDelRow As System.Windows.Forms.Button
    Friend WithEvents btnInsertRow As System.Windows.Forms.Button
    Friend WithEvents btnReference As System.Windows.Forms.Button
    Friend WithEvents txtNote As System.Windows.Forms.TextBox
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents btnPrintDemand As System.Windows.Forms.Button
    Friend WithEvents DsMstProductCategory As solnetor.DsMstProductCategory
    Friend WithEvents DsMstMaker As solnetor.DsMstMaker
    Friend WithEvents DsSales As solnetor.DsSales
    Friend WithEvents DsMstStaff As solnetor.DsMstStaff
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents btnShowImage As System.Windows.Forms.Button
    Friend WithEvents tabSales As System.Windows.Forms.CustomTabControl
    Friend WithEvents tbpCost As System.Windows.Forms.TabPage
    Friend WithEvents tbpSales As System.Windows.Forms.TabPage
    Friend WithEvents btnCopy As System.Windows.Forms.Button
    Friend WithEvents txtSalesDate As System.Windows.Forms.TextBox
    Friend WithEvents btnAftDoc As System.Windows.Forms.Button
    Friend WithEvents btnPrvDoc As System.Windows.Forms.Button
    Friend WithEvents chkTotalPrintFlg As System.Windows.Forms.CheckBox
    Friend WithEvents txtCustomerNameKana As System.Windows.Forms.TextBox

    Friend WithEvents SelectProductCategoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SelectMakerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SelectStaffBindingSource As System.Windows.Forms.BindingSource
End Class
