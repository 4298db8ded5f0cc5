' Handles editing on the estimate registration form's two grids: the cost grid (grdCost) and the
' estimate grid (grdEstimate). On both grids, a typed product code must be an integer that exists
' in the product master before the cell is accepted. In the cost grid, a committed product code or
' type can fill the row from the product master and customer price table through setCostDetail,
' after which calcRowPrice recomputes the row. Every finished cost edit stamps the row with the
' time and host name and sets bChgFlg. On the estimate grid, adding a row fills defaults into the
' row above it, and entering a cell switches the IME mode by column. Shared state is read from
' sEstimateNo, txtCustomerCD and bChgFlg.
Imports System.Windows.Forms.DataGridView

Partial Public Class FrmEstimateReg
    Inherits System.Windows.Forms.Form

#Region "原価グリッドイベント"
#Region "Cell Validating"
    ''' <summary>
    ''' Cell Validating
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub grdCost_CellValidating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles grdCost.CellValidating
        ' The product table and adapter are created on every call but are only used when the
        ' edited column is the product code column.
        Dim dtMstProduct As New DsMstProduct.Mst_ProductDataTable
        Dim dtbMstProduct As New DsMstProductTableAdapters.Mst_ProductTableAdapter
        'ができれば、定数をいれたい！！
        If e.RowIndex = grdCost.NewRowIndex Then
            '追加行は最初のセル入力圧でも直ぐにデータ行になるの！！！！どうすれば新規行の場合のチェックを行わない様にできる？！
            Exit Sub
        End If

        ' Only the product code column is checked here; edits to any other column are accepted by
        ' this handler without checks.
        If e.ColumnIndex = grdCost_ProductCD.Index Then
            ' EditedFormattedValue is the text the user typed, not yet committed to Value, so the
            ' checks run on pending input. A blank or DBNull entry skips both checks and is
            ' accepted.
            If Not IsDBNull(grdCost.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue) Then
                If grdCost.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue.ToString.Length > 0 Then
                    ' When isInt32 returns False for the typed text, a message is shown and Cancel
                    ' keeps focus in the cell until the user corrects or clears it.
                    If Not (isInt32(CStr(grdCost.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue))) Then
                        'エラー数値以外
                        MsgBox("商品CDは数値のみ入力可能です。", vbOKOnly, "商品CD")
                        e.Cancel = True
                    Else
                        ' The lookup only proves that the code exists: zero rows cancels the edit.
                        ' The fetched row is not kept, and CellValueChanged queries the master
                        ' again once the value is committed.
                        dtbMstProduct.FillByProductCD(dtMstProduct, grdCost.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue)
                        If dtMstProduct.Count = 0 Then
                            With grdCost.Item(e.ColumnIndex, e.RowIndex)
                                MsgBox("指定された商品CD " & .EditedFormattedValue & " が見つかりません。", vbOKOnly, "商品CD")
                                e.Cancel = True
                            End With
                        End If
                    End If
                End If
            End If
        End If
    End Sub
