' Event handling for two product-line grids on the sales registration form, a cost grid and a
' sales grid: defaults for new rows, per-column IME switching, validation, error messages and
' auto-filling a row from the product master. Entering a product code or a type number raises
' CellValueChanged. When the matching AutoSetProductInf_ setting from getPropertyValue is true,
' that handler fills a Mst_ProductDataTable by code or by type, passes it to setCostDetail or
' setSalesDetail, then runs calcRowPrice for the row. In setCostDetail the prices come from a
' customer-specific price row when txtCustomerCD holds a code and such a row is found, otherwise
' from the master. Edits stamp the change date and host name into the row and set the shared
' bChgFlg field.
Partial Public Class FrmSalesReg
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs after a cost cell passes validation and turns a DBNull value in the five text columns
    ''' into an empty string, so these columns hold text rather than nulls. The placeholder new row
    ''' is left alone.
    ''' </summary>
    Private Sub grdCost_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdCost.CellValidated
        If e.RowIndex = grdCost.NewRowIndex Then Exit Sub

        If e.ColumnIndex = grdCost_ProductName.Index Then
            If IsDBNull(grdCost.Item(grdCost_ProductName.Index, e.RowIndex).Value) Then grdCost.Item(grdCost_ProductName.Index, e.RowIndex).Value = ""
        ElseIf e.ColumnIndex = grdCost_Type.Index Then
            If IsDBNull(grdCost.Item(grdCost_Type.Index, e.RowIndex).Value) Then grdCost.Item(grdCost_Type.Index, e.RowIndex).Value = ""
        ElseIf e.ColumnIndex = grdCost_Unit.Index Then
            If IsDBNull(grdCost.Item(grdCost_Unit.Index, e.RowIndex).Value) Then grdCost.Item(grdCost_Unit.Index, e.RowIndex).Value = ""
        ElseIf e.ColumnIndex = grdCost_Note.Index Then
            If IsDBNull(grdCost.Item(grdCost_Note.Index, e.RowIndex).Value) Then grdCost.Item(grdCost_Note.Index, e.RowIndex).Value = ""
        ElseIf e.ColumnIndex = grdCost_InternalComment.Index Then
            If IsDBNull(grdCost.Item(grdCost_InternalComment.Index, e.RowIndex).Value) Then grdCost.Item(grdCost_InternalComment.Index, e.RowIndex).Value = ""
        End If

    End Sub

    ''' <summary>
    ''' Reacts only to the product code and type columns; negative indices such as header cells are
    ''' ignored. Each setting is read through getPropertyValue and parsed with Boolean.Parse, which
    ''' accepts only true or false text in any letter case, so the two lookups can be switched off
    ''' separately.
    ''' </summary>
    Private Sub grdCost_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdCost.CellValueChanged
        Dim tblProduct As New DsMstProduct.Mst_ProductDataTable
        Dim tadProduct As New DsMstProductTableAdapters.Mst_ProductTableAdapter

        If e.ColumnIndex < 0 Then Exit Sub
        If e.RowIndex < 0 Then Exit Sub

        If e.ColumnIndex = grdCost_ProductCD.Index Then
            If IsDBNull(grdCost.Item(e.ColumnIndex, e.RowIndex).Value) = False Then
                If Boolean.Parse(getPropertyValue("AutoSetProductInf_ProductCD")) = True Then
                    ' The cell value goes through CInt, so it must hold a whole number for the
                    ' master lookup by code.
                    tadProduct.FillByProductCD(tblProduct, CInt(grdCost.Item(e.ColumnIndex, e.RowIndex).Value))
                    setCostDetail(tblProduct, e)

                    Call calcRowPrice(e.RowIndex)
                End If
            End If
        ElseIf e.ColumnIndex = grdCost_Type.Index Then
            If IsDBNull(grdCost.Item(e.ColumnIndex, e.RowIndex).Value) = False Then
                ' A type made only of spaces counts as empty and starts no lookup.
                If grdCost.Item(e.ColumnIndex, e.RowIndex).Value.trim <> "" Then
                    If Boolean.Parse(getPropertyValue("AutoSetProductInf_Type")) = True Then
                        ' FillByType may return several products, but setCostDetail reads only the
                        ' first row. If nothing matches, the row keeps its current values, yet
                        ' calcRowPrice still runs.
                        tadProduct.FillByType(tblProduct, CStr(grdCost.Item(e.ColumnIndex, e.RowIndex).Value))
                        If tblProduct.Count > 0 Then
                            setCostDetail(tblProduct, e)
                        End If


                        Call calcRowPrice(e.RowIndex)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies one product master row into cost grid row e.RowIndex: prices first, then code, name,
    ''' type, category, maker and unit. Only tblProduct(0) is read, so the caller must pass a table
    ''' with at least one row.
    ''' </summary>
    Private Sub setCostDetail(ByVal tblProduct As DsMstProduct.Mst_ProductDataTable, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Dim tblProductPrice As New DsMstProductPrice.Mst_ProductPriceDataTable
        Dim tadProductPrice As New DsMstProductPriceTableAdapters.Mst_ProductPriceTableAdapter

        ' With no customer code the price table stays empty, and the branch below falls back to
        ' the master prices.
        If txtCustomerCD.Text.Length > 0 Then
            ' The customer price lookup uses the code of the product being filled in, not the code
            ' the grid cell still holds: that cell is overwritten from the master only further down.
            tadProductPrice.FillByProductCustomer(tblProductPrice, tblProduct(0).ProductCD, CInt(txtCustomerCD.Text))
        End If

        ' Once a customer price row exists it wins for both prices, nulls included. For example, a
        ' customer row with UnitCostPrice null and UnitPrice 1200 clears the cost cell to DBNull
        ' and sets the price to 1200, even if the master has a cost price.
        If tblProductPrice.Count > 0 Then
            If tblProductPrice(0).IsUnitCostPriceNull = False Then
                grdCost.Item(grdCost_UnitCostPrice.Index, e.RowIndex).Value = tblProductPrice(0).UnitCostPrice
            Else
                grdCost.Item(grdCost_UnitCostPrice.Index, e.RowIndex).Value = System.DBNull.Value
            End If

            If tblProductPrice(0).IsUnitPriceNull = False Then
                grdCost.Item(grdCost_UnitPrice.Index, e.RowIndex).Value = tblProductPrice(0).UnitPrice
            Else
                grdCost.Item(grdCost_UnitPrice.Index, e.RowIndex).Value = System.DBNull.Value
            End If
        Else
            If tblProduct(0).IsUnitCostPriceNull = False Then
                grdCost.Item(grdCost_UnitCostPrice.Index, e.RowIndex).Value = tblProduct(0).UnitCostPrice
            Else
                grdCost.Item(grdCost_UnitCostPrice.Index, e.RowIndex).Value = System.DBNull.Value
            End If

            If tblProduct(0).IsUnitPriceNull = False Then
                grdCost.Item(grdCost_UnitPrice.Index, e.RowIndex).Value = tblProduct(0).UnitPrice
            Else
                grdCost.Item(grdCost_UnitPrice.Index, e.RowIndex).Value = System.DBNull.Value
            End If
        End If

        ' Written only when different, as in setSalesDetail.
        If Not Equals(grdCost.Item(grdCost_ProductCD.Index, e.RowIndex).Value, tblProduct(0).ProductCD) Then grdCost.Item(grdCost_ProductCD.Index, e.RowIndex).Value = tblProduct(0).ProductCD
        ' Name and unit are not columns the value-changed handler reacts to, so they are written
        ' without a comparison.
        grdCost.Item(grdCost_ProductName.Index, e.RowIndex).Value = tblProduct(0).ProductName
        ' Writing a different type raises grdCost_CellValueChanged for the type column, which can
        ' run FillByType and this method again for the same row. Skipping the write when the type
        ' already matches keeps that extra round from starting.
        If Not Equals(grdCost.Item(grdCost_Type.Index, e.RowIndex).Value, tblProduct(0).Type) Then grdCost.Item(grdCost_Type.Index, e.RowIndex).Value = tblProduct(0).Type
        ' Nullable master fields are copied as DBNull rather than skipped, so switching products
        ' leaves no category or maker from the previous product.
        If tblProduct(0).IsProductCategoryCDNull = False Then
            grdCost.Item(grdCost_ProductCategoryCD.Index, e.RowIndex).Value = tblProduct(0).ProductCategoryCD
        Else
            grdCost.Item(grdCost_ProductCategoryCD.Index, e.RowIndex).Value = System.DBNull.Value
        End If
        If tblProduct(0).IsMakerCDNull = False Then
            grdCost.Item(grdCost_MakerCD.Index, e.RowIndex).Value = tblProduct(0).MakerCD
        Else
            grdCost.Item(grdCost_MakerCD.Index, e.RowIndex).Value = System.DBNull.Value
        End If

        grdCost.Item(grdCost_Unit.Index, e.RowIndex).Value = tblProduct(0).Unit
    End Sub

    ''' <summary>
    ''' Runs calcRowPrice when the quantity, unit cost or cost amount was edited. For any column it
    ''' then stamps the row and sets the change flag.
    ''' </summary>
    Private Sub grdCost_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdCost.CellEndEdit
        If e.ColumnIndex = grdCost_Suu.Index Or e.ColumnIndex = grdCost_UnitCostPrice.Index Then
            Call calcRowPrice(e.RowIndex)
        ElseIf e.ColumnIndex = grdCost_CostPrice.Index Then
            Call calcRowPrice(e.RowIndex)
        End If

        ' The stamp goes to the row holding the current cell, with the machine name taken from
        ' Dns.GetHostName.
        grdCost(grdCost_ChgDate.Index, grdCost.CurrentRow.Index).Value = Now()
        grdCost(grdCost_ChgMachine.Index, grdCost.CurrentRow.Index).Value = System.Net.Dns.GetHostName

        ' bChgFlg is set by both grids' edit handlers, so it records that either grid was edited.
        bChgFlg = True
    End Sub

    ''' <summary>
    ''' Handles conversion and commit errors column by column. On the grid's last row errors are
    ''' accepted with e.Cancel = False, so the placeholder row does not hold the user up; on other
    ''' rows a message names the field.
    ''' </summary>
    Private Sub grdCost_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles grdCost.DataError
        If e.ColumnIndex = grdCost_ProductCategoryCD.Index Then
            If e.RowIndex = grdCost.Rows.Count - 1 Then
                e.Cancel = False
            End If
        ElseIf e.ColumnIndex = grdCost_ProductName.Index Then
            If e.RowIndex = grdCost.Rows.Count - 1 Then
                e.Cancel = False
            Else
                MsgBox("商品名の値に誤りがあります。", MsgBoxStyle.OkOnly, "商品名")
            End If
        ElseIf e.ColumnIndex = grdCost_Type.Index Then
            If e.RowIndex = grdCost.Rows.Count - 1 Then
                e.Cancel = False
            Else
                MsgBox("型式番号の値に誤りがあります。", MsgBoxStyle.OkOnly, "型式番号")
            End If
        ElseIf e.ColumnIndex = grdCost_MakerCD.Index Then
            If e.RowIndex = grdCost.Rows.Count - 1 Then
                e.Cancel = False
            End If
        ElseIf e.ColumnIndex = grdCost_Suu.Index Then
            ' A blank quantity is a valid way to clear the cell: the value becomes DBNull and the
            ' error is dismissed. Any other bad text, such as "abc", shows a message and sets
            ' e.Cancel so the user stays in the cell.
            If IsDBNull(grdCost.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue) OrElse _
               IsNothing(grdCost.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue) OrElse _
               grdCost.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue = "" Then
                grdCost.Item(e.ColumnIndex, e.RowIndex).Value = System.DBNull.Value
                e.Cancel = False
            Else
                MsgBox("数量の値に誤りがあります。", MsgBoxStyle.OkOnly, "数量")
                e.Cancel = True
            End If
            ' Checked after the branch above, so on the last row even bad text is let through,
            ' overriding Cancel = True.
            If e.RowIndex = grdCost.Rows.Count - 1 Then
                e.Cancel = False
            End If
        ElseIf e.ColumnIndex = grdCost_UnitCostPrice.Index Then
            ' Unit cost price follows the same rule as quantity: blank clears to DBNull, other bad
            ' text keeps the user in the cell.
            If IsDBNull(grdCost.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue) OrElse _
               IsNothing(grdCost.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue) OrElse _
               grdCost.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue = "" Then
                grdCost.Item(e.ColumnIndex, e.RowIndex).Value = System.DBNull.Value
                e.Cancel = False
            Else
                MsgBox("単価の値に誤りがあります。", MsgBoxStyle.OkOnly, "単価")
                e.Cancel = True
            End If
            If e.RowIndex = grdCost.Rows.Count - 1 Then
                e.Cancel = False
            End If
        ElseIf e.ColumnIndex = grdCost_CostPrice.Index Then
            If e.RowIndex = grdCost.Rows.Count - 1 Then
                e.Cancel = False
            Else
                MsgBox("金額の値に誤りがあります。", MsgBoxStyle.OkOnly, "金額")
            End If
        ElseIf e.ColumnIndex = grdCost_Note.Index Then
            If e.RowIndex = grdCost.Rows.Count - 1 Then
                e.Cancel = False
            Else
                MsgBox("備考の値に誤りがあります。", MsgBoxStyle.OkOnly, "備考")
            End If
        ElseIf e.ColumnIndex = grdCost_InternalComment.Index Then
            If e.RowIndex = grdCost.Rows.Count - 1 Then
                e.Cancel = False
            Else
                MsgBox("社内コメントの値に誤りがあります。", MsgBoxStyle.OkOnly, "社内コメント")
            End If
        Else
            ' For columns without their own branch the message shows the row, column, current
            ' value and exception text together.
            MsgBox("その他のエラーです。" & vbCrLf & vbCrLf & _
                "行=" & e.RowIndex.ToString & ", カラム=" & e.ColumnIndex.ToString & ", 値=" & grdCost.Item(e.ColumnIndex, e.RowIndex).Value.ToString & vbCrLf & _
                e.Exception.ToString, MsgBoxStyle.OkOnly, "エラー")
        End If
    End Sub


    ''' <summary>
    ''' When a row is added, fills defaults into the row just above it rather than the added row
    ''' itself.
    ''' </summary>
    Private Sub grdSales_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles grdSales.RowsAdded
        ' With no current row nothing is filled.
        If IsNothing(grdSales.CurrentRow) Then Exit Sub

        If IsDBNull(grdSales.Item(grdSales_SalesNo.Index, e.RowIndex - 1).Value) Or IsNothing(grdSales.Item(grdSales_SalesNo.Index, e.RowIndex - 1).Value) Then
            grdSales.Item(grdSales_SalesNo.Index, e.RowIndex - 1).Value = sSalesNo
        End If
        ' Detail numbers follow the row above. If rows 0 and 1 hold 1 and 2 and a row is added at
        ' index 3, row 2 gets 2 + 1 = 3; the first row gets 1.
        If IsDBNull(grdSales.Item(grdSales_DetailNo.Index, e.RowIndex - 1).Value) Or IsNothing(grdSales.Item(grdSales_DetailNo.Index, e.RowIndex - 1).Value) Then
            If e.RowIndex - 1 = 0 Then
                grdSales.Item(grdSales_DetailNo.Index, e.RowIndex - 1).Value = 1
            Else
                grdSales.Item(grdSales_DetailNo.Index, e.RowIndex - 1).Value = grdSales.Item(grdSales_DetailNo.Index, e.RowIndex - 1 - 1).Value + 1
            End If

        End If

        ' Empty text columns get "" and the cost price gets 0, so the row leaves these columns
        ' without nulls.
        If IsDBNull(grdSales.Item(grdSales_ProductName.Index, e.RowIndex - 1).Value) Or IsNothing(grdSales.Item(grdSales_ProductName.Index, e.RowIndex - 1).Value) Then
            grdSales.Item(grdSales_ProductName.Index, e.RowIndex - 1).Value = ""
        End If
        If IsDBNull(grdSales.Item(grdSales_Type.Index, e.RowIndex - 1).Value) Or IsNothing(grdSales.Item(grdSales_Type.Index, e.RowIndex - 1).Value) Then
            grdSales.Item(grdSales_Type.Index, e.RowIndex - 1).Value = ""
        End If
        If IsDBNull(grdSales.Item(grdSales_Unit.Index, e.RowIndex - 1).Value) Or IsNothing(grdSales.Item(grdSales_Unit.Index, e.RowIndex - 1).Value) Then
            grdSales.Item(grdSales_Unit.Index, e.RowIndex - 1).Value = ""
        End If
        If IsDBNull(grdSales.Item(grdSales_CostPrice.Index, e.RowIndex - 1).Value) Or IsNothing(grdSales.Item(grdSales_CostPrice.Index, e.RowIndex - 1).Value) Then
            grdSales.Item(grdSales_CostPrice.Index, e.RowIndex - 1).Value = 0
        End If
        If IsDBNull(grdSales.Item(grdSales_Note.Index, e.RowIndex - 1).Value) Or IsNothing(grdSales.Item(grdSales_Note.Index, e.RowIndex - 1).Value) Then
            grdSales.Item(grdSales_Note.Index, e.RowIndex - 1).Value = ""
        End If
        If IsDBNull(grdSales.Item(grdSales_InternalComment.Index, e.RowIndex - 1).Value) Or IsNothing(grdSales.Item(grdSales_InternalComment.Index, e.RowIndex - 1).Value) Then
            grdSales.Item(grdSales_InternalComment.Index, e.RowIndex - 1).Value = ""
        End If
        ' Registration date and machine are written only while empty, so a row keeps its first
        ' stamp when later rows are added.
        If IsDBNull(grdSales.Item(grdSales_RegDate.Index, e.RowIndex - 1).Value) Or IsNothing(grdSales.Item(grdSales_RegDate.Index, e.RowIndex - 1).Value) Then
            grdSales.Item(grdSales_RegDate.Index, e.RowIndex - 1).Value = Now()
        End If
        If IsDBNull(grdSales.Item(grdSales_RegMachine.Index, e.RowIndex - 1).Value) Or IsNothing(grdSales.Item(grdSales_RegMachine.Index, e.RowIndex - 1).Value) Then
            grdSales.Item(grdSales_RegMachine.Index, e.RowIndex - 1).Value = System.Net.Dns.GetHostName
        End If
    End Sub

    ''' <summary>
    ''' The IME mode is set both when editing begins and when the current cell moves, so typing
    ''' starts in the input mode meant for that column.
    ''' </summary>
    Private Sub grdSales_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles grdSales.CellBeginEdit
        Call setSalesGrdImeMode()
    End Sub

    Private Sub grdSales_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdSales.CurrentCellChanged
        Call setSalesGrdImeMode()
    End Sub

    ''' <summary>
    ''' Hiragana for the name, maker, unit, note and internal comment columns, Alpha for the type
    ''' number, and the IME disabled for every other column, such as codes and amounts.
    ''' </summary>
    Private Sub setSalesGrdImeMode()
        If IsNothing(grdSales.CurrentCell) Then Exit Sub
        If grdSales.CurrentCell.ColumnIndex = grdSales_ProductName.Index Then
            grdSales.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        ElseIf grdSales.CurrentCell.ColumnIndex = grdSales_Type.Index Then
            grdSales.ImeMode = System.Windows.Forms.ImeMode.Alpha
        ElseIf grdSales.CurrentCell.ColumnIndex = grdSales_MakerCD.Index Then
            grdSales.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        ElseIf grdSales.CurrentCell.ColumnIndex = grdSales_Unit.Index Then
            grdSales.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        ElseIf grdSales.CurrentCell.ColumnIndex = grdSales_Note.Index Then
            grdSales.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        ElseIf grdSales.CurrentCell.ColumnIndex = grdSales_InternalComment.Index Then
            grdSales.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Else
            grdSales.ImeMode = System.Windows.Forms.ImeMode.Disable
        End If
    End Sub

    ''' <summary>
    ''' Opens the product guide when a cell in its column is clicked; header clicks are ignored.
    ''' </summary>
    Private Sub grdSales_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdSales.CellContentClick
        If e.ColumnIndex < 0 Then Exit Sub
        If e.RowIndex < 0 Then Exit Sub

        If e.ColumnIndex = grdSales_ProductGuide.Index Then
            Dim frmSearch As New FrmProductGuide

            ' The form is hidden while the modal guide is open and shown again after it closes,
            ' whatever the result.
            Me.Visible = False
            frmSearch.ShowDialog()
            Me.Visible = True

            If frmSearch.DialogResult = Windows.Forms.DialogResult.OK Then
                ' Writing the code raises grdSales_CellValueChanged, which can fill the rest of
                ' the row from the master.
                grdSales.Item(grdSales_ProductCD.Index, e.RowIndex).Value = frmSearch.sProductCD

                ' Moves into the name cell and begins editing it. The next two statements change
                ' the editor text and then restore it, so the text is unchanged but the cell is
                ' marked dirty, which runs grdSales_CurrentCellDirtyStateChanged.
                grdSales.CurrentCell = grdSales.Item(grdSales_ProductName.Index, e.RowIndex)
                Dim sValue As String = grdSales.CurrentCell.Value
                grdSales.BeginEdit(False)

                grdSales.EditingControl.Text = grdSales.CurrentCell.Value & " " 'trickで編集状態にする
                grdSales.EditingControl.Text = sValue

                ' Returning to the guide column ends the edit on the name cell.
                grdSales.CurrentCell = grdSales.Item(e.ColumnIndex, e.RowIndex)
            End If
            ' A form shown with ShowDialog is not disposed when it closes, so it is released here.
            frmSearch.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Runs whenever the current cell's dirty state changes, which happens as soon as typing starts
    ''' and before the value is committed. It stamps the change date and host name on the current
    ''' row and sets bChgFlg.
    ''' </summary>
    Private Sub grdSales_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdSales.CurrentCellDirtyStateChanged
        grdSales(grdSales_ChgDate.Index, grdSales.CurrentRow.Index).Value = Now()
        grdSales(grdSales_ChgMachine.Index, grdSales.CurrentRow.Index).Value = System.Net.Dns.GetHostName

        bChgFlg = True
    End Sub

    ''' <summary>
    ''' Checks a typed product code before it is committed: it must parse as Int32 and exist in the
    ''' product master, while empty input passes. e.Cancel keeps focus in the cell, so for example
    ''' "12a", or a code with no master row, cannot leave the cell.
    ''' </summary>
    Private Sub grdSales_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles grdSales.CellValidating
        Dim tblProduct As New DsMstProduct.Mst_ProductDataTable
        Dim tadProduct As New DsMstProductTableAdapters.Mst_ProductTableAdapter

        If e.RowIndex = grdSales.NewRowIndex Then Exit Sub

        If e.ColumnIndex = grdSales_ProductCD.Index Then
            If IsDBNull(grdSales.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue) = False AndAlso _
               grdSales.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue.ToString.Length > 0 Then
                If isInt32(CStr(grdSales.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue)) = False Then
                    MsgBox("商品CDは数値のみ入力可能です。", MsgBoxStyle.OkOnly, "商品CD")
                    e.Cancel = True
                    Exit Sub
                Else
                    tadProduct.FillByProductCD(tblProduct, CInt(grdSales.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue))

                    If tblProduct.Count = 0 Then
                        MsgBox("指定された商品CD " & grdSales.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue & " が見つかりません。", MsgBoxStyle.OkOnly, "商品CD")
                        e.Cancel = True
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same DBNull-to-empty-string rule as the cost grid, for the sales grid's five text columns.
    ''' </summary>
    Private Sub grdSales_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdSales.CellValidated
        If e.RowIndex = grdSales.NewRowIndex Then Exit Sub

        If e.ColumnIndex = grdSales_ProductName.Index Then
            If IsDBNull(grdSales.Item(grdSales_ProductName.Index, e.RowIndex).Value) Then grdSales.Item(grdSales_ProductName.Index, e.RowIndex).Value = ""
        ElseIf e.ColumnIndex = grdSales_Type.Index Then
            If IsDBNull(grdSales.Item(grdSales_Type.Index, e.RowIndex).Value) Then grdSales.Item(grdSales_Type.Index, e.RowIndex).Value = ""
        ElseIf e.ColumnIndex = grdSales_Unit.Index Then
            If IsDBNull(grdSales.Item(grdSales_Unit.Index, e.RowIndex).Value) Then grdSales.Item(grdSales_Unit.Index, e.RowIndex).Value = ""
        ElseIf e.ColumnIndex = grdSales_Note.Index Then
            If IsDBNull(grdSales.Item(grdSales_Note.Index, e.RowIndex).Value) Then grdSales.Item(grdSales_Note.Index, e.RowIndex).Value = ""
        ElseIf e.ColumnIndex = grdSales_InternalComment.Index Then
            If IsDBNull(grdSales.Item(grdSales_InternalComment.Index, e.RowIndex).Value) Then grdSales.Item(grdSales_InternalComment.Index, e.RowIndex).Value = ""
        End If
    End Sub

    ''' <summary>
    ''' Mirrors grdCost_CellValueChanged for the sales grid and passes the looked-up product table
    ''' to setSalesDetail.
    ''' </summary>
    Private Sub grdSales_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdSales.CellValueChanged
        Dim tblProduct As New DsMstProduct.Mst_ProductDataTable
        Dim tadProduct As New DsMstProductTableAdapters.Mst_ProductTableAdapter

        If e.ColumnIndex < 0 Then Exit Sub
        If e.RowIndex < 0 Then Exit Sub

        If e.ColumnIndex = grdSales_ProductCD.Index Then
            If IsDBNull(grdSales.Item(e.ColumnIndex, e.RowIndex).Value) = False Then
                If Boolean.Parse(getPropertyValue("AutoSetProductInf_ProductCD")) = True Then
                    tadProduct.FillByProductCD(tblProduct, CInt(grdSales.Item(e.ColumnIndex, e.RowIndex).Value))
                    ' Unlike the type branch, there is no count check here. Codes typed into the
                    ' cell have already been checked against the master by
                    ' grdSales_CellValidating.
                    setSalesDetail(tblProduct, e)
                    Call calcRowPrice(e.RowIndex)
                End If
            End If
        ElseIf e.ColumnIndex = grdSales_Type.Index Then
            If IsDBNull(grdSales.Item(e.ColumnIndex, e.RowIndex).Value) = False Then
                If grdSales.Item(e.ColumnIndex, e.RowIndex).Value.trim <> "" Then
                    If Boolean.Parse(getPropertyValue("AutoSetProductInf_Type")) = True Then
                        tadProduct.FillByType(tblProduct, CStr(grdSales.Item(e.ColumnIndex, e.RowIndex).Value))
                        If tblProduct.Count > 0 Then
                            setSalesDetail(tblProduct, e)
                        End If
                        ' calcRowPrice runs for the row even when no product matches the type.
                        Call calcRowPrice(e.RowIndex)
                    End If
                End If
            End If
        End If
    End Sub
End Class
