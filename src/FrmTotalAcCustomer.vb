''' <summary>
''' Shows sales totalled per customer (cost, sales and gross profit) in a grid, with grand totals in
''' a label, and lets the user open sales detail or per-product totals for a clicked customer. The
''' parameterless constructor gives a free search driven by the on-screen filters. The other
''' constructor takes filter values from a calling form; the form then locks its filters and
''' searches as soon as it loads. getTotalAcProductsSql builds the query and, while doing so,
''' overwrites the shared filter fields and sPrintComment. The drill-down click and the print button
''' later pass those fields on, so they reflect the last search that was run.
''' </summary>
Public Class FrmTotalAcCustomer

    ''' <summary>
    ''' Date range text in yyyy/mm/dd form. The constructor sets it, and every SQL build overwrites
    ''' it, setting it to an empty string when the box is blank.
    ''' </summary>
    Dim sSalesDateFrom As String
    Dim sSalesDateTo As String
    ''' <summary>
    ''' Customer code. Only the specified-search branch reads it, where it takes precedence over the
    ''' partial customer name.
    ''' </summary>
    Dim sCustomerCD As String
    Dim sCustomerName As String
    Dim sCustomerName_Like As String
    Dim sCustomerGrpCD As String
    Dim sProductCD As String
    Dim sProductName As String
    Dim sProductName_Like As String
    Dim sProductCategoryCD As String
    ''' <summary>
    ''' Chooses where the filters come from. False means they are read from the controls; True means
    ''' the fields passed to the constructor are used.
    ''' </summary>
    Dim bSpecifySearch As Boolean
    ''' <summary>
    ''' Human-readable list of the search conditions, rebuilt on every SQL build and handed to the
    ''' print preview.
    ''' </summary>
    Dim sPrintComment As String

    Public Sub New()

        InitializeComponent()
        ' Free search mode: getTotalAcProductsSql reads the customer, group, product name and
        ' category filters from the controls.
        bSpecifySearch = False

    End Sub

    Public Sub New(ByVal lsSalesDateFrom As String, ByVal lsSalesDateTo As String, _
                    ByVal lsCustomerCD As String, ByVal lsCustomerName As String, ByVal lsCustomerName_Like As String, _
                    ByVal lsCustomerGrpCD As String, ByVal lsProductCD As String, ByVal lsProductName As String, _
                    ByVal lsProductName_Like As String, ByVal lsProductCategoryCD As String)

        InitializeComponent()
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
        ' Specified mode: the customer and product filters come from these fields, not from the
        ' controls.
        bSpecifySearch = True

    End Sub

    Private Sub FrmTotalAcCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Fills the customer group and product category tables before the specified branch below
        ' assigns SelectedValue to the combos.
        Me.CustomerGrp_SelectTableAdapter.Fill(Me.DsMstCustomerGrp.CustomerGrp_Select)
        Me.SelectProductCategoryTableAdapter.Fill(Me.DsMstProductCategory.SelectProductCategory)
        ' Shows the totals label for whatever rows the grid holds before any search has been run.
        calcTotal()

        ' Filter controls are locked so that what is displayed matches the fields the specified
        ' branch uses. The date boxes still feed the query in this mode.
        If bSpecifySearch Then
            txtDateFrom.ReadOnly = True
            txtDateTo.ReadOnly = True
            txtCustomer.ReadOnly = True
            cboCustomerGrpCD.Enabled = False
            txtProductName.ReadOnly = True
            cboProductCategory.Enabled = False

            txtDateFrom.Text = sSalesDateFrom
            txtDateTo.Text = sSalesDateTo
            ' The exact name is shown in preference to the partial one. This only affects the
            ' display; the query is built from the fields.
            If Not IsNothing(sCustomerName) AndAlso sCustomerName.Length > 0 Then
                txtCustomer.Text = sCustomerName
            ElseIf Not IsNothing(sCustomerName_Like) AndAlso sCustomerName_Like.Length > 0 Then
                txtCustomer.Text = sCustomerName_Like
            End If
            If Not IsNothing(sCustomerGrpCD) AndAlso sCustomerGrpCD.Length > 0 Then
                ' CInt throws if the group code string is not numeric.
                cboCustomerGrpCD.SelectedValue = CInt(sCustomerGrpCD)
            End If
            If Not IsNothing(sProductName) AndAlso sProductName.Length > 0 Then
                txtProductName.Text = sProductName
            ElseIf Not IsNothing(sProductName_Like) AndAlso sProductName_Like.Length > 0 Then
                txtProductName.Text = sProductName_Like
            End If
            If Not IsNothing(sProductCategoryCD) AndAlso sProductCategoryCD.Length > 0 Then
                cboProductCategory.SelectedValue = CInt(sProductCategoryCD)
            End If
            ' Runs the passed-in search immediately, without waiting for a click.
            loadData()
        End If

    End Sub

    ''' <summary>
    ''' A blank box is allowed and means no bound. Invalid text cancels validation, so focus stays
    ''' in the box until it is corrected.
    ''' </summary>
    Private Sub txtDateFrom_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDateFrom.Validating
        If txtDateFrom.Text.Length > 0 Then
            If Not (isDate(txtDateFrom.Text)) Then
                MsgBox("日付型 yyyy/mm/dd で入力してください。", , "日付範囲")
                e.Cancel = True
                Exit Sub
            End If
            ' Implicit String-to-Date conversion; the check above has already accepted the text as
            ' a date.
            Dim dt As Date = txtDateFrom.Text

            ' Exactly one separator means only month and day were typed, for example "3/15", which
            ' splits into 2 parts. getNearDate then supplies the full date from the month and day.
            If txtDateFrom.Text.ToString.Split("/").Length = 2 Or txtDateFrom.Text.ToString.Split("-").Length = 2 Or txtDateFrom.Text.ToString.Split(".").Length = 2 Then
                txtDateFrom.Text = getNearDate(dt.Month, dt.Day)
            Else
                ' Normalises a full date to yyyy/mm/dd with zero padding, so a year with month 3
                ' and day 5 becomes year/03/05. This is the form that CONVERT style 111 in the
                ' query expects.
                txtDateFrom.Text = dt.Year & "/" & dt.Month.ToString.PadLeft(2, "0") & "/" & dt.Day.ToString.PadLeft(2, "0")
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same rules as the From box: blank is allowed, invalid text keeps focus, and month/day-only
    ''' input is completed by getNearDate.
    ''' </summary>
    Private Sub txtDateTo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDateTo.Validating
        If txtDateTo.Text.Length > 0 Then
            If Not (isDate(txtDateTo.Text)) Then
                MsgBox("日付型 yyyy/mm/dd で入力してください。", , "日付範囲")
                e.Cancel = True
                Exit Sub
            End If

            Dim dt As Date = txtDateTo.Text

            If txtDateTo.Text.ToString.Split("/").Length = 2 Or txtDateTo.Text.ToString.Split("-").Length = 2 Or txtDateTo.Text.ToString.Split(".").Length = 2 Then
                txtDateTo.Text = getNearDate(dt.Month, dt.Day)
            Else
                txtDateTo.Text = dt.Year & "/" & dt.Month.ToString.PadLeft(2, "0") & "/" & dt.Day.ToString.PadLeft(2, "0")
            End If
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        loadData()
    End Sub

    ''' <summary>
    ''' Opens a new connection for each search. SqlDataAdapter.Fill opens and closes a closed
    ''' connection itself.
    ''' </summary>
    Private Sub loadData()
        Dim sTotalAcProductsSql As String = ""
        Dim adpReportSql As SqlClient.SqlDataAdapter
        Dim cnDB As SqlClient.SqlConnection

        cnDB = New SqlClient.SqlConnection(My.Settings.DBConnectionString)

        ' Cleared first so rows from the previous search don't stay mixed with the new result.
        Me.DsTotalAcCustomer.TotalAcCustomer.Clear()

        ' Building the SQL also updates the shared filter fields and sPrintComment that the
        ' drill-down and print actions use.
        sTotalAcProductsSql = getTotalAcProductsSql()
        adpReportSql = New SqlClient.SqlDataAdapter(sTotalAcProductsSql, cnDB)
        adpReportSql.Fill(Me.DsTotalAcCustomer.TotalAcCustomer)

        calcTotal()

    End Sub

    ''' <summary>
    ''' Every condition follows the same pattern: the first one starts " WHERE" and each later one
    ''' adds " AND". Because of this, any subset of filters gives valid SQL, and no filters at all
    ''' gives no WHERE clause.
    ''' </summary>
    Friend Function getTotalAcProductsSql() As String
        Dim sSql As String = ""
        Dim sWhereSql As String = ""

        sWhereSql = ""

        sPrintComment = "【検索条件】"

        If txtDateFrom.Text.Trim.Length > 0 Then
            If sWhereSql.Length = 0 Then
                sWhereSql = " WHERE"
            Else
                sWhereSql = sWhereSql & " AND"
            End If
            ' CONVERT style 111 parses yyyy/mm/dd. Single quotes in the text are doubled so they
            ' stay inside the SQL literal.
            sWhereSql = sWhereSql & " Tbl_Sales.SalesDate >= CONVERT(DATETIME, '" & txtDateFrom.Text.Trim.Replace("'", "''") & "', 111)" & vbNewLine
            sSalesDateFrom = txtDateFrom.Text.Trim
            sPrintComment = sPrintComment & "売上日：" & txtDateFrom.Text.Trim & "～"
        Else
            sSalesDateFrom = ""
        End If
        If txtDateTo.Text.Trim.Length > 0 Then
            If sWhereSql.Length = 0 Then
                sWhereSql = " WHERE"
            Else
                sWhereSql = sWhereSql & " AND"
            End If
            ' Appending 23:59:59 makes the upper bound cover the whole end day, so sales timed
            ' later that day are still included.
            sWhereSql = sWhereSql & " Tbl_Sales.SalesDate <= CONVERT(DATETIME, '" & txtDateTo.Text.Trim.Replace("'", "''") & " 23:59:59', 111)" & vbNewLine
            sSalesDateTo = txtDateTo.Text.Trim
            ' If the From date already wrote the label, only the end date is appended after "～".
            ' Otherwise an open-start range label is written.
            If sPrintComment.IndexOf("売上日") > -1 Then
                sPrintComment = sPrintComment & txtDateTo.Text.Trim & ", "
            Else
                sPrintComment = sPrintComment & "売上日：～" & txtDateTo.Text.Trim & ", "
            End If
        Else
            sSalesDateTo = ""
        End If

        If bSpecifySearch = False Then
            '得意先名
            If txtCustomer.Text.Trim.Length > 0 Then
                If sWhereSql.Length = 0 Then
                    sWhereSql = " WHERE"
                Else
                    sWhereSql = sWhereSql & " AND"
                End If
                ' Partial match: the trimmed text is wrapped in % on both sides.
                sWhereSql = sWhereSql & " Mst_Customer.CustomerName LIKE '%" & txtCustomer.Text.Trim.Replace("'", "''") & "%'" & vbNewLine
                sPrintComment = sPrintComment & "得意先名(部分一致)：" & txtCustomer.Text & ", "
            End If
            ' A combo with nothing chosen yields Nothing or DBNull, and in that case no group
            ' condition is added.
            If Not IsDBNull(cboCustomerGrpCD.SelectedValue) AndAlso Not IsNothing(cboCustomerGrpCD.SelectedValue) Then
                If sWhereSql.Length = 0 Then
                    sWhereSql = " WHERE"
                Else
                    sWhereSql = sWhereSql & " AND"
                End If
                sWhereSql = sWhereSql & " Mst_Customer.CustomerGrpCD = " & toSqlInteger(cboCustomerGrpCD.SelectedValue) & vbNewLine
                sPrintComment = sPrintComment & "得意先区分：" & cboCustomerGrpCD.Text & ", "
            End If
            If txtProductName.Text.Trim.Length > 0 Then
                If sWhereSql.Length = 0 Then
                    sWhereSql = " WHERE"
                Else
                    sWhereSql = sWhereSql & " AND"
                End If
                sWhereSql = sWhereSql & " Tbl_SalesDetail.ProductName LIKE '%" & txtProductName.Text.Trim.Replace("'", "''") & "%'" & vbNewLine
                ' Stored so the drill-down forms receive the same partial product name filter.
                sProductName_Like = txtProductName.Text.Trim
                sPrintComment = sPrintComment & "商品名(部分一致)：" & txtProductName.Text.Trim & ", "
            Else
                sProductName_Like = ""
            End If

            ' Free search never filters on product code or exact product name, so these are
            ' emptied before being passed to the child forms.
            sProductCD = ""
            sProductName = ""

            If Not IsDBNull(cboProductCategory.SelectedValue) AndAlso Not IsNothing(cboProductCategory.SelectedValue) Then
                If sWhereSql.Length = 0 Then
                    sWhereSql = " WHERE"
                Else
                    sWhereSql = sWhereSql & " AND"
                End If
                sWhereSql = sWhereSql & " Tbl_SalesDetail.ProductCategoryCD = " & toSqlInteger(cboProductCategory.SelectedValue) & vbNewLine
                ' Implicit conversion of the combo value to String, kept for the drill-down forms.
                sProductCategoryCD = cboProductCategory.SelectedValue
                sPrintComment = sPrintComment & "商品区分：" & cboProductCategory.Text & ", "
            Else
                sProductCategoryCD = ""
            End If

        Else
            '指定検索

            '指定された得意先・DrillDown検索
            If Not IsNothing(sCustomerCD) AndAlso sCustomerCD.Trim.Length > 0 Then
                If sWhereSql.Length = 0 Then
                    sWhereSql = " WHERE"
                Else
                    sWhereSql = sWhereSql & " AND"
                End If
                ' The customer code takes precedence; the partial name is used only when no code
                ' was given.
                sWhereSql = sWhereSql & " Tbl_Sales.CustomerCD = " & toSqlInteger(sCustomerCD) & vbNewLine
                sPrintComment = sPrintComment & "得意先ｺｰﾄﾞ：" & sCustomerCD & "(" & sCustomerName & "), "
            ElseIf Not IsNothing(sCustomerName_Like) AndAlso sCustomerName_Like.Length > 0 Then
                If sWhereSql.Length = 0 Then
                    sWhereSql = " WHERE"
                Else
                    sWhereSql = sWhereSql & " AND"
                End If
                sWhereSql = sWhereSql & " Mst_Customer.CustomerName LIKE '%" & sCustomerName_Like.Replace("'", "''") & "%'" & vbNewLine
                sPrintComment = sPrintComment & "得意先名(部分一致)：" & sCustomerName_Like & ", "
            End If

            ' Nothing and an empty string mean different things here. Nothing adds an IS NULL
            ' filter, for a customer without a group, while an empty string adds no group filter.
            ' The drill-down click in this form passes Nothing when the row's group cell is empty.
            If IsNothing(sCustomerGrpCD) Then
                If sWhereSql.Length = 0 Then
                    sWhereSql = " WHERE"
                Else
                    sWhereSql = sWhereSql & " AND"
                End If
                sWhereSql = sWhereSql & " " & "Mst_Customer.CustomerGrpCD" & " IS NULL" & vbNewLine
                sPrintComment = sPrintComment & "得意先区分：" & "<登録なし>" & ", "
            ElseIf sCustomerGrpCD.Length > 0 Then
                If sWhereSql.Length = 0 Then
                    sWhereSql = " WHERE"
                Else
                    sWhereSql = sWhereSql & " AND"
                End If
                sWhereSql = sWhereSql & " Mst_Customer.CustomerGrpCD = " & toSqlInteger(sCustomerGrpCD) & vbNewLine
                sPrintComment = sPrintComment & "得意先区分：" & cboCustomerGrpCD.Text & ", "
            End If

            ' A Nothing product code adds ProductCD IS NULL. The separate If below still reaches
            ' the name branches, so a Nothing code with a name "X" gives ProductCD IS NULL AND
            ' ProductName = 'X'.
            If IsNothing(sProductCD) Then
                If sWhereSql.Length = 0 Then
                    sWhereSql = " WHERE"
                Else
                    sWhereSql = sWhereSql & " AND"
                End If
                sWhereSql = sWhereSql & " " & "Tbl_SalesDetail.ProductCD" & " IS NULL " & vbNewLine
                sPrintComment = sPrintComment & "商品ｺｰﾄﾞ：" & "<ﾏｽﾀ登録なし>" & ", "
            End If
            If Not IsNothing(sProductCD) AndAlso sProductCD.Length > 0 Then
                If sWhereSql.Length = 0 Then
                    sWhereSql = " WHERE"
                Else
                    sWhereSql = sWhereSql & " AND"
                End If
                sWhereSql = sWhereSql & " Tbl_SalesDetail.ProductCD = " & toSqlInteger(sProductCD) & vbNewLine
                sPrintComment = sPrintComment & "商品ｺｰﾄﾞ：" & sProductCD & "(" & sProductName & "), "

            ElseIf Not IsNothing(sProductName) AndAlso sProductName.Length > 0 Then
                If sWhereSql.Length = 0 Then
                    sWhereSql = " WHERE"
                Else
                    sWhereSql = sWhereSql & " AND"
                End If
                ' Exact product name match, unlike the LIKE used for the partial name below.
                sWhereSql = sWhereSql & " Tbl_SalesDetail.ProductName = '" & sProductName.Replace("'", "''") & "'" & vbNewLine
                sPrintComment = sPrintComment & "商品名(完全一致)：" & sProductName & ", "
            ElseIf Not IsNothing(sProductName_Like) AndAlso sProductName_Like.Length > 0 Then
                If sWhereSql.Length = 0 Then
                    sWhereSql = " WHERE"
                Else
                    sWhereSql = sWhereSql & " AND"
                End If
                sWhereSql = sWhereSql & " Tbl_SalesDetail.ProductName LIKE '%" & sProductName_Like.Replace("'", "''") & "%'" & vbNewLine
                sPrintComment = sPrintComment & "商品名(部分一致)：" & sProductName_Like & ", "
            End If

            ' Same Nothing-versus-empty rule as the customer group: Nothing means IS NULL and an
            ' empty string means no filter.
            If IsNothing(sProductCategoryCD) Then
                If sWhereSql.Length = 0 Then
                    sWhereSql = " WHERE"
                Else
                    sWhereSql = sWhereSql & " AND"
                End If
                sWhereSql = sWhereSql & " " & "Tbl_SalesDetail.ProductCategoryCD" & " IS NULL " & vbNewLine
                sPrintComment = sPrintComment & "商品区分：" & "<登録なし>" & ", "
            ElseIf Not IsNothing(sProductCategoryCD) AndAlso sProductCategoryCD.Length > 0 Then
                If sWhereSql.Length = 0 Then
                    sWhereSql = " WHERE"
                Else
                    sWhereSql = sWhereSql & " AND"
                End If
                ' Reads the combo's SelectedValue, which Load set from sProductCategoryCD when
                ' that field was non-empty.
                sWhereSql = sWhereSql & " Tbl_SalesDetail.ProductCategoryCD = " & toSqlInteger(cboProductCategory.SelectedValue) & vbNewLine
                sPrintComment = sPrintComment & "商品区分：" & cboProductCategory.Text & ", "
            End If

        End If

        ' One row per customer. GrossProfit is the sum of Price minus CostPrice over the matching
        ' detail lines.
        sSql = " SELECT          Mst_CustomerGrp.CustomerGrpCD, Mst_CustomerGrp.CustomerGrpName, " & vbNewLine
        sSql = sSql & _
            "                       Tbl_Sales.CustomerCD, Mst_Customer.CustomerName, " & vbNewLine
        sSql = sSql & "                       SUM(Tbl_SalesDetail.CostPrice) AS SumCostPrice, SUM(Tbl_SalesDetail.Price) " & vbNewLine
        sSql = sSql & "                       AS SumPrice, SUM(Tbl_SalesDetail.Price - Tbl_SalesDetail.CostPrice) " & vbNewLine
        sSql = sSql & "                       AS GrossProfit" & vbNewLine
        ' The inner joins keep only sales that have detail lines and a customer master row. The
        ' left join to the group table keeps customers without a group, with NULL group columns.
        sSql = sSql & " FROM            Tbl_Sales INNER JOIN" & vbNewLine
        sSql = sSql & "                       Tbl_SalesDetail ON Tbl_Sales.SalesNo = Tbl_SalesDetail.SalesNo INNER JOIN" & vbNewLine
        sSql = sSql & "                       Mst_Customer ON " & vbNewLine
        sSql = sSql & "                       Tbl_Sales.CustomerCD = Mst_Customer.CustomerCD LEFT OUTER JOIN" & vbNewLine
        sSql = sSql & "                       Mst_CustomerGrp ON " & vbNewLine
        sSql = sSql & "                       Mst_Customer.CustomerGrpCD = Mst_CustomerGrp.CustomerGrpCD" & vbNewLine

        ' The WHERE clause sits between FROM and GROUP BY, so it filters detail lines before they
        ' are summed.
        sSql = sSql & sWhereSql

        ' Sort and CustomerNameKana are grouped on because ORDER BY uses them. CustomerCD
        ' determines the other columns, so they add no extra rows per customer.
        sSql = sSql & " GROUP BY     Tbl_Sales.CustomerCD, Mst_Customer.CustomerName, " & vbNewLine
        sSql = sSql & "                       Mst_CustomerGrp.CustomerGrpName, Mst_CustomerGrp.Sort, " & vbNewLine
        sSql = sSql & "                       Mst_Customer.CustomerNameKana, Mst_CustomerGrp.CustomerGrpCD" & vbNewLine
        ' Rows are ordered by group sort order, then by customer kana name.
        sSql = sSql & " ORDER BY     Mst_CustomerGrp.Sort, Mst_Customer.CustomerNameKana" & vbNewLine

        Return sSql

    End Function

    ''' <summary>
    ''' CLng throws on non-numeric input. The invariant culture ToString gives plain digits, so "12"
    ''' becomes "12" in the SQL text.
    ''' </summary>
    Private Function toSqlInteger(ByVal value As Object) As String
        Return CLng(value).ToString(System.Globalization.CultureInfo.InvariantCulture)
    End Function

    ''' <summary>
    ''' Totals are recomputed from the grid rather than the dataset, and cells holding DBNull are
    ''' skipped. The accumulators are Long, and each cell value is implicitly converted when it is
    ''' added.
    ''' </summary>
    Private Sub calcTotal()
        Dim i As Integer
        Dim nCostTotal As Long = 0, nSalesTotal As Long = 0, nGrossTotal As Long = 0
        For i = 0 To grdTotal.RowCount - 1
            If Not IsDBNull(grdTotal(grdTotal_SumCostPrice.Index, i).Value) Then
                nCostTotal = nCostTotal + grdTotal(grdTotal_SumCostPrice.Index, i).Value
            End If
            If Not IsDBNull(grdTotal(grdTotal_SumPrice.Index, i).Value) Then
                nSalesTotal = nSalesTotal + grdTotal(grdTotal_SumPrice.Index, i).Value
            End If
            If Not IsDBNull(grdTotal(grdTotal_GrossProfit.Index, i).Value) Then
                nGrossTotal = nGrossTotal + grdTotal(grdTotal_GrossProfit.Index, i).Value
            End If
        Next

        ' getInCommaNumber formats each total. The three totals are joined on one label.
        lblTotal1.Text = "原価合計: \" & getInCommaNumber(nCostTotal) & ".-　　"
        lblTotal1.Text = lblTotal1.Text & "売上合計: \" & getInCommaNumber(nSalesTotal) & ".-　　"
        lblTotal1.Text = lblTotal1.Text & "粗利合計: \" & getInCommaNumber(nGrossTotal) & ".-　　"

    End Sub

    Private Sub grdTotal_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdTotal.CellContentClick
        ' RowIndex is -1 for a header click, so clicks on headers are ignored.
        If IsNothing(grdTotal.CurrentCell) OrElse e.RowIndex < 0 Then
            Exit Sub
        End If

        Dim sCustomerCD As String
        Dim sCustomerGrpCD As String
        Dim sCustomerName As String
        Dim sCustomerName_Like As String
        Dim fChild As Form

        sCustomerCD = grdTotal(grdTotal_CustomerCD.Index, e.RowIndex).Value
        sCustomerName = grdTotal(grdTotal_CustomerName.Index, e.RowIndex).Value
        ' The clicked row identifies the customer by code, so no partial name is passed on.
        sCustomerName_Like = ""
        ' An empty group cell is passed as Nothing, not as an empty string. In this form's
        ' specified branch, that difference selects IS NULL rather than no filter.
        If Not IsDBNull(grdTotal(grdTotal_CustomerGrpCD.Index, e.RowIndex).Value) AndAlso Not IsNothing(grdTotal(grdTotal_CustomerGrpCD.Index, e.RowIndex).Value) Then
            sCustomerGrpCD = grdTotal(grdTotal_CustomerGrpCD.Index, e.RowIndex).Value
        Else
            sCustomerGrpCD = Nothing
        End If


        ' The dates and product filters passed here are the values stored by the last SQL build,
        ' not the current control contents. Editing the filters without searching does not change
        ' what the child form receives.
        If e.ColumnIndex = grdTotal_Detail.Index Then
            ' 売上明細 
            fChild = New FrmSalesHistory(sSalesDateFrom, sSalesDateTo, sCustomerCD, sCustomerName, sCustomerName_Like, sCustomerGrpCD, _
                                         sProductCD, sProductName, sProductName_Like, sProductCategoryCD)
            ' The form is hidden while the modal child is open. Dispose is needed because a form
            ' shown with ShowDialog is not disposed when it closes.
            Me.Visible = False
            fChild.ShowDialog()
            fChild.Dispose()
            Me.Visible = True
        ElseIf e.ColumnIndex = grdTotal_TotalAcProducts.Index Then
            ' 売上商品別集計 
            fChild = New FrmTotalAcProducts(sSalesDateFrom, sSalesDateTo, sCustomerCD, sCustomerName, sCustomerName_Like, sCustomerGrpCD, _
                                            sProductCD, sProductName, sProductName_Like, sProductCategoryCD)
            ' Same hide, show-modal, dispose, restore sequence as the detail drill-down.
            Me.Visible = False
            fChild.ShowDialog()
            fChild.Dispose()
            Me.Visible = True

        End If
    End Sub

    ''' <summary>
    ''' A right click moves the current cell to the cell under the pointer, unless that cell is
    ''' already selected, so an existing multi-cell selection is kept for Copy.
    ''' </summary>
    Private Sub grdTotal_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdTotal.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim hti As DataGridView.HitTestInfo = grdTotal.HitTest(e.X, e.Y)
            If hti.Type = DataGridViewHitTestType.Cell Then
                If grdTotal(hti.ColumnIndex, hti.RowIndex).Selected = False Then
                    grdTotal.ClearSelection()
                    grdTotal.CurrentCell = grdTotal(hti.ColumnIndex, hti.RowIndex)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copy is offered only when the grid has a current cell.
    ''' </summary>
    Private Sub cmsTotal_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmsTotal.Opening
        If IsNothing(grdTotal.CurrentCell) Then
            tsmCopy.Enabled = False
        Else
            tsmCopy.Enabled = True
        End If
    End Sub

    Private Sub tsmCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmCopy.Click
        ' Places the selected cells on the clipboard in the grid's own clipboard format.
        Clipboard.SetDataObject(grdTotal.GetClipboardContent())
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Prints the dataset together with the conditions recorded by the most recent SQL build.
        ' Before any search, sPrintComment has not been assigned.
        Dim prt_label1 As New FrmPreview("得意先別売上集計表", Me.DsTotalAcCustomer, sPrintComment)
        prt_label1.ShowDialog()
        prt_label1.Dispose()

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing returns control to the calling form, which made itself visible again after
        ' ShowDialog returned.
        Me.Close()
    End Sub

End Class
