' Lists each customer's accounts-receivable balance for a chosen year and month and passes the
' result to a print preview. On load the customer-group combo is filled and the month box is set
' to the previous month; the Validating handler then normalises whatever month is typed. The
' search button checks the conditions, then loadData runs the SQL text built by getReceivableSQL
' into the Receivable table that the grid is bound to. getReceivableSQL also writes the
' sPrintComment field describing the filters, and the print button hands that text to FrmPreview
' with the same dataset, so the printout carries the conditions of the last query built.
Imports System.Data.SqlClient

Public Class FrmReceivableList

    '========================================================================
    'フォームロード
    '========================================================================
    Private Sub FrmReceivableList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        'ﾃﾞｰﾀﾛｰﾄﾞ
        Me.CustomerGrp_SelectTableAdapter.Fill(Me.DsMstCustomerGrp.CustomerGrp_Select)

        '年月には前月をセット
        Me.txtYearMonth.Text = Now.AddMonths(-1).ToString("yyyy/MM")

    End Sub

    '========================================================================
    '年月検証
    '========================================================================
    Private Sub txtYearMonth_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtYearMonth.Validating

        ' An empty box passes validation so focus can leave it; an empty month is instead rejected
        ' by chkSearchCondition when Search is pressed.
        If Me.txtYearMonth.Text.Length > 0 Then
            ' "/01" is appended so a year-month such as "2024/3" is tested as the full date
            ' "2024/3/01"; setting e.Cancel keeps focus in the box until the input parses.
            If Not modCalcTools.isDate(Me.txtYearMonth.Text & "/01") Then
                MsgBox("yyyy/mm の形式で入力してください。", vbOKOnly, "日付範囲")
                e.Cancel = True
            Else
                ' The parsed first-of-month date is the source for both rewrites below, so the box
                ' always ends up rebuilt from a Date rather than from the raw text.
                Dim dTmp As Date = CDate(Me.txtYearMonth.Text & "/01")
                ' When the typed text contains none of "/", "-" or ".", the month of the parsed
                ' date goes to modCalcTools.getNearMonth, its result replaces the text, and the
                ' yyyy/MM rewrite below is skipped.
                If Me.txtYearMonth.Text.ToString.Split("/"c).Length = 1 Then
                    If Me.txtYearMonth.Text.ToString.Split("-"c).Length = 1 Then
                        If Me.txtYearMonth.Text.ToString.Split("."c).Length = 1 Then
                            Me.txtYearMonth.Text = modCalcTools.getNearMonth(dTmp.Month)
                            Exit Sub
                        End If
                    End If
                End If
                ' Rewrites the box as four-digit year, "/", two-digit month; for example "2024/3"
                ' parses to 2024-03-01 and becomes "2024/03", the form the SQL string comparisons
                ' need.
                Me.txtYearMonth.Text = dTmp.Year & "/" & dTmp.Month.ToString.PadLeft(2, "0"c)
            End If
        End If

    End Sub

    '========================================================================
    '検索ボタンクリック
    '========================================================================
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click

        ' Holds the messages from chkSearchCondition; any non-empty text blocks the search, and
        ' loadData runs only when it is empty.
        Dim sErr As String

        'チェック
        sErr = chkSearchCondition()
        ' The whole accumulated message list is shown in one box before returning, so the grid
        ' keeps its previous contents.
        If sErr.Length > 0 Then
            MsgBox(sErr, vbOKOnly, "検索条件")
            Exit Sub
        End If

        'データロード
        loadData()

    End Sub

    '========================================================================
    '検索条件検証
    '========================================================================
    Private Function chkSearchCondition() As String

        ' Messages are collected one per line, each ending in a newline, so further checks can
        ' append to the same string.
        Dim sMsg As String
        sMsg = ""

        ' The year-month is the only required condition; the customer name and group filters are
        ' optional.
        If Me.txtYearMonth.Text.Trim.Length = 0 Then
            sMsg = sMsg & "●年月を設定してください。" & vbNewLine
        End If

        ' An empty string means every check passed.
        Return sMsg

    End Function

    '========================================================================
    'DataGridViewにデータをロードする
    '========================================================================
    Private Sub loadData()

        Dim sWhere As String = ""
        ' SqlDataAdapter.Fill opens a closed connection itself and closes it again afterwards, so
        ' the connection is never opened here.
        Dim cn As SqlConnection = New SqlConnection(My.Settings.DBConnectionString)

        '一覧クリア
        Me.DsReceivableList.Receivable.Clear()
        ' Clearing the BindingSource sort drops any column sort left from the previous result, so
        ' new rows first show in the query's ORDER BY order.
        Me.ReceivableBindingSource.Sort = ""

        '検索SQL取得
        sWhere = getReceivableSQL()

        '一覧取得
        Dim da As New SqlDataAdapter(sWhere, cn)
        ' Rows are added to the table cleared above, so each search replaces the earlier list
        ' instead of appending to it.
        da.Fill(Me.DsReceivableList.Receivable)

    End Sub

    '===============================================================================
    '売掛残額一覧表のSql文を取得
    '===============================================================================
    Friend Function getReceivableSQL() As String

        ' Parses the first day of the selected month and takes the month before it; for example
        ' "2024/01" gives 2024-01-01 and a previous month of "2023/12", which crosses the year
        ' boundary correctly.
        Dim dTmp As Date = Date.Parse(Me.txtYearMonth.Text & "/01")
        Dim sLastYearMonth As String = dTmp.AddMonths(-1).ToString("yyyy/MM")
        ' Single quotes are doubled because the month is embedded in SQL string literals below.
        Dim sYearMonth As String = Me.txtYearMonth.Text.Replace("'", "''")
        Dim whereRecevable As String
        Dim WHERE As String
        Dim SQL As String

        '印刷のコメントも作成する
        sPrintComment = "【検索条件】" & _
            " 年月:" & Me.txtYearMonth.Text & ",  "

        '抽出条件を作る
        WHERE = ""
        '得意先の条件
        If Me.txtCustomer.Text.Trim.Length > 0 Then
            ' The first active filter starts the clause with WHERE and each later one is joined
            ' with AND.
            If WHERE.Length = 0 Then WHERE = " WHERE" Else WHERE = WHERE & " AND"
            ' A partial match on the customer name; quotes in the typed text are doubled for the
            ' literal.
            WHERE = WHERE & " Mst_Customer.CustomerName LIKE '%" & Me.txtCustomer.Text.Trim.Replace("'", "''") & "%'" & vbNewLine
            sPrintComment = sPrintComment & "得意先名(部分一致)：" & Me.txtCustomer.Text & ", "
        End If
        '得意先区分の条件 
        If Not IsDBNull(Me.cboCustomerGrpCD.SelectedValue) AndAlso Not IsNothing(Me.cboCustomerGrpCD.SelectedValue) Then
            ' The group filter is added only when the combo has a real selected value; the value
            ' is concatenated without quotes, as a numeric comparison.
            If WHERE.Length = 0 Then WHERE = " WHERE" Else WHERE = WHERE & " AND"
            WHERE &= " Mst_Customer.CustomerGrpCD = " & Me.cboCustomerGrpCD.SelectedValue & vbNewLine
            sPrintComment = sPrintComment & "得意先区分：" & Me.cboCustomerGrpCD.Text & ", "
        End If


        '売掛残額一覧表のための内部Sql文
        whereRecevable = " SELECT          ReceivableList.CustomerCD, Mst_Customer.CustomerName, " & vbNewLine
        ' Every column is summed per customer with ISNULL, because each unioned source below fills
        ' one column and leaves the others NULL.
        whereRecevable = whereRecevable & "                       ISNULL(SUM(ReceivableList.LastCharge), 0) AS Sum_LastCharge, " & vbNewLine
        whereRecevable = whereRecevable & "                       ISNULL(SUM(ReceivableList.ReceiptAmount), 0) AS Sum_ReceiptAmount, " & vbNewLine
        whereRecevable = whereRecevable & "                       ISNULL(SUM(ReceivableList.SalesPriceNonTax), 0) AS Sum_SalesPriceNonTax, " & vbNewLine
        whereRecevable = whereRecevable & "                       ISNULL(SUM(ReceivableList.Tax), 0) AS Sum_Tax, " & vbNewLine
        whereRecevable = whereRecevable & "                       ISNULL(SUM(ReceivableList.SalesPrice), 0) AS Sum_SalesPrice, " & vbNewLine
        ' The balance is carried-over amount minus this month's receipts plus this month's
        ' tax-included sales; for example 100000 - 60000 + 33000 gives 73000.
        whereRecevable = whereRecevable & "                       ISNULL(SUM(ReceivableList.LastCharge), 0) " & vbNewLine
        whereRecevable = whereRecevable & "                       - ISNULL(SUM(ReceivableList.ReceiptAmount), 0) " & vbNewLine
        whereRecevable = whereRecevable & "                       + ISNULL(SUM(ReceivableList.SalesPrice), 0) AS ReceivablePrice" & vbNewLine
        ' The derived table ReceivableList unions five row sources that share one column layout,
        ' so a single GROUP BY can add them up per customer.
        whereRecevable = whereRecevable & " FROM            (" & vbNewLine
        whereRecevable = whereRecevable & "                        -- ●先月請求金額" & vbNewLine
        ' The previous month's billed Charge from Tbl_Demand starts the carried-over amount.
        whereRecevable = whereRecevable & "                        SELECT          CustomerCD, Charge AS LastCharge, NULL " & vbNewLine
        whereRecevable = whereRecevable & "                                              AS ReceiptAmount, NULL AS SalesPriceNonTax, NULL " & vbNewLine
        whereRecevable = whereRecevable & "                                              AS Tax, NULL AS SalesPrice" & vbNewLine
        whereRecevable = whereRecevable & "                        FROM             Tbl_Demand" & vbNewLine
        whereRecevable = whereRecevable & "                        WHERE           (DemandYearMonth = '" & sLastYearMonth & "')" & vbNewLine
        whereRecevable = whereRecevable & "                        UNION ALL" & vbNewLine
        whereRecevable = whereRecevable & "                        -- ●先月請求日より後の売上高(税込)(請求がない場合には、その月の売上高)" & vbNewLine
        ' Tax-included sales also add to the carried-over amount: sales dated after last month's
        ' billing cutoff DemandDateTo for customers billed last month, or all of last month's
        ' sales for customers with no bill, told apart by the LEFT JOIN's NULL test.
        whereRecevable = whereRecevable & "                        SELECT          Tbl_Sales.CustomerCD, Tbl_Sales.TotalPrice AS LastCharge, NULL " & vbNewLine
        whereRecevable = whereRecevable & "                                              AS ReceiptAmount, NULL AS SalesPriceNonTax, NULL " & vbNewLine
        whereRecevable = whereRecevable & "                                              AS Tax, NULL AS SalesPrice" & vbNewLine
        whereRecevable = whereRecevable & "                        FROM            Tbl_Sales LEFT OUTER JOIN" & vbNewLine
        whereRecevable = whereRecevable & "                                                  (SELECT          CustomerCD, DemandDateTo" & vbNewLine
        whereRecevable = whereRecevable & "                                                     FROM             Tbl_Demand AS Tbl_Demand_1" & vbNewLine
        whereRecevable = whereRecevable & "                                                     WHERE            (DemandYearMonth = '" _
                          & sLastYearMonth & "')) " & vbNewLine
        whereRecevable = whereRecevable & "                                              AS Tbl_Demand_LastMonth_1 ON " & vbNewLine
        whereRecevable = whereRecevable & _
                          "                                              Tbl_Sales.CustomerCD = Tbl_Demand_LastMonth_1.CustomerCD" & vbNewLine
        whereRecevable = whereRecevable & _
                          "                        WHERE           (Tbl_Sales.SalesDate > Tbl_Demand_LastMonth_1.DemandDateTo) " & vbNewLine
        whereRecevable = whereRecevable & _
                          "                                              AND (Tbl_Demand_LastMonth_1.CustomerCD IS NOT NULL) AND " & vbNewLine
        whereRecevable = whereRecevable & _
                          "                                              (Tbl_Sales.DelDate IS NULL) AND " & vbNewLine
        ' This expression turns a date into yyyy/MM text: STR pads the month with leading spaces,
        ' REPLACE turns them into zeros and RIGHT keeps two digits, so March becomes "03" and it
        ' matches the month string built above.
        whereRecevable = whereRecevable & _
                          "                                              (RIGHT(YEAR(Tbl_Sales.SalesDate), 4) " & vbNewLine
        whereRecevable = whereRecevable & _
                          "                                              + '/' + RIGHT(REPLACE(STR(MONTH(Tbl_Sales.SalesDate)), ' ', " & vbNewLine
        whereRecevable = whereRecevable & _
                          "                                              '0'), 2) = '" & sLastYearMonth & "') OR" & vbNewLine
        whereRecevable = whereRecevable & _
                          "                                              (Tbl_Demand_LastMonth_1.CustomerCD IS NULL) AND " & vbNewLine
        whereRecevable = whereRecevable & _
                          "                                              (Tbl_Sales.DelDate IS NULL) AND " & vbNewLine
        whereRecevable = whereRecevable & _
                          "                                              (RIGHT(YEAR(Tbl_Sales.SalesDate), 4) " & vbNewLine
        whereRecevable = whereRecevable & _
                          "                                              + '/' + RIGHT(REPLACE(STR(MONTH(Tbl_Sales.SalesDate)), ' ', " & vbNewLine
        whereRecevable = whereRecevable & _
                          "                                              '0'), 2) = '" & sLastYearMonth & "')" & vbNewLine
        whereRecevable = whereRecevable & "                        UNION ALL" & vbNewLine
        whereRecevable = whereRecevable & "                        -- ●先月請求日より後の入金額(請求がない場合には、その月の入金額)" & vbNewLine
        ' Receipts use the same cutoff rule as the sales part but are negated into LastCharge, so
        ' they lower the carried-over amount instead of counting as this month's receipts.
        whereRecevable = whereRecevable & _
                          "                        SELECT          Tbl_Receipt.CustomerCD, -1 * Tbl_Receipt.Amount AS LastCharge, NULL" & vbNewLine
        whereRecevable = whereRecevable & _
                          "                                               AS ReceiptAmount, NULL AS SalesPriceNonTax, NULL " & vbNewLine
        whereRecevable = whereRecevable & "                                              AS Tax, NULL AS SalesPrice" & vbNewLine
        whereRecevable = whereRecevable & "                        FROM            Tbl_Receipt LEFT OUTER JOIN" & vbNewLine
        whereRecevable = whereRecevable & "                                                  (SELECT          CustomerCD, DemandDateTo" & vbNewLine
        whereRecevable = whereRecevable & "                                                     FROM             Tbl_Demand AS Tbl_Demand_2" & vbNewLine
        whereRecevable = whereRecevable & "                                                     WHERE            (DemandYearMonth = '" & sLastYearMonth & "')) " & vbNewLine
        whereRecevable = whereRecevable & "                                              AS Tbl_Demand_LastMonth ON " & vbNewLine
        whereRecevable = whereRecevable & "                                              Tbl_Receipt.CustomerCD = Tbl_Demand_LastMonth.CustomerCD" & vbNewLine
        whereRecevable = whereRecevable & "                        WHERE           (Tbl_Receipt.ReceiptDate > Tbl_Demand_LastMonth.DemandDateTo) " & vbNewLine
        whereRecevable = whereRecevable & "                                              AND (Tbl_Demand_LastMonth.CustomerCD IS NOT NULL) AND " & vbNewLine
        whereRecevable = whereRecevable & "                                              (Tbl_Receipt.DelDate IS NULL) AND " & vbNewLine
        whereRecevable = whereRecevable & "                                              (RIGHT(YEAR(Tbl_Receipt.ReceiptDate), 4) " & vbNewLine
        whereRecevable = whereRecevable & "                                              + '/' + RIGHT(REPLACE(STR(MONTH(Tbl_Receipt.ReceiptDate)), ' ', " & vbNewLine
        whereRecevable = whereRecevable & "                                              '0'), 2) = '" & sLastYearMonth & "') OR" & vbNewLine
        whereRecevable = whereRecevable & "                                              (Tbl_Demand_LastMonth.CustomerCD IS NULL) AND " & vbNewLine
        whereRecevable = whereRecevable & "                                              (Tbl_Receipt.DelDate IS NULL) AND " & vbNewLine
        whereRecevable = whereRecevable & "                                              (RIGHT(YEAR(Tbl_Receipt.ReceiptDate), 4) " & vbNewLine
        whereRecevable = whereRecevable & "                                              + '/' + RIGHT(REPLACE(STR(MONTH(Tbl_Receipt.ReceiptDate)), ' ', " & vbNewLine
        whereRecevable = whereRecevable & "                                              '0'), 2) = '" & sLastYearMonth & "')" & vbNewLine
        whereRecevable = whereRecevable & "                        UNION ALL" & vbNewLine
        whereRecevable = whereRecevable & "                        -- ●指定月の売上額" & vbNewLine
        ' All undeleted sales in the selected month supply the net price, tax and tax-included
        ' total columns.
        whereRecevable = whereRecevable & "                        SELECT          CustomerCD, NULL AS LastCharge, NULL AS ReceiptAmount, " & vbNewLine
        whereRecevable = whereRecevable & "                                              Price AS SalesPriceNonTax, Tax, TotalPrice AS SalesPrice" & vbNewLine
        whereRecevable = whereRecevable & "                        FROM            Tbl_Sales AS Tbl_Sales_1" & vbNewLine
        whereRecevable = whereRecevable & "                        WHERE           (RIGHT(YEAR(SalesDate), 4) " & vbNewLine
        whereRecevable = whereRecevable & "                                              + '/' + RIGHT(REPLACE(STR(MONTH(SalesDate)), ' ', '0'), 2) " & vbNewLine
        whereRecevable = whereRecevable & "                                              = '" & sYearMonth & "') AND (DelDate IS NULL)" & vbNewLine
        whereRecevable = whereRecevable & "                        UNION ALL" & vbNewLine
        whereRecevable = whereRecevable & "                        -- ●指定月の入金額" & vbNewLine
        ' All undeleted receipts in the selected month supply ReceiptAmount, which the balance
        ' subtracts.
        whereRecevable = whereRecevable & "                        SELECT          CustomerCD, NULL AS LastCharge, " & vbNewLine
        whereRecevable = whereRecevable & "                                              Amount AS ReceiptAmount, NULL AS SalesPriceNonTax, NULL " & vbNewLine
        whereRecevable = whereRecevable & "                                              AS Tax, NULL AS SalesPrice" & vbNewLine
        whereRecevable = whereRecevable & "                        FROM            Tbl_Receipt AS Tbl_Receipt_1" & vbNewLine
        whereRecevable = whereRecevable & "                        WHERE           (DelDate IS NULL) AND (RIGHT(YEAR(ReceiptDate), 4) " & vbNewLine
        whereRecevable = whereRecevable & "                                              + '/' + RIGHT(REPLACE(STR(MONTH(ReceiptDate)), ' ', '0'), 2) " & vbNewLine
        ' The INNER JOIN to Mst_Customer drops any summed row whose CustomerCD has no master
        ' record; the name and group filters built above are applied after this join.
        whereRecevable = whereRecevable & "                                              = '" & sYearMonth & "')) AS ReceivableList INNER JOIN" & vbNewLine
        whereRecevable = whereRecevable & "                       Mst_Customer ON " & vbNewLine
        whereRecevable = whereRecevable & "                       ReceivableList.CustomerCD = Mst_Customer.CustomerCD" & vbNewLine
        whereRecevable = whereRecevable & WHERE
        whereRecevable = whereRecevable & " GROUP BY     ReceivableList.CustomerCD, Mst_Customer.CustomerName, " & vbNewLine
        whereRecevable = whereRecevable & "                       Mst_Customer.CustomerNameKana" & vbNewLine
        ' HAVING drops customers whose sums and balance are all zero, so only customers with some
        ' activity or an outstanding amount are listed.
        whereRecevable = whereRecevable & " HAVING        (ISNULL(SUM(ReceivableList.LastCharge), 0) <> 0) OR" & vbNewLine
        whereRecevable = whereRecevable & "                       (ISNULL(SUM(ReceivableList.ReceiptAmount), 0) <> 0) OR" & vbNewLine
        whereRecevable = whereRecevable & "                       (ISNULL(SUM(ReceivableList.SalesPriceNonTax), 0) <> 0) OR" & vbNewLine
        whereRecevable = whereRecevable & "                       (ISNULL(SUM(ReceivableList.Tax), 0) <> 0) OR" & vbNewLine
        whereRecevable = whereRecevable & "                       (ISNULL(SUM(ReceivableList.SalesPrice), 0) <> 0) OR" & vbNewLine
        whereRecevable = whereRecevable & "                       (ISNULL(SUM(ReceivableList.LastCharge), 0) " & vbNewLine
        whereRecevable = whereRecevable & "                       - ISNULL(SUM(ReceivableList.ReceiptAmount), 0) " & vbNewLine
        whereRecevable = whereRecevable & "                       + ISNULL(SUM(ReceivableList.SalesPrice), 0) <> 0)" & vbNewLine
        ' Rows are ordered by the customer's kana reading.
        whereRecevable = whereRecevable & " ORDER BY     Mst_Customer.CustomerNameKana" & vbNewLine
        SQL = whereRecevable

        '戻り値
        getReceivableSQL = SQL

    End Function

    '========================================================================
    '印刷ボタンクリック
    '========================================================================
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        'クリスタルレポート
        Dim frmPrint As New FrmPreview("売掛残高一覧表", Me.DsReceivableList, sPrintComment)
        ' The preview gets the dataset as currently loaded and sPrintComment as last set by
        ' getReceivableSQL; ShowDialog blocks until the preview closes.
        frmPrint.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is released here.
        frmPrint.Dispose()

    End Sub

    '========================================================================
    '閉じるボタンクリック
    '========================================================================
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing the form ends this list screen; no state is saved.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Filter description shared between getReceivableSQL, which rebuilds it on every call, and
    ''' btnPrint_Click, which passes it to the preview.
    ''' </summary>
    Dim sPrintComment As String
    
End Class
