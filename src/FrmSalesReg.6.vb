' This code saves, prints, copies, deletes and browses sales slips on the sales entry form. The
' header and detail rows are kept in the shared DsSales dataset, the current slip is tracked by
' sSalesNo, and the mode is tracked by iEditMode (1 for a new slip, any other value for a loaded
' one). Each handler that writes data first calls isReg for validation and then regData, which
' saves everything in one transaction and clears bChgFlg. The print handlers either build a
' one-row header on the fly or, for invoices, fill a separate DsPrtDemand dataset. The
' previous/next buttons change sSalesNo and iEditMode and then rerun the form's Load handler.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Net
Imports System.Data.SqlClient

Partial Public Class FrmSalesReg
    Inherits System.Windows.Forms.Form

#Region "変数"

#End Region

    '------------------------------------------------------------------------------------------------------------------------
    '   機能        :   売上データの登録
    '   処理説明    :   新規の売上データを登録する
    '   備考        :
    '
    '   終了時アクティブコントロール   :   なし
    '   終了時チェックボックス状態     :   なし
    '   終了時ボタン使用可否           :   なし
    '
    '
    Private Function regData() As Boolean

        Dim OdAdp As New DsSalesTableAdapters.Tbl_SalesTableAdapter
        Dim MstCusAdp As New DsMstCustomerTableAdapters.Mst_CustomerTableAdapter
        Dim DetailAdp As New DsSalesTableAdapters.Tbl_SalesDetailTableAdapter

        ' Every adapter that writes during this save is registered here before BeginTransaction.
        ' The customer adapter is added only when a new customer row will be inserted.
        Dim DTAdaptor As New ClsTableAdapterTransactor

        If chkNewCustomer.Checked = True Then
            DTAdaptor.AddTableAdapter(MstCusAdp)
        End If
        DTAdaptor.AddTableAdapter(OdAdp)
        DTAdaptor.AddTableAdapter(DetailAdp)

        ' A failed save puts this copy back, so rows that Update already accepted are sent again on
        ' the next try.
        Dim dsBackup As DataSet = Me.DsSales.Copy()

        Try
            DTAdaptor.BeginTransaction()

            ' The time is taken once so that the new customer's RegDate and the lookup at
            ' FillByNameDate use exactly the same value, and so that all rows written in this save
            ' share one timestamp.
            Dim dtNow As Date = Now

            Dim iCustomerCD As Integer
            If chkNewCustomer.Checked = True Then
                Dim DtMstCus As New DsMstCustomer.Mst_CustomerDataTable
                Dim DrMstCus As DsMstCustomer.Mst_CustomerRow

                DtMstCus.Clear()
                DrMstCus = DtMstCus.NewMst_CustomerRow
                DrMstCus.CustomerName = txtCustomerName.Text.Trim
                DrMstCus.CustomerNameKana = txtCustomerNameKana.Text.Trim
                DrMstCus.Honorific = cboCustomerMst_Honorific.Text
                DrMstCus.ZipCD = txtZipCD.Text.Trim
                DrMstCus.Address = txtAddress.Text.Trim
                DrMstCus.Building = txtBuilding.Text.Trim
                DrMstCus.Tel = txtTel.Text.Trim
                DrMstCus.Fax = txtFax.Text.Trim
                ' A new customer created from this screen always gets closing day 31, no copy
                ' printing, and not deleted.
                DrMstCus.ClosingDate = 31
                DrMstCus.CopyPrintFlg = False
                DrMstCus.DelFlg = False
                DrMstCus.RegDate = dtNow
                DrMstCus.RegMachine = Dns.GetHostName

                DtMstCus.AddMst_CustomerRow(DrMstCus)
                MstCusAdp.Update(DtMstCus)

                DtMstCus.Clear()
                ' The new customer's code is generated on insert, so it is read back by name plus
                ' the registration time. If no row matches, DtMstCus(0) throws, and the Catch
                ' block rolls the whole save back.
                MstCusAdp.FillByNameDate(DtMstCus, txtCustomerName.Text.Trim, dtNow)
                iCustomerCD = DtMstCus(0).CustomerCD
            Else
                ' When an existing customer is used, a non-numeric code makes CInt throw, which
                ' also goes to the rollback path.
                iCustomerCD = CInt(txtCustomerCD.Text)
            End If

            ' Mode 1 inserts a new header under a freshly issued number. Any other mode updates
            ' the header row already loaded at index 0.
            If iEditMode = 1 Then
                ' getNextSalesNo reads the current maximum over its own SqlConnection, not through
                ' the adapters registered with DTAdaptor.
                sSalesNo = getNextSalesNo()

                Dim drOdHead As DsSales.Tbl_SalesRow = Me.DsSales.Tbl_Sales.NewRow
                drOdHead.SalesNo = sSalesNo
                getTblSalesRow(drOdHead, iCustomerCD)
                drOdHead.EstimateNo = sEstimateNo
                drOdHead.RegDate = dtNow
                drOdHead.RegMachine = Dns.GetHostName
                Me.DsSales.Tbl_Sales.AddTbl_SalesRow(drOdHead)
                OdAdp.Update(Me.DsSales.Tbl_Sales)

                Dim DtOdHead As New DsSales.Tbl_SalesDataTable
                DtOdHead.Clear()
                ' The header is re-read by its number to confirm the insert. If zero rows come
                ' back, the exception rolls back the customer insert as well.
                Dim iFillCnt As Integer = OdAdp.FillBySalesNo(DtOdHead, sSalesNo)
                If iFillCnt = 0 Then
                    Throw New Exception("Tbl_Salesにデータが登録されていません。")
                End If

                '詳細データの伝票№、明細Ｎｏを更新
                Dim iIdx As Integer
                ' Detail rows are given the saved slip number and are numbered by position, so
                ' three rows become 1, 2 and 3.
                For iIdx = 0 To Me.DsSales.Tbl_SalesDetail.Count - 1
                    Me.DsSales.Tbl_SalesDetail(iIdx).SalesNo = DtOdHead(0).SalesNo
                    Me.DsSales.Tbl_SalesDetail(iIdx).DetailNo = iIdx + 1
                Next
                DetailAdp.Update(Me.DsSales.Tbl_SalesDetail)
            Else
                '既存の場合
                getTblSalesRow(Me.DsSales.Tbl_Sales(0), iCustomerCD)
                Me.DsSales.Tbl_Sales(0).ChgDate = dtNow
                Me.DsSales.Tbl_Sales(0).ChgMachine = Dns.GetHostName
                OdAdp.Update(Me.DsSales.Tbl_Sales)

                '詳細データの明細Ｎｏを更新
                Dim iIdx As Integer
                ' Rows marked Deleted are skipped because their fields cannot be assigned. Only
                ' live rows are numbered: for rows A, B (deleted) and C, A gets 1 and C gets 2.
                ' The deleted row is still passed to Update so it is removed.
                Dim iDetailNo As Integer = 0
                For iIdx = 0 To Me.DsSales.Tbl_SalesDetail.Count - 1
                    If Me.DsSales.Tbl_SalesDetail(iIdx).RowState <> DataRowState.Deleted Then
                        iDetailNo = iDetailNo + 1
                        Me.DsSales.Tbl_SalesDetail(iIdx).DetailNo = iDetailNo
                    End If
                Next
                DetailAdp.Update(Me.DsSales.Tbl_SalesDetail)
            End If

            ' The commit happens only after the header and detail updates have both succeeded.
            ' Only then is the change flag cleared and True returned.
            DTAdaptor.Commit()
            MsgBox("登録が終了しました。", MsgBoxStyle.OkOnly, "登録")

            Me.bChgFlg = False
            regData = True

        Catch ex As Exception
            DTAdaptor.Rollback()
            ' The dataset is cleared before the merge so that numbers assigned during the failed
            ' attempt are replaced by the backup values, not combined with them.
            Me.DsSales.Clear()
            Me.DsSales.Merge(dsBackup)
            MsgBox("登録に失敗しました。" & vbCrLf & vbCrLf & ex.ToString, MsgBoxStyle.OkOnly, "登録")

            regData = False
        End Try

    End Function

    '------------------------------------------------------------------------------------------------------------------------
    '機能：売上データの項目に画面の入力内容をセットする
    '引数：rowSales：売上データ
    '　　　iCustomerCD：顧客CD
    '備考：
    '------------------------------------------------------------------------------------------------------------------------
    Private Sub getTblSalesRow(ByRef rowSales As DsSales.Tbl_SalesRow, ByVal iCustomerCD As Integer)

        ' DateTime.Parse throws on text that is not a date. Callers run isReg before this method
        ' in every save path shown.
        rowSales.SalesDate = DateTime.Parse(txtSalesDate.Text)
        rowSales.Subject = txtSubject.Text.Trim
        rowSales.CustomerCD = iCustomerCD
        rowSales.ContactFor = txtContactFor.Text.Trim
        rowSales.Honorific = cboHonorific.Text
        rowSales.TaxRate = txtTaxRate.Text
        rowSales.StaffCD = CInt(cboStaff.SelectedValue)
        rowSales.Note = txtNote.Text.Trim
        rowSales.TotalPrintFlg = chkTotalPrintFlg.Checked

        ' A blank amount is stored as 0. Otherwise the commas are removed before conversion, so
        ' "1,234,500" becomes 1234500. The same rule applies to the price, tax and total fields
        ' below.
        If txtCost.Text.Trim = "" Then
            rowSales.Cost = 0
        Else
            rowSales.Cost = CLng(txtCost.Text.Trim.Replace(",", ""))
        End If

        If txtPrice.Text.Trim = "" Then
            rowSales.Price = 0
        Else
            rowSales.Price = CLng(txtPrice.Text.Trim.Replace(",", ""))
        End If

        If txtTax.Text.Trim = "" Then
            rowSales.Tax = 0
        Else
            rowSales.Tax = CLng(txtTax.Text.Trim.Replace(",", ""))
        End If

        If txtTotalPrice.Text.Trim = "" Then
            rowSales.TotalPrice = 0
        Else
            rowSales.TotalPrice = CLng(txtTotalPrice.Text.Trim.Replace(",", ""))
        End If

    End Sub

    '------------------------------------------------------------------------------------------------------------------------
    '機能：新しい売上伝票NOを返す
    '引数：
    '備考：
    '------------------------------------------------------------------------------------------------------------------------
    Private Function getNextSalesNo() As String

        ' The prefix is the two-digit year, zero padded, so a year ending in 7 gives "07".
        Dim sYear As String = (Year(Now) Mod 100).ToString.PadLeft(2, "0"c)

        Using sqlConnection1 As New SqlConnection(My.Settings.DBConnectionString)

            sqlConnection1.Open()

            Dim sqlCmd As SqlCommand
            Dim SqlDr As SqlDataReader

            Dim sSQL As String = _
                "SELECT MAX(SalesNo) MAX_SalesNo " _
                & "FROM Tbl_Sales " _
                & "WHERE SalesNo LIKE @SalesNoPrefix"

            sqlCmd = New SqlCommand(sSQL, sqlConnection1)
            ' The LIKE pattern "07%" limits MAX to numbers issued under the current year prefix.
            sqlCmd.Parameters.AddWithValue("@SalesNoPrefix", sYear & "%")
            SqlDr = sqlCmd.ExecuteReader()

            Dim iMax As Integer
            If SqlDr.Read Then
                '既にデータがある場合
                If IsDBNull(SqlDr("MAX_SalesNo")) = False Then
                    ' Substring(2) removes the year prefix. For example, "070057" gives 57, and
                    ' the next number becomes "070058".
                    iMax = CInt(SqlDr("MAX_SalesNo").ToString.Substring(2))
                Else
                    iMax = 0
                End If
            Else
                '１件もデータがない場合
                iMax = 0
            End If

            SqlDr.Close()
            sqlConnection1.Close()

            ' Each year prefix allows at most 9999 slips, because the sequence part is four
            ' digits.
            If iMax = 9999 Then
                Throw New Exception("売上番号が上限に達しています。")
            End If

            getNextSalesNo = sYear & (iMax + 1).ToString.PadLeft(4, "0"c)
        End Using

    End Function

    '------------------------------------------------------------------------------------------------------------------------
    '   機能        :   イメージ表示ボタンクリック
    '   処理説明    :   入力中の内容で売上伝票を仮印刷する
    '   備考        :
    '
    '   終了時アクティブコントロール   :   なし
    '   終了時チェックボックス状態     :   なし
    '   終了時ボタン使用可否           :   なし
    '
    '
    Private Sub btnShowImage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnShowImage.Click

        ' The preview is built in a throwaway table and is never saved. When no customer code has
        ' been entered, customer 0 is used.
        Dim iCustomerCD As Integer
        Dim RowSales As DsSales.Tbl_SalesRow
        Dim SalesDt As New DsSales.Tbl_SalesDataTable
        Dim sMsg As String
        sMsg = isReg()
        If sMsg.Length > 0 Then
            MsgBox(sMsg, MsgBoxStyle.OkOnly, "データチェック")
            Exit Sub
        End If

        If txtCustomerCD.Text.Length > 0 Then
            iCustomerCD = CInt(txtCustomerCD.Text)
        Else
            iCustomerCD = 0
        End If

        RowSales = SalesDt.NewRow
        RowSales.SalesNo = sSalesNo
        getTblSalesRow(RowSales, iCustomerCD)
        RowSales.EstimateNo = sEstimateNo
        RowSales.RegDate = Now.Date
        RowSales.RegMachine = Dns.GetHostName
        SalesDt.AddTbl_SalesRow(RowSales)

        Dim PrtInvoice As New ClsPrtInvoice
        ' The third argument is the label printed on the slip: "(仮)" here for the provisional
        ' print, and an empty string for the final print below.
        PrtInvoice.prtInvoice(SalesDt, Me.DsSales.Tbl_SalesDetail, "(仮)")

    End Sub

    '------------------------------------------------------------------------------------------------------------------------
    '   機能        :   売上伝票印刷ボタンクリック
    '   処理説明    :   表示中の売上伝票を印刷する
    '   備考        :
    '
    '   終了時アクティブコントロール   :   なし
    '   終了時チェックボックス状態     :   なし
    '   終了時ボタン使用可否           :   なし
    '
    '
    Private Sub btnPrintInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintInvoice.Click

        ' A slip with unsaved changes must be validated and saved before the final print. If the
        ' user cancels, nothing is printed.
        If Me.bChgFlg Then
            If MsgBox("売上伝票の内容が変更されています。" & vbCrLf & vbCrLf _
                & "登録しますか？", MsgBoxStyle.OkCancel, "売上伝票登録") = MsgBoxResult.Cancel Then
                Exit Sub
            Else
                Dim sMsg As String
                sMsg = isReg()
                If sMsg.Length > 0 Then
                    MsgBox(sMsg, MsgBoxStyle.OkOnly, "登録")
                    Exit Sub
                End If

                If regData() = False Then
                    Exit Sub
                End If
                Me.bChgFlg = False
            End If
        End If

        Dim PrtInvoice As New ClsPrtInvoice
        PrtInvoice.prtInvoice(Me.DsSales.Tbl_Sales, Me.DsSales.Tbl_SalesDetail, "")

    End Sub

    '------------------------------------------------------------------------------------------------------------------------
    '   機能        :   請求書印刷ボタンクリック
    '   処理説明    :   表示中の売上伝票の請求書を印刷する
    '   備考        :
    '
    '   終了時アクティブコントロール   :   なし
    '   終了時チェックボックス状態     :   なし
    '   終了時ボタン使用可否           :   なし
    '
    '
    Private Sub btnPrintDemand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintDemand.Click
        ' Invoices are built from saved database rows, so any pending edits are saved first.
        ' regData clears bChgFlg on success.
        If Me.bChgFlg Then
            If MsgBox("内容が変更されています。" _
                & vbCrLf & "請求書印刷は登録後印刷可能です。" _
                & vbCrLf & vbCrLf & "登録しますか？", MsgBoxStyle.OkCancel, "データ登録") = MsgBoxResult.Cancel Then
                Exit Sub
            Else
                Dim sMsg As String
                sMsg = isReg()
                If sMsg.Length > 0 Then
                    MsgBox(sMsg, MsgBoxStyle.OkOnly, "登録")
                    Exit Sub
                End If

                If regData() = False Then
                    Exit Sub
                End If
            End If
        End If

        ' The user confirms that this invoice ignores closing processing and that amounts for all
        ' other slips print as 0.
        If MsgBox("売上登録画面から印刷する請求書は締処理に関係なく出力されます。" _
            & vbCrLf & vbCrLf & "その為、現在表示している売上伝票以外の金額は全て0円として出力されます。" _
            & vbCrLf & vbCrLf & "請求書を発行しますか？", MsgBoxStyle.YesNo, "請求書印刷") = MsgBoxResult.No Then
            Exit Sub
        End If

        Dim DsPrtDemand As DsPrtDemand = makeDemandData()

        Dim prtFrm As New FrmPreview("請求書", DsPrtDemand, "")
        prtFrm.ShowDialog()
        prtFrm.Dispose()

    End Sub

    ''' <summary>
    ''' The invoice print dataset is built from the database by slip number, together with the
    ''' customer, maker, bank and company data the report uses.
    ''' </summary>
    Private Function makeDemandData() As DsPrtDemand

        Dim DsPrtDemand As New DsPrtDemand

        '請求データ作成
        Dim DaDemand As New DsPrtDemandTableAdapters.Tbl_DemandTableAdapter
        Dim DaDetail As New DsPrtDemandTableAdapters.Tbl_SalesDetailTableAdapter
        ' Turning off ClearBeforeFill lets the second FillBySalesNo append the "(控)" copy rows to
        ' Tbl_Demand instead of replacing the first set.
        DaDemand.ClearBeforeFill = False
        DaDetail.ClearBeforeFill = False

        '請求書データ作成
        DaDemand.FillBySalesNo(DsPrtDemand.Tbl_Demand, "", sSalesNo)

        '控え出力対象なら
        Dim DtMstCustomer As New DsMstCustomer.Mst_CustomerDataTable
        Dim DaMstCustomer As New DsMstCustomerTableAdapters.Mst_CustomerTableAdapter
        ' The customer's CopyPrintFlg decides whether a second, copy set of invoice rows is added.
        ' If the customer code has no row, DtMstCustomer(0) throws.
        DaMstCustomer.FillByCustomerCD(DtMstCustomer, CInt(txtCustomerCD.Text))
        If DtMstCustomer(0).CopyPrintFlg Then
            DaDemand.FillBySalesNo(DsPrtDemand.Tbl_Demand, "(控)", sSalesNo)
        End If

        ' The first seven characters of the sales date text are passed, which is the year and
        ' month when the text is in yyyy/MM/dd form. Text shorter than seven characters makes
        ' Substring throw.
        DaDetail.FillBySalesNo(DsPrtDemand.Tbl_SalesDetail, txtSalesDate.Text.Substring(0, 7), sSalesNo)

        '顧客マスタ作成
        Dim daCustomer As New DsPrtDemandTableAdapters.Mst_CustomerTableAdapter
        ' The full customer and maker masters are loaded. Only banks not flagged as deleted are
        ' loaded.
        daCustomer.Fill(DsPrtDemand.Mst_Customer)

        '取引先マスタ作成
        Dim daMaker As New DsPrtDemandTableAdapters.Mst_MakerTableAdapter
        daMaker.Fill(DsPrtDemand.Mst_Maker)

        '銀行マスタ作成
        Dim daBank As New DsPrtDemandTableAdapters.Mst_BankTableAdapter
        daBank.FillByDelFlg(DsPrtDemand.Mst_Bank, False)

        '自社情報作成
        Dim RowCompany As DsPrtDemand.CorporateInfRow

        ' Company details come from stored property values, and exactly one row is added for the
        ' report.
        RowCompany = DsPrtDemand.CorporateInf.NewRow
        RowCompany.ZipCD = ModProperty.getPropertyValue("CorporationZipCD")
        RowCompany.Address = ModProperty.getPropertyValue("CorporationAddress")
        RowCompany.Building = ModProperty.getPropertyValue("CorporationBuilding")
        RowCompany.CorporateName = ModProperty.getPropertyValue("CorporationName")
        RowCompany.Tel = ModProperty.getPropertyValue("CorporationTel")
        RowCompany.Fax = ModProperty.getPropertyValue("CorporationFax")

        DsPrtDemand.CorporateInf.AddCorporateInfRow(RowCompany)

        Return DsPrtDemand

    End Function

    '------------------------------------------------------------------------------------------------------------------------
    '   機能        :   売上データ削除ボタンクリック
    '   処理説明    :   売上データテーブルに削除日と削除者をセットする
    '   備考        :
    '
    '   終了時アクティブコントロール   :   なし
    '   終了時チェックボックス状態     :   なし
    '   終了時ボタン使用可否           :   なし
    '
    '
    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click

        ' Deletion only stamps DelDate and DelMachine on the loaded header, and the row is written
        ' as an update. The detail rows are left as they are.
        If MsgBox("売上伝票を削除しても良いですか？", MsgBoxStyle.OkCancel, "売上伝票削除") = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        Me.DsSales.Tbl_Sales(0).DelDate = Now
        Me.DsSales.Tbl_Sales(0).DelMachine = Dns.GetHostName

        Dim OdAdp As New DsSalesTableAdapters.Tbl_SalesTableAdapter
        Try
            OdAdp.Update(Me.DsSales.Tbl_Sales)
        Catch ex As Exception
            MsgBox("削除に失敗しました。" & vbCrLf & vbCrLf & ex.ToString, MsgBoxStyle.OkOnly, "伝票削除")
        End Try

        allClear()

    End Sub

    '------------------------------------------------------------------------------------------------------------------------
    '   機能        :   売上データコピーボタンクリック
    '   処理説明    :   売上データテーブルの内容を消し、新規データを作成
    '   備考        :
    '
    '   終了時アクティブコントロール   :   なし
    '   終了時チェックボックス状態     :   なし
    '   終了時ボタン使用可否           :   なし
    '
    '
    Private Sub btnCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCopy.Click

        If MsgBox("内容をコピーして新しい売上伝票を作成します。" _
            & vbCrLf & vbCrLf & "よろしいですか？" _
            , MsgBoxStyle.OkCancel, "伝票コピー") = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        If Me.bChgFlg Then
            If MsgBox("売上伝票の内容が変更されています。" & vbCrLf & vbCrLf _
                & "登録しますか？", MsgBoxStyle.OkCancel, "売上伝票登録") = MsgBoxResult.Cancel Then
                Exit Sub
            Else
                Dim sMsg As String
                sMsg = isReg()
                If sMsg.Length > 0 Then
                    MsgBox(sMsg, MsgBoxStyle.OkOnly, "登録")
                    Exit Sub
                End If

                If regData() = False Then
                    Exit Sub
                End If
            End If
        End If

        'ヘッダ部
        Me.iEditMode = 1
        ' Switching to mode 1 and clearing the header makes the next regData insert a new slip.
        Me.DsSales.Tbl_Sales.Clear()

        Me.sSalesNo = (Year(Now) Mod 100).ToString.PadLeft(2, "0"c) & "0000"   '売上伝票№は登録時に採番するため、一旦空№セット
        Me.txtSalesNo.Text = ""
        Me.sEstimateNo = ""

        '詳細部
        Dim dtOrgOrderDetail As New DsSales.Tbl_SalesDetailDataTable
        ' The details are copied aside before the table is cleared. They are then rebuilt as newly
        ' added rows, so that regData inserts them instead of updating the original slip's lines.
        dtOrgOrderDetail = Me.DsSales.Tbl_SalesDetail.Copy
        Me.DsSales.Tbl_SalesDetail.Clear()

        '削除済みレコードを除き、明細番号を採番し直し
        Dim iDetailNo As Integer = 0
        ' Deleted rows are left out and the remaining rows are renumbered from 1, using the same
        ' rule as in regData.
        For iIdx As Integer = 0 To dtOrgOrderDetail.Count - 1
            If dtOrgOrderDetail(iIdx).RowState <> DataRowState.Deleted Then
                iDetailNo = iDetailNo + 1

                Dim drNewSalesDetail As DsSales.Tbl_SalesDetailRow
                drNewSalesDetail = Me.DsSales.Tbl_SalesDetail.NewRow
                drNewSalesDetail.SalesNo = sSalesNo
                drNewSalesDetail.DetailNo = iDetailNo
                ' Nullable columns are copied only when they hold a value, because reading a null
                ' column through a typed row property throws.
                If dtOrgOrderDetail(iIdx).IsProductCategoryCDNull = False Then drNewSalesDetail.ProductCategoryCD = dtOrgOrderDetail(iIdx).ProductCategoryCD
                If dtOrgOrderDetail(iIdx).IsProductCDNull = False Then drNewSalesDetail.ProductCD = dtOrgOrderDetail(iIdx).ProductCD
                drNewSalesDetail.ProductName = dtOrgOrderDetail(iIdx).ProductName
                drNewSalesDetail.Type = dtOrgOrderDetail(iIdx).Type
                If dtOrgOrderDetail(iIdx).IsMakerCDNull = False Then drNewSalesDetail.MakerCD = dtOrgOrderDetail(iIdx).MakerCD
                If dtOrgOrderDetail(iIdx).IsSuuNull = False Then drNewSalesDetail.Suu = dtOrgOrderDetail(iIdx).Suu
                drNewSalesDetail.Unit = dtOrgOrderDetail(iIdx).Unit
                If dtOrgOrderDetail(iIdx).IsUnitCostPriceNull = False Then drNewSalesDetail.UnitCostPrice = dtOrgOrderDetail(iIdx).UnitCostPrice
                drNewSalesDetail.CostPrice = dtOrgOrderDetail(iIdx).CostPrice
                If dtOrgOrderDetail(iIdx).IsUnitPriceNull = False Then drNewSalesDetail.UnitPrice = dtOrgOrderDetail(iIdx).UnitPrice
                If dtOrgOrderDetail(iIdx).IsPriceNull = False Then drNewSalesDetail.Price = dtOrgOrderDetail(iIdx).Price
                drNewSalesDetail.Note = dtOrgOrderDetail(iIdx).Note
                drNewSalesDetail.InternalComment = dtOrgOrderDetail(iIdx).InternalComment
                ' Registration date and machine are taken from the original lines, not from the
                ' time of the copy.
                drNewSalesDetail.RegDate = dtOrgOrderDetail(iIdx).RegDate
                drNewSalesDetail.RegMachine = dtOrgOrderDetail(iIdx).RegMachine
                Me.DsSales.Tbl_SalesDetail.AddTbl_SalesDetailRow(drNewSalesDetail)
            End If
        Next

        ' Print, delete and copy stay disabled because the copied slip does not exist in the
        ' database until it is saved.
        btnPrintInvoice.Enabled = False
        btnPrintDemand.Enabled = False
        btnDel.Enabled = False
        btnCopy.Enabled = False

        setJumpDocumentButton()

        bChgFlg = False

        MsgBox("コピー完了しました。", MsgBoxStyle.OkOnly, "伝票コピー")

        Exit Sub

    End Sub

    ''' <summary>
    ''' The local sSalesNo hides the form field. The field is read explicitly as Me.sSalesNo.
    ''' </summary>
    Private Sub setJumpDocumentButton()

        Dim SalesQueryAdp As New DsSalesTableAdapters.SalesQueryAdapter
        Dim sSalesNo As String

        ' In new mode there is no current number yet, so "999999" is passed. The next-slip button
        ' is disabled in this mode and always enabled for a loaded slip.
        If Me.iEditMode = 1 Then
            '新規入力であれば最後の売上伝票を取得
            sSalesNo = SalesQueryAdp.getMaxSalesNo("999999")

            '前の伝票があればボタンを有効にする
            If IsNothing(sSalesNo) Then
                Me.btnPrvDoc.Enabled = False
            Else
                Me.btnPrvDoc.Enabled = True
            End If

            Me.btnAftDoc.Enabled = False

        Else
            '次／前伝票No.の取得
            sSalesNo = SalesQueryAdp.getMaxSalesNo(Me.sSalesNo)

            '前の伝票があればボタンを有効にする
            If IsNothing(sSalesNo) Then
                Me.btnPrvDoc.Enabled = False
            Else
                Me.btnPrvDoc.Enabled = True
            End If

            Me.btnAftDoc.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Choosing No discards the unsaved changes and moves on. Cancel stays on the current slip, and
    ''' a validation or save failure also stays.
    ''' </summary>
    Private Sub btnPrvDoc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrvDoc.Click

        Dim SalesQueryAdp As New DsSalesTableAdapters.SalesQueryAdapter
        Dim Result As MsgBoxResult
        Dim sNo As String

        If Me.bChgFlg = True Then
            Result = MsgBox("売上伝票の内容が変更されています。" & vbCrLf & vbCrLf _
                & "登録しますか？", MsgBoxStyle.YesNoCancel, "売上伝票登録")
            If Result = MsgBoxResult.Cancel Then
                Exit Sub
            ElseIf Result = MsgBoxResult.Yes Then
                Dim sMsg As String
                sMsg = isReg()
                If sMsg.Length > 0 Then
                    MsgBox(sMsg, MsgBoxStyle.OkOnly, "登録")
                    Exit Sub
                End If

                If Me.regData = False Then
                    Exit Sub
                End If
            End If
        End If

        ' The same lookup rule as setJumpDocumentButton is used: "999999" in new mode, the current
        ' number otherwise.
        If Me.iEditMode = 1 Then
            sNo = SalesQueryAdp.getMaxSalesNo("999999")
        Else
            sNo = SalesQueryAdp.getMaxSalesNo(Me.sSalesNo)
        End If

        ' The target is always loaded as an existing slip, with the header cleared so the Load
        ' handler starts from an empty table.
        Me.iEditMode = 2
        Me.DsSales.Tbl_Sales.Clear()

        Me.sSalesNo = sNo

        ' The Load handler is rerun with Nothing arguments after the mode and number have been
        ' set.
        FrmSalesReg_Load(Nothing, Nothing)

        Exit Sub

    End Sub

    Private Sub btnAftDoc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAftDoc.Click

        Dim SalesQueryAdp As New DsSalesTableAdapters.SalesQueryAdapter
        Dim Result As MsgBoxResult
        Dim sNo As String

        If Me.bChgFlg = True Then
            Result = MsgBox("売上伝票の内容が変更されています。" & vbCrLf & vbCrLf _
                & "登録しますか？", MsgBoxStyle.YesNoCancel, "売上伝票登録")
            If Result = MsgBoxResult.Cancel Then
                Exit Sub
            ElseIf Result = MsgBoxResult.Yes Then
                Dim sMsg As String
                sMsg = isReg()
                If sMsg.Length > 0 Then
                    MsgBox(sMsg, MsgBoxStyle.OkOnly, "登録")
                    Exit Sub
                End If

                If Me.regData = False Then
                    Exit Sub
                End If
            End If
        End If

        ' When getMinSalesNo returns Nothing there is no later slip, so allClear runs instead of
        ' setting a number, and the Load handler still runs afterwards.
        sNo = SalesQueryAdp.getMinSalesNo(Me.sSalesNo)

        If IsNothing(sNo) = False Then
            Me.iEditMode = 2
            Me.DsSales.Tbl_Sales.Clear()

            Me.sSalesNo = sNo
        Else
            allClear()
        End If

        FrmSalesReg_Load(Nothing, Nothing)

        Exit Sub

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Close()

    End Sub

    Private Sub FrmSalesReg_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Moving focus off the control being edited lets its leave and validation handlers run
        ' before bChgFlg is read.
        btnClose.Focus()

        If Me.bChgFlg Then
            Select Case MsgBox("売上伝票の内容が変更されています。" & vbCrLf & vbCrLf _
                & "登録しますか？", MsgBoxStyle.YesNoCancel, "売上伝票登録")
                ' Choosing Yes keeps the form open if validation or saving fails. No closes
                ' without saving, and Cancel keeps the form open.
                Case MsgBoxResult.Yes
                    Dim sMsg As String
                    sMsg = isReg()
                    If sMsg.Length > 0 Then
                        MsgBox(sMsg, MsgBoxStyle.OkOnly, "登録")
                        e.Cancel = True
                    ElseIf regData() = False Then
                        e.Cancel = True
                    End If
                Case MsgBoxResult.Cancel
                    e.Cancel = True
            End Select
        End If

    End Sub

End Class
