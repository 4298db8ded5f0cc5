<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSalesHistory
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
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSalesHistory))
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.lblProductName = New System.Windows.Forms.Label()
        Me.cboProductCategory = New System.Windows.Forms.ComboBox()
        Me.SelectProductCategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMstProductCategory = New solnetor.DsMstProductCategory()
        Me.lblProductCategory = New System.Windows.Forms.Label()
        Me.lblCustomer = New System.Windows.Forms.Label()
        Me.txtDateTo = New System.Windows.Forms.TextBox()
        Me.lblDateFromTo = New System.Windows.Forms.Label()
        Me.txtDateFrom = New System.Windows.Forms.TextBox()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.grdSalesHistory = New System.Windows.Forms.DataGridView()
        Me.cmsSalesHistory = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalesHistoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsSalesHistory = New solnetor.DsSalesHistory()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.lblTotal1 = New System.Windows.Forms.Label()
        Me.cboCustomer = New System.Windows.Forms.ComboBox()
        Me.SelectCustomerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMstCustomer = New solnetor.DsMstCustomer()
        Me.cboProduct = New System.Windows.Forms.ComboBox()
        Me.SelectProductBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMstProduct = New solnetor.DsMstProduct()
        Me.SalesHistoryTableAdapter = New solnetor.DsSalesHistoryTableAdapters.SalesHistoryTableAdapter()
        Me.SelectCustomerTableAdapter = New solnetor.DsMstCustomerTableAdapters.SelectCustomerTableAdapter()
        Me.SelectProductTableAdapter = New solnetor.DsMstProductTableAdapters.SelectProductTableAdapter()
        Me.SelectProductCategoryTableAdapter = New solnetor.DsMstProductCategoryTableAdapters.SelectProductCategoryTableAdapter()
        Me.cboCustomerGrpCD = New System.Windows.Forms.ComboBox()
        Me.CustomerGrpSelectBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMstCustomerGrp = New solnetor.DsMstCustomerGrp()
        Me.lblCustomerGrp = New System.Windows.Forms.Label()
        Me.CustomerGrp_SelectTableAdapter = New solnetor.DsMstCustomerGrpTableAdapters.CustomerGrp_SelectTableAdapter()
        Me.grpSearchCondition = New System.Windows.Forms.GroupBox()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.grdSalesHistory_SalesNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSalesHistory_SalesDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSalesHistory_CustomerCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSalesHistory_CustomerName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSalesHistory_ProductCategoryCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSalesHistory_ProductCategoryName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSalesHistory_ProductCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSalesHistory_ProductName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSalesHistory_Suu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSalesHistory_Unit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSalesHistory_UnitCostPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSalesHistory_CostPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSalesHistory_UnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSalesHistory_Price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSalesHistory_GrossProfit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSalesHistory_Edit = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.SelectProductCategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstProductCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdSalesHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsSalesHistory.SuspendLayout()
        CType(Me.SalesHistoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsSalesHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectCustomerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectProductBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerGrpSelectBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstCustomerGrp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSearchCondition.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.BackColor = System.Drawing.SystemColors.Control
        Me.btnSearch.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSearch.Location = New System.Drawing.Point(787, 59)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 35)
        Me.btnSearch.TabIndex = 70
        Me.btnSearch.Text = "検索"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'lblProductName
        '
        Me.lblProductName.AutoSize = True
        Me.lblProductName.BackColor = System.Drawing.Color.Transparent
        Me.lblProductName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblProductName.Location = New System.Drawing.Point(310, 68)
        Me.lblProductName.Name = "lblProductName"
        Me.lblProductName.Size = New System.Drawing.Size(56, 16)
        Me.lblProductName.TabIndex = 58
        Me.lblProductName.Text = "商品名"
        '
        'cboProductCategory
        '
        Me.cboProductCategory.DataSource = Me.SelectProductCategoryBindingSource
        Me.cboProductCategory.DisplayMember = "ProductCategoryName"
        Me.cboProductCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductCategory.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboProductCategory.FormattingEnabled = True
        Me.cboProductCategory.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboProductCategory.Location = New System.Drawing.Point(84, 63)
        Me.cboProductCategory.Name = "cboProductCategory"
        Me.cboProductCategory.Size = New System.Drawing.Size(121, 24)
        Me.cboProductCategory.TabIndex = 50
        Me.cboProductCategory.ValueMember = "ProductCategoryCD"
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
        'lblProductCategory
        '
        Me.lblProductCategory.AutoSize = True
        Me.lblProductCategory.BackColor = System.Drawing.Color.Transparent
        Me.lblProductCategory.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblProductCategory.Location = New System.Drawing.Point(6, 66)
        Me.lblProductCategory.Name = "lblProductCategory"
        Me.lblProductCategory.Size = New System.Drawing.Size(72, 16)
        Me.lblProductCategory.TabIndex = 57
        Me.lblProductCategory.Text = "商品区分"
        '
        'lblCustomer
        '
        Me.lblCustomer.AutoSize = True
        Me.lblCustomer.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomer.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCustomer.Location = New System.Drawing.Point(310, 31)
        Me.lblCustomer.Name = "lblCustomer"
        Me.lblCustomer.Size = New System.Drawing.Size(56, 16)
        Me.lblCustomer.TabIndex = 53
        Me.lblCustomer.Text = "得意先"
        '
        'txtDateTo
        '
        Me.txtDateTo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDateTo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDateTo.Location = New System.Drawing.Point(204, 28)
        Me.txtDateTo.MaxLength = 10
        Me.txtDateTo.Name = "txtDateTo"
        Me.txtDateTo.Size = New System.Drawing.Size(100, 23)
        Me.txtDateTo.TabIndex = 20
        '
        'lblDateFromTo
        '
        Me.lblDateFromTo.AutoSize = True
        Me.lblDateFromTo.BackColor = System.Drawing.Color.Transparent
        Me.lblDateFromTo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDateFromTo.Location = New System.Drawing.Point(174, 31)
        Me.lblDateFromTo.Name = "lblDateFromTo"
        Me.lblDateFromTo.Size = New System.Drawing.Size(24, 16)
        Me.lblDateFromTo.TabIndex = 52
        Me.lblDateFromTo.Text = "～"
        '
        'txtDateFrom
        '
        Me.txtDateFrom.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDateFrom.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDateFrom.Location = New System.Drawing.Point(68, 28)
        Me.txtDateFrom.MaxLength = 10
        Me.txtDateFrom.Name = "txtDateFrom"
        Me.txtDateFrom.Size = New System.Drawing.Size(100, 23)
        Me.txtDateFrom.TabIndex = 10
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.BackColor = System.Drawing.Color.Transparent
        Me.lblDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDate.Location = New System.Drawing.Point(6, 31)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(56, 16)
        Me.lblDate.TabIndex = 51
        Me.lblDate.Text = "売上日"
        '
        'grdSalesHistory
        '
        Me.grdSalesHistory.AllowUserToAddRows = False
        Me.grdSalesHistory.AllowUserToDeleteRows = False
        Me.grdSalesHistory.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdSalesHistory.AutoGenerateColumns = False
        Me.grdSalesHistory.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.grdSalesHistory.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdSalesHistory.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdSalesHistory_SalesNo, Me.grdSalesHistory_SalesDate, Me.grdSalesHistory_CustomerCD, Me.grdSalesHistory_CustomerName, Me.grdSalesHistory_ProductCategoryCD, Me.grdSalesHistory_ProductCategoryName, Me.grdSalesHistory_ProductCD, Me.grdSalesHistory_ProductName, Me.grdSalesHistory_Suu, Me.grdSalesHistory_Unit, Me.grdSalesHistory_UnitCostPrice, Me.grdSalesHistory_CostPrice, Me.grdSalesHistory_UnitPrice, Me.grdSalesHistory_Price, Me.grdSalesHistory_GrossProfit, Me.grdSalesHistory_Edit})
        Me.grdSalesHistory.ContextMenuStrip = Me.cmsSalesHistory
        Me.grdSalesHistory.DataSource = Me.SalesHistoryBindingSource
        Me.grdSalesHistory.Location = New System.Drawing.Point(12, 118)
        Me.grdSalesHistory.Name = "grdSalesHistory"
        Me.grdSalesHistory.ReadOnly = True
        Me.grdSalesHistory.RowTemplate.Height = 21
        Me.grdSalesHistory.Size = New System.Drawing.Size(868, 402)
        Me.grdSalesHistory.TabIndex = 80
        '
        'cmsSalesHistory
        '
        Me.cmsSalesHistory.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmCopy})
        Me.cmsSalesHistory.Name = "cmsSalesHistory"
        Me.cmsSalesHistory.Size = New System.Drawing.Size(98, 26)
        '
        'tsmCopy
        '
        Me.tsmCopy.Name = "tsmCopy"
        Me.tsmCopy.Size = New System.Drawing.Size(97, 22)
        Me.tsmCopy.Text = "コピー"
        '
        'SalesHistoryBindingSource
        '
        Me.SalesHistoryBindingSource.DataMember = "SalesHistory"
        Me.SalesHistoryBindingSource.DataSource = Me.DsSalesHistory
        '
        'DsSalesHistory
        '
        Me.DsSalesHistory.DataSetName = "DsSalesHistory"
        Me.DsSalesHistory.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(805, 526)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 35)
        Me.btnClose.TabIndex = 90
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'lblTotal1
        '
        Me.lblTotal1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTotal1.AutoSize = True
        Me.lblTotal1.BackColor = System.Drawing.Color.Transparent
        Me.lblTotal1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotal1.Location = New System.Drawing.Point(207, 523)
        Me.lblTotal1.Name = "lblTotal1"
        Me.lblTotal1.Size = New System.Drawing.Size(471, 15)
        Me.lblTotal1.TabIndex = 85
        Me.lblTotal1.Text = "原価合計: \xxx,xxx.-　　売上合計: \xxxx,xxxx.-　　粗利合計: \xxxx,xxxx.-"
        '
        'cboCustomer
        '
        Me.cboCustomer.DataSource = Me.SelectCustomerBindingSource
        Me.cboCustomer.DisplayMember = "CustomerName"
        Me.cboCustomer.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboCustomer.FormattingEnabled = True
        Me.cboCustomer.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cboCustomer.Location = New System.Drawing.Point(372, 28)
        Me.cboCustomer.MaxDropDownItems = 16
        Me.cboCustomer.MaxLength = 32
        Me.cboCustomer.Name = "cboCustomer"
        Me.cboCustomer.Size = New System.Drawing.Size(235, 24)
        Me.cboCustomer.TabIndex = 30
        Me.cboCustomer.ValueMember = "CustomerCD"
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
        'cboProduct
        '
        Me.cboProduct.DataSource = Me.SelectProductBindingSource
        Me.cboProduct.DisplayMember = "ProductName"
        Me.cboProduct.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboProduct.FormattingEnabled = True
        Me.cboProduct.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cboProduct.Location = New System.Drawing.Point(372, 65)
        Me.cboProduct.MaxDropDownItems = 16
        Me.cboProduct.MaxLength = 32
        Me.cboProduct.Name = "cboProduct"
        Me.cboProduct.Size = New System.Drawing.Size(235, 24)
        Me.cboProduct.TabIndex = 60
        Me.cboProduct.ValueMember = "ProductCD"
        '
        'SelectProductBindingSource
        '
        Me.SelectProductBindingSource.DataMember = "SelectProduct"
        Me.SelectProductBindingSource.DataSource = Me.DsMstProduct
        '
        'DsMstProduct
        '
        Me.DsMstProduct.DataSetName = "DsMstProduct"
        Me.DsMstProduct.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SalesHistoryTableAdapter
        '
        Me.SalesHistoryTableAdapter.ClearBeforeFill = True
        '
        'SelectCustomerTableAdapter
        '
        Me.SelectCustomerTableAdapter.ClearBeforeFill = True
        '
        'SelectProductTableAdapter
        '
        Me.SelectProductTableAdapter.ClearBeforeFill = True
        '
        'SelectProductCategoryTableAdapter
        '
        Me.SelectProductCategoryTableAdapter.ClearBeforeFill = True
        '
        'cboCustomerGrpCD
        '
        Me.cboCustomerGrpCD.DataSource = Me.CustomerGrpSelectBindingSource
        Me.cboCustomerGrpCD.DisplayMember = "CustomerGrpName"
        Me.cboCustomerGrpCD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCustomerGrpCD.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboCustomerGrpCD.FormattingEnabled = True
        Me.cboCustomerGrpCD.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboCustomerGrpCD.Location = New System.Drawing.Point(707, 28)
        Me.cboCustomerGrpCD.Name = "cboCustomerGrpCD"
        Me.cboCustomerGrpCD.Size = New System.Drawing.Size(121, 24)
        Me.cboCustomerGrpCD.TabIndex = 40
        Me.cboCustomerGrpCD.ValueMember = "CustomerGrpCD"
        '
        'CustomerGrpSelectBindingSource
        '
        Me.CustomerGrpSelectBindingSource.DataMember = "CustomerGrp_Select"
        Me.CustomerGrpSelectBindingSource.DataSource = Me.DsMstCustomerGrp
        '
        'DsMstCustomerGrp
        '
        Me.DsMstCustomerGrp.DataSetName = "DsMstCustomerGrp"
        Me.DsMstCustomerGrp.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblCustomerGrp
        '
        Me.lblCustomerGrp.AutoSize = True
        Me.lblCustomerGrp.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomerGrp.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCustomerGrp.Location = New System.Drawing.Point(613, 31)
        Me.lblCustomerGrp.Name = "lblCustomerGrp"
        Me.lblCustomerGrp.Size = New System.Drawing.Size(88, 16)
        Me.lblCustomerGrp.TabIndex = 92
        Me.lblCustomerGrp.Text = "得意先区分"
        '
        'CustomerGrp_SelectTableAdapter
        '
        Me.CustomerGrp_SelectTableAdapter.ClearBeforeFill = True
        '
        'grpSearchCondition
        '
        Me.grpSearchCondition.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpSearchCondition.BackColor = System.Drawing.Color.Transparent
        Me.grpSearchCondition.Controls.Add(Me.btnSearch)
        Me.grpSearchCondition.Controls.Add(Me.lblDate)
        Me.grpSearchCondition.Controls.Add(Me.cboProduct)
        Me.grpSearchCondition.Controls.Add(Me.cboCustomerGrpCD)
        Me.grpSearchCondition.Controls.Add(Me.lblCustomerGrp)
        Me.grpSearchCondition.Controls.Add(Me.txtDateFrom)
        Me.grpSearchCondition.Controls.Add(Me.lblProductName)
        Me.grpSearchCondition.Controls.Add(Me.lblDateFromTo)
        Me.grpSearchCondition.Controls.Add(Me.txtDateTo)
        Me.grpSearchCondition.Controls.Add(Me.cboProductCategory)
        Me.grpSearchCondition.Controls.Add(Me.cboCustomer)
        Me.grpSearchCondition.Controls.Add(Me.lblProductCategory)
        Me.grpSearchCondition.Controls.Add(Me.lblCustomer)
        Me.grpSearchCondition.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.grpSearchCondition.Location = New System.Drawing.Point(12, 12)
        Me.grpSearchCondition.Name = "grpSearchCondition"
        Me.grpSearchCondition.Size = New System.Drawing.Size(868, 100)
        Me.grpSearchCondition.TabIndex = 10
        Me.grpSearchCondition.TabStop = False
        Me.grpSearchCondition.Text = "検索条件"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.BackColor = System.Drawing.SystemColors.Control
        Me.btnPrint.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(12, 526)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 35)
        Me.btnPrint.TabIndex = 85
        Me.btnPrint.Text = "印刷"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'grdSalesHistory_SalesNo
        '
        Me.grdSalesHistory_SalesNo.DataPropertyName = "SalesNo"
        Me.grdSalesHistory_SalesNo.Frozen = True
        Me.grdSalesHistory_SalesNo.HeaderText = "SalesNo"
        Me.grdSalesHistory_SalesNo.Name = "grdSalesHistory_SalesNo"
        Me.grdSalesHistory_SalesNo.ReadOnly = True
        Me.grdSalesHistory_SalesNo.Visible = False
        '
        'grdSalesHistory_SalesDate
        '
        Me.grdSalesHistory_SalesDate.DataPropertyName = "SalesDate"
        DataGridViewCellStyle1.Format = "d"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.grdSalesHistory_SalesDate.DefaultCellStyle = DataGridViewCellStyle1
        Me.grdSalesHistory_SalesDate.Frozen = True
        Me.grdSalesHistory_SalesDate.HeaderText = "売上日"
        Me.grdSalesHistory_SalesDate.Name = "grdSalesHistory_SalesDate"
        Me.grdSalesHistory_SalesDate.ReadOnly = True
        Me.grdSalesHistory_SalesDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSalesHistory_SalesDate.Width = 80
        '
        'grdSalesHistory_CustomerCD
        '
        Me.grdSalesHistory_CustomerCD.DataPropertyName = "CustomerCD"
        Me.grdSalesHistory_CustomerCD.Frozen = True
        Me.grdSalesHistory_CustomerCD.HeaderText = "得意先CD"
        Me.grdSalesHistory_CustomerCD.Name = "grdSalesHistory_CustomerCD"
        Me.grdSalesHistory_CustomerCD.ReadOnly = True
        Me.grdSalesHistory_CustomerCD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSalesHistory_CustomerCD.Visible = False
        Me.grdSalesHistory_CustomerCD.Width = 65
        '
        'grdSalesHistory_CustomerName
        '
        Me.grdSalesHistory_CustomerName.DataPropertyName = "CustomerName"
        Me.grdSalesHistory_CustomerName.Frozen = True
        Me.grdSalesHistory_CustomerName.HeaderText = "得意先名"
        Me.grdSalesHistory_CustomerName.Name = "grdSalesHistory_CustomerName"
        Me.grdSalesHistory_CustomerName.ReadOnly = True
        Me.grdSalesHistory_CustomerName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSalesHistory_CustomerName.Width = 80
        '
        'grdSalesHistory_ProductCategoryCD
        '
        Me.grdSalesHistory_ProductCategoryCD.DataPropertyName = "ProductCategoryCD"
        Me.grdSalesHistory_ProductCategoryCD.HeaderText = "ProductCategoryCD"
        Me.grdSalesHistory_ProductCategoryCD.Name = "grdSalesHistory_ProductCategoryCD"
        Me.grdSalesHistory_ProductCategoryCD.ReadOnly = True
        Me.grdSalesHistory_ProductCategoryCD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSalesHistory_ProductCategoryCD.Visible = False
        '
        'grdSalesHistory_ProductCategoryName
        '
        Me.grdSalesHistory_ProductCategoryName.DataPropertyName = "ProductCategoryName"
        Me.grdSalesHistory_ProductCategoryName.Frozen = True
        Me.grdSalesHistory_ProductCategoryName.HeaderText = "商品区分"
        Me.grdSalesHistory_ProductCategoryName.Name = "grdSalesHistory_ProductCategoryName"
        Me.grdSalesHistory_ProductCategoryName.ReadOnly = True
        Me.grdSalesHistory_ProductCategoryName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSalesHistory_ProductCategoryName.Visible = False
        Me.grdSalesHistory_ProductCategoryName.Width = 80
        '
        'grdSalesHistory_ProductCD
        '
        Me.grdSalesHistory_ProductCD.DataPropertyName = "ProductCD"
        Me.grdSalesHistory_ProductCD.Frozen = True
        Me.grdSalesHistory_ProductCD.HeaderText = "商品CD"
        Me.grdSalesHistory_ProductCD.Name = "grdSalesHistory_ProductCD"
        Me.grdSalesHistory_ProductCD.ReadOnly = True
        Me.grdSalesHistory_ProductCD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSalesHistory_ProductCD.Visible = False
        Me.grdSalesHistory_ProductCD.Width = 65
        '
        'grdSalesHistory_ProductName
        '
        Me.grdSalesHistory_ProductName.DataPropertyName = "ProductName"
        Me.grdSalesHistory_ProductName.Frozen = True
        Me.grdSalesHistory_ProductName.HeaderText = "商品名"
        Me.grdSalesHistory_ProductName.Name = "grdSalesHistory_ProductName"
        Me.grdSalesHistory_ProductName.ReadOnly = True
        Me.grdSalesHistory_ProductName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'grdSalesHistory_Suu
        '
        Me.grdSalesHistory_Suu.DataPropertyName = "Suu"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "#,0.##"
        Me.grdSalesHistory_Suu.DefaultCellStyle = DataGridViewCellStyle8
        Me.grdSalesHistory_Suu.Frozen = True
        Me.grdSalesHistory_Suu.HeaderText = "数量"
        Me.grdSalesHistory_Suu.Name = "grdSalesHistory_Suu"
        Me.grdSalesHistory_Suu.ReadOnly = True
        Me.grdSalesHistory_Suu.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSalesHistory_Suu.Width = 55
        '
        'grdSalesHistory_Unit
        '
        Me.grdSalesHistory_Unit.DataPropertyName = "Unit"
        Me.grdSalesHistory_Unit.Frozen = True
        Me.grdSalesHistory_Unit.HeaderText = "単位"
        Me.grdSalesHistory_Unit.Name = "grdSalesHistory_Unit"
        Me.grdSalesHistory_Unit.ReadOnly = True
        Me.grdSalesHistory_Unit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSalesHistory_Unit.Width = 55
        '
        'grdSalesHistory_UnitCostPrice
        '
        Me.grdSalesHistory_UnitCostPrice.DataPropertyName = "UnitCostPrice"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "#,0.##"
        Me.grdSalesHistory_UnitCostPrice.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdSalesHistory_UnitCostPrice.Frozen = True
        Me.grdSalesHistory_UnitCostPrice.HeaderText = "原単価"
        Me.grdSalesHistory_UnitCostPrice.Name = "grdSalesHistory_UnitCostPrice"
        Me.grdSalesHistory_UnitCostPrice.ReadOnly = True
        Me.grdSalesHistory_UnitCostPrice.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSalesHistory_UnitCostPrice.Width = 65
        '
        'grdSalesHistory_CostPrice
        '
        Me.grdSalesHistory_CostPrice.DataPropertyName = "CostPrice"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N0"
        Me.grdSalesHistory_CostPrice.DefaultCellStyle = DataGridViewCellStyle3
        Me.grdSalesHistory_CostPrice.Frozen = True
        Me.grdSalesHistory_CostPrice.HeaderText = "原価金額"
        Me.grdSalesHistory_CostPrice.Name = "grdSalesHistory_CostPrice"
        Me.grdSalesHistory_CostPrice.ReadOnly = True
        Me.grdSalesHistory_CostPrice.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSalesHistory_CostPrice.Width = 80
        '
        'grdSalesHistory_UnitPrice
        '
        Me.grdSalesHistory_UnitPrice.DataPropertyName = "UnitPrice"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "#,0.##"
        Me.grdSalesHistory_UnitPrice.DefaultCellStyle = DataGridViewCellStyle4
        Me.grdSalesHistory_UnitPrice.Frozen = True
        Me.grdSalesHistory_UnitPrice.HeaderText = "単価"
        Me.grdSalesHistory_UnitPrice.Name = "grdSalesHistory_UnitPrice"
        Me.grdSalesHistory_UnitPrice.ReadOnly = True
        Me.grdSalesHistory_UnitPrice.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSalesHistory_UnitPrice.Width = 55
        '
        'grdSalesHistory_Price
        '
        Me.grdSalesHistory_Price.DataPropertyName = "Price"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N0"
        Me.grdSalesHistory_Price.DefaultCellStyle = DataGridViewCellStyle5
        Me.grdSalesHistory_Price.Frozen = True
        Me.grdSalesHistory_Price.HeaderText = "金額"
        Me.grdSalesHistory_Price.Name = "grdSalesHistory_Price"
        Me.grdSalesHistory_Price.ReadOnly = True
        Me.grdSalesHistory_Price.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSalesHistory_Price.Width = 80
        '
        'grdSalesHistory_GrossProfit
        '
        Me.grdSalesHistory_GrossProfit.DataPropertyName = "GrossProfit"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N0"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.grdSalesHistory_GrossProfit.DefaultCellStyle = DataGridViewCellStyle6
        Me.grdSalesHistory_GrossProfit.HeaderText = "粗利益"
        Me.grdSalesHistory_GrossProfit.Name = "grdSalesHistory_GrossProfit"
        Me.grdSalesHistory_GrossProfit.ReadOnly = True
        Me.grdSalesHistory_GrossProfit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdSalesHistory_GrossProfit.Width = 80
        '
        'grdSalesHistory_Edit
        '
        Me.grdSalesHistory_Edit.HeaderText = ""
        Me.grdSalesHistory_Edit.Name = "grdSalesHistory_Edit"
        Me.grdSalesHistory_Edit.ReadOnly = True
        Me.grdSalesHistory_Edit.Text = "伝票表示"
        Me.grdSalesHistory_Edit.UseColumnTextForButtonValue = True
        Me.grdSalesHistory_Edit.Width = 60
        '
        'FrmSalesHistory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(892, 573)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.grpSearchCondition)
        Me.Controls.Add(Me.lblTotal1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.grdSalesHistory)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(900, 550)
        Me.Name = "FrmSalesHistory"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "販売履歴"
        CType(Me.SelectProductCategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstProductCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdSalesHistory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsSalesHistory.ResumeLayout(False)
        CType(Me.SalesHistoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsSalesHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectCustomerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectProductBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstProduct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerGrpSelectBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstCustomerGrp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSearchCondition.ResumeLayout(False)
        Me.grpSearchCondition.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents lblProductName As System.Windows.Forms.Label
    Friend WithEvents cboProductCategory As System.Windows.Forms.ComboBox
    Friend WithEvents lblProductCategory As System.Windows.Forms.Label
    Friend WithEvents lblCustomer As System.Windows.Forms.Label
    Friend WithEvents txtDateTo As System.Windows.Forms.TextBox
    Friend WithEvents lblDateFromTo As System.Windows.Forms.Label
    Friend WithEvents txtDateFrom As System.Windows.Forms.TextBox
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents grdSalesHistory As System.Windows.Forms.DataGridView
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents SalesHistoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsSalesHistory As solnetor.DsSalesHistory
    Friend WithEvents SalesHistoryTableAdapter As solnetor.DsSalesHistoryTableAdapters.SalesHistoryTableAdapter
    Friend WithEvents lblTotal1 As System.Windows.Forms.Label
    Friend WithEvents cboCustomer As System.Windows.Forms.ComboBox
    Friend WithEvents cboProduct As System.Windows.Forms.ComboBox
    Friend WithEvents SelectCustomerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsMstCustomer As solnetor.DsMstCustomer
    Friend WithEvents SelectCustomerTableAdapter As solnetor.DsMstCustomerTableAdapters.SelectCustomerTableAdapter
    Friend WithEvents DsMstProduct As solnetor.DsMstProduct
    Friend WithEvents SelectProductBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SelectProductTableAdapter As solnetor.DsMstProductTableAdapters.SelectProductTableAdapter
    Friend WithEvents DsMstProductCategory As solnetor.DsMstProductCategory
    Friend WithEvents SelectProductCategoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SelectProductCategoryTableAdapter As solnetor.DsMstProductCategoryTableAdapters.SelectProductCategoryTableAdapter
    Friend WithEvents cboCustomerGrpCD As System.Windows.Forms.ComboBox
    Friend WithEvents lblCustomerGrp As System.Windows.Forms.Label
    Friend WithEvents DsMstCustomerGrp As solnetor.DsMstCustomerGrp
    Friend WithEvents CustomerGrpSelectBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomerGrp_SelectTableAdapter As solnetor.DsMstCustomerGrpTableAdapters.CustomerGrp_SelectTableAdapter
    Friend WithEvents cmsSalesHistory As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents grpSearchCondition As System.Windows.Forms.GroupBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents grdSalesHistory_SalesNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSalesHistory_SalesDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSalesHistory_CustomerCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSalesHistory_CustomerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSalesHistory_ProductCategoryCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSalesHistory_ProductCategoryName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSalesHistory_ProductCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSalesHistory_ProductName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSalesHistory_Suu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSalesHistory_Unit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSalesHistory_UnitCostPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSalesHistory_CostPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSalesHistory_UnitPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSalesHistory_Price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSalesHistory_GrossProfit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSalesHistory_Edit As System.Windows.Forms.DataGridViewButtonColumn
End Class
