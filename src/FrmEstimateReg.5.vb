' Fills and prices the rows of the estimate grid and keeps the form's totals and change flag
' current as the user edits. A product code or type entered in grdEstimate is looked up in the
' product master, and a customer-specific price is preferred over master prices when a customer
' code is present. setEstimateDetail then writes the row, and calcRowPrice recomputes that row
' before calcPrice re-totals the whole form. Inserting a row rebuilds the detail table with a
' blank row and renumbers every detail; deleting a row keeps grdCost and grdEstimate at the same
' length. Most handlers set bChgFlg, the shared flag that records unsaved edits.
Partial Public Class FrmEstimateReg
    Inherits System.Windows.Forms.Form

#Region "  イベント処理  "

    ''----------------------------------------------
    '' 見積詳細 セル値変更時 (見積情報)
    ''----------------------------------------------
    Private Sub grdEstimate_CellValueChanged(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdEstimate.CellValueChanged

        ' The adapter and product table are created on every value change, even for columns that
        ' need no lookup; tblProduct is filled either by product code or by type below.
        Dim TableAdapter As DsMstProductTableAdapters.Mst_ProductTableAdapter
        Dim tblProduct As New DsMstProduct.Mst_ProductDataTable
        TableAdapter = New DsMstProductTableAdapters.Mst_ProductTableAdapter

        ' Negative indices arrive for header cells, which have no row value to act on.
        If e.ColumnIndex < 0 Then
            '-- ヘッダークリック時
            Exit Sub
        ElseIf e.RowIndex < 0 Then
            '-- ヘッダークリック時
            Exit Sub
        End If

        ' Only the product code and type columns trigger a master lookup; edits to any other
        ' column leave the row alone here.
        If e.ColumnIndex = grdEstimate_ProductCD.Index Then

            ' A DBNull product code does nothing: no lookup, no recalculation.
            If IsDBNull(grdEstimate.Item(e.ColumnIndex, e.RowIndex).Value) = True Then

            Else
                ' The setting comes back as text and must parse as a Boolean ("True"/"False", any
                ' case), otherwise Boolean.Parse throws.
                If Boolean.Parse(getPropertyValue("AutoSetProductInf_ProductCD")) = True Then
                    '-- 商品コード変更に伴い、商品情報取得
                    TableAdapter.FillByProductCD(tblProduct, grdEstimate.Item(e.ColumnIndex, e.RowIndex).Value)
                    ' setEstimateDetail reads tblProduct(0), so it runs only when the lookup found
                    ' at least one product; extra matches are ignored.
                    If tblProduct.Count > 0 Then
                        ' Writing a different code or type back into the row raises
                        ' CellValueChanged again for that column, which repeats the lookup; the
                        ' Equals guards in setEstimateDetail stop the repetition once the values
                        ' match.
                        setEstimateDetail(tblProduct, e)
                    End If
                    ' Runs even when no product was found, so the amounts are recomputed from
                    ' whatever the row already holds.
                    calcRowPrice(e.RowIndex)
                End If
            End If

        ElseIf e.ColumnIndex = grdEstimate_Type.Index Then

            ' The value is trimmed through late binding; a blank or all-space type triggers no
            ' lookup.
            If IsDBNull(grdEstimate.Item(e.ColumnIndex, e.RowIndex).Value) = True Then

            ElseIf grdEstimate.Item(e.ColumnIndex, e.RowIndex).Value.Trim <> "" Then
                ' Type lookups have their own setting, independent of the product code setting.
                If Boolean.Parse(getPropertyValue("AutoSetProductInf_Type")) = True Then
                    '-- 型式変更に伴い、商品情報取得
                    TableAdapter.FillByType(tblProduct, grdEstimate.Item(e.ColumnIndex, e.RowIndex).Value)

                    ' As with product code, only the first matching product is used.
                    If tblProduct.Count > 0 Then
                        setEstimateDetail(tblProduct, e)
                    End If

                    ' Recalculation happens whether or not a product matched the type.
                    calcRowPrice(e.RowIndex)
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Precondition: tblProduct holds at least one row. Prices come from the customer price table
    ''' when a customer code is entered and a price row exists, otherwise from the product master.
    ''' The descriptive columns always come from the master row.
    ''' </summary>
    Private Sub setEstimateDetail(ByVal tblProduct As DsMstProduct.Mst_ProductDataTable, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)

        '-----------------------------------
        ' 該当行へのデータセット処理
        '-----------------------------------
        Dim tblProductPrice As New DsMstProductPrice.Mst_ProductPriceDataTable
        ' This table stays empty when no customer code is entered, which sends control to the
        ' master-price branch.
        Dim tableAdapterProductPrice As New DsMstProductPriceTableAdapters.Mst_ProductPriceTableAdapter

        ' The length check does not trim, so a customer code of only spaces still performs a
        ' lookup, which can simply return no rows.
        If Me.txtCustomerCD.Text.Length > 0 Then
            ' The key is the code of the product being filled, not the code the row still holds.
            tableAdapterProductPrice.FillByProductCustomer(tblProductPrice, tblProduct(0).ProductCD, Me.txtCustomerCD.Text)
        End If

        ' Example: a customer price row with UnitPrice 1200 and a null UnitCostPrice gives
        ' UnitPrice 1200, UnitCostPrice DBNull and StandardPrice DBNull, whatever the master
        ' holds.
        If tblProductPrice.Count > 0 Then
            ' Each nullable price is checked first, because the typed accessor cannot return a
            ' null value; a null becomes DBNull in the cell.
            If tblProductPrice(0).IsUnitCostPriceNull() = False Then
                grdEstimate.Item(grdEstimate_UnitCostPrice.Index, e.RowIndex).Value = tblProductPrice(0).UnitCostPrice
            Else
                grdEstimate.Item(grdEstimate_UnitCostPrice.Index, e.RowIndex).Value = DBNull.Value
            End If

            If tblProductPrice(0).IsUnitPriceNull() = False Then
                grdEstimate.Item(grdEstimate_UnitPrice.Index, e.RowIndex).Value = tblProductPrice(0).UnitPrice
            Else
                grdEstimate.Item(grdEstimate_UnitPrice.Index, e.RowIndex).Value = DBNull.Value
            End If

            ' A customer-specific price has no standard price, so any standard price left from an
            ' earlier product is cleared.
            grdEstimate.Item(grdEstimate_StandardPrice.Index, e.RowIndex).Value = DBNull.Value
        Else
            ' No customer price exists, so all three prices, including the standard price, come
            ' from the master row.
            If tblProduct(0).IsUnitCostPriceNull() = False Then
                grdEstimate.Item(grdEstimate_UnitCostPrice.Index, e.RowIndex).Value = tblProduct(0).UnitCostPrice
            Else
                grdEstimate.Item(grdEstimate_UnitCostPrice.Index, e.RowIndex).Value = DBNull.Value
            End If

            If tblProduct(0).IsUnitPriceNull() = False Then
                grdEstimate.Item(grdEstimate_UnitPrice.Index, e.RowIndex).Value = tblProduct(0).UnitPrice
            Else
                grdEstimate.Item(grdEstimate_UnitPrice.Index, e.RowIndex).Value = DBNull.Value
            End If

            ' The master row is the only source of a standard price.
            If tblProduct(0).IsStandardPriceNull = False Then
                grdEstimate.Item(grdEstimate_StandardPrice.Index, e.RowIndex).Value = tblProduct(0).StandardPrice
            Else
                grdEstimate.Item(grdEstimate_StandardPrice.Index, e.RowIndex).Value = DBNull.Value
            End If

        End If


        '-- 商品コード 変更に伴い、各項目も変更
        If Not Equals(grdEstimate.Item(grdEstimate_ProductCD.Index, e.RowIndex).Value, tblProduct(0).ProductCD) Then grdEstimate.Item(grdEstimate_ProductCD.Index, e.RowIndex).Value = tblProduct(0).ProductCD
        ' Product name and unit are written unconditionally, unlike the guarded code and type
        ' columns above.
        grdEstimate.Item(grdEstimate_ProductName.Index, e.RowIndex).Value = tblProduct(0).ProductName
        ' Type is guarded like ProductCD because both columns re-enter
        ' grdEstimate_CellValueChanged when written.
        If Not Equals(grdEstimate.Item(grdEstimate_Type.Index, e.RowIndex).Value, tblProduct(0).Type) Then grdEstimate.Item(grdEstimate_Type.Index, e.RowIndex).Value = tblProduct(0).Type
        ' A null category or maker in the master clears the cell instead of leaving the previous
        ' product's value.
        If tblProduct(0).IsProductCategoryCDNull = False Then
            grdEstimate.Item(grdEstimate_ProductCategoryCD.Index, e.RowIndex).Value = tblProduct(0).ProductCategoryCD
        Else
            grdEstimate.Item(grdEstimate_ProductCategoryCD.Index, e.RowIndex).Value = DBNull.Value
        End If

        If tblProduct(0).IsMakerCDNull = False Then
            grdEstimate.Item(grdEstimate_MakerCD.Index, e.RowIndex).Value = tblProduct(0).MakerCD
        Else
            grdEstimate.Item(grdEstimate_MakerCD.Index, e.RowIndex).Value = DBNull.Value
        End If

        ' Unit is written last; like the name, it always replaces what the row held.
        grdEstimate.Item(grdEstimate_Unit.Index, e.RowIndex).Value = tblProduct(0).Unit

    End Sub


    ''----------------------------------------------
    '' 見積詳細 セル編集終了時
    ''----------------------------------------------
    Private Sub grdEstimate_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdEstimate.CellEndEdit
        '--------------------------------------
        '-- 数量、単価、金額が変わった時の処理
        '--------------------------------------
        If e.ColumnIndex = grdEstimate_Suu.Index OrElse _
           e.ColumnIndex = grdEstimate_UnitPrice.Index OrElse _
           e.ColumnIndex = grdEstimate_Price.Index Then

            ' A price edit also recalculates, so when quantity and unit price are both present a
            ' typed price is replaced by the rounded product of the two, for example 3 × 500
            ' instead of a typed 1400.
            calcRowPrice(e.RowIndex)

        End If

        '-- 発注チェック変更時（新規行を除く）
        If e.ColumnIndex = grdEstimate_OrderFlg.Index AndAlso _
           e.RowIndex <> grdEstimate.Rows.Count - 1 Then

            '-- 発注日付 設定
            '-- Trueの場合：現在日時を設定する
            '-- Falseの場合：空欄にする
            If grdEstimate.Item(grdEstimate_OrderFlg.Index, e.RowIndex).Value = True Then
                ' Checking the order flag stamps the current date and time; clearing it blanks the
                ' order date.
                grdEstimate.Item(grdEstimate_OrderDate.Index, e.RowIndex).Value = Now
            Else
                grdEstimate.Item(grdEstimate_OrderDate.Index, e.RowIndex).Value = DBNull.Value
            End If
        End If

        ' The change stamp goes on the grid's current row after every finished edit in any column,
        ' even when the value did not change.
        grdEstimate.Item(grdEstimate_ChgDate.Index, grdEstimate.CurrentRow.Index).Value = Now
        grdEstimate.Item(grdEstimate_ChgMachine.Index, grdEstimate.CurrentRow.Index).Value = System.Net.Dns.GetHostName()

        ' Marks the form as edited.
        bChgFlg = True

    End Sub


    ''' <summary>
    ''' Decides per column how a cell's formatting or parsing failure is handled. On the last grid
    ''' row the error is always accepted with Cancel False, so no message is shown there. Numeric
    ''' columns accept a blank entry as DBNull but reject any other unparsable text with a message
    ''' and Cancel True.
    ''' </summary>
    Private Sub grdEstimate_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles grdEstimate.DataError

        ' On rows other than the last, category errors fall through with no message and Cancel
        ' left as it came.
        If e.ColumnIndex = grdEstimate_ProductCategoryCD.Index Then
            '--------------------
            '-- 商品大分類
            '--------------------
            If e.RowIndex = grdEstimate.Rows.Count - 1 Then
                ' Only the last row gets Cancel False here.
                e.Cancel = False
            End If

        ElseIf e.ColumnIndex = grdEstimate_ProductGuide.Index Then
            '--------------------
            '-- 商品ガイド
            '--------------------
            e.Cancel = False

        ElseIf e.ColumnIndex = grdEstimate_ProductName.Index Then
            '--------------------
            '-- 商品名
            '--------------------
            If e.RowIndex = grdEstimate.Rows.Count - 1 Then
                ' Rows other than the last show a message but leave Cancel unchanged.
                e.Cancel = False
            Else
                MsgBox("商品名の値に誤りがあります。", MsgBoxStyle.OkOnly, "商品名")
            End If

        ElseIf e.ColumnIndex = grdEstimate_Type.Index Then
            '--------------------
            '-- 型式番号
            '--------------------
            If e.RowIndex = grdEstimate.Rows.Count - 1 Then
                e.Cancel = False
            Else
                MsgBox("型式番号の値に誤りがあります。", MsgBoxStyle.OkOnly, "型式番号")
            End If

        ElseIf e.ColumnIndex = grdEstimate_MakerCD.Index Then
            '--------------------
            '-- メーカーコード
            '--------------------
            If e.RowIndex = grdEstimate.Rows.Count - 1 Then
                ' Maker code errors on other rows are passed over silently, as with category.
                e.Cancel = False
            End If

        ElseIf e.ColumnIndex = grdEstimate_Suu.Index Then
            '--------------------
            '-- 数量
            '--------------------
            If IsDBNull(grdEstimate.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue) = True OrElse _
                IsNothing(grdEstimate.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue) = True OrElse _
                grdEstimate.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue = "" Then

                ' Example: clearing a quantity cell stores DBNull with no message, while typing
                ' "abc" shows the message and keeps the cell in error through Cancel True.
                grdEstimate.Item(e.ColumnIndex, e.RowIndex).Value = DBNull.Value
                e.Cancel = False
            Else
                MsgBox("数量の値に誤りがあります。", MsgBoxStyle.OkOnly, "数量")
                e.Cancel = True
            End If

            If e.RowIndex = grdEstimate.Rows.Count - 1 Then
                ' This last-row check runs after the branch above, so on that row it overrides the
                ' Cancel True set for bad text.
                e.Cancel = False
            End If

        ElseIf e.ColumnIndex = grdEstimate_UnitPrice.Index Then
            '--------------------
            '-- 単価
            '--------------------
            If IsDBNull(grdEstimate.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue) = True OrElse _
                IsNothing(grdEstimate.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue) = True OrElse _
                grdEstimate.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue = "" Then

                ' Same blank-versus-bad-text rule as quantity, applied to unit price.
                grdEstimate.Item(e.ColumnIndex, e.RowIndex).Value = DBNull.Value
                e.Cancel = False
            Else
                MsgBox("単価の値に誤りがあります。", MsgBoxStyle.OkOnly, "単価")
                e.Cancel = True
            End If

            If e.RowIndex = grdEstimate.Rows.Count - 1 Then
                e.Cancel = False
            End If

        ElseIf e.ColumnIndex = grdEstimate_Price.Index Then
            '--------------------
            '-- 金額
            '--------------------
            If IsDBNull(grdEstimate.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue) = True OrElse _
                IsNothing(grdEstimate.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue) = True OrElse _
                grdEstimate.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue = "" Then

                ' Same rule for the price column.
                grdEstimate.Item(e.ColumnIndex, e.RowIndex).Value = DBNull.Value
                e.Cancel = False
            Else
                MsgBox("金額の値に誤りがあります。", MsgBoxStyle.OkOnly, "金額")
                e.Cancel = True
            End If

            If e.RowIndex = grdEstimate.Rows.Count - 1 Then
                e.Cancel = False
            End If

        ElseIf e.ColumnIndex = grdEstimate_StandardPrice.Index Then
            '--------------------
            '-- 売価
            '--------------------
            If IsDBNull(grdEstimate.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue) = True OrElse _
                IsNothing(grdEstimate.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue) = True OrElse _
                grdEstimate.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue = "" Then

                ' Same rule for the standard price column, whose message calls it 標準金額.
                grdEstimate.Item(e.ColumnIndex, e.RowIndex).Value = DBNull.Value
                e.Cancel = False
            Else
                MsgBox("標準金額の値に誤りがあります。", MsgBoxStyle.OkOnly, "標準金額")
                e.Cancel = True
            End If

            If e.RowIndex = grdEstimate.Rows.Count - 1 Then
                e.Cancel = False
            End If

        ElseIf e.ColumnIndex = grdEstimate_Note.Index Then
            '--------------------
            '-- 備考
            '--------------------

            If e.RowIndex = grdEstimate.Rows.Count - 1 Then
                ' Note errors on the last row are accepted silently.
                e.Cancel = False
            Else
                MsgBox("備考の値に誤りがあります。", MsgBoxStyle.OkOnly, "備考")
            End If

        ElseIf e.ColumnIndex = grdEstimate_InternalComment.Index Then
            '--------------------
            '-- 社内コメント
            '--------------------
            If e.RowIndex = grdEstimate.Rows.Count - 1 Then
                ' Internal comment follows the same last-row rule as note.
                e.Cancel = False
            Else
                MsgBox("社内コメントの値に誤りがあります。", MsgBoxStyle.OkOnly, "社内コメント")
            End If

        Else
            ' The fallback message for every other column shows the row, the column, the cell's
            ' current value and the full exception text.
            MsgBox("その他のエラーです。" & vbCrLf & vbCrLf & "行=" & e.RowIndex.ToString & ", カラム=" & e.ColumnIndex.ToString() & ", 値=" & grdEstimate.Item(e.ColumnIndex, e.RowIndex).Value.ToString() & vbCrLf & e.Exception.ToString, MsgBoxStyle.OkOnly, "エラー")
        End If

    End Sub


    ''----------------------------------------------
    '' 行挿入（コストグリッド・見積グリッド兼用）
    ''----------------------------------------------
    Private Sub btnInsertRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInsertRow.Click
        ' The tab is identified by its caption text, so renaming a tab changes which branch runs.
        Dim iRowIdx As Integer
        Dim iColIdx As Integer

        '-- 行挿入は全タブ共通
        If tabEstimate.SelectedTab.Text = "原価情報" AndAlso _
            IsNothing(grdCost.CurrentRow) = False Then

            iRowIdx = grdCost.CurrentRow.Index
            iColIdx = grdCost.CurrentCell.ColumnIndex
            ' insertRow reads the detail number from grdEstimate's current row in both branches.
            insertRow()
            ' After insertion the blank row takes index iRowIdx, so the previously selected row,
            ' now one index lower, is selected again in the same column.
            grdCost.CurrentCell = grdCost.Item(iColIdx, iRowIdx + 1)

        ElseIf tabEstimate.SelectedTab.Text = "見積情報" AndAlso _
            IsNothing(grdEstimate.CurrentRow) = False Then

            iRowIdx = grdEstimate.CurrentRow.Index
            iColIdx = grdEstimate.CurrentCell.ColumnIndex
            insertRow()
            grdEstimate.CurrentCell = grdEstimate.Item(iColIdx, iRowIdx + 1)

        End If
        ' Set even when neither branch ran, for example when the chosen grid has no current row.
        bChgFlg = True

    End Sub

    ''' <summary>
    ''' Rebuilds Tbl_EstimateDetail from a copy, adding a blank row before each row whose DetailNo
    ''' matches the current one and renumbering all details consecutively from 1. Example: details
    ''' 1, 2, 3 with detail 2 current become 1 (old 1), 2 (blank), 3 (old 2), 4 (old 3). If no
    ''' detail matches, no blank row is added; duplicate matches each get their own blank row.
    ''' </summary>
    Private Sub insertRow()
        Dim iDetailNo As Integer
        Dim iMeisaiNo As Integer
        Dim rowTbl As DsEstimate.Tbl_EstimateDetailRow
        Dim tbl_EstimateDetail As New DsEstimate.Tbl_EstimateDetailDataTable

        '明細Noセット 
        iDetailNo = grdEstimate.Item(grdEstimate_DetailNo.Index, grdEstimate.CurrentRow.Index).Value

        '詳細データコピー
        tbl_EstimateDetail = Me.DsEstimate.Tbl_EstimateDetail.Copy

        '表示用テーブルをクリア
        For idx As Integer = 0 To grdEstimate.RowCount - 2
            ' The loop bound is fixed before the loop starts, so index 0 is removed RowCount-1
            ' times and only the last grid row remains. The copy was taken first so that the
            ' original values stay readable.
            grdEstimate.Rows.RemoveAt(0)
        Next

        ' iMeisaiNo counts the rows written so far; each added row takes iMeisaiNo + 1 as its
        ' DetailNo.
        iMeisaiNo = 0
        For idx As Integer = 0 To tbl_EstimateDetail.Count - 1

            ' Deleted rows in the copy are skipped, so they are neither rebuilt nor given a
            ' number.
            If tbl_EstimateDetail(idx).RowState <> DataRowState.Deleted Then

                ' The blank row is added before the matching row, which then moves down one
                ' number.
                If iDetailNo = tbl_EstimateDetail(idx).DetailNo Then
                    '毎回新しい行を生成
                    rowTbl = CType(Me.DsEstimate.Tbl_EstimateDetail.NewRow(), DsEstimate.Tbl_EstimateDetailRow)

                    '見積No
                    rowTbl.EstimateNo = sEstimateNo

                    '明細No
                    rowTbl.DetailNo = iMeisaiNo + 1

                    '商品名
                    rowTbl.ProductName = ""

                    '型式番号
                    rowTbl.Type = ""

                    '単位
                    rowTbl.Unit = ""

                    '原価金額
                    rowTbl.CostPrice = 0

                    '備考
                    rowTbl.Note = ""

                    '社内コメント
                    rowTbl.InternalComment = ""

                    '発注フラグ
                    rowTbl.OrderFlg = False

                    '原価登録時間 
                    rowTbl.RegDate = Now()

                    '端末名 
                    rowTbl.RegMachine = System.Net.Dns.GetHostName()

                    '新しい行をテーブルに追加
                    Me.DsEstimate.Tbl_EstimateDetail.AddTbl_EstimateDetailRow(rowTbl)

                    '明細Noカウントアップ
                    iMeisaiNo = iMeisaiNo + 1

                End If

                '毎回新しい行を生成
                rowTbl = CType(Me.DsEstimate.Tbl_EstimateDetail.NewRow(), DsEstimate.Tbl_EstimateDetailRow)

                '見積No
                rowTbl.EstimateNo = sEstimateNo
                '明細No
                rowTbl.DetailNo = iMeisaiNo + 1

                '商品大分類
                If tbl_EstimateDetail(idx).IsProductCategoryCDNull = False Then
                    ' Null source columns are left unset on the new row rather than copied.
                    rowTbl.ProductCategoryCD = tbl_EstimateDetail(idx).ProductCategoryCD
                End If

                '商品コード
                If tbl_EstimateDetail(idx).IsProductCDNull = False Then
                    rowTbl.ProductCD = tbl_EstimateDetail(idx).ProductCD
                End If

                '商品名
                If IsDBNull(tbl_EstimateDetail(idx).ProductName) = False AndAlso _
                    IsNothing(tbl_EstimateDetail(idx).ProductName) = False Then
                    ' Text columns fall back to an empty string instead of staying null.
                    rowTbl.ProductName = tbl_EstimateDetail(idx).ProductName
                Else
                    rowTbl.ProductName = ""
                End If

                '型式番号
                If IsDBNull(tbl_EstimateDetail(idx).Type) = False AndAlso _
                    IsNothing(tbl_EstimateDetail(idx).Type) = False Then
                    rowTbl.Type = tbl_EstimateDetail(idx).Type
                Else
                    rowTbl.Type = ""
                End If

                'メーカーコード
                If tbl_EstimateDetail(idx).IsMakerCDNull = False Then
                    rowTbl.MakerCD = tbl_EstimateDetail(idx).MakerCD
                End If

                '数量
                If tbl_EstimateDetail(idx).IsSuuNull = False Then
                    rowTbl.Suu = tbl_EstimateDetail(idx).Suu
                End If

                '単位
                If IsDBNull(tbl_EstimateDetail(idx).Unit) = False AndAlso _
                    IsNothing(tbl_EstimateDetail(idx).Unit) = False Then
                    rowTbl.Unit = tbl_EstimateDetail(idx).Unit
                Else
                    rowTbl.Unit = ""
                End If

                '原単価
                If tbl_EstimateDetail(idx).IsUnitCostPriceNull = False Then
                    ' Unit cost, unit price, price and standard price are copied only when set, so
                    ' null amounts stay null after renumbering.
                    rowTbl.UnitCostPrice = tbl_EstimateDetail(idx).UnitCostPrice
                End If

                '原価金額
                rowTbl.CostPrice = tbl_EstimateDetail(idx).CostPrice

                '単価
                If tbl_EstimateDetail(idx).IsUnitPriceNull = False Then
                    rowTbl.UnitPrice = tbl_EstimateDetail(idx).UnitPrice
                End If

                '金額
                If tbl_EstimateDetail(idx).IsPriceNull = False Then
                    rowTbl.Price = tbl_EstimateDetail(idx).Price
                End If

                '標準金額
                If tbl_EstimateDetail(idx).IsStandardPriceNull = False Then
                    rowTbl.StandardPrice = tbl_EstimateDetail(idx).StandardPrice
                End If

                '備考
                If IsDBNull(tbl_EstimateDetail(idx).Note) = False AndAlso _
                    IsNothing(tbl_EstimateDetail(idx).Note) = False Then
                    rowTbl.Note = tbl_EstimateDetail(idx).Note
                Else
                    rowTbl.Note = ""
                End If

                '社内コメント
                If IsDBNull(tbl_EstimateDetail(idx).InternalComment) = False AndAlso _
                    IsNothing(tbl_EstimateDetail(idx).InternalComment) = False Then
                    rowTbl.InternalComment = tbl_EstimateDetail(idx).InternalComment
                Else
                    rowTbl.InternalComment = ""
                End If

                '発注フラグ
                rowTbl.OrderFlg = tbl_EstimateDetail(idx).OrderFlg

                '発注日時
                If tbl_EstimateDetail(idx).IsOrderDateNull = False Then
                    ' The order date is carried over unchanged along with the order flag.
                    rowTbl.OrderDate = tbl_EstimateDetail(idx).OrderDate
                End If

                '原価登録時間 
                rowTbl.RegDate = tbl_EstimateDetail(idx).RegDate

                '端末名 
                rowTbl.RegMachine = tbl_EstimateDetail(idx).RegMachine

                '原価変更時間
                If tbl_EstimateDetail(idx).IsChgDateNull = False Then
                    ' Registration and change stamps are copied from the original row, so
                    ' renumbering does not restamp existing details; only the blank row receives
                    ' the current time and host.
                    rowTbl.ChgDate = tbl_EstimateDetail(idx).ChgDate
                End If

                '端末名 
                If tbl_EstimateDetail(idx).IsChgMachineNull = False Then
                    rowTbl.ChgMachine = tbl_EstimateDetail(idx).ChgMachine
                End If

                '新しい行をテーブルに追加
                Me.DsEstimate.Tbl_EstimateDetail.AddTbl_EstimateDetailRow(rowTbl)

                '明細Noカウントアップ
                iMeisaiNo = iMeisaiNo + 1
            End If
        Next
    End Sub

    ''----------------------------------------------
    '' 行削除（コストグリッド見積グリッド兼用）
    ''----------------------------------------------
    Private Sub btnDelRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelRow.Click

        ' Removes the current row from the grid of the active tab, then trims the other grid so
        ' both grids keep the same number of rows.
        Dim iRowIdx As Integer

        ' Any tab other than the cost tab takes the estimate branch below.
        If tabEstimate.SelectedTab.Text = "原価情報" Then
            ' 原価のグリッドが選択されているとき

            If IsNothing(grdCost.CurrentRow) OrElse grdCost.CurrentRow.IsNewRow Then
                ' The new-row placeholder and an absent current row cannot be deleted.
                Exit Sub
            End If

            iRowIdx = grdCost.CurrentRow.Index
            grdCost.Rows.RemoveAt(iRowIdx)

            If grdEstimate.RowCount > grdCost.RowCount Then
                ' The second removal happens only when the other grid is still longer afterwards,
                ' so if removing from one grid already shortened the other, nothing more is
                ' removed.
                grdEstimate.Rows.RemoveAt(iRowIdx)
            End If

        Else
            ' 見積のグリッドが選択されているとき

            If IsNothing(grdEstimate.CurrentRow) OrElse grdEstimate.CurrentRow.IsNewRow Then
                Exit Sub
            End If

            iRowIdx = grdEstimate.CurrentRow.Index
            grdEstimate.Rows.RemoveAt(iRowIdx)

            If grdCost.RowCount > grdEstimate.RowCount Then
                ' Mirrors the cost-side trim for a row deleted from the estimate grid.
                grdCost.Rows.RemoveAt(iRowIdx)
            End If

        End If

        ' Totals are recomputed from the rows that remain.
        calcPrice()

        ' Marks the deletion as an unsaved change.
        bChgFlg = True

    End Sub

    ''----------------------------------------------
    '' グリッド行ごとの金額・合計行の算出
    ''----------------------------------------------
    Private Sub calcRowPrice(ByVal iRowIndex As Integer)
        '--------------------------------------------
        '  端数処理情報
        '--------------------------------------------
        Dim fraction As String = getPropertyValue("Fraction")

        '--------------------------------------------
        '  原価金額算出
        '--------------------------------------------
        '-- 入力中の新しい行は入力しているグリッドにしかないので、行の多い方のグリッドで算出する
        Dim grd As DataGridView = If(grdEstimate.RowCount > grdCost.RowCount, grdEstimate, grdCost)
        '-- 数量、単価が両方存在するときのみ
        If IsDBNull(grd.Item(grd.Name & "_Suu", iRowIndex).Value) = False AndAlso _
           IsNothing(grd.Item(grd.Name & "_Suu", iRowIndex).Value) = False AndAlso _
           IsDBNull(grd.Item(grd.Name & "_UnitCostPrice", iRowIndex).Value) = False AndAlso _
           IsNothing(grd.Item(grd.Name & "_UnitCostPrice", iRowIndex).Value) = False Then

            ' Cells are addressed as grid name plus a suffix, so both grids must name their
            ' columns that way. Example: Suu 4 × UnitCostPrice 250.5 = 1002, passed through
            ' getFraction with the Fraction setting; if either input is missing, the old cost
            ' price stays.
            grd.Item(grd.Name & "_CostPrice", iRowIndex).Value = getFraction(grd.Item(grd.Name & "_Suu", iRowIndex).Value * grd.Item(grd.Name & "_UnitCostPrice", iRowIndex).Value, fraction)
        End If

        '--------------------------------------------
        '  金額算出
        '--------------------------------------------
        '-- 数量、単価が両方存在するときのみ
        If IsDBNull(grdEstimate.Item(grdEstimate_Suu.Index, iRowIndex).Value) = False AndAlso _
          IsNothing(grdEstimate.Item(grdEstimate_Suu.Index, iRowIndex).Value) = False AndAlso _
          IsDBNull(grdEstimate.Item(grdEstimate_UnitPrice.Index, iRowIndex).Value) = False AndAlso _
          IsNothing(grdEstimate.Item(grdEstimate_UnitPrice.Index, iRowIndex).Value) = False Then

            ' The selling price is always computed on grdEstimate; a missing quantity or unit
            ' price leaves the previous price in place.
            grdEstimate.Item(grdEstimate_Price.Index, iRowIndex).Value = getFraction(grdEstimate.Item(grdEstimate_Suu.Index, iRowIndex).Value * grdEstimate.Item(grdEstimate_UnitPrice.Index, iRowIndex).Value, fraction)
        End If

        '-- 合計行の算出
        calcPrice()

    End Sub

    ''----------------------------------------------
    '' 金額合計計算
    ''----------------------------------------------
    Private Sub calcPrice()
        Dim iRow As Integer
        Dim dTaxRate As Double
        Dim lPrice As Long
        Dim lCostPrice As Long

        '--------------------
        '  見積合計 計算
        '--------------------
        lPrice = 0
        ' The bound stops at RowCount - 2, which excludes the last grid row from the total.
        For iRow = 0 To grdEstimate.RowCount - 2
            If IsDBNull(grdEstimate.Item(grdEstimate_Price.Index, iRow).Value) = False Then
                ' Cell values are added through late binding into a Long; DBNull prices count as
                ' zero.
                lPrice = lPrice + grdEstimate.Item(grdEstimate_Price.Index, iRow).Value
            End If
        Next
        ' The subtotal is shown as a comma-formatted number.
        txtPrice.Text = getInCommaNumber(lPrice)

        '--------------------
        '  消費税 計算
        '--------------------
        Dim lTax As Long
        ' The same Fraction setting rounds the tax as calcRowPrice uses for row amounts.
        Dim fraction As String = getPropertyValue("Fraction")

        ' 消費税率
        dTaxRate = CType(txtTaxRate.Text, Double)

        ' 端数処理付の消費税額を求める
        lTax = getFraction(lPrice * dTaxRate, fraction)
        ' The rate text is multiplied directly, so a rate of 0.1 on 12,345 gives 1234.5 before
        ' getFraction rounds it.
        txtTax.Text = getInCommaNumber(lTax)

        '--------------------
        '  税込額 計算
        '--------------------
        txtTotalPrice.Text = getInCommaNumber(lPrice + lTax)

        '--------------------
        '  原価合計 計算
        '--------------------
        lCostPrice = 0
        '-- 入力中の新しい行は入力しているグリッドにしかないので、行の多い方のグリッドで合計する
        Dim grd As DataGridView = If(grdEstimate.RowCount > grdCost.RowCount, grdEstimate, grdCost)
        ' Cost is summed over the longer grid, again excluding its last row.
        For iRow = 0 To grd.RowCount - 2
            If IsDBNull(grd.Item(grd.Name & "_CostPrice", iRow).Value) = False Then
                lCostPrice = lCostPrice + grd.Item(grd.Name & "_CostPrice", iRow).Value
            End If
        Next
        txtCost.Text = getInCommaNumber(lCostPrice)

        '--------------------
        '  利益 計算
        '--------------------
        Dim lProfit As Long

        ' Profit can be negative when cost exceeds the selling total.
        lProfit = lPrice - lCostPrice
        txtProfit.Text = getInCommaNumber(lProfit)

        '--------------------
        '  粗利率 計算
        '--------------------
        Dim lRate As Long

        ' With a zero selling total no rate is computed, and txtRate keeps its previous text.
        If lPrice <> 0 Then
            ' Example: price 10,000 and cost 7,500 give (2,500 / 10,000) × 100 = 25, shown as
            ' "25%"; this rounding mode is fixed rather than read from the settings.
            lRate = getFraction((lPrice - lCostPrice) / lPrice * 100, "四捨五入")
            txtRate.Text = lRate & "%"
        End If

    End Sub

    Private Sub txtEstimateDate_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtEstimateDate.TextChanged
        ' Any edit to the date text marks the form as changed.
        bChgFlg = True
    End Sub

    ''' <summary>
    ''' Accepts an empty date or any text isDate recognizes. Bad text shows a message and sets
    ''' Cancel, which keeps the focus in the box. Valid text is rewritten in normalized form and
    ''' copied into the date picker.
    ''' </summary>
    Private Sub txtEstimateDate_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtEstimateDate.Validating

        If txtEstimateDate.Text.Length > 0 Then
            ' isDate decides validity; CDate below can then convert the text.
            If Not isDate(txtEstimateDate.Text) Then
                MsgBox("日付型 yyyy/mm/dd で入力してください。", MsgBoxStyle.OkOnly, "見積日")
                e.Cancel = True
            Else
                Dim MyDateTime As DateTime = CDate(txtEstimateDate.Text)

                ' A split length of 2 means exactly one separator, as in a month-day entry. `Or`
                ' evaluates all three splits, and any one match is enough.
                If txtEstimateDate.Text.ToString.Split("/").Length = 2 Or _
                   txtEstimateDate.Text.ToString.Split("-").Length = 2 Or _
                   txtEstimateDate.Text.ToString.Split(".").Length = 2 Then
                    ' getNearDate receives only the month and day, so a year typed with them is
                    ' not used on this path.
                    txtEstimateDate.Text = getNearDate(MyDateTime.Month, MyDateTime.Day)
                Else
                    ' Otherwise the date is rewritten as year/MM/dd with the month and day
                    ' zero-padded.
                    txtEstimateDate.Text = MyDateTime.Year & "/" & MyDateTime.Month.ToString().PadLeft(2, "0") & "/" & MyDateTime.Day.ToString().PadLeft(2, "0")
                End If
                ' Setting the picker raises dtpEstimateDate_ValueChanged, which rewrites the text
                ' in yyyy/MM/dd form and sets bChgFlg.
                dtpEstimateDate.Value = DateTime.Parse(txtEstimateDate.Text)
            End If
        Else
            ' MinDate stands for "no date"; dtpEstimateDate_ValueChanged turns it back into empty
            ' text.
            dtpEstimateDate.Value = dtpEstimateDate.MinDate
        End If

    End Sub

    Private Sub dtpEstimateDate_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpEstimateDate.ValueChanged
        ' Any value other than MinDate is written to the text box as yyyy/MM/dd.
        If dtpEstimateDate.Value <> dtpEstimateDate.MinDate Then
            txtEstimateDate.Text = dtpEstimateDate.Value.ToString("yyyy/MM/dd")
        Else
            txtEstimateDate.Text = ""
        End If

        ' Changes made through the picker also mark the form as edited.
        bChgFlg = True
    End Sub

    Private Sub txtSubject_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSubject.TextChanged
        ' The subject text follows the same rule: any change marks the form as edited.
        bChgFlg = True
    End Sub

    Private Sub txtCustomerCD_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtCustomerCD.TextChanged

        ' Entering a non-blank customer code unchecks the new-customer box; clearing the code does
        ' not re-check it.
        If Me.txtCustomerCD.Text.Trim.Length > 0 Then
            chkNewCustomer.Checked = False
        End If

        bChgFlg = True

    End Sub

    Private Sub txtCustomerCD_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCustomerCD.KeyDown
        ' Enter runs the customer code validation directly, with a Nothing sender and a fresh
        ' CancelEventArgs whose Cancel result is not checked afterwards.
        If e.KeyCode = Keys.Enter Then
            txtCustomerCD_Validating(Nothing, New System.ComponentModel.CancelEventArgs)
            ' The code is selected afterwards so the next typing replaces it.
            txtCustomerCD.SelectAll()
        End If
    End Sub

#End Region

End Class
