<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmReceiptView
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmReceiptView))
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.txtCustomer = New System.Windows.Forms.TextBox()
        Me.lblCustomer = New System.Windows.Forms.Label()
        Me.txtDateTo = New System.Windows.Forms.TextBox()
        Me.lblDateFromTo = New System.Windows.Forms.Label()
        Me.txtDateFrom = New System.Windows.Forms.TextBox()
        Me.lblDate = New System.Windows.Forms.Label()
        Me.grdReceipt = New solnetor.ClsDataGridView()
        Me.grdReceipt_ReceiptNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdReceipt_ReceiptDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdReceipt_CustomerCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdReceipt_CustomerName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdReceipt_Deposit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdReceipt_Adjustment = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdReceipt_Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdReceipt_RegDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdReceipt_RegMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdReceipt_ChgDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdReceipt_ChgMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdReceipt_DelDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdReceipt_DelMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdReceipt_Edit = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.cmsReceipt = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.DsReceipt = New solnetor.DsReceipt()
        Me.btnAddNew = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.grpSearchCondition = New System.Windows.Forms.GroupBox()
        CType(Me.grdReceipt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsReceipt.SuspendLayout()
        CType(Me.DsReceipt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSearchCondition.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.BackColor = System.Drawing.SystemColors.Control
        Me.btnSearch.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSearch.Location = New System.Drawing.Point(687, 18)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 35)
        Me.btnSearch.TabIndex = 40
        Me.btnSearch.Text = "検索"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'txtCustomer
        '
        Me.txtCustomer.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCustomer.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtCustomer.Location = New System.Drawing.Point(386, 24)
        Me.txtCustomer.MaxLength = 64
        Me.txtCustomer.Name = "txtCustomer"
        Me.txtCustomer.Size = New System.Drawing.Size(120, 23)
        Me.txtCustomer.TabIndex = 30
        '
        'lblCustomer
        '
        Me.lblCustomer.AutoSize = True
        Me.lblCustomer.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomer.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCustomer.Location = New System.Drawing.Point(308, 27)
        Me.lblCustomer.Name = "lblCustomer"
        Me.lblCustomer.Size = New System.Drawing.Size(72, 16)
        Me.lblCustomer.TabIndex = 38
        Me.lblCustomer.Text = "得意先名"
        '
        'txtDateTo
        '
        Me.txtDateTo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDateTo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDateTo.Location = New System.Drawing.Point(202, 24)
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
        Me.lblDateFromTo.Location = New System.Drawing.Point(172, 27)
        Me.lblDateFromTo.Name = "lblDateFromTo"
        Me.lblDateFromTo.Size = New System.Drawing.Size(24, 16)
        Me.lblDateFromTo.TabIndex = 36
        Me.lblDateFromTo.Text = "～"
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
        'lblDate
        '
        Me.lblDate.AutoSize = True
        Me.lblDate.BackColor = System.Drawing.Color.Transparent
        Me.lblDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDate.Location = New System.Drawing.Point(6, 27)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(56, 16)
        Me.lblDate.TabIndex = 34
        Me.lblDate.Text = "入金日"
        '
        'grdReceipt
        '
        Me.grdReceipt.AllowUserToAddRows = False
        Me.grdReceipt.AllowUserToDeleteRows = False
        Me.grdReceipt.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdReceipt.AutoGenerateColumns = False
        Me.grdReceipt.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.grdReceipt.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdReceipt.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdReceipt_ReceiptNo, Me.grdReceipt_ReceiptDate, Me.grdReceipt_CustomerCD, Me.grdReceipt_CustomerName, Me.grdReceipt_Deposit, Me.grdReceipt_Adjustment, Me.grdReceipt_Amount, Me.grdReceipt_RegDate, Me.grdReceipt_RegMachine, Me.grdReceipt_ChgDate, Me.grdReceipt_ChgMachine, Me.grdReceipt_DelDate, Me.grdReceipt_DelMachine, Me.grdReceipt_Edit})
        Me.grdReceipt.ContextMenuStrip = Me.cmsReceipt
        Me.grdReceipt.DataMember = "ReceiptView"
        Me.grdReceipt.DataSource = Me.DsReceipt
        Me.grdReceipt.Location = New System.Drawing.Point(12, 80)
        Me.grdReceipt.Name = "grdReceipt"
        Me.grdReceipt.ReadOnly = True
        Me.grdReceipt.RowTemplate.Height = 21
        Me.grdReceipt.Size = New System.Drawing.Size(768, 350)
        Me.grdReceipt.TabIndex = 50
        '
        'grdReceipt_ReceiptNo
        '
        Me.grdReceipt_ReceiptNo.DataPropertyName = "ReceiptNo"
        Me.grdReceipt_ReceiptNo.HeaderText = "ReceiptNo"
        Me.grdReceipt_ReceiptNo.Name = "grdReceipt_ReceiptNo"
        Me.grdReceipt_ReceiptNo.ReadOnly = True
        Me.grdReceipt_ReceiptNo.Visible = False
        '
        'grdReceipt_ReceiptDate
        '
        Me.grdReceipt_ReceiptDate.DataPropertyName = "ReceiptDate"
        Me.grdReceipt_ReceiptDate.HeaderText = "入金日"
        Me.grdReceipt_ReceiptDate.Name = "grdReceipt_ReceiptDate"
        Me.grdReceipt_ReceiptDate.ReadOnly = True
        '
        'grdReceipt_CustomerCD
        '
        Me.grdReceipt_CustomerCD.DataPropertyName = "CustomerCD"
        Me.grdReceipt_CustomerCD.HeaderText = "CustomerCD"
        Me.grdReceipt_CustomerCD.Name = "grdReceipt_CustomerCD"
        Me.grdReceipt_CustomerCD.ReadOnly = True
        Me.grdReceipt_CustomerCD.Visible = False
        '
        'grdReceipt_CustomerName
        '
        Me.grdReceipt_CustomerName.DataPropertyName = "CustomerName"
        Me.grdReceipt_CustomerName.HeaderText = "得意先名"
        Me.grdReceipt_CustomerName.Name = "grdReceipt_CustomerName"
        Me.grdReceipt_CustomerName.ReadOnly = True
        '
        'grdReceipt_Deposit
        '
        Me.grdReceipt_Deposit.DataPropertyName = "Deposit"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N0"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.grdReceipt_Deposit.DefaultCellStyle = DataGridViewCellStyle1
        Me.grdReceipt_Deposit.HeaderText = "入金額"
        Me.grdReceipt_Deposit.Name = "grdReceipt_Deposit"
        Me.grdReceipt_Deposit.ReadOnly = True
        Me.grdReceipt_Deposit.Width = 80
        '
        'grdReceipt_Adjustment
        '
        Me.grdReceipt_Adjustment.DataPropertyName = "Adjustment"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.grdReceipt_Adjustment.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdReceipt_Adjustment.HeaderText = "調整額"
        Me.grdReceipt_Adjustment.Name = "grdReceipt_Adjustment"
        Me.grdReceipt_Adjustment.ReadOnly = True
        Me.grdReceipt_Adjustment.Width = 80
        '
        'grdReceipt_Amount
        '
        Me.grdReceipt_Amount.DataPropertyName = "Amount"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.grdReceipt_Amount.DefaultCellStyle = DataGridViewCellStyle3
        Me.grdReceipt_Amount.HeaderText = "合計金額"
        Me.grdReceipt_Amount.Name = "grdReceipt_Amount"
        Me.grdReceipt_Amount.ReadOnly = True
        Me.grdReceipt_Amount.Width = 80
        '
        'grdReceipt_RegDate
        '
        Me.grdReceipt_RegDate.DataPropertyName = "RegDate"
        Me.grdReceipt_RegDate.HeaderText = "RegDate"
        Me.grdReceipt_RegDate.Name = "grdReceipt_RegDate"
        Me.grdReceipt_RegDate.ReadOnly = True
        Me.grdReceipt_RegDate.Visible = False
        '
        'grdReceipt_RegMachine
        '
        Me.grdReceipt_RegMachine.DataPropertyName = "RegMachine"
        Me.grdReceipt_RegMachine.HeaderText = "RegMachine"
        Me.grdReceipt_RegMachine.Name = "grdReceipt_RegMachine"
        Me.grdReceipt_RegMachine.ReadOnly = True
        Me.grdReceipt_RegMachine.Visible = False
        '
        'grdReceipt_ChgDate
        '
        Me.grdReceipt_ChgDate.DataPropertyName = "ChgDate"
        Me.grdReceipt_ChgDate.HeaderText = "ChgDate"
        Me.grdReceipt_ChgDate.Name = "grdReceipt_ChgDate"
        Me.grdReceipt_ChgDate.ReadOnly = True
        Me.grdReceipt_ChgDate.Visible = False
        '
        'grdReceipt_ChgMachine
        '
        Me.grdReceipt_ChgMachine.DataPropertyName = "ChgMachine"
        Me.grdReceipt_ChgMachine.HeaderText = "ChgMachine"
        Me.grdReceipt_ChgMachine.Name = "grdReceipt_ChgMachine"
        Me.grdReceipt_ChgMachine.ReadOnly = True
        Me.grdReceipt_ChgMachine.Visible = False
        '
        'grdReceipt_DelDate
        '
        Me.grdReceipt_DelDate.DataPropertyName = "DelDate"
        Me.grdReceipt_DelDate.HeaderText = "DelDate"
        Me.grdReceipt_DelDate.Name = "grdReceipt_DelDate"
        Me.grdReceipt_DelDate.ReadOnly = True
        Me.grdReceipt_DelDate.Visible = False
        '
        'grdReceipt_DelMachine
        '
        Me.grdReceipt_DelMachine.DataPropertyName = "DelMachine"
        Me.grdReceipt_DelMachine.HeaderText = "DelMachine"
        Me.grdReceipt_DelMachine.Name = "grdReceipt_DelMachine"
        Me.grdReceipt_DelMachine.ReadOnly = True
        Me.grdReceipt_DelMachine.Visible = False
        '
        'grdReceipt_Edit
        '
        Me.grdReceipt_Edit.HeaderText = ""
        Me.grdReceipt_Edit.Name = "grdReceipt_Edit"
        Me.grdReceipt_Edit.ReadOnly = True
        Me.grdReceipt_Edit.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdReceipt_Edit.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.grdReceipt_Edit.Text = "編集"
        Me.grdReceipt_Edit.UseColumnTextForButtonValue = True
        Me.grdReceipt_Edit.Width = 55
        '
        'cmsReceipt
        '
        Me.cmsReceipt.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmCopy})
        Me.cmsReceipt.Name = "cmsReceipt"
        Me.cmsReceipt.Size = New System.Drawing.Size(153, 48)
        '
        'tsmCopy
        '
        Me.tsmCopy.Name = "tsmCopy"
        Me.tsmCopy.Size = New System.Drawing.Size(152, 22)
        Me.tsmCopy.Text = "コピー"
        '
        'DsReceipt
        '
        Me.DsReceipt.DataSetName = "DsReceipt"
        Me.DsReceipt.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnAddNew
        '
        Me.btnAddNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnAddNew.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAddNew.Location = New System.Drawing.Point(12, 436)
        Me.btnAddNew.Name = "btnAddNew"
        Me.btnAddNew.Size = New System.Drawing.Size(80, 35)
        Me.btnAddNew.TabIndex = 60
        Me.btnAddNew.Text = "新規登録"
        Me.btnAddNew.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(705, 436)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 35)
        Me.btnClose.TabIndex = 70
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'grpSearchCondition
        '
        Me.grpSearchCondition.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpSearchCondition.BackColor = System.Drawing.Color.Transparent
        Me.grpSearchCondition.Controls.Add(Me.btnSearch)
        Me.grpSearchCondition.Controls.Add(Me.lblDate)
        Me.grpSearchCondition.Controls.Add(Me.txtCustomer)
        Me.grpSearchCondition.Controls.Add(Me.txtDateFrom)
        Me.grpSearchCondition.Controls.Add(Me.lblCustomer)
        Me.grpSearchCondition.Controls.Add(Me.lblDateFromTo)
        Me.grpSearchCondition.Controls.Add(Me.txtDateTo)
        Me.grpSearchCondition.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.grpSearchCondition.Location = New System.Drawing.Point(12, 12)
        Me.grpSearchCondition.Name = "grpSearchCondition"
        Me.grpSearchCondition.Size = New System.Drawing.Size(768, 62)
        Me.grpSearchCondition.TabIndex = 10
        Me.grpSearchCondition.TabStop = False
        Me.grpSearchCondition.Text = "検索条件"
        '
        'FrmReceiptView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(792, 483)
        Me.Controls.Add(Me.grpSearchCondition)
        Me.Controls.Add(Me.grdReceipt)
        Me.Controls.Add(Me.btnAddNew)
        Me.Controls.Add(Me.btnClose)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(800, 450)
        Me.Name = "FrmReceiptView"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "入金一覧"
        CType(Me.grdReceipt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsReceipt.ResumeLayout(False)
        CType(Me.DsReceipt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSearchCondition.ResumeLayout(False)
        Me.grpSearchCondition.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents txtCustomer As System.Windows.Forms.TextBox
    Friend WithEvents lblCustomer As System.Windows.Forms.Label
    Friend WithEvents txtDateTo As System.Windows.Forms.TextBox
    Friend WithEvents lblDateFromTo As System.Windows.Forms.Label
    Friend WithEvents txtDateFrom As System.Windows.Forms.TextBox
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents grdReceipt As System.Windows.Forms.DataGridView
    Friend WithEvents btnAddNew As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents DsReceipt As solnetor.DsReceipt
    Friend WithEvents grdReceipt_ReceiptNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceipt_ReceiptDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceipt_CustomerCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceipt_CustomerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceipt_Deposit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceipt_Adjustment As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceipt_Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceipt_RegDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceipt_RegMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceipt_ChgDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceipt_ChgMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceipt_DelDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceipt_DelMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceipt_Edit As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents cmsReceipt As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents grpSearchCondition As System.Windows.Forms.GroupBox
End Class
