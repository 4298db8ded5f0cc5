<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEstimateView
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmEstimateView))
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnAddNew = New System.Windows.Forms.Button()
        Me.grdEstimate = New solnetor.ClsDataGridView()
        Me.grdEstimate_EstimateNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_EstimateDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_CustomerCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_CustomerName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_Subject = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_Cost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_Price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_Tax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_TotalPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_UserName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_Edit = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.grdEstimate_ContactFor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_Honorific = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_StaffCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_DeliveryDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_DeliveryPlace = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_PaymentWay = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_EffectiveDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_Note = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_TotalPrintFlg = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.grdEstimate_RegDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_RegMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_ChgDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_ChgMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_DelDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdEstimate_DelMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.cmsEstimateView = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.EstimateViewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsEstimate = New solnetor.DsEstimate()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.txtDateFrom = New System.Windows.Forms.TextBox()
        Me.lblDateFromTo = New System.Windows.Forms.Label()
        Me.txtDateTo = New System.Windows.Forms.TextBox()
        Me.lblCustomerName = New System.Windows.Forms.Label()
        Me.txtCustomerName = New System.Windows.Forms.TextBox()
        Me.txtProductName = New System.Windows.Forms.TextBox()
        Me.lblProductName = New System.Windows.Forms.Label()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.btnAddSales = New System.Windows.Forms.Button()
        Me.cboStaff = New System.Windows.Forms.ComboBox()
        Me.DsMstStaff = New solnetor.DsMstStaff()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.grpSearchCondition = New System.Windows.Forms.GroupBox()
        Me.EstimateViewTableAdapter = New solnetor.DsEstimateTableAdapters.EstimateViewTableAdapter()
        Me.btnRegOrder = New System.Windows.Forms.Button()
        CType(Me.grdEstimate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsEstimateView.SuspendLayout()
        CType(Me.EstimateViewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsEstimate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstStaff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSearchCondition.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(785, 526)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 35)
        Me.btnClose.TabIndex = 90
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnAddNew
        '
        Me.btnAddNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAddNew.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAddNew.Location = New System.Drawing.Point(12, 526)
        Me.btnAddNew.Name = "btnAddNew"
        Me.btnAddNew.Size = New System.Drawing.Size(80, 35)
        Me.btnAddNew.TabIndex = 70
        Me.btnAddNew.Text = "新規登録"
        Me.btnAddNew.UseVisualStyleBackColor = True
        '
        'grdEstimate
        '
        Me.grdEstimate.AllowUserToAddRows = False
        Me.grdEstimate.AllowUserToDeleteRows = False
        Me.grdEstimate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdEstimate.AutoGenerateColumns = False
        Me.grdEstimate.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.grdEstimate.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdEstimate.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdEstimate_EstimateNo, Me.grdEstimate_EstimateDate, Me.grdEstimate_CustomerCD, Me.grdEstimate_CustomerName, Me.grdEstimate_Subject, Me.grdEstimate_Cost, Me.grdEstimate_Price, Me.grdEstimate_Tax, Me.grdEstimate_TotalPrice, Me.grdEstimate_UserName, Me.grdEstimate_Edit, Me.grdEstimate_ContactFor, Me.grdEstimate_Honorific, Me.grdEstimate_StaffCD, Me.grdEstimate_DeliveryDate, Me.grdEstimate_DeliveryPlace, Me.grdEstimate_PaymentWay, Me.grdEstimate_EffectiveDate, Me.grdEstimate_Note, Me.grdEstimate_TotalPrintFlg, Me.grdEstimate_RegDate, Me.grdEstimate_RegMachine, Me.grdEstimate_ChgDate, Me.grdEstimate_ChgMachine, Me.grdEstimate_DelDate, Me.grdEstimate_DelMachine})
        Me.grdEstimate.ContextMenuStrip = Me.cmsEstimateView
        Me.grdEstimate.DataSource = Me.EstimateViewBindingSource
        Me.grdEstimate.Location = New System.Drawing.Point(12, 118)
        Me.grdEstimate.Name = "grdEstimate"
        Me.grdEstimate.ReadOnly = True
        Me.grdEstimate.RowTemplate.Height = 21
        Me.grdEstimate.Size = New System.Drawing.Size(848, 402)
        Me.grdEstimate.TabIndex = 60
        '
        'grdEstimate_EstimateNo
        '
        Me.grdEstimate_EstimateNo.DataPropertyName = "EstimateNo"
        Me.grdEstimate_EstimateNo.HeaderText = "EstimateNo"
        Me.grdEstimate_EstimateNo.Name = "grdEstimate_EstimateNo"
        Me.grdEstimate_EstimateNo.ReadOnly = True
        Me.grdEstimate_EstimateNo.Visible = False
        '
        'grdEstimate_EstimateDate
        '
        Me.grdEstimate_EstimateDate.DataPropertyName = "EstimateDate"
        DataGridViewCellStyle1.Format = "d"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.grdEstimate_EstimateDate.DefaultCellStyle = DataGridViewCellStyle1
        Me.grdEstimate_EstimateDate.HeaderText = "見積日"
        Me.grdEstimate_EstimateDate.Name = "grdEstimate_EstimateDate"
        Me.grdEstimate_EstimateDate.ReadOnly = True
        Me.grdEstimate_EstimateDate.Width = 70
        '
        'grdEstimate_CustomerCD
        '
        Me.grdEstimate_CustomerCD.DataPropertyName = "CustomerCD"
        Me.grdEstimate_CustomerCD.HeaderText = "CustomerCD"
        Me.grdEstimate_CustomerCD.Name = "grdEstimate_CustomerCD"
        Me.grdEstimate_CustomerCD.ReadOnly = True
        Me.grdEstimate_CustomerCD.Visible = False
        '
        'grdEstimate_CustomerName
        '
        Me.grdEstimate_CustomerName.DataPropertyName = "CustomerName"
        Me.grdEstimate_CustomerName.HeaderText = "得意先名"
        Me.grdEstimate_CustomerName.Name = "grdEstimate_CustomerName"
        Me.grdEstimate_CustomerName.ReadOnly = True
        '
        'grdEstimate_Subject
        '
        Me.grdEstimate_Subject.DataPropertyName = "Subject"
        Me.grdEstimate_Subject.HeaderText = "要件"
        Me.grdEstimate_Subject.Name = "grdEstimate_Subject"
        Me.grdEstimate_Subject.ReadOnly = True
        '
        'grdEstimate_Cost
        '
        Me.grdEstimate_Cost.DataPropertyName = "Cost"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.grdEstimate_Cost.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdEstimate_Cost.HeaderText = "原価"
        Me.grdEstimate_Cost.Name = "grdEstimate_Cost"
        Me.grdEstimate_Cost.ReadOnly = True
        Me.grdEstimate_Cost.Visible = False
        '
        'grdEstimate_Price
        '
        Me.grdEstimate_Price.DataPropertyName = "Price"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.grdEstimate_Price.DefaultCellStyle = DataGridViewCellStyle3
        Me.grdEstimate_Price.HeaderText = "金額"
        Me.grdEstimate_Price.Name = "grdEstimate_Price"
        Me.grdEstimate_Price.ReadOnly = True
        Me.grdEstimate_Price.Width = 70
        '
        'grdEstimate_Tax
        '
        Me.grdEstimate_Tax.DataPropertyName = "Tax"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N0"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.grdEstimate_Tax.DefaultCellStyle = DataGridViewCellStyle4
        Me.grdEstimate_Tax.HeaderText = "消費税"
        Me.grdEstimate_Tax.Name = "grdEstimate_Tax"
        Me.grdEstimate_Tax.ReadOnly = True
        Me.grdEstimate_Tax.Width = 70
        '
        'grdEstimate_TotalPrice
        '
        Me.grdEstimate_TotalPrice.DataPropertyName = "TotalPrice"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N0"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.grdEstimate_TotalPrice.DefaultCellStyle = DataGridViewCellStyle5
        Me.grdEstimate_TotalPrice.HeaderText = "合計金額"
        Me.grdEstimate_TotalPrice.Name = "grdEstimate_TotalPrice"
        Me.grdEstimate_TotalPrice.ReadOnly = True
        Me.grdEstimate_TotalPrice.Width = 80
        '
        'grdEstimate_UserName
        '
        Me.grdEstimate_UserName.DataPropertyName = "StaffName"
        Me.grdEstimate_UserName.HeaderText = "担当者"
        Me.grdEstimate_UserName.Name = "grdEstimate_UserName"
        Me.grdEstimate_UserName.ReadOnly = True
        Me.grdEstimate_UserName.Width = 70
        '
        'grdEstimate_Edit
        '
        Me.grdEstimate_Edit.HeaderText = ""
        Me.grdEstimate_Edit.Name = "grdEstimate_Edit"
        Me.grdEstimate_Edit.ReadOnly = True
        Me.grdEstimate_Edit.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdEstimate_Edit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.grdEstimate_Edit.Text = "編集"
        Me.grdEstimate_Edit.UseColumnTextForButtonValue = True
        Me.grdEstimate_Edit.Width = 55
        '
        'grdEstimate_ContactFor
        '
        Me.grdEstimate_ContactFor.DataPropertyName = "ContactFor"
        Me.grdEstimate_ContactFor.HeaderText = "ContactFor"
        Me.grdEstimate_ContactFor.Name = "grdEstimate_ContactFor"
        Me.grdEstimate_ContactFor.ReadOnly = True
        Me.grdEstimate_ContactFor.Visible = False
        '
        'grdEstimate_Honorific
        '
        Me.grdEstimate_Honorific.DataPropertyName = "Honorific"
        Me.grdEstimate_Honorific.HeaderText = "Honorific"
        Me.grdEstimate_Honorific.Name = "grdEstimate_Honorific"
        Me.grdEstimate_Honorific.ReadOnly = True
        Me.grdEstimate_Honorific.Visible = False
        '
        'grdEstimate_StaffCD
        '
        Me.grdEstimate_StaffCD.DataPropertyName = "StaffCD"
        Me.grdEstimate_StaffCD.HeaderText = "StaffCD"
        Me.grdEstimate_StaffCD.Name = "grdEstimate_StaffCD"
        Me.grdEstimate_StaffCD.ReadOnly = True
        Me.grdEstimate_StaffCD.Visible = False
        '
        'grdEstimate_DeliveryDate
        '
        Me.grdEstimate_DeliveryDate.DataPropertyName = "DeliveryDate"
        Me.grdEstimate_DeliveryDate.HeaderText = "DeliveryDate"
        Me.grdEstimate_DeliveryDate.Name = "grdEstimate_DeliveryDate"
        Me.grdEstimate_DeliveryDate.ReadOnly = True
        Me.grdEstimate_DeliveryDate.Visible = False
        '
        'grdEstimate_DeliveryPlace
        '
        Me.grdEstimate_DeliveryPlace.DataPropertyName = "DeliveryPlace"
        Me.grdEstimate_DeliveryPlace.HeaderText = "DeliveryPlace"
        Me.grdEstimate_DeliveryPlace.Name = "grdEstimate_DeliveryPlace"
        Me.grdEstimate_DeliveryPlace.ReadOnly = True
        Me.grdEstimate_DeliveryPlace.Visible = False
        '
        'grdEstimate_PaymentWay
        '
        Me.grdEstimate_PaymentWay.DataPropertyName = "PaymentWay"
        Me.grdEstimate_PaymentWay.HeaderText = "PaymentWay"
        Me.grdEstimate_PaymentWay.Name = "grdEstimate_PaymentWay"
        Me.grdEstimate_PaymentWay.ReadOnly = True
        Me.grdEstimate_PaymentWay.Visible = False
        '
        'grdEstimate_EffectiveDate
        '
        Me.grdEstimate_EffectiveDate.DataPropertyName = "EffectiveDate"
        Me.grdEstimate_EffectiveDate.HeaderText = "EffectiveDate"
        Me.grdEstimate_EffectiveDate.Name = "grdEstimate_EffectiveDate"
        Me.grdEstimate_EffectiveDate.ReadOnly = True
        Me.grdEstimate_EffectiveDate.Visible = False
        '
        'grdEstimate_Note
        '
        Me.grdEstimate_Note.DataPropertyName = "Note"
        Me.grdEstimate_Note.HeaderText = "Note"
        Me.grdEstimate_Note.Name = "grdEstimate_Note"
        Me.grdEstimate_Note.ReadOnly = True
        Me.grdEstimate_Note.Visible = False
        '
        'grdEstimate_TotalPrintFlg
        '
        Me.grdEstimate_TotalPrintFlg.DataPropertyName = "TotalPrintFlg"
        Me.grdEstimate_TotalPrintFlg.HeaderText = "TotalPrintFlg"
        Me.grdEstimate_TotalPrintFlg.Name = "grdEstimate_TotalPrintFlg"
        Me.grdEstimate_TotalPrintFlg.ReadOnly = True
        Me.grdEstimate_TotalPrintFlg.Visible = False
        '
        'grdEstimate_RegDate
        '
        Me.grdEstimate_RegDate.DataPropertyName = "RegDate"
        Me.grdEstimate_RegDate.HeaderText = "RegDate"
        Me.grdEstimate_RegDate.Name = "grdEstimate_RegDate"
        Me.grdEstimate_RegDate.ReadOnly = True
        Me.grdEstimate_RegDate.Visible = False
        '
        'grdEstimate_RegMachine
        '
        Me.grdEstimate_RegMachine.DataPropertyName = "RegMachine"
        Me.grdEstimate_RegMachine.HeaderText = "RegMachine"
        Me.grdEstimate_RegMachine.Name = "grdEstimate_RegMachine"
        Me.grdEstimate_RegMachine.ReadOnly = True
        Me.grdEstimate_RegMachine.Visible = False
        '
        'grdEstimate_ChgDate
        '
        Me.grdEstimate_ChgDate.DataPropertyName = "ChgDate"
        Me.grdEstimate_ChgDate.HeaderText = "ChgDate"
        Me.grdEstimate_ChgDate.Name = "grdEstimate_ChgDate"
        Me.grdEstimate_ChgDate.ReadOnly = True
        Me.grdEstimate_ChgDate.Visible = False
        '
        'grdEstimate_ChgMachine
        '
        Me.grdEstimate_ChgMachine.DataPropertyName = "ChgMachine"
        Me.grdEstimate_ChgMachine.HeaderText = "ChgMachine"
        Me.grdEstimate_ChgMachine.Name = "grdEstimate_ChgMachine"
        Me.grdEstimate_ChgMachine.ReadOnly = True
        Me.grdEstimate_ChgMachine.Visible = False
        '
        'grdEstimate_DelDate
        '
        Me.grdEstimate_DelDate.DataPropertyName = "DelDate"
        Me.grdEstimate_DelDate.HeaderText = "DelDate"
        Me.grdEstimate_DelDate.Name = "grdEstimate_DelDate"
        Me.grdEstimate_DelDate.ReadOnly = True
        Me.grdEstimate_DelDate.Visible = False
        '
        'grdEstimate_DelMachine
        '
        Me.grdEstimate_DelMachine.DataPropertyName = "DelMachine"
        Me.grdEstimate_DelMachine.HeaderText = "DelMachine"
        Me.grdEstimate_DelMachine.Name = "grdEstimate_DelMachine"
        Me.grdEstimate_DelMachine.ReadOnly = True
        Me.grdEstimate_DelMachine.Visible = False
        '
        'cmsEstimateView
        '
        Me.cmsEstimateView.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmCopy})
        Me.cmsEstimateView.Name = "ctmEstimateView"
        Me.cmsEstimateView.Size = New System.Drawing.Size(102, 26)
        '
        'tsmCopy
        '
        Me.tsmCopy.Name = "tsmCopy"
        Me.tsmCopy.Size = New System.Drawing.Size(101, 22)
        Me.tsmCopy.Text = "コピー"
        '
        'EstimateViewBindingSource
        '
        Me.EstimateViewBindingSource.DataMember = "EstimateView"
        Me.EstimateViewBindingSource.DataSource = Me.DsEstimate
        '
        'DsEstimate
        '
        Me.DsEstimate.DataSetName = "DsEstimate"
        Me.DsEstimate.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.lblDate.Text = "見積日"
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
        'lblCustomerName
        '
        Me.lblCustomerName.AutoSize = True
        Me.lblCustomerName.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomerName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCustomerName.Location = New System.Drawing.Point(310, 27)
        Me.lblCustomerName.Name = "lblCustomerName"
        Me.lblCustomerName.Size = New System.Drawing.Size(72, 16)
        Me.lblCustomerName.TabIndex = 12
        Me.lblCustomerName.Text = "得意先名"
        '
        'txtCustomerName
        '
        Me.txtCustomerName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCustomerName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtCustomerName.Location = New System.Drawing.Point(388, 24)
        Me.txtCustomerName.MaxLength = 32
        Me.txtCustomerName.Name = "txtCustomerName"
        Me.txtCustomerName.Size = New System.Drawing.Size(150, 23)
        Me.txtCustomerName.TabIndex = 30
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
        'btnAddSales
        '
        Me.btnAddSales.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAddSales.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAddSales.Location = New System.Drawing.Point(275, 526)
        Me.btnAddSales.Name = "btnAddSales"
        Me.btnAddSales.Size = New System.Drawing.Size(80, 35)
        Me.btnAddSales.TabIndex = 80
        Me.btnAddSales.Text = "売上登録"
        Me.btnAddSales.UseVisualStyleBackColor = True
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
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(326, 62)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 16)
        Me.Label1.TabIndex = 92
        Me.Label1.Text = "担当者"
        '
        'grpSearchCondition
        '
        Me.grpSearchCondition.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpSearchCondition.BackColor = System.Drawing.Color.Transparent
        Me.grpSearchCondition.Controls.Add(Me.btnSearch)
        Me.grpSearchCondition.Controls.Add(Me.lblDate)
        Me.grpSearchCondition.Controls.Add(Me.cboStaff)
        Me.grpSearchCondition.Controls.Add(Me.Label1)
        Me.grpSearchCondition.Controls.Add(Me.txtDateFrom)
        Me.grpSearchCondition.Controls.Add(Me.lblDateFromTo)
        Me.grpSearchCondition.Controls.Add(Me.txtDateTo)
        Me.grpSearchCondition.Controls.Add(Me.txtProductName)
        Me.grpSearchCondition.Controls.Add(Me.lblProductName)
        Me.grpSearchCondition.Controls.Add(Me.lblCustomerName)
        Me.grpSearchCondition.Controls.Add(Me.txtCustomerName)
        Me.grpSearchCondition.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grpSearchCondition.Location = New System.Drawing.Point(12, 12)
        Me.grpSearchCondition.Name = "grpSearchCondition"
        Me.grpSearchCondition.Size = New System.Drawing.Size(848, 100)
        Me.grpSearchCondition.TabIndex = 10
        Me.grpSearchCondition.TabStop = False
        Me.grpSearchCondition.Text = "検索条件"
        '
        'EstimateViewTableAdapter
        '
        Me.EstimateViewTableAdapter.ClearBeforeFill = True
        '
        'btnRegOrder
        '
        Me.btnRegOrder.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRegOrder.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRegOrder.Location = New System.Drawing.Point(142, 526)
        Me.btnRegOrder.Name = "btnRegOrder"
        Me.btnRegOrder.Size = New System.Drawing.Size(100, 35)
        Me.btnRegOrder.TabIndex = 75
        Me.btnRegOrder.Text = "注文書作成"
        Me.btnRegOrder.UseVisualStyleBackColor = True
        '
        'FrmEstimateView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(872, 573)
        Me.Controls.Add(Me.btnRegOrder)
        Me.Controls.Add(Me.grpSearchCondition)
        Me.Controls.Add(Me.btnAddSales)
        Me.Controls.Add(Me.grdEstimate)
        Me.Controls.Add(Me.btnAddNew)
        Me.Controls.Add(Me.btnClose)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(880, 550)
        Me.Name = "FrmEstimateView"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "見積一覧"
        CType(Me.grdEstimate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsEstimateView.ResumeLayout(False)
        CType(Me.EstimateViewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsEstimate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstStaff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSearchCondition.ResumeLayout(False)
        Me.grpSearchCondition.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnAddNew As System.Windows.Forms.Button
    Friend WithEvents grdEstimate As System.Windows.Forms.DataGridView
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents txtDateFrom As System.Windows.Forms.TextBox
    Friend WithEvents lblDateFromTo As System.Windows.Forms.Label
    Friend WithEvents txtDateTo As System.Windows.Forms.TextBox
    Friend WithEvents lblCustomerName As System.Windows.Forms.Label
    Friend WithEvents txtCustomerName As System.Windows.Forms.TextBox
    Friend WithEvents txtProductName As System.Windows.Forms.TextBox
    Friend WithEvents lblProductName As System.Windows.Forms.Label
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents btnAddSales As System.Windows.Forms.Button
    Friend WithEvents cboStaff As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DsMstStaff As solnetor.DsMstStaff
    Friend WithEvents DsEstimate As solnetor.DsEstimate
    Friend WithEvents cmsEstimateView As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents grpSearchCondition As System.Windows.Forms.GroupBox
    Friend WithEvents EstimateViewBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents EstimateViewTableAdapter As solnetor.DsEstimateTableAdapters.EstimateViewTableAdapter
    Friend WithEvents grdEstimate_EstimateNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_EstimateDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_CustomerCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_CustomerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_Subject As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_Cost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_Price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_Tax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_TotalPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_UserName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_Edit As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents grdEstimate_ContactFor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_Honorific As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_StaffCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_DeliveryDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_DeliveryPlace As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_PaymentWay As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_EffectiveDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_Note As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_TotalPrintFlg As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents grdEstimate_RegDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_RegMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_ChgDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_ChgMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_DelDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_DelMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnRegOrder As System.Windows.Forms.Button
End Class
