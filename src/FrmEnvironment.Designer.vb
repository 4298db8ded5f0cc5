<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEnvironment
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmEnvironment))
        Me.btnReg = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.grpDbConnection = New System.Windows.Forms.GroupBox()
        Me.lblDBVersion = New System.Windows.Forms.Label()
        Me.btnDBMng = New System.Windows.Forms.Button()
        Me.txtPassword = New System.Windows.Forms.MaskedTextBox()
        Me.txtDbName = New System.Windows.Forms.TextBox()
        Me.lblDbName = New System.Windows.Forms.Label()
        Me.lblPassword = New System.Windows.Forms.Label()
        Me.txtUserName = New System.Windows.Forms.TextBox()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.txtServerName = New System.Windows.Forms.TextBox()
        Me.lblServerName = New System.Windows.Forms.Label()
        Me.rdbSQL = New System.Windows.Forms.RadioButton()
        Me.rdbWindows = New System.Windows.Forms.RadioButton()
        Me.lblEstimate = New System.Windows.Forms.Label()
        Me.grpPrinter = New System.Windows.Forms.GroupBox()
        Me.btnDemandSetDefault = New System.Windows.Forms.Button()
        Me.btnInvoiceSetDefault = New System.Windows.Forms.Button()
        Me.btnEstimateSetDefault = New System.Windows.Forms.Button()
        Me.btnPrtInvoice = New System.Windows.Forms.Button()
        Me.lblInvoiceUnit = New System.Windows.Forms.Label()
        Me.txtInvoiceLeft = New System.Windows.Forms.TextBox()
        Me.txtInvoiceTop = New System.Windows.Forms.TextBox()
        Me.lblInvoiceMarginLeft = New System.Windows.Forms.Label()
        Me.lblInvoiceMarginTop = New System.Windows.Forms.Label()
        Me.lblEstimateMarginLeft = New System.Windows.Forms.Label()
        Me.txtEstimateTop = New System.Windows.Forms.TextBox()
        Me.btnPrtEstimate = New System.Windows.Forms.Button()
        Me.lblEstimateUnit = New System.Windows.Forms.Label()
        Me.txtEstimateLeft = New System.Windows.Forms.TextBox()
        Me.lblEstimateMarginTop = New System.Windows.Forms.Label()
        Me.btnPrtDemand = New System.Windows.Forms.Button()
        Me.lblDemandUnit = New System.Windows.Forms.Label()
        Me.txtDemandLeft = New System.Windows.Forms.TextBox()
        Me.txtDemandTop = New System.Windows.Forms.TextBox()
        Me.lblDemandMarginLeft = New System.Windows.Forms.Label()
        Me.lblDemandMarginTop = New System.Windows.Forms.Label()
        Me.cboOtherPrinterTray = New System.Windows.Forms.ComboBox()
        Me.cboOtherPrinter = New System.Windows.Forms.ComboBox()
        Me.lblOther = New System.Windows.Forms.Label()
        Me.cboDemandPrinterTray = New System.Windows.Forms.ComboBox()
        Me.cboDemandPrinter = New System.Windows.Forms.ComboBox()
        Me.lblDemand = New System.Windows.Forms.Label()
        Me.cboDeliveryPrinterTray = New System.Windows.Forms.ComboBox()
        Me.cboDeliveryPrinter = New System.Windows.Forms.ComboBox()
        Me.lblDelivery = New System.Windows.Forms.Label()
        Me.cboEstimatePrinterTray = New System.Windows.Forms.ComboBox()
        Me.lblPrinterTray = New System.Windows.Forms.Label()
        Me.lblPrinter = New System.Windows.Forms.Label()
        Me.cboEstimatePrinter = New System.Windows.Forms.ComboBox()
        Me.PrintDocument = New System.Drawing.Printing.PrintDocument()
        Me.btnLicenseInfo = New System.Windows.Forms.Button()
        Me.btnOrderSetDefault = New System.Windows.Forms.Button()
        Me.lblOrderLeft = New System.Windows.Forms.Label()
        Me.txtOrderTop = New System.Windows.Forms.TextBox()
        Me.btnPrtOrder = New System.Windows.Forms.Button()
        Me.lblOrderUnit = New System.Windows.Forms.Label()
        Me.txtOrderLeft = New System.Windows.Forms.TextBox()
        Me.lblOrderMarginTop = New System.Windows.Forms.Label()
        Me.cboOrderPrinterTray = New System.Windows.Forms.ComboBox()
        Me.cboOrderPrinter = New System.Windows.Forms.ComboBox()
        Me.lblOrder = New System.Windows.Forms.Label()
        Me.grpDbConnection.SuspendLayout()
        Me.grpPrinter.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnReg
        '
        Me.btnReg.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnReg.Location = New System.Drawing.Point(13, 606)
        Me.btnReg.Margin = New System.Windows.Forms.Padding(4)
        Me.btnReg.Name = "btnReg"
        Me.btnReg.Size = New System.Drawing.Size(75, 35)
        Me.btnReg.TabIndex = 90
        Me.btnReg.Text = "登録"
        Me.btnReg.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(567, 607)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 35)
        Me.btnClose.TabIndex = 100
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'grpDbConnection
        '
        Me.grpDbConnection.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpDbConnection.BackColor = System.Drawing.Color.Transparent
        Me.grpDbConnection.Controls.Add(Me.lblDBVersion)
        Me.grpDbConnection.Controls.Add(Me.btnDBMng)
        Me.grpDbConnection.Controls.Add(Me.txtPassword)
        Me.grpDbConnection.Controls.Add(Me.txtDbName)
        Me.grpDbConnection.Controls.Add(Me.lblDbName)
        Me.grpDbConnection.Controls.Add(Me.lblPassword)
        Me.grpDbConnection.Controls.Add(Me.txtUserName)
        Me.grpDbConnection.Controls.Add(Me.lblUserName)
        Me.grpDbConnection.Controls.Add(Me.txtServerName)
        Me.grpDbConnection.Controls.Add(Me.lblServerName)
        Me.grpDbConnection.Controls.Add(Me.rdbSQL)
        Me.grpDbConnection.Controls.Add(Me.rdbWindows)
        Me.grpDbConnection.Location = New System.Drawing.Point(13, 411)
        Me.grpDbConnection.Margin = New System.Windows.Forms.Padding(4)
        Me.grpDbConnection.Name = "grpDbConnection"
        Me.grpDbConnection.Padding = New System.Windows.Forms.Padding(4)
        Me.grpDbConnection.Size = New System.Drawing.Size(629, 187)
        Me.grpDbConnection.TabIndex = 40
        Me.grpDbConnection.TabStop = False
        Me.grpDbConnection.Text = "DB接続情報"
        '
        'lblDBVersion
        '
        Me.lblDBVersion.AutoSize = True
        Me.lblDBVersion.Location = New System.Drawing.Point(429, 26)
        Me.lblDBVersion.Name = "lblDBVersion"
        Me.lblDBVersion.Size = New System.Drawing.Size(80, 16)
        Me.lblDBVersion.TabIndex = 103
        Me.lblDBVersion.Text = "DB VerX.X"
        '
        'btnDBMng
        '
        Me.btnDBMng.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDBMng.BackColor = System.Drawing.SystemColors.Control
        Me.btnDBMng.Location = New System.Drawing.Point(546, 24)
        Me.btnDBMng.Margin = New System.Windows.Forms.Padding(4)
        Me.btnDBMng.Name = "btnDBMng"
        Me.btnDBMng.Size = New System.Drawing.Size(75, 35)
        Me.btnDBMng.TabIndex = 102
        Me.btnDBMng.Text = "DB管理"
        Me.btnDBMng.UseVisualStyleBackColor = False
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(116, 146)
        Me.txtPassword.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtPassword.Size = New System.Drawing.Size(355, 23)
        Me.txtPassword.TabIndex = 51
        '
        'txtDbName
        '
        Me.txtDbName.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDbName.Location = New System.Drawing.Point(116, 84)
        Me.txtDbName.Margin = New System.Windows.Forms.Padding(4)
        Me.txtDbName.MaxLength = 64
        Me.txtDbName.Name = "txtDbName"
        Me.txtDbName.Size = New System.Drawing.Size(355, 23)
        Me.txtDbName.TabIndex = 40
        '
        'lblDbName
        '
        Me.lblDbName.AutoSize = True
        Me.lblDbName.Location = New System.Drawing.Point(8, 87)
        Me.lblDbName.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDbName.Name = "lblDbName"
        Me.lblDbName.Size = New System.Drawing.Size(44, 16)
        Me.lblDbName.TabIndex = 8
        Me.lblDbName.Text = "DB名"
        '
        'lblPassword
        '
        Me.lblPassword.AutoSize = True
        Me.lblPassword.Location = New System.Drawing.Point(8, 149)
        Me.lblPassword.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(70, 16)
        Me.lblPassword.TabIndex = 6
        Me.lblPassword.Text = "パスワード"
        '
        'txtUserName
        '
        Me.txtUserName.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtUserName.Location = New System.Drawing.Point(116, 115)
        Me.txtUserName.Margin = New System.Windows.Forms.Padding(4)
        Me.txtUserName.MaxLength = 64
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(355, 23)
        Me.txtUserName.TabIndex = 50
        '
        'lblUserName
        '
        Me.lblUserName.AutoSize = True
        Me.lblUserName.Location = New System.Drawing.Point(8, 118)
        Me.lblUserName.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(76, 16)
        Me.lblUserName.TabIndex = 4
        Me.lblUserName.Text = "ユーザー名"
        '
        'txtServerName
        '
        Me.txtServerName.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtServerName.Location = New System.Drawing.Point(116, 53)
        Me.txtServerName.Margin = New System.Windows.Forms.Padding(4)
        Me.txtServerName.MaxLength = 64
        Me.txtServerName.Name = "txtServerName"
        Me.txtServerName.Size = New System.Drawing.Size(355, 23)
        Me.txtServerName.TabIndex = 30
        '
        'lblServerName
        '
        Me.lblServerName.AutoSize = True
        Me.lblServerName.Location = New System.Drawing.Point(8, 56)
        Me.lblServerName.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblServerName.Name = "lblServerName"
        Me.lblServerName.Size = New System.Drawing.Size(77, 16)
        Me.lblServerName.TabIndex = 2
        Me.lblServerName.Text = "サーバー名"
        '
        'rdbSQL
        '
        Me.rdbSQL.AutoSize = True
        Me.rdbSQL.Location = New System.Drawing.Point(276, 24)
        Me.rdbSQL.Margin = New System.Windows.Forms.Padding(4)
        Me.rdbSQL.Name = "rdbSQL"
        Me.rdbSQL.Size = New System.Drawing.Size(88, 20)
        Me.rdbSQL.TabIndex = 20
        Me.rdbSQL.TabStop = True
        Me.rdbSQL.Text = "SQL認証"
        Me.rdbSQL.UseVisualStyleBackColor = True
        '
        'rdbWindows
        '
        Me.rdbWindows.AutoSize = True
        Me.rdbWindows.Location = New System.Drawing.Point(129, 24)
        Me.rdbWindows.Margin = New System.Windows.Forms.Padding(4)
        Me.rdbWindows.Name = "rdbWindows"
        Me.rdbWindows.Size = New System.Drawing.Size(114, 20)
        Me.rdbWindows.TabIndex = 10
        Me.rdbWindows.TabStop = True
        Me.rdbWindows.Text = "Windows認証"
        Me.rdbWindows.UseVisualStyleBackColor = True
        '
        'lblEstimate
        '
        Me.lblEstimate.AutoSize = True
        Me.lblEstimate.Location = New System.Drawing.Point(8, 43)
        Me.lblEstimate.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblEstimate.Name = "lblEstimate"
        Me.lblEstimate.Size = New System.Drawing.Size(56, 16)
        Me.lblEstimate.TabIndex = 11
        Me.lblEstimate.Text = "見積書"
        '
        'grpPrinter
        '
        Me.grpPrinter.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpPrinter.BackColor = System.Drawing.Color.Transparent
        Me.grpPrinter.Controls.Add(Me.btnOrderSetDefault)
        Me.grpPrinter.Controls.Add(Me.lblOrderLeft)
        Me.grpPrinter.Controls.Add(Me.txtOrderTop)
        Me.grpPrinter.Controls.Add(Me.btnPrtOrder)
        Me.grpPrinter.Controls.Add(Me.lblOrderUnit)
        Me.grpPrinter.Controls.Add(Me.txtOrderLeft)
        Me.grpPrinter.Controls.Add(Me.lblOrderMarginTop)
        Me.grpPrinter.Controls.Add(Me.cboOrderPrinterTray)
        Me.grpPrinter.Controls.Add(Me.cboOrderPrinter)
        Me.grpPrinter.Controls.Add(Me.lblOrder)
        Me.grpPrinter.Controls.Add(Me.btnDemandSetDefault)
        Me.grpPrinter.Controls.Add(Me.btnInvoiceSetDefault)
        Me.grpPrinter.Controls.Add(Me.btnEstimateSetDefault)
        Me.grpPrinter.Controls.Add(Me.btnPrtInvoice)
        Me.grpPrinter.Controls.Add(Me.lblInvoiceUnit)
        Me.grpPrinter.Controls.Add(Me.txtInvoiceLeft)
        Me.grpPrinter.Controls.Add(Me.txtInvoiceTop)
        Me.grpPrinter.Controls.Add(Me.lblInvoiceMarginLeft)
        Me.grpPrinter.Controls.Add(Me.lblInvoiceMarginTop)
        Me.grpPrinter.Controls.Add(Me.lblEstimateMarginLeft)
        Me.grpPrinter.Controls.Add(Me.txtEstimateTop)
        Me.grpPrinter.Controls.Add(Me.btnPrtEstimate)
        Me.grpPrinter.Controls.Add(Me.lblEstimateUnit)
        Me.grpPrinter.Controls.Add(Me.txtEstimateLeft)
        Me.grpPrinter.Controls.Add(Me.lblEstimateMarginTop)
        Me.grpPrinter.Controls.Add(Me.btnPrtDemand)
        Me.grpPrinter.Controls.Add(Me.lblDemandUnit)
        Me.grpPrinter.Controls.Add(Me.txtDemandLeft)
        Me.grpPrinter.Controls.Add(Me.txtDemandTop)
        Me.grpPrinter.Controls.Add(Me.lblDemandMarginLeft)
        Me.grpPrinter.Controls.Add(Me.lblDemandMarginTop)
        Me.grpPrinter.Controls.Add(Me.cboOtherPrinterTray)
        Me.grpPrinter.Controls.Add(Me.cboOtherPrinter)
        Me.grpPrinter.Controls.Add(Me.lblOther)
        Me.grpPrinter.Controls.Add(Me.cboDemandPrinterTray)
        Me.grpPrinter.Controls.Add(Me.cboDemandPrinter)
        Me.grpPrinter.Controls.Add(Me.lblDemand)
        Me.grpPrinter.Controls.Add(Me.cboDeliveryPrinterTray)
        Me.grpPrinter.Controls.Add(Me.cboDeliveryPrinter)
        Me.grpPrinter.Controls.Add(Me.lblDelivery)
        Me.grpPrinter.Controls.Add(Me.cboEstimatePrinterTray)
        Me.grpPrinter.Controls.Add(Me.lblPrinterTray)
        Me.grpPrinter.Controls.Add(Me.lblPrinter)
        Me.grpPrinter.Controls.Add(Me.cboEstimatePrinter)
        Me.grpPrinter.Controls.Add(Me.lblEstimate)
        Me.grpPrinter.Location = New System.Drawing.Point(13, 56)
        Me.grpPrinter.Margin = New System.Windows.Forms.Padding(4)
        Me.grpPrinter.Name = "grpPrinter"
        Me.grpPrinter.Padding = New System.Windows.Forms.Padding(4)
        Me.grpPrinter.Size = New System.Drawing.Size(629, 329)
        Me.grpPrinter.TabIndex = 30
        Me.grpPrinter.TabStop = False
        Me.grpPrinter.Text = "プリンタ出力先"
        '
        'btnDemandSetDefault
        '
        Me.btnDemandSetDefault.BackColor = System.Drawing.SystemColors.Control
        Me.btnDemandSetDefault.Location = New System.Drawing.Point(536, 257)
        Me.btnDemandSetDefault.Name = "btnDemandSetDefault"
        Me.btnDemandSetDefault.Size = New System.Drawing.Size(75, 25)
        Me.btnDemandSetDefault.TabIndex = 69
        Me.btnDemandSetDefault.Text = "規定値"
        Me.btnDemandSetDefault.UseVisualStyleBackColor = False
        '
        'btnInvoiceSetDefault
        '
        Me.btnInvoiceSetDefault.BackColor = System.Drawing.SystemColors.Control
        Me.btnInvoiceSetDefault.Location = New System.Drawing.Point(536, 194)
        Me.btnInvoiceSetDefault.Name = "btnInvoiceSetDefault"
        Me.btnInvoiceSetDefault.Size = New System.Drawing.Size(75, 25)
        Me.btnInvoiceSetDefault.TabIndex = 49
        Me.btnInvoiceSetDefault.Text = "既定値"
        Me.btnInvoiceSetDefault.UseVisualStyleBackColor = False
        '
        'btnEstimateSetDefault
        '
        Me.btnEstimateSetDefault.BackColor = System.Drawing.SystemColors.Control
        Me.btnEstimateSetDefault.Location = New System.Drawing.Point(536, 71)
        Me.btnEstimateSetDefault.Name = "btnEstimateSetDefault"
        Me.btnEstimateSetDefault.Size = New System.Drawing.Size(75, 25)
        Me.btnEstimateSetDefault.TabIndex = 24
        Me.btnEstimateSetDefault.Text = "既定値"
        Me.btnEstimateSetDefault.UseVisualStyleBackColor = False
        '
        'btnPrtInvoice
        '
        Me.btnPrtInvoice.BackColor = System.Drawing.SystemColors.Control
        Me.btnPrtInvoice.Location = New System.Drawing.Point(455, 194)
        Me.btnPrtInvoice.Name = "btnPrtInvoice"
        Me.btnPrtInvoice.Size = New System.Drawing.Size(75, 25)
        Me.btnPrtInvoice.TabIndex = 48
        Me.btnPrtInvoice.Text = "仮表示"
        Me.btnPrtInvoice.UseVisualStyleBackColor = False
        '
        'lblInvoiceUnit
        '
        Me.lblInvoiceUnit.AutoSize = True
        Me.lblInvoiceUnit.Location = New System.Drawing.Point(342, 198)
        Me.lblInvoiceUnit.Name = "lblInvoiceUnit"
        Me.lblInvoiceUnit.Size = New System.Drawing.Size(42, 16)
        Me.lblInvoiceUnit.TabIndex = 98
        Me.lblInvoiceUnit.Text = "(mm)"
        '
        'txtInvoiceLeft
        '
        Me.txtInvoiceLeft.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtInvoiceLeft.Location = New System.Drawing.Point(276, 195)
        Me.txtInvoiceLeft.MaxLength = 2
        Me.txtInvoiceLeft.Name = "txtInvoiceLeft"
        Me.txtInvoiceLeft.Size = New System.Drawing.Size(60, 23)
        Me.txtInvoiceLeft.TabIndex = 44
        Me.txtInvoiceLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtInvoiceTop
        '
        Me.txtInvoiceTop.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtInvoiceTop.Location = New System.Drawing.Point(180, 195)
        Me.txtInvoiceTop.MaxLength = 2
        Me.txtInvoiceTop.Name = "txtInvoiceTop"
        Me.txtInvoiceTop.Size = New System.Drawing.Size(60, 23)
        Me.txtInvoiceTop.TabIndex = 42
        Me.txtInvoiceTop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblInvoiceMarginLeft
        '
        Me.lblInvoiceMarginLeft.AutoSize = True
        Me.lblInvoiceMarginLeft.Location = New System.Drawing.Point(246, 198)
        Me.lblInvoiceMarginLeft.Name = "lblInvoiceMarginLeft"
        Me.lblInvoiceMarginLeft.Size = New System.Drawing.Size(24, 16)
        Me.lblInvoiceMarginLeft.TabIndex = 97
        Me.lblInvoiceMarginLeft.Text = "左"
        '
        'lblInvoiceMarginTop
        '
        Me.lblInvoiceMarginTop.AutoSize = True
        Me.lblInvoiceMarginTop.Location = New System.Drawing.Point(118, 198)
        Me.lblInvoiceMarginTop.Name = "lblInvoiceMarginTop"
        Me.lblInvoiceMarginTop.Size = New System.Drawing.Size(56, 16)
        Me.lblInvoiceMarginTop.TabIndex = 96
        Me.lblInvoiceMarginTop.Text = "余白上"
        '
        'lblEstimateMarginLeft
        '
        Me.lblEstimateMarginLeft.AutoSize = True
        Me.lblEstimateMarginLeft.Location = New System.Drawing.Point(246, 75)
        Me.lblEstimateMarginLeft.Name = "lblEstimateMarginLeft"
        Me.lblEstimateMarginLeft.Size = New System.Drawing.Size(24, 16)
        Me.lblEstimateMarginLeft.TabIndex = 90
        Me.lblEstimateMarginLeft.Text = "左"
        '
        'txtEstimateTop
        '
        Me.txtEstimateTop.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtEstimateTop.Location = New System.Drawing.Point(180, 72)
        Me.txtEstimateTop.MaxLength = 2
        Me.txtEstimateTop.Name = "txtEstimateTop"
        Me.txtEstimateTop.Size = New System.Drawing.Size(60, 23)
        Me.txtEstimateTop.TabIndex = 21
        Me.txtEstimateTop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnPrtEstimate
        '
        Me.btnPrtEstimate.BackColor = System.Drawing.SystemColors.Control
        Me.btnPrtEstimate.Location = New System.Drawing.Point(455, 71)
        Me.btnPrtEstimate.Name = "btnPrtEstimate"
        Me.btnPrtEstimate.Size = New System.Drawing.Size(75, 25)
        Me.btnPrtEstimate.TabIndex = 23
        Me.btnPrtEstimate.Text = "仮表示"
        Me.btnPrtEstimate.UseVisualStyleBackColor = False
        '
        'lblEstimateUnit
        '
        Me.lblEstimateUnit.AutoSize = True
        Me.lblEstimateUnit.Location = New System.Drawing.Point(342, 75)
        Me.lblEstimateUnit.Name = "lblEstimateUnit"
        Me.lblEstimateUnit.Size = New System.Drawing.Size(42, 16)
        Me.lblEstimateUnit.TabIndex = 88
        Me.lblEstimateUnit.Text = "(mm)"
        '
        'txtEstimateLeft
        '
        Me.txtEstimateLeft.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtEstimateLeft.Location = New System.Drawing.Point(276, 72)
        Me.txtEstimateLeft.MaxLength = 2
        Me.txtEstimateLeft.Name = "txtEstimateLeft"
        Me.txtEstimateLeft.Size = New System.Drawing.Size(60, 23)
        Me.txtEstimateLeft.TabIndex = 22
        Me.txtEstimateLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblEstimateMarginTop
        '
        Me.lblEstimateMarginTop.AutoSize = True
        Me.lblEstimateMarginTop.Location = New System.Drawing.Point(118, 75)
        Me.lblEstimateMarginTop.Name = "lblEstimateMarginTop"
        Me.lblEstimateMarginTop.Size = New System.Drawing.Size(56, 16)
        Me.lblEstimateMarginTop.TabIndex = 87
        Me.lblEstimateMarginTop.Text = "余白上"
        '
        'btnPrtDemand
        '
        Me.btnPrtDemand.BackColor = System.Drawing.SystemColors.Control
        Me.btnPrtDemand.Location = New System.Drawing.Point(455, 257)
        Me.btnPrtDemand.Name = "btnPrtDemand"
        Me.btnPrtDemand.Size = New System.Drawing.Size(75, 25)
        Me.btnPrtDemand.TabIndex = 68
        Me.btnPrtDemand.Text = "仮表示"
        Me.btnPrtDemand.UseVisualStyleBackColor = False
        '
        'lblDemandUnit
        '
        Me.lblDemandUnit.AutoSize = True
        Me.lblDemandUnit.Location = New System.Drawing.Point(342, 261)
        Me.lblDemandUnit.Name = "lblDemandUnit"
        Me.lblDemandUnit.Size = New System.Drawing.Size(42, 16)
        Me.lblDemandUnit.TabIndex = 83
        Me.lblDemandUnit.Text = "(mm)"
        '
        'txtDemandLeft
        '
        Me.txtDemandLeft.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDemandLeft.Location = New System.Drawing.Point(276, 258)
        Me.txtDemandLeft.MaxLength = 2
        Me.txtDemandLeft.Name = "txtDemandLeft"
        Me.txtDemandLeft.Size = New System.Drawing.Size(60, 23)
        Me.txtDemandLeft.TabIndex = 64
        Me.txtDemandLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDemandTop
        '
        Me.txtDemandTop.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDemandTop.Location = New System.Drawing.Point(180, 258)
        Me.txtDemandTop.MaxLength = 2
        Me.txtDemandTop.Name = "txtDemandTop"
        Me.txtDemandTop.Size = New System.Drawing.Size(60, 23)
        Me.txtDemandTop.TabIndex = 62
        Me.txtDemandTop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblDemandMarginLeft
        '
        Me.lblDemandMarginLeft.AutoSize = True
        Me.lblDemandMarginLeft.Location = New System.Drawing.Point(246, 261)
        Me.lblDemandMarginLeft.Name = "lblDemandMarginLeft"
        Me.lblDemandMarginLeft.Size = New System.Drawing.Size(24, 16)
        Me.lblDemandMarginLeft.TabIndex = 82
        Me.lblDemandMarginLeft.Text = "左"
        '
        'lblDemandMarginTop
        '
        Me.lblDemandMarginTop.AutoSize = True
        Me.lblDemandMarginTop.Location = New System.Drawing.Point(118, 261)
        Me.lblDemandMarginTop.Name = "lblDemandMarginTop"
        Me.lblDemandMarginTop.Size = New System.Drawing.Size(56, 16)
        Me.lblDemandMarginTop.TabIndex = 81
        Me.lblDemandMarginTop.Text = "余白上"
        '
        'cboOtherPrinterTray
        '
        Me.cboOtherPrinterTray.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOtherPrinterTray.FormattingEnabled = True
        Me.cboOtherPrinterTray.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboOtherPrinterTray.Location = New System.Drawing.Point(414, 290)
        Me.cboOtherPrinterTray.Margin = New System.Windows.Forms.Padding(4)
        Me.cboOtherPrinterTray.Name = "cboOtherPrinterTray"
        Me.cboOtherPrinterTray.Size = New System.Drawing.Size(197, 24)
        Me.cboOtherPrinterTray.TabIndex = 80
        '
        'cboOtherPrinter
        '
        Me.cboOtherPrinter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOtherPrinter.FormattingEnabled = True
        Me.cboOtherPrinter.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboOtherPrinter.Location = New System.Drawing.Point(116, 290)
        Me.cboOtherPrinter.Margin = New System.Windows.Forms.Padding(4)
        Me.cboOtherPrinter.Name = "cboOtherPrinter"
        Me.cboOtherPrinter.Size = New System.Drawing.Size(288, 24)
        Me.cboOtherPrinter.TabIndex = 70
        '
        'lblOther
        '
        Me.lblOther.AutoSize = True
        Me.lblOther.Location = New System.Drawing.Point(8, 293)
        Me.lblOther.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblOther.Name = "lblOther"
        Me.lblOther.Size = New System.Drawing.Size(49, 16)
        Me.lblOther.TabIndex = 22
        Me.lblOther.Text = "その他"
        '
        'cboDemandPrinterTray
        '
        Me.cboDemandPrinterTray.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDemandPrinterTray.FormattingEnabled = True
        Me.cboDemandPrinterTray.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboDemandPrinterTray.Location = New System.Drawing.Point(414, 227)
        Me.cboDemandPrinterTray.Margin = New System.Windows.Forms.Padding(4)
        Me.cboDemandPrinterTray.Name = "cboDemandPrinterTray"
        Me.cboDemandPrinterTray.Size = New System.Drawing.Size(197, 24)
        Me.cboDemandPrinterTray.TabIndex = 60
        '
        'cboDemandPrinter
        '
        Me.cboDemandPrinter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDemandPrinter.FormattingEnabled = True
        Me.cboDemandPrinter.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboDemandPrinter.Location = New System.Drawing.Point(116, 227)
        Me.cboDemandPrinter.Margin = New System.Windows.Forms.Padding(4)
        Me.cboDemandPrinter.Name = "cboDemandPrinter"
        Me.cboDemandPrinter.Size = New System.Drawing.Size(288, 24)
        Me.cboDemandPrinter.TabIndex = 50
        '
        'lblDemand
        '
        Me.lblDemand.AutoSize = True
        Me.lblDemand.Location = New System.Drawing.Point(8, 230)
        Me.lblDemand.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDemand.Name = "lblDemand"
        Me.lblDemand.Size = New System.Drawing.Size(56, 16)
        Me.lblDemand.TabIndex = 19
        Me.lblDemand.Text = "請求書"
        '
        'cboDeliveryPrinterTray
        '
        Me.cboDeliveryPrinterTray.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDeliveryPrinterTray.FormattingEnabled = True
        Me.cboDeliveryPrinterTray.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboDeliveryPrinterTray.Location = New System.Drawing.Point(414, 164)
        Me.cboDeliveryPrinterTray.Margin = New System.Windows.Forms.Padding(4)
        Me.cboDeliveryPrinterTray.Name = "cboDeliveryPrinterTray"
        Me.cboDeliveryPrinterTray.Size = New System.Drawing.Size(197, 24)
        Me.cboDeliveryPrinterTray.TabIndex = 40
        '
        'cboDeliveryPrinter
        '
        Me.cboDeliveryPrinter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDeliveryPrinter.FormattingEnabled = True
        Me.cboDeliveryPrinter.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboDeliveryPrinter.Location = New System.Drawing.Point(116, 164)
        Me.cboDeliveryPrinter.Margin = New System.Windows.Forms.Padding(4)
        Me.cboDeliveryPrinter.Name = "cboDeliveryPrinter"
        Me.cboDeliveryPrinter.Size = New System.Drawing.Size(288, 24)
        Me.cboDeliveryPrinter.TabIndex = 35
        '
        'lblDelivery
        '
        Me.lblDelivery.AutoSize = True
        Me.lblDelivery.Location = New System.Drawing.Point(8, 167)
        Me.lblDelivery.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblDelivery.Name = "lblDelivery"
        Me.lblDelivery.Size = New System.Drawing.Size(56, 16)
        Me.lblDelivery.TabIndex = 16
        Me.lblDelivery.Text = "納品書"
        '
        'cboEstimatePrinterTray
        '
        Me.cboEstimatePrinterTray.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEstimatePrinterTray.FormattingEnabled = True
        Me.cboEstimatePrinterTray.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboEstimatePrinterTray.Location = New System.Drawing.Point(414, 40)
        Me.cboEstimatePrinterTray.Margin = New System.Windows.Forms.Padding(4)
        Me.cboEstimatePrinterTray.Name = "cboEstimatePrinterTray"
        Me.cboEstimatePrinterTray.Size = New System.Drawing.Size(197, 24)
        Me.cboEstimatePrinterTray.TabIndex = 20
        '
        'lblPrinterTray
        '
        Me.lblPrinterTray.AutoSize = True
        Me.lblPrinterTray.Location = New System.Drawing.Point(466, 20)
        Me.lblPrinterTray.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPrinterTray.Name = "lblPrinterTray"
        Me.lblPrinterTray.Size = New System.Drawing.Size(43, 16)
        Me.lblPrinterTray.TabIndex = 14
        Me.lblPrinterTray.Text = "トレイ"
        '
        'lblPrinter
        '
        Me.lblPrinter.AutoSize = True
        Me.lblPrinter.Location = New System.Drawing.Point(228, 20)
        Me.lblPrinter.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPrinter.Name = "lblPrinter"
        Me.lblPrinter.Size = New System.Drawing.Size(52, 16)
        Me.lblPrinter.TabIndex = 13
        Me.lblPrinter.Text = "プリンタ"
        '
        'cboEstimatePrinter
        '
        Me.cboEstimatePrinter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboEstimatePrinter.FormattingEnabled = True
        Me.cboEstimatePrinter.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboEstimatePrinter.Location = New System.Drawing.Point(116, 40)
        Me.cboEstimatePrinter.Margin = New System.Windows.Forms.Padding(4)
        Me.cboEstimatePrinter.Name = "cboEstimatePrinter"
        Me.cboEstimatePrinter.Size = New System.Drawing.Size(288, 24)
        Me.cboEstimatePrinter.TabIndex = 10
        '
        'btnLicenseInfo
        '
        Me.btnLicenseInfo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnLicenseInfo.Location = New System.Drawing.Point(492, 13)
        Me.btnLicenseInfo.Margin = New System.Windows.Forms.Padding(4)
        Me.btnLicenseInfo.Name = "btnLicenseInfo"
        Me.btnLicenseInfo.Size = New System.Drawing.Size(150, 35)
        Me.btnLicenseInfo.TabIndex = 101
        Me.btnLicenseInfo.TabStop = False
        Me.btnLicenseInfo.Text = "ライセンス情報"
        Me.btnLicenseInfo.UseVisualStyleBackColor = True
        '
        'btnOrderSetDefault
        '
        Me.btnOrderSetDefault.BackColor = System.Drawing.SystemColors.Control
        Me.btnOrderSetDefault.Location = New System.Drawing.Point(536, 133)
        Me.btnOrderSetDefault.Name = "btnOrderSetDefault"
        Me.btnOrderSetDefault.Size = New System.Drawing.Size(75, 25)
        Me.btnOrderSetDefault.TabIndex = 30
        Me.btnOrderSetDefault.Text = "既定値"
        Me.btnOrderSetDefault.UseVisualStyleBackColor = False
        '
        'lblOrderLeft
        '
        Me.lblOrderLeft.AutoSize = True
        Me.lblOrderLeft.Location = New System.Drawing.Point(246, 137)
        Me.lblOrderLeft.Name = "lblOrderLeft"
        Me.lblOrderLeft.Size = New System.Drawing.Size(24, 16)
        Me.lblOrderLeft.TabIndex = 108
        Me.lblOrderLeft.Text = "左"
        '
        'txtOrderTop
        '
        Me.txtOrderTop.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtOrderTop.Location = New System.Drawing.Point(180, 134)
        Me.txtOrderTop.MaxLength = 2
        Me.txtOrderTop.Name = "txtOrderTop"
        Me.txtOrderTop.Size = New System.Drawing.Size(60, 23)
        Me.txtOrderTop.TabIndex = 27
        Me.txtOrderTop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnPrtOrder
        '
        Me.btnPrtOrder.BackColor = System.Drawing.SystemColors.Control
        Me.btnPrtOrder.Location = New System.Drawing.Point(455, 133)
        Me.btnPrtOrder.Name = "btnPrtOrder"
        Me.btnPrtOrder.Size = New System.Drawing.Size(75, 25)
        Me.btnPrtOrder.TabIndex = 29
        Me.btnPrtOrder.Text = "仮表示"
        Me.btnPrtOrder.UseVisualStyleBackColor = False
        '
        'lblOrderUnit
        '
        Me.lblOrderUnit.AutoSize = True
        Me.lblOrderUnit.Location = New System.Drawing.Point(342, 137)
        Me.lblOrderUnit.Name = "lblOrderUnit"
        Me.lblOrderUnit.Size = New System.Drawing.Size(42, 16)
        Me.lblOrderUnit.TabIndex = 107
        Me.lblOrderUnit.Text = "(mm)"
        '
        'txtOrderLeft
        '
        Me.txtOrderLeft.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtOrderLeft.Location = New System.Drawing.Point(276, 134)
        Me.txtOrderLeft.MaxLength = 2
        Me.txtOrderLeft.Name = "txtOrderLeft"
        Me.txtOrderLeft.Size = New System.Drawing.Size(60, 23)
        Me.txtOrderLeft.TabIndex = 28
        Me.txtOrderLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblOrderMarginTop
        '
        Me.lblOrderMarginTop.AutoSize = True
        Me.lblOrderMarginTop.Location = New System.Drawing.Point(118, 137)
        Me.lblOrderMarginTop.Name = "lblOrderMarginTop"
        Me.lblOrderMarginTop.Size = New System.Drawing.Size(56, 16)
        Me.lblOrderMarginTop.TabIndex = 106
        Me.lblOrderMarginTop.Text = "余白上"
        '
        'cboOrderPrinterTray
        '
        Me.cboOrderPrinterTray.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOrderPrinterTray.FormattingEnabled = True
        Me.cboOrderPrinterTray.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboOrderPrinterTray.Location = New System.Drawing.Point(414, 102)
        Me.cboOrderPrinterTray.Margin = New System.Windows.Forms.Padding(4)
        Me.cboOrderPrinterTray.Name = "cboOrderPrinterTray"
        Me.cboOrderPrinterTray.Size = New System.Drawing.Size(197, 24)
        Me.cboOrderPrinterTray.TabIndex = 26
        '
        'cboOrderPrinter
        '
        Me.cboOrderPrinter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboOrderPrinter.FormattingEnabled = True
        Me.cboOrderPrinter.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cboOrderPrinter.Location = New System.Drawing.Point(116, 102)
        Me.cboOrderPrinter.Margin = New System.Windows.Forms.Padding(4)
        Me.cboOrderPrinter.Name = "cboOrderPrinter"
        Me.cboOrderPrinter.Size = New System.Drawing.Size(288, 24)
        Me.cboOrderPrinter.TabIndex = 25
        '
        'lblOrder
        '
        Me.lblOrder.AutoSize = True
        Me.lblOrder.Location = New System.Drawing.Point(8, 105)
        Me.lblOrder.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblOrder.Name = "lblOrder"
        Me.lblOrder.Size = New System.Drawing.Size(56, 16)
        Me.lblOrder.TabIndex = 100
        Me.lblOrder.Text = "注文書"
        '
        'FrmEnvironment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(655, 654)
        Me.Controls.Add(Me.btnLicenseInfo)
        Me.Controls.Add(Me.grpPrinter)
        Me.Controls.Add(Me.btnReg)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.grpDbConnection)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "FrmEnvironment"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "環境設定"
        Me.grpDbConnection.ResumeLayout(False)
        Me.grpDbConnection.PerformLayout()
        Me.grpPrinter.ResumeLayout(False)
        Me.grpPrinter.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnReg As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents grpDbConnection As System.Windows.Forms.GroupBox
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents lblUserName As System.Windows.Forms.Label
    Friend WithEvents txtServerName As System.Windows.Forms.TextBox
    Friend WithEvents lblServerName As System.Windows.Forms.Label
    Friend WithEvents rdbSQL As System.Windows.Forms.RadioButton
    Friend WithEvents rdbWindows As System.Windows.Forms.RadioButton
    Friend WithEvents lblEstimate As System.Windows.Forms.Label
    Friend WithEvents grpPrinter As System.Windows.Forms.GroupBox
    Friend WithEvents cboOtherPrinterTray As System.Windows.Forms.ComboBox
    Friend WithEvents cboOtherPrinter As System.Windows.Forms.ComboBox
    Friend WithEvents lblOther As System.Windows.Forms.Label
    Friend WithEvents cboDemandPrinterTray As System.Windows.Forms.ComboBox
    Friend WithEvents cboDemandPrinter As System.Windows.Forms.ComboBox
    Friend WithEvents lblDemand As System.Windows.Forms.Label
    Friend WithEvents cboDeliveryPrinterTray As System.Windows.Forms.ComboBox
    Friend WithEvents cboDeliveryPrinter As System.Windows.Forms.ComboBox
    Friend WithEvents lblDelivery As System.Windows.Forms.Label
    Friend WithEvents cboEstimatePrinterTray As System.Windows.Forms.ComboBox
    Friend WithEvents lblPrinterTray As System.Windows.Forms.Label
    Friend WithEvents lblPrinter As System.Windows.Forms.Label
    Friend WithEvents cboEstimatePrinter As System.Windows.Forms.ComboBox
    Friend WithEvents txtDbName As System.Windows.Forms.TextBox
    Friend WithEvents lblDbName As System.Windows.Forms.Label
    Friend WithEvents PrintDocument As System.Drawing.Printing.PrintDocument
    Friend WithEvents txtPassword As System.Windows.Forms.MaskedTextBox
    Friend WithEvents btnLicenseInfo As System.Windows.Forms.Button
    Friend WithEvents btnDBMng As System.Windows.Forms.Button
    Friend WithEvents lblDemandUnit As System.Windows.Forms.Label
    Friend WithEvents txtDemandLeft As System.Windows.Forms.TextBox
    Friend WithEvents txtDemandTop As System.Windows.Forms.TextBox
    Friend WithEvents lblDemandMarginLeft As System.Windows.Forms.Label
    Friend WithEvents lblDemandMarginTop As System.Windows.Forms.Label
    Friend WithEvents btnPrtDemand As System.Windows.Forms.Button
    Friend WithEvents btnPrtEstimate As System.Windows.Forms.Button
    Friend WithEvents lblEstimateUnit As System.Windows.Forms.Label
    Friend WithEvents txtEstimateLeft As System.Windows.Forms.TextBox
    Friend WithEvents lblEstimateMarginTop As System.Windows.Forms.Label
    Friend WithEvents lblEstimateMarginLeft As System.Windows.Forms.Label
    Friend WithEvents txtEstimateTop As System.Windows.Forms.TextBox
    Friend WithEvents btnPrtInvoice As System.Windows.Forms.Button
    Friend WithEvents lblInvoiceUnit As System.Windows.Forms.Label
    Friend WithEvents txtInvoiceLeft As System.Windows.Forms.TextBox
    Friend WithEvents txtInvoiceTop As System.Windows.Forms.TextBox
    Friend WithEvents lblInvoiceMarginLeft As System.Windows.Forms.Label
    Friend WithEvents lblInvoiceMarginTop As System.Windows.Forms.Label
    Friend WithEvents btnDemandSetDefault As System.Windows.Forms.Button
    Friend WithEvents btnInvoiceSetDefault As System.Windows.Forms.Button
    Friend WithEvents btnEstimateSetDefault As System.Windows.Forms.Button
    Friend WithEvents lblDBVersion As System.Windows.Forms.Label
    Friend WithEvents btnOrderSetDefault As System.Windows.Forms.Button
    Friend WithEvents lblOrderLeft As System.Windows.Forms.Label
    Friend WithEvents txtOrderTop As System.Windows.Forms.TextBox
    Friend WithEvents btnPrtOrder As System.Windows.Forms.Button
    Friend WithEvents lblOrderUnit As System.Windows.Forms.Label
    Friend WithEvents txtOrderLeft As System.Windows.Forms.TextBox
    Friend WithEvents lblOrderMarginTop As System.Windows.Forms.Label
    Friend WithEvents cboOrderPrinterTray As System.Windows.Forms.ComboBox
    Friend WithEvents cboOrderPrinter As System.Windows.Forms.ComboBox
    Friend WithEvents lblOrder As System.Windows.Forms.Label
End Class
