<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmGridColumnCustomize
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmGridColumnCustomize))
        Me.lblGridName = New System.Windows.Forms.Label
        Me.lblFormName = New System.Windows.Forms.Label
        Me.grdColumnCustomize = New solnetor.ClsDataGridView()
        Me.MstGridColumnCustomizeBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGridColumnCustomize = New solnetor.DsGridColumnCustomize
        Me.btnRegist = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.Mst_GridColumnCustomizeTableAdapter = New solnetor.DsGridColumnCustomizeTableAdapters.Mst_GridColumnCustomizeTableAdapter
        Me.btnUp = New System.Windows.Forms.Button
        Me.btnDown = New System.Windows.Forms.Button
        Me.btnSetDefValue = New System.Windows.Forms.Button
        Me.grdColumnCustomize_FormName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdColumnCustomize_GridName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdColumnCustomize_ColumnObjectName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdColumnCustomize_ColumnName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdColumnCustomize_Sort = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdColumnCustomize_Visible = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.grdColumnCustomize_Width = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdColumnCustomize_DefaultSort = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdColumnCustomize_DefaultVisible = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.grdColumnCustomize_DefaultWidth = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.grdColumnCustomize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MstGridColumnCustomizeBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGridColumnCustomize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblGridName
        '
        Me.lblGridName.AutoSize = True
        Me.lblGridName.BackColor = System.Drawing.Color.Transparent
        Me.lblGridName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGridName.Location = New System.Drawing.Point(12, 40)
        Me.lblGridName.Name = "lblGridName"
        Me.lblGridName.Size = New System.Drawing.Size(82, 16)
        Me.lblGridName.TabIndex = 0
        Me.lblGridName.Text = "グリッド名称"
        '
        'lblFormName
        '
        Me.lblFormName.AutoSize = True
        Me.lblFormName.BackColor = System.Drawing.Color.Transparent
        Me.lblFormName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFormName.Location = New System.Drawing.Point(12, 9)
        Me.lblFormName.Name = "lblFormName"
        Me.lblFormName.Size = New System.Drawing.Size(88, 16)
        Me.lblFormName.TabIndex = 1
        Me.lblFormName.Text = "フォーム名称"
        '
        'grdColumnCustomize
        '
        Me.grdColumnCustomize.AllowUserToAddRows = False
        Me.grdColumnCustomize.AllowUserToDeleteRows = False
        Me.grdColumnCustomize.AllowUserToOrderColumns = True
        Me.grdColumnCustomize.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or (System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right)), System.Windows.Forms.AnchorStyles)
        Me.grdColumnCustomize.AutoGenerateColumns = False
        Me.grdColumnCustomize.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdColumnCustomize.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdColumnCustomize_FormName, Me.grdColumnCustomize_GridName, Me.grdColumnCustomize_ColumnObjectName, Me.grdColumnCustomize_ColumnName, Me.grdColumnCustomize_Sort, Me.grdColumnCustomize_Visible, Me.grdColumnCustomize_Width, Me.grdColumnCustomize_DefaultSort, Me.grdColumnCustomize_DefaultVisible, Me.grdColumnCustomize_DefaultWidth})
        Me.grdColumnCustomize.DataSource = Me.MstGridColumnCustomizeBindingSource
        Me.grdColumnCustomize.Location = New System.Drawing.Point(12, 59)
        Me.grdColumnCustomize.Name = "grdColumnCustomize"
        Me.grdColumnCustomize.RowTemplate.Height = 21
        Me.grdColumnCustomize.Size = New System.Drawing.Size(422, 311)
        Me.grdColumnCustomize.TabIndex = 2
        '
        'MstGridColumnCustomizeBindingSource
        '
        Me.MstGridColumnCustomizeBindingSource.DataMember = "Mst_GridColumnCustomize"
        Me.MstGridColumnCustomizeBindingSource.DataSource = Me.DsGridColumnCustomize
        '
        'DsGridColumnCustomize
        '
        Me.DsGridColumnCustomize.DataSetName = "DsGridColumnCustomize"
        Me.DsGridColumnCustomize.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnRegist
        '
        Me.btnRegist.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRegist.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRegist.Location = New System.Drawing.Point(12, 376)
        Me.btnRegist.Name = "btnRegist"
        Me.btnRegist.Size = New System.Drawing.Size(75, 35)
        Me.btnRegist.TabIndex = 121
        Me.btnRegist.Text = "登録"
        Me.btnRegist.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(405, 376)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 35)
        Me.btnClose.TabIndex = 122
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Mst_GridColumnCustomizeTableAdapter
        '
        Me.Mst_GridColumnCustomizeTableAdapter.ClearBeforeFill = True
        '
        'btnUp
        '
        Me.btnUp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnUp.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnUp.Location = New System.Drawing.Point(440, 59)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(40, 35)
        Me.btnUp.TabIndex = 123
        Me.btnUp.Text = "↑"
        Me.btnUp.UseVisualStyleBackColor = True
        '
        'btnDown
        '
        Me.btnDown.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDown.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDown.Location = New System.Drawing.Point(440, 100)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(40, 35)
        Me.btnDown.TabIndex = 124
        Me.btnDown.Text = "↓"
        Me.btnDown.UseVisualStyleBackColor = True
        '
        'btnSetDefValue
        '
        Me.btnSetDefValue.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSetDefValue.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSetDefValue.Location = New System.Drawing.Point(359, 21)
        Me.btnSetDefValue.Name = "btnSetDefValue"
        Me.btnSetDefValue.Size = New System.Drawing.Size(75, 35)
        Me.btnSetDefValue.TabIndex = 125
        Me.btnSetDefValue.Text = "既定値"
        Me.btnSetDefValue.UseVisualStyleBackColor = True
        '
        'grdColumnCustomize_FormName
        '
        Me.grdColumnCustomize_FormName.DataPropertyName = "FormName"
        Me.grdColumnCustomize_FormName.HeaderText = "FormName"
        Me.grdColumnCustomize_FormName.Name = "grdColumnCustomize_FormName"
        Me.grdColumnCustomize_FormName.ReadOnly = True
        Me.grdColumnCustomize_FormName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdColumnCustomize_FormName.Visible = False
        '
        'grdColumnCustomize_GridName
        '
        Me.grdColumnCustomize_GridName.DataPropertyName = "GridName"
        Me.grdColumnCustomize_GridName.HeaderText = "GridName"
        Me.grdColumnCustomize_GridName.Name = "grdColumnCustomize_GridName"
        Me.grdColumnCustomize_GridName.ReadOnly = True
        Me.grdColumnCustomize_GridName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdColumnCustomize_GridName.Visible = False
        '
        'grdColumnCustomize_ColumnObjectName
        '
        Me.grdColumnCustomize_ColumnObjectName.DataPropertyName = "ColumnObjectName"
        Me.grdColumnCustomize_ColumnObjectName.HeaderText = "ColumnObjectName"
        Me.grdColumnCustomize_ColumnObjectName.Name = "grdColumnCustomize_ColumnObjectName"
        Me.grdColumnCustomize_ColumnObjectName.ReadOnly = True
        Me.grdColumnCustomize_ColumnObjectName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdColumnCustomize_ColumnObjectName.Visible = False
        '
        'grdColumnCustomize_ColumnName
        '
        Me.grdColumnCustomize_ColumnName.DataPropertyName = "ColumnName"
        Me.grdColumnCustomize_ColumnName.HeaderText = "項目名"
        Me.grdColumnCustomize_ColumnName.Name = "grdColumnCustomize_ColumnName"
        Me.grdColumnCustomize_ColumnName.ReadOnly = True
        Me.grdColumnCustomize_ColumnName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'grdColumnCustomize_Sort
        '
        Me.grdColumnCustomize_Sort.DataPropertyName = "Sort"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.grdColumnCustomize_Sort.DefaultCellStyle = DataGridViewCellStyle1
        Me.grdColumnCustomize_Sort.HeaderText = "並び順"
        Me.grdColumnCustomize_Sort.MaxInputLength = 2
        Me.grdColumnCustomize_Sort.Name = "grdColumnCustomize_Sort"
        Me.grdColumnCustomize_Sort.ReadOnly = True
        Me.grdColumnCustomize_Sort.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdColumnCustomize_Sort.Width = 55
        '
        'grdColumnCustomize_Visible
        '
        Me.grdColumnCustomize_Visible.DataPropertyName = "Visible"
        Me.grdColumnCustomize_Visible.HeaderText = "表示"
        Me.grdColumnCustomize_Visible.Name = "grdColumnCustomize_Visible"
        Me.grdColumnCustomize_Visible.Width = 55
        '
        'grdColumnCustomize_Width
        '
        Me.grdColumnCustomize_Width.DataPropertyName = "Width"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Format = "N0"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.grdColumnCustomize_Width.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdColumnCustomize_Width.HeaderText = "幅"
        Me.grdColumnCustomize_Width.MaxInputLength = 3
        Me.grdColumnCustomize_Width.Name = "grdColumnCustomize_Width"
        Me.grdColumnCustomize_Width.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdColumnCustomize_Width.Width = 60
        '
        'grdColumnCustomize_DefaultSort
        '
        Me.grdColumnCustomize_DefaultSort.DataPropertyName = "DefaultSort"
        Me.grdColumnCustomize_DefaultSort.HeaderText = "DefaultSort"
        Me.grdColumnCustomize_DefaultSort.Name = "grdColumnCustomize_DefaultSort"
        Me.grdColumnCustomize_DefaultSort.ReadOnly = True
        Me.grdColumnCustomize_DefaultSort.Visible = False
        '
        'grdColumnCustomize_DefaultVisible
        '
        Me.grdColumnCustomize_DefaultVisible.DataPropertyName = "DefaultVisible"
        Me.grdColumnCustomize_DefaultVisible.HeaderText = "DefaultVisible"
        Me.grdColumnCustomize_DefaultVisible.Name = "grdColumnCustomize_DefaultVisible"
        Me.grdColumnCustomize_DefaultVisible.ReadOnly = True
        Me.grdColumnCustomize_DefaultVisible.Visible = False
        '
        'grdColumnCustomize_DefaultWidth
        '
        Me.grdColumnCustomize_DefaultWidth.DataPropertyName = "DefaultWidth"
        Me.grdColumnCustomize_DefaultWidth.HeaderText = "DefaultWidth"
        Me.grdColumnCustomize_DefaultWidth.Name = "grdColumnCustomize_DefaultWidth"
        Me.grdColumnCustomize_DefaultWidth.ReadOnly = True
        Me.grdColumnCustomize_DefaultWidth.Visible = False
        '
        'FrmGridColumnCustomize
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(492, 423)
        Me.Controls.Add(Me.btnSetDefValue)
        Me.Controls.Add(Me.btnDown)
        Me.Controls.Add(Me.btnUp)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnRegist)
        Me.Controls.Add(Me.grdColumnCustomize)
        Me.Controls.Add(Me.lblFormName)
        Me.Controls.Add(Me.lblGridName)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmGridColumnCustomize"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "表項目カスタマイズ"
        CType(Me.grdColumnCustomize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MstGridColumnCustomizeBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGridColumnCustomize, System.ComponentModel.ISupportInitialize).EndInit()
        ' MonoのBindingSourceは初期化中(BeginInit～EndInit)に並べ替えを設定できないため、EndInitの後で設定する
        Me.MstGridColumnCustomizeBindingSource.Sort = "Sort"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblGridName As System.Windows.Forms.Label
    Friend WithEvents lblFormName As System.Windows.Forms.Label
    Friend WithEvents grdColumnCustomize As System.Windows.Forms.DataGridView
    Friend WithEvents btnRegist As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents MstGridColumnCustomizeBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsGridColumnCustomize As solnetor.DsGridColumnCustomize
    Friend WithEvents Mst_GridColumnCustomizeTableAdapter As solnetor.DsGridColumnCustomizeTableAdapters.Mst_GridColumnCustomizeTableAdapter
    Friend WithEvents btnUp As System.Windows.Forms.Button
    Friend WithEvents btnDown As System.Windows.Forms.Button
    Friend WithEvents btnSetDefValue As System.Windows.Forms.Button
    Friend WithEvents grdColumnCustomize_FormName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdColumnCustomize_GridName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdColumnCustomize_ColumnObjectName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdColumnCustomize_ColumnName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdColumnCustomize_Sort As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdColumnCustomize_Visible As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents grdColumnCustomize_Width As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdColumnCustomize_DefaultSort As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdColumnCustomize_DefaultVisible As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents grdColumnCustomize_DefaultWidth As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
