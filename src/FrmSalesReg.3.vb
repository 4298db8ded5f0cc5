' Runs a sales-entry form that either loads an existing sale with its detail lines or resets
' itself for a new entry, and keeps the customer fields in one of two modes: picked from the
' customer master, or typed in as a new customer. Most handlers work on the shared DsSales tables,
' on sSalesNo as the sales number for new detail rows, and on bChgFlg as the unsaved-change flag.
' editableCustomerInf empties every customer text box, so callers run it before filling those
' boxes. Setting chkNewCustomer inside it can raise CheckedChanged, which sets bChgFlg, so
' loadData and clear reset the flag as their final step. The cost grid has handlers that fill
' default values into new rows, switch the IME per column, run a product lookup from a button
' column and check product codes against the product master.
Partial Public Class FrmSalesReg
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 指定の売上情報をロード
    ''' </summary>
    ''' <param name="lsSalesNo"></param>
    ''' <remarks></remarks>
    Private Sub loadData(ByVal lsSalesNo As String)

        'データセット定義
        Dim dtSalesTableAdapter As New DsSalesTableAdapters.Tbl_SalesTableAdapter
        Dim dtSalesDetailTableAdapter As New DsSalesTableAdapters.Tbl_SalesDetailTableAdapter
        Dim dtCustomer As New DsMstCustomer.Mst_CustomerDataTable
        Dim dtCustomerTableAdapter As New DsMstCustomerTableAdapters.Mst_CustomerTableAdapter

        'ロード
        DsSales.Tbl_Sales.Clear()
        ' Tbl_Sales is cleared before the fill, so only the requested sale can be in it, and every
        ' later line reads that sale as row 0.
        dtSalesTableAdapter.FillBySalesNo(DsSales.Tbl_Sales, lsSalesNo)
        ' No row means the sales number was not found. Close is requested and Exit Sub stops the
        ' method, which would otherwise fail on the reads of row 0 below.
        If DsSales.Tbl_Sales.Count = 0 Then
            MsgBox("売上情報が取得できません。", 0, "売上情報取得")
            Close()
            Exit Sub
        End If

        dtCustomer.Clear()
        ' The customer is looked up by the sale's CustomerCD into a local table kept apart from
        ' DsSales, so a missing customer leaves the sale's data untouched.
        dtCustomerTableAdapter.FillByCustomerCD(dtCustomer, DsSales.Tbl_Sales(0).CustomerCD)

        '得意先情報は編集できないようにする
        editableCustomerInf(False)

        '========================================================
        '得意先情報表示設定
        If dtCustomer.Count = 0 Then
            'おそらく得意先が削除されている状況
            MsgBox("得意先情報が取得できません。" & ControlChars.CrLf & _
                    "得意先コード: " & DsSales.Tbl_Sales(0).CustomerCD & _
                    "が削除された可能性があります。" & ControlChars.CrLf & ControlChars.CrLf & _
                    "得意先を再度指定してください。", _
                    0, "得意先情報取得")
        Else
            ' editableCustomerInf(False) has already emptied these boxes, so the fill has to come
            ' after it. When the customer is missing, the boxes stay empty and the code box stays
            ' editable, so the user can pick a customer again.
            With dtCustomer
                txtCustomerCD.Text = .Item(0).CustomerCD
                txtCustomerName.Text = .Item(0).CustomerName
                txtCustomerNameKana.Text = .Item(0).CustomerNameKana
                cboCustomerMst_Honorific.Text = .Item(0).Honorific
                txtZipCD.Text = .Item(0).ZipCD
                txtAddress.Text = .Item(0).Address
                txtBuilding.Text = .Item(0).Building
                txtTel.Text = .Item(0).Tel
                txtFax.Text = .Item(0).Fax
            End With
        End If
        '========================================================
        txtSalesDate.Text = DsSales.Tbl_Sales(0).SalesDate.ToString("yyyy/MM/dd")
        ' The picker gets only the date part and the text box gets the same date as yyyy/MM/dd, so
        ' the two controls show the same day.
        dtpSalesDate.Value = DsSales.Tbl_Sales(0).SalesDate.Date
        txtSalesNo.Text = DsSales.Tbl_Sales(0).SalesNo
        txtSubject.Text = DsSales.Tbl_Sales(0).Subject
        txtContactFor.Text = DsSales.Tbl_Sales(0).ContactFor
        cboHonorific.Text = DsSales.Tbl_Sales(0).Honorific
        ' The tax rate is shown with three decimals; for example, 0.08 is displayed as "0.080".
        txtTaxRate.Text = DsSales.Tbl_Sales(0).TaxRate.ToString("0.000")
        ' Staff is chosen by its code value rather than by list position, so the combo's value
        ' member has to hold StaffCD values.
        cboStaff.SelectedValue = DsSales.Tbl_Sales(0).StaffCD
        txtNote.Text = DsSales.Tbl_Sales(0).Note
        chkTotalPrintFlg.Checked = DsSales.Tbl_Sales(0).TotalPrintFlg

        'ロード
        DsSales.Tbl_SalesDetail.Clear()
        ' Detail lines are loaded only after the header has been shown, and they go into
        ' DsSales.Tbl_SalesDetail before calcPrice runs, so the totals include them.
        dtSalesDetailTableAdapter.FillBySalesNo(DsSales.Tbl_SalesDetail, lsSalesNo)

        '売上集計をセット
        calcPrice()

        '前後移動ボタンのセット
        setJumpDocumentButton()

        '変更フラグをfalse
        bChgFlg = False

    End Sub

    ''' <summary>
    ''' 新規入力フォーム用に全体初期化（明細含む）
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub allClear()

        'データを編集可モードに変更
        iEditMode = 1

        ' Builds the working sales number from the last two digits of the year plus "0000". A year
        ' ending in 7 gives "7", padded to "07", so the value is "070000". New detail rows take
        ' this value until a real number exists.
        sSalesNo = (Now.Year Mod 100).ToString.PadLeft(2, "0") & "0000"
        ' The number box is left blank while sSalesNo holds the working value, so a new entry
        ' shows no sales number yet.
        txtSalesNo.Text = ""

        'セットされている見積Noもクリアする
        sEstimateNo = ""

        'データクリア
        clear()

    End Sub

    ''' <summary>
    ''' 新規入力フォーム用に初期化
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub clear()

        '売上日
        dtpSalesDate.Value = Now.Date
        ' The text box is set from the picker's value instead of from Now again, so both controls
        ' show the same day.
        txtSalesDate.Text = dtpSalesDate.Value.ToString("yyyy/MM/dd")

        '件名
        txtSubject.Text = ""

        'お客様CDは入力不可として初期化
        editableCustomerInf(False)

        '担当者
        txtContactFor.Text = ""

        '敬称
        cboHonorific.Text = "様"

        '消費税
        txtTaxRate.Text = CDbl(getPropertyValue("TaxRate")).ToString("0.000")

        '担当者
        cboStaff.SelectedIndex = 0

        '摘要
        txtNote.Text = ""

        '合計選択
        chkTotalPrintFlg.Checked = True

        'データセットクリア
        DsSales.Tbl_Sales.Clear()
        ' Both sales tables are emptied, so the grids and the totals start with no lines. The
        ' amount boxes below are cleared to match.
        DsSales.Tbl_SalesDetail.Clear()

        '金額類
        txtPrice.Text = ""
        txtTax.Text = ""
        txtTotalPrice.Text = ""
        ' The amount boxes are set to empty strings, not zero, so a new entry shows no figures
        ' until calcPrice fills them.
        txtCost.Text = ""
        txtProfit.Text = ""
        txtRate.Text = ""

        '請求書印字ボタン
        btnPrintInvoice.Enabled = False

        '納品書印字ボタン
        btnPrintDemand.Enabled = False

        '削除ボタンを無効化
        btnDel.Enabled = False

        'コピーボタンを無効化
        btnCopy.Enabled = False

        '売上日にフォーカスをセット
        txtSalesDate.Select()

        '前後移動ボタンのセット
        setJumpDocumentButton()

        '変更フラグをfalse
        bChgFlg = False

    End Sub

    ''' <summary>
    ''' お客様情報を編集可能にする 
    ''' </summary>
    ''' <param name="bIsNew"></param>
    ''' <remarks>新規の場合、お客様検索をクリアし、編集可能にする</remarks>
    Private Sub editableCustomerInf(ByVal bIsNew As Boolean)
        ' True is new-customer mode: the code box is locked and the detail boxes are open for
        ' typing. False is master mode: only the code box is editable. Both modes empty the boxes.
        ' Changing chkNewCustomer here raises CheckedChanged, which calls this method again with
        ' the same value. That second call does not change the check, so it does not repeat, but
        ' the handler sets bChgFlg.
        If bIsNew Then
            'チェックオン
            chkNewCustomer.Checked = True

            'お客様ID
            txtCustomerCD.Text = ""
            ' A new customer has no master code yet, so the code box is read-only and skipped by
            ' Tab.
            txtCustomerCD.ReadOnly = True
            txtCustomerCD.TabStop = False

            '会社名
            txtCustomerName.Text = ""
            ' In new mode each detail box becomes editable and joins the Tab order, because these
            ' values are typed in rather than read from the master.
            txtCustomerName.ReadOnly = False
            txtCustomerName.TabStop = True

            '会社名_フリガナ
            txtCustomerNameKana.Text = ""
            txtCustomerNameKana.ReadOnly = False
            txtCustomerNameKana.TabStop = True

            '敬称
            cboCustomerMst_Honorific.Text = "御中"
            ' A new customer starts with the honorific "御中", and the combo is enabled so it can be
            ' changed.
            cboCustomerMst_Honorific.Enabled = True
            cboCustomerMst_Honorific.TabStop = True

            '郵便番号
            txtZipCD.Text = ""
            txtZipCD.ReadOnly = False
            txtZipCD.TabStop = True

            '住所
            txtAddress.Text = ""
            txtAddress.ReadOnly = False
            txtAddress.TabStop = True

            'ビルディング
            txtBuilding.Text = ""
            txtBuilding.ReadOnly = False
            txtBuilding.TabStop = True

            '電話
            txtTel.Text = ""
            txtTel.ReadOnly = False
            txtTel.TabStop = True

            'FAX
            txtFax.Text = ""
            txtFax.ReadOnly = False
            txtFax.TabStop = True
        Else
            'チェックオフ
            chkNewCustomer.Checked = False

            'お客様ID
            txtCustomerCD.Text = ""
            ' In master mode the code box is the only customer input. The other boxes are filled
            ' by showCustomerInfo or loadData from the master row.
            txtCustomerCD.ReadOnly = False
            txtCustomerCD.TabStop = True

            '会社名
            txtCustomerName.Text = ""
            txtCustomerName.ReadOnly = True
            txtCustomerName.TabStop = False

            '会社名 カナ
            txtCustomerNameKana.Text = ""
            txtCustomerNameKana.ReadOnly = True
            txtCustomerNameKana.TabStop = False

            '敬称
            cboCustomerMst_Honorific.Enabled = False
            ' This branch only disables the honorific combo and does not clear its text, so the
            ' previous honorific stays visible.
            cboCustomerMst_Honorific.TabStop = False

            '郵便番号
            txtZipCD.Text = ""
            txtZipCD.ReadOnly = True
            txtZipCD.TabStop = False

            '住所
            txtAddress.Text = ""
            txtAddress.ReadOnly = True
            txtAddress.TabStop = False

            'ビルディング
            txtBuilding.Text = ""
            txtBuilding.ReadOnly = True
            txtBuilding.TabStop = False

            '電話
            txtTel.Text = ""
            txtTel.ReadOnly = True
            txtTel.TabStop = False

            'FAX
            txtFax.Text = ""
            txtFax.ReadOnly = True
            txtFax.TabStop = False
        End If
    End Sub

