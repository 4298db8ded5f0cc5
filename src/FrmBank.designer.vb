<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmBank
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmBank))
        Me.DsMstBank = New solnetor.DsMstBank()
        Me.btnReg = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.chkSearchDel = New System.Windows.Forms.CheckBox()
        Me.grdBank = New solnetor.ClsDataGridView()
        Me.Mst_BankTableAdapter = New solnetor.DsMstBankTableAdapters.Mst_BankTableAdapter()
        Me.lblNote = New System.Windows.Forms.Label()
        Me.grpSearchCondition = New System.Windows.Forms.GroupBox()
        Me.Mst_BankBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.grdBank_BankCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdBank_BankName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdBank_BranchName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdBank_AccountType = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdBank_AccountNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdBank_AccountName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdBank_Sort = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdBank_DelFlg = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.grdBank_RegDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdBank_RegMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdBank_ChgDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdBank_ChgMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdBank_DelDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdBank_DelMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DsMstBank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdBank, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSearchCondition.SuspendLayout()
        CType(Me.Mst_BankBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DsMstBank
        '
        Me.DsMstBank.DataSetName = "DsMstBank"
        Me.DsMstBank.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.btnClose.Location = New System.Drawing.Point(585, 401)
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
        Me.chkSearchDel.Location = New System.Drawing.Point(22, 22)
        Me.chkSearchDel.Name = "chkSearchDel"
        Me.chkSearchDel.Size = New System.Drawing.Size(75, 20)
        Me.chkSearchDel.TabIndex = 10
        Me.chkSearchDel.Text = "削除済"
        Me.chkSearchDel.UseVisualStyleBackColor = False
        '
        'grdBank
        '
        Me.grdBank.AllowUserToDeleteRows = False
        Me.grdBank.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdBank.AutoGenerateColumns = False
        Me.grdBank.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.grdBank.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdBank.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdBank_BankCD, Me.grdBank_BankName, Me.grdBank_BranchName, Me.grdBank_AccountType, Me.grdBank_AccountNo, Me.grdBank_AccountName, Me.grdBank_Sort, Me.grdBank_DelFlg, Me.grdBank_RegDate, Me.grdBank_RegMachine, Me.grdBank_ChgDate, Me.grdBank_ChgMachine, Me.grdBank_DelDate, Me.grdBank_DelMachine})
        Me.grdBank.DataSource = Me.Mst_BankBindingSource
        Me.grdBank.Location = New System.Drawing.Point(12, 68)
        Me.grdBank.MultiSelect = False
        Me.grdBank.Name = "grdBank"
        Me.grdBank.RowTemplate.Height = 21
        Me.grdBank.Size = New System.Drawing.Size(648, 327)
        Me.grdBank.TabIndex = 20
        '
        'Mst_BankTableAdapter
        '
        Me.Mst_BankTableAdapter.ClearBeforeFill = True
        '
        'lblNote
        '
        Me.lblNote.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblNote.AutoSize = True
        Me.lblNote.BackColor = System.Drawing.Color.Transparent
        Me.lblNote.Location = New System.Drawing.Point(369, 398)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(178, 12)
        Me.lblNote.TabIndex = 57
        Me.lblNote.Text = "※請求書の振込先に記載されます。"
        '
        'grpSearchCondition
        '
        Me.grpSearchCondition.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpSearchCondition.BackColor = System.Drawing.Color.Transparent
        Me.grpSearchCondition.Controls.Add(Me.chkSearchDel)
        Me.grpSearchCondition.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grpSearchCondition.Location = New System.Drawing.Point(557, 12)
        Me.grpSearchCondition.Name = "grpSearchCondition"
        Me.grpSearchCondition.Size = New System.Drawing.Size(103, 50)
        Me.grpSearchCondition.TabIndex = 10
        Me.grpSearchCondition.TabStop = False
        Me.grpSearchCondition.Text = "検索条件"
        '
        'Mst_BankBindingSource
        '
        Me.Mst_BankBindingSource.DataMember = "Mst_Bank"
        Me.Mst_BankBindingSource.DataSource = Me.DsMstBank
        '
        'grdBank_BankCD
        '
        Me.grdBank_BankCD.DataPropertyName = "BankCD"
        Me.grdBank_BankCD.HeaderText = "BankCD"
        Me.grdBank_BankCD.Name = "grdBank_BankCD"
        Me.grdBank_BankCD.ReadOnly = True
        Me.grdBank_BankCD.Visible = False
        '
        'grdBank_BankName
        '
        Me.grdBank_BankName.DataPropertyName = "BankName"
        Me.grdBank_BankName.HeaderText = "銀行名"
        Me.grdBank_BankName.MaxInputLength = 32
        Me.grdBank_BankName.Name = "grdBank_BankName"
        Me.grdBank_BankName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'grdBank_BranchName
        '
        Me.grdBank_BranchName.DataPropertyName = "BranchName"
        Me.grdBank_BranchName.HeaderText = "支店名"
        Me.grdBank_BranchName.MaxInputLength = 32
        Me.grdBank_BranchName.Name = "grdBank_BranchName"
        Me.grdBank_BranchName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'grdBank_AccountType
        '
        Me.grdBank_AccountType.DataPropertyName = "AccountType"
        Me.grdBank_AccountType.HeaderText = "当座/普通"
        Me.grdBank_AccountType.MaxInputLength = 4
        Me.grdBank_AccountType.Name = "grdBank_AccountType"
        Me.grdBank_AccountType.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdBank_AccountType.Width = 70
        '
        'grdBank_AccountNo
        '
        Me.grdBank_AccountNo.DataPropertyName = "AccountNo"
        Me.grdBank_AccountNo.HeaderText = "口座番号"
        Me.grdBank_AccountNo.MaxInputLength = 16
        Me.grdBank_AccountNo.Name = "grdBank_AccountNo"
        Me.grdBank_AccountNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdBank_AccountNo.Width = 80
        '
        'grdBank_AccountName
        '
        Me.grdBank_AccountName.DataPropertyName = "AccountName"
        Me.grdBank_AccountName.HeaderText = "口座名義"
        Me.grdBank_AccountName.MaxInputLength = 16
        Me.grdBank_AccountName.Name = "grdBank_AccountName"
        Me.grdBank_AccountName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdBank_AccountName.Width = 80
        '
        'grdBank_Sort
        '
        Me.grdBank_Sort.DataPropertyName = "Sort"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.grdBank_Sort.DefaultCellStyle = DataGridViewCellStyle2
        Me.grdBank_Sort.HeaderText = "並び順"
        Me.grdBank_Sort.MaxInputLength = 10
        Me.grdBank_Sort.Name = "grdBank_Sort"
        Me.grdBank_Sort.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.grdBank_Sort.Width = 60
        '
        'grdBank_DelFlg
        '
        Me.grdBank_DelFlg.DataPropertyName = "DelFlg"
        Me.grdBank_DelFlg.HeaderText = "削除"
        Me.grdBank_DelFlg.Name = "grdBank_DelFlg"
        Me.grdBank_DelFlg.Width = 55
        '
        'grdBank_RegDate
        '
        Me.grdBank_RegDate.DataPropertyName = "RegDate"
        Me.grdBank_RegDate.HeaderText = "RegDate"
        Me.grdBank_RegDate.Name = "grdBank_RegDate"
        Me.grdBank_RegDate.Visible = False
        '
        'grdBank_RegMachine
        '
        Me.grdBank_RegMachine.DataPropertyName = "RegMachine"
        Me.grdBank_RegMachine.HeaderText = "RegMachine"
        Me.grdBank_RegMachine.Name = "grdBank_RegMachine"
        Me.grdBank_RegMachine.Visible = False
        '
        'grdBank_ChgDate
        '
        Me.grdBank_ChgDate.DataPropertyName = "ChgDate"
        Me.grdBank_ChgDate.HeaderText = "ChgDate"
        Me.grdBank_ChgDate.Name = "grdBank_ChgDate"
        Me.grdBank_ChgDate.Visible = False
        '
        'grdBank_ChgMachine
        '
        Me.grdBank_ChgMachine.DataPropertyName = "ChgMachine"
        Me.grdBank_ChgMachine.HeaderText = "ChgMachine"
        Me.grdBank_ChgMachine.Name = "grdBank_ChgMachine"
        Me.grdBank_ChgMachine.Visible = False
        '
        'grdBank_DelDate
        '
        Me.grdBank_DelDate.DataPropertyName = "DelDate"
        Me.grdBank_DelDate.HeaderText = "DelDate"
        Me.grdBank_DelDate.Name = "grdBank_DelDate"
        Me.grdBank_DelDate.Visible = False
        '
        'grdBank_DelMachine
        '
        Me.grdBank_DelMachine.DataPropertyName = "DelMachine"
        Me.grdBank_DelMachine.HeaderText = "DelMachine"
        Me.grdBank_DelMachine.Name = "grdBank_DelMachine"
        Me.grdBank_DelMachine.Visible = False
        '
        'FrmBank
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(672, 448)
        Me.Controls.Add(Me.grpSearchCondition)
        Me.Controls.Add(Me.lblNote)
        Me.Controls.Add(Me.btnReg)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.grdBank)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(680, 450)
        Me.Name = "FrmBank"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "銀行"
        CType(Me.DsMstBank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdBank, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSearchCondition.ResumeLayout(False)
        Me.grpSearchCondition.PerformLayout()
        CType(Me.Mst_BankBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DsMstBank As solnetor.DsMstBank
    Friend WithEvents btnReg As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents chkSearchDel As System.Windows.Forms.CheckBox
    Friend WithEvents grdBank As System.Windows.Forms.DataGridView
    Friend WithEvents Mst_BankTableAdapter As solnetor.DsMstBankTableAdapters.Mst_BankTableAdapter
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents grpSearchCondition As System.Windows.Forms.GroupBox
    Friend WithEvents Mst_BankBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents grdBank_BankCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdBank_BankName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdBank_BranchName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdBank_AccountType As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdBank_AccountNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdBank_AccountName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdBank_Sort As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdBank_DelFlg As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents grdBank_RegDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdBank_RegMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdBank_ChgDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdBank_ChgMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdBank_DelDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdBank_DelMachine As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
