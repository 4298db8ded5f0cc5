Option Explicit On
Option Infer Off

Imports System.Net

''' <summary>
''' Edits the staff in Mst_Staff. Rows cannot be removed in the grid; deletion is the DelFlg check
''' with its own time and machine stamp.
''' </summary>
Public Class FrmStaff

#Region "変数定義"
    '<summary>変更されたかどうか</summary>
    Private bIsEdit As Boolean
#End Region

#Region "画面ロード"
    '<summary>画面ロード</summary>
    Private Sub FrmStaff_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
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
        Me.DsMstStaff.Mst_Staff.Clear()
        '検索SQL発行
        Me.Mst_StaffTableAdapter.FillByDelFlg(Me.DsMstStaff.Mst_Staff, chkSearchDel.Checked)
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
    Private Sub grdStaff_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles grdStaff.RowsAdded
        ' Defaults are written to the current row, not to the rows in e. With no current row
        ' nothing is set. Both name columns get empty text in place of DBNull, DelFlg starts
        ' unchecked, and the registration time and host are filled only where still empty.
        If Not IsNothing(grdStaff.CurrentRow) Then
            '未入力項目にデフォルト値
            If IsDBNull(grdStaff.Item(grdStaff_StaffName.Index, grdStaff.CurrentRow.Index).Value) Then
                grdStaff.Item(grdStaff_StaffName.Index, grdStaff.CurrentRow.Index).Value = ""
            End If
            If IsDBNull(grdStaff.Item(grdStaff_StaffNameKana.Index, grdStaff.CurrentRow.Index).Value) Then
                grdStaff.Item(grdStaff_StaffNameKana.Index, grdStaff.CurrentRow.Index).Value = ""
            End If
            If IsDBNull(grdStaff.Item(grdStaff_DelFlg.Index, grdStaff.CurrentRow.Index).Value) Then
                grdStaff.Item(grdStaff_DelFlg.Index, grdStaff.CurrentRow.Index).Value = False
            End If
            If IsDBNull(grdStaff.Item(grdStaff_RegDate.Index, grdStaff.CurrentRow.Index).Value) Then
                grdStaff.Item(grdStaff_RegDate.Index, grdStaff.CurrentRow.Index).Value = Now
            End If
            If IsDBNull(grdStaff.Item(grdStaff_RegMachine.Index, grdStaff.CurrentRow.Index).Value) Then
                grdStaff.Item(grdStaff_RegMachine.Index, grdStaff.CurrentRow.Index).Value = Dns.GetHostName()
            End If
            ' Any pass beyond the current-row check marks the form edited. loadData clears the
            ' flag after its fill for this reason.
            bIsEdit = True
        End If
    End Sub

    '<summary> セル編集開始時 </summary>
    Private Sub grdStaff_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles grdStaff.CellBeginEdit
        setGrdImeMode()
    End Sub

    '<summary> アクティプなセルが変わった時 </summary>
    Private Sub grdStaff_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdStaff.CurrentCellChanged
        setGrdImeMode()
    End Sub

    '<summary> クリックイベント </summary>
    Private Sub grdStaff_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdStaff.CellContentClick
        ' CellContentClick fires before the checkbox commits, so EditedFormattedValue gives the
        ' new state.
        If e.ColumnIndex = grdStaff_DelFlg.Index Then
            '削除チェック変更の場合
            If grdStaff.Item(grdStaff_DelFlg.Index, grdStaff.CurrentRow.Index).EditedFormattedValue = True Then
                ' Checking stamps the delete time and host name. Unchecking clears both to DBNull.
                grdStaff.Item(grdStaff_DelDate.Index, grdStaff.CurrentRow.Index).Value = Now
                grdStaff.Item(grdStaff_DelMachine.Index, grdStaff.CurrentRow.Index).Value = Dns.GetHostName()
            Else
                grdStaff.Item(grdStaff_DelDate.Index, grdStaff.CurrentRow.Index).Value = DBNull.Value
                grdStaff.Item(grdStaff_DelMachine.Index, grdStaff.CurrentRow.Index).Value = DBNull.Value
            End If
            bIsEdit = True
        End If
    End Sub

    '<summary> 入力検証時</summary>
    Private Sub grdStaff_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdStaff.CellValidated
        ' Runs when the cell is left, after the click handler has stamped the deletion.
        Dim oTblEstimate As New DsEstimate.Tbl_EstimateDataTable
        Dim oTblEstimateTA As New DsEstimateTableAdapters.Tbl_EstimateTableAdapter
        Dim oTblSales As New DsSales.Tbl_SalesDataTable
        Dim oTblSalesTA As New DsSalesTableAdapters.Tbl_SalesTableAdapter
        Dim iStaffCD As Integer
        '新行は処理しない
        If e.RowIndex = grdStaff.NewRowIndex Then
            ' The new-row placeholder has no stored staff code to look up.
            Exit Sub
        End If
        If e.ColumnIndex = grdStaff_DelFlg.Index Then
            ' A staff member still named on an estimate or a sales slip may not be marked deleted;
            ' the flag and the delete stamps are reverted.
            If grdStaff.Item(e.ColumnIndex, e.RowIndex).Value = True Then
                ' The staff code is looked up in the estimate and sales header tables. Only the
                ' number of rows found matters.
                iStaffCD = CInt(grdStaff.Item(grdStaff_StaffCD.Index, e.RowIndex).Value)
                oTblEstimateTA.FillByStaffCD(oTblEstimate, iStaffCD)
                oTblSalesTA.FillByStaffCD(oTblSales, iStaffCD)
                ' Example: no estimates and two sales slips for this staff code gives 2, so the
                ' deletion is refused.
                If oTblEstimate.Count + oTblSales.Count > 0 Then
                    MsgBox("担当者 : 「" & grdStaff.Item(grdStaff_StaffName.Index, e.RowIndex).Value & "」" &
                           "は見積書、売上情報で使われているため" & vbCrLf & vbCrLf &
                           "削除できません。",
                           MsgBoxStyle.OkOnly, "削除")
                    ' Resetting the flag and both stamps undoes what the click handler set.
                    grdStaff.Item(e.ColumnIndex, e.RowIndex).Value = False
                    grdStaff.Item(grdStaff_DelDate.Index, grdStaff.CurrentRow.Index).Value = DBNull.Value
                    grdStaff.Item(grdStaff_DelMachine.Index, grdStaff.CurrentRow.Index).Value = DBNull.Value
                End If
            End If
        End If
    End Sub

    '<summary>セル編集終了時</summary>
    Private Sub grdStaff_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdStaff.CellEndEdit
        ' Any finished edit stamps the change time and host on the current row and marks the form
        ' edited, even if the value did not change.
        grdStaff.Item(grdStaff_ChgDate.Index, grdStaff.CurrentRow.Index).Value = Now
        grdStaff.Item(grdStaff_ChgMachine.Index, grdStaff.CurrentRow.Index).Value = Dns.GetHostName()
        bIsEdit = True
    End Sub

    '<summary>入力エラー時</summary>
    Private Sub grdStaff_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles grdStaff.DataError
        ' Handling DataError replaces the grid's default error dialog. Only the name, kana and
        ' sort columns get a message.
        If e.ColumnIndex = grdStaff_StaffName.Index Then
            MsgBox("担当者名の値に誤りがあります。", MsgBoxStyle.OkOnly, "担当者")
        ElseIf e.ColumnIndex = grdStaff_StaffNameKana.Index Then
            MsgBox("担当者名かなの値に誤りがあります。", MsgBoxStyle.OkOnly, "担当者 かな")
        ElseIf e.ColumnIndex = grdStaff_Sort.Index Then
            MsgBox("並び順の値に誤りがあります。", MsgBoxStyle.OkOnly, "並び順")
        End If
    End Sub

    ''' <summary>
    ''' The two name columns are typed with the IME in Hiragana; every other column has it disabled.
    ''' </summary>
    Private Sub setGrdImeMode()
        ' Without a current cell the IME mode is left as it was.
        If Not IsNothing(grdStaff.CurrentCell) Then
            If grdStaff.CurrentCell.ColumnIndex = grdStaff_StaffName.Index _
                    OrElse grdStaff.CurrentCell.ColumnIndex = grdStaff_StaffNameKana.Index Then
                grdStaff.ImeMode = System.Windows.Forms.ImeMode.Hiragana
            Else
                grdStaff.ImeMode = System.Windows.Forms.ImeMode.Disable
            End If
        End If
    End Sub

#End Region

#Region "データの登録"
    '<summary> 登録ボタン押下時 </summary>
    Private Sub btnReg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReg.Click
        If MsgBox("変更を登録します。" + vbCrLf + "よろしいですか？", MsgBoxStyle.OkCancel, "登録") = MsgBoxResult.Ok Then
            ' The result is not used here, because regData shows its own messages.
            regData()
        End If
    End Sub

    '''<summary>
    ''' 変更内容を登録する
    ''' </summary>
    Private Function regData() As Boolean
        Try
            '追加、修正された行のみテーブルから取り出す
            Me.Mst_StaffTableAdapter.Update(Me.DsMstStaff.Mst_Staff)

            ' The flag is cleared only after Update succeeds. On failure it stays set, so later
            ' prompts still appear.
            MsgBox("登録終了しました。", MsgBoxStyle.OkOnly, "登録")
            bIsEdit = False
            Return True
        Catch ex As Exception
            ' The message shows the exception text and stack trace. False makes the calling
            ' checkbox or closing logic stop.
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
    Private Sub FrmStaff_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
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
