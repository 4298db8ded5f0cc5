' A product lookup dialog fills a grid from the Mst_Product table and hands the chosen row back to
' its caller. Loading, pressing Enter in the name box, changing either combo box or clicking
' search all run loadData, which clears the table and refills it from the SQL text that
' getProductViewSql builds from the four filter controls. Choosing a row by the select column, a
' double-click, Enter in the grid or the select button runs selectData. selectData copies that
' row's values into the Friend fields and closes the dialog with DialogResult.OK. The close button
' returns Cancel instead, so a caller should read the fields only after OK.
Imports System.Data.SqlClient

Public Class FrmProductGuide

#Region "変数の宣言"
    ''' <summary>
    ''' These fields stay Nothing until selectData runs, and the category and maker fields keep
    ''' their previous value when the chosen row holds DBNull there.
    ''' </summary>
    Friend sProductCD As String = Nothing
    Friend sProductName As String = Nothing
    Friend sProductCategoryCD As String = Nothing
    Friend sMakerCD As String = Nothing
    Friend sUnit As String = Nothing
#End Region

#Region "イベント処理"
    ''' <summary>
    ''' フォームLoad
    ''' </summary>
    Private Sub FrmProductGuide_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' The maker and category lists are filled before the product query, so the combo boxes
        ' have their items when loadData reads their SelectedValue.
        Me.SelectMakerTableAdapter.Fill(Me.DsMstMaker.SelectMaker)
        Me.SelectProductCategoryTableAdapter.Fill(Me.DsMstProductCategory.SelectProductCategory)

        loadData()

    End Sub
    ''' <summary>
    ''' 商品名KeyDown
    ''' </summary>
    Private Sub txtProductName_KeyDown(sender As Object, e As KeyEventArgs) Handles txtProductName.KeyDown
        If e.KeyCode = Keys.Enter Then
            loadData()
        End If
    End Sub
    ''' <summary>
    ''' 商品区分SelectedIndexChanged
    ''' </summary>
    Private Sub cboProductCategory_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboProductCategory.SelectedIndexChanged
        loadData()
    End Sub
    ''' <summary>
    ''' メーカーSelectedIndexChanged
    ''' </summary>
    Private Sub cboMaker_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboMaker.SelectedIndexChanged
        loadData()
    End Sub
    ''' <summary>
    ''' 検索Click
    ''' </summary>
    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click
        loadData()
    End Sub
    ''' <summary>
    ''' 商品テーブル取得処理
    ''' </summary>
    Private Sub loadData()
        Dim cmd As String = ""
        Dim productViewSql As String = ""
        Dim sOrderBy As String = ""
        ' The connection is never opened here, because SqlDataAdapter.Fill opens a closed
        ' connection and closes it again when it finishes.
        Dim cn As New SqlConnection(My.Settings.DBConnectionString)
        ' データテーブルクリア
        DsMstProduct.Mst_Product.Clear()

        ' SELECT文作成
        productViewSql = getProductViewSql(txtProductName.Text, cboProductCategory.SelectedValue, cboMaker.SelectedValue, txtType.Text)

        ' The adapter runs the generated SELECT, and Fill appends its rows to the Mst_Product
        ' table that was just cleared.
        Dim da As SqlDataAdapter = New SqlDataAdapter(productViewSql, cn)

        ' テーブルにデータを書き込み
        da.Fill(DsMstProduct.Mst_Product)
    End Sub
    ''' <summary>
    ''' 商品テーブル取得SQL文生成
    ''' </summary>
    ''' <returns>String</returns>
    Friend Function getProductViewSql(ByVal sProductName As String _
                                    , ByVal oProductCategoryCD As Object _
                                    , ByVal oMakerCD As Object _
                                    , ByVal sType As String) As String
        Dim sSql As String = ""
        Dim sOrderBy As String = ""
        Dim sWhere As String = ""
        ' The DelFlg = 0 condition is always present, so every optional filter below can simply
        ' begin with AND.
        sWhere = " WHERE Mst_Product.DelFlg = 0" & vbCrLf ' 有効データ

        ' 商品名
        If sProductName.Trim.Length > 0 Then
            sWhere &= " AND"
            ' Single quotes are doubled so the text stays inside the SQL literal, and the % on
            ' both sides matches the text anywhere in the name; for example, the input O'Neil
            ' becomes LIKE('%O''Neil%').
            sWhere &= " Mst_Product.ProductName LIKE('%" & sProductName.Replace("'", "''") & "%')" & vbCrLf
        End If
        ' 商品区分コード
        If Not IsDBNull(oProductCategoryCD) AndAlso Not IsNothing(oProductCategoryCD) Then
            ' The filter is skipped when no item is selected, because SelectedValue is then
            ' Nothing or DBNull. Otherwise CInt turns the value into a number before it is put
            ' into the SQL text.
            sWhere &= " AND Mst_Product.ProductCategoryCD = " & CInt(oProductCategoryCD) & vbCrLf
        End If
        ' メーカーコード
        If Not IsDBNull(oMakerCD) AndAlso Not IsNothing(oMakerCD) Then
            sWhere &= " AND Mst_Product.MakerCD = " & CInt(oMakerCD) & vbCrLf
        End If
        ' 型式
        If sType.Trim.Length > 0 Then
            sWhere &= " AND"
            sWhere &= " Mst_Product.Type LIKE('%" & sType.Replace("'", "''") & "%')" & vbCrLf
        End If

        ' ソート
        sOrderBy = " ORDER BY Mst_Product.ProductNameKana"

        ' SELECT
        sSql = "SELECT Mst_Product.ProductCD, Mst_Product.ProductName, Mst_Product.ProductNameKana," & vbCrLf
        sSql &= "  Mst_Product.Type, Mst_Product.ProductCategoryCD, Mst_Product.MakerCD," & vbCrLf
        sSql &= "  Mst_Product.Unit, Mst_Product.UnitCostPrice, Mst_Product.UnitPrice," & vbCrLf
        sSql &= "  Mst_Product.StandardPrice, Mst_Product.DelFlg, " & vbCrLf
        sSql &= "  Mst_Product.RegDate, Mst_Product.RegMachine, Mst_Product.ChgDate," & vbCrLf
        sSql &= "  Mst_Product.ChgMachine, Mst_Product.DelDate, Mst_Product.DelMachine" & vbCrLf
        sSql &= " From Mst_Product" & vbCrLf
        sSql &= sWhere & vbCrLf
        sSql &= sOrderBy & ";" & vbCrLf
        ' With only category 3 chosen, the result reads SELECT … From Mst_Product WHERE
        ' Mst_Product.DelFlg = 0 AND Mst_Product.ProductCategoryCD = 3 ORDER BY
        ' Mst_Product.ProductNameKana;
        Return sSql
    End Function
    ''' <summary>
    ''' 商品グリッドCellContentClick
    ''' </summary>
    Private Sub grdProduct_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdProduct.CellContentClick
        ' A single click selects only in the select column. The check on RowIndex >= 0 ignores
        ' clicks on the header row, which reports -1.
        If e.ColumnIndex = grdProduct_Select.Index And e.RowIndex >= 0 Then
            selectData()
        End If
    End Sub
    ''' <summary>
    ''' 商品グリッドCellContentDoubleClick
    ''' </summary>
    Private Sub grdProduct_CellContentDoubleClick(sender As Object, e As DataGridViewCellEventArgs) Handles grdProduct.CellContentDoubleClick
        ' A double-click on any data cell selects, unlike a single click, which needs the select
        ' column.
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then    ' セルが選択された場合
            selectData()
        End If
    End Sub
    ''' <summary>
    ''' 商品グリッドKeyDown
    ''' </summary>
    Private Sub grdProduct_KeyDown(sender As Object, e As KeyEventArgs) Handles grdProduct.KeyDown
        ' vbKeyReturn has the same key code as Keys.Enter.
        If e.KeyCode = vbKeyReturn Then
            If Not IsNothing(grdProduct.CurrentCell) Then       ' セルが選択されている場合
                selectData()
            End If
        End If
    End Sub
    ''' <summary>
    ''' 選択クリック処理
    ''' </summary>
    Private Sub btnSelect_Click(sender As System.Object, e As System.EventArgs) Handles btnSelect.Click
        If Not IsNothing(grdProduct.CurrentRow) Then    ' 行が選択されている場合
            selectData()    ' 選択された行の情報を返す処理
        End If
    End Sub
    ''' <summary>
    ''' データを選択する
    ''' </summary>
    Private Sub selectData()
        ' 商品CD
        sProductCD = CStr(grdProduct(grdProduct_ProductCD.Index, grdProduct.CurrentCell.RowIndex).Value)
        ' 商品名
        sProductName = CStr(grdProduct(grdProduct_ProductName.Index, grdProduct.CurrentCell.RowIndex).Value)
        ' 商品区分
        If Not IsDBNull(grdProduct(grdProduct_ProductCategoryCD.Index, grdProduct.CurrentCell.RowIndex).Value) Then
            ' The code is stored as text, so it must be converted back when it is used as a
            ' number.
            sProductCategoryCD = CStr(grdProduct(grdProduct_ProductCategoryCD.Index, grdProduct.CurrentCell.RowIndex).Value)
        End If
        ' メーカー区分
        If Not IsDBNull(grdProduct(grdProduct_MakerCD.Index, grdProduct.CurrentCell.RowIndex).Value) Then
            sMakerCD = CStr(grdProduct(grdProduct_MakerCD.Index, grdProduct.CurrentCell.RowIndex).Value)
        End If
        ' 単位
        sUnit = CStr(grdProduct(grdProduct_Unit.Index, grdProduct.CurrentCell.RowIndex).Value)
        ' Setting OK before Close tells the ShowDialog caller that the Friend fields hold the
        ' chosen row.
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub
    ''' <summary>
    ''' 閉じるクリック処理
    ''' </summary>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Cancel leaves the Friend fields as they were, so the caller should ignore them.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

#End Region

End Class
