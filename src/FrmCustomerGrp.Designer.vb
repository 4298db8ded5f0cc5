<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCustomerGrp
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
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCustomerGrp))
        Me.chkSearchDel = New System.Windows.Forms.CheckBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnReg = New System.Windows.Forms.Button
        Me.grdCustomerGrp = New solnetor.ClsDataGridView()
        Me.DsMstCustomerGrp = New solnetor.DsMstCustomerGrp
        Me.Mst_CustomerGrpTableAdapter = New solnetor.DsMstCustomerGrpTableAdapters.Mst_CustomerGrpTableAdapter
        Me.grpSearchCondition = New System.Windows.Forms.GroupBox
        Me.Mst_CustomerGrpBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.grdCustomerGrp_CustomerGrpCD = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdCustomerGrp_CustomerGrpName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdCustomerGrp_Sort = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdCustomerGrp_DelFlg = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.grdCustomerGrp_RegDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdCustomerGrp_RegMachine = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdCustomerGrp_ChgDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdCustomerGrp_ChgMachine = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdCustomerGrp_DelDate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grdCustomerGrp_DelMachine = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.grdCustomerGrp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstCustomerGrp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSearchCondition.SuspendLayout()
        CType(Me.Mst_CustomerGrpBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'chkSearchDel
        '
        Me.chkSearchDel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.chkSearchDel.AutoSize = True
        Me.chkSearchDel.BackColor = System.Drawing.Color.Transparent
        Me.chkSearchDel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkSearchDel.Location = New System.Drawing.Point(20, 22)
        Me.chkSearchDel.Name = "chkSearchDel"
        Me.chkSearchDel.Size = New System.Drawing.Size(75, 20)
        Me.chkSearchDel.TabIndex = 10
        Me.chkSearchDel.Text = "削除済"
        Me.chkSearchDel.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(325, 401)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 35)
        Me.btnClose.TabIndex = 40
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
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
        'grdCustomerGrp
        '
        Me.grdCustomerGrp.AllowUserToDeleteRows = False
        Me.grdCustomerGrp.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdCustomerGrp.AutoGenerateColumns = False
        Me.grdCustomerGrp.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.grdCustomerGrp.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdCustomerGrp.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdCustomerGrp_CustomerGrpCD, Me.grdCustomerGrp_CustomerGrpName, Me.grdCustomerGrp_Sort, Me.grdCustomerGrp_DelFlg, Me.grdCustomerGrp_RegDate, Me.grdCustomerGrp_RegMachine, Me.grdCustomerGrp_ChgDate, Me.grdCustomerGrp_ChgMachine, Me.grdCustomerGrp_DelDate, Me.grdCustomerGrp_DelMachine})
        Me.grdCustomerGrp.DataSource = Me.Mst_CustomerGrpBindingSource
        Me.grdCustomerGrp.Location = New System.Drawing.Point(12, 65)
        Me.grdCustomerGrp.MultiSelect = False
        Me.grdCustomerGrp.Name = "grdCustomerGrp"
        Me.grdCustomerGrp.RowTemplate.Height = 21
        Me.grdCustomerGrp.Size = New System.Drawing.Size(388, 330)
        Me.grdCustomerGrp.TabIndex = 20
        '
        'DsMstCustomerGrp
        '
        Me.DsMstCustomerGrp.DataSetName = "DsMstCustomerGrp"
        Me.DsMstCustomerGrp.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Mst_CustomerGrpTableAdapter
        '
        Me.Mst_CustomerGrpTableAdapter.ClearBeforeFill = True
        '
        'grpSearchCondition
        '
        Me.grpSearchCondition.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpSearchCondition.BackColor = System.Drawing.Color.Transparent
        Me.grpSearchCondition.Controls.Add(Me.chkSearchDel)
        Me.grpSearchCondition.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.grpSearchCondition.Location = New System.Drawing.Point(299, 12)
        Me.grpSearchCondition.Name = "grpSearchCondition"
        Me.grpSearchCondition.Size = New System.Drawing.Size(101, 47)
        Me.grpSearchCondition.TabIndex = 10
        Me.grpSearchCondition.TabStop = False
        Me.grpSearchCondition.Text = "検索条件"
        '
        'Mst_CustomerGrpBindingSource
        '
        Me.Mst_CustomerGrpBindingSource.DataMember = "Mst_CustomerGrp"
        Me.Mst_CustomerGrpBindingSource.DataSource = Me.DsMstCustomerGrp
        '
        'grdCustomerGrp_CustomerGrpCD
        '
        Me.grdCustomerGrp_CustomerGrpCD.DataPropertyName = "CustomerGrpCD"
        Me.grdCustomerGrp_CustomerGrpCD.HeaderText = "CustomerGrpCD"
        Me.grdCustomerGrp_CustomerGrpCD.Name = "grdCustomerGrp_CustomerGrpCD"
        Me.grdCustomerGrp_CustomerGrpCD.Visible = False
        '
        'grdCustomerGrp_CustomerGrpName
        '
        Me.grdCustomerGrp_CustomerGrpName.DataPropertyName = "CustomerGrpName"
        Me.grdCustomerGrp_CustomerGrpName.HeaderText = "得意先区分名"
        Me.grdCustomerGrp_CustomerGrpName.MaxInputLength = 64
        Me.grdCustomerGrp_CustomerGrpName.Name = "grdCustomerGrp_CustomerGrpName"
        Me.grdCustomerGrp_CustomerGrpName.Width = 120
        '
        'grdCustomerGrp_Sort
        '
        Me.grdCustomerGrp_Sort.DataPropertyName = "Sort"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.grdCustomerGrp_Sort.DefaultCellStyle = DataGridViewCellStyle3
        Me.grdCustomerGrp_Sort.HeaderText = "並び順"
        Me.grdCustomerGrp_Sort.MaxInputLength = 10
        Me.grdCustomerGrp_Sort.Name = "grdCustomerGrp_Sort"
        Me.grdCustomerGrp_Sort.Width = 65
        '
        'grdCustomerGrp_DelFlg
        '
        Me.grdCustomerGrp_DelFlg.DataPropertyName = "DelFlg"
        Me.grdCustomerGrp_DelFlg.HeaderText = "削除"
        Me.grdCustomerGrp_DelFlg.Name = "grdCustomerGrp_DelFlg"
        Me.grdCustomerGrp_DelFlg.Width = 55
        '
        'grdCustomerGrp_RegDate
        '
        Me.grdCustomerGrp_RegDate.DataPropertyName = "RegDate"
        Me.grdCustomerGrp_RegDate.HeaderText = "RegDate"
        Me.grdCustomerGrp_RegDate.Name = "grdCustomerGrp_RegDate"
        Me.grdCustomerGrp_RegDate.Visible = False
        '
        'grdCustomerGrp_RegMachine
        '
        Me.grdCustomerGrp_RegMachine.DataPropertyName = "RegMachine"
        Me.grdCustomerGrp_RegMachine.HeaderText = "RegMachine"
        Me.grdCustomerGrp_RegMachine.Name = "grdCustomerGrp_RegMachine"
        Me.grdCustomerGrp_RegMachine.Visible = False
        '
        'grdCustomerGrp_ChgDate
        '
        Me.grdCustomerGrp_ChgDate.DataPropertyName = "ChgDate"
        Me.grdCustomerGrp_ChgDate.HeaderText = "ChgDate"
        Me.grdCustomerGrp_ChgDate.Name = "grdCustomerGrp_ChgDate"
        Me.grdCustomerGrp_ChgDate.Visible = False
        '
        'grdCustomerGrp_ChgMachine
        '
        Me.grdCustomerGrp_ChgMachine.DataPropertyName = "ChgMachine"
        Me.grdCustomerGrp_ChgMachine.HeaderText = "ChgMachine"
        Me.grdCustomerGrp_ChgMachine.Name = "grdCustomerGrp_ChgMachine"
        Me.grdCustomerGrp_ChgMachine.Visible = False
        '
        'grdCustomerGrp_DelDate
        '
        Me.grdCustomerGrp_DelDate.DataPropertyName = "DelDate"
        Me.grdCustomerGrp_DelDate.HeaderText = "DelDate"
        Me.grdCustomerGrp_DelDate.Name = "grdCustomerGrp_DelDate"
        Me.grdCustomerGrp_DelDate.Visible = False
        '
        'grdCustomerGrp_DelMachine
        '
        Me.grdCustomerGrp_DelMachine.DataPropertyName = "DelMachine"
        Me.grdCustomerGrp_DelMachine.HeaderText = "DelMachine"
        Me.grdCustomerGrp_DelMachine.Name = "grdCustomerGrp_DelMachine"
        Me.grdCustomerGrp_DelMachine.Visible = False
        '
        'FrmCustomerGrp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(412, 448)
        Me.Controls.Add(Me.grpSearchCondition)
        Me.Controls.Add(Me.btnReg)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.grdCustomerGrp)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(420, 400)
        Me.Name = "FrmCustomerGrp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "得意先区分"
        CType(Me.grdCustomerGrp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstCustomerGrp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSearchCondition.ResumeLayout(False)
        Me.grpSearchCondition.PerformLayout()
        CType(Me.Mst_CustomerGrpBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grdCustomerGrp As System.Windows.Forms.DataGridView
    Friend WithEvents DsMstCustomerGrp As solnetor.DsMstCustomerGrp
    Friend WithEvents Mst_CustomerGrpTableAdapter As solnetor.DsMstCustomerGrpTableAdapters.Mst_CustomerGrpTableAdapter
    Friend WithEvents chkSearchDel As System.Windows.Forms.CheckBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnReg As System.Windows.Forms.Button
    Friend WithEvents grpSearchCondition As System.Windows.Forms.GroupBox
    Friend WithEvents Mst_CustomerGrpBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents grdCustomerGrp_CustomerGrpCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomerGrp_CustomerGrpName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomerGrp_Sort As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomerGrp_DelFlg As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents grdCustomerGrp_RegDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomerGrp_RegMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomerGrp_ChgDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomerGrp_ChgMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomerGrp_DelDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomerGrp_DelMachine As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
