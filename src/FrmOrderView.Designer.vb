<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmOrderView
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmOrderView))
        Me.grpSearchCondition = New System.Windows.Forms.GroupBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.cboStaff = New System.Windows.Forms.ComboBox()
        Me.DsMstStaff = New solnetor.DsMstStaff()
        Me.lblStaff = New System.Windows.Forms.Label()
        Me.txtDateFrom = New System.Windows.Forms.TextBox()
        Me.lblDateFromTo = New System.Windows.Forms.Label()
        Me.txtDateTo = New System.Windows.Forms.TextBox()
        Me.txtProductName = New System.Windows.Forms.TextBox()
        Me.lblProductName = New System.Windows.Forms.Label()
        Me.lblSupplierName = New System.Windows.Forms.Label()
        Me.txtSupplierName = New System.Windows.Forms.TextBox()
        Me.btnAddNew = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.grdOrder = New solnetor.ClsDataGridView()
        Me.cmsOrderView = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.OrderViewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsOrder = New solnetor.DsOrder()
        Me.OrderViewTableAdapter = New solnetor.DsOrderTableAdapters.OrderViewTableAdapter()
        Me.grdOrder_OrderNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdOrder_OrderDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdOrder_SupplierName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdOrder_Subject = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdOrder_SupplierCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdOrder_ContactFor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdOrder_Honorific = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdOrder_StaffCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdOrder_Note = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdOrder_Price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdOrder_Tax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdOrder_TotalPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdOrder_EstimateNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdOrder_TaxRate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdOrder_StaffName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdOrder_Edit = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.grpSearchCondition.SuspendLayout()
        CType(Me.DsMstStaff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsOrderView.SuspendLayout()
        CType(Me.OrderViewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsOrder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpSearchCondition
        '
        Me.grpSearchCondition.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpSearchCondition.BackColor = System.Drawing.Color.Transparent
        Me.grpSearchCondition.Controls.Add(Me.btnSearch)
        Me.grpSearchCondition.Controls.Add(Me.lblDate)
        Me.grpSearchCondition.Controls.Add(Me.cboStaff)
        Me.grpSearchCondition.Controls.Add(Me.lblStaff)
        Me.grpSearchCondition.Controls.Add(Me.txtDateFrom)
        Me.grpSearchCondition.Controls.Add(Me.lblDateFromTo)
        Me.grpSearchCondition.Controls.Add(Me.txtDateTo)
        Me.grpSearchCondition.Controls.Add(Me.txtProductName)
        Me.grpSearchCondition.Controls.Add(Me.lblProductName)
        Me.grpSearchCondition.Controls.Add(Me.lblSupplierName)
        Me.grpSearchCondition.Controls.Add(Me.txtSupplierName)
        Me.grpSearchCondition.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grpSearchCondition.Location = New System.Drawing.Point(12, 12)
        Me.grpSearchCondition.Name = "grpSearchCondition"
        Me.grpSearchCondition.Size = New System.Drawing.Size(848, 100)
        Me.grpSearchCondition.TabIndex = 11
        Me.grpSearchCondition.TabStop = False
        Me.grpSearchCondition.Text = "検索条件"
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.BackColor = System.Drawing.SystemColors.Control
        Me.btnSearch.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSearch.Location = New System.Drawing.Point(767, 53)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 35)
        Me.btnSearch.TabIndex = 50
        Me.btnSearch.Text = "検索"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.BackColor = System.Drawing.Color.Transparent
        Me.lblDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDate.Location = New System.Drawing.Point(6, 27)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(56, 16)
        Me.lblDate.TabIndex = 8
        Me.lblDate.Text = "注文日"
        '
        'cboStaff
        '
        Me.cboStaff.DataSource = Me.DsMstStaff.SelectStaff
        Me.cboStaff.DisplayMember = "StaffName"
        Me.cboStaff.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStaff.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboStaff.FormattingEnabled = True
        Me.cboStaff.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboStaff.Location = New System.Drawing.Point(388, 59)
        Me.cboStaff.Name = "cboStaff"
        Me.cboStaff.Size = New System.Drawing.Size(121, 24)
        Me.cboStaff.TabIndex = 45
        Me.cboStaff.ValueMember = "StaffCD"
        '
        'DsMstStaff
        '
        Me.DsMstStaff.DataSetName = "DsMstStaff"
        Me.DsMstStaff.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblStaff
        '
        Me.lblStaff.AutoSize = True
        Me.lblStaff.BackColor = System.Drawing.Color.Transparent
        Me.lblStaff.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblStaff.Location = New System.Drawing.Point(326, 62)
        Me.lblStaff.Name = "lblStaff"
        Me.lblStaff.Size = New System.Drawing.Size(56, 16)
        Me.lblStaff.TabIndex = 92
        Me.lblStaff.Text = "担当者"
        '
        'txtDateFrom
        '
        Me.txtDateFrom.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDateFrom.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDateFrom.Location = New System.Drawing.Point(68, 24)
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
        Me.lblDateFromTo.Location = New System.Drawing.Point(174, 27)
        Me.lblDateFromTo.Name = "lblDateFromTo"
        Me.lblDateFromTo.Size = New System.Drawing.Size(24, 16)
        Me.lblDateFromTo.TabIndex = 10
        Me.lblDateFromTo.Text = "～"
        '
        'txtDateTo
        '
        Me.txtDateTo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDateTo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDateTo.Location = New System.Drawing.Point(204, 24)
        Me.txtDateTo.MaxLength = 10
        Me.txtDateTo.Name = "txtDateTo"
        Me.txtDateTo.Size = New System.Drawing.Size(100, 23)
        Me.txtDateTo.TabIndex = 20
        '
        'txtProductName
        '
        Me.txtProductName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProductName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtProductName.Location = New System.Drawing.Point(68, 59)
        Me.txtProductName.MaxLength = 32
        Me.txtProductName.Name = "txtProductName"
        Me.txtProductName.Size = New System.Drawing.Size(130, 23)
        Me.txtProductName.TabIndex = 40
        '
        'lblProductName
        '
        Me.lblProductName.AutoSize = True
        Me.lblProductName.BackColor = System.Drawing.Color.Transparent
        Me.lblProductName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblProductName.Location = New System.Drawing.Point(6, 62)
        Me.lblProductName.Name = "lblProductName"
        Me.lblProductName.Size = New System.Drawing.Size(56, 16)
        Me.lblProductName.TabIndex = 16
        Me.lblProductName.Text = "商品名"
        '
        'lblSupplierName
        '
        Me.lblSupplierName.AutoSize = True
        Me.lblSupplierName.BackColor = System.Drawing.Color.Transparent
        Me.lblSupplierName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSupplierName.Location = New System.Drawing.Point(310, 27)
        Me.lblSupplierName.Name = "lblSupplierName"
        Me.lblSupplierName.Size = New System.Drawing.Size(72, 16)
        Me.lblSupplierName.TabIndex = 12
        Me.lblSupplierName.Text = "仕入先名"
        '
        'txtSupplierName
        '
        Me.txtSupplierName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSupplierName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSupplierName.Location = New System.Drawing.Point(388, 24)
        Me.txtSupplierName.MaxLength = 32
        Me.txtSupplierName.Name = "txtSupplierName"
        Me.txtSupplierName.Size = New System.Drawing.Size(150, 23)
        Me.txtSupplierName.TabIndex = 30
        '
        'btnAddNew
        '
        Me.btnAddNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAddNew.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAddNew.Location = New System.Drawing.Point(12, 526)
        Me.btnAddNew.Name = "btnAddNew"
        Me.btnAddNew.Size = New System.Drawing.Size(80, 35)
        Me.btnAddNew.TabIndex = 91
        Me.btnAddNew.Text = "新規登録"
        Me.btnAddNew.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(785, 526)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 35)
        Me.btnClose.TabIndex = 92
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'grdOrder
        '
        Me.grdOrder.AllowUserToAddRows = False
        Me.grdOrder.AllowUserToDeleteRows = False
        Me.grdOrder.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdOrder.AutoGenerateColumns = False
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.grdOrder.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.grdOrder.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdOrder.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdOrder_OrderNo, Me.grdOrder_OrderDate, Me.grdOrder_SupplierName, Me.grdOrder_Subject, Me.grdOrder_SupplierCD, Me.grdOrder_ContactFor, Me.grdOrder_Honorific, Me.grdOrder_StaffCD, Me.grdOrder_Note, Me.grdOrder_Price, Me.grdOrder_Tax, Me.grdOrder_TotalPrice, Me.grdOrder_EstimateNo, Me.grdOrder_TaxRate, Me.grdOrder_StaffName, Me.grdOrder_Edit})
        Me.grdOrder.ContextMenuStrip = Me.cmsOrderView
        Me.grdOrder.DataSource = Me.OrderViewBindingSource
        Me.grdOrder.Location = New System.Drawing.Point(12, 118)
        Me.grdOrder.Name = "grdOrder"
        Me.grdOrder.ReadOnly = True
        Me.grdOrder.RowTemplate.Height = 21
        Me.grdOrder.Size = New System.Drawing.Size(848, 402)
        Me.grdOrder.TabIndex = 93
        '
        'cmsOrderView
        '
        Me.cmsOrderView.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmCopy})
        Me.cmsOrderView.Name = "cmsOrderView"
        Me.cmsOrderView.Size = New System.Drawing.Size(148, 26)
        '
        'tsmCopy
        '
        Me.tsmCopy.Name = "tsmCopy"
        Me.tsmCopy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.tsmCopy.Size = New System.Drawing.Size(147, 22)
        Me.tsmCopy.Text = "コピー"
        '
        'OrderViewBindingSource
        '
        Me.OrderViewBindingSource.DataMember = "OrderView"
        Me.OrderViewBindingSource.DataSource = Me.DsOrder
        '
        'DsOrder
        '
        Me.DsOrder.DataSetName = "DsOrder"
        Me.DsOrder.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OrderViewTableAdapter
        '
        Me.OrderViewTableAdapter.ClearBeforeFill = True
        '
        'grdOrder_OrderNo
        '
        Me.grdOrder_OrderNo.DataPropertyName = "OrderNo"
        Me.grdOrder_OrderNo.HeaderText = "OrderNo"
        Me.grdOrder_OrderNo.Name = "grdOrder_OrderNo"
        Me.grdOrder_OrderNo.ReadOnly = True
        Me.grdOrder_OrderNo.Visible = False
        '
        'grdOrder_OrderDate
        '
        Me.grdOrder_OrderDate.DataPropertyName = "OrderDate"
        DataGridViewCellStyle2.Format = "d"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.grdOrder_OrderDate.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdOrder_OrderDate.HeaderText = "発注日"
        Me.grdOrder_OrderDate.Name = "grdOrder_OrderDate"
        Me.grdOrder_OrderDate.ReadOnly = True
        Me.grdOrder_OrderDate.Width = 80
        '
        'grdOrder_SupplierName
        '
        Me.grdOrder_SupplierName.DataPropertyName = "SupplierName"
        Me.grdOrder_SupplierName.HeaderText = "仕入先"
        Me.grdOrder_SupplierName.Name = "grdOrder_SupplierName"
        Me.grdOrder_SupplierName.ReadOnly = True
        Me.grdOrder_SupplierName.Width = 150
        '
        'grdOrder_Subject
        '
        Me.grdOrder_Subject.DataPropertyName = "Subject"
        Me.grdOrder_Subject.HeaderText = "要件"
        Me.grdOrder_Subject.Name = "grdOrder_Subject"
        Me.grdOrder_Subject.ReadOnly = True
        Me.grdOrder_Subject.Width = 200
        '
        'grdOrder_SupplierCD
        '
        Me.grdOrder_SupplierCD.DataPropertyName = "SupplierCD"
        Me.grdOrder_SupplierCD.HeaderText = "SupplierCD"
        Me.grdOrder_SupplierCD.Name = "grdOrder_SupplierCD"
        Me.grdOrder_SupplierCD.ReadOnly = True
        Me.grdOrder_SupplierCD.Visible = False
        '
        'grdOrder_ContactFor
        '
        Me.grdOrder_ContactFor.DataPropertyName = "ContactFor"
        Me.grdOrder_ContactFor.HeaderText = "ContactFor"
        Me.grdOrder_ContactFor.Name = "grdOrder_ContactFor"
        Me.grdOrder_ContactFor.ReadOnly = True
        Me.grdOrder_ContactFor.Visible = False
        '
        'grdOrder_Honorific
        '
        Me.grdOrder_Honorific.DataPropertyName = "Honorific"
        Me.grdOrder_Honorific.HeaderText = "Honorific"
        Me.grdOrder_Honorific.Name = "grdOrder_Honorific"
        Me.grdOrder_Honorific.ReadOnly = True
        Me.grdOrder_Honorific.Visible = False
        '
        'grdOrder_StaffCD
        '
        Me.grdOrder_StaffCD.DataPropertyName = "StaffCD"
        Me.grdOrder_StaffCD.HeaderText = "StaffCD"
        Me.grdOrder_StaffCD.Name = "grdOrder_StaffCD"
        Me.grdOrder_StaffCD.ReadOnly = True
        Me.grdOrder_StaffCD.Visible = False
        '
        'grdOrder_Note
        '
        Me.grdOrder_Note.DataPropertyName = "Note"
        Me.grdOrder_Note.HeaderText = "Note"
        Me.grdOrder_Note.Name = "grdOrder_Note"
        Me.grdOrder_Note.ReadOnly = True
        Me.grdOrder_Note.Visible = False
        '
        'grdOrder_Price
        '
        Me.grdOrder_Price.DataPropertyName = "Price"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "#,0"
        Me.grdOrder_Price.DefaultCellStyle = DataGridViewCellStyle3
        Me.grdOrder_Price.HeaderText = "金額"
        Me.grdOrder_Price.Name = "grdOrder_Price"
        Me.grdOrder_Price.ReadOnly = True
        Me.grdOrder_Price.Width = 60
        '
        'grdOrder_Tax
        '
        Me.grdOrder_Tax.DataPropertyName = "Tax"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "#,0"
        Me.grdOrder_Tax.DefaultCellStyle = DataGridViewCellStyle4
        Me.grdOrder_Tax.HeaderText = "消費税"
        Me.grdOrder_Tax.Name = "grdOrder_Tax"
        Me.grdOrder_Tax.ReadOnly = True
        Me.grdOrder_Tax.Width = 60
        '
        'grdOrder_TotalPrice
        '
        Me.grdOrder_TotalPrice.DataPropertyName = "TotalPrice"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "#,0"
        Me.grdOrder_TotalPrice.DefaultCellStyle = DataGridViewCellStyle5
        Me.grdOrder_TotalPrice.HeaderText = "合計金額"
        Me.grdOrder_TotalPrice.Name = "grdOrder_TotalPrice"
        Me.grdOrder_TotalPrice.ReadOnly = True
        Me.grdOrder_TotalPrice.Width = 80
        '
        'grdOrder_EstimateNo
        '
        Me.grdOrder_EstimateNo.DataPropertyName = "EstimateNo"
        Me.grdOrder_EstimateNo.HeaderText = "EstimateNo"
        Me.grdOrder_EstimateNo.Name = "grdOrder_EstimateNo"
        Me.grdOrder_EstimateNo.ReadOnly = True
        Me.grdOrder_EstimateNo.Visible = False
        '
        'grdOrder_TaxRate
        '
        Me.grdOrder_TaxRate.DataPropertyName = "TaxRate"
        Me.grdOrder_TaxRate.HeaderText = "TaxRate"
        Me.grdOrder_TaxRate.Name = "grdOrder_TaxRate"
        Me.grdOrder_TaxRate.ReadOnly = True
        Me.grdOrder_TaxRate.Visible = False
        '
        'grdOrder_StaffName
        '
        Me.grdOrder_StaffName.DataPropertyName = "StaffName"
        Me.grdOrder_StaffName.HeaderText = "担当者"
        Me.grdOrder_StaffName.Name = "grdOrder_StaffName"
        Me.grdOrder_StaffName.ReadOnly = True
        Me.grdOrder_StaffName.Width = 80
        '
        'grdOrder_Edit
        '
        Me.grdOrder_Edit.HeaderText = ""
        Me.grdOrder_Edit.Name = "grdOrder_Edit"
        Me.grdOrder_Edit.ReadOnly = True
        Me.grdOrder_Edit.Text = "編集"
        Me.grdOrder_Edit.UseColumnTextForButtonValue = True
        Me.grdOrder_Edit.Width = 55
        '
        'FrmOrderView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.BackImageTile
        Me.ClientSize = New System.Drawing.Size(872, 573)
        Me.Controls.Add(Me.grdOrder)
        Me.Controls.Add(Me.btnAddNew)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.grpSearchCondition)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmOrderView"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "注文書一覧"
        Me.grpSearchCondition.ResumeLayout(False)
        Me.grpSearchCondition.PerformLayout()
        CType(Me.DsMstStaff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdOrder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsOrderView.ResumeLayout(False)
        CType(Me.OrderViewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsOrder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpSearchCondition As System.Windows.Forms.GroupBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents cboStaff As System.Windows.Forms.ComboBox
    Friend WithEvents lblStaff As System.Windows.Forms.Label
    Friend WithEvents txtDateFrom As System.Windows.Forms.TextBox
    Friend WithEvents lblDateFromTo As System.Windows.Forms.Label
    Friend WithEvents txtDateTo As System.Windows.Forms.TextBox
    Friend WithEvents txtProductName As System.Windows.Forms.TextBox
    Friend WithEvents lblProductName As System.Windows.Forms.Label
    Friend WithEvents lblSupplierName As System.Windows.Forms.Label
    Friend WithEvents txtSupplierName As System.Windows.Forms.TextBox
    Friend WithEvents DsMstStaff As solnetor.DsMstStaff
    Friend WithEvents btnAddNew As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents grdOrder As System.Windows.Forms.DataGridView
    Friend WithEvents DsOrder As solnetor.DsOrder
    Friend WithEvents OrderViewBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OrderViewTableAdapter As solnetor.DsOrderTableAdapters.OrderViewTableAdapter
    Friend WithEvents cmsOrderView As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents grdOrder_OrderNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdOrder_OrderDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdOrder_SupplierName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdOrder_Subject As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdOrder_SupplierCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdOrder_ContactFor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdOrder_Honorific As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdOrder_StaffCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdOrder_Note As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdOrder_Price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdOrder_Tax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdOrder_TotalPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdOrder_EstimateNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdOrder_TaxRate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdOrder_StaffName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdOrder_Edit As System.Windows.Forms.DataGridViewButtonColumn
End Class
