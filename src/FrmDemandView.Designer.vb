<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDemandView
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDemandView))
        Me.grpSearchCondition = New System.Windows.Forms.GroupBox
        Me.lblYearMonth = New System.Windows.Forms.Label
        Me.txtYearMonth = New System.Windows.Forms.TextBox
        Me.lblCustomer = New System.Windows.Forms.Label
        Me.txtCustomer = New System.Windows.Forms.TextBox
        Me.btnSearch = New System.Windows.Forms.Button
        Me.grdDemand = New solnetor.ClsDataGridView()
        Me.grdDemand_Detail = New System.Windows.Forms.DataGridViewButtonColumn
        Me.grdDemand_DemandYearMonth = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdDemand_CustomerCD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdDemand_CustomerName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdDemand_DemandDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdDemand_LatestCharge = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdDemand_Deposit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdDemand_Adjustment = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdDemand_Balance = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdDemand_SalesPrice = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdDemand_Tax = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdDemand_Charge = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cmsDemand = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.DemandViewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsDemand = New solnetor.DsDemand
        Me.DemandViewTableAdapter = New solnetor.DsDemandTableAdapters.DemandViewTableAdapter
        Me.btnPrintDemand = New System.Windows.Forms.Button
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.grpSearchCondition.SuspendLayout()
        CType(Me.grdDemand, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsDemand.SuspendLayout()
        CType(Me.DemandViewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsDemand, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpSearchCondition
        '
        Me.grpSearchCondition.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpSearchCondition.BackColor = System.Drawing.Color.Transparent
        Me.grpSearchCondition.Controls.Add(Me.lblYearMonth)
        Me.grpSearchCondition.Controls.Add(Me.txtYearMonth)
        Me.grpSearchCondition.Controls.Add(Me.lblCustomer)
        Me.grpSearchCondition.Controls.Add(Me.txtCustomer)
        Me.grpSearchCondition.Controls.Add(Me.btnSearch)
        Me.grpSearchCondition.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.grpSearchCondition.Location = New System.Drawing.Point(12, 12)
        Me.grpSearchCondition.Name = "grpSearchCondition"
        Me.grpSearchCondition.Size = New System.Drawing.Size(868, 65)
        Me.grpSearchCondition.TabIndex = 10
        Me.grpSearchCondition.TabStop = False
        Me.grpSearchCondition.Text = "検索条件"
        '
        'lblYearMonth
        '
        Me.lblYearMonth.AutoSize = True
        Me.lblYearMonth.BackColor = System.Drawing.Color.Transparent
        Me.lblYearMonth.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYearMonth.Location = New System.Drawing.Point(6, 31)
        Me.lblYearMonth.Name = "lblYearMonth"
        Me.lblYearMonth.Size = New System.Drawing.Size(72, 16)
        Me.lblYearMonth.TabIndex = 0
        Me.lblYearMonth.Text = "請求年月"
        '
        'txtYearMonth
        '
        Me.txtYearMonth.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYearMonth.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtYearMonth.Location = New System.Drawing.Point(84, 28)
        Me.txtYearMonth.MaxLength = 7
        Me.txtYearMonth.Name = "txtYearMonth"
        Me.txtYearMonth.Size = New System.Drawing.Size(80, 23)
        Me.txtYearMonth.TabIndex = 10
        '
        'lblCustomer
        '
        Me.lblCustomer.AutoSize = True
        Me.lblCustomer.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomer.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCustomer.Location = New System.Drawing.Point(180, 31)
        Me.lblCustomer.Name = "lblCustomer"
        Me.lblCustomer.Size = New System.Drawing.Size(56, 16)
        Me.lblCustomer.TabIndex = 20
        Me.lblCustomer.Text = "得意先"
        '
        'txtCustomer
        '
        Me.txtCustomer.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCustomer.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtCustomer.Location = New System.Drawing.Point(242, 28)
        Me.txtCustomer.MaxLength = 50
        Me.txtCustomer.Name = "txtCustomer"
        Me.txtCustomer.Size = New System.Drawing.Size(200, 23)
        Me.txtCustomer.TabIndex = 30
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.BackColor = System.Drawing.SystemColors.Control
        Me.btnSearch.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSearch.Location = New System.Drawing.Point(787, 22)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 35)
        Me.btnSearch.TabIndex = 40
        Me.btnSearch.Text = "検索"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'grdDemand
        '
        Me.grdDemand.AllowUserToAddRows = False
        Me.grdDemand.AllowUserToDeleteRows = False
        Me.grdDemand.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdDemand.AutoGenerateColumns = False
        Me.grdDemand.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.grdDemand.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdDemand.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdDemand_Detail, Me.grdDemand_DemandYearMonth, Me.grdDemand_CustomerCD, Me.grdDemand_CustomerName, Me.grdDemand_DemandDate, Me.grdDemand_LatestCharge, Me.grdDemand_Deposit, Me.grdDemand_Adjustment, Me.grdDemand_Balance, Me.grdDemand_SalesPrice, Me.grdDemand_Tax, Me.grdDemand_Charge})
        Me.grdDemand.ContextMenuStrip = Me.cmsDemand
        Me.grdDemand.DataSource = Me.DemandViewBindingSource
        Me.grdDemand.Location = New System.Drawing.Point(12, 83)
        Me.grdDemand.Name = "grdDemand"
        Me.grdDemand.ReadOnly = True
        Me.grdDemand.RowTemplate.Height = 21
        Me.grdDemand.Size = New System.Drawing.Size(868, 437)
        Me.grdDemand.TabIndex = 50
        '
        'grdDemand_Detail
        '
        Me.grdDemand_Detail.HeaderText = ""
        Me.grdDemand_Detail.Name = "grdDemand_Detail"
        Me.grdDemand_Detail.ReadOnly = True
        Me.grdDemand_Detail.Text = "明細"
        Me.grdDemand_Detail.UseColumnTextForButtonValue = True
        Me.grdDemand_Detail.Width = 40
        '
        'grdDemand_DemandYearMonth
        '
        Me.grdDemand_DemandYearMonth.DataPropertyName = "DemandYearMonth"
        Me.grdDemand_DemandYearMonth.HeaderText = "請求年月"
        Me.grdDemand_DemandYearMonth.Name = "grdDemand_DemandYearMonth"
        Me.grdDemand_DemandYearMonth.ReadOnly = True
        Me.grdDemand_DemandYearMonth.Width = 70
        '
        'grdDemand_CustomerCD
        '
        Me.grdDemand_CustomerCD.DataPropertyName = "CustomerCD"
        Me.grdDemand_CustomerCD.HeaderText = "CustomerCD"
        Me.grdDemand_CustomerCD.Name = "grdDemand_CustomerCD"
        Me.grdDemand_CustomerCD.ReadOnly = True
        Me.grdDemand_CustomerCD.Visible = False
        '
        'grdDemand_CustomerName
        '
        Me.grdDemand_CustomerName.DataPropertyName = "CustomerName"
        Me.grdDemand_CustomerName.HeaderText = "得意先"
        Me.grdDemand_CustomerName.Name = "grdDemand_CustomerName"
        Me.grdDemand_CustomerName.ReadOnly = True
        Me.grdDemand_CustomerName.Width = 160
        '
        'grdDemand_DemandDate
        '
        Me.grdDemand_DemandDate.DataPropertyName = "DemandDate"
        DataGridViewCellStyle1.Format = "yyyy/MM/dd"
        Me.grdDemand_DemandDate.DefaultCellStyle = DataGridViewCellStyle1
        Me.grdDemand_DemandDate.HeaderText = "請求日"
        Me.grdDemand_DemandDate.Name = "grdDemand_DemandDate"
        Me.grdDemand_DemandDate.ReadOnly = True
        Me.grdDemand_DemandDate.Width = 80
        '
        'grdDemand_LatestCharge
        '
        Me.grdDemand_LatestCharge.DataPropertyName = "LatestCharge"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N0"
        Me.grdDemand_LatestCharge.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdDemand_LatestCharge.HeaderText = "前回請求額"
        Me.grdDemand_LatestCharge.Name = "grdDemand_LatestCharge"
        Me.grdDemand_LatestCharge.ReadOnly = True
        Me.grdDemand_LatestCharge.Width = 80
        '
        'grdDemand_Deposit
        '
        Me.grdDemand_Deposit.DataPropertyName = "Deposit"
        Me.grdDemand_Deposit.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdDemand_Deposit.HeaderText = "入金額"
        Me.grdDemand_Deposit.Name = "grdDemand_Deposit"
        Me.grdDemand_Deposit.ReadOnly = True
        Me.grdDemand_Deposit.Width = 70
        '
        'grdDemand_Adjustment
        '
        Me.grdDemand_Adjustment.DataPropertyName = "Adjustment"
        Me.grdDemand_Adjustment.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdDemand_Adjustment.HeaderText = "調整額"
        Me.grdDemand_Adjustment.Name = "grdDemand_Adjustment"
        Me.grdDemand_Adjustment.ReadOnly = True
        Me.grdDemand_Adjustment.Width = 70
        '
        'grdDemand_Balance
        '
        Me.grdDemand_Balance.DataPropertyName = "Balance"
        Me.grdDemand_Balance.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdDemand_Balance.HeaderText = "繰越額"
        Me.grdDemand_Balance.Name = "grdDemand_Balance"
        Me.grdDemand_Balance.ReadOnly = True
        Me.grdDemand_Balance.Width = 80
        '
        'grdDemand_SalesPrice
        '
        Me.grdDemand_SalesPrice.DataPropertyName = "SalesPrice"
        Me.grdDemand_SalesPrice.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdDemand_SalesPrice.HeaderText = "売上額"
        Me.grdDemand_SalesPrice.Name = "grdDemand_SalesPrice"
        Me.grdDemand_SalesPrice.ReadOnly = True
        Me.grdDemand_SalesPrice.Width = 80
        '
        'grdDemand_Tax
        '
        Me.grdDemand_Tax.DataPropertyName = "Tax"
        Me.grdDemand_Tax.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdDemand_Tax.HeaderText = "消費税"
        Me.grdDemand_Tax.Name = "grdDemand_Tax"
        Me.grdDemand_Tax.ReadOnly = True
        Me.grdDemand_Tax.Width = 70
        '
        'grdDemand_Charge
        '
        Me.grdDemand_Charge.DataPropertyName = "Charge"
        Me.grdDemand_Charge.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdDemand_Charge.HeaderText = "今回請求額"
        Me.grdDemand_Charge.Name = "grdDemand_Charge"
        Me.grdDemand_Charge.ReadOnly = True
        Me.grdDemand_Charge.Width = 90
        '
        'cmsDemand
        '
        Me.cmsDemand.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmCopy})
        Me.cmsDemand.Name = "cmsDemand"
        Me.cmsDemand.Size = New System.Drawing.Size(98, 26)
        '
        'tsmCopy
        '
        Me.tsmCopy.Name = "tsmCopy"
        Me.tsmCopy.Size = New System.Drawing.Size(97, 22)
        Me.tsmCopy.Text = "コピー"
        '
        'DemandViewBindingSource
        '
        Me.DemandViewBindingSource.DataMember = "DemandView"
        Me.DemandViewBindingSource.DataSource = Me.DsDemand
        '
        'DsDemand
        '
        Me.DsDemand.DataSetName = "DsDemand"
        Me.DsDemand.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DemandViewTableAdapter
        '
        Me.DemandViewTableAdapter.ClearBeforeFill = True
        '
        'btnPrintDemand
        '
        Me.btnPrintDemand.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrintDemand.BackColor = System.Drawing.SystemColors.Control
        Me.btnPrintDemand.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPrintDemand.Location = New System.Drawing.Point(12, 526)
        Me.btnPrintDemand.Name = "btnPrintDemand"
        Me.btnPrintDemand.Size = New System.Drawing.Size(110, 35)
        Me.btnPrintDemand.TabIndex = 60
        Me.btnPrintDemand.Text = "請求書印刷"
        Me.btnPrintDemand.UseVisualStyleBackColor = False
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.BackColor = System.Drawing.SystemColors.Control
        Me.btnPrint.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(128, 526)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(110, 35)
        Me.btnPrint.TabIndex = 70
        Me.btnPrint.Text = "一覧印刷"
        Me.btnPrint.UseVisualStyleBackColor = False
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
        'FrmDemandView
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(892, 573)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnPrintDemand)
        Me.Controls.Add(Me.grdDemand)
        Me.Controls.Add(Me.grpSearchCondition)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(900, 550)
        Me.Name = "FrmDemandView"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "請求一覧"
        Me.grpSearchCondition.ResumeLayout(False)
        Me.grpSearchCondition.PerformLayout()
        CType(Me.grdDemand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsDemand.ResumeLayout(False)
        CType(Me.DemandViewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsDemand, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpSearchCondition As System.Windows.Forms.GroupBox
    Friend WithEvents lblYearMonth As System.Windows.Forms.Label
    Friend WithEvents txtYearMonth As System.Windows.Forms.TextBox
    Friend WithEvents lblCustomer As System.Windows.Forms.Label
    Friend WithEvents txtCustomer As System.Windows.Forms.TextBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents grdDemand As System.Windows.Forms.DataGridView
    Friend WithEvents grdDemand_Detail As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents grdDemand_DemandYearMonth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDemand_CustomerCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDemand_CustomerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDemand_DemandDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDemand_LatestCharge As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDemand_Deposit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDemand_Adjustment As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDemand_Balance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDemand_SalesPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDemand_Tax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdDemand_Charge As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents cmsDemand As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DemandViewBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsDemand As solnetor.DsDemand
    Friend WithEvents DemandViewTableAdapter As solnetor.DsDemandTableAdapters.DemandViewTableAdapter
    Friend WithEvents btnPrintDemand As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
