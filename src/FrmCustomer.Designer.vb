<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCustomer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCustomer))
        Me.btnReg = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.chkSearchDel = New System.Windows.Forms.CheckBox()
        Me.grdCustomer = New solnetor.ClsDataGridView()
        Me.DsMstCustomer = New solnetor.DsMstCustomer()
        Me.Mst_CustomerTableAdapter = New solnetor.DsMstCustomerTableAdapters.Mst_CustomerTableAdapter()
        Me.DsMstCustomerGrp = New solnetor.DsMstCustomerGrp()
        Me.CustomerGrp_SelectTableAdapter = New solnetor.DsMstCustomerGrpTableAdapters.CustomerGrp_SelectTableAdapter()
        Me.grpSearchCondition = New System.Windows.Forms.GroupBox()
        Me.Mst_CustomerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.grdCustomer_CustomerCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCustomer_CustomerName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCustomer_CustomerNameKana = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCustomer_Honorific = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCustomer_ZipCD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCustomer_Address = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCustomer_Building = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCustomer_Tel = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCustomer_Fax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCustomer_CustomerGrpCD = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.grdCustomer_ClosingDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCustomer_CopyPrintFlg = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.grdCustomer_DelFlg = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.grdCustomer_RegDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCustomer_RegMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCustomer_ChgDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCustomer_ChgMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCustomer_DelDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdCustomer_DelMachine = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.grdCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsMstCustomerGrp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSearchCondition.SuspendLayout()
        CType(Me.Mst_CustomerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'btnPrint
        '
        Me.btnPrint.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnPrint.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(93, 401)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 35)
        Me.btnPrint.TabIndex = 40
        Me.btnPrint.Text = "印刷"
        Me.btnPrint.UseVisualStyleBackColor = True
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
        'grdCustomer
        '
        Me.grdCustomer.AllowUserToDeleteRows = False
        Me.grdCustomer.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdCustomer.AutoGenerateColumns = False
        Me.grdCustomer.ClipboardCopyMode = System.Windows.Forms.DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText
        Me.grdCustomer.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdCustomer.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdCustomer_CustomerCD, Me.grdCustomer_CustomerName, Me.grdCustomer_CustomerNameKana, Me.grdCustomer_Honorific, Me.grdCustomer_ZipCD, Me.grdCustomer_Address, Me.grdCustomer_Building, Me.grdCustomer_Tel, Me.grdCustomer_Fax, Me.grdCustomer_CustomerGrpCD, Me.grdCustomer_ClosingDate, Me.grdCustomer_CopyPrintFlg, Me.grdCustomer_DelFlg, Me.grdCustomer_RegDate, Me.grdCustomer_RegMachine, Me.grdCustomer_ChgDate, Me.grdCustomer_ChgMachine, Me.grdCustomer_DelDate, Me.grdCustomer_DelMachine})
        Me.grdCustomer.DataSource = Me.Mst_CustomerBindingSource
        Me.grdCustomer.Location = New System.Drawing.Point(12, 65)
        Me.grdCustomer.MultiSelect = False
        Me.grdCustomer.Name = "grdCustomer"
        Me.grdCustomer.RowTemplate.Height = 21
        Me.grdCustomer.Size = New System.Drawing.Size(976, 330)
        Me.grdCustomer.TabIndex = 20
        '
        'DsMstCustomer
        '
        Me.DsMstCustomer.DataSetName = "DsMstCustomer"
        Me.DsMstCustomer.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Mst_CustomerTableAdapter
        '
        Me.Mst_CustomerTableAdapter.ClearBeforeFill = True
        '
        'DsMstCustomerGrp
        '
        Me.DsMstCustomerGrp.DataSetName = "DsMstCustomerGrp"
        Me.DsMstCustomerGrp.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CustomerGrp_SelectTableAdapter
        '
        Me.CustomerGrp_SelectTableAdapter.ClearBeforeFill = True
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
        'Mst_CustomerBindingSource
        '
        Me.Mst_CustomerBindingSource.DataMember = "Mst_Customer"
        Me.Mst_CustomerBindingSource.DataSource = Me.DsMstCustomer
        '
        'grdCustomer_CustomerCD
        '
        Me.grdCustomer_CustomerCD.DataPropertyName = "CustomerCD"
        Me.grdCustomer_CustomerCD.HeaderText = "CustomerCD"
        Me.grdCustomer_CustomerCD.Name = "grdCustomer_CustomerCD"
        Me.grdCustomer_CustomerCD.ReadOnly = True
        Me.grdCustomer_CustomerCD.Visible = False
        '
        'grdCustomer_CustomerName
        '
        Me.grdCustomer_CustomerName.DataPropertyName = "CustomerName"
        Me.grdCustomer_CustomerName.HeaderText = "得意先名"
        Me.grdCustomer_CustomerName.MaxInputLength = 128
        Me.grdCustomer_CustomerName.Name = "grdCustomer_CustomerName"
        Me.grdCustomer_CustomerName.Width = 150
        '
        'grdCustomer_CustomerNameKana
        '
        Me.grdCustomer_CustomerNameKana.DataPropertyName = "CustomerNameKana"
        Me.grdCustomer_CustomerNameKana.HeaderText = "得意先名 かな英数字"
        Me.grdCustomer_CustomerNameKana.MaxInputLength = 128
        Me.grdCustomer_CustomerNameKana.Name = "grdCustomer_CustomerNameKana"
        Me.grdCustomer_CustomerNameKana.Width = 150
        '
        'grdCustomer_Honorific
        '
        Me.grdCustomer_Honorific.DataPropertyName = "Honorific"
        Me.grdCustomer_Honorific.HeaderText = "敬称"
        Me.grdCustomer_Honorific.MaxInputLength = 8
        Me.grdCustomer_Honorific.Name = "grdCustomer_Honorific"
        Me.grdCustomer_Honorific.Width = 50
        '
        'grdCustomer_ZipCD
        '
        Me.grdCustomer_ZipCD.DataPropertyName = "ZipCD"
        Me.grdCustomer_ZipCD.HeaderText = "郵便番号"
        Me.grdCustomer_ZipCD.MaxInputLength = 8
        Me.grdCustomer_ZipCD.Name = "grdCustomer_ZipCD"
        Me.grdCustomer_ZipCD.Width = 80
        '
        'grdCustomer_Address
        '
        Me.grdCustomer_Address.DataPropertyName = "Address"
        Me.grdCustomer_Address.HeaderText = "住所"
        Me.grdCustomer_Address.MaxInputLength = 128
        Me.grdCustomer_Address.Name = "grdCustomer_Address"
        Me.grdCustomer_Address.Width = 200
        '
        'grdCustomer_Building
        '
        Me.grdCustomer_Building.DataPropertyName = "Building"
        Me.grdCustomer_Building.HeaderText = "ビル名"
        Me.grdCustomer_Building.MaxInputLength = 128
        Me.grdCustomer_Building.Name = "grdCustomer_Building"
        Me.grdCustomer_Building.Width = 120
        '
        'grdCustomer_Tel
        '
        Me.grdCustomer_Tel.DataPropertyName = "Tel"
        Me.grdCustomer_Tel.HeaderText = "TEL"
        Me.grdCustomer_Tel.MaxInputLength = 32
        Me.grdCustomer_Tel.Name = "grdCustomer_Tel"
        '
        'grdCustomer_Fax
        '
        Me.grdCustomer_Fax.DataPropertyName = "Fax"
        Me.grdCustomer_Fax.HeaderText = "FAX"
        Me.grdCustomer_Fax.MaxInputLength = 32
        Me.grdCustomer_Fax.Name = "grdCustomer_Fax"
        '
        'grdCustomer_CustomerGrpCD
        '
        Me.grdCustomer_CustomerGrpCD.DataPropertyName = "CustomerGrpCD"
        Me.grdCustomer_CustomerGrpCD.DataSource = Me.DsMstCustomerGrp.CustomerGrp_Select
        Me.grdCustomer_CustomerGrpCD.DisplayMember = "CustomerGrpName"
        Me.grdCustomer_CustomerGrpCD.HeaderText = "得意先区分"
        Me.grdCustomer_CustomerGrpCD.Name = "grdCustomer_CustomerGrpCD"
        Me.grdCustomer_CustomerGrpCD.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.grdCustomer_CustomerGrpCD.ValueMember = "CustomerGrpCD"
        '
        'grdCustomer_ClosingDate
        '
        Me.grdCustomer_ClosingDate.DataPropertyName = "ClosingDate"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.grdCustomer_ClosingDate.DefaultCellStyle = DataGridViewCellStyle1
        Me.grdCustomer_ClosingDate.HeaderText = "締日"
        Me.grdCustomer_ClosingDate.MaxInputLength = 2
        Me.grdCustomer_ClosingDate.Name = "grdCustomer_ClosingDate"
        Me.grdCustomer_ClosingDate.Width = 50
        '
        'grdCustomer_CopyPrintFlg
        '
        Me.grdCustomer_CopyPrintFlg.DataPropertyName = "CopyPrintFlg"
        Me.grdCustomer_CopyPrintFlg.HeaderText = "請求書控"
        Me.grdCustomer_CopyPrintFlg.Name = "grdCustomer_CopyPrintFlg"
        Me.grdCustomer_CopyPrintFlg.Width = 70
        '
        'grdCustomer_DelFlg
        '
        Me.grdCustomer_DelFlg.DataPropertyName = "DelFlg"
        Me.grdCustomer_DelFlg.HeaderText = "削除"
        Me.grdCustomer_DelFlg.Name = "grdCustomer_DelFlg"
        Me.grdCustomer_DelFlg.Width = 55
        '
        'grdCustomer_RegDate
        '
        Me.grdCustomer_RegDate.DataPropertyName = "RegDate"
        Me.grdCustomer_RegDate.HeaderText = "RegDate"
        Me.grdCustomer_RegDate.Name = "grdCustomer_RegDate"
        Me.grdCustomer_RegDate.Visible = False
        '
        'grdCustomer_RegMachine
        '
        Me.grdCustomer_RegMachine.DataPropertyName = "RegMachine"
        Me.grdCustomer_RegMachine.HeaderText = "RegMachine"
        Me.grdCustomer_RegMachine.Name = "grdCustomer_RegMachine"
        Me.grdCustomer_RegMachine.Visible = False
        '
        'grdCustomer_ChgDate
        '
        Me.grdCustomer_ChgDate.DataPropertyName = "ChgDate"
        Me.grdCustomer_ChgDate.HeaderText = "ChgDate"
        Me.grdCustomer_ChgDate.Name = "grdCustomer_ChgDate"
        Me.grdCustomer_ChgDate.Visible = False
        '
        'grdCustomer_ChgMachine
        '
        Me.grdCustomer_ChgMachine.DataPropertyName = "ChgMachine"
        Me.grdCustomer_ChgMachine.HeaderText = "ChgMachine"
        Me.grdCustomer_ChgMachine.Name = "grdCustomer_ChgMachine"
        Me.grdCustomer_ChgMachine.Visible = False
        '
        'grdCustomer_DelDate
        '
        Me.grdCustomer_DelDate.DataPropertyName = "DelDate"
        Me.grdCustomer_DelDate.HeaderText = "DelDate"
        Me.grdCustomer_DelDate.Name = "grdCustomer_DelDate"
        Me.grdCustomer_DelDate.Visible = False
        '
        'grdCustomer_DelMachine
        '
        Me.grdCustomer_DelMachine.DataPropertyName = "DelMachine"
        Me.grdCustomer_DelMachine.HeaderText = "DelMachine"
        Me.grdCustomer_DelMachine.Name = "grdCustomer_DelMachine"
        Me.grdCustomer_DelMachine.Visible = False
        '
        'FrmCustomer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(1000, 448)
        Me.Controls.Add(Me.grpSearchCondition)
        Me.Controls.Add(Me.btnReg)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.grdCustomer)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1008, 400)
        Me.Name = "FrmCustomer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "得意先"
        CType(Me.grdCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsMstCustomerGrp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSearchCondition.ResumeLayout(False)
        Me.grpSearchCondition.PerformLayout()
        CType(Me.Mst_CustomerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnReg As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents chkSearchDel As System.Windows.Forms.CheckBox
    Friend WithEvents grdCustomer As System.Windows.Forms.DataGridView
    Friend WithEvents DsMstCustomer As solnetor.DsMstCustomer
    Friend WithEvents Mst_CustomerTableAdapter As solnetor.DsMstCustomerTableAdapters.Mst_CustomerTableAdapter
    Friend WithEvents DsMstCustomerGrp As solnetor.DsMstCustomerGrp
    Friend WithEvents CustomerGrp_SelectTableAdapter As solnetor.DsMstCustomerGrpTableAdapters.CustomerGrp_SelectTableAdapter
    Friend WithEvents grpSearchCondition As System.Windows.Forms.GroupBox
    Friend WithEvents Mst_CustomerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents grdCustomer_CustomerCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomer_CustomerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomer_CustomerNameKana As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomer_Honorific As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomer_ZipCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomer_Address As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomer_Building As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomer_Tel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomer_Fax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomer_CustomerGrpCD As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents grdCustomer_ClosingDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomer_CopyPrintFlg As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents grdCustomer_DelFlg As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents grdCustomer_RegDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomer_RegMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomer_ChgDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomer_ChgMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomer_DelDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCustomer_DelMachine As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