#End Region
#Region "Cell Validated"
    ''' <summary>
    ''' Cell Validated
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub grdCost_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdCost.CellValidated
        ' The new-row placeholder is skipped here as in CellValidating, so it is left untouched.
        If e.RowIndex = grdCost.NewRowIndex Then
            '追加行は最初のセル入力圧でも直ぐにデータ行になるの！！！！どうすれば新規行の場合のチェックを行わない様にできる？！
            Exit Sub
        End If
        ' For the five text columns, a DBNull left after validation becomes "", so later string
        ' reads of these cells get an empty string. Price, quantity and code columns keep DBNull.
        If e.ColumnIndex = grdCost_ProductName.Index Then
            With grdCost.Item(grdCost_ProductName.Index, e.RowIndex)
                If IsDBNull(.Value) Then
                    .Value = ""
                End If
            End With
        ElseIf e.ColumnIndex = grdCost_Type.Index Then
            With grdCost.Item(grdCost_Type.Index, e.RowIndex)
                If IsDBNull(.Value) Then
                    .Value = ""
                End If
            End With
        ElseIf e.ColumnIndex = grdCost_Unit.Index Then
            With grdCost.Item(grdCost_Unit.Index, e.RowIndex)
                If IsDBNull(.Value) Then
                    .Value = ""
                End If
            End With
        ElseIf e.ColumnIndex = grdCost_Note.Index Then
            With grdCost.Item(grdCost_Note.Index, e.RowIndex)
                If IsDBNull(.Value) Then
                    .Value = ""
                End If
            End With
        ElseIf e.ColumnIndex = grdCost_InternalComment.Index Then
            With grdCost.Item(grdCost_InternalComment.Index, e.RowIndex)
                If IsDBNull(.Value) Then
                    .Value = ""
                End If
            End With
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Fires after a value is committed, including values written by code, so setCostDetail writing
    ''' ProductCD or Type re-enters this handler. The Equals guards in setCostDetail skip those
    ''' writes when the cell already holds the master value, which ends the chain of re-entries.
    ''' </summary>
    Private Sub grdCost_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdCost.CellValueChanged
        Dim dtMstProduct As New DsMstProduct.Mst_ProductDataTable
        Dim dtbMstProduct As New DsMstProductTableAdapters.Mst_ProductTableAdapter

        ' Header cells report negative indexes and are ignored.
        If e.ColumnIndex >= 0 Then
            If e.RowIndex < 0 Then Exit Sub
            If e.ColumnIndex = grdCost_ProductCD.Index Then
                If Not IsDBNull(grdCost.Item(e.ColumnIndex, e.RowIndex).Value) Then
                    ' The setting is converted with Boolean.Parse, so a value other than "True" or
                    ' "False" (case-insensitive) throws instead of defaulting.
                    If Boolean.Parse(ModProperty.getPropertyValue("AutoSetProductInf_ProductCD")) Then
                        'Determine whether or not to get Product info
                        dtbMstProduct.FillByProductCD(dtMstProduct, grdCost.Item(e.ColumnIndex, e.RowIndex).Value)

                        ' setCostDetail reads row 0 of the table, so it needs at least one match.
                        ' For this column, unknown codes are expected to have been cancelled
                        ' already by CellValidating.
                        setCostDetail(dtMstProduct, e)

                        calcRowPrice(e.RowIndex)
                    End If
                End If
            ElseIf e.ColumnIndex = grdCost_Type.Index Then
                ' A DBNull or blank type does nothing, so clearing the type leaves the row's
                ' product details as they were.
                If IsDBNull(grdCost.Item(e.ColumnIndex, e.RowIndex).Value) Then
                    'Do nothing
                ElseIf grdCost.Item(e.ColumnIndex, e.RowIndex).Value.Trim = "" Then
                    'Do nothing
                Else
                    ' No validation checks the type, so the row count is tested before
                    ' setCostDetail. When no product matches, the row keeps its values, but
                    ' calcRowPrice still runs.
                    If Boolean.Parse(ModProperty.getPropertyValue("AutoSetProductInf_Type")) Then
                        'Determine whether or not to get Product info
                        dtbMstProduct.FillByType(dtMstProduct, grdCost.Item(e.ColumnIndex, e.RowIndex).Value)
                        If dtMstProduct.Count > 0 Then
                            setCostDetail(dtMstProduct, e)
                        End If
                        calcRowPrice(e.RowIndex)
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the first product row into grid row e.RowIndex. If a customer code is entered and a
    ''' product/customer price row exists, unit cost and unit price come from that row and standard
    ''' price is cleared. Otherwise all three come from the product master. Example: a price row
    ''' with cost 800 and price 1000 gives 800 / 1000 / DBNull; with no customer code the master's
    ''' prices are copied.
    ''' </summary>
    Private Sub setCostDetail(ByVal tblProduct As DsMstProduct.Mst_ProductDataTable, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs)
        Dim dtProductPrice As New DsMstProductPrice.Mst_ProductPriceDataTable
        Dim dtbProductPrice As New DsMstProductPriceTableAdapters.Mst_ProductPriceTableAdapter
        ' With an empty customer code the query is skipped, so dtProductPrice stays empty and the
        ' master-price branch is taken.
        If Me.txtCustomerCD.Text.Length > 0 Then
            dtbProductPrice.FillByProductCustomer(dtProductPrice, tblProduct.Item(0).ProductCD, Me.txtCustomerCD.Text)
        End If
        If dtProductPrice.Count > 0 Then
            If Not dtProductPrice.Item(0).IsUnitCostPriceNull Then
                grdCost.Item(grdCost_UnitCostPrice.Index, e.RowIndex).Value = dtProductPrice.Item(0).UnitCostPrice
            Else
                grdCost.Item(grdCost_UnitCostPrice.Index, e.RowIndex).Value = DBNull.Value
            End If
            If Not dtProductPrice.Item(0).IsUnitPriceNull Then
                grdCost.Item(grdCost_UnitPrice.Index, e.RowIndex).Value = dtProductPrice.Item(0).UnitPrice
            Else
                grdCost.Item(grdCost_UnitPrice.Index, e.RowIndex).Value = DBNull.Value
            End If
            ' A customer-specific price row carries no standard price, so any standard price from
            ' an earlier product is cleared.
            grdCost.Item(grdCost_StandardPrice.Index, e.RowIndex).Value = DBNull.Value
        Else
            If Not tblProduct.Item(0).IsUnitCostPriceNull Then
                grdCost.Item(grdCost_UnitCostPrice.Index, e.RowIndex).Value = tblProduct.Item(0).UnitCostPrice
            Else
                grdCost.Item(grdCost_UnitCostPrice.Index, e.RowIndex).Value = DBNull.Value
            End If
            If Not tblProduct.Item(0).IsUnitPriceNull Then
                grdCost.Item(grdCost_UnitPrice.Index, e.RowIndex).Value = tblProduct.Item(0).UnitPrice
            Else
                grdCost.Item(grdCost_UnitPrice.Index, e.RowIndex).Value = DBNull.Value
            End If

            If Not tblProduct.Item(0).IsStandardPriceNull Then
                grdCost.Item(grdCost_StandardPrice.Index, e.RowIndex).Value = tblProduct.Item(0).StandardPrice
            Else
                grdCost.Item(grdCost_StandardPrice.Index, e.RowIndex).Value = DBNull.Value
            End If

        End If
        ' ProductCD and Type are written only when they differ, because each write raises
        ' CellValueChanged again and would repeat the lookup.
        If Not Equals(grdCost.Item(grdCost_ProductCD.Index, e.RowIndex).Value, tblProduct.Item(0).ProductCD) Then grdCost.Item(grdCost_ProductCD.Index, e.RowIndex).Value = tblProduct.Item(0).ProductCD
        grdCost.Item(grdCost_ProductName.Index, e.RowIndex).Value = tblProduct.Item(0).ProductName
        If Not Equals(grdCost.Item(grdCost_Type.Index, e.RowIndex).Value, tblProduct.Item(0).Type) Then grdCost.Item(grdCost_Type.Index, e.RowIndex).Value = tblProduct.Item(0).Type

        ' Nullable columns receive DBNull explicitly, so a category or maker from a previously
        ' chosen product does not stay in the row.
        If Not tblProduct.Item(0).IsProductCategoryCDNull Then
            grdCost.Item(grdCost_ProductCategoryCD.Index, e.RowIndex).Value = tblProduct.Item(0).ProductCategoryCD
        Else
            grdCost.Item(grdCost_ProductCategoryCD.Index, e.RowIndex).Value = DBNull.Value
        End If

        If Not tblProduct.Item(0).IsMakerCDNull Then
            grdCost.Item(grdCost_MakerCD.Index, e.RowIndex).Value = tblProduct.Item(0).MakerCD
        Else
            grdCost.Item(grdCost_MakerCD.Index, e.RowIndex).Value = DBNull.Value
        End If

        grdCost.Item(grdCost_Unit.Index, e.RowIndex).Value = tblProduct.Item(0).Unit
    End Sub