#Region "メニュー関連"
    ''' <summary>
    ''' メニュー>>「閉じる」がクリックされ時
    ''' フォームを閉じる
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsmClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmClose.Click
        '画面を閉じる
        Close()
    End Sub

    ''' <summary>
    ''' メニュー>>「マスタメンテ」>>「商品マスタメンテ」がクリックされたとき
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsmProduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmProduct.Click
        Dim pfrm As New FrmProduct
        ' This form is hidden while the modal master form is open and shown again after the dialog
        ' returns. Forms shown with ShowDialog are not disposed when they close, so Dispose is
        ' called explicitly.
        Me.Visible = False
        pfrm.ShowDialog()
        pfrm.Dispose()
        Me.Visible = True
    End Sub

    ''' <summary>
    ''' メニュー>>「マスタメンテ」>>「商品分類マスタメンテ」がクリックされたとき
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsmProductCategoryMst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmProductCategoryMst.Click
        Dim pfrm As New FrmProductCategory

        Dim dtProductCategoryTableAdapter As New DsMstProductCategoryTableAdapters.SelectProductCategoryTableAdapter

        Me.Visible = False
        pfrm.ShowDialog()
        pfrm.Dispose()
        Me.Visible = True

        ' After the category master dialog closes, the category list is cleared and refilled, so
        ' this form reads any changes made in the dialog.
        DsMstProductCategory.SelectProductCategory.Clear()
        dtProductCategoryTableAdapter.Fill(DsMstProductCategory.SelectProductCategory)
    End Sub

    ''' <summary>
    ''' メニュー>>「マスタメンテ」>>「メーカーマスタメンテ」がクリックされたとき
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsmMakerMst_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmMakerMst.Click
        Dim pfrm As New FrmMaker

        Dim dtMakerTableAdapter As New DsMstMakerTableAdapters.SelectMakerTableAdapter

        Me.Visible = False
        pfrm.ShowDialog()
        pfrm.Dispose()
        Me.Visible = True

        ' The maker list is refreshed in the same way after its master dialog, so maker data in
        ' this form reflects the edits.
        DsMstMaker.SelectMaker.Clear()
        dtMakerTableAdapter.Fill(DsMstMaker.SelectMaker)
    End Sub

    ''' <summary>
    ''' 売上明細>>Gridのカラムのカスタマイズメニューを
    ''' クリックされたとき
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsmSalesCustomize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmSalesCustomize.Click
        '表示カラムの変更と順番変更
        Dim pfrm As New FrmGridColumnCustomize(Me, grdSales, tbpSales.Text)
        ' The customize dialog receives this form, the sales grid and the tab caption, and it
        ' changes which grid columns are shown and in what order.
        Me.Visible = False
        pfrm.ShowDialog()
        pfrm.Dispose()
        Me.Visible = True
    End Sub

    ''' <summary>
    ''' 原価明細>>Gridのカラムのカスタマイズメニューを
    ''' クリックされたとき
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsmCostCustomize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmCostCustomize.Click
        '表示カラムの変更と順番変更
        Dim pfrm As New FrmGridColumnCustomize(Me, grdCost, tbpCost.Text)
        Me.Visible = False
        pfrm.ShowDialog()
        pfrm.Dispose()
        Me.Visible = True
    End Sub

    ''' <summary>
    ''' メニュー>>「画面」>>「フォント」から選択されたとき
    ''' 選択されたフォントを全てのグリッドのフォント設定へ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsmFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmFont.Click
        'フォントダイアログボックスの生成
        Dim fd As New FontDialog

        '初期フォント
        fd.Font = tbpSales.Font

        '色
        fd.Color = Color.Black

        '最小/最大フォントサイズ
        fd.MaxSize = 14
        ' The size range limits font choices to 6 through 14 points. Colour and effects are
        ' hidden, so only face, style and size can be chosen.
        fd.MinSize = 6

        'リストにないフォント名またはスタイル名をユーザーが入力したとき、警告
        fd.FontMustExist = True

        '色の選択を表示するか
        fd.ShowColor = False

        '取り消し表示線や下線といった各種効果をユーザーが指定可能にするか
        fd.ShowEffects = False

        'ヘルプボタンが表示されるか
        fd.ShowHelp = False

        '適用ボタンが表示されるか
        fd.ShowApply = False

        '記号フォント以外のみ表示するか
        fd.ScriptsOnly = False

        '等間隔字体のみ選択可能かどうか
        fd.FixedPitchOnly = False

        '縦書きフォントを選択可能にするか
        fd.AllowVerticalFonts = False

        '文字セットの変更を許可するか
        fd.AllowScriptChange = False

        'フォントのシミュレーションを許可するか
        fd.AllowSimulations = False

        'ベクタフォントを許可するか
        fd.AllowVectorFonts = False

        'フォント選択ダイアログボックスの表示
        If fd.ShowDialog() = DialogResult.OK Then
            '選択されたフォントに更新
            tbpSales.Font = fd.Font
            ' Both tab pages take the font, and controls on them without their own font inherit
            ' it. The grids draw their cells and headers in their cell styles' font.
            tbpCost.Font = fd.Font
            ' The grids draw cells and headers from their cell styles, so each style gets the font
            ' directly as well as the tab pages.
            grdSales.DefaultCellStyle.Font = fd.Font
            grdSales.ColumnHeadersDefaultCellStyle.Font = fd.Font
            grdCost.DefaultCellStyle.Font = fd.Font
            grdCost.ColumnHeadersDefaultCellStyle.Font = fd.Font

            'セッティングの保存
            My.Settings.SalesGridFont = fd.Font
            ' Save writes the chosen font to the user settings. Nothing is saved or changed when
            ' the dialog is cancelled.
            My.Settings.Save()
        End If

        ' The dialog is disposed whether or not OK was pressed.
        fd.Dispose()
    End Sub

