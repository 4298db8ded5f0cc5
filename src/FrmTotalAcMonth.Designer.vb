<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTotalAcMonth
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTotalAcMonth))
        Me.lblTotal1 = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnSearch = New System.Windows.Forms.Button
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
        Me.grdTotal_SalesYearMonth = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdTotal_SumCostPrice = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdTotal_SumPrice = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdTotal_GrossProfit = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.cmsTotal = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.tsmCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.TotalAcMonthBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsTotalAcMonth = New System.Data.DataSet
        Me.TotalAcMonth = New System.Data.DataTable
        Me.colCustomerGrpCD = New System.Data.DataColumn
        Me.colCustomerGrpName = New System.Data.DataColumn
        Me.colCustomerCD = New System.Data.DataColumn
        Me.colCustomerName = New System.Data.DataColumn
        Me.colSalesYearMonth = New System.Data.DataColumn
        Me.colSumCostPrice = New System.Data.DataColumn
        Me.colSumPrice = New System.Data.DataColumn
        Me.colGrossProfit = New System.Data.DataColumn
        Me.cboCustomerGrpCD = New System.Windows.Forms.ComboBox
        Me.CustomerGrpSelectBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMstCustomerGrp = New solnetor.DsMstCustomerGrp
        Me.lblCustomerGrp = New System.Windows.Forms.Label
        Me.CustomerGrp_SelectTableAdapter = New solnetor.DsMstCustomerGrpTableAdapters.CustomerGrp_SelectTableAdapter
        Me.grpSearchCondition = New System.Windows.Forms.GroupBox
        Me.btnPrint = New System.Windows.Forms.Button
        CType(Me.grdTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmsTotal.SuspendLayout()
        CType(Me.TotalAcMonthBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.btnSearch.Location = New System.Drawing.Point(787, 22)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 35)
        Me.btnSearch.TabIndex = 70
        Me.btnSearch.Text = "検索"
        Me.btnSearch.UseVisualStyleBackColor = False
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
        Me.grdTotal.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdTotal_CustomerGrpCD, Me.grdTotal_CustomerGrpName, Me.grdTotal_CustomerCD, Me.grdTotal_CustomerName, Me.grdTotal_SalesYearMonth, Me.grdTotal_SumCostPrice, Me.grdTotal_SumPrice, Me.grdTotal_GrossProfit})
        Me.grdTotal.ContextMenuStrip = Me.cmsTotal
        Me.grdTotal.DataSource = Me.TotalAcMonthBindingSource
        Me.grdTotal.Location = New System.Drawing.Point(12, 83)
        Me.grdTotal.Name = "grdTotal"
        Me.grdTotal.ReadOnly = True
        Me.grdTotal.RowTemplate.Height = 21
        Me.grdTotal.Size = New System.Drawing.Size(868, 437)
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
        Me.grdTotal_CustomerName.Width = 200
        '
        'grdTotal_SalesYearMonth
        '
        Me.grdTotal_SalesYearMonth.DataPropertyName = "SalesYearMonth"
        Me.grdTotal_SalesYearMonth.HeaderText = "売上年月"
        Me.grdTotal_SalesYearMonth.Name = "grdTotal_SalesYearMonth"
        Me.grdTotal_SalesYearMonth.ReadOnly = True
        Me.grdTotal_SalesYearMonth.Width = 80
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
        'DsTotalAcMonth
        '
        Me.DsTotalAcMonth.DataSetName = "DsTotalAcMonth"
        Me.DsTotalAcMonth.Tables.AddRange(New System.Data.DataTable() {Me.TotalAcMonth})
        '
        'TotalAcMonth
        '
        Me.TotalAcMonth.Columns.AddRange(New System.Data.DataColumn() {Me.colCustomerGrpCD, Me.colCustomerGrpName, Me.colCustomerCD, Me.colCustomerName, Me.colSalesYearMonth, Me.colSumCostPrice, Me.colSumPrice, Me.colGrossProfit})
        Me.TotalAcMonth.TableName = "TotalAcMonth"
        '
        'colCustomerGrpCD
        '
        Me.colCustomerGrpCD.ColumnName = "CustomerGrpCD"
        Me.colCustomerGrpCD.DataType = GetType(Integer)
        '
        'colCustomerGrpName
        '
        Me.colCustomerGrpName.ColumnName = "CustomerGrpName"
        '
        'colCustomerCD
        '
        Me.colCustomerCD.ColumnName = "CustomerCD"
        Me.colCustomerCD.DataType = GetType(Integer)
        '
        'colCustomerName
        '
        Me.colCustomerName.ColumnName = "CustomerName"
        '
        'colSalesYearMonth
        '
        Me.colSalesYearMonth.ColumnName = "SalesYearMonth"
        '
        'colSumCostPrice
        '
        Me.colSumCostPrice.ColumnName = "SumCostPrice"
        Me.colSumCostPrice.DataType = GetType(Decimal)
        '
        'colSumPrice
        '
        Me.colSumPrice.ColumnName = "SumPrice"
        Me.colSumPrice.DataType = GetType(Decimal)
        '
        'colGrossProfit
        '
        Me.colGrossProfit.ColumnName = "GrossProfit"
        Me.colGrossProfit.DataType = GetType(Decimal)
        '
        'TotalAcMonthBindingSource
        '
        Me.TotalAcMonthBindingSource.DataMember = "TotalAcMonth"
        Me.TotalAcMonthBindingSource.DataSource = Me.DsTotalAcMonth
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
        Me.cboCustomerGrpCD.Size = New System.Drawing.Size(100, 24)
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
        Me.grpSearchCondition.Controls.Add(Me.lblDate)
        Me.grpSearchCondition.Controls.Add(Me.txtDateFrom)
        Me.grpSearchCondition.Controls.Add(Me.lblDateFromTo)
        Me.grpSearchCondition.Controls.Add(Me.txtDateTo)
        Me.grpSearchCondition.Controls.Add(Me.lblCustomer)
        Me.grpSearchCondition.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.grpSearchCondition.Location = New System.Drawing.Point(12, 12)
        Me.grpSearchCondition.Name = "grpSearchCondition"
        Me.grpSearchCondition.Size = New System.Drawing.Size(868, 65)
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
        'FrmTotalAcMonth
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
        Me.Name = "FrmTotalAcMonth"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "得意先月別売上集計表"
        CType(Me.grdTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmsTotal.ResumeLayout(False)
        CType(Me.TotalAcMonthBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents txtCustomer As System.Windows.Forms.TextBox
    Friend WithEvents lblCustomer As System.Windows.Forms.Label
    Friend WithEvents txtDateTo As System.Windows.Forms.TextBox
    Friend WithEvents lblDateFromTo As System.Windows.Forms.Label
    Friend WithEvents txtDateFrom As System.Windows.Forms.TextBox
    Friend WithEvents lblDate As System.Windows.Forms.Label
    Friend WithEvents grdTotal As System.Windows.Forms.DataGridView
    Friend WithEvents TotalAcMonthBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsTotalAcMonth As System.Data.DataSet
    Friend WithEvents TotalAcMonth As System.Data.DataTable
    Friend WithEvents colCustomerGrpCD As System.Data.DataColumn
    Friend WithEvents colCustomerGrpName As System.Data.DataColumn
    Friend WithEvents colCustomerCD As System.Data.DataColumn
    Friend WithEvents colCustomerName As System.Data.DataColumn
    Friend WithEvents colSalesYearMonth As System.Data.DataColumn
    Friend WithEvents colSumCostPrice As System.Data.DataColumn
    Friend WithEvents colSumPrice As System.Data.DataColumn
    Friend WithEvents colGrossProfit As System.Data.DataColumn
    Friend WithEvents cboCustomerGrpCD As System.Windows.Forms.ComboBox
    Friend WithEvents lblCustomerGrp As System.Windows.Forms.Label
    Friend WithEvents grdTotal_CustomerGrpCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdTotal_CustomerGrpName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdTotal_CustomerCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdTotal_CustomerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdTotal_SalesYearMonth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdTotal_SumCostPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdTotal_SumPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdTotal_GrossProfit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DsMstCustomerGrp As solnetor.DsMstCustomerGrp
    Friend WithEvents CustomerGrpSelectBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomerGrp_SelectTableAdapter As solnetor.DsMstCustomerGrpTableAdapters.CustomerGrp_SelectTableAdapter
    Friend WithEvents cmsTotal As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents tsmCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents grpSearchCondition As System.Windows.Forms.GroupBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
End Class