#Region "Cell End Edit"
    ''' <summary>
    ''' Cell End Edit
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub grdCost_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdCost.CellEndEdit
        ' Only quantity, unit cost and amount edits trigger a price recalculation for the row;
        ' edits to text columns do not.
        If e.ColumnIndex = grdCost_Suu.Index OrElse e.ColumnIndex = grdCost_UnitCostPrice.Index OrElse e.ColumnIndex = grdCost_CostPrice.Index Then
            calcRowPrice(e.RowIndex)
        End If
        ' Each finished edit in any column stamps the row, even if the value did not change. The
        ' row comes from CurrentRow rather than e.RowIndex.
        grdCost.Item(grdCost_ChgDate.Index, grdCost.CurrentRow.Index).Value = Now
        grdCost.Item(grdCost_ChgMachine.Index, grdCost.CurrentRow.Index).Value = System.Net.Dns.GetHostName
        ' bChgFlg records that the cost grid has unsaved edits.
        bChgFlg = True
    End Sub
#End Region
#Region "Data Error"
    ''' <summary>
    ''' Cell Data Error
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub grdCost_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles grdCost.DataError
        ' DataError is raised when a cell value cannot be converted or committed. Rows.Count - 1
        ' is the last grid row, and most branches below suppress the message there.
        If e.ColumnIndex = grdCost_ProductCategoryCD.Index Then
            '追加行かどうかチェック
            If e.RowIndex = (grdCost.Rows.Count - 1) Then
                'エラーは出さない
                e.Cancel = False
            End If
        ElseIf e.ColumnIndex = grdCost_ProductName.Index Then
            'エラー
            If e.RowIndex <> (grdCost.Rows.Count - 1) Then
                ' On rows other than the last, only a message is shown; Cancel is left as the grid
                ' supplied it.
                MsgBox("商品名の値に誤りがあります。", vbOKOnly, "商品名")
            Else
                'エラーは出さない
                e.Cancel = False
            End If
        ElseIf e.ColumnIndex = grdCost_Type.Index Then
            'エラー
            If e.RowIndex <> (grdCost.Rows.Count - 1) Then
                MsgBox("型式番号の値に誤りがあります。", vbOKOnly, "型式番号")
            Else
                'エラーは出さない
                e.Cancel = False
            End If
        ElseIf e.ColumnIndex = grdCost_MakerCD.Index Then
            '追加行かどうかチェック
            If e.RowIndex = (grdCost.Rows.Count - 1) Then
                'エラーは出さない
                e.Cancel = False
            End If
        ElseIf e.ColumnIndex = grdCost_Suu.Index Then
            'エラー
            If Not IsDBNull(grdCost.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue) Then
                ' Quantity: if the pending text is DBNull, Nothing or "", the cell is set to
                ' DBNull and the error is dismissed, so a number can be cleared. Any other text
                ' that failed conversion, for example "abc", shows a message and cancels.
                If Not (IsNothing(grdCost.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue)) Then
                    If grdCost.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue = "" Then
                        '正常
                        grdCost.Item(e.ColumnIndex, e.RowIndex).Value = DBNull.Value
                        e.Cancel = False
                    Else
                        'エラー
                        MsgBox("数量の値に誤りがあります。", vbOKOnly, "数量")
                        e.Cancel = True
                    End If
                Else
                    '正常
                    grdCost.Item(e.ColumnIndex, e.RowIndex).Value = DBNull.Value
                    e.Cancel = False
                End If
            Else
                '正常
                grdCost.Item(e.ColumnIndex, e.RowIndex).Value = DBNull.Value
                e.Cancel = False
            End If
            '追加行かどうかチェック
            If e.RowIndex = (grdCost.Rows.Count - 1) Then
                'エラーは出さない
                e.Cancel = False
            End If
        ElseIf e.ColumnIndex = grdCost_UnitCostPrice.Index Then
            'エラー
            If Not IsDBNull(grdCost.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue) Then
                ' Unit cost follows the same rules as quantity: a blank becomes DBNull and is
                ' accepted, any other unconvertible text is rejected, and the last row is never
                ' cancelled.
                If Not (IsNothing(grdCost.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue)) Then
                    If grdCost.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue = "" Then
                        '正常
                        grdCost.Item(e.ColumnIndex, e.RowIndex).Value = DBNull.Value
                        e.Cancel = False
                    Else
                        'エラー
                        MsgBox("単価の値に誤りがあります。", vbOKOnly, "単価")
                        e.Cancel = True
                    End If
                Else
                    '正常
                    grdCost.Item(e.ColumnIndex, e.RowIndex).Value = DBNull.Value
                    e.Cancel = False
                End If
            Else
                '正常
                grdCost.Item(e.ColumnIndex, e.RowIndex).Value = DBNull.Value
                e.Cancel = False
            End If
            '追加行かどうかチェック
            If e.RowIndex = (grdCost.Rows.Count - 1) Then
                'エラーは出さない
                e.Cancel = False
            End If
        ElseIf e.ColumnIndex = grdCost_CostPrice.Index Then
            ' Amount, note and internal comment only report the error on rows other than the last
            ' and do not set Cancel there.
            If e.RowIndex <> (grdCost.Rows.Count - 1) Then
                MsgBox("金額の値に誤りがあります。", vbOKOnly, "金額")
            Else
                'エラーは出さない
                e.Cancel = False
            End If
        ElseIf e.ColumnIndex = grdCost_Note.Index Then
            If e.RowIndex <> (grdCost.Rows.Count - 1) Then
                MsgBox("備考の値に誤りがあります。", vbOKOnly, "備考")
            Else
                'エラーは出さない
                e.Cancel = False
            End If
        ElseIf e.ColumnIndex = grdCost_InternalComment.Index Then
            If e.RowIndex <> (grdCost.Rows.Count - 1) Then
                MsgBox("社内コメントの値に誤りがあります。", vbOKOnly, "社内コメント")
            Else
                'エラーは出さない
                e.Cancel = False
            End If
        Else
            ' Any column not listed above shows the row, column, current value and exception text
            ' in one message.
            Dim sMsgText As String = ""
            sMsgText = "その他のエラーです。" & vbCrLf & vbCrLf _
                            & "行=" & e.RowIndex.ToString & _
                            ", カラム=" & e.ColumnIndex.ToString & _
                            ", 値=" & grdCost.Item(e.ColumnIndex, e.RowIndex).Value.ToString & vbCrLf & _
                            e.Exception.ToString
            MsgBox(sMsgText, vbOKOnly, "エラー")
        End If

    End Sub
