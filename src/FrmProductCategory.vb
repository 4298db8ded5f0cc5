' Edits the product category master in a grid bound to a typed dataset. The table is filled
' according to the checkbox that chooses whether deleted rows are shown. Grid events write
' registration, change and deletion dates and host names into the row, and they set bIsEdit.
' regData sends pending row changes to the database through the table adapter and clears bIsEdit
' on success. When bIsEdit is set, toggling the checkbox or closing the form first asks whether to
' save, and a cancel or failed save keeps the unsaved rows. Checking the delete flag is undone
' when sales detail, estimate detail or product rows still use that category code.
Option Explicit On
Option Infer Off

Imports System.Net

Public Class FrmProductCategory

#Region "定数定義"
#End Region

#Region "変数定義"
    '<summary>変更されたかどうか</summary>
    Private bIsEdit As Boolean
#End Region

#Region "画面ロード"
    '<summary>画面ロード</summary>
    Private Sub FrmProductCategory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '初期情報の取得
        loadData()
    End Sub
#End Region

#Region "データロード"

    ''' <summary>
    ''' データをロード
    ''' </summary>
    Private Sub loadData()
        ' Emptying the table first means the grid shows only what FillByDelFlg returns for the
        ' current checkbox state.
        Me.DsMstProductCategory.Mst_ProductCategory.Clear()
        '検索SQL発行
        Me.Mst_ProductCategoryTableAdapter.FillByDelFlg(Me.DsMstProductCategory.Mst_ProductCategory, chkSearchDel.Checked)
        ' Freshly loaded rows match the database, so the dirty flag is reset.
        bIsEdit = False
    End Sub

    '<summary>削除の表示有無を変更した時</summary>
    Private Sub chkSearchDel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSearchDel.CheckedChanged
        ' The checkbox has already changed when this runs, and the reload below would discard
        ' unsaved rows. Yes saves before reloading, and No reloads without saving. Cancel or a
        ' failed save puts the checkbox back and keeps the grid as it is.
        If bIsEdit Then
            '変更された場合
            '登録確認を表示
            Select Case MsgBox("データが変更されています。" & vbCrLf & "登録しますか？", MsgBoxStyle.YesNoCancel, "登録")
                Case MsgBoxResult.Yes
                    ' On a failed save nothing is reloaded, so the unsaved rows stay in the grid
                    ' to be corrected.
                    If Not regData() Then
                        revertSearchDel()
                        Exit Sub
                    End If
                Case MsgBoxResult.Cancel
                    revertSearchDel()
                    Exit Sub
            End Select
        End If
        ' Reached on No, after a successful save, or when nothing was edited.
        loadData()
    End Sub

    '<summary>削除の表示有無を元に戻す</summary>
    Private Sub revertSearchDel()
        ' The handler is detached meanwhile, so setting the box back neither prompts nor reloads.
        RemoveHandler chkSearchDel.CheckedChanged, AddressOf chkSearchDel_CheckedChanged
        ' Inverting is enough because this is only called right after a single toggle, so it
        ' restores the value from before the click.
        chkSearchDel.Checked = Not chkSearchDel.Checked
        AddHandler chkSearchDel.CheckedChanged, AddressOf chkSearchDel_CheckedChanged
    End Sub

    '<summary> 行が追加された時 </summary>
    Private Sub grdProductCategory_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles grdProductCategory.RowsAdded
        ' When no row is current, no defaults are filled and the dirty flag is left unchanged.
        If Not IsNothing(grdProductCategory.CurrentRow) Then
            '未入力項目にデフォルト値
            If IsDBNull(grdProductCategory.Item(grdProductCategory_ProductCategoryName.Index, grdProductCategory.CurrentRow.Index).Value) Then
                grdProductCategory.Item(grdProductCategory_ProductCategoryName.Index, grdProductCategory.CurrentRow.Index).Value = ""
            End If
            If IsDBNull(grdProductCategory.Item(grdProductCategory_DelFlg.Index, grdProductCategory.CurrentRow.Index).Value) Then
                grdProductCategory.Item(grdProductCategory_DelFlg.Index, grdProductCategory.CurrentRow.Index).Value = False
            End If
            If IsDBNull(grdProductCategory.Item(grdProductCategory_RegDate.Index, grdProductCategory.CurrentRow.Index).Value) Then
                ' The registration stamp is local time from Now, together with the host name of
                ' the machine running the form.
                grdProductCategory.Item(grdProductCategory_RegDate.Index, grdProductCategory.CurrentRow.Index).Value = Now
            End If
            If IsDBNull(grdProductCategory.Item(grdProductCategory_RegMachine.Index, grdProductCategory.CurrentRow.Index).Value) Then
                grdProductCategory.Item(grdProductCategory_RegMachine.Index, grdProductCategory.CurrentRow.Index).Value = Dns.GetHostName()
            End If
            ' Adding a row marks the data as changed, which triggers the save prompt on a checkbox
            ' toggle or on close.
            bIsEdit = True
        End If
    End Sub

    '<summary> セル編集開始時 </summary>
    Private Sub grdProductCategory_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles grdProductCategory.CellBeginEdit
        ' The IME mode is set both when editing starts and when focus moves, so it follows the
        ' column being typed into.
        setGrdImeMode()
    End Sub

    '<summary> アクティプなセルが変わった時 </summary>
    Private Sub grdProductCategory_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdProductCategory.CurrentCellChanged
        setGrdImeMode()
    End Sub

    '<summary> クリックイベント </summary>
    Private Sub grdProductCategory_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdProductCategory.CellContentClick
        ' Only clicks on the delete-flag checkbox count. EditedFormattedValue shows the new tick
        ' state before the cell's Value is committed.
        If e.ColumnIndex = grdProductCategory_DelFlg.Index Then
            '削除チェック変更の場合
            If grdProductCategory.Item(grdProductCategory_DelFlg.Index, grdProductCategory.CurrentRow.Index).EditedFormattedValue = True Then
                ' Ticking stamps the deletion date and host. Unticking clears both back to DBNull.
                grdProductCategory.Item(grdProductCategory_DelDate.Index, grdProductCategory.CurrentRow.Index).Value = Now
                grdProductCategory.Item(grdProductCategory_DelMachine.Index, grdProductCategory.CurrentRow.Index).Value = Dns.GetHostName()
            Else
                grdProductCategory.Item(grdProductCategory_DelDate.Index, grdProductCategory.CurrentRow.Index).Value = DBNull.Value
                grdProductCategory.Item(grdProductCategory_DelMachine.Index, grdProductCategory.CurrentRow.Index).Value = DBNull.Value
            End If
            bIsEdit = True
        End If
    End Sub
    '<summary> 入力検証時</summary>
    Private Sub grdProductCategory_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdProductCategory.CellValidated
        ' These tables are created on each validation and are used only for the usage check below.
        Dim oTblSalesDetail As New DsSales.Tbl_SalesDetailDataTable
        Dim oTblSalesDetailTA As New DsSalesTableAdapters.Tbl_SalesDetailTableAdapter
        Dim oTblEstimateDetail As New DsEstimate.Tbl_EstimateDetailDataTable
        Dim oTblEstimateDetailTA As New DsEstimateTableAdapters.Tbl_EstimateDetailTableAdapter
        Dim oMstProduct As New DsMstProduct.Mst_ProductDataTable
        Dim oMstProductTA As New DsMstProductTableAdapters.Mst_ProductTableAdapter
        Dim iProductCategoryCD As Integer
        '新行は処理しない
        If e.RowIndex = grdProductCategory.NewRowIndex Then
            Exit Sub
        End If
        If e.ColumnIndex = grdProductCategory_DelFlg.Index Then
            ' The usage check runs only when the flag is now set; clearing it needs no check.
            If grdProductCategory.Item(e.ColumnIndex, e.RowIndex).Value = True Then
                iProductCategoryCD = CInt(grdProductCategory.Item(grdProductCategory_ProductCategoryCD.Index, e.RowIndex).Value)
                oTblSalesDetailTA.FillByProductCategoryCD(oTblSalesDetail, iProductCategoryCD)
                oTblEstimateDetailTA.FillByProductCategoryCD(oTblEstimateDetail, iProductCategoryCD)
                oMstProductTA.FillByProductCategoryCD(oMstProduct, iProductCategoryCD)
                ' The three row counts are added. For example, 0 sales rows, 2 estimate rows and 0
                ' products give 2, so the deletion is refused.
                If oTblSalesDetail.Count + oTblEstimateDetail.Count + oMstProduct.Count > 0 Then
                    MsgBox("商品区分 : 「" & grdProductCategory.Item(grdProductCategory_ProductCategoryName.Index, e.RowIndex).Value & "」" &
                           "は見積書、売上情報、商品マスタで使われているため" & vbCrLf & vbCrLf &
                           "削除できません。",
                           MsgBoxStyle.OkOnly, "削除")
                    ' Resetting the flag and clearing the deletion stamps undoes what
                    ' CellContentClick wrote.
                    grdProductCategory.Item(e.ColumnIndex, e.RowIndex).Value = False
                    grdProductCategory.Item(grdProductCategory_DelDate.Index, grdProductCategory.CurrentRow.Index).Value = DBNull.Value
                    grdProductCategory.Item(grdProductCategory_DelMachine.Index, grdProductCategory.CurrentRow.Index).Value = DBNull.Value
                End If
            End If
        End If
    End Sub
    '<summary>セル編集終了時</summary>
    Private Sub grdProductCategory_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdProductCategory.CellEndEdit
        ' Every finished cell edit stamps the change date and host and marks the data dirty, even
        ' if the value did not change.
        grdProductCategory.Item(grdProductCategory_ChgDate.Index, grdProductCategory.CurrentRow.Index).Value = Now
        grdProductCategory.Item(grdProductCategory_ChgMachine.Index, grdProductCategory.CurrentRow.Index).Value = Dns.GetHostName()
        bIsEdit = True
    End Sub

    '<summary>入力エラー時</summary>
    Private Sub grdProductCategory_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles grdProductCategory.DataError
        ' Only the name and sort columns show a message; errors in other columns get no message
        ' here.
        If e.ColumnIndex = grdProductCategory_ProductCategoryName.Index Then
            MsgBox("商品区分名の値に誤りがあります。", MsgBoxStyle.OkOnly, "商品区分")
        ElseIf e.ColumnIndex = grdProductCategory_Sort.Index Then
            MsgBox("並び順の値に誤りがあります。", MsgBoxStyle.OkOnly, "並び順")
        End If
    End Sub

    ''' <summary>
    ''' The name column gets Hiragana input, and every other column has the IME disabled for direct
    ''' entry.
    ''' </summary>
    Private Sub setGrdImeMode()
        If Not IsNothing(grdProductCategory.CurrentCell) Then
            If grdProductCategory.CurrentCell.ColumnIndex = grdProductCategory_ProductCategoryName.Index Then
                grdProductCategory.ImeMode = System.Windows.Forms.ImeMode.Hiragana
            Else
                grdProductCategory.ImeMode = System.Windows.Forms.ImeMode.Disable
            End If
        End If
    End Sub

#End Region

#Region "データの登録"
    '<summary> 登録ボタン押下時 </summary>
    Private Sub btnReg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReg.Click
        ' The result of regData is not checked here, because regData shows its own success or
        ' failure message.
        If MsgBox("変更を登録します。" + vbCrLf + "よろしいですか？", MsgBoxStyle.OkCancel, "登録") = MsgBoxResult.Ok Then
            regData()
        End If
    End Sub

    '''<summary>
    ''' 変更内容を登録する
    ''' </summary>
    Private Function regData() As Boolean
        ' On success the dirty flag clears and True is returned. Any exception shows its message
        ' and stack trace and returns False with bIsEdit left set, so callers can keep the unsaved
        ' rows.
        Try
            '追加、修正、削除された行のみテーブルから取り出す
            Me.Mst_ProductCategoryTableAdapter.Update(Me.DsMstProductCategory.Mst_ProductCategory)

            MsgBox("登録終了しました。", MsgBoxStyle.OkOnly, "登録")
            bIsEdit = False
            Return True
        Catch ex As Exception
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
    Private Sub FrmProductCategory_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Moving focus off the grid lets a pending cell edit end, so its CellEndEdit can set
        ' bIsEdit before the flag is checked.
        btnClose.Focus()
        If bIsEdit Then
            Select Case MsgBox("データが変更されています。" & vbCrLf & "登録しますか？", MsgBoxStyle.YesNoCancel, "登録")
                Case MsgBoxResult.Yes
                    ' A failed save cancels closing so the edits are not lost.
                    If Not regData() Then
                        e.Cancel = True
                        Exit Sub
                    End If
                Case MsgBoxResult.Cancel
                    ' Cancel keeps the form open. No falls through and closes without saving.
                    e.Cancel = True
                    Exit Sub
            End Select
        End If
    End Sub

#End Region

End Class
