' Keeps an estimate (a header row and its detail rows in DsEstimate) in step with the screen, and
' tracks unsaved edits in bChgFlg, which each edit handler sets. Every save path runs the same
' steps: isReg lists any missing required inputs, then regData writes everything in one
' transaction through ClsTableAdapterTransactor. That covers an optional new customer, the header
' and the details, and the dataset is restored if any step fails. iEditMode 1 marks a new
' estimate, which gets its number from getNextEstimateNo when it is saved; other modes edit the
' loaded row Tbl_Estimate(0). Print, copy, previous/next navigation and closing all ask to save
' when bChgFlg is set. Navigation reloads the screen by setting sEstimateNo and iEditMode and then
' calling FrmEstimateReg_Load.
Partial Public Class FrmEstimateReg
    Inherits System.Windows.Forms.Form

#Region "変数"

#End Region

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   得意先CD</summary>
    '''-----------------------------------------------------------------------------
    Private Sub txtCustomerCD_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtCustomerCD.Validating

        ' A new adapter and table are made on each validation. The filled table is only used to
        ' test whether the code exists.
        Dim adapMstCustomer As New DsMstCustomerTableAdapters.Mst_CustomerTableAdapter   ' 得意先マスタアダプタ
        Dim dtMstCustomer As New DsMstCustomer.Mst_CustomerDataTable                     ' 得意先マスタデータテーブル

        ' 変更のない見積書では得意先CDを確かめ直さない。得意先情報の書き直しや新規得意先への切替えで
        ' 変更ありとなり、閉じるだけで登録を聞いてしまう（Mono は閉じるときに全入力欄を検証する）
        If Not bChgFlg Then Exit Sub

        ' A blank code is not treated as an error. It switches the screen to new-customer mode, as
        ' shown at the end of this If.
        If txtCustomerCD.Text.Trim.Length > 0 Then
            ' Non-numeric text is stopped here, so the CInt in the lookup only ever sees text that
            ' isInt32 accepted.
            If isInt32(txtCustomerCD.Text) Then

                ' 得意先が存在するかチェック
                adapMstCustomer.FillByCustomerCD(dtMstCustomer, CInt(txtCustomerCD.Text.Trim))

                ' Any matching row counts as found. The screen is then filled from the trimmed
                ' code rather than from the row read here.
                If dtMstCustomer.Count > 0 Then
                    showCustomerInfo(txtCustomerCD.Text.Trim)
                Else
                    MsgBox("入力した得意先CDの得意先が見つかりません。", MsgBoxStyle.OkOnly, "得意先CD入力")
                    ' Cancelling Validating keeps focus in the code box, so the user cannot leave
                    ' it while it holds an unknown code.
                    e.Cancel = True
                End If

            Else
                MsgBox("得意先CDには数字を入力してください。", MsgBoxStyle.OkOnly, "得意先CD入力")
                e.Cancel = True
            End If

        Else
            ' With no code, isReg asks for a customer name instead of a code, and regData creates
            ' a new customer master row.
            chkNewCustomer.Checked = True
        End If

    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   得意先名</summary>
    '''-----------------------------------------------------------------------------
    Private Sub txtCustomerName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCustomerName.TextChanged
        ' Each edit handler only raises bChgFlg. In this file it is read by customer validation,
        ' printing, copying, navigation and closing, and it is cleared after the save-then-print
        ' path and after a copy.
        bChgFlg = True
    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   御見積担当名</summary>
    '''-----------------------------------------------------------------------------
    Private Sub txtContactFor_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtContactFor.TextChanged
        bChgFlg = True
    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   敬称</summary>
    '''-----------------------------------------------------------------------------
    Private Sub cboHonorific_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboHonorific.TextChanged
        bChgFlg = True
    End Sub

#Region "属性"

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   消費税</summary>
    '''-----------------------------------------------------------------------------
    Private Sub txtTaxRate_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTaxRate.Validating

        ' An empty rate passes validation here. isReg rejects it later, when the user tries to
        ' save.
        If txtTaxRate.Text.Trim.Length > 0 Then
            If isDbl(txtTaxRate.Text) Then

                ' 消費税率の範囲（0以上1未満）をチェック
                If CDbl(txtTaxRate.Text) >= 0 AndAlso CDbl(txtTaxRate.Text) < 1 Then
                    ' The rate is a fraction, so 0.1 is accepted and 10 is rejected. Accepted text
                    ' is rewritten with three decimals, e.g. "0.08" becomes "0.080". Assigning
                    ' Text fires txtTaxRate_TextChanged again, which marks the form changed and
                    ' recalculates the prices.
                    txtTaxRate.Text = CDbl(txtTaxRate.Text).ToString("0.000")
                Else
                    MsgBox("消費税率は0以上、1未満の値を設定してください。", MsgBoxStyle.OkOnly, "消費税率")
                    ' Cancelling keeps focus in the box until the rate is in range or cleared.
                    e.Cancel = True
                End If

            Else
                MsgBox("消費税率には0以上、1未満の数字を入力してください。", MsgBoxStyle.OkOnly, "消費税率")
                e.Cancel = True
            End If
        End If

    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   消費税</summary>
    '''-----------------------------------------------------------------------------
    Private Sub txtTaxRate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTaxRate.TextChanged
        ' This also runs when Validating reformats the rate, so merely reformatting a rate counts
        ' as an edit.
        bChgFlg = True
        ' An empty or partly typed rate skips the price calculation. Validating accepts an empty
        ' rate, and isReg rejects it at save.
        If txtTaxRate.Text.Length > 0 AndAlso isDbl(txtTaxRate.Text) Then
            ' calcPrice runs only on text that isDbl accepts. The range check happens later, in
            ' Validating.
            calcPrice()
        End If
    End Sub

