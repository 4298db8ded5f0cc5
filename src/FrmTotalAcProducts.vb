' Sums sales detail lines per product (quantity, cost, price and gross profit) for a set of
' filters, shows them in a grid with running totals, and lets the user open a sales history or a
' per-customer total for any row. The plain constructor gives a free search driven by the
' on-screen controls. The preset constructor fixes the filters, locks the controls and searches as
' soon as the form loads. Each search goes loadData → getTotalAcProductsSql, which rebuilds the
' SQL text, lstSqlParams, sPrintComment and the filter fields, then fills DsTotalAcProducts and
' runs calcTotal. The grid's drill-down columns and the print button read that shared state.
Imports System.Data.SqlClient
Public Class FrmTotalAcProducts

#Region "Private Va"

    ''' <summary>
    ''' Filter values shared across the form. They are set by the preset constructor and overwritten
    ''' on every getTotalAcProductsSql run. The date and customer fields are passed on to the forms
    ''' opened from the grid.
    ''' </summary>
    Private sSalesDateFrom As String
    Private sSalesDateTo As String
    Private sCustomerCD As String
    Private sCustomerName As String
    Private sCustomerName_Like As String
    ''' <summary>
    ''' For sCustomerGrpCD, sProductCD and sProductCategoryCD in preset mode, Nothing and an empty
    ''' string mean different things. Nothing filters with IS NULL, while an empty string adds no
    ''' filter at all.
    ''' </summary>
    Private sCustomerGrpCD As String
    Private sProductCD As String
    Private sProductName As String
    Private sProductName_Like As String
    Private sProductCategoryCD As String
    Private bSpecifySearch As Boolean           'あらかじめ条件指定して起動したとき
    ''' <summary>
    ''' Rebuilt on each SQL build: a heading followed by one label and value per active filter. It
    ''' is handed to the print preview, so it describes the last search run.
    ''' </summary>
    Private sPrintComment As String
    ''' <summary>
    ''' Replaced by a new list on every getTotalAcProductsSql call, so the SQL must be built before
    ''' these parameters are attached. Each entry's name matches one placeholder in sWhere.
    ''' </summary>
    Private lstSqlParams As New List(Of SqlParameter)

