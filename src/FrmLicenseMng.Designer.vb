<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLicenseMng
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLicenseMng))
        Me.lblTrialDays = New System.Windows.Forms.Label()
        Me.lblCorporationName = New System.Windows.Forms.Label()
        Me.txtCorporationName = New System.Windows.Forms.TextBox()
        Me.lblDepartment = New System.Windows.Forms.Label()
        Me.txtDepartment = New System.Windows.Forms.TextBox()
        Me.lblIssueNo = New System.Windows.Forms.Label()
        Me.txtIssueNo = New System.Windows.Forms.TextBox()
        Me.lblExpirationDate = New System.Windows.Forms.Label()
        Me.txtExpirationDate = New System.Windows.Forms.TextBox()
        Me.lblLicenseKey = New System.Windows.Forms.Label()
        Me.txtLicenseKey = New System.Windows.Forms.TextBox()
        Me.btnReg = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblTrialDays
        '
        Me.lblTrialDays.AutoSize = True
        Me.lblTrialDays.BackColor = System.Drawing.Color.Transparent
        Me.lblTrialDays.Location = New System.Drawing.Point(12, 15)
        Me.lblTrialDays.Name = "lblTrialDays"
        Me.lblTrialDays.Size = New System.Drawing.Size(400, 16)
        Me.lblTrialDays.TabIndex = 0
        Me.lblTrialDays.Text = "試用期間の残り日数"
        '
        'lblCorporationName
        '
        Me.lblCorporationName.AutoSize = True
        Me.lblCorporationName.BackColor = System.Drawing.Color.Transparent
        Me.lblCorporationName.Location = New System.Drawing.Point(12, 45)
        Me.lblCorporationName.Name = "lblCorporationName"
        Me.lblCorporationName.Size = New System.Drawing.Size(90, 16)
        Me.lblCorporationName.TabIndex = 10
        Me.lblCorporationName.Text = "会社名"
        '
        'txtCorporationName
        '
        Me.txtCorporationName.Location = New System.Drawing.Point(110, 42)
        Me.txtCorporationName.Name = "txtCorporationName"
        Me.txtCorporationName.ReadOnly = True
        Me.txtCorporationName.TabStop = False
        Me.txtCorporationName.Size = New System.Drawing.Size(300, 23)
        Me.txtCorporationName.TabIndex = 20
        '
        'lblDepartment
        '
        Me.lblDepartment.AutoSize = True
        Me.lblDepartment.BackColor = System.Drawing.Color.Transparent
        Me.lblDepartment.Location = New System.Drawing.Point(12, 75)
        Me.lblDepartment.Name = "lblDepartment"
        Me.lblDepartment.Size = New System.Drawing.Size(90, 16)
        Me.lblDepartment.TabIndex = 30
        Me.lblDepartment.Text = "部署名"
        '
        'txtDepartment
        '
        Me.txtDepartment.Location = New System.Drawing.Point(110, 72)
        Me.txtDepartment.Name = "txtDepartment"
        Me.txtDepartment.ReadOnly = True
        Me.txtDepartment.TabStop = False
        Me.txtDepartment.Size = New System.Drawing.Size(300, 23)
        Me.txtDepartment.TabIndex = 40
        '
        'lblIssueNo
        '
        Me.lblIssueNo.AutoSize = True
        Me.lblIssueNo.BackColor = System.Drawing.Color.Transparent
        Me.lblIssueNo.Location = New System.Drawing.Point(12, 105)
        Me.lblIssueNo.Name = "lblIssueNo"
        Me.lblIssueNo.Size = New System.Drawing.Size(90, 16)
        Me.lblIssueNo.TabIndex = 50
        Me.lblIssueNo.Text = "発行番号"
        '
        'txtIssueNo
        '
        Me.txtIssueNo.Location = New System.Drawing.Point(110, 102)
        Me.txtIssueNo.Name = "txtIssueNo"
        Me.txtIssueNo.ReadOnly = True
        Me.txtIssueNo.TabStop = False
        Me.txtIssueNo.Size = New System.Drawing.Size(80, 23)
        Me.txtIssueNo.TabIndex = 60
        '
        'lblExpirationDate
        '
        Me.lblExpirationDate.AutoSize = True
        Me.lblExpirationDate.BackColor = System.Drawing.Color.Transparent
        Me.lblExpirationDate.Location = New System.Drawing.Point(12, 135)
        Me.lblExpirationDate.Name = "lblExpirationDate"
        Me.lblExpirationDate.Size = New System.Drawing.Size(90, 16)
        Me.lblExpirationDate.TabIndex = 70
        Me.lblExpirationDate.Text = "有効期限"
        '
        'txtExpirationDate
        '
        Me.txtExpirationDate.Location = New System.Drawing.Point(110, 132)
        Me.txtExpirationDate.Name = "txtExpirationDate"
        Me.txtExpirationDate.ReadOnly = True
        Me.txtExpirationDate.TabStop = False
        Me.txtExpirationDate.Size = New System.Drawing.Size(150, 23)
        Me.txtExpirationDate.TabIndex = 80
        '
        'lblLicenseKey
        '
        Me.lblLicenseKey.AutoSize = True
        Me.lblLicenseKey.BackColor = System.Drawing.Color.Transparent
        Me.lblLicenseKey.Location = New System.Drawing.Point(12, 165)
        Me.lblLicenseKey.Name = "lblLicenseKey"
        Me.lblLicenseKey.Size = New System.Drawing.Size(110, 16)
        Me.lblLicenseKey.TabIndex = 90
        Me.lblLicenseKey.Text = "ライセンスキー"
        '
        'txtLicenseKey
        '
        Me.txtLicenseKey.Location = New System.Drawing.Point(12, 185)
        Me.txtLicenseKey.Name = "txtLicenseKey"
        Me.txtLicenseKey.Multiline = True
        Me.txtLicenseKey.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtLicenseKey.Size = New System.Drawing.Size(398, 80)
        Me.txtLicenseKey.TabIndex = 100
        '
        'btnReg
        '
        Me.btnReg.Location = New System.Drawing.Point(214, 280)
        Me.btnReg.Name = "btnReg"
        Me.btnReg.Size = New System.Drawing.Size(95, 30)
        Me.btnReg.TabIndex = 110
        Me.btnReg.Text = "登録"
        Me.btnReg.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(315, 280)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(95, 30)
        Me.btnCancel.TabIndex = 120
        Me.btnCancel.Text = "キャンセル"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'FrmLicenseMng
        '
        Me.AcceptButton = Me.btnReg
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(424, 322)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnReg)
        Me.Controls.Add(Me.txtLicenseKey)
        Me.Controls.Add(Me.lblLicenseKey)
        Me.Controls.Add(Me.txtExpirationDate)
        Me.Controls.Add(Me.lblExpirationDate)
        Me.Controls.Add(Me.txtIssueNo)
        Me.Controls.Add(Me.lblIssueNo)
        Me.Controls.Add(Me.txtDepartment)
        Me.Controls.Add(Me.lblDepartment)
        Me.Controls.Add(Me.txtCorporationName)
        Me.Controls.Add(Me.lblCorporationName)
        Me.Controls.Add(Me.lblTrialDays)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmLicenseMng"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ライセンス情報"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTrialDays As System.Windows.Forms.Label
    Friend WithEvents lblCorporationName As System.Windows.Forms.Label
    Friend WithEvents txtCorporationName As System.Windows.Forms.TextBox
    Friend WithEvents lblDepartment As System.Windows.Forms.Label
    Friend WithEvents txtDepartment As System.Windows.Forms.TextBox
    Friend WithEvents lblIssueNo As System.Windows.Forms.Label
    Friend WithEvents txtIssueNo As System.Windows.Forms.TextBox
    Friend WithEvents lblExpirationDate As System.Windows.Forms.Label
    Friend WithEvents txtExpirationDate As System.Windows.Forms.TextBox
    Friend WithEvents lblLicenseKey As System.Windows.Forms.Label
    Friend WithEvents txtLicenseKey As System.Windows.Forms.TextBox
    Friend WithEvents btnReg As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
