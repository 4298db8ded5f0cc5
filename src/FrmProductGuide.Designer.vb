<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmProductGuide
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
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmProductGuide))
        Me.grdProduct = New solnetor.ClsDataGridView()
        Me.DsMstProductCategory = New solnetor.DsMstProductCategory()
        Me.DsMstMaker = New solnetor.DsMstMaker()
        Me.DsMstProduct = New solnetor.DsMstProduct()
        Me.btnSelect = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.lblProductName = New System.Windows.Forms.Label()
        Me.txtProductName = New System.Windows.Forms.TextBox()
        Me.lblProductCategory = New System.Windows.Forms.Label()
        Me.cboProductCategory = New System.Windows.Forms.ComboBox()
        Me.cboMaker = New System.Windows.Forms.ComboBox()
        Me.lblMaker = New System.Windows.Forms.Label()
        Me.SelectProductCategoryTableAdapter = New solnetor.DsMstProductCategoryTableAdapters.SelectProductCategoryTableAdapter()
        Me.SelectMakerTableAdapter = New solnetor.DsMstMakerTableAdapters.SelectMakerTableAdapter()
        Me.Mst_ProductTableAdapter = New solnetor.DsMstProductTableAdapters.Mst_ProductTableAdapter()
        Me.txtType = New System.Windows.Forms.TextBox()
        Me.lblType = New System.Windows.Forms.Label()
        Me.grdProduct_ProductCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProduct_ProductName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProduct_Type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProduct_ProductCategoryCD = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.grdProduct_MakerCD = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.grdProduct_Unit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProduct_UnitCostPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProduct_UnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProduct_StandardPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProduct_Select = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.grdProduct_DelFlg = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.grdProduct_RegDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProduct_RegMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProduct_ChgDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProduct_ChgMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProduct_DelDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProduct_DelMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.grdProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstProductCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstMaker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdProduct
        '
        Me.grdProduct.AllowUserToAddRows = False
        Me.grdProduct.AllowUserToDeleteRows = False
        Me.grdProduct.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.grdProduct.AutoGenerateColumns = False
        Me.grdProduct.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdProduct.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdProduct_ProductCD, Me.grdProduct_ProductName, Me.grdProduct_Type, Me.grdProduct_ProductCategoryCD, Me.grdProduct_MakerCD, Me.grdProduct_Unit, Me.grdProduct_UnitCostPrice, Me.grdProduct_UnitPrice, Me.grdProduct_StandardPrice, Me.grdProduct_Select, Me.grdProduct_DelFlg, Me.grdProduct_RegDate, Me.grdProduct_RegMachine, Me.grdProduct_ChgDate, Me.grdProduct_ChgMachine, Me.grdProduct_DelDate, Me.grdProduct_DelMachine})
        Me.grdProduct.DataMember = "Mst_Product"
        Me.grdProduct.DataSource = Me.DsMstProduct
        Me.grdProduct.Location = New System.Drawing.Point(12, 53)
        Me.grdProduct.Name = "grdProduct"
        Me.grdProduct.ReadOnly = True
        Me.grdProduct.RowTemplate.Height = 21
        Me.grdProduct.Size = New System.Drawing.Size(918, 467)
        Me.grdProduct.TabIndex = 50
        '
        'DsMstProductCategory
        '
        Me.DsMstProductCategory.DataSetName = "DsMstProductCategory"
        Me.DsMstProductCategory.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsMstMaker
        '
        Me.DsMstMaker.DataSetName = "DsMstMaker"
        Me.DsMstMaker.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DsMstProduct
        '
        Me.DsMstProduct.DataSetName = "DsMstProduct"
        Me.DsMstProduct.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnSelect
        '
        Me.btnSelect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSelect.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSelect.Location = New System.Drawing.Point(12, 526)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(75, 35)
        Me.btnSelect.TabIndex = 60
        Me.btnSelect.Text = "選択"
        Me.btnSelect.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(855, 526)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 35)
        Me.btnClose.TabIndex = 70
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSearch.Location = New System.Drawing.Point(855, 12)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 35)
        Me.btnSearch.TabIndex = 40
        Me.btnSearch.Text = "検索"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'lblProductName
        '
        Me.lblProductName.AutoSize = True
        Me.lblProductName.BackColor = System.Drawing.Color.Transparent
        Me.lblProductName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblProductName.Location = New System.Drawing.Point(12, 21)
        Me.lblProductName.Name = "lblProductName"
        Me.lblProductName.Size = New System.Drawing.Size(56, 16)
        Me.lblProductName.TabIndex = 73
        Me.lblProductName.Text = "商品名"
        '
        'txtProductName
        '
        Me.txtProductName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtProductName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtProductName.Location = New System.Drawing.Point(74, 18)
        Me.txtProductName.Name = "txtProductName"
        Me.txtProductName.Size = New System.Drawing.Size(100, 23)
        Me.txtProductName.TabIndex = 10
        '
        'lblProductCategory
        '
        Me.lblProductCategory.AutoSize = True
        Me.lblProductCategory.BackColor = System.Drawing.Color.Transparent
        Me.lblProductCategory.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblProductCategory.Location = New System.Drawing.Point(180, 21)
        Me.lblProductCategory.Name = "lblProductCategory"
        Me.lblProductCategory.Size = New System.Drawing.Size(72, 16)
        Me.lblProductCategory.TabIndex = 75
        Me.lblProductCategory.Text = "商品区分"
        '
        'cboProductCategory
        '
        Me.cboProductCategory.DataSource = Me.DsMstProductCategory.SelectProductCategory
        Me.cboProductCategory.DisplayMember = "ProductCategoryName"
        Me.cboProductCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProductCategory.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboProductCategory.FormattingEnabled = True
        Me.cboProductCategory.Location = New System.Drawing.Point(258, 18)
        Me.cboProductCategory.Name = "cboProductCategory"
        Me.cboProductCategory.Size = New System.Drawing.Size(140, 24)
        Me.cboProductCategory.TabIndex = 20
        Me.cboProductCategory.ValueMember = "ProductCategoryCD"
        '
        'cboMaker
        '
        Me.cboMaker.DataSource = Me.DsMstMaker.SelectMaker
        Me.cboMaker.DisplayMember = "MakerName"
        Me.cboMaker.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMaker.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboMaker.FormattingEnabled = True
        Me.cboMaker.Location = New System.Drawing.Point(466, 18)
        Me.cboMaker.Name = "cboMaker"
        Me.cboMaker.Size = New System.Drawing.Size(140, 24)
        Me.cboMaker.TabIndex = 30
        Me.cboMaker.ValueMember = "MakerCD"
        '
        'lblMaker
        '
        Me.lblMaker.AutoSize = True
        Me.lblMaker.BackColor = System.Drawing.Color.Transparent
        Me.lblMaker.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMaker.Location = New System.Drawing.Point(404, 21)
        Me.lblMaker.Name = "lblMaker"
        Me.lblMaker.Size = New System.Drawing.Size(56, 16)
        Me.lblMaker.TabIndex = 77
        Me.lblMaker.Text = "メーカー"
        '
        'SelectProductCategoryTableAdapter
        '
        Me.SelectProductCategoryTableAdapter.ClearBeforeFill = True
        '
        'SelectMakerTableAdapter
        '
        Me.SelectMakerTableAdapter.ClearBeforeFill = True
        '
        'Mst_ProductTableAdapter
        '
        Me.Mst_ProductTableAdapter.ClearBeforeFill = True
        '
        'txtType
        '
        Me.txtType.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.txtType.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtType.Location = New System.Drawing.Point(658, 18)
        Me.txtType.MaxLength = 32
        Me.txtType.Name = "txtType"
        Me.txtType.Size = New System.Drawing.Size(150, 23)
        Me.txtType.TabIndex = 35
        '
        'lblType
        '
        Me.lblType.AutoSize = True
        Me.lblType.BackColor = System.Drawing.Color.Transparent
        Me.lblType.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.lblType.Location = New System.Drawing.Point(612, 21)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(40, 16)
        Me.lblType.TabIndex = 94
        Me.lblType.Text = "型式"
        '
        'grdProduct_ProductCD
        '
        Me.grdProduct_ProductCD.DataPropertyName = "ProductCD"
        Me.grdProduct_ProductCD.HeaderText = "商品CD"
        Me.grdProduct_ProductCD.Name = "grdProduct_ProductCD"
        Me.grdProduct_ProductCD.ReadOnly = True
        Me.grdProduct_ProductCD.Width = 70
        '
        'grdProduct_ProductName
        '
        Me.grdProduct_ProductName.DataPropertyName = "ProductName"
        Me.grdProduct_ProductName.HeaderText = "商品名"
        Me.grdProduct_ProductName.Name = "grdProduct_ProductName"
        Me.grdProduct_ProductName.ReadOnly = True
        Me.grdProduct_ProductName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.[NotSortable]
        '
        'grdProduct_Type
        '
        Me.grdProduct_Type.DataPropertyName = "Type"
        Me.grdProduct_Type.HeaderText = "型式"
        Me.grdProduct_Type.Name = "grdProduct_Type"
        Me.grdProduct_Type.ReadOnly = True
        '
        'grdProduct_ProductCategoryCD
        '
        Me.grdProduct_ProductCategoryCD.DataPropertyName = "ProductCategoryCD"
        Me.grdProduct_ProductCategoryCD.DataSource = Me.DsMstProductCategory.SelectProductCategory
        Me.grdProduct_ProductCategoryCD.DisplayMember = "ProductCategoryName"
        Me.grdProduct_ProductCategoryCD.HeaderText = "商品区分"
        Me.grdProduct_ProductCategoryCD.Name = "grdProduct_ProductCategoryCD"
        Me.grdProduct_ProductCategoryCD.ReadOnly = True
        Me.grdProduct_ProductCategoryCD.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdProduct_ProductCategoryCD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.grdProduct_ProductCategoryCD.ValueMember = "ProductCategoryCD"
        '
        'grdProduct_MakerCD
        '
        Me.grdProduct_MakerCD.DataPropertyName = "MakerCD"
        Me.grdProduct_MakerCD.DataSource = Me.DsMstMaker.SelectMaker
        Me.grdProduct_MakerCD.DisplayMember = "MakerName"
        Me.grdProduct_MakerCD.HeaderText = "メーカー"
        Me.grdProduct_MakerCD.Name = "grdProduct_MakerCD"
        Me.grdProduct_MakerCD.ReadOnly = True
        Me.grdProduct_MakerCD.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdProduct_MakerCD.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.grdProduct_MakerCD.ValueMember = "MakerCD"
        '
        'grdProduct_Unit
        '
        Me.grdProduct_Unit.DataPropertyName = "Unit"
        Me.grdProduct_Unit.HeaderText = "単位"
        Me.grdProduct_Unit.Name = "grdProduct_Unit"
        Me.grdProduct_Unit.ReadOnly = True
        Me.grdProduct_Unit.Visible = False
        Me.grdProduct_Unit.Width = 50
        '
        'grdProduct_UnitCostPrice
        '
        Me.grdProduct_UnitCostPrice.DataPropertyName = "UnitCostPrice"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "N0"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.grdProduct_UnitCostPrice.DefaultCellStyle = DataGridViewCellStyle11
        Me.grdProduct_UnitCostPrice.HeaderText = "原単価"
        Me.grdProduct_UnitCostPrice.Name = "grdProduct_UnitCostPrice"
        Me.grdProduct_UnitCostPrice.ReadOnly = True
        Me.grdProduct_UnitCostPrice.Width = 80
        '
        'grdProduct_UnitPrice
        '
        Me.grdProduct_UnitPrice.DataPropertyName = "UnitPrice"
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Format = "N0"
        DataGridViewCellStyle12.NullValue = Nothing
        Me.grdProduct_UnitPrice.DefaultCellStyle = DataGridViewCellStyle12
        Me.grdProduct_UnitPrice.HeaderText = "単価"
        Me.grdProduct_UnitPrice.Name = "grdProduct_UnitPrice"
        Me.grdProduct_UnitPrice.ReadOnly = True
        Me.grdProduct_UnitPrice.Width = 80
        '
        'grdProduct_StandardPrice
        '
        Me.grdProduct_StandardPrice.DataPropertyName = "StandardPrice"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "N0"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.grdProduct_StandardPrice.DefaultCellStyle = DataGridViewCellStyle13
        Me.grdProduct_StandardPrice.HeaderText = "標準価格"
        Me.grdProduct_StandardPrice.Name = "grdProduct_StandardPrice"
        Me.grdProduct_StandardPrice.ReadOnly = True
        Me.grdProduct_StandardPrice.Width = 80
        '
        'grdProduct_Select
        '
        Me.grdProduct_Select.HeaderText = ""
        Me.grdProduct_Select.Name = "grdProduct_Select"
        Me.grdProduct_Select.ReadOnly = True
        Me.grdProduct_Select.Text = "選択"
        Me.grdProduct_Select.UseColumnTextForButtonValue = True
        Me.grdProduct_Select.Width = 40
        '
        'grdProduct_DelFlg
        '
        Me.grdProduct_DelFlg.DataPropertyName = "DelFlg"
        Me.grdProduct_DelFlg.HeaderText = "DelFlg"
        Me.grdProduct_DelFlg.Name = "grdProduct_DelFlg"
        Me.grdProduct_DelFlg.ReadOnly = True
        Me.grdProduct_DelFlg.Visible = False
        '
        'grdProduct_RegDate
        '
        Me.grdProduct_RegDate.DataPropertyName = "RegDate"
        Me.grdProduct_RegDate.HeaderText = "RegDate"
        Me.grdProduct_RegDate.Name = "grdProduct_RegDate"
        Me.grdProduct_RegDate.ReadOnly = True
        Me.grdProduct_RegDate.Visible = False
        '
        'grdProduct_RegMachine
        '
        Me.grdProduct_RegMachine.DataPropertyName = "RegMachine"
        Me.grdProduct_RegMachine.HeaderText = "RegMachine"
        Me.grdProduct_RegMachine.Name = "grdProduct_RegMachine"
        Me.grdProduct_RegMachine.ReadOnly = True
        Me.grdProduct_RegMachine.Visible = False
        '
        'grdProduct_ChgDate
        '
        Me.grdProduct_ChgDate.DataPropertyName = "ChgDate"
        Me.grdProduct_ChgDate.HeaderText = "ChgDate"
        Me.grdProduct_ChgDate.Name = "grdProduct_ChgDate"
        Me.grdProduct_ChgDate.ReadOnly = True
        Me.grdProduct_ChgDate.Visible = False
        '
        'grdProduct_ChgMachine
        '
        Me.grdProduct_ChgMachine.DataPropertyName = "ChgMachine"
        Me.grdProduct_ChgMachine.HeaderText = "ChgMachine"
        Me.grdProduct_ChgMachine.Name = "grdProduct_ChgMachine"
        Me.grdProduct_ChgMachine.ReadOnly = True
        Me.grdProduct_ChgMachine.Visible = False
        '
        'grdProduct_DelDate
        '
        Me.grdProduct_DelDate.DataPropertyName = "DelDate"
        Me.grdProduct_DelDate.HeaderText = "DelDate"
        Me.grdProduct_DelDate.Name = "grdProduct_DelDate"
        Me.grdProduct_DelDate.ReadOnly = True
        Me.grdProduct_DelDate.Visible = False
        '
        'grdProduct_DelMachine
        '
        Me.grdProduct_DelMachine.DataPropertyName = "DelMachine"
        Me.grdProduct_DelMachine.HeaderText = "DelMachine"
        Me.grdProduct_DelMachine.Name = "grdProduct_DelMachine"
        Me.grdProduct_DelMachine.ReadOnly = True
        Me.grdProduct_DelMachine.Visible = False
        '
        'FrmProductGuide
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(942, 573)
        Me.Controls.Add(Me.txtType)
        Me.Controls.Add(Me.lblType)
        Me.Controls.Add(Me.cboMaker)
        Me.Controls.Add(Me.lblMaker)
        Me.Controls.Add(Me.cboProductCategory)
        Me.Controls.Add(Me.lblProductCategory)
        Me.Controls.Add(Me.txtProductName)
        Me.Controls.Add(Me.lblProductName)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnSelect)
        Me.Controls.Add(Me.grdProduct)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(950, 575)
        Me.Name = "FrmProductGuide"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "商品ガイド"
        CType(Me.grdProduct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstProductCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstMaker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstProduct, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdProduct As System.Windows.Forms.DataGridView
    Friend WithEvents btnSelect As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents lblProductName As System.Windows.Forms.Label
    Friend WithEvents txtProductName As System.Windows.Forms.TextBox
    Friend WithEvents lblProductCategory As System.Windows.Forms.Label
    Friend WithEvents cboProductCategory As System.Windows.Forms.ComboBox
    Friend WithEvents cboMaker As System.Windows.Forms.ComboBox
    Friend WithEvents lblMaker As System.Windows.Forms.Label
    Friend WithEvents DsMstProductCategory As solnetor.DsMstProductCategory
    Friend WithEvents SelectProductCategoryTableAdapter As solnetor.DsMstProductCategoryTableAdapters.SelectProductCategoryTableAdapter
    Friend WithEvents DsMstMaker As solnetor.DsMstMaker
    Friend WithEvents SelectMakerTableAdapter As solnetor.DsMstMakerTableAdapters.SelectMakerTableAdapter
    Friend WithEvents DsMstProduct As solnetor.DsMstProduct
    Friend WithEvents Mst_ProductTableAdapter As solnetor.DsMstProductTableAdapters.Mst_ProductTableAdapter
    Friend WithEvents grdProduct_Sort As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtType As System.Windows.Forms.TextBox
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents grdProduct_ProductCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProduct_ProductName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProduct_Type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProduct_ProductCategoryCD As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents grdProduct_MakerCD As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents grdProduct_Unit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProduct_UnitCostPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProduct_UnitPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProduct_StandardPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProduct_Select As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents grdProduct_DelFlg As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents grdProduct_RegDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProduct_RegMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProduct_ChgDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProduct_ChgMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProduct_DelDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProduct_DelMachine As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
