<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCorporationInf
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCorporationInf))
        Me.grpSystem = New System.Windows.Forms.GroupBox()
        Me.txtEstimateNoHeadStr = New System.Windows.Forms.TextBox()
        Me.lblEstimateNoHeadStr = New System.Windows.Forms.Label()
        Me.cboFraction = New System.Windows.Forms.ComboBox()
        Me.lblFraction = New System.Windows.Forms.Label()
        Me.txtTaxRate = New System.Windows.Forms.TextBox()
        Me.lblTaxRate = New System.Windows.Forms.Label()
        Me.GrpCorporation = New System.Windows.Forms.GroupBox()
        Me.txtFax = New System.Windows.Forms.TextBox()
        Me.lblFax = New System.Windows.Forms.Label()
        Me.txtTel = New System.Windows.Forms.TextBox()
        Me.txtBuilding = New System.Windows.Forms.TextBox()
        Me.txtAddress = New System.Windows.Forms.TextBox()
        Me.txtZipCD = New System.Windows.Forms.TextBox()
        Me.lblTel = New System.Windows.Forms.Label()
        Me.lblBuilding = New System.Windows.Forms.Label()
        Me.lblAddress = New System.Windows.Forms.Label()
        Me.lblZipCD = New System.Windows.Forms.Label()
        Me.txtCorporationName = New System.Windows.Forms.TextBox()
        Me.lblCorporationName = New System.Windows.Forms.Label()
        Me.btnReg = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.chkProductCD = New System.Windows.Forms.CheckBox()
        Me.chkType = New System.Windows.Forms.CheckBox()
        Me.grpSystem.SuspendLayout()
        Me.GrpCorporation.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpSystem
        '
        Me.grpSystem.BackColor = System.Drawing.Color.Transparent
        Me.grpSystem.Controls.Add(Me.chkType)
        Me.grpSystem.Controls.Add(Me.chkProductCD)
        Me.grpSystem.Controls.Add(Me.txtEstimateNoHeadStr)
        Me.grpSystem.Controls.Add(Me.lblEstimateNoHeadStr)
        Me.grpSystem.Controls.Add(Me.cboFraction)
        Me.grpSystem.Controls.Add(Me.lblFraction)
        Me.grpSystem.Controls.Add(Me.txtTaxRate)
        Me.grpSystem.Controls.Add(Me.lblTaxRate)
        Me.grpSystem.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grpSystem.Location = New System.Drawing.Point(12, 192)
        Me.grpSystem.Name = "grpSystem"
        Me.grpSystem.Size = New System.Drawing.Size(470, 179)
        Me.grpSystem.TabIndex = 22
        Me.grpSystem.TabStop = False
        Me.grpSystem.Text = "システム情報"
        '
        'txtEstimateNoHeadStr
        '
        Me.txtEstimateNoHeadStr.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtEstimateNoHeadStr.Location = New System.Drawing.Point(164, 81)
        Me.txtEstimateNoHeadStr.MaxLength = 2
        Me.txtEstimateNoHeadStr.Name = "txtEstimateNoHeadStr"
        Me.txtEstimateNoHeadStr.Size = New System.Drawing.Size(134, 23)
        Me.txtEstimateNoHeadStr.TabIndex = 30
        '
        'lblEstimateNoHeadStr
        '
        Me.lblEstimateNoHeadStr.AutoSize = True
        Me.lblEstimateNoHeadStr.Location = New System.Drawing.Point(6, 84)
        Me.lblEstimateNoHeadStr.Name = "lblEstimateNoHeadStr"
        Me.lblEstimateNoHeadStr.Size = New System.Drawing.Size(152, 16)
        Me.lblEstimateNoHeadStr.TabIndex = 21
        Me.lblEstimateNoHeadStr.Text = "見積書番号先頭文字"
        '
        'cboFraction
        '
        Me.cboFraction.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboFraction.FormattingEnabled = True
        Me.cboFraction.Items.AddRange(New Object() {"切り捨て", "切り上げ", "四捨五入"})
        Me.cboFraction.Location = New System.Drawing.Point(164, 51)
        Me.cboFraction.Name = "cboFraction"
        Me.cboFraction.Size = New System.Drawing.Size(134, 24)
        Me.cboFraction.TabIndex = 20
        '
        'lblFraction
        '
        Me.lblFraction.AutoSize = True
        Me.lblFraction.Location = New System.Drawing.Point(6, 54)
        Me.lblFraction.Name = "lblFraction"
        Me.lblFraction.Size = New System.Drawing.Size(72, 16)
        Me.lblFraction.TabIndex = 4
        Me.lblFraction.Text = "端数計算"
        '
        'txtTaxRate
        '
        Me.txtTaxRate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTaxRate.Location = New System.Drawing.Point(164, 22)
        Me.txtTaxRate.MaxLength = 5
        Me.txtTaxRate.Name = "txtTaxRate"
        Me.txtTaxRate.Size = New System.Drawing.Size(134, 23)
        Me.txtTaxRate.TabIndex = 10
        '
        'lblTaxRate
        '
        Me.lblTaxRate.AutoSize = True
        Me.lblTaxRate.Location = New System.Drawing.Point(6, 25)
        Me.lblTaxRate.Name = "lblTaxRate"
        Me.lblTaxRate.Size = New System.Drawing.Size(72, 16)
        Me.lblTaxRate.TabIndex = 2
        Me.lblTaxRate.Text = "消費税率"
        '
        'GrpCorporation
        '
        Me.GrpCorporation.BackColor = System.Drawing.Color.Transparent
        Me.GrpCorporation.Controls.Add(Me.txtFax)
        Me.GrpCorporation.Controls.Add(Me.lblFax)
        Me.GrpCorporation.Controls.Add(Me.txtTel)
        Me.GrpCorporation.Controls.Add(Me.txtBuilding)
        Me.GrpCorporation.Controls.Add(Me.txtAddress)
        Me.GrpCorporation.Controls.Add(Me.txtZipCD)
        Me.GrpCorporation.Controls.Add(Me.lblTel)
        Me.GrpCorporation.Controls.Add(Me.lblBuilding)
        Me.GrpCorporation.Controls.Add(Me.lblAddress)
        Me.GrpCorporation.Controls.Add(Me.lblZipCD)
        Me.GrpCorporation.Controls.Add(Me.txtCorporationName)
        Me.GrpCorporation.Controls.Add(Me.lblCorporationName)
        Me.GrpCorporation.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GrpCorporation.Location = New System.Drawing.Point(12, 12)
        Me.GrpCorporation.Name = "GrpCorporation"
        Me.GrpCorporation.Size = New System.Drawing.Size(470, 174)
        Me.GrpCorporation.TabIndex = 21
        Me.GrpCorporation.TabStop = False
        Me.GrpCorporation.Text = "会社情報"
        '
        'txtFax
        '
        Me.txtFax.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtFax.Location = New System.Drawing.Point(314, 138)
        Me.txtFax.MaxLength = 64
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(134, 23)
        Me.txtFax.TabIndex = 60
        '
        'lblFax
        '
        Me.lblFax.AutoSize = True
        Me.lblFax.Location = New System.Drawing.Point(271, 141)
        Me.lblFax.Name = "lblFax"
        Me.lblFax.Size = New System.Drawing.Size(37, 16)
        Me.lblFax.TabIndex = 25
        Me.lblFax.Text = "FAX"
        '
        'txtTel
        '
        Me.txtTel.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTel.Location = New System.Drawing.Point(86, 138)
        Me.txtTel.MaxLength = 64
        Me.txtTel.Name = "txtTel"
        Me.txtTel.Size = New System.Drawing.Size(134, 23)
        Me.txtTel.TabIndex = 50
        '
        'txtBuilding
        '
        Me.txtBuilding.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtBuilding.Location = New System.Drawing.Point(86, 109)
        Me.txtBuilding.MaxLength = 128
        Me.txtBuilding.Name = "txtBuilding"
        Me.txtBuilding.Size = New System.Drawing.Size(362, 23)
        Me.txtBuilding.TabIndex = 40
        '
        'txtAddress
        '
        Me.txtAddress.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtAddress.Location = New System.Drawing.Point(86, 80)
        Me.txtAddress.MaxLength = 128
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(362, 23)
        Me.txtAddress.TabIndex = 30
        '
        'txtZipCD
        '
        Me.txtZipCD.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtZipCD.Location = New System.Drawing.Point(86, 51)
        Me.txtZipCD.MaxLength = 8
        Me.txtZipCD.Name = "txtZipCD"
        Me.txtZipCD.Size = New System.Drawing.Size(134, 23)
        Me.txtZipCD.TabIndex = 20
        '
        'lblTel
        '
        Me.lblTel.AutoSize = True
        Me.lblTel.Location = New System.Drawing.Point(6, 141)
        Me.lblTel.Name = "lblTel"
        Me.lblTel.Size = New System.Drawing.Size(35, 16)
        Me.lblTel.TabIndex = 19
        Me.lblTel.Text = "TEL"
        '
        'lblBuilding
        '
        Me.lblBuilding.AutoSize = True
        Me.lblBuilding.Location = New System.Drawing.Point(6, 112)
        Me.lblBuilding.Name = "lblBuilding"
        Me.lblBuilding.Size = New System.Drawing.Size(72, 16)
        Me.lblBuilding.TabIndex = 18
        Me.lblBuilding.Text = "ビル・建物"
        '
        'lblAddress
        '
        Me.lblAddress.AutoSize = True
        Me.lblAddress.Location = New System.Drawing.Point(6, 83)
        Me.lblAddress.Name = "lblAddress"
        Me.lblAddress.Size = New System.Drawing.Size(40, 16)
        Me.lblAddress.TabIndex = 17
        Me.lblAddress.Text = "住所"
        '
        'lblZipCD
        '
        Me.lblZipCD.AutoSize = True
        Me.lblZipCD.Location = New System.Drawing.Point(6, 54)
        Me.lblZipCD.Name = "lblZipCD"
        Me.lblZipCD.Size = New System.Drawing.Size(24, 16)
        Me.lblZipCD.TabIndex = 16
        Me.lblZipCD.Text = "〒"
        '
        'txtCorporationName
        '
        Me.txtCorporationName.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtCorporationName.Location = New System.Drawing.Point(86, 22)
        Me.txtCorporationName.MaxLength = 64
        Me.txtCorporationName.Name = "txtCorporationName"
        Me.txtCorporationName.Size = New System.Drawing.Size(362, 23)
        Me.txtCorporationName.TabIndex = 10
        '
        'lblCorporationName
        '
        Me.lblCorporationName.AutoSize = True
        Me.lblCorporationName.Location = New System.Drawing.Point(6, 25)
        Me.lblCorporationName.Name = "lblCorporationName"
        Me.lblCorporationName.Size = New System.Drawing.Size(56, 16)
        Me.lblCorporationName.TabIndex = 11
        Me.lblCorporationName.Text = "会社名"
        '
        'btnReg
        '
        Me.btnReg.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnReg.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReg.Location = New System.Drawing.Point(12, 378)
        Me.btnReg.Name = "btnReg"
        Me.btnReg.Size = New System.Drawing.Size(75, 35)
        Me.btnReg.TabIndex = 101
        Me.btnReg.Text = "登録"
        Me.btnReg.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(407, 378)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 35)
        Me.btnClose.TabIndex = 102
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'chkProductCD
        '
        Me.chkProductCD.AutoSize = True
        Me.chkProductCD.Location = New System.Drawing.Point(9, 112)
        Me.chkProductCD.Name = "chkProductCD"
        Me.chkProductCD.Size = New System.Drawing.Size(412, 20)
        Me.chkProductCD.TabIndex = 40
        Me.chkProductCD.Text = "製品CDからの製品情報自動入力 (見積書作成/売上登録)"
        Me.chkProductCD.UseVisualStyleBackColor = True
        '
        'chkType
        '
        Me.chkType.AutoSize = True
        Me.chkType.Location = New System.Drawing.Point(9, 141)
        Me.chkType.Name = "chkType"
        Me.chkType.Size = New System.Drawing.Size(423, 20)
        Me.chkType.TabIndex = 50
        Me.chkType.Text = "型式番号からの製品情報自動入力 (見積書作成/売上登録)"
        Me.chkType.UseVisualStyleBackColor = True
        '
        'FrmCorporationInf
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(494, 425)
        Me.Controls.Add(Me.btnReg)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.grpSystem)
        Me.Controls.Add(Me.GrpCorporation)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmCorporationInf"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "会社情報"
        Me.grpSystem.ResumeLayout(False)
        Me.grpSystem.PerformLayout()
        Me.GrpCorporation.ResumeLayout(False)
        Me.GrpCorporation.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpSystem As System.Windows.Forms.GroupBox
    Friend WithEvents cboFraction As System.Windows.Forms.ComboBox
    Friend WithEvents lblFraction As System.Windows.Forms.Label
    Friend WithEvents txtTaxRate As System.Windows.Forms.TextBox
    Friend WithEvents lblTaxRate As System.Windows.Forms.Label
    Friend WithEvents GrpCorporation As System.Windows.Forms.GroupBox
    Friend WithEvents txtFax As System.Windows.Forms.TextBox
    Friend WithEvents lblFax As System.Windows.Forms.Label
    Friend WithEvents txtTel As System.Windows.Forms.TextBox
    Friend WithEvents txtBuilding As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtZipCD As System.Windows.Forms.TextBox
    Friend WithEvents lblTel As System.Windows.Forms.Label
    Friend WithEvents lblBuilding As System.Windows.Forms.Label
    Friend WithEvents lblAddress As System.Windows.Forms.Label
    Friend WithEvents lblZipCD As System.Windows.Forms.Label
    Friend WithEvents txtCorporationName As System.Windows.Forms.TextBox
    Friend WithEvents lblCorporationName As System.Windows.Forms.Label
    Friend WithEvents btnReg As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents txtEstimateNoHeadStr As System.Windows.Forms.TextBox
    Friend WithEvents lblEstimateNoHeadStr As System.Windows.Forms.Label
    Friend WithEvents chkType As System.Windows.Forms.CheckBox
    Friend WithEvents chkProductCD As System.Windows.Forms.CheckBox
End Class
