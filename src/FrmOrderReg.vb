' Edits, saves, prints and deletes one order placed with a supplier: one header row in
' DsOrder.Tbl_Order and its lines in DsOrder.Tbl_OrderDetail, shown in grdDetail. On Load the
' master lists are filled, then the form loads an existing order by number, starts a blank order,
' or starts a blank order seeded from an estimate's detail rows. Grid edits run calcRowPrice and
' calcPrice, which keep each row's Price and the subtotal, tax and total boxes current, and every
' edit handler sets bChgFlg. Register, print and close all follow the same order: isReg, then
' regData, which numbers a new order with getNextOrderNo and writes header then details in one
' transaction.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient
Imports solnetor.DsOrderTableAdapters

Public Class FrmOrderReg
    ''' <summary>
    ''' Also set by loadData from the stored order, so re-saving a loaded order keeps its
    ''' EstimateNo, and written back to the header by setOrderData.
    ''' </summary>
    Private sEstimateNo As String = "" '見積からの呼び出し元の見積番号

    Public Sub New()
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' txtOrderNo is filled before Load runs, so FrmOrderReg_Load takes the loadData path instead
    ''' of clearing the form.
    ''' </summary>
    Public Sub New(ByVal sOrderNo As String)
        InitializeComponent()
        '発注を直接表示.
        txtOrderNo.Text = sOrderNo
    End Sub

    ''' <summary>
    ''' The three master lists are filled first because clear() sets cboStaff.SelectedIndex to 0 and
    ''' loadData sets cboStaff.SelectedValue, and both need the staff items already present.
    ''' </summary>
    Private Sub FrmOrderReg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        SelectMakerTableAdapter.Fill(Me.DsMstMaker.SelectMaker)
        SelectProductCategoryTableAdapter.Fill(Me.DsMstProductCategory.SelectProductCategory)
        SelectStaffTableAdapter.Fill(Me.DsMstStaff.SelectStaff)

        If txtOrderNo.Text.Length = 0 Then
            'クリア
            clear()
            ' The estimate path only runs if setEstimateNo was called before the form was shown.
            ' Once Load has run, a later call has no effect until the form is loaded again.
            If sEstimateNo.Length > 0 Then
                '見積からの発注作成
                loadEstimateData(sEstimateNo)

                ' loadEstimateData adds detail rows without updating the totals, so they are
                ' summed again here.
                calcPrice()
            End If
        Else
            '発注取得
            loadData(txtOrderNo.Text)

        End If

    End Sub

    ''' <summary>
    ''' Must be called before Load, because sEstimateNo is read only in FrmOrderReg_Load.
    ''' </summary>
    Friend Sub setEstimateNo(ByVal lsEstimateNo As String)
        sEstimateNo = lsEstimateNo
    End Sub
    ''' <summary>
    ''' Resets the form to an empty, unsaved order. Setting the text boxes fires their TextChanged
    ''' handlers, which set bChgFlg, so bChgFlg is cleared as the last step; moving that line up
    ''' would leave a freshly cleared form marked as changed.
    ''' </summary>
    Private Sub clear()
        txtOrderNo.Text = ""
        dtpOrderDate.Value = Now.Date
        txtOrderDate.Text = Now.Date.ToString("yyyy/MM/dd")
        txtSubject.Text = ""
        txtSupplierCD.Text = ""
        txtSupplierName.Text = ""
        txtContactFor.Text = ""
        cboHonorific.SelectedItem = "様"
        txtDeliveryDate.Text = ""
        txtDeliveryPlace.Text = ""
        txtPaymentWay.Text = ""
        txtOther.Text = ""
        ' Index 0 needs the staff list already filled, which FrmOrderReg_Load does before calling
        ' this.
        cboStaff.SelectedIndex = 0

        DsOrder.Tbl_Order.Clear()
        DsOrder.Tbl_OrderDetail.Clear()


        ' The tax rate for a new order comes from the "TaxRate" property setting; a loaded order
        ' uses its stored TaxRate instead.
        txtTaxRate.Text = getPropertyValue("TaxRate")
        txtNote.Text = ""

        ' There is no saved order to delete yet; loadData turns the button back on.
        btnDel.Enabled = False
        txtOrderDate.Select()

        calcPrice()

        bChgFlg = False
    End Sub

    ''' <summary>
    ''' Refills the header and detail tables from the database for one order number and copies the
    ''' header into the controls. If the header is not found, the form shows a message and closes
    ''' without touching the details.
    ''' </summary>
    Private Sub loadData(ByVal lsOrderNo As String)
        Dim adapter As New Tbl_OrderTableAdapter
        Dim adapterDtl As New Tbl_OrderDetailTableAdapter
        Dim dsCustomer As New DsMstCustomer.Mst_CustomerDataTable
        Dim adapterCustomer As New DsMstCustomerTableAdapters.Mst_CustomerTableAdapter

        DsOrder.Tbl_Order.Clear()
        adapter.FillByOrderNo(DsOrder.Tbl_Order, lsOrderNo)

        If DsOrder.Tbl_Order.Count = 0 Then
            MsgBox("注文情報が取得できません。", MsgBoxStyle.OkOnly, "注文情報取得")
            Me.Close() : Exit Sub
        End If

        dsCustomer.Clear()
        ' The supplier name is looked up fresh rather than stored on the order. If the supplier
        ' row is missing, the user is warned and the supplier boxes are left as they were, so
        ' isReg will reject a save only when txtSupplierCD is empty.
        adapterCustomer.FillByCustomerCD(dsCustomer, DsOrder.Tbl_Order.Item(0).SupplierCD)
        If dsCustomer.Count = 0 Then
            MsgBox("仕入先情報が取得できません。" & vbNewLine & "仕入先コード: " & DsOrder.Tbl_Order.Item(0).SupplierCD & "が削除された可能性があります。" & vbNewLine & vbNewLine & "仕入先を再度指定してください。", MsgBoxStyle.OkOnly, "得意先情報取得")
        Else
            txtSupplierCD.Text = dsCustomer.Item(0).CustomerCD
            txtSupplierName.Text = dsCustomer.Item(0).CustomerName

        End If

        txtOrderDate.Text = DsOrder.Tbl_Order.Item(0).OrderDate.ToString("yyyy/MM/dd")
        dtpOrderDate.Value = DsOrder.Tbl_Order.Item(0).OrderDate.Date
        txtOrderNo.Text = DsOrder.Tbl_Order.Item(0).OrderNo
        txtSubject.Text = DsOrder.Tbl_Order.Item(0).Subject
        txtContactFor.Text = DsOrder.Tbl_Order.Item(0).ContactFor
        cboHonorific.Text = DsOrder.Tbl_Order.Item(0).Honorific
        ' Shown with two decimals. txtTaxRate_TextChanged fires here and runs calcPrice against
        ' the old grid contents; the calcPrice call further down runs after the details are
        ' loaded.
        txtTaxRate.Text = DsOrder.Tbl_Order.Item(0).TaxRate.ToString("0.00")
        txtDeliveryDate.Text = DsOrder.Tbl_Order.Item(0).DeliveryDate
        txtDeliveryPlace.Text = DsOrder.Tbl_Order.Item(0).DeliveryPlace
        txtPaymentWay.Text = DsOrder.Tbl_Order.Item(0).PaymentWay
        txtOther.Text = DsOrder.Tbl_Order.Item(0).Other
        cboStaff.SelectedValue = DsOrder.Tbl_Order.Item(0).StaffCD
        txtNote.Text = DsOrder.Tbl_Order.Item(0).Note

        ' Keeps the link to the source estimate so setOrderData writes the same EstimateNo when
        ' the order is saved again.
        sEstimateNo = DsOrder.Tbl_Order.Item(0).EstimateNo

        '注文明細.
        DsOrder.Tbl_OrderDetail.Clear()
        adapterDtl.FillByOrderNo(DsOrder.Tbl_OrderDetail, lsOrderNo)

        ' bChgFlg is cleared only after calcPrice and all the assignments above, since each of
        ' them fires change handlers that set it.
        calcPrice()

        btnDel.Enabled = True
        bChgFlg = False

    End Sub

    ''' <summary>
    ''' Copies every detail row of an estimate into DsOrder.Tbl_OrderDetail as new rows. Only the
    ''' estimate's existence is checked; none of its header fields are copied. Nullable columns are
    ''' copied only when set, because reading a null column through a typed row property throws.
    ''' </summary>
    Private Sub loadEstimateData(ByVal lsEstimateNo As String)
        Dim adapterEstimate As New DsEstimateTableAdapters.Tbl_EstimateTableAdapter
        Dim dsEstimate As New DsEstimate.Tbl_EstimateDataTable
        Dim adapterDtl As New DsEstimateTableAdapters.Tbl_EstimateDetailTableAdapter
        Dim dsDtl As New DsEstimate.Tbl_EstimateDetailDataTable
        Dim rowDtl As DsEstimate.Tbl_EstimateDetailRow
        Dim rowOrderDtl As DsOrder.Tbl_OrderDetailRow

        '見積取得
        adapterEstimate.FillByEstimateNo(dsEstimate, lsEstimateNo)
        If dsEstimate.Count = 0 Then
            MsgBox("見積No " & lsEstimateNo & " が見つかりません。", MsgBoxStyle.OkOnly, "見積")

            Exit Sub
        End If

        '見積明細コピー
        adapterDtl.FillByEstimateNo(dsDtl, lsEstimateNo)
        For Each rowDtl In dsDtl.Rows
            rowOrderDtl = DsOrder.Tbl_OrderDetail.NewTbl_OrderDetailRow

            ' clear() has already emptied txtOrderNo, so this is empty here; setOrderData later
            ' stamps every detail with the new order's number.
            rowOrderDtl.OrderNo = txtOrderNo.Text
            ' The estimate's DetailNo is kept as is; setOrderData renumbers all rows 1, 2, 3… when
            ' the order is saved.
            rowOrderDtl.DetailNo = rowDtl.DetailNo

            If Not rowDtl.IsProductCategoryCDNull Then
                rowOrderDtl.ProductCategoryCD = rowDtl.ProductCategoryCD
            End If

            If Not rowDtl.IsProductCDNull Then
                rowOrderDtl.ProductCD = rowDtl.ProductCD
            End If

            rowOrderDtl.ProductName = rowDtl.ProductName
            rowOrderDtl.Type = rowDtl.Type

            If Not rowDtl.IsMakerCDNull Then
                rowOrderDtl.MakerCD = rowDtl.MakerCD
            End If

            If Not rowDtl.IsSuuNull Then
                rowOrderDtl.Suu = rowDtl.Suu
            End If
            rowOrderDtl.Unit = rowDtl.Unit

            If Not rowDtl.IsUnitCostPriceNull Then
                ' The order line takes the estimate's cost side: UnitCostPrice becomes UnitPrice
                ' and CostPrice becomes Price.
                rowOrderDtl.UnitPrice = rowDtl.UnitCostPrice
            End If
            rowOrderDtl.Price = rowDtl.CostPrice

            rowOrderDtl.Note = rowDtl.Note

            rowOrderDtl.RegDate = Now
            rowOrderDtl.RegMachine = System.Net.Dns.GetHostName

            '行追加
            DsOrder.Tbl_OrderDetail.AddTbl_OrderDetailRow(rowOrderDtl)
        Next
    End Sub

    ''' <summary>
    ''' Unsaved-change flag. Edit handlers set it; clear(), loadData and a save from the print
    ''' button clear it. btnPrintOrder_Click and the closing handler read it to decide whether to
    ''' offer a save.
    ''' </summary>
    Private bChgFlg As Boolean

    Private Sub tsmClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmClose.Click
        Me.Close()
    End Sub


#Region "マスタメンテ系メニュー制御"
    ''' <summary>
    ''' Each master-maintenance handler hides this form while its dialog is open modally, then shows
    ''' it again.
    ''' </summary>
    Private Sub tsmCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmCustomer.Click
        Dim frmCustomer As New FrmCustomer

        Me.Visible = False
        frmCustomer.ShowDialog(Me)
        frmCustomer.Dispose()
        Me.Visible = True

    End Sub

    Private Sub tsmProduct_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmProduct.Click
        Dim frmProduct As New FrmProduct

        Me.Visible = False
        frmProduct.ShowDialog()
        frmProduct.Dispose()
        Me.Visible = True
    End Sub

    Private Sub tsmProductCategory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmProductCategory.Click
        Dim frmProductCategory As New FrmProductCategory
        Dim adapterProductCategory As New solnetor.DsMstProductCategoryTableAdapters.SelectProductCategoryTableAdapter

        Me.Visible = False
        frmProductCategory.ShowDialog()
        frmProductCategory.Dispose()
        Me.Visible = True

        ' Category and maker lists are refilled after their dialogs close, so codes added or
        ' renamed there appear in this form's lookups.
        DsMstProductCategory.SelectProductCategory.Clear()
        adapterProductCategory.Fill(DsMstProductCategory.SelectProductCategory)
    End Sub


    Private Sub tsmMaker_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmMaker.Click
        Dim frmMaker As New FrmMaker
        Dim adapterMaker As New solnetor.DsMstMakerTableAdapters.SelectMakerTableAdapter

        Me.Visible = False
        frmMaker.ShowDialog()
        frmMaker.Dispose()
        Me.Visible = True

        Me.DsMstMaker.SelectMaker.Clear()
        adapterMaker.Fill(Me.DsMstMaker.SelectMaker)
    End Sub

#End Region

    Private Sub txtOrderDate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtOrderDate.TextChanged
        bChgFlg = True
    End Sub
    ''' <summary>
    ''' An empty date is accepted here and rejected later by isReg. A value that isDate rejects
    ''' cancels validation, so focus stays in the box.
    ''' </summary>
    Private Sub txtOrderDate_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtOrderDate.Validating
        If Me.txtOrderDate.Text.Length > 0 Then
            If Not isDate(Me.txtOrderDate.Text) Then
                MsgBox("日付型 yyyy/mm/dd で入力してください。", MsgBoxStyle.OkOnly, "発注日")
                e.Cancel = True : Exit Sub
            End If

            Dim dDate As DateTime = CDate(Me.txtOrderDate.Text)
            ' Splitting on "/", "-" or "." into exactly two parts means only month and day were
            ' typed; the year is then chosen by getNearDate from that month and day. Any other
            ' accepted date is rewritten as year/MM/dd with zero-padded month and day.
            If Me.txtOrderDate.Text.ToString.Split("/"c).Length = 2 Or Me.txtOrderDate.Text.ToString.Split("-"c).Length = 2 Or Me.txtOrderDate.Text.ToString.Split("."c).Length = 2 Then
                txtOrderDate.Text = getNearDate(dDate.Month, dDate.Day)
            Else
                txtOrderDate.Text = dDate.Year & "/" & dDate.Month.ToString.PadLeft(2, "0"c) & "/" & dDate.Day.ToString.PadLeft(2, "0"c)
            End If

            ' Setting the picker fires dtpOrderDate_ValueChanged, which writes the text again in
            ' yyyy/MM/dd form. setOrderData saves the picker's date, not this text.
            Me.dtpOrderDate.Value = Date.Parse(Me.txtOrderDate.Text)

        End If
    End Sub


    Private Sub dtpOrderDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpOrderDate.ValueChanged
        ' MinDate is treated as no date, shown as an empty text box.
        If dtpOrderDate.Value <> dtpOrderDate.MinDate Then
            txtOrderDate.Text = dtpOrderDate.Value.ToString("yyyy/MM/dd")
        Else
            txtOrderDate.Text = ""
        End If
        bChgFlg = True
    End Sub

    Private Sub txtSupplierCD_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSupplierCD.TextChanged
        bChgFlg = True
    End Sub

    Private Sub txtSupplierCD_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSupplierCD.KeyDown
        'Enterキー押下．
        If e.KeyCode = Keys.Enter Then
            ' Calling the Validating handler directly with a fresh CancelEventArgs runs the same
            ' lookup and messages on Enter. The Cancel it sets is discarded, and focus does not
            ' move.
            Call txtSupplierCD_Validating(Nothing, New System.ComponentModel.CancelEventArgs)

            txtSupplierCD.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' A non-empty code must pass isInt32 and match a customer row; otherwise Cancel keeps focus in
    ''' the box. An empty code passes here and is rejected by isReg.
    ''' </summary>
    Private Sub txtSupplierCD_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSupplierCD.Validating
        Dim table As New DsMstCustomer.Mst_CustomerDataTable
        Dim adapter As New solnetor.DsMstCustomerTableAdapters.Mst_CustomerTableAdapter

        If txtSupplierCD.Text.Trim.Length > 0 Then
            If isInt32(txtSupplierCD.Text) Then
                adapter.FillByCustomerCD(table, CInt(txtSupplierCD.Text.Trim))

                If table.Count > 0 Then
                    ' The lookup runs again inside showSupplierInfo, which also replaces the typed
                    ' text with the stored CustomerCD and fills the name.
                    showSupplierInfo(txtSupplierCD.Text.Trim)
                Else
                    MsgBox("入力した仕入先CDの仕入先が見つかりません。", MsgBoxStyle.OkOnly, "仕入先CD入力")
                    e.Cancel = True : Exit Sub
                End If

            Else
                MsgBox("仕入先CDには数字を入力してください。", MsgBoxStyle.OkOnly, "仕入先CD入力")
                e.Cancel = True : Exit Sub
            End If

        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Dim frmGuid As New FrmCustomerGuide

        Me.Visible = False
        frmGuid.ShowDialog()
        Me.Visible = True

        ' DialogResult and sSelectedValue are read before Dispose, since the guide form is still
        ' alive until the next line.
        If frmGuid.DialogResult = System.Windows.Forms.DialogResult.OK Then
            showSupplierInfo(frmGuid.sSelectedValue)
            ' Set explicitly because the supplier boxes may already hold the same values, in which
            ' case no TextChanged fires.
            bChgFlg = True
        End If
        frmGuid.Dispose()
    End Sub
    ''' <summary>
    ''' Fills the supplier code and name from the customer master. CInt requires sSupplierCD to be
    ''' numeric. If no row matches, both boxes are left unchanged.
    ''' </summary>
    Private Sub showSupplierInfo(ByVal sSupplierCD As String)
        Dim table As New DsMstCustomer.Mst_CustomerDataTable
        Dim adapter As New solnetor.DsMstCustomerTableAdapters.Mst_CustomerTableAdapter

        adapter.FillByCustomerCD(table, CInt(sSupplierCD))

        If table.Count > 0 Then
            txtSupplierCD.Text = table.Item(0).CustomerCD
            txtSupplierName.Text = table.Item(0).CustomerName
        End If
    End Sub

    Private Sub txtSubject_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtSubject.TextChanged
        bChgFlg = True
    End Sub

    Private Sub txtContactFor_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtContactFor.TextChanged
        bChgFlg = True
    End Sub


    Private Sub cboHonorific_TextChanged(sender As System.Object, e As System.EventArgs) Handles cboHonorific.TextChanged
        bChgFlg = True
    End Sub

    Private Sub txtDeliveryDate_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtDeliveryDate.TextChanged
        bChgFlg = True
    End Sub

    Private Sub txtDeliveryPlace_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtDeliveryPlace.TextChanged
        bChgFlg = True
    End Sub

    Private Sub txtPaymentWay_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtPaymentWay.TextChanged
        bChgFlg = True
    End Sub

    Private Sub txtOther_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtOther.TextChanged
        bChgFlg = True
    End Sub

    Private Sub cboStaff_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboStaff.SelectedIndexChanged
        bChgFlg = True
    End Sub
    ''' <summary>
    ''' A rate change alters the tax and total immediately.
    ''' </summary>
    Private Sub txtTaxRate_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtTaxRate.TextChanged
        bChgFlg = True
        calcPrice()
    End Sub


    Private Sub txtNote_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtNote.TextChanged
        bChgFlg = True
    End Sub

    ''' <summary>
    ''' Fires when the grid appends a row. The defaults are written to e.RowIndex - 1, the row just
    ''' before the newly appended one, which is the row the user has started entering. Text columns
    ''' get "" instead of a null value, and RegDate/RegMachine get the current time and host.
    ''' </summary>
    Private Sub grdDetail_RowsAdded(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles grdDetail.RowsAdded
        ' Skipped while the grid has no current row.
        If IsNothing(grdDetail.CurrentRow) Then
            Exit Sub
        End If

        '発注No
        If IsDBNull(grdDetail(grdDetail_OrderNo.Index, e.RowIndex - 1).Value) _
                    OrElse IsNothing(grdDetail(grdDetail_OrderNo.Index, e.RowIndex - 1).Value) Then
            grdDetail(grdDetail_OrderNo.Index, e.RowIndex - 1).Value = ""
        End If
        '明細No
        If IsDBNull(grdDetail(grdDetail_DetailNo.Index, e.RowIndex - 1).Value) _
                    OrElse IsNothing(grdDetail(grdDetail_DetailNo.Index, e.RowIndex - 1).Value) Then
            ' DetailNo continues from the row above. For example, if the rows above are numbered 1
            ' and 2, the new row gets 3. The first row always gets 1.
            If e.RowIndex - 1 = 0 Then
                grdDetail(grdDetail_DetailNo.Index, e.RowIndex - 1).Value = 1
            Else
                grdDetail(grdDetail_DetailNo.Index, e.RowIndex - 1).Value = grdDetail(grdDetail_DetailNo.Index, e.RowIndex - 1 - 1).Value + 1
            End If
        End If
        If IsDBNull(grdDetail(grdDetail_ProductName.Index, e.RowIndex - 1).Value) _
                    OrElse IsNothing(grdDetail(grdDetail_ProductName.Index, e.RowIndex - 1).Value) Then
            grdDetail(grdDetail_ProductName.Index, e.RowIndex - 1).Value = ""
        End If
        If IsDBNull(grdDetail(grdDetail_Type.Index, e.RowIndex - 1).Value) _
                    OrElse IsNothing(grdDetail(grdDetail_Type.Index, e.RowIndex - 1).Value) Then
            grdDetail(grdDetail_Type.Index, e.RowIndex - 1).Value = ""
        End If

        If IsDBNull(grdDetail(grdDetail_Unit.Index, e.RowIndex - 1).Value) _
                    OrElse IsNothing(grdDetail(grdDetail_Unit.Index, e.RowIndex - 1).Value) Then
            grdDetail(grdDetail_Unit.Index, e.RowIndex - 1).Value = ""
        End If
        '備考
        If IsDBNull(grdDetail(grdDetail_Note.Index, e.RowIndex - 1).Value) _
                    OrElse IsNothing(grdDetail(grdDetail_Note.Index, e.RowIndex - 1).Value) Then
            grdDetail(grdDetail_Note.Index, e.RowIndex - 1).Value = ""
        End If

        '登録日.
        If IsDBNull(grdDetail(grdDetail_RegDate.Index, e.RowIndex - 1).Value) _
            OrElse IsNothing(grdDetail(grdDetail_RegDate.Index, e.RowIndex - 1).Value) Then
            grdDetail(grdDetail_RegDate.Index, e.RowIndex - 1).Value = Now
        End If
        '登録マシン.
        If IsDBNull(grdDetail(grdDetail_RegMachine.Index, e.RowIndex - 1).Value) _
            OrElse IsNothing(grdDetail(grdDetail_RegMachine.Index, e.RowIndex - 1).Value) Then
            grdDetail(grdDetail_RegMachine.Index, e.RowIndex - 1).Value = System.Net.Dns.GetHostName
        End If

    End Sub

    Private Sub grdDetail_CellBeginEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles grdDetail.CellBeginEdit
        setOrderGrdImeMode()
    End Sub

    Private Sub grdDetail_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdDetail.CurrentCellChanged
        setOrderGrdImeMode()
    End Sub

    ''' <summary>
    ''' Picks the input method for the cell being edited: Hiragana for product name, maker, unit and
    ''' note, Alpha for the type number, and off for every other column, including codes, quantities
    ''' and amounts.
    ''' </summary>
    Private Sub setOrderGrdImeMode()
        If IsNothing(grdDetail.CurrentCell) Then
            Exit Sub
        End If

        If grdDetail.CurrentCell.ColumnIndex = grdDetail_ProductName.Index Then
            grdDetail.ImeMode = Windows.Forms.ImeMode.Hiragana
        ElseIf grdDetail.CurrentCell.ColumnIndex = grdDetail_Type.Index Then
            grdDetail.ImeMode = Windows.Forms.ImeMode.Alpha
        ElseIf grdDetail.CurrentCell.ColumnIndex = grdDetail_MakerCD.Index Then
            grdDetail.ImeMode = Windows.Forms.ImeMode.Hiragana
        ElseIf grdDetail.CurrentCell.ColumnIndex = grdDetail_Unit.Index Then
            grdDetail.ImeMode = Windows.Forms.ImeMode.Hiragana
        ElseIf grdDetail.CurrentCell.ColumnIndex = grdDetail_Note.Index Then
            grdDetail.ImeMode = Windows.Forms.ImeMode.Hiragana
        Else
            grdDetail.ImeMode = Windows.Forms.ImeMode.Disable
        End If
    End Sub

    ''' <summary>
    ''' Handles clicks on the product-guide column. On OK the chosen code goes into the ProductCD
    ''' cell, which fires grdDetail_CellValueChanged and, when the auto-set setting is on, fills the
    ''' rest of the row.
    ''' </summary>
    Private Sub grdDetail_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdDetail.CellContentClick
        Dim lCellName As String
        Dim frmGuide As FrmProductGuide

        If e.ColumnIndex < 0 Then
            Exit Sub
        ElseIf e.RowIndex < 0 Then
            Exit Sub
        End If

        If e.ColumnIndex = grdDetail_ProductGuide.Index Then
            frmGuide = New FrmProductGuide

            Me.Visible = False
            frmGuide.ShowDialog()
            Me.Visible = True

            If frmGuide.DialogResult = Windows.Forms.DialogResult.OK Then
                '商品CD
                grdDetail(grdDetail_ProductCD.Index, e.RowIndex).Value = frmGuide.sProductCD

                '商品名.
                '項目変更による文字列消失を制御する処理.
                grdDetail.CurrentCell = grdDetail(grdDetail_ProductName.Index, e.RowIndex)
                ' The product name cell is made current and put into edit mode. Its editing text
                ' is changed and then restored to the saved value, and afterwards the current cell
                ' moves back to the guide column.
                lCellName = grdDetail.CurrentCell.Value
                grdDetail.BeginEdit(False)
                grdDetail.EditingControl.Text = grdDetail.CurrentCell.Value & " "
                grdDetail.EditingControl.Text = lCellName


                grdDetail.CurrentCell = grdDetail(e.ColumnIndex, e.RowIndex)
            End If
            frmGuide.Dispose()

        End If

    End Sub

    ''' <summary>
    ''' A non-empty ProductCD must pass isInt32 and exist in the product master; otherwise Cancel
    ''' keeps the user in the cell. An empty or null code passes. The grid's new-entry row is never
    ''' checked.
    ''' </summary>
    Private Sub grdDetail_CellValidating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles grdDetail.CellValidating
        Dim table As New DsMstProduct.Mst_ProductDataTable
        Dim adapter As New solnetor.DsMstProductTableAdapters.Mst_ProductTableAdapter

        If e.RowIndex = grdDetail.NewRowIndex Then
            Exit Sub
        End If

        If e.ColumnIndex = grdDetail_ProductCD.Index Then
            If Not IsDBNull(grdDetail(e.ColumnIndex, e.RowIndex).EditedFormattedValue) Then
                If grdDetail(e.ColumnIndex, e.RowIndex).EditedFormattedValue.ToString.Length > 0 Then
                    If isInt32(grdDetail(e.ColumnIndex, e.RowIndex).EditedFormattedValue) Then
                        '商品データ取得.
                        adapter.FillByProductCD(table, grdDetail(e.ColumnIndex, e.RowIndex).EditedFormattedValue)
                        If table.Count = 0 Then
                            MsgBox("指定された商品CD " & grdDetail(e.ColumnIndex, e.RowIndex).EditedFormattedValue & " が見つかりません。", MsgBoxStyle.OkOnly, "商品CD")
                            e.Cancel = True : Exit Sub
                        End If
                    Else
                        MsgBox("商品CDは数値のみ入力可能です。", MsgBoxStyle.OkOnly, "商品CD")
                        e.Cancel = True : Exit Sub
                    End If
                End If
            End If
        End If

    End Sub


    ''' <summary>
    ''' After a text cell is committed, a null value is replaced by "", which keeps ProductName,
    ''' Type, Unit and Note non-null, as grdDetail_RowsAdded and insertRow also do.
    ''' </summary>
    Private Sub grdDetail_CellValidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdDetail.CellValidated
        If e.RowIndex = grdDetail.NewRowIndex Then
            Exit Sub
        End If

        If e.ColumnIndex = grdDetail_ProductName.Index Then
            If IsDBNull(grdDetail(grdDetail_ProductName.Index, e.RowIndex).Value) Then
                grdDetail(grdDetail_ProductName.Index, e.RowIndex).Value = ""
            End If
        ElseIf e.ColumnIndex = grdDetail_Type.Index Then
            If IsDBNull(grdDetail(grdDetail_Type.Index, e.RowIndex).Value) Then
                grdDetail(grdDetail_Type.Index, e.RowIndex).Value = ""
            End If
        ElseIf e.ColumnIndex = grdDetail_Unit.Index Then
            If IsDBNull(grdDetail(grdDetail_Unit.Index, e.RowIndex).Value) Then
                grdDetail(grdDetail_Unit.Index, e.RowIndex).Value = ""
            End If
        ElseIf e.ColumnIndex = grdDetail_Note.Index Then
            If IsDBNull(grdDetail(grdDetail_Note.Index, e.RowIndex).Value) Then
                grdDetail(grdDetail_Note.Index, e.RowIndex).Value = ""
            End If
        End If
    End Sub


    Private Sub grdDetail_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdDetail.CellValueChanged
        Dim table As New DsMstProduct.Mst_ProductDataTable
        Dim adapter As New solnetor.DsMstProductTableAdapters.Mst_ProductTableAdapter

        If e.ColumnIndex < 0 Then
            Exit Sub
        ElseIf e.RowIndex < 0 Then
            Exit Sub
        End If

        ' A ProductCD change fills the row from the product master when the
        ' AutoSetProductInf_ProductCD setting parses as True. setOrderDetail reads row 0 of the
        ' lookup result without checking its count; this relies on grdDetail_CellValidating having
        ' already rejected unknown codes.
        If e.ColumnIndex = grdDetail_ProductCD.Index Then
            If Not IsDBNull(grdDetail(e.ColumnIndex, e.RowIndex).Value) Then
                If Boolean.Parse(getPropertyValue("AutoSetProductInf_ProductCD")) = True Then
                    '商品CDから自動設定
                    adapter.FillByProductCD(table, CInt(grdDetail(e.ColumnIndex, e.RowIndex).Value))

                    setOrderDetail(table, e)

                    '行金額算出.
                    calcRowPrice(e.RowIndex)
                End If
            End If
        ElseIf e.ColumnIndex = grdDetail_Type.Index Then
            If Not IsDBNull(grdDetail(e.ColumnIndex, e.RowIndex).Value) Then
                ' A blank type is ignored. Otherwise the row is filled from the first product with
                ' that type, and only if one is found; calcRowPrice runs either way.
                If grdDetail(e.ColumnIndex, e.RowIndex).Value.Trim <> "" Then
                    If Boolean.Parse(getPropertyValue("AutoSetProductInf_Type")) = True Then
                        '型式から自動設定
                        adapter.FillByType(table, grdDetail(e.ColumnIndex, e.RowIndex).Value)
                        '同じ型式で複数の商品があるので先頭情報を設定する.
                        If table.Count > 0 Then
                            setOrderDetail(table, e)
                        End If

                        '行金額算出.
                        calcRowPrice(e.RowIndex)
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Copies the first product in tblProduct into row e.RowIndex: UnitCostPrice becomes UnitPrice,
    ''' and nulls in UnitCostPrice, ProductCategoryCD or MakerCD are written as DBNull, so values
    ''' from a previous product do not remain.
    ''' </summary>
    Private Sub setOrderDetail(ByVal tblProduct As DsMstProduct.Mst_ProductDataTable, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        '発注 明細 設定.
        If Not tblProduct.Item(0).IsUnitCostPriceNull Then
            '仕入単価設定.
            grdDetail(grdDetail_UnitPrice.Index, e.RowIndex).Value = tblProduct.Item(0).UnitCostPrice

        Else
            grdDetail(grdDetail_UnitPrice.Index, e.RowIndex).Value = System.DBNull.Value

        End If

        ' Writing ProductCD or Type fires grdDetail_CellValueChanged again, which would repeat the
        ' lookup. These two cells are written only when the value differs, so the chain stops
        ' after one round.
        If Not Equals(grdDetail(grdDetail_ProductCD.Index, e.RowIndex).Value, tblProduct.Item(0).ProductCD) Then grdDetail(grdDetail_ProductCD.Index, e.RowIndex).Value = tblProduct.Item(0).ProductCD
        grdDetail(grdDetail_ProductName.Index, e.RowIndex).Value = tblProduct.Item(0).ProductName
        If Not Equals(grdDetail(grdDetail_Type.Index, e.RowIndex).Value, tblProduct.Item(0).Type) Then grdDetail(grdDetail_Type.Index, e.RowIndex).Value = tblProduct.Item(0).Type


        If Not tblProduct.Item(0).IsProductCategoryCDNull Then
            grdDetail(grdDetail_ProductCategoryCD.Index, e.RowIndex).Value = tblProduct.Item(0).ProductCategoryCD
        Else
            grdDetail(grdDetail_ProductCategoryCD.Index, e.RowIndex).Value = System.DBNull.Value

        End If

        If Not tblProduct.Item(0).IsMakerCDNull Then
            grdDetail(grdDetail_MakerCD.Index, e.RowIndex).Value = tblProduct.Item(0).MakerCD
        Else
            grdDetail(grdDetail_MakerCD.Index, e.RowIndex).Value = System.DBNull.Value

        End If
        grdDetail(grdDetail_Unit.Index, e.RowIndex).Value = tblProduct.Item(0).Unit
    End Sub

    ''' <summary>
    ''' After an edit of Suu, UnitPrice or Price, the row amount is recomputed. A hand-typed Price
    ''' is overwritten whenever both Suu and UnitPrice hold values, so it lasts only while one of
    ''' them is empty. The change stamps go on the current row.
    ''' </summary>
    Private Sub grdDetail_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdDetail.CellEndEdit
        If e.ColumnIndex = grdDetail_Suu.Index _
            OrElse e.ColumnIndex = grdDetail_UnitPrice.Index _
            OrElse e.ColumnIndex = grdDetail_Price.Index Then
            '行金額算出.
            calcRowPrice(e.RowIndex)
        End If
        grdDetail(grdDetail_ChgDate.Index, grdDetail.CurrentRow.Index).Value = Now
        grdDetail(grdDetail_ChgMachine.Index, grdDetail.CurrentRow.Index).Value = System.Net.Dns.GetHostName

        bChgFlg = True
    End Sub

    ''' <summary>
    ''' Setting e.Cancel to False marks the error as handled, so no exception dialog appears. Errors
    ''' on the last grid row, the new-entry row, are silenced this way for the columns handled
    ''' below. Product name, type and note errors on other rows show a message.
    ''' </summary>
    Private Sub grdDetail_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles grdDetail.DataError
        If e.ColumnIndex = grdDetail_ProductCategoryCD.Index Then
            If e.RowIndex = grdDetail.Rows.Count - 1 Then
                'イベントを処理済みとし、エラーを発生させない.
                e.Cancel = False
            End If
        ElseIf e.ColumnIndex = grdDetail_ProductGuide.Index Then
            'イベントを処理済みとし、エラーを発生させない.
            e.Cancel = False
        ElseIf e.ColumnIndex = grdDetail_ProductName.Index Then
            If e.RowIndex = grdDetail.Rows.Count - 1 Then
                'イベントを処理済みとし、エラーを発生させない.
                e.Cancel = False
            Else
                MsgBox("商品名の値に誤りがあります。", MsgBoxStyle.OkOnly, "商品名")
            End If
        ElseIf e.ColumnIndex = grdDetail_Type.Index Then
            If e.RowIndex = grdDetail.Rows.Count - 1 Then
                'イベントを処理済みとし、エラーを発生させない.
                e.Cancel = False
            Else
                MsgBox("型式番号の値に誤りがあります。", MsgBoxStyle.OkOnly, "型式番号")
            End If
        ElseIf e.ColumnIndex = grdDetail_MakerCD.Index Then
            If e.RowIndex = grdDetail.Rows.Count - 1 Then
                'イベントを処理済みとし、エラーを発生させない.
                e.Cancel = False
            End If
        ElseIf e.ColumnIndex = grdDetail_Suu.Index Then
            ' For Suu, UnitPrice and Price, non-empty text that could not be converted is
            ' reported, and Cancel keeps the user editing. Empty text is stored as DBNull instead,
            ' which calcRowPrice and calcPrice treat as no value.
            If Not IsDBNull(grdDetail(e.ColumnIndex, e.RowIndex).EditedFormattedValue) _
                AndAlso Not IsNothing(grdDetail(e.ColumnIndex, e.RowIndex).EditedFormattedValue) _
                AndAlso grdDetail(e.ColumnIndex, e.RowIndex).EditedFormattedValue <> "" Then
                MsgBox("数量の値に誤りがあります。", MsgBoxStyle.OkOnly, "数量")
                e.Cancel = True

            Else
                grdDetail(e.ColumnIndex, e.RowIndex).Value = System.DBNull.Value
                'イベントを処理済みとし、エラーを発生させない.
                e.Cancel = False
            End If

            If e.RowIndex = grdDetail.Rows.Count - 1 Then
                'イベントを処理済みとし、エラーを発生させない.
                e.Cancel = False
            End If
        ElseIf e.ColumnIndex = grdDetail_UnitPrice.Index Then
            If Not IsDBNull(grdDetail(e.ColumnIndex, e.RowIndex).EditedFormattedValue) _
                AndAlso Not IsNothing(grdDetail(e.ColumnIndex, e.RowIndex).EditedFormattedValue) _
                AndAlso grdDetail(e.ColumnIndex, e.RowIndex).EditedFormattedValue <> "" Then
                MsgBox("単価の値に誤りがあります。", MsgBoxStyle.OkOnly, "単価")
                e.Cancel = True

            Else
                grdDetail(e.ColumnIndex, e.RowIndex).Value = System.DBNull.Value
                'イベントを処理済みとし、エラーを発生させない.
                e.Cancel = False
            End If

            If e.RowIndex = grdDetail.Rows.Count - 1 Then
                'イベントを処理済みとし、エラーを発生させない.
                e.Cancel = False
            End If
        ElseIf e.ColumnIndex = grdDetail_Price.Index Then
            If Not IsDBNull(grdDetail(e.ColumnIndex, e.RowIndex).EditedFormattedValue) _
                AndAlso Not IsNothing(grdDetail(e.ColumnIndex, e.RowIndex).EditedFormattedValue) _
                AndAlso grdDetail(e.ColumnIndex, e.RowIndex).EditedFormattedValue <> "" Then
                MsgBox("金額の値に誤りがあります。", MsgBoxStyle.OkOnly, "金額")
                e.Cancel = True

            Else
                grdDetail(e.ColumnIndex, e.RowIndex).Value = System.DBNull.Value
                'イベントを処理済みとし、エラーを発生させない.
                e.Cancel = False
            End If

            If e.RowIndex = grdDetail.Rows.Count - 1 Then
                'イベントを処理済みとし、エラーを発生させない.
                e.Cancel = False
            End If
        ElseIf e.ColumnIndex = grdDetail_Note.Index Then
            If e.RowIndex = grdDetail.Rows.Count - 1 Then
                'イベントを処理済みとし、エラーを発生させない.
                e.Cancel = False

            Else
                MsgBox("備考の値に誤りがあります。", MsgBoxStyle.OkOnly, "備考")
            End If

        Else
            ' Any column not listed above shows the row, column, cell value and exception text.
            MsgBox("その他のエラーです。" & vbNewLine & vbNewLine & "行=" & e.RowIndex.ToString & ", カラム=" & e.ColumnIndex.ToString & ", 値=" & grdDetail(e.ColumnIndex, e.RowIndex).Value.ToString & vbNewLine & e.Exception.ToString, MsgBoxStyle.OkOnly, "エラー")

        End If
    End Sub

    ''' <summary>
    ''' Inserts a blank line above the current row, then puts the cursor back on that same row,
    ''' which is now one position lower. The grid's new-entry row cannot be used as the insertion
    ''' point.
    ''' </summary>
    Private Sub btnInsertRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsertRow.Click
        If IsNothing(grdDetail.CurrentRow) OrElse grdDetail.CurrentRow.IsNewRow Then
            Exit Sub
        End If

        'カーソル位置記録.
        Dim iCurRow As Integer = grdDetail.CurrentRow.Index
        Dim iCurCol As Integer = grdDetail.CurrentCell.ColumnIndex

        '行挿入＆新明細再作成.
        Me.insertRow()

        'カーソル再設定.
        grdDetail.CurrentCell = grdDetail(iCurCol, iCurRow + 1)

        bChgFlg = True
    End Sub

    ''' <summary>
    ''' Rebuilds the whole detail table with a blank row placed before the current row. The grid is
    ''' emptied, keeping only its last row, by removing row 0 RowCount - 1 times. The rows are then
    ''' re-added from a copy of the table with DetailNo renumbered from 1. For example, with rows 1,
    ''' 2, 3 and the cursor on 2, the result is 1 (old 1), 2 (blank), 3 (old 2), 4 (old 3).
    ''' </summary>
    Private Sub insertRow()
        Dim iRegDetailNo As Integer = grdDetail(grdDetail_DetailNo.Index, grdDetail.CurrentRow.Index).Value
        Dim tblDetail As New DsOrder.Tbl_OrderDetailDataTable
        Dim rowNewDetail As DsOrder.Tbl_OrderDetailRow
        Dim iNewDetailNoSeq As Integer

        'グリッドデータコピー.
        tblDetail = DsOrder.Tbl_OrderDetail.Copy

        'グリッドクリア.
        For i As Integer = 0 To grdDetail.RowCount - 2
            grdDetail.Rows.RemoveAt(0)
        Next

        '挿入箇所を基に行データを作り直す.
        iNewDetailNoSeq = 0
        For i As Integer = 0 To tblDetail.Count - 1
            ' The copy can hold rows already marked Deleted by earlier row deletions. They must be
            ' skipped before any field is read, because reading a column of a deleted row throws.
            If Not tblDetail(i).RowState = DataRowState.Deleted Then
                '登録指定DetailNo の前で挿入.
                If iRegDetailNo = tblDetail(i).DetailNo Then
                    '挿入レコードのオブジェクト作成.
                    rowNewDetail = DsOrder.Tbl_OrderDetail.NewRow

                    '値設定.
                    rowNewDetail.OrderNo = txtOrderNo.Text
                    ' The inserted row takes the next sequence number, and each later original row
                    ' shifts up by one.
                    rowNewDetail.DetailNo = iNewDetailNoSeq + 1
                    rowNewDetail.ProductName = ""
                    rowNewDetail.Type = ""
                    rowNewDetail.Unit = ""
                    rowNewDetail.Note = ""
                    rowNewDetail.RegDate = Now
                    rowNewDetail.RegMachine = System.Net.Dns.GetHostName

                    '行追加
                    DsOrder.Tbl_OrderDetail.AddTbl_OrderDetailRow(rowNewDetail)

                    iNewDetailNoSeq = iNewDetailNoSeq + 1
                End If

                '行オブジェクト新規作成.
                rowNewDetail = DsOrder.Tbl_OrderDetail.NewRow

                '値設定.
                rowNewDetail.OrderNo = tblDetail(i).OrderNo
                'DetailNoだけは新番号.
                rowNewDetail.DetailNo = iNewDetailNoSeq + 1
                If Not tblDetail(i).IsProductCategoryCDNull Then
                    rowNewDetail.ProductCategoryCD = tblDetail(i).ProductCategoryCD
                End If
                If Not tblDetail(i).IsProductCDNull Then
                    rowNewDetail.ProductCD = tblDetail(i).ProductCD
                End If
                If Not IsDBNull(tblDetail(i).ProductName) AndAlso Not IsNothing(tblDetail(i).ProductName) Then
                    rowNewDetail.ProductName = tblDetail(i).ProductName
                Else
                    rowNewDetail.ProductName = ""
                End If
                If Not IsDBNull(tblDetail(i).Type) AndAlso Not IsNothing(tblDetail(i).Type) Then
                    rowNewDetail.Type = tblDetail(i).Type
                Else
                    rowNewDetail.Type = ""
                End If
                If Not tblDetail(i).IsMakerCDNull Then
                    rowNewDetail.MakerCD = tblDetail(i).MakerCD
                End If
                If Not tblDetail(i).IsSuuNull Then
                    rowNewDetail.Suu = tblDetail(i).Suu
                End If
                If Not IsDBNull(tblDetail(i).Unit) AndAlso Not IsNothing(tblDetail(i).Unit) Then
                    rowNewDetail.Unit = tblDetail(i).Unit
                Else
                    rowNewDetail.Unit = ""
                End If

                If Not tblDetail(i).IsUnitPriceNull Then
                    rowNewDetail.UnitPrice = tblDetail(i).UnitPrice
                End If

                If Not tblDetail(i).IsPriceNull Then
                    rowNewDetail.Price = tblDetail(i).Price
                End If

                If Not IsDBNull(tblDetail(i).Note) AndAlso Not IsNothing(tblDetail(i).Note) Then
                    rowNewDetail.Note = tblDetail(i).Note
                Else
                    rowNewDetail.Note = ""
                End If

                ' The registration and change stamps of the original row are kept, so moving a row
                ' does not change who entered it or when.
                rowNewDetail.RegDate = tblDetail(i).RegDate
                rowNewDetail.RegMachine = tblDetail(i).RegMachine
                If Not tblDetail(i).IsChgDateNull Then
                    rowNewDetail.ChgDate = tblDetail(i).ChgDate
                End If
                If Not tblDetail(i).IsChgMachineNull Then
                    rowNewDetail.ChgMachine = tblDetail(i).ChgMachine
                End If

                '行追加
                DsOrder.Tbl_OrderDetail.AddTbl_OrderDetailRow(rowNewDetail)

                iNewDetailNoSeq = iNewDetailNoSeq + 1
            End If
        Next
    End Sub

    ''' <summary>
    ''' Removes the current line from the grid, but never the new-entry row. Totals are recomputed
    ''' at once; DetailNo gaps are closed by setOrderData at save time.
    ''' </summary>
    Private Sub btnDelRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelRow.Click
        If IsNothing(grdDetail.CurrentRow) OrElse grdDetail.CurrentRow.IsNewRow Then
            Exit Sub
        End If

        Dim iCurIndex As Integer = grdDetail.CurrentRow.Index
        grdDetail.Rows.RemoveAt(iCurIndex)

        '合計金額再集計.
        calcPrice()

        bChgFlg = True
    End Sub

    ''' <summary>
    ''' Sets Price to Suu × UnitPrice, passed through getFraction with the "Fraction" setting. For
    ''' example, Suu 3 and UnitPrice 1200 give getFraction(3600, setting). If either value is empty,
    ''' the existing Price is kept. The totals are refreshed in both cases.
    ''' </summary>
    Private Sub calcRowPrice(ByVal iRowIndex As Integer)
        Dim sPropertyName As String = getPropertyValue("Fraction")

        '数量、仕入単価指定時のみ計算実行.
        If Not IsDBNull(grdDetail(grdDetail_Suu.Index, iRowIndex).Value) AndAlso Not IsNothing(grdDetail(grdDetail_Suu.Index, iRowIndex).Value) _
                AndAlso Not IsDBNull(grdDetail(grdDetail_UnitPrice.Index, iRowIndex).Value) AndAlso Not IsNothing(grdDetail(grdDetail_UnitPrice.Index, iRowIndex).Value) Then
            grdDetail(grdDetail_Price.Index, iRowIndex).Value = getFraction(grdDetail(grdDetail_Suu.Index, iRowIndex).Value * grdDetail(grdDetail_UnitPrice.Index, iRowIndex).Value, sPropertyName)
        End If

        '合計金額再集計.
        calcPrice()
    End Sub

    ''' <summary>
    ''' Sums Price over every grid row except the last, the new-entry row, skipping null amounts.
    ''' For example, rows of 1000 and 2500 give 3500. With a rate of 0.1, getFraction receives 350,
    ''' and the total shown is 3500 plus the rounded tax.
    ''' </summary>
    Private Sub calcPrice()
        Dim lPrice As Long = 0
        Dim lTax As Long
        Dim dTaxRate As Double
        Dim i As Integer

        '表示されている行を集計.
        For i = 0 To grdDetail.RowCount - 2
            If Not IsDBNull(grdDetail(grdDetail_Price.Index, i).Value) Then
                lPrice = lPrice + grdDetail(grdDetail_Price.Index, i).Value
            End If

        Next

        txtPrice.Text = getInCommaNumber(lPrice)

        Dim sPropertyName As String = getPropertyValue("Fraction")
        ' A non-numeric or empty tax rate leaves dTaxRate at 0, so the tax is 0 and the total
        ' equals the subtotal.
        If IsNumeric(txtTaxRate.Text) Then
            dTaxRate = CDbl(txtTaxRate.Text)
        End If

        lTax = getFraction(lPrice * dTaxRate, sPropertyName)

        '消費税計算
        txtTax.Text = getInCommaNumber(lTax)

        '合計金額=金額+消費税
        txtTotalPrice.Text = getInCommaNumber(lPrice + lTax)
    End Sub

    ''' <summary>
    ''' Validates, saves, offers to print, then clears the form for the next order. On a validation
    ''' or save failure nothing is cleared.
    ''' </summary>
    Private Sub btnRegist_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRegist.Click
        Dim sMsg As String = isReg()
        If sMsg.Length > 0 Then
            MsgBox(sMsg, MsgBoxStyle.OkOnly, "登録")
            Exit Sub
        End If

        If regData() = False Then
            Exit Sub
        End If

        ' regData does not write the new number back to txtOrderNo. An empty box therefore means a
        ' new order, which is printed without asking; a re-saved existing order asks first.
        If txtOrderNo.Text.Length > 0 Then
            If MsgBox("注文書を印刷しますか？", MsgBoxStyle.YesNo, "注文書印刷") = MsgBoxResult.Yes Then
                Dim frm As New ClsPrtOrder

                frm.prtOrder(DsOrder.Tbl_Order, DsOrder.Tbl_OrderDetail, "")

            End If
        Else
            Dim frm As New ClsPrtOrder

            frm.prtOrder(DsOrder.Tbl_Order, DsOrder.Tbl_OrderDetail, "")

        End If

        clear()
    End Sub


    Private Sub btnPrintOrder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintOrder.Click

        ' Prints only saved data. An unsaved or changed order is first saved, with the user's
        ' consent, using the same isReg and regData checks as the register button.
        If bChgFlg = True OrElse txtOrderNo.Text.Length = 0 Then
            If MsgBox("注文書が変更されています。" & vbNewLine & vbNewLine & "登録しますか？", MsgBoxStyle.OkCancel, "注文書登録") = MsgBoxResult.Cancel Then
                Exit Sub
            End If

            Dim sMsg As String = isReg()
            If sMsg.Length > 0 Then
                MsgBox(sMsg, MsgBoxStyle.OkOnly, "登録")
                Exit Sub
            End If

            If regData() = False Then
                Exit Sub
            End If

            bChgFlg = False
        End If

        Dim frm As New ClsPrtOrder

        frm.prtOrder(DsOrder.Tbl_Order, DsOrder.Tbl_OrderDetail, "")

        '最新データ再取得.
        loadData(DsOrder.Tbl_Order.Item(0).OrderNo)
    End Sub


    ''' <summary>
    ''' Collects one line per missing required item and returns them together. An empty string means
    ''' the order may be saved. One grid row or fewer means only the new-entry row exists, so there
    ''' are no detail lines.
    ''' </summary>
    Private Function isReg() As String
        Dim sMsg As String = ""
        If txtOrderDate.Text.Trim.Length = 0 Then
            sMsg = sMsg & "●発注日を入力してください" & Environment.NewLine
        End If
        If txtSubject.Text.Trim.Length = 0 Then
            sMsg = sMsg & "●要件を入力してください" & Environment.NewLine
        End If

        If txtSupplierCD.Text.Length = 0 Then
            sMsg = sMsg & "●仕入先を指定してください" & Environment.NewLine
        End If

        If txtTaxRate.Text.Trim.Length = 0 Then
            sMsg = sMsg & "●消費税率を指定してください。" & Environment.NewLine
        End If

        If IsDBNull(cboStaff.SelectedValue) Then
            sMsg = sMsg & "●担当者を選択してください" & Environment.NewLine
        End If

        '明細.
        If grdDetail.RowCount <= 1 Then
            sMsg = sMsg & "●発注情報を入力してください" & Environment.NewLine
        End If

        Return sMsg
    End Function

    ''' <summary>
    ''' Saves the header and then the details inside one ClsTableAdapterTransactor transaction. Any
    ''' exception rolls back, puts DsOrder back as it was before the save (so a retry sends every
    ''' row again), shows the error and returns False, and callers then stop. For a new order,
    ''' txtOrderNo is not filled in here.
    ''' </summary>
    Private Function regData() As Boolean
        Dim tranTbl As New ClsTableAdapterTransactor
        Dim adapterOrder As New Tbl_OrderTableAdapter
        Dim adapterOrderDtl As New Tbl_OrderDetailTableAdapter
        Dim rowOrder As DsOrder.Tbl_OrderRow

        tranTbl.AddTableAdapter(adapterOrder)
        tranTbl.AddTableAdapter(adapterOrderDtl)
        ' The snapshot is taken before any change to DsOrder, including the new header row and
        ' OrderNo, so the catch block can restore the tables exactly.
        Dim dsBackup As DataSet = DsOrder.Copy()
        Try
            tranTbl.BeginTransaction()

            ' A new order replaces whatever is in the header table with a single new row. An
            ' existing order updates its loaded row and stamps ChgDate/ChgMachine.
            If txtOrderNo.Text.Length = 0 Then
                '注文Noの採番はトランザクション開始後.
                DsOrder.Tbl_Order.Clear()
                rowOrder = DsOrder.Tbl_Order.NewTbl_OrderRow
                rowOrder.OrderNo = getNextOrderNo()
                rowOrder.RegDate = Now
                rowOrder.RegMachine = System.Net.Dns.GetHostName

            Else
                rowOrder = DsOrder.Tbl_Order.Item(0)
                rowOrder.ChgDate = Now
                rowOrder.ChgMachine = System.Net.Dns.GetHostName

            End If

            'データ設定.
            setOrderData(rowOrder)

            ' The new row is added only after setOrderData has filled it, so the row is complete
            ' when it joins the table.
            If txtOrderNo.Text.Length = 0 Then
                '新規データの場合、テーブルに追加.
                DsOrder.Tbl_Order.AddTbl_OrderRow(rowOrder)
            End If

            '本体更新.
            adapterOrder.Update(DsOrder.Tbl_Order)

            '明細.
            adapterOrderDtl.Update(DsOrder.Tbl_OrderDetail)

            tranTbl.Commit()

            MsgBox("登録が完了しました。", MsgBoxStyle.OkOnly, "登録")

            Return True

        Catch ex As Exception
            tranTbl.Rollback()
            DsOrder.Clear()
            DsOrder.Merge(dsBackup)

            MsgBox("登録に失敗しました。" & System.Environment.NewLine & System.Environment.NewLine & ex.ToString, MsgBoxStyle.OkOnly, "登録")

            Return False

        End Try
    End Function

    ''' <summary>
    ''' Copies the header controls into rowOrder and then prepares every detail row for saving. The
    ''' saved date comes from dtpOrderDate, not from the text box. The amounts are converted back
    ''' from the formatted subtotal, tax and total boxes that calcPrice fills.
    ''' </summary>
    Private Sub setOrderData(ByRef rowOrder As DsOrder.Tbl_OrderRow)
        rowOrder.OrderDate = dtpOrderDate.Value.Date
        rowOrder.Subject = txtSubject.Text
        rowOrder.SupplierCD = txtSupplierCD.Text
        rowOrder.ContactFor = txtContactFor.Text
        rowOrder.Honorific = cboHonorific.Text
        rowOrder.DeliveryDate = txtDeliveryDate.Text
        rowOrder.DeliveryPlace = txtDeliveryPlace.Text
        rowOrder.PaymentWay = txtPaymentWay.Text
        rowOrder.Other = txtOther.Text
        rowOrder.StaffCD = cboStaff.SelectedValue
        rowOrder.Note = txtNote.Text
        rowOrder.Price = CInt(txtPrice.Text)
        rowOrder.Tax = CInt(txtTax.Text)
        rowOrder.TotalPrice = CInt(txtTotalPrice.Text)
        rowOrder.EstimateNo = sEstimateNo
        rowOrder.TaxRate = CDbl(txtTaxRate.Text)

        'データ設定.
        Dim iNewDetailNo As Integer = 0
        ' Renumbers DetailNo as 1, 2, 3… in table order, skipping deleted rows, which closes the
        ' gaps left by row deletion. OrderNo is written to every detail that does not already
        ' carry this order's number.
        For Each rowDetail As DsOrder.Tbl_OrderDetailRow In DsOrder.Tbl_OrderDetail.Rows
            If Not rowDetail.RowState = DataRowState.Deleted Then
                ' For a new order every detail gets the new number. For an existing order, only
                ' rows whose OrderNo differs are written, so unchanged rows are not marked
                ' modified just for that.
                If txtOrderNo.Text.Length = 0 OrElse Not rowOrder.OrderNo.Equals(rowDetail("OrderNo")) Then
                    rowDetail.OrderNo = rowOrder.OrderNo
                End If

                iNewDetailNo = iNewDetailNo + 1
                rowDetail.DetailNo = iNewDetailNo
            End If
        Next

    End Sub

    ''' <summary>
    ''' Builds the next number as two-digit year, letter, four digits. For example, a highest number
    ''' of YYA0041 gives YYA0042, YYA9999 rolls over to YYB0001, no match gives YYA0001 from the
    ''' YYA0000 seed, and YYZ9999 throws. The maximum is read over its own connection from
    ''' My.Settings.DBConnectionString.
    ''' </summary>
    Private Function getNextOrderNo() As String
        Dim sYear As String = (Year(Now) Mod 100).ToString.PadLeft(2, "0"c)
        Dim sNextNoSeq As String
        Dim sNoSeq As String
        Dim sNoChar As Char
        Dim iNoNum As Integer
        Dim sql As String
        Dim cn As SqlClient.SqlConnection
        Dim cmd As SqlClient.SqlCommand
        Dim rd As SqlClient.SqlDataReader

        cn = New SqlConnection(My.Settings.DBConnectionString)
        Try
            cn.Open()

            ' LIKE with the year prefix limits the search to the current year, so numbering
            ' restarts each year. MAX works on the string, which orders correctly because every
            ' number has the same fixed-width form.
            sql = "SELECT MAX(OrderNo) MAX_OrderNo FROM Tbl_Order WHERE OrderNo LIKE @OrderNoPrefix"
            cmd = New SqlCommand(sql, cn)
            cmd.Parameters.AddWithValue("@OrderNoPrefix", sYear & "%")
            rd = cmd.ExecuteReader
            If rd.Read Then
                If Not IsDBNull(rd.Item("MAX_OrderNo")) Then
                    sNextNoSeq = rd.Item("MAX_OrderNo")
                Else
                    sNextNoSeq = sYear & "A0000"
                End If
            Else
                sNextNoSeq = sYear & "A0000"
            End If
            rd.Close()
        Finally
            cn.Close()
        End Try

        '次の番号を採番.
        sNoSeq = sNextNoSeq.Substring(sYear.Length, 5)
        sNoChar = sNoSeq.Substring(0, 1)
        iNoNum = sNoSeq.Substring(1, 4)
        ' The letter advances only when the four digits reach 9999, and the count restarts at 1.
        If iNoNum = 9999 Then
            If sNoChar = "Z" Then
                Throw New Exception("注文Noの割当が限界を超えました。" & sYear & sNoSeq)
            Else
                sNoChar = Chr(Asc(sNoChar) + 1)
                iNoNum = 1
            End If

        Else
            iNoNum = iNoNum + 1
        End If

        Return sYear & sNoChar & iNoNum.ToString.PadLeft(4, "0"c)
    End Function

    ''' <summary>
    ''' Deletion stamps DelDate and DelMachine on the loaded header row and saves that change. No
    ''' rows are removed by this code, and the details are left untouched. The form is cleared
    ''' whether or not the update succeeded.
    ''' </summary>
    Private Sub btnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDel.Click
        If MsgBox("注文書を削除しても良いですか？", MsgBoxStyle.OkCancel, "注文書削除") = MsgBoxResult.Cancel Then
            Exit Sub
        End If

        DsOrder.Tbl_Order.Item(0).DelDate = Now
        DsOrder.Tbl_Order.Item(0).DelMachine = System.Net.Dns.GetHostName

        Dim adapter As New DsOrderTableAdapters.Tbl_OrderTableAdapter

        Try
            adapter.Update(DsOrder.Tbl_Order)
        Catch ex As Exception
            MsgBox("削除に失敗しました。" & vbNewLine & vbNewLine & ex.ToString, MsgBoxStyle.OkOnly, "削除")
        End Try

        clear()

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Focus is moved to btnClose first, so the control being edited is left and its validation and
    ''' change handlers run before bChgFlg is read. Yes saves and cancels the close if the check or
    ''' the save fails, No closes without saving, and Cancel keeps the form open.
    ''' </summary>
    Private Sub FrmEstimateReg_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        '何かフォーカスイベント発生させないとバインドされていない項目がずっと生きているっぽい？
        btnClose.Focus()
        If bChgFlg Then
            Dim msg As MsgBoxResult = MsgBox("注文書の内容が変更されています。" & vbNewLine & vbNewLine & "登録しますか？", MsgBoxStyle.YesNoCancel, "注文書登録")
            If msg = MsgBoxResult.Yes Then
                Dim sMsg As String = isReg()
                If sMsg.Length > 0 Then
                    MsgBox(sMsg, MsgBoxStyle.OkOnly, "登録")
                    e.Cancel = True
                    Exit Sub
                End If

                If regData() = False Then
                    e.Cancel = True
                    Exit Sub
                End If
            ElseIf msg = MsgBoxResult.Cancel Then
                e.Cancel = True
                Exit Sub
            End If
        End If
    End Sub
End Class