#End Region

    ''' <summary>
    ''' お客様検索ボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSearchCustomer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSearchCustomer.Click
        ' The customer guide runs modally while this form is hidden.
        Dim pfrm As New FrmCustomerGuide
        Me.Visible = False
        pfrm.ShowDialog()
        Me.Visible = True

        ' DialogResult and sSelectedValue are read before the guide is disposed below. Only OK
        ' loads the customer and marks the form as changed.
        If pfrm.DialogResult = DialogResult.OK Then
            showCustomerInfo(pfrm.sSelectedValue)
            bChgFlg = True
        End If
        pfrm.Dispose()
    End Sub

    ''' <summary>
    ''' 指定されたお客様の情報を画面表示
    ''' </summary>
    ''' <param name="sCustomerCD"></param>
    ''' <remarks></remarks>
    Private Sub showCustomerInfo(ByVal sCustomerCD As String)
        'データセット定義
        Dim dtCustomer As New DsMstCustomer.Mst_CustomerDataTable
        Dim dtCustomerTableAdapter As New DsMstCustomerTableAdapters.Mst_CustomerTableAdapter

        ' The lookup uses a local table, so DsSales is not touched.
        dtCustomerTableAdapter.FillByCustomerCD(dtCustomer, sCustomerCD)

        ' Found: master mode is set first, because it empties the boxes, and then the master row
        ' is copied in.
        If dtCustomer.Count > 0 Then
            '得意先情報は編集できないようにする
            editableCustomerInf(False)

            '画面へデータセット
            With dtCustomer
                txtCustomerCD.Text = .Item(0).CustomerCD
                txtCustomerName.Text = .Item(0).CustomerName
                txtCustomerNameKana.Text = .Item(0).CustomerNameKana
                cboCustomerMst_Honorific.Text = .Item(0).Honorific
                txtZipCD.Text = .Item(0).ZipCD
                txtAddress.Text = .Item(0).Address
                txtBuilding.Text = .Item(0).Building
                txtTel.Text = .Item(0).Tel
                txtFax.Text = .Item(0).Fax
                ' The sales honorific also takes the customer's honorific, so a newly picked
                ' customer resets it.
                cboHonorific.Text = .Item(0).Honorific
            End With
        Else
            ' An unknown code switches to new-customer mode. That mode empties the boxes and ticks
            ' chkNewCustomer, so the user can type the customer in.
            editableCustomerInf(True)
        End If
    End Sub

    ''' <summary>
    ''' Runs for user clicks and also when editableCustomerInf changes the check. In the second case
    ''' the call below repeats the same mode and only sets bChgFlg.
    ''' </summary>
    Private Sub chkNewCustomer_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkNewCustomer.CheckedChanged
        If chkNewCustomer.Checked Then
            '得意先入力を可能にし、得意先関連情報をクリア
            editableCustomerInf(True)
        Else
            '得意先情報は入力できないようにする
            editableCustomerInf(False)
        End If
        ' Any change to the check marks the form as changed. This is why loadData and clear reset
        ' bChgFlg as their final step.
        bChgFlg = True
    End Sub

    ''' <summary>
    ''' お客様>>敬称が変更されたとき
    ''' 売上>>敬称も同時変更
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub cboCustomerMst_Honorific_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCustomerMst_Honorific.SelectedIndexChanged
        ' Keeps the sales honorific the same as the customer honorific whenever the customer's
        ' selection changes.
        cboHonorific.Text = cboCustomerMst_Honorific.Text
    End Sub

    ''' <summary>
    ''' 照会ボタンがクリックされた時
    ''' 見積／売上をロードし、画面へセット
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnReference_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnReference.Click
        'データセット定義
        '見積用
        Dim dtEstimateDetailTableAdapter As New DsEstimateTableAdapters.Tbl_EstimateDetailTableAdapter
        Dim dtEstimateDetail As New DsEstimate.Tbl_EstimateDetailDataTable

        '売上用
        Dim dtSalesDetailTableAdapter As New DsSalesTableAdapters.Tbl_SalesDetailTableAdapter
        Dim dtSalesDetail As New DsSales.Tbl_SalesDetailDataTable

        '参照先検索画面呼び出し
        Dim pfrm As New FrmHistoryGuide
        Dim cnt As Integer
        Dim rwNew As DsSales.Tbl_SalesDetailRow

        ' The history guide returns a category, a document number and, when a single line was
        ' picked, a detail number.
        pfrm.ShowDialog()

        If pfrm.DialogResult = DialogResult.OK Then
            ' The category "見積" copies lines from an estimate. Any other category copies lines
            ' from a past sale.
            If pfrm.sSelectedCategory = "見積" Then
                'ロード
                If pfrm.bSearchEachProductFlg Then
                    ' When bSearchEachProductFlg is set, only one line is fetched, by document
                    ' number and detail number. CInt throws if sSelectedDetailNo is not numeric.
                    dtEstimateDetailTableAdapter.FillByDetailNo(dtEstimateDetail, pfrm.sSelectedNo, CInt(pfrm.sSelectedDetailNo))
                Else
                    dtEstimateDetailTableAdapter.FillByEstimateNo(dtEstimateDetail, pfrm.sSelectedNo)
                End If

                '参照した見積明細を追加する
                For cnt = 0 To dtEstimateDetail.Count - 1
                    '行追加
                    rwNew = CType(DsSales.Tbl_SalesDetail.NewRow, DsSales.Tbl_SalesDetailRow)
                    ' Copied lines are given this form's sales number, not the number of the
                    ' source document.
                    rwNew.SalesNo = sSalesNo
                    If grdSales.RowCount > 1 Then
                        rwNew.DetailNo = grdSales.Item(grdSales_DetailNo.Index, grdSales.RowCount - 2).Value + 1
                    Else
                        rwNew.DetailNo = 1
                    End If
                    ' The typed row accessors throw on DBNull, so nullable columns are copied only
                    ' when set, and otherwise the new row keeps its default. The columns read
                    ' without a check must hold values in the source row.
                    If Not dtEstimateDetail(cnt).IsProductCategoryCDNull Then
                        rwNew.ProductCategoryCD = dtEstimateDetail(cnt).ProductCategoryCD
                    End If
                    If Not dtEstimateDetail(cnt).IsProductCDNull Then
                        rwNew.ProductCD = dtEstimateDetail(cnt).ProductCD
                    End If
                    rwNew.ProductName = dtEstimateDetail(cnt).ProductName
                    rwNew.Type = dtEstimateDetail(cnt).Type
                    If Not dtEstimateDetail(cnt).IsMakerCDNull Then
                        rwNew.MakerCD = dtEstimateDetail(cnt).MakerCD
                    End If
                    If Not dtEstimateDetail(cnt).IsSuuNull Then
                        rwNew.Suu = dtEstimateDetail(cnt).Suu
                    End If
                    rwNew.Unit = dtEstimateDetail(cnt).Unit
                    If Not dtEstimateDetail(cnt).IsUnitCostPriceNull Then
                        rwNew.UnitCostPrice = dtEstimateDetail(cnt).UnitCostPrice
                    End If
                    rwNew.CostPrice = dtEstimateDetail(cnt).CostPrice
                    If Not dtEstimateDetail(cnt).IsUnitPriceNull Then
                        rwNew.UnitPrice = dtEstimateDetail(cnt).UnitPrice
                    End If
                    If Not dtEstimateDetail(cnt).IsPriceNull Then
                        rwNew.Price = dtEstimateDetail(cnt).Price
                    End If
                    rwNew.Note = dtEstimateDetail(cnt).Note
                    rwNew.InternalComment = dtEstimateDetail(cnt).InternalComment
                    ' The registration time and host name describe this copy, not the source line.
                    rwNew.RegDate = Now
                    rwNew.RegMachine = System.Net.Dns.GetHostName
                    DsSales.Tbl_SalesDetail.AddTbl_SalesDetailRow(rwNew)
                Next

            Else
                'ロード
                If pfrm.bSearchEachProductFlg Then
                    ' Same fetch choice as for estimates, but from the sales detail table.
                    dtSalesDetailTableAdapter.FillByDetailNo(dtSalesDetail, pfrm.sSelectedNo, CInt(pfrm.sSelectedDetailNo))
                Else
                    dtSalesDetailTableAdapter.FillBySalesNo(dtSalesDetail, pfrm.sSelectedNo)
                End If
                '参照した売上情報を追加する
                For cnt = 0 To dtSalesDetail.Count - 1
                    '行追加
                    rwNew = CType(DsSales.Tbl_SalesDetail.NewRow, DsSales.Tbl_SalesDetailRow)
                    rwNew.SalesNo = sSalesNo
                    If grdSales.RowCount > 1 Then
                        ' Same numbering rule as the estimate branch: one more than the last real
                        ' line in the grid, or 1 if the grid has no lines.
                        rwNew.DetailNo = grdSales.Item(grdSales_DetailNo.Index, grdSales.RowCount - 2).Value + 1
                    Else
                        rwNew.DetailNo = 1
                    End If
                    If Not dtSalesDetail(cnt).IsProductCategoryCDNull Then
                        rwNew.ProductCategoryCD = dtSalesDetail(cnt).ProductCategoryCD
                    End If
                    If Not dtSalesDetail(cnt).IsProductCDNull Then
                        rwNew.ProductCD = dtSalesDetail(cnt).ProductCD
                    End If
                    rwNew.ProductName = dtSalesDetail(cnt).ProductName
                    rwNew.Type = dtSalesDetail(cnt).Type
                    If Not dtSalesDetail(cnt).IsMakerCDNull Then
                        rwNew.MakerCD = dtSalesDetail(cnt).MakerCD
                    End If
                    If Not dtSalesDetail(cnt).IsSuuNull Then
                        rwNew.Suu = dtSalesDetail(cnt).Suu
                    End If
                    rwNew.Unit = dtSalesDetail(cnt).Unit
                    If Not dtSalesDetail(cnt).IsUnitCostPriceNull Then
                        rwNew.UnitCostPrice = dtSalesDetail(cnt).UnitCostPrice
                    End If
                    rwNew.CostPrice = dtSalesDetail(cnt).CostPrice
                    If Not dtSalesDetail(cnt).IsUnitPriceNull Then
                        rwNew.UnitPrice = dtSalesDetail(cnt).UnitPrice
                    End If
                    If Not dtSalesDetail(cnt).IsPriceNull Then
                        rwNew.Price = dtSalesDetail(cnt).Price
                    End If
                    rwNew.Note = dtSalesDetail(cnt).Note
                    rwNew.InternalComment = dtSalesDetail(cnt).InternalComment
                    rwNew.RegDate = Now
                    rwNew.RegMachine = System.Net.Dns.GetHostName
                    ' Each copied line is appended after any lines already in the sale, so
                    ' references add lines and never replace them.
                    DsSales.Tbl_SalesDetail.AddTbl_SalesDetailRow(rwNew)
                Next
            End If

            '売上集計をセット
            calcPrice()

            '変更フラグをTRUE
            bChgFlg = True
        End If
        ' The guide is disposed whether or not OK was pressed. Totals and the change flag are
        ' updated only after lines were added.
        pfrm.Dispose()

    End Sub

    ''' <summary>
    ''' 入力タブが変更された時
    ''' 再計算結果を強制的に反映させるため
    ''' 再計算をここで発生させる
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tabSales_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles tabSales.SelectedIndexChanged
        '再計算発生
        '修正中のセルがある場合
        If DirectCast(tabSales, System.Windows.Forms.TabControl).SelectedTab.Equals(tbpCost) Then
            ' The step-down-and-back move below needs a current cell with a row below it.
            If Not IsNothing(grdCost.CurrentCell) Then
                ' Assigning the current cell to itself does nothing, so the code moves one row
                ' down and back, which ends any edit in progress. This needs a row below the
                ' current one. For example, a current cell on row 2 of 5 moves to row 3 and then
                ' back to row 2.
                If grdCost.CurrentCell.RowIndex < grdCost.RowCount - 1 Then
                    '選択中のセルへ再度移動することはできないため
                    '一旦移動してから本来のセルへ移動する
                    grdCost.CurrentCell = grdCost.Item(grdCost.CurrentCell.ColumnIndex, grdCost.CurrentCell.RowIndex + 1)
                    ' After the first move, CurrentCell.RowIndex already points at the lower row,
                    ' so subtracting 1 returns to the original row.
                    grdCost.CurrentCell = grdCost.Item(grdCost.CurrentCell.ColumnIndex, grdCost.CurrentCell.RowIndex - 1)
                End If
            End If
        Else
            If Not IsNothing(grdSales.CurrentCell) Then
                ' Same down-and-back move on the sales grid when any tab other than cost is
                ' selected.
                If grdSales.CurrentCell.RowIndex < grdSales.RowCount - 1 Then
                    '選択中のセルへ再度移動することはできないため
                    '一旦移動してから本来のセルへ移動する
                    grdSales.CurrentCell = grdSales.Item(grdSales.CurrentCell.ColumnIndex, grdSales.CurrentCell.RowIndex + 1)
                    grdSales.CurrentCell = grdSales.Item(grdSales.CurrentCell.ColumnIndex, grdSales.CurrentCell.RowIndex - 1)
                End If
            End If
        End If
    End Sub

#Region "Cost tab"
    ''' <summary>
    ''' 行が追加された時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks>行の初期値(特に連番、売上No等)を設定する</remarks>
    Private Sub grdCost_RowsAdded(ByVal sender As Object, ByVal e As DataGridViewRowsAddedEventArgs) Handles grdCost.RowsAdded
        ' Rows added while the grid has no current row are left alone.
        If IsNothing(grdCost.CurrentRow) Then
            Return
        End If

        '基本的にはCurrentCellがある前提
        '売上No、明細連番更新
        With grdCost
            '売上No
            If IsDBNull(grdCost.Item(grdCost_SalesNo.Index, e.RowIndex - 1).Value) _
                OrElse IsNothing(grdCost.Item(grdCost_SalesNo.Index, e.RowIndex - 1).Value) Then
                ' The defaults go to the row above the added one, e.RowIndex - 1. This is the row
                ' the user has just started, because the grid adds a fresh entry row below it.
                grdCost.Item(grdCost_SalesNo.Index, e.RowIndex - 1).Value = sSalesNo
            End If

            '明細連番
            If IsDBNull(grdCost.Item(grdCost_DetailNo.Index, e.RowIndex - 1).Value) _
                OrElse IsNothing(grdCost.Item(grdCost_DetailNo.Index, e.RowIndex - 1).Value) Then

                ' The first row gets detail number 1. Any other row gets the row above it plus 1;
                ' for example, if row index 3 is being filled and row 2 holds 5, it gets 6.
                If e.RowIndex - 1 = 0 Then
                    grdCost.Item(grdCost_DetailNo.Index, e.RowIndex - 1).Value = 1
                Else
                    grdCost.Item(grdCost_DetailNo.Index, e.RowIndex - 1).Value = grdCost.Item(grdCost_DetailNo.Index, e.RowIndex - 2).Value + 1
                End If
            End If

            '品名
            If IsDBNull(grdCost.Item(grdCost_ProductName.Index, e.RowIndex - 1).Value) _
                OrElse IsNothing(grdCost.Item(grdCost_ProductName.Index, e.RowIndex - 1).Value) Then
                grdCost.Item(grdCost_ProductName.Index, e.RowIndex - 1).Value = ""
            End If
            '区分
            If IsDBNull(grdCost.Item(grdCost_Type.Index, e.RowIndex - 1).Value) _
                OrElse IsNothing(grdCost.Item(grdCost_Type.Index, e.RowIndex - 1).Value) Then
                grdCost.Item(grdCost_Type.Index, e.RowIndex - 1).Value = ""
            End If
            '単位
            If IsDBNull(grdCost.Item(grdCost_Unit.Index, e.RowIndex - 1).Value) _
                OrElse IsNothing(grdCost.Item(grdCost_Unit.Index, e.RowIndex - 1).Value) Then
                grdCost.Item(grdCost_Unit.Index, e.RowIndex - 1).Value = ""
            End If
            '原価
            If IsDBNull(grdCost.Item(grdCost_CostPrice.Index, e.RowIndex - 1).Value) _
                OrElse IsNothing(grdCost.Item(grdCost_CostPrice.Index, e.RowIndex - 1).Value) Then
                ' Cost defaults to 0 rather than blank, while the text columns default to empty
                ' strings.
                grdCost.Item(grdCost_CostPrice.Index, e.RowIndex - 1).Value = 0
            End If
            '摘要
            If IsDBNull(grdCost.Item(grdCost_Note.Index, e.RowIndex - 1).Value) _
                OrElse IsNothing(grdCost.Item(grdCost_Note.Index, e.RowIndex - 1).Value) Then
                grdCost.Item(grdCost_Note.Index, e.RowIndex - 1).Value = ""
            End If
            '備考
            If IsDBNull(grdCost.Item(grdCost_InternalComment.Index, e.RowIndex - 1).Value) _
                OrElse IsNothing(grdCost.Item(grdCost_InternalComment.Index, e.RowIndex - 1).Value) Then
                grdCost.Item(grdCost_InternalComment.Index, e.RowIndex - 1).Value = ""
            End If
            '登録日時
            If IsDBNull(grdCost.Item(grdCost_RegDate.Index, e.RowIndex - 1).Value) _
                OrElse IsNothing(grdCost.Item(grdCost_RegDate.Index, e.RowIndex - 1).Value) Then
                ' The registration time and host name are stamped only when still empty, so values
                ' already present are kept.
                grdCost.Item(grdCost_RegDate.Index, e.RowIndex - 1).Value = Now
            End If
            '登録PC
            If IsDBNull(grdCost.Item(grdCost_RegMachine.Index, e.RowIndex - 1).Value) _
                OrElse IsNothing(grdCost.Item(grdCost_RegMachine.Index, e.RowIndex - 1).Value) Then
                grdCost.Item(grdCost_RegMachine.Index, e.RowIndex - 1).Value = System.Net.Dns.GetHostName
            End If
        End With
    End Sub

    ''' <summary>
    ''' セルの編集開始時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub grdCost_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) _
            Handles grdCost.CellBeginEdit
        ' The IME is set again when editing starts as well as when the cell changes, so the mode
        ' matches the column being edited.
        setCostGrdImeMode()
    End Sub

    ''' <summary>
    ''' Current Cell変更時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub grdCost_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles grdCost.CurrentCellChanged
        ' Moving to another cell updates the IME before the user types.
        setCostGrdImeMode()
    End Sub

    ''' <summary>
    ''' グリッドのImeModeを各セルのモードに合わせて変更する
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub setCostGrdImeMode()
        '各セルの特性に合わせてImeModeを変更する
        If Not IsNothing(grdCost.CurrentCell) Then
            With grdCost
                ' Columns that take Japanese text get Hiragana input, the type column gets Alpha
                ' input, and every other column, such as codes and amounts, has the IME disabled.
                If .CurrentCell.ColumnIndex = grdCost_ProductName.Index Then
                    '商品名の場合
                    .ImeMode = Windows.Forms.ImeMode.Hiragana
                ElseIf .CurrentCell.ColumnIndex = grdCost_Type.Index Then
                    '英数の場合
                    .ImeMode = Windows.Forms.ImeMode.Alpha
                ElseIf .CurrentCell.ColumnIndex = grdCost_MakerCD.Index Then
                    'メーカーの場合
                    .ImeMode = Windows.Forms.ImeMode.Hiragana
                ElseIf .CurrentCell.ColumnIndex = grdCost_Unit.Index Then
                    '単位の場合
                    .ImeMode = Windows.Forms.ImeMode.Hiragana
                ElseIf .CurrentCell.ColumnIndex = grdCost_Note.Index Then
                    '摘要の場合
                    .ImeMode = Windows.Forms.ImeMode.Hiragana
                ElseIf .CurrentCell.ColumnIndex = grdCost_InternalComment.Index Then
                    '備考の場合
                    .ImeMode = Windows.Forms.ImeMode.Hiragana
                Else
                    '他
                    .ImeMode = Windows.Forms.ImeMode.Disable
                End If
            End With
        End If
    End Sub


    ''' <summary>
    ''' grdCostのセル内容クリック時
    ''' 商品検索の時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub grdCost_CellContentClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) _
            Handles grdCost.CellContentClick

        Dim wRowIndex As Integer
        Dim sWk As String

        '不正なColumnindexの場合
        If e.ColumnIndex < 0 Then
            ' Clicks outside a real cell, on a header or row header, are ignored.
            Return
        End If

        '不正な行インデックス（ヘッダ行）の場合
        If e.RowIndex < 0 Then
            Return
        End If

        '商品検索ボタンの場合
        If e.ColumnIndex = grdCost_ProductGuide.Index Then
            ' The row is kept before the dialog opens, and all later writes go to that row.
            wRowIndex = e.RowIndex
            '商品検索呼び出し
            Dim pfrm As New FrmProductGuide
            Me.Visible = False
            pfrm.ShowDialog()
            Me.Visible = True
            ' The chosen product code goes into the row only on OK. Cancelling leaves the row
            ' unchanged.
            If pfrm.DialogResult = DialogResult.OK Then
                '商品検索画面で選択された商品CDを原価グリッドの商品CDへ設定
                grdCost.Item(grdCost_ProductCD.Index, wRowIndex).Value = pfrm.sProductCD
                '品名セルへCurrentCellを移動
                grdCost.CurrentCell = grdCost.Item(grdCost_ProductName.Index, wRowIndex)
                '品名を一旦変更してから元に戻し、編集状態にする
                sWk = grdCost.CurrentCell.Value           '現在の品名を退避
                ' Editing starts on the name cell without selecting its text.
                grdCost.BeginEdit(False)                        '編集開始
                ' The name is changed and then set back, so the editing control registers an edit
                ' while the text ends up unchanged.
                grdCost.EditingControl.Text = grdCost.CurrentCell.Value & " "   '品名を一旦変更する
                grdCost.EditingControl.Text = sWk               '退避した品名を設定する
                ' Moving back to the button column ends the edit on the name cell and commits it.
                grdCost.CurrentCell = grdCost.Item(e.ColumnIndex, wRowIndex)
            End If
            pfrm.Dispose()
        End If
    End Sub
