<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTotalAcCustomer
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTotalAcCustomer))
        Me.lblTotal1 = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnSearch = New System.Windows.Forms.Button
        Me.txtProductName = New System.Windows.Forms.TextBox
        Me.lblProductName = New System.Windows.Forms.Label
        Me.cboProductCategory = New System.Windows.Forms.ComboBox
        Me.SelectProductCategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMstProductCategory = New solnetor.DsMstProductCategory
        Me.lblProductCategory = New System.Windows.Forms.Label
        Me.txtCustomer = New System.Windows.Forms.TextBox
        Me.lblCustomer = New System.Windows.Forms.Label
        Me.txtDateTo = New System.Windows.Forms.TextBox
        Me.lblDateFromTo = New System.Windows.Forms.Label
        Me.txtDateFrom = New System.Windows.Forms.TextBox
        Me.lblDate = New System.Windows.Forms.Label
        Me.grdTotal = New System.Windows.Forms.DataGridView
        Me.grdTotal_CustomerGrpCD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdTotal_CustomerGrpName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdTotal_CustomerCD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdTotal_CustomerName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdTotal_SumCostPrice = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdTotal_SumPrice = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdTotal_GrossProfit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdTotal_Detail = New System.Windows.Forms.DataGridViewButtonColumn
        Me.grdTotal_TotalAcProducts = New System.Windows.Forms.DataGridViewButtonColumn
        Me.cmsTotal = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.TotalAcCustomerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsTotalAcCustomer = New solnetor.DsTotalAcCustomer
        Me.TotalAcCustomerTableAdapter = New solnetor.DsTotalAcCustomerTableAdapters.TotalAcCustomerTableAdapter
        Me.SelectProductCategoryTableAdapter = New solnetor.DsMstProductCategoryTableAdapters.SelectProductCategoryTableAdapter
        Me.cboCustomerGrpCD = New System.Windows.Forms.ComboBox
        Me.CustomerGrpSelectBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMstCustomerGrp = New solnetor.DsMstCustomerGrp
        Me.lblCustomerGrp = New System.Windows.Forms.Label
        Me.CustomerGrp_SelectTableAdapter = New solnetor.DsMstCustomerGrpTableAdapters.CustomerGrp_SelectTableAdapter
        Me.grpSearchCondition = New System.Windows.Forms.GroupBox
        Me.btnPrint = New System.Windows.Forms.Button
        CType(Me.SelectProductCategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstProductCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsTotal.SuspendLayout()
        CType(Me.TotalAcCustomerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTotalAcCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomerGrpSelectBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstCustomerGrp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSearchCondition.SuspendLayout()
        Me.SuspendLayout()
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
        Me.lblTotal1.TabIndex = 98
        Me.lblTotal1.Text = "原価合計: \xxx,xxx.-　　売上合計: \xxxx,xxxx.-　　粗利合計: \xxxx,xxxx.-"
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
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.BackColor = System.Drawing.SystemColors.Control
        Me.btnSearch.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSearch.Location = New System.Drawing.Point(787, 57)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 35)
        Me.btnSearch.TabIndex = 70
        Me.btnSearch.Text = "検索"
        Me.btnSearch.UseVisualStyleBackColor = False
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
        'lblProductName
        '
        Me.lblProductName.AutoSize = True
        Me.lblProductName.BackColor = System.Drawing.Color.Transparent
        Me.lblProductName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblProductName.Location = New System.Drawing.Point(310, 66)
        Me.lblProductName.Name = "lblProductName"
        Me.lblProductName.Size = New System.Drawing.Size(56, 16)
        Me.lblProductName.TabIndex = 93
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
        Me.lblProductCategory.TabIndex = 92
        Me.lblProductCategory.Text = "商品区分"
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
        'lblCustomer
        '
        Me.lblCustomer.AutoSize = True
        Me.lblCustomer.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomer.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCustomer.Location = New System.Drawing.Point(310, 31)
        Me.lblCustomer.Name = "lblCustomer"
        Me.lblCustomer.Size = New System.Drawing.Size(56, 16)
        Me.lblCustomer.TabIndex = 88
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
        Me.lblDateFromTo.TabIndex = 87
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
        Me.lblDate.TabIndex = 86
        Me.lblDate.Text = "売上日"
        '
        'grdTotal
        '
        Me.grdTotal.AllowUserToAddRows = False
        Me.grdTotal.AllowUserToDeleteRows = False
        Me.grdTotal.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdTotal.AutoGenerateColumns = False
        Me.grdTotal.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.grdTotal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdTotal.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdTotal_CustomerGrpCD, Me.grdTotal_CustomerGrpName, Me.grdTotal_CustomerCD, Me.grdTotal_CustomerName, Me.grdTotal_SumCostPrice, Me.grdTotal_SumPrice, Me.grdTotal_GrossProfit, Me.grdTotal_Detail, Me.grdTotal_TotalAcProducts})
        Me.grdTotal.ContextMenuStrip = Me.cmsTotal
        Me.grdTotal.DataSource = Me.TotalAcCustomerBindingSource
        Me.grdTotal.Location = New System.Drawing.Point(12, 118)
        Me.grdTotal.Name = "grdTotal"
        Me.grdTotal.ReadOnly = True
        Me.grdTotal.RowTemplate.Height = 21
        Me.grdTotal.Size = New System.Drawing.Size(868, 402)
        Me.grdTotal.TabIndex = 80
        '
        'grdTotal_CustomerGrpCD
        '
        Me.grdTotal_CustomerGrpCD.DataPropertyName = "CustomerGrpCD"
        Me.grdTotal_CustomerGrpCD.HeaderText = "CustomerGrpCD"
        Me.grdTotal_CustomerGrpCD.Name = "grdTotal_CustomerGrpCD"
        Me.grdTotal_CustomerGrpCD.ReadOnly = True
        Me.grdTotal_CustomerGrpCD.Visible = False
        '
        'grdTotal_CustomerGrpName
        '
        Me.grdTotal_CustomerGrpName.DataPropertyName = "CustomerGrpName"
        Me.grdTotal_CustomerGrpName.HeaderText = "得意先区分"
        Me.grdTotal_CustomerGrpName.Name = "grdTotal_CustomerGrpName"
        Me.grdTotal_CustomerGrpName.ReadOnly = True
        Me.grdTotal_CustomerGrpName.Width = 90
        '
        'grdTotal_CustomerCD
        '
        Me.grdTotal_CustomerCD.DataPropertyName = "CustomerCD"
        Me.grdTotal_CustomerCD.HeaderText = "CustomerCD"
        Me.grdTotal_CustomerCD.Name = "grdTotal_CustomerCD"
        Me.grdTotal_CustomerCD.ReadOnly = True
        Me.grdTotal_CustomerCD.Visible = False
        Me.grdTotal_CustomerCD.Width = 70
        '
        'grdTotal_CustomerName
        '
        Me.grdTotal_CustomerName.DataPropertyName = "CustomerName"
        Me.grdTotal_CustomerName.HeaderText = "得意先"
        Me.grdTotal_CustomerName.Name = "grdTotal_CustomerName"
        Me.grdTotal_CustomerName.ReadOnly = True
        '
        'grdTotal_SumCostPrice
        '
        Me.grdTotal_SumCostPrice.DataPropertyName = "SumCostPrice"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N0"
        Me.grdTotal_SumCostPrice.DefaultCellStyle = DataGridViewCellStyle1
        Me.grdTotal_SumCostPrice.HeaderText = "原価金額"
        Me.grdTotal_SumCostPrice.Name = "grdTotal_SumCostPrice"
        Me.grdTotal_SumCostPrice.ReadOnly = True
        Me.grdTotal_SumCostPrice.Width = 80
        '
        'grdTotal_SumPrice
        '
        Me.grdTotal_SumPrice.DataPropertyName = "SumPrice"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N0"
        Me.grdTotal_SumPrice.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdTotal_SumPrice.HeaderText = "売上金額"
        Me.grdTotal_SumPrice.Name = "grdTotal_SumPrice"
        Me.grdTotal_SumPrice.ReadOnly = True
        Me.grdTotal_SumPrice.Width = 80
        '
        'grdTotal_GrossProfit
        '
        Me.grdTotal_GrossProfit.DataPropertyName = "GrossProfit"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N0"
        Me.grdTotal_GrossProfit.DefaultCellStyle = DataGridViewCellStyle3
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
        'grdTotal_TotalAcProducts
        '
        Me.grdTotal_TotalAcProducts.HeaderText = ""
        Me.grdTotal_TotalAcProducts.Name = "grdTotal_TotalAcProducts"
        Me.grdTotal_TotalAcProducts.ReadOnly = True
        Me.grdTotal_TotalAcProducts.Text = "商品別売上集計"
        Me.grdTotal_TotalAcProducts.UseColumnTextForButtonValue = True
        '
        'cmsTotal
        '
        Me.cmsTotal.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmCopy})
        Me.cmsTotal.Name = "ContextMenuStrip1"
        Me.cmsTotal.Size = New System.Drawing.Size(98, 26)
        '
        'tsmCopy
        '
        Me.tsmCopy.Name = "tsmCopy"
        Me.tsmCopy.Size = New System.Drawing.Size(97, 22)
        Me.tsmCopy.Text = "コピー"
        '
        'TotalAcCustomerBindingSource
        '
        Me.TotalAcCustomerBindingSource.DataMember = "TotalAcCustomer"
        Me.TotalAcCustomerBindingSource.DataSource = Me.DsTotalAcCustomer
        '
        'DsTotalAcCustomer
        '
        Me.DsTotalAcCustomer.DataSetName = "DsTotalAcCustomer"
        Me.DsTotalAcCustomer.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TotalAcCustomerTableAdapter
        '
        Me.TotalAcCustomerTableAdapter.ClearBeforeFill = True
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
        Me.lblCustomerGrp.TabIndex = 100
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
        Me.grpSearchCondition.Controls.Add(Me.txtCustomer)
        Me.grpSearchCondition.Controls.Add(Me.cboCustomerGrpCD)
        Me.grpSearchCondition.Controls.Add(Me.lblCustomerGrp)
        Me.grpSearchCondition.Controls.Add(Me.txtProductName)
        Me.grpSearchCondition.Controls.Add(Me.lblProductName)
        Me.grpSearchCondition.Controls.Add(Me.lblDate)
        Me.grpSearchCondition.Controls.Add(Me.txtDateFrom)
        Me.grpSearchCondition.Controls.Add(Me.cboProductCategory)
        Me.grpSearchCondition.Controls.Add(Me.lblProductCategory)
        Me.grpSearchCondition.Controls.Add(Me.lblDateFromTo)
        Me.grpSearchCondition.Controls.Add(Me.txtDateTo)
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
        Me.btnPrint.TabIndex = 99
        Me.btnPrint.Text = "印刷"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'FrmTotalAcCustomer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(892, 573)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.grpSearchCondition)
        Me.Controls.Add(Me.lblTotal1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.grdTotal)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(900, 550)
        Me.Name = "FrmTotalAcCustomer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "得意先別売上集計表"
        CType(Me.SelectProductCategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstProductCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsTotal.ResumeLayout(False)
        CType(Me.TotalAcCustomerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTotalAcCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomerGrpSelectBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstCustomerGrp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSearchCondition.ResumeLayout(False)
        Me.grpSearchCondition.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTotal1 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents txtProductName As System.Windows.Forms.TextBox
    Friend WithEvents lblProductName As System.Windows.Forms.Label
    Friend WithEvents cboProductCategory As System.Windows.Forms.ComboBox
    Friend WithEvents lblProductCategory As System.Windows.Forms.Label
    Friend WithEvents txtCustomer As System.Windows.Forms.TextBox
    Friend WithEvents lblCustomer As System.Windows.Forms.Label
    Friend WithEvents txtDateTo As System.Windows.Forms.TextBox
    Friend WithEvents lblDateFromTo As System.Windows.Forms.Label
    Friend WithEvents txtDateFrom As System.Windows.Forms.TextBox
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents grdTotal As System.Windows.Forms.DataGridView
    Friend WithEvents TotalAcCustomerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsTotalAcCustomer As solnetor.DsTotalAcCustomer
    Friend WithEvents TotalAcCustomerTableAdapter As solnetor.DsTotalAcCustomerTableAdapters.TotalAcCustomerTableAdapter
    Friend WithEvents DsMstProductCategory As solnetor.DsMstProductCategory
    Friend WithEvents SelectProductCategoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SelectProductCategoryTableAdapter As solnetor.DsMstProductCategoryTableAdapters.SelectProductCategoryTableAdapter
    Friend WithEvents cboCustomerGrpCD As System.Windows.Forms.ComboBox
    Friend WithEvents lblCustomerGrp As System.Windows.Forms.Label
    Friend WithEvents grdTotal_CustomerGrpCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdTotal_CustomerGrpName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdTotal_CustomerCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdTotal_CustomerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdTotal_SumCostPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdTotal_SumPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdTotal_GrossProfit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdTotal_Detail As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents grdTotal_TotalAcProducts As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents DsMstCustomerGrp As solnetor.DsMstCustomerGrp
    Friend WithEvents CustomerGrpSelectBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomerGrp_SelectTableAdapter As solnetor.DsMstCustomerGrpTableAdapters.CustomerGrp_SelectTableAdapter
    Friend WithEvents cmsTotal As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents grpSearchCondition As System.Windows.Forms.GroupBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
End Class