#End Region
#End Region

#Region "見積グリッドイベント"
#Region "Rows Added"
    ''' <summary>
    ''' Rows Added
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub grdEstimate_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles grdEstimate.RowsAdded
        ' When a row is added, the row above it (e.RowIndex - 1), which is the row the user just
        ' started, gets default values. The handler exits when there is no current row.
        If IsNothing(grdEstimate.CurrentRow) Then Exit Sub
        ' An empty estimate number is filled from the form's sEstimateNo.
        If IsDBNull(grdEstimate.Item(grdEstimate_EstimateNo.Index, e.RowIndex - 1).Value) OrElse IsNothing(grdEstimate.Item(grdEstimate_EstimateNo.Index, e.RowIndex - 1).Value) Then
            grdEstimate.Item(grdEstimate_EstimateNo.Index, e.RowIndex - 1).Value = sEstimateNo
        End If

        If IsDBNull(grdEstimate.Item(grdEstimate_DetailNo.Index, e.RowIndex - 1).Value) OrElse IsNothing(grdEstimate.Item(grdEstimate_DetailNo.Index, e.RowIndex - 1).Value) Then
            ' DetailNo numbers rows in sequence: the first row gets 1, and any later row gets the
            ' previous row's DetailNo + 1. Example: if the row above holds 3, this row gets 4.
            If e.RowIndex - 1 = 0 Then
                grdEstimate.Item(grdEstimate_DetailNo.Index, e.RowIndex - 1).Value = 1
            Else
                grdEstimate.Item(grdEstimate_DetailNo.Index, e.RowIndex - 1).Value = grdEstimate.Item(grdEstimate_DetailNo.Index, e.RowIndex - 1 - 1).Value + 1
            End If
        End If

        ' Text columns get "" so that later string handling never sees DBNull or Nothing.
        If IsDBNull(grdEstimate.Item(grdEstimate_ProductName.Index, e.RowIndex - 1).Value) OrElse IsNothing(grdEstimate.Item(grdEstimate_ProductName.Index, e.RowIndex - 1).Value) Then
            grdEstimate.Item(grdEstimate_ProductName.Index, e.RowIndex - 1).Value = ""
        End If
        If IsDBNull(grdEstimate.Item(grdEstimate_Type.Index, e.RowIndex - 1).Value) OrElse IsNothing(grdEstimate.Item(grdEstimate_Type.Index, e.RowIndex - 1).Value) Then
            grdEstimate.Item(grdEstimate_Type.Index, e.RowIndex - 1).Value = ""
        End If
        If IsDBNull(grdEstimate.Item(grdEstimate_Unit.Index, e.RowIndex - 1).Value) OrElse IsNothing(grdEstimate.Item(grdEstimate_Unit.Index, e.RowIndex - 1).Value) Then
            grdEstimate.Item(grdEstimate_Unit.Index, e.RowIndex - 1).Value = ""
        End If
        ' An empty cost price starts at 0 and the order flag at False, rather than DBNull.
        If IsDBNull(grdEstimate.Item(grdEstimate_CostPrice.Index, e.RowIndex - 1).Value) OrElse IsNothing(grdEstimate.Item(grdEstimate_CostPrice.Index, e.RowIndex - 1).Value) Then
            grdEstimate.Item(grdEstimate_CostPrice.Index, e.RowIndex - 1).Value = 0
        End If
        If IsDBNull(grdEstimate.Item(grdEstimate_Note.Index, e.RowIndex - 1).Value) OrElse IsNothing(grdEstimate.Item(grdEstimate_Note.Index, e.RowIndex - 1).Value) Then
            grdEstimate.Item(grdEstimate_Note.Index, e.RowIndex - 1).Value = ""
        End If
        If IsDBNull(grdEstimate.Item(grdEstimate_InternalComment.Index, e.RowIndex - 1).Value) OrElse IsNothing(grdEstimate.Item(grdEstimate_InternalComment.Index, e.RowIndex - 1).Value) Then
            grdEstimate.Item(grdEstimate_InternalComment.Index, e.RowIndex - 1).Value = ""
        End If

        If IsDBNull(grdEstimate.Item(grdEstimate_OrderFlg.Index, e.RowIndex - 1).Value) OrElse IsNothing(grdEstimate.Item(grdEstimate_OrderFlg.Index, e.RowIndex - 1).Value) Then
            grdEstimate.Item(grdEstimate_OrderFlg.Index, e.RowIndex - 1).Value = False
        End If
        ' Registration date and machine are set only when empty, so an existing row's values are
        ' kept.
        If IsDBNull(grdEstimate.Item(grdEstimate_RegDate.Index, e.RowIndex - 1).Value) OrElse IsNothing(grdEstimate.Item(grdEstimate_RegDate.Index, e.RowIndex - 1).Value) Then
            grdEstimate.Item(grdEstimate_RegDate.Index, e.RowIndex - 1).Value = Now()
        End If

        If IsDBNull(grdEstimate.Item(grdEstimate_RegMachine.Index, e.RowIndex - 1).Value) OrElse IsNothing(grdEstimate.Item(grdEstimate_RegMachine.Index, e.RowIndex - 1).Value) Then
            grdEstimate.Item(grdEstimate_RegMachine.Index, e.RowIndex - 1).Value = System.Net.Dns.GetHostName
        End If
    End Sub
