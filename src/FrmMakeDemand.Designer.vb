<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMakeDemand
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMakeDemand))
        Me.lblCustomFromTo = New System.Windows.Forms.Label()
        Me.cboCustomer = New System.Windows.Forms.ComboBox()
        Me.DsMstCustomer = New solnetor.DsMstCustomer()
        Me.lblCustomer = New System.Windows.Forms.Label()
        Me.lblClosingDate = New System.Windows.Forms.Label()
        Me.cboClosingDate = New System.Windows.Forms.ComboBox()
        Me.btnCreateData = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.grpPeriod = New System.Windows.Forms.GroupBox()
        Me.txtToDate = New System.Windows.Forms.TextBox()
        Me.txtFromDate = New System.Windows.Forms.TextBox()
        Me.lblAutoDate = New System.Windows.Forms.Label()
        Me.dtpToDate = New System.Windows.Forms.DateTimePicker()
        Me.dtpFromDate = New System.Windows.Forms.DateTimePicker()
        Me.lblPeriod = New System.Windows.Forms.Label()
        Me.rdbCustom = New System.Windows.Forms.RadioButton()
        Me.rdbAuto = New System.Windows.Forms.RadioButton()
        Me.txtYearMonth = New System.Windows.Forms.TextBox()
        Me.lblYearMonth = New System.Windows.Forms.Label()
        Me.lblYearMonthS = New System.Windows.Forms.Label()
        Me.lblDemandDate = New System.Windows.Forms.Label()
        Me.dtpDemandDate = New System.Windows.Forms.DateTimePicker()
        Me.txtDemandDate = New System.Windows.Forms.TextBox()
        CType(Me.DsMstCustomer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPeriod.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblCustomFromTo
        '
        Me.lblCustomFromTo.AutoSize = True
        Me.lblCustomFromTo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCustomFromTo.Location = New System.Drawing.Point(201, 49)
        Me.lblCustomFromTo.Name = "lblCustomFromTo"
        Me.lblCustomFromTo.Size = New System.Drawing.Size(24, 16)
        Me.lblCustomFromTo.TabIndex = 2
        Me.lblCustomFromTo.Text = "～"
        '
        'cboCustomer
        '
        Me.cboCustomer.DataSource = Me.DsMstCustomer.SelectCustomer
        Me.cboCustomer.DisplayMember = "CustomerName"
        Me.cboCustomer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCustomer.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboCustomer.FormattingEnabled = True
        Me.cboCustomer.Location = New System.Drawing.Point(73, 71)
        Me.cboCustomer.MaxDropDownItems = 32
        Me.cboCustomer.Name = "cboCustomer"
        Me.cboCustomer.Size = New System.Drawing.Size(296, 24)
        Me.cboCustomer.TabIndex = 30
        Me.cboCustomer.ValueMember = "CustomerCD"
        '
        'DsMstCustomer
        '
        Me.DsMstCustomer.DataSetName = "DsMstCustomer"
        Me.DsMstCustomer.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblCustomer
        '
        Me.lblCustomer.AutoSize = True
        Me.lblCustomer.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomer.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblCustomer.Location = New System.Drawing.Point(15, 74)
        Me.lblCustomer.Name = "lblCustomer"
        Me.lblCustomer.Size = New System.Drawing.Size(56, 16)
        Me.lblCustomer.TabIndex = 5
        Me.lblCustomer.Text = "得意先"
        '
        'lblClosingDate
        '
        Me.lblClosingDate.AutoSize = True
        Me.lblClosingDate.BackColor = System.Drawing.Color.Transparent
        Me.lblClosingDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblClosingDate.Location = New System.Drawing.Point(15, 44)
        Me.lblClosingDate.Name = "lblClosingDate"
        Me.lblClosingDate.Size = New System.Drawing.Size(40, 16)
        Me.lblClosingDate.TabIndex = 6
        Me.lblClosingDate.Text = "締日"
        '
        'cboClosingDate
        '
        Me.cboClosingDate.DataSource = Me.DsMstCustomer.SelectClosingDate
        Me.cboClosingDate.DisplayMember = "ClosingDateName"
        Me.cboClosingDate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboClosingDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboClosingDate.FormattingEnabled = True
        Me.cboClosingDate.Location = New System.Drawing.Point(73, 41)
        Me.cboClosingDate.Name = "cboClosingDate"
        Me.cboClosingDate.Size = New System.Drawing.Size(121, 24)
        Me.cboClosingDate.TabIndex = 20
        Me.cboClosingDate.ValueMember = "ClosingDate"
        '
        'btnCreateData
        '
        Me.btnCreateData.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCreateData.Location = New System.Drawing.Point(12, 231)
        Me.btnCreateData.Name = "btnCreateData"
        Me.btnCreateData.Size = New System.Drawing.Size(95, 35)
        Me.btnCreateData.TabIndex = 50
        Me.btnCreateData.Text = "データ作成"
        Me.btnCreateData.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(307, 231)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 35)
        Me.btnClose.TabIndex = 60
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'grpPeriod
        '
        Me.grpPeriod.BackColor = System.Drawing.Color.Transparent
        Me.grpPeriod.Controls.Add(Me.txtToDate)
        Me.grpPeriod.Controls.Add(Me.txtFromDate)
        Me.grpPeriod.Controls.Add(Me.lblAutoDate)
        Me.grpPeriod.Controls.Add(Me.dtpToDate)
        Me.grpPeriod.Controls.Add(Me.dtpFromDate)
        Me.grpPeriod.Controls.Add(Me.lblPeriod)
        Me.grpPeriod.Controls.Add(Me.rdbCustom)
        Me.grpPeriod.Controls.Add(Me.rdbAuto)
        Me.grpPeriod.Controls.Add(Me.lblCustomFromTo)
        Me.grpPeriod.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grpPeriod.Location = New System.Drawing.Point(12, 139)
        Me.grpPeriod.Name = "grpPeriod"
        Me.grpPeriod.Size = New System.Drawing.Size(370, 86)
        Me.grpPeriod.TabIndex = 40
        Me.grpPeriod.TabStop = False
        Me.grpPeriod.Text = "期間"
        '
        'txtToDate
        '
        Me.txtToDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtToDate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtToDate.Location = New System.Drawing.Point(231, 46)
        Me.txtToDate.MaxLength = 10
        Me.txtToDate.Name = "txtToDate"
        Me.txtToDate.Size = New System.Drawing.Size(100, 23)
        Me.txtToDate.TabIndex = 63
        '
        'txtFromDate
        '
        Me.txtFromDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFromDate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtFromDate.Location = New System.Drawing.Point(70, 46)
        Me.txtFromDate.MaxLength = 10
        Me.txtFromDate.Name = "txtFromDate"
        Me.txtFromDate.Size = New System.Drawing.Size(100, 23)
        Me.txtFromDate.TabIndex = 62
        '
        'lblAutoDate
        '
        Me.lblAutoDate.AutoSize = True
        Me.lblAutoDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAutoDate.Location = New System.Drawing.Point(67, 20)
        Me.lblAutoDate.Name = "lblAutoDate"
        Me.lblAutoDate.Size = New System.Drawing.Size(86, 16)
        Me.lblAutoDate.TabIndex = 61
        Me.lblAutoDate.Text = "lblAutoDate"
        '
        'dtpToDate
        '
        Me.dtpToDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dtpToDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpToDate.Location = New System.Drawing.Point(337, 44)
        Me.dtpToDate.Name = "dtpToDate"
        Me.dtpToDate.Size = New System.Drawing.Size(20, 23)
        Me.dtpToDate.TabIndex = 53
        '
        'dtpFromDate
        '
        Me.dtpFromDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dtpFromDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFromDate.Location = New System.Drawing.Point(176, 44)
        Me.dtpFromDate.Name = "dtpFromDate"
        Me.dtpFromDate.Size = New System.Drawing.Size(19, 23)
        Me.dtpFromDate.TabIndex = 52
        '
        'lblPeriod
        '
        Me.lblPeriod.AutoSize = True
        Me.lblPeriod.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPeriod.Location = New System.Drawing.Point(59, 20)
        Me.lblPeriod.Name = "lblPeriod"
        Me.lblPeriod.Size = New System.Drawing.Size(0, 16)
        Me.lblPeriod.TabIndex = 51
        '
        'rdbCustom
        '
        Me.rdbCustom.AutoSize = True
        Me.rdbCustom.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbCustom.Location = New System.Drawing.Point(6, 47)
        Me.rdbCustom.Name = "rdbCustom"
        Me.rdbCustom.Size = New System.Drawing.Size(58, 20)
        Me.rdbCustom.TabIndex = 20
        Me.rdbCustom.TabStop = True
        Me.rdbCustom.Text = "指定"
        Me.rdbCustom.UseVisualStyleBackColor = True
        '
        'rdbAuto
        '
        Me.rdbAuto.AutoSize = True
        Me.rdbAuto.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdbAuto.Location = New System.Drawing.Point(6, 18)
        Me.rdbAuto.Name = "rdbAuto"
        Me.rdbAuto.Size = New System.Drawing.Size(58, 20)
        Me.rdbAuto.TabIndex = 10
        Me.rdbAuto.TabStop = True
        Me.rdbAuto.Text = "自動"
        Me.rdbAuto.UseVisualStyleBackColor = True
        '
        'txtYearMonth
        '
        Me.txtYearMonth.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtYearMonth.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtYearMonth.Location = New System.Drawing.Point(73, 12)
        Me.txtYearMonth.MaxLength = 7
        Me.txtYearMonth.Name = "txtYearMonth"
        Me.txtYearMonth.Size = New System.Drawing.Size(100, 23)
        Me.txtYearMonth.TabIndex = 10
        '
        'lblYearMonth
        '
        Me.lblYearMonth.AutoSize = True
        Me.lblYearMonth.BackColor = System.Drawing.Color.Transparent
        Me.lblYearMonth.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYearMonth.Location = New System.Drawing.Point(15, 15)
        Me.lblYearMonth.Name = "lblYearMonth"
        Me.lblYearMonth.Size = New System.Drawing.Size(40, 16)
        Me.lblYearMonth.TabIndex = 32
        Me.lblYearMonth.Text = "年月"
        '
        'lblYearMonthS
        '
        Me.lblYearMonthS.AutoSize = True
        Me.lblYearMonthS.BackColor = System.Drawing.Color.Transparent
        Me.lblYearMonthS.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblYearMonthS.Location = New System.Drawing.Point(179, 15)
        Me.lblYearMonthS.Name = "lblYearMonthS"
        Me.lblYearMonthS.Size = New System.Drawing.Size(104, 16)
        Me.lblYearMonthS.TabIndex = 33
        Me.lblYearMonthS.Text = "yyyy/mm形式"
        '
        'lblDemandDate
        '
        Me.lblDemandDate.AutoSize = True
        Me.lblDemandDate.BackColor = System.Drawing.Color.Transparent
        Me.lblDemandDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDemandDate.Location = New System.Drawing.Point(15, 104)
        Me.lblDemandDate.Name = "lblDemandDate"
        Me.lblDemandDate.Size = New System.Drawing.Size(56, 16)
        Me.lblDemandDate.TabIndex = 61
        Me.lblDemandDate.Text = "請求日"
        '
        'dtpDemandDate
        '
        Me.dtpDemandDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dtpDemandDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpDemandDate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.dtpDemandDate.Location = New System.Drawing.Point(179, 101)
        Me.dtpDemandDate.Name = "dtpDemandDate"
        Me.dtpDemandDate.Size = New System.Drawing.Size(21, 23)
        Me.dtpDemandDate.TabIndex = 35
        '
        'txtDemandDate
        '
        Me.txtDemandDate.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDemandDate.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtDemandDate.Location = New System.Drawing.Point(73, 101)
        Me.txtDemandDate.MaxLength = 10
        Me.txtDemandDate.Name = "txtDemandDate"
        Me.txtDemandDate.Size = New System.Drawing.Size(100, 23)
        Me.txtDemandDate.TabIndex = 33
        '
        'FrmMakeDemand
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(394, 278)
        Me.Controls.Add(Me.txtDemandDate)
        Me.Controls.Add(Me.dtpDemandDate)
        Me.Controls.Add(Me.lblDemandDate)
        Me.Controls.Add(Me.lblYearMonthS)
        Me.Controls.Add(Me.grpPeriod)
        Me.Controls.Add(Me.lblYearMonth)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.txtYearMonth)
        Me.Controls.Add(Me.btnCreateData)
        Me.Controls.Add(Me.cboClosingDate)
        Me.Controls.Add(Me.lblClosingDate)
        Me.Controls.Add(Me.lblCustomer)
        Me.Controls.Add(Me.cboCustomer)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmMakeDemand"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "請求データ作成"
        CType(Me.DsMstCustomer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPeriod.ResumeLayout(False)
        Me.grpPeriod.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCustomFromTo As System.Windows.Forms.Label
    Friend WithEvents cboCustomer As System.Windows.Forms.ComboBox
    Friend WithEvents lblCustomer As System.Windows.Forms.Label
    Friend WithEvents lblClosingDate As System.Windows.Forms.Label
    Friend WithEvents cboClosingDate As System.Windows.Forms.ComboBox
    Friend WithEvents btnCreateData As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents grpPeriod As System.Windows.Forms.GroupBox
    Friend WithEvents rdbCustom As System.Windows.Forms.RadioButton
    Friend WithEvents rdbAuto As System.Windows.Forms.RadioButton
    Friend WithEvents DsMstCustomer As solnetor.DsMstCustomer
    Friend WithEvents lblYearMonth As System.Windows.Forms.Label
    Friend WithEvents txtYearMonth As System.Windows.Forms.TextBox
    Friend WithEvents lblYearMonthS As System.Windows.Forms.Label
    Friend WithEvents lblPeriod As System.Windows.Forms.Label
    Friend WithEvents dtpToDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpFromDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblAutoDate As System.Windows.Forms.Label
    Friend WithEvents lblDemandDate As System.Windows.Forms.Label
    Friend WithEvents dtpDemandDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtDemandDate As System.Windows.Forms.TextBox
    Friend WithEvents txtToDate As System.Windows.Forms.TextBox
    Friend WithEvents txtFromDate As System.Windows.Forms.TextBox
End Class
