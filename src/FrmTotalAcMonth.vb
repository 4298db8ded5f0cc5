Imports System.Data.SqlClient

''' <summary>
''' 得意先月別売上集計表: sales totals per customer and sales month over a period.
''' </summary>
Public Class FrmTotalAcMonth

    ''' <summary>
    ''' Only getTotalAcMonthSql sets this and only btnPrint_Click reads it, so it holds the
    ''' conditions of the last search. It stays Nothing if Print is pressed before any search.
    ''' </summary>
    Dim sPrintComment As String

    Private Sub FrmTotalAcMonth_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Fills the customer group list that cboCustomerGrpCD draws from. loadData and
        ' getTotalAcMonthSql treat a DBNull or Nothing SelectedValue of that box as no group
        ' filter.
        Me.CustomerGrp_SelectTableAdapter.Fill(Me.DsMstCustomerGrp.CustomerGrp_Select)
        ' The grid is still empty here, so this replaces the designer placeholder text with zero
        ' totals.
        calcTotal()
    End Sub

    ''' <summary>
    ''' Empty text passes unchanged. Text that isDate rejects keeps focus in the box through
    ''' e.Cancel. Accepted text is rewritten in a fixed form so that Date.Parse in loadData can read
    ''' it later.
    ''' </summary>
    Private Sub txtDateFrom_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDateFrom.Validating
        If txtDateFrom.Text.Length > 0 Then
            If Not (isDate(txtDateFrom.Text)) Then
                MsgBox("日付型 yyyy/mm/dd で入力してください。", , "日付範囲")
                e.Cancel = True
                Exit Sub
            End If
            Dim dt As Date = txtDateFrom.Text

            ' Exactly one separator means only a month and a day were typed, so the text becomes
            ' the result of getNearDate for that month and day. The test runs on the text as
            ' typed, before it is rewritten.
            If txtDateFrom.Text.ToString.Split("/").Length = 2 Or txtDateFrom.Text.ToString.Split("-").Length = 2 Or txtDateFrom.Text.ToString.Split(".").Length = 2 Then
                txtDateFrom.Text = getNearDate(dt.Month, dt.Day)
            Else
                ' A full date is zero-padded, so year Y, month 3 and day 5 become Y/03/05.
                txtDateFrom.Text = dt.Year & "/" & dt.Month.ToString.PadLeft(2, "0") & "/" & dt.Day.ToString.PadLeft(2, "0")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same rules as txtDateFrom_Validating, here for the upper end of the period.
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
    ''' Builds the query and its parameters from the same four conditions, fills TotalAcMonth (which
    ''' the grid shows), then refreshes the totals label. Fill opens a closed connection itself and
    ''' closes it again afterwards.
    ''' </summary>
    Private Sub loadData()
        Dim cnDB As New SqlConnection(My.Settings.DBConnectionString)
        Dim adpReportSql As New SqlDataAdapter(getTotalAcMonthSql(), cnDB)

        ' The values of the conditions that getTotalAcMonthSql wrote go in as parameters.
        If txtDateFrom.Text.Trim.Length > 0 Then
            ' Each parameter is added under the same test that getTotalAcMonthSql uses to write
            ' its placeholder, so every placeholder gets a value and no extra parameter is sent.
            adpReportSql.SelectCommand.Parameters.AddWithValue("@SalesDateFrom", Date.Parse(txtDateFrom.Text.Trim))
        End If
        If txtDateTo.Text.Trim.Length > 0 Then
            ' The bound is the day after the To date, so sales made during the To day are included.
            adpReportSql.SelectCommand.Parameters.AddWithValue("@SalesDateTo", Date.Parse(txtDateTo.Text.Trim).AddDays(1))
        End If
        If txtCustomer.Text.Trim.Length > 0 Then
            adpReportSql.SelectCommand.Parameters.AddWithValue("@CustomerName", txtCustomer.Text.Trim)
        End If
        ' A group is filtered only when the combo box holds a real value; DBNull and Nothing both
        ' mean no selection.
        If Not IsDBNull(cboCustomerGrpCD.SelectedValue) AndAlso Not IsNothing(cboCustomerGrpCD.SelectedValue) Then
            adpReportSql.SelectCommand.Parameters.AddWithValue("@CustomerGrpCD", CInt(cboCustomerGrpCD.SelectedValue))
        End If

        ' The table is cleared first because Fill adds rows to existing ones.
        Me.TotalAcMonth.Clear()
        adpReportSql.Fill(Me.TotalAcMonth)

        ' The totals are read from the grid after Fill, so they cover exactly the rows shown.
        calcTotal()

    End Sub

    ''' <summary>
    ''' One row per customer and sales month (yyyy/MM). Each condition names its parameter, which
    ''' loadData adds.
    ''' </summary>
    Friend Function getTotalAcMonthSql() As String
        Dim sSql As String = ""
        Dim sWhereSql As String = ""
        ' CONVERT style 111 gives yyyy/mm/dd, and LEFT(…, 7) keeps yyyy/mm, so all sales of one
        ' calendar month fall into one group. The same text is reused in SELECT, GROUP BY and
        ' ORDER BY because SQL Server needs a grouped select expression to match its GROUP BY
        ' entry.
        Dim sYearMonth As String = "LEFT(CONVERT(char, Tbl_Sales.SalesDate, 111), 7)"

        ' The print comment is rebuilt on every query, so printing shows the conditions of the
        ' last search.
        sPrintComment = "【検索条件】"

        ' Deleted sales keep their rows with DelDate set.
        sWhereSql = " WHERE Tbl_Sales.DelDate IS NULL" & vbNewLine
        ' With both dates set the comment reads 売上日：From～To, . With only From it ends at ～ with no
        ' comma. With only To it reads 売上日：～To, .
        If txtDateFrom.Text.Trim.Length > 0 Then
            sWhereSql = sWhereSql & " AND Tbl_Sales.SalesDate >= @SalesDateFrom" & vbNewLine
            sPrintComment = sPrintComment & "売上日：" & txtDateFrom.Text.Trim & "～"
        End If
        If txtDateTo.Text.Trim.Length > 0 Then
            sWhereSql = sWhereSql & " AND Tbl_Sales.SalesDate < @SalesDateTo" & vbNewLine
            ' The label is written here only when the From branch has not already written it.
            If sPrintComment.IndexOf("売上日") > -1 Then
                sPrintComment = sPrintComment & txtDateTo.Text.Trim & ", "
            Else
                sPrintComment = sPrintComment & "売上日：～" & txtDateTo.Text.Trim & ", "
            End If
        End If
        If txtCustomer.Text.Trim.Length > 0 Then
            ' For a partial match the % signs are joined around the parameter inside SQL, so the
            ' typed text reaches the server as a value, not as part of the statement.
            sWhereSql = sWhereSql & " AND Mst_Customer.CustomerName LIKE '%' + @CustomerName + '%'" & vbNewLine
            sPrintComment = sPrintComment & "得意先名(部分一致)：" & txtCustomer.Text.Trim & ", "
        End If
        If Not IsDBNull(cboCustomerGrpCD.SelectedValue) AndAlso Not IsNothing(cboCustomerGrpCD.SelectedValue) Then
            sWhereSql = sWhereSql & " AND Mst_Customer.CustomerGrpCD = @CustomerGrpCD" & vbNewLine
            ' The comment shows the group's display text, while the query filters on its code.
            sPrintComment = sPrintComment & "得意先区分：" & cboCustomerGrpCD.Text & ", "
        End If

        ' The aliases must match the column names of TotalAcMonth and the grid's DataPropertyName
        ' values.
        sSql = " SELECT          Mst_CustomerGrp.CustomerGrpCD, Mst_CustomerGrp.CustomerGrpName, " & vbNewLine
        sSql = sSql & "                       Tbl_Sales.CustomerCD, Mst_Customer.CustomerName, " & vbNewLine
        sSql = sSql & "                       " & sYearMonth & " AS SalesYearMonth, " & vbNewLine
        ' GrossProfit sums Price minus CostPrice per detail row. It equals SumPrice minus
        ' SumCostPrice when neither column holds nulls.
        sSql = sSql & "                       SUM(Tbl_SalesDetail.CostPrice) AS SumCostPrice, SUM(Tbl_SalesDetail.Price) " & vbNewLine
        sSql = sSql & "                       AS SumPrice, SUM(Tbl_SalesDetail.Price - Tbl_SalesDetail.CostPrice) " & vbNewLine
        sSql = sSql & "                       AS GrossProfit" & vbNewLine
        sSql = sSql & " FROM            Tbl_Sales INNER JOIN" & vbNewLine
        sSql = sSql & "                       Tbl_SalesDetail ON Tbl_Sales.SalesNo = Tbl_SalesDetail.SalesNo INNER JOIN" & vbNewLine
        sSql = sSql & "                       Mst_Customer ON " & vbNewLine
        ' The customer join is inner, so sales whose customer code is missing from Mst_Customer
        ' drop out. The group join is outer, so customers without a group still appear, with null
        ' group columns.
        sSql = sSql & "                       Tbl_Sales.CustomerCD = Mst_Customer.CustomerCD LEFT OUTER JOIN" & vbNewLine
        sSql = sSql & "                       Mst_CustomerGrp ON " & vbNewLine
        sSql = sSql & "                       Mst_Customer.CustomerGrpCD = Mst_CustomerGrp.CustomerGrpCD" & vbNewLine

        sSql = sSql & sWhereSql

        ' Sort and CustomerNameKana are grouped although they are not selected, because ORDER BY
        ' uses them. Together with the customer code they keep one row per customer and month.
        sSql = sSql & " GROUP BY     Tbl_Sales.CustomerCD, Mst_Customer.CustomerName, " & vbNewLine
        sSql = sSql & "                       Mst_CustomerGrp.CustomerGrpName, Mst_CustomerGrp.Sort, " & vbNewLine
        sSql = sSql & "                       Mst_Customer.CustomerNameKana, Mst_CustomerGrp.CustomerGrpCD, " & vbNewLine
        sSql = sSql & "                       " & sYearMonth & vbNewLine
        sSql = sSql & " ORDER BY     Mst_CustomerGrp.Sort, Mst_Customer.CustomerNameKana, Tbl_Sales.CustomerCD, " & sYearMonth & vbNewLine

        Return sSql

    End Function

    ''' <summary>
    ''' Adds the three amount columns over every grid row into Long values, skipping DBNull cells,
    ''' and writes them to lblTotal1 with a \ prefix and a .- suffix. With no rows, all three totals
    ''' are 0.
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

        lblTotal1.Text = "原価合計: \" & getInCommaNumber(nCostTotal) & ".-　　"
        lblTotal1.Text = lblTotal1.Text & "売上合計: \" & getInCommaNumber(nSalesTotal) & ".-　　"
        lblTotal1.Text = lblTotal1.Text & "粗利合計: \" & getInCommaNumber(nGrossTotal) & ".-　　"

    End Sub

    ''' <summary>
    ''' A right-click on a cell outside the selection makes that cell the only selected, current
    ''' cell, so the context menu acts on what was clicked. A right-click inside a multi-cell
    ''' selection keeps that selection.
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
    ''' Copy is offered only while the grid has a current cell.
    ''' </summary>
    Private Sub cmsTotal_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmsTotal.Opening
        If IsNothing(grdTotal.CurrentCell) Then
            tsmCopy.Enabled = False
        Else
            tsmCopy.Enabled = True
        End If
    End Sub

    Private Sub tsmCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmCopy.Click
        ' Puts the selected cells on the clipboard in the formats the grid supplies.
        Clipboard.SetDataObject(grdTotal.GetClipboardContent())
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' The preview gets the whole DsTotalAcMonth dataset plus the conditions text of the last
        ' search. It is disposed after ShowDialog because a form shown modally is not disposed
        ' when it closes.
        Dim prt_label1 As New FrmPreview("得意先月別売上集計表", Me.DsTotalAcMonth, sPrintComment)
        prt_label1.ShowDialog()
        prt_label1.Dispose()

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
