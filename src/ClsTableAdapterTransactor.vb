Imports System.Data.SqlClient
Imports System.Reflection

''' <summary>
''' 複数のテーブルアダプターを一つのトランザクションで処理する
''' </summary>
''' <remarks>登録したテーブルアダプターのConnectionとTransactionに、共通の接続とトランザクションをセットする</remarks>
Public Class ClsTableAdapterTransactor

    ''' <summary>
    ''' Only adapters already in this list when BeginTransaction runs get the shared connection, so
    ''' every AddTableAdapter call must come before it.
    ''' </summary>
    Private lstTableAdapter As New List(Of Object)
    Private sqlConnection As SqlConnection
    Private sqlTransaction As SqlTransaction

    ''' <summary>
    ''' テーブルアダプターを追加する
    ''' </summary>
    Public Sub AddTableAdapter(ByVal tableAdapter As Object)
        lstTableAdapter.Add(tableAdapter)
    End Sub

    ''' <summary>
    ''' トランザクションを開始する
    ''' </summary>
    Public Sub BeginTransaction()
        ' The connection stays open until Commit or Rollback closes it; each registered adapter's
        ' Connection and Transaction properties are pointed at it by reflection.
        sqlConnection = New SqlConnection(My.Settings.DBConnectionString)
        sqlConnection.Open()
        sqlTransaction = sqlConnection.BeginTransaction()

        For Each tableAdapter As Object In lstTableAdapter
            setAdapterProperty(tableAdapter, "Connection", sqlConnection)
            setAdapterProperty(tableAdapter, "Transaction", sqlTransaction)
        Next
    End Sub

    ''' <summary>
    ''' コミットする
    ''' </summary>
    Public Sub Commit()
        ' This must follow BeginTransaction; before it, or after Commit or Rollback has cleared
        ' sqlTransaction, the call throws.
        sqlTransaction.Commit()
        closeConnection()
    End Sub

    ''' <summary>
    ''' ロールバックする（トランザクション開始前の場合は何もしない）
    ''' </summary>
    Public Sub Rollback()
        ' A SqlTransaction's Connection is Nothing once it has committed or rolled back, so a
        ' finished transaction is not rolled back a second time.
        If sqlTransaction IsNot Nothing AndAlso sqlTransaction.Connection IsNot Nothing Then
            sqlTransaction.Rollback()
        End If
        closeConnection()
    End Sub

    Private Sub closeConnection()
        If sqlConnection IsNot Nothing Then
            sqlConnection.Close()
        End If
        sqlTransaction = Nothing
    End Sub

    ''' <summary>
    ''' テーブルアダプターのFriendプロパティに値をセットする
    ''' </summary>
    Private Shared Sub setAdapterProperty(ByVal tableAdapter As Object, ByVal propertyName As String, ByVal value As Object)
        ' NonPublic lets this reach Friend properties; a name the adapter type does not have
        ' leaves prop as Nothing, and SetValue then throws.
        Dim prop As PropertyInfo = tableAdapter.GetType().GetProperty(propertyName, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        prop.SetValue(tableAdapter, value, Nothing)
    End Sub

End Class
