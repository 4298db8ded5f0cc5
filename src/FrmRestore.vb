' Lets the user restore a SQL Server database from a backup file. On load, the form fills the
' server, database and credential boxes from the settings' authentication mode and the decrypted
' stored connection string, and it proposes a backup path. The restore button is enabled only
' after a connection test against master succeeds. That test stores its connection string in
' sDbConnString, and the restore click reuses it. Changing the authentication mode, server or user
' name, or having password input rejected, disables the button again and forces a new test. The
' database name and file path are read only when restore runs.
Imports System.Data.SqlClient

Public Class FrmRestore
    ' DB接続文字列
    Private sDbConnString As String

    ''' <summary>
    ''' フォームロード時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント パラメータ</param>
    ''' <remarks></remarks>
    Private Sub FrmRestore_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' 接続文字列を分解する
        Dim aConnStringSplited As String()

        ' 設定値をコントロールにセットする
        If My.Settings.DBAuthMode = "Windows" Then
            ' Windows認証モードの場合
            ' 認証方式：Windows認証
            rdbWindows.Checked = True
            ' Changing Checked here can also fire the CheckedChanged handlers further down, so
            ' their effects on the credential boxes and the restore button apply during load as
            ' well.
            rdbSQL.Checked = False

            ' ユーザー・パスワード入力不能
            txtUserName.Enabled = False
            txtPassword.Enabled = False

            ' 設定ファイルに値があればコントロールにセット
            If My.Settings.ConnectionString.Length > 0 Then
                ' 設定ファイルの接続文字列を取得
                Dim sTempConnString As String = ClsCommonKeyCryptosystem.DecryptString( _
                                                            My.Settings.ConnectionString, ENCRYPTION_PASS)

                ' 接続文字列を分解する
                aConnStringSplited = sTempConnString.Split(";"c)

                ' サーバー名をセット
                txtServerName.Text = aConnStringSplited(0).Substring(aConnStringSplited(0).LastIndexOf("=") + 1)

                ' DB名をセットする
                txtDbName.Text = aConnStringSplited(1).Substring(aConnStringSplited(1).LastIndexOf("=") + 1)

                ' ユーザー・パスワード入力内容消去
                txtUserName.Text = ""
                ' Windows mode reads only the first two fields, so a stored string such as "Data
                ' Source=SV01;Initial Catalog=SALES" is enough and gives server SV01 and database
                ' SALES.
                txtPassword.Text = ""
            End If

        Else
            ' SQL認証モードの場合
            ' 認証方式：SQL認証
            rdbWindows.Checked = False
            rdbSQL.Checked = True

            ' ユーザー・パスワード入力可能
            txtUserName.Enabled = True
            ' In SQL mode the stored string must split into at least four fields, because indexes
            ' 2 and 3 are read without a length check and Load has no Try.
            txtPassword.Enabled = True

            ' 設定ファイルに値があればコントロールにセット
            If My.Settings.ConnectionString.Length > 0 Then
                ' 設定ファイルの接続文字列を取得
                Dim sTempConnString As String = ClsCommonKeyCryptosystem.DecryptString( _
                                                               My.Settings.ConnectionString, ENCRYPTION_PASS)

                ' The decrypted string is read by position: field 0 is the server, 1 the database,
                ' 2 the user and 3 the password. Each field keeps the text after its last "=" (the
                ' password after its first "="), so "Data Source=SV01" gives "SV01".
                sTempConnString = ClsCommonKeyCryptosystem.DecryptString( _
                                                               My.Settings.ConnectionString, ENCRYPTION_PASS)

                ' 接続文字列を分解する
                aConnStringSplited = sTempConnString.Split(";"c)

                ' サーバー名をセット
                txtServerName.Text = aConnStringSplited(0).Substring(aConnStringSplited(0).LastIndexOf("=") + 1)

                ' DB名をセットする
                txtDbName.Text = aConnStringSplited(1).Substring(aConnStringSplited(1).LastIndexOf("=") + 1)

                ' ユーザー名をセットする
                txtUserName.Text = aConnStringSplited(2).Substring(aConnStringSplited(2).LastIndexOf("=") + 1)

                ' パスワードをセットする
                txtPassword.Text = aConnStringSplited(3).Substring(aConnStringSplited(3).IndexOf("=") + 1)
            End If
        End If

        ' バックアップファイル名
        If My.Settings.BackupFileName.Length > 0 Then
            txtFileName.Text = My.Settings.BackupFileName
        Else
            ' Without a saved file name, the path is built from the database box, so database
            ' SALES gives C:\SalesUp\SALES.bak.
            txtFileName.Text = "C:\SalesUp\" & txtDbName.Text & ".bak"
        End If

        ' 復元ボタンは押せないようにしておく
        btnRestore.Enabled = False
    End Sub

    ''' <summary>
    ''' Windows認証ラジオボタンのチェック時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント パラメータ</param>
    ''' <remarks></remarks>
    Private Sub rdbWindows_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbWindows.CheckedChanged
        ' ユーザー名、パスワードは入力禁止にする
        txtUserName.Enabled = False
        ' The connection string from an earlier test was built for the other authentication mode,
        ' so restore stays locked until the user tests again.
        txtPassword.Enabled = False

        ' 復元は押せない
        btnRestore.Enabled = False
    End Sub

    ''' <summary>
    ''' SQL認証のラジオボタンのチェック時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント パラメータ</param>
    ''' <remarks></remarks>
    Private Sub rdbSQL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbSQL.CheckedChanged
        ' ユーザー名、パスワードは入力可能にする
        txtUserName.Enabled = True
        ' Same reason as the Windows handler: switching mode makes sDbConnString stale until
        ' btnTestConn is clicked again.
        txtPassword.Enabled = True

        ' 復元は押せない
        btnRestore.Enabled = False
    End Sub

    ''' <summary>
    ''' サーバー名の値が変更されたときの処理
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント パラメータ</param>
    ''' <remarks></remarks>
    Private Sub txtServerName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtServerName.TextChanged
        ' 復元は押せない
        btnRestore.Enabled = False
    End Sub

    ''' <summary>
    ''' ユーザー名の値が変更されたときの処理
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント パラメータ</param>
    ''' <remarks></remarks>
    Private Sub txtUserName_TextChanged(sender As Object, e As System.EventArgs) Handles txtUserName.TextChanged
        ' 復元は押せない
        btnRestore.Enabled = False
    End Sub

    ''' <summary>
    ''' パスワードの入力が拒否されたときの処理
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント パラメータ</param>
    ''' <remarks></remarks>
    Private Sub txtPassword_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles txtPassword.MaskInputRejected
        ' 復元は押せない
        btnRestore.Enabled = False
    End Sub

    ''' <summary>
    ''' 接続テストボタンのクリック時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント パラメータ</param>
    ''' <remarks></remarks>
    Private Sub btnTestConn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestConn.Click
        ' DBアクセスのテストをする
        testDbAccess()
    End Sub

    ''' <summary>
    ''' DBアクセスの確認
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub testDbAccess()
        Dim sSqlStr As String = ""      ' SQL文
        Dim dtDummy As New DsDataBaseMng.DATABASESDataTable

        ' DB接続文字列を取得する
        If rdbWindows.Checked Then
            ' The test always targets master rather than txtDbName, because, as the failure
            ' message tells the user, a restore needs a login that can reach master. The resulting
            ' string is kept in the field and is the one btnRestore_Click connects with.
            sDbConnString = getSQLConnWinAuthConnStr(txtServerName.Text, "master")
        Else
            sDbConnString = getSQLConnSqlAuthConnStr(txtServerName.Text, "master", txtUserName.Text, txtPassword.Text)
        End If

        ' DBに接続する
        Dim ConnectionM As New SqlConnection(sDbConnString)

        dtDummy.Clear()

        '▼データ取得クエリーを設定
        sSqlStr = "sp_databases"

        ' SQLの実行（データベース一覧の取得）
        Dim sDA As New SqlDataAdapter(sSqlStr, ConnectionM)

        Try
            ' Fill opens and closes the connection itself. Getting rows back from sp_databases
            ' proves the server and login work, and the list itself is never used.
            sDA.Fill(dtDummy)
            btnRestore.Enabled = True

            MsgBox("DB接続に成功しました。", MsgBoxStyle.OkOnly, "DB接続テスト")
        Catch ex As Exception
            MsgBox("DB接続に失敗しました。" & vbCrLf & "復元にはDB名 master " & _
                   "に接続可能な接続情報が必要です。" & vbCrLf & vbCrLf & ex.ToString, MsgBoxStyle.OkOnly, "DB接続テスト")
            ' Clearing the field on failure means no string from a failed test is left for the
            ' restore click to pick up.
            sDbConnString = ""
            btnRestore.Enabled = False
        End Try
    End Sub

    ''' <summary>
    ''' 参照ボタンのクリック時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント パラメータ</param>
    ''' <remarks></remarks>
    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        ' ファイルダイアログボックスを開く
        Dim OpenFileDialog1 As New OpenFileDialog()

        OpenFileDialog1.FileName = ""
        ' GetDirectoryName rejects paths with invalid characters, so the text is checked first.
        ' For example, "C:\SalesUp\SALES.bak" opens the dialog in C:\SalesUp, while empty or
        ' invalid text falls back to C:\SalesUp.
        If txtFileName.Text.Trim.Length > 0 AndAlso txtFileName.Text.IndexOfAny(System.IO.Path.GetInvalidPathChars) < 0 Then
            OpenFileDialog1.InitialDirectory = System.IO.Path.GetDirectoryName(txtFileName.Text)
        Else
            OpenFileDialog1.InitialDirectory = "C:\SalesUp"
        End If

        OpenFileDialog1.Filter = _
            "バックアップファイル(*.bak)|*.bak|すべてのファイル(*.*)|*.*"
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.Title = "バックアップファイル名を指定してください"
        ' RestoreDirectory puts the process's current directory back after the dialog closes, so
        ' browsing doesn't change relative-path resolution elsewhere.
        OpenFileDialog1.RestoreDirectory = True
        OpenFileDialog1.CheckPathExists = True

        Dim bResult As DialogResult = OpenFileDialog1.ShowDialog()
        ' Cancelling the dialog leaves the existing file name untouched.
        If bResult = DialogResult.OK Then
            txtFileName.Text = OpenFileDialog1.FileName
        End If
    End Sub

    ''' <summary>
    ''' 復元実行ボタンのクリック時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント パラメータ</param>
    ''' <remarks></remarks>
    Private Sub btnRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestore.Click
        ' Only emptiness is checked here. Whether the file exists is left to SQL Server, which
        ' resolves FROM DISK paths on the server machine, not on this client.
        If txtFileName.Text.Trim.Length = 0 Then
            MsgBox("復元元ファイル名を指定してください。", MsgBoxStyle.OkOnly, "復元元ファイル")
            Return
        End If

        Dim sSqlStr2 As String = ""          ' SQL文
        Dim sSqlStr As String = ""          ' SQL文

        ' DBに接続する
        Dim Connection As New SqlConnection(sDbConnString)

        ' バックアップ復元実行
        sSqlStr = "RESTORE DATABASE @DbName FROM DISK = @FileName WITH REPLACE"

        '▼SQL実行（復元）
        Dim cmDBAccess As New SqlCommand(sSqlStr, Connection)
        ' The database name and path are passed as parameters, which RESTORE DATABASE accepts in
        ' place of literals, so text typed into the boxes is never spliced into the statement.
        cmDBAccess.Parameters.AddWithValue("@DbName", txtDbName.Text)
        ' Only the file name is trimmed; the database name goes to the server exactly as typed,
        ' and txtDbName edits do not relock the button.
        cmDBAccess.Parameters.AddWithValue("@FileName", txtFileName.Text.Trim)
        Try
            ' The connection opened here uses the string saved by the last successful test, not
            ' the current contents of the server or credential boxes.
            Connection.Open()
            ' WITH REPLACE overwrites an existing database of that name. The call blocks the UI
            ' thread until the server finishes or the command fails.
            cmDBAccess.ExecuteNonQuery()

            MsgBox("DB復元が終了しました。", MsgBoxStyle.OkOnly, "DB復元")
        Catch ex As Exception
            MsgBox("DB復元に失敗しました。" & vbCrLf & vbCrLf & ex.ToString, MsgBoxStyle.OkOnly, "DB復元")
        Finally
            ' Disposal runs on success and on failure alike. The restore button stays enabled
            ' afterwards, so the user can retry with the same tested connection string.
            cmDBAccess.Dispose()
            Connection.Dispose()
        End Try

    End Sub

    ''' <summary>
    ''' 閉じるボタンのクリック時の処理
    ''' </summary>
    ''' <param name="sender">イベント発生元オブジェクト</param>
    ''' <param name="e">イベント パラメータ</param>
    ''' <remarks></remarks>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' 本フォームの終了
        Me.Close()
    End Sub

End Class
