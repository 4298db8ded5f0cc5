<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSalesView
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSalesView))
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.txtProduct = New System.Windows.Forms.TextBox()
        Me.lblProduct = New System.Windows.Forms.Label()
        Me.txtCustomer = New System.Windows.Forms.TextBox()
        Me.lblCustomer = New System.Windows.Forms.Label()
        Me.txtDateTo = New System.Windows.Forms.TextBox()
        Me.lblDateFromTo = New System.Windows.Forms.Label()
        Me.txtDateFrom = New System.Windows.Forms.TextBox()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.grdSales = New solnetor.ClsDataGridView()
        Me.grdSales_SalesNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_SalesDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_CustomerCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_CustomerName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_Subject = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_ContactFor = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_Honorific = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_StaffCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_Note = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_Cost = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_Price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_Tax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_TotalPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_StaffName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_EstimateNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_RegDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RegMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_ChgDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_ChgMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_DelDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_DelMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdSales_Edit = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.cmsSales = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.DsSales = New solnetor.DsSales()
        Me.btnAddNew = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboStaff = New System.Windows.Forms.ComboBox()
        Me.DsMstStaff = New solnetor.DsMstStaff()
        Me.lblTotal1 = New System.Windows.Forms.Label()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.lblTotal2 = New System.Windows.Forms.Label()
        Me.btnOutputCSV = New System.Windows.Forms.Button()
        Me.grpSearchCondition = New System.Windows.Forms.GroupBox()
        CType(Me.grdSales, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsSales.SuspendLayout()
        CType(Me.DsSales, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstStaff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSearchCondition.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.BackColor = System.Drawing.SystemColors.Control
        Me.btnSearch.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSearch.Location = New System.Drawing.Point(777, 57)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 35)
        Me.btnSearch.TabIndex = 60
        Me.btnSearch.Text = "検索"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'txtProduct
        '
        Me.txtProduct.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProduct.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtProduct.Location = New System.Drawing.Point(68, 63)
        Me.txtProduct.MaxLength = 50
        Me.txtProduct.Name = "txtProduct"
        Me.txtProduct.Size = New System.Drawing.Size(130, 23)
        Me.txtProduct.TabIndex = 40
        '
        'lblProduct
        '
        Me.lblProduct.AutoSize = True
        Me.lblProduct.BackColor = System.Drawing.Color.Transparent
        Me.lblProduct.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblProduct.Location = New System.Drawing.Point(6, 66)
        Me.lblProduct.Name = "lblProduct"
        Me.lblProduct.Size = New System.Drawing.Size(56, 16)
        Me.lblProduct.TabIndex = 28
        Me.lblProduct.Text = "商品名"
        '
        'txtCustomer
        '
        Me.txtCustomer.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCustomer.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtCustomer.Location = New System.Drawing.Point(372, 28)
        Me.txtCustomer.MaxLength = 50
        Me.txtCustomer.Name = "txtCustomer"
        Me.txtCustomer.Size = New System.Drawing.Size(150, 23)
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
        Me.lblCustomer.TabIndex = 26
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
        Me.lblDateFromTo.TabIndex = 24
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
        Me.lblDate.TabIndex = 22
        Me.lblDate.Text = "売上日"
        '
        'grdSales
        '
        Me.grdSales.AllowUserToAddRows = False
        Me.grdSales.AllowUserToDeleteRows = False
        Me.grdSales.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdSales.AutoGenerateColumns = False
        Me.grdSales.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.grdSales.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdSales.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdSales_SalesNo, Me.grdSales_SalesDate, Me.grdSales_CustomerCD, Me.grdSales_CustomerName, Me.grdSales_Subject, Me.grdSales_ContactFor, Me.grdSales_Honorific, Me.grdSales_StaffCD, Me.grdSales_Note, Me.grdSales_Cost, Me.grdSales_Price, Me.grdSales_Tax, Me.grdSales_TotalPrice, Me.grdSales_StaffName, Me.grdSales_EstimateNo, Me.grdSales_RegDate, Me.RegMachine, Me.grdSales_ChgDate, Me.grdSales_ChgMachine, Me.grdSales_DelDate, Me.grdSales_DelMachine, Me.grdSales_Edit})
        Me.grdSales.ContextMenuStrip = Me.cmsSales
        Me.grdSales.DataMember = "SalesView"
        Me.grdSales.DataSource = Me.DsSales
        Me.grdSales.Location = New System.Drawing.Point(12, 118)
        Me.grdSales.Name = "grdSales"
        Me.grdSales.ReadOnly = True
        Me.grdSales.RowTemplate.Height = 21
        Me.grdSales.Size = New System.Drawing.Size(858, 402)
        Me.grdSales.TabIndex = 60
        '
        'grdSales_SalesNo
        '
        Me.grdSales_SalesNo.DataPropertyName = "SalesNo"
        Me.grdSales_SalesNo.HeaderText = "SalesNo"
        Me.grdSales_SalesNo.Name = "grdSales_SalesNo"
        Me.grdSales_SalesNo.ReadOnly = True
        Me.grdSales_SalesNo.Visible = False
        '
        'grdSales_SalesDate
        '
        Me.grdSales_SalesDate.DataPropertyName = "SalesDate"
        DataGridViewCellStyle1.Format = "d"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.grdSales_SalesDate.DefaultCellStyle = DataGridViewCellStyle1
        Me.grdSales_SalesDate.HeaderText = "売上日"
        Me.grdSales_SalesDate.Name = "grdSales_SalesDate"
        Me.grdSales_SalesDate.ReadOnly = True
        Me.grdSales_SalesDate.Width = 75
        '
        'grdSales_CustomerCD
        '
        Me.grdSales_CustomerCD.DataPropertyName = "CustomerCD"
        Me.grdSales_CustomerCD.HeaderText = "CustomerCD"
        Me.grdSales_CustomerCD.Name = "grdSales_CustomerCD"
        Me.grdSales_CustomerCD.ReadOnly = True
        Me.grdSales_CustomerCD.Visible = False
        '
        'grdSales_CustomerName
        '
        Me.grdSales_CustomerName.DataPropertyName = "CustomerName"
        Me.grdSales_CustomerName.HeaderText = "得意先"
        Me.grdSales_CustomerName.Name = "grdSales_CustomerName"
        Me.grdSales_CustomerName.ReadOnly = True
        Me.grdSales_CustomerName.Width = 150
        '
        'grdSales_Subject
        '
        Me.grdSales_Subject.DataPropertyName = "Subject"
        Me.grdSales_Subject.HeaderText = "要件"
        Me.grdSales_Subject.Name = "grdSales_Subject"
        Me.grdSales_Subject.ReadOnly = True
        '
        'grdSales_ContactFor
        '
        Me.grdSales_ContactFor.DataPropertyName = "ContactFor"
        Me.grdSales_ContactFor.HeaderText = "客先担当者"
        Me.grdSales_ContactFor.Name = "grdSales_ContactFor"
        Me.grdSales_ContactFor.ReadOnly = True
        Me.grdSales_ContactFor.Visible = False
        '
        'grdSales_Honorific
        '
        Me.grdSales_Honorific.DataPropertyName = "Honorific"
        Me.grdSales_Honorific.HeaderText = "敬称"
        Me.grdSales_Honorific.Name = "grdSales_Honorific"
        Me.grdSales_Honorific.ReadOnly = True
        Me.grdSales_Honorific.Visible = False
        '
        'grdSales_StaffCD
        '
        Me.grdSales_StaffCD.DataPropertyName = "StaffCD"
        Me.grdSales_StaffCD.HeaderText = "StaffCD"
        Me.grdSales_StaffCD.Name = "grdSales_StaffCD"
        Me.grdSales_StaffCD.ReadOnly = True
        Me.grdSales_StaffCD.Visible = False
        '
        'grdSales_Note
        '
        Me.grdSales_Note.DataPropertyName = "Note"
        Me.grdSales_Note.HeaderText = "Note"
        Me.grdSales_Note.Name = "grdSales_Note"
        Me.grdSales_Note.ReadOnly = True
        Me.grdSales_Note.Visible = False
        '
        'grdSales_Cost
        '
        Me.grdSales_Cost.DataPropertyName = "Cost"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.grdSales_Cost.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdSales_Cost.HeaderText = "原価"
        Me.grdSales_Cost.Name = "grdSales_Cost"
        Me.grdSales_Cost.ReadOnly = True
        Me.grdSales_Cost.Width = 65
        '
        'grdSales_Price
        '
        Me.grdSales_Price.DataPropertyName = "Price"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.grdSales_Price.DefaultCellStyle = DataGridViewCellStyle3
        Me.grdSales_Price.HeaderText = "売上"
        Me.grdSales_Price.Name = "grdSales_Price"
        Me.grdSales_Price.ReadOnly = True
        Me.grdSales_Price.Width = 65
        '
        'grdSales_Tax
        '
        Me.grdSales_Tax.DataPropertyName = "Tax"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N0"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.grdSales_Tax.DefaultCellStyle = DataGridViewCellStyle4
        Me.grdSales_Tax.HeaderText = "消費税"
        Me.grdSales_Tax.Name = "grdSales_Tax"
        Me.grdSales_Tax.ReadOnly = True
        Me.grdSales_Tax.Width = 68
        '
        'grdSales_TotalPrice
        '
        Me.grdSales_TotalPrice.DataPropertyName = "TotalPrice"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N0"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.grdSales_TotalPrice.DefaultCellStyle = DataGridViewCellStyle5
        Me.grdSales_TotalPrice.HeaderText = "合計金額"
        Me.grdSales_TotalPrice.Name = "grdSales_TotalPrice"
        Me.grdSales_TotalPrice.ReadOnly = True
        Me.grdSales_TotalPrice.Width = 80
        '
        'grdSales_StaffName
        '
        Me.grdSales_StaffName.DataPropertyName = "StaffName"
        Me.grdSales_StaffName.HeaderText = "担当者"
        Me.grdSales_StaffName.Name = "grdSales_StaffName"
        Me.grdSales_StaffName.ReadOnly = True
        Me.grdSales_StaffName.Width = 68
        '
        'grdSales_EstimateNo
        '
        Me.grdSales_EstimateNo.DataPropertyName = "EstimateNo"
        Me.grdSales_EstimateNo.HeaderText = "見積書番号"
        Me.grdSales_EstimateNo.Name = "grdSales_EstimateNo"
        Me.grdSales_EstimateNo.ReadOnly = True
        Me.grdSales_EstimateNo.Visible = False
        '
        'grdSales_RegDate
        '
        Me.grdSales_RegDate.DataPropertyName = "RegDate"
        Me.grdSales_RegDate.HeaderText = "RegDate"
        Me.grdSales_RegDate.Name = "grdSales_RegDate"
        Me.grdSales_RegDate.ReadOnly = True
        Me.grdSales_RegDate.Visible = False
        '
        'RegMachine
        '
        Me.RegMachine.DataPropertyName = "RegMachine"
        Me.RegMachine.HeaderText = "RegMachine"
        Me.RegMachine.Name = "RegMachine"
        Me.RegMachine.ReadOnly = True
        Me.RegMachine.Visible = False
        '
        'grdSales_ChgDate
        '
        Me.grdSales_ChgDate.DataPropertyName = "ChgDate"
        Me.grdSales_ChgDate.HeaderText = "ChgDate"
        Me.grdSales_ChgDate.Name = "grdSales_ChgDate"
        Me.grdSales_ChgDate.ReadOnly = True
        Me.grdSales_ChgDate.Visible = False
        '
        'grdSales_ChgMachine
        '
        Me.grdSales_ChgMachine.DataPropertyName = "ChgMachine"
        Me.grdSales_ChgMachine.HeaderText = "ChgMachine"
        Me.grdSales_ChgMachine.Name = "grdSales_ChgMachine"
        Me.grdSales_ChgMachine.ReadOnly = True
        Me.grdSales_ChgMachine.Visible = False
        '
        'grdSales_DelDate
        '
        Me.grdSales_DelDate.DataPropertyName = "DelDate"
        Me.grdSales_DelDate.HeaderText = "DelDate"
        Me.grdSales_DelDate.Name = "grdSales_DelDate"
        Me.grdSales_DelDate.ReadOnly = True
        Me.grdSales_DelDate.Visible = False
        '
        'grdSales_DelMachine
        '
        Me.grdSales_DelMachine.DataPropertyName = "DelMachine"
        Me.grdSales_DelMachine.HeaderText = "DelMachine"
        Me.grdSales_DelMachine.Name = "grdSales_DelMachine"
        Me.grdSales_DelMachine.ReadOnly = True
        Me.grdSales_DelMachine.Visible = False
        '
        'grdSales_Edit
        '
        Me.grdSales_Edit.HeaderText = ""
        Me.grdSales_Edit.Name = "grdSales_Edit"
        Me.grdSales_Edit.ReadOnly = True
        Me.grdSales_Edit.Text = "編集"
        Me.grdSales_Edit.UseColumnTextForButtonValue = True
        Me.grdSales_Edit.Width = 55
        '
        'cmsSales
        '
        Me.cmsSales.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmCopy})
        Me.cmsSales.Name = "cmsSales"
        Me.cmsSales.Size = New System.Drawing.Size(98, 26)
        '
        'tsmCopy
        '
        Me.tsmCopy.Name = "tsmCopy"
        Me.tsmCopy.Size = New System.Drawing.Size(97, 22)
        Me.tsmCopy.Text = "コピー"
        '
        'DsSales
        '
        Me.DsSales.DataSetName = "DsSales"
        Me.DsSales.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(795, 526)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 35)
        Me.btnClose.TabIndex = 100
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(310, 66)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 16)
        Me.Label1.TabIndex = 81
        Me.Label1.Text = "担当者"
        '
        'cboStaff
        '
        Me.cboStaff.DataSource = Me.DsMstStaff.SelectStaff
        Me.cboStaff.DisplayMember = "StaffName"
        Me.cboStaff.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStaff.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboStaff.FormattingEnabled = True
        Me.cboStaff.Location = New System.Drawing.Point(372, 63)
        Me.cboStaff.Name = "cboStaff"
        Me.cboStaff.Size = New System.Drawing.Size(121, 24)
        Me.cboStaff.TabIndex = 50
        Me.cboStaff.ValueMember = "StaffCD"
        '
        'DsMstStaff
        '
        Me.DsMstStaff.DataSetName = "DsMstStaff"
        Me.DsMstStaff.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblTotal1
        '
        Me.lblTotal1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTotal1.AutoSize = True
        Me.lblTotal1.BackColor = System.Drawing.Color.Transparent
        Me.lblTotal1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotal1.Location = New System.Drawing.Point(153, 523)
        Me.lblTotal1.Name = "lblTotal1"
        Me.lblTotal1.Size = New System.Drawing.Size(305, 15)
        Me.lblTotal1.TabIndex = 83
        Me.lblTotal1.Text = "原価合計: \xxx,xxx.-　　売上合計: \xxxx,xxxx.-"
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(623, 526)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(80, 35)
        Me.btnPrint.TabIndex = 80
        Me.btnPrint.Text = "一覧印刷"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'lblTotal2
        '
        Me.lblTotal2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTotal2.AutoSize = True
        Me.lblTotal2.BackColor = System.Drawing.Color.Transparent
        Me.lblTotal2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotal2.Location = New System.Drawing.Point(153, 546)
        Me.lblTotal2.Name = "lblTotal2"
        Me.lblTotal2.Size = New System.Drawing.Size(275, 15)
        Me.lblTotal2.TabIndex = 84
        Me.lblTotal2.Text = "消費税:　\xxxx,xxxx.-   総合計: \xxx,xxx.-"
        '
        'btnOutputCSV
        '
        Me.btnOutputCSV.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnOutputCSV.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOutputCSV.Location = New System.Drawing.Point(709, 526)
        Me.btnOutputCSV.Name = "btnOutputCSV"
        Me.btnOutputCSV.Size = New System.Drawing.Size(80, 35)
        Me.btnOutputCSV.TabIndex = 90
        Me.btnOutputCSV.Text = "CSV出力"
        Me.btnOutputCSV.UseVisualStyleBackColor = True
        '
        'grpSearchCondition
        '
        Me.grpSearchCondition.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpSearchCondition.BackColor = System.Drawing.Color.Transparent
        Me.grpSearchCondition.Controls.Add(Me.btnSearch)
        Me.grpSearchCondition.Controls.Add(Me.txtDateFrom)
        Me.grpSearchCondition.Controls.Add(Me.lblDate)
        Me.grpSearchCondition.Controls.Add(Me.lblDateFromTo)
        Me.grpSearchCondition.Controls.Add(Me.txtDateTo)
        Me.grpSearchCondition.Controls.Add(Me.lblCustomer)
        Me.grpSearchCondition.Controls.Add(Me.cboStaff)
        Me.grpSearchCondition.Controls.Add(Me.txtCustomer)
        Me.grpSearchCondition.Controls.Add(Me.Label1)
        Me.grpSearchCondition.Controls.Add(Me.lblProduct)
        Me.grpSearchCondition.Controls.Add(Me.txtProduct)
        Me.grpSearchCondition.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.grpSearchCondition.Location = New System.Drawing.Point(12, 12)
        Me.grpSearchCondition.Name = "grpSearchCondition"
        Me.grpSearchCondition.Size = New System.Drawing.Size(858, 100)
        Me.grpSearchCondition.TabIndex = 10
        Me.grpSearchCondition.TabStop = False
        Me.grpSearchCondition.Text = "検索条件"
        '
        'FrmSalesView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(882, 573)
        Me.Controls.Add(Me.grpSearchCondition)
        Me.Controls.Add(Me.btnOutputCSV)
        Me.Controls.Add(Me.lblTotal2)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.lblTotal1)
        Me.Controls.Add(Me.grdSales)
        Me.Controls.Add(Me.btnAddNew)
        Me.Controls.Add(Me.btnClose)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(888, 550)
        Me.Name = "FrmSalesView"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "売上一覧"
        CType(Me.grdSales, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsSales.ResumeLayout(False)
        CType(Me.DsSales, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstStaff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSearchCondition.ResumeLayout(False)
        Me.grpSearchCondition.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents txtProduct As System.Windows.Forms.TextBox
    Friend WithEvents lblProduct As System.Windows.Forms.Label
    Friend WithEvents txtCustomer As System.Windows.Forms.TextBox
    Friend WithEvents lblCustomer As System.Windows.Forms.Label
    Friend WithEvents txtDateTo As System.Windows.Forms.TextBox
    Friend WithEvents lblDateFromTo As System.Windows.Forms.Label
    Friend WithEvents txtDateFrom As System.Windows.Forms.TextBox
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents grdSales As System.Windows.Forms.DataGridView
    Friend WithEvents btnAddNew As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents DsSales As solnetor.DsSales
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboStaff As System.Windows.Forms.ComboBox
    Friend WithEvents DsMstStaff As solnetor.DsMstStaff
    Friend WithEvents lblTotal1 As System.Windows.Forms.Label
    Friend WithEvents grdSales_SalesNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_SalesDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_CustomerCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_CustomerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_Subject As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_ContactFor As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_Honorific As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_StaffCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_Note As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_Cost As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_Price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_Tax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_TotalPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_StaffName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_EstimateNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_RegDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RegMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_ChgDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_ChgMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_DelDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_DelMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_Edit As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents lblTotal2 As System.Windows.Forms.Label
    Friend WithEvents btnOutputCSV As System.Windows.Forms.Button
    Friend WithEvents cmsSales As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents grpSearchCondition As System.Windows.Forms.GroupBox
End Class
