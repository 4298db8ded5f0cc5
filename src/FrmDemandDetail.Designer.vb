<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDemandDetail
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
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDemandDetail))
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnReg = New System.Windows.Forms.Button()
        Me.lblDemandYearMonth = New System.Windows.Forms.Label()
        Me.txtDemandYearMonth = New System.Windows.Forms.TextBox()
        Me.lblCustomer = New System.Windows.Forms.Label()
        Me.txtCustomer = New System.Windows.Forms.TextBox()
        Me.txtLatestCharge = New System.Windows.Forms.TextBox()
        Me.lblLatestCharge = New System.Windows.Forms.Label()
        Me.txtDeposit = New System.Windows.Forms.TextBox()
        Me.lblDeposit = New System.Windows.Forms.Label()
        Me.txtAdjustment = New System.Windows.Forms.TextBox()
        Me.lblAdjustment = New System.Windows.Forms.Label()
        Me.txtBalance = New System.Windows.Forms.TextBox()
        Me.lblBalance = New System.Windows.Forms.Label()
        Me.txtSalesPrice = New System.Windows.Forms.TextBox()
        Me.lblSalesPrice = New System.Windows.Forms.Label()
        Me.txtTax = New System.Windows.Forms.TextBox()
        Me.lblTax = New System.Windows.Forms.Label()
        Me.txtCharge = New System.Windows.Forms.TextBox()
        Me.lblCharge = New System.Windows.Forms.Label()
        Me.lblNote = New System.Windows.Forms.Label()
        Me.txtNote = New System.Windows.Forms.TextBox()
        Me.lblTmp = New System.Windows.Forms.Label()
        Me.grdDemand = New System.Windows.Forms.DataGridView()
        Me.cmsDemand = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.DsPrtDemand = New solnetor.DsPrtDemand()
        Me.DsDemand = New solnetor.DsDemand()
        Me.lblClose = New System.Windows.Forms.Label()
        Me.txtDateFrom = New System.Windows.Forms.TextBox()
        Me.lblFromTo = New System.Windows.Forms.Label()
        Me.txtDateTo = New System.Windows.Forms.TextBox()
        Me.btnShowImage = New System.Windows.Forms.Button()
        Me.grdDemand_SalesDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdDemand_SalesNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdDemand_DetailNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdDemand_ProductName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdDemand_MakerCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdDemand_Suu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdDemand_Unit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdDemand_UnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdDemand_Price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdDemand_Note = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DemandYearMonthDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerCDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.grdDemand, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsDemand.SuspendLayout()
        CType(Me.DsPrtDemand, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDemand, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(855, 526)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 35)
        Me.btnClose.TabIndex = 150
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnReg
        '
        Me.btnReg.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnReg.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReg.Location = New System.Drawing.Point(12, 526)
        Me.btnReg.Name = "btnReg"
        Me.btnReg.Size = New System.Drawing.Size(75, 35)
        Me.btnReg.TabIndex = 140
        Me.btnReg.Text = "登録"
        Me.btnReg.UseVisualStyleBackColor = True
        '
        'lblDemandYearMonth
        '
        Me.lblDemandYearMonth.AutoSize = True
        Me.lblDemandYearMonth.BackColor = System.Drawing.Color.Transparent
        Me.lblDemandYearMonth.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDemandYearMonth.Location = New System.Drawing.Point(12, 15)
        Me.lblDemandYearMonth.Name = "lblDemandYearMonth"
        Me.lblDemandYearMonth.Size = New System.Drawing.Size(72, 16)
        Me.lblDemandYearMonth.TabIndex = 2
        Me.lblDemandYearMonth.Text = "請求年月"
        '
        'txtDemandYearMonth
        '
        Me.txtDemandYearMonth.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDemandYearMonth.Location = New System.Drawing.Point(88, 12)
        Me.txtDemandYearMonth.Name = "txtDemandYearMonth"
        Me.txtDemandYearMonth.ReadOnly = True
        Me.txtDemandYearMonth.Size = New System.Drawing.Size(74, 23)
        Me.txtDemandYearMonth.TabIndex = 10
        Me.txtDemandYearMonth.TabStop = False
        '
        'lblCustomer
        '
        Me.lblCustomer.AutoSize = True
        Me.lblCustomer.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomer.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCustomer.Location = New System.Drawing.Point(168, 15)
        Me.lblCustomer.Name = "lblCustomer"
        Me.lblCustomer.Size = New System.Drawing.Size(56, 16)
        Me.lblCustomer.TabIndex = 4
        Me.lblCustomer.Text = "得意先"
        '
        'txtCustomer
        '
        Me.txtCustomer.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCustomer.Location = New System.Drawing.Point(230, 12)
        Me.txtCustomer.Name = "txtCustomer"
        Me.txtCustomer.ReadOnly = True
        Me.txtCustomer.Size = New System.Drawing.Size(190, 23)
        Me.txtCustomer.TabIndex = 20
        Me.txtCustomer.TabStop = False
        '
        'txtLatestCharge
        '
        Me.txtLatestCharge.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtLatestCharge.Location = New System.Drawing.Point(12, 65)
        Me.txtLatestCharge.Name = "txtLatestCharge"
        Me.txtLatestCharge.ReadOnly = True
        Me.txtLatestCharge.Size = New System.Drawing.Size(95, 23)
        Me.txtLatestCharge.TabIndex = 50
        Me.txtLatestCharge.TabStop = False
        Me.txtLatestCharge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLatestCharge
        '
        Me.lblLatestCharge.AutoSize = True
        Me.lblLatestCharge.BackColor = System.Drawing.Color.Transparent
        Me.lblLatestCharge.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblLatestCharge.Location = New System.Drawing.Point(12, 46)
        Me.lblLatestCharge.Name = "lblLatestCharge"
        Me.lblLatestCharge.Size = New System.Drawing.Size(88, 16)
        Me.lblLatestCharge.TabIndex = 6
        Me.lblLatestCharge.Text = "先月請求額"
        '
        'txtDeposit
        '
        Me.txtDeposit.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDeposit.Location = New System.Drawing.Point(113, 65)
        Me.txtDeposit.Name = "txtDeposit"
        Me.txtDeposit.ReadOnly = True
        Me.txtDeposit.Size = New System.Drawing.Size(95, 23)
        Me.txtDeposit.TabIndex = 60
        Me.txtDeposit.TabStop = False
        Me.txtDeposit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDeposit
        '
        Me.lblDeposit.AutoSize = True
        Me.lblDeposit.BackColor = System.Drawing.Color.Transparent
        Me.lblDeposit.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDeposit.Location = New System.Drawing.Point(110, 46)
        Me.lblDeposit.Name = "lblDeposit"
        Me.lblDeposit.Size = New System.Drawing.Size(56, 16)
        Me.lblDeposit.TabIndex = 8
        Me.lblDeposit.Text = "入金額"
        '
        'txtAdjustment
        '
        Me.txtAdjustment.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtAdjustment.Location = New System.Drawing.Point(214, 65)
        Me.txtAdjustment.Name = "txtAdjustment"
        Me.txtAdjustment.ReadOnly = True
        Me.txtAdjustment.Size = New System.Drawing.Size(95, 23)
        Me.txtAdjustment.TabIndex = 70
        Me.txtAdjustment.TabStop = False
        Me.txtAdjustment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblAdjustment
        '
        Me.lblAdjustment.AutoSize = True
        Me.lblAdjustment.BackColor = System.Drawing.Color.Transparent
        Me.lblAdjustment.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAdjustment.Location = New System.Drawing.Point(211, 46)
        Me.lblAdjustment.Name = "lblAdjustment"
        Me.lblAdjustment.Size = New System.Drawing.Size(56, 16)
        Me.lblAdjustment.TabIndex = 10
        Me.lblAdjustment.Text = "調整額"
        '
        'txtBalance
        '
        Me.txtBalance.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBalance.Location = New System.Drawing.Point(315, 65)
        Me.txtBalance.Name = "txtBalance"
        Me.txtBalance.ReadOnly = True
        Me.txtBalance.Size = New System.Drawing.Size(95, 23)
        Me.txtBalance.TabIndex = 80
        Me.txtBalance.TabStop = False
        Me.txtBalance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblBalance
        '
        Me.lblBalance.AutoSize = True
        Me.lblBalance.BackColor = System.Drawing.Color.Transparent
        Me.lblBalance.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBalance.Location = New System.Drawing.Point(312, 46)
        Me.lblBalance.Name = "lblBalance"
        Me.lblBalance.Size = New System.Drawing.Size(56, 16)
        Me.lblBalance.TabIndex = 12
        Me.lblBalance.Text = "繰越額"
        '
        'txtSalesPrice
        '
        Me.txtSalesPrice.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSalesPrice.Location = New System.Drawing.Point(416, 65)
        Me.txtSalesPrice.Name = "txtSalesPrice"
        Me.txtSalesPrice.ReadOnly = True
        Me.txtSalesPrice.Size = New System.Drawing.Size(95, 23)
        Me.txtSalesPrice.TabIndex = 90
        Me.txtSalesPrice.TabStop = False
        Me.txtSalesPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSalesPrice
        '
        Me.lblSalesPrice.AutoSize = True
        Me.lblSalesPrice.BackColor = System.Drawing.Color.Transparent
        Me.lblSalesPrice.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSalesPrice.Location = New System.Drawing.Point(413, 46)
        Me.lblSalesPrice.Name = "lblSalesPrice"
        Me.lblSalesPrice.Size = New System.Drawing.Size(56, 16)
        Me.lblSalesPrice.TabIndex = 14
        Me.lblSalesPrice.Text = "売上額"
        '
        'txtTax
        '
        Me.txtTax.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTax.Location = New System.Drawing.Point(517, 65)
        Me.txtTax.Name = "txtTax"
        Me.txtTax.ReadOnly = True
        Me.txtTax.Size = New System.Drawing.Size(95, 23)
        Me.txtTax.TabIndex = 100
        Me.txtTax.TabStop = False
        Me.txtTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTax
        '
        Me.lblTax.AutoSize = True
        Me.lblTax.BackColor = System.Drawing.Color.Transparent
        Me.lblTax.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTax.Location = New System.Drawing.Point(517, 46)
        Me.lblTax.Name = "lblTax"
        Me.lblTax.Size = New System.Drawing.Size(56, 16)
        Me.lblTax.TabIndex = 16
        Me.lblTax.Text = "消費税"
        '
        'txtCharge
        '
        Me.txtCharge.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCharge.Location = New System.Drawing.Point(618, 65)
        Me.txtCharge.Name = "txtCharge"
        Me.txtCharge.ReadOnly = True
        Me.txtCharge.Size = New System.Drawing.Size(95, 23)
        Me.txtCharge.TabIndex = 110
        Me.txtCharge.TabStop = False
        Me.txtCharge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCharge
        '
        Me.lblCharge.AutoSize = True
        Me.lblCharge.BackColor = System.Drawing.Color.Transparent
        Me.lblCharge.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCharge.Location = New System.Drawing.Point(615, 46)
        Me.lblCharge.Name = "lblCharge"
        Me.lblCharge.Size = New System.Drawing.Size(72, 16)
        Me.lblCharge.TabIndex = 18
        Me.lblCharge.Text = "請求金額"
        '
        'lblNote
        '
        Me.lblNote.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblNote.AutoSize = True
        Me.lblNote.BackColor = System.Drawing.Color.Transparent
        Me.lblNote.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNote.Location = New System.Drawing.Point(12, 452)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(40, 16)
        Me.lblNote.TabIndex = 21
        Me.lblNote.Text = "備考"
        '
        'txtNote
        '
        Me.txtNote.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtNote.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNote.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtNote.Location = New System.Drawing.Point(60, 449)
        Me.txtNote.Multiline = True
        Me.txtNote.Name = "txtNote"
        Me.txtNote.Size = New System.Drawing.Size(680, 71)
        Me.txtNote.TabIndex = 130
        '
        'lblTmp
        '
        Me.lblTmp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblTmp.AutoSize = True
        Me.lblTmp.BackColor = System.Drawing.Color.Transparent
        Me.lblTmp.Location = New System.Drawing.Point(640, 526)
        Me.lblTmp.Name = "lblTmp"
        Me.lblTmp.Size = New System.Drawing.Size(96, 12)
        Me.lblTmp.TabIndex = 23
        Me.lblTmp.Text = "※編集は備考のみ"
        '
        'grdDemand
        '
        Me.grdDemand.AllowUserToAddRows = False
        Me.grdDemand.AllowUserToDeleteRows = False
        Me.grdDemand.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdDemand.AutoGenerateColumns = False
        Me.grdDemand.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.grdDemand.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdDemand.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdDemand_SalesDate, Me.grdDemand_SalesNo, Me.grdDemand_DetailNo, Me.grdDemand_ProductName, Me.grdDemand_MakerCD, Me.grdDemand_Suu, Me.grdDemand_Unit, Me.grdDemand_UnitPrice, Me.grdDemand_Price, Me.grdDemand_Note, Me.DemandYearMonthDataGridViewTextBoxColumn, Me.CustomerCDDataGridViewTextBoxColumn, Me.TaxDataGridViewTextBoxColumn})
        Me.grdDemand.ContextMenuStrip = Me.cmsDemand
        Me.grdDemand.DataMember = "Tbl_SalesDetail"
        Me.grdDemand.DataSource = Me.DsPrtDemand
        Me.grdDemand.Location = New System.Drawing.Point(12, 94)
        Me.grdDemand.Name = "grdDemand"
        Me.grdDemand.ReadOnly = True
        Me.grdDemand.RowTemplate.Height = 21
        Me.grdDemand.Size = New System.Drawing.Size(918, 349)
        Me.grdDemand.TabIndex = 120
        Me.grdDemand.TabStop = False
        '
        'cmsDemand
        '
        Me.cmsDemand.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmCopy})
        Me.cmsDemand.Name = "cmsDemand"
        Me.cmsDemand.Size = New System.Drawing.Size(153, 48)
        '
        'tsmCopy
        '
        Me.tsmCopy.Name = "tsmCopy"
        Me.tsmCopy.Size = New System.Drawing.Size(152, 22)
        Me.tsmCopy.Text = "コピー"
        '
        'DsPrtDemand
        '
        Me.DsPrtDemand.DataSetName = "DsPrtDemand"
        Me.DsPrtDemand.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsDemand
        '
        Me.DsDemand.DataSetName = "DsDemand"
        Me.DsDemand.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblClose
        '
        Me.lblClose.AutoSize = True
        Me.lblClose.BackColor = System.Drawing.Color.Transparent
        Me.lblClose.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblClose.Location = New System.Drawing.Point(426, 15)
        Me.lblClose.Name = "lblClose"
        Me.lblClose.Size = New System.Drawing.Size(72, 16)
        Me.lblClose.TabIndex = 24
        Me.lblClose.Text = "締日範囲"
        '
        'txtDateFrom
        '
        Me.txtDateFrom.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDateFrom.Location = New System.Drawing.Point(504, 12)
        Me.txtDateFrom.Name = "txtDateFrom"
        Me.txtDateFrom.ReadOnly = True
        Me.txtDateFrom.Size = New System.Drawing.Size(100, 23)
        Me.txtDateFrom.TabIndex = 30
        Me.txtDateFrom.TabStop = False
        '
        'lblFromTo
        '
        Me.lblFromTo.AutoSize = True
        Me.lblFromTo.BackColor = System.Drawing.Color.Transparent
        Me.lblFromTo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFromTo.Location = New System.Drawing.Point(610, 15)
        Me.lblFromTo.Name = "lblFromTo"
        Me.lblFromTo.Size = New System.Drawing.Size(24, 16)
        Me.lblFromTo.TabIndex = 26
        Me.lblFromTo.Text = "～"
        '
        'txtDateTo
        '
        Me.txtDateTo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDateTo.Location = New System.Drawing.Point(640, 12)
        Me.txtDateTo.Name = "txtDateTo"
        Me.txtDateTo.ReadOnly = True
        Me.txtDateTo.Size = New System.Drawing.Size(100, 23)
        Me.txtDateTo.TabIndex = 40
        Me.txtDateTo.TabStop = False
        '
        'btnShowImage
        '
        Me.btnShowImage.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnShowImage.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnShowImage.Location = New System.Drawing.Point(282, 526)
        Me.btnShowImage.Name = "btnShowImage"
        Me.btnShowImage.Size = New System.Drawing.Size(115, 35)
        Me.btnShowImage.TabIndex = 145
        Me.btnShowImage.Text = "請求書イメージ"
        Me.btnShowImage.UseVisualStyleBackColor = True
        '
        'grdDemand_SalesDate
        '
        Me.grdDemand_SalesDate.DataPropertyName = "SalesDate"
        DataGridViewCellStyle1.Format = "d"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.grdDemand_SalesDate.DefaultCellStyle = DataGridViewCellStyle1
        Me.grdDemand_SalesDate.HeaderText = "伝票日付"
        Me.grdDemand_SalesDate.Name = "grdDemand_SalesDate"
        Me.grdDemand_SalesDate.ReadOnly = True
        Me.grdDemand_SalesDate.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdDemand_SalesDate.Width = 80
        '
        'grdDemand_SalesNo
        '
        Me.grdDemand_SalesNo.DataPropertyName = "SalesNo"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.NullValue = Nothing
        Me.grdDemand_SalesNo.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdDemand_SalesNo.HeaderText = "伝票No"
        Me.grdDemand_SalesNo.Name = "grdDemand_SalesNo"
        Me.grdDemand_SalesNo.ReadOnly = True
        Me.grdDemand_SalesNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdDemand_SalesNo.Width = 75
        '
        'grdDemand_DetailNo
        '
        Me.grdDemand_DetailNo.DataPropertyName = "DetailNo"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.grdDemand_DetailNo.DefaultCellStyle = DataGridViewCellStyle3
        Me.grdDemand_DetailNo.HeaderText = "明細番号"
        Me.grdDemand_DetailNo.Name = "grdDemand_DetailNo"
        Me.grdDemand_DetailNo.ReadOnly = True
        Me.grdDemand_DetailNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdDemand_DetailNo.Visible = False
        Me.grdDemand_DetailNo.Width = 80
        '
        'grdDemand_ProductName
        '
        Me.grdDemand_ProductName.DataPropertyName = "ProductName"
        Me.grdDemand_ProductName.HeaderText = "商品名"
        Me.grdDemand_ProductName.Name = "grdDemand_ProductName"
        Me.grdDemand_ProductName.ReadOnly = True
        Me.grdDemand_ProductName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdDemand_ProductName.Width = 160
        '
        'grdDemand_MakerCD
        '
        Me.grdDemand_MakerCD.DataPropertyName = "MakerCD"
        Me.grdDemand_MakerCD.HeaderText = "MakerCD"
        Me.grdDemand_MakerCD.Name = "grdDemand_MakerCD"
        Me.grdDemand_MakerCD.ReadOnly = True
        Me.grdDemand_MakerCD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdDemand_MakerCD.Visible = False
        '
        'grdDemand_Suu
        '
        Me.grdDemand_Suu.DataPropertyName = "Suu"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "#,0.##"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.grdDemand_Suu.DefaultCellStyle = DataGridViewCellStyle4
        Me.grdDemand_Suu.HeaderText = "数量"
        Me.grdDemand_Suu.Name = "grdDemand_Suu"
        Me.grdDemand_Suu.ReadOnly = True
        Me.grdDemand_Suu.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdDemand_Suu.Width = 55
        '
        'grdDemand_Unit
        '
        Me.grdDemand_Unit.DataPropertyName = "Unit"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.grdDemand_Unit.DefaultCellStyle = DataGridViewCellStyle5
        Me.grdDemand_Unit.HeaderText = "単位"
        Me.grdDemand_Unit.Name = "grdDemand_Unit"
        Me.grdDemand_Unit.ReadOnly = True
        Me.grdDemand_Unit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdDemand_Unit.Width = 55
        '
        'grdDemand_UnitPrice
        '
        Me.grdDemand_UnitPrice.DataPropertyName = "UnitPrice"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "#,0.##"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.grdDemand_UnitPrice.DefaultCellStyle = DataGridViewCellStyle6
        Me.grdDemand_UnitPrice.HeaderText = "単価"
        Me.grdDemand_UnitPrice.Name = "grdDemand_UnitPrice"
        Me.grdDemand_UnitPrice.ReadOnly = True
        Me.grdDemand_UnitPrice.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdDemand_UnitPrice.Width = 55
        '
        'grdDemand_Price
        '
        Me.grdDemand_Price.DataPropertyName = "Price"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N0"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.grdDemand_Price.DefaultCellStyle = DataGridViewCellStyle7
        Me.grdDemand_Price.HeaderText = "金額"
        Me.grdDemand_Price.Name = "grdDemand_Price"
        Me.grdDemand_Price.ReadOnly = True
        Me.grdDemand_Price.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdDemand_Price.Width = 55
        '
        'grdDemand_Note
        '
        Me.grdDemand_Note.DataPropertyName = "Note"
        Me.grdDemand_Note.HeaderText = "備考"
        Me.grdDemand_Note.Name = "grdDemand_Note"
        Me.grdDemand_Note.ReadOnly = True
        Me.grdDemand_Note.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdDemand_Note.Width = 55
        '
        'DemandYearMonthDataGridViewTextBoxColumn
        '
        Me.DemandYearMonthDataGridViewTextBoxColumn.DataPropertyName = "DemandYearMonth"
        Me.DemandYearMonthDataGridViewTextBoxColumn.HeaderText = "DemandYearMonth"
        Me.DemandYearMonthDataGridViewTextBoxColumn.Name = "DemandYearMonthDataGridViewTextBoxColumn"
        Me.DemandYearMonthDataGridViewTextBoxColumn.ReadOnly = True
        Me.DemandYearMonthDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DemandYearMonthDataGridViewTextBoxColumn.Visible = False
        '
        'CustomerCDDataGridViewTextBoxColumn
        '
        Me.CustomerCDDataGridViewTextBoxColumn.DataPropertyName = "CustomerCD"
        Me.CustomerCDDataGridViewTextBoxColumn.HeaderText = "CustomerCD"
        Me.CustomerCDDataGridViewTextBoxColumn.Name = "CustomerCDDataGridViewTextBoxColumn"
        Me.CustomerCDDataGridViewTextBoxColumn.ReadOnly = True
        Me.CustomerCDDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.CustomerCDDataGridViewTextBoxColumn.Visible = False
        '
        'TaxDataGridViewTextBoxColumn
        '
        Me.TaxDataGridViewTextBoxColumn.DataPropertyName = "Tax"
        Me.TaxDataGridViewTextBoxColumn.HeaderText = "Tax"
        Me.TaxDataGridViewTextBoxColumn.Name = "TaxDataGridViewTextBoxColumn"
        Me.TaxDataGridViewTextBoxColumn.ReadOnly = True
        Me.TaxDataGridViewTextBoxColumn.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.TaxDataGridViewTextBoxColumn.Visible = False
        '
        'FrmDemandDetail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(942, 573)
        Me.Controls.Add(Me.btnShowImage)
        Me.Controls.Add(Me.txtDateTo)
        Me.Controls.Add(Me.lblFromTo)
        Me.Controls.Add(Me.txtDateFrom)
        Me.Controls.Add(Me.lblClose)
        Me.Controls.Add(Me.lblTmp)
        Me.Controls.Add(Me.txtNote)
        Me.Controls.Add(Me.lblNote)
        Me.Controls.Add(Me.grdDemand)
        Me.Controls.Add(Me.txtCharge)
        Me.Controls.Add(Me.lblCharge)
        Me.Controls.Add(Me.txtTax)
        Me.Controls.Add(Me.lblTax)
        Me.Controls.Add(Me.txtSalesPrice)
        Me.Controls.Add(Me.lblSalesPrice)
        Me.Controls.Add(Me.txtBalance)
        Me.Controls.Add(Me.lblBalance)
        Me.Controls.Add(Me.txtAdjustment)
        Me.Controls.Add(Me.lblAdjustment)
        Me.Controls.Add(Me.txtDeposit)
        Me.Controls.Add(Me.lblDeposit)
        Me.Controls.Add(Me.txtLatestCharge)
        Me.Controls.Add(Me.lblLatestCharge)
        Me.Controls.Add(Me.txtCustomer)
        Me.Controls.Add(Me.lblCustomer)
        Me.Controls.Add(Me.txtDemandYearMonth)
        Me.Controls.Add(Me.lblDemandYearMonth)
        Me.Controls.Add(Me.btnReg)
        Me.Controls.Add(Me.btnClose)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(950, 550)
        Me.Name = "FrmDemandDetail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "請求書詳細"
        CType(Me.grdDemand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsDemand.ResumeLayout(False)
        CType(Me.DsPrtDemand, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDemand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnReg As System.Windows.Forms.Button
    Friend WithEvents lblDemandYearMonth As System.Windows.Forms.Label
    Friend WithEvents txtDemandYearMonth As System.Windows.Forms.TextBox
    Friend WithEvents lblCustomer As System.Windows.Forms.Label
    Friend WithEvents txtCustomer As System.Windows.Forms.TextBox
    Friend WithEvents txtLatestCharge As System.Windows.Forms.TextBox
    Friend WithEvents lblLatestCharge As System.Windows.Forms.Label
    Friend WithEvents txtDeposit As System.Windows.Forms.TextBox
    Friend WithEvents lblDeposit As System.Windows.Forms.Label
    Friend WithEvents txtAdjustment As System.Windows.Forms.TextBox
    Friend WithEvents lblAdjustment As System.Windows.Forms.Label
    Friend WithEvents txtBalance As System.Windows.Forms.TextBox
    Friend WithEvents lblBalance As System.Windows.Forms.Label
    Friend WithEvents txtSalesPrice As System.Windows.Forms.TextBox
    Friend WithEvents lblSalesPrice As System.Windows.Forms.Label
    Friend WithEvents txtTax As System.Windows.Forms.TextBox
    Friend WithEvents lblTax As System.Windows.Forms.Label
    Friend WithEvents txtCharge As System.Windows.Forms.TextBox
    Friend WithEvents lblCharge As System.Windows.Forms.Label
    Friend WithEvents grdDemand As System.Windows.Forms.DataGridView
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents txtNote As System.Windows.Forms.TextBox
    Friend WithEvents DsPrtDemand As solnetor.DsPrtDemand
    Friend WithEvents lblTmp As System.Windows.Forms.Label
    Friend WithEvents DsDemand As solnetor.DsDemand
    Friend WithEvents lblClose As System.Windows.Forms.Label
    Friend WithEvents txtDateFrom As System.Windows.Forms.TextBox
    Friend WithEvents lblFromTo As System.Windows.Forms.Label
    Friend WithEvents txtDateTo As System.Windows.Forms.TextBox
    Friend WithEvents btnShowImage As System.Windows.Forms.Button
    Friend WithEvents cmsDemand As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents grdDemand_SalesDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDemand_SalesNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDemand_DetailNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDemand_ProductName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDemand_MakerCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDemand_Suu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDemand_Unit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDemand_UnitPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDemand_Price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDemand_Note As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DemandYearMonthDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerCDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TaxDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
