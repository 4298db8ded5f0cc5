' Shows sales detail lines from a SQL Server database in a grid, filtered by date range, customer,
' customer group, product and product category, with cost, sales and gross profit totals below it.
' The constructor used picks the mode: the parameterless one leaves the filters to the user, while
' the one with parameters stores preset filter strings, and Load then locks the filter controls,
' shows the presets and queries at once. loadData gets its SQL from getSalesHistorySql, refills
' the SalesHistory table and calls calcTotal to refresh the totals. getSalesHistorySql also
' rebuilds sPrintComment, the filter description that the print button passes to the preview. From
' the grid the user can open a sale for editing or copy the selected cells.
Imports solnetor.modCalcTools
Imports System.Data.SqlClient

Public Class FrmSalesHistory
    '（一般の呼び出し）
    Public Sub New()
        InitializeComponent()
        ' False makes getSalesHistorySql read its filters from the on-screen controls, and stops
        ' Load from querying on its own.
        bSpecifySearch = False

    End Sub
    '（商品マスタ or 得意先マスタよりの呼び出し）
    Public Sub New(ByVal lsSalesDateFrom As String, ByVal lsSalesDateTo As String, _
                    ByVal lsCustomerCD As String, ByVal lsCustomerName As String, ByVal lsCustomerName_Like As String, ByVal lsCustomerGrpCD As String, _
                    ByVal lsProductCD As String, ByVal lsProductName As String, ByVal lsProductName_Like As String, ByVal lsProductCategoryCD As String)
        InitializeComponent()

        ' Nothing and an empty string mean different things here: in getSalesHistorySql a Nothing
        ' customer group, product code or category adds an IS NULL condition, while "" adds no
        ' condition at all.
        Me.sSalesDateFrom = lsSalesDateFrom
        Me.sSalesDateTo = lsSalesDateTo
        Me.sCustomerCD = lsCustomerCD
        Me.sCustomerName = lsCustomerName
        Me.sCustomerName_Like = lsCustomerName_Like
        Me.sCustomerGrpCD = lsCustomerGrpCD
        Me.sProductCD = lsProductCD
        Me.sProductName = lsProductName
        Me.sProductName_Like = lsProductName_Like
        Me.sProductCategoryCD = lsProductCategoryCD

        ' True makes Load lock the filter controls and query immediately, and makes
        ' getSalesHistorySql build its WHERE clause from these stored strings instead of the combo
        ' boxes.
        bSpecifySearch = True

    End Sub

    ''' <summary>
    ''' The lookup tables are filled before the presets are applied, because setting SelectedValue
    ''' further down can only match an item once the bound list holds its rows.
    ''' </summary>
    Private Sub FrmSalesHistory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CustomerGrp_SelectTableAdapter.Fill(Me.DsMstCustomerGrp.CustomerGrp_Select)
        Me.SelectProductCategoryTableAdapter.Fill(Me.DsMstProductCategory.SelectProductCategory)
        Me.SelectProductTableAdapter.Fill(Me.DsMstProduct.SelectProduct)

        ' Clearing first leaves the customer list holding only the rows from this fill.
        Me.DsMstCustomer.SelectCustomer.Clear()
        Me.SelectCustomerTableAdapter.Fill(Me.DsMstCustomer.SelectCustomer)

        ' Tooltip setting
        setTooltip()

        ' Get Total
        calcTotal()

        '（商品マスタ or 得意先マスタよりの呼び出し）
        If bSpecifySearch Then
            ' The preset mode gets its own fixed window title.
            Me.Text = "販売明細"

            ' The filter controls are locked because in this mode the query uses the stored
            ' fields, not the controls, so an edited control would no longer match the results.
            txtDateFrom.ReadOnly = True
            txtDateTo.ReadOnly = True
            cboCustomer.Enabled = False
            cboCustomerGrpCD.Enabled = False
            cboProduct.Enabled = False
            cboProductCategory.Enabled = False
            txtDateFrom.Text = sSalesDateFrom
            txtDateTo.Text = sSalesDateTo

            ' A code takes precedence over the partial name. CInt throws if the preset is not
            ' numeric; for example "12" selects the item whose value is 12.
            If Not IsNothing(sCustomerCD) AndAlso sCustomerCD.Length > 0 Then
                cboCustomer.SelectedValue = CInt(sCustomerCD)
            ElseIf Not IsNothing(sCustomerName_Like) AndAlso sCustomerName_Like.Length > 0 Then
                cboCustomer.Text = sCustomerName_Like
            End If

            ' The customer group is set only when a non-empty code is given; a Nothing preset
            ' leaves the combo box unselected even though the query then adds an IS NULL
            ' condition.
            If Not IsNothing(sCustomerGrpCD) AndAlso sCustomerGrpCD.Length > 0 Then
                cboCustomerGrpCD.SelectedValue = CInt(sCustomerGrpCD)
            End If

            ' For the product, the order is code, then exact name, then partial name. The names
            ' only set the combo text, because the query reads the stored fields.
            If Not IsNothing(sProductCD) AndAlso sProductCD.Length > 0 Then
                cboProduct.SelectedValue = CInt(sProductCD)
            ElseIf Not IsNothing(sProductName) AndAlso sProductName.Length > 0 Then
                cboProduct.Text = sProductName
            ElseIf Not IsNothing(sProductName_Like) AndAlso sProductName_Like.Length > 0 Then
                cboProduct.Text = sProductName_Like
            End If

            If Not IsNothing(sProductCategoryCD) AndAlso sProductCategoryCD.Length > 0 Then
                cboProductCategory.SelectedValue = CInt(sProductCategoryCD)
            End If

            ' Request Data
            loadData()
        End If

    End Sub

