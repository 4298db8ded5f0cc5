' Shows estimates that are not marked deleted in a grid, filtered by estimate date range, customer
' name, product name and staff, and opens the estimate, order and sales entry forms for a chosen
' row. On load the From date defaults to one month ago and the staff list is filled before the
' first query runs. The search button runs the same query again. loadData clears the EstimateView
' table and refills it with the SQL that getEstimateViewSql builds from the current filter
' controls. The Validating handlers rewrite the date boxes into yyyy/MM/dd before that text goes
' into the query, and every entry form is opened modally with this form hidden.
Imports System.Data.SqlClient

Public Class FrmEstimateView

    ''' <summary>フォームロード</summary>
    Private Sub FrmEstimateView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The staff table must be filled before loadData runs, since the staff combo's
        ' SelectedValue is read when the WHERE clause is built.
        Dim adapterStaff As New solnetor.DsMstStaffTableAdapters.SelectStaffTableAdapter()

        '初期表示
        Me.txtDateFrom.Text = Format(Now.Date.AddMonths(-1), "yyyy/MM/dd")
        adapterStaff.Fill(DsMstStaff.SelectStaff)

        Call loadData()

    End Sub

    ''' <summary>入力チェック・変換 日付</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <history>2012/05/11 新規作成</history>

    Private Sub txtDateFrom_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDateFrom.Validating

        ' An empty box passes validation untouched, and getEstimateViewSql then leaves out the
        ' lower date bound.
        If Me.txtDateFrom.Text.Length > 0 Then
            If isDate(Me.txtDateFrom.Text) = False Then
                MsgBox("日付型 yyyy/mm/dd で入力してください。", MsgBoxStyle.OkOnly, "日付範囲")
                ' Cancelling keeps focus in the box until the text parses as a date or is cleared.
                e.Cancel = True
            Else
                Dim date_value As Date
                ' This is an implicit String to Date conversion. It is reached only after IsDate
                ' accepted the same text.
                date_value = Me.txtDateFrom.Text

                ' Splitting into exactly two parts means the input had one separator and no year.
                ' For example, "5/11" gives month 5 and day 11, which are handed to getNearDate to
                ' choose the year.
                If Me.txtDateFrom.Text.ToString.Split("/").Length = 2 Or Me.txtDateFrom.Text.ToString.Split("-").Length = 2 Or Me.txtDateFrom.Text.ToString.Split(".").Length = 2 Then
                    Me.txtDateFrom.Text = getNearDate(date_value.Month, date_value.Day)
                Else
                    ' Full dates are written back zero-padded. For example, "2012-5-1" becomes
                    ' "2012/05/01", which matches the CONVERT style 111 format used in the SQL.
                    Me.txtDateFrom.Text = date_value.Year & "/" & date_value.Month.ToString.PadLeft(2, "0") & "/" & date_value.Day.ToString.PadLeft(2, "0")
                End If

            End If

        End If
    End Sub

    ''' <summary>入力チェック・変換 日付</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <history>2012/05/11 新規作成</history>

    Private Sub txtDateTo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDateTo.Validating

        ' Applies the same empty, invalid, month/day-only and full-date rules as the From box, but
        ' to the upper bound.
        If Me.txtDateTo.Text.Length > 0 Then

            If isDate(Me.txtDateTo.Text) = False Then
                MsgBox("日付型 yyyy/mm/dd で入力してください。", MsgBoxStyle.OkOnly, "日付範囲")
                e.Cancel = True
            Else
                Dim date_value As Date
                date_value = Me.txtDateTo.Text

                If Me.txtDateTo.Text.ToString.Split("/").Length = 2 Or Me.txtDateTo.Text.ToString.Split("-").Length = 2 Or Me.txtDateTo.Text.ToString.Split(".").Length = 2 Then
                    ' A month/day entry such as "12/31" has its year chosen by getNearDate, just
                    ' as for the From box.
                    Me.txtDateTo.Text = getNearDate(date_value.Month, date_value.Day)
                Else
                    Me.txtDateTo.Text = date_value.Year & "/" & date_value.Month.ToString.PadLeft(2, "0") & "/" & date_value.Day.ToString.PadLeft(2, "0")
                End If
            End If
        End If
    End Sub

    ''' <summary>検索</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <history>2012/06/20</history>
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click

        ' Filters are read straight from the controls when the query is built, so a search just
        ' reloads with whatever is typed now.
        Call loadData()

    End Sub

    ''' <summary>一覧表示のロード処理</summary>
    ''' <history>2012/05/11</history>
    Private Sub loadData()
        Dim da As SqlDataAdapter

        Dim sql As String = ""
        Dim conditionSql As String = ""
        Dim SortSql As String = ""
        Dim cn As New SqlConnection(My.Settings.DBConnectionString)

        ' Clearing first stops rows from an earlier search from staying in the grid, because Fill
        ' adds rows to the table.
        Me.DsEstimate.EstimateView.Clear()

        sql = getEstimateViewSql()

        da = New SqlDataAdapter(sql, cn)
        ' Fill opens and closes the connection itself when it is not already open.
        da.Fill(Me.DsEstimate.EstimateView)

    End Sub

    ''' <summary>一覧表示SQLを取得</summary>
    ''' <returns>一覧表示SQL</returns>
    ''' <history>2012/04/19</history>
    Friend Function getEstimateViewSql() As String

        '// SELECT 句
        Dim sql As String = ""

        '// WHERE  句
        Dim conditionSQL As String = ""

        'ソート句
        Dim sortSQL As String = ""

        ' The deleted-date test is always present, so each optional filter can simply add " AND
        ' ..." after it.
        conditionSQL = " WHERE Tbl_Estimate.DelDate IS NULL" & vbCrLf

        If Me.txtDateFrom.Text.Trim.Length > 0 Then
            conditionSQL += " AND"
            ' Style 111 in CONVERT reads the text as yyyy/mm/dd, the form the Validating handler
            ' writes back. Doubling single quotes keeps the text inside the SQL string literal.
            conditionSQL += " Tbl_Estimate.EstimateDate >= " & _
                            "CONVERT(DATETIME, '" & Me.txtDateFrom.Text.Trim.Replace("'", "''") & "', 111)" + vbCrLf
        End If

        If Me.txtDateTo.Text.Trim.Length > 0 Then
            conditionSQL += " AND"
            ' Adding 23:59:59 makes the upper bound cover the whole To day. For example,
            ' 2012/06/20 includes estimates stamped 2012/06/20 15:00.
            conditionSQL += " Tbl_Estimate.EstimateDate <= " & _
                            "CONVERT(DATETIME, '" & Me.txtDateTo.Text.Trim.Replace("'", "''") & " 23:59:59', 111)" & vbCrLf
        End If

        If Me.txtCustomerName.Text.Trim.Length > 0 Then
            conditionSQL += " AND"
            ' The leading and trailing % make this a contains match, so "abc" matches any customer
            ' name holding abc.
            conditionSQL += " Mst_Customer.CustomerName LIKE('%" & Me.txtCustomerName.Text.Trim.Replace("'", "''") & "%')" & vbCrLf
        End If

        If Me.txtProductName.Text.Trim.Length > 0 Then
            conditionSQL += " AND "
            ' Matches an estimate if any of its detail lines has a matching product name. The
            ' GROUP BY below folds the several detail rows back into one row per estimate.
            conditionSQL += " Tbl_EstimateDetail.ProductName LIKE('%" & Me.txtProductName.Text.Trim.Replace("'", "''") & "%')" & vbCrLf
        End If

        ' SelectedValue is Nothing when nothing is selected and DBNull when the bound value is
        ' null. Either case adds no staff filter.
        If Not IsNothing(Me.cboStaff.SelectedValue) Then
            If Not IsDBNull(Me.cboStaff.SelectedValue) Then
                conditionSQL += " AND "
                ' The staff code is put into the SQL without quotes, so the column is compared as
                ' a number.
                conditionSQL += " Tbl_Estimate.StaffCD = " & Me.cboStaff.SelectedValue & vbCrLf
            End If
        End If

        ' Rows are sorted by estimate date, and estimates on the same date are sorted by estimate
        ' number.
        sortSQL = " ORDER BY Tbl_Estimate.EstimateDate, Tbl_Estimate.EstimateNo" & vbCrLf

        ' The detail table is LEFT joined only so the product filter can be applied. Grouping by
        ' every selected column collapses the duplicate rows that this join creates, leaving one
        ' row per estimate. Any column added to the SELECT list must also be added to the GROUP BY
        ' list.
        sql = "SELECT Tbl_Estimate.EstimateNo, Tbl_Estimate.EstimateDate, Tbl_Estimate.Subject, " & vbCrLf & _
              "  Tbl_Estimate.CustomerCD, Mst_Customer.CustomerName, Tbl_Estimate.ContactFor, " & vbCrLf & _
              "  Tbl_Estimate.Honorific, Tbl_Estimate.StaffCD, Tbl_Estimate.DeliveryDate, Tbl_Estimate.DeliveryPlace, " & vbCrLf & _
              "  Tbl_Estimate.PaymentWay, Tbl_Estimate.EffectiveDate, Mst_Staff.StaffName, Tbl_Estimate.Note, " & vbCrLf & _
              "  Tbl_Estimate.Cost, Tbl_Estimate.Price, Tbl_Estimate.Tax, Tbl_Estimate.TotalPrice, " & vbCrLf & _
              "  Tbl_Estimate.TotalPrintFlg, Tbl_Estimate.EstimateNo, Tbl_Estimate.RegDate, Tbl_Estimate.RegMachine, " & vbCrLf & _
              "  Tbl_Estimate.ChgDate, Tbl_Estimate.ChgMachine, Tbl_Estimate.DelDate, " & vbCrLf & _
              "  Tbl_Estimate.DelMachine" & vbCrLf & _
              " FROM Tbl_Estimate LEFT OUTER JOIN" & vbCrLf & _
              "  Tbl_EstimateDetail ON Tbl_Estimate.EstimateNo = Tbl_EstimateDetail.EstimateNo LEFT OUTER JOIN" & vbCrLf & _
              "  Mst_Staff ON Tbl_Estimate.StaffCD = Mst_Staff.StaffCD LEFT OUTER JOIN" & vbCrLf & _
              "  Mst_Customer ON Tbl_Estimate.CustomerCD = Mst_Customer.CustomerCD" & vbCrLf & _
                conditionSQL & vbCrLf & _
              " GROUP BY  Tbl_Estimate.EstimateNo, Tbl_Estimate.EstimateDate, Tbl_Estimate.Subject, " & vbCrLf & _
              "  Tbl_Estimate.CustomerCD, Mst_Customer.CustomerName, Tbl_Estimate.ContactFor, " & vbCrLf & _
              "  Tbl_Estimate.Honorific, Tbl_Estimate.StaffCD, Tbl_Estimate.DeliveryDate, Tbl_Estimate.DeliveryPlace, " & vbCrLf & _
              "  Tbl_Estimate.PaymentWay, Tbl_Estimate.EffectiveDate, Mst_Staff.StaffName, Tbl_Estimate.Note, " & vbCrLf & _
              "  Tbl_Estimate.Cost, Tbl_Estimate.Price, Tbl_Estimate.Tax, Tbl_Estimate.TotalPrice, " & vbCrLf & _
              "  Tbl_Estimate.TotalPrintFlg, Tbl_Estimate.EstimateNo, Tbl_Estimate.RegDate, Tbl_Estimate.RegMachine, " & vbCrLf & _
              "  Tbl_Estimate.ChgDate, Tbl_Estimate.ChgMachine, Tbl_Estimate.DelDate, " & vbCrLf & _
              "  Tbl_Estimate.DelMachine" & vbCrLf & sortSQL & ";" & vbCrLf

        Return sql

    End Function


    ''' <summary>グリッドでのセルのクリック</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <history>2012/05/11</history>
    Private Sub grdEstimate_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdEstimate.CellContentClick
        ' Reacts only to the edit column in data rows, since RowIndex is -1 for the header row.
        If e.ColumnIndex = Me.grdEstimate_Edit.Index AndAlso e.RowIndex >= 0 Then

            ' Passes the clicked row's estimate number to the entry form so that it opens that
            ' estimate.
            Dim dg As FrmEstimateReg = New FrmEstimateReg(Me.grdEstimate.Item(Me.grdEstimate_EstimateNo.Index, e.RowIndex).Value)

            ' This form is hidden while the modal dialog is open and shown again after the dialog
            ' is disposed.
            Me.Visible = False
            dg.ShowDialog()
            dg.Dispose()

            Me.Visible = True

        End If
    End Sub

    ''' <summary>グリッドでのセルのダブルクリック</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <history>2012/05/11</history>
    Private Sub grdEstimate_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdEstimate.CellContentDoubleClick

        ' Any data cell opens the estimate. Header cells have a negative index and are skipped.
        If e.ColumnIndex >= 0 Then
            If e.RowIndex >= 0 Then

                Dim dg As FrmEstimateReg = New FrmEstimateReg(Me.grdEstimate.Item(Me.grdEstimate_EstimateNo.Index, e.RowIndex).Value)

                Me.Visible = False
                dg.ShowDialog()
                dg.Dispose()

                Me.Visible = True

            End If
        End If

    End Sub

    ''' <summary>マウスボタンを押したときに右クリックかどうか調べる</summary>
    ''' <param name="sender"></param>
    ''' <param name="e">マウスイベント</param>
    ''' <history>2012/06/04</history>
    Private Sub grdEstimate_MouseDown(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdEstimate.MouseDown
        ' A right click alone does not move the current cell, so it is set here. That way the
        ' context menu's Copy acts on the cell that was clicked.
        If e.Button = System.Windows.Forms.MouseButtons.Right Then
            'クリックされた位置のセル位置を調べる
            Dim hti As DataGridView.HitTestInfo = grdEstimate.HitTest(e.X, e.Y)

            If hti.Type = System.Windows.Forms.DataGridViewHitTestType.Cell Then
                '右クリックされたセルが選択されていない時は選択状態にする
                If Not grdEstimate(hti.ColumnIndex, hti.RowIndex).Selected Then
                    grdEstimate.ClearSelection()
                    grdEstimate.CurrentCell = grdEstimate(hti.ColumnIndex, hti.RowIndex)
                End If
            End If
        End If
    End Sub

    ''' <summary>メニューを開く直前に選択セル存在判定を行う</summary>
    ''' <param name="sender"></param>
    ''' <param name="e">キャンセルイベント</param>
    ''' <history>2012/06/04</history>
    Private Sub cmsEstimateView_Opening(ByVal sender As Object, _
        ByVal e As System.ComponentModel.CancelEventArgs) _
        Handles cmsEstimateView.Opening
        ' Copy is turned off when the grid has no current cell, for example when the list is
        ' empty.
        If IsNothing(Me.grdEstimate.CurrentCell) Then
            Me.tsmCopy.Enabled = False
        Else
            Me.tsmCopy.Enabled = True
        End If
    End Sub

    ''' <summary>コピー実行</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <history>2012/06/04</history>
    Private Sub tsmCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmCopy.Click
        ' GetClipboardContent builds the content from the grid's selected cells.
        Clipboard.SetDataObject(Me.grdEstimate.GetClipboardContent())
    End Sub

    ''' <summary>新規登録</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <history>2012/06/04</history>
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click

        ' Opening the form without an estimate number starts a new estimate.
        Dim dg As FrmEstimateReg = New FrmEstimateReg()

        Me.Visible = False
        dg.ShowDialog()
        dg.Dispose()
        Me.Visible = True

    End Sub

    ''' <summary>注文書登録</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <history>2012/06/04</history>
    Private Sub btnRegOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegOrder.Click
        Dim dg As FrmOrderReg = New FrmOrderReg()

        ' Nothing happens when no row is current, so the order form opens only with an estimate
        ' number taken from the current row.
        If Not IsNothing(Me.grdEstimate.CurrentRow) Then
            Me.Visible = False
            dg.setEstimateNo(Me.grdEstimate.Item(Me.grdEstimate_EstimateNo.Index, Me.grdEstimate.CurrentRow.Index).Value)

            dg.ShowDialog()
            dg.Dispose()

            Me.Visible = True
        End If

    End Sub

    ''' <summary>売上登録</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <history>2012/06/04</history>
    Private Sub btnAddSales_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddSales.Click

        Dim dg As FrmSalesReg = New FrmSalesReg()

        If Not IsNothing(Me.grdEstimate.CurrentRow) Then
            Me.Visible = False
            ' The sales form gets the current row's estimate number through a property before it
            ' is shown.
            dg.EstimateNo = Me.grdEstimate.Item(Me.grdEstimate_EstimateNo.Index, Me.grdEstimate.CurrentRow.Index).Value

            dg.ShowDialog()
            dg.Dispose()

            Me.Visible = True
        End If

    End Sub

    ''' <summary>[閉じる]クリック</summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <history>2012/06/06</history>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing ends this list form. Hidden-then-shown child dialogs have already returned by
        ' this point, because they were modal.
        Me.Close()
    End Sub

End Class
