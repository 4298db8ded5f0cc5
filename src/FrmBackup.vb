' Backs up a SQL Server database to a file chosen on this form. On load, the server and database
' names are parsed out of the stored ConnectionString setting, and the file path is filled in from
' the last saved path or from the database name. The browse button only edits the path text. The
' backup button runs BACKUP DATABASE with the textbox values over My.Settings.DBConnectionString,
' and it stores the path for the next load only when the backup succeeds.
Imports System.Data.SqlClient

Public Class FrmBackup

    Private Sub FrmBackup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '前回の設定を読み込む
        If My.Settings.DBAuthMode = "Windows" Then
            If My.Settings.ConnectionString.Length > 0 Then
                Dim strDecryptConnectionString As String
                strDecryptConnectionString = ClsCommonKeyCryptosystem.DecryptString(My.Settings.ConnectionString, ENCRYPTION_PASS)
                ' The decrypted string must have at least two ';' segments. The text after the
                ' last '=' in the first becomes the server and in the second the database, so
                ' "Data Source=SRV;Initial Catalog=Sales" gives SRV and Sales, whatever the key
                ' names are.
                Dim strBuf() As String = strDecryptConnectionString.Split(";"c)
                txtServerName.Text = strBuf(0).Substring(strBuf(0).LastIndexOf("=") + 1)
                txtDBName.Text = strBuf(1).Substring(strBuf(1).LastIndexOf("=") + 1)
            End If
        Else
            If My.Settings.ConnectionString.Length > 0 Then
                Dim strDecryptConnectionString As String
                strDecryptConnectionString = ClsCommonKeyCryptosystem.DecryptString(My.Settings.ConnectionString, ENCRYPTION_PASS)
                strDecryptConnectionString = ClsCommonKeyCryptosystem.DecryptString(My.Settings.ConnectionString, ENCRYPTION_PASS)
                Dim strBuf() As String = strDecryptConnectionString.Split(";"c)
                txtServerName.Text = strBuf(0).Substring(strBuf(0).LastIndexOf("=") + 1)
                txtDBName.Text = strBuf(1).Substring(strBuf(1).LastIndexOf("=") + 1)
            End If
        End If

        ' A path saved by an earlier successful backup wins; otherwise database Sales gives
        ' Sales.bak in the fixed folder, and an empty database name leaves the box empty.
        If My.Settings.BackupFileName.Length > 0 Then
            txtFileName.Text = My.Settings.BackupFileName
        Else
            If txtDBName.Text.Length > 0 Then
                txtFileName.Text = "C:\SalesUp" & "\" & txtDBName.Text & ".bak"
            End If
        End If


    End Sub

    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        'SaveFileDialogクラスのインスタンスを作成
        Dim dlSaveFile As New System.Windows.Forms.SaveFileDialog()

        'はじめのファイル
        dlSaveFile.FileName = ""

        '初期表示するディレクトリ
        If txtFileName.Text.Trim.Length > 0 AndAlso txtFileName.Text.IndexOfAny(System.IO.Path.GetInvalidPathChars) < 0 Then
            ' Only a nonblank path without invalid characters reaches GetDirectoryName, which
            ' throws on such characters.
            dlSaveFile.InitialDirectory = System.IO.Path.GetDirectoryName(txtFileName.Text)
        Else
            dlSaveFile.InitialDirectory = "C:\SalesUp"
        End If

        'フィルタ
        dlSaveFile.Filter = _
    "バックアップファイル(*.bak)|*.bak|すべてのファイル(*.*)|*.*"

        'デフォルトで選択されているフィルタ
        dlSaveFile.FilterIndex = 1

        'ダイアログタイトル
        dlSaveFile.Title = "バックアップファイル名を指定してください"

        'ダイアログを閉じる前にカレントディレクトリを復元するようにする
        '（.NET Framework 1.1以降）
        dlSaveFile.RestoreDirectory = True

        '既に存在するファイル名を指定したとき警告する
        dlSaveFile.OverwritePrompt = True

        '指定したパスが存在しないとき警告する
        dlSaveFile.CheckPathExists = True

        'ダイアログを表示する
        If dlSaveFile.ShowDialog() = _
                System.Windows.Forms.DialogResult.OK Then
            'OKボタンがクリックされたとき、入力された値を取得する
            txtFileName.Text = dlSaveFile.FileName
        End If

    End Sub

    Private Sub btnBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackup.Click
        'SQLServerへの接続先と接続オブジェクトを用意
        Dim strCon As String        'SQLServerへの接続文字列
        Dim strSQL As String        'SQL文
        Dim Connection As SqlConnection     'SQLServerへの接続オブジェクト
        Dim Command As SqlCommand       'SQL文の実行オブジェクト
        strCon = ""
        strSQL = ""

        'SQLServerへ接続するための接続オブジェクトを用意
        Connection = New SqlConnection(My.Settings.DBConnectionString)

        If txtFileName.Text.Trim.Length = 0 Then
            MsgBox("バックアップファイル名を指定してください。", MsgBoxStyle.OkOnly, "DBバックアップ")
            Exit Sub
        End If

        '実行するSQL文の用意
        strSQL = "BACKUP DATABASE @DBName TO DISK = @FileName WITH INIT"

        'SQL文を実行するためのコマンドオブジェクト
        Command = New SqlCommand(strSQL, Connection)
        Command.Parameters.AddWithValue("@DBName", txtDBName.Text)
        Command.Parameters.AddWithValue("@FileName", txtFileName.Text.Trim())

        Try
            'データベースに接続
            Connection.Open()

            'SQL文を実行 
            Command.ExecuteNonQuery()

            ' Reached only when ExecuteNonQuery returns without error, so a failed backup keeps
            ' the previous default path.
            My.Settings.BackupFileName = txtFileName.Text.Trim()
            My.Settings.Save()

            MsgBox("DBバックアップが終了しました。", MsgBoxStyle.OkOnly, "DBバックアップ")

        Catch ex As Exception
            ' ex.ToString adds the exception type and stack trace to the message text.
            MsgBox("DBバックアップに失敗しました。" & vbCrLf & vbCrLf & ex.ToString, MsgBoxStyle.OkOnly, "DBバックアップ")
        Finally
            Command.Dispose()
            Connection.Dispose()
        End Try

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