#Region "メニューバー関係"

    ''' <summary>
    ''' The tooltip is added to the form's components container, so it is disposed with the form.
    ''' Delays are in milliseconds: it appears after 1 second and stays for 10 seconds.
    ''' </summary>
    Private Sub setTooltip()

        ' Setting Tooltip
        Me.oToolTip = New ToolTip(Me.components)

        Me.oToolTip.InitialDelay = 1000
        Me.oToolTip.ReshowDelay = 1000
        Me.oToolTip.AutoPopDelay = 10000
        Me.oToolTip.ShowAlways = False

        ' These hints tell the user to type plain text when searching by part of a name, which
        ' getSalesHistorySql turns into a LIKE condition when no list item matches.
        Me.oToolTip.SetToolTip(Me.cboCustomer, "得意先名の部分文字列で検索するときは文字列のみ入力してください。")
        Me.oToolTip.SetToolTip(Me.cboProduct, "商品名の部分文字列で検索するときは文字列のみ入力してください。")

    End Sub

    ''' <summary>
    ''' An empty box passes validation. Text that IsDate rejects shows a message and cancels the
    ''' event, so focus stays in the box. Input with exactly one separator, such as "3/5", is split
    ''' into two parts, so only its month and day are passed to getNearDate. Any other date is
    ''' rewritten as year/MM/dd with zero padding, so a month of 3 becomes "03". This matches the
    ''' style 111 conversion used in the SQL.
    ''' </summary>
    Private Sub txtDateFrom_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDateFrom.Validating

        If txtDateFrom.Text.Length > 0 Then
            ' Param Check
            If Not isDate(txtDateFrom.Text) Then
                MsgBox("日付型 yyyy/mm/dd で入力してください。", MsgBoxStyle.OkOnly, "日付範囲")
                e.Cancel = True
            Else
                ' Date Check

                Dim dtWork As Date = CDate(txtDateFrom.Text)
                ' The three Split checks cover slash, hyphen and dot separators. A full date with
                ' slashes splits into 3 parts, so it takes the Else branch.
                If txtDateFrom.Text.ToString.Split("/"c).Length = 2 Or _
                            txtDateFrom.Text.ToString.Split("-"c).Length = 2 Or _
                            txtDateFrom.Text.ToString.Split("."c).Length = 2 Then
                    txtDateFrom.Text = getNearDate(dtWork.Month, dtWork.Day)
                Else
                    txtDateFrom.Text = dtWork.Year & "/" & _
                                       dtWork.Month.ToString.PadLeft(2, "0"c) & "/" & _
                                       dtWork.Day.ToString.PadLeft(2, "0"c)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Validates the end date the same way as txtDateFrom_Validating. The SQL later adds 23:59:59,
    ''' so the end day is included in the range.
    ''' </summary>
    Private Sub txtDateTo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDateTo.Validating

        If txtDateTo.Text.Length > 0 Then
            ' Param Check
            If Not isDate(txtDateTo.Text) Then
                MsgBox("日付型 yyyy/mm/dd で入力してください。", MsgBoxStyle.OkOnly, "日付範囲")
                e.Cancel = True
            Else
                ' Date Check

                Dim dtWork As Date = CDate(txtDateTo.Text)
                If txtDateTo.Text.ToString.Split("/"c).Length = 2 Or _
                            txtDateTo.Text.ToString.Split("-"c).Length = 2 Or _
                            txtDateTo.Text.ToString.Split("."c).Length = 2 Then
                    txtDateTo.Text = getNearDate(dtWork.Month, dtWork.Day)
                Else
                    txtDateTo.Text = dtWork.Year & "/" & _
                                       dtWork.Month.ToString.PadLeft(2, "0"c) & "/" & _
                                       dtWork.Day.ToString.PadLeft(2, "0"c)
                End If
            End If
        End If

    End Sub

#End Region

#Region "データロード関係"

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        loadData()
    End Sub

    ''' <summary>
    ''' A new connection is made on each search. SqlDataAdapter.Fill opens a closed connection
    ''' itself and closes it again when it is done.
    ''' </summary>
    Private Sub loadData()

        Dim sSQL As String = ""
        Dim oCmd As SqlClient.SqlDataAdapter
        Dim cn As SqlClient.SqlConnection

        ' DB Connection (using Config File)
        cn = New SqlConnection(My.Settings.DBConnectionString)

        ' Clear
        Me.DsSalesHistory.SalesHistory.Clear()

        ' Select
        sSQL = getSalesHistorySql()
        oCmd = New SqlClient.SqlDataAdapter(sSQL, cn)
        oCmd.Fill(Me.DsSalesHistory.SalesHistory)

        ' Get Total
        calcTotal()

    End Sub

    ''' <summary>
    ''' Rebuilt on every call to getSalesHistorySql and sent to the print preview. It describes the
    ''' last query run, not the current state of the controls, and stays Nothing until the first
    ''' query.
    ''' </summary>
    Private sPrintComment As String

    ' SQL文字列リテラル用に引用符をエスケープ
    Private Function escapeSql(ByVal s As String) As String
        ' Doubles each single quote so the value stays inside a SQL string literal; for example
        ' O'Neil becomes O''Neil. Calling it with Nothing throws, so every caller checks for
        ' Nothing first.
        Return s.Replace("'", "''")
    End Function

    REM【getSalesHistorySql】
    REM  機能： データログSELECT分取得
    REM  引数:      なし
    Friend Function getSalesHistorySql() As String

        ' Each filter below adds " WHERE" if it is the first condition and " AND" otherwise, so
        ' all conditions are combined with AND.
        Dim sSQL As String = ""
        Dim sWhere As String = ""

        '   sWhere += WHERE句を生成
        sWhere = ""
        sPrintComment = "【検索条件】"
        If Me.txtDateFrom.Text.Trim.Length > 0 Then
            If sWhere.Length = 0 Then
                sWhere &= " WHERE"
            Else
                sWhere &= " AND"
            End If
            ' Style 111 in CONVERT reads yyyy/mm/dd, which is the format the Validating handlers
            ' produce.
            sWhere &= " Tbl_Sales.SalesDate >= CONVERT(DATETIME, '" & escapeSql(Me.txtDateFrom.Text.Trim) & "', 111)" & vbCrLf
            sPrintComment &= "売上日：" & Me.txtDateFrom.Text.Trim & "～"
        End If

        If Me.txtDateTo.Text.Trim.Length > 0 Then
            If sWhere.Length = 0 Then
                sWhere &= " WHERE"
            Else
                sWhere &= " AND"
            End If
            ' Adding 23:59:59 makes the end date include rows timed at any point on that day.
            sWhere &= " Tbl_Sales.SalesDate <= CONVERT(DATETIME, '" & escapeSql(Me.txtDateTo.Text.Trim) & " 23:59:59', 111)" & vbCrLf
            ' If a start date was already described, only the end date is added, giving "from～to,
            ' ". Otherwise the text starts with "～". With only a start date, the comment ends in
            ' "～" with no comma.
            If sPrintComment.IndexOf("売上日") > -1 Then
                sPrintComment &= Me.txtDateTo.Text.Trim & ", "
            Else
                sPrintComment &= "売上日：～" & Me.txtDateTo.Text.Trim & ", "
            End If
        End If


        ' General mode. For customer and product, a matched list item filters by code; typed text
        ' that matches no item, such as "abc", becomes LIKE '%abc%' on the name.
        If Not bSpecifySearch Then
            If Me.cboCustomer.Text.Trim.Length > 0 Then
                If sWhere.Length = 0 Then
                    sWhere &= " WHERE"
                Else
                    sWhere &= " AND"
                End If
                If Not IsDBNull(cboCustomer.SelectedValue) AndAlso Not IsNothing(cboCustomer.SelectedValue) Then
                    sWhere &= " Tbl_Sales.CustomerCD = " & cboCustomer.SelectedValue & vbCrLf
                    sPrintComment &= "得意先ｺｰﾄﾞ：" & cboCustomer.SelectedValue & "(" & cboCustomer.Text & "), "
                ElseIf Me.cboCustomer.Text.Trim.Length > 0 Then
                    sWhere &= " Mst_Customer.CustomerName LIKE '%" & escapeSql(Me.cboCustomer.Text.Trim) & "%'" & vbCrLf
                    sPrintComment &= "得意先名(部分一致)：" & cboCustomer.Text & ", "
                End If
            End If

            ' Customer group and product category have no text path: they filter only when an item
            ' is selected.
            If Not IsDBNull(cboCustomerGrpCD.SelectedValue) AndAlso Not IsNothing(cboCustomerGrpCD.SelectedValue) Then
                If sWhere.Length = 0 Then
                    sWhere &= " WHERE"
                Else
                    sWhere &= " AND"
                End If
                sWhere &= " Mst_Customer.CustomerGrpCD = " & cboCustomerGrpCD.SelectedValue & vbCrLf
                sPrintComment &= "得意先区分：" & cboCustomerGrpCD.Text & ", "
            End If

            If Me.cboProduct.Text.Trim.Length > 0 Then
                If sWhere.Length = 0 Then
                    sWhere &= " WHERE"
                Else
                    sWhere &= " AND"
                End If
                ' The product name comes from the detail row itself, so a partial name can match
                ' lines whose product has no master entry.
                If Not IsDBNull(cboProduct.SelectedValue) AndAlso Not IsNothing(cboProduct.SelectedValue) Then
                    sWhere &= " Tbl_SalesDetail.ProductCD = " & cboProduct.SelectedValue & vbCrLf
                    sPrintComment &= "商品ｺｰﾄﾞ：" & cboProduct.SelectedValue & "(" & cboProduct.Text & "), "
                ElseIf Me.cboProduct.Text.Trim.Length > 0 Then
                    sWhere &= " Tbl_SalesDetail.ProductName LIKE '%" & escapeSql(Me.cboProduct.Text.Trim) & "%'" & vbCrLf
                    sPrintComment &= "商品名(部分一致)：" & Me.cboProduct.Text.Trim & ", "
                End If
            End If

            If Not IsDBNull(cboProductCategory.SelectedValue) AndAlso Not IsNothing(cboProductCategory.SelectedValue) Then
                If sWhere.Length = 0 Then
                    sWhere &= " WHERE"
                Else
                    sWhere &= " AND"
                End If
                sWhere &= " Tbl_SalesDetail.ProductCategoryCD = " & cboProductCategory.SelectedValue & vbCrLf
                sPrintComment &= "商品区分：" & cboProductCategory.Text & ", "
            End If

        Else

            '    sWhere += WHERE句を生成
            If IsNothing(sCustomerCD) Then
                If sWhere.Length = 0 Then
                    sWhere &= " WHERE"
                Else
                    sWhere &= " AND"
                End If
                sWhere &= " Tbl_Sales.CustomerCD IS NULL " & sCustomerCD & vbCrLf
            ElseIf sCustomerCD.Length > 0 Then
                If sWhere.Length = 0 Then
                    sWhere &= " WHERE"
                Else
                    sWhere &= " AND"
                End If
                sWhere &= " Tbl_Sales.CustomerCD = " & CInt(sCustomerCD).ToString() & vbCrLf
                sPrintComment &= "得意先ｺｰﾄﾞ：" & sCustomerCD & "(" & sCustomerName & "), "
            ElseIf Not IsNothing(sCustomerName_Like) AndAlso sCustomerName_Like.Length > 0 Then
                If sWhere.Length = 0 Then
                    sWhere &= " WHERE"
                Else
                    sWhere &= " AND"
                End If
                sWhere &= " Mst_Customer.CustomerName LIKE '%" & escapeSql(sCustomerName_Like) & "%'" & vbCrLf
                sPrintComment &= "得意先名(部分一致)：" & sCustomerName_Like & ", "
            End If

            ' A Nothing group adds IS NULL and the label for "no entry". An empty string adds
            ' nothing. A code adds an equality condition whose label is taken from the combo box
            ' that Load set.
            If IsNothing(sCustomerGrpCD) Then
                If sWhere.Length = 0 Then
                    sWhere &= " WHERE"
                Else
                    sWhere &= " AND"
                End If
                sWhere &= " Mst_Customer.CustomerGrpCD IS NULL" & vbCrLf
                sPrintComment &= "得意先区分：<登録なし>, "
            ElseIf sCustomerGrpCD.Length > 0 Then
                If sWhere.Length = 0 Then
                    sWhere &= " WHERE"
                Else
                    sWhere &= " AND"
                End If
                sWhere &= " Mst_Customer.CustomerGrpCD = " & CInt(sCustomerGrpCD).ToString() & vbCrLf
                sPrintComment &= "得意先区分：" & cboCustomerGrpCD.Text & ", "
            End If

            ' A Nothing product code adds IS NULL. The check below then fails, so a name preset
            ' can add a second condition; for example, code Nothing with name "X" gives ProductCD
            ' IS NULL AND ProductName = 'X'.
            If IsNothing(sProductCD) Then
                If sWhere.Length = 0 Then
                    sWhere &= " WHERE"
                Else
                    sWhere &= " AND"
                End If
                sWhere &= " Tbl_SalesDetail.ProductCD IS NULL" & vbCrLf
                sPrintComment &= "商品ｺｰﾄﾞ：<ﾏｽﾀ登録なし>, "
            End If

            If Not IsNothing(sProductCD) AndAlso sProductCD.Length > 0 Then
                If sWhere.Length = 0 Then
                    sWhere &= " WHERE"
                Else
                    sWhere &= " AND"
                End If
                sWhere &= " Tbl_SalesDetail.ProductCD = " & CInt(sProductCD).ToString() & vbCrLf
                sPrintComment &= "商品ｺｰﾄﾞ：" & sProductCD & "(" & sProductName & "), "
            ElseIf Not IsNothing(sProductName) AndAlso sProductName.Length > 0 Then
                If sWhere.Length = 0 Then
                    sWhere &= " WHERE"
                Else
                    sWhere &= " AND"
                End If
                ' In preset mode a full product name is matched exactly, unlike the LIKE match the
                ' general mode uses.
                sWhere &= " Tbl_SalesDetail.ProductName = '" & escapeSql(sProductName) & "'" & vbCrLf
                sPrintComment &= "商品名(完全一致)：" & sProductName & ", "
            ElseIf Not IsNothing(sProductName_Like) AndAlso sProductName_Like.Length > 0 Then
                If sWhere.Length = 0 Then
                    sWhere &= " WHERE"
                Else
                    sWhere &= " AND"
                End If
                sWhere &= " Tbl_SalesDetail.ProductName LIKE '%" & escapeSql(sProductName_Like) & "%'" & vbCrLf
                sPrintComment &= "商品名(部分一致)：" & sProductName_Like & ", "
            End If

            ' Category follows the same three cases as the customer group: Nothing adds IS NULL,
            ' "" adds nothing, and a code adds an equality condition.
            If IsNothing(sProductCategoryCD) Then
                If sWhere.Length = 0 Then
                    sWhere &= " WHERE"
                Else
                    sWhere &= " AND"
                End If
                sWhere &= " Tbl_SalesDetail.ProductCategoryCD IS NULL" & vbCrLf
                sPrintComment &= "商品区分：" & "<登録なし>, "
            ElseIf sProductCategoryCD.Length > 0 Then
                If sWhere.Length = 0 Then
                    sWhere &= " WHERE"
                Else
                    sWhere &= " AND"
                End If
                sWhere &= " Tbl_SalesDetail.ProductCategoryCD = " & CInt(sProductCategoryCD).ToString() & vbCrLf
                sPrintComment &= "商品区分：" & cboProductCategory.Text & ", "
            End If

        End If


        '   sSQL += SELECT文を生成
        sSQL = " SELECT          Tbl_SalesDetail.SalesNo, Tbl_Sales.SalesDate, Tbl_Sales.CustomerCD, " & vbCrLf
        sSQL &= "                       Mst_Customer.CustomerName, Tbl_SalesDetail.ProductCategoryCD, " & vbCrLf
        sSQL &= "                       Mst_ProductCategory.ProductCategoryName, Tbl_SalesDetail.ProductCD, " & vbCrLf
        sSQL &= "                       Tbl_SalesDetail.ProductName, Tbl_SalesDetail.Suu, Tbl_SalesDetail.Unit, " & vbCrLf
        sSQL &= "                       Tbl_SalesDetail.UnitCostPrice, Tbl_SalesDetail.CostPrice, " & vbCrLf
        sSQL &= "                       Tbl_SalesDetail.UnitPrice, Tbl_SalesDetail.Price, " & vbCrLf
        ' Gross profit is computed per line in SQL; for example a Price of 1200 and a CostPrice of
        ' 800 give 400.
        sSQL &= "                       Tbl_SalesDetail.Price - Tbl_SalesDetail.CostPrice AS GrossProfit" & vbCrLf
        sSQL &= " FROM            Tbl_Sales INNER JOIN" & vbCrLf
        sSQL &= "                       Tbl_SalesDetail ON Tbl_Sales.SalesNo = Tbl_SalesDetail.SalesNo INNER JOIN" & vbCrLf
        sSQL &= "                       Mst_Customer ON " & vbCrLf
        sSQL &= "                       Tbl_Sales.CustomerCD = Mst_Customer.CustomerCD LEFT OUTER JOIN" & vbCrLf
        sSQL &= "                       Mst_ProductCategory ON " & vbCrLf
        sSQL &= "                       Tbl_SalesDetail.ProductCategoryCD = Mst_ProductCategory.ProductCategoryCD" & vbCrLf
        ' The WHERE text is placed between the joins and ORDER BY; each condition ends in vbCrLf,
        ' so the clauses stay separated.
        sSQL &= sWhere
        ' Rows are sorted by sale date, then customer kana, detail number and product name.
        sSQL &= " ORDER BY     Tbl_Sales.SalesDate, Mst_Customer.CustomerNameKana, " & vbCrLf
        sSQL &= "                       Tbl_SalesDetail.DetailNo, Tbl_SalesDetail.ProductName" & vbCrLf

        ' Assigning to the function name sets the return value.
        getSalesHistorySql = sSQL


    End Function

    ''' <summary>
    ''' The totals are summed from the grid cells rather than the dataset, skipping DBNull cells.
    ''' Long accumulators hold the sums, and cell values are converted to Long implicitly.
    ''' </summary>
    Private Sub calcTotal()

        Dim iCnt As Integer
        Dim lTotal1 As Long
        Dim lTotal2 As Long
        Dim lTotal3 As Long

        ' Get Total
        lTotal1 = 0
        lTotal2 = 0
        lTotal3 = 0
        For iCnt = 0 To Me.grdSalesHistory.RowCount - 1

            If Not IsDBNull(Me.grdSalesHistory(Me.grdSalesHistory_CostPrice.Index, iCnt).Value) Then
                lTotal1 += Me.grdSalesHistory(Me.grdSalesHistory_CostPrice.Index, iCnt).Value
            End If
            If Not IsDBNull(Me.grdSalesHistory(Me.grdSalesHistory_Price.Index, iCnt).Value) Then
                lTotal2 += Me.grdSalesHistory(Me.grdSalesHistory_Price.Index, iCnt).Value
            End If
            If Not IsDBNull(Me.grdSalesHistory(Me.grdSalesHistory_GrossProfit.Index, iCnt).Value) Then
                lTotal3 += Me.grdSalesHistory(Me.grdSalesHistory_GrossProfit.Index, iCnt).Value
            End If

        Next

        ' All three totals go into the single label lblTotal1, each grouped with commas by
        ' getInCommaNumber.
        lblTotal1.Text = "原価合計: \" + getInCommaNumber(lTotal1) + ".-　　"
        lblTotal1.Text += "売上合計: \" + getInCommaNumber(lTotal2) + ".-　　"
        lblTotal1.Text += "粗利合計: \" + getInCommaNumber(lTotal3) + ".-　　"

    End Sub

    ''' <summary>
    ''' Only clicks on the Edit column of a data row act. A negative row index is the header row.
    ''' </summary>
    Private Sub grdSalesHistory_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdSalesHistory.CellContentClick

        If IsNothing(Me.grdSalesHistory.CurrentCell) OrElse e.RowIndex < 0 Then Exit Sub
        If e.ColumnIndex = Me.grdSalesHistory_Edit.Index Then
            ' The sale number is passed as a string to the edit form. This form is hidden while
            ' that form is open as a modal dialog.
            Dim f As New FrmSalesReg(CStr(Me.grdSalesHistory(Me.grdSalesHistory_SalesNo.Index, e.RowIndex).Value))
            Me.Visible = False
            f.ShowDialog()
            f.Dispose()

            ' The grid is not reloaded here, so any changes made in the edit form appear only
            ' after the next search.
            Me.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' A right-click on a cell that is not selected selects only that cell, so the context menu
    ''' copies what was clicked. A right-click inside an existing selection keeps a multi-cell
    ''' selection intact.
    ''' </summary>
    Private Sub grdSalesHistory_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdSalesHistory.MouseDown
        ' 右クリック時の処理
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' クリックしたセルの位置をHitTestInfoオブジェクトとして取得する
            Dim _hti As System.Windows.Forms.DataGridView.HitTestInfo = Me.grdSalesHistory.HitTest(e.X, e.Y)

            If _hti.Type = DataGridViewHitTestType.Cell Then
                ' 選択されていない場合、いったん選択をクリアして、
                ' 対象のセルを選択し、CurrentCellとする
                If Me.grdSalesHistory.Item(_hti.ColumnIndex, _hti.RowIndex).Selected = False Then
                    Me.grdSalesHistory.ClearSelection()
                    Me.grdSalesHistory.CurrentCell = Me.grdSalesHistory.Item(_hti.ColumnIndex, _hti.RowIndex)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Copy is disabled when the grid has no current cell, for example when it is empty.
    ''' </summary>
    Private Sub cmsSalesHistory_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmsSalesHistory.Opening

        ' コピー項目の設定
        If IsNothing(Me.grdSalesHistory.CurrentCell) Then
            Me.tsmCopy.Enabled = False
        Else
            Me.tsmCopy.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' GetClipboardContent packs the selected cells into a data object for the clipboard.
    ''' </summary>
    Private Sub tsmCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmCopy.Click
        ' クリップボードコピー機能
        System.Windows.Forms.Clipboard.SetDataObject(Me.grdSalesHistory.GetClipboardContent())
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' The whole SalesHistory dataset and the filter text from the last query are handed to the
        ' preview.
        Dim f As New FrmPreview("販売履歴", Me.DsSalesHistory, sPrintComment)
        f.ShowDialog()
        f.Dispose()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

#End Region

#Region "変数"

    ''' <summary>
    ''' Created in setTooltip during Load.
    ''' </summary>
    Private oToolTip As ToolTip

    ''' <summary>
    ''' Preset filter strings from the second constructor. They are read only when bSpecifySearch is
    ''' True.
    ''' </summary>
    Private sSalesDateFrom As String
    Private sSalesDateTo As String
    Private sCustomerCD As String
    Private sCustomerName As String
    Private sCustomerName_Like As String
    Private sCustomerGrpCD As String
    Private sProductCD As String
    Private sProductName As String
    Private sProductName_Like As String
    Private sProductCategoryCD As String

    ''' <summary>
    ''' Set only by the constructors. It selects between the preset and general branches in Load and
    ''' getSalesHistorySql.
    ''' </summary>
    Private bSpecifySearch As Boolean

#End Region

End Class
