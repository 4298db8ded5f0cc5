<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmReceiptReg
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmReceiptReg))
        Me.txtReceiptNo = New System.Windows.Forms.TextBox()
        Me.lblReceiptNo = New System.Windows.Forms.Label()
        Me.dtpReceiptDate = New System.Windows.Forms.DateTimePicker()
        Me.lblReceiptDate = New System.Windows.Forms.Label()
        Me.grpCustomer = New System.Windows.Forms.GroupBox()
        Me.txtCustomerName = New System.Windows.Forms.TextBox()
        Me.txtCustomerCD = New System.Windows.Forms.TextBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.lblCustomerName = New System.Windows.Forms.Label()
        Me.lblCustomerCD = New System.Windows.Forms.Label()
        Me.grdReceipt = New solnetor.ClsDataGridView()
        Me.DsMstReceiptCategory = New solnetor.DsMstReceiptCategory()
        Me.Tbl_ReceiptDetailBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReceipt = New solnetor.DsReceipt()
        Me.grdHistory = New System.Windows.Forms.DataGridView()
        Me.grdHistory_CustomerCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdHistory_DemandYearMonth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdHistory_DemandDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdHistory_LatestCharge = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdHistory_Deposit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdHistory_Adjustment = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdHistory_Balance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdHistory_SalesPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdHistory_Tax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdHistory_Charge = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdHistory_Note = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdHistory_RegDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdHistory_RegMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdHistory_ChgDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdHistory_ChgMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DsDemand = New solnetor.DsDemand()
        Me.btnDelRow = New System.Windows.Forms.Button()
        Me.btnInsertRow = New System.Windows.Forms.Button()
        Me.btnReg = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnDel = New System.Windows.Forms.Button()
        Me.lblTotal = New System.Windows.Forms.Label()
        Me.txtReceiptDate = New System.Windows.Forms.TextBox()
        Me.btnAftDoc = New System.Windows.Forms.Button()
        Me.btnPrvDoc = New System.Windows.Forms.Button()
        Me.msForm = New System.Windows.Forms.MenuStrip()
        Me.tsmFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmMstMng = New System.Windows.Forms.ToolStripMenuItem()
        Me.tsmReceiptCategory = New System.Windows.Forms.ToolStripMenuItem()
        Me.オプションToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.grdReceipt_ReceiptNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdReceipt_DetailNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdReceipt_ReceiptCategoryCD = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.grdReceipt_Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdReceipt_Note = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdReceipt_RegDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdReceipt_RegMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdReceipt_ChgDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdReceipt_ChgMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grpCustomer.SuspendLayout()
        CType(Me.grdReceipt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstReceiptCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tbl_ReceiptDetailBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReceipt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDemand, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.msForm.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtReceiptNo
        '
        Me.txtReceiptNo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtReceiptNo.Location = New System.Drawing.Point(383, 35)
        Me.txtReceiptNo.Name = "txtReceiptNo"
        Me.txtReceiptNo.ReadOnly = True
        Me.txtReceiptNo.Size = New System.Drawing.Size(100, 23)
        Me.txtReceiptNo.TabIndex = 89
        Me.txtReceiptNo.TabStop = False
        '
        'lblReceiptNo
        '
        Me.lblReceiptNo.AutoSize = True
        Me.lblReceiptNo.BackColor = System.Drawing.Color.Transparent
        Me.lblReceiptNo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblReceiptNo.Location = New System.Drawing.Point(351, 38)
        Me.lblReceiptNo.Name = "lblReceiptNo"
        Me.lblReceiptNo.Size = New System.Drawing.Size(26, 16)
        Me.lblReceiptNo.TabIndex = 88
        Me.lblReceiptNo.Text = "No"
        '
        'dtpReceiptDate
        '
        Me.dtpReceiptDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dtpReceiptDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpReceiptDate.Location = New System.Drawing.Point(218, 33)
        Me.dtpReceiptDate.Name = "dtpReceiptDate"
        Me.dtpReceiptDate.Size = New System.Drawing.Size(19, 23)
        Me.dtpReceiptDate.TabIndex = 10
        Me.dtpReceiptDate.TabStop = False
        '
        'lblReceiptDate
        '
        Me.lblReceiptDate.AutoSize = True
        Me.lblReceiptDate.BackColor = System.Drawing.Color.Transparent
        Me.lblReceiptDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblReceiptDate.Location = New System.Drawing.Point(17, 38)
        Me.lblReceiptDate.Name = "lblReceiptDate"
        Me.lblReceiptDate.Size = New System.Drawing.Size(56, 16)
        Me.lblReceiptDate.TabIndex = 84
        Me.lblReceiptDate.Text = "入金日"
        '
        'grpCustomer
        '
        Me.grpCustomer.BackColor = System.Drawing.Color.Transparent
        Me.grpCustomer.Controls.Add(Me.txtCustomerName)
        Me.grpCustomer.Controls.Add(Me.txtCustomerCD)
        Me.grpCustomer.Controls.Add(Me.btnSearch)
        Me.grpCustomer.Controls.Add(Me.lblCustomerName)
        Me.grpCustomer.Controls.Add(Me.lblCustomerCD)
        Me.grpCustomer.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grpCustomer.Location = New System.Drawing.Point(12, 62)
        Me.grpCustomer.Name = "grpCustomer"
        Me.grpCustomer.Size = New System.Drawing.Size(471, 95)
        Me.grpCustomer.TabIndex = 20
        Me.grpCustomer.TabStop = False
        Me.grpCustomer.Text = "得意先"
        '
        'txtCustomerName
        '
        Me.txtCustomerName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtCustomerName.Location = New System.Drawing.Point(100, 51)
        Me.txtCustomerName.MaxLength = 64
        Me.txtCustomerName.Name = "txtCustomerName"
        Me.txtCustomerName.ReadOnly = True
        Me.txtCustomerName.Size = New System.Drawing.Size(360, 23)
        Me.txtCustomerName.TabIndex = 15
        Me.txtCustomerName.TabStop = False
        '
        'txtCustomerCD
        '
        Me.txtCustomerCD.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtCustomerCD.Location = New System.Drawing.Point(100, 22)
        Me.txtCustomerCD.MaxLength = 10
        Me.txtCustomerCD.Name = "txtCustomerCD"
        Me.txtCustomerCD.Size = New System.Drawing.Size(117, 23)
        Me.txtCustomerCD.TabIndex = 10
        '
        'btnSearch
        '
        Me.btnSearch.BackColor = System.Drawing.SystemColors.Control
        Me.btnSearch.Location = New System.Drawing.Point(334, 22)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 23)
        Me.btnSearch.TabIndex = 20
        Me.btnSearch.Text = "検索"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'lblCustomerName
        '
        Me.lblCustomerName.AutoSize = True
        Me.lblCustomerName.Location = New System.Drawing.Point(6, 54)
        Me.lblCustomerName.Name = "lblCustomerName"
        Me.lblCustomerName.Size = New System.Drawing.Size(88, 16)
        Me.lblCustomerName.TabIndex = 10
        Me.lblCustomerName.Text = "得意先名称"
        '
        'lblCustomerCD
        '
        Me.lblCustomerCD.AutoSize = True
        Me.lblCustomerCD.Location = New System.Drawing.Point(6, 25)
        Me.lblCustomerCD.Name = "lblCustomerCD"
        Me.lblCustomerCD.Size = New System.Drawing.Size(77, 16)
        Me.lblCustomerCD.TabIndex = 9
        Me.lblCustomerCD.Text = "得意先CD"
        '
        'grdReceipt
        '
        Me.grdReceipt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grdReceipt.AutoGenerateColumns = False
        Me.grdReceipt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdReceipt.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdReceipt_ReceiptNo, Me.grdReceipt_DetailNo, Me.grdReceipt_ReceiptCategoryCD, Me.grdReceipt_Amount, Me.grdReceipt_Note, Me.grdReceipt_RegDate, Me.grdReceipt_RegMachine, Me.grdReceipt_ChgDate, Me.grdReceipt_ChgMachine})
        Me.grdReceipt.DataSource = Me.Tbl_ReceiptDetailBindingSource
        Me.grdReceipt.Location = New System.Drawing.Point(12, 163)
        Me.grdReceipt.Name = "grdReceipt"
        Me.grdReceipt.RowTemplate.Height = 21
        Me.grdReceipt.Size = New System.Drawing.Size(471, 302)
        Me.grdReceipt.TabIndex = 30
        '
        'DsMstReceiptCategory
        '
        Me.DsMstReceiptCategory.DataSetName = "DsMstReceiptCategory"
        Me.DsMstReceiptCategory.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tbl_ReceiptDetailBindingSource
        '
        Me.Tbl_ReceiptDetailBindingSource.DataMember = "Tbl_ReceiptDetail"
        Me.Tbl_ReceiptDetailBindingSource.DataSource = Me.DsReceipt
        '
        'DsReceipt
        '
        Me.DsReceipt.DataSetName = "DsReceipt"
        Me.DsReceipt.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'grdHistory
        '
        Me.grdHistory.AllowUserToAddRows = False
        Me.grdHistory.AllowUserToDeleteRows = False
        Me.grdHistory.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdHistory.AutoGenerateColumns = False
        Me.grdHistory.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdHistory.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdHistory_CustomerCD, Me.grdHistory_DemandYearMonth, Me.grdHistory_DemandDate, Me.grdHistory_LatestCharge, Me.grdHistory_Deposit, Me.grdHistory_Adjustment, Me.grdHistory_Balance, Me.grdHistory_SalesPrice, Me.grdHistory_Tax, Me.grdHistory_Charge, Me.grdHistory_Note, Me.grdHistory_RegDate, Me.grdHistory_RegMachine, Me.grdHistory_ChgDate, Me.grdHistory_ChgMachine})
        Me.grdHistory.DataMember = "DemandHistory"
        Me.grdHistory.DataSource = Me.DsDemand
        Me.grdHistory.Location = New System.Drawing.Point(565, 35)
        Me.grdHistory.Name = "grdHistory"
        Me.grdHistory.ReadOnly = True
        Me.grdHistory.RowHeadersVisible = False
        Me.grdHistory.RowTemplate.Height = 21
        Me.grdHistory.Size = New System.Drawing.Size(265, 430)
        Me.grdHistory.TabIndex = 91
        Me.grdHistory.TabStop = False
        '
        'grdHistory_CustomerCD
        '
        Me.grdHistory_CustomerCD.DataPropertyName = "CustomerCD"
        Me.grdHistory_CustomerCD.HeaderText = "CustomerCD"
        Me.grdHistory_CustomerCD.Name = "grdHistory_CustomerCD"
        Me.grdHistory_CustomerCD.ReadOnly = True
        Me.grdHistory_CustomerCD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdHistory_CustomerCD.Visible = False
        '
        'grdHistory_DemandYearMonth
        '
        Me.grdHistory_DemandYearMonth.DataPropertyName = "DemandYearMonth"
        Me.grdHistory_DemandYearMonth.HeaderText = "DemandYearMonth"
        Me.grdHistory_DemandYearMonth.Name = "grdHistory_DemandYearMonth"
        Me.grdHistory_DemandYearMonth.ReadOnly = True
        Me.grdHistory_DemandYearMonth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdHistory_DemandYearMonth.Visible = False
        '
        'grdHistory_DemandDate
        '
        Me.grdHistory_DemandDate.DataPropertyName = "DemandDate"
        Me.grdHistory_DemandDate.HeaderText = "請求日"
        Me.grdHistory_DemandDate.Name = "grdHistory_DemandDate"
        Me.grdHistory_DemandDate.ReadOnly = True
        Me.grdHistory_DemandDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdHistory_DemandDate.Width = 70
        '
        'grdHistory_LatestCharge
        '
        Me.grdHistory_LatestCharge.DataPropertyName = "LatestCharge"
        Me.grdHistory_LatestCharge.HeaderText = "LatestCharge"
        Me.grdHistory_LatestCharge.Name = "grdHistory_LatestCharge"
        Me.grdHistory_LatestCharge.ReadOnly = True
        Me.grdHistory_LatestCharge.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdHistory_LatestCharge.Visible = False
        '
        'grdHistory_Deposit
        '
        Me.grdHistory_Deposit.DataPropertyName = "Deposit"
        Me.grdHistory_Deposit.HeaderText = "Deposit"
        Me.grdHistory_Deposit.Name = "grdHistory_Deposit"
        Me.grdHistory_Deposit.ReadOnly = True
        Me.grdHistory_Deposit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdHistory_Deposit.Visible = False
        '
        'grdHistory_Adjustment
        '
        Me.grdHistory_Adjustment.DataPropertyName = "Adjustment"
        Me.grdHistory_Adjustment.HeaderText = "Adjustment"
        Me.grdHistory_Adjustment.Name = "grdHistory_Adjustment"
        Me.grdHistory_Adjustment.ReadOnly = True
        Me.grdHistory_Adjustment.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdHistory_Adjustment.Visible = False
        '
        'grdHistory_Balance
        '
        Me.grdHistory_Balance.DataPropertyName = "Balance"
        Me.grdHistory_Balance.HeaderText = "Balance"
        Me.grdHistory_Balance.Name = "grdHistory_Balance"
        Me.grdHistory_Balance.ReadOnly = True
        Me.grdHistory_Balance.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdHistory_Balance.Visible = False
        '
        'grdHistory_SalesPrice
        '
        Me.grdHistory_SalesPrice.DataPropertyName = "SalesPrice"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N0"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.grdHistory_SalesPrice.DefaultCellStyle = DataGridViewCellStyle1
        Me.grdHistory_SalesPrice.HeaderText = "売上高"
        Me.grdHistory_SalesPrice.Name = "grdHistory_SalesPrice"
        Me.grdHistory_SalesPrice.ReadOnly = True
        Me.grdHistory_SalesPrice.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdHistory_SalesPrice.Width = 70
        '
        'grdHistory_Tax
        '
        Me.grdHistory_Tax.DataPropertyName = "Tax"
        Me.grdHistory_Tax.HeaderText = "Tax"
        Me.grdHistory_Tax.Name = "grdHistory_Tax"
        Me.grdHistory_Tax.ReadOnly = True
        Me.grdHistory_Tax.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdHistory_Tax.Visible = False
        '
        'grdHistory_Charge
        '
        Me.grdHistory_Charge.DataPropertyName = "Charge"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.grdHistory_Charge.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdHistory_Charge.HeaderText = "請求額"
        Me.grdHistory_Charge.Name = "grdHistory_Charge"
        Me.grdHistory_Charge.ReadOnly = True
        Me.grdHistory_Charge.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdHistory_Charge.Width = 70
        '
        'grdHistory_Note
        '
        Me.grdHistory_Note.DataPropertyName = "Note"
        Me.grdHistory_Note.HeaderText = "Note"
        Me.grdHistory_Note.Name = "grdHistory_Note"
        Me.grdHistory_Note.ReadOnly = True
        Me.grdHistory_Note.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdHistory_Note.Visible = False
        '
        'grdHistory_RegDate
        '
        Me.grdHistory_RegDate.DataPropertyName = "RegDate"
        Me.grdHistory_RegDate.HeaderText = "RegDate"
        Me.grdHistory_RegDate.Name = "grdHistory_RegDate"
        Me.grdHistory_RegDate.ReadOnly = True
        Me.grdHistory_RegDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdHistory_RegDate.Visible = False
        '
        'grdHistory_RegMachine
        '
        Me.grdHistory_RegMachine.DataPropertyName = "RegMachine"
        Me.grdHistory_RegMachine.HeaderText = "RegMachine"
        Me.grdHistory_RegMachine.Name = "grdHistory_RegMachine"
        Me.grdHistory_RegMachine.ReadOnly = True
        Me.grdHistory_RegMachine.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdHistory_RegMachine.Visible = False
        '
        'grdHistory_ChgDate
        '
        Me.grdHistory_ChgDate.DataPropertyName = "ChgDate"
        Me.grdHistory_ChgDate.HeaderText = "ChgDate"
        Me.grdHistory_ChgDate.Name = "grdHistory_ChgDate"
        Me.grdHistory_ChgDate.ReadOnly = True
        Me.grdHistory_ChgDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdHistory_ChgDate.Visible = False
        '
        'grdHistory_ChgMachine
        '
        Me.grdHistory_ChgMachine.DataPropertyName = "ChgMachine"
        Me.grdHistory_ChgMachine.HeaderText = "ChgMachine"
        Me.grdHistory_ChgMachine.Name = "grdHistory_ChgMachine"
        Me.grdHistory_ChgMachine.ReadOnly = True
        Me.grdHistory_ChgMachine.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdHistory_ChgMachine.Visible = False
        '
        'DsDemand
        '
        Me.DsDemand.DataSetName = "DsDemand"
        Me.DsDemand.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnDelRow
        '
        Me.btnDelRow.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDelRow.Location = New System.Drawing.Point(489, 181)
        Me.btnDelRow.Name = "btnDelRow"
        Me.btnDelRow.Size = New System.Drawing.Size(70, 35)
        Me.btnDelRow.TabIndex = 50
        Me.btnDelRow.Text = "行削除"
        Me.btnDelRow.UseVisualStyleBackColor = True
        '
        'btnInsertRow
        '
        Me.btnInsertRow.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnInsertRow.Location = New System.Drawing.Point(489, 140)
        Me.btnInsertRow.Name = "btnInsertRow"
        Me.btnInsertRow.Size = New System.Drawing.Size(70, 35)
        Me.btnInsertRow.TabIndex = 40
        Me.btnInsertRow.Text = "行挿入"
        Me.btnInsertRow.UseVisualStyleBackColor = True
        '
        'btnReg
        '
        Me.btnReg.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnReg.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReg.Location = New System.Drawing.Point(12, 470)
        Me.btnReg.Name = "btnReg"
        Me.btnReg.Size = New System.Drawing.Size(75, 35)
        Me.btnReg.TabIndex = 60
        Me.btnReg.Text = "登録"
        Me.btnReg.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(755, 471)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 35)
        Me.btnClose.TabIndex = 100
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnDel
        '
        Me.btnDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnDel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDel.Location = New System.Drawing.Point(403, 471)
        Me.btnDel.Name = "btnDel"
        Me.btnDel.Size = New System.Drawing.Size(80, 35)
        Me.btnDel.TabIndex = 70
        Me.btnDel.Text = "伝票削除"
        Me.btnDel.UseVisualStyleBackColor = True
        '
        'lblTotal
        '
        Me.lblTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblTotal.AutoSize = True
        Me.lblTotal.BackColor = System.Drawing.Color.Transparent
        Me.lblTotal.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTotal.Location = New System.Drawing.Point(174, 468)
        Me.lblTotal.Name = "lblTotal"
        Me.lblTotal.Size = New System.Drawing.Size(96, 32)
        Me.lblTotal.TabIndex = 92
        Me.lblTotal.Text = "合計金額: \0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "残金: \0 "
        '
        'txtReceiptDate
        '
        Me.txtReceiptDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtReceiptDate.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtReceiptDate.Location = New System.Drawing.Point(112, 35)
        Me.txtReceiptDate.MaxLength = 10
        Me.txtReceiptDate.Name = "txtReceiptDate"
        Me.txtReceiptDate.Size = New System.Drawing.Size(100, 23)
        Me.txtReceiptDate.TabIndex = 8
        '
        'btnAftDoc
        '
        Me.btnAftDoc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAftDoc.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAftDoc.Location = New System.Drawing.Point(646, 471)
        Me.btnAftDoc.Name = "btnAftDoc"
        Me.btnAftDoc.Size = New System.Drawing.Size(75, 35)
        Me.btnAftDoc.TabIndex = 90
        Me.btnAftDoc.Text = "次伝票"
        Me.btnAftDoc.UseVisualStyleBackColor = True
        '
        'btnPrvDoc
        '
        Me.btnPrvDoc.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrvDoc.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPrvDoc.Location = New System.Drawing.Point(565, 471)
        Me.btnPrvDoc.Name = "btnPrvDoc"
        Me.btnPrvDoc.Size = New System.Drawing.Size(75, 35)
        Me.btnPrvDoc.TabIndex = 80
        Me.btnPrvDoc.Text = "前伝票"
        Me.btnPrvDoc.UseVisualStyleBackColor = True
        '
        'msForm
        '
        Me.msForm.BackColor = System.Drawing.Color.Transparent
        Me.msForm.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.msForm.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmFile, Me.tsmMstMng, Me.オプションToolStripMenuItem})
        Me.msForm.Location = New System.Drawing.Point(0, 0)
        Me.msForm.Name = "msForm"
        Me.msForm.Size = New System.Drawing.Size(842, 24)
        Me.msForm.TabIndex = 101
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
        Me.tsmMstMng.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmReceiptCategory})
        Me.tsmMstMng.Name = "tsmMstMng"
        Me.tsmMstMng.Size = New System.Drawing.Size(87, 20)
        Me.tsmMstMng.Text = "マスタ管理"
        '
        'tsmReceiptCategory
        '
        Me.tsmReceiptCategory.Name = "tsmReceiptCategory"
        Me.tsmReceiptCategory.Size = New System.Drawing.Size(140, 22)
        Me.tsmReceiptCategory.Text = "入金区分"
        '
        'オプションToolStripMenuItem
        '
        Me.オプションToolStripMenuItem.Name = "オプションToolStripMenuItem"
        Me.オプションToolStripMenuItem.Size = New System.Drawing.Size(77, 20)
        Me.オプションToolStripMenuItem.Text = "オプション"
        '
        'grdReceipt_ReceiptNo
        '
        Me.grdReceipt_ReceiptNo.DataPropertyName = "ReceiptNo"
        Me.grdReceipt_ReceiptNo.HeaderText = "ReceiptNo"
        Me.grdReceipt_ReceiptNo.Name = "grdReceipt_ReceiptNo"
        Me.grdReceipt_ReceiptNo.Visible = False
        '
        'grdReceipt_DetailNo
        '
        Me.grdReceipt_DetailNo.DataPropertyName = "DetailNo"
        Me.grdReceipt_DetailNo.HeaderText = "DetailNo"
        Me.grdReceipt_DetailNo.Name = "grdReceipt_DetailNo"
        Me.grdReceipt_DetailNo.Visible = False
        '
        'grdReceipt_ReceiptCategoryCD
        '
        Me.grdReceipt_ReceiptCategoryCD.DataPropertyName = "ReceiptCategoryCD"
        Me.grdReceipt_ReceiptCategoryCD.DataSource = Me.DsMstReceiptCategory.SelectReceiptCategory
        Me.grdReceipt_ReceiptCategoryCD.DisplayMember = "ReceiptCategoryName"
        Me.grdReceipt_ReceiptCategoryCD.HeaderText = "入金区分"
        Me.grdReceipt_ReceiptCategoryCD.Name = "grdReceipt_ReceiptCategoryCD"
        Me.grdReceipt_ReceiptCategoryCD.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdReceipt_ReceiptCategoryCD.ValueMember = "ReceiptCategoryCD"
        '
        'grdReceipt_Amount
        '
        Me.grdReceipt_Amount.DataPropertyName = "Amount"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N0"
        Me.grdReceipt_Amount.DefaultCellStyle = DataGridViewCellStyle3
        Me.grdReceipt_Amount.HeaderText = "金額"
        Me.grdReceipt_Amount.MaxInputLength = 12
        Me.grdReceipt_Amount.Name = "grdReceipt_Amount"
        Me.grdReceipt_Amount.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'grdReceipt_Note
        '
        Me.grdReceipt_Note.DataPropertyName = "Note"
        Me.grdReceipt_Note.HeaderText = "備考"
        Me.grdReceipt_Note.Name = "grdReceipt_Note"
        Me.grdReceipt_Note.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'grdReceipt_RegDate
        '
        Me.grdReceipt_RegDate.DataPropertyName = "RegDate"
        Me.grdReceipt_RegDate.HeaderText = "RegDate"
        Me.grdReceipt_RegDate.Name = "grdReceipt_RegDate"
        Me.grdReceipt_RegDate.Visible = False
        '
        'grdReceipt_RegMachine
        '
        Me.grdReceipt_RegMachine.DataPropertyName = "RegMachine"
        Me.grdReceipt_RegMachine.HeaderText = "RegMachine"
        Me.grdReceipt_RegMachine.Name = "grdReceipt_RegMachine"
        Me.grdReceipt_RegMachine.Visible = False
        '
        'grdReceipt_ChgDate
        '
        Me.grdReceipt_ChgDate.DataPropertyName = "ChgDate"
        Me.grdReceipt_ChgDate.HeaderText = "ChgDate"
        Me.grdReceipt_ChgDate.Name = "grdReceipt_ChgDate"
        Me.grdReceipt_ChgDate.Visible = False
        '
        'grdReceipt_ChgMachine
        '
        Me.grdReceipt_ChgMachine.DataPropertyName = "ChgMachine"
        Me.grdReceipt_ChgMachine.HeaderText = "ChgMachine"
        Me.grdReceipt_ChgMachine.Name = "grdReceipt_ChgMachine"
        Me.grdReceipt_ChgMachine.Visible = False
        '
        'FrmReceiptReg
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(842, 518)
        Me.Controls.Add(Me.btnAftDoc)
        Me.Controls.Add(Me.btnPrvDoc)
        Me.Controls.Add(Me.txtReceiptDate)
        Me.Controls.Add(Me.lblTotal)
        Me.Controls.Add(Me.btnDel)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnReg)
        Me.Controls.Add(Me.btnDelRow)
        Me.Controls.Add(Me.btnInsertRow)
        Me.Controls.Add(Me.grdHistory)
        Me.Controls.Add(Me.grdReceipt)
        Me.Controls.Add(Me.txtReceiptNo)
        Me.Controls.Add(Me.lblReceiptNo)
        Me.Controls.Add(Me.dtpReceiptDate)
        Me.Controls.Add(Me.lblReceiptDate)
        Me.Controls.Add(Me.grpCustomer)
        Me.Controls.Add(Me.msForm)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.msForm
        Me.MinimumSize = New System.Drawing.Size(800, 400)
        Me.Name = "FrmReceiptReg"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "入金入力"
        Me.grpCustomer.ResumeLayout(False)
        Me.grpCustomer.PerformLayout()
        CType(Me.grdReceipt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstReceiptCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tbl_ReceiptDetailBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReceipt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDemand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.msForm.ResumeLayout(False)
        Me.msForm.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtReceiptNo As System.Windows.Forms.TextBox
    Friend WithEvents lblReceiptNo As System.Windows.Forms.Label
    Friend WithEvents dtpReceiptDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblReceiptDate As System.Windows.Forms.Label
    Friend WithEvents grpCustomer As System.Windows.Forms.GroupBox
    Friend WithEvents txtCustomerName As System.Windows.Forms.TextBox
    Friend WithEvents txtCustomerCD As System.Windows.Forms.TextBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents lblCustomerName As System.Windows.Forms.Label
    Friend WithEvents lblCustomerCD As System.Windows.Forms.Label
    Friend WithEvents grdReceipt As System.Windows.Forms.DataGridView
    Friend WithEvents grdHistory As System.Windows.Forms.DataGridView
    Friend WithEvents btnDelRow As System.Windows.Forms.Button
    Friend WithEvents btnInsertRow As System.Windows.Forms.Button
    Friend WithEvents btnReg As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnDel As System.Windows.Forms.Button
    Friend WithEvents DsReceipt As solnetor.DsReceipt
    Friend WithEvents DsMstReceiptCategory As solnetor.DsMstReceiptCategory
    Friend WithEvents grdReceipt_DemandDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DsDemand As solnetor.DsDemand
    Friend WithEvents lblTotal As System.Windows.Forms.Label
    Friend WithEvents grdHistory_CustomerCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdHistory_DemandYearMonth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdHistory_DemandDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdHistory_LatestCharge As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdHistory_Deposit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdHistory_Adjustment As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdHistory_Balance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdHistory_SalesPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdHistory_Tax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdHistory_Charge As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdHistory_Note As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdHistory_RegDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdHistory_RegMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdHistory_ChgDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdHistory_ChgMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtReceiptDate As System.Windows.Forms.TextBox
    Friend WithEvents btnAftDoc As System.Windows.Forms.Button
    Friend WithEvents btnPrvDoc As System.Windows.Forms.Button
    Friend WithEvents msForm As System.Windows.Forms.MenuStrip
    Friend WithEvents tsmFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmMstMng As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents オプションToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmReceiptCategory As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tbl_ReceiptDetailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents grdReceipt_ReceiptNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceipt_DetailNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceipt_ReceiptCategoryCD As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents grdReceipt_Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceipt_Note As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceipt_RegDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceipt_RegMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceipt_ChgDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceipt_ChgMachine As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
