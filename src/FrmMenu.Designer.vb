<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMenu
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMenu))
        Me.btnClose = New System.Windows.Forms.Button()
        Me.btnEstimateView = New System.Windows.Forms.Button()
        Me.btnSalesView = New System.Windows.Forms.Button()
        Me.btnReceiptView = New System.Windows.Forms.Button()
        Me.btnDemandView = New System.Windows.Forms.Button()
        Me.btnEnvironment = New System.Windows.Forms.Button()
        Me.btnReceiptReg = New System.Windows.Forms.Button()
        Me.btnSalesReg = New System.Windows.Forms.Button()
        Me.btnEstimateReg = New System.Windows.Forms.Button()
        Me.grpEstimate = New System.Windows.Forms.GroupBox()
        Me.grpSales = New System.Windows.Forms.GroupBox()
        Me.grpReceipt = New System.Windows.Forms.GroupBox()
        Me.grpDemand = New System.Windows.Forms.GroupBox()
        Me.btnMakeDemand = New System.Windows.Forms.Button()
        Me.grpMaster = New System.Windows.Forms.GroupBox()
        Me.btnReceiptCategory = New System.Windows.Forms.Button()
        Me.btnProductMst = New System.Windows.Forms.Button()
        Me.btnBankMst = New System.Windows.Forms.Button()
        Me.btnMaker = New System.Windows.Forms.Button()
        Me.btnStaff = New System.Windows.Forms.Button()
        Me.btnProductCategory = New System.Windows.Forms.Button()
        Me.btnCutomerGrp = New System.Windows.Forms.Button()
        Me.btnCustomer = New System.Windows.Forms.Button()
        Me.grpEnvironment = New System.Windows.Forms.GroupBox()
        Me.btnRestore = New System.Windows.Forms.Button()
        Me.btnBackup = New System.Windows.Forms.Button()
        Me.btnCorporationInf = New System.Windows.Forms.Button()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.grpView = New System.Windows.Forms.GroupBox()
        Me.btnReceivableList = New System.Windows.Forms.Button()
        Me.btnTotalAcMonth = New System.Windows.Forms.Button()
        Me.btnSalesHistory = New System.Windows.Forms.Button()
        Me.btnTotalAcProducts = New System.Windows.Forms.Button()
        Me.btnTotalAcCustomer = New System.Windows.Forms.Button()
        Me.grpOrder = New System.Windows.Forms.GroupBox()
        Me.btnOrderView = New System.Windows.Forms.Button()
        Me.btnOrderReg = New System.Windows.Forms.Button()
        Me.grpEstimate.SuspendLayout()
        Me.grpSales.SuspendLayout()
        Me.grpReceipt.SuspendLayout()
        Me.grpDemand.SuspendLayout()
        Me.grpMaster.SuspendLayout()
        Me.grpEnvironment.SuspendLayout()
        Me.grpView.SuspendLayout()
        Me.grpOrder.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(717, 373)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(120, 35)
        Me.btnClose.TabIndex = 70
        Me.btnClose.Text = "終了"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'btnEstimateView
        '
        Me.btnEstimateView.BackColor = System.Drawing.Color.Transparent
        Me.btnEstimateView.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnEstimateView.Location = New System.Drawing.Point(6, 18)
        Me.btnEstimateView.Name = "btnEstimateView"
        Me.btnEstimateView.Size = New System.Drawing.Size(120, 35)
        Me.btnEstimateView.TabIndex = 10
        Me.btnEstimateView.Text = "見積一覧"
        Me.btnEstimateView.UseVisualStyleBackColor = False
        '
        'btnSalesView
        '
        Me.btnSalesView.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSalesView.Location = New System.Drawing.Point(6, 18)
        Me.btnSalesView.Name = "btnSalesView"
        Me.btnSalesView.Size = New System.Drawing.Size(120, 35)
        Me.btnSalesView.TabIndex = 10
        Me.btnSalesView.Text = "売上一覧"
        Me.btnSalesView.UseVisualStyleBackColor = True
        '
        'btnReceiptView
        '
        Me.btnReceiptView.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReceiptView.Location = New System.Drawing.Point(6, 18)
        Me.btnReceiptView.Name = "btnReceiptView"
        Me.btnReceiptView.Size = New System.Drawing.Size(120, 35)
        Me.btnReceiptView.TabIndex = 10
        Me.btnReceiptView.Text = "入金一覧"
        Me.btnReceiptView.UseVisualStyleBackColor = True
        '
        'btnDemandView
        '
        Me.btnDemandView.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDemandView.Location = New System.Drawing.Point(7, 59)
        Me.btnDemandView.Name = "btnDemandView"
        Me.btnDemandView.Size = New System.Drawing.Size(120, 35)
        Me.btnDemandView.TabIndex = 20
        Me.btnDemandView.Text = "請求一覧" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "＆請求書印刷"
        Me.btnDemandView.UseVisualStyleBackColor = True
        '
        'btnEnvironment
        '
        Me.btnEnvironment.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnEnvironment.Location = New System.Drawing.Point(6, 59)
        Me.btnEnvironment.Name = "btnEnvironment"
        Me.btnEnvironment.Size = New System.Drawing.Size(120, 35)
        Me.btnEnvironment.TabIndex = 20
        Me.btnEnvironment.Text = "環境設定"
        Me.btnEnvironment.UseVisualStyleBackColor = True
        '
        'btnReceiptReg
        '
        Me.btnReceiptReg.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReceiptReg.Location = New System.Drawing.Point(6, 59)
        Me.btnReceiptReg.Name = "btnReceiptReg"
        Me.btnReceiptReg.Size = New System.Drawing.Size(120, 35)
        Me.btnReceiptReg.TabIndex = 20
        Me.btnReceiptReg.Text = "入金入力"
        Me.btnReceiptReg.UseVisualStyleBackColor = True
        '
        'btnSalesReg
        '
        Me.btnSalesReg.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSalesReg.Location = New System.Drawing.Point(6, 59)
        Me.btnSalesReg.Name = "btnSalesReg"
        Me.btnSalesReg.Size = New System.Drawing.Size(120, 35)
        Me.btnSalesReg.TabIndex = 20
        Me.btnSalesReg.Text = "売上入力"
        Me.btnSalesReg.UseVisualStyleBackColor = True
        '
        'btnEstimateReg
        '
        Me.btnEstimateReg.BackColor = System.Drawing.Color.Transparent
        Me.btnEstimateReg.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnEstimateReg.Location = New System.Drawing.Point(6, 59)
        Me.btnEstimateReg.Name = "btnEstimateReg"
        Me.btnEstimateReg.Size = New System.Drawing.Size(120, 35)
        Me.btnEstimateReg.TabIndex = 20
        Me.btnEstimateReg.Text = "見積作成"
        Me.btnEstimateReg.UseVisualStyleBackColor = False
        '
        'grpEstimate
        '
        Me.grpEstimate.BackColor = System.Drawing.Color.Transparent
        Me.grpEstimate.Controls.Add(Me.btnEstimateReg)
        Me.grpEstimate.Controls.Add(Me.btnEstimateView)
        Me.grpEstimate.Location = New System.Drawing.Point(12, 24)
        Me.grpEstimate.Name = "grpEstimate"
        Me.grpEstimate.Size = New System.Drawing.Size(132, 109)
        Me.grpEstimate.TabIndex = 10
        Me.grpEstimate.TabStop = False
        Me.grpEstimate.Text = "見積処理"
        '
        'grpSales
        '
        Me.grpSales.BackColor = System.Drawing.Color.Transparent
        Me.grpSales.Controls.Add(Me.btnSalesView)
        Me.grpSales.Controls.Add(Me.btnSalesReg)
        Me.grpSales.Location = New System.Drawing.Point(150, 24)
        Me.grpSales.Name = "grpSales"
        Me.grpSales.Size = New System.Drawing.Size(132, 109)
        Me.grpSales.TabIndex = 20
        Me.grpSales.TabStop = False
        Me.grpSales.Text = "売上処理"
        '
        'grpReceipt
        '
        Me.grpReceipt.BackColor = System.Drawing.Color.Transparent
        Me.grpReceipt.Controls.Add(Me.btnReceiptReg)
        Me.grpReceipt.Controls.Add(Me.btnReceiptView)
        Me.grpReceipt.Location = New System.Drawing.Point(288, 24)
        Me.grpReceipt.Name = "grpReceipt"
        Me.grpReceipt.Size = New System.Drawing.Size(132, 109)
        Me.grpReceipt.TabIndex = 30
        Me.grpReceipt.TabStop = False
        Me.grpReceipt.Text = "入金処理"
        '
        'grpDemand
        '
        Me.grpDemand.BackColor = System.Drawing.Color.Transparent
        Me.grpDemand.Controls.Add(Me.btnMakeDemand)
        Me.grpDemand.Controls.Add(Me.btnDemandView)
        Me.grpDemand.Location = New System.Drawing.Point(426, 24)
        Me.grpDemand.Name = "grpDemand"
        Me.grpDemand.Size = New System.Drawing.Size(132, 109)
        Me.grpDemand.TabIndex = 40
        Me.grpDemand.TabStop = False
        Me.grpDemand.Text = "請求処理"
        '
        'btnMakeDemand
        '
        Me.btnMakeDemand.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMakeDemand.Location = New System.Drawing.Point(6, 18)
        Me.btnMakeDemand.Name = "btnMakeDemand"
        Me.btnMakeDemand.Size = New System.Drawing.Size(120, 35)
        Me.btnMakeDemand.TabIndex = 10
        Me.btnMakeDemand.Text = "請求データ作成"
        Me.btnMakeDemand.UseVisualStyleBackColor = True
        '
        'grpMaster
        '
        Me.grpMaster.BackColor = System.Drawing.Color.Transparent
        Me.grpMaster.Controls.Add(Me.btnReceiptCategory)
        Me.grpMaster.Controls.Add(Me.btnProductMst)
        Me.grpMaster.Controls.Add(Me.btnBankMst)
        Me.grpMaster.Controls.Add(Me.btnMaker)
        Me.grpMaster.Controls.Add(Me.btnStaff)
        Me.grpMaster.Controls.Add(Me.btnProductCategory)
        Me.grpMaster.Controls.Add(Me.btnCutomerGrp)
        Me.grpMaster.Controls.Add(Me.btnCustomer)
        Me.grpMaster.Location = New System.Drawing.Point(564, 24)
        Me.grpMaster.Name = "grpMaster"
        Me.grpMaster.Size = New System.Drawing.Size(132, 352)
        Me.grpMaster.TabIndex = 50
        Me.grpMaster.TabStop = False
        Me.grpMaster.Text = "マスタ登録"
        '
        'btnReceiptCategory
        '
        Me.btnReceiptCategory.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReceiptCategory.Location = New System.Drawing.Point(6, 264)
        Me.btnReceiptCategory.Name = "btnReceiptCategory"
        Me.btnReceiptCategory.Size = New System.Drawing.Size(120, 35)
        Me.btnReceiptCategory.TabIndex = 60
        Me.btnReceiptCategory.Text = "入金区分"
        Me.btnReceiptCategory.UseVisualStyleBackColor = True
        '
        'btnProductMst
        '
        Me.btnProductMst.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnProductMst.Location = New System.Drawing.Point(6, 100)
        Me.btnProductMst.Name = "btnProductMst"
        Me.btnProductMst.Size = New System.Drawing.Size(120, 35)
        Me.btnProductMst.TabIndex = 25
        Me.btnProductMst.Text = "商品"
        Me.btnProductMst.UseVisualStyleBackColor = True
        '
        'btnBankMst
        '
        Me.btnBankMst.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnBankMst.Location = New System.Drawing.Point(6, 305)
        Me.btnBankMst.Name = "btnBankMst"
        Me.btnBankMst.Size = New System.Drawing.Size(120, 35)
        Me.btnBankMst.TabIndex = 70
        Me.btnBankMst.Text = "銀行"
        Me.btnBankMst.UseVisualStyleBackColor = True
        '
        'btnMaker
        '
        Me.btnMaker.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnMaker.Location = New System.Drawing.Point(6, 223)
        Me.btnMaker.Name = "btnMaker"
        Me.btnMaker.Size = New System.Drawing.Size(120, 35)
        Me.btnMaker.TabIndex = 50
        Me.btnMaker.Text = "メーカー"
        Me.btnMaker.UseVisualStyleBackColor = True
        '
        'btnStaff
        '
        Me.btnStaff.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnStaff.Location = New System.Drawing.Point(6, 182)
        Me.btnStaff.Name = "btnStaff"
        Me.btnStaff.Size = New System.Drawing.Size(120, 35)
        Me.btnStaff.TabIndex = 40
        Me.btnStaff.Text = "担当者"
        Me.btnStaff.UseVisualStyleBackColor = True
        '
        'btnProductCategory
        '
        Me.btnProductCategory.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnProductCategory.Location = New System.Drawing.Point(6, 141)
        Me.btnProductCategory.Name = "btnProductCategory"
        Me.btnProductCategory.Size = New System.Drawing.Size(120, 35)
        Me.btnProductCategory.TabIndex = 30
        Me.btnProductCategory.Text = "商品区分"
        Me.btnProductCategory.UseVisualStyleBackColor = True
        '
        'btnCutomerGrp
        '
        Me.btnCutomerGrp.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCutomerGrp.Location = New System.Drawing.Point(6, 59)
        Me.btnCutomerGrp.Name = "btnCutomerGrp"
        Me.btnCutomerGrp.Size = New System.Drawing.Size(120, 35)
        Me.btnCutomerGrp.TabIndex = 20
        Me.btnCutomerGrp.Text = "得意先区分"
        Me.btnCutomerGrp.UseVisualStyleBackColor = True
        '
        'btnCustomer
        '
        Me.btnCustomer.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCustomer.Location = New System.Drawing.Point(6, 18)
        Me.btnCustomer.Name = "btnCustomer"
        Me.btnCustomer.Size = New System.Drawing.Size(120, 35)
        Me.btnCustomer.TabIndex = 10
        Me.btnCustomer.Text = "得意先"
        Me.btnCustomer.UseVisualStyleBackColor = True
        '
        'grpEnvironment
        '
        Me.grpEnvironment.BackColor = System.Drawing.Color.Transparent
        Me.grpEnvironment.Controls.Add(Me.btnRestore)
        Me.grpEnvironment.Controls.Add(Me.btnBackup)
        Me.grpEnvironment.Controls.Add(Me.btnCorporationInf)
        Me.grpEnvironment.Controls.Add(Me.btnEnvironment)
        Me.grpEnvironment.Location = New System.Drawing.Point(702, 24)
        Me.grpEnvironment.Name = "grpEnvironment"
        Me.grpEnvironment.Size = New System.Drawing.Size(132, 187)
        Me.grpEnvironment.TabIndex = 60
        Me.grpEnvironment.TabStop = False
        Me.grpEnvironment.Text = "環境設定"
        '
        'btnRestore
        '
        Me.btnRestore.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnRestore.Location = New System.Drawing.Point(6, 141)
        Me.btnRestore.Name = "btnRestore"
        Me.btnRestore.Size = New System.Drawing.Size(120, 35)
        Me.btnRestore.TabIndex = 40
        Me.btnRestore.Text = "DB復元"
        Me.btnRestore.UseVisualStyleBackColor = True
        '
        'btnBackup
        '
        Me.btnBackup.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnBackup.Location = New System.Drawing.Point(6, 100)
        Me.btnBackup.Name = "btnBackup"
        Me.btnBackup.Size = New System.Drawing.Size(120, 35)
        Me.btnBackup.TabIndex = 30
        Me.btnBackup.Text = "DBバックアップ"
        Me.btnBackup.UseVisualStyleBackColor = True
        '
        'btnCorporationInf
        '
        Me.btnCorporationInf.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCorporationInf.Location = New System.Drawing.Point(6, 18)
        Me.btnCorporationInf.Name = "btnCorporationInf"
        Me.btnCorporationInf.Size = New System.Drawing.Size(120, 35)
        Me.btnCorporationInf.TabIndex = 10
        Me.btnCorporationInf.Text = "会社情報"
        Me.btnCorporationInf.UseVisualStyleBackColor = True
        '
        'lblVersion
        '
        Me.lblVersion.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblVersion.AutoSize = True
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.Location = New System.Drawing.Point(783, 9)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.Size = New System.Drawing.Size(49, 12)
        Me.lblVersion.TabIndex = 71
        Me.lblVersion.Text = "Ver 0.0.0"
        '
        'grpView
        '
        Me.grpView.BackColor = System.Drawing.Color.Transparent
        Me.grpView.Controls.Add(Me.btnReceivableList)
        Me.grpView.Controls.Add(Me.btnTotalAcMonth)
        Me.grpView.Controls.Add(Me.btnSalesHistory)
        Me.grpView.Controls.Add(Me.btnTotalAcProducts)
        Me.grpView.Controls.Add(Me.btnTotalAcCustomer)
        Me.grpView.Location = New System.Drawing.Point(150, 139)
        Me.grpView.Name = "grpView"
        Me.grpView.Size = New System.Drawing.Size(132, 225)
        Me.grpView.TabIndex = 25
        Me.grpView.TabStop = False
        Me.grpView.Text = "帳票"
        '
        'btnReceivableList
        '
        Me.btnReceivableList.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnReceivableList.Location = New System.Drawing.Point(6, 182)
        Me.btnReceivableList.Name = "btnReceivableList"
        Me.btnReceivableList.Size = New System.Drawing.Size(120, 35)
        Me.btnReceivableList.TabIndex = 50
        Me.btnReceivableList.Text = "売掛残高一覧表"
        Me.btnReceivableList.UseVisualStyleBackColor = True
        '
        'btnTotalAcMonth
        '
        Me.btnTotalAcMonth.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnTotalAcMonth.Location = New System.Drawing.Point(6, 141)
        Me.btnTotalAcMonth.Name = "btnTotalAcMonth"
        Me.btnTotalAcMonth.Size = New System.Drawing.Size(120, 35)
        Me.btnTotalAcMonth.TabIndex = 40
        Me.btnTotalAcMonth.Text = "得意先月別" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "売上集計表"
        Me.btnTotalAcMonth.UseVisualStyleBackColor = True
        '
        'btnSalesHistory
        '
        Me.btnSalesHistory.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSalesHistory.Location = New System.Drawing.Point(6, 18)
        Me.btnSalesHistory.Name = "btnSalesHistory"
        Me.btnSalesHistory.Size = New System.Drawing.Size(120, 35)
        Me.btnSalesHistory.TabIndex = 10
        Me.btnSalesHistory.Text = "販売履歴"
        Me.btnSalesHistory.UseVisualStyleBackColor = True
        '
        'btnTotalAcProducts
        '
        Me.btnTotalAcProducts.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnTotalAcProducts.Location = New System.Drawing.Point(6, 59)
        Me.btnTotalAcProducts.Name = "btnTotalAcProducts"
        Me.btnTotalAcProducts.Size = New System.Drawing.Size(120, 35)
        Me.btnTotalAcProducts.TabIndex = 20
        Me.btnTotalAcProducts.Text = "商品別" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "売上集計表"
        Me.btnTotalAcProducts.UseVisualStyleBackColor = True
        '
        'btnTotalAcCustomer
        '
        Me.btnTotalAcCustomer.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnTotalAcCustomer.Location = New System.Drawing.Point(6, 100)
        Me.btnTotalAcCustomer.Name = "btnTotalAcCustomer"
        Me.btnTotalAcCustomer.Size = New System.Drawing.Size(120, 35)
        Me.btnTotalAcCustomer.TabIndex = 30
        Me.btnTotalAcCustomer.Text = "得意先別" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "売上集計表"
        Me.btnTotalAcCustomer.UseVisualStyleBackColor = True
        '
        'grpOrder
        '
        Me.grpOrder.BackColor = System.Drawing.Color.Transparent
        Me.grpOrder.Controls.Add(Me.btnOrderView)
        Me.grpOrder.Controls.Add(Me.btnOrderReg)
        Me.grpOrder.Location = New System.Drawing.Point(12, 139)
        Me.grpOrder.Name = "grpOrder"
        Me.grpOrder.Size = New System.Drawing.Size(132, 109)
        Me.grpOrder.TabIndex = 15
        Me.grpOrder.TabStop = False
        Me.grpOrder.Text = "注文処理"
        '
        'btnOrderView
        '
        Me.btnOrderView.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOrderView.Location = New System.Drawing.Point(6, 18)
        Me.btnOrderView.Name = "btnOrderView"
        Me.btnOrderView.Size = New System.Drawing.Size(120, 35)
        Me.btnOrderView.TabIndex = 10
        Me.btnOrderView.Text = "注文一覧"
        Me.btnOrderView.UseVisualStyleBackColor = True
        '
        'btnOrderReg
        '
        Me.btnOrderReg.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnOrderReg.Location = New System.Drawing.Point(6, 59)
        Me.btnOrderReg.Name = "btnOrderReg"
        Me.btnOrderReg.Size = New System.Drawing.Size(120, 35)
        Me.btnOrderReg.TabIndex = 20
        Me.btnOrderReg.Text = "注文書作成"
        Me.btnOrderReg.UseVisualStyleBackColor = True
        '
        'FrmMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(849, 420)
        Me.Controls.Add(Me.grpOrder)
        Me.Controls.Add(Me.grpView)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.grpEnvironment)
        Me.Controls.Add(Me.grpMaster)
        Me.Controls.Add(Me.grpDemand)
        Me.Controls.Add(Me.grpReceipt)
        Me.Controls.Add(Me.grpSales)
        Me.Controls.Add(Me.grpEstimate)
        Me.Controls.Add(Me.btnClose)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "solnetor"
        Me.grpEstimate.ResumeLayout(False)
        Me.grpSales.ResumeLayout(False)
        Me.grpReceipt.ResumeLayout(False)
        Me.grpDemand.ResumeLayout(False)
        Me.grpMaster.ResumeLayout(False)
        Me.grpEnvironment.ResumeLayout(False)
        Me.grpView.ResumeLayout(False)
        Me.grpOrder.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnEstimateView As System.Windows.Forms.Button
    Friend WithEvents btnSalesView As System.Windows.Forms.Button
    Friend WithEvents btnReceiptView As System.Windows.Forms.Button
    Friend WithEvents btnDemandView As System.Windows.Forms.Button
    Friend WithEvents btnEnvironment As System.Windows.Forms.Button
    Friend WithEvents btnReceiptReg As System.Windows.Forms.Button
    Friend WithEvents btnSalesReg As System.Windows.Forms.Button
    Friend WithEvents btnEstimateReg As System.Windows.Forms.Button
    Friend WithEvents grpEstimate As System.Windows.Forms.GroupBox
    Friend WithEvents grpSales As System.Windows.Forms.GroupBox
    Friend WithEvents grpReceipt As System.Windows.Forms.GroupBox
    Friend WithEvents grpDemand As System.Windows.Forms.GroupBox
    Friend WithEvents grpMaster As System.Windows.Forms.GroupBox
    Friend WithEvents btnCustomer As System.Windows.Forms.Button
    Friend WithEvents btnProductCategory As System.Windows.Forms.Button
    Friend WithEvents btnCutomerGrp As System.Windows.Forms.Button
    Friend WithEvents btnStaff As System.Windows.Forms.Button
    Friend WithEvents btnMakeDemand As System.Windows.Forms.Button
    Friend WithEvents btnMaker As System.Windows.Forms.Button
    Friend WithEvents grpEnvironment As System.Windows.Forms.GroupBox
    Friend WithEvents btnCorporationInf As System.Windows.Forms.Button
    Friend WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents btnBankMst As System.Windows.Forms.Button
    Friend WithEvents btnProductMst As System.Windows.Forms.Button
    Friend WithEvents btnReceiptCategory As System.Windows.Forms.Button
    Friend WithEvents grpView As System.Windows.Forms.GroupBox
    Friend WithEvents btnTotalAcProducts As System.Windows.Forms.Button
    Friend WithEvents btnTotalAcCustomer As System.Windows.Forms.Button
    Friend WithEvents btnSalesHistory As System.Windows.Forms.Button
    Friend WithEvents btnTotalAcMonth As System.Windows.Forms.Button
    Friend WithEvents btnBackup As System.Windows.Forms.Button
    Friend WithEvents btnRestore As System.Windows.Forms.Button
    Friend WithEvents btnReceivableList As System.Windows.Forms.Button
    Friend WithEvents grpOrder As System.Windows.Forms.GroupBox
    Friend WithEvents btnOrderView As System.Windows.Forms.Button
    Friend WithEvents btnOrderReg As System.Windows.Forms.Button

End Class