#End Region

    ''' <summary>
    ''' Free-search constructor. The filter fields stay Nothing until the first search fills them.
    ''' </summary>
    Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        bSpecifySearch = False                  'あらかじめ条件指定されていない
        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    ''' <summary>
    ''' Preset constructor. Values are stored as given, without trimming or turning Nothing into an
    ''' empty string, because the SQL builder's preset branch tells those two cases apart.
    ''' </summary>
    Sub New(ByVal lsSalesDateFrom As String, _
            ByVal lsSalesDateTo As String, _
            ByVal lsCustomerCD As String, _
            ByVal lsCustomerName As String, _
            ByVal lsCustomerName_Like As String, _
            ByVal lsCustomerGrpCD As String, _
            ByVal lsProductCD As String, _
            ByVal lsProductName As String, _
            ByVal lsProductName_Like As String, _
            ByVal lsProductCategoryCD As String)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        '                                                               'あらかじめ条件指定して呼ばれた
        sSalesDateFrom = lsSalesDateFrom
        sSalesDateTo = lsSalesDateTo
        sCustomerCD = lsCustomerCD
        sCustomerName = lsCustomerName
        sCustomerName_Like = lsCustomerName_Like
        sCustomerGrpCD = lsCustomerGrpCD
        sProductCD = lsProductCD
        sProductName = lsProductName
        sProductName_Like = lsProductName_Like
        sProductCategoryCD = lsProductCategoryCD
        ' Makes Load lock the inputs and run the search at once. It also switches
        ' getTotalAcProductsSql to its exact-match branch.
        bSpecifySearch = True
        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    ''' <summary>
    ''' The two combos are filled before anything else, so that the SelectedValue assignments below
    ''' can find matching items.
    ''' </summary>
    Private Sub FrmTotalAcProducts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CustomerGrp_SelectTableAdapter.Fill(Me.DsMstCustomerGrp.CustomerGrp_Select)
        Me.SelectProductCategoryTableAdapter.Fill(Me.DsMstProductCategory.SelectProductCategory)
        ' The grid is still empty here, so this shows all three totals as zero until a search
        ' fills the table.
        calcTotal()                                     '合計金額を算出
        'あらかじめ条件指定して呼ばれたので、渡された値を検索欄に設定し検索
        If bSpecifySearch = True Then
            ' The dates are still read from these text boxes by the SQL builder, so the preset
            ' dates must be copied into them. The other filters come from the fields, and the
            ' controls only display them.
            txtDateFrom.ReadOnly = True
            txtDateTo.ReadOnly = True
            txtCustomer.ReadOnly = True
            cboCustomerGrpCD.Enabled = False
            txtProductName.ReadOnly = True
            cboProductCategory.Enabled = False
            txtDateFrom.Text = sSalesDateFrom
            txtDateTo.Text = sSalesDateTo
            ' The exact name wins over the partial one for display. Both share the single customer
            ' box.
            If (Not IsNothing(sCustomerName)) AndAlso sCustomerName.Length > 0 Then
                txtCustomer.Text = sCustomerName
            ElseIf (Not IsNothing(sCustomerName_Like) AndAlso sCustomerName_Like.Length > 0) Then
                txtCustomer.Text = sCustomerName_Like
            End If
            If (Not IsNothing(sCustomerGrpCD)) AndAlso sCustomerGrpCD.Length > 0 Then
                ' CType throws if the stored code is not a whole number. The combo needs an
                ' Integer to match its value member.
                cboCustomerGrpCD.SelectedValue = CType(sCustomerGrpCD, Integer)
            End If
            ' Same choice as for the customer: the exact product name is shown in preference to
            ' the partial one.
            If (Not IsNothing(sProductName)) AndAlso sProductName.Length > 0 Then
                txtProductName.Text = sProductName
            ElseIf (Not IsNothing(sProductName_Like) AndAlso sProductName_Like.Length > 0) Then
                txtProductName.Text = sProductName_Like
            End If
            If (Not IsNothing(sProductCategoryCD)) AndAlso sProductCategoryCD.Length > 0 Then
                cboProductCategory.SelectedValue = CType(sProductCategoryCD, Integer)
            End If

            ' The preset search runs once here, so the user never needs to press Search.
            Call loadData()
        End If

    End Sub

    ''' <summary>
    ''' An empty box passes, and any other text that IsDate rejects cancels the focus change after a
    ''' message. An entry that splits into exactly two parts on "/", "-" or "." is treated as month
    ''' and day, and those go to getNearDate. A full year-month-day entry splits into three parts on
    ''' its separator and one on the others, so it is rewritten as year/MM/dd with two-digit month
    ''' and day. That form matches the CONVERT style 111 used in the query.
    ''' </summary>
    Private Sub txtDateFrom_Validating(ByVal sender As System.Object, _
    ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDateFrom.Validating

        If txtDateFrom.Text.Length > 0 _
        Then
            If isDate(txtDateFrom.Text) = False Then
                MsgBox("日付型 yyyy/mm/dd で入力してください。", , "日付範囲")
                e.Cancel = True
            Else
                Dim datDate As Date = CDate(txtDateFrom.Text)
                If txtDateFrom.Text.ToString.Split("/").Length = 2 _
                    Or txtDateFrom.Text.ToString.Split("-").Length = 2 _
                    Or txtDateFrom.Text.ToString.Split(".").Length = 2 Then
                    txtDateFrom.Text = getNearDate(datDate.Month, datDate.Day)
                Else
                    txtDateFrom.Text = datDate.Year & "/" & datDate.Month.ToString.PadLeft(2, "0") & "/" & datDate.Day.ToString.PadLeft(2, "0")
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same checks and rewriting as the from-date box. The SQL builder adds the end-of-day time to
    ''' this value, so the whole last day is included.
    ''' </summary>
    Private Sub txtDateTo_Validating(ByVal sender As System.Object, _
    ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDateTo.Validating

        If txtDateTo.Text.Length > 0 _
        Then
            If isDate(txtDateTo.Text) = False Then
                MsgBox("日付型 yyyy/mm/dd で入力してください。", , "日付範囲")
                e.Cancel = True
            Else
                Dim datDate As Date = CDate(txtDateTo.Text)
                If txtDateTo.Text.ToString.Split("/").Length = 2 _
                    Or txtDateTo.Text.ToString.Split("-").Length = 2 _
                    Or txtDateTo.Text.ToString.Split(".").Length = 2 Then
                    txtDateTo.Text = getNearDate(datDate.Month, datDate.Day)
                Else
                    txtDateTo.Text = datDate.Year & "/" & datDate.Month.ToString.PadLeft(2, "0") & "/" & datDate.Day.ToString.PadLeft(2, "0")
                End If
            End If
        End If

    End Sub

    '-------------------------------------------------
    '　検索ボタン
    '-------------------------------------------------
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click

        ' Re-reads every control and reruns the query. Earlier rows are cleared inside loadData.
        Call loadData()

    End Sub

    '---------------------------------------------------------------------
    'テーブルへのデータのロード処理
    '---------------------------------------------------------------------
    Private Sub loadData()
        ' Runs one search. The SQL text and its parameters are built first, the typed table is
        ' emptied and refilled, and then the totals are recalculated from the grid.
        Dim sSQL As String = ""
        Dim scnDB As SqlConnection
        Dim sdaAdapter As SqlDataAdapter

        ' The connection is only created here and never opened. SqlDataAdapter.Fill opens a closed
        ' connection itself and closes it again afterwards.
        scnDB = New SqlConnection(My.Settings.DBConnectionString)

        ' Clearing first stops Fill from merging new rows into the results of the previous search.
        Me.DsTotalAcProducts.TotalAcProducts.Clear()        'テーブルクリア
        ' This call must come before the AddRange below, because it replaces lstSqlParams with the
        ' parameters that match this SQL text.
        sSQL = getTotalAcProductsSql()                      'sqlセット

        sdaAdapter = New SqlDataAdapter(sSQL, scnDB)
        sdaAdapter.SelectCommand.Parameters.AddRange(lstSqlParams.ToArray())

        ' The grid shows this table, so once filled, calcTotal can sum straight from the grid
        ' rows.
        sdaAdapter.Fill(DsTotalAcProducts.TotalAcProducts)

        calcTotal()                 'データに変わりが生じて、グリッドに表示されるので、
        '                           '再計算し表示する
    End Sub

    '---------------------------------------------------------------------
    '　検索用のsql文作成 2012/12/14 加筆
    '---------------------------------------------------------------------
    Friend Function getTotalAcProductsSql() As String
        ' Builds the aggregate query and, as a side effect, sets lstSqlParams, sPrintComment and
        ' the filter fields. Each active filter appends " WHERE" the first time and " AND" after
        ' that, so any combination of filters gives a valid clause. With no filters there is no
        ' WHERE and every sales line is summed. All user values travel as parameters rather than
        ' as part of the SQL text.
        Dim sSQL As String = ""
        Dim sWhere As String = ""

        lstSqlParams = New List(Of SqlParameter)
        sWhere = ""
        sPrintComment = "【検索条件】"
        If txtDateFrom.Text.Trim.Length > 0 Then
            If sWhere.Length = 0 Then
                sWhere = " WHERE"
            Else
                sWhere = sWhere & " AND"
            End If
            ' Style 111 reads the text as yyyy/mm/dd, which is the form the Validating handlers
            ' leave in the box.
            sWhere = sWhere & " Tbl_Sales.SalesDate >= CONVERT(DATETIME, @SalesDateFrom, 111)" & vbCrLf
            lstSqlParams.Add(New SqlParameter("@SalesDateFrom", txtDateFrom.Text.Trim))
            sSalesDateFrom = txtDateFrom.Text.Trim
            sPrintComment = sPrintComment & "売上日：" & txtDateFrom.Text.Trim & "～"
        Else
            sSalesDateFrom = ""
        End If
        If txtDateTo.Text.Trim.Length > 0 Then
            If sWhere.Length = 0 Then
                sWhere = " WHERE"
            Else
                sWhere = sWhere & " AND"
            End If
            ' Appending 23:59:59 makes the upper bound cover sales at any time on the to-date.
            sWhere = sWhere & " Tbl_Sales.SalesDate <= CONVERT(DATETIME, @SalesDateTo + ' 23:59:59', 111)" & vbCrLf
            lstSqlParams.Add(New SqlParameter("@SalesDateTo", txtDateTo.Text.Trim))
            sSalesDateTo = txtDateTo.Text.Trim
            ' If the from-date was written, its label and "～" are already present, so only the
            ' to-date is added. With only a to-date, the label and "～" come before it.
            If sPrintComment.IndexOf("売上日") > -1 Then
                sPrintComment = sPrintComment & txtDateTo.Text.Trim & ", "
            Else
                sPrintComment = sPrintComment & "売上日：～" & txtDateTo.Text.Trim & ", "
            End If
        Else
            sSalesDateTo = ""
        End If
        '                                       ''あらかじめ条件指定して起動されたもの以外
        If bSpecifySearch = False Then
            If txtCustomer.Text.Trim.Length > 0 Then            '得意先(部分一致)
                If sWhere.Length = 0 Then
                    sWhere = " WHERE"
                Else
                    sWhere = sWhere & " AND"
                End If
                sWhere = sWhere & " Mst_Customer.CustomerName LIKE '%' + @CustomerName_Like + '%'" & vbCrLf
                lstSqlParams.Add(New SqlParameter("@CustomerName_Like", txtCustomer.Text.Trim))
                sCustomerName_Like = txtCustomer.Text.Trim
                sPrintComment = sPrintComment & "得意先名(部分一致)：" & txtCustomer.Text & ", "
            Else
                sCustomerName_Like = ""
            End If
            ' Free search never filters on a customer code or an exact customer name. These are
            ' blanked so the drill-down forms receive empty strings rather than leftover preset
            ' values.
            sCustomerCD = ""
            sCustomerName = ""

            ' An unselected combo can report Nothing or DBNull; either one skips the group filter.
            If (Not IsDBNull(cboCustomerGrpCD.SelectedValue)) _
                AndAlso (Not IsNothing(cboCustomerGrpCD.SelectedValue)) Then         '得意先区分
                If sWhere.Length = 0 Then
                    sWhere = " WHERE"
                Else
                    sWhere = sWhere & " AND"
                End If
                sWhere = sWhere & " Mst_Customer.CustomerGrpCD = @CustomerGrpCD" & vbCrLf
                lstSqlParams.Add(New SqlParameter("@CustomerGrpCD", cboCustomerGrpCD.SelectedValue))
                ' SelectedValue is converted to text here so it can be passed on to the drill-down
                ' forms with the other string filters.
                sCustomerGrpCD = cboCustomerGrpCD.SelectedValue
                sPrintComment = sPrintComment & "得意先区分：" & cboCustomerGrpCD.Text & ", "
            Else
                sCustomerGrpCD = ""
            End If

            ' The product filters only reach the SQL and the print text here. The drill-down forms
            ' take the product and category from the clicked row instead.
            If txtProductName.Text.Trim.Length > 0 Then             '商品名（部分一致）
                If sWhere.Length = 0 Then
                    sWhere = " WHERE"
                Else
                    sWhere = sWhere & " AND"
                End If
                sWhere = sWhere & " Tbl_SalesDetail.ProductName LIKE '%' + @ProductName_Like + '%'" & vbCrLf
                lstSqlParams.Add(New SqlParameter("@ProductName_Like", txtProductName.Text.Trim))
                sPrintComment = sPrintComment & "商品名(部分一致)：" & txtProductName.Text.Trim & ", "
            End If

            If (Not IsDBNull(cboProductCategory.SelectedValue)) _
                AndAlso (Not IsNothing(cboProductCategory.SelectedValue)) Then         '商品区分
                If sWhere.Length = 0 Then
                    sWhere = " WHERE"
                Else
                    sWhere = sWhere & " AND"
                End If
                sWhere = sWhere & " Tbl_SalesDetail.ProductCategoryCD = @ProductCategoryCD" & vbCrLf
                lstSqlParams.Add(New SqlParameter("@ProductCategoryCD", cboProductCategory.SelectedValue))
                sPrintComment = sPrintComment & "商品区分：" & cboProductCategory.Text & ", "
            End If

        Else                                    ''あらかじめ条件指定して起動されたもの 一致検索
            If (Not IsNothing(sCustomerCD)) AndAlso sCustomerCD.Trim.Length > 0 Then    '得意先コード
                If sWhere.Length = 0 Then
                    sWhere = " WHERE"
                Else
                    sWhere = sWhere & " AND"
                End If
                sWhere = sWhere & " Tbl_Sales.CustomerCD = @CustomerCD" & vbCrLf
                lstSqlParams.Add(New SqlParameter("@CustomerCD", sCustomerCD))
                sPrintComment = sPrintComment & "得意先ｺｰﾄﾞ：" & sCustomerCD & "(" & sCustomerName & "), "
            ElseIf (Not IsNothing(sCustomerName_Like)) AndAlso sCustomerName_Like.Length > 0 Then      '得意先名(部分一致)
                If sWhere.Length = 0 Then
                    sWhere = " WHERE"
                Else
                    sWhere = sWhere & " AND"
                End If
                sWhere = sWhere & " Mst_Customer.CustomerName LIKE '%' + @CustomerName_Like + '%'" & vbCrLf
                lstSqlParams.Add(New SqlParameter("@CustomerName_Like", sCustomerName_Like))
                sPrintComment = sPrintComment & "得意先名(部分一致)：" & sCustomerName_Like & ", "
            End If
            ' A Nothing group filters customers that have no group (IS NULL) and adds no
            ' parameter. An empty string adds no group filter at all.
            If IsNothing(sCustomerGrpCD) Then                             '得意先区分
                If sWhere.Length = 0 Then
                    sWhere = " WHERE"
                Else
                    sWhere = sWhere & " AND"
                End If
                sWhere = sWhere & " Mst_Customer.CustomerGrpCD IS NULL" & vbCrLf         '得意先区分がない
                sPrintComment = sPrintComment & "得意先区分：" & "<登録なし>" & ", "
            ElseIf sCustomerGrpCD.Length > 0 Then                                       '得意先区分がある
                If sWhere.Length = 0 Then
                    sWhere = " WHERE"
                Else
                    sWhere = sWhere & " AND"
                End If
                sWhere = sWhere & " Mst_Customer.CustomerGrpCD = @CustomerGrpCD" & vbCrLf
                lstSqlParams.Add(New SqlParameter("@CustomerGrpCD", sCustomerGrpCD))
                ' The printed group name comes from the combo, which Load pointed at this same
                ' code.
                sPrintComment = sPrintComment & "得意先区分：" & cboCustomerGrpCD.Text & ", "
            End If

            ' A Nothing product code keeps only detail lines that have no product code. The checks
            ' below still run, so the row's name can narrow the result further. For example, a
            ' grid row with a DBNull code gives Nothing plus that row's name, which becomes
            ' ProductCD IS NULL AND ProductName = name.
            If IsNothing(sProductCD) Then             '商品コードなし
                If sWhere.Length = 0 Then
                    sWhere = " WHERE"
                Else
                    sWhere = sWhere & " AND"
                End If
                sWhere = sWhere & " Tbl_SalesDetail.ProductCD IS NULL " & vbCrLf
                sPrintComment = sPrintComment & "商品ｺｰﾄﾞ：" & "<ﾏｽﾀ登録なし>" & ", "
            End If
            ' Only one product match applies: the code first, then the exact name, then the
            ' partial name.
            If (Not IsNothing(sProductCD)) AndAlso sProductCD.Length > 0 Then   '商品コード
                If sWhere.Length = 0 Then
                    sWhere = " WHERE"
                Else
                    sWhere = sWhere & " AND"
                End If
                sWhere = sWhere & " Tbl_SalesDetail.ProductCD = @ProductCD" & vbCrLf
                lstSqlParams.Add(New SqlParameter("@ProductCD", sProductCD))
                sPrintComment = sPrintComment & "商品ｺｰﾄﾞ：" & sProductCD & "(" & sProductName & "), "
            ElseIf Not IsNothing(sProductName) AndAlso sProductName.Length > 0 Then      '商品名 完全一致
                If sWhere.Length = 0 Then
                    sWhere = " WHERE"
                Else
                    sWhere = sWhere & " AND"
                End If
                sWhere = sWhere & " Tbl_SalesDetail.ProductName = @ProductName" & vbCrLf
                lstSqlParams.Add(New SqlParameter("@ProductName", sProductName))
                sPrintComment = sPrintComment & "商品名(完全一致)：" & sProductName & ", "
            ElseIf Not IsNothing(sProductName_Like) AndAlso sProductName_Like.Length > 0 Then    '商品名(部分一致)
                If sWhere.Length = 0 Then
                    sWhere = " WHERE"
                Else
                    sWhere = sWhere & " AND"
                End If
                sWhere = sWhere & " Tbl_SalesDetail.ProductName LIKE '%' + @ProductName_Like + '%'" & vbCrLf
                lstSqlParams.Add(New SqlParameter("@ProductName_Like", sProductName_Like))
                sPrintComment = sPrintComment & "商品名(部分一致)：" & sProductName_Like & ", "
            End If
            ' As with the customer group, a Nothing category filters IS NULL, an empty string adds
            ' nothing, and any other value becomes an equality filter below.
            If IsNothing(sProductCategoryCD) Then                              '商品区分
                If sWhere.Length = 0 Then
                    sWhere = " WHERE"
                Else
                    sWhere = sWhere & " AND"
                End If
                sWhere = sWhere & " Tbl_SalesDetail.ProductCategoryCD IS NULL " & vbCrLf         '商品区分がない
                sPrintComment = sPrintComment & "商品区分：" & "<登録なし>" & ", "
            ElseIf (Not IsNothing(sProductCategoryCD)) AndAlso sProductCategoryCD.Length > 0 Then      '商品区分がある
                If sWhere.Length = 0 Then
                    sWhere = " WHERE"
                Else
                    sWhere = sWhere & " AND"
                End If
                sWhere = sWhere & " Tbl_SalesDetail.ProductCategoryCD = @ProductCategoryCD" & vbCrLf
                ' The value comes from sProductCategoryCD, so a category without a master row still
                ' filters. Load sets the combo before it calls loadData for the printed name.
                lstSqlParams.Add(New SqlParameter("@ProductCategoryCD", sProductCategoryCD))
                sPrintComment = sPrintComment & "商品区分：" & cboProductCategory.Text & ", "
            End If
        End If

        ' Groups the detail lines by product code, name and category, and gross profit is total
        ' price minus total cost. For example, two lines priced 1000 and 1500 with costs 600 and
        ' 900 give Sum_Price 2500, Sum_CostPrice 1500 and GrossProfit 1000. Because the name is
        ' part of the group, one code sold under two names shows as two rows.
        sSQL = sSQL & " SELECT          Tbl_SalesDetail.ProductCategoryCD, " & vbCrLf
        sSQL = sSQL & "                       Mst_ProductCategory.ProductCategoryName, Tbl_SalesDetail.ProductCD, " & vbCrLf
        sSQL = sSQL & "                       Tbl_SalesDetail.ProductName, SUM(Tbl_SalesDetail.Suu) AS Sum_Suu, " & vbCrLf
        sSQL = sSQL & "                       SUM(Tbl_SalesDetail.CostPrice) AS Sum_CostPrice, " & vbCrLf
        sSQL = sSQL & "                       SUM(Tbl_SalesDetail.Price) AS Sum_Price, SUM(Tbl_SalesDetail.Price) " & vbCrLf
        sSQL = sSQL & "                       - SUM(Tbl_SalesDetail.CostPrice) AS GrossProfit" & vbCrLf
        ' The left outer joins keep sales whose customer or category has no master row. In those
        ' rows the master columns come back as NULL.
        sSQL = sSQL & " FROM            Tbl_Sales INNER JOIN" & vbCrLf
        sSQL = sSQL & "                       Tbl_SalesDetail ON Tbl_Sales.SalesNo = Tbl_SalesDetail.SalesNo LEFT OUTER JOIN" & vbCrLf
        sSQL = sSQL & "                       Mst_Customer ON " & vbCrLf
        sSQL = sSQL & "                       Tbl_Sales.CustomerCD = Mst_Customer.CustomerCD LEFT OUTER JOIN" & vbCrLf
        sSQL = sSQL & "                       Mst_ProductCategory ON " & vbCrLf
        sSQL = sSQL & "                       Tbl_SalesDetail.ProductCategoryCD = Mst_ProductCategory.ProductCategoryCD" & vbCrLf
        ' The WHERE clause sits between the joins and GROUP BY, so it filters single detail lines
        ' before they are summed.
        sSQL = sSQL & sWhere
        sSQL = sSQL & " GROUP BY     Tbl_SalesDetail.ProductCD, Tbl_SalesDetail.ProductName, " & vbCrLf
        sSQL = sSQL & "                       Mst_ProductCategory.ProductCategoryName, " & vbCrLf
        sSQL = sSQL & "                       Tbl_SalesDetail.ProductCategoryCD, Mst_ProductCategory.Sort" & vbCrLf
        ' Ordering by category Sort puts categories in their master order, with products sorted by
        ' name within each category.
        sSQL = sSQL & " ORDER BY     Mst_ProductCategory.Sort, Tbl_SalesDetail.ProductName" & vbCrLf

        Return sSQL
    End Function

    '---------------------------------------------------------------------
    '　合計金額を求める
    '---------------------------------------------------------------------
    Private Sub calcTotal()
        ' Adds the three money columns over every grid row, skipping DBNull cells, which can come
        ' from NULL sums. Each cell value is converted implicitly as it is added to a Long. An
        ' empty grid leaves all three totals at zero.
        Dim i As Integer
        Dim lngTotalCostPrice As Long = 0
        Dim lngTotalPrice As Long = 0
        Dim lngTotalGrossProfit As Long = 0

        For i = 0 To grdTotal.RowCount - 1
            If Not IsDBNull(grdTotal.Item(grdTotal_SumCostPrice.Index, i).Value) Then
                lngTotalCostPrice = lngTotalCostPrice + grdTotal.Item(grdTotal_SumCostPrice.Index, i).Value
            End If
            If Not IsDBNull(grdTotal.Item(grdTotal_SumPrice.Index, i).Value) Then
                lngTotalPrice = lngTotalPrice + grdTotal.Item(grdTotal_SumPrice.Index, i).Value
            End If
            If Not IsDBNull(grdTotal.Item(grdTotal_GrossProfit.Index, i).Value) Then
                lngTotalGrossProfit = lngTotalGrossProfit + grdTotal.Item(grdTotal_GrossProfit.Index, i).Value
            End If
        Next

        ' This first assignment replaces the old label text, and the next two lines append to it.
        ' Each total is passed through getInCommaNumber before display.
        lblTotal1.Text = "原価合計: \" & getInCommaNumber(lngTotalCostPrice) & ".-" & "　　"
        lblTotal1.Text = lblTotal1.Text & "売上合計: \" & getInCommaNumber(lngTotalPrice) & ".-" & "　　"
        lblTotal1.Text = lblTotal1.Text & "粗利合計: \" & getInCommaNumber(lngTotalGrossProfit) & ".-" & "　　"

    End Sub

    '---------------------------------------------------------------------
    '　セルクリック
    '---------------------------------------------------------------------
    Private Sub grdTotal_CellContentClick(ByVal sender As Object, _
                        ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
                        Handles grdTotal.CellContentClick

        ' Clicks on the header row (RowIndex -1), or made while there is no current cell, do
        ' nothing.
        If IsNothing(grdTotal.CurrentCell) OrElse e.RowIndex < 0 Then
            Exit Sub
        End If
        Dim frmnew As Form
        Dim sCategoryCD As String
        Dim sProductCD As String
        Dim sProductName As String

        ' A row with a product code passes that code and a blank name. A row without a code passes
        ' Nothing together with the row's product name. Under this form's preset rules, Nothing
        ' means IS NULL and not "no filter".
        If (Not IsDBNull(grdTotal.Item(grdTotal_ProductCD.Index, e.RowIndex).Value)) _
          AndAlso (Not IsNothing(grdTotal.Item(grdTotal_ProductCD.Index, e.RowIndex).Value)) Then
            sProductCD = grdTotal.Item(grdTotal_ProductCD.Index, e.RowIndex).Value
            sProductName = ""
        Else
            sProductCD = Nothing
            sProductName = grdTotal.Item(grdTotal_ProductName.Index, e.RowIndex).Value
        End If
        ' Drill-down never passes a partial product name, because the row identifies the product
        ' exactly.
        Dim sProductName_Like As String = ""

        ' A row with no category passes Nothing, which the preset rules in this form treat as an
        ' IS NULL filter, not as "all categories".
        If (Not IsDBNull(grdTotal.Item(grdTotal_ProductCategoryCD.Index, e.RowIndex).Value)) _
         AndAlso (Not IsNothing(grdTotal.Item(grdTotal_ProductCategoryCD.Index, e.RowIndex).Value)) Then
            sCategoryCD = grdTotal.Item(grdTotal_ProductCategoryCD.Index, e.RowIndex).Value
        Else
            sCategoryCD = Nothing
        End If
        '                                                                   商品別売上内訳
        If e.ColumnIndex = grdTotal_Detail.Index Then
            ' The date and customer values are this form's filters from its last search, so the
            ' child sees the same range and customer scope.
            frmnew = New FrmSalesHistory(sSalesDateFrom, sSalesDateTo, sCustomerCD, sCustomerName, sCustomerName_Like, sCustomerGrpCD, sProductCD, sProductName, sProductName_Like, sCategoryCD)
            Me.Visible = False
            frmnew.ShowDialog()
            frmnew.Dispose()
            Me.Visible = True
            '                                                                   ↓得意先別集計
        ElseIf e.ColumnIndex = grdTotal_TotalAcCustomer.Index Then
            frmnew = New FrmTotalAcCustomer(sSalesDateFrom, sSalesDateTo, sCustomerCD, sCustomerName, sCustomerName_Like, sCustomerGrpCD, sProductCD, sProductName, sProductName_Like, sCategoryCD)
            Me.Visible = False
            frmnew.ShowDialog()
            frmnew.Dispose()
            Me.Visible = True
        End If

    End Sub

    '--------------------------------------------------------------------
    ' 商品別集計表 マウスダウン
    ' 右クリックされたセルを選択セルにする
    '--------------------------------------------------------------------
    Private Sub grdTotal_MouseDown(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdTotal.MouseDown
        '右クリックされたときは、クリックされたセルを選択セルにする
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim hti As DataGridView.HitTestInfo = _
                grdTotal.HitTest(e.X, e.Y)
            'クリックされた場所を調べ、セル自体がクリックされていない場合は無視
            If hti.Type = DataGridViewHitTestType.Cell Then
                If grdTotal.Item(hti.ColumnIndex, hti.RowIndex).Selected = False Then
                    grdTotal.ClearSelection()
                    grdTotal.CurrentCell = grdTotal.Item(hti.ColumnIndex, hti.RowIndex)
                End If
            End If
        End If
    End Sub

    '---------------------------------------------------
    '　コンテキストメニュー表示時
    '---------------------------------------------------
    Private Sub cmsTotal_Opening(ByVal sender As Object, _
    ByVal e As System.ComponentModel.CancelEventArgs) Handles cmsTotal.Opening
        ' Copy is only offered while the grid has a current cell.
        If IsNothing(grdTotal.CurrentCell) Then
            tsmCopy.Enabled = False
        Else
            tsmCopy.Enabled = True
        End If

    End Sub

    '---------------------------------------------------
    '　コピー
    '---------------------------------------------------
    Private Sub tsmCopy_Click(ByVal sender As Object, _
    ByVal e As System.EventArgs) Handles tsmCopy.Click
        ' GetClipboardContent takes the selected cells in the grid's clipboard format, and the
        ' result replaces the clipboard contents.
        Clipboard.SetDataObject(grdTotal.GetClipboardContent())

    End Sub

    '---------------------------------------------------
    '　印刷
    '---------------------------------------------------
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' The preview gets the dataset and sPrintComment from the last search. Before any search,
        ' the comment has not been built.
        Dim fPreview As New FrmPreview("商品別売上集計表", DsTotalAcProducts, sPrintComment)

        fPreview.ShowDialog()
        fPreview.Dispose()

    End Sub

    '---------------------------------------------------
    '　閉じるボタン
    '---------------------------------------------------
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        ' Closing returns control to whichever form opened this one. A form opened from a grid is
        ' disposed of by its caller after ShowDialog returns.
        Me.Close()

    End Sub


End Class
