<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmStaff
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmStaff))
        Me.btnReg = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.chkSearchDel = New System.Windows.Forms.CheckBox()
        Me.grdStaff = New solnetor.ClsDataGridView()
        Me.DsMstStaff = New solnetor.DsMstStaff()
        Me.Mst_StaffTableAdapter = New solnetor.DsMstStaffTableAdapters.Mst_StaffTableAdapter()
        Me.grpSearchCondition = New System.Windows.Forms.GroupBox()
        Me.Mst_StaffBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.grdStaff_StaffCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdStaff_StaffName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdStaff_StaffNameKana = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdStaff_Sort = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdStaff_DelFlg = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.grdStaff_RegDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdStaff_RegMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdStaff_ChgDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdStaff_ChgMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdStaff_DelDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdStaff_DelMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.grdStaff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstStaff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSearchCondition.SuspendLayout()
        CType(Me.Mst_StaffBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.btnClose.Location = New System.Drawing.Point(474, 401)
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
        'grdStaff
        '
        Me.grdStaff.AllowUserToDeleteRows = False
        Me.grdStaff.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdStaff.AutoGenerateColumns = False
        Me.grdStaff.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.grdStaff.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdStaff.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdStaff_StaffCD, Me.grdStaff_StaffName, Me.grdStaff_StaffNameKana, Me.grdStaff_Sort, Me.grdStaff_DelFlg, Me.grdStaff_RegDate, Me.grdStaff_RegMachine, Me.grdStaff_ChgDate, Me.grdStaff_ChgMachine, Me.grdStaff_DelDate, Me.grdStaff_DelMachine})
        Me.grdStaff.DataSource = Me.Mst_StaffBindingSource
        Me.grdStaff.Location = New System.Drawing.Point(12, 65)
        Me.grdStaff.MultiSelect = False
        Me.grdStaff.Name = "grdStaff"
        Me.grdStaff.RowTemplate.Height = 21
        Me.grdStaff.Size = New System.Drawing.Size(537, 330)
        Me.grdStaff.TabIndex = 20
        '
        'DsMstStaff
        '
        Me.DsMstStaff.DataSetName = "DsMstStaff"
        Me.DsMstStaff.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Mst_StaffTableAdapter
        '
        Me.Mst_StaffTableAdapter.ClearBeforeFill = True
        '
        'grpSearchCondition
        '
        Me.grpSearchCondition.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpSearchCondition.BackColor = System.Drawing.Color.Transparent
        Me.grpSearchCondition.Controls.Add(Me.chkSearchDel)
        Me.grpSearchCondition.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.grpSearchCondition.Location = New System.Drawing.Point(449, 12)
        Me.grpSearchCondition.Name = "grpSearchCondition"
        Me.grpSearchCondition.Size = New System.Drawing.Size(100, 47)
        Me.grpSearchCondition.TabIndex = 10
        Me.grpSearchCondition.TabStop = False
        Me.grpSearchCondition.Text = "検索条件"
        '
        'Mst_StaffBindingSource
        '
        Me.Mst_StaffBindingSource.DataMember = "Mst_Staff"
        Me.Mst_StaffBindingSource.DataSource = Me.DsMstStaff
        '
        'grdStaff_StaffCD
        '
        Me.grdStaff_StaffCD.DataPropertyName = "StaffCD"
        Me.grdStaff_StaffCD.HeaderText = "StaffCD"
        Me.grdStaff_StaffCD.Name = "grdStaff_StaffCD"
        Me.grdStaff_StaffCD.ReadOnly = True
        Me.grdStaff_StaffCD.Visible = False
        '
        'grdStaff_StaffName
        '
        Me.grdStaff_StaffName.DataPropertyName = "StaffName"
        Me.grdStaff_StaffName.HeaderText = "担当者"
        Me.grdStaff_StaffName.MaxInputLength = 64
        Me.grdStaff_StaffName.Name = "grdStaff_StaffName"
        Me.grdStaff_StaffName.Width = 120
        '
        'grdStaff_StaffNameKana
        '
        Me.grdStaff_StaffNameKana.DataPropertyName = "StaffNameKana"
        Me.grdStaff_StaffNameKana.HeaderText = "担当者 かな英数字"
        Me.grdStaff_StaffNameKana.MaxInputLength = 64
        Me.grdStaff_StaffNameKana.Name = "grdStaff_StaffNameKana"
        Me.grdStaff_StaffNameKana.Width = 150
        '
        'grdStaff_Sort
        '
        Me.grdStaff_Sort.DataPropertyName = "Sort"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.grdStaff_Sort.DefaultCellStyle = DataGridViewCellStyle1
        Me.grdStaff_Sort.HeaderText = "並び順"
        Me.grdStaff_Sort.MaxInputLength = 10
        Me.grdStaff_Sort.Name = "grdStaff_Sort"
        Me.grdStaff_Sort.Width = 65
        '
        'grdStaff_DelFlg
        '
        Me.grdStaff_DelFlg.DataPropertyName = "DelFlg"
        Me.grdStaff_DelFlg.HeaderText = "削除"
        Me.grdStaff_DelFlg.Name = "grdStaff_DelFlg"
        Me.grdStaff_DelFlg.Width = 55
        '
        'grdStaff_RegDate
        '
        Me.grdStaff_RegDate.DataPropertyName = "RegDate"
        Me.grdStaff_RegDate.HeaderText = "RegDate"
        Me.grdStaff_RegDate.Name = "grdStaff_RegDate"
        Me.grdStaff_RegDate.Visible = False
        '
        'grdStaff_RegMachine
        '
        Me.grdStaff_RegMachine.DataPropertyName = "RegMachine"
        Me.grdStaff_RegMachine.HeaderText = "RegMachine"
        Me.grdStaff_RegMachine.Name = "grdStaff_RegMachine"
        Me.grdStaff_RegMachine.Visible = False
        '
        'grdStaff_ChgDate
        '
        Me.grdStaff_ChgDate.DataPropertyName = "ChgDate"
        Me.grdStaff_ChgDate.HeaderText = "ChgDate"
        Me.grdStaff_ChgDate.Name = "grdStaff_ChgDate"
        Me.grdStaff_ChgDate.Visible = False
        '
        'grdStaff_ChgMachine
        '
        Me.grdStaff_ChgMachine.DataPropertyName = "ChgMachine"
        Me.grdStaff_ChgMachine.HeaderText = "ChgMachine"
        Me.grdStaff_ChgMachine.Name = "grdStaff_ChgMachine"
        Me.grdStaff_ChgMachine.Visible = False
        '
        'grdStaff_DelDate
        '
        Me.grdStaff_DelDate.DataPropertyName = "DelDate"
        Me.grdStaff_DelDate.HeaderText = "DelDate"
        Me.grdStaff_DelDate.Name = "grdStaff_DelDate"
        Me.grdStaff_DelDate.Visible = False
        '
        'grdStaff_DelMachine
        '
        Me.grdStaff_DelMachine.DataPropertyName = "DelMachine"
        Me.grdStaff_DelMachine.HeaderText = "DelMachine"
        Me.grdStaff_DelMachine.Name = "grdStaff_DelMachine"
        Me.grdStaff_DelMachine.Visible = False
        '
        'FrmStaff
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(561, 448)
        Me.Controls.Add(Me.grpSearchCondition)
        Me.Controls.Add(Me.btnReg)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.grdStaff)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(569, 400)
        Me.Name = "FrmStaff"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "担当者"
        CType(Me.grdStaff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstStaff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSearchCondition.ResumeLayout(False)
        Me.grpSearchCondition.PerformLayout()
        CType(Me.Mst_StaffBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnReg As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents chkSearchDel As System.Windows.Forms.CheckBox
    Friend WithEvents grdStaff As System.Windows.Forms.DataGridView
    Friend WithEvents DsMstStaff As solnetor.DsMstStaff
    Friend WithEvents Mst_StaffTableAdapter As solnetor.DsMstStaffTableAdapters.Mst_StaffTableAdapter
    Friend WithEvents grpSearchCondition As System.Windows.Forms.GroupBox
    Friend WithEvents Mst_StaffBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents grdStaff_StaffCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdStaff_StaffName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdStaff_StaffNameKana As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdStaff_Sort As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdStaff_DelFlg As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents grdStaff_RegDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdStaff_RegMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdStaff_ChgDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdStaff_ChgMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdStaff_DelDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdStaff_DelMachine As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