#End Region

    ''' <summary>
    ''' セル検証時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub grdCost_CellValidating(ByVal sender As Object, _
                                       ByVal e As DataGridViewCellValidatingEventArgs) Handles grdCost.CellValidating

        'データセット定義
        Dim dtProduct As New DsMstProduct.Mst_ProductDataTable
        Dim dtProductTableAdapter As New DsMstProductTableAdapters.Mst_ProductTableAdapter
        '新規行は検証しない
        If e.RowIndex = grdCost.NewRowIndex Then
            ' The blank entry row is never checked, so leaving it does not raise the product code
            ' messages.
            Exit Sub
        End If

        ' Only the product code column is checked. An empty or DBNull code passes, so the code can
        ' be left blank.
        If e.ColumnIndex = grdCost_ProductCD.Index Then
            '商品CD
            If Not IsDBNull(grdCost.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue) Then
                If grdCost.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue.ToString.Length > 0 Then
                    '数値チェック
                    If Not modCalcTools.isInt32(grdCost.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue) Then
                        MsgBox("商品CDは数値のみ入力可能です。", 0, "商品CD")
                        ' Setting Cancel keeps the focus in the cell until the value passes
                        ' modCalcTools.isInt32 or is cleared.
                        e.Cancel = True
                        Exit Sub
                    Else
                        '商品マスタにあるかどうかチェック
                        dtProductTableAdapter.FillByProductCD(dtProduct, grdCost.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue)
                        ' The code is checked against the product master by a fill. Zero rows
                        ' means the code is not found, so the entry is rejected with the code
                        ' quoted in the message.
                        If dtProduct.Count = 0 Then
                            MsgBox("指定された商品CD " & grdCost.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue & " が見つかりません。", 0, "商品CD")
                            e.Cancel = True
                            Exit Sub
                        End If
                    End If
                End If
            End If
        End If

    End Sub

End Class
