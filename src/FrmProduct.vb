Option Explicit On
Option Infer Off

Imports System.Net

''' <summary>
''' Edits the products in Mst_Product. Rows cannot be removed in the grid; deletion is the DelFlg
''' check with its own time and machine stamp. The customer prices of a product are edited in
''' FrmProductPrice.
''' </summary>
Public Class FrmProduct

#Region "変数定義"
    '<summary>変更されたかどうか</summary>
    Private bIsEdit As Boolean
#End Region

#Region "画面ロード"
    '<summary>画面ロード</summary>
    Private Sub FrmProduct_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '商品区分、メーカーのリスト
        Me.SelectProductCategoryTableAdapter.Fill(Me.DsMstProductCategory.SelectProductCategory)
        ' Both lookup lists are filled before the products are loaded.
        Me.SelectMakerTableAdapter.Fill(Me.DsMstMaker.SelectMaker)
        '初期情報の取得
        loadData()
    End Sub
#End Region

#Region "データロード"

    ''' <summary>
    ''' データをロード
    ''' </summary>
    Private Sub loadData()
        ' Clearing first leaves only the rows matching the current deleted-row filter.
        Me.DsMstProduct.Mst_Product.Clear()
        '検索SQL発行
        Me.Mst_ProductTableAdapter.FillByDelFlg(Me.DsMstProduct.Mst_Product, chkSearchDel.Checked)
        ' Cleared after the fill, because RowsAdded can set the flag while the grid takes the rows.
        bIsEdit = False
    End Sub

    '<summary>削除の表示有無を変更した時</summary>
    Private Sub chkSearchDel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSearchDel.CheckedChanged
        ' The box has already changed when this handler runs. The prompt appears only with unsaved
        ' edits.
        If bIsEdit Then
            '変更された場合
            '登録確認を表示
            Select Case MsgBox("データが変更されています。" & vbCrLf & "登録しますか？", MsgBoxStyle.YesNoCancel, "登録")
                ' If Yes saves successfully, the code falls through to the reload. If the save
                ' fails, the box is set back and the edits stay in the grid.
                Case MsgBoxResult.Yes
                    If Not regData() Then
                        revertSearchDel()
                        Exit Sub
                    End If
                ' Cancel keeps the edits and restores the box's previous state.
                Case MsgBoxResult.Cancel
                    revertSearchDel()
                    Exit Sub
            End Select
        End If
        ' Reached on No or with nothing edited. The reload discards any unsaved rows.
        loadData()
    End Sub

    '<summary>削除の表示有無を元に戻す</summary>
    Private Sub revertSearchDel()
        ' The handler is detached meanwhile, so setting the box back neither prompts nor reloads.
        RemoveHandler chkSearchDel.CheckedChanged, AddressOf chkSearchDel_CheckedChanged
        chkSearchDel.Checked = Not chkSearchDel.Checked
        AddHandler chkSearchDel.CheckedChanged, AddressOf chkSearchDel_CheckedChanged
    End Sub

    '<summary> 行が追加された時 </summary>
    Private Sub grdProduct_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles grdProduct.RowsAdded
        ' Defaults are written to the current row, not to the rows in e. With no current row
        ' nothing is set and the flag is untouched. Empty text replaces DBNull in the text
        ' columns, DelFlg starts unchecked, and the registration time and host are filled only
        ' where still empty.
        If Not IsNothing(grdProduct.CurrentRow) Then
            '未入力項目にデフォルト値
            If IsDBNull(grdProduct.Item(grdProduct_ProductName.Index, grdProduct.CurrentRow.Index).Value) Then
                grdProduct.Item(grdProduct_ProductName.Index, grdProduct.CurrentRow.Index).Value = ""
            End If
            If IsDBNull(grdProduct.Item(grdProduct_ProductNameKana.Index, grdProduct.CurrentRow.Index).Value) Then
                grdProduct.Item(grdProduct_ProductNameKana.Index, grdProduct.CurrentRow.Index).Value = ""
            End If
            If IsDBNull(grdProduct.Item(grdProduct_Type.Index, grdProduct.CurrentRow.Index).Value) Then
                grdProduct.Item(grdProduct_Type.Index, grdProduct.CurrentRow.Index).Value = ""
            End If
            If IsDBNull(grdProduct.Item(grdProduct_Unit.Index, grdProduct.CurrentRow.Index).Value) Then
                grdProduct.Item(grdProduct_Unit.Index, grdProduct.CurrentRow.Index).Value = ""
            End If
            If IsDBNull(grdProduct.Item(grdProduct_DelFlg.Index, grdProduct.CurrentRow.Index).Value) Then
                grdProduct.Item(grdProduct_DelFlg.Index, grdProduct.CurrentRow.Index).Value = False
            End If
            If IsDBNull(grdProduct.Item(grdProduct_RegDate.Index, grdProduct.CurrentRow.Index).Value) Then
                grdProduct.Item(grdProduct_RegDate.Index, grdProduct.CurrentRow.Index).Value = Now
            End If
            If IsDBNull(grdProduct.Item(grdProduct_RegMachine.Index, grdProduct.CurrentRow.Index).Value) Then
                grdProduct.Item(grdProduct_RegMachine.Index, grdProduct.CurrentRow.Index).Value = Dns.GetHostName()
            End If
            ' Any pass beyond the current-row check marks the form edited, even if every value was
            ' already set. This is why loadData clears the flag after filling.
            bIsEdit = True
        End If
    End Sub

    '<summary> セル編集開始時 </summary>
    Private Sub grdProduct_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles grdProduct.CellBeginEdit
        setGrdImeMode()
    End Sub

    '<summary> アクティプなセルが変わった時 </summary>
    Private Sub grdProduct_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdProduct.CurrentCellChanged
        setGrdImeMode()
    End Sub

    '<summary> クリックイベント </summary>
    Private Sub grdProduct_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdProduct.CellContentClick
        ' CellContentClick fires before the checkbox value is committed, so EditedFormattedValue
        ' holds the new checked state.
        If e.ColumnIndex = grdProduct_DelFlg.Index Then
            '削除チェック変更の場合
            If grdProduct.Item(grdProduct_DelFlg.Index, grdProduct.CurrentRow.Index).EditedFormattedValue = True Then
                ' Checking stamps the delete time and host name. Unchecking clears both to DBNull.
                grdProduct.Item(grdProduct_DelDate.Index, grdProduct.CurrentRow.Index).Value = Now
                grdProduct.Item(grdProduct_DelMachine.Index, grdProduct.CurrentRow.Index).Value = Dns.GetHostName()
            Else
                grdProduct.Item(grdProduct_DelDate.Index, grdProduct.CurrentRow.Index).Value = DBNull.Value
                grdProduct.Item(grdProduct_DelMachine.Index, grdProduct.CurrentRow.Index).Value = DBNull.Value
            End If
            bIsEdit = True
        End If
    End Sub

    '<summary> 入力検証時</summary>
    Private Sub grdProduct_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdProduct.CellValidated
        ' Runs when the cell is left, after the click handler has already stamped the deletion.
        Dim oTblSalesDetail As New DsSales.Tbl_SalesDetailDataTable
        Dim oTblSalesDetailTA As New DsSalesTableAdapters.Tbl_SalesDetailTableAdapter
        Dim oTblEstimateDetail As New DsEstimate.Tbl_EstimateDetailDataTable
        Dim oTblEstimateDetailTA As New DsEstimateTableAdapters.Tbl_EstimateDetailTableAdapter
        Dim iProductCD As Integer
        '新行は処理しない
        If e.RowIndex = grdProduct.NewRowIndex Then
            ' The new-row placeholder has no stored product code to look up.
            Exit Sub
        End If
        If e.ColumnIndex = grdProduct_DelFlg.Index Then
            ' A product still used by sales or estimate details may not be marked deleted; the
            ' flag and the delete stamps are reverted.
            If grdProduct.Item(e.ColumnIndex, e.RowIndex).Value = True Then
                ' Only the number of sales and estimate detail rows using this product code
                ' matters.
                iProductCD = CInt(grdProduct.Item(grdProduct_ProductCD.Index, e.RowIndex).Value)
                oTblSalesDetailTA.FillByProductCD(oTblSalesDetail, iProductCD)
                oTblEstimateDetailTA.FillByProductCD(oTblEstimateDetail, iProductCD)
                ' Example: one sales detail and no estimate detail gives 1, so the deletion is
                ' refused.
                If oTblSalesDetail.Count + oTblEstimateDetail.Count > 0 Then
                    MsgBox("商品 : 「" & grdProduct.Item(grdProduct_ProductName.Index, e.RowIndex).Value & "」" &
                           "は見積書、売上情報で使われているため" & vbCrLf & vbCrLf &
                           "削除できません。",
                           MsgBoxStyle.OkOnly, "削除")
                    ' Resetting the flag and both stamps undoes what the click handler set.
                    grdProduct.Item(e.ColumnIndex, e.RowIndex).Value = False
                    grdProduct.Item(grdProduct_DelDate.Index, grdProduct.CurrentRow.Index).Value = DBNull.Value
                    grdProduct.Item(grdProduct_DelMachine.Index, grdProduct.CurrentRow.Index).Value = DBNull.Value
                End If
            End If
        End If
    End Sub

    '<summary>セル編集終了時</summary>
    Private Sub grdProduct_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdProduct.CellEndEdit
        ' Any finished edit stamps the change time and host on the current row and marks the form
        ' edited, even if the value did not change.
        grdProduct.Item(grdProduct_ChgDate.Index, grdProduct.CurrentRow.Index).Value = Now
        grdProduct.Item(grdProduct_ChgMachine.Index, grdProduct.CurrentRow.Index).Value = Dns.GetHostName()
        bIsEdit = True
    End Sub

    '<summary>入力エラー時</summary>
    Private Sub grdProduct_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles grdProduct.DataError
        ' Handling DataError replaces the grid's default error dialog. Columns other than the
        ' three prices get no message.
        If e.ColumnIndex = grdProduct_UnitCostPrice.Index Then
            MsgBox("原単価の値に誤りがあります。", MsgBoxStyle.OkOnly, "原単価")
        ElseIf e.ColumnIndex = grdProduct_UnitPrice.Index Then
            MsgBox("単価の値に誤りがあります。", MsgBoxStyle.OkOnly, "単価")
        ElseIf e.ColumnIndex = grdProduct_StandardPrice.Index Then
            MsgBox("標準価格の値に誤りがあります。", MsgBoxStyle.OkOnly, "標準価格")
        End If
    End Sub

    ''' <summary>
    ''' Names and unit are typed with the IME in Hiragana; every other column has it disabled.
    ''' </summary>
    Private Sub setGrdImeMode()
        ' Without a current cell the IME mode is left as it was.
        If Not IsNothing(grdProduct.CurrentCell) Then
            If grdProduct.CurrentCell.ColumnIndex = grdProduct_ProductName.Index _
                    OrElse grdProduct.CurrentCell.ColumnIndex = grdProduct_ProductNameKana.Index _
                    OrElse grdProduct.CurrentCell.ColumnIndex = grdProduct_Unit.Index Then
                grdProduct.ImeMode = System.Windows.Forms.ImeMode.Hiragana
            Else
                grdProduct.ImeMode = System.Windows.Forms.ImeMode.Disable
            End If
        End If
    End Sub

#End Region

#Region "得意先別価格"
    '<summary> 得意先別価格ボタン押下時 </summary>
    Private Sub btnProductPrice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnProductPrice.Click
        Dim frm As FrmProductPrice
        Dim iRow As Integer

        ' The new-row placeholder and an empty selection have no product code to pass on.
        If IsNothing(grdProduct.CurrentRow) OrElse grdProduct.CurrentRow.IsNewRow Then
            Exit Sub
        End If

        ' The prices refer to the stored product code, so pending changes are saved first.
        If bIsEdit Then
            ' Cancel aborts opening the price form. A failed save aborts it too.
            If MsgBox("データが変更されています。" & vbCrLf & "登録しますか？", MsgBoxStyle.OkCancel, "登録") = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            If Not regData() Then
                Exit Sub
            End If
        End If

        iRow = grdProduct.CurrentRow.Index
        ' FormattedValue passes each cell's text as the grid displays it. Only the product code is
        ' passed as a number.
        frm = New FrmProductPrice(CInt(grdProduct.Item(grdProduct_ProductCD.Index, iRow).Value), _
                                  grdProduct.Item(grdProduct_ProductName.Index, iRow).FormattedValue, _
                                  grdProduct.Item(grdProduct_ProductCategoryCD.Index, iRow).FormattedValue, _
                                  grdProduct.Item(grdProduct_MakerCD.Index, iRow).FormattedValue, _
                                  grdProduct.Item(grdProduct_Unit.Index, iRow).FormattedValue, _
                                  grdProduct.Item(grdProduct_UnitCostPrice.Index, iRow).FormattedValue, _
                                  grdProduct.Item(grdProduct_UnitPrice.Index, iRow).FormattedValue)
        ' This form is hidden while the price form runs modally. It reappears after that form
        ' closes and is disposed.
        Me.Visible = False
        frm.ShowDialog()
        frm.Dispose()
        Me.Visible = True
    End Sub
#End Region

#Region "データの登録"
    '<summary> 登録ボタン押下時 </summary>
    Private Sub btnReg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReg.Click
        If MsgBox("変更を登録します。" + vbCrLf + "よろしいですか？", MsgBoxStyle.OkCancel, "登録") = MsgBoxResult.Ok Then
            ' The result is not used here, because regData shows its own success or failure
            ' message.
            regData()
        End If
    End Sub

    '''<summary>
    ''' 変更内容を登録する
    ''' </summary>
    Private Function regData() As Boolean
        Try
            '追加、修正された行のみテーブルから取り出す
            Me.Mst_ProductTableAdapter.Update(Me.DsMstProduct.Mst_Product)

            ' The flag is cleared only after Update succeeds. On failure it stays set, so later
            ' prompts still appear.
            MsgBox("登録終了しました。", MsgBoxStyle.OkOnly, "登録")
            bIsEdit = False
            Return True
        Catch ex As Exception
            ' The message shows the exception text and stack trace. False makes the calling
            ' checkbox, price-form or closing logic stop.
            MsgBox("変更に失敗しました" & vbCrLf & vbCrLf & ex.Message & vbCrLf & ex.StackTrace,
            MsgBoxStyle.OkOnly, "登録エラー")
            Return False
        End Try
    End Function

#End Region

#Region "画面を閉じる"

    '<summary>閉じるボタン押下時</summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    '<summary>画面を閉じる時 </summary>
    Private Sub FrmProduct_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Moving focus off the grid ends a cell edit in progress before the check.
        btnClose.Focus()
        ' Yes saves and closes, No closes and loses the edits, and Cancel keeps the form open. A
        ' failed save also keeps it open.
        If bIsEdit Then
            Select Case MsgBox("データが変更されています。" & vbCrLf & "登録しますか？", MsgBoxStyle.YesNoCancel, "登録")
                Case MsgBoxResult.Yes
                    If Not regData() Then
                        e.Cancel = True
                        Exit Sub
                    End If
                Case MsgBoxResult.Cancel
                    e.Cancel = True
                    Exit Sub
            End Select
        End If
    End Sub

#End Region

End Class
