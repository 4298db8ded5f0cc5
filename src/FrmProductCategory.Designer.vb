<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmProductCategory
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmProductCategory))
        Me.btnReg = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.chkSearchDel = New System.Windows.Forms.CheckBox()
        Me.grdProductCategory = New solnetor.ClsDataGridView()
        Me.DsMstProductCategory = New solnetor.DsMstProductCategory()
        Me.Mst_ProductCategoryTableAdapter = New solnetor.DsMstProductCategoryTableAdapters.Mst_ProductCategoryTableAdapter()
        Me.grpSearchCondition = New System.Windows.Forms.GroupBox()
        Me.Mst_ProductCategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.grdProductCategory_ProductCategoryCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProductCategory_ProductCategoryName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProductCategory_Sort = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProductCategory_DelFlg = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.grdProductCategory_RegDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProductCategory_RegMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProductCategory_ChgDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProductCategory_ChgMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProductCategory_DelDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdProductCategory_DelMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.grdProductCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstProductCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSearchCondition.SuspendLayout()
        CType(Me.Mst_ProductCategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.btnClose.Location = New System.Drawing.Point(324, 401)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 35)
        Me.btnClose.TabIndex = 40
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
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
        'grdProductCategory
        '
        Me.grdProductCategory.AllowUserToDeleteRows = False
        Me.grdProductCategory.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdProductCategory.AutoGenerateColumns = False
        Me.grdProductCategory.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.grdProductCategory.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdProductCategory.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdProductCategory_ProductCategoryCD, Me.grdProductCategory_ProductCategoryName, Me.grdProductCategory_Sort, Me.grdProductCategory_DelFlg, Me.grdProductCategory_RegDate, Me.grdProductCategory_RegMachine, Me.grdProductCategory_ChgDate, Me.grdProductCategory_ChgMachine, Me.grdProductCategory_DelDate, Me.grdProductCategory_DelMachine})
        Me.grdProductCategory.DataSource = Me.Mst_ProductCategoryBindingSource
        Me.grdProductCategory.Location = New System.Drawing.Point(12, 65)
        Me.grdProductCategory.MultiSelect = False
        Me.grdProductCategory.Name = "grdProductCategory"
        Me.grdProductCategory.RowTemplate.Height = 21
        Me.grdProductCategory.Size = New System.Drawing.Size(387, 330)
        Me.grdProductCategory.TabIndex = 20
        '
        'DsMstProductCategory
        '
        Me.DsMstProductCategory.DataSetName = "DsMstProductCategory"
        Me.DsMstProductCategory.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Mst_ProductCategoryTableAdapter
        '
        Me.Mst_ProductCategoryTableAdapter.ClearBeforeFill = True
        '
        'grpSearchCondition
        '
        Me.grpSearchCondition.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpSearchCondition.BackColor = System.Drawing.Color.Transparent
        Me.grpSearchCondition.Controls.Add(Me.chkSearchDel)
        Me.grpSearchCondition.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.grpSearchCondition.Location = New System.Drawing.Point(299, 12)
        Me.grpSearchCondition.Name = "grpSearchCondition"
        Me.grpSearchCondition.Size = New System.Drawing.Size(100, 47)
        Me.grpSearchCondition.TabIndex = 10
        Me.grpSearchCondition.TabStop = False
        Me.grpSearchCondition.Text = "検索条件"
        '
        'Mst_ProductCategoryBindingSource
        '
        Me.Mst_ProductCategoryBindingSource.DataMember = "Mst_ProductCategory"
        Me.Mst_ProductCategoryBindingSource.DataSource = Me.DsMstProductCategory
        '
        'grdProductCategory_ProductCategoryCD
        '
        Me.grdProductCategory_ProductCategoryCD.DataPropertyName = "ProductCategoryCD"
        Me.grdProductCategory_ProductCategoryCD.HeaderText = "ProductCategoryCD"
        Me.grdProductCategory_ProductCategoryCD.Name = "grdProductCategory_ProductCategoryCD"
        Me.grdProductCategory_ProductCategoryCD.ReadOnly = True
        Me.grdProductCategory_ProductCategoryCD.Visible = False
        '
        'grdProductCategory_ProductCategoryName
        '
        Me.grdProductCategory_ProductCategoryName.DataPropertyName = "ProductCategoryName"
        Me.grdProductCategory_ProductCategoryName.HeaderText = "商品区分"
        Me.grdProductCategory_ProductCategoryName.MaxInputLength = 64
        Me.grdProductCategory_ProductCategoryName.Name = "grdProductCategory_ProductCategoryName"
        Me.grdProductCategory_ProductCategoryName.Width = 120
        '
        'grdProductCategory_Sort
        '
        Me.grdProductCategory_Sort.DataPropertyName = "Sort"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.grdProductCategory_Sort.DefaultCellStyle = DataGridViewCellStyle1
        Me.grdProductCategory_Sort.HeaderText = "並び順"
        Me.grdProductCategory_Sort.MaxInputLength = 10
        Me.grdProductCategory_Sort.Name = "grdProductCategory_Sort"
        Me.grdProductCategory_Sort.Width = 65
        '
        'grdProductCategory_DelFlg
        '
        Me.grdProductCategory_DelFlg.DataPropertyName = "DelFlg"
        Me.grdProductCategory_DelFlg.HeaderText = "削除"
        Me.grdProductCategory_DelFlg.Name = "grdProductCategory_DelFlg"
        Me.grdProductCategory_DelFlg.Width = 55
        '
        'grdProductCategory_RegDate
        '
        Me.grdProductCategory_RegDate.DataPropertyName = "RegDate"
        Me.grdProductCategory_RegDate.HeaderText = "RegDate"
        Me.grdProductCategory_RegDate.Name = "grdProductCategory_RegDate"
        Me.grdProductCategory_RegDate.Visible = False
        '
        'grdProductCategory_RegMachine
        '
        Me.grdProductCategory_RegMachine.DataPropertyName = "RegMachine"
        Me.grdProductCategory_RegMachine.HeaderText = "RegMachine"
        Me.grdProductCategory_RegMachine.Name = "grdProductCategory_RegMachine"
        Me.grdProductCategory_RegMachine.Visible = False
        '
        'grdProductCategory_ChgDate
        '
        Me.grdProductCategory_ChgDate.DataPropertyName = "ChgDate"
        Me.grdProductCategory_ChgDate.HeaderText = "ChgDate"
        Me.grdProductCategory_ChgDate.Name = "grdProductCategory_ChgDate"
        Me.grdProductCategory_ChgDate.Visible = False
        '
        'grdProductCategory_ChgMachine
        '
        Me.grdProductCategory_ChgMachine.DataPropertyName = "ChgMachine"
        Me.grdProductCategory_ChgMachine.HeaderText = "ChgMachine"
        Me.grdProductCategory_ChgMachine.Name = "grdProductCategory_ChgMachine"
        Me.grdProductCategory_ChgMachine.Visible = False
        '
        'grdProductCategory_DelDate
        '
        Me.grdProductCategory_DelDate.DataPropertyName = "DelDate"
        Me.grdProductCategory_DelDate.HeaderText = "DelDate"
        Me.grdProductCategory_DelDate.Name = "grdProductCategory_DelDate"
        Me.grdProductCategory_DelDate.Visible = False
        '
        'grdProductCategory_DelMachine
        '
        Me.grdProductCategory_DelMachine.DataPropertyName = "DelMachine"
        Me.grdProductCategory_DelMachine.HeaderText = "DelMachine"
        Me.grdProductCategory_DelMachine.Name = "grdProductCategory_DelMachine"
        Me.grdProductCategory_DelMachine.Visible = False
        '
        'FrmProductCategory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(411, 448)
        Me.Controls.Add(Me.grpSearchCondition)
        Me.Controls.Add(Me.btnReg)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.grdProductCategory)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(419, 400)
        Me.Name = "FrmProductCategory"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "商品区分"
        CType(Me.grdProductCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstProductCategory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSearchCondition.ResumeLayout(False)
        Me.grpSearchCondition.PerformLayout()
        CType(Me.Mst_ProductCategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnReg As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents chkSearchDel As System.Windows.Forms.CheckBox
    Friend WithEvents grdProductCategory As System.Windows.Forms.DataGridView
    Friend WithEvents DsMstProductCategory As solnetor.DsMstProductCategory
    Friend WithEvents Mst_ProductCategoryTableAdapter As solnetor.DsMstProductCategoryTableAdapters.Mst_ProductCategoryTableAdapter
    Friend WithEvents grpSearchCondition As System.Windows.Forms.GroupBox
    Friend WithEvents Mst_ProductCategoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents grdProductCategory_ProductCategoryCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProductCategory_ProductCategoryName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProductCategory_Sort As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProductCategory_DelFlg As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents grdProductCategory_RegDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProductCategory_RegMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProductCategory_ChgDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProductCategory_ChgMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProductCategory_DelDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdProductCategory_DelMachine As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
