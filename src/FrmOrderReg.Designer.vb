<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmOrderReg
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
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmOrderReg))
        Me.txtOrderDate = New System.Windows.Forms.TextBox()
        Me.txtOrderNo = New System.Windows.Forms.TextBox()
        Me.lblOrderNo = New System.Windows.Forms.Label()
        Me.dtpOrderDate = New System.Windows.Forms.DateTimePicker()
        Me.lblOrderDate = New System.Windows.Forms.Label()
        Me.txtSupplierName = New System.Windows.Forms.TextBox()
        Me.txtSupplierCD = New System.Windows.Forms.TextBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.lblSupplierName = New System.Windows.Forms.Label()
        Me.lblSupplierCD = New System.Windows.Forms.Label()
        Me.msForm = New System.Windows.Forms.MenuStrip()
        Me.tsmFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmMstMng = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmCustomer = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmProduct = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmProductCategory = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmMaker = New System.Windows.Forms.ToolStripMenuItem()
        Me.オプションToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnDel = New System.Windows.Forms.Button()
        Me.txtPrice = New System.Windows.Forms.TextBox()
        Me.lblPrice = New System.Windows.Forms.Label()
        Me.lblTax = New System.Windows.Forms.Label()
        Me.txtTax = New System.Windows.Forms.TextBox()
        Me.txtTotalPrice = New System.Windows.Forms.TextBox()
        Me.lblTotalPrice = New System.Windows.Forms.Label()
        Me.txtTaxRate = New System.Windows.Forms.TextBox()
        Me.lblTaxRate = New System.Windows.Forms.Label()
        Me.txtOther = New System.Windows.Forms.TextBox()
        Me.txtPaymentWay = New System.Windows.Forms.TextBox()
        Me.txtDeliveryPlace = New System.Windows.Forms.TextBox()
        Me.txtDeliveryDate = New System.Windows.Forms.TextBox()
        Me.lblOther = New System.Windows.Forms.Label()
        Me.lblPaymentWay = New System.Windows.Forms.Label()
        Me.lblDeliveryPlace = New System.Windows.Forms.Label()
        Me.lblDeliveryDate = New System.Windows.Forms.Label()
        Me.lblStaff = New System.Windows.Forms.Label()
        Me.cboStaff = New System.Windows.Forms.ComboBox()
        Me.SelectStaffBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMstStaff = New solnetor.DsMstStaff()
        Me.txtSubject = New System.Windows.Forms.TextBox()
        Me.lblSubject = New System.Windows.Forms.Label()
        Me.grdDetail = New solnetor.ClsDataGridView()
        Me.grdDetail_OrderNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdDetail_DetailNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdDetail_ProductCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdDetail_ProductGuide = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.grdDetail_ProductName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdDetail_Type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdDetail_ProductCategoryCD = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.SelectProductCategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMstProductCategory = New solnetor.DsMstProductCategory()
        Me.grdDetail_MakerCD = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.SelectMakerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMstMaker = New solnetor.DsMstMaker()
        Me.grdDetail_Suu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdDetail_Unit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdDetail_UnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdDetail_Price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdDetail_Note = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdDetail_RegDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdDetail_RegMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdDetail_ChgDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdDetail_ChgMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TblOrderDetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsOrder = New solnetor.DsOrder()
        Me.Tbl_OrderDetailTableAdapter = New solnetor.DsOrderTableAdapters.Tbl_OrderDetailTableAdapter()
        Me.SelectStaffTableAdapter = New solnetor.DsMstStaffTableAdapters.SelectStaffTableAdapter()
        Me.btnDelRow = New System.Windows.Forms.Button()
        Me.btnInsertRow = New System.Windows.Forms.Button()
        Me.SelectProductCategoryTableAdapter = New solnetor.DsMstProductCategoryTableAdapters.SelectProductCategoryTableAdapter()
        Me.SelectMakerTableAdapter = New solnetor.DsMstMakerTableAdapters.SelectMakerTableAdapter()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnRegist = New System.Windows.Forms.Button()
        Me.btnPrintOrder = New System.Windows.Forms.Button()
        Me.txtNote = New System.Windows.Forms.TextBox()
        Me.lblNote = New System.Windows.Forms.Label()
        Me.lblHonorific = New System.Windows.Forms.Label()
        Me.txtContactFor = New System.Windows.Forms.TextBox()
        Me.cboHonorific = New System.Windows.Forms.ComboBox()
        Me.lblContactFor = New System.Windows.Forms.Label()
        Me.msForm.SuspendLayout()
        CType(Me.SelectStaffBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstStaff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdDetail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectProductCategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstProductCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectMakerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstMaker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblOrderDetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtOrderDate
        '
        Me.txtOrderDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOrderDate.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtOrderDate.Location = New System.Drawing.Point(327, 27)
        Me.txtOrderDate.MaxLength = 10
        Me.txtOrderDate.Name = "txtOrderDate"
        Me.txtOrderDate.Size = New System.Drawing.Size(100, 23)
        Me.txtOrderDate.TabIndex = 10
        '
        'txtOrderNo
        '
        Me.txtOrderNo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOrderNo.Location = New System.Drawing.Point(106, 27)
        Me.txtOrderNo.Name = "txtOrderNo"
        Me.txtOrderNo.ReadOnly = True
        Me.txtOrderNo.Size = New System.Drawing.Size(100, 23)
        Me.txtOrderNo.TabIndex = 107
        Me.txtOrderNo.TabStop = False
        '
        'lblOrderNo
        '
        Me.lblOrderNo.AutoSize = True
        Me.lblOrderNo.BackColor = System.Drawing.Color.Transparent
        Me.lblOrderNo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOrderNo.Location = New System.Drawing.Point(12, 30)
        Me.lblOrderNo.Name = "lblOrderNo"
        Me.lblOrderNo.Size = New System.Drawing.Size(58, 16)
        Me.lblOrderNo.TabIndex = 106
        Me.lblOrderNo.Text = "注文No"
        '
        'dtpOrderDate
        '
        Me.dtpOrderDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dtpOrderDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpOrderDate.Location = New System.Drawing.Point(433, 27)
        Me.dtpOrderDate.Name = "dtpOrderDate"
        Me.dtpOrderDate.Size = New System.Drawing.Size(19, 23)
        Me.dtpOrderDate.TabIndex = 10
        Me.dtpOrderDate.TabStop = False
        '
        'lblOrderDate
        '
        Me.lblOrderDate.AutoSize = True
        Me.lblOrderDate.BackColor = System.Drawing.Color.Transparent
        Me.lblOrderDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOrderDate.Location = New System.Drawing.Point(265, 30)
        Me.lblOrderDate.Name = "lblOrderDate"
        Me.lblOrderDate.Size = New System.Drawing.Size(56, 16)
        Me.lblOrderDate.TabIndex = 105
        Me.lblOrderDate.Text = "発注日"
        '
        'txtSupplierName
        '
        Me.txtSupplierName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.txtSupplierName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSupplierName.Location = New System.Drawing.Point(106, 117)
        Me.txtSupplierName.MaxLength = 64
        Me.txtSupplierName.Name = "txtSupplierName"
        Me.txtSupplierName.ReadOnly = True
        Me.txtSupplierName.Size = New System.Drawing.Size(376, 23)
        Me.txtSupplierName.TabIndex = 15
        Me.txtSupplierName.TabStop = False
        '
        'txtSupplierCD
        '
        Me.txtSupplierCD.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.txtSupplierCD.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSupplierCD.Location = New System.Drawing.Point(106, 85)
        Me.txtSupplierCD.MaxLength = 10
        Me.txtSupplierCD.Name = "txtSupplierCD"
        Me.txtSupplierCD.Size = New System.Drawing.Size(117, 23)
        Me.txtSupplierCD.TabIndex = 30
        '
        'btnSearch
        '
        Me.btnSearch.BackColor = System.Drawing.SystemColors.Control
        Me.btnSearch.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.btnSearch.Location = New System.Drawing.Point(235, 85)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 23)
        Me.btnSearch.TabIndex = 40
        Me.btnSearch.Text = "検索"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'lblSupplierName
        '
        Me.lblSupplierName.AutoSize = True
        Me.lblSupplierName.BackColor = System.Drawing.Color.Transparent
        Me.lblSupplierName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.lblSupplierName.Location = New System.Drawing.Point(12, 121)
        Me.lblSupplierName.Name = "lblSupplierName"
        Me.lblSupplierName.Size = New System.Drawing.Size(88, 16)
        Me.lblSupplierName.TabIndex = 10
        Me.lblSupplierName.Text = "仕入先名称"
        '
        'lblSupplierCD
        '
        Me.lblSupplierCD.AutoSize = True
        Me.lblSupplierCD.BackColor = System.Drawing.Color.Transparent
        Me.lblSupplierCD.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.lblSupplierCD.Location = New System.Drawing.Point(12, 88)
        Me.lblSupplierCD.Name = "lblSupplierCD"
        Me.lblSupplierCD.Size = New System.Drawing.Size(77, 16)
        Me.lblSupplierCD.TabIndex = 9
        Me.lblSupplierCD.Text = "仕入先CD"
        '
        'msForm
        '
        Me.msForm.BackColor = System.Drawing.Color.Transparent
        Me.msForm.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.msForm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmFile, Me.tsmMstMng, Me.オプションToolStripMenuItem})
        Me.msForm.Location = New System.Drawing.Point(0, 0)
        Me.msForm.Name = "msForm"
        Me.msForm.Size = New System.Drawing.Size(884, 24)
        Me.msForm.TabIndex = 108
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
        Me.tsmClose.Size = New System.Drawing.Size(116, 22)
        Me.tsmClose.Text = "閉じる"
        '
        'tsmMstMng
        '
        Me.tsmMstMng.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmCustomer, Me.tsmProduct, Me.tsmProductCategory, Me.tsmMaker})
        Me.tsmMstMng.Name = "tsmMstMng"
        Me.tsmMstMng.Size = New System.Drawing.Size(87, 20)
        Me.tsmMstMng.Text = "マスタ管理"
        '
        'tsmCustomer
        '
        Me.tsmCustomer.Name = "tsmCustomer"
        Me.tsmCustomer.Size = New System.Drawing.Size(180, 22)
        Me.tsmCustomer.Text = "得意先/仕入先"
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
        'オプションToolStripMenuItem
        '
        Me.オプションToolStripMenuItem.Name = "オプションToolStripMenuItem"
        Me.オプションToolStripMenuItem.Size = New System.Drawing.Size(77, 20)
        Me.オプションToolStripMenuItem.Text = "オプション"
        '
        'btnDel
        '
        Me.btnDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDel.Location = New System.Drawing.Point(372, 614)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(80, 35)
        Me.btnDel.TabIndex = 420
        Me.btnDel.Text = "削除"
        Me.btnDel.UseVisualStyleBackColor = True
        '
        'txtPrice
        '
        Me.txtPrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtPrice.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPrice.Location = New System.Drawing.Point(316, 502)
        Me.txtPrice.Name = "txtPrice"
        Me.txtPrice.ReadOnly = True
        Me.txtPrice.Size = New System.Drawing.Size(80, 23)
        Me.txtPrice.TabIndex = 10
        Me.txtPrice.TabStop = False
        Me.txtPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPrice
        '
        Me.lblPrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblPrice.AutoSize = True
        Me.lblPrice.BackColor = System.Drawing.Color.Transparent
        Me.lblPrice.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPrice.Location = New System.Drawing.Point(240, 505)
        Me.lblPrice.Name = "lblPrice"
        Me.lblPrice.Size = New System.Drawing.Size(72, 16)
        Me.lblPrice.TabIndex = 40
        Me.lblPrice.Text = "税抜合計"
        '
        'lblTax
        '
        Me.lblTax.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTax.AutoSize = True
        Me.lblTax.BackColor = System.Drawing.Color.Transparent
        Me.lblTax.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTax.Location = New System.Drawing.Point(566, 505)
        Me.lblTax.Name = "lblTax"
        Me.lblTax.Size = New System.Drawing.Size(56, 16)
        Me.lblTax.TabIndex = 41
        Me.lblTax.Text = "消費税"
        '
        'txtTax
        '
        Me.txtTax.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTax.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTax.Location = New System.Drawing.Point(628, 502)
        Me.txtTax.Name = "txtTax"
        Me.txtTax.ReadOnly = True
        Me.txtTax.Size = New System.Drawing.Size(80, 23)
        Me.txtTax.TabIndex = 20
        Me.txtTax.TabStop = False
        Me.txtTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotalPrice
        '
        Me.txtTotalPrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTotalPrice.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTotalPrice.Location = New System.Drawing.Point(792, 502)
        Me.txtTotalPrice.MaxLength = 32
        Me.txtTotalPrice.Name = "txtTotalPrice"
        Me.txtTotalPrice.ReadOnly = True
        Me.txtTotalPrice.Size = New System.Drawing.Size(80, 23)
        Me.txtTotalPrice.TabIndex = 30
        Me.txtTotalPrice.TabStop = False
        Me.txtTotalPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTotalPrice
        '
        Me.lblTotalPrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTotalPrice.AutoSize = True
        Me.lblTotalPrice.BackColor = System.Drawing.Color.Transparent
        Me.lblTotalPrice.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotalPrice.Location = New System.Drawing.Point(714, 505)
        Me.lblTotalPrice.Name = "lblTotalPrice"
        Me.lblTotalPrice.Size = New System.Drawing.Size(72, 16)
        Me.lblTotalPrice.TabIndex = 45
        Me.lblTotalPrice.Text = "税込合計"
        '
        'txtTaxRate
        '
        Me.txtTaxRate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtTaxRate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTaxRate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTaxRate.Location = New System.Drawing.Point(480, 502)
        Me.txtTaxRate.MaxLength = 5
        Me.txtTaxRate.Name = "txtTaxRate"
        Me.txtTaxRate.Size = New System.Drawing.Size(80, 23)
        Me.txtTaxRate.TabIndex = 268
        Me.txtTaxRate.TabStop = False
        Me.txtTaxRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTaxRate
        '
        Me.lblTaxRate.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTaxRate.AutoSize = True
        Me.lblTaxRate.BackColor = System.Drawing.Color.Transparent
        Me.lblTaxRate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTaxRate.Location = New System.Drawing.Point(402, 505)
        Me.lblTaxRate.Name = "lblTaxRate"
        Me.lblTaxRate.Size = New System.Drawing.Size(72, 16)
        Me.lblTaxRate.TabIndex = 274
        Me.lblTaxRate.Text = "消費税率"
        '
        'txtOther
        '
        Me.txtOther.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOther.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtOther.Location = New System.Drawing.Point(584, 114)
        Me.txtOther.MaxLength = 32
        Me.txtOther.Name = "txtOther"
        Me.txtOther.Size = New System.Drawing.Size(246, 23)
        Me.txtOther.TabIndex = 100
        '
        'txtPaymentWay
        '
        Me.txtPaymentWay.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPaymentWay.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtPaymentWay.Location = New System.Drawing.Point(584, 85)
        Me.txtPaymentWay.MaxLength = 32
        Me.txtPaymentWay.Name = "txtPaymentWay"
        Me.txtPaymentWay.Size = New System.Drawing.Size(246, 23)
        Me.txtPaymentWay.TabIndex = 90
        '
        'txtDeliveryPlace
        '
        Me.txtDeliveryPlace.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDeliveryPlace.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtDeliveryPlace.Location = New System.Drawing.Point(584, 56)
        Me.txtDeliveryPlace.MaxLength = 32
        Me.txtDeliveryPlace.Name = "txtDeliveryPlace"
        Me.txtDeliveryPlace.Size = New System.Drawing.Size(246, 23)
        Me.txtDeliveryPlace.TabIndex = 80
        '
        'txtDeliveryDate
        '
        Me.txtDeliveryDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDeliveryDate.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtDeliveryDate.Location = New System.Drawing.Point(584, 27)
        Me.txtDeliveryDate.MaxLength = 32
        Me.txtDeliveryDate.Name = "txtDeliveryDate"
        Me.txtDeliveryDate.Size = New System.Drawing.Size(246, 23)
        Me.txtDeliveryDate.TabIndex = 70
        '
        'lblOther
        '
        Me.lblOther.AutoSize = True
        Me.lblOther.BackColor = System.Drawing.Color.Transparent
        Me.lblOther.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblOther.Location = New System.Drawing.Point(506, 117)
        Me.lblOther.Name = "lblOther"
        Me.lblOther.Size = New System.Drawing.Size(49, 16)
        Me.lblOther.TabIndex = 267
        Me.lblOther.Text = "その他"
        '
        'lblPaymentWay
        '
        Me.lblPaymentWay.AutoSize = True
        Me.lblPaymentWay.BackColor = System.Drawing.Color.Transparent
        Me.lblPaymentWay.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPaymentWay.Location = New System.Drawing.Point(506, 88)
        Me.lblPaymentWay.Name = "lblPaymentWay"
        Me.lblPaymentWay.Size = New System.Drawing.Size(72, 16)
        Me.lblPaymentWay.TabIndex = 266
        Me.lblPaymentWay.Text = "支払条件"
        '
        'lblDeliveryPlace
        '
        Me.lblDeliveryPlace.AutoSize = True
        Me.lblDeliveryPlace.BackColor = System.Drawing.Color.Transparent
        Me.lblDeliveryPlace.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDeliveryPlace.Location = New System.Drawing.Point(506, 59)
        Me.lblDeliveryPlace.Name = "lblDeliveryPlace"
        Me.lblDeliveryPlace.Size = New System.Drawing.Size(72, 16)
        Me.lblDeliveryPlace.TabIndex = 265
        Me.lblDeliveryPlace.Text = "受渡場所"
        '
        'lblDeliveryDate
        '
        Me.lblDeliveryDate.AutoSize = True
        Me.lblDeliveryDate.BackColor = System.Drawing.Color.Transparent
        Me.lblDeliveryDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDeliveryDate.Location = New System.Drawing.Point(506, 30)
        Me.lblDeliveryDate.Name = "lblDeliveryDate"
        Me.lblDeliveryDate.Size = New System.Drawing.Size(72, 16)
        Me.lblDeliveryDate.TabIndex = 264
        Me.lblDeliveryDate.Text = "納入期日"
        '
        'lblStaff
        '
        Me.lblStaff.AutoSize = True
        Me.lblStaff.BackColor = System.Drawing.Color.Transparent
        Me.lblStaff.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblStaff.Location = New System.Drawing.Point(506, 146)
        Me.lblStaff.Name = "lblStaff"
        Me.lblStaff.Size = New System.Drawing.Size(56, 16)
        Me.lblStaff.TabIndex = 263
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
        Me.cboStaff.Location = New System.Drawing.Point(584, 143)
        Me.cboStaff.Name = "cboStaff"
        Me.cboStaff.Size = New System.Drawing.Size(246, 24)
        Me.cboStaff.TabIndex = 110
        Me.cboStaff.ValueMember = "StaffCD"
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
        'txtSubject
        '
        Me.txtSubject.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSubject.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSubject.Location = New System.Drawing.Point(106, 56)
        Me.txtSubject.MaxLength = 32
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.Size = New System.Drawing.Size(372, 23)
        Me.txtSubject.TabIndex = 20
        '
        'lblSubject
        '
        Me.lblSubject.AutoSize = True
        Me.lblSubject.BackColor = System.Drawing.Color.Transparent
        Me.lblSubject.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSubject.Location = New System.Drawing.Point(12, 59)
        Me.lblSubject.Name = "lblSubject"
        Me.lblSubject.Size = New System.Drawing.Size(40, 16)
        Me.lblSubject.TabIndex = 276
        Me.lblSubject.Text = "要件"
        '
        'grdDetail
        '
        Me.grdDetail.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdDetail.AutoGenerateColumns = False
        Me.grdDetail.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdDetail.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdDetail_OrderNo, Me.grdDetail_DetailNo, Me.grdDetail_ProductCD, Me.grdDetail_ProductGuide, Me.grdDetail_ProductName, Me.grdDetail_Type, Me.grdDetail_ProductCategoryCD, Me.grdDetail_MakerCD, Me.grdDetail_Suu, Me.grdDetail_Unit, Me.grdDetail_UnitPrice, Me.grdDetail_Price, Me.grdDetail_Note, Me.grdDetail_RegDate, Me.grdDetail_RegMachine, Me.grdDetail_ChgDate, Me.grdDetail_ChgMachine})
        Me.grdDetail.DataSource = Me.TblOrderDetailBindingSource
        Me.grdDetail.Location = New System.Drawing.Point(12, 209)
        Me.grdDetail.Name = "grdDetail"
        Me.grdDetail.RowTemplate.Height = 21
        Me.grdDetail.Size = New System.Drawing.Size(860, 287)
        Me.grdDetail.TabIndex = 200
        '
        'grdDetail_OrderNo
        '
        Me.grdDetail_OrderNo.DataPropertyName = "OrderNo"
        Me.grdDetail_OrderNo.HeaderText = "OrderNo"
        Me.grdDetail_OrderNo.Name = "grdDetail_OrderNo"
        Me.grdDetail_OrderNo.Visible = False
        '
        'grdDetail_DetailNo
        '
        Me.grdDetail_DetailNo.DataPropertyName = "DetailNo"
        Me.grdDetail_DetailNo.HeaderText = "DetailNo"
        Me.grdDetail_DetailNo.Name = "grdDetail_DetailNo"
        Me.grdDetail_DetailNo.Visible = False
        '
        'grdDetail_ProductCD
        '
        Me.grdDetail_ProductCD.DataPropertyName = "ProductCD"
        Me.grdDetail_ProductCD.HeaderText = "商品CD"
        Me.grdDetail_ProductCD.Name = "grdDetail_ProductCD"
        Me.grdDetail_ProductCD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdDetail_ProductCD.Width = 60
        '
        'grdDetail_ProductGuide
        '
        Me.grdDetail_ProductGuide.HeaderText = ""
        Me.grdDetail_ProductGuide.Name = "grdDetail_ProductGuide"
        Me.grdDetail_ProductGuide.Width = 30
        '
        'grdDetail_ProductName
        '
        Me.grdDetail_ProductName.DataPropertyName = "ProductName"
        Me.grdDetail_ProductName.HeaderText = "商品名"
        Me.grdDetail_ProductName.Name = "grdDetail_ProductName"
        Me.grdDetail_ProductName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'grdDetail_Type
        '
        Me.grdDetail_Type.DataPropertyName = "Type"
        Me.grdDetail_Type.HeaderText = "型式番号"
        Me.grdDetail_Type.Name = "grdDetail_Type"
        Me.grdDetail_Type.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'grdDetail_ProductCategoryCD
        '
        Me.grdDetail_ProductCategoryCD.DataPropertyName = "ProductCategoryCD"
        Me.grdDetail_ProductCategoryCD.DataSource = Me.SelectProductCategoryBindingSource
        Me.grdDetail_ProductCategoryCD.DisplayMember = "ProductCategoryName"
        Me.grdDetail_ProductCategoryCD.HeaderText = "商品区分"
        Me.grdDetail_ProductCategoryCD.Name = "grdDetail_ProductCategoryCD"
        Me.grdDetail_ProductCategoryCD.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdDetail_ProductCategoryCD.ValueMember = "ProductCategoryCD"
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
        'grdDetail_MakerCD
        '
        Me.grdDetail_MakerCD.DataPropertyName = "MakerCD"
        Me.grdDetail_MakerCD.DataSource = Me.SelectMakerBindingSource
        Me.grdDetail_MakerCD.DisplayMember = "MakerName"
        Me.grdDetail_MakerCD.HeaderText = "メーカー"
        Me.grdDetail_MakerCD.Name = "grdDetail_MakerCD"
        Me.grdDetail_MakerCD.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdDetail_MakerCD.ValueMember = "MakerCD"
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
        'grdDetail_Suu
        '
        Me.grdDetail_Suu.DataPropertyName = "Suu"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "#,0.##"
        Me.grdDetail_Suu.DefaultCellStyle = DataGridViewCellStyle7
        Me.grdDetail_Suu.HeaderText = "数量"
        Me.grdDetail_Suu.Name = "grdDetail_Suu"
        Me.grdDetail_Suu.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdDetail_Suu.Width = 60
        '
        'grdDetail_Unit
        '
        Me.grdDetail_Unit.DataPropertyName = "Unit"
        Me.grdDetail_Unit.HeaderText = "単位"
        Me.grdDetail_Unit.Name = "grdDetail_Unit"
        Me.grdDetail_Unit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdDetail_Unit.Width = 50
        '
        'grdDetail_UnitPrice
        '
        Me.grdDetail_UnitPrice.DataPropertyName = "UnitPrice"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "#,0.##"
        Me.grdDetail_UnitPrice.DefaultCellStyle = DataGridViewCellStyle8
        Me.grdDetail_UnitPrice.HeaderText = "単価"
        Me.grdDetail_UnitPrice.Name = "grdDetail_UnitPrice"
        Me.grdDetail_UnitPrice.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdDetail_UnitPrice.Width = 50
        '
        'grdDetail_Price
        '
        Me.grdDetail_Price.DataPropertyName = "Price"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "#,0.##"
        Me.grdDetail_Price.DefaultCellStyle = DataGridViewCellStyle9
        Me.grdDetail_Price.HeaderText = "金額"
        Me.grdDetail_Price.Name = "grdDetail_Price"
        Me.grdDetail_Price.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdDetail_Price.Width = 60
        '
        'grdDetail_Note
        '
        Me.grdDetail_Note.DataPropertyName = "Note"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "#,0.##"
        Me.grdDetail_Note.DefaultCellStyle = DataGridViewCellStyle13
        Me.grdDetail_Note.HeaderText = "備考"
        Me.grdDetail_Note.Name = "grdDetail_Note"
        Me.grdDetail_Note.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdDetail_Note.Width = 80
        '
        'grdDetail_RegDate
        '
        Me.grdDetail_RegDate.DataPropertyName = "RegDate"
        Me.grdDetail_RegDate.HeaderText = "RegDate"
        Me.grdDetail_RegDate.Name = "grdDetail_RegDate"
        Me.grdDetail_RegDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdDetail_RegDate.Visible = False
        '
        'grdDetail_RegMachine
        '
        Me.grdDetail_RegMachine.DataPropertyName = "RegMachine"
        Me.grdDetail_RegMachine.HeaderText = "RegMachine"
        Me.grdDetail_RegMachine.Name = "grdDetail_RegMachine"
        Me.grdDetail_RegMachine.Visible = False
        '
        'grdDetail_ChgDate
        '
        Me.grdDetail_ChgDate.DataPropertyName = "ChgDate"
        Me.grdDetail_ChgDate.HeaderText = "ChgDate"
        Me.grdDetail_ChgDate.Name = "grdDetail_ChgDate"
        Me.grdDetail_ChgDate.Visible = False
        '
        'grdDetail_ChgMachine
        '
        Me.grdDetail_ChgMachine.DataPropertyName = "ChgMachine"
        Me.grdDetail_ChgMachine.HeaderText = "ChgMachine"
        Me.grdDetail_ChgMachine.Name = "grdDetail_ChgMachine"
        Me.grdDetail_ChgMachine.Visible = False
        '
        'TblOrderDetailBindingSource
        '
        Me.TblOrderDetailBindingSource.DataMember = "Tbl_OrderDetail"
        Me.TblOrderDetailBindingSource.DataSource = Me.DsOrder
        '
        'DsOrder
        '
        Me.DsOrder.DataSetName = "DsOrder"
        Me.DsOrder.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tbl_OrderDetailTableAdapter
        '
        Me.Tbl_OrderDetailTableAdapter.ClearBeforeFill = True
        '
        'SelectStaffTableAdapter
        '
        Me.SelectStaffTableAdapter.ClearBeforeFill = True
        '
        'btnDelRow
        '
        Me.btnDelRow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDelRow.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDelRow.Location = New System.Drawing.Point(802, 178)
        Me.btnDelRow.Name = "btnDelRow"
        Me.btnDelRow.Size = New System.Drawing.Size(70, 25)
        Me.btnDelRow.TabIndex = 200
        Me.btnDelRow.TabStop = False
        Me.btnDelRow.Text = "行削除"
        Me.btnDelRow.UseVisualStyleBackColor = True
        '
        'btnInsertRow
        '
        Me.btnInsertRow.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnInsertRow.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnInsertRow.Location = New System.Drawing.Point(726, 178)
        Me.btnInsertRow.Name = "btnInsertRow"
        Me.btnInsertRow.Size = New System.Drawing.Size(70, 25)
        Me.btnInsertRow.TabIndex = 200
        Me.btnInsertRow.TabStop = False
        Me.btnInsertRow.Text = "行挿入"
        Me.btnInsertRow.UseVisualStyleBackColor = True
        '
        'SelectProductCategoryTableAdapter
        '
        Me.SelectProductCategoryTableAdapter.ClearBeforeFill = True
        '
        'SelectMakerTableAdapter
        '
        Me.SelectMakerTableAdapter.ClearBeforeFill = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(797, 614)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 35)
        Me.btnClose.TabIndex = 430
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnRegist
        '
        Me.btnRegist.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRegist.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRegist.Location = New System.Drawing.Point(12, 614)
        Me.btnRegist.Name = "btnRegist"
        Me.btnRegist.Size = New System.Drawing.Size(75, 35)
        Me.btnRegist.TabIndex = 400
        Me.btnRegist.Text = "登録"
        Me.btnRegist.UseVisualStyleBackColor = True
        '
        'btnPrintOrder
        '
        Me.btnPrintOrder.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrintOrder.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPrintOrder.Location = New System.Drawing.Point(93, 614)
        Me.btnPrintOrder.Name = "btnPrintOrder"
        Me.btnPrintOrder.Size = New System.Drawing.Size(115, 35)
        Me.btnPrintOrder.TabIndex = 410
        Me.btnPrintOrder.Text = "注文書再発行"
        Me.btnPrintOrder.UseVisualStyleBackColor = True
        '
        'txtNote
        '
        Me.txtNote.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNote.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.txtNote.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNote.Location = New System.Drawing.Point(12, 531)
        Me.txtNote.MaxLength = 512
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Size = New System.Drawing.Size(860, 77)
        Me.txtNote.TabIndex = 300
        '
        'lblNote
        '
        Me.lblNote.AutoSize = True
        Me.lblNote.BackColor = System.Drawing.Color.Transparent
        Me.lblNote.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.lblNote.Location = New System.Drawing.Point(12, 512)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(40, 16)
        Me.lblNote.TabIndex = 284
        Me.lblNote.Text = "備考"
        '
        'lblHonorific
        '
        Me.lblHonorific.AutoSize = True
        Me.lblHonorific.BackColor = System.Drawing.Color.Transparent
        Me.lblHonorific.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHonorific.Location = New System.Drawing.Point(336, 149)
        Me.lblHonorific.Name = "lblHonorific"
        Me.lblHonorific.Size = New System.Drawing.Size(40, 16)
        Me.lblHonorific.TabIndex = 286
        Me.lblHonorific.Text = "敬称"
        '
        'txtContactFor
        '
        Me.txtContactFor.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtContactFor.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtContactFor.Location = New System.Drawing.Point(106, 146)
        Me.txtContactFor.MaxLength = 32
        Me.txtContactFor.Name = "txtContactFor"
        Me.txtContactFor.Size = New System.Drawing.Size(210, 23)
        Me.txtContactFor.TabIndex = 50
        '
        'cboHonorific
        '
        Me.cboHonorific.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboHonorific.FormattingEnabled = True
        Me.cboHonorific.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cboHonorific.Items.AddRange(New Object() {"様", "御中"})
        Me.cboHonorific.Location = New System.Drawing.Point(382, 146)
        Me.cboHonorific.MaxLength = 2
        Me.cboHonorific.Name = "cboHonorific"
        Me.cboHonorific.Size = New System.Drawing.Size(70, 24)
        Me.cboHonorific.TabIndex = 60
        '
        'lblContactFor
        '
        Me.lblContactFor.AutoSize = True
        Me.lblContactFor.BackColor = System.Drawing.Color.Transparent
        Me.lblContactFor.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblContactFor.Location = New System.Drawing.Point(12, 149)
        Me.lblContactFor.Name = "lblContactFor"
        Me.lblContactFor.Size = New System.Drawing.Size(88, 16)
        Me.lblContactFor.TabIndex = 285
        Me.lblContactFor.Text = "先方担当者"
        '
        'FrmOrderReg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.BackImageTile
        Me.ClientSize = New System.Drawing.Size(884, 661)
        Me.Controls.Add(Me.lblHonorific)
        Me.Controls.Add(Me.txtContactFor)
        Me.Controls.Add(Me.cboHonorific)
        Me.Controls.Add(Me.lblContactFor)
        Me.Controls.Add(Me.lblNote)
        Me.Controls.Add(Me.txtNote)
        Me.Controls.Add(Me.btnPrintOrder)
        Me.Controls.Add(Me.btnRegist)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnDelRow)
        Me.Controls.Add(Me.btnInsertRow)
        Me.Controls.Add(Me.grdDetail)
        Me.Controls.Add(Me.txtSupplierName)
        Me.Controls.Add(Me.lblTax)
        Me.Controls.Add(Me.txtSupplierCD)
        Me.Controls.Add(Me.txtTax)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.txtPrice)
        Me.Controls.Add(Me.lblSupplierName)
        Me.Controls.Add(Me.txtTotalPrice)
        Me.Controls.Add(Me.lblSupplierCD)
        Me.Controls.Add(Me.lblPrice)
        Me.Controls.Add(Me.lblTotalPrice)
        Me.Controls.Add(Me.txtSubject)
        Me.Controls.Add(Me.lblSubject)
        Me.Controls.Add(Me.txtTaxRate)
        Me.Controls.Add(Me.lblTaxRate)
        Me.Controls.Add(Me.txtOther)
        Me.Controls.Add(Me.txtPaymentWay)
        Me.Controls.Add(Me.txtDeliveryPlace)
        Me.Controls.Add(Me.txtDeliveryDate)
        Me.Controls.Add(Me.lblOther)
        Me.Controls.Add(Me.lblPaymentWay)
        Me.Controls.Add(Me.lblDeliveryPlace)
        Me.Controls.Add(Me.lblDeliveryDate)
        Me.Controls.Add(Me.lblStaff)
        Me.Controls.Add(Me.cboStaff)
        Me.Controls.Add(Me.btnDel)
        Me.Controls.Add(Me.txtOrderDate)
        Me.Controls.Add(Me.txtOrderNo)
        Me.Controls.Add(Me.lblOrderNo)
        Me.Controls.Add(Me.dtpOrderDate)
        Me.Controls.Add(Me.lblOrderDate)
        Me.Controls.Add(Me.msForm)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmOrderReg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "注文書作成"
        Me.msForm.ResumeLayout(False)
        Me.msForm.PerformLayout()
        CType(Me.SelectStaffBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstStaff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdDetail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectProductCategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstProductCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectMakerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstMaker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblOrderDetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsOrder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtOrderDate As System.Windows.Forms.TextBox
    Friend WithEvents txtOrderNo As System.Windows.Forms.TextBox
    Friend WithEvents lblOrderNo As System.Windows.Forms.Label
    Friend WithEvents dtpOrderDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblOrderDate As System.Windows.Forms.Label
    Friend WithEvents txtSupplierName As System.Windows.Forms.TextBox
    Friend WithEvents txtSupplierCD As System.Windows.Forms.TextBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents lblSupplierName As System.Windows.Forms.Label
    Friend WithEvents lblSupplierCD As System.Windows.Forms.Label
    Friend WithEvents msForm As System.Windows.Forms.MenuStrip
    Friend WithEvents tsmFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmMstMng As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents オプションToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents tsmCustomer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmProduct As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmProductCategory As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmMaker As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtPrice As System.Windows.Forms.TextBox
    Friend WithEvents lblPrice As System.Windows.Forms.Label
    Friend WithEvents lblTax As System.Windows.Forms.Label
    Friend WithEvents txtTax As System.Windows.Forms.TextBox
    Friend WithEvents txtTotalPrice As System.Windows.Forms.TextBox
    Friend WithEvents lblTotalPrice As System.Windows.Forms.Label
    Friend WithEvents txtTaxRate As System.Windows.Forms.TextBox
    Friend WithEvents lblTaxRate As System.Windows.Forms.Label
    Friend WithEvents txtOther As System.Windows.Forms.TextBox
    Friend WithEvents txtPaymentWay As System.Windows.Forms.TextBox
    Friend WithEvents txtDeliveryPlace As System.Windows.Forms.TextBox
    Friend WithEvents txtDeliveryDate As System.Windows.Forms.TextBox
    Friend WithEvents lblOther As System.Windows.Forms.Label
    Friend WithEvents lblPaymentWay As System.Windows.Forms.Label
    Friend WithEvents lblDeliveryPlace As System.Windows.Forms.Label
    Friend WithEvents lblDeliveryDate As System.Windows.Forms.Label
    Friend WithEvents lblStaff As System.Windows.Forms.Label
    Friend WithEvents cboStaff As System.Windows.Forms.ComboBox
    Friend WithEvents txtSubject As System.Windows.Forms.TextBox
    Friend WithEvents lblSubject As System.Windows.Forms.Label
    Friend WithEvents grdDetail As System.Windows.Forms.DataGridView
    Friend WithEvents TblOrderDetailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsOrder As solnetor.DsOrder
    Friend WithEvents Tbl_OrderDetailTableAdapter As solnetor.DsOrderTableAdapters.Tbl_OrderDetailTableAdapter
    Friend WithEvents DsMstStaff As solnetor.DsMstStaff
    Friend WithEvents SelectStaffBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SelectStaffTableAdapter As solnetor.DsMstStaffTableAdapters.SelectStaffTableAdapter
    Friend WithEvents btnDelRow As System.Windows.Forms.Button
    Friend WithEvents btnInsertRow As System.Windows.Forms.Button
    Friend WithEvents DsMstProductCategory As solnetor.DsMstProductCategory
    Friend WithEvents SelectProductCategoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SelectProductCategoryTableAdapter As solnetor.DsMstProductCategoryTableAdapters.SelectProductCategoryTableAdapter
    Friend WithEvents DsMstMaker As solnetor.DsMstMaker
    Friend WithEvents SelectMakerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SelectMakerTableAdapter As solnetor.DsMstMakerTableAdapters.SelectMakerTableAdapter
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnRegist As System.Windows.Forms.Button
    Friend WithEvents btnPrintOrder As System.Windows.Forms.Button
    Friend WithEvents txtNote As System.Windows.Forms.TextBox
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents lblHonorific As System.Windows.Forms.Label
    Friend WithEvents txtContactFor As System.Windows.Forms.TextBox
    Friend WithEvents cboHonorific As System.Windows.Forms.ComboBox
    Friend WithEvents lblContactFor As System.Windows.Forms.Label
    Friend WithEvents grdDetail_OrderNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDetail_DetailNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDetail_ProductCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDetail_ProductGuide As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents grdDetail_ProductName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDetail_Type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDetail_ProductCategoryCD As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents grdDetail_MakerCD As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents grdDetail_Suu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDetail_Unit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDetail_UnitPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDetail_Price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDetail_Note As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDetail_RegDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDetail_RegMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDetail_ChgDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDetail_ChgMachine As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
