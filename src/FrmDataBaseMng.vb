' Windows Forms dialog that lists the databases on a SQL Server instance, creates a new database
' with a fixed set of tables and starter rows, and can save a connection string for it. A search
' (btnSearch_Click through getDatabases) must succeed first. It fills the DATABASES table shown to
' the user and copies the authentication mode, server, user and password into the form's fields,
' which creDB and saveDbConnectionInfo later read. Creation (btnCreDb_Click) runs isCre, then has
' creDBScript and creTableScript write two .sql files beside the executable, makes sure the data
' folder exists, and has creDB feed both files to sqlcmd in that order while appending the output
' to a log. Success is confirmed by listing the databases again and looking for the new name.
' After that the connection string can be encrypted into the user settings and copied into the
' environment form passed to the constructor.
Imports System.Reflection
Imports System.Data.SqlClient
Imports System.Net
Imports System.Text.RegularExpressions

''' <summary>
''' The four private fields hold the connection details of the last successful search, not what is
''' currently typed. They stay at their defaults until a search succeeds, and the three strings are
''' reset to empty when a search fails. creDB builds its sqlcmd switches from them, and
''' saveDbConnectionInfo builds the saved connection string from them.
''' </summary>
Public Class FrmDataBaseMng
    'Windows認証か
    Private bIsWindows As Boolean
    'サーバーのサーバー名
    Private sServerName As String
    'サーバーのユーザー
    Private sUserName As String
    'サーバーのパスワード
    Private sPassword As String

    '環境設定フォームのインスタンス
    Private frmEnvironment As FrmEnvironment

    ''' <summary>
    ''' The environment form reference is kept as passed. Nothing uses it until
    ''' saveDbConnectionInfo, which writes the authentication mode, server, new database name and
    ''' credentials back into that form's controls so it shows the new connection without reloading
    ''' settings.
    ''' </summary>
    Public Sub New(ByVal lFrmEnvironment As FrmEnvironment)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        frmEnvironment = lFrmEnvironment
    End Sub

    ''' <summary>
    ''' Only the server and user boxes are prefilled here. The authentication radio buttons, and
    ''' whether the user and password boxes start enabled, are left as the designer sets them, so
    ''' the first CheckedChanged event decides the enabled state.
    ''' </summary>
    Private Sub FrmDataBaseMng_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'ローカルのSQL ServerのSQLEXPRESSインスタンスを見る書式
        txtServerName.Text = "localhost\SQLEXPRESS"
        ' The user name is only a starting value for SQL authentication. With Windows
        ' authentication selected, creDB passes no -U or -P switch, and getDatabases builds a
        ' Windows-authentication connection string without a user.
        txtUserName.Text = "sa"

    End Sub

    ''' <summary>
    ''' 「Windows認証」ラジオボタンをクリックされた時に発生イベント。
    ''' </summary>
    ''' <param name="sender"> イベントソースオブジェクト<br/>
    ''' </param>
    ''' <param name="e"> イベント引数。<br/>
    ''' </param>
    Private Sub rdbWindows_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbWindows.CheckedChanged
        '「ユーザー名」と「パスワード」入力するテキストボックスを不可にする。
        txtUserName.Enabled = False
        ' Disabling does not clear the boxes. Their text survives, so switching back to SQL
        ' authentication brings back whatever was typed before.
        txtPassword.Enabled = False
    End Sub

    ''' <summary>
    ''' 「SQL認証」ラジオボタンをクリックされた時に発生イベント。
    ''' </summary>
    ''' <param name="sender"> イベントソースオブジェクト<br/>
    ''' </param>
    ''' <param name="e"> イベント引数。<br/>
    ''' </param>
    Private Sub rdbSQL_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdbSQL.CheckedChanged
        '「ユーザー名」と「パスワード」入力するテキストボックスを有効にする。
        txtUserName.Enabled = True
        ' Re-enabling also keeps the previous text, so the next search uses the old user name and
        ' password unless the user edits them.
        txtPassword.Enabled = True
    End Sub

    ''' <summary>
    ''' 「DB表示」ボタンをクリックされた時に発生イベント。
    ''' </summary>
    ''' <param name="sender"> イベントソースオブジェクト<br/>
    '''                       </param>
    ''' <param name="e"> イベント引数。<br/>
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        'サーバー名が記入されているかどうかをチェック
        If txtServerName.Text.Trim.Length = 0 Then
            ' A blank or all-space server name is refused before any connection is tried. The
            ' stored connection fields keep whatever values they had from an earlier search.
            MsgBox("サーバー名を入力してください。", MsgBoxStyle.OkOnly, "DB表示")
            Exit Sub
        End If

        ' The mode, server, user and password are copied into the fields only when getDatabases
        ' returns without throwing. creDB and saveDbConnectionInfo use these copies, so editing
        ' the text boxes after a successful search does not change which server sqlcmd targets
        ' until the next search.
        Try
            'データベースを検索
            getDatabases(DsDataBaseMng.DATABASES, rdbWindows.Checked, txtServerName.Text, txtUserName.Text, txtPassword.Text)

            '認証方式を判定
            If rdbWindows.Checked Then
                ' bIsWindows mirrors the radio button at the moment of the successful search.
                ' creDB uses it to decide whether to add -U and -P, and saveDbConnectionInfo uses
                ' it to choose between the two connection-string builders and the DBAuthMode
                ' setting.
                bIsWindows = True
            Else
                bIsWindows = False
            End If
            ' The values are stored untrimmed, while the emptiness check above trimmed its copy.
            ' Surrounding spaces in these boxes therefore reach sqlcmd and the saved connection
            ' string exactly as typed.
            sServerName = txtServerName.Text
            sUserName = txtUserName.Text
            sPassword = txtPassword.Text

        Catch ex As Exception
            ' On failure the three strings are blanked but bIsWindows keeps its previous value. If
            ' the exception came from Fill, the DATABASES table was already cleared by
            ' getDatabases, so isCre will refuse creation until a search succeeds again.
            sServerName = ""
            sUserName = ""
            sPassword = ""
            ' The exception text is not shown. Only a fixed message asks the user to check the
            ' connection details, whether the cause was a bad server name, wrong credentials or an
            ' unreachable instance.
            MsgBox("DBインスタンスへの接続に失敗しました。" & vbCrLf & vbCrLf & "DB接続情報をご確認ください。", MsgBoxStyle.OkOnly, "DB接続エラー")
        End Try

    End Sub

    ''' <summary>
    ''' データベースを検索する。
    ''' </summary>
    ''' <param name="tblDataBases">列挙されたDB。</param>
    ''' <param name="bIsWindows">Windows認証の場合Ture、それ以外False</param>
    ''' <param name="sServerName">サーバーのサーバー名</param>
    ''' <param name="sUserName">サーバーのユーザー</param>
    ''' <param name="sPassword">サーバーのパスワード</param>
    ''' <remarks></remarks>
    Private Sub getDatabases(ByRef tblDataBases As DsDataBaseMng.DATABASESDataTable, _
                             ByVal bIsWindows As Boolean, ByVal sServerName As String, ByVal sUserName As String, ByVal sPassword As String)
        ' The method connects to master and runs sp_databases, which returns one row per database
        ' on the instance. Fill maps its DATABASE_NAME column into the typed table, and
        ' btnCreDb_Click compares against that column. The table is cleared before Fill, so rows
        ' never pile up across searches, and a failing Fill leaves it empty. Fill opens and closes
        ' the connection itself. Any connection or query error propagates to the caller, which
        ' turns it into a message box.
        Dim sSql As String = ""

        '受け取った接続を使用します。
        Dim sConnectionString As String
        If rdbWindows.Checked Then
            ' The connection always names master, which every instance has, so listing works
            ' before the new database exists and after it is created.
            sConnectionString = getSQLConnWinAuthConnStr(txtServerName.Text, "master")
        Else
            ' For SQL authentication the user and password go into the connection string together
            ' with the server name and master as the database.
            sConnectionString = getSQLConnSqlAuthConnStr(txtServerName.Text, "master", txtUserName.Text, txtPassword.Text)
        End If
        '接続を作成
        Dim cn As New SqlClient.SqlConnection(sConnectionString)

        'データテーブルを初期化
        tblDataBases.Clear()

        '発行するSQL
        sSql = "sp_databases"

        'SqlDataAdapterを作成
        Dim da As SqlClient.SqlDataAdapter = _
                    New SqlClient.SqlDataAdapter(sSql, cn)
        'データテーブルに設定
        da.Fill(tblDataBases)

    End Sub

    ''' <summary>
    ''' 「DB作成」ボタンをクリックされた時に発生イベント。
    ''' </summary>
    ''' <param name="sender"> イベントソースオブジェクト<br/>
    ''' </param>
    ''' <param name="e"> イベント引数。<br/>
    Private Sub btnCreDb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreDb.Click

        ' A separate local table is filled for the post-creation check. The DATABASES table behind
        ' the on-screen list, which isCre counts, is left unchanged by that recheck.
        Dim tbl As New DsDataBaseMng.DATABASESDataTable
        ' sMsg receives the combined sqlcmd output from creDB through its ByRef parameter. It is
        ' shown only when the new name cannot be found in the refreshed list.
        Dim sMsg As String = ""

        '入力チェック
        If Not isCre() Then
            ' Any failed input check stops here, before either script file is written or any
            ' folder is touched.
            Return
        End If

        'DB作成用スクリプトファイル作成
        Call creDBScript()

        'テーブル作成用スクリプトファイル作成
        Call creTableScript()

        'フォルダ(C:\SalesUp\Data)があるかどうかをチェック。フォルダが存在しない場合、続けかどうかを確認。
        If Not IO.Directory.Exists("C:\SalesUp\Data") Then
            ' Both script files already exist on disk at this point, even if the user declines the
            ' folder below. They are overwritten on the next attempt. The folder is needed because
            ' the generated CREATE DATABASE places the .mdf and .ldf files in it, and the server
            ' would reject a path that does not exist.
            If MsgBox("フォルダ C:\SalesUp\Data がありません。" & vbCrLf & "作成してもよろしいですか？", MsgBoxStyle.YesNo, "DB領域用フォルダ作成") = MsgBoxResult.No Then
                ' Declining ends the whole creation. Nothing has been sent to the server yet, so
                ' no database or tables exist from this attempt.
                MsgBox("DB領域の作成を中止しました。", MsgBoxStyle.OkOnly, "DB領域作成")
                Exit Sub
            End If
            'フォルダを作成
            Call creDbFolder()
            ' Existence is checked again after creDbFolder, so sqlcmd is never asked to place
            ' files in a folder that is still missing.
            If Not IO.Directory.Exists("C:\SalesUp\Data") Then
                MsgBox("DB領域保存フォルダの作成に失敗しました。", MsgBoxStyle.OkOnly, "DB領域作成")
                Exit Sub
            End If
        End If


        'ここからDB作成
        If creDB(sMsg) = True Then

            'DB作成後、作成したDBが一覧にあるかを確認
            Try
                ' Listing the databases again is the actual success test. creDB returns True
                ' whenever sqlcmd could be started and its output read, whatever errors the
                ' scripts themselves produced.
                Call getDatabases(tbl, bIsWindows, sServerName, sUserName, sPassword)
            Catch ex As Exception
                MsgBox("DBインスタンスへの接続に失敗しました。" & vbCrLf & vbCrLf & "DB接続情報をご確認ください。", MsgBoxStyle.OkOnly, "DB接続エラー")
                Exit Sub
            End Try
            Dim I As Integer
            For I = 0 To tbl.Count - 1
                ' The row is compared with the trimmed name, which is the same form creDBScript
                ' used in CREATE DATABASE. A match therefore means that exact database now exists.
                If tbl(I).DATABASE_NAME = txtNewDbName.Text.Trim Then
                    Exit For
                End If
            Next

            If I >= tbl.Count Then
                'マスターから取得できなかった場合

                Dim sAppPath As String = System.IO.Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location)
                ' The message appends the sqlcmd output collected by creDB, so the user sees the
                ' server's own error text alongside the failure notice.
                MsgBox("DB領域作成に失敗しました。" & vbCrLf & vbCrLf & sMsg, _
                        MsgBoxStyle.OkOnly, "DB領域作成")
                Exit Sub
            End If

            MsgBox("DB領域作成が完了しました。", _
                    MsgBoxStyle.OkOnly, "DB領域作成")

            'DB作成後、DB属性をユーザー設定に追加
            If MsgBox("DB接続情報を保存しますか？", MsgBoxStyle.YesNo, "DB接続情報保存") = vbYes Then
                ' Saving is optional. Declining still closes this form, and the settings and the
                ' environment form keep their previous connection.
                Call saveDbConnectionInfo()
            End If

            ' The form closes only after a confirmed creation. Every earlier exit leaves it open
            ' with its fields intact, so the user can correct the input and try again.
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' DB作成用チェック処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function isCre() As Boolean

        ' Every check runs and appends its own line, so a single dialog lists all problems at once
        ' instead of stopping at the first. The result is True only when no line was added.
        Dim sMsg As String = ""

        '検索済サーバーリストがあるかをチェック
        If Me.DsDataBaseMng.DATABASES.Count = 0 Then
            ' DATABASES is empty until a search succeeds. Requiring rows here forces a search
            ' first, and that search is what fills the connection fields that creDB and
            ' saveDbConnectionInfo read.
            sMsg = sMsg & "●DB接続情報を入力し、登録されているDBを検索してください。" & vbCrLf
        End If

        'DB名が記入されているかどうかをチェック
        If txtNewDbName.Text.Trim.Length = 0 Then
            ' An empty name would produce CREATE DATABASE [] and file names consisting of just the
            ' extensions. It is caught here before any script is written.
            sMsg = sMsg & "●DB名を設定してください。(デフォルト SalesUp)" & vbCrLf
        End If

        'DB名に空白があるかどうかをチェック。
        If txtNewDbName.Text.Trim().IndexOf(" ") > -1 Then
            ' Spaces are refused inside the trimmed name because creDB appends the name after -d
            ' without quoting it. Only a name with no spaces stays a single sqlcmd argument.
            sMsg = sMsg & "●新規DB名に空白文字は使用できません。" & vbCrLf
        End If

        'DB名にスクリプトを壊す文字があるかどうかをチェック。
        If txtNewDbName.Text.Trim().IndexOfAny(New Char() {"["c, "]"c, "'"c, """"c}) > -1 Then
            ' The name is spliced into the scripts inside [ ] identifiers and N'...' string
            ' literals. Any of these four characters would end the identifier or literal early and
            ' change the statement, so they are rejected.
            sMsg = sMsg & "●新規DB名に [ ] ' "" は使用できません。" & vbCrLf
        End If

        'DB名重複チェック
        For inti As Integer = 0 To grdDataBase.RowCount - 1
            ' The duplicate check scans the grid rows and compares the trimmed name with the
            ' database-name cell of each row. One hit is enough to report the clash, hence Exit
            ' For.
            If txtNewDbName.Text.Trim = grdDataBase(Me.grdDataBase_DATABASENAME.Index, inti).Value Then
                sMsg = sMsg & "●DB名""" & txtNewDbName.Text.Trim & """は既に使われています。" & vbCrLf
                Exit For
            End If
        Next

        '入力チェックの結果判定
        If sMsg.Length > 0 Then
            ' The dialog shows every accumulated line. The caller stops on False without writing
            ' any files.
            MsgBox(sMsg, MsgBoxStyle.OkOnly, "DB作成チェック")
            isCre = False
        Else
            isCre = True
        End If

    End Function

    ''' <summary>
    ''' DB作成のためのフォルダ作成処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub creDbFolder()

        'DB作成のためのフォルダを作成する。
        'DB領域作成フォルダ(C:\)に親ディレクトリ(SalesUp)が存在しない場合
        If Not IO.Directory.Exists("C:\SalesUp") Then
            ' The parent folder is created before the child. Folders that already exist are left
            ' alone, so calling this again does no harm.
            System.IO.Directory.CreateDirectory("C:\SalesUp")
        End If
        'DB領域作成フォルダに子ディレクトリ(Data)が存在しない場合、作成する
        If Not IO.Directory.Exists("C:\SalesUp\Data") Then
            ' After this step the full data path exists unless CreateDirectory threw.
            ' btnCreDb_Click checks for the folder again rather than relying on this method.
            System.IO.Directory.CreateDirectory("C:\SalesUp\Data")
        End If

    End Sub

    ''' <summary>
    ''' DB作成用スクリプト作成処理
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub creDBScript()

        'DB作成スクリプト用変数
        Dim sAppPath As String = System.IO.Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location)
        'DB作成フォルダを設定
        Dim sDbCreFolder = "C:\SalesUp\Data\"

        'DB作成SQL
        Dim sScript As String = " USE [master]" & vbCrLf
        ' Each GO ends a batch that sqlcmd sends separately, so the USE, the CREATE DATABASE and
        ' each option change run one after another. By default sqlcmd goes on after a failing
        ' batch, so later statements still run and every error ends up in the output that creDB
        ' logs.
        sScript = sScript & " GO" & vbCrLf

        'データベースの作成
        sScript = sScript & " CREATE DATABASE [" & txtNewDbName.Text.Trim() & "] ON  PRIMARY " & vbCrLf
        ' Data and log files are named after the database and placed in the fixed data folder. For
        ' a name Sales2 they become Sales2.mdf and Sales2_log.ldf, and the logical names follow
        ' the same pattern. The data file starts at 4096KB and grows by 1024KB with no maximum.
        sScript = sScript & " ( NAME = N'" & txtNewDbName.Text.Trim() & "', " & _
                "FILENAME = N'" & sDbCreFolder & txtNewDbName.Text.Trim() & ".mdf' , " & _
                "SIZE = 4096KB , " & _
                "MAXSIZE = UNLIMITED, " & _
                "FILEGROWTH = 1024KB )" & vbCrLf
        sScript = sScript & "  LOG ON " & vbCrLf
        ' The log file starts at 15040KB and grows by 10% of its current size each time, capped at
        ' 2048GB. With a 15040KB log, the first growth adds about 1504KB.
        sScript = sScript & " ( NAME = N'" & txtNewDbName.Text.Trim() & "_log', FILENAME = N'" & sDbCreFolder & txtNewDbName.Text.Trim() & "_log.ldf' , " & _
                 "SIZE = 15040KB , " & _
                 "MAXSIZE = 2048GB , " & _
                 "FILEGROWTH = 10%)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        'データベースの互換レベル設定 SQL Server 2005 (90)
        sScript = sScript & " EXEC dbo.sp_dbcmptlevel @dbname=N'" & txtNewDbName.Text.Trim() & "', @new_cmptlevel=90" & vbCrLf
        ' The compatibility level is fixed by sp_dbcmptlevel on the new database, whatever server
        ' version the script runs against.
        sScript = sScript & " GO" & vbCrLf

        '全文検索の無効化
        sScript = sScript & " IF (1 = FULLTEXTSERVICEPROPERTY('IsFullTextInstalled'))" & vbCrLf
        ' The full-text call is guarded by FULLTEXTSERVICEPROPERTY('IsFullTextInstalled'), so
        ' sp_fulltext_database is only called where full-text search is installed.
        sScript = sScript & " begin" & vbCrLf
        ' The procedure is called with a three-part name inside the new database because this
        ' session is still in master after the USE at the top.
        sScript = sScript & " EXEC [" & txtNewDbName.Text.Trim() & "].[dbo].[sp_fulltext_database] @action = 'disable'" & vbCrLf
        sScript = sScript & " end" & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '"ANSI_NULL_DEFAULT OFF" 
        sScript = sScript & " ALTER DATABASE [" & txtNewDbName.Text.Trim() & "] SET ANSI_NULL_DEFAULT OFF " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '"ANSI_NULLS OFF" 
        sScript = sScript & " ALTER DATABASE [" & txtNewDbName.Text.Trim() & "] SET ANSI_NULLS OFF " & vbCrLf
        ' These ANSI settings are only database defaults. Session SET statements override them,
        ' and the table script sets ANSI_NULLS and QUOTED_IDENTIFIER ON for its own connection
        ' before creating each table.
        sScript = sScript & " GO" & vbCrLf

        '"ANSI_PADDING OFF" 
        sScript = sScript & " ALTER DATABASE [" & txtNewDbName.Text.Trim() & "] SET ANSI_PADDING OFF " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '"ANSI_WARNINGS OFF" 
        sScript = sScript & " ALTER DATABASE [" & txtNewDbName.Text.Trim() & "] SET ANSI_WARNINGS OFF " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '"ARITHABORT OFF" 
        sScript = sScript & " ALTER DATABASE [" & txtNewDbName.Text.Trim() & "] SET ARITHABORT OFF " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '"AUTO_CLOSE OFF" 
        sScript = sScript & " ALTER DATABASE [" & txtNewDbName.Text.Trim() & "] SET AUTO_CLOSE OFF " & vbCrLf
        ' AUTO_CLOSE OFF keeps the database open between connections, and the statistics options
        ' that follow let the server create and refresh statistics on its own.
        sScript = sScript & " GO" & vbCrLf

        '"AUTO_CREATE_STATISTICS ON" 
        sScript = sScript & " ALTER DATABASE [" & txtNewDbName.Text.Trim() & "] SET AUTO_CREATE_STATISTICS ON " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '"AUTO_SHRINK OFF" 
        sScript = sScript & " ALTER DATABASE [" & txtNewDbName.Text.Trim() & "] SET AUTO_SHRINK OFF " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '"AUTO_UPDATE_STATISTICS ON" 
        sScript = sScript & " ALTER DATABASE [" & txtNewDbName.Text.Trim() & "] SET AUTO_UPDATE_STATISTICS ON " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '"CURSOR_CLOSE_ON_COMMIT OFF" 
        sScript = sScript & " ALTER DATABASE [" & txtNewDbName.Text.Trim() & "] SET CURSOR_CLOSE_ON_COMMIT OFF " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '"CURSOR_DEFAULT  GLOBAL" 
        sScript = sScript & " ALTER DATABASE [" & txtNewDbName.Text.Trim() & "] SET CURSOR_DEFAULT  GLOBAL " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '"CONCAT_NULL_YIELDS_NULL OFF" 
        sScript = sScript & " ALTER DATABASE [" & txtNewDbName.Text.Trim() & "] SET CONCAT_NULL_YIELDS_NULL OFF " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '"NUMERIC_ROUNDABORT OFF" 
        sScript = sScript & " ALTER DATABASE [" & txtNewDbName.Text.Trim() & "] SET NUMERIC_ROUNDABORT OFF " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '"QUOTED_IDENTIFIER OFF" 
        sScript = sScript & " ALTER DATABASE [" & txtNewDbName.Text.Trim() & "] SET QUOTED_IDENTIFIER OFF " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '"RECURSIVE_TRIGGERS OFF" 
        sScript = sScript & " ALTER DATABASE [" & txtNewDbName.Text.Trim() & "] SET RECURSIVE_TRIGGERS OFF " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '"DISABLE_BROKER" 
        sScript = sScript & " ALTER DATABASE [" & txtNewDbName.Text.Trim() & "] SET  DISABLE_BROKER " & vbCrLf
        ' DISABLE_BROKER and the options after it are set one per batch. A rejected option only
        ' adds an error to the log and does not stop the remaining ones.
        sScript = sScript & " GO" & vbCrLf

        '"AUTO_UPDATE_STATISTICS_ASYNC OFF" 
        sScript = sScript & " ALTER DATABASE [" & txtNewDbName.Text.Trim() & "] SET AUTO_UPDATE_STATISTICS_ASYNC OFF " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '"DATE_CORRELATION_OPTIMIZATION OFF" 
        sScript = sScript & " ALTER DATABASE [" & txtNewDbName.Text.Trim() & "] SET DATE_CORRELATION_OPTIMIZATION OFF " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '"TRUSTWORTHY OFF" 
        sScript = sScript & " ALTER DATABASE [" & txtNewDbName.Text.Trim() & "] SET TRUSTWORTHY OFF " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '"ALLOW_SNAPSHOT_ISOLATION OFF" 
        sScript = sScript & " ALTER DATABASE [" & txtNewDbName.Text.Trim() & "] SET ALLOW_SNAPSHOT_ISOLATION OFF " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '"PARAMETERIZATION SIMPLE" 
        sScript = sScript & " ALTER DATABASE [" & txtNewDbName.Text.Trim() & "] SET PARAMETERIZATION SIMPLE " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '"READ_WRITE" 
        sScript = sScript & " ALTER DATABASE [" & txtNewDbName.Text.Trim() & "] SET  READ_WRITE " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '"RECOVERY FULL" 
        sScript = sScript & " ALTER DATABASE [" & txtNewDbName.Text.Trim() & "] SET RECOVERY FULL " & vbCrLf
        ' Under full recovery, log records are kept until a log backup is taken. Together with the
        ' percentage growth set above, the .ldf file keeps growing as data changes unless such
        ' backups are made.
        sScript = sScript & " GO" & vbCrLf

        '"MULTI_USER" 
        sScript = sScript & " ALTER DATABASE [" & txtNewDbName.Text.Trim() & "] SET  MULTI_USER " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '"PAGE_VERIFY CHECKSUM"
        sScript = sScript & " ALTER DATABASE [" & txtNewDbName.Text.Trim() & "] SET PAGE_VERIFY CHECKSUM  " & vbCrLf
        ' The final GO makes sqlcmd send the last ALTER DATABASE batch, since a trailing statement
        ' without GO is sent only when the input ends.
        sScript = sScript & " GO" & vbCrLf

        'スクリプトファイルに出力
        Dim sw As New IO.StreamWriter(sAppPath + "\" + "SalesUp_CreateDB_Script.sql", False, System.Text.Encoding.Default)
        ' The script is written next to the executable with Encoding.Default, the system ANSI code
        ' page, replacing any earlier copy because append is False. creDB passes this same path to
        ' sqlcmd with -i, so the file name must stay in step with creDB.
        sw.WriteLine(sScript)
        sw.Close()

    End Sub

    ''' <summary>
    ''' テーブル作成用スクリプト作成処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub creTableScript()

        'DB作成スクリプト用変数
        Dim sAppPath As String = System.IO.Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location)
        Dim sResource As String

        'DBリソースファイルフォルダ設定
        sResource = sAppPath & "\Data\"

        'テーブル作成SQL
        Dim sScript As String = " USE [" & txtNewDbName.Text.Trim() & "]" & vbCrLf
        ' The script starts with USE on the new database, and creDB also passes -d with the same
        ' name. Every CREATE TABLE and INSERT below therefore lands in the new database rather
        ' than in master.
        sScript = sScript & " GO" & vbCrLf

        '***** 銀行マスターテーブル作成 *****
        sScript = sScript & " /****** オブジェクト:  Table [dbo].[Mst_Bank]    スクリプト日付: 09/26/2011 16:31:02 ******/" & vbCrLf
        ' Each table block first sets ANSI_NULLS and QUOTED_IDENTIFIER ON in its own batch. The
        ' table takes these session settings at the moment it is created.
        sScript = sScript & " SET ANSI_NULLS ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " SET QUOTED_IDENTIFIER ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        ' Each table is created in its own batch. If one fails, for example because it already
        ' exists, the others are still created and the failure appears in the log.
        sScript = sScript & " CREATE TABLE [dbo].[Mst_Bank](" & vbCrLf
        sScript = sScript & " 	[BankCD] [int] IDENTITY(1,1) NOT NULL," & vbCrLf
        sScript = sScript & " 	[BankName] [nvarchar](64) NOT NULL CONSTRAINT [DF_Mst_Bank_BankName]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[BranchName] [nvarchar](64) NOT NULL CONSTRAINT [DF_Mst_Bank_BranchName]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[AccountType] [nvarchar](8) NOT NULL CONSTRAINT [DF_Mst_Bank_AccountType]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[AccountNo] [nvarchar](32) NOT NULL CONSTRAINT [DF_Mst_Bank_AccountNo]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[AccountName] [nvarchar](32) NOT NULL," & vbCrLf
        sScript = sScript & " 	[Sort] [int] NULL," & vbCrLf
        ' Rows carry a DelFlg bit defaulting to 0, plus nullable DelDate and DelMachine columns.
        ' The same registration, change and deletion audit columns recur in many tables below.
        sScript = sScript & " 	[DelFlg] [bit] NOT NULL CONSTRAINT [DF_Mst_Bank_DelFlg]  DEFAULT ((0))," & vbCrLf
        ' RegDate is NOT NULL with no default, so every insert into these tables has to supply it.
        ' The seed rows later in this script do so for Mst_ReceiptCategory.
        sScript = sScript & " 	[RegDate] [datetime] NOT NULL," & vbCrLf
        sScript = sScript & " 	[RegMachine] [nvarchar](50) NOT NULL CONSTRAINT [DF_Mst_Bank_RegMachine]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[ChgDate] [datetime] NULL," & vbCrLf
        sScript = sScript & " 	[ChgMachine] [nvarchar](50) NULL," & vbCrLf
        sScript = sScript & " 	[DelDate] [datetime] NULL," & vbCrLf
        sScript = sScript & " 	[DelMachine] [nvarchar](50) NULL," & vbCrLf
        ' The code column is both the IDENTITY and the clustered primary key. Rows are stored in
        ' code order, and codes start at 1 and rise by 1 per insert.
        sScript = sScript & "  CONSTRAINT [PK_Mst_Bank] PRIMARY KEY CLUSTERED " & vbCrLf
        sScript = sScript & " (" & vbCrLf
        sScript = sScript & " 	[BankCD] ASC" & vbCrLf
        ' The same index options are repeated for every primary key in this script. Only the table
        ' and key columns differ between blocks.
        sScript = sScript & " )WITH (PAD_INDEX  = OFF, STATISTICS_NORECOMPUTE  = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS  = ON, ALLOW_PAGE_LOCKS  = ON) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " ) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '***** 得意先マスターテーブル作成 *****
        sScript = sScript & " /****** オブジェクト:  Table [dbo].[Mst_Customer]    スクリプト日付: 09/26/2011 16:31:02 ******/" & vbCrLf
        sScript = sScript & " SET ANSI_NULLS ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " SET QUOTED_IDENTIFIER ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " CREATE TABLE [dbo].[Mst_Customer](" & vbCrLf
        sScript = sScript & " 	[CustomerCD] [int] IDENTITY(1,1) NOT NULL," & vbCrLf
        sScript = sScript & " 	[CustomerName] [nvarchar](128) NOT NULL CONSTRAINT [DF_Mst_Customer_CustomerName]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[CustomerNameKana] [nvarchar](128) NOT NULL CONSTRAINT [DF_Mst_Customer_CustomerNameKana]  DEFAULT ('')," & vbCrLf
        ' Unlike most text columns here, Honorific defaults to a fixed honorific rather than an
        ' empty string, so customers inserted without one still get a value.
        sScript = sScript & " 	[Honorific] [nvarchar](8) NOT NULL CONSTRAINT [DF__Mst_Custo__Honor__2DE6D218]  DEFAULT ('御中')," & vbCrLf
        sScript = sScript & " 	[ZipCD] [nvarchar](8) NOT NULL CONSTRAINT [DF_Mst_Customer_ZipCD]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[Address] [nvarchar](128) NOT NULL CONSTRAINT [DF_Mst_Customer_Address]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[Building] [nvarchar](128) NOT NULL CONSTRAINT [DF_Mst_Customer_Building]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[Tel] [nvarchar](32) NOT NULL CONSTRAINT [DF_Mst_Customer_Tel]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[Fax] [nvarchar](32) NOT NULL CONSTRAINT [DF_Mst_Customer_Fax]  DEFAULT ('')," & vbCrLf
        ' CustomerGrpCD is a plain nullable int. No foreign key is declared in this script, so the
        ' link to Mst_CustomerGrp is kept only by the program's own code.
        sScript = sScript & " 	[CustomerGrpCD] [int] NULL," & vbCrLf
        ' ClosingDate defaults to 31, so a customer inserted without a closing day gets 31.
        sScript = sScript & " 	[ClosingDate] [int] NOT NULL CONSTRAINT [DF_Mst_Customer_ClosingDate]  DEFAULT ((31))," & vbCrLf
        sScript = sScript & " 	[CopyPrintFlg] [bit] NOT NULL CONSTRAINT [DF__Mst_Custo__CopyP__2A164134]  DEFAULT ((0))," & vbCrLf
        sScript = sScript & " 	[DelFlg] [bit] NOT NULL CONSTRAINT [DF_Mst_Customer_DelFlg]  DEFAULT ((0))," & vbCrLf
        sScript = sScript & " 	[RegDate] [datetime] NOT NULL," & vbCrLf
        sScript = sScript & " 	[RegMachine] [nvarchar](50) NOT NULL CONSTRAINT [DF_Mst_Customer_RegMachine]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[ChgDate] [datetime] NULL," & vbCrLf
        sScript = sScript & " 	[ChgMachine] [nvarchar](50) NULL," & vbCrLf
        sScript = sScript & " 	[DelDate] [datetime] NULL," & vbCrLf
        sScript = sScript & " 	[DelMachine] [nvarchar](50) NULL," & vbCrLf
        sScript = sScript & "  CONSTRAINT [PK_Mst_Customer] PRIMARY KEY CLUSTERED " & vbCrLf
        sScript = sScript & " (" & vbCrLf
        sScript = sScript & " 	[CustomerCD] ASC" & vbCrLf
        sScript = sScript & " )WITH (PAD_INDEX  = OFF, STATISTICS_NORECOMPUTE  = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS  = ON, ALLOW_PAGE_LOCKS  = ON) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " ) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '***** 得意先マスターグループテーブル作成 *****
        sScript = sScript & " /****** オブジェクト:  Table [dbo].[Mst_CustomerGrp]    スクリプト日付: 09/26/2011 16:31:02 ******/" & vbCrLf
        sScript = sScript & " SET ANSI_NULLS ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " SET QUOTED_IDENTIFIER ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " CREATE TABLE [dbo].[Mst_CustomerGrp](" & vbCrLf
        sScript = sScript & " 	[CustomerGrpCD] [int] IDENTITY(1,1) NOT NULL," & vbCrLf
        sScript = sScript & " 	[CustomerGrpName] [nvarchar](128) NOT NULL CONSTRAINT [DF_Mst_CustomerGrp_CustomerGrpName]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[Sort] [int] NULL," & vbCrLf
        sScript = sScript & " 	[DelFlg] [bit] NOT NULL CONSTRAINT [DF_Mst_CustomerGrp_DelFlg]  DEFAULT ((0))," & vbCrLf
        sScript = sScript & " 	[RegDate] [datetime] NOT NULL," & vbCrLf
        sScript = sScript & " 	[RegMachine] [nvarchar](50) NOT NULL CONSTRAINT [DF_Mst_CustomerGrp_RegMachine]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[ChgDate] [datetime] NULL," & vbCrLf
        sScript = sScript & " 	[ChgMachine] [nvarchar](50) NULL," & vbCrLf
        sScript = sScript & " 	[DelDate] [datetime] NULL," & vbCrLf
        sScript = sScript & " 	[DelMachine] [nvarchar](50) NULL," & vbCrLf
        sScript = sScript & "  CONSTRAINT [PK_Mst_CustomerGrp] PRIMARY KEY CLUSTERED " & vbCrLf
        sScript = sScript & " (" & vbCrLf
        sScript = sScript & " 	[CustomerGrpCD] ASC" & vbCrLf
        sScript = sScript & " )WITH (PAD_INDEX  = OFF, STATISTICS_NORECOMPUTE  = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS  = ON, ALLOW_PAGE_LOCKS  = ON) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " ) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '***** メーカーマスターテーブル作成 *****
        sScript = sScript & " /****** オブジェクト:  Table [dbo].[Mst_Maker]    スクリプト日付: 09/26/2011 16:31:02 ******/" & vbCrLf
        sScript = sScript & " SET ANSI_NULLS ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " SET QUOTED_IDENTIFIER ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " CREATE TABLE [dbo].[Mst_Maker](" & vbCrLf
        sScript = sScript & " 	[MakerCD] [int] IDENTITY(1,1) NOT NULL," & vbCrLf
        sScript = sScript & " 	[MakerName] [nvarchar](128) NOT NULL CONSTRAINT [DF_Mst_Maker_MakerName]  DEFAULT ('')," & vbCrLf
        ' Constraint names must be unique within the schema, which is why every DEFAULT in these
        ' blocks carries its own name. Copying a block to add a table or column means giving each
        ' new constraint a fresh name, or the CREATE TABLE fails.
        sScript = sScript & " 	[MakerNameKana] [nvarchar](128) NOT NULL CONSTRAINT [DF_Mst_Maker_MakerName1]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[Sort] [int] NULL," & vbCrLf
        sScript = sScript & " 	[DelFlg] [bit] NOT NULL CONSTRAINT [DF_Mst_Maker_DelFlg]  DEFAULT ((0))," & vbCrLf
        sScript = sScript & " 	[RegDate] [datetime] NOT NULL," & vbCrLf
        sScript = sScript & " 	[RegMachine] [nvarchar](50) NOT NULL CONSTRAINT [DF_Mst_Maker_RegMachine]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[ChgDate] [datetime] NULL," & vbCrLf
        sScript = sScript & " 	[ChgMachine] [nvarchar](50) NULL," & vbCrLf
        sScript = sScript & " 	[DelDate] [datetime] NULL," & vbCrLf
        sScript = sScript & " 	[DelMachine] [nvarchar](50) NULL," & vbCrLf
        sScript = sScript & "  CONSTRAINT [PK_Mst_Maker] PRIMARY KEY CLUSTERED " & vbCrLf
        sScript = sScript & " (" & vbCrLf
        sScript = sScript & " 	[MakerCD] ASC" & vbCrLf
        sScript = sScript & " )WITH (PAD_INDEX  = OFF, STATISTICS_NORECOMPUTE  = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS  = ON, ALLOW_PAGE_LOCKS  = ON) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " ) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '***** 商品マスターテーブル作成 *****
        sScript = sScript & " /****** オブジェクト:  Table [dbo].[Mst_Product]    スクリプト日付: 09/26/2011 16:31:02 ******/" & vbCrLf
        sScript = sScript & " SET ANSI_NULLS ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " SET QUOTED_IDENTIFIER ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " CREATE TABLE [dbo].[Mst_Product](" & vbCrLf
        sScript = sScript & " 	[ProductCD] [int] IDENTITY(1,1) NOT NULL," & vbCrLf
        sScript = sScript & " 	[ProductName] [nvarchar](128) NOT NULL CONSTRAINT [DF_Mst_Product_ProductName]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[ProductNameKana] [nvarchar](128) NOT NULL CONSTRAINT [DF__Mst_Produ__Produ__2EDAF651]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[Type] [nvarchar](64) NOT NULL CONSTRAINT [DF__Mst_Produc__Type__607251E5]  DEFAULT ('')," & vbCrLf
        ' ProductCategoryCD and MakerCD are nullable int references with no foreign key, so a
        ' product can exist without a category or maker.
        sScript = sScript & " 	[ProductCategoryCD] [int] NULL," & vbCrLf
        sScript = sScript & " 	[MakerCD] [int] NULL," & vbCrLf
        sScript = sScript & " 	[Unit] [nvarchar](4) NOT NULL CONSTRAINT [DF_Mst_Product_Unit]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[UnitCostPrice] [money] NULL," & vbCrLf
        sScript = sScript & " 	[UnitPrice] [money] NULL," & vbCrLf
        sScript = sScript & " 	[StandardPrice] [money] NULL," & vbCrLf
        sScript = sScript & " 	[DelFlg] [bit] NOT NULL CONSTRAINT [DF_Mst_Product_DelFlg]  DEFAULT ((0))," & vbCrLf
        sScript = sScript & " 	[RegDate] [datetime] NOT NULL," & vbCrLf
        sScript = sScript & " 	[RegMachine] [nvarchar](50) NOT NULL CONSTRAINT [DF_Mst_Product_RegMachine]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[ChgDate] [datetime] NULL," & vbCrLf
        sScript = sScript & " 	[ChgMachine] [nvarchar](50) NULL," & vbCrLf
        sScript = sScript & " 	[DelDate] [datetime] NULL," & vbCrLf
        sScript = sScript & " 	[DelMachine] [nvarchar](50) NULL," & vbCrLf
        sScript = sScript & "  CONSTRAINT [PK_Mst_Product] PRIMARY KEY CLUSTERED " & vbCrLf
        sScript = sScript & " (" & vbCrLf
        sScript = sScript & " 	[ProductCD] ASC" & vbCrLf
        sScript = sScript & " )WITH (PAD_INDEX  = OFF, STATISTICS_NORECOMPUTE  = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS  = ON, ALLOW_PAGE_LOCKS  = ON) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " ) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '***** 商品区分マスターテーブル作成 *****
        sScript = sScript & " /****** オブジェクト:  Table [dbo].[Mst_ProductCategory]    スクリプト日付: 09/26/2011 16:31:02 ******/" & vbCrLf
        sScript = sScript & " SET ANSI_NULLS ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " SET QUOTED_IDENTIFIER ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " CREATE TABLE [dbo].[Mst_ProductCategory](" & vbCrLf
        sScript = sScript & " 	[ProductCategoryCD] [int] IDENTITY(1,1) NOT NULL," & vbCrLf
        sScript = sScript & " 	[ProductCategoryName] [nvarchar](128) NOT NULL CONSTRAINT [DF_Mst_ProductCategory_ProductCategoryName]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[Sort] [int] NULL," & vbCrLf
        sScript = sScript & " 	[DelFlg] [bit] NOT NULL CONSTRAINT [DF_Mst_ProductCategory_DelFlg]  DEFAULT ((0))," & vbCrLf
        sScript = sScript & " 	[RegDate] [datetime] NOT NULL," & vbCrLf
        sScript = sScript & " 	[RegMachine] [nvarchar](50) NOT NULL CONSTRAINT [DF_Mst_ProductCategory_RegMachine]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[ChgDate] [datetime] NULL," & vbCrLf
        sScript = sScript & " 	[ChgMachine] [nvarchar](50) NULL," & vbCrLf
        sScript = sScript & " 	[DelDate] [datetime] NULL," & vbCrLf
        sScript = sScript & " 	[DelMachine] [nvarchar](50) NULL," & vbCrLf
        sScript = sScript & "  CONSTRAINT [PK_Mst_ProductCategory] PRIMARY KEY CLUSTERED " & vbCrLf
        sScript = sScript & " (" & vbCrLf
        sScript = sScript & " 	[ProductCategoryCD] ASC" & vbCrLf
        sScript = sScript & " )WITH (PAD_INDEX  = OFF, STATISTICS_NORECOMPUTE  = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS  = ON, ALLOW_PAGE_LOCKS  = ON) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " ) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '***** 商品価格マスターテーブル作成 *****
        sScript = sScript & " /****** オブジェクト:  Table [dbo].[Mst_ProductPrice]    スクリプト日付: 09/26/2011 16:31:02 ******/" & vbCrLf
        sScript = sScript & " SET ANSI_NULLS ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " SET QUOTED_IDENTIFIER ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " CREATE TABLE [dbo].[Mst_ProductPrice](" & vbCrLf
        ' The primary key is ProductCD plus CustomerCD, so there is at most one price row for each
        ' product and customer pair. Neither column is an IDENTITY, so both values must be
        ' supplied on insert.
        sScript = sScript & " 	[ProductCD] [int] NOT NULL," & vbCrLf
        sScript = sScript & " 	[CustomerCD] [int] NOT NULL," & vbCrLf
        sScript = sScript & " 	[UnitCostPrice] [money] NULL," & vbCrLf
        sScript = sScript & " 	[UnitPrice] [money] NULL," & vbCrLf
        sScript = sScript & " 	[RegDate] [datetime] NOT NULL," & vbCrLf
        sScript = sScript & " 	[RegMachine] [nvarchar](50) NOT NULL CONSTRAINT [DF_Mst_ProductPrice_RegMachine]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[ChgDate] [datetime] NULL," & vbCrLf
        sScript = sScript & " 	[ChgMachine] [nvarchar](50) NULL," & vbCrLf
        sScript = sScript & "  CONSTRAINT [PK_Mst_ProductPrice] PRIMARY KEY CLUSTERED " & vbCrLf
        sScript = sScript & " (" & vbCrLf
        sScript = sScript & " 	[ProductCD] ASC," & vbCrLf
        sScript = sScript & " 	[CustomerCD] ASC" & vbCrLf
        sScript = sScript & " )WITH (PAD_INDEX  = OFF, STATISTICS_NORECOMPUTE  = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS  = ON, ALLOW_PAGE_LOCKS  = ON) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " ) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " " & vbCrLf
        sScript = sScript & " GO" & vbCrLf


        '***** プロパティマスターテーブル作成 *****
        sScript = sScript & " /****** オブジェクト:  Table [dbo].[Mst_Property]    スクリプト日付: 09/26/2011 16:31:02 ******/" & vbCrLf
        sScript = sScript & " SET ANSI_NULLS ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " SET QUOTED_IDENTIFIER ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " CREATE TABLE [dbo].[Mst_Property](" & vbCrLf
        ' PropertyKey is the primary key, so each setting name can appear only once. The seed
        ' inserts at the end of this script each use a different key.
        sScript = sScript & " 	[PropertyKey] [nvarchar](256) NOT NULL CONSTRAINT [DF_Mst_Property_PropertyKey]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[PropertyValue] [nvarchar](256) NOT NULL CONSTRAINT [DF_Mst_Property_PropertyValue]  DEFAULT ('')," & vbCrLf
        sScript = sScript & "  CONSTRAINT [PK_Mst_Property] PRIMARY KEY CLUSTERED " & vbCrLf
        sScript = sScript & " (" & vbCrLf
        sScript = sScript & " 	[PropertyKey] ASC" & vbCrLf
        sScript = sScript & " )WITH (PAD_INDEX  = OFF, STATISTICS_NORECOMPUTE  = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS  = ON, ALLOW_PAGE_LOCKS  = ON) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " ) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '***** 入金区分マスターテーブル作成 *****
        sScript = sScript & " /****** オブジェクト:  Table [dbo].[Mst_ReceiptCategory]    スクリプト日付: 09/26/2011 16:31:02 ******/" & vbCrLf
        sScript = sScript & " SET ANSI_NULLS ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " SET QUOTED_IDENTIFIER ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " CREATE TABLE [dbo].[Mst_ReceiptCategory](" & vbCrLf
        sScript = sScript & " 	[ReceiptCategoryCD] [int] IDENTITY(1,1) NOT NULL," & vbCrLf
        sScript = sScript & " 	[ReceiptCategoryName] [nvarchar](128) NOT NULL CONSTRAINT [DF_Mst_ReceiptCategory_ReceiptCategoryName]  DEFAULT ('')," & vbCrLf
        ' ReceiptGrpCD is NOT NULL with no default and no foreign key. The seed rows below use
        ' only the codes 1 and 2 that are inserted into Mst_ReceiptGrp.
        sScript = sScript & " 	[ReceiptGrpCD] [int] NOT NULL," & vbCrLf
        sScript = sScript & " 	[Sort] [int] NULL," & vbCrLf
        sScript = sScript & " 	[DelFlg] [bit] NOT NULL CONSTRAINT [DF_Mst_ReceiptCategory_DelFlg]  DEFAULT ((0))," & vbCrLf
        sScript = sScript & " 	[RegDate] [datetime] NOT NULL," & vbCrLf
        sScript = sScript & " 	[RegMachine] [nvarchar](50) NOT NULL CONSTRAINT [DF_Mst_ReceiptCategory_RegMachine]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[ChgDate] [datetime] NULL," & vbCrLf
        sScript = sScript & " 	[ChgMachine] [nvarchar](50) NULL," & vbCrLf
        sScript = sScript & " 	[DelDate] [datetime] NULL," & vbCrLf
        sScript = sScript & " 	[DelMachine] [nvarchar](50) NULL," & vbCrLf
        sScript = sScript & "  CONSTRAINT [PK_Mst_ReceiptCategory] PRIMARY KEY CLUSTERED " & vbCrLf
        sScript = sScript & " (" & vbCrLf
        sScript = sScript & " 	[ReceiptCategoryCD] ASC" & vbCrLf
        sScript = sScript & " )WITH (PAD_INDEX  = OFF, STATISTICS_NORECOMPUTE  = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS  = ON, ALLOW_PAGE_LOCKS  = ON) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " ) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '***** 入金グループマスターテーブル作成 *****
        sScript = sScript & " /****** オブジェクト:  Table [dbo].[Mst_ReceiptGrp]    スクリプト日付: 09/26/2011 16:31:02 ******/" & vbCrLf
        sScript = sScript & " SET ANSI_NULLS ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " SET QUOTED_IDENTIFIER ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " CREATE TABLE [dbo].[Mst_ReceiptGrp](" & vbCrLf
        ' ReceiptGrpCD has no IDENTITY, which lets the seed inserts below set the codes 1 and 2
        ' explicitly.
        sScript = sScript & " 	[ReceiptGrpCD] [int] NOT NULL," & vbCrLf
        sScript = sScript & " 	[ReceiptGrpName] [nvarchar](16) NOT NULL," & vbCrLf
        sScript = sScript & "  CONSTRAINT [PK_Mst_ReceiptGrp] PRIMARY KEY CLUSTERED " & vbCrLf
        sScript = sScript & " (" & vbCrLf
        sScript = sScript & " 	[ReceiptGrpCD] ASC" & vbCrLf
        sScript = sScript & " )WITH (PAD_INDEX  = OFF, STATISTICS_NORECOMPUTE  = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS  = ON, ALLOW_PAGE_LOCKS  = ON) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " ) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '***** スタッフマスターテーブル作成 *****
        sScript = sScript & " /****** オブジェクト:  Table [dbo].[Mst_Staff]    スクリプト日付: 09/26/2011 16:31:02 ******/" & vbCrLf
        sScript = sScript & " SET ANSI_NULLS ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " SET QUOTED_IDENTIFIER ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " CREATE TABLE [dbo].[Mst_Staff](" & vbCrLf
        sScript = sScript & " 	[StaffCD] [int] IDENTITY(1,1) NOT NULL," & vbCrLf
        sScript = sScript & " 	[StaffName] [nvarchar](128) NOT NULL CONSTRAINT [DF_Mst_Staff_StaffName]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[StaffNameKana] [nvarchar](128) NOT NULL CONSTRAINT [DF_Mst_Staff_StaffNameKana]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[Sort] [int] NULL," & vbCrLf
        sScript = sScript & " 	[DelFlg] [bit] NOT NULL CONSTRAINT [DF_Mst_Staff_DelFlg]  DEFAULT ((0))," & vbCrLf
        sScript = sScript & " 	[RegDate] [datetime] NOT NULL," & vbCrLf
        sScript = sScript & " 	[RegMachine] [nvarchar](50) NOT NULL CONSTRAINT [DF_Mst_Staff_RegMachine]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[ChgDate] [datetime] NULL," & vbCrLf
        sScript = sScript & " 	[ChgMachine] [nvarchar](50) NULL," & vbCrLf
        sScript = sScript & " 	[DelDate] [datetime] NULL," & vbCrLf
        sScript = sScript & " 	[DelMachine] [nvarchar](50) NULL," & vbCrLf
        sScript = sScript & "  CONSTRAINT [PK_Mst_Staff] PRIMARY KEY CLUSTERED " & vbCrLf
        sScript = sScript & " (" & vbCrLf
        sScript = sScript & " 	[StaffCD] ASC" & vbCrLf
        sScript = sScript & " )WITH (PAD_INDEX  = OFF, STATISTICS_NORECOMPUTE  = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS  = ON, ALLOW_PAGE_LOCKS  = ON) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " ) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '***** 請求管理テーブル作成 *****
        sScript = sScript & " /****** オブジェクト:  Table [dbo].[Tbl_Demand]    スクリプト日付: 09/26/2011 16:31:02 ******/" & vbCrLf
        sScript = sScript & " SET ANSI_NULLS ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " SET QUOTED_IDENTIFIER ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " CREATE TABLE [dbo].[Tbl_Demand](" & vbCrLf
        ' The key is DemandYearMonth plus CustomerCD, so there is one demand row per customer for
        ' each seven-character year-month value. All amount columns and Note are NOT NULL without
        ' defaults, so every insert must supply them.
        sScript = sScript & " 	[DemandYearMonth] [nvarchar](7) NOT NULL," & vbCrLf
        sScript = sScript & " 	[CustomerCD] [int] NOT NULL," & vbCrLf
        sScript = sScript & " 	[DemandDate] [datetime] NOT NULL," & vbCrLf
        sScript = sScript & " 	[DemandDateFrom] [datetime] NOT NULL," & vbCrLf
        sScript = sScript & " 	[DemandDateTo] [datetime] NOT NULL," & vbCrLf
        sScript = sScript & " 	[LatestCharge] [money] NOT NULL," & vbCrLf
        sScript = sScript & " 	[Deposit] [money] NOT NULL," & vbCrLf
        sScript = sScript & " 	[Adjustment] [money] NOT NULL," & vbCrLf
        sScript = sScript & " 	[Balance] [money] NOT NULL," & vbCrLf
        sScript = sScript & " 	[SalesPrice] [money] NOT NULL," & vbCrLf
        sScript = sScript & " 	[Tax] [money] NOT NULL," & vbCrLf
        sScript = sScript & " 	[Charge] [money] NOT NULL," & vbCrLf
        sScript = sScript & " 	[Note] [nvarchar](256) NOT NULL," & vbCrLf
        sScript = sScript & " 	[RegDate] [datetime] NOT NULL," & vbCrLf
        sScript = sScript & " 	[RegMachine] [nvarchar](50) NOT NULL CONSTRAINT [DF_Table_Demand_RegMachine]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[ChgDate] [datetime] NULL," & vbCrLf
        sScript = sScript & " 	[ChgMachine] [nvarchar](50) NULL," & vbCrLf
        sScript = sScript & "  CONSTRAINT [PK_Table_Demand] PRIMARY KEY CLUSTERED " & vbCrLf
        sScript = sScript & " (" & vbCrLf
        sScript = sScript & " 	[DemandYearMonth] ASC," & vbCrLf
        sScript = sScript & " 	[CustomerCD] ASC" & vbCrLf
        sScript = sScript & " )WITH (PAD_INDEX  = OFF, STATISTICS_NORECOMPUTE  = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS  = ON, ALLOW_PAGE_LOCKS  = ON) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " ) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '***** 見積管理テーブル作成 *****
        sScript = sScript & " /****** オブジェクト:  Table [dbo].[Tbl_Estimate]    スクリプト日付: 09/26/2011 16:31:02 ******/" & vbCrLf
        sScript = sScript & " SET ANSI_NULLS ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " SET QUOTED_IDENTIFIER ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " CREATE TABLE [dbo].[Tbl_Estimate](" & vbCrLf
        ' EstimateNo is an eight-character string key rather than an IDENTITY, so the program must
        ' generate unique numbers itself. Tbl_Sales and Tbl_Order store the same width in their
        ' EstimateNo columns.
        sScript = sScript & " 	[EstimateNo] [nvarchar](8) NOT NULL," & vbCrLf
        sScript = sScript & " 	[EstimateDate] [datetime] NOT NULL," & vbCrLf
        sScript = sScript & " 	[Subject] [nvarchar](64) NOT NULL CONSTRAINT [DF_Tbl_Estimate_Subject]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[CustomerCD] [int] NOT NULL," & vbCrLf
        sScript = sScript & " 	[ContactFor] [nvarchar](64) NOT NULL CONSTRAINT [DF_Tbl_Estimate_ContactFor]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[Honorific] [nvarchar](8) NOT NULL CONSTRAINT [DF_Tbl_Estimate_Honorific]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[StaffCD] [int] NOT NULL," & vbCrLf
        sScript = sScript & " 	[DeliveryDate] [nvarchar](64) NOT NULL CONSTRAINT [DF_Tbl_Estimate_DeliveryDate]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[DeliveryPlace] [nvarchar](64) NOT NULL CONSTRAINT [DF_Tbl_Estimate_DeliveryPlace]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[PaymentWay] [nvarchar](64) NOT NULL CONSTRAINT [DF_Tbl_Estimate_PaymentWay]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[EffectiveDate] [nvarchar](64) NOT NULL CONSTRAINT [DF_Tbl_Estimate_EffectiveDate]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[Note] [nvarchar](1024) NOT NULL CONSTRAINT [DF_Tbl_Estimate_Note]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[Cost] [money] NOT NULL," & vbCrLf
        sScript = sScript & " 	[Price] [money] NOT NULL," & vbCrLf
        sScript = sScript & " 	[Tax] [money] NOT NULL," & vbCrLf
        sScript = sScript & " 	[TotalPrice] [money] NOT NULL," & vbCrLf
        sScript = sScript & " 	[TotalPrintFlg] [bit] NOT NULL CONSTRAINT [DF_Tbl_Estimate_TotalPrintFlg]  DEFAULT ((1))," & vbCrLf
        ' TaxRate is a float defaulting to 0 and is stored per document, so each estimate keeps
        ' the rate it was saved with.
        sScript = sScript & " 	[TaxRate] [float] NOT NULL CONSTRAINT [DF__Tbl_Estim__TaxRa__5E8A0973]  DEFAULT ((0))," & vbCrLf
        sScript = sScript & " 	[RegDate] [datetime] NOT NULL," & vbCrLf
        sScript = sScript & " 	[RegMachine] [nvarchar](50) NOT NULL CONSTRAINT [DF_Tbl_Estimate_RegMachine]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[ChgDate] [datetime] NULL," & vbCrLf
        sScript = sScript & " 	[ChgMachine] [nvarchar](50) NULL," & vbCrLf
        sScript = sScript & " 	[DelDate] [datetime] NULL," & vbCrLf
        sScript = sScript & " 	[DelMachine] [nvarchar](50) NULL," & vbCrLf
        sScript = sScript & "  CONSTRAINT [PK_Tbl_Estimate] PRIMARY KEY CLUSTERED " & vbCrLf
        sScript = sScript & " (" & vbCrLf
        sScript = sScript & " 	[EstimateNo] ASC" & vbCrLf
        sScript = sScript & " )WITH (PAD_INDEX  = OFF, STATISTICS_NORECOMPUTE  = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS  = ON, ALLOW_PAGE_LOCKS  = ON) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " ) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '***** 見積明細管理テーブル作成 *****
        sScript = sScript & " /****** オブジェクト:  Table [dbo].[Tbl_EstimateDetail]    スクリプト日付: 09/26/2011 16:31:02 ******/" & vbCrLf
        sScript = sScript & " SET ANSI_NULLS ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " SET QUOTED_IDENTIFIER ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " CREATE TABLE [dbo].[Tbl_EstimateDetail](" & vbCrLf
        ' Detail rows are keyed by EstimateNo plus DetailNo. The same header-plus-line pattern is
        ' used for receipts, sales and orders below.
        sScript = sScript & " 	[EstimateNo] [nvarchar](8) NOT NULL," & vbCrLf
        sScript = sScript & " 	[DetailNo] [int] NOT NULL," & vbCrLf
        sScript = sScript & " 	[ProductCategoryCD] [int] NULL," & vbCrLf
        sScript = sScript & " 	[ProductCD] [int] NULL," & vbCrLf
        sScript = sScript & " 	[ProductName] [nvarchar](128) NOT NULL CONSTRAINT [DF_Tbl_EstimateDetail_Product]  DEFAULT ('')," & vbCrLf
        sScript = sScript & "  [Type] [nvarchar](64) NOT NULL CONSTRAINT [DF__Tbl_Estima__Type__7FEAFD3E]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[MakerCD] [int] NULL," & vbCrLf
        sScript = sScript & " 	[Suu] [float] NULL," & vbCrLf
        sScript = sScript & " 	[Unit] [nvarchar](4) NOT NULL CONSTRAINT [DF_Tbl_EstimateDetail_Unit]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[UnitCostPrice] [money] NULL," & vbCrLf
        sScript = sScript & " 	[CostPrice] [money] NOT NULL CONSTRAINT [DF_Tbl_EstimateDetail_CostPrice]  DEFAULT ((0))," & vbCrLf
        sScript = sScript & " 	[UnitPrice] [money] NULL," & vbCrLf
        sScript = sScript & " 	[Price] [money] NULL CONSTRAINT [DF_Tbl_EstimateDetail_Price]  DEFAULT ((0))," & vbCrLf
        sScript = sScript & " 	[StandardPrice] [money] NULL," & vbCrLf
        sScript = sScript & " 	[Note] [nvarchar](64) NOT NULL CONSTRAINT [DF_Tbl_EstimateDetail_Note]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[InternalComment] [nvarchar](64) NOT NULL CONSTRAINT [DF__Tbl_Estim__Inter__2BFE89A6]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[OrderFlg] [bit] NOT NULL CONSTRAINT [DF_Tbl_EstimateDetail_OrderFlg]  DEFAULT ((0))," & vbCrLf
        sScript = sScript & " 	[OrderDate] [datetime] NULL," & vbCrLf
        sScript = sScript & " 	[RegDate] [datetime] NOT NULL," & vbCrLf
        sScript = sScript & " 	[RegMachine] [nvarchar](50) NOT NULL CONSTRAINT [DF_Tbl_EstimateDetail_RegMachine]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[ChgDate] [datetime] NULL," & vbCrLf
        sScript = sScript & " 	[ChgMachine] [nvarchar](50) NULL," & vbCrLf
        sScript = sScript & "  CONSTRAINT [PK_Tbl_EstimateDetail] PRIMARY KEY CLUSTERED " & vbCrLf
        sScript = sScript & " (" & vbCrLf
        sScript = sScript & " 	[EstimateNo] ASC," & vbCrLf
        sScript = sScript & " 	[DetailNo] ASC" & vbCrLf
        sScript = sScript & " )WITH (PAD_INDEX  = OFF, STATISTICS_NORECOMPUTE  = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS  = ON, ALLOW_PAGE_LOCKS  = ON) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " ) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '***** ライセンス管理テーブル作成 *****
        sScript = sScript & " /****** オブジェクト:  Table [dbo].[Tbl_LicenseMng]    スクリプト日付: 09/26/2011 16:31:02 ******/" & vbCrLf
        sScript = sScript & " SET ANSI_NULLS ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " SET QUOTED_IDENTIFIER ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " CREATE TABLE [dbo].[Tbl_LicenseMng](" & vbCrLf
        sScript = sScript & " 	[LicenseKey] [nvarchar](450) NOT NULL," & vbCrLf
        sScript = sScript & " 	[CorporationName] [nvarchar](64) NOT NULL," & vbCrLf
        sScript = sScript & " 	[Department] [nvarchar](64) NOT NULL," & vbCrLf
        ' IssueNo is a fixed-width nchar(3), so shorter values are stored padded with trailing
        ' spaces to three characters.
        sScript = sScript & " 	[IssueNo] [nchar](3) NOT NULL," & vbCrLf
        sScript = sScript & " 	[IssueDate] [datetime] NOT NULL," & vbCrLf
        sScript = sScript & " 	[ExpirationDate] [datetime] NOT NULL," & vbCrLf
        sScript = sScript & " 	[HostName] [nvarchar](64) NOT NULL," & vbCrLf
        sScript = sScript & " 	[UserName] [nvarchar](64) NOT NULL," & vbCrLf
        sScript = sScript & " 	[RegDate] [datetime] NOT NULL," & vbCrLf
        sScript = sScript & " 	[ChgDate] [datetime] NULL," & vbCrLf
        sScript = sScript & "  CONSTRAINT [PK_Tbl_LicenseMng] PRIMARY KEY CLUSTERED " & vbCrLf
        sScript = sScript & " (" & vbCrLf
        sScript = sScript & " 	[LicenseKey] ASC" & vbCrLf
        sScript = sScript & " )WITH (PAD_INDEX  = OFF, STATISTICS_NORECOMPUTE  = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS  = ON, ALLOW_PAGE_LOCKS  = ON) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " ) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '***** 入金管理テーブル作成 *****
        sScript = sScript & " /****** オブジェクト:  Table [dbo].[Tbl_Receipt]    スクリプト日付: 09/26/2011 16:31:02 ******/" & vbCrLf
        sScript = sScript & " SET ANSI_NULLS ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " SET QUOTED_IDENTIFIER ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " CREATE TABLE [dbo].[Tbl_Receipt](" & vbCrLf
        ' ReceiptNo is an IDENTITY, unlike the string keys of estimates and sales, so the server
        ' assigns the number on insert.
        sScript = sScript & " 	[ReceiptNo] [int] IDENTITY(1,1) NOT NULL," & vbCrLf
        sScript = sScript & " 	[ReceiptDate] [datetime] NOT NULL," & vbCrLf
        sScript = sScript & " 	[CustomerCD] [int] NOT NULL," & vbCrLf
        sScript = sScript & " 	[Deposit] [money] NOT NULL," & vbCrLf
        sScript = sScript & " 	[Adjustment] [money] NOT NULL," & vbCrLf
        sScript = sScript & " 	[Amount] [money] NOT NULL," & vbCrLf
        ' DemandYearMonth is nullable here and in Tbl_Sales, so receipts and sales can exist
        ' before they are assigned to a demand month.
        sScript = sScript & " 	[DemandYearMonth] [nvarchar](7) NULL," & vbCrLf
        sScript = sScript & " 	[RegDate] [datetime] NOT NULL," & vbCrLf
        sScript = sScript & " 	[RegMachine] [nvarchar](50) NOT NULL CONSTRAINT [DF_Tbl_Receipt_RegMachine]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[ChgDate] [datetime] NULL," & vbCrLf
        sScript = sScript & " 	[ChgMachine] [nvarchar](50) NULL," & vbCrLf
        sScript = sScript & " 	[DelDate] [datetime] NULL," & vbCrLf
        sScript = sScript & " 	[DelMachine] [nvarchar](50) NULL," & vbCrLf
        sScript = sScript & "  CONSTRAINT [PK_Tbl_Receipt] PRIMARY KEY CLUSTERED " & vbCrLf
        sScript = sScript & " (" & vbCrLf
        sScript = sScript & " 	[ReceiptNo] ASC" & vbCrLf
        sScript = sScript & " )WITH (PAD_INDEX  = OFF, STATISTICS_NORECOMPUTE  = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS  = ON, ALLOW_PAGE_LOCKS  = ON) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " ) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '***** 入金明細管理テーブル作成 *****
        sScript = sScript & " /****** オブジェクト:  Table [dbo].[Tbl_ReceiptDetail]    スクリプト日付: 09/26/2011 16:31:02 ******/" & vbCrLf
        sScript = sScript & " SET ANSI_NULLS ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " SET QUOTED_IDENTIFIER ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " CREATE TABLE [dbo].[Tbl_ReceiptDetail](" & vbCrLf
        sScript = sScript & " 	[ReceiptNo] [int] NOT NULL," & vbCrLf
        sScript = sScript & " 	[DetailNo] [int] NOT NULL," & vbCrLf
        sScript = sScript & " 	[ReceiptCategoryCD] [int] NOT NULL," & vbCrLf
        sScript = sScript & " 	[Amount] [money] NOT NULL CONSTRAINT [DF_Tbl_ReceiptDetail_Amount]  DEFAULT ((0))," & vbCrLf
        sScript = sScript & " 	[Note] [nvarchar](64) NOT NULL CONSTRAINT [DF_Tbl_ReceiptDetail_Note]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[RegDate] [datetime] NOT NULL," & vbCrLf
        sScript = sScript & " 	[RegMachine] [nvarchar](50) NOT NULL CONSTRAINT [DF_Tbl_ReceiptDetail_RegMachine]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[ChgDate] [datetime] NULL," & vbCrLf
        sScript = sScript & " 	[ChgMachine] [nvarchar](50) NULL," & vbCrLf
        sScript = sScript & "  CONSTRAINT [PK_Tbl_ReceiptDetail] PRIMARY KEY CLUSTERED " & vbCrLf
        sScript = sScript & " (" & vbCrLf
        sScript = sScript & " 	[ReceiptNo] ASC," & vbCrLf
        sScript = sScript & " 	[DetailNo] ASC" & vbCrLf
        sScript = sScript & " )WITH (PAD_INDEX  = OFF, STATISTICS_NORECOMPUTE  = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS  = ON, ALLOW_PAGE_LOCKS  = ON) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " ) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '***** 売上管理テーブル作成 *****
        sScript = sScript & " /****** オブジェクト:  Table [dbo].[Tbl_Sales]    スクリプト日付: 09/26/2011 16:31:02 ******/" & vbCrLf
        sScript = sScript & " SET ANSI_NULLS ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " SET QUOTED_IDENTIFIER ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " CREATE TABLE [dbo].[Tbl_Sales](" & vbCrLf
        sScript = sScript & " 	[SalesNo] [nvarchar](6) NOT NULL," & vbCrLf
        sScript = sScript & " 	[SalesDate] [datetime] NOT NULL," & vbCrLf
        sScript = sScript & " 	[Subject] [nvarchar](64) NOT NULL CONSTRAINT [DF_Tbl_Sales_Subject]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[CustomerCD] [int] NOT NULL," & vbCrLf
        sScript = sScript & " 	[ContactFor] [nvarchar](64) NOT NULL CONSTRAINT [DF_Tbl_Sales_ContactFor]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[Honorific] [nvarchar](8) NOT NULL CONSTRAINT [DF_Tbl_Sales_Honorific]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[StaffCD] [int] NOT NULL," & vbCrLf
        sScript = sScript & " 	[Note] [nvarchar](64) NOT NULL CONSTRAINT [DF_Tbl_Sales_Note]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[Cost] [money] NOT NULL," & vbCrLf
        sScript = sScript & " 	[Price] [money] NOT NULL," & vbCrLf
        sScript = sScript & " 	[Tax] [money] NOT NULL," & vbCrLf
        sScript = sScript & " 	[TotalPrice] [money] NOT NULL," & vbCrLf
        sScript = sScript & " 	[DemandYearMonth] [nvarchar](7) NULL," & vbCrLf
        ' EstimateNo in Tbl_Sales is NOT NULL but defaults to an empty string, so a sale inserted
        ' without an estimate gets an empty string instead of NULL.
        sScript = sScript & " 	[EstimateNo] [nvarchar](8) NOT NULL CONSTRAINT [DF_Tbl_Sales_EstimateNo]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[TotalPrintFlg] [bit] NOT NULL CONSTRAINT [DF__Tbl_Sales__Total__2B0A656D]  DEFAULT ((1))," & vbCrLf
        sScript = sScript & " 	[TaxRate] [float] NOT NULL CONSTRAINT [DF__Tbl_Sales__TaxRa__5F7E2DAC]  DEFAULT ((0))," & vbCrLf
        sScript = sScript & " 	[RegDate] [datetime] NOT NULL," & vbCrLf
        sScript = sScript & " 	[RegMachine] [nvarchar](50) NOT NULL CONSTRAINT [DF_Tbl_Sales_RegMachine]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[ChgDate] [datetime] NULL," & vbCrLf
        sScript = sScript & " 	[ChgMachine] [nvarchar](50) NULL," & vbCrLf
        sScript = sScript & " 	[DelDate] [datetime] NULL," & vbCrLf
        sScript = sScript & " 	[DelMachine] [nvarchar](50) NULL," & vbCrLf
        sScript = sScript & "  CONSTRAINT [PK_Tbl_Sales] PRIMARY KEY CLUSTERED " & vbCrLf
        sScript = sScript & " (" & vbCrLf
        sScript = sScript & " 	[SalesNo] ASC" & vbCrLf
        sScript = sScript & " )WITH (PAD_INDEX  = OFF, STATISTICS_NORECOMPUTE  = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS  = ON, ALLOW_PAGE_LOCKS  = ON) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " ) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " " & vbCrLf
        sScript = sScript & " GO" & vbCrLf

        '***** 売上明細管理テーブル作成 *****
        sScript = sScript & " /****** オブジェクト:  Table [dbo].[Tbl_SalesDetail]    スクリプト日付: 09/26/2011 16:31:02 ******/" & vbCrLf
        sScript = sScript & " SET ANSI_NULLS ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " SET QUOTED_IDENTIFIER ON" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " CREATE TABLE [dbo].[Tbl_SalesDetail](" & vbCrLf
        ' Sales detail rows are keyed by SalesNo plus DetailNo, and their cost and price columns
        ' mirror the estimate detail table, without StandardPrice.
        sScript = sScript & " 	[SalesNo] [nvarchar](6) NOT NULL," & vbCrLf
        sScript = sScript & " 	[DetailNo] [int] NOT NULL," & vbCrLf
        sScript = sScript & " 	[ProductCategoryCD] [int] NULL," & vbCrLf
        sScript = sScript & " 	[ProductCD] [int] NULL," & vbCrLf
        sScript = sScript & " 	[ProductName] [nvarchar](128) NOT NULL CONSTRAINT [DF_Tbl_SalesDetail_Product]  DEFAULT ('')," & vbCrLf
        sScript = sScript & "  [Type] [nvarchar](64) NOT NULL CONSTRAINT [DF__Tbl_SalesD__Type__00DF2177]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[MakerCD] [int] NULL," & vbCrLf
        sScript = sScript & " 	[Suu] [float] NULL," & vbCrLf
        sScript = sScript & " 	[Unit] [nvarchar](4) NOT NULL CONSTRAINT [DF_TblSalesDetail_Unit]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[UnitCostPrice] [money] NULL," & vbCrLf
        sScript = sScript & " 	[CostPrice] [money] NOT NULL CONSTRAINT [DF_Tbl_SalesDetail_CostPrice]  DEFAULT ((0))," & vbCrLf
        sScript = sScript & " 	[UnitPrice] [money] NULL," & vbCrLf
        sScript = sScript & " 	[Price] [money] NULL CONSTRAINT [DF_TblSalesDetail_Price]  DEFAULT ((0))," & vbCrLf
        sScript = sScript & " 	[Note] [nvarchar](60) NOT NULL CONSTRAINT [DF_TblSalesDetail_Note]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[InternalComment] [nvarchar](64) NOT NULL CONSTRAINT [DF__Tbl_Sales__Inter__2CF2ADDF]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[RegDate] [datetime] NOT NULL," & vbCrLf
        sScript = sScript & " 	[RegMachine] [nvarchar](50) NOT NULL CONSTRAINT [DF_TblSalesDetail_RegMachine]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[ChgDate] [datetime] NULL," & vbCrLf
        sScript = sScript & " 	[ChgMachine] [nvarchar](50) NULL," & vbCrLf
        sScript = sScript & "  CONSTRAINT [PK_TblSalesDetail] PRIMARY KEY CLUSTERED " & vbCrLf
        sScript = sScript & " (" & vbCrLf
        sScript = sScript & " 	[SalesNo] ASC," & vbCrLf
        sScript = sScript & " 	[DetailNo] ASC" & vbCrLf
        sScript = sScript & " )WITH (PAD_INDEX  = OFF, STATISTICS_NORECOMPUTE  = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS  = ON, ALLOW_PAGE_LOCKS  = ON) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " ) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        ' A line starting with -- is a T-SQL comment. It is written into the file and has no
        ' effect when sqlcmd runs it.
        sScript = sScript & " --注文テーブル作成 " & vbCrLf

        ' No SET statements precede this table, but session settings from the earlier SET batches
        ' stay in effect for the rest of the sqlcmd connection. Its DEFAULT constraints are
        ' unnamed, so the server generates their names.
        sScript = sScript & " CREATE TABLE [dbo].[Tbl_Order]( " & vbCrLf
        sScript = sScript & " 	[OrderNo] [nvarchar](7) NOT NULL, " & vbCrLf
        sScript = sScript & " 	[OrderDate] [datetime] NOT NULL, " & vbCrLf
        sScript = sScript & " 	[Subject] [nvarchar](64) NOT NULL DEFAULT (''), " & vbCrLf
        sScript = sScript & " 	[SupplierCD] [int] NOT NULL, " & vbCrLf
        sScript = sScript & " 	[ContactFor] [nvarchar](64) NOT NULL DEFAULT (''), " & vbCrLf
        sScript = sScript & " 	[Honorific] [nvarchar](8) NOT NULL DEFAULT (''), " & vbCrLf
        sScript = sScript & " 	[DeliveryDate] [nvarchar](64) NOT NULL DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[DeliveryPlace] [nvarchar](64) NOT NULL DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[PaymentWay] [nvarchar](64) NOT NULL DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[Other] [nvarchar](64) NOT NULL DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[StaffCD] [int] NOT NULL, " & vbCrLf
        sScript = sScript & " 	[Note] [nvarchar](1024) NOT NULL DEFAULT (''), " & vbCrLf
        sScript = sScript & " 	[Price] [money] NOT NULL, " & vbCrLf
        sScript = sScript & " 	[Tax] [money] NOT NULL, " & vbCrLf
        sScript = sScript & " 	[TotalPrice] [money] NOT NULL, " & vbCrLf
        sScript = sScript & " 	[EstimateNo] [nvarchar](8) NOT NULL, " & vbCrLf
        ' EstimateNo and TaxRate are NOT NULL without defaults in Tbl_Order, unlike Tbl_Sales, so
        ' every order insert must supply both.
        sScript = sScript & " 	[TaxRate] [float] NOT NULL, " & vbCrLf
        sScript = sScript & " 	[RegDate] [datetime] NOT NULL, " & vbCrLf
        sScript = sScript & " 	[RegMachine] [nvarchar](50) NOT NULL DEFAULT (''), " & vbCrLf
        sScript = sScript & " 	[ChgDate] [datetime] NULL, " & vbCrLf
        sScript = sScript & " 	[ChgMachine] [nvarchar](50) NULL, " & vbCrLf
        sScript = sScript & " 	[DelDate] [datetime] NULL, " & vbCrLf
        sScript = sScript & " 	[DelMachine] [nvarchar](50) NULL, " & vbCrLf
        sScript = sScript & "  CONSTRAINT [PK_Tbl_Order] PRIMARY KEY CLUSTERED  " & vbCrLf
        sScript = sScript & " ( " & vbCrLf
        sScript = sScript & " 	[OrderNo] ASC " & vbCrLf
        sScript = sScript & " )WITH (PAD_INDEX  = OFF, STATISTICS_NORECOMPUTE  = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS  = ON, ALLOW_PAGE_LOCKS  = ON) ON [PRIMARY] " & vbCrLf
        sScript = sScript & " ) ON [PRIMARY] " & vbCrLf

        ' sqlcmd accepts GO with trailing spaces on its line, so this still ends the batch.
        sScript = sScript & " GO " & vbCrLf
        sScript = sScript & " --注文明細テーブル作成 " & vbCrLf

        ' Order details have no UnitCostPrice or CostPrice columns, unlike the estimate and sales
        ' detail tables. Their key is OrderNo plus DetailNo.
        sScript = sScript & " CREATE TABLE [dbo].[Tbl_OrderDetail]( " & vbCrLf
        sScript = sScript & " 	[OrderNo] [nvarchar](7) NOT NULL, " & vbCrLf
        sScript = sScript & " 	[DetailNo] [int] NOT NULL, " & vbCrLf
        sScript = sScript & " 	[ProductCategoryCD] [int] NULL, " & vbCrLf
        sScript = sScript & " 	[ProductCD] [int] NULL, " & vbCrLf
        sScript = sScript & " 	[ProductName] [nvarchar](128) NOT NULL DEFAULT (''), " & vbCrLf
        sScript = sScript & " 	[Type] [nvarchar](64) NOT NULL DEFAULT (''), " & vbCrLf
        sScript = sScript & " 	[MakerCD] [int] NULL, " & vbCrLf
        sScript = sScript & " 	[Suu] [float] NULL, " & vbCrLf
        sScript = sScript & " 	[Unit] [nvarchar](4) NOT NULL DEFAULT (''), " & vbCrLf
        sScript = sScript & " 	[UnitPrice] [money] NULL, " & vbCrLf
        sScript = sScript & " 	[Price] [money] NULL DEFAULT ((0)), " & vbCrLf
        sScript = sScript & " 	[Note] [nvarchar](64) NOT NULL DEFAULT (''), " & vbCrLf
        sScript = sScript & " 	[RegDate] [datetime] NOT NULL, " & vbCrLf
        sScript = sScript & " 	[RegMachine] [nvarchar](50) NOT NULL DEFAULT (''), " & vbCrLf
        sScript = sScript & " 	[ChgDate] [datetime] NULL, " & vbCrLf
        sScript = sScript & " 	[ChgMachine] [nvarchar](50) NULL, " & vbCrLf
        sScript = sScript & "  CONSTRAINT [PK_Tbl_OrderDetail] PRIMARY KEY CLUSTERED  " & vbCrLf
        sScript = sScript & " ( " & vbCrLf
        sScript = sScript & " 	[OrderNo] ASC, " & vbCrLf
        sScript = sScript & " 	[DetailNo] ASC " & vbCrLf
        sScript = sScript & " )WITH (PAD_INDEX  = OFF, STATISTICS_NORECOMPUTE  = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS  = ON, ALLOW_PAGE_LOCKS  = ON) ON [PRIMARY] " & vbCrLf
        sScript = sScript & " ) ON [PRIMARY] " & vbCrLf
        sScript = sScript & " GO " & vbCrLf
        '********************************************************************************************************************
        '   「プロパティマスタ」は、メニュー「マスタメンテナンス」－「自社」にて会社情報の設定は行うが、有った方がいい情報をここで追加する。
        'レコードの追加
        '********************************************************************************************************************
        sScript = sScript & " /***** プロパティマスタへのレコード追加   *****/" & vbCrLf
        ' Each property row is inserted in its own batch, so a failed insert does not block the
        ' others. The company-related keys start empty, to be filled in later through the program.
        sScript = sScript & " INSERT INTO Mst_Property(PropertyKey, PropertyValue)" & vbCrLf
        sScript = sScript & " VALUES('CorporationAddress', '')" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_Property(PropertyKey, PropertyValue)" & vbCrLf
        sScript = sScript & " VALUES('CorporationBuilding', '')" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_Property(PropertyKey, PropertyValue)" & vbCrLf
        sScript = sScript & " VALUES('CorporationFax', '')" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_Property(PropertyKey, PropertyValue)" & vbCrLf
        sScript = sScript & " VALUES('CorporationName', '')" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_Property(PropertyKey, PropertyValue)" & vbCrLf
        sScript = sScript & " VALUES('CorporationTel', '')" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_Property(PropertyKey, PropertyValue)" & vbCrLf
        sScript = sScript & " VALUES('CorporationZipCD', '')" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_Property(PropertyKey, PropertyValue)" & vbCrLf
        sScript = sScript & " VALUES('EstimateNoHeadStr', '')" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_Property(PropertyKey, PropertyValue)" & vbCrLf
        sScript = sScript & " VALUES('Fraction', '切り捨て')" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_Property(PropertyKey, PropertyValue)" & vbCrLf
        ' TaxRate is stored as the text '0.05' in an nvarchar column, so any reader has to parse
        ' it into a number.
        sScript = sScript & " VALUES('TaxRate', '0.05')" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_Property(PropertyKey, PropertyValue)" & vbCrLf
        sScript = sScript & " VALUES('AutoSetProductInf_ProductCD', 'True')" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_Property(PropertyKey, PropertyValue)" & vbCrLf
        sScript = sScript & " VALUES('AutoSetProductInf_Type', 'True')" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_Property(PropertyKey, PropertyValue)" & vbCrLf
        ' The DBVersion row records the schema level of this layout as text alongside the other
        ' properties.
        sScript = sScript & " VALUES('DBVersion', '2.0')" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        '********************************************************************************************************************
        '   「入金グループマスタ」、「入金区分マスタ」は、初期値、選択値としてレコードの追加をする。
        '********************************************************************************************************************
        sScript = sScript & " /***** 入金グループへのレコード追加 *****/" & vbCrLf
        ' The two group codes inserted here are the only ReceiptGrpCD values that the
        ' Mst_ReceiptCategory rows below refer to.
        sScript = sScript & " INSERT INTO Mst_ReceiptGrp(ReceiptGrpCD, ReceiptGrpName)" & vbCrLf
        sScript = sScript & " VALUES(1, '入金額')" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_ReceiptGrp(ReceiptGrpCD, ReceiptGrpName)" & vbCrLf
        sScript = sScript & " VALUES(2, '調整額')" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " /***** 入金区分へのレコード追加 *****/" & vbCrLf
        ' ReceiptCategoryCD is left out so the IDENTITY assigns it. If all seven inserts succeed
        ' in order, the codes run from 1 to 7, while Sort runs from 10 to 70 in steps of 10.
        sScript = sScript & " INSERT INTO Mst_ReceiptCategory(ReceiptCategoryName, ReceiptGrpCD, Sort, DelFlg, RegDate, RegMachine)" & vbCrLf
        ' Now is formatted as yyyy-MM-dd HH:mm:ss and read back with CONVERT style 120, which
        ' expects exactly that layout, so the parse does not depend on the server's language. Now
        ' and the host name are evaluated separately for each insert, so the rows can differ by a
        ' second.
        sScript = sScript & " VALUES('現金', 1, 10, 0, CONVERT(DATETIME, '" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "', 120), '" & Dns.GetHostName() & "')" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_ReceiptCategory(ReceiptCategoryName, ReceiptGrpCD, Sort, DelFlg, RegDate, RegMachine)" & vbCrLf
        sScript = sScript & " VALUES('小切手', 1, 20, 0, CONVERT(DATETIME, '" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "', 120), '" & Dns.GetHostName() & "')" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_ReceiptCategory(ReceiptCategoryName, ReceiptGrpCD, Sort, DelFlg, RegDate, RegMachine)" & vbCrLf
        sScript = sScript & " VALUES('振込', 1, 30, 0, CONVERT(DATETIME, '" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "', 120), '" & Dns.GetHostName() & "')" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_ReceiptCategory(ReceiptCategoryName, ReceiptGrpCD, Sort, DelFlg, RegDate, RegMachine)" & vbCrLf
        ' This row and a few later ones belong to group 2, while the others belong to group 1.
        sScript = sScript & " VALUES('その他', 2, 40, 0, CONVERT(DATETIME, '" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "', 120), '" & Dns.GetHostName() & "')" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_ReceiptCategory(ReceiptCategoryName, ReceiptGrpCD, Sort, DelFlg, RegDate, RegMachine)" & vbCrLf
        sScript = sScript & " VALUES('手形', 1, 50, 0, CONVERT(DATETIME, '" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "', 120), '" & Dns.GetHostName() & "')" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_ReceiptCategory(ReceiptCategoryName, ReceiptGrpCD, Sort, DelFlg, RegDate, RegMachine)" & vbCrLf
        sScript = sScript & " VALUES('相殺', 2, 60, 0, CONVERT(DATETIME, '" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "', 120), '" & Dns.GetHostName() & "')" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_ReceiptCategory(ReceiptCategoryName, ReceiptGrpCD, Sort, DelFlg, RegDate, RegMachine)" & vbCrLf
        sScript = sScript & " VALUES('値引き', 2, 70, 0, CONVERT(DATETIME, '" & Now.ToString("yyyy-MM-dd HH:mm:ss") & "', 120), '" & Dns.GetHostName() & "')" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        '********************************************************************************************************************
        '   「グリッド カラム カスタマイズ マスタ」は、フォーム上、ユーザーが変更できるデータグリッドビュー(DataGridView)の列と行のデータを保持するテーブル
        '********************************************************************************************************************
        sScript = sScript & " /***** グリッド カラム カスタマイズ マスタ テーブルの作成 *****/" & vbCrLf
        ' This table is created after the other tables have received their seed rows. Its primary
        ' key over FormName, GridName and ColumnObjectName allows one row per column of each grid
        ' on each form.
        sScript = sScript & " CREATE TABLE [dbo].[Mst_GridColumnCustomize](" & vbCrLf
        sScript = sScript & " 	[FormName] [nvarchar](64) NOT NULL CONSTRAINT [DF_Mst_GridColumnCustomize_FormName]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[GridName] [nvarchar](64) NOT NULL CONSTRAINT [DF_Mst_GridColumnCustomize_GridName]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[ColumnObjectName] [nvarchar](64) NOT NULL CONSTRAINT [DF_Mst_GridColumnCustomize_ColumnObjectName]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[ColumnName] [nvarchar](64) NOT NULL CONSTRAINT [DF_Mst_GridColumnCustomize_ColumnName]  DEFAULT ('')," & vbCrLf
        sScript = sScript & " 	[Sort] [int] NOT NULL," & vbCrLf
        sScript = sScript & " 	[Visible] [bit] NOT NULL CONSTRAINT [DF_Mst_GridColumnCustomize_Visible]  DEFAULT ((1))," & vbCrLf
        sScript = sScript & " 	[Width] [int] NOT NULL," & vbCrLf
        sScript = sScript & " 	[DefaultSort] [int] NOT NULL," & vbCrLf
        sScript = sScript & " 	[DefaultVisible] [bit] NOT NULL CONSTRAINT [DF_Mst_GridColumnCustomize_BaseVisible]  DEFAULT ((1))," & vbCrLf
        sScript = sScript & " 	[DefaultWidth] [int] NOT NULL," & vbCrLf
        sScript = sScript & "  CONSTRAINT [PK_Mst_GridColumnCustomize] PRIMARY KEY CLUSTERED " & vbCrLf
        sScript = sScript & " (" & vbCrLf
        sScript = sScript & " 	[FormName] ASC," & vbCrLf
        sScript = sScript & " 	[GridName] ASC," & vbCrLf
        sScript = sScript & " 	[ColumnObjectName] ASC" & vbCrLf
        sScript = sScript & " )WITH (PAD_INDEX  = OFF, STATISTICS_NORECOMPUTE  = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS  = ON, ALLOW_PAGE_LOCKS  = ON) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " ) ON [PRIMARY]" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " " & vbCrLf
        sScript = sScript & " /***** グリッド カラム カスタマイズ マスタ テーブルへのデータ作成 *****/" & vbCrLf
        ' Each row sets Sort, Visible and Width equal to DefaultSort, DefaultVisible and
        ' DefaultWidth, so a new database starts with every column in default order, shown, at its
        ' default width. For example, grdCost_ProductName gets Sort 3 and Width 150 in both sets.
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmEstimateReg','grdCost','grdCost_ProductCD','商品CD',1,1,60,1,1,60)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmEstimateReg','grdCost','grdCost_ProductGuide','商品ガイド',2,1,20,2,1,20)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmEstimateReg','grdCost','grdCost_ProductName','商品名',3,1,150,3,1,150)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmEstimateReg','grdCost','grdCost_Type','型式番号',4,1,80,4,1,80)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmEstimateReg','grdCost','grdCost_ProductCategoryCD','商品区分',5,1,80,5,1,80)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmEstimateReg','grdCost','grdCost_MakerCD','メーカー',6,1,80,6,1,80)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmEstimateReg','grdCost','grdCost_Suu','数量',7,1,55,7,1,55)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmEstimateReg','grdCost','grdCost_Unit','単位',8,1,55,8,1,55)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmEstimateReg','grdCost','grdCost_UnitCostPrice','原単価',9,1,60,9,1,60)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmEstimateReg','grdCost','grdCost_CostPrice','原価金額',10,1,60,10,1,60)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmEstimateReg','grdCost','grdCost_Note','備考',11,1,100,11,1,100)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmEstimateReg','grdCost','grdCost_InternalComment','社内コメント',12,1,100,12,1,100)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        ' The grdEstimate rows include StandardPrice at position 11, which pushes Note and
        ' InternalComment to 12 and 13, so this grid has 13 rows while grdCost has 12.
        sScript = sScript & " Values('FrmEstimateReg','grdEstimate','grdEstimate_ProductCD','商品CD',1,1,60,1,1,60)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmEstimateReg','grdEstimate','grdEstimate_ProductGuide','商品ガイド',2,1,20,2,1,20)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmEstimateReg','grdEstimate','grdEstimate_ProductName','商品名',3,1,150,3,1,150)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmEstimateReg','grdEstimate','grdEstimate_Type','型式番号',4,1,80,4,1,80)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmEstimateReg','grdEstimate','grdEstimate_ProductCategoryCD','商品区分',5,1,80,5,1,80)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmEstimateReg','grdEstimate','grdEstimate_MakerCD','メーカー',6,1,80,6,1,80)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmEstimateReg','grdEstimate','grdEstimate_Suu','数量',7,1,55,7,1,55)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmEstimateReg','grdEstimate','grdEstimate_Unit','単位',8,1,55,8,1,55)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmEstimateReg','grdEstimate','grdEstimate_UnitPrice','単価',9,1,60,9,1,60)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmEstimateReg','grdEstimate','grdEstimate_Price','金額',10,1,60,10,1,60)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmEstimateReg','grdEstimate','grdEstimate_StandardPrice','標準価格',11,1,60,11,1,60)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmEstimateReg','grdEstimate','grdEstimate_Note','備考',12,1,100,12,1,100)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmEstimateReg','grdEstimate','grdEstimate_InternalComment','社内コメント',13,1,100,13,1,100)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        ' The rows for FrmSalesReg's grdCost repeat FrmEstimateReg's grdCost rows with only the
        ' form name changed. The different FormName keeps the primary keys distinct.
        sScript = sScript & " Values('FrmSalesReg','grdCost','grdCost_ProductCD','商品CD',1,1,60,1,1,60)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmSalesReg','grdCost','grdCost_ProductGuide','商品ガイド',2,1,20,2,1,20)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmSalesReg','grdCost','grdCost_ProductName','商品名',3,1,150,3,1,150)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmSalesReg','grdCost','grdCost_Type','型式番号',4,1,80,4,1,80)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmSalesReg','grdCost','grdCost_ProductCategoryCD','商品区分',5,1,80,5,1,80)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmSalesReg','grdCost','grdCost_MakerCD','メーカー',6,1,80,6,1,80)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmSalesReg','grdCost','grdCost_Suu','数量',7,1,55,7,1,55)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmSalesReg','grdCost','grdCost_Unit','単位',8,1,55,8,1,55)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmSalesReg','grdCost','grdCost_UnitCostPrice','原単価',9,1,60,9,1,60)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmSalesReg','grdCost','grdCost_CostPrice','原価金額',10,1,60,10,1,60)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmSalesReg','grdCost','grdCost_Note','備考',11,1,100,11,1,100)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmSalesReg','grdCost','grdCost_InternalComment','社内コメント',12,1,100,12,1,100)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        ' grdSales has 12 rows and no StandardPrice column, so Note and InternalComment sit at 11
        ' and 12.
        sScript = sScript & " Values('FrmSalesReg','grdSales','grdSales_ProductCD','商品CD',1,1,60,1,1,60)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmSalesReg','grdSales','grdSales_ProductGuide','商品ガイド',2,1,20,2,1,20)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmSalesReg','grdSales','grdSales_ProductName','商品名',3,1,150,3,1,150)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmSalesReg','grdSales','grdSales_Type','型式番号',4,1,80,4,1,80)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmSalesReg','grdSales','grdSales_ProductCategoryCD','商品区分',5,1,80,5,1,80)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmSalesReg','grdSales','grdSales_MakerCD','メーカー',6,1,80,6,1,80)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmSalesReg','grdSales','grdSales_Suu','数量',7,1,55,7,1,55)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmSalesReg','grdSales','grdSales_Unit','単位',8,1,55,8,1,55)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmSalesReg','grdSales','grdSales_UnitPrice','単価',9,1,60,9,1,60)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmSalesReg','grdSales','grdSales_Price','金額',10,1,60,10,1,60)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmSalesReg','grdSales','grdSales_Note','備考',11,1,100,11,1,100)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf
        sScript = sScript & " INSERT INTO Mst_GridColumnCustomize" & vbCrLf
        sScript = sScript & "          (FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth)" & vbCrLf
        sScript = sScript & " Values('FrmSalesReg','grdSales','grdSales_InternalComment','社内コメント',12,1,100,12,1,100)" & vbCrLf
        sScript = sScript & " GO" & vbCrLf


        'スクリプトファイルに出力
        Dim sw As New IO.StreamWriter(sAppPath + "\" + "SalesUp_CreateTable_Script.sql", False, System.Text.Encoding.Default)
        ' Like the database script, this file is overwritten next to the executable with
        ' Encoding.Default. creDB runs it only after the database script has finished.
        sw.WriteLine(sScript)
        sw.Close()

    End Sub

    ''' <summary>
    ''' DB作成処理
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function creDB(ByRef sResultMsg As String)

        'スタートアップパス取得
        Dim sAppPath As String = System.IO.Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location)

        ' The Function has no As clause, so it returns Object. It is set to True or False below,
        ' and btnCreDb_Click compares that with True.
        Dim p As System.Diagnostics.Process
        Dim sw As System.IO.StreamWriter
        Dim sFileName As String
        Dim sArguments As String
        ' The log block starts with a timestamp line, and the output of both sqlcmd runs is added
        ' to it.
        Dim sLogMsg As String = vbCrLf & Now.ToString("yyyy/MM/dd HH:mm:ss") & " DB作成"


        'sqlcmd.exeを呼ぶ
        sFileName = "sqlcmd"
        ' The server, user and password go through quoteArg, so values with spaces or quotes stay
        ' single arguments for sqlcmd.
        sArguments = "-S " & quoteArg(sServerName)
        If bIsWindows = False Then
            ' Without -U and -P, sqlcmd connects with Windows authentication, which matches the
            ' bIsWindows choice made at search time.
            sArguments = sArguments & " -U " & quoteArg(sUserName) & " -P " & quoteArg(sPassword)
        End If
        'DB作成実行
        sArguments = sArguments & " -i """ & sAppPath + "\" + "SalesUp_CreateDB_Script.sql" & """"

        ' The first run executes the database script with no -d switch, so it starts in the
        ' login's default database and relies on the script's own USE [master].
        Try

            p = New System.Diagnostics.Process()
            p.StartInfo.FileName = sFileName
            p.StartInfo.Arguments = sArguments
            p.StartInfo.RedirectStandardInput = False
            p.StartInfo.RedirectStandardOutput = True
            p.StartInfo.RedirectStandardError = True
            ' UseShellExecute must be False for the output and error redirection above to work.
            ' sqlcmd is started by name, so it has to be found on this machine's path.
            p.StartInfo.UseShellExecute = False
            ' Standard output is read to the end before standard error. ReadToEnd returns only
            ' when sqlcmd closes that stream, normally as it exits.
            p.Start()

            'DB作成 SQLの標準出力を表示
            sLogMsg = sLogMsg & p.StandardOutput.ReadToEnd()

            'DB作成 SQLの標準エラー出力を表示
            sLogMsg = sLogMsg & p.StandardError.ReadToEnd()

            'ログファイルに出力
            sw = New IO.StreamWriter(sAppPath & "\" & "SalesUp_Script.log", True, System.Text.Encoding.Default)
            ' The log file next to the executable is opened in append mode, so each creation adds
            ' a block to the previous ones. The writer stays open for the second run and is closed
            ' at the end.
            sw.WriteLine(sLogMsg)
            ' Waiting for exit here means the database has either been created or failed before
            ' the table script starts.
            p.WaitForExit()


            'リザルトメッセージを設定
            sResultMsg = sLogMsg

            'DB内部テーブル作成
            '***** テーブル作成 *****
            sLogMsg = "***** DB内部のテーブル・データ設定 *****"
            ' The arguments are rebuilt from scratch for the second run, with the same server and
            ' credential switches as the first.
            sArguments = "-S " & quoteArg(sServerName)
            If bIsWindows = False Then
                sArguments = sArguments & " -U " & quoteArg(sUserName) & " -P " & quoteArg(sPassword)
            End If

            sArguments = sArguments & " -i """ + sAppPath + "\" + "SalesUp_CreateTable_Script.sql" & """"
            ' -d points the session at the new database from the start. The name is appended
            ' unquoted, which works because isCre refuses spaces.
            sArguments = sArguments & " -d " & txtNewDbName.Text.Trim()

            ' The same Process object is started again. Its StartInfo keeps the file name and
            ' redirection settings, and only the arguments change.
            p.StartInfo.Arguments = sArguments
            p.Start()

            'DB作成 SQLの標準出力を表示
            sLogMsg = sLogMsg & p.StandardOutput.ReadToEnd()

            'DB作成 SQLの標準エラー出力を表示
            sLogMsg = sLogMsg & p.StandardError.ReadToEnd()

            'ログファイルに出力
            sw.WriteLine(sLogMsg)
            ' When this wait ends, both scripts have run, and each one's output and errors are in
            ' sLogMsg and the log file.
            p.WaitForExit()

            'ログ出力
            sw.WriteLine(Now.ToString("yyyy/MM/dd HH:mm:ss") & " DB作成終了" + vbCrLf + vbCrLf)
            'リザルトメッセージを設定
            sResultMsg = sResultMsg & sLogMsg

            ' True is set whenever both runs could be started and read, whatever sqlcmd reported.
            ' btnCreDb_Click checks the database list to decide whether creation really worked.
            sw.Close()

            '成功
            creDB = True

        Catch ex As Exception
            ' The exceptions caught here come from starting sqlcmd or writing the log, for example
            ' when sqlcmd cannot be found. The full exception text is shown, and False stops
            ' btnCreDb_Click before its recheck.
            MsgBox("DB作成に失敗しました。" & vbCrLf & vbCrLf & ex.ToString, MsgBoxStyle.OkOnly, "DB作成失敗")
            creDB = False
        End Try

    End Function

    ''' <summary>
    ''' コマンドライン引数として安全に渡せるように値を引用符で囲む
    ''' </summary>
    ''' <param name="sValue">引数の値</param>
    ''' <returns>引用符で囲んだ引数</returns>
    Private Function quoteArg(ByVal sValue As String) As String
        ' A run of backslashes directly before a double quote is doubled, and the quote itself is
        ' escaped. For example, a\"b becomes a\\\"b, which a program splitting its command line by
        ' Windows rules reads back as a\"b. Nothing becomes an empty string.
        Dim sQuoted As String = Regex.Replace(If(sValue, ""), "(\\*)""", "$1$1\""")
        ' Backslashes at the very end are doubled so they do not escape the closing quote added
        ' next. For example, dir\ becomes dir\\, and it is read back as dir\.
        sQuoted = Regex.Replace(sQuoted, "(\\+)$", "$1$1")
        ' The result is always wrapped in double quotes, so an empty value is still passed as one
        ' empty argument.
        Return """" & sQuoted & """"
    End Function

    ''' <summary>
    ''' DB接続情報を保存する
    ''' </summary>
    ''' <remarks>
    ''' </remarks>
    Private Sub saveDbConnectionInfo()

        ' The connection string names the new database rather than master. It is built from the
        ' fields stored at search time, not from the current text boxes.
        Dim sConnectionString As String

        If bIsWindows Then
            'Windows認証の場合
            sConnectionString = getSQLConnWinAuthConnStr(sServerName, txtNewDbName.Text.Trim)
            ' DBAuthMode records which builder was used as the text Windows or SQL, saved next to
            ' the encrypted connection string.
            My.Settings.DBAuthMode = "Windows"
        Else
            'SQL認証の場合
            sConnectionString = getSQLConnSqlAuthConnStr(sServerName, txtNewDbName.Text.Trim, sUserName, sPassword)
            My.Settings.DBAuthMode = "SQL"
        End If

        ' ConnectionStringを暗号化する
        Dim cry_conStr As String = ClsCommonKeyCryptosystem.EncryptString(sConnectionString, ENCRYPTION_PASS)

        ' The encrypted form from ClsCommonKeyCryptosystem.EncryptString, keyed with the
        ' ENCRYPTION_PASS constant, replaces the previously saved connection string.
        My.Settings.ConnectionString = cry_conStr

        ' Save persists the settings right away, so the new connection is kept even if the rest of
        ' this method or the program stops afterwards.
        My.Settings.Save()


        '環境設定フォームの値を変更する

        If bIsWindows Then
            ' The environment form's controls are set to match what was just saved. With Windows
            ' authentication its user and password boxes are emptied.
            frmEnvironment.rdbWindows.Checked = True
            frmEnvironment.rdbSQL.Checked = False
            frmEnvironment.txtServerName.Text = sServerName
            frmEnvironment.txtDbName.Text = txtNewDbName.Text.Trim
            frmEnvironment.txtUserName.Text = ""
            frmEnvironment.txtPassword.Text = ""
        Else
            'SQL認証の場合
            frmEnvironment.rdbWindows.Checked = False
            frmEnvironment.rdbSQL.Checked = True
            frmEnvironment.txtServerName.Text = sServerName
            frmEnvironment.txtDbName.Text = txtNewDbName.Text.Trim
            frmEnvironment.txtUserName.Text = sUserName
            ' With SQL authentication the stored user and password are copied into the environment
            ' form as plain text in its boxes.
            frmEnvironment.txtPassword.Text = sPassword
        End If

    End Sub

    ''' <summary>
    ''' 閉じるボタンをクリックされた時に発生イベント。
    ''' </summary>
    ''' <param name="sender"> イベントソースオブジェクト<br/>
    ''' </param>
    ''' <param name="e"> イベント引数。<br/>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing discards the entered values and any search result. Settings change only through
        ' saveDbConnectionInfo after a confirmed creation.
        Me.Close()
    End Sub

End Class
