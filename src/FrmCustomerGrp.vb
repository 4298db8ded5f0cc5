' Edits the customer group master table in a grid bound to a typed dataset, loading rows through a
' table adapter filtered by the delete-flag checkbox and writing every pending change back through
' the same adapter. Grid events fill defaults on new rows and stamp registration, change and
' deletion time with the host name. bIsEdit is the shared unsaved-changes flag: grid edits set it,
' while a reload or a successful save clears it. Before the filter is changed or the form is
' closed, the flag is checked so the user can save, discard or cancel.
Option Explicit On
Imports System.Windows.Forms

Public Class FrmCustomerGrp
    ''' <summary>
    ''' True once any grid edit, row add or delete-flag click has happened since the last load or
    ''' successful save.
    ''' </summary>
    Dim bIsEdit As Boolean

    Private Sub FrmCustomerGrp_Load( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs) _
        Handles MyBase.Load

        ' データ取得
        loadData()
    End Sub

    Private Sub loadData()

        ' Clearing first makes the table hold only the rows for the current filter instead of
        ' merging them with the previous ones.
        Me.DsMstCustomerGrp.Mst_CustomerGrp.Clear()
        ' The checkbox state is passed as the delete-flag filter parameter.
        Me.Mst_CustomerGrpTableAdapter.FillByDelFlg(Me.DsMstCustomerGrp.Mst_CustomerGrp, Me.chkSearchDel.Checked)

        ' Reset after the fill, so any bIsEdit set by grid events during the reload is undone and
        ' the grid counts as unchanged.
        bIsEdit = False

    End Sub

    ''' <summary>
    ''' The event fires after the check has already flipped, so a reload here uses the new filter
    ''' state.
    ''' </summary>
    Private Sub chkSearchDel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSearchDel.CheckedChanged
        ' 変更されている場合、セーブするか確認する
        If bIsEdit = True Then
            ' Yes saves and then reloads, No skips the save so the reload discards the edits, and
            ' Cancel keeps both the edits and the old filter.
            Select Case MsgBox("データが変更されています。" & vbCrLf & "登録しますか？", MsgBoxStyle.YesNoCancel, "登録")
                Case MsgBoxResult.Yes
                    ' On a failed save the reload is skipped so the unsaved edits stay in the
                    ' grid, and the box is set back.
                    If regData() = False Then
                        revertSearchDel()
                        Exit Sub
                    End If
                Case MsgBoxResult.Cancel
                    revertSearchDel()
                    Exit Sub
            End Select
        End If

        ' データ取得
        loadData()
    End Sub

    Private Sub revertSearchDel()
        ' The handler is detached meanwhile, so setting the box back neither prompts nor reloads.
        RemoveHandler chkSearchDel.CheckedChanged, AddressOf chkSearchDel_CheckedChanged
        ' Flipping the box back restores the filter the grid was loaded with.
        chkSearchDel.Checked = Not chkSearchDel.Checked
        AddHandler chkSearchDel.CheckedChanged, AddressOf chkSearchDel_CheckedChanged
    End Sub

    Private Sub grdCustomerGrp_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
        Handles grdCustomerGrp.CellValidated

        ' 最終行なら処理をしない
        If e.RowIndex = grdCustomerGrp.NewRowIndex Then
            Exit Sub
        End If

        ' 削除フラグ
        If e.ColumnIndex = grdCustomerGrp_DelFlg.Index Then
            If grdCustomerGrp.Item(e.ColumnIndex, e.RowIndex).Value = True Then

                Dim dtMstCstm As New DsMstCustomer.Mst_CustomerDataTable
                Dim daMstCstm As New DsMstCustomerTableAdapters.Mst_CustomerTableAdapter

                Dim CustomerGrpCD As Integer = CInt(grdCustomerGrp.Item(grdCustomerGrp_CustomerGrpCD.Index, e.RowIndex).Value)
                ' Any customer row that references this group code blocks the deletion.
                daMstCstm.FillByCustomerGrpCD(dtMstCstm, CustomerGrpCD)

                If dtMstCstm.Count > 0 Then
                    MsgBox("得意先区分 : 「" & grdCustomerGrp.Item(grdCustomerGrp_CustomerGrpName.Index, e.RowIndex).Value & "」 は得意先マスタで使われているため削除できません。", MsgBoxStyle.OkOnly, "削除")
                    ' The flag is cleared and the delete stamps written by CellContentClick are
                    ' removed, so the row is saved as not deleted.
                    grdCustomerGrp.Item(e.ColumnIndex, e.RowIndex).Value = False

                    grdCustomerGrp.Item(grdCustomerGrp_DelDate.Index, grdCustomerGrp.CurrentRow.Index).Value = DBNull.Value
                    grdCustomerGrp.Item(grdCustomerGrp_DelMachine.Index, grdCustomerGrp.CurrentRow.Index).Value = DBNull.Value

                End If

            End If
        End If

    End Sub

    Private Sub grdCustomerGrp_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles grdCustomerGrp.RowsAdded
        ' 追加したときデフォルト設定
        If IsNothing(grdCustomerGrp.CurrentRow) = False Then
            If IsDBNull(grdCustomerGrp.Item(grdCustomerGrp_CustomerGrpName.Index, grdCustomerGrp.CurrentRow.Index).Value) Then
                grdCustomerGrp.Item(grdCustomerGrp_CustomerGrpName.Index, grdCustomerGrp.CurrentRow.Index).Value = ""
            End If
            If IsDBNull(grdCustomerGrp.Item(grdCustomerGrp_DelFlg.Index, grdCustomerGrp.CurrentRow.Index).Value) Then
                grdCustomerGrp.Item(grdCustomerGrp_DelFlg.Index, grdCustomerGrp.CurrentRow.Index).Value = False
            End If
            If IsDBNull(grdCustomerGrp.Item(grdCustomerGrp_RegDate.Index, grdCustomerGrp.CurrentRow.Index).Value) Then
                ' The registration time and host are stamped once, when the row is added.
                grdCustomerGrp.Item(grdCustomerGrp_RegDate.Index, grdCustomerGrp.CurrentRow.Index).Value = Now
            End If
            If IsDBNull(grdCustomerGrp.Item(grdCustomerGrp_RegMachine.Index, grdCustomerGrp.CurrentRow.Index).Value) Then
                grdCustomerGrp.Item(grdCustomerGrp_RegMachine.Index, grdCustomerGrp.CurrentRow.Index).Value = System.Net.Dns.GetHostName()
            End If

            ' データが変更されたフラグ
            bIsEdit = True

        End If
    End Sub

    Private Sub grdCustomerGrp_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles grdCustomerGrp.CellBeginEdit
        ' The IME is set when editing starts as well as on cell moves.
        setGrdImeMode()
    End Sub

    Private Sub grdCustomerGrp_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdCustomerGrp.CurrentCellChanged
        setGrdImeMode()
    End Sub

    Private Sub grdCustomerGrp_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdCustomerGrp.CellContentClick
        ' チェックボックス
        If e.ColumnIndex = grdCustomerGrp_DelFlg.Index Then
            ' EditedFormattedValue gives the checkbox state just clicked, which Value does not yet
            ' hold while the cell is still in edit.
            If grdCustomerGrp.Item(grdCustomerGrp_DelFlg.Index, grdCustomerGrp.CurrentRow.Index).EditedFormattedValue = True Then
                ' Checking the box records when and on which host the row was marked deleted, and
                ' unchecking it clears both.
                grdCustomerGrp.Item(grdCustomerGrp_DelDate.Index, grdCustomerGrp.CurrentRow.Index).Value = Now
                grdCustomerGrp.Item(grdCustomerGrp_DelMachine.Index, grdCustomerGrp.CurrentRow.Index).Value = System.Net.Dns.GetHostName()
            Else
                grdCustomerGrp.Item(grdCustomerGrp_DelDate.Index, grdCustomerGrp.CurrentRow.Index).Value = DBNull.Value
                grdCustomerGrp.Item(grdCustomerGrp_DelMachine.Index, grdCustomerGrp.CurrentRow.Index).Value = DBNull.Value
            End If

            ' データが変更されたフラグ
            bIsEdit = True
        End If

    End Sub

    Private Sub grdCustomerGrp_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdCustomerGrp.CellEndEdit
        ' 変更日付セット
        grdCustomerGrp.Item(grdCustomerGrp_ChgDate.Index, grdCustomerGrp.CurrentRow.Index).Value = Now
        grdCustomerGrp.Item(grdCustomerGrp_ChgMachine.Index, grdCustomerGrp.CurrentRow.Index).Value = System.Net.Dns.GetHostName()

        ' データが変更されたフラグ
        bIsEdit = True
    End Sub

    Private Sub grdCustomerGrp_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles grdCustomerGrp.DataError
        ' 値の異常をチェック
        If e.ColumnIndex = grdCustomerGrp_CustomerGrpName.Index Then
            MsgBox("得意先区分名の値に誤りがあります。", MsgBoxStyle.OkOnly, "得意先区分")
        ElseIf e.ColumnIndex = grdCustomerGrp_Sort.Index Then
            MsgBox("並び順の値に誤りがあります。", MsgBoxStyle.OkOnly, "並び順")
        End If
    End Sub

    Private Sub setGrdImeMode()
        If IsNothing(grdCustomerGrp.CurrentCell) = False Then
            ' セルのIMEMODE設定
            If grdCustomerGrp.CurrentCell.ColumnIndex = grdCustomerGrp_CustomerGrpName.Index Then
                ' The group name column gets Hiragana input, and the IME is off in every other
                ' column.
                grdCustomerGrp.ImeMode = Windows.Forms.ImeMode.Hiragana
            Else
                grdCustomerGrp.ImeMode = Windows.Forms.ImeMode.Disable
            End If
        End If
    End Sub

    Private Sub btnReg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReg.Click
        ' 登録確認
        If MsgBox("変更を登録します。" & vbCrLf & "よろしいですか？", MsgBoxStyle.OkCancel, "登録") = MsgBoxResult.Ok Then
            ' The result is ignored here, because a failed save has already shown its own message
            ' and left bIsEdit set.
            regData()
        End If
    End Sub

    Private Function regData() As Boolean
        Try
            ' Update sends all of the table's added, modified and deleted rows in a single call.
            Me.Mst_CustomerGrpTableAdapter.Update(Me.DsMstCustomerGrp.Mst_CustomerGrp)
            MsgBox("登録終了しました。", MsgBoxStyle.OkOnly, "登録")
            bIsEdit = False
            Return True
        Catch ex As Exception
            ' On failure the message and stack trace are shown, and bIsEdit stays True so the
            ' callers can cancel their reload or close.
            MsgBox("変更に失敗しました" & vbCrLf & vbCrLf & ex.Message & vbCrLf & ex.StackTrace, MsgBoxStyle.OkOnly, "登録エラー")
            Return False
        End Try
    End Function

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' クローズ
        Me.Close()
    End Sub

    Private Sub FrmCustomerGrp_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' コミットする
        btnClose.Focus()

        ' 変更されている場合、セーブするか確認する
        If bIsEdit = True Then
            ' No closes without saving, while Cancel or a failed save keeps the form open through
            ' e.Cancel.
            Select Case MsgBox("データが変更されています。" & vbCrLf & "登録しますか？", MsgBoxStyle.YesNoCancel, "登録")
                Case MsgBoxResult.Yes
                    If regData() = False Then
                        e.Cancel = True
                        Exit Sub
                    End If
                Case MsgBoxResult.Cancel
                    e.Cancel = True
                    Exit Sub
            End Select
        End If

    End Sub

End Class
