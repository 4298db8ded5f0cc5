<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmReceivableList
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするためにオーバーライドします。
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmReceivableList))
        Me.lblYearMonth = New System.Windows.Forms.Label
        Me.grpSearch = New System.Windows.Forms.GroupBox
        Me.btnSearch = New System.Windows.Forms.Button
        Me.cboCustomerGrpCD = New System.Windows.Forms.ComboBox
        Me.CustomerGrpSelectBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMstCustomerGrp = New solnetor.DsMstCustomerGrp
        Me.lblDateSub = New System.Windows.Forms.Label
        Me.lblCustomer = New System.Windows.Forms.Label
        Me.lblCustomerGrp = New System.Windows.Forms.Label
        Me.txtCustomer = New System.Windows.Forms.TextBox
        Me.txtYearMonth = New System.Windows.Forms.TextBox
        Me.CustomerGrp_SelectTableAdapter = New solnetor.DsMstCustomerGrpTableAdapters.CustomerGrp_SelectTableAdapter
        Me.grdReceivable = New System.Windows.Forms.DataGridView
        Me.grdReceivable_CustomerCD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdReceivable_CustomerName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdReceivable_SumLastCharge = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdReceivable_SumReceipt = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdReceivable_SumSalesPriceNonTax = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdReceivable_SumTax = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdReceivable_SumSalesPrice = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdReceivable_ReceivablePrice = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ReceivableBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsReceivableList = New solnetor.DsReceivableList
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.ReceivableTableAdapter = New solnetor.DsReceivableListTableAdapters.ReceivableTableAdapter
        Me.grpSearch.SuspendLayout()
        CType(Me.CustomerGrpSelectBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstCustomerGrp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdReceivable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReceivableBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsReceivableList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblYearMonth
        '
        Me.lblYearMonth.AutoSize = True
        Me.lblYearMonth.BackColor = System.Drawing.Color.Transparent
        Me.lblYearMonth.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYearMonth.Location = New System.Drawing.Point(6, 31)
        Me.lblYearMonth.Name = "lblYearMonth"
        Me.lblYearMonth.Size = New System.Drawing.Size(40, 16)
        Me.lblYearMonth.TabIndex = 0
        Me.lblYearMonth.Text = "年月"
        '
        'grpSearch
        '
        Me.grpSearch.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpSearch.BackColor = System.Drawing.Color.Transparent
        Me.grpSearch.Controls.Add(Me.btnSearch)
        Me.grpSearch.Controls.Add(Me.cboCustomerGrpCD)
        Me.grpSearch.Controls.Add(Me.lblDateSub)
        Me.grpSearch.Controls.Add(Me.lblCustomer)
        Me.grpSearch.Controls.Add(Me.lblCustomerGrp)
        Me.grpSearch.Controls.Add(Me.lblYearMonth)
        Me.grpSearch.Controls.Add(Me.txtCustomer)
        Me.grpSearch.Controls.Add(Me.txtYearMonth)
        Me.grpSearch.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grpSearch.Location = New System.Drawing.Point(12, 12)
        Me.grpSearch.Name = "grpSearch"
        Me.grpSearch.Size = New System.Drawing.Size(868, 74)
        Me.grpSearch.TabIndex = 10
        Me.grpSearch.TabStop = False
        Me.grpSearch.Text = "検索条件"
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
        'cboCustomerGrpCD
        '
        Me.cboCustomerGrpCD.DataSource = Me.CustomerGrpSelectBindingSource
        Me.cboCustomerGrpCD.DisplayMember = "CustomerGrpName"
        Me.cboCustomerGrpCD.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCustomerGrpCD.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboCustomerGrpCD.FormattingEnabled = True
        Me.cboCustomerGrpCD.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboCustomerGrpCD.Location = New System.Drawing.Point(548, 28)
        Me.cboCustomerGrpCD.Name = "cboCustomerGrpCD"
        Me.cboCustomerGrpCD.Size = New System.Drawing.Size(121, 24)
        Me.cboCustomerGrpCD.TabIndex = 30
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
        'lblDateSub
        '
        Me.lblDateSub.AutoSize = True
        Me.lblDateSub.BackColor = System.Drawing.Color.Transparent
        Me.lblDateSub.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDateSub.Location = New System.Drawing.Point(138, 34)
        Me.lblDateSub.Name = "lblDateSub"
        Me.lblDateSub.Size = New System.Drawing.Size(92, 13)
        Me.lblDateSub.TabIndex = 114
        Me.lblDateSub.Text = "(yyyy/mm形式)"
        '
        'lblCustomer
        '
        Me.lblCustomer.AutoSize = True
        Me.lblCustomer.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomer.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCustomer.Location = New System.Drawing.Point(236, 31)
        Me.lblCustomer.Name = "lblCustomer"
        Me.lblCustomer.Size = New System.Drawing.Size(56, 16)
        Me.lblCustomer.TabIndex = 113
        Me.lblCustomer.Text = "得意先"
        '
        'lblCustomerGrp
        '
        Me.lblCustomerGrp.AutoSize = True
        Me.lblCustomerGrp.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomerGrp.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCustomerGrp.Location = New System.Drawing.Point(454, 31)
        Me.lblCustomerGrp.Name = "lblCustomerGrp"
        Me.lblCustomerGrp.Size = New System.Drawing.Size(88, 16)
        Me.lblCustomerGrp.TabIndex = 114
        Me.lblCustomerGrp.Text = "得意先区分"
        '
        'txtCustomer
        '
        Me.txtCustomer.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtCustomer.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtCustomer.Location = New System.Drawing.Point(298, 28)
        Me.txtCustomer.MaxLength = 50
        Me.txtCustomer.Name = "txtCustomer"
        Me.txtCustomer.Size = New System.Drawing.Size(150, 23)
        Me.txtCustomer.TabIndex = 20
        '
        'txtYearMonth
        '
        Me.txtYearMonth.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYearMonth.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtYearMonth.Location = New System.Drawing.Point(52, 28)
        Me.txtYearMonth.MaxLength = 8
        Me.txtYearMonth.Name = "txtYearMonth"
        Me.txtYearMonth.Size = New System.Drawing.Size(80, 23)
        Me.txtYearMonth.TabIndex = 10
        '
        'CustomerGrp_SelectTableAdapter
        '
        Me.CustomerGrp_SelectTableAdapter.ClearBeforeFill = True
        '
        'grdReceivable
        '
        Me.grdReceivable.AllowUserToAddRows = False
        Me.grdReceivable.AllowUserToDeleteRows = False
        Me.grdReceivable.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdReceivable.AutoGenerateColumns = False
        Me.grdReceivable.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdReceivable.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdReceivable_CustomerCD, Me.grdReceivable_CustomerName, Me.grdReceivable_SumLastCharge, Me.grdReceivable_SumReceipt, Me.grdReceivable_SumSalesPriceNonTax, Me.grdReceivable_SumTax, Me.grdReceivable_SumSalesPrice, Me.grdReceivable_ReceivablePrice})
        Me.grdReceivable.DataSource = Me.ReceivableBindingSource
        Me.grdReceivable.Location = New System.Drawing.Point(12, 92)
        Me.grdReceivable.Name = "grdReceivable"
        Me.grdReceivable.ReadOnly = True
        Me.grdReceivable.RowTemplate.Height = 21
        Me.grdReceivable.Size = New System.Drawing.Size(868, 428)
        Me.grdReceivable.TabIndex = 20
        '
        'grdReceivable_CustomerCD
        '
        Me.grdReceivable_CustomerCD.DataPropertyName = "CustomerCD"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.grdReceivable_CustomerCD.DefaultCellStyle = DataGridViewCellStyle1
        Me.grdReceivable_CustomerCD.HeaderText = "得意先CD"
        Me.grdReceivable_CustomerCD.Name = "grdReceivable_CustomerCD"
        Me.grdReceivable_CustomerCD.ReadOnly = True
        Me.grdReceivable_CustomerCD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdReceivable_CustomerCD.Width = 80
        '
        'grdReceivable_CustomerName
        '
        Me.grdReceivable_CustomerName.DataPropertyName = "CustomerName"
        Me.grdReceivable_CustomerName.HeaderText = "得意先"
        Me.grdReceivable_CustomerName.Name = "grdReceivable_CustomerName"
        Me.grdReceivable_CustomerName.ReadOnly = True
        Me.grdReceivable_CustomerName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'grdReceivable_SumLastCharge
        '
        Me.grdReceivable_SumLastCharge.DataPropertyName = "Sum_LastCharge"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.grdReceivable_SumLastCharge.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdReceivable_SumLastCharge.HeaderText = "繰越額"
        Me.grdReceivable_SumLastCharge.Name = "grdReceivable_SumLastCharge"
        Me.grdReceivable_SumLastCharge.ReadOnly = True
        '
        'grdReceivable_SumReceipt
        '
        Me.grdReceivable_SumReceipt.DataPropertyName = "Sum_ReceiptAmount"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N0"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.grdReceivable_SumReceipt.DefaultCellStyle = DataGridViewCellStyle3
        Me.grdReceivable_SumReceipt.HeaderText = "入金額"
        Me.grdReceivable_SumReceipt.Name = "grdReceivable_SumReceipt"
        Me.grdReceivable_SumReceipt.ReadOnly = True
        '
        'grdReceivable_SumSalesPriceNonTax
        '
        Me.grdReceivable_SumSalesPriceNonTax.DataPropertyName = "Sum_SalesPriceNonTax"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N0"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.grdReceivable_SumSalesPriceNonTax.DefaultCellStyle = DataGridViewCellStyle4
        Me.grdReceivable_SumSalesPriceNonTax.HeaderText = "税抜売上額"
        Me.grdReceivable_SumSalesPriceNonTax.Name = "grdReceivable_SumSalesPriceNonTax"
        Me.grdReceivable_SumSalesPriceNonTax.ReadOnly = True
        '
        'grdReceivable_SumTax
        '
        Me.grdReceivable_SumTax.DataPropertyName = "Sum_Tax"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N0"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.grdReceivable_SumTax.DefaultCellStyle = DataGridViewCellStyle5
        Me.grdReceivable_SumTax.HeaderText = "消費税"
        Me.grdReceivable_SumTax.Name = "grdReceivable_SumTax"
        Me.grdReceivable_SumTax.ReadOnly = True
        '
        'grdReceivable_SumSalesPrice
        '
        Me.grdReceivable_SumSalesPrice.DataPropertyName = "Sum_SalesPrice"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "N0"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.grdReceivable_SumSalesPrice.DefaultCellStyle = DataGridViewCellStyle6
        Me.grdReceivable_SumSalesPrice.HeaderText = "税込売上額"
        Me.grdReceivable_SumSalesPrice.Name = "grdReceivable_SumSalesPrice"
        Me.grdReceivable_SumSalesPrice.ReadOnly = True
        '
        'grdReceivable_ReceivablePrice
        '
        Me.grdReceivable_ReceivablePrice.DataPropertyName = "ReceivablePrice"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "N0"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.grdReceivable_ReceivablePrice.DefaultCellStyle = DataGridViewCellStyle7
        Me.grdReceivable_ReceivablePrice.HeaderText = "当月売掛残高"
        Me.grdReceivable_ReceivablePrice.Name = "grdReceivable_ReceivablePrice"
        Me.grdReceivable_ReceivablePrice.ReadOnly = True
        Me.grdReceivable_ReceivablePrice.Width = 110
        '
        'ReceivableBindingSource
        '
        Me.ReceivableBindingSource.DataMember = "Receivable"
        Me.ReceivableBindingSource.DataSource = Me.DsReceivableList
        '
        'DsReceivableList
        '
        Me.DsReceivableList.DataSetName = "DsReceivableList"
        Me.DsReceivableList.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.BackColor = System.Drawing.SystemColors.Control
        Me.btnPrint.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(12, 526)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 35)
        Me.btnPrint.TabIndex = 30
        Me.btnPrint.Text = "印刷"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(805, 526)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 35)
        Me.btnClose.TabIndex = 40
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'ReceivableTableAdapter
        '
        Me.ReceivableTableAdapter.ClearBeforeFill = True
        '
        'FrmReceivableList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(892, 573)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.grdReceivable)
        Me.Controls.Add(Me.grpSearch)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmReceivableList"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "売掛残高一覧表"
        Me.grpSearch.ResumeLayout(False)
        Me.grpSearch.PerformLayout()
        CType(Me.CustomerGrpSelectBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstCustomerGrp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdReceivable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReceivableBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsReceivableList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblYearMonth As System.Windows.Forms.Label
    Friend WithEvents grpSearch As System.Windows.Forms.GroupBox
    Friend WithEvents lblDateSub As System.Windows.Forms.Label
    Friend WithEvents txtYearMonth As System.Windows.Forms.TextBox
    Friend WithEvents DsMstCustomerGrp As solnetor.DsMstCustomerGrp
    Friend WithEvents CustomerGrpSelectBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomerGrp_SelectTableAdapter As solnetor.DsMstCustomerGrpTableAdapters.CustomerGrp_SelectTableAdapter
    Friend WithEvents cboCustomerGrpCD As System.Windows.Forms.ComboBox
    Friend WithEvents lblCustomer As System.Windows.Forms.Label
    Friend WithEvents lblCustomerGrp As System.Windows.Forms.Label
    Friend WithEvents txtCustomer As System.Windows.Forms.TextBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents grdReceivable As System.Windows.Forms.DataGridView
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents grdReceivable_CustomerCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceivable_CustomerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceivable_SumLastCharge As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceivable_SumReceipt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceivable_SumSalesPriceNonTax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceivable_SumTax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceivable_SumSalesPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceivable_ReceivablePrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ReceivableBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsReceivableList As solnetor.DsReceivableList
    Friend WithEvents ReceivableTableAdapter As solnetor.DsReceivableListTableAdapters.ReceivableTableAdapter
End Class
