''' <summary>
''' Builds SQL Server connection strings by plain concatenation. Two are for SqlClient and two carry
''' Provider=SQLOLEDB for OLE DB. Each comes in a SQL-login variant with User ID and Password, or a
''' Windows variant using Integrated Security=SSPI. No quoting is applied, so each argument must be
''' free of semicolons and quote characters to keep the keyword list intact.
''' </summary>
Module modDbTools

    ''' <summary>接続文字列を生成する(SQLサーバー認証)
    ''' </summary>
    ''' <param name="sDbServer">データベースサーバー名</param>
    ''' <param name="sDbName">データベース名</param>
    ''' <param name="sUserId">データベースユーザーID</param>
    ''' <param name="sPassword">データベースユーザーパスワード</param>
    ''' <returns>接続文字列</returns>
    ''' <remarks></remarks>
    Friend Function getSQLConnSqlAuthConnStr(ByVal sDbServer As String, _
                                             ByVal sDbName As String, _
                                             ByVal sUserId As String, _
                                             ByVal sPassword As String) As String

        ' Example: "srv", "db", "u", "p" gives "Data Source=srv;Initial Catalog=db;User
        ' ID=u;Password=p" with no trailing semicolon.
        getSQLConnSqlAuthConnStr = "Data Source=" & sDbServer & _
                                ";Initial Catalog=" & sDbName & _
                                ";User ID=" & sUserId & _
                                ";Password=" & sPassword

    End Function

    ''' <summary>接続文字列を生成する(Windows統合認証)
    ''' </summary>
    ''' <param name="sDbServer">データベースサーバー名</param>
    ''' <param name="sDbName">データベース名</param>
    ''' <returns>接続文字列</returns>
    ''' <remarks></remarks>
    Friend Function getSQLConnWinAuthConnStr(ByVal sDbServer As String, _
                                             ByVal sDbName As String) As String

        ' SSPI signs in as the Windows account running the process, so no credentials are taken.
        ' This variant ends with a semicolon.
        getSQLConnWinAuthConnStr = "Data Source=" & sDbServer & _
                                ";Initial Catalog=" & sDbName & _
                                ";Integrated Security=SSPI;"

    End Function

    ''' <summary>接続文字列を生成する(SQLサーバー認証)
    ''' </summary>
    ''' <param name="sDbServer">データベースサーバー名</param>
    ''' <param name="sDbName">データベース名</param>
    ''' <param name="sUserId">データベースユーザーID</param>
    ''' <param name="sPassword">データベースユーザーパスワード</param>
    ''' <returns>接続文字列</returns>
    ''' <remarks></remarks>
    Friend Function getSQLSvOleSqlAuthConnStr(ByVal sDbServer As String, _
                                              ByVal sDbName As String, _
                                              ByVal sUserId As String, _
                                              ByVal sPassword As String) As String

        ' Same keywords as getSQLConnSqlAuthConnStr behind a SQLOLEDB provider prefix, which an
        ' OleDb connection requires and a SqlClient connection rejects.
        getSQLSvOleSqlAuthConnStr = "Provider=SQLOLEDB;Data Source=" & sDbServer & _
                                ";Initial Catalog=" & sDbName & _
                                ";User ID=" & sUserId & _
                                ";Password=" & sPassword

    End Function

    ''' <summary>接続文字列を生成する(Windows統合認証)
    ''' </summary>
    ''' <param name="sDbServer">データベースサーバー名</param>
    ''' <param name="sDbName">データベース名</param>
    ''' <returns>接続文字列</returns>
    ''' <remarks></remarks>
    Friend Function getSQLSvOleWinAuthConnStr(ByVal sDbServer As String, _
                                             ByVal sDbName As String) As String

        ' Unlike getSQLConnWinAuthConnStr, this string has no trailing semicolon; both forms parse
        ' the same way.
        getSQLSvOleWinAuthConnStr = "Provider=SQLOLEDB;Data Source=" & sDbServer & _
                                ";Initial Catalog=" & sDbName & _
                                ";Integrated Security=SSPI"

    End Function
End Module
