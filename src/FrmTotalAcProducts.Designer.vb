<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTotalAcProducts
    Inherits System.Windows.Forms.Form

    'Form は Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTotalAcProducts))
        Me.grdTotal = New System.Windows.Forms.DataGridView()
        Me.cmsTotal = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.TotalAcProductsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsTotalAcProducts = New solnetor.DsTotalAcProducts()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.txtDateFrom = New System.Windows.Forms.TextBox()
        Me.lblDateFromTo = New System.Windows.Forms.Label()
        Me.txtDateTo = New System.Windows.Forms.TextBox()
        Me.lblCustomer = New System.Windows.Forms.Label()
        Me.txtCustomer = New System.Windows.Forms.TextBox()
        Me.lblProductCategory = New System.Windows.Forms.Label()
        Me.cboProductCategory = New System.Windows.Forms.ComboBox()
        Me.SelectProductCategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMstProductCategory = New solnetor.DsMstProductCategory()
        Me.lblProductName = New System.Windows.Forms.Label()
        Me.txtProductName = New System.Windows.Forms.TextBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.SelectProductCategoryTableAdapter = New solnetor.DsMstProductCategoryTableAdapters.SelectProductCategoryTableAdapter()
        Me.TotalAcProductsTableAdapter = New solnetor.DsTotalAcProductsTableAdapters.TotalAcProductsTableAdapter()
        Me.lblTotal1 = New System.Windows.Forms.Label()
        Me.cboCustomerGrpCD = New System.Windows.Forms.ComboBox()
        Me.CustomerGrpSelectBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMstCustomerGrp = New solnetor.DsMstCustomerGrp()
        Me.lblCustomerGrp = New System.Windows.Forms.Label()
        Me.CustomerGrp_SelectTableAdapter = New solnetor.DsMstCustomerGrpTableAdapters.CustomerGrp_SelectTableAdapter()
        Me.grpSearchCondition = New System.Windows.Forms.GroupBox()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.grdTotal_ProductCategoryCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdTotal_ProductCategoryName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdTotal_ProductCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdTotal_ProductName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdTotal_SumSuu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdTotal_SumCostPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdTotal_SumPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdTotal_GrossProfit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdTotal_Detail = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.grdTotal_TotalAcCustomer = New System.Windows.Forms.DataGridViewButtonColumn()
        CType(Me.grdTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsTotal.SuspendLayout()
        CType(Me.TotalAcProductsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTotalAcProducts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectProductCategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstProductCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerGrpSelectBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstCustomerGrp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSearchCondition.SuspendLayout()
        Me.SuspendLayout()
        '
        'grdTotal
        '
        Me.grdTotal.AllowUserToAddRows = False
        Me.grdTotal.AllowUserToDeleteRows = False
        Me.grdTotal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdTotal.AutoGenerateColumns = False
        Me.grdTotal.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.grdTotal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdTotal.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdTotal_ProductCategoryCD, Me.grdTotal_ProductCategoryName, Me.grdTotal_ProductCD, Me.grdTotal_ProductName, Me.grdTotal_SumSuu, Me.grdTotal_SumCostPrice, Me.grdTotal_SumPrice, Me.grdTotal_GrossProfit, Me.grdTotal_Detail, Me.grdTotal_TotalAcCustomer})
        Me.grdTotal.ContextMenuStrip = Me.cmsTotal
        Me.grdTotal.DataSource = Me.TotalAcProductsBindingSource
        Me.grdTotal.Location = New System.Drawing.Point(12, 118)
        Me.grdTotal.Name = "grdTotal"
        Me.grdTotal.ReadOnly = True
        Me.grdTotal.RowTemplate.Height = 21
        Me.grdTotal.Size = New System.Drawing.Size(818, 402)
        Me.grdTotal.TabIndex = 80
        '
        'cmsTotal
        '
        Me.cmsTotal.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmCopy})
        Me.cmsTotal.Name = "cmsTotal"
        Me.cmsTotal.Size = New System.Drawing.Size(153, 48)
        '
        'tsmCopy
        '
        Me.tsmCopy.Name = "tsmCopy"
        Me.tsmCopy.Size = New System.Drawing.Size(152, 22)
        Me.tsmCopy.Text = "コピー"
        '
        'TotalAcProductsBindingSource
        '
        Me.TotalAcProductsBindingSource.DataMember = "TotalAcProducts"
        Me.TotalAcProductsBindingSource.DataSource = Me.DsTotalAcProducts
        '
        'DsTotalAcProducts
        '
        Me.DsTotalAcProducts.DataSetName = "DsTotalAcProducts"
        Me.DsTotalAcProducts.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.BackColor = System.Drawing.Color.Transparent
        Me.lblDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDate.Location = New System.Drawing.Point(6, 31)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(56, 16)
        Me.lblDate.TabIndex = 1
        Me.lblDate.Text = "売上日"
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
        'lblDateFromTo
        '
        Me.lblDateFromTo.AutoSize = True
        Me.lblDateFromTo.BackColor = System.Drawing.Color.Transparent
        Me.lblDateFromTo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDateFromTo.Location = New System.Drawing.Point(174, 31)
        Me.lblDateFromTo.Name = "lblDateFromTo"
        Me.lblDateFromTo.Size = New System.Drawing.Size(24, 16)
        Me.lblDateFromTo.TabIndex = 3
        Me.lblDateFromTo.Text = "～"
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
        'lblCustomer
        '
        Me.lblCustomer.AutoSize = True
        Me.lblCustomer.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomer.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCustomer.Location = New System.Drawing.Point(310, 31)
        Me.lblCustomer.Name = "lblCustomer"
        Me.lblCustomer.Size = New System.Drawing.Size(56, 16)
        Me.lblCustomer.TabIndex = 5
        Me.lblCustomer.Text = "得意先"
        '
        'txtCustomer
        '
        Me.txtCustomer.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCustomer.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtCustomer.Location = New System.Drawing.Point(372, 28)
        Me.txtCustomer.MaxLength = 50
        Me.txtCustomer.Name = "txtCustomer"
        Me.txtCustomer.Size = New System.Drawing.Size(200, 23)
        Me.txtCustomer.TabIndex = 30
        '
        'lblProductCategory
        '
        Me.lblProductCategory.AutoSize = True
        Me.lblProductCategory.BackColor = System.Drawing.Color.Transparent
        Me.lblProductCategory.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblProductCategory.Location = New System.Drawing.Point(6, 66)
        Me.lblProductCategory.Name = "lblProductCategory"
        Me.lblProductCategory.Size = New System.Drawing.Size(72, 16)
        Me.lblProductCategory.TabIndex = 32
        Me.lblProductCategory.Text = "商品区分"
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
        'lblProductName
        '
        Me.lblProductName.AutoSize = True
        Me.lblProductName.BackColor = System.Drawing.Color.Transparent
        Me.lblProductName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblProductName.Location = New System.Drawing.Point(310, 66)
        Me.lblProductName.Name = "lblProductName"
        Me.lblProductName.Size = New System.Drawing.Size(56, 16)
        Me.lblProductName.TabIndex = 34
        Me.lblProductName.Text = "商品名"
        '
        'txtProductName
        '
        Me.txtProductName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProductName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtProductName.Location = New System.Drawing.Point(372, 63)
        Me.txtProductName.MaxLength = 50
        Me.txtProductName.Name = "txtProductName"
        Me.txtProductName.Size = New System.Drawing.Size(200, 23)
        Me.txtProductName.TabIndex = 60
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.BackColor = System.Drawing.SystemColors.Control
        Me.btnSearch.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSearch.Location = New System.Drawing.Point(737, 57)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 35)
        Me.btnSearch.TabIndex = 70
        Me.btnSearch.Text = "検索"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(755, 526)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 35)
        Me.btnClose.TabIndex = 90
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'SelectProductCategoryTableAdapter
        '
        Me.SelectProductCategoryTableAdapter.ClearBeforeFill = True
        '
        'TotalAcProductsTableAdapter
        '
        Me.TotalAcProductsTableAdapter.ClearBeforeFill = True
        '
        'lblTotal1
        '
        Me.lblTotal1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTotal1.AutoSize = True
        Me.lblTotal1.BackColor = System.Drawing.Color.Transparent
        Me.lblTotal1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotal1.Location = New System.Drawing.Point(163, 523)
        Me.lblTotal1.Name = "lblTotal1"
        Me.lblTotal1.Size = New System.Drawing.Size(471, 15)
        Me.lblTotal1.TabIndex = 84
        Me.lblTotal1.Text = "原価合計: \xxx,xxx.-　　売上合計: \xxxx,xxxx.-　　粗利合計: \xxxx,xxxx.-"
        '
        'cboCustomerGrpCD
        '
        Me.cboCustomerGrpCD.DataSource = Me.CustomerGrpSelectBindingSource
        Me.cboCustomerGrpCD.DisplayMember = "CustomerGrpName"
        Me.cboCustomerGrpCD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCustomerGrpCD.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboCustomerGrpCD.FormattingEnabled = True
        Me.cboCustomerGrpCD.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboCustomerGrpCD.Location = New System.Drawing.Point(672, 28)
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
        Me.lblCustomerGrp.Location = New System.Drawing.Point(578, 31)
        Me.lblCustomerGrp.Name = "lblCustomerGrp"
        Me.lblCustomerGrp.Size = New System.Drawing.Size(88, 16)
        Me.lblCustomerGrp.TabIndex = 94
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
        Me.grpSearchCondition.Controls.Add(Me.cboCustomerGrpCD)
        Me.grpSearchCondition.Controls.Add(Me.lblCustomerGrp)
        Me.grpSearchCondition.Controls.Add(Me.txtDateFrom)
        Me.grpSearchCondition.Controls.Add(Me.lblDateFromTo)
        Me.grpSearchCondition.Controls.Add(Me.txtDateTo)
        Me.grpSearchCondition.Controls.Add(Me.lblCustomer)
        Me.grpSearchCondition.Controls.Add(Me.txtProductName)
        Me.grpSearchCondition.Controls.Add(Me.txtCustomer)
        Me.grpSearchCondition.Controls.Add(Me.lblProductName)
        Me.grpSearchCondition.Controls.Add(Me.lblProductCategory)
        Me.grpSearchCondition.Controls.Add(Me.cboProductCategory)
        Me.grpSearchCondition.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.grpSearchCondition.Location = New System.Drawing.Point(12, 12)
        Me.grpSearchCondition.Name = "grpSearchCondition"
        Me.grpSearchCondition.Size = New System.Drawing.Size(818, 100)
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
        Me.btnPrint.TabIndex = 91
        Me.btnPrint.Text = "印刷"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'grdTotal_ProductCategoryCD
        '
        Me.grdTotal_ProductCategoryCD.DataPropertyName = "ProductCategoryCD"
        Me.grdTotal_ProductCategoryCD.HeaderText = "ProductCategoryCD"
        Me.grdTotal_ProductCategoryCD.Name = "grdTotal_ProductCategoryCD"
        Me.grdTotal_ProductCategoryCD.ReadOnly = True
        Me.grdTotal_ProductCategoryCD.Visible = False
        '
        'grdTotal_ProductCategoryName
        '
        Me.grdTotal_ProductCategoryName.DataPropertyName = "ProductCategoryName"
        Me.grdTotal_ProductCategoryName.HeaderText = "商品区分"
        Me.grdTotal_ProductCategoryName.Name = "grdTotal_ProductCategoryName"
        Me.grdTotal_ProductCategoryName.ReadOnly = True
        '
        'grdTotal_ProductCD
        '
        Me.grdTotal_ProductCD.DataPropertyName = "ProductCD"
        Me.grdTotal_ProductCD.HeaderText = "商品CD"
        Me.grdTotal_ProductCD.Name = "grdTotal_ProductCD"
        Me.grdTotal_ProductCD.ReadOnly = True
        Me.grdTotal_ProductCD.Width = 70
        '
        'grdTotal_ProductName
        '
        Me.grdTotal_ProductName.DataPropertyName = "ProductName"
        Me.grdTotal_ProductName.HeaderText = "商品名"
        Me.grdTotal_ProductName.Name = "grdTotal_ProductName"
        Me.grdTotal_ProductName.ReadOnly = True
        '
        'grdTotal_SumSuu
        '
        Me.grdTotal_SumSuu.DataPropertyName = "Sum_Suu"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "#,#.##"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.grdTotal_SumSuu.DefaultCellStyle = DataGridViewCellStyle1
        Me.grdTotal_SumSuu.HeaderText = "数量"
        Me.grdTotal_SumSuu.Name = "grdTotal_SumSuu"
        Me.grdTotal_SumSuu.ReadOnly = True
        Me.grdTotal_SumSuu.Width = 80
        '
        'grdTotal_SumCostPrice
        '
        Me.grdTotal_SumCostPrice.DataPropertyName = "Sum_CostPrice"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.grdTotal_SumCostPrice.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdTotal_SumCostPrice.HeaderText = "原価金額"
        Me.grdTotal_SumCostPrice.Name = "grdTotal_SumCostPrice"
        Me.grdTotal_SumCostPrice.ReadOnly = True
        Me.grdTotal_SumCostPrice.Width = 80
        '
        'grdTotal_SumPrice
        '
        Me.grdTotal_SumPrice.DataPropertyName = "Sum_Price"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.grdTotal_SumPrice.DefaultCellStyle = DataGridViewCellStyle3
        Me.grdTotal_SumPrice.HeaderText = "売上金額"
        Me.grdTotal_SumPrice.Name = "grdTotal_SumPrice"
        Me.grdTotal_SumPrice.ReadOnly = True
        Me.grdTotal_SumPrice.Width = 80
        '
        'grdTotal_GrossProfit
        '
        Me.grdTotal_GrossProfit.DataPropertyName = "GrossProfit"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N0"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.grdTotal_GrossProfit.DefaultCellStyle = DataGridViewCellStyle4
        Me.grdTotal_GrossProfit.HeaderText = "粗利益"
        Me.grdTotal_GrossProfit.Name = "grdTotal_GrossProfit"
        Me.grdTotal_GrossProfit.ReadOnly = True
        Me.grdTotal_GrossProfit.Width = 80
        '
        'grdTotal_Detail
        '
        Me.grdTotal_Detail.HeaderText = ""
        Me.grdTotal_Detail.Name = "grdTotal_Detail"
        Me.grdTotal_Detail.ReadOnly = True
        Me.grdTotal_Detail.Text = "明細"
        Me.grdTotal_Detail.UseColumnTextForButtonValue = True
        Me.grdTotal_Detail.Width = 40
        '
        'grdTotal_TotalAcCustomer
        '
        Me.grdTotal_TotalAcCustomer.HeaderText = ""
        Me.grdTotal_TotalAcCustomer.Name = "grdTotal_TotalAcCustomer"
        Me.grdTotal_TotalAcCustomer.ReadOnly = True
        Me.grdTotal_TotalAcCustomer.Text = "得意先別売上集計"
        Me.grdTotal_TotalAcCustomer.UseColumnTextForButtonValue = True
        Me.grdTotal_TotalAcCustomer.Width = 110
        '
        'FrmTotalAcProducts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(842, 573)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.grpSearchCondition)
        Me.Controls.Add(Me.lblTotal1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.grdTotal)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(850, 550)
        Me.Name = "FrmTotalAcProducts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "商品別売上集計表"
        CType(Me.grdTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsTotal.ResumeLayout(False)
        CType(Me.TotalAcProductsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTotalAcProducts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectProductCategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstProductCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerGrpSelectBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstCustomerGrp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSearchCondition.ResumeLayout(False)
        Me.grpSearchCondition.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdTotal As System.Windows.Forms.DataGridView
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents txtDateFrom As System.Windows.Forms.TextBox
    Friend WithEvents lblDateFromTo As System.Windows.Forms.Label
    Friend WithEvents txtDateTo As System.Windows.Forms.TextBox
    Friend WithEvents lblCustomer As System.Windows.Forms.Label
    Friend WithEvents txtCustomer As System.Windows.Forms.TextBox
    Friend WithEvents lblProductCategory As System.Windows.Forms.Label
    Friend WithEvents cboProductCategory As System.Windows.Forms.ComboBox
    Friend WithEvents lblProductName As System.Windows.Forms.Label
    Friend WithEvents txtProductName As System.Windows.Forms.TextBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents DsMstProductCategory As solnetor.DsMstProductCategory
    Friend WithEvents SelectProductCategoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SelectProductCategoryTableAdapter As solnetor.DsMstProductCategoryTableAdapters.SelectProductCategoryTableAdapter
    Friend WithEvents TotalAcProductsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsTotalAcProducts As solnetor.DsTotalAcProducts
    Friend WithEvents TotalAcProductsTableAdapter As solnetor.DsTotalAcProductsTableAdapters.TotalAcProductsTableAdapter
    Friend WithEvents lblTotal1 As System.Windows.Forms.Label
    Friend WithEvents cboCustomerGrpCD As System.Windows.Forms.ComboBox
    Friend WithEvents lblCustomerGrp As System.Windows.Forms.Label
    Friend WithEvents DsMstCustomerGrp As solnetor.DsMstCustomerGrp
    Friend WithEvents CustomerGrpSelectBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomerGrp_SelectTableAdapter As solnetor.DsMstCustomerGrpTableAdapters.CustomerGrp_SelectTableAdapter
    Friend WithEvents cmsTotal As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents grpSearchCondition As System.Windows.Forms.GroupBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents grdTotal_ProductCategoryCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdTotal_ProductCategoryName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdTotal_ProductCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdTotal_ProductName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdTotal_SumSuu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdTotal_SumCostPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdTotal_SumPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdTotal_GrossProfit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdTotal_Detail As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents grdTotal_TotalAcCustomer As System.Windows.Forms.DataGridViewButtonColumn
End Class
