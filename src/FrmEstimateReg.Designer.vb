Partial Class FrmEstimateReg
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
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmEstimateReg))
        Me.msForm = New System.Windows.Forms.MenuStrip()
        Me.tsmFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmMasterMng = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmProduct = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmProductCategory = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmMaker = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmOption = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmView = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmEstimateCustomize = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmCostCustomize = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmFont = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblEstimateNo = New System.Windows.Forms.Label()
        Me.txtEstimateNo = New System.Windows.Forms.TextBox()
        Me.lblEstimateDate = New System.Windows.Forms.Label()
        Me.txtEstimateDate = New System.Windows.Forms.TextBox()
        Me.dtpEstimateDate = New System.Windows.Forms.DateTimePicker()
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
        Me.lblDeliveryDate = New System.Windows.Forms.Label()
        Me.txtDeliveryDate = New System.Windows.Forms.TextBox()
        Me.lblDeliveryPlace = New System.Windows.Forms.Label()
        Me.txtDeliveryPlace = New System.Windows.Forms.TextBox()
        Me.lblPaymentWay = New System.Windows.Forms.Label()
        Me.txtPaymentWay = New System.Windows.Forms.TextBox()
        Me.lblEffectiveDate = New System.Windows.Forms.Label()
        Me.txtEffectiveDate = New System.Windows.Forms.TextBox()
        Me.lblTaxRate = New System.Windows.Forms.Label()
        Me.txtTaxRate = New System.Windows.Forms.TextBox()
        Me.chkTotalPrintFlg = New System.Windows.Forms.CheckBox()
        Me.btnReference = New System.Windows.Forms.Button()
        Me.btnInsertRow = New System.Windows.Forms.Button()
        Me.btnDelRow = New System.Windows.Forms.Button()
        Me.tabEstimate = New System.Windows.Forms.CustomTabControl()
        Me.tbpEstimate = New System.Windows.Forms.TabPage()
        Me.grdEstimate = New solnetor.ClsDataGridView()
        Me.grdEstimate_EstimateNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_DetailNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_ProductCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_ProductGuide = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.grdEstimate_ProductName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_Type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_ProductCategoryCD = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.grdEstimate_MakerCD = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.grdEstimate_Suu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_Unit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_UnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_Price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_StandardPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_Note = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_InternalComment = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_OrderFlg = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.grdEstimate_UnitCostPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_CostPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_OrderDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_RegDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_RegMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_ChgDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_ChgMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.tbpCost = New System.Windows.Forms.TabPage()
        Me.grdCost = New solnetor.ClsDataGridView()
        Me.grdCost_EstimateNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.grdCost_Note = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCost_InternalComment = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCost_UnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCost_Price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCost_StandardPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCost_OrderFlg = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.grdCost_OrderDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCost_RegDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCost_RegMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCost_ChgDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCost_ChgMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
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
        Me.btnPrintEstimate = New System.Windows.Forms.Button()
        Me.btnCopy = New System.Windows.Forms.Button()
        Me.btnDel = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Tbl_EstimateDetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsEstimate = New solnetor.DsEstimate()
        Me.SelectProductCategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMstProductCategory = New solnetor.DsMstProductCategory()
        Me.SelectMakerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMstMaker = New solnetor.DsMstMaker()
        Me.SelectStaffBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMstStaff = New solnetor.DsMstStaff()
        Me.msForm.SuspendLayout()
        Me.grpCustomer.SuspendLayout()
        Me.tabEstimate.SuspendLayout()
        Me.tbpEstimate.SuspendLayout()
        Me.tbpCost.SuspendLayout()
        Me.grpTotal.SuspendLayout()
        CType(Me.grdEstimate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbl_EstimateDetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsEstimate, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.tsmMasterMng.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmProduct, Me.tsmProductCategory, Me.tsmMaker})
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
        'tsmProductCategory
        '
        Me.tsmProductCategory.Name = "tsmProductCategory"
        Me.tsmProductCategory.Size = New System.Drawing.Size(180, 22)
        Me.tsmProductCategory.Text = "商品区分"
        '
        'tsmMaker
        '
        Me.tsmMaker.Name = "tsmMaker"
        Me.tsmMaker.Size = New System.Drawing.Size(180, 22)
        Me.tsmMaker.Text = "メーカー"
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
        Me.tsmView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmEstimateCustomize, Me.tsmCostCustomize})
        Me.tsmView.Name = "tsmView"
        Me.tsmView.Size = New System.Drawing.Size(200, 22)
        Me.tsmView.Text = "明細の列設定"
        '
        'tsmEstimateCustomize
        '
        Me.tsmEstimateCustomize.Name = "tsmEstimateCustomize"
        Me.tsmEstimateCustomize.Size = New System.Drawing.Size(180, 22)
        Me.tsmEstimateCustomize.Text = "見積情報"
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
        'lblEstimateNo
        '
        Me.lblEstimateNo.AutoSize = True
        Me.lblEstimateNo.BackColor = System.Drawing.Color.Transparent
        Me.lblEstimateNo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEstimateNo.Location = New System.Drawing.Point(12, 33)
        Me.lblEstimateNo.Name = "lblEstimateNo"
        Me.lblEstimateNo.Size = New System.Drawing.Size(64, 16)
        Me.lblEstimateNo.TabIndex = 501
        Me.lblEstimateNo.Text = "見積No"
        '
        'txtEstimateNo
        '
        Me.txtEstimateNo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEstimateNo.Location = New System.Drawing.Point(100, 30)
        Me.txtEstimateNo.Name = "txtEstimateNo"
        Me.txtEstimateNo.ReadOnly = True
        Me.txtEstimateNo.Size = New System.Drawing.Size(100, 23)
        Me.txtEstimateNo.TabIndex = 502
        Me.txtEstimateNo.TabStop = False
        '
        'lblEstimateDate
        '
        Me.lblEstimateDate.AutoSize = True
        Me.lblEstimateDate.BackColor = System.Drawing.Color.Transparent
        Me.lblEstimateDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEstimateDate.Location = New System.Drawing.Point(220, 33)
        Me.lblEstimateDate.Name = "lblEstimateDate"
        Me.lblEstimateDate.Size = New System.Drawing.Size(48, 16)
        Me.lblEstimateDate.TabIndex = 503
        Me.lblEstimateDate.Text = "見積日"
        '
        'txtEstimateDate
        '
        Me.txtEstimateDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEstimateDate.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtEstimateDate.Location = New System.Drawing.Point(290, 30)
        Me.txtEstimateDate.MaxLength = 10
        Me.txtEstimateDate.Name = "txtEstimateDate"
        Me.txtEstimateDate.Size = New System.Drawing.Size(100, 23)
        Me.txtEstimateDate.TabIndex = 10
        '
        'dtpEstimateDate
        '
        Me.dtpEstimateDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dtpEstimateDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpEstimateDate.Location = New System.Drawing.Point(396, 30)
        Me.dtpEstimateDate.Name = "dtpEstimateDate"
        Me.dtpEstimateDate.Size = New System.Drawing.Size(19, 23)
        Me.dtpEstimateDate.TabIndex = 11
        Me.dtpEstimateDate.TabStop = False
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
        'lblDeliveryDate
        '
        Me.lblDeliveryDate.AutoSize = True
        Me.lblDeliveryDate.BackColor = System.Drawing.Color.Transparent
        Me.lblDeliveryDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDeliveryDate.Location = New System.Drawing.Point(510, 152)
        Me.lblDeliveryDate.Name = "lblDeliveryDate"
        Me.lblDeliveryDate.Size = New System.Drawing.Size(64, 16)
        Me.lblDeliveryDate.TabIndex = 510
        Me.lblDeliveryDate.Text = "納入期日"
        '
        'txtDeliveryDate
        '
        Me.txtDeliveryDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDeliveryDate.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtDeliveryDate.Location = New System.Drawing.Point(610, 149)
        Me.txtDeliveryDate.MaxLength = 64
        Me.txtDeliveryDate.Name = "txtDeliveryDate"
        Me.txtDeliveryDate.Size = New System.Drawing.Size(250, 23)
        Me.txtDeliveryDate.TabIndex = 70
        '
        'lblDeliveryPlace
        '
        Me.lblDeliveryPlace.AutoSize = True
        Me.lblDeliveryPlace.BackColor = System.Drawing.Color.Transparent
        Me.lblDeliveryPlace.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDeliveryPlace.Location = New System.Drawing.Point(510, 181)
        Me.lblDeliveryPlace.Name = "lblDeliveryPlace"
        Me.lblDeliveryPlace.Size = New System.Drawing.Size(64, 16)
        Me.lblDeliveryPlace.TabIndex = 511
        Me.lblDeliveryPlace.Text = "受渡場所"
        '
        'txtDeliveryPlace
        '
        Me.txtDeliveryPlace.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDeliveryPlace.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtDeliveryPlace.Location = New System.Drawing.Point(610, 178)
        Me.txtDeliveryPlace.MaxLength = 64
        Me.txtDeliveryPlace.Name = "txtDeliveryPlace"
        Me.txtDeliveryPlace.Size = New System.Drawing.Size(250, 23)
        Me.txtDeliveryPlace.TabIndex = 80
        '
        'lblPaymentWay
        '
        Me.lblPaymentWay.AutoSize = True
        Me.lblPaymentWay.BackColor = System.Drawing.Color.Transparent
        Me.lblPaymentWay.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPaymentWay.Location = New System.Drawing.Point(510, 210)
        Me.lblPaymentWay.Name = "lblPaymentWay"
        Me.lblPaymentWay.Size = New System.Drawing.Size(64, 16)
        Me.lblPaymentWay.TabIndex = 512
        Me.lblPaymentWay.Text = "支払条件"
        '
        'txtPaymentWay
        '
        Me.txtPaymentWay.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPaymentWay.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtPaymentWay.Location = New System.Drawing.Point(610, 207)
        Me.txtPaymentWay.MaxLength = 64
        Me.txtPaymentWay.Name = "txtPaymentWay"
        Me.txtPaymentWay.Size = New System.Drawing.Size(250, 23)
        Me.txtPaymentWay.TabIndex = 90
        '
        'lblEffectiveDate
        '
        Me.lblEffectiveDate.AutoSize = True
        Me.lblEffectiveDate.BackColor = System.Drawing.Color.Transparent
        Me.lblEffectiveDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblEffectiveDate.Location = New System.Drawing.Point(510, 239)
        Me.lblEffectiveDate.Name = "lblEffectiveDate"
        Me.lblEffectiveDate.Size = New System.Drawing.Size(64, 16)
        Me.lblEffectiveDate.TabIndex = 513
        Me.lblEffectiveDate.Text = "有効期限"
        '
        'txtEffectiveDate
        '
        Me.txtEffectiveDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtEffectiveDate.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtEffectiveDate.Location = New System.Drawing.Point(610, 236)
        Me.txtEffectiveDate.MaxLength = 64
        Me.txtEffectiveDate.Name = "txtEffectiveDate"
        Me.txtEffectiveDate.Size = New System.Drawing.Size(250, 23)
        Me.txtEffectiveDate.TabIndex = 100
        '
        'lblTaxRate
        '
        Me.lblTaxRate.AutoSize = True
        Me.lblTaxRate.BackColor = System.Drawing.Color.Transparent
        Me.lblTaxRate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTaxRate.Location = New System.Drawing.Point(510, 268)
        Me.lblTaxRate.Name = "lblTaxRate"
        Me.lblTaxRate.Size = New System.Drawing.Size(64, 16)
        Me.lblTaxRate.TabIndex = 514
        Me.lblTaxRate.Text = "消費税率"
        '
        'txtTaxRate
        '
        Me.txtTaxRate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTaxRate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTaxRate.Location = New System.Drawing.Point(610, 265)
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
        Me.chkTotalPrintFlg.Location = New System.Drawing.Point(706, 267)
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
        'tabEstimate
        '
        Me.tabEstimate.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tabEstimate.Controls.Add(Me.tbpEstimate)
        Me.tabEstimate.Controls.Add(Me.tbpCost)
        Me.tabEstimate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tabEstimate.Location = New System.Drawing.Point(12, 350)
        Me.tabEstimate.Name = "tabEstimate"
        Me.tabEstimate.SelectedIndex = 0
        Me.tabEstimate.Size = New System.Drawing.Size(960, 238)
        Me.tabEstimate.TabIndex = 200
        '
        'tbpEstimate
        '
        Me.tbpEstimate.Controls.Add(Me.grdEstimate)
        Me.tbpEstimate.Location = New System.Drawing.Point(4, 26)
        Me.tbpEstimate.Name = "tbpEstimate"
        Me.tbpEstimate.Padding = New System.Windows.Forms.Padding(3)
        Me.tbpEstimate.Size = New System.Drawing.Size(952, 208)
        Me.tbpEstimate.TabIndex = 0
        Me.tbpEstimate.Text = "見積情報"
        Me.tbpEstimate.UseVisualStyleBackColor = True
        '
        'grdEstimate
        '
        Me.grdEstimate.AutoGenerateColumns = False
        Me.grdEstimate.AllowUserToDeleteRows = False
        Me.grdEstimate.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdEstimate.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdEstimate_EstimateNo, Me.grdEstimate_DetailNo, Me.grdEstimate_ProductCD, Me.grdEstimate_ProductGuide, Me.grdEstimate_ProductName, Me.grdEstimate_Type, Me.grdEstimate_ProductCategoryCD, Me.grdEstimate_MakerCD, Me.grdEstimate_Suu, Me.grdEstimate_Unit, Me.grdEstimate_UnitPrice, Me.grdEstimate_Price, Me.grdEstimate_StandardPrice, Me.grdEstimate_Note, Me.grdEstimate_InternalComment, Me.grdEstimate_OrderFlg, Me.grdEstimate_UnitCostPrice, Me.grdEstimate_CostPrice, Me.grdEstimate_OrderDate, Me.grdEstimate_RegDate, Me.grdEstimate_RegMachine, Me.grdEstimate_ChgDate, Me.grdEstimate_ChgMachine})
        Me.grdEstimate.DataSource = Me.Tbl_EstimateDetailBindingSource
        Me.grdEstimate.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdEstimate.Location = New System.Drawing.Point(3, 3)
        Me.grdEstimate.Name = "grdEstimate"
        Me.grdEstimate.RowTemplate.Height = 21
        Me.grdEstimate.Size = New System.Drawing.Size(946, 202)
        Me.grdEstimate.TabIndex = 0
        '
        'grdEstimate_EstimateNo
        '
        Me.grdEstimate_EstimateNo.DataPropertyName = "EstimateNo"
        Me.grdEstimate_EstimateNo.HeaderText = "見積No"
        Me.grdEstimate_EstimateNo.Name = "grdEstimate_EstimateNo"
        Me.grdEstimate_EstimateNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdEstimate_EstimateNo.Visible = False
        '
        'grdEstimate_DetailNo
        '
        Me.grdEstimate_DetailNo.DataPropertyName = "DetailNo"
        Me.grdEstimate_DetailNo.HeaderText = "明細No"
        Me.grdEstimate_DetailNo.Name = "grdEstimate_DetailNo"
        Me.grdEstimate_DetailNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdEstimate_DetailNo.Visible = False
        '
        'grdEstimate_ProductCD
        '
        Me.grdEstimate_ProductCD.DataPropertyName = "ProductCD"
        Me.grdEstimate_ProductCD.HeaderText = "商品CD"
        Me.grdEstimate_ProductCD.Name = "grdEstimate_ProductCD"
        Me.grdEstimate_ProductCD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdEstimate_ProductCD.Width = 60
        '
        'grdEstimate_ProductGuide
        '
        Me.grdEstimate_ProductGuide.HeaderText = ""
        Me.grdEstimate_ProductGuide.Name = "grdEstimate_ProductGuide"
        Me.grdEstimate_ProductGuide.Text = "..."
        Me.grdEstimate_ProductGuide.UseColumnTextForButtonValue = True
        Me.grdEstimate_ProductGuide.Width = 20
        '
        'grdEstimate_ProductName
        '
        Me.grdEstimate_ProductName.DataPropertyName = "ProductName"
        Me.grdEstimate_ProductName.HeaderText = "商品名"
        Me.grdEstimate_ProductName.Name = "grdEstimate_ProductName"
        Me.grdEstimate_ProductName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdEstimate_ProductName.Width = 150
        '
        'grdEstimate_Type
        '
        Me.grdEstimate_Type.DataPropertyName = "Type"
        Me.grdEstimate_Type.HeaderText = "型式番号"
        Me.grdEstimate_Type.Name = "grdEstimate_Type"
        Me.grdEstimate_Type.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdEstimate_Type.Width = 80
        '
        'grdEstimate_ProductCategoryCD
        '
        Me.grdEstimate_ProductCategoryCD.DataPropertyName = "ProductCategoryCD"
        Me.grdEstimate_ProductCategoryCD.DataSource = Me.SelectProductCategoryBindingSource
        Me.grdEstimate_ProductCategoryCD.DisplayMember = "ProductCategoryName"
        Me.grdEstimate_ProductCategoryCD.HeaderText = "商品区分"
        Me.grdEstimate_ProductCategoryCD.Name = "grdEstimate_ProductCategoryCD"
        Me.grdEstimate_ProductCategoryCD.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdEstimate_ProductCategoryCD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdEstimate_ProductCategoryCD.ValueMember = "ProductCategoryCD"
        Me.grdEstimate_ProductCategoryCD.Width = 80
        '
        'grdEstimate_MakerCD
        '
        Me.grdEstimate_MakerCD.DataPropertyName = "MakerCD"
        Me.grdEstimate_MakerCD.DataSource = Me.SelectMakerBindingSource
        Me.grdEstimate_MakerCD.DisplayMember = "MakerName"
        Me.grdEstimate_MakerCD.HeaderText = "メーカー"
        Me.grdEstimate_MakerCD.Name = "grdEstimate_MakerCD"
        Me.grdEstimate_MakerCD.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdEstimate_MakerCD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdEstimate_MakerCD.ValueMember = "MakerCD"
        Me.grdEstimate_MakerCD.Width = 80
        '
        'grdEstimate_Suu
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "#,0.##"
        Me.grdEstimate_Suu.DataPropertyName = "Suu"
        Me.grdEstimate_Suu.DefaultCellStyle = DataGridViewCellStyle1
        Me.grdEstimate_Suu.HeaderText = "数量"
        Me.grdEstimate_Suu.Name = "grdEstimate_Suu"
        Me.grdEstimate_Suu.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdEstimate_Suu.Width = 55
        '
        'grdEstimate_Unit
        '
        Me.grdEstimate_Unit.DataPropertyName = "Unit"
        Me.grdEstimate_Unit.HeaderText = "単位"
        Me.grdEstimate_Unit.Name = "grdEstimate_Unit"
        Me.grdEstimate_Unit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdEstimate_Unit.Width = 55
        '
        'grdEstimate_UnitPrice
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "#,0.##"
        Me.grdEstimate_UnitPrice.DataPropertyName = "UnitPrice"
        Me.grdEstimate_UnitPrice.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdEstimate_UnitPrice.HeaderText = "単価"
        Me.grdEstimate_UnitPrice.Name = "grdEstimate_UnitPrice"
        Me.grdEstimate_UnitPrice.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdEstimate_UnitPrice.Width = 60
        '
        'grdEstimate_Price
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "#,0"
        Me.grdEstimate_Price.DataPropertyName = "Price"
        Me.grdEstimate_Price.DefaultCellStyle = DataGridViewCellStyle3
        Me.grdEstimate_Price.HeaderText = "金額"
        Me.grdEstimate_Price.Name = "grdEstimate_Price"
        Me.grdEstimate_Price.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdEstimate_Price.Width = 60
        '
        'grdEstimate_StandardPrice
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "#,0"
        Me.grdEstimate_StandardPrice.DataPropertyName = "StandardPrice"
        Me.grdEstimate_StandardPrice.DefaultCellStyle = DataGridViewCellStyle4
        Me.grdEstimate_StandardPrice.HeaderText = "標準価格"
        Me.grdEstimate_StandardPrice.Name = "grdEstimate_StandardPrice"
        Me.grdEstimate_StandardPrice.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdEstimate_StandardPrice.Width = 60
        '
        'grdEstimate_Note
        '
        Me.grdEstimate_Note.DataPropertyName = "Note"
        Me.grdEstimate_Note.HeaderText = "備考"
        Me.grdEstimate_Note.Name = "grdEstimate_Note"
        Me.grdEstimate_Note.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdEstimate_Note.Width = 100
        '
        'grdEstimate_InternalComment
        '
        Me.grdEstimate_InternalComment.DataPropertyName = "InternalComment"
        Me.grdEstimate_InternalComment.HeaderText = "社内コメント"
        Me.grdEstimate_InternalComment.Name = "grdEstimate_InternalComment"
        Me.grdEstimate_InternalComment.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdEstimate_InternalComment.Width = 100
        '
        'grdEstimate_OrderFlg
        '
        Me.grdEstimate_OrderFlg.DataPropertyName = "OrderFlg"
        Me.grdEstimate_OrderFlg.HeaderText = "発注"
        Me.grdEstimate_OrderFlg.Name = "grdEstimate_OrderFlg"
        Me.grdEstimate_OrderFlg.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdEstimate_OrderFlg.Width = 40
        '
        'grdEstimate_UnitCostPrice
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "#,0.##"
        Me.grdEstimate_UnitCostPrice.DataPropertyName = "UnitCostPrice"
        Me.grdEstimate_UnitCostPrice.DefaultCellStyle = DataGridViewCellStyle5
        Me.grdEstimate_UnitCostPrice.HeaderText = "原単価"
        Me.grdEstimate_UnitCostPrice.Name = "grdEstimate_UnitCostPrice"
        Me.grdEstimate_UnitCostPrice.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdEstimate_UnitCostPrice.Visible = False
        Me.grdEstimate_UnitCostPrice.Width = 60
        '
        'grdEstimate_CostPrice
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "#,0"
        Me.grdEstimate_CostPrice.DataPropertyName = "CostPrice"
        Me.grdEstimate_CostPrice.DefaultCellStyle = DataGridViewCellStyle6
        Me.grdEstimate_CostPrice.HeaderText = "原価金額"
        Me.grdEstimate_CostPrice.Name = "grdEstimate_CostPrice"
        Me.grdEstimate_CostPrice.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdEstimate_CostPrice.Visible = False
        Me.grdEstimate_CostPrice.Width = 60
        '
        'grdEstimate_OrderDate
        '
        Me.grdEstimate_OrderDate.DataPropertyName = "OrderDate"
        Me.grdEstimate_OrderDate.HeaderText = "発注日"
        Me.grdEstimate_OrderDate.Name = "grdEstimate_OrderDate"
        Me.grdEstimate_OrderDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdEstimate_OrderDate.Visible = False
        '
        'grdEstimate_RegDate
        '
        Me.grdEstimate_RegDate.DataPropertyName = "RegDate"
        Me.grdEstimate_RegDate.HeaderText = "RegDate"
        Me.grdEstimate_RegDate.Name = "grdEstimate_RegDate"
        Me.grdEstimate_RegDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdEstimate_RegDate.Visible = False
        '
        'grdEstimate_RegMachine
        '
        Me.grdEstimate_RegMachine.DataPropertyName = "RegMachine"
        Me.grdEstimate_RegMachine.HeaderText = "RegMachine"
        Me.grdEstimate_RegMachine.Name = "grdEstimate_RegMachine"
        Me.grdEstimate_RegMachine.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdEstimate_RegMachine.Visible = False
        '
        'grdEstimate_ChgDate
        '
        Me.grdEstimate_ChgDate.DataPropertyName = "ChgDate"
        Me.grdEstimate_ChgDate.HeaderText = "ChgDate"
        Me.grdEstimate_ChgDate.Name = "grdEstimate_ChgDate"
        Me.grdEstimate_ChgDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdEstimate_ChgDate.Visible = False
        '
        'grdEstimate_ChgMachine
        '
        Me.grdEstimate_ChgMachine.DataPropertyName = "ChgMachine"
        Me.grdEstimate_ChgMachine.HeaderText = "ChgMachine"
        Me.grdEstimate_ChgMachine.Name = "grdEstimate_ChgMachine"
        Me.grdEstimate_ChgMachine.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdEstimate_ChgMachine.Visible = False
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
        Me.grdCost.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdCost_EstimateNo, Me.grdCost_DetailNo, Me.grdCost_ProductCD, Me.grdCost_ProductGuide, Me.grdCost_ProductName, Me.grdCost_Type, Me.grdCost_ProductCategoryCD, Me.grdCost_MakerCD, Me.grdCost_Suu, Me.grdCost_Unit, Me.grdCost_UnitCostPrice, Me.grdCost_CostPrice, Me.grdCost_Note, Me.grdCost_InternalComment, Me.grdCost_UnitPrice, Me.grdCost_Price, Me.grdCost_StandardPrice, Me.grdCost_OrderFlg, Me.grdCost_OrderDate, Me.grdCost_RegDate, Me.grdCost_RegMachine, Me.grdCost_ChgDate, Me.grdCost_ChgMachine})
        Me.grdCost.DataMember = "Tbl_EstimateDetail"
        Me.grdCost.DataSource = Me.DsEstimate
        Me.grdCost.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdCost.Location = New System.Drawing.Point(3, 3)
        Me.grdCost.Name = "grdCost"
        Me.grdCost.RowTemplate.Height = 21
        Me.grdCost.Size = New System.Drawing.Size(946, 202)
        Me.grdCost.TabIndex = 0
        '
        'grdCost_EstimateNo
        '
        Me.grdCost_EstimateNo.DataPropertyName = "EstimateNo"
        Me.grdCost_EstimateNo.HeaderText = "見積No"
        Me.grdCost_EstimateNo.Name = "grdCost_EstimateNo"
        Me.grdCost_EstimateNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdCost_EstimateNo.Visible = False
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
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "#,0.##"
        Me.grdCost_Suu.DataPropertyName = "Suu"
        Me.grdCost_Suu.DefaultCellStyle = DataGridViewCellStyle7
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
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "#,0.##"
        Me.grdCost_UnitCostPrice.DataPropertyName = "UnitCostPrice"
        Me.grdCost_UnitCostPrice.DefaultCellStyle = DataGridViewCellStyle8
        Me.grdCost_UnitCostPrice.HeaderText = "原単価"
        Me.grdCost_UnitCostPrice.Name = "grdCost_UnitCostPrice"
        Me.grdCost_UnitCostPrice.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdCost_UnitCostPrice.Width = 60
        '
        'grdCost_CostPrice
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "#,0"
        Me.grdCost_CostPrice.DataPropertyName = "CostPrice"
        Me.grdCost_CostPrice.DefaultCellStyle = DataGridViewCellStyle9
        Me.grdCost_CostPrice.HeaderText = "原価金額"
        Me.grdCost_CostPrice.Name = "grdCost_CostPrice"
        Me.grdCost_CostPrice.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdCost_CostPrice.Width = 60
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
        'grdCost_UnitPrice
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "#,0.##"
        Me.grdCost_UnitPrice.DataPropertyName = "UnitPrice"
        Me.grdCost_UnitPrice.DefaultCellStyle = DataGridViewCellStyle10
        Me.grdCost_UnitPrice.HeaderText = "単価"
        Me.grdCost_UnitPrice.Name = "grdCost_UnitPrice"
        Me.grdCost_UnitPrice.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdCost_UnitPrice.Visible = False
        Me.grdCost_UnitPrice.Width = 60
        '
        'grdCost_Price
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "#,0"
        Me.grdCost_Price.DataPropertyName = "Price"
        Me.grdCost_Price.DefaultCellStyle = DataGridViewCellStyle11
        Me.grdCost_Price.HeaderText = "金額"
        Me.grdCost_Price.Name = "grdCost_Price"
        Me.grdCost_Price.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdCost_Price.Visible = False
        Me.grdCost_Price.Width = 60
        '
        'grdCost_StandardPrice
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "#,0"
        Me.grdCost_StandardPrice.DataPropertyName = "StandardPrice"
        Me.grdCost_StandardPrice.DefaultCellStyle = DataGridViewCellStyle12
        Me.grdCost_StandardPrice.HeaderText = "標準価格"
        Me.grdCost_StandardPrice.Name = "grdCost_StandardPrice"
        Me.grdCost_StandardPrice.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdCost_StandardPrice.Visible = False
        Me.grdCost_StandardPrice.Width = 60
        '
        'grdCost_OrderFlg
        '
        Me.grdCost_OrderFlg.DataPropertyName = "OrderFlg"
        Me.grdCost_OrderFlg.HeaderText = "発注"
        Me.grdCost_OrderFlg.Name = "grdCost_OrderFlg"
        Me.grdCost_OrderFlg.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdCost_OrderFlg.Visible = False
        Me.grdCost_OrderFlg.Width = 40
        '
        'grdCost_OrderDate
        '
        Me.grdCost_OrderDate.DataPropertyName = "OrderDate"
        Me.grdCost_OrderDate.HeaderText = "発注日"
        Me.grdCost_OrderDate.Name = "grdCost_OrderDate"
        Me.grdCost_OrderDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdCost_OrderDate.Visible = False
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
        'TabPage1
        '
        Me.TabPage1.Location = New System.Drawing.Point(4, 26)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(952, 208)
        Me.TabPage1.TabIndex = 2
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Location = New System.Drawing.Point(4, 26)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(952, 208)
        Me.TabPage2.TabIndex = 3
        Me.TabPage2.Text = "TabPage2"
        Me.TabPage2.UseVisualStyleBackColor = True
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
        Me.txtNote.MaxLength = 1024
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
        'btnPrintEstimate
        '
        Me.btnPrintEstimate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrintEstimate.Enabled = False
        Me.btnPrintEstimate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPrintEstimate.Location = New System.Drawing.Point(199, 684)
        Me.btnPrintEstimate.Name = "btnPrintEstimate"
        Me.btnPrintEstimate.Size = New System.Drawing.Size(115, 35)
        Me.btnPrintEstimate.TabIndex = 420
        Me.btnPrintEstimate.Text = "見積書再発行"
        Me.btnPrintEstimate.UseVisualStyleBackColor = True
        '
        'btnCopy
        '
        Me.btnCopy.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnCopy.Enabled = False
        Me.btnCopy.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCopy.Location = New System.Drawing.Point(320, 684)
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
        Me.btnDel.Location = New System.Drawing.Point(406, 684)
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
        'Tbl_EstimateDetailBindingSource
        '
        Me.Tbl_EstimateDetailBindingSource.DataMember = "Tbl_EstimateDetail"
        Me.Tbl_EstimateDetailBindingSource.DataSource = Me.DsEstimate
        '
        'DsEstimate
        '
        Me.DsEstimate.DataSetName = "DsEstimate"
        Me.DsEstimate.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'FrmEstimateReg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(984, 731)
        Me.Controls.Add(Me.lblNote)
        Me.Controls.Add(Me.txtNote)
        Me.Controls.Add(Me.btnRegist)
        Me.Controls.Add(Me.btnShowImage)
        Me.Controls.Add(Me.btnPrintEstimate)
        Me.Controls.Add(Me.btnCopy)
        Me.Controls.Add(Me.btnDel)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.grpTotal)
        Me.Controls.Add(Me.tabEstimate)
        Me.Controls.Add(Me.btnReference)
        Me.Controls.Add(Me.btnInsertRow)
        Me.Controls.Add(Me.btnDelRow)
        Me.Controls.Add(Me.lblContactFor)
        Me.Controls.Add(Me.txtContactFor)
        Me.Controls.Add(Me.lblHonorific)
        Me.Controls.Add(Me.cboHonorific)
        Me.Controls.Add(Me.lblStaff)
        Me.Controls.Add(Me.cboStaff)
        Me.Controls.Add(Me.lblDeliveryDate)
        Me.Controls.Add(Me.txtDeliveryDate)
        Me.Controls.Add(Me.lblDeliveryPlace)
        Me.Controls.Add(Me.txtDeliveryPlace)
        Me.Controls.Add(Me.lblPaymentWay)
        Me.Controls.Add(Me.txtPaymentWay)
        Me.Controls.Add(Me.lblEffectiveDate)
        Me.Controls.Add(Me.txtEffectiveDate)
        Me.Controls.Add(Me.lblTaxRate)
        Me.Controls.Add(Me.txtTaxRate)
        Me.Controls.Add(Me.chkTotalPrintFlg)
        Me.Controls.Add(Me.grpCustomer)
        Me.Controls.Add(Me.lblEstimateNo)
        Me.Controls.Add(Me.txtEstimateNo)
        Me.Controls.Add(Me.lblEstimateDate)
        Me.Controls.Add(Me.txtEstimateDate)
        Me.Controls.Add(Me.dtpEstimateDate)
        Me.Controls.Add(Me.btnPrvDoc)
        Me.Controls.Add(Me.btnAftDoc)
        Me.Controls.Add(Me.lblSubject)
        Me.Controls.Add(Me.txtSubject)
        Me.Controls.Add(Me.msForm)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.msForm
        Me.MinimumSize = New System.Drawing.Size(1000, 770)
        Me.Name = "FrmEstimateReg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "見積作成"
        Me.msForm.ResumeLayout(False)
        Me.msForm.PerformLayout()
        Me.grpCustomer.ResumeLayout(False)
        Me.grpCustomer.PerformLayout()
        Me.tbpEstimate.ResumeLayout(False)
        Me.tbpCost.ResumeLayout(False)
        Me.tabEstimate.ResumeLayout(False)
        Me.grpTotal.ResumeLayout(False)
        Me.grpTotal.PerformLayout()
        CType(Me.grdEstimate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbl_EstimateDetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsEstimate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectProductCategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstProductCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectMakerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstMaker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectStaffBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstStaff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnRegist As System.Windows.Forms.Button
    Friend WithEvents grpCustomer As System.Windows.Forms.GroupBox
    Friend WithEvents lblBuilding As System.Windows.Forms.Label
    Friend WithEvents chkNewCustomer As System.Windows.Forms.CheckBox
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents btnSearchCustomer As System.Windows.Forms.Button
    Friend WithEvents lblCustomerName As System.Windows.Forms.Label
    Friend WithEvents lblCustomerCD As System.Windows.Forms.Label
    Friend WithEvents txtTel As System.Windows.Forms.TextBox
    Friend WithEvents lblFax As System.Windows.Forms.Label
    Friend WithEvents lblTel As System.Windows.Forms.Label
    Friend WithEvents txtBuilding As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtZipCD As System.Windows.Forms.TextBox
    Friend WithEvents txtCustomerName As System.Windows.Forms.TextBox
    Friend WithEvents txtCustomerCD As System.Windows.Forms.TextBox
    Friend WithEvents lblZipCD As System.Windows.Forms.Label
    Friend WithEvents lblContactFor As System.Windows.Forms.Label
    Friend WithEvents txtContactFor As System.Windows.Forms.TextBox
    Friend WithEvents cboHonorific As System.Windows.Forms.ComboBox
    Friend WithEvents lblStaff As System.Windows.Forms.Label
    Friend WithEvents lblHonorific As System.Windows.Forms.Label
    Friend WithEvents lblEstimateDate As System.Windows.Forms.Label
    Friend WithEvents dtpEstimateDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents lblDeliveryDate As System.Windows.Forms.Label
    Friend WithEvents lblDeliveryPlace As System.Windows.Forms.Label
    Friend WithEvents lblEffectiveDate As System.Windows.Forms.Label
    Friend WithEvents lblPaymentWay As System.Windows.Forms.Label
    Friend WithEvents lblSubject As System.Windows.Forms.Label
    Friend WithEvents txtSubject As System.Windows.Forms.TextBox
    Friend WithEvents lblPrice As System.Windows.Forms.Label
    Friend WithEvents lblTax As System.Windows.Forms.Label
    Friend WithEvents txtPrice As System.Windows.Forms.TextBox
    Friend WithEvents txtTax As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalPrice As System.Windows.Forms.TextBox
    Friend WithEvents lblTotalPrice As System.Windows.Forms.Label
    Friend WithEvents lblRate As System.Windows.Forms.Label
    Friend WithEvents txtRate As System.Windows.Forms.TextBox
    Friend WithEvents txtProfit As System.Windows.Forms.TextBox
    Friend WithEvents txtCost As System.Windows.Forms.TextBox
    Friend WithEvents lblProfit As System.Windows.Forms.Label
    Friend WithEvents lblCost As System.Windows.Forms.Label
    Friend WithEvents grpTotal As System.Windows.Forms.GroupBox
    Friend WithEvents btnPrintEstimate As System.Windows.Forms.Button
    Friend WithEvents btnInsertRow As System.Windows.Forms.Button
    Friend WithEvents btnDelRow As System.Windows.Forms.Button
    Friend WithEvents cboStaff As System.Windows.Forms.ComboBox
    Friend WithEvents grdCost As System.Windows.Forms.DataGridView
    Friend WithEvents grdEstimate As System.Windows.Forms.DataGridView
    Friend WithEvents txtEstimateNo As System.Windows.Forms.TextBox
    Friend WithEvents lblEstimateNo As System.Windows.Forms.Label
    Friend WithEvents btnReference As System.Windows.Forms.Button
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents txtNote As System.Windows.Forms.TextBox
    Friend WithEvents txtCustomerNameKana As System.Windows.Forms.TextBox
    Friend WithEvents lblCustomerNameKana As System.Windows.Forms.Label
    Friend WithEvents txtDeliveryDate As System.Windows.Forms.TextBox
    Friend WithEvents txtDeliveryPlace As System.Windows.Forms.TextBox
    Friend WithEvents txtPaymentWay As System.Windows.Forms.TextBox
    Friend WithEvents txtEffectiveDate As System.Windows.Forms.TextBox
    Friend WithEvents DsEstimate As solnetor.DsEstimate
    Friend WithEvents DsMstProductCategory As solnetor.DsMstProductCategory
    Friend WithEvents DsMstMaker As solnetor.DsMstMaker
    Friend WithEvents DsMstStaff As solnetor.DsMstStaff
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents btnShowImage As System.Windows.Forms.Button
    Friend WithEvents tabEstimate As System.Windows.Forms.CustomTabControl
    Friend WithEvents tbpCost As System.Windows.Forms.TabPage
    Friend WithEvents SelectProductCategoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SelectStaffBindingSource As System.Windows.Forms.BindingSource
End Class