#End Region

#Region "セルの状態によってIMEモード設定"
    ''' <summary>
    ''' セルの状態によってIMEモード設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub grdEstimate_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles grdEstimate.CellBeginEdit
        ' The IME mode is set both here and on current-cell change, so it matches the column when
        ' the user moves and when editing starts.
        setEstimateGrdImeMode()
    End Sub
#Region "カレントセル変更の時"
    ''' <summary>
    ''' カレントセルの状態によってIMEモード設定
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub grdEstimate_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdEstimate.CurrentCellChanged
        setEstimateGrdImeMode()
    End Sub
#End Region
#Region "カレントセルの状態によってIMEモード設定"
    ''' <summary>
    ''' カレントセルの状態によってIMEモード設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub setEstimateGrdImeMode()
        ' Product name, maker, unit, note and comment columns switch to Hiragana input and the
        ' type column to Alpha. Every other column disables the IME so codes and numbers are typed
        ' directly.
        If Not IsNothing(grdEstimate.CurrentCell) Then
            If grdEstimate.CurrentCell.ColumnIndex = grdEstimate_ProductName.Index Then
                grdEstimate.ImeMode = ImeMode.Hiragana
            ElseIf grdEstimate.CurrentCell.ColumnIndex = grdEstimate_Type.Index Then
                grdEstimate.ImeMode = ImeMode.Alpha
            ElseIf grdEstimate.CurrentCell.ColumnIndex = grdEstimate_MakerCD.Index Then
                grdEstimate.ImeMode = ImeMode.Hiragana
            ElseIf grdEstimate.CurrentCell.ColumnIndex = grdEstimate_Unit.Index Then
                grdEstimate.ImeMode = ImeMode.Hiragana
            ElseIf grdEstimate.CurrentCell.ColumnIndex = grdEstimate_Note.Index Then
                grdEstimate.ImeMode = ImeMode.Hiragana
            ElseIf grdEstimate.CurrentCell.ColumnIndex = grdEstimate_InternalComment.Index Then
                grdEstimate.ImeMode = ImeMode.Hiragana
            Else
                grdEstimate.ImeMode = ImeMode.Disable
            End If
        End If
    End Sub
