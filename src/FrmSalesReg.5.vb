' Handles the sales-entry form's detail grids, header fields and totals. Product picks fill a
' sales row with prices, taken from the customer-specific price table when a matching row exists
' and from the product master otherwise. Edits to quantity, unit price or amount flow through
' calcRowPrice into calcPrice, which refreshes the amount, tax, total, cost, profit and rate
' boxes. Row insert and delete keep grdSales and grdCost aligned row for row, with insertRow
' rebuilding DsSales.Tbl_SalesDetail with fresh detail numbers. Most edit handlers set the shared
' bChgFlg, and registration runs isReg, then regData, then invoice printing, then allClear,
' stopping at the first step that fails.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine


Partial Public Class FrmSalesReg
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' 商品マスタの値を売上グリッドの行に設定する
    ''' </summary>
    ''' <param name="tblProduct">商品マスタのデータテーブル</param>
    ''' <remarks></remarks>
    Private Sub setSalesDetail(ByVal tblProduct As DsMstProduct.Mst_ProductDataTable, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

        ' Prices come from the customer-specific table only when a customer code is entered and a
        ' row exists for that product and customer; otherwise they come from tblProduct. Only row
        ' 0 of each table is read, so tblProduct must hold at least one row.
        Dim tblProductPrice As New DsMstProductPrice.Mst_ProductPriceDataTable()
        Dim adapProductPrice As New DsMstProductPriceTableAdapters.Mst_ProductPriceTableAdapter()

        '得意先コードがある場合、売上原価単価・単価を取得する
        If txtCustomerCD.Text.Length > 0 Then
            ' The code of the product being filled in is used, not the one still in the grid cell.
            ' txtCustomerCD must hold an integer for CInt.
            adapProductPrice.FillByProductCustomer(tblProductPrice, tblProduct(0).ProductCD, CInt(txtCustomerCD.Text))
        End If

        ' Count is 0 both when no customer code was entered (the adapter never filled the table)
        ' and when no price is registered for the pair; both cases fall back to the product
        ' master.
        If tblProductPrice.Count > 0 Then
            '売上原価単価
            If Not tblProductPrice(0).IsUnitCostPriceNull Then
                grdSales.Item(grdSales_UnitCostPrice.Index, e.RowIndex).Value = tblProductPrice(0).UnitCostPrice
            Else
                ' Writing DBNull clears the cell, so a price left over from a previously chosen
                ' product does not stay on the row.
                grdSales.Item(grdSales_UnitCostPrice.Index, e.RowIndex).Value = DBNull.Value
            End If

            '単価
            If Not tblProductPrice(0).IsUnitPriceNull Then
                grdSales.Item(grdSales_UnitPrice.Index, e.RowIndex).Value = tblProductPrice(0).UnitPrice
            Else
                grdSales.Item(grdSales_UnitPrice.Index, e.RowIndex).Value = DBNull.Value
            End If
        Else

            '売上原価単価
            If Not tblProduct(0).IsUnitCostPriceNull Then
                grdSales.Item(grdSales_UnitCostPrice.Index, e.RowIndex).Value = tblProduct(0).UnitCostPrice
            Else
                grdSales.Item(grdSales_UnitCostPrice.Index, e.RowIndex).Value = DBNull.Value
            End If

            '単価
            If Not tblProduct(0).IsUnitPriceNull Then
                grdSales.Item(grdSales_UnitPrice.Index, e.RowIndex).Value = tblProduct(0).UnitPrice
            Else
                grdSales.Item(grdSales_UnitPrice.Index, e.RowIndex).Value = DBNull.Value
            End If

        End If

        ' The code and the model number are written only when they differ: Mono raises
        ' CellValueChanged for an unchanged value too, and its handler would call this again.
        If Not Equals(grdSales.Item(grdSales_ProductCD.Index, e.RowIndex).Value, tblProduct(0).ProductCD) Then grdSales.Item(grdSales_ProductCD.Index, e.RowIndex).Value = tblProduct(0).ProductCD '商品CD
        ' The product name is written every time, unlike the code and model number above, which
        ' are written only when they change.
        grdSales.Item(grdSales_ProductName.Index, e.RowIndex).Value = tblProduct(0).ProductName '商品名
        If Not Equals(grdSales.Item(grdSales_Type.Index, e.RowIndex).Value, tblProduct(0).Type) Then grdSales.Item(grdSales_Type.Index, e.RowIndex).Value = tblProduct(0).Type     '型式番号
        '商品カテゴリCD
        If Not tblProduct(0).IsProductCategoryCDNull Then
            grdSales.Item(grdSales_ProductCategoryCD.Index, e.RowIndex).Value = tblProduct(0).ProductCategoryCD
        Else
            grdSales.Item(grdSales_ProductCategoryCD.Index, e.RowIndex).Value = DBNull.Value
        End If
        If Not tblProduct(0).IsMakerCDNull Then
            grdSales.Item(grdSales_MakerCD.Index, e.RowIndex).Value = tblProduct(0).MakerCD    '仕入先CD
        Else
            grdSales.Item(grdSales_MakerCD.Index, e.RowIndex).Value = DBNull.Value
        End If
        ' The unit is copied without a null check, unlike the category and maker codes above.
        grdSales.Item(grdSales_Unit.Index, e.RowIndex).Value = tblProduct(0).Unit  '単位

    End Sub

    ''' <summary>
    ''' Only the quantity, unit price and amount columns trigger a recompute. Editing the amount
    ''' also goes through calcRowPrice, which rewrites it from quantity times unit price whenever
    ''' both are set, so a typed amount is kept only when one of them is empty.
    ''' </summary>
    Private Sub grdSales_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdSales.CellEndEdit

        If e.ColumnIndex = grdSales_Suu.Index OrElse e.ColumnIndex = grdSales_UnitPrice.Index OrElse e.ColumnIndex = grdSales_Price.Index Then
            calcRowPrice(e.RowIndex)
        End If

    End Sub

    ''' <summary>
    ''' The last grid row is the uncommitted new row, so most branches set e.Cancel to False there
    ''' and let the user leave it with bad input. For text columns on other rows a message is shown
    ''' and e.Cancel is left as the grid passed it in.
    ''' </summary>
    Private Sub grdSales_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles grdSales.DataError

        'データエラー発生時
        If e.ColumnIndex = grdSales_ProductCategoryCD.Index Then
            '商品カテゴリCD
            If e.RowIndex = grdSales.Rows.Count - 1 Then
                ' On the new row a bad category value is ignored. On other rows e.Cancel is not
                ' touched.
                e.Cancel = False
            End If
        ElseIf e.ColumnIndex = grdSales_ProductGuide.Index Then
            '商品ガイドカラム
            e.Cancel = False
        ElseIf e.ColumnIndex = grdSales_ProductName.Index Then
            '商品名
            If e.RowIndex <> grdSales.Rows.Count - 1 Then
                MsgBox("商品名の値に誤りがあります。", MsgBoxStyle.OkOnly, "商品名")
            Else
                e.Cancel = False
            End If
        ElseIf e.ColumnIndex = grdSales_Type.Index Then
            '型式番号
            If e.RowIndex <> grdSales.Rows.Count - 1 Then
                MsgBox("型式番号の値に誤りがあります。", MsgBoxStyle.OkOnly, "型式番号")
            Else
                e.Cancel = False
            End If
        ElseIf e.ColumnIndex = grdSales_MakerCD.Index Then
            '仕入先
            If e.RowIndex = grdSales.Rows.Count - 1 Then
                e.Cancel = False
            End If
        ElseIf e.ColumnIndex = grdSales_Suu.Index Then
            '数量
            If IsDBNull(grdSales.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue) OrElse _
                IsNothing(grdSales.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue) OrElse _
                grdSales.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue = "" Then
                'セル値がNullの場合
                grdSales.Item(e.ColumnIndex, e.RowIndex).Value = DBNull.Value
                ' An empty quantity is stored as DBNull and accepted. calcRowPrice then leaves the
                ' row's amount and cost as they were, and calcPrice skips empty amounts.
                e.Cancel = False
            Else
                MsgBox("数量の値に誤りがあります。", MsgBoxStyle.OkOnly, "数量")
                ' Cancelling keeps the cell in edit mode until the user enters a valid number or
                ' clears it.
                e.Cancel = True
            End If
            If e.RowIndex = grdSales.Rows.Count - 1 Then
                ' This runs after the branch above, so on the new row even rejected text is let
                ' through after the message.
                e.Cancel = False
            End If

        ElseIf e.ColumnIndex = grdSales_UnitPrice.Index Then
            '単価
            If IsDBNull(grdSales.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue) OrElse _
                IsNothing(grdSales.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue) OrElse _
                grdSales.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue = "" Then
                'セル値がNullの場合
                grdSales.Item(e.ColumnIndex, e.RowIndex).Value = DBNull.Value
                e.Cancel = False
            Else
                MsgBox("単価の値に誤りがあります。", MsgBoxStyle.OkOnly, "単価")
                e.Cancel = True
            End If
            If e.RowIndex = grdSales.Rows.Count - 1 Then
                e.Cancel = False
            End If

        ElseIf e.ColumnIndex = grdSales_Price.Index Then
            '金額
            If IsDBNull(grdSales.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue) OrElse _
                IsNothing(grdSales.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue) OrElse _
                grdSales.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue = "" Then
                'セル値がNullの場合
                grdSales.Item(e.ColumnIndex, e.RowIndex).Value = DBNull.Value
                e.Cancel = False
            Else
                MsgBox("金額の値に誤りがあります。", MsgBoxStyle.OkOnly, "金額")
                e.Cancel = True
            End If
            If e.RowIndex = grdSales.Rows.Count - 1 Then
                e.Cancel = False
            End If

        ElseIf e.ColumnIndex = grdSales_Note.Index Then
            '備考
            If e.RowIndex <> grdSales.Rows.Count - 1 Then
                MsgBox("備考の値に誤りがあります。", MsgBoxStyle.OkOnly, "備考")
            Else
                e.Cancel = False
            End If

        ElseIf e.ColumnIndex = grdSales_InternalComment.Index Then
            '社内コメント
            If e.RowIndex <> grdSales.Rows.Count - 1 Then
                MsgBox("社内コメントの値に誤りがあります。", MsgBoxStyle.OkOnly, "社内コメント")
            Else
                e.Cancel = False
            End If

        Else
            ' Columns without their own branch get a generic message that shows the row, column,
            ' current value and exception text.
            MsgBox("その他のエラーです。" & vbCrLf & vbCrLf & _
                   "行=" & e.RowIndex.ToString & ", カラム=" & e.ColumnIndex.ToString & _
                   ", 値=" & grdSales.Item(e.ColumnIndex, e.RowIndex).Value.ToString & vbCrLf & e.Exception.ToString, _
                   MsgBoxStyle.OkOnly, "エラー")

        End If

    End Sub

    ''' <summary>
    ''' Only acts when the visible tab's caption matches and the current row of that tab's grid is a
    ''' committed row, not the new row.
    ''' </summary>
    Private Sub btnInsertRow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnInsertRow.Click

        Dim iCurrentRow As Integer
        Dim iCurrentColumn As Integer

        If tabSales.SelectedTab.Text = "原価情報" AndAlso _
            Not IsNothing(grdCost.CurrentRow) AndAlso _
            Not grdCost.CurrentRow.IsNewRow Then
            '原価情報タブから選択

            iCurrentRow = grdCost.CurrentRow.Index
            iCurrentColumn = grdCost.CurrentCell.ColumnIndex

            insertRow()

            ' The inserted blank row takes the selected row's position and pushes it down one row.
            ' Moving to row +1 keeps the cursor on the same record. Example: with row 2, column 4
            ' selected, focus ends on cell (4, 3).
            grdCost.CurrentCell = grdCost.Item(iCurrentColumn, iCurrentRow + 1)

        ElseIf tabSales.SelectedTab.Text = "売上情報" AndAlso _
            Not IsNothing(grdSales.CurrentRow) AndAlso _
            Not grdSales.CurrentRow.IsNewRow Then
            '売上情報タブから選択

            iCurrentRow = grdSales.CurrentRow.Index
            iCurrentColumn = grdSales.CurrentCell.ColumnIndex

            insertRow()

            grdSales.CurrentCell = grdSales.Item(iCurrentColumn, iCurrentRow + 1)

        End If

        ' Set even when neither branch ran and nothing was inserted.
        bChgFlg = True

    End Sub

    ''' <summary>
    ''' Rebuilds the detail table rather than inserting in place. It snapshots the table, removes
    ''' every committed grid row, then re-adds the snapshot's rows with DetailNo renumbered from 1.
    ''' A blank row goes in front of the row whose DetailNo matches the selected one.
    ''' </summary>
    Private Sub insertRow()

        Dim rowSales As DsSales.Tbl_SalesDetailRow

        Dim before As DsSales.Tbl_SalesDetailDataTable = New DsSales.Tbl_SalesDetailDataTable

        '選択行の行追加用
        Dim iSelectDetailNo As Integer

        'ループカウンタ
        Dim i As Integer

        '挿入行の詳細No
        Dim iInsertDetailNo As Integer

        ' Read from grdSales even when the insert was started from the cost tab, and read before
        ' the grid rows are removed.
        iSelectDetailNo = grdSales.Item(grdSales_DetailNo.Index, grdSales.CurrentRow.Index).Value

        ' Removing grid rows changes the rows of this detail table, so the re-add loop reads from
        ' this copy instead.
        before = CType(Me.DsSales.Tbl_SalesDetail.Copy, DsSales.Tbl_SalesDetailDataTable)

        '全データ削除
        For i = 0 To grdSales.RowCount - 2
            ' Each removal shifts the remaining rows up, so index 0 is removed RowCount - 1 times
            ' and the new row is left alone. Example: RowCount 4 gives i = 0..2, three removals.
            grdSales.Rows.RemoveAt(0)
        Next

        iInsertDetailNo = 0

        For i = 0 To before.Count - 1

            ' Rows already marked Deleted are skipped; reading their fields would throw. They are
            ' not re-added, so they also drop out of the numbering.
            If Not before(i).RowState = DataRowState.Deleted Then
                ' Example: DetailNo 1, 2, 3 with 2 selected gives old 1 as 1, blank as 2, old 2 as
                ' 3 and old 3 as 4. If several rows share the selected DetailNo, each gets a blank
                ' row in front.
                If iSelectDetailNo = before(i).DetailNo Then
                    rowSales = CType(Me.DsSales.Tbl_SalesDetail.NewRow, DsSales.Tbl_SalesDetailRow)

                    rowSales.SalesNo = sSalesNo
                    ' The blank row takes the next number in sequence. Its text fields are set to
                    ' "" and its cost to 0, and the numeric price fields are left null.
                    rowSales.DetailNo = iInsertDetailNo + 1
                    '商品名
                    rowSales.ProductName = ""
                    '型式番号
                    rowSales.Type = ""
                    '単位
                    rowSales.Unit = ""
                    '原価
                    rowSales.CostPrice = 0
                    '備考
                    rowSales.Note = ""
                    '社内コメント
                    rowSales.InternalComment = ""
                    '登録日
                    rowSales.RegDate = Now()
                    '登録マシン
                    rowSales.RegMachine = System.Net.Dns.GetHostName()

                    Me.DsSales.Tbl_SalesDetail.AddTbl_SalesDetailRow(rowSales)

                    iInsertDetailNo += 1
                End If

                ' Each surviving row is re-added as a new row under sSalesNo with its new number.
                ' Nullable fields are copied only when set, and missing text becomes "".
                rowSales = CType(Me.DsSales.Tbl_SalesDetail.NewRow, DsSales.Tbl_SalesDetailRow)

                rowSales.SalesNo = sSalesNo
                rowSales.DetailNo = iInsertDetailNo + 1
                '商品カテゴリCD
                If Not before(i).IsProductCategoryCDNull Then rowSales.ProductCategoryCD = before(i).ProductCategoryCD
                '商品CD
                If Not before(i).IsProductCDNull Then rowSales.ProductCD = before(i).ProductCD
                '商品名
                If Not IsDBNull(before(i).ProductName) AndAlso Not IsNothing(before(i).ProductName) Then
                    rowSales.ProductName = before(i).ProductName
                Else
                    rowSales.ProductName = ""
                End If
                '型式番号
                If Not IsDBNull(before(i).Type) AndAlso Not IsNothing(before(i).Type) Then
                    rowSales.Type = before(i).Type
                Else
                    rowSales.Type = ""
                End If
                '仕入先CD
                If Not before(i).IsMakerCDNull Then rowSales.MakerCD = before(i).MakerCD
                ' Quantity, copied only when set, so an empty quantity stays null in the rebuilt
                ' row.
                If Not before(i).IsSuuNull Then rowSales.Suu = before(i).Suu
                '単位
                If Not IsDBNull(before(i).Unit) AndAlso Not IsNothing(before(i).Unit) Then
                    rowSales.Unit = before(i).Unit
                Else
                    rowSales.Unit = ""
                End If
                '売上原価単価
                If Not before(i).IsUnitCostPriceNull Then rowSales.UnitCostPrice = before(i).UnitCostPrice
                '原価
                rowSales.CostPrice = before(i).CostPrice
                '単価 
                If Not before(i).IsUnitPriceNull Then rowSales.UnitPrice = before(i).UnitPrice
                '金額
                If Not before(i).IsPriceNull Then rowSales.Price = before(i).Price
                '備考
                If Not IsDBNull(before(i).Note) AndAlso Not IsNothing(before(i).Note) Then
                    rowSales.Note = before(i).Note
                Else
                    rowSales.Note = ""
                End If
                '社内コメント
                If Not IsDBNull(before(i).InternalComment) AndAlso Not IsNothing(before(i).InternalComment) Then
                    rowSales.InternalComment = before(i).InternalComment
                Else
                    rowSales.InternalComment = ""
                End If
                '登録日
                rowSales.RegDate = before(i).RegDate
                '登録マシン
                rowSales.RegMachine = before(i).RegMachine
                '変更日
                If Not before(i).IsChgDateNull Then rowSales.ChgDate = before(i).ChgDate
                '変更マシン
                If Not before(i).IsChgMachineNull Then rowSales.ChgMachine = before(i).ChgMachine

                Me.DsSales.Tbl_SalesDetail.AddTbl_SalesDetailRow(rowSales)

                iInsertDetailNo += 1

            End If

        Next

    End Sub

    ''' <summary>
    ''' Deletes the current row from the visible tab's grid. If the other grid then has more rows,
    ''' it deletes the same index there too, keeping the two grids aligned by position.
    ''' </summary>
    Private Sub btnDelRow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelRow.Click

        Dim iCurrentRow As Integer

        If tabSales.SelectedTab.Text = "原価情報" Then

            If IsNothing(grdCost.CurrentRow) OrElse grdCost.CurrentRow.IsNewRow Then Exit Sub

            iCurrentRow = grdCost.CurrentRow.Index

            grdCost.Rows.RemoveAt(iCurrentRow)

            ' Example: with 5 rows in each grid, deleting from grdCost leaves 4 against 5, so row
            ' iCurrentRow is also removed from grdSales. If grdSales already had fewer rows, such
            ' as a new row that exists only in grdCost, nothing more is removed.
            If grdSales.RowCount > grdCost.RowCount Then
                grdSales.Rows.RemoveAt(iCurrentRow)
            End If
        Else

            If IsNothing(grdSales.CurrentRow) OrElse grdSales.CurrentRow.IsNewRow Then Exit Sub

            iCurrentRow = grdSales.CurrentRow.Index

            grdSales.Rows.RemoveAt(iCurrentRow)

            If grdCost.RowCount > grdSales.RowCount Then
                grdCost.Rows.RemoveAt(iCurrentRow)
            End If
        End If

        ' Totals are recomputed because the removed row's amount and cost no longer count.
        calcPrice()

        bChgFlg = True

    End Sub

    ''' <summary>
    ''' The Fraction setting is read on each call and passed with every product to
    ''' modCalcTools.getFraction. Columns are looked up by name as grid name plus suffix, so each
    ''' grid needs columns named like grdSales_Suu and grdCost_Suu.
    ''' </summary>
    Private Sub calcRowPrice(ByVal iRowIndex As Integer)

        Dim sFraction As String

        sFraction = ModProperty.getPropertyValue("Fraction")

        '原価（入力中の新しい行は入力しているグリッドにしかないので、行の多い方のグリッドで算出する）
        Dim grd As DataGridView = If(grdSales.RowCount > grdCost.RowCount, grdSales, grdCost)
        If Not IsDBNull(grd.Item(grd.Name & "_Suu", iRowIndex).Value) AndAlso _
            Not IsNothing(grd.Item(grd.Name & "_Suu", iRowIndex).Value) AndAlso _
            Not IsDBNull(grd.Item(grd.Name & "_UnitCostPrice", iRowIndex).Value) AndAlso _
            Not IsNothing(grd.Item(grd.Name & "_UnitCostPrice", iRowIndex).Value) Then
            ' Cost is written only when quantity and cost unit price are both set; otherwise the
            ' old cost stays. Example: quantity 3 at cost 800 passes 2400 to getFraction.
            grd.Item(grd.Name & "_CostPrice", iRowIndex).Value = _
                modCalcTools.getFraction(grd.Item(grd.Name & "_Suu", iRowIndex).Value * _
                grd.Item(grd.Name & "_UnitCostPrice", iRowIndex).Value, sFraction)
        End If

        '金額
        If Not IsDBNull(grdSales.Item(grdSales_Suu.Index, iRowIndex).Value) AndAlso _
            Not IsNothing(grdSales.Item(grdSales_Suu.Index, iRowIndex).Value) AndAlso _
            Not IsDBNull(grdSales.Item(grdSales_UnitPrice.Index, iRowIndex).Value) AndAlso _
            Not IsNothing(grdSales.Item(grdSales_UnitPrice.Index, iRowIndex).Value) Then
            ' Amount exists only on grdSales. Example: quantity 3 at unit price 1200 passes 3600
            ' to getFraction.
            grdSales.Item(grdSales_Price.Index, iRowIndex).Value = _
                modCalcTools.getFraction(grdSales.Item(grdSales_Suu.Index, iRowIndex).Value * _
                grdSales.Item(grdSales_UnitPrice.Index, iRowIndex).Value, sFraction)
        End If

        ' Every row change ends in a full recount of the totals.
        calcPrice()

    End Sub

    ''' <summary>
    ''' Recounts all totals from the grid cells rather than the data table. The loop bound RowCount
    ''' - 2 leaves out the new row, and empty amount or cost cells are skipped.
    ''' </summary>
    Private Sub calcPrice()

        '売上金額
        Dim lPrice As Long = 0
        ' Stays 0 unless the tax-rate box holds a number.
        Dim dTaxRate As Double
        '消費税額
        Dim lTax As Long
        Dim sFraction As String

        '行をループして小計を算出

        For i As Integer = 0 To grdSales.RowCount - 2
            If Not IsDBNull(grdSales.Item(grdSales_Price.Index, i).Value) Then
                lPrice = lPrice + grdSales.Item(grdSales_Price.Index, i).Value
            End If
        Next

        txtPrice.Text = modCalcTools.getInCommaNumber(lPrice)

        sFraction = ModProperty.getPropertyValue("Fraction")

        ' A tax rate that is empty or not a number counts as 0.
        If isDbl(txtTaxRate.Text) Then dTaxRate = CDbl(txtTaxRate.Text)

        ' Example: amount 10000 at rate 0.100 passes 1000 to getFraction, so the total shows 11000
        ' when it is returned as is.
        lTax = modCalcTools.getFraction(lPrice * dTaxRate, sFraction)

        txtTax.Text = modCalcTools.getInCommaNumber(lTax)

        txtTotalPrice.Text = modCalcTools.getInCommaNumber(lPrice + lTax)

        '原価
        Dim lCost As Long = 0

        '入力中の新しい行は入力しているグリッドにしかないので、行の多い方のグリッドで合計する
        Dim grd As DataGridView = If(grdSales.RowCount > grdCost.RowCount, grdSales, grdCost)
        ' Cost is summed on the grid with more rows, for the same reason as in calcRowPrice.
        For i As Integer = 0 To grd.RowCount - 2
            If Not IsDBNull(grd.Item(grd.Name & "_CostPrice", i).Value) Then
                lCost = lCost + grd.Item(grd.Name & "_CostPrice", i).Value
            End If
        Next

        txtCost.Text = modCalcTools.getInCommaNumber(lCost)

        '粗利額
        Dim lProfit As Long = lPrice - lCost

        txtProfit.Text = modCalcTools.getInCommaNumber(lProfit)

        ' The rate box is updated only when the amount is non-zero; with a zero amount it keeps
        ' its previous text. Example: amount 10000 and cost 7000 give (3000 / 10000) * 100 = 30,
        ' rounded with the "四捨五入" mode, shown as "30%".
        If lPrice <> 0 Then txtRate.Text = modCalcTools.getFraction((lPrice - lCost) / lPrice * 100, "四捨五入") & "%"

    End Sub

    ''' <summary>
    ''' Any text change, including the rewrites made in Validating and dtpSalesDate_ValueChanged,
    ''' marks the slip as changed.
    ''' </summary>
    Private Sub txtSalesDate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSalesDate.TextChanged

        bChgFlg = True

    End Sub

    ''' <summary>
    ''' Empty input is allowed here and caught by isReg at registration. Text that
    ''' modCalcTools.isDate rejects keeps focus in the box.
    ''' </summary>
    Private Sub txtSalesDate_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtSalesDate.Validating

        If txtSalesDate.Text.Length > 0 Then

            If Not modCalcTools.isDate(txtSalesDate.Text) Then
                MsgBox("日付型 yyyy/mm/dd で入力してください。", MsgBoxStyle.OkOnly, "売上日")
                e.Cancel = True
            Else
                Dim dDate As Date

                dDate = CType(txtSalesDate.Text, Date)

                ' An entry with only two parts, month and day separated by "/", "-" or ".", gets
                ' its year from modCalcTools.getNearDate. Entries with a year are normalized
                ' instead.
                If txtSalesDate.Text.ToString.Split("/"c).Length = 2 Or txtSalesDate.Text.ToString.Split("-"c).Length = 2 Or txtSalesDate.Text.ToString.Split("."c).Length = 2 Then
                    txtSalesDate.Text = modCalcTools.getNearDate(dDate.Month, dDate.Day)
                Else
                    ' Month and day are zero-padded to two digits, matching the yyyy/MM/dd format
                    ' that dtpSalesDate_ValueChanged writes back.
                    txtSalesDate.Text = dDate.Year & "/" & dDate.Month.ToString.PadLeft(2, "0"c) & "/" & dDate.Day.ToString.PadLeft(2, "0"c)
                End If

                ' Setting the picker raises dtpSalesDate_ValueChanged when the value changes,
                ' which rewrites the text in the same format.
                dtpSalesDate.Value = Date.Parse(txtSalesDate.Text)
            End If

        Else

            ' MinDate marks "no date"; the picker's handler turns it back into an empty text box.
            dtpSalesDate.Value = dtpSalesDate.MinDate

        End If

    End Sub

    ''' <summary>
    ''' Keeps the text box and picker in step both ways. MinDate maps to empty text, and any other
    ''' value is written as yyyy/MM/dd.
    ''' </summary>
    Private Sub dtpSalesDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpSalesDate.ValueChanged

        If dtpSalesDate.Value <> dtpSalesDate.MinDate Then
            txtSalesDate.Text = dtpSalesDate.Value.ToString("yyyy/MM/dd")
        Else
            txtSalesDate.Text = ""
        End If

        bChgFlg = True

    End Sub

    Private Sub txtSubject_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSubject.TextChanged

        bChgFlg = True

    End Sub


    ''' <summary>
    ''' Typing a code clears the new-customer check. Emptying the box does not set it again here;
    ''' txtCustomerCD_Validating does that.
    ''' </summary>
    Private Sub txtCustomerCD_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCustomerCD.TextChanged
        If txtCustomerCD.Text.Trim.Length > 0 Then
            chkNewCustomer.Checked = False
        End If

        bChgFlg = True

    End Sub

    Private Sub txtCustomerCD_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCustomerCD.KeyDown

        If e.KeyCode = Keys.Enter Then
            ' Runs the validation directly with a fresh argument object whose Cancel result is
            ' thrown away, so Enter shows the lookup result without holding focus.
            Call txtCustomerCD_Validating(Nothing, New System.ComponentModel.CancelEventArgs)
            txtCustomerCD.SelectAll()
        End If

    End Sub

    ''' <summary>
    ''' 得意先入力判定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtCustomerCD_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtCustomerCD.Validating

        Dim tblCustomer As New DsMstCustomer.Mst_CustomerDataTable
        Dim adapCustomer As New DsMstCustomerTableAdapters.Mst_CustomerTableAdapter

        ' 変更のない伝票では得意先CDを確かめ直さない。得意先情報の書き直しや新規得意先への切替えで
        ' 変更ありとなり、閉じるだけで登録を聞いてしまう（Mono は閉じるときに全入力欄を検証する）
        If Not bChgFlg Then Exit Sub

        If txtCustomerCD.Text.Trim.Length > 0 Then

            ' Checked before CInt so non-numeric text gets a message instead of a conversion
            ' error.
            If isInt32(txtCustomerCD.Text) Then
                adapCustomer.FillByCustomerCD(tblCustomer, CInt(txtCustomerCD.Text.Trim))

                If tblCustomer.Count > 0 Then
                    ' A code is accepted only when the customer master has a row for it;
                    ' showCustomerInfo then fills the customer fields.
                    showCustomerInfo(txtCustomerCD.Text.Trim)
                Else
                    MsgBox("入力した得意先CDの得意先が見つかりません。", MsgBoxStyle.OkOnly, "得意先CD入力")
                    e.Cancel = True
                End If
            Else
                MsgBox("得意先CDには数字を入力してください。", MsgBoxStyle.OkOnly, "得意先CD入力")
                e.Cancel = True
            End If

        Else
            ' A blank customer code switches the slip to new-customer mode, which makes the
            ' customer name required in isReg.
            chkNewCustomer.Checked = True
        End If

    End Sub

    Private Sub txtCustomerName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCustomerName.TextChanged

        bChgFlg = True

    End Sub

    Private Sub txtContactFor_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtContactFor.TextChanged

        bChgFlg = True

    End Sub

    Private Sub cboHonorific_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboHonorific.TextChanged

        bChgFlg = True

    End Sub

    '------------------------------------トータルエリア--------------------------------------------

    Private Sub txtTaxRate_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtTaxRate.Validating

        ' An empty rate is accepted here; isReg reports it at registration.
        If txtTaxRate.Text.Trim.Length > 0 Then

            If isDbl(txtTaxRate.Text) Then
                ' The text is compared to 0 and 1 by VB's late-bound conversion. Accepted values
                ' are rewritten with three decimals, so ".08" becomes "0.080". That rewrite raises
                ' txtTaxRate_TextChanged and recounts the totals again.
                If txtTaxRate.Text >= 0 AndAlso txtTaxRate.Text < 1 Then

                    '0 をつけて3桁表示する
                    txtTaxRate.Text = CStr(CDbl(txtTaxRate.Text).ToString("0.000"))

                Else
                    MsgBox("消費税率は0以上、1未満の値を設定してください。", MsgBoxStyle.OkOnly, "消費税率")
                    e.Cancel = True
                End If
            Else
                MsgBox("消費税率には0以上、1未満の数字を入力してください。", MsgBoxStyle.OkOnly, "消費税率")
                e.Cancel = True
            End If

        End If

    End Sub

    Private Sub txtTaxRate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTaxRate.TextChanged

        ' Every keystroke marks the slip as changed, even when the totals are not recomputed.
        bChgFlg = True

        ' calcPrice runs only when the text is numeric, so partial or empty input does not
        ' recompute the totals.
        If txtTaxRate.Text.Length > 0 AndAlso isDbl(txtTaxRate.Text) Then
            calcPrice()
        End If

    End Sub

    Private Sub cboStaff_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboStaff.SelectedIndexChanged
        bChgFlg = True
    End Sub


    ''' <summary>
    ''' 備考テキスト
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub txtNote_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNote.TextChanged

        bChgFlg = True

    End Sub

    ''' <summary>
    ''' 合計金額印字フラグ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub chkTotalPrintFlg_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkTotalPrintFlg.CheckedChanged

        bChgFlg = True

    End Sub

    ''' <summary>
    ''' Stops at the first failing step: missing input is listed by isReg, and a false result from
    ''' regData skips printing and clearing.
    ''' </summary>
    Private Sub btnRegist_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRegist.Click

        Dim sReg As String
        Dim prtInvoice As ClsPrtInvoice

        sReg = isReg()
        If sReg.Length > 0 Then
            MsgBox(sReg, MsgBoxStyle.OkOnly, "登録")
            Exit Sub
        End If

        If Not regData() Then Exit Sub

        ' In edit mode 2 printing is offered as a question; in any other mode the invoice prints
        ' without asking.
        If iEditMode = 2 Then
            If MsgBox("納品書を印刷しますか？", MsgBoxStyle.YesNo, "納品書印刷") = MsgBoxResult.Yes Then
                prtInvoice = New ClsPrtInvoice()
                prtInvoice.prtInvoice(DsSales.Tbl_Sales, DsSales.Tbl_SalesDetail, "")
            End If
        Else
            'クラス化して呼び出し元を見やすくする
            prtInvoice = New ClsPrtInvoice()
            prtInvoice.prtInvoice(DsSales.Tbl_Sales, DsSales.Tbl_SalesDetail, "")
        End If

        ' Reached only after a successful save, whether or not an invoice was printed.
        allClear()

    End Sub

    ''' <summary>
    ''' Collects every missing item into one message, each followed by a blank line, so the user
    ''' sees all problems at once. An empty string means registration may go ahead.
    ''' </summary>
    Private Function isReg() As String

        Dim sReg As String = ""

        '売上日
        If txtSalesDate.Text.Trim.Length = 0 Then
            sReg = sReg & "●売上日を入力してください" & vbCrLf & vbCrLf
        End If

        '得意先名
        If chkNewCustomer.Checked Then
            '新規得意先の場合、得意先名を必須にする
            If txtCustomerName.Text.Trim.Length = 0 Then
                ' The customer name is required only for a new customer; an existing customer
                ' needs a code instead.
                sReg = sReg & "●得意先名を入力してください" & vbCrLf & vbCrLf
            End If
        Else
            '新規得意先以外
            If txtCustomerCD.Text.Length = 0 Then
                sReg = sReg & "●得意先を指定してください" & vbCrLf & vbCrLf
            End If
        End If

        '消費税率
        If txtTaxRate.Text.Trim.Length = 0 Then
            sReg = sReg & "●消費税率を指定してください。" & vbCrLf & vbCrLf
        End If

        '担当者
        If IsDBNull(cboStaff.SelectedValue) OrElse IsNothing(cboStaff.SelectedValue) Then
            ' The staff combo must have a selected value, not just text.
            sReg = sReg & "●担当者を選択してください" & vbCrLf & vbCrLf
        End If

        '売上情報
        If grdSales.RowCount <= 1 Then
            '行がないもしくは行を削除した場合
            sReg = sReg & "●売上情報を入力してください" & vbCrLf & vbCrLf
        End If

        ' A grid row count of 1 or less means only the new row is left, so there are no detail
        ' lines.
        Return sReg

    End Function

End Class
