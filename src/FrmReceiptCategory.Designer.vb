<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmReceiptCategory
    Inherits System.Windows.Forms.Form

    'フォームがメッセージをクリーンアップするために dispose をオーバーライドします。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmReceiptCategory))
        Me.btnReg = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.chkSearchDel = New System.Windows.Forms.CheckBox()
        Me.grdReceiptCategory = New solnetor.ClsDataGridView()
        Me.grdReceiptCategory_ReceiptCategoryCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdReceiptCategory_ReceiptCategoryName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdReceiptCategory_ReceiptGrpCD = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.SelectReceiptGrpBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMstReceiptCategory = New solnetor.DsMstReceiptCategory()
        Me.grdReceiptCategory_Sort = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdReceiptCategory_DelFlg = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.grdReceiptCategory_RegDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdReceiptCategory_RegMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdReceiptCategory_ChgDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdReceiptCategory_ChgMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdReceiptCategory_DelDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdReceiptCategory_DelMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MstReceiptCategoryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Mst_ReceiptCategoryTableAdapter = New solnetor.DsMstReceiptCategoryTableAdapters.Mst_ReceiptCategoryTableAdapter()
        Me.SelectReceiptGrpTableAdapter = New solnetor.DsMstReceiptCategoryTableAdapters.SelectReceiptGrpTableAdapter()
        Me.grdSearchCondition = New System.Windows.Forms.GroupBox()
        CType(Me.grdReceiptCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectReceiptGrpBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstReceiptCategory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MstReceiptCategoryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grdSearchCondition.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnReg
        '
        Me.btnReg.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnReg.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReg.Location = New System.Drawing.Point(12, 401)
        Me.btnReg.Name = "btnReg"
        Me.btnReg.Size = New System.Drawing.Size(75, 35)
        Me.btnReg.TabIndex = 43
        Me.btnReg.Text = "登録"
        Me.btnReg.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(505, 401)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 35)
        Me.btnClose.TabIndex = 44
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'chkSearchDel
        '
        Me.chkSearchDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkSearchDel.AutoSize = True
        Me.chkSearchDel.BackColor = System.Drawing.Color.Transparent
        Me.chkSearchDel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkSearchDel.Location = New System.Drawing.Point(21, 18)
        Me.chkSearchDel.Name = "chkSearchDel"
        Me.chkSearchDel.Size = New System.Drawing.Size(75, 20)
        Me.chkSearchDel.TabIndex = 41
        Me.chkSearchDel.Text = "削除済"
        Me.chkSearchDel.UseVisualStyleBackColor = False
        '
        'grdReceiptCategory
        '
        Me.grdReceiptCategory.AllowUserToDeleteRows = False
        Me.grdReceiptCategory.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdReceiptCategory.AutoGenerateColumns = False
        Me.grdReceiptCategory.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.grdReceiptCategory.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdReceiptCategory.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdReceiptCategory_ReceiptCategoryCD, Me.grdReceiptCategory_ReceiptCategoryName, Me.grdReceiptCategory_ReceiptGrpCD, Me.grdReceiptCategory_Sort, Me.grdReceiptCategory_DelFlg, Me.grdReceiptCategory_RegDate, Me.grdReceiptCategory_RegMachine, Me.grdReceiptCategory_ChgDate, Me.grdReceiptCategory_ChgMachine, Me.grdReceiptCategory_DelDate, Me.grdReceiptCategory_DelMachine})
        Me.grdReceiptCategory.DataSource = Me.MstReceiptCategoryBindingSource
        Me.grdReceiptCategory.Location = New System.Drawing.Point(12, 63)
        Me.grdReceiptCategory.MultiSelect = False
        Me.grdReceiptCategory.Name = "grdReceiptCategory"
        Me.grdReceiptCategory.RowTemplate.Height = 21
        Me.grdReceiptCategory.Size = New System.Drawing.Size(568, 332)
        Me.grdReceiptCategory.TabIndex = 42
        '
        'grdReceiptCategory_ReceiptCategoryCD
        '
        Me.grdReceiptCategory_ReceiptCategoryCD.DataPropertyName = "ReceiptCategoryCD"
        Me.grdReceiptCategory_ReceiptCategoryCD.HeaderText = "ReceiptCategoryCD"
        Me.grdReceiptCategory_ReceiptCategoryCD.Name = "grdReceiptCategory_ReceiptCategoryCD"
        Me.grdReceiptCategory_ReceiptCategoryCD.ReadOnly = True
        Me.grdReceiptCategory_ReceiptCategoryCD.Visible = False
        '
        'grdReceiptCategory_ReceiptCategoryName
        '
        Me.grdReceiptCategory_ReceiptCategoryName.DataPropertyName = "ReceiptCategoryName"
        Me.grdReceiptCategory_ReceiptCategoryName.HeaderText = "入金区分名"
        Me.grdReceiptCategory_ReceiptCategoryName.Name = "grdReceiptCategory_ReceiptCategoryName"
        Me.grdReceiptCategory_ReceiptCategoryName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'grdReceiptCategory_ReceiptGrpCD
        '
        Me.grdReceiptCategory_ReceiptGrpCD.DataPropertyName = "ReceiptGrpCD"
        Me.grdReceiptCategory_ReceiptGrpCD.DataSource = Me.SelectReceiptGrpBindingSource
        Me.grdReceiptCategory_ReceiptGrpCD.DisplayMember = "ReceiptGrpName"
        Me.grdReceiptCategory_ReceiptGrpCD.HeaderText = "入金グループ"
        Me.grdReceiptCategory_ReceiptGrpCD.Name = "grdReceiptCategory_ReceiptGrpCD"
        Me.grdReceiptCategory_ReceiptGrpCD.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdReceiptCategory_ReceiptGrpCD.ValueMember = "ReceiptGrpCD"
        '
        'SelectReceiptGrpBindingSource
        '
        Me.SelectReceiptGrpBindingSource.DataMember = "SelectReceiptGrp"
        Me.SelectReceiptGrpBindingSource.DataSource = Me.DsMstReceiptCategory
        '
        'DsMstReceiptCategory
        '
        Me.DsMstReceiptCategory.DataSetName = "DsMstReceiptCategory"
        Me.DsMstReceiptCategory.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'grdReceiptCategory_Sort
        '
        Me.grdReceiptCategory_Sort.DataPropertyName = "Sort"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N0"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.grdReceiptCategory_Sort.DefaultCellStyle = DataGridViewCellStyle1
        Me.grdReceiptCategory_Sort.HeaderText = "並び順"
        Me.grdReceiptCategory_Sort.MaxInputLength = 10
        Me.grdReceiptCategory_Sort.Name = "grdReceiptCategory_Sort"
        Me.grdReceiptCategory_Sort.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdReceiptCategory_Sort.Width = 60
        '
        'grdReceiptCategory_DelFlg
        '
        Me.grdReceiptCategory_DelFlg.DataPropertyName = "DelFlg"
        Me.grdReceiptCategory_DelFlg.HeaderText = "削除"
        Me.grdReceiptCategory_DelFlg.Name = "grdReceiptCategory_DelFlg"
        Me.grdReceiptCategory_DelFlg.Width = 40
        '
        'grdReceiptCategory_RegDate
        '
        Me.grdReceiptCategory_RegDate.DataPropertyName = "RegDate"
        Me.grdReceiptCategory_RegDate.HeaderText = "RegDate"
        Me.grdReceiptCategory_RegDate.Name = "grdReceiptCategory_RegDate"
        Me.grdReceiptCategory_RegDate.Visible = False
        '
        'grdReceiptCategory_RegMachine
        '
        Me.grdReceiptCategory_RegMachine.DataPropertyName = "RegMachine"
        Me.grdReceiptCategory_RegMachine.HeaderText = "RegMachine"
        Me.grdReceiptCategory_RegMachine.Name = "grdReceiptCategory_RegMachine"
        Me.grdReceiptCategory_RegMachine.Visible = False
        '
        'grdReceiptCategory_ChgDate
        '
        Me.grdReceiptCategory_ChgDate.DataPropertyName = "ChgDate"
        Me.grdReceiptCategory_ChgDate.HeaderText = "ChgDate"
        Me.grdReceiptCategory_ChgDate.Name = "grdReceiptCategory_ChgDate"
        Me.grdReceiptCategory_ChgDate.Visible = False
        '
        'grdReceiptCategory_ChgMachine
        '
        Me.grdReceiptCategory_ChgMachine.DataPropertyName = "ChgMachine"
        Me.grdReceiptCategory_ChgMachine.HeaderText = "ChgMachine"
        Me.grdReceiptCategory_ChgMachine.Name = "grdReceiptCategory_ChgMachine"
        Me.grdReceiptCategory_ChgMachine.Visible = False
        '
        'grdReceiptCategory_DelDate
        '
        Me.grdReceiptCategory_DelDate.DataPropertyName = "DelDate"
        Me.grdReceiptCategory_DelDate.HeaderText = "DelDate"
        Me.grdReceiptCategory_DelDate.Name = "grdReceiptCategory_DelDate"
        Me.grdReceiptCategory_DelDate.Visible = False
        '
        'grdReceiptCategory_DelMachine
        '
        Me.grdReceiptCategory_DelMachine.DataPropertyName = "DelMachine"
        Me.grdReceiptCategory_DelMachine.HeaderText = "DelMachine"
        Me.grdReceiptCategory_DelMachine.Name = "grdReceiptCategory_DelMachine"
        Me.grdReceiptCategory_DelMachine.Visible = False
        '
        'MstReceiptCategoryBindingSource
        '
        Me.MstReceiptCategoryBindingSource.DataMember = "Mst_ReceiptCategory"
        Me.MstReceiptCategoryBindingSource.DataSource = Me.DsMstReceiptCategory
        '
        'Mst_ReceiptCategoryTableAdapter
        '
        Me.Mst_ReceiptCategoryTableAdapter.ClearBeforeFill = True
        '
        'SelectReceiptGrpTableAdapter
        '
        Me.SelectReceiptGrpTableAdapter.ClearBeforeFill = True
        '
        'grdSearchCondition
        '
        Me.grdSearchCondition.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdSearchCondition.BackColor = System.Drawing.Color.Transparent
        Me.grdSearchCondition.Controls.Add(Me.chkSearchDel)
        Me.grdSearchCondition.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.grdSearchCondition.Location = New System.Drawing.Point(478, 12)
        Me.grdSearchCondition.Name = "grdSearchCondition"
        Me.grdSearchCondition.Size = New System.Drawing.Size(102, 45)
        Me.grdSearchCondition.TabIndex = 10
        Me.grdSearchCondition.TabStop = False
        Me.grdSearchCondition.Text = "検索条件"
        '
        'FrmReceiptCategory
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(592, 448)
        Me.Controls.Add(Me.grdSearchCondition)
        Me.Controls.Add(Me.btnReg)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.grdReceiptCategory)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(600, 450)
        Me.Name = "FrmReceiptCategory"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "入金区分"
        CType(Me.grdReceiptCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectReceiptGrpBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstReceiptCategory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MstReceiptCategoryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grdSearchCondition.ResumeLayout(False)
        Me.grdSearchCondition.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnReg As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents chkSearchDel As System.Windows.Forms.CheckBox
    Friend WithEvents grdReceiptCategory As System.Windows.Forms.DataGridView
    Friend WithEvents MstReceiptCategoryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsMstReceiptCategory As solnetor.DsMstReceiptCategory
    Friend WithEvents Mst_ReceiptCategoryTableAdapter As solnetor.DsMstReceiptCategoryTableAdapters.Mst_ReceiptCategoryTableAdapter
    Friend WithEvents SelectReceiptGrpBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SelectReceiptGrpTableAdapter As solnetor.DsMstReceiptCategoryTableAdapters.SelectReceiptGrpTableAdapter
    Friend WithEvents grdReceiptCategory_ReceiptCategoryCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceiptCategory_ReceiptCategoryName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceiptCategory_ReceiptGrpCD As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents grdReceiptCategory_Sort As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceiptCategory_DelFlg As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents grdReceiptCategory_RegDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceiptCategory_RegMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceiptCategory_ChgDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceiptCategory_ChgMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceiptCategory_DelDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdReceiptCategory_DelMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSearchCondition As System.Windows.Forms.GroupBox
End Class
