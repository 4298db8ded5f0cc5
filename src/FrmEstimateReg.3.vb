' Loads a saved estimate into the form, or resets the form for a new one, and handles the menus,
' customer lookup, copying of detail lines from past documents, and the cost grid's events.
' loadData and clear fill the DsEstimate tables and the controls, then end by setting bChgFlg to
' False. Most user actions that change the estimate set it back to True. Other dialogs are shown
' modally, usually with this form hidden until they close, and the master lists they edit are
' refilled afterwards. System.Net is imported so Dns.GetHostName can stamp RegMachine on new
' detail rows.
Imports System.Net

Partial Public Class FrmEstimateReg
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' データ読込処理
    ''' </summary>
    Private Sub loadData(ByVal lsEstimateNo As String)

        Dim tblEstimate As New DsEstimateTableAdapters.Tbl_EstimateTableAdapter
        Dim tblEstimateDetail As New DsEstimateTableAdapters.Tbl_EstimateDetailTableAdapter
        Dim mstCustomer As New DsMstCustomer.Mst_CustomerDataTable
        Dim tblCustomer As New DsMstCustomerTableAdapters.Mst_CustomerTableAdapter


        ' Cleared before filling so no rows from a previously shown estimate remain next to the
        ' requested one.
        Me.DsEstimate.Tbl_Estimate.Clear()
        tblEstimate.FillByEstimateNo(Me.DsEstimate.Tbl_Estimate, lsEstimateNo)
        ' No header row for the number means the form closes and nothing below runs, so the
        ' customer, detail and totals are never populated.
        If Me.DsEstimate.Tbl_Estimate.Count = 0 Then
            MsgBox("見積情報が取得できません。", vbOKOnly, "見積情報取得")
            Me.Close()
            Return
        End If

        mstCustomer.Clear()
        tblCustomer.FillByCustomerCD(mstCustomer, Me.DsEstimate.Tbl_Estimate(0).CustomerCD)
        ' Must run before the text boxes are filled, because it blanks every customer field and
        ' locks all of them except the code; calling it afterwards would wipe the loaded values.
        editableCustomerInf(False)
        ' A missing customer master row still lets the load go on: the customer fields stay blank
        ' and the code box stays editable, so the user can pick a customer again.
        If mstCustomer.Count = 0 Then
            MsgBox("得意先情報が取得できません。" & vbCrLf & _
                    "得意先コード: " & Me.DsEstimate.Tbl_Estimate(0).CustomerCD & "が削除された可能性があります。" & vbCrLf & _
                    vbCrLf & _
                    "得意先を再度指定してください。", _
                    vbOKOnly, "得意先情報取得")
        Else
            txtCustomerCD.Text = mstCustomer(0).CustomerCD
            txtCustomerName.Text = mstCustomer(0).CustomerName
            txtCustomerNameKana.Text = mstCustomer(0).CustomerNameKana
            cboCustomerMst_Honorific.Text = mstCustomer(0).Honorific
            txtZipCD.Text = mstCustomer(0).ZipCD
            txtAddress.Text = mstCustomer(0).Address
            txtBuilding.Text = mstCustomer(0).Building
            txtTel.Text = mstCustomer(0).Tel
            txtFax.Text = mstCustomer(0).Fax
        End If

        ' The same date goes to the text box as "yyyy/MM/dd" and to the picker as a date-only
        ' value, so any time of day is dropped.
        txtEstimateDate.Text = Me.DsEstimate.Tbl_Estimate(0).EstimateDate.ToString("yyyy/MM/dd")
        dtpEstimateDate.Value = Me.DsEstimate.Tbl_Estimate(0).EstimateDate.Date
        txtEstimateNo.Text = Me.DsEstimate.Tbl_Estimate(0).EstimateNo
        txtSubject.Text = Me.DsEstimate.Tbl_Estimate(0).Subject
        txtContactFor.Text = Me.DsEstimate.Tbl_Estimate(0).ContactFor
        cboHonorific.Text = Me.DsEstimate.Tbl_Estimate(0).Honorific
        ' Three decimal places, e.g. a stored rate of 0.08 shows as "0.080".
        txtTaxRate.Text = Me.DsEstimate.Tbl_Estimate(0).TaxRate.ToString("0.000")
        txtDeliveryDate.Text = Me.DsEstimate.Tbl_Estimate(0).DeliveryDate
        txtDeliveryPlace.Text = Me.DsEstimate.Tbl_Estimate(0).DeliveryPlace
        txtPaymentWay.Text = Me.DsEstimate.Tbl_Estimate(0).PaymentWay
        txtEffectiveDate.Text = Me.DsEstimate.Tbl_Estimate(0).EffectiveDate
        ' The staff entry is chosen by value, so it only shows a selection when StaffCD matches a
        ' value in the combo's list.
        cboStaff.SelectedValue = Me.DsEstimate.Tbl_Estimate(0).StaffCD
        txtNote.Text = Me.DsEstimate.Tbl_Estimate(0).Note
        chkTotalPrintFlg.Checked = Me.DsEstimate.Tbl_Estimate(0).TotalPrintFlg


        ' Details are loaded after the header so that calcPrice below works on this estimate's
        ' lines.
        Me.DsEstimate.Tbl_EstimateDetail.Clear()
        tblEstimateDetail.FillByEstimateNo(Me.DsEstimate.Tbl_EstimateDetail, lsEstimateNo)

        calcPrice()

        setJumpDocumentButton()

        ' Reset last because the control assignments above can raise change handlers; for example,
        ' changing chkNewCustomer.Checked runs chkNewCustomer_CheckedChanged, which sets bChgFlg
        ' to True.
        bChgFlg = False

    End Sub

    ''' <summary>
    ''' 初期状態クリア処理
    ''' </summary>
    Private Sub clear()

        ' Puts the form into edit mode 1 for a fresh estimate.
        iEditMode = 1

        txtEstimateNo.Text = ""
        ' Placeholder number "DL" + two-digit year + "0000", e.g. year 2024 gives 24 and
        ' "DL240000", and year 2005 gives "5" padded to "05" and "DL050000"; new detail rows copy
        ' this into EstimateNo.
        sEstimateNo = "DL" & (Now.Year Mod 100).ToString.PadLeft(2, "0"c) & "0000"
        dtpEstimateDate.Value = Now.Date
        txtEstimateDate.Text = dtpEstimateDate.Value.ToString("yyyy/MM/dd")
        txtSubject.Text = ""
        editableCustomerInf(False)
        txtContactFor.Text = ""
        cboHonorific.Text = "様"
        ' CDbl throws if the stored TaxRate setting is not numeric, so the setting must hold a
        ' number.
        txtTaxRate.Text = CDbl(getPropertyValue("TaxRate")).ToString("0.000")
        txtDeliveryDate.Text = "別途御打合わせによる"
        txtDeliveryPlace.Text = "別途御打合わせによる"
        txtPaymentWay.Text = "別途御打合わせによる"
        txtEffectiveDate.Text = "見積日より、1週間以内"
        ' Selecting index 0 needs the staff list to hold at least one entry, or an exception is
        ' thrown.
        cboStaff.SelectedIndex = 0
        txtNote.Text = ""
        chkTotalPrintFlg.Checked = True

        ' Both tables are emptied so the bound grids show no lines; the summary boxes below are
        ' blanked directly rather than recalculated.
        Me.DsEstimate.Tbl_Estimate.Clear()
        Me.DsEstimate.Tbl_EstimateDetail.Clear()

        txtPrice.Text = ""
        txtTax.Text = ""
        txtTotalPrice.Text = ""
        txtCost.Text = ""
        txtProfit.Text = ""
        txtRate.Text = ""

        ' These buttons stay disabled for an estimate that has not been loaded.
        btnPrintEstimate.Enabled = False
        btnDel.Enabled = False
        btnCopy.Enabled = False

        txtEstimateDate.Select()

        setJumpDocumentButton()

        ' Reset after all defaults are set, so the change handlers fired above do not leave the
        ' new form marked as changed.
        bChgFlg = False

    End Sub

    ''' <summary>
    '''  得意先情報入力項目入力可否設定処理
    ''' </summary>
    Private Sub editableCustomerInf(ByVal bIsNew As Boolean)

        ' True switches to entering a new customer: the code box is blanked and locked, and the
        ' other fields are blanked and opened for input, with "御中" as the default honorific. False
        ' switches to picking from the master: the code box opens, and the rest are blanked and
        ' locked. In both branches every text field is cleared, so callers fill values only after
        ' this call.
        If bIsNew Then
            ' Setting Checked raises chkNewCustomer_CheckedChanged when the value changes, which
            ' calls this method again with the same flag; the nested call sets Checked to the
            ' value it already has, so it raises no further event.
            chkNewCustomer.Checked = True
            txtCustomerCD.Text = ""
            txtCustomerCD.ReadOnly = True
            txtCustomerCD.TabStop = False
            txtCustomerName.Text = ""
            txtCustomerName.ReadOnly = False
            txtCustomerName.TabStop = True
            txtCustomerNameKana.Text = ""
            txtCustomerNameKana.ReadOnly = False
            txtCustomerNameKana.TabStop = True
            cboCustomerMst_Honorific.Text = "御中"
            cboCustomerMst_Honorific.Enabled = True
            cboCustomerMst_Honorific.TabStop = True
            txtZipCD.Text = ""
            txtZipCD.ReadOnly = False
            txtZipCD.TabStop = True
            txtAddress.Text = ""
            txtAddress.ReadOnly = False
            txtAddress.TabStop = True
            txtBuilding.Text = ""
            txtBuilding.ReadOnly = False
            txtBuilding.TabStop = True
            txtTel.Text = ""
            txtTel.ReadOnly = False
            txtTel.TabStop = True
            txtFax.Text = ""
            txtFax.ReadOnly = False
            txtFax.TabStop = True
        Else
            chkNewCustomer.Checked = False
            txtCustomerCD.Text = ""
            txtCustomerCD.ReadOnly = False
            txtCustomerCD.TabStop = True
            txtCustomerName.Text = ""
            txtCustomerName.ReadOnly = True
            txtCustomerName.TabStop = False
            txtCustomerNameKana.Text = ""
            txtCustomerNameKana.ReadOnly = True
            txtCustomerNameKana.TabStop = False
            ' In this branch the customer honorific combo is only disabled; its text is kept, not
            ' cleared.
            cboCustomerMst_Honorific.Enabled = False
            cboCustomerMst_Honorific.TabStop = False
            txtZipCD.Text = ""
            txtZipCD.ReadOnly = True
            txtZipCD.TabStop = False
            txtAddress.Text = ""
            txtAddress.ReadOnly = True
            txtAddress.TabStop = False
            txtBuilding.Text = ""
            txtBuilding.ReadOnly = True
            txtBuilding.TabStop = False
            txtTel.Text = ""
            txtTel.ReadOnly = True
            txtTel.TabStop = False
            txtFax.Text = ""
            txtFax.ReadOnly = True
            txtFax.TabStop = False
        End If

    End Sub

    Private Sub tsmClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmClose.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' 商品管理メニュークリック処理
    ''' </summary>
    Private Sub tsmProduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmProduct.Click

        Dim frm As FrmProduct

        ' Each child form is modal. This form is hidden while it is open, and the child is
        ' disposed explicitly because a form shown with ShowDialog is not disposed when it closes.
        frm = New FrmProduct
        Me.Visible = False
        frm.ShowDialog()
        frm.Dispose()
        Me.Visible = True

    End Sub

    ''' <summary>
    ''' 商品分類管理メニュークリック処理
    ''' </summary>
    Private Sub tsmProductCategory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmProductCategory.Click

        Dim frm As FrmProductCategory
        Dim tbl As DsMstProductCategoryTableAdapters.SelectProductCategoryTableAdapter

        frm = New FrmProductCategory
        tbl = New DsMstProductCategoryTableAdapters.SelectProductCategoryTableAdapter

        Me.Visible = False
        frm.ShowDialog()
        frm.Dispose()
        Me.Visible = True

        ' Refilled after the dialog closes so the category list in DsMstProductCategory reflects
        ' any edits made there.
        Me.DsMstProductCategory.SelectProductCategory.Clear()
        tbl.Fill(Me.DsMstProductCategory.SelectProductCategory)

    End Sub

    ''' <summary>
    ''' メーカー管理メニュークリック処理
    ''' </summary>
    Private Sub tsmMaker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmMaker.Click

        Dim frm As FrmMaker
        Dim tbl As DsMstMakerTableAdapters.SelectMakerTableAdapter

        frm = New FrmMaker
        tbl = New DsMstMakerTableAdapters.SelectMakerTableAdapter

        Me.Visible = False
        frm.ShowDialog()
        frm.Dispose()
        Me.Visible = True

        ' The maker list is refilled for the same reason after the maker dialog closes.
        Me.DsMstMaker.SelectMaker.Clear()
        tbl.Fill(Me.DsMstMaker.SelectMaker)

    End Sub

    ''' <summary>
    ''' 見積カスタマイズメニュークリック処理
    ''' </summary>
    Private Sub tsmEstimateCustomize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmEstimateCustomize.Click

        Dim frm As FrmGridColumnCustomize

        ' The customize dialog receives this form, the grid to change and the tab caption; the
        ' cost menu below passes grdCost and the cost tab instead.
        frm = New FrmGridColumnCustomize(Me, Me.grdEstimate, Me.tbpEstimate.Text)
        Me.Visible = False
        frm.ShowDialog()
        frm.Dispose()
        Me.Visible = True

    End Sub

    ''' <summary>
    ''' 原価カスタマイズメニュークリック処理
    ''' </summary>
    Private Sub tsmCostCustomize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmCostCustomize.Click

        Dim frm As FrmGridColumnCustomize

        frm = New FrmGridColumnCustomize(Me, Me.grdCost, Me.tbpCost.Text)
        Me.Visible = False
        frm.ShowDialog()
        frm.Dispose()
        Me.Visible = True

    End Sub

    ''' <summary>
    ''' フォント変更メニュークリック処理
    ''' </summary>
    Private Sub tsmFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmFont.Click

        Dim font As FontDialog

        font = New FontDialog
        font.Font = tbpEstimate.Font
        font.Color = Color.Black
        ' Sizes are limited to 8 to 14 points, and colour, effects, help and apply are hidden, so
        ' only face and size can be chosen.
        font.MaxSize = 14
        font.MinSize = 8
        font.FontMustExist = True
        font.ShowColor = False
        font.ShowEffects = False
        font.ShowHelp = False
        font.ShowApply = False
        font.ScriptsOnly = False
        font.FixedPitchOnly = False
        font.AllowVerticalFonts = False
        font.AllowScriptChange = False
        font.AllowSimulations = False
        font.AllowVectorFonts = False

        If font.ShowDialog = DialogResult.OK Then
            ' The font is applied to both tab pages and to both grids' cell styles, and saved in
            ' user settings, so it lasts across runs.
            Me.tbpEstimate.Font = font.Font
            Me.tbpCost.Font = font.Font
            Me.grdEstimate.DefaultCellStyle.Font = font.Font
            Me.grdEstimate.ColumnHeadersDefaultCellStyle.Font = font.Font
            Me.grdCost.DefaultCellStyle.Font = font.Font
            Me.grdCost.ColumnHeadersDefaultCellStyle.Font = font.Font
            My.Settings.EstimateGridFont = font.Font
            My.Settings.Save()
        End If

        ' The dialog is disposed whether the user accepts or cancels.
        font.Dispose()

    End Sub

    ''' <summary>
    ''' 得意先検索ボタンクリック処理
    ''' </summary>
    Private Sub btnSearchCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearchCustomer.Click

        Dim frm As New FrmCustomerGuide

        Me.Visible = False
        frm.ShowDialog()
        Me.Visible = True

        ' The result is checked only after this form is visible again; the form is marked as
        ' changed only when a customer was actually chosen.
        If frm.DialogResult = Windows.Forms.DialogResult.OK Then
            showCustomerInfo(frm.sSelectedValue)
            bChgFlg = True
        End If
        frm.Dispose()

    End Sub

    ''' <summary>
    ''' 得意先情報表示状態設定処理
    ''' </summary>
    ''' <param name="sCustomerCD">[in]得意先CD</param>
    Private Sub showCustomerInfo(ByVal sCustomerCD As String)

        Dim mstCustomer As New DsMstCustomer.Mst_CustomerDataTable
        Dim tblCustomer As New DsMstCustomerTableAdapters.Mst_CustomerTableAdapter

        ' CInt throws on an empty or non-numeric code, so callers must pass a numeric customer
        ' code.
        tblCustomer.FillByCustomerCD(mstCustomer, CInt(sCustomerCD))

        If mstCustomer.Count > 0 Then
            ' 新規得意先チェックボックスをOFFにして、得意先情報項目を編集不可にする
            editableCustomerInf(False)
            ' 情報を描画する
            txtCustomerCD.Text = mstCustomer(0).CustomerCD
            txtCustomerName.Text = mstCustomer(0).CustomerName
            txtCustomerNameKana.Text = mstCustomer(0).CustomerNameKana
            cboCustomerMst_Honorific.Text = mstCustomer(0).Honorific
            txtZipCD.Text = mstCustomer(0).ZipCD
            txtAddress.Text = mstCustomer(0).Address
            txtBuilding.Text = mstCustomer(0).Building
            txtTel.Text = mstCustomer(0).Tel
            txtFax.Text = mstCustomer(0).Fax
            ' The estimate's own honorific follows the chosen customer's, overwriting what the
            ' user entered.
            cboHonorific.Text = mstCustomer(0).Honorific
        Else
            ' An unknown code switches to new-customer entry, which blanks all customer fields,
            ' including the code that was looked up.
            editableCustomerInf(True)
        End If

    End Sub

    ''' <summary>
    ''' 新規得意先チェックボックスチェック切替イベント
    ''' </summary>
    Private Sub chkNewCustomer_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles chkNewCustomer.CheckedChanged

        ' Each toggle blanks every customer field through editableCustomerInf, so switching modes
        ' discards what was typed.
        If chkNewCustomer.Checked Then
            editableCustomerInf(True)
        Else
            editableCustomerInf(False)
        End If
        bChgFlg = True

    End Sub

    ''' <summary>
    ''' 敬称コンボボックス選択値変更イベント
    ''' </summary>
    Private Sub cboCustomerMst_Honorific_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCustomerMst_Honorific.SelectedIndexChanged

        ' Keeps the estimate honorific in step with the customer honorific whenever the customer
        ' combo's selection changes.
        cboHonorific.Text = cboCustomerMst_Honorific.Text

    End Sub

    ''' <summary>
    ''' 見積書参照ボタンクリック処理
    ''' </summary>
    Private Sub btnReference_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReference.Click

        Dim tblEstimateDetail As New DsEstimateTableAdapters.Tbl_EstimateDetailTableAdapter
        Dim tblEstimateDetailData As New DsEstimate.Tbl_EstimateDetailDataTable
        Dim tblSalesDetail As New DsSalesTableAdapters.Tbl_SalesDetailTableAdapter
        Dim tblSalesDetailData As New DsSales.Tbl_SalesDetailDataTable
        ' Unlike the other dialogs, the history guide is shown without hiding this form.
        Dim frm As New FrmHistoryGuide
        Dim i As Integer
        Dim rowNew As DsEstimate.Tbl_EstimateDetailRow

        frm.ShowDialog()

        If frm.DialogResult = Windows.Forms.DialogResult.OK Then

            ' The category chosen in the guide decides the source: "見積" copies estimate detail
            ' lines, and any other value copies sales detail lines.
            If frm.sSelectedCategory = "見積" Then
                ' With the per-product flag set, only the one chosen line (document number plus
                ' detail number) is fetched; otherwise every line of the chosen document is
                ' fetched.
                If frm.bSearchEachProductFlg = True Then
                    tblEstimateDetail.FillByDetailNo(tblEstimateDetailData, frm.sSelectedNo, CInt(frm.sSelectedDetailNo))
                Else
                    tblEstimateDetail.FillByEstimateNo(tblEstimateDetailData, frm.sSelectedNo)
                End If
                For i = 0 To tblEstimateDetailData.Count - 1
                    rowNew = Me.DsEstimate.Tbl_EstimateDetail.NewRow

                    ' Copied lines always belong to the estimate now being edited, never to the
                    ' source document.
                    rowNew.EstimateNo = sEstimateNo
                    If Me.grdEstimate.RowCount > 1 Then
                        rowNew.DetailNo = Me.grdEstimate.Item(grdEstimate_DetailNo.Index, Me.grdEstimate.RowCount - 2).Value + 1
                    Else
                        rowNew.DetailNo = 1
                    End If
                    ' Nullable columns are copied only when the source has a value; otherwise the
                    ' new row keeps its column default.
                    If Not tblEstimateDetailData(i).IsProductCategoryCDNull Then
                        rowNew.ProductCategoryCD = tblEstimateDetailData(i).ProductCategoryCD
                    End If
                    If Not tblEstimateDetailData(i).IsProductCDNull Then
                        rowNew.ProductCD = tblEstimateDetailData(i).ProductCD
                    End If
                    rowNew.ProductName = tblEstimateDetailData(i).ProductName
                    rowNew.Type = tblEstimateDetailData(i).Type
                    If Not tblEstimateDetailData(i).IsMakerCDNull Then
                        rowNew.MakerCD = tblEstimateDetailData(i).MakerCD
                    End If
                    If Not tblEstimateDetailData(i).IsSuuNull Then
                        rowNew.Suu = tblEstimateDetailData(i).Suu
                    End If
                    rowNew.Unit = tblEstimateDetailData(i).Unit
                    If Not tblEstimateDetailData(i).IsUnitCostPriceNull Then
                        rowNew.UnitCostPrice = tblEstimateDetailData(i).UnitCostPrice
                    End If
                    rowNew.CostPrice = tblEstimateDetailData(i).CostPrice
                    If Not tblEstimateDetailData(i).IsUnitPriceNull Then
                        rowNew.UnitPrice = tblEstimateDetailData(i).UnitPrice
                    End If
                    If Not tblEstimateDetailData(i).IsPriceNull Then
                        rowNew.Price = tblEstimateDetailData(i).Price
                    End If
                    If Not tblEstimateDetailData(i).IsStandardPriceNull Then
                        rowNew.StandardPrice = tblEstimateDetailData(i).StandardPrice
                    End If
                    rowNew.Note = tblEstimateDetailData(i).Note
                    rowNew.InternalComment = tblEstimateDetailData(i).InternalComment
                    ' Copied lines always start unordered and are stamped with the current time
                    ' and this machine's host name, not the source's values.
                    rowNew.OrderFlg = False
                    rowNew.RegDate = Now
                    rowNew.RegMachine = Dns.GetHostName

                    Me.DsEstimate.Tbl_EstimateDetail.AddTbl_EstimateDetailRow(rowNew)
                Next
            Else
                If frm.bSearchEachProductFlg = True Then
                    tblSalesDetail.FillByDetailNo(tblSalesDetailData, frm.sSelectedNo, CInt(frm.sSelectedDetailNo))
                Else
                    tblSalesDetail.FillBySalesNo(tblSalesDetailData, frm.sSelectedNo)
                End If
                For i = 0 To tblSalesDetailData.Count - 1
                    rowNew = Me.DsEstimate.Tbl_EstimateDetail.NewRow

                    rowNew.EstimateNo = sEstimateNo
                    If Me.grdEstimate.RowCount > 1 Then
                        rowNew.DetailNo = Me.grdEstimate.Item(grdEstimate_DetailNo.Index, Me.grdEstimate.RowCount - 2).Value + 1
                    Else
                        rowNew.DetailNo = 1
                    End If
                    ' The sales branch mirrors the estimate branch, except that no StandardPrice
                    ' is copied, so that column keeps its default.
                    If Not tblSalesDetailData(i).IsProductCategoryCDNull Then
                        rowNew.ProductCategoryCD = tblSalesDetailData(i).ProductCategoryCD
                    End If
                    If Not tblSalesDetailData(i).IsProductCDNull Then
                        rowNew.ProductCD = tblSalesDetailData(i).ProductCD
                    End If
                    rowNew.ProductName = tblSalesDetailData(i).ProductName
                    rowNew.Type = tblSalesDetailData(i).Type
                    If Not tblSalesDetailData(i).IsMakerCDNull Then
                        rowNew.MakerCD = tblSalesDetailData(i).MakerCD
                    End If
                    If Not tblSalesDetailData(i).IsSuuNull Then
                        rowNew.Suu = tblSalesDetailData(i).Suu
                    End If
                    rowNew.Unit = tblSalesDetailData(i).Unit
                    If Not tblSalesDetailData(i).IsUnitCostPriceNull Then
                        rowNew.UnitCostPrice = tblSalesDetailData(i).UnitCostPrice
                    End If
                    rowNew.CostPrice = tblSalesDetailData(i).CostPrice
                    If Not tblSalesDetailData(i).IsUnitPriceNull Then
                        rowNew.UnitPrice = tblSalesDetailData(i).UnitPrice
                    End If
                    If Not tblSalesDetailData(i).IsPriceNull Then
                        rowNew.Price = tblSalesDetailData(i).Price
                    End If
                    rowNew.Note = tblSalesDetailData(i).Note
                    rowNew.InternalComment = tblSalesDetailData(i).InternalComment
                    rowNew.OrderFlg = False
                    rowNew.RegDate = Now
                    rowNew.RegMachine = Dns.GetHostName

                    Me.DsEstimate.Tbl_EstimateDetail.AddTbl_EstimateDetailRow(rowNew)
                Next
            End If

            ' Totals are recalculated once, after all copied lines have been added.
            calcPrice()

            bChgFlg = True

        End If
        frm.Dispose()

    End Sub

    ''' <summary>
    ''' 見積タブ選択変更イベント
    ''' </summary>
    Private Sub tabEstimate_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles tabEstimate.SelectedIndexChanged

        ' When the tab changes, the visible grid's current cell is moved down one row and back, so
        ' the same cell is selected again and CurrentCellChanged fires twice (for grdCost this
        ' reruns setCostGrdImeMode). The row check keeps RowIndex + 1 in range; e.g. with RowCount
        ' 4 and the current row at index 3, nothing moves.
        If tabEstimate.SelectedTab.Equals(Me.tbpCost) Then
            If Not IsNothing(Me.grdCost.CurrentCell) Then
                If Me.grdCost.CurrentCell.RowIndex < Me.grdCost.RowCount - 1 Then
                    Me.grdCost.CurrentCell = Me.grdCost(Me.grdCost.CurrentCell.ColumnIndex, Me.grdCost.CurrentCell.RowIndex + 1)
                    Me.grdCost.CurrentCell = Me.grdCost(Me.grdCost.CurrentCell.ColumnIndex, Me.grdCost.CurrentCell.RowIndex - 1)
                End If
            End If
        Else
            If Not IsNothing(Me.grdEstimate.CurrentCell) Then
                If Me.grdEstimate.CurrentCell.RowIndex < Me.grdEstimate.RowCount - 1 Then
                    Me.grdEstimate.CurrentCell = Me.grdEstimate(Me.grdEstimate.CurrentCell.ColumnIndex, Me.grdEstimate.CurrentCell.RowIndex + 1)
                    Me.grdEstimate.CurrentCell = Me.grdEstimate(Me.grdEstimate.CurrentCell.ColumnIndex, Me.grdEstimate.CurrentCell.RowIndex - 1)
                End If
            End If
        End If

    End Sub

