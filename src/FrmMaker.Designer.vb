<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMaker
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMaker))
        Me.btnReg = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.chkSearchDel = New System.Windows.Forms.CheckBox()
        Me.grdMaker = New solnetor.ClsDataGridView()
        Me.Mst_MakerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsMstMaker = New solnetor.DsMstMaker()
        Me.Mst_MakerTableAdapter = New solnetor.DsMstMakerTableAdapters.Mst_MakerTableAdapter()
        Me.txtMakerNameKana = New System.Windows.Forms.TextBox()
        Me.lblMakerNameKana = New System.Windows.Forms.Label()
        Me.txtMakerName = New System.Windows.Forms.TextBox()
        Me.lblMakerName = New System.Windows.Forms.Label()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.grpSearchCondition = New System.Windows.Forms.GroupBox()
        Me.grdMaker_MakerCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdMaker_MakerName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdMaker_MakerNameKana = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdMaker_Sort = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdMaker_DelFlg = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.grdMaker_RegDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdMaker_RegMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdMaker_ChgDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdMaker_ChgMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdMaker_DelDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdMaker_DelMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.grdMaker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Mst_MakerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstMaker, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSearchCondition.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnReg
        '
        Me.btnReg.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnReg.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReg.Location = New System.Drawing.Point(12, 426)
        Me.btnReg.Name = "btnReg"
        Me.btnReg.Size = New System.Drawing.Size(75, 35)
        Me.btnReg.TabIndex = 60
        Me.btnReg.Text = "登録"
        Me.btnReg.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(655, 426)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 35)
        Me.btnClose.TabIndex = 70
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'chkSearchDel
        '
        Me.chkSearchDel.AutoSize = True
        Me.chkSearchDel.BackColor = System.Drawing.Color.Transparent
        Me.chkSearchDel.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chkSearchDel.Location = New System.Drawing.Point(501, 30)
        Me.chkSearchDel.Name = "chkSearchDel"
        Me.chkSearchDel.Size = New System.Drawing.Size(75, 20)
        Me.chkSearchDel.TabIndex = 30
        Me.chkSearchDel.Text = "削除済"
        Me.chkSearchDel.UseVisualStyleBackColor = False
        '
        'grdMaker
        '
        Me.grdMaker.AllowUserToDeleteRows = False
        Me.grdMaker.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdMaker.AutoGenerateColumns = False
        Me.grdMaker.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.grdMaker.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdMaker.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdMaker_MakerCD, Me.grdMaker_MakerName, Me.grdMaker_MakerNameKana, Me.grdMaker_Sort, Me.grdMaker_DelFlg, Me.grdMaker_RegDate, Me.grdMaker_RegMachine, Me.grdMaker_ChgDate, Me.grdMaker_ChgMachine, Me.grdMaker_DelDate, Me.grdMaker_DelMachine})
        Me.grdMaker.DataSource = Me.Mst_MakerBindingSource
        Me.grdMaker.Location = New System.Drawing.Point(12, 84)
        Me.grdMaker.MultiSelect = False
        Me.grdMaker.Name = "grdMaker"
        Me.grdMaker.RowTemplate.Height = 21
        Me.grdMaker.Size = New System.Drawing.Size(718, 336)
        Me.grdMaker.TabIndex = 50
        '
        'Mst_MakerBindingSource
        '
        Me.Mst_MakerBindingSource.DataMember = "Mst_Maker"
        Me.Mst_MakerBindingSource.DataSource = Me.DsMstMaker
        '
        'DsMstMaker
        '
        Me.DsMstMaker.DataSetName = "DsMstMaker"
        Me.DsMstMaker.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Mst_MakerTableAdapter
        '
        Me.Mst_MakerTableAdapter.ClearBeforeFill = True
        '
        'txtMakerNameKana
        '
        Me.txtMakerNameKana.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.txtMakerNameKana.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtMakerNameKana.Location = New System.Drawing.Point(345, 28)
        Me.txtMakerNameKana.MaxLength = 64
        Me.txtMakerNameKana.Name = "txtMakerNameKana"
        Me.txtMakerNameKana.Size = New System.Drawing.Size(150, 23)
        Me.txtMakerNameKana.TabIndex = 20
        '
        'lblMakerNameKana
        '
        Me.lblMakerNameKana.AutoSize = True
        Me.lblMakerNameKana.BackColor = System.Drawing.Color.Transparent
        Me.lblMakerNameKana.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.lblMakerNameKana.Location = New System.Drawing.Point(240, 31)
        Me.lblMakerNameKana.Name = "lblMakerNameKana"
        Me.lblMakerNameKana.Size = New System.Drawing.Size(99, 16)
        Me.lblMakerNameKana.TabIndex = 60
        Me.lblMakerNameKana.Text = "メーカー名かな"
        '
        'txtMakerName
        '
        Me.txtMakerName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.txtMakerName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtMakerName.Location = New System.Drawing.Point(84, 28)
        Me.txtMakerName.MaxLength = 64
        Me.txtMakerName.Name = "txtMakerName"
        Me.txtMakerName.Size = New System.Drawing.Size(150, 23)
        Me.txtMakerName.TabIndex = 10
        '
        'lblMakerName
        '
        Me.lblMakerName.AutoSize = True
        Me.lblMakerName.BackColor = System.Drawing.Color.Transparent
        Me.lblMakerName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.lblMakerName.Location = New System.Drawing.Point(6, 31)
        Me.lblMakerName.Name = "lblMakerName"
        Me.lblMakerName.Size = New System.Drawing.Size(72, 16)
        Me.lblMakerName.TabIndex = 59
        Me.lblMakerName.Text = "メーカー名"
        '
        'btnSearch
        '
        Me.btnSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnSearch.BackColor = System.Drawing.SystemColors.Control
        Me.btnSearch.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSearch.Location = New System.Drawing.Point(637, 22)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 35)
        Me.btnSearch.TabIndex = 40
        Me.btnSearch.Text = "検索"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'grpSearchCondition
        '
        Me.grpSearchCondition.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpSearchCondition.BackColor = System.Drawing.Color.Transparent
        Me.grpSearchCondition.Controls.Add(Me.lblMakerName)
        Me.grpSearchCondition.Controls.Add(Me.btnSearch)
        Me.grpSearchCondition.Controls.Add(Me.chkSearchDel)
        Me.grpSearchCondition.Controls.Add(Me.txtMakerNameKana)
        Me.grpSearchCondition.Controls.Add(Me.txtMakerName)
        Me.grpSearchCondition.Controls.Add(Me.lblMakerNameKana)
        Me.grpSearchCondition.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.grpSearchCondition.Location = New System.Drawing.Point(12, 12)
        Me.grpSearchCondition.Name = "grpSearchCondition"
        Me.grpSearchCondition.Size = New System.Drawing.Size(718, 66)
        Me.grpSearchCondition.TabIndex = 10
        Me.grpSearchCondition.TabStop = False
        Me.grpSearchCondition.Text = "検索条件"
        '
        'grdMaker_MakerCD
        '
        Me.grdMaker_MakerCD.DataPropertyName = "MakerCD"
        Me.grdMaker_MakerCD.HeaderText = "MakerCD"
        Me.grdMaker_MakerCD.Name = "grdMaker_MakerCD"
        Me.grdMaker_MakerCD.ReadOnly = True
        Me.grdMaker_MakerCD.Visible = False
        '
        'grdMaker_MakerName
        '
        Me.grdMaker_MakerName.DataPropertyName = "MakerName"
        Me.grdMaker_MakerName.HeaderText = "メーカー名"
        Me.grdMaker_MakerName.MaxInputLength = 64
        Me.grdMaker_MakerName.Name = "grdMaker_MakerName"
        Me.grdMaker_MakerName.Width = 120
        '
        'grdMaker_MakerNameKana
        '
        Me.grdMaker_MakerNameKana.DataPropertyName = "MakerNameKana"
        Me.grdMaker_MakerNameKana.HeaderText = "メーカー名 かな英数字"
        Me.grdMaker_MakerNameKana.MaxInputLength = 64
        Me.grdMaker_MakerNameKana.Name = "grdMaker_MakerNameKana"
        Me.grdMaker_MakerNameKana.Width = 150
        '
        'grdMaker_Sort
        '
        Me.grdMaker_Sort.DataPropertyName = "Sort"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.grdMaker_Sort.DefaultCellStyle = DataGridViewCellStyle1
        Me.grdMaker_Sort.HeaderText = "並び順"
        Me.grdMaker_Sort.MaxInputLength = 100
        Me.grdMaker_Sort.Name = "grdMaker_Sort"
        Me.grdMaker_Sort.Visible = False
        Me.grdMaker_Sort.Width = 65
        '
        'grdMaker_DelFlg
        '
        Me.grdMaker_DelFlg.DataPropertyName = "DelFlg"
        Me.grdMaker_DelFlg.HeaderText = "削除"
        Me.grdMaker_DelFlg.Name = "grdMaker_DelFlg"
        Me.grdMaker_DelFlg.Width = 50
        '
        'grdMaker_RegDate
        '
        Me.grdMaker_RegDate.DataPropertyName = "RegDate"
        Me.grdMaker_RegDate.HeaderText = "RegDate"
        Me.grdMaker_RegDate.Name = "grdMaker_RegDate"
        Me.grdMaker_RegDate.Visible = False
        '
        'grdMaker_RegMachine
        '
        Me.grdMaker_RegMachine.DataPropertyName = "RegMachine"
        Me.grdMaker_RegMachine.HeaderText = "RegMachine"
        Me.grdMaker_RegMachine.Name = "grdMaker_RegMachine"
        Me.grdMaker_RegMachine.Visible = False
        '
        'grdMaker_ChgDate
        '
        Me.grdMaker_ChgDate.DataPropertyName = "ChgDate"
        Me.grdMaker_ChgDate.HeaderText = "ChgDate"
        Me.grdMaker_ChgDate.Name = "grdMaker_ChgDate"
        Me.grdMaker_ChgDate.Visible = False
        '
        'grdMaker_ChgMachine
        '
        Me.grdMaker_ChgMachine.DataPropertyName = "ChgMachine"
        Me.grdMaker_ChgMachine.HeaderText = "ChgMachine"
        Me.grdMaker_ChgMachine.Name = "grdMaker_ChgMachine"
        Me.grdMaker_ChgMachine.Visible = False
        '
        'grdMaker_DelDate
        '
        Me.grdMaker_DelDate.DataPropertyName = "DelDate"
        Me.grdMaker_DelDate.HeaderText = "DelDate"
        Me.grdMaker_DelDate.Name = "grdMaker_DelDate"
        Me.grdMaker_DelDate.Visible = False
        '
        'grdMaker_DelMachine
        '
        Me.grdMaker_DelMachine.DataPropertyName = "DelMachine"
        Me.grdMaker_DelMachine.HeaderText = "DelMachine"
        Me.grdMaker_DelMachine.Name = "grdMaker_DelMachine"
        Me.grdMaker_DelMachine.Visible = False
        '
        'FrmMaker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(742, 473)
        Me.Controls.Add(Me.grpSearchCondition)
        Me.Controls.Add(Me.btnReg)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.grdMaker)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(750, 475)
        Me.Name = "FrmMaker"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "メーカー"
        CType(Me.grdMaker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Mst_MakerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstMaker, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSearchCondition.ResumeLayout(False)
        Me.grpSearchCondition.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnReg As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents chkSearchDel As System.Windows.Forms.CheckBox
    Friend WithEvents grdMaker As System.Windows.Forms.DataGridView
    Friend WithEvents DsMstMaker As solnetor.DsMstMaker
    Friend WithEvents Mst_MakerTableAdapter As solnetor.DsMstMakerTableAdapters.Mst_MakerTableAdapter
    Friend WithEvents txtMakerNameKana As System.Windows.Forms.TextBox
    Friend WithEvents lblMakerNameKana As System.Windows.Forms.Label
    Friend WithEvents txtMakerName As System.Windows.Forms.TextBox
    Friend WithEvents lblMakerName As System.Windows.Forms.Label
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents grpSearchCondition As System.Windows.Forms.GroupBox
    Friend WithEvents Mst_MakerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents grdMaker_MakerCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdMaker_MakerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdMaker_MakerNameKana As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdMaker_Sort As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdMaker_DelFlg As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents grdMaker_RegDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdMaker_RegMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdMaker_ChgDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdMaker_ChgMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdMaker_DelDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdMaker_DelMachine As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
