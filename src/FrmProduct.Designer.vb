<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmProduct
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmProduct))
        Me.btnReg = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnProductPrice = New System.Windows.Forms.Button()
        Me.chkSearchDel = New System.Windows.Forms.CheckBox()
        Me.grdProduct = New solnetor.ClsDataGridView()
        Me.DsMstProduct = New solnetor.DsMstProduct()
        Me.Mst_ProductTableAdapter = New solnetor.DsMstProductTableAdapters.Mst_ProductTableAdapter()
        Me.DsMstProductCategory = New solnetor.DsMstProductCategory()
        Me.SelectProductCategoryTableAdapter = New solnetor.DsMstProductCategoryTableAdapters.SelectProductCategoryTableAdapter()
        Me.DsMstMaker = New solnetor.DsMstMaker()
        Me.SelectMakerTableAdapter = New solnetor.DsMstMakerTableAdapters.SelectMakerTableAdapter()
        Me.grpSearchCondition = New System.Windows.Forms.GroupBox()
        Me.Mst_ProductBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.grdProduct_ProductCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProduct_ProductName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProduct_ProductNameKana = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProduct_Type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProduct_ProductCategoryCD = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.grdProduct_MakerCD = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.grdProduct_Unit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProduct_UnitCostPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProduct_UnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProduct_StandardPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProduct_DelFlg = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.grdProduct_RegDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProduct_RegMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProduct_ChgDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProduct_ChgMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProduct_DelDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProduct_DelMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.grdProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstProduct, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstProductCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstMaker, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSearchCondition.SuspendLayout()
        CType(Me.Mst_ProductBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnReg
        '
        Me.btnReg.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnReg.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReg.Location = New System.Drawing.Point(12, 401)
        Me.btnReg.Name = "btnReg"
        Me.btnReg.Size = New System.Drawing.Size(75, 35)
        Me.btnReg.TabIndex = 30
        Me.btnReg.Text = "登録"
        Me.btnReg.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(913, 401)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 35)
        Me.btnClose.TabIndex = 50
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnProductPrice
        '
        Me.btnProductPrice.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnProductPrice.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnProductPrice.Location = New System.Drawing.Point(93, 401)
        Me.btnProductPrice.Name = "btnProductPrice"
        Me.btnProductPrice.Size = New System.Drawing.Size(120, 35)
        Me.btnProductPrice.TabIndex = 40
        Me.btnProductPrice.Text = "得意先別価格"
        Me.btnProductPrice.UseVisualStyleBackColor = True
        '
        'chkSearchDel
        '
        Me.chkSearchDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkSearchDel.AutoSize = True
        Me.chkSearchDel.BackColor = System.Drawing.Color.Transparent
        Me.chkSearchDel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkSearchDel.Location = New System.Drawing.Point(19, 22)
        Me.chkSearchDel.Name = "chkSearchDel"
        Me.chkSearchDel.Size = New System.Drawing.Size(75, 20)
        Me.chkSearchDel.TabIndex = 10
        Me.chkSearchDel.Text = "削除済"
        Me.chkSearchDel.UseVisualStyleBackColor = False
        '
        'grdProduct
        '
        Me.grdProduct.AllowUserToDeleteRows = False
        Me.grdProduct.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdProduct.AutoGenerateColumns = False
        Me.grdProduct.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.grdProduct.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdProduct.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdProduct_ProductCD, Me.grdProduct_ProductName, Me.grdProduct_ProductNameKana, Me.grdProduct_Type, Me.grdProduct_ProductCategoryCD, Me.grdProduct_MakerCD, Me.grdProduct_Unit, Me.grdProduct_UnitCostPrice, Me.grdProduct_UnitPrice, Me.grdProduct_StandardPrice, Me.grdProduct_DelFlg, Me.grdProduct_RegDate, Me.grdProduct_RegMachine, Me.grdProduct_ChgDate, Me.grdProduct_ChgMachine, Me.grdProduct_DelDate, Me.grdProduct_DelMachine})
        Me.grdProduct.DataSource = Me.Mst_ProductBindingSource
        Me.grdProduct.Location = New System.Drawing.Point(12, 65)
        Me.grdProduct.MultiSelect = False
        Me.grdProduct.Name = "grdProduct"
        Me.grdProduct.RowTemplate.Height = 21
        Me.grdProduct.Size = New System.Drawing.Size(976, 330)
        Me.grdProduct.TabIndex = 20
        '
        'DsMstProduct
        '
        Me.DsMstProduct.DataSetName = "DsMstProduct"
        Me.DsMstProduct.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Mst_ProductTableAdapter
        '
        Me.Mst_ProductTableAdapter.ClearBeforeFill = True
        '
        'DsMstProductCategory
        '
        Me.DsMstProductCategory.DataSetName = "DsMstProductCategory"
        Me.DsMstProductCategory.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SelectProductCategoryTableAdapter
        '
        Me.SelectProductCategoryTableAdapter.ClearBeforeFill = True
        '
        'DsMstMaker
        '
        Me.DsMstMaker.DataSetName = "DsMstMaker"
        Me.DsMstMaker.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SelectMakerTableAdapter
        '
        Me.SelectMakerTableAdapter.ClearBeforeFill = True
        '
        'grpSearchCondition
        '
        Me.grpSearchCondition.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpSearchCondition.BackColor = System.Drawing.Color.Transparent
        Me.grpSearchCondition.Controls.Add(Me.chkSearchDel)
        Me.grpSearchCondition.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.grpSearchCondition.Location = New System.Drawing.Point(888, 12)
        Me.grpSearchCondition.Name = "grpSearchCondition"
        Me.grpSearchCondition.Size = New System.Drawing.Size(100, 47)
        Me.grpSearchCondition.TabIndex = 10
        Me.grpSearchCondition.TabStop = False
        Me.grpSearchCondition.Text = "検索条件"
        '
        'Mst_ProductBindingSource
        '
        Me.Mst_ProductBindingSource.DataMember = "Mst_Product"
        Me.Mst_ProductBindingSource.DataSource = Me.DsMstProduct
        '
        'grdProduct_ProductCD
        '
        Me.grdProduct_ProductCD.DataPropertyName = "ProductCD"
        Me.grdProduct_ProductCD.HeaderText = "ProductCD"
        Me.grdProduct_ProductCD.Name = "grdProduct_ProductCD"
        Me.grdProduct_ProductCD.ReadOnly = True
        Me.grdProduct_ProductCD.Visible = False
        '
        'grdProduct_ProductName
        '
        Me.grdProduct_ProductName.DataPropertyName = "ProductName"
        Me.grdProduct_ProductName.HeaderText = "商品名"
        Me.grdProduct_ProductName.MaxInputLength = 128
        Me.grdProduct_ProductName.Name = "grdProduct_ProductName"
        Me.grdProduct_ProductName.Width = 150
        '
        'grdProduct_ProductNameKana
        '
        Me.grdProduct_ProductNameKana.DataPropertyName = "ProductNameKana"
        Me.grdProduct_ProductNameKana.HeaderText = "商品名 かな英数字"
        Me.grdProduct_ProductNameKana.MaxInputLength = 128
        Me.grdProduct_ProductNameKana.Name = "grdProduct_ProductNameKana"
        Me.grdProduct_ProductNameKana.Width = 150
        '
        'grdProduct_Type
        '
        Me.grdProduct_Type.DataPropertyName = "Type"
        Me.grdProduct_Type.HeaderText = "型式"
        Me.grdProduct_Type.MaxInputLength = 64
        Me.grdProduct_Type.Name = "grdProduct_Type"
        '
        'grdProduct_ProductCategoryCD
        '
        Me.grdProduct_ProductCategoryCD.DataPropertyName = "ProductCategoryCD"
        Me.grdProduct_ProductCategoryCD.DataSource = Me.DsMstProductCategory.SelectProductCategory
        Me.grdProduct_ProductCategoryCD.DisplayMember = "ProductCategoryName"
        Me.grdProduct_ProductCategoryCD.HeaderText = "商品区分"
        Me.grdProduct_ProductCategoryCD.Name = "grdProduct_ProductCategoryCD"
        Me.grdProduct_ProductCategoryCD.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdProduct_ProductCategoryCD.ValueMember = "ProductCategoryCD"
        '
        'grdProduct_MakerCD
        '
        Me.grdProduct_MakerCD.DataPropertyName = "MakerCD"
        Me.grdProduct_MakerCD.DataSource = Me.DsMstMaker.SelectMaker
        Me.grdProduct_MakerCD.DisplayMember = "MakerName"
        Me.grdProduct_MakerCD.HeaderText = "メーカー"
        Me.grdProduct_MakerCD.Name = "grdProduct_MakerCD"
        Me.grdProduct_MakerCD.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdProduct_MakerCD.ValueMember = "MakerCD"
        '
        'grdProduct_Unit
        '
        Me.grdProduct_Unit.DataPropertyName = "Unit"
        Me.grdProduct_Unit.HeaderText = "単位"
        Me.grdProduct_Unit.MaxInputLength = 4
        Me.grdProduct_Unit.Name = "grdProduct_Unit"
        Me.grdProduct_Unit.Width = 50
        '
        'grdProduct_UnitCostPrice
        '
        Me.grdProduct_UnitCostPrice.DataPropertyName = "UnitCostPrice"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N0"
        Me.grdProduct_UnitCostPrice.DefaultCellStyle = DataGridViewCellStyle1
        Me.grdProduct_UnitCostPrice.HeaderText = "原単価"
        Me.grdProduct_UnitCostPrice.Name = "grdProduct_UnitCostPrice"
        Me.grdProduct_UnitCostPrice.Width = 80
        '
        'grdProduct_UnitPrice
        '
        Me.grdProduct_UnitPrice.DataPropertyName = "UnitPrice"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N0"
        Me.grdProduct_UnitPrice.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdProduct_UnitPrice.HeaderText = "単価"
        Me.grdProduct_UnitPrice.Name = "grdProduct_UnitPrice"
        Me.grdProduct_UnitPrice.Width = 80
        '
        'grdProduct_StandardPrice
        '
        Me.grdProduct_StandardPrice.DataPropertyName = "StandardPrice"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "N0"
        Me.grdProduct_StandardPrice.DefaultCellStyle = DataGridViewCellStyle3
        Me.grdProduct_StandardPrice.HeaderText = "標準価格"
        Me.grdProduct_StandardPrice.Name = "grdProduct_StandardPrice"
        Me.grdProduct_StandardPrice.Width = 80
        '
        'grdProduct_DelFlg
        '
        Me.grdProduct_DelFlg.DataPropertyName = "DelFlg"
        Me.grdProduct_DelFlg.HeaderText = "削除"
        Me.grdProduct_DelFlg.Name = "grdProduct_DelFlg"
        Me.grdProduct_DelFlg.Width = 55
        '
        'grdProduct_RegDate
        '
        Me.grdProduct_RegDate.DataPropertyName = "RegDate"
        Me.grdProduct_RegDate.HeaderText = "RegDate"
        Me.grdProduct_RegDate.Name = "grdProduct_RegDate"
        Me.grdProduct_RegDate.Visible = False
        '
        'grdProduct_RegMachine
        '
        Me.grdProduct_RegMachine.DataPropertyName = "RegMachine"
        Me.grdProduct_RegMachine.HeaderText = "RegMachine"
        Me.grdProduct_RegMachine.Name = "grdProduct_RegMachine"
        Me.grdProduct_RegMachine.Visible = False
        '
        'grdProduct_ChgDate
        '
        Me.grdProduct_ChgDate.DataPropertyName = "ChgDate"
        Me.grdProduct_ChgDate.HeaderText = "ChgDate"
        Me.grdProduct_ChgDate.Name = "grdProduct_ChgDate"
        Me.grdProduct_ChgDate.Visible = False
        '
        'grdProduct_ChgMachine
        '
        Me.grdProduct_ChgMachine.DataPropertyName = "ChgMachine"
        Me.grdProduct_ChgMachine.HeaderText = "ChgMachine"
        Me.grdProduct_ChgMachine.Name = "grdProduct_ChgMachine"
        Me.grdProduct_ChgMachine.Visible = False
        '
        'grdProduct_DelDate
        '
        Me.grdProduct_DelDate.DataPropertyName = "DelDate"
        Me.grdProduct_DelDate.HeaderText = "DelDate"
        Me.grdProduct_DelDate.Name = "grdProduct_DelDate"
        Me.grdProduct_DelDate.Visible = False
        '
        'grdProduct_DelMachine
        '
        Me.grdProduct_DelMachine.DataPropertyName = "DelMachine"
        Me.grdProduct_DelMachine.HeaderText = "DelMachine"
        Me.grdProduct_DelMachine.Name = "grdProduct_DelMachine"
        Me.grdProduct_DelMachine.Visible = False
        '
        'FrmProduct
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1000, 448)
        Me.Controls.Add(Me.grpSearchCondition)
        Me.Controls.Add(Me.btnReg)
        Me.Controls.Add(Me.btnProductPrice)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.grdProduct)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1008, 400)
        Me.Name = "FrmProduct"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "商品"
        CType(Me.grdProduct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstProduct, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstProductCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstMaker, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSearchCondition.ResumeLayout(False)
        Me.grpSearchCondition.PerformLayout()
        CType(Me.Mst_ProductBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnReg As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnProductPrice As System.Windows.Forms.Button
    Friend WithEvents chkSearchDel As System.Windows.Forms.CheckBox
    Friend WithEvents grdProduct As System.Windows.Forms.DataGridView
    Friend WithEvents DsMstProduct As solnetor.DsMstProduct
    Friend WithEvents Mst_ProductTableAdapter As solnetor.DsMstProductTableAdapters.Mst_ProductTableAdapter
    Friend WithEvents DsMstProductCategory As solnetor.DsMstProductCategory
    Friend WithEvents SelectProductCategoryTableAdapter As solnetor.DsMstProductCategoryTableAdapters.SelectProductCategoryTableAdapter
    Friend WithEvents DsMstMaker As solnetor.DsMstMaker
    Friend WithEvents SelectMakerTableAdapter As solnetor.DsMstMakerTableAdapters.SelectMakerTableAdapter
    Friend WithEvents grpSearchCondition As System.Windows.Forms.GroupBox
    Friend WithEvents Mst_ProductBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents grdProduct_ProductCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProduct_ProductName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProduct_ProductNameKana As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProduct_Type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProduct_ProductCategoryCD As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents grdProduct_MakerCD As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents grdProduct_Unit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProduct_UnitCostPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProduct_UnitPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProduct_StandardPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProduct_DelFlg As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents grdProduct_RegDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProduct_RegMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProduct_ChgDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProduct_ChgMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProduct_DelDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProduct_DelMachine As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