#Region "原価グリッドイベント"

    ''' <summary>
    ''' グリッド列追加時イベント
    ''' </summary>
    Private Sub grdCost_RowsAdded(sender As System.Object, e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles grdCost.RowsAdded

        ' No current row means the grid is not in user editing, e.g. while it is being filled, so
        ' no defaults are written.
        If IsNothing(Me.grdCost.CurrentRow) Then
            Return
        End If

        ' Defaults go into the row just above e.RowIndex, which is the row the user has just
        ' turned into a real line when the grid appended a fresh blank row. Only empty cells
        ' (DBNull or Nothing) are filled, so values already entered are kept.
        If IsDBNull(Me.grdCost.Item(grdCost_EstimateNo.Index, e.RowIndex - 1).Value) OrElse _
                IsNothing(Me.grdCost.Item(grdCost_EstimateNo.Index, e.RowIndex - 1).Value) Then
            Me.grdCost.Item(grdCost_EstimateNo.Index, e.RowIndex - 1).Value = sEstimateNo
        End If
        If IsDBNull(Me.grdCost.Item(grdCost_DetailNo.Index, e.RowIndex - 1).Value) OrElse _
            IsNothing(Me.grdCost.Item(grdCost_DetailNo.Index, e.RowIndex - 1).Value) Then
            ' The first line gets DetailNo 1; a later line gets the DetailNo above it plus 1, e.g.
            ' a previous line numbered 5 gives 6.
            If e.RowIndex - 1 = 0 Then
                Me.grdCost.Item(grdCost_DetailNo.Index, e.RowIndex - 1).Value = 1
            Else
                Me.grdCost.Item(grdCost_DetailNo.Index, e.RowIndex - 1).Value = Me.grdCost.Item(grdCost_DetailNo.Index, e.RowIndex - 2).Value + 1
            End If
        End If
        If IsDBNull(Me.grdCost.Item(grdCost_ProductName.Index, e.RowIndex - 1).Value) OrElse _
                IsNothing(Me.grdCost.Item(grdCost_ProductName.Index, e.RowIndex - 1).Value) Then
            Me.grdCost.Item(grdCost_ProductName.Index, e.RowIndex - 1).Value = ""
        End If
        If IsDBNull(Me.grdCost.Item(grdCost_Type.Index, e.RowIndex - 1).Value) OrElse _
                IsNothing(Me.grdCost.Item(grdCost_Type.Index, e.RowIndex - 1).Value) Then
            Me.grdCost.Item(grdCost_Type.Index, e.RowIndex - 1).Value = ""
        End If
        If IsDBNull(Me.grdCost.Item(grdCost_Unit.Index, e.RowIndex - 1).Value) OrElse _
                IsNothing(Me.grdCost.Item(grdCost_Unit.Index, e.RowIndex - 1).Value) Then
            Me.grdCost.Item(grdCost_Unit.Index, e.RowIndex - 1).Value = ""
        End If
        ' Empty text columns become "", the cost becomes 0 and the order flag False, so the new
        ' line holds no nulls in these columns.
        If IsDBNull(Me.grdCost.Item(grdCost_CostPrice.Index, e.RowIndex - 1).Value) OrElse _
                IsNothing(Me.grdCost.Item(grdCost_CostPrice.Index, e.RowIndex - 1).Value) Then
            Me.grdCost.Item(grdCost_CostPrice.Index, e.RowIndex - 1).Value = 0
        End If
        If IsDBNull(Me.grdCost.Item(grdCost_Note.Index, e.RowIndex - 1).Value) OrElse _
                IsNothing(Me.grdCost.Item(grdCost_Note.Index, e.RowIndex - 1).Value) Then
            Me.grdCost.Item(grdCost_Note.Index, e.RowIndex - 1).Value = ""
        End If
        If IsDBNull(Me.grdCost.Item(grdCost_InternalComment.Index, e.RowIndex - 1).Value) OrElse _
                IsNothing(Me.grdCost.Item(grdCost_InternalComment.Index, e.RowIndex - 1).Value) Then
            Me.grdCost.Item(grdCost_InternalComment.Index, e.RowIndex - 1).Value = ""
        End If
        If IsDBNull(Me.grdCost.Item(grdCost_OrderFlg.Index, e.RowIndex - 1).Value) OrElse _
                IsNothing(Me.grdCost.Item(grdCost_OrderFlg.Index, e.RowIndex - 1).Value) Then
            Me.grdCost.Item(grdCost_OrderFlg.Index, e.RowIndex - 1).Value = False
        End If
        If IsDBNull(Me.grdCost.Item(grdCost_RegDate.Index, e.RowIndex - 1).Value) OrElse _
                IsNothing(Me.grdCost.Item(grdCost_RegDate.Index, e.RowIndex - 1).Value) Then
            Me.grdCost.Item(grdCost_RegDate.Index, e.RowIndex - 1).Value = Now
        End If
        If IsDBNull(Me.grdCost.Item(grdCost_RegMachine.Index, e.RowIndex - 1).Value) OrElse _
                IsNothing(Me.grdCost.Item(grdCost_RegMachine.Index, e.RowIndex - 1).Value) Then
            Me.grdCost.Item(grdCost_RegMachine.Index, e.RowIndex - 1).Value = Dns.GetHostName
        End If

    End Sub

    ''' <summary>
    ''' グリッドセル編集開始イベント
    ''' </summary>
    Private Sub grdCost_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles grdCost.CellBeginEdit

        ' The IME mode is set both when editing starts and when the current cell moves, so typing
        ' uses the input mode of the column being edited.
        setCostGrdImeMode()

    End Sub

    ''' <summary>
    ''' グリッドカレントセル変更後イベント
    ''' </summary>
    Private Sub grdCost_CurrentCellChanged(sender As System.Object, e As System.EventArgs) Handles grdCost.CurrentCellChanged

        setCostGrdImeMode()

    End Sub

    ''' <summary>
    ''' グリッドImeMode設定処理
    ''' </summary>
    Private Sub setCostGrdImeMode()

        ' Product name, maker, unit, note and internal comment use Hiragana input, type uses Alpha
        ' input, and every other column turns the IME off; nothing changes when there is no
        ' current cell.
        If Not IsNothing(Me.grdCost.CurrentCell) Then
            If Me.grdCost.CurrentCell.ColumnIndex = grdCost_ProductName.Index Then
                Me.grdCost.ImeMode = System.Windows.Forms.ImeMode.Hiragana
            ElseIf Me.grdCost.CurrentCell.ColumnIndex = grdCost_Type.Index Then
                Me.grdCost.ImeMode = System.Windows.Forms.ImeMode.Alpha
            ElseIf Me.grdCost.CurrentCell.ColumnIndex = grdCost_MakerCD.Index Then
                Me.grdCost.ImeMode = System.Windows.Forms.ImeMode.Hiragana
            ElseIf Me.grdCost.CurrentCell.ColumnIndex = grdCost_Unit.Index Then
                Me.grdCost.ImeMode = System.Windows.Forms.ImeMode.Hiragana
            ElseIf Me.grdCost.CurrentCell.ColumnIndex = grdCost_Note.Index Then
                Me.grdCost.ImeMode = System.Windows.Forms.ImeMode.Hiragana
            ElseIf Me.grdCost.CurrentCell.ColumnIndex = grdCost_InternalComment.Index Then
                Me.grdCost.ImeMode = System.Windows.Forms.ImeMode.Hiragana
            Else
                Me.grdCost.ImeMode = System.Windows.Forms.ImeMode.Disable
            End If
        End If

    End Sub

    ''' <summary>
    ''' グリッドコンテンツクリック時イベント
    ''' </summary>
    Private Sub grdCost_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdCost.CellContentClick

        If e.ColumnIndex >= 0 Then
            ' Clicks on the header row (RowIndex below 0) are ignored.
            If e.RowIndex < 0 Then
                Return
            End If

            If e.ColumnIndex = grdCost_ProductGuide.Index Then
                Dim frm As New FrmProductGuide
                Dim sProductName As String

                Me.Visible = False
                frm.ShowDialog()
                Me.Visible = True

                If frm.DialogResult = Windows.Forms.DialogResult.OK Then
                    ' Only the product code is written straight into the cell; the product name
                    ' cell below is put through an edit.
                    Me.grdCost.Item(grdCost_ProductCD.Index, e.RowIndex).Value = frm.sProductCD

                    ' Moves to the name cell and opens it for editing, then sets the editing text
                    ' to the value plus a space and back to the saved value. The final text is
                    ' unchanged, but the editing control sees a text change, so the cell counts as
                    ' edited.
                    Me.grdCost.CurrentCell = Me.grdCost.Item(grdCost_ProductName.Index, e.RowIndex)
                    sProductName = Me.grdCost.CurrentCell.Value
                    Me.grdCost.BeginEdit(False)
                    Me.grdCost.EditingControl.Text = Me.grdCost.CurrentCell.Value & " "
                    Me.grdCost.EditingControl.Text = sProductName
                    ' Moving the current cell back to the guide column ends the edit started above
                    ' and commits the name cell.
                    Me.grdCost.CurrentCell = Me.grdCost(e.ColumnIndex, e.RowIndex)
                End If
                frm.Dispose()
            End If
        End If

    End Sub

#End Region

End Class
