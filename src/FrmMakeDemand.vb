''' <summary>
''' A Windows form that builds billing records for one closing-day group and billing year-month,
''' either for every customer in the group or for one chosen customer. The year-month text and
''' closing-day combo drive setClosingDate, which derives the billing period and fills the period
''' and demand-date pickers. Each date text box mirrors its picker through Validating and
''' ValueChanged handlers, with the picker's MinDate standing for empty. btnCreateData_Click checks
''' input with isCreateData, then runs one transaction across five table adapters: it clears earlier
''' billing marks, builds rows with getNewDemandRow, stamps sales and receipts with the year-month,
''' and saves. getNewDemandRow reads the period pickers directly, so they must hold the intended
''' period when creation runs.
''' </summary>
Public Class FrmMakeDemand

    Private Sub FrmMakeDemand_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim adpCustomer As New DsMstCustomerTableAdapters.SelectCustomerTableAdapter
        Dim adpClosingDate As New DsMstCustomerTableAdapters.SelectClosingDateTableAdapter
        Me.MaximizeBox = False


        ' Month is zero-padded so the default matches the yyyy/mm form that the Validating handler
        ' and the period functions extend with "/01".
        txtYearMonth.Text = Now.Year & "/" & Now.Month.ToString.PadLeft(2, "0")

        Me.DsMstCustomer.SelectClosingDate.Clear()
        adpClosingDate.FillForSelect(Me.DsMstCustomer.SelectClosingDate)


        ' When no closing days exist, the combo keeps no SelectedValue, the customer list stays
        ' unloaded, and setClosingDate below leaves the period controls untouched.
        If Me.DsMstCustomer.SelectClosingDate.Count > 0 Then
            Me.cboClosingDate.SelectedValue = Me.DsMstCustomer.SelectClosingDate(0).ClosingDate
            Me.DsMstCustomer.SelectCustomer.Clear()
            adpCustomer.FillByClosingDate(Me.DsMstCustomer.SelectCustomer, CInt(Me.cboClosingDate.SelectedValue))
        End If

        ' Starting in automatic mode shows only the derived period label; rdbAuto_CheckedChanged
        ' applies the visibility when the checked state actually changes.
        rdbAuto.Checked = True

        ' 締日期間設定
        setClosingDate()

    End Sub

    ''' <summary>
    ''' Validated runs only when Validating did not cancel, so the text is already normalized to
    ''' yyyy/mm before the period is recomputed.
    ''' </summary>
    Private Sub txtYearMonth_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtYearMonth.Validated
        ' 締日期間設定
        setClosingDate()

    End Sub

    Private Sub txtYearMonth_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtYearMonth.Validating
        Dim workDate As Date

        ' Appending "/01" turns a year-month into a full date for IsDate; an entry with a
        ' one-digit month is accepted and rewritten with a padded month below.
        If Not isDate(txtYearMonth.Text.Trim & "/01") Then
            MsgBox("年月を yyyy/mm の形式で入力してください。", , "年月")
            e.Cancel = True
        Else
            workDate = Date.Parse(txtYearMonth.Text.Trim & "/01")
            txtYearMonth.Text = workDate.Year & "/" & workDate.Month.ToString.PadLeft(2, "0")

        End If

    End Sub

    ''' <summary>
    ''' A new closing day changes both the customer list and the period, so both are rebuilt; the
    ''' previously chosen customer's entry is lost when the list is cleared.
    ''' </summary>
    Private Sub cboClosingDate_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboClosingDate.SelectedIndexChanged
        Dim adpCustomer As New DsMstCustomerTableAdapters.SelectCustomerTableAdapter

        Me.DsMstCustomer.SelectCustomer.Clear()
        adpCustomer.FillByClosingDate(Me.DsMstCustomer.SelectCustomer, CInt(Me.cboClosingDate.SelectedValue))

        ' 締日期間設定
        setClosingDate()

    End Sub

    ''' <summary>
    ''' Both inputs are required; whenever either changes, the demand date and both custom pickers
    ''' are overwritten with the derived period, so manual period entries do not survive a change of
    ''' month or closing day.
    ''' </summary>
    Private Sub setClosingDate()
        Dim dtFromDate As Date
        Dim dtToDate As Date


        If Me.txtYearMonth.Text.Length > 0 AndAlso Not IsNothing(Me.cboClosingDate.SelectedValue) Then
            dtFromDate = getPeriodFromDate(Me.txtYearMonth.Text, Me.cboClosingDate.SelectedValue)
            dtToDate = getPeriodToDate(Me.txtYearMonth.Text, Me.cboClosingDate.SelectedValue)

            ' The demand date defaults to the period end date.
            Me.dtpDemandDate.Value = dtToDate.Date
            Me.dtpFromDate.Value = dtFromDate.Date
            Me.dtpToDate.Value = dtToDate.Date
            Me.lblAutoDate.Text = dtFromDate.Date & " ～ " & dtToDate.Date
        End If

    End Sub

    ''' <summary>
    ''' The period starts the day after the previous month's closing day. For month 3 with closing
    ''' day 20, month 2 day 20 exists, so the start is month 2 day 21. For closing day 31 with month
    ''' 3, month 2 has no day 31, so the start falls back to month 3 day 1.
    ''' </summary>
    Private Function getPeriodFromDate(ByVal sYearMonth As String, ByVal iClosingDate As Integer) As Date
        Dim dtPeriodFrom As Date
        Dim dtWork As Date

        ' 先月度
        dtWork = Date.Parse(sYearMonth & "/01")
        ' AddMonths(-1) moves January back to December of the previous year, so the year part
        ' stays right.
        dtWork = dtWork.AddMonths(-1)

        ' 先月度 の 締日 2/29 対応
        If isDate(dtWork.Year & "/" & dtWork.Month.ToString.PadLeft(2, "0") & "/" & iClosingDate.ToString.PadLeft(2, "0")) Then
            ' 該当月日付
            dtPeriodFrom = Date.Parse(dtWork.Year & "/" & dtWork.Month.ToString.PadLeft(2, "0") & "/" & iClosingDate.ToString.PadLeft(2, "0"))
            ' 1日加算
            dtPeriodFrom = dtPeriodFrom.AddDays(1)
        Else
            ' This fallback, paired with getPeriodToDate returning the month end, makes closing
            ' days beyond the previous month's length cover the whole selected month.
            dtPeriodFrom = Date.Parse(sYearMonth & "/01")
        End If


        Return dtPeriodFrom
    End Function

    ''' <summary>
    ''' The period ends on the closing day of the selected month, or on the month's last day when
    ''' that day does not exist. For example, closing day 31 in month 4 gives day 30.
    ''' </summary>
    Private Function getPeriodToDate(ByVal sYearMonth As String, ByVal iClosingDate As Integer) As Date
        Dim dtPeriodTo As Date
        Dim dtWork As Date

        If isDate(sYearMonth & "/" & iClosingDate) Then
            dtPeriodTo = Date.Parse(sYearMonth & "/" & iClosingDate)
        Else
            ' 1日 の 1か月加算 の 1日減算 で 月末日 を取得
            dtWork = Date.Parse(sYearMonth & "/01")
            dtPeriodTo = dtWork.AddMonths(1).AddDays(-1)
        End If


        Return dtPeriodTo
    End Function

    ''' <summary>
    ''' Visibility is set without reading Checked. The hidden pickers still hold the automatic
    ''' period from setClosingDate, and creation always reads dtpFromDate and dtpToDate, shown or
    ''' not.
    ''' </summary>
    Private Sub rdbAuto_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbAuto.CheckedChanged
        Me.dtpFromDate.Visible = False
        Me.txtFromDate.Visible = False
        Me.lblCustomFromTo.Visible = False
        Me.dtpToDate.Visible = False
        Me.txtToDate.Visible = False
        Me.lblAutoDate.Visible = True

    End Sub

    Private Sub rdbCustom_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdbCustom.CheckedChanged
        Me.dtpFromDate.Visible = True
        Me.txtFromDate.Visible = True
        Me.lblCustomFromTo.Visible = True
        Me.dtpToDate.Visible = True
        Me.txtToDate.Visible = True
        Me.lblAutoDate.Visible = False
    End Sub

    Private Sub txtDemandDate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDemandDate.TextChanged


    End Sub

    ''' <summary>
    ''' An empty entry sets the picker to MinDate, which dtpDemandDate_ValueChanged turns back into
    ''' empty text; isCreateData then reports the missing demand date.
    ''' </summary>
    Private Sub txtDemandDate_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDemandDate.Validating

        If Me.txtDemandDate.Text.Length > 0 Then
            If Not isDate(Me.txtDemandDate.Text) Then
                MsgBox("日付型 yyyy/mm/dd で入力してください。", , "請求日")
                e.Cancel = True
            Else
                ' The text has already passed IsDate, so this implicit String-to-Date conversion
                ' succeeds and uses the current culture's parsing rules.
                Dim dtWork As Date = Me.txtDemandDate.Text

                ' A split length of 2 means exactly one separator, a two-part entry such as month
                ' and day, which getNearDate resolves; three-part entries are rewritten as
                ' zero-padded year/month/day.
                If Me.txtDemandDate.Text.ToString.Split("/").Length = 2 Or _
                    Me.txtDemandDate.Text.ToString.Split("-").Length = 2 Or _
                    Me.txtDemandDate.Text.ToString.Split(".").Length = 2 Then
                    ' mm/dd で入力された場合

                    Me.txtDemandDate.Text = getNearDate(dtWork.Month, dtWork.Day)

                Else
                    Me.txtDemandDate.Text = dtWork.Year & "/" & dtWork.Month.ToString.PadLeft(2, "0") & "/" & dtWork.Day.ToString.PadLeft(2, "0")
                End If

                ' Setting the picker raises dtpDemandDate_ValueChanged, which rewrites the text
                ' again in yyyy/MM/dd form.
                Me.dtpDemandDate.Value = Date.Parse(Me.txtDemandDate.Text)
            End If
        Else
            Me.dtpDemandDate.Value = Me.dtpDemandDate.MinDate
        End If

    End Sub

    ''' <summary>
    ''' MinDate is the picker's marker for "no date", shown as an empty text box; any other value is
    ''' echoed as yyyy/MM/dd.
    ''' </summary>
    Private Sub dtpDemandDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpDemandDate.ValueChanged
        If Me.dtpDemandDate.Value <> Me.dtpDemandDate.MinDate Then
            Me.txtDemandDate.Text = Me.dtpDemandDate.Value.ToString("yyyy/MM/dd")
        Else
            Me.txtDemandDate.Text = ""
        End If

    End Sub


    Private Sub txtFromDate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFromDate.TextChanged

    End Sub

    ''' <summary>
    ''' Same rules as the demand date: empty maps to MinDate, two-part entries go through
    ''' getNearDate, others are padded, and the picker is then synced.
    ''' </summary>
    Private Sub txtFromDate_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtFromDate.Validating
        If Me.txtFromDate.Text.Length > 0 Then
            If Not isDate(Me.txtFromDate.Text) Then
                MsgBox("日付型 yyyy/mm/dd で入力してください。", , "期間指定(開始日)")
                e.Cancel = True
            Else
                Dim dtWork As Date = Me.txtFromDate.Text

                If Me.txtFromDate.Text.ToString.Split("/").Length = 2 Or _
                  Me.txtFromDate.Text.ToString.Split("-").Length = 2 Or _
                  Me.txtFromDate.Text.ToString.Split(".").Length = 2 Then
                    ' mm/dd で入力された場合
                    Me.txtFromDate.Text = getNearDate(dtWork.Month, dtWork.Day)
                Else
                    Me.txtFromDate.Text = dtWork.Year & "/" & dtWork.Month.ToString.PadLeft(2, "0") & "/" & dtWork.Day.ToString.PadLeft(2, "0")
                End If

                Me.dtpFromDate.Value = Date.Parse(Me.txtFromDate.Text)
            End If
        Else
            Me.dtpFromDate.Value = Me.dtpFromDate.MinDate
        End If
    End Sub

    ''' <summary>
    ''' Keeps txtFromDate in step with the picker, including values set by setClosingDate in
    ''' automatic mode.
    ''' </summary>
    Private Sub dtpFromDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpFromDate.ValueChanged
        If Me.dtpFromDate.Value <> Me.dtpFromDate.MinDate Then
            Me.txtFromDate.Text = Me.dtpFromDate.Value.ToString("yyyy/MM/dd")
        Else
            Me.txtFromDate.Text = ""
        End If

    End Sub
    Private Sub txtToDate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtToDate.TextChanged

    End Sub

    ''' <summary>
    ''' Same validation and sync as txtFromDate, applied to the period end date.
    ''' </summary>
    Private Sub txtToDate_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtToDate.Validating
        If Me.txtToDate.Text.Length > 0 Then
            If Not isDate(Me.txtToDate.Text) Then
                MsgBox("日付型 yyyy/mm/dd で入力してください。", , "期間指定(終了日)")
                e.Cancel = True
            Else
                Dim dtWork As Date = Me.txtToDate.Text

                If Me.txtToDate.Text.ToString.Split("/").Length = 2 Or _
                  Me.txtToDate.Text.ToString.Split("-").Length = 2 Or _
                  Me.txtToDate.Text.ToString.Split(".").Length = 2 Then
                    ' mm/dd で入力された場合
                    Me.txtToDate.Text = getNearDate(dtWork.Month, dtWork.Day)
                Else
                    Me.txtToDate.Text = dtWork.Year & "/" & dtWork.Month.ToString.PadLeft(2, "0") & "/" & dtWork.Day.ToString.PadLeft(2, "0")
                End If

                Me.dtpToDate.Value = Date.Parse(Me.txtToDate.Text)
            End If
        Else
            Me.dtpToDate.Value = Me.dtpToDate.MinDate
        End If
    End Sub

    ''' <summary>
    ''' Keeps txtToDate in step with the picker, with MinDate shown as empty.
    ''' </summary>
    Private Sub dtpToDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpToDate.ValueChanged
        If Me.dtpToDate.Value <> Me.dtpToDate.MinDate Then
            Me.txtToDate.Text = Me.dtpToDate.Value.ToString("yyyy/MM/dd")
        Else
            Me.txtToDate.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Billing creation: all database work runs inside one transaction, so any exception rolls back
    ''' the clearing, deletion, marking and inserts together.
    ''' </summary>
    Private Sub btnCreateData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreateData.Click
        Dim TransCreateData As New ClsTableAdapterTransactor
        Dim dtpToDateRelEndDay As Date

        Dim calcRowDemand As DsDemand.Tbl_DemandRow

        Dim dtCalcTotalSales As New DsSales.SalesMonthTotalDataTable

        Dim adpCalcTotalSales As New DsSalesTableAdapters.SalesMonthTotalTableAdapter
        Dim adpTblSales As New DsSalesTableAdapters.Tbl_SalesTableAdapter


        Dim dtClacTotalReceipt As New DsReceipt.ReceiptMonthTotalDataTable
        Dim adpClacTotalReceipt As New DsReceiptTableAdapters.ReceiptMonthTotalTableAdapter
        Dim adpTblReceipt As New DsReceiptTableAdapters.Tbl_ReceiptTableAdapter

        Dim dtSeekDemand As New DsDemand.Tbl_DemandDataTable
        Dim dtSeekDemandOnly As New DsDemand.Tbl_DemandDataTable
        Dim adpTblDemand As New DsDemandTableAdapters.Tbl_DemandTableAdapter

        Dim iCount As Integer = 0
        Dim i As Integer

        Dim msg As String

        ' isCreateData returns an empty string when every check passes; otherwise all problems are
        ' shown at once and nothing is written.
        msg = isCreateData()

        If msg.Length > 0 Then
            MsgBox(msg, , "請求データ作成")
            Exit Sub
        End If


        ' Every adapter used below must be enlisted before BeginTransaction so that they share the
        ' transaction that Commit and Rollback act on.
        TransCreateData.AddTableAdapter(adpCalcTotalSales)
        TransCreateData.AddTableAdapter(adpClacTotalReceipt)
        TransCreateData.AddTableAdapter(adpTblSales)
        TransCreateData.AddTableAdapter(adpTblReceipt)
        TransCreateData.AddTableAdapter(adpTblDemand)

        ' 到達日付　最終の時分秒を見込む
        dtpToDateRelEndDay = Date.Parse(Me.dtpToDate.Value.ToShortDateString & " 23:59:59")

        ' The upper bound is pushed to the end of the last day because the period end picker is
        ' date-only, while sales and receipts on that day may carry times; the lower bound stays
        ' at midnight of the start date.
        Try
            TransCreateData.BeginTransaction()


            ' With no customer chosen, the whole closing-day group is rebuilt: existing year-month
            ' marks are cleared and existing billing rows deleted first, so a rerun replaces
            ' rather than duplicates.
            If IsNothing(Me.cboCustomer.SelectedValue) OrElse IsDBNull(Me.cboCustomer.SelectedValue) Then

                ' 得意先選択なしの場合、対象得意の請求データ全部クリア
                adpTblSales.clearDemandYearMonth_All(Me.txtYearMonth.Text, CInt(Me.cboClosingDate.SelectedValue))
                adpTblReceipt.clearDemandYearMonth_All(CInt(Me.cboClosingDate.SelectedValue), Me.txtYearMonth.Text)
                adpTblDemand.delDemand_YearMonth(Me.txtYearMonth.Text, CInt(Me.cboClosingDate.SelectedValue))

                ' 締日毎の売上得意先を取得して、請求データを作成
                dtCalcTotalSales.Clear()
                ' First pass: customers with sales totals in the period for this closing day.
                adpCalcTotalSales.FillByTotal_ClosingDate(dtCalcTotalSales, Me.dtpFromDate.Value.Date, dtpToDateRelEndDay, Me.txtYearMonth.Text, CInt(Me.cboClosingDate.SelectedValue))


                ' Each customer gets a fresh row from dtSeekDemand.NewRow, filled by
                ' getNewDemandRow and added as a pending insert; sales and receipts in the period
                ' are then stamped with the year-month.
                For i = 0 To dtCalcTotalSales.Count - 1

                    ' 計算値の請求データ レコード取得
                    calcRowDemand = Me.getNewDemandRow(dtCalcTotalSales(i).CustomerCD, CType(dtSeekDemand.NewRow(), DsDemand.Tbl_DemandRow), adpCalcTotalSales, adpClacTotalReceipt, adpTblDemand)

                    ' 請求データ作成
                    dtSeekDemand.AddTbl_DemandRow(calcRowDemand)

                    ' 売上データに請求年月更新
                    adpTblSales.setDemandYearMonth(Me.txtYearMonth.Text, dtCalcTotalSales(i).CustomerCD, Me.dtpFromDate.Value.Date, dtpToDateRelEndDay)

                    ' 入金データに請求年月更新
                    adpTblReceipt.setDemandYearMonth(Me.txtYearMonth.Text, dtCalcTotalSales(i).CustomerCD, Me.dtpFromDate.Value.Date, dtpToDateRelEndDay)


                Next

                ' 売上データのある得意先の請求データ更新
                iCount = iCount + adpTblDemand.Update(dtSeekDemand)


                ' Second pass: customers found by the receipt totals query get rows computed the
                ' same way, and their receipts are stamped.
                dtClacTotalReceipt.Clear()
                adpClacTotalReceipt.FillByMonthTotal(dtClacTotalReceipt, Me.dtpFromDate.Value.Date, dtpToDateRelEndDay, Me.txtYearMonth.Text, CInt(Me.cboClosingDate.SelectedValue))

                ' 入金データのある得意先取得
                For i = 0 To dtClacTotalReceipt.Count - 1

                    ' 計算値の請求データ レコード取得
                    calcRowDemand = Me.getNewDemandRow(dtClacTotalReceipt(i).CustomerCD, CType(dtSeekDemand.NewRow(), DsDemand.Tbl_DemandRow), adpCalcTotalSales, adpClacTotalReceipt, adpTblDemand)


                    ' 請求データ作成
                    dtSeekDemand.AddTbl_DemandRow(calcRowDemand)

                    ' 入金データに請求年月更新
                    adpTblReceipt.setDemandYearMonth(Me.txtYearMonth.Text, dtClacTotalReceipt(i).CustomerCD, Me.dtpFromDate.Value.Date, dtpToDateRelEndDay)

                Next
                ' 入金データのある得意先の請求データ更新
                iCount = iCount + adpTblDemand.Update(dtSeekDemand)

                ' 繰越データのある得意先を取得
                dtSeekDemandOnly.Clear()
                ' Third pass: customers returned by FillByDemandOnly for this closing day and
                ' year-month get rows even without period activity, so carried-over balances are
                ' billed.
                adpTblDemand.FillByDemandOnly(dtSeekDemandOnly, CInt(Me.cboClosingDate.SelectedValue), Me.txtYearMonth.Text)

                ' 繰越データのある得意先の請求データ作成
                For i = 0 To dtSeekDemandOnly.Count - 1

                    ' 計算値の請求データ レコード取得
                    calcRowDemand = Me.getNewDemandRow(dtSeekDemandOnly(i).CustomerCD, CType(dtSeekDemand.NewRow(), DsDemand.Tbl_DemandRow), adpCalcTotalSales, adpClacTotalReceipt, adpTblDemand)


                    ' 請求データ作成
                    dtSeekDemand.AddTbl_DemandRow(calcRowDemand)

                Next

            Else
                ' 得意先選択した場合、対象得意の請求データをクリア
                adpTblSales.clearDemandYearMonth_CustomerCD(Me.txtYearMonth.Text, CInt(Me.cboCustomer.SelectedValue))
                ' Single-customer branch: only that customer's marks and billing rows for the
                ' year-month are cleared and one row is rebuilt; the closing day is not passed to
                ' these calls.
                adpTblReceipt.clearDemandYearMonth_CustomerCD(Me.txtYearMonth.Text, CInt(Me.cboCustomer.SelectedValue))
                adpTblDemand.DelDemand_CustomerCD(Me.txtYearMonth.Text, CInt(Me.cboCustomer.SelectedValue))

                ' The row is built before sales and receipts are stamped, matching the order of
                ' the group branch.
                calcRowDemand = Me.getNewDemandRow(CInt(Me.cboCustomer.SelectedValue), CType(dtSeekDemand.NewRow(), DsDemand.Tbl_DemandRow), adpCalcTotalSales, adpClacTotalReceipt, adpTblDemand)
                dtSeekDemand.AddTbl_DemandRow(calcRowDemand)

                ' 売上データに請求年月更新
                adpTblSales.setDemandYearMonth(Me.txtYearMonth.Text, CInt(Me.cboCustomer.SelectedValue), Me.dtpFromDate.Value.Date, dtpToDateRelEndDay)

                ' 入金データに請求年月更新
                adpTblReceipt.setDemandYearMonth(Me.txtYearMonth.Text, CInt(Me.cboCustomer.SelectedValue), Me.dtpFromDate.Value.Date, dtpToDateRelEndDay)

            End If

            ' Update inserts the rows added since the previous Update; iCount sums the rows
            ' affected across all Update calls and is shown as the registered count.
            iCount = iCount + adpTblDemand.Update(dtSeekDemand)

            ' Nothing is permanent until this commit; the success message is shown only after it.
            TransCreateData.Commit()

            MsgBox("請求データ作成が完了しました。" & vbCrLf & vbCrLf & _
                   "登録件数 " & iCount & " 件", , "請求データ作成")

        Catch ex As Exception

            ' Rollback undoes every delete, clear and insert made in this run; the message
            ' includes the full exception text.
            TransCreateData.Rollback()
            msg = "請求データの作成に失敗しました。" & vbCrLf & vbCrLf & ex.ToString()
            MsgBox(msg, , "請求データ作成")

        End Try


    End Sub

    ''' <summary>
    ''' Builds one billing row for a customer. Missing sales, receipt or previous-billing data
    ''' counts as zero. Example: previous charge 10000, deposit 8000, adjustment 500 give a balance
    ''' of 1500; sales 3000 and tax 300 then give a charge of 4800. The passed row is filled in
    ''' place and returned.
    ''' </summary>
    Private Function getNewDemandRow(ByVal iCustomerCD As Integer, _
                                     ByRef rowRegDemand As DsDemand.Tbl_DemandRow, _
                                     ByRef adpSalesTotal As DsSalesTableAdapters.SalesMonthTotalTableAdapter, _
                                     ByRef adpReceiptTotal As DsReceiptTableAdapters.ReceiptMonthTotalTableAdapter, _
                                     ByRef adpDemand As DsDemandTableAdapters.Tbl_DemandTableAdapter) As DsDemand.Tbl_DemandRow

        ' Recomputed here with the same end-of-day rule as the caller, so totals use exactly the
        ' range that the stamping calls use.
        Dim dtpToDateRelEndDay As Date

        Dim dtCalcTotalSales As New DsSales.SalesMonthTotalDataTable
        Dim dtClacTotalReceipt As New DsReceipt.ReceiptMonthTotalDataTable
        Dim dtBeforeDemand As New DsDemand.Tbl_DemandDataTable


        ' 到達日付　最終の時分秒を見込む
        dtpToDateRelEndDay = Date.Parse(Me.dtpToDate.Value.ToShortDateString & " 23:59:59")

        ' 売上データ 計算
        adpSalesTotal.FillByTotal_CustomerCD(dtCalcTotalSales, Me.dtpFromDate.Value.Date, dtpToDateRelEndDay, Me.txtYearMonth.Text, iCustomerCD)

        ' 入金データ 計算（入金、調整）
        adpReceiptTotal.FillByMonthTotal_CustomerCD(dtClacTotalReceipt, Me.dtpFromDate.Value.Date, dtpToDateRelEndDay, Me.txtYearMonth.Text, iCustomerCD)

        ' 前回請求データを取得
        adpDemand.FillByBefDemand(dtBeforeDemand, iCustomerCD, Me.txtYearMonth.Text)

        '請求データ 作成
        rowRegDemand.DemandYearMonth = Me.txtYearMonth.Text
        rowRegDemand.CustomerCD = iCustomerCD
        ' Billing dates are stored date-only; the time-extended bound is used only for querying.
        rowRegDemand.DemandDate = Me.dtpDemandDate.Value.Date
        rowRegDemand.DemandDateFrom = Me.dtpFromDate.Value.Date
        rowRegDemand.DemandDateTo = Me.dtpToDate.Value.Date
        ' 前月請求データの額
        If dtBeforeDemand.Count > 0 Then
            ' Only the first row of the previous-billing result is used; its Charge becomes this
            ' row's carried-in amount.
            rowRegDemand.LatestCharge = dtBeforeDemand(0).Charge
        Else
            rowRegDemand.LatestCharge = 0
        End If
        '入金または調整
        If dtClacTotalReceipt.Count > 0 Then
            ' Only the first row of the receipt totals is read, with deposits and adjustments kept
            ' apart.
            rowRegDemand.Deposit = dtClacTotalReceipt(0).SUM_Deposit
            rowRegDemand.Adjustment = dtClacTotalReceipt(0).SUM_Adjustment
        Else
            rowRegDemand.Deposit = 0
            rowRegDemand.Adjustment = 0
        End If
        ' 繰り越し
        rowRegDemand.Balance = rowRegDemand.LatestCharge - rowRegDemand.Deposit - rowRegDemand.Adjustment
        ' 売上データ
        If dtCalcTotalSales.Count > 0 Then
            ' Only the first row of the sales totals is read, with price and tax kept apart.
            rowRegDemand.SalesPrice = dtCalcTotalSales(0).SUM_Price
            rowRegDemand.Tax = dtCalcTotalSales(0).SUM_Tax

        Else
            rowRegDemand.SalesPrice = 0
            rowRegDemand.Tax = 0
        End If

        ' 請求計
        rowRegDemand.Charge = rowRegDemand.Balance + rowRegDemand.SalesPrice + rowRegDemand.Tax

        ' レコード更新項目
        rowRegDemand.Note = ""
        ' Registration time and the local host name are recorded on each row.
        rowRegDemand.RegDate = Now
        rowRegDemand.RegMachine = Net.Dns.GetHostName()

        Return rowRegDemand
    End Function

    ''' <summary>
    ''' Collects every failed check into one message; an empty result means creation may proceed.
    ''' </summary>
    Private Function isCreateData() As String
        Dim msg As String = ""


        ' 締日選択確認
        If IsNothing(Me.cboClosingDate.SelectedValue) Then
            msg = msg & "●締日を選択してください" & vbCrLf & vbCrLf
        End If

        ' 期間確認
        If Me.rdbCustom.Checked AndAlso Me.dtpFromDate.Value > Me.dtpToDate.Value Then
            msg = msg & "●期間を正しく入力してください" & vbCrLf & vbCrLf
        End If

        ' 請求日確認
        If Me.txtDemandDate.Text.Length = 0 Then
            msg = msg & "●請求日を設定してください" & vbCrLf & vbCrLf
        End If

        ' 期間確認
        If Me.rdbCustom.Checked Then
            ' An emptied period box leaves its picker at MinDate, which would pass the order check
            ' above, so empty text is checked separately.
            If Me.txtFromDate.Text.Length = 0 OrElse Me.txtToDate.Text.Length = 0 Then
                msg = msg & "●締めの期間を設定してください" & vbCrLf & vbCrLf

            End If
        End If

        Return msg

    End Function

    ''' <summary>
    ''' Closes the form without saving anything; creation writes only through btnCreateData_Click.
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