#End Region
#End Region

#Region "Cell Content Click"
    ''' <summary>
    ''' Cell Content Click
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub grdEstimate_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdEstimate.CellContentClick
        ' Only clicks on the product guide button column of a real row open the guide; header
        ' clicks give negative indexes and are ignored.
        If e.ColumnIndex >= 0 Then
            If e.RowIndex < 0 Then Exit Sub
            If e.ColumnIndex = grdEstimate_ProductGuide.Index Then
                Dim fPG As New FrmProductGuide
                ' The form is hidden while the guide runs as a modal dialog and shown again after
                ' it closes, whatever the result.
                Visible = False
                fPG.ShowDialog()
                Visible = True
                If fPG.DialogResult = Windows.Forms.DialogResult.OK Then
                    Dim sSaveText As String = ""
                    With grdEstimate
                        ' Only the product code cell is written from the guide's sProductCD; the
                        ' other cells are left as they were.
                        .Item(grdEstimate_ProductCD.Index, e.RowIndex).Value = fPG.sProductCD
                        .CurrentCell = .Item(grdEstimate_ProductName.Index, e.RowIndex)
                        sSaveText = .CurrentCell.Value
                        .BeginEdit(False)
                        ' Setting the editing text to the value plus a space and then back to the
                        ' saved value leaves the product name showing its original text. The edit
                        ' was changed twice, so moving the current cell back to the guide column
                        ' ends it through the grid's normal commit path.
                        .EditingControl.Text = .CurrentCell.Value & " "
                        .EditingControl.Text = sSaveText
                        .CurrentCell = .Item(e.ColumnIndex, e.RowIndex)
                    End With
                End If
                ' The dialog is disposed on every path after it closes, including Cancel.
                fPG.Dispose()
            End If
        End If
    End Sub
