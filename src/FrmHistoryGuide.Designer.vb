<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmHistoryGuide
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmHistoryGuide))
        Me.lblCategory = New System.Windows.Forms.Label()
        Me.cboCategory = New System.Windows.Forms.ComboBox()
        Me.lblCustomerName = New System.Windows.Forms.Label()
        Me.txtCustomerName = New System.Windows.Forms.TextBox()
        Me.lblProductName = New System.Windows.Forms.Label()
        Me.txtProductName = New System.Windows.Forms.TextBox()
        Me.chkEachProduct = New System.Windows.Forms.CheckBox()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.grdHistory = New System.Windows.Forms.DataGridView()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.grdHistory_Select = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.grdHistory_Category = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdHistory_SlipNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdHistory_DetailNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdHistory_SlipDate = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdHistory_CustomerName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdHistory_Subject = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdHistory_ProductName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdHistory_Type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdHistory_Suu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdHistory_UnitPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.grdHistory_Price = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.grdHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblCategory
        '
        Me.lblCategory.AutoSize = True
        Me.lblCategory.BackColor = System.Drawing.Color.Transparent
        Me.lblCategory.Location = New System.Drawing.Point(12, 15)
        Me.lblCategory.Name = "lblCategory"
        Me.lblCategory.Size = New System.Drawing.Size(40, 16)
        Me.lblCategory.TabIndex = 0
        Me.lblCategory.Text = "区分"
        '
        'cboCategory
        '
        Me.cboCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboCategory.FormattingEnabled = True
        Me.cboCategory.Items.AddRange(New Object() {"見積・売上", "見積", "売上"})
        Me.cboCategory.Location = New System.Drawing.Point(60, 12)
        Me.cboCategory.Name = "cboCategory"
        Me.cboCategory.Size = New System.Drawing.Size(110, 24)
        Me.cboCategory.TabIndex = 10
        '
        'lblCustomerName
        '
        Me.lblCustomerName.AutoSize = True
        Me.lblCustomerName.BackColor = System.Drawing.Color.Transparent
        Me.lblCustomerName.Location = New System.Drawing.Point(185, 15)
        Me.lblCustomerName.Name = "lblCustomerName"
        Me.lblCustomerName.Size = New System.Drawing.Size(60, 16)
        Me.lblCustomerName.TabIndex = 20
        Me.lblCustomerName.Text = "得意先名"
        '
        'txtCustomerName
        '
        Me.txtCustomerName.Location = New System.Drawing.Point(250, 12)
        Me.txtCustomerName.Name = "txtCustomerName"
        Me.txtCustomerName.Size = New System.Drawing.Size(180, 23)
        Me.txtCustomerName.TabIndex = 30
        '
        'lblProductName
        '
        Me.lblProductName.AutoSize = True
        Me.lblProductName.BackColor = System.Drawing.Color.Transparent
        Me.lblProductName.Location = New System.Drawing.Point(445, 15)
        Me.lblProductName.Name = "lblProductName"
        Me.lblProductName.Size = New System.Drawing.Size(50, 16)
        Me.lblProductName.TabIndex = 40
        Me.lblProductName.Text = "商品名"
        '
        'txtProductName
        '
        Me.txtProductName.Location = New System.Drawing.Point(500, 12)
        Me.txtProductName.Name = "txtProductName"
        Me.txtProductName.Size = New System.Drawing.Size(180, 23)
        Me.txtProductName.TabIndex = 50
        '
        'chkEachProduct
        '
        Me.chkEachProduct.AutoSize = True
        Me.chkEachProduct.BackColor = System.Drawing.Color.Transparent
        Me.chkEachProduct.Checked = True
        Me.chkEachProduct.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkEachProduct.Location = New System.Drawing.Point(695, 14)
        Me.chkEachProduct.Name = "chkEachProduct"
        Me.chkEachProduct.Size = New System.Drawing.Size(90, 20)
        Me.chkEachProduct.TabIndex = 60
        Me.chkEachProduct.Text = "商品単位"
        Me.chkEachProduct.UseVisualStyleBackColor = False
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(790, 10)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(80, 28)
        Me.btnSearch.TabIndex = 70
        Me.btnSearch.Text = "検索"
        Me.btnSearch.UseVisualStyleBackColor = True
        '
        'grdHistory
        '
        Me.grdHistory.AllowUserToAddRows = False
        Me.grdHistory.AllowUserToDeleteRows = False
        Me.grdHistory.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grdHistory.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdHistory.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.grdHistory_Select, Me.grdHistory_Category, Me.grdHistory_SlipNo, Me.grdHistory_DetailNo, Me.grdHistory_SlipDate, Me.grdHistory_CustomerName, Me.grdHistory_Subject, Me.grdHistory_ProductName, Me.grdHistory_Type, Me.grdHistory_Suu, Me.grdHistory_UnitPrice, Me.grdHistory_Price})
        Me.grdHistory.ReadOnly = True
        Me.grdHistory.RowHeadersVisible = False
        Me.grdHistory.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdHistory.Location = New System.Drawing.Point(12, 45)
        Me.grdHistory.Name = "grdHistory"
        Me.grdHistory.Size = New System.Drawing.Size(858, 400)
        Me.grdHistory.TabIndex = 80
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Location = New System.Drawing.Point(790, 455)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(80, 30)
        Me.btnClose.TabIndex = 90
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'grdHistory_Select
        '
        Me.grdHistory_Select.HeaderText = "選択"
        Me.grdHistory_Select.Name = "grdHistory_Select"
        Me.grdHistory_Select.Text = "選択"
        Me.grdHistory_Select.UseColumnTextForButtonValue = True
        Me.grdHistory_Select.Width = 40
        '
        'grdHistory_Category
        '
        Me.grdHistory_Category.DataPropertyName = "Category"
        Me.grdHistory_Category.HeaderText = "区分"
        Me.grdHistory_Category.Name = "grdHistory_Category"
        Me.grdHistory_Category.Width = 45
        '
        'grdHistory_SlipNo
        '
        Me.grdHistory_SlipNo.DataPropertyName = "SlipNo"
        Me.grdHistory_SlipNo.HeaderText = "伝票No"
        Me.grdHistory_SlipNo.Name = "grdHistory_SlipNo"
        Me.grdHistory_SlipNo.Width = 70
        '
        'grdHistory_DetailNo
        '
        Me.grdHistory_DetailNo.DataPropertyName = "DetailNo"
        Me.grdHistory_DetailNo.HeaderText = "明細No"
        Me.grdHistory_DetailNo.Name = "grdHistory_DetailNo"
        Me.grdHistory_DetailNo.Width = 50
        '
        'grdHistory_SlipDate
        '
        Me.grdHistory_SlipDate.DataPropertyName = "SlipDate"
        Me.grdHistory_SlipDate.HeaderText = "日付"
        Me.grdHistory_SlipDate.Name = "grdHistory_SlipDate"
        Me.grdHistory_SlipDate.DefaultCellStyle.Format = "yyyy/MM/dd"
        Me.grdHistory_SlipDate.Width = 80
        '
        'grdHistory_CustomerName
        '
        Me.grdHistory_CustomerName.DataPropertyName = "CustomerName"
        Me.grdHistory_CustomerName.HeaderText = "得意先名"
        Me.grdHistory_CustomerName.Name = "grdHistory_CustomerName"
        Me.grdHistory_CustomerName.Width = 140
        '
        'grdHistory_Subject
        '
        Me.grdHistory_Subject.DataPropertyName = "Subject"
        Me.grdHistory_Subject.HeaderText = "件名"
        Me.grdHistory_Subject.Name = "grdHistory_Subject"
        Me.grdHistory_Subject.Width = 120
        '
        'grdHistory_ProductName
        '
        Me.grdHistory_ProductName.DataPropertyName = "ProductName"
        Me.grdHistory_ProductName.HeaderText = "商品名"
        Me.grdHistory_ProductName.Name = "grdHistory_ProductName"
        Me.grdHistory_ProductName.Width = 140
        '
        'grdHistory_Type
        '
        Me.grdHistory_Type.DataPropertyName = "Type"
        Me.grdHistory_Type.HeaderText = "型式番号"
        Me.grdHistory_Type.Name = "grdHistory_Type"
        Me.grdHistory_Type.Width = 80
        '
        'grdHistory_Suu
        '
        Me.grdHistory_Suu.DataPropertyName = "Suu"
        Me.grdHistory_Suu.HeaderText = "数量"
        Me.grdHistory_Suu.Name = "grdHistory_Suu"
        Me.grdHistory_Suu.Width = 50
        '
        'grdHistory_UnitPrice
        '
        Me.grdHistory_UnitPrice.DataPropertyName = "UnitPrice"
        Me.grdHistory_UnitPrice.HeaderText = "単価"
        Me.grdHistory_UnitPrice.Name = "grdHistory_UnitPrice"
        Me.grdHistory_UnitPrice.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.grdHistory_UnitPrice.DefaultCellStyle.Format = "#,##0"
        Me.grdHistory_UnitPrice.Width = 70
        '
        'grdHistory_Price
        '
        Me.grdHistory_Price.DataPropertyName = "Price"
        Me.grdHistory_Price.HeaderText = "金額"
        Me.grdHistory_Price.Name = "grdHistory_Price"
        Me.grdHistory_Price.DefaultCellStyle.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.grdHistory_Price.DefaultCellStyle.Format = "#,##0"
        Me.grdHistory_Price.Width = 80
        '
        'FrmHistoryGuide
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(884, 497)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.grdHistory)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.chkEachProduct)
        Me.Controls.Add(Me.txtProductName)
        Me.Controls.Add(Me.lblProductName)
        Me.Controls.Add(Me.txtCustomerName)
        Me.Controls.Add(Me.lblCustomerName)
        Me.Controls.Add(Me.cboCategory)
        Me.Controls.Add(Me.lblCategory)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmHistoryGuide"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "履歴ガイド"
        CType(Me.grdHistory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCategory As System.Windows.Forms.Label
    Friend WithEvents cboCategory As System.Windows.Forms.ComboBox
    Friend WithEvents lblCustomerName As System.Windows.Forms.Label
    Friend WithEvents txtCustomerName As System.Windows.Forms.TextBox
    Friend WithEvents lblProductName As System.Windows.Forms.Label
    Friend WithEvents txtProductName As System.Windows.Forms.TextBox
    Friend WithEvents chkEachProduct As System.Windows.Forms.CheckBox
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents grdHistory As System.Windows.Forms.DataGridView
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents grdHistory_Select As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents grdHistory_Category As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdHistory_SlipNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdHistory_DetailNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdHistory_SlipDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdHistory_CustomerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdHistory_Subject As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdHistory_ProductName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdHistory_Type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdHistory_Suu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdHistory_UnitPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdHistory_Price As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
