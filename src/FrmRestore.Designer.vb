<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmRestore
    Inherits System.Windows.Forms.Form

    'Form はコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRestore))
        Me.lblComment = New System.Windows.Forms.Label
        Me.grpDbConnection = New System.Windows.Forms.GroupBox
        Me.btnTestConn = New System.Windows.Forms.Button
        Me.txtPassword = New System.Windows.Forms.MaskedTextBox
        Me.lblPassword = New System.Windows.Forms.Label
        Me.txtUserName = New System.Windows.Forms.TextBox
        Me.lblUserName = New System.Windows.Forms.Label
        Me.txtServerName = New System.Windows.Forms.TextBox
        Me.lblServerName = New System.Windows.Forms.Label
        Me.rdbSQL = New System.Windows.Forms.RadioButton
        Me.rdbWindows = New System.Windows.Forms.RadioButton
        Me.txtFileName = New System.Windows.Forms.TextBox
        Me.lblFileName = New System.Windows.Forms.Label
        Me.btnBrowse = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.btnRestore = New System.Windows.Forms.Button
        Me.lblDbName = New System.Windows.Forms.Label
        Me.txtDbName = New System.Windows.Forms.TextBox
        Me.lblMemo = New System.Windows.Forms.Label
        Me.lblComment2 = New System.Windows.Forms.Label
        Me.grpDbConnection.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblComment
        '
        Me.lblComment.AutoSize = True
        Me.lblComment.BackColor = System.Drawing.Color.Transparent
        Me.lblComment.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.lblComment.Location = New System.Drawing.Point(20, 9)
        Me.lblComment.Name = "lblComment"
        Me.lblComment.Size = New System.Drawing.Size(451, 48)
        Me.lblComment.TabIndex = 28
        Me.lblComment.Text = "●DB復元は サレスプのDBが稼働しているマシン上で実行してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "●復元する元のDB名と復元先DB名は同じでなければなりません。"
        '
        'grpDbConnection
        '
        Me.grpDbConnection.BackColor = System.Drawing.Color.Transparent
        Me.grpDbConnection.Controls.Add(Me.btnTestConn)
        Me.grpDbConnection.Controls.Add(Me.txtPassword)
        Me.grpDbConnection.Controls.Add(Me.lblPassword)
        Me.grpDbConnection.Controls.Add(Me.txtUserName)
        Me.grpDbConnection.Controls.Add(Me.lblUserName)
        Me.grpDbConnection.Controls.Add(Me.txtServerName)
        Me.grpDbConnection.Controls.Add(Me.lblServerName)
        Me.grpDbConnection.Controls.Add(Me.rdbSQL)
        Me.grpDbConnection.Controls.Add(Me.rdbWindows)
        Me.grpDbConnection.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.grpDbConnection.Location = New System.Drawing.Point(12, 123)
        Me.grpDbConnection.Margin = New System.Windows.Forms.Padding(4)
        Me.grpDbConnection.Name = "grpDbConnection"
        Me.grpDbConnection.Padding = New System.Windows.Forms.Padding(4)
        Me.grpDbConnection.Size = New System.Drawing.Size(566, 158)
        Me.grpDbConnection.TabIndex = 31
        Me.grpDbConnection.TabStop = False
        Me.grpDbConnection.Text = "DB接続情報"
        '
        'btnTestConn
        '
        Me.btnTestConn.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnTestConn.BackColor = System.Drawing.SystemColors.Control
        Me.btnTestConn.Location = New System.Drawing.Point(458, 109)
        Me.btnTestConn.Margin = New System.Windows.Forms.Padding(4)
        Me.btnTestConn.Name = "btnTestConn"
        Me.btnTestConn.Size = New System.Drawing.Size(100, 35)
        Me.btnTestConn.TabIndex = 60
        Me.btnTestConn.Text = "接続テスト"
        Me.btnTestConn.UseVisualStyleBackColor = False
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(116, 115)
        Me.txtPassword.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(9679)
        Me.txtPassword.Size = New System.Drawing.Size(266, 23)
        Me.txtPassword.TabIndex = 50
        '
        'lblPassword
        '
        Me.lblPassword.AutoSize = True
        Me.lblPassword.Location = New System.Drawing.Point(8, 114)
        Me.lblPassword.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(70, 16)
        Me.lblPassword.TabIndex = 6
        Me.lblPassword.Text = "パスワード"
        '
        'txtUserName
        '
        Me.txtUserName.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtUserName.Location = New System.Drawing.Point(116, 84)
        Me.txtUserName.Margin = New System.Windows.Forms.Padding(4)
        Me.txtUserName.MaxLength = 64
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(266, 23)
        Me.txtUserName.TabIndex = 40
        '
        'lblUserName
        '
        Me.lblUserName.AutoSize = True
        Me.lblUserName.Location = New System.Drawing.Point(8, 83)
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
        Me.txtServerName.Size = New System.Drawing.Size(266, 23)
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
        Me.rdbSQL.Location = New System.Drawing.Point(276, 20)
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
        Me.rdbWindows.Location = New System.Drawing.Point(142, 20)
        Me.rdbWindows.Margin = New System.Windows.Forms.Padding(4)
        Me.rdbWindows.Name = "rdbWindows"
        Me.rdbWindows.Size = New System.Drawing.Size(114, 20)
        Me.rdbWindows.TabIndex = 10
        Me.rdbWindows.TabStop = True
        Me.rdbWindows.Text = "Windows認証"
        Me.rdbWindows.UseVisualStyleBackColor = True
        '
        'txtFileName
        '
        Me.txtFileName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.txtFileName.Location = New System.Drawing.Point(128, 338)
        Me.txtFileName.Name = "txtFileName"
        Me.txtFileName.Size = New System.Drawing.Size(324, 23)
        Me.txtFileName.TabIndex = 26
        '
        'lblFileName
        '
        Me.lblFileName.AutoSize = True
        Me.lblFileName.BackColor = System.Drawing.Color.Transparent
        Me.lblFileName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.lblFileName.Location = New System.Drawing.Point(20, 341)
        Me.lblFileName.Name = "lblFileName"
        Me.lblFileName.Size = New System.Drawing.Size(85, 16)
        Me.lblFileName.TabIndex = 25
        Me.lblFileName.Text = "復元ファイル"
        '
        'btnBrowse
        '
        Me.btnBrowse.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.btnBrowse.Location = New System.Drawing.Point(495, 332)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(75, 35)
        Me.btnBrowse.TabIndex = 27
        Me.btnBrowse.Text = "参照"
        Me.btnBrowse.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.btnClose.Location = New System.Drawing.Point(507, 387)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 35)
        Me.btnClose.TabIndex = 42
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnRestore
        '
        Me.btnRestore.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnRestore.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.btnRestore.Location = New System.Drawing.Point(12, 387)
        Me.btnRestore.Name = "btnRestore"
        Me.btnRestore.Size = New System.Drawing.Size(100, 35)
        Me.btnRestore.TabIndex = 41
        Me.btnRestore.Text = "復元実行"
        Me.btnRestore.UseVisualStyleBackColor = True
        '
        'lblDbName
        '
        Me.lblDbName.AutoSize = True
        Me.lblDbName.BackColor = System.Drawing.Color.Transparent
        Me.lblDbName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.lblDbName.Location = New System.Drawing.Point(20, 301)
        Me.lblDbName.Name = "lblDbName"
        Me.lblDbName.Size = New System.Drawing.Size(92, 16)
        Me.lblDbName.TabIndex = 43
        Me.lblDbName.Text = "復元先DB名"
        '
        'txtDbName
        '
        Me.txtDbName.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.txtDbName.Location = New System.Drawing.Point(128, 298)
        Me.txtDbName.Name = "txtDbName"
        Me.txtDbName.ReadOnly = True
        Me.txtDbName.Size = New System.Drawing.Size(266, 23)
        Me.txtDbName.TabIndex = 44
        Me.txtDbName.TabStop = False
        '
        'lblMemo
        '
        Me.lblMemo.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lblMemo.AutoSize = True
        Me.lblMemo.BackColor = System.Drawing.Color.Transparent
        Me.lblMemo.Font = New System.Drawing.Font("MS UI Gothic", 12.0!)
        Me.lblMemo.Location = New System.Drawing.Point(118, 396)
        Me.lblMemo.Name = "lblMemo"
        Me.lblMemo.Size = New System.Drawing.Size(317, 16)
        Me.lblMemo.TabIndex = 45
        Me.lblMemo.Text = "(接続テストに成功することで使用可能になります)"
        '
        'lblComment2
        '
        Me.lblComment2.AutoSize = True
        Me.lblComment2.BackColor = System.Drawing.Color.Transparent
        Me.lblComment2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblComment2.ForeColor = System.Drawing.Color.Red
        Me.lblComment2.Location = New System.Drawing.Point(20, 78)
        Me.lblComment2.Name = "lblComment2"
        Me.lblComment2.Size = New System.Drawing.Size(425, 32)
        Me.lblComment2.TabIndex = 46
        Me.lblComment2.Text = "DB復元：バックアップしたときのデータに戻します。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　　　　(バックアップ後に登録したデータは消えてしまいます)"
        '
        'FrmRestore
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = New System.Drawing.Size(594, 434)
        Me.Controls.Add(Me.lblComment2)
        Me.Controls.Add(Me.lblMemo)
        Me.Controls.Add(Me.txtDbName)
        Me.Controls.Add(Me.lblDbName)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnRestore)
        Me.Controls.Add(Me.btnBrowse)
        Me.Controls.Add(Me.grpDbConnection)
        Me.Controls.Add(Me.lblFileName)
        Me.Controls.Add(Me.txtFileName)
        Me.Controls.Add(Me.lblComment)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmRestore"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DB復元"
        Me.grpDbConnection.ResumeLayout(False)
        Me.grpDbConnection.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblComment As System.Windows.Forms.Label
    Friend WithEvents grpDbConnection As System.Windows.Forms.GroupBox
    Friend WithEvents btnTestConn As System.Windows.Forms.Button
    Friend WithEvents txtPassword As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents lblUserName As System.Windows.Forms.Label
    Friend WithEvents txtServerName As System.Windows.Forms.TextBox
    Friend WithEvents lblServerName As System.Windows.Forms.Label
    Friend WithEvents rdbSQL As System.Windows.Forms.RadioButton
    Friend WithEvents rdbWindows As System.Windows.Forms.RadioButton
    Friend WithEvents txtFileName As System.Windows.Forms.TextBox
    Friend WithEvents lblFileName As System.Windows.Forms.Label
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnRestore As System.Windows.Forms.Button
    Friend WithEvents lblDbName As System.Windows.Forms.Label
    Friend WithEvents txtDbName As System.Windows.Forms.TextBox
    Friend WithEvents lblMemo As System.Windows.Forms.Label
    Friend WithEvents lblComment2 As System.Windows.Forms.Label
End Class