#End Region
#Region "Cell Validating"
    ''' <summary>
    ''' Cell Validating
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub grdEstimate_CellValidating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles grdEstimate.CellValidating
        ' Follows the same rules as the cost grid: the product code must pass isInt32 and exist in
        ' the product master, and blanks are accepted.
        Dim dtMstProduct As New DsMstProduct.Mst_ProductDataTable
        Dim dtbMstProduct As New DsMstProductTableAdapters.Mst_ProductTableAdapter
        'ができれば、定数をいれたい！！
        If e.RowIndex = grdEstimate.NewRowIndex Then
            '追加行は最初のセル入力圧でも直ぐにデータ行になるの！！！！どうすれば新規行の場合のチェックを行わない様にできる？！
            Exit Sub
        End If

        If e.ColumnIndex = grdEstimate_ProductCD.Index Then
            If Not IsDBNull(grdEstimate.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue) Then
                If grdEstimate.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue.ToString.Length > 0 Then
                    If Not (isInt32(CStr(grdEstimate.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue))) Then
                        'エラー数値以外
                        MsgBox("商品CDは数値のみ入力可能です。", vbOKOnly, "商品CD")
                        e.Cancel = True
                    Else
                        dtbMstProduct.FillByProductCD(dtMstProduct, grdEstimate.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue)
                        If dtMstProduct.Count = 0 Then
                            With grdEstimate.Item(e.ColumnIndex, e.RowIndex)
                                MsgBox("指定された商品CD " & .EditedFormattedValue & " が見つかりません。", vbOKOnly, "商品CD")
                                e.Cancel = True
                            End With
                        End If
                    End If
                End If
            End If
        End If
    End Sub
