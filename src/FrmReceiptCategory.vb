''' <summary>
''' Edits a grid of receipt-category master rows bound to a typed dataset, and saves them through a
''' table adapter. A checkbox chooses whether the grid loads deleted or active rows. Grid events
''' give new rows their defaults and stamp edit and delete changes with the time and the local host
''' name. They also refuse a delete flag while a receipt count query finds the category's code in
''' use. The bIsChg flag links these parts: edits set it, and loading or a successful save clears
''' it. Toggling the filter or closing the form reads it to offer a save first.
''' </summary>
Public Class FrmReceiptCategory
    ''' <summary>
    ''' True while the grid holds edits not yet written by regData.
    ''' </summary>
    Dim bIsChg As Boolean

    Private Sub FrmReceiptCategory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The group table is filled once here, while loadData refreshes only the category rows.
        Me.SelectReceiptGrpTableAdapter.Fill(Me.DsMstReceiptCategory.SelectReceiptGrp)
        loadData()

    End Sub

    ''' <summary>
    ''' Clears the table before refilling, so rows from the other filter state do not linger.
    ''' Clearing bIsChg afterwards also discards flags set by RowsAdded while the fill adds rows,
    ''' and any unsaved edits are forgotten.
    ''' </summary>
    Private Sub loadData()

        Me.DsMstReceiptCategory.Mst_ReceiptCategory.Clear()
        Me.Mst_ReceiptCategoryTableAdapter.FillByDelFlg(Me.DsMstReceiptCategory.Mst_ReceiptCategory, chkSearchDel.Checked)
        bIsChg = False

    End Sub

    Private Sub chkSearchDel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSearchDel.CheckedChanged

        ' Yes saves first and stays put if the save fails. Cancel keeps the current rows. Both set
        ' the box back. No reloads and drops the edits.
        If bIsChg = True Then
            Dim ret As MsgBoxResult
            ret = MsgBox("内容を変更しています。" & vbCrLf & vbCrLf & "表示変更前に変更内容を登録しますか？", MsgBoxStyle.YesNoCancel, "登録")
            If ret = MsgBoxResult.Yes Then
                If regData() = False Then
                    revertSearchDel()
                    Exit Sub
                End If
            ElseIf ret = MsgBoxResult.Cancel Then
                revertSearchDel()
                Exit Sub
            End If
        End If
        loadData()

    End Sub

    Private Sub revertSearchDel()

        ' The handler is detached meanwhile, so setting the box back neither prompts nor reloads.
        RemoveHandler chkSearchDel.CheckedChanged, AddressOf chkSearchDel_CheckedChanged
        ' CheckedChanged has already fired, so the box is flipped back to the state matching the
        ' rows on screen.
        chkSearchDel.Checked = Not chkSearchDel.Checked
        AddHandler chkSearchDel.CheckedChanged, AddressOf chkSearchDel_CheckedChanged

    End Sub

    ''' <summary>
    ''' Fills only the DBNull cells of the current row: an empty name, group code 1, not deleted,
    ''' and the registration time and host. Any fill counts as a change.
    ''' </summary>
    Private Sub grdReceiptCategory_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles grdReceiptCategory.RowsAdded

        If Not IsNothing(grdReceiptCategory.CurrentRow) Then
            If IsDBNull(grdReceiptCategory(grdReceiptCategory_ReceiptCategoryName.Index, grdReceiptCategory.CurrentRow.Index).Value) Then
                grdReceiptCategory(grdReceiptCategory_ReceiptCategoryName.Index, grdReceiptCategory.CurrentRow.Index).Value = ""
            End If
            If IsDBNull(grdReceiptCategory(grdReceiptCategory_ReceiptGrpCD.Index, grdReceiptCategory.CurrentRow.Index).Value) Then
                grdReceiptCategory(grdReceiptCategory_ReceiptGrpCD.Index, grdReceiptCategory.CurrentRow.Index).Value = 1
            End If
            If IsDBNull(grdReceiptCategory(grdReceiptCategory_DelFlg.Index, grdReceiptCategory.CurrentRow.Index).Value) Then
                grdReceiptCategory(grdReceiptCategory_DelFlg.Index, grdReceiptCategory.CurrentRow.Index).Value = False
            End If
            If IsDBNull(grdReceiptCategory(grdReceiptCategory_RegDate.Index, grdReceiptCategory.CurrentRow.Index).Value) Then
                grdReceiptCategory(grdReceiptCategory_RegDate.Index, grdReceiptCategory.CurrentRow.Index).Value = Now
            End If
            If IsDBNull(grdReceiptCategory(grdReceiptCategory_RegMachine.Index, grdReceiptCategory.CurrentRow.Index).Value) Then
                grdReceiptCategory(grdReceiptCategory_RegMachine.Index, grdReceiptCategory.CurrentRow.Index).Value = System.Net.Dns.GetHostName()
            End If
            bIsChg = True
        End If

    End Sub

    ''' <summary>
    ''' Checks only the delete-flag column. Setting the flag runs the usage count. A count above
    ''' zero shows a message, cancels validation so the cell stays in edit, and clears the delete
    ''' stamps. A count of zero stamps the time and host. Clearing the flag empties both stamps.
    ''' </summary>
    Private Sub grdReceiptCategory_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles grdReceiptCategory.CellValidating

        Dim receiptAdapter As New DsReceiptTableAdapters.ReceiptQueryAdapter()

        ' The placeholder new row has no saved code to count.
        If e.RowIndex = grdReceiptCategory.NewRowIndex Then
            Exit Sub
        End If

        If e.ColumnIndex = grdReceiptCategory_DelFlg.Index Then
            ' If the edited and committed values match, the flag was not toggled, so leaving the
            ' cell does not rerun the query.
            If grdReceiptCategory(e.ColumnIndex, e.RowIndex).EditedFormattedValue.Equals(grdReceiptCategory(e.ColumnIndex, e.RowIndex).FormattedValue) Then Exit Sub
            If grdReceiptCategory(e.ColumnIndex, e.RowIndex).EditedFormattedValue = True Then

                ' One query runs per check. For example, a count of 3 blocks the delete, while 0
                ' lets it through.
                Dim checkResult As Integer = receiptAdapter.getCountReceiptCategoryCD(grdReceiptCategory(grdReceiptCategory_ReceiptCategoryCD.Index, e.RowIndex).Value)

                If checkResult > 0 Then
                    MsgBox("入金区分 : 「" & grdReceiptCategory(grdReceiptCategory_ReceiptCategoryName.Index, e.RowIndex).Value & "」は入金情報で使われているため" _
                           & vbCrLf & vbCrLf & "削除できません。", MsgBoxStyle.OkOnly, "削除")
                    e.Cancel = True

                    grdReceiptCategory(grdReceiptCategory_DelDate.Index, grdReceiptCategory.CurrentRow.Index).Value = DBNull.Value
                    grdReceiptCategory(grdReceiptCategory_DelMachine.Index, grdReceiptCategory.CurrentRow.Index).Value = DBNull.Value
                Else
                    grdReceiptCategory(grdReceiptCategory_DelDate.Index, grdReceiptCategory.CurrentRow.Index).Value = Now
                    grdReceiptCategory(grdReceiptCategory_DelMachine.Index, grdReceiptCategory.CurrentRow.Index).Value = System.Net.Dns.GetHostName()
                End If
            Else
                grdReceiptCategory(grdReceiptCategory_DelDate.Index, grdReceiptCategory.CurrentRow.Index).Value = DBNull.Value
                grdReceiptCategory(grdReceiptCategory_DelMachine.Index, grdReceiptCategory.CurrentRow.Index).Value = DBNull.Value
            End If
        End If

    End Sub

    Private Sub grdReceiptCategory_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles grdReceiptCategory.CellBeginEdit

        setGrdImeMode()

    End Sub

    Private Sub grdReceiptCategory_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdReceiptCategory.CurrentCellChanged

        setGrdImeMode()

    End Sub

    ''' <summary>
    ''' Stamps the delete fields at the moment of the click, before validation runs. For example, a
    ''' click to True writes Now and the host. If CellValidating then finds the code in use, it sets
    ''' both back to DBNull.
    ''' </summary>
    Private Sub grdReceiptCategory_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdReceiptCategory.CellContentClick

        If e.ColumnIndex = grdReceiptCategory_DelFlg.Index Then
            If grdReceiptCategory(grdReceiptCategory_DelFlg.Index, grdReceiptCategory.CurrentRow.Index).EditedFormattedValue = True Then
                grdReceiptCategory(grdReceiptCategory_DelDate.Index, grdReceiptCategory.CurrentRow.Index).Value = Now
                grdReceiptCategory(grdReceiptCategory_DelMachine.Index, grdReceiptCategory.CurrentRow.Index).Value = System.Net.Dns.GetHostName()
            Else
                grdReceiptCategory(grdReceiptCategory_DelDate.Index, grdReceiptCategory.CurrentRow.Index).Value = DBNull.Value
                grdReceiptCategory(grdReceiptCategory_DelMachine.Index, grdReceiptCategory.CurrentRow.Index).Value = DBNull.Value
            End If
            bIsChg = True
        End If

    End Sub

    ''' <summary>
    ''' The name column gets Hiragana input and every other column has the IME disabled. Nothing
    ''' changes when there is no current cell. It runs both on entering a cell and on starting an
    ''' edit.
    ''' </summary>
    Private Sub setGrdImeMode()

        If Not IsNothing(grdReceiptCategory.CurrentCell) Then
            If grdReceiptCategory.CurrentCell.ColumnIndex = grdReceiptCategory_ReceiptCategoryName.Index Then
                grdReceiptCategory.ImeMode = Windows.Forms.ImeMode.Hiragana
            Else
                grdReceiptCategory.ImeMode = Windows.Forms.ImeMode.Disable
            End If
        End If

    End Sub

    Private Sub grdReceiptCategory_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdReceiptCategory.CellValueChanged

        ' The stamps written below raise this event again and are not edits themselves.
        If IsNothing(grdReceiptCategory.CurrentCell) OrElse e.ColumnIndex = grdReceiptCategory_ChgDate.Index OrElse e.ColumnIndex = grdReceiptCategory_ChgMachine.Index Then
            Exit Sub
        End If

        ' These writes raise CellValueChanged again, which the guard above stops.
        grdReceiptCategory(grdReceiptCategory_ChgDate.Index, grdReceiptCategory.CurrentRow.Index).Value = Now
        grdReceiptCategory(grdReceiptCategory_ChgMachine.Index, grdReceiptCategory.CurrentRow.Index).Value = System.Net.Dns.GetHostName()
        bIsChg = True

    End Sub

    ''' <summary>
    ''' Only the name, group and sort columns show a message. A data error in any other column shows
    ''' nothing.
    ''' </summary>
    Private Sub grdReceiptCategory_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles grdReceiptCategory.DataError

        If e.ColumnIndex = grdReceiptCategory_ReceiptCategoryName.Index Then
            MsgBox("入金区分名の値に誤りがあります。", MsgBoxStyle.OkOnly, "入金区分")
        ElseIf e.ColumnIndex = grdReceiptCategory_ReceiptGrpCD.Index Then
            MsgBox("入金グループの値に誤りがあります。", MsgBoxStyle.OkOnly, "入金グループ")
        ElseIf e.ColumnIndex = grdReceiptCategory_Sort.Index Then
            MsgBox("並び順の値に誤りがあります。", MsgBoxStyle.OkOnly, "並び順")
        End If

    End Sub

    Private Sub btnReg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReg.Click

        If MsgBox("変更を登録します。" & vbCrLf & "よろしいですか？", MsgBoxStyle.OkCancel, "登録") = MsgBoxResult.Ok Then
            ' The result is not used here, because regData shows its own success or failure
            ' message.
            regData()
        End If

    End Sub

    ''' <summary>
    ''' Update writes the table's added, changed and deleted rows. On success it clears bIsChg and
    ''' returns True. On an exception it shows the message and stack, returns False, and leaves
    ''' bIsChg set so later prompts still ask.
    ''' </summary>
    Private Function regData() As Boolean

        Try
            Me.Mst_ReceiptCategoryTableAdapter.Update(Me.DsMstReceiptCategory.Mst_ReceiptCategory)
            MsgBox("登録終了しました。", MsgBoxStyle.OkOnly, "登録")
            bIsChg = False
            Return True
        Catch ex As Exception
            MsgBox("変更に失敗しました" & vbCrLf & vbCrLf & ex.Message & vbCrLf & ex.StackTrace, MsgBoxStyle.OkOnly, "登録エラー")
            Return False
        End Try

    End Function

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Close()

    End Sub

    Private Sub FrmReceiptCategory_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' Moving focus off the grid ends any cell edit, so its validation and value events run
        ' before bIsChg is read.
        btnClose.Focus()
        If bIsChg = True Then
            Dim ret As MsgBoxResult
            ret = MsgBox("データが変更されています。" & vbCrLf & "登録しますか？", MsgBoxStyle.YesNoCancel, "登録")
            If ret = MsgBoxResult.Yes Then
                ' A failed save keeps the form open with the edits intact. Cancel does the same
                ' without saving, while No closes without saving.
                If regData() = False Then
                    e.Cancel = True
                    Exit Sub
                End If
            ElseIf ret = MsgBoxResult.Cancel Then
                e.Cancel = True
                Exit Sub
            End If
        End If

    End Sub

End Class