#End Region

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   納期</summary>
    '''-----------------------------------------------------------------------------
    Private Sub txtDeliveryDate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDeliveryDate.TextChanged
        bChgFlg = True
    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   納品場所</summary>
    '''-----------------------------------------------------------------------------
    Private Sub txtDeliveryPlace_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtDeliveryPlace.TextChanged
        bChgFlg = True
    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   支払方法</summary>
    '''-----------------------------------------------------------------------------
    Private Sub txtPaymentWay_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPaymentWay.TextChanged
        bChgFlg = True
    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   有効期限日数 </summary>
    '''-----------------------------------------------------------------------------
    Private Sub txtEffectiveDate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEffectiveDate.TextChanged
        bChgFlg = True
    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   担当者</summary>
    '''-----------------------------------------------------------------------------
    Private Sub cboStaff_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStaff.SelectedIndexChanged
        ' A change of selected staff member counts as an edit, just as typing does in the text
        ' boxes.
        bChgFlg = True
    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   備考</summary>
    '''-----------------------------------------------------------------------------
    Private Sub txtNote_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNote.TextChanged
        bChgFlg = True
    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   合計印刷フラグ</summary>
    '''-----------------------------------------------------------------------------
    Private Sub chkTotalPrintFlg_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTotalPrintFlg.CheckedChanged
        ' Toggling the checkbox is tracked too, because regData stores it in TotalPrintFlg.
        bChgFlg = True
    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   登録ボタン</summary>
    '''-----------------------------------------------------------------------------
    Private Sub btnRegist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegist.Click

        Dim sMsg As String                        ' 入力チェックエラーメッセージ
        Dim oPrtEstimate As ClsPrtEstimate        ' 見積書印刷クラス

        ' isReg returns an empty string when every required input is present; otherwise it returns
        ' all the messages joined together.
        sMsg = isReg()                            ' 必須チェック
        If sMsg.Length > 0 Then
            MsgBox(sMsg, MsgBoxStyle.OkOnly, "登録")
            Exit Sub
        End If

        ' regData shows its own success or failure message, so a failure here just stops without
        ' clearing the screen.
        If regData() = False Then
            Exit Sub
        End If

        ' Only in mode 2 (an existing estimate that was edited) is the user asked whether to
        ' print; every other mode prints straight after saving.
        If iEditMode = 2 Then
            If MsgBox("見積書を印刷しますか？", MsgBoxStyle.YesNo, "見積書印刷") = MsgBoxResult.Yes Then

                ' 見積書印刷
                oPrtEstimate = New ClsPrtEstimate
                ' Printing reads DsEstimate itself, which after regData holds the saved header and
                ' the numbered details. The empty third argument is the title suffix that the
                ' preview sets to "(仮)".
                oPrtEstimate.prtEstimate(DsEstimate.Tbl_Estimate, DsEstimate.Tbl_EstimateDetail, "")

            End If
        Else

            ' 見積書印刷
            oPrtEstimate = New ClsPrtEstimate
            oPrtEstimate.prtEstimate(DsEstimate.Tbl_Estimate, DsEstimate.Tbl_EstimateDetail, "")

        End If

        ' The screen is cleared after every successful save, whether or not anything was printed.
        clear()

    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   見積書作成ボタン</summary>
    '''-----------------------------------------------------------------------------
    Private Sub btnShowImage_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnShowImage.Click

        Dim iCustomerCD As Int32                                      ' 得意先CD
        Dim oPrtEstimate As ClsPrtEstimate                            ' 見積書印刷クラス
        Dim dtTmpEstimate As New DsEstimate.Tbl_EstimateDataTable     ' 見積書データテーブル
        Dim rowTmpEstimate As DsEstimate.Tbl_EstimateRow              ' 見積書行
        Dim sMsg As String                                            ' 入力チェックエラーメッセージ

        ' These are the same checks as saving, so the date, tax rate and staff that
        ' getTblEstimateRow converts are at least present.
        sMsg = isReg()                            ' 必須チェック
        If sMsg.Length > 0 Then
            MsgBox(sMsg, MsgBoxStyle.OkOnly, "データチェック")
            Exit Sub
        End If

        ' A blank code (new customer) is printed with customer code 0, because no customer row
        ' exists yet.
        If txtCustomerCD.Text.Length > 0 Then
            iCustomerCD = CInt(txtCustomerCD.Text)
        Else
            iCustomerCD = 0
        End If
        ' The header row goes into a separate table, so the preview never adds a row to
        ' DsEstimate. It carries whatever number sEstimateNo currently holds.
        rowTmpEstimate = dtTmpEstimate.NewRow
        rowTmpEstimate.EstimateNo = sEstimateNo                       ' 見積書データ作成
        getTblEstimateRow(rowTmpEstimate, iCustomerCD)                ' 見積書データ取得
        rowTmpEstimate.RegDate = Now()                                ' 登録日時
        rowTmpEstimate.RegMachine = System.Net.Dns.GetHostName        ' 登録マシン
        dtTmpEstimate.AddTbl_EstimateRow(rowTmpEstimate)
        oPrtEstimate = New ClsPrtEstimate
        ' Details come straight from DsEstimate, including edits that have not been saved, and
        ' "(仮)" is passed as the title suffix.
        oPrtEstimate.prtEstimate(dtTmpEstimate, DsEstimate.Tbl_EstimateDetail, "(仮)")

    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   見積書印刷ボタン</summary>
    '''-----------------------------------------------------------------------------
    Private Sub btnPrintEstimate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrintEstimate.Click

        Dim oPrtEstimate As ClsPrtEstimate     ' 見積書印刷クラス

        ' When there are unsaved changes, OK saves and then prints and Cancel aborts. Without
        ' changes, the dataset is printed as it is.
        If bChgFlg Then
            ' ユーザーによる画面の変更があった場合
            If MsgBox("見積書の内容が変更されています。" & vbCrLf & vbCrLf & _
                      "登録しますか？", MsgBoxStyle.OkCancel, "見積書登録") = MsgBoxResult.Cancel Then
                Exit Sub
            Else

                Dim sMsg As String                        ' 入力チェックエラーメッセージ

                sMsg = isReg()                            ' 必須チェック
                If sMsg.Length > 0 Then
                    MsgBox(sMsg, MsgBoxStyle.OkOnly, "登録")
                    Exit Sub
                End If

                If regData() = False Then
                    Exit Sub
                End If

            End If

            ' Cleared only after a successful save, so closing or navigating afterwards won't
            ' prompt again. Unlike the register button, this handler leaves the estimate on
            ' screen.
            bChgFlg = False
        End If

        ' 見積書印刷
        oPrtEstimate = New ClsPrtEstimate
        oPrtEstimate.prtEstimate(DsEstimate.Tbl_Estimate, DsEstimate.Tbl_EstimateDetail, "")

    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   必須チェック</summary>
    '''-----------------------------------------------------------------------------
    Private Function isReg() As String

        ' Each missing item appends its own line followed by a blank line, so the user sees every
        ' problem in one message box.
        isReg = ""

        If txtEstimateDate.Text.Trim.Length = 0 Then
            isReg = isReg & "●見積日を入力してください" & vbCrLf & vbCrLf
        End If
        If txtSubject.Text.Trim.Length = 0 Then
            isReg = isReg & "●要件を入力してください" & vbCrLf & vbCrLf
        End If

        ' The customer requirement depends on the mode: new-customer mode needs a name, otherwise
        ' a code must be present. txtCustomerCD_Validating has already checked that the code
        ' exists.
        If chkNewCustomer.Checked Then
            If txtCustomerName.Text.Trim.Length = 0 Then
                isReg = isReg & "●得意先名を入力してください" & vbCrLf & vbCrLf
            End If
        Else
            If txtCustomerCD.Text.Length = 0 Then
                isReg = isReg & "●得意先を指定してください" & vbCrLf & vbCrLf
            End If
        End If

        If txtTaxRate.Text.Trim.Length = 0 Then
            isReg = isReg & "●消費税率を指定してください。" & vbCrLf & vbCrLf
        End If

        ' SelectedValue is Nothing or DBNull when no staff member is chosen. Both are rejected
        ' here because getTblEstimateRow applies CInt to it.
        If IsDBNull(cboStaff.SelectedValue) = True OrElse IsNothing(cboStaff.SelectedValue) Then
            isReg = isReg & "●担当者を選択してください" & vbCrLf & vbCrLf
        End If
        ' A grid with one row or none counts as having no detail lines entered.
        If grdEstimate.RowCount <= 1 Then
            isReg = isReg & "●見積情報を入力してください" & vbCrLf & vbCrLf
        End If

    End Function

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   データ登録処理</summary>
    '''-----------------------------------------------------------------------------
    Private Function regData() As Boolean

        Dim iCustomerCD As Int32                                          ' 得意先CD

        ' Every adapter added to the transactor takes part in one transaction. The customer
        ' adapter is added only when a customer will be inserted.
        Dim adapTran As New ClsTableAdapterTransactor                     ' アダプターTRN

        Dim adapMstCustomer As New DsMstCustomerTableAdapters.Mst_CustomerTableAdapter     ' 得意先マスタアダプタ
        Dim rowMstCustomer As DsMstCustomer.Mst_CustomerRow                                ' 得意先マスタ行
        Dim dtMstCustomer As New DsMstCustomer.Mst_CustomerDataTable                       ' 得意先マスタデータテーブル

        Dim adapEstimate As New DsEstimateTableAdapters.Tbl_EstimateTableAdapter           ' 見積書アダプタ
        Dim rowEstimate As DsEstimate.Tbl_EstimateRow                                      ' 見積書行
        Dim dtEstimate As New DsEstimate.Tbl_EstimateDataTable                             ' 見積書データテーブル
        Dim adapEstimateDetail As New DsEstimateTableAdapters.Tbl_EstimateDetailTableAdapter   ' 見積書明細アダプタ
        Dim dRegDate As DateTime                                                           ' 登録日時

        Dim iRecordCount As Integer               ' 新見積書明細番号
        Dim i As Integer

        ' トランザクションの開始
        If chkNewCustomer.Checked Then
            adapTran.AddTableAdapter(adapMstCustomer)
        End If
        adapTran.AddTableAdapter(adapEstimate)
        adapTran.AddTableAdapter(adapEstimateDetail)

        ' An Update that fails part way has already accepted the rows it wrote, so the dataset is
        ' kept as it is now and put back on rollback, and a retry sends every row again.
        Dim dsBackup As DataSet = DsEstimate.Copy()                                        ' 登録前データセット

        ' Any exception from here to Commit, including the ones thrown on purpose below, ends in
        ' Rollback and the dataset restore.
        Try
            adapTran.BeginTransaction()

            ' One timestamp is shared by the customer row and the estimate header. The customer
            ' lookup below finds the new row by this exact value.
            dRegDate = Now()                                                ' 登録日時

            If chkNewCustomer.Checked Then

                ' 得意先の新規登録
                dtMstCustomer.Clear()
                ' Only the on-screen customer fields are copied; the remaining columns are set to
                ' fixed values below.
                rowMstCustomer = dtMstCustomer.NewMst_CustomerRow
                rowMstCustomer.CustomerName = txtCustomerName.Text.Trim                    ' 得意先名
                rowMstCustomer.CustomerNameKana = txtCustomerNameKana.Text.Trim        ' 得意先名かな
                rowMstCustomer.Honorific = cboCustomerMst_Honorific.Text                       ' 敬称
                rowMstCustomer.ZipCD = txtZipCD.Text.Trim                                  ' 郵便番号
                rowMstCustomer.Address = txtAddress.Text.Trim              ' 所在地・住所
                rowMstCustomer.Building = txtBuilding.Text.Trim            ' ビル
                rowMstCustomer.Tel = txtTel.Text.Trim                      ' 電話番号
                rowMstCustomer.Fax = txtFax.Text.Trim                      ' FAX番号

                rowMstCustomer.ClosingDate = 31                            ' 請求締め日
                rowMstCustomer.CopyPrintFlg = False                        ' 請求書複写有無フラグ
                rowMstCustomer.DelFlg = False                              ' 削除フラグ
                rowMstCustomer.RegDate = dRegDate                          ' 登録日時
                rowMstCustomer.RegMachine = System.Net.Dns.GetHostName    ' 登録マシン

                ' 得意先マスタに新規得意先を追加
                dtMstCustomer.AddMst_CustomerRow(rowMstCustomer)
                ' After the insert the table is cleared and refilled by name and RegDate to learn
                ' the CustomerCD the database assigned. If nothing comes back, dtMstCustomer(0)
                ' throws and the whole save rolls back.
                adapMstCustomer.Update(dtMstCustomer)
                dtMstCustomer.Clear()
                adapMstCustomer.FillByNameDate(dtMstCustomer, txtCustomerName.Text.Trim, dRegDate)
                iCustomerCD = dtMstCustomer(0).CustomerCD

            Else
                ' 既存の得意先を使用
                iCustomerCD = CInt(txtCustomerCD.Text)
            End If

            ' Mode 1 inserts a new header under a freshly numbered estimate; any other mode
            ' updates the loaded header row 0.
            If iEditMode = 1 Then
                ' 新規追加

                ' 新見積書NOを取得する。
                sEstimateNo = getNextEstimateNo()

                ' データセットに見積書を追加して保存
                rowEstimate = DsEstimate.Tbl_Estimate.NewRow
                ' getNextEstimateNo has just stored the new number in the form field sEstimateNo,
                ' so the preview and later prints use it.
                rowEstimate.EstimateNo = sEstimateNo                       ' 見積書データ作成
                getTblEstimateRow(rowEstimate, iCustomerCD)                ' 見積書データ取得
                rowEstimate.RegDate = dRegDate                            ' 登録日時
                rowEstimate.RegMachine = System.Net.Dns.GetHostName        ' 登録マシン
                DsEstimate.Tbl_Estimate.AddTbl_EstimateRow(rowEstimate)
                ' The header row is added to the dataset itself, so after the save DsEstimate
                ' holds what was written and can be printed.
                iRecordCount = adapEstimate.Update(DsEstimate.Tbl_Estimate)

                dtEstimate.Clear()

                ' The header is read back by its number to confirm it was stored. Zero rows
                ' throws, which rolls back the transaction.
                If adapEstimate.FillByEstimateNo(dtEstimate, sEstimateNo) = 0 Then
                    Throw New Exception("Tbl_Estimateにデータが登録されていません。")
                Else
                    ' Every detail row takes the header's number and a DetailNo in table order,
                    ' e.g. three rows become 1, 2 and 3.
                    For i = 0 To DsEstimate.Tbl_EstimateDetail.Count - 1
                        DsEstimate.Tbl_EstimateDetail(i).EstimateNo = dtEstimate(0).EstimateNo
                        DsEstimate.Tbl_EstimateDetail(i).DetailNo = i + 1
                    Next
                    adapEstimateDetail.Update(DsEstimate.Tbl_EstimateDetail)
                End If

            Else
                ' 変更処理

                getTblEstimateRow(DsEstimate.Tbl_Estimate(0), iCustomerCD) ' 見積書データ取得
                ' Edit mode stamps ChgDate and ChgMachine and leaves RegDate as loaded.
                DsEstimate.Tbl_Estimate(0).ChgDate = dRegDate              ' 変更日時
                DsEstimate.Tbl_Estimate(0).ChgMachine = System.Net.Dns.GetHostName    ' 変更マシン
                adapEstimate.Update(DsEstimate.Tbl_Estimate)

                ' iRecordCount now serves as the running DetailNo counter instead of an update
                ' count.
                iRecordCount = 0

                ' 削除されていないレコードに伝票明細番号を付ける
                For i = 0 To DsEstimate.Tbl_EstimateDetail.Count - 1
                    ' Deleted rows are skipped, because their column values can't be read and they
                    ' get no number. For example, rows A, deleted B and C are numbered A=1 and
                    ' C=2.
                    If DsEstimate.Tbl_EstimateDetail(i).RowState = DataRowState.Deleted Then
                        ' 状態が削除の場合、何もしない
                    Else
                        iRecordCount = iRecordCount + 1
                        DsEstimate.Tbl_EstimateDetail(i).DetailNo = iRecordCount
                    End If
                Next

                ' 変更のあった見積明細を更新
                adapEstimateDetail.Update(DsEstimate.Tbl_EstimateDetail)

            End If

            ' Nothing is committed until both header and details have been written. The success
            ' message comes from here, so callers show nothing more.
            adapTran.Commit()
            MsgBox("登録が終了しました。", MsgBoxStyle.OkOnly, "登録")

            Return True

        Catch ex As Exception

            ' After rolling back, DsEstimate is emptied and refilled from the copy taken before
            ' BeginTransaction, so the screen's rows again wait to be sent.
            adapTran.Rollback()
            DsEstimate.Clear()
            DsEstimate.Merge(dsBackup)
            ' The full exception text is shown. Returning False makes every caller stop before
            ' printing, clearing or moving.
            MsgBox("登録に失敗しました。" & vbCrLf & vbCrLf & ex.ToString, MsgBoxStyle.OkOnly, "登録")
            Return False

        End Try

    End Function

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   画面→DataSet項目移送</summary>
    ''' <param name="rowEstimate">
    '''   見積書行</param>
    ''' <param name="iCustomerCD">
    '''   得意先CD</param>
    '''-----------------------------------------------------------------------------
    Private Sub getTblEstimateRow(ByRef rowEstimate As DsEstimate.Tbl_EstimateRow, ByVal iCustomerCD As Int32)

        ' DateTime.Parse throws on text it can't read. Inside regData that reaches the Catch and
        ' rolls back.
        rowEstimate.EstimateDate = DateTime.Parse(txtEstimateDate.Text)                  ' 見積日
        rowEstimate.Subject = txtSubject.Text.Trim                                        ' 件名
        rowEstimate.CustomerCD = iCustomerCD                                        ' 得意先
        rowEstimate.ContactFor = txtContactFor.Text.Trim                                  ' 御見積担当
        rowEstimate.Honorific = cboHonorific.Text                                  ' 敬称
        ' The rate is stored as the fraction Validating accepted, e.g. 0.080.
        rowEstimate.TaxRate = CDbl(txtTaxRate.Text)                          ' 消費税率

        ' These four fields are copied without trimming, unlike the subject, contact and note.
        rowEstimate.DeliveryDate = txtDeliveryDate.Text                                  ' 納期
        rowEstimate.DeliveryPlace = txtDeliveryPlace.Text                                 ' 納品場所
        rowEstimate.PaymentWay = txtPaymentWay.Text                                    ' 支払方法
        rowEstimate.EffectiveDate = txtEffectiveDate.Text                                 ' 有効期限日数
        ' isReg has already rejected a missing staff value, so CInt receives a selected key.
        rowEstimate.StaffCD = CInt(cboStaff.SelectedValue)                          ' 担当者
        rowEstimate.Note = txtNote.Text.Trim                                      ' 備考

        ' The money boxes show thousands separators, so commas are removed before CLng, e.g.
        ' "1,234,567" becomes 1234567. A blank box stores 0.
        If txtCost.Text.Trim = "" Then
            rowEstimate.Cost = 0
        Else
            rowEstimate.Cost = CLng(txtCost.Text.Trim().Replace(",", ""))                     ' 原価
        End If
        If txtPrice.Text.Trim = "" Then
            rowEstimate.Price = 0
        Else
            rowEstimate.Price = CLng(txtPrice.Text.Trim().Replace(",", ""))                   ' 売上
        End If
        If txtTax.Text.Trim = "" Then
            rowEstimate.Tax = 0
        Else
            rowEstimate.Tax = CLng(txtTax.Text.Trim().Replace(",", ""))                       ' 消費税
        End If
        If txtTotalPrice.Text.Trim = "" Then
            rowEstimate.TotalPrice = 0
        Else
            rowEstimate.TotalPrice = CLng(txtTotalPrice.Text.Trim().Replace(",", ""))         ' 合計金額
        End If

        ' 合計印刷フラグをセット
        rowEstimate.TotalPrintFlg = chkTotalPrintFlg.Checked                    ' 合計印刷フラグ

    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   新見積書NO取得処理</summary>
    ''' <returns>
    '''   新見積書NO</returns>
    '''-----------------------------------------------------------------------------
    Private Function getNextEstimateNo() As String

        Dim iEstimateNoMax As Integer         ' 見積書NO(最大)
        Dim sEstimateNoHead As String         ' 見積書NO(年月)
        Dim sEstimateNo As String             ' 見積書NO

        Dim sSql As String

        ' 見積書NO(年月)を取得
        Dim sEstimateNoHeadStr As String = ModProperty.getPropertyValue("EstimateNoHeadStr")
        ' The head is the configured prefix followed by the two-digit year, padded on the left: a
        ' year ending in 7 gives "07".
        sEstimateNoHead = sEstimateNoHeadStr & (Year(System.DateTime.Now) Mod 100).ToString.PadLeft(2, "0"c)

        Dim cmd As Data.SqlClient.SqlCommand
        ' This query uses its own connection from My.Settings.DBConnectionString rather than the
        ' transactor's adapters.
        Dim cn As New Data.SqlClient.SqlConnection(My.Settings.DBConnectionString)
        cn.Open()
        Dim ReadData As Data.SqlClient.SqlDataReader = Nothing
        Try

            ' LIKE head% limits the search to this year's numbers. Because the sequence part is
            ' always four digits, the string MAX is also the numeric maximum.
            sSql = "SELECT MAX(EstimateNo) MAX_EstimateNo FROM Tbl_Estimate WHERE EstimateNo LIKE @EstimateNoHead + '%'"
            cmd = New Data.SqlClient.SqlCommand(sSql, cn)
            cmd.Parameters.AddWithValue("@EstimateNoHead", sEstimateNoHead)
            ReadData = cmd.ExecuteReader

            If ReadData.Read = True Then
                If IsDBNull(ReadData("MAX_EstimateNo")) = False Then
                    ' The prefix length plus 2 year digits is skipped, leaving the sequence. For
                    ' example, with head "AB07", "AB070042" gives 42.
                    iEstimateNoMax = CInt(ReadData("MAX_EstimateNo").ToString.Substring(sEstimateNoHeadStr.Length + 2))
                Else
                    iEstimateNoMax = 0
                End If
            Else
                iEstimateNoMax = 0
            End If

        Finally
            ' Runs even when the query throws, so the reader and the connection are closed on
            ' every path.
            If ReadData IsNot Nothing Then ReadData.Close()
            cn.Close()
        End Try

        ' The sequence is four digits, so 9999 is the last number available. Throwing inside
        ' regData's Try rolls the save back.
        If iEstimateNoMax = 9999 Then
            Throw New Exception("見積番号が上限に達しています。")
        End If

        ' 見積書NO作成
        sEstimateNo = sEstimateNoHead & (iEstimateNoMax + 1).ToString.PadLeft(4, "0"c)

        Return sEstimateNo

    End Function

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   見積書削除ボタン</summary>
    '''-----------------------------------------------------------------------------
    Private Sub btnDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDel.Click

        If MsgBox("見積書を削除しても良いですか？", MsgBoxStyle.OkCancel, "見積書削除") = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        ' Deletion is recorded by stamping DelDate and DelMachine on the header and updating it;
        ' the row itself is not removed.
        DsEstimate.Tbl_Estimate(0).DelDate = Now()                         ' 取消日時
        DsEstimate.Tbl_Estimate(0).DelMachine = System.Net.Dns.GetHostName ' 削除マシン名

        Dim adapEstimage As New DsEstimateTableAdapters.Tbl_EstimateTableAdapter
        Try
            ' Only the header table is sent. The detail rows are left as they are.
            adapEstimage.Update(DsEstimate.Tbl_Estimate)
        Catch ex As Exception
            MsgBox("削除に失敗しました。" & vbCrLf & vbCrLf & ex.ToString, MsgBoxStyle.OkOnly, "伝票削除")
        End Try

        ' The screen is cleared after the attempt whether or not the update succeeded.
        clear()

    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   コピーボタン</summary>
    '''-----------------------------------------------------------------------------
    Private Sub btnCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCopy.Click

        ' The copy is confirmed first, and pending changes to the current estimate can then be
        ' saved before the copy is made; Cancel at either prompt abandons the copy.
        If MsgBox("内容をコピーして新しい見積書を作成します。" & vbCrLf & vbCrLf & "よろしいですか？", MsgBoxStyle.OkCancel, "伝票コピー") = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        If bChgFlg Then
            ' ユーザーによる画面の変更があった場合
            If MsgBox("見積書の内容が変更されています。" & vbCrLf & vbCrLf & _
                      "登録しますか？", MsgBoxStyle.OkCancel, "見積書登録") = MsgBoxResult.Cancel Then
                Exit Sub
            Else

                Dim sMsg As String                        ' 入力チェックエラーメッセージ

                sMsg = isReg()                            ' 必須チェック
                If sMsg.Length > 0 Then
                    MsgBox(sMsg, MsgBoxStyle.OkOnly, "登録")
                    Exit Sub
                End If

                If regData() = False Then
                    Exit Sub
                End If

            End If

        End If
        ' Mode 1 makes the next save insert a new header and take a fresh number from
        ' getNextEstimateNo. The screen fields keep their values, so that save rebuilds the header
        ' from them.
        iEditMode = 1

        DsEstimate.Tbl_Estimate.Clear()
        ' regData in mode 1 overwrites both sEstimateNo and the EstimateNo of every detail row, so
        ' the number set here is not the one that gets saved.
        sEstimateNo = "DL" & (Now.Year Mod 100).ToString.PadLeft(2, "0"c) & "0000"
        txtEstimateNo.Text = ""

        Dim dtDetailKeep As New DsEstimate.Tbl_EstimateDetailDataTable
        Dim rowDetail As DsEstimate.Tbl_EstimateDetailRow
        Dim iDetailCopyCount As Integer
        Dim i As Integer
        ' The originals are copied aside and the table is rebuilt with newly added rows. Saving
        ' then inserts the copies instead of updating the source estimate's details.
        dtDetailKeep = DsEstimate.Tbl_EstimateDetail.Copy
        DsEstimate.Tbl_EstimateDetail.Clear()
        iDetailCopyCount = 0
        For i = 0 To dtDetailKeep.Count - 1
            ' Deleted rows are left out and the rest are renumbered without gaps. For example,
            ' rows 1, deleted 2 and 3 become 1 and 2.
            If dtDetailKeep(i).RowState = DataRowState.Deleted Then
                ' 状態が削除の場合、コピーしない。
            Else
                iDetailCopyCount = iDetailCopyCount + 1
                rowDetail = DsEstimate.Tbl_EstimateDetail.NewRow
                rowDetail.EstimateNo = sEstimateNo
                rowDetail.DetailNo = iDetailCopyCount
                ' Nullable columns are copied only when set, because the typed property getters
                ' throw on DBNull.
                If dtDetailKeep(i).IsProductCategoryCDNull = False Then
                    rowDetail.ProductCategoryCD = dtDetailKeep(i).ProductCategoryCD
                End If
                If dtDetailKeep(i).IsProductCDNull = False Then
                    rowDetail.ProductCD = dtDetailKeep(i).ProductCD
                End If
                ' These columns are copied without a null check.
                rowDetail.ProductName = dtDetailKeep(i).ProductName
                rowDetail.Type = dtDetailKeep(i).Type
                If dtDetailKeep(i).IsMakerCDNull = False Then
                    rowDetail.MakerCD = dtDetailKeep(i).MakerCD
                End If
                If dtDetailKeep(i).IsSuuNull = False Then
                    rowDetail.Suu = dtDetailKeep(i).Suu
                End If

                rowDetail.Unit = dtDetailKeep(i).Unit
                If dtDetailKeep(i).IsUnitCostPriceNull = False Then
                    rowDetail.UnitCostPrice = dtDetailKeep(i).UnitCostPrice
                End If
                rowDetail.CostPrice = dtDetailKeep(i).CostPrice

                If dtDetailKeep(i).IsUnitPriceNull = False Then
                    rowDetail.UnitPrice = dtDetailKeep(i).UnitPrice
                End If
                If dtDetailKeep(i).IsPriceNull = False Then
                    rowDetail.Price = dtDetailKeep(i).Price
                End If
                If dtDetailKeep(i).IsStandardPriceNull = False Then
                    rowDetail.StandardPrice = dtDetailKeep(i).StandardPrice
                End If

                rowDetail.Note = dtDetailKeep(i).Note
                rowDetail.InternalComment = dtDetailKeep(i).InternalComment

                ' The copy always starts with OrderFlg False, whatever the source row had.
                rowDetail.OrderFlg = False

                ' RegDate and RegMachine are carried over from the source rows rather than
                ' restamped.
                rowDetail.RegDate = dtDetailKeep(i).RegDate
                rowDetail.RegMachine = dtDetailKeep(i).RegMachine
                DsEstimate.Tbl_EstimateDetail.AddTbl_EstimateDetailRow(rowDetail)
            End If
        Next

        ' 印刷ボタンを「無効」に設定
        btnPrintEstimate.Enabled = False
        ' Delete and copy are disabled, along with print, because no saved estimate stands behind
        ' the screen yet.
        btnDel.Enabled = False
        btnCopy.Enabled = False

        ' 前伝票及び次伝票ボタンの初期状態をセット
        setJumpDocumentButton()

        ' The rebuilt copy counts as unchanged, so the save prompts appear again only after
        ' further edits.
        bChgFlg = False

        MsgBox("コピー完了しました。", MsgBoxStyle.OkOnly, "伝票コピー")

    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   前伝票及び次伝票ボタン制御処理</summary>
    '''-----------------------------------------------------------------------------
    Private Sub setJumpDocumentButton()

        ' The Previous button depends on whether getBefEstimateNo finds an earlier estimate; the
        ' Next button depends only on the mode.
        Dim adapQueries As New DsEstimateTableAdapters.QueriesTableAdapter  ' クエリーアダプタ
        ' 前見積書NO保存用
        Dim sEstimateNo As String


        ' 前伝票ボタンの制御
        If iEditMode = 1 Then
            ' A new estimate has no RegDate yet, so the current time is the reference point. Next
            ' is disabled because nothing comes after an unsaved estimate.
            sEstimateNo = adapQueries.getBefEstimateNo(Now)
            ' getBefEstimateNo returns Nothing when no earlier estimate exists.
            If IsNothing(sEstimateNo) Then
                btnPrvDoc.Enabled = False
            Else
                btnPrvDoc.Enabled = True
            End If
            btnAftDoc.Enabled = False
        Else
            ' An estimate that is already loaded looks back from its own RegDate.
            sEstimateNo = adapQueries.getBefEstimateNo(DsEstimate.Tbl_Estimate(0).RegDate)
            If IsNothing(sEstimateNo) Then
                btnPrvDoc.Enabled = False
            Else
                btnPrvDoc.Enabled = True
            End If
            ' Next stays enabled in this mode because btnAftDoc_Click clears the screen when no
            ' later estimate exists.
            btnAftDoc.Enabled = True
        End If

    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   前見積書へボタン</summary>
    '''-----------------------------------------------------------------------------
    Private Sub btnPrvDoc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrvDoc.Click

        Dim adapQueries As New DsEstimateTableAdapters.QueriesTableAdapter  ' クエリーアダプタ
        Dim sEstimateNo As String
        Dim iMsgRslt As MsgBoxResult

        ' Yes saves first, No moves on and discards the edits, and Cancel stays on this estimate.
        If bChgFlg Then
            ' ユーザーによる画面の変更があった場合
            iMsgRslt = MsgBox("見積書の内容が変更されています。" & vbCrLf & vbCrLf & _
                            "登録しますか？", MsgBoxStyle.YesNoCancel, "見積書登録")
            If iMsgRslt = MsgBoxResult.Cancel Then
                ' 何もしない。
                Exit Sub

            ElseIf iMsgRslt = MsgBoxResult.Yes Then

                Dim sMsg As String                        ' 入力チェックエラーメッセージ

                sMsg = isReg()                            ' 必須チェック
                If sMsg.Length > 0 Then
                    MsgBox(sMsg, MsgBoxStyle.OkOnly, "登録")
                    Exit Sub
                End If

                If regData() = False Then
                    Exit Sub
                End If

            End If
        End If

        ' The reference time matches the one setJumpDocumentButton used to enable this button.
        If iEditMode = 1 Then
            ' 追加モードの場合
            sEstimateNo = adapQueries.getBefEstimateNo(Now)
        Else
            ' 変更モードの場合
            sEstimateNo = adapQueries.getBefEstimateNo(DsEstimate.Tbl_Estimate(0).RegDate)
        End If

        ' The number is stored in the form field Me.sEstimateNo, because the local variable hides
        ' it. Load then reads it in mode 2 with an empty header table.
        iEditMode = 2
        DsEstimate.Tbl_Estimate.Clear()
        Me.sEstimateNo = sEstimateNo
        ' Calling the Load handler directly reloads the whole screen for the chosen estimate.
        FrmEstimateReg_Load(Nothing, Nothing)

    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   次見積書へボタン</summary>
    '''-----------------------------------------------------------------------------
    Private Sub btnAftDoc_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAftDoc.Click

        Dim adapQueries As New DsEstimateTableAdapters.QueriesTableAdapter  ' クエリーアダプタ
        Dim sEstimateNo As String
        Dim iMsgRslt As MsgBoxResult

        If bChgFlg Then
            ' ユーザーによる画面の変更があった場合
            iMsgRslt = MsgBox("見積書の内容が変更されています。" & vbCrLf & vbCrLf & _
                            "登録しますか？", MsgBoxStyle.YesNoCancel, "見積書登録")
            If iMsgRslt = MsgBoxResult.Cancel Then
                ' 何もしない。
                Exit Sub

            ElseIf iMsgRslt = MsgBoxResult.Yes Then

                Dim sMsg As String                        ' 入力チェックエラーメッセージ

                sMsg = isReg()                            ' 必須チェック
                If sMsg.Length > 0 Then
                    MsgBox(sMsg, MsgBoxStyle.OkOnly, "登録")
                    Exit Sub
                End If

                If regData() = False Then
                    Exit Sub
                End If

            End If
        End If

        ' The next estimate is looked up by the loaded header's RegDate.
        sEstimateNo = adapQueries.getNextEstimateNo(DsEstimate.Tbl_Estimate(0).RegDate)

        ' When a later estimate exists it is loaded in mode 2; otherwise clear() resets the screen
        ' before Load runs.
        If IsNothing(sEstimateNo) = False Then
            iEditMode = 2
            DsEstimate.Tbl_Estimate.Clear()
            Me.sEstimateNo = sEstimateNo
        Else
            clear()
        End If

        ' Load runs in both cases, either showing the next estimate or rebuilding an empty screen.
        FrmEstimateReg_Load(Nothing, Nothing)

    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   閉じるボタン</summary>
    '''-----------------------------------------------------------------------------
    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing goes through FrmEstimateReg_FormClosing, which holds the prompt to save unsaved
        ' changes.
        Me.Close()
    End Sub

    '''-----------------------------------------------------------------------------
    ''' <summary>
    '''   画面クローズ処理</summary>
    '''-----------------------------------------------------------------------------
    Private Sub FrmEstimateReg_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Moving focus away runs the edited field's Validating first, e.g. reformatting a tax
        ' rate, before bChgFlg is read.
        btnClose.Focus()
        If bChgFlg Then
            ' ユーザーによる画面の変更があった場合
            Dim iMsgRslt As MsgBoxResult = MsgBox("見積書の内容が変更されています。" & vbCrLf & vbCrLf & _
                                                "登録しますか？", MsgBoxStyle.YesNoCancel, "見積書登録")
            ' Yes saves and cancels the close if the checks or the save fail; No closes and
            ' discards the edits; Cancel keeps the form open.
            If iMsgRslt = MsgBoxResult.Yes Then
                Dim sMsg As String                        ' 入力チェックエラーメッセージ
                sMsg = isReg()                            ' 必須チェック
                If sMsg.Length > 0 Then
                    MsgBox(sMsg, MsgBoxStyle.OkOnly, "登録")
                    e.Cancel = True
                    Exit Sub
                End If

                ' 登録処理
                If regData() = False Then
                    e.Cancel = True
                    Exit Sub
                End If

            ElseIf iMsgRslt = MsgBoxResult.Cancel Then
                e.Cancel = True
                Exit Sub
            End If
        End If

    End Sub

End Class