#End Region
#Region "Cell Validated"
    ''' <summary>
    ''' Cell Validated
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub grdEstimate_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdEstimate.CellValidated
        ' The new-row placeholder is skipped; for the five text columns, DBNull becomes "" after
        ' validation, as on the cost grid.
        If e.RowIndex = grdEstimate.NewRowIndex Then
            '追加行は最初のセル入力圧でも直ぐにデータ行になるの！！！！どうすれば新規行の場合のチェックを行わない様にできる？！
            Exit Sub
        End If
        If e.ColumnIndex = grdEstimate_ProductName.Index Then
            With grdEstimate.Item(grdEstimate_ProductName.Index, e.RowIndex)
                If IsDBNull(.Value) Then
                    .Value = ""
                End If
            End With
        ElseIf e.ColumnIndex = grdEstimate_Type.Index Then
            With grdEstimate.Item(grdEstimate_Type.Index, e.RowIndex)
                If IsDBNull(.Value) Then
                    .Value = ""
                End If
            End With
        ElseIf e.ColumnIndex = grdEstimate_Unit.Index Then
            With grdEstimate.Item(grdEstimate_Unit.Index, e.RowIndex)
                If IsDBNull(.Value) Then
                    .Value = ""
                End If
            End With
        ElseIf e.ColumnIndex = grdEstimate_Note.Index Then
            With grdEstimate.Item(grdEstimate_Note.Index, e.RowIndex)
                If IsDBNull(.Value) Then
                    .Value = ""
                End If
            End With
        ElseIf e.ColumnIndex = grdEstimate_InternalComment.Index Then
            With grdEstimate.Item(grdEstimate_InternalComment.Index, e.RowIndex)
                If IsDBNull(.Value) Then
                    .Value = ""
                End If
            End With
        End If
    End Sub
#End Region

#End Region

End Class
