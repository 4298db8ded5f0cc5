''' <summary>
''' Edits a bank master table in a grid bound to a dataset table that a table adapter fills, with a
''' checkbox choosing whether rows flagged deleted are loaded. Grid events fill blank cells with
''' empty strings or defaults, stamp register, change and delete times and the host name, and switch
''' the IME per column. One flag, bIsEdit, records unsaved edits: grid handlers set it, and a reload
''' or a successful save clears it. Before the checkbox reloads the grid or the form closes, a
''' Yes/No/Cancel prompt lets the user save, discard or stay. Saving sends the whole table through
''' the adapter's Update.
''' </summary>
Public Class FrmBank
    ''' <summary>
    ''' True once a row is added, a cell edit ends or the delete checkbox is clicked; False after
    ''' loadData or a successful regData. Only the checkbox handler and FormClosing read it.
    ''' </summary>
    Private bIsEdit As Boolean

#Region " フォームLoad "
    Private Sub FrmBank_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The first fill follows the checkbox's state at design time.
        loadData()
    End Sub

    '-------------------------------------------------------------------------------
    '   データ読込み
    '-------------------------------------------------------------------------------
    Private Sub loadData()
        ' 初期化
        Me.DsMstBank.Mst_Bank.Clear()

        ' データ取得
        Mst_BankTableAdapter.FillByDelFlg(Me.DsMstBank.Mst_Bank, chkSearchDel.Checked)

        ' Cleared after the fill because the fresh rows match the database. Any flag set by
        ' RowsAdded while the fill binds rows is overwritten here.
        bIsEdit = False
    End Sub

    '-------------------------------------------------------------------------------
    '   削除済みを含むチェックボックス変更
    '-------------------------------------------------------------------------------
    Private Sub chkSearchDel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSearchDel.CheckedChanged
        ' Answering No falls through to the reload, which throws the edits away. After Cancel or a
        ' failed save, the grid is not reloaded and the box is set back.
        If bIsEdit Then
            ' The prompt appears only when bIsEdit is True; with no edits the handler goes
            ' straight to the reload.
            Select Case MsgBox("データが変更されています。" + ControlChars.CrLf + _
                                "登録しますか？", MsgBoxStyle.YesNoCancel, "登録")
                Case MsgBoxResult.Yes
                    If Not regData() Then
                        revertSearchDel()
                        Exit Sub
                    End If
                Case MsgBoxResult.Cancel
                    revertSearchDel()
                    Exit Sub
            End Select
        End If
        ' Reached with no edits, after a successful save, or after No.
        loadData()
    End Sub

    '-------------------------------------------------------------------------------
    '   削除済みを含むチェックボックスを戻す
    '-------------------------------------------------------------------------------
    Private Sub revertSearchDel()
        ' The handler is detached meanwhile, so setting the box back neither prompts nor reloads.
        RemoveHandler chkSearchDel.CheckedChanged, AddressOf chkSearchDel_CheckedChanged
        ' The handler runs after the box has already changed, so inverting Checked restores the
        ' value it had before the click.
        chkSearchDel.Checked = Not chkSearchDel.Checked
        AddHandler chkSearchDel.CheckedChanged, AddressOf chkSearchDel_CheckedChanged
    End Sub
#End Region

#Region " Grid内イベント "
    '-------------------------------------------------------------------------------
    '   Grid行追加
    '-------------------------------------------------------------------------------
    Private Sub grdBank_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles grdBank.RowsAdded
        ' Defaults go to the current row, not to the rows in e. With no current row nothing is
        ' filled and bIsEdit stays as it is.
        If Not IsNothing(grdBank.CurrentRow) Then
            ' Only cells still holding DBNull are overwritten, so existing values stay. The five
            ' text columns get "", the delete flag False, RegDate the local time and RegMachine
            ' the host name.
            If IsDBNull(grdBank.Item(grdBank_BankName.Index, grdBank.CurrentRow.Index).Value) Then
                grdBank.Item(grdBank_BankName.Index, grdBank.CurrentRow.Index).Value = ""
            End If
            If IsDBNull(grdBank.Item(grdBank_BranchName.Index, grdBank.CurrentRow.Index).Value) Then
                grdBank.Item(grdBank_BranchName.Index, grdBank.CurrentRow.Index).Value = ""
            End If
            If IsDBNull(grdBank.Item(grdBank_AccountType.Index, grdBank.CurrentRow.Index).Value) Then
                grdBank.Item(grdBank_AccountType.Index, grdBank.CurrentRow.Index).Value = ""
            End If
            If IsDBNull(grdBank.Item(grdBank_AccountNo.Index, grdBank.CurrentRow.Index).Value) Then
                grdBank.Item(grdBank_AccountNo.Index, grdBank.CurrentRow.Index).Value = ""
            End If
            If IsDBNull(grdBank.Item(grdBank_AccountName.Index, grdBank.CurrentRow.Index).Value) Then
                grdBank.Item(grdBank_AccountName.Index, grdBank.CurrentRow.Index).Value = ""
            End If
            If IsDBNull(grdBank.Item(grdBank_DelFlg.Index, grdBank.CurrentRow.Index).Value) Then
                grdBank.Item(grdBank_DelFlg.Index, grdBank.CurrentRow.Index).Value = False
            End If
            If IsDBNull(grdBank.Item(grdBank_RegDate.Index, grdBank.CurrentRow.Index).Value) Then
                grdBank.Item(grdBank_RegDate.Index, grdBank.CurrentRow.Index).Value = Now
            End If
            If IsDBNull(grdBank.Item(grdBank_RegMachine.Index, grdBank.CurrentRow.Index).Value) Then
                grdBank.Item(grdBank_RegMachine.Index, grdBank.CurrentRow.Index).Value = System.Net.Dns.GetHostName
            End If
            bIsEdit = True
        End If
    End Sub

    '-------------------------------------------------------------------------------
    '   セル編集前イベント
    '-------------------------------------------------------------------------------
    Private Sub grdBank_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles grdBank.CellBeginEdit
        ' IME mode is set both when an edit starts and when the current cell moves.
        setGrdImeMode()
    End Sub

    '-------------------------------------------------------------------------------
    '   現在のセル変更イベント
    '-------------------------------------------------------------------------------
    Private Sub grdBank_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdBank.CurrentCellChanged
        setGrdImeMode()
    End Sub

    '-------------------------------------------------------------------------------
    '   セルコンテンツクリック時イベント
    '-------------------------------------------------------------------------------
    Private Sub grdBank_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdBank.CellContentClick
        ' 削除チェックをチェックした場合、タイムスタンプを行ごとセット
        ' （CellValueChangedだと、選択した際チェックが反転してしまう為）
        If e.ColumnIndex = grdBank_DelFlg.Index Then
            ' EditedFormattedValue gives the checkbox state the click just made, before it is
            ' committed. Ticking it gives True, which takes the first branch.
            If grdBank.Item(grdBank_DelFlg.Index, grdBank.CurrentRow.Index).EditedFormattedValue = True Then
                ' A ticked row gets a delete time and host. Unticking sets both back to DBNull, so
                ' a restored row carries no delete stamp.
                grdBank.Item(grdBank_DelDate.Index, grdBank.CurrentRow.Index).Value = Now
                grdBank.Item(grdBank_DelMachine.Index, grdBank.CurrentRow.Index).Value = System.Net.Dns.GetHostName
            Else
                grdBank.Item(grdBank_DelDate.Index, grdBank.CurrentRow.Index).Value = DBNull.Value
                grdBank.Item(grdBank_DelMachine.Index, grdBank.CurrentRow.Index).Value = DBNull.Value
            End If
            bIsEdit = True
        End If
    End Sub

    '-------------------------------------------------------------------------------
    '   セル検証後イベント
    '-------------------------------------------------------------------------------
    Private Sub grdBank_CellValidated(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdBank.CellValidated
        ' 新規行追加行の場合、処理終了
        If e.RowIndex = grdBank.NewRowIndex Then
            ' The grid's placeholder row for new entries is skipped; its defaults come from the
            ' RowsAdded handler once it becomes a real row.
            Exit Sub
        End If

        ''''''''''''''''''''''''''' 初期値セット '''''''''''''''''''''''''''
        If e.ColumnIndex = grdBank_BankName.Index Then
            ' Only the column just validated is checked, and only the five text columns are
            ' handled. For example, leaving AccountNo as DBNull turns it into "", while the Sort
            ' column is left unchanged.
            If IsDBNull(grdBank.Item(grdBank_BankName.Index, e.RowIndex).Value) Then
                grdBank.Item(grdBank_BankName.Index, e.RowIndex).Value = ""
            End If
        ElseIf e.ColumnIndex = grdBank_BranchName.Index Then
            If IsDBNull(grdBank.Item(grdBank_BranchName.Index, e.RowIndex).Value) Then
                grdBank.Item(grdBank_BranchName.Index, e.RowIndex).Value = ""
            End If
        ElseIf e.ColumnIndex = grdBank_AccountType.Index Then
            If IsDBNull(grdBank.Item(grdBank_AccountType.Index, e.RowIndex).Value) Then
                grdBank.Item(grdBank_AccountType.Index, e.RowIndex).Value = ""
            End If
        ElseIf e.ColumnIndex = grdBank_AccountNo.Index Then
            If IsDBNull(grdBank.Item(grdBank_AccountNo.Index, e.RowIndex).Value) Then
                grdBank.Item(grdBank_AccountNo.Index, e.RowIndex).Value = ""
            End If
        ElseIf e.ColumnIndex = grdBank_AccountName.Index Then
            If IsDBNull(grdBank.Item(grdBank_AccountName.Index, e.RowIndex).Value) Then
                grdBank.Item(grdBank_AccountName.Index, e.RowIndex).Value = ""
            End If
        End If
        ''''''''''''''''''''''''''' 初期値セット '''''''''''''''''''''''''''
    End Sub

    '-------------------------------------------------------------------------------
    '   セル編集後イベント
    '-------------------------------------------------------------------------------
    Private Sub grdBank_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdBank.CellEndEdit
        ' タイムスタンプ作成
        grdBank.Item(grdBank_ChgDate.Index, grdBank.CurrentRow.Index).Value = Now
        ' The change stamp is written on every edit end, whether or not the value changed, and it
        ' marks the row as edited.
        grdBank.Item(grdBank_ChgMachine.Index, grdBank.CurrentRow.Index).Value = System.Net.Dns.GetHostName
        bIsEdit = True
    End Sub

    '-------------------------------------------------------------------------------
    '   セルエラー表示
    '-------------------------------------------------------------------------------
    Private Sub grdBank_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles grdBank.DataError
        ' A column-specific message is shown for the five text columns and the Sort column. Errors
        ' in any other column show nothing here.
        If e.ColumnIndex = grdBank_BankName.Index Then
            MsgBox("銀行名の値に誤りがあります。", , "銀行名")
        ElseIf e.ColumnIndex = grdBank_BranchName.Index Then
            MsgBox("支店の値に誤りがあります。", , "支店")
        ElseIf e.ColumnIndex = grdBank_AccountType.Index Then
            MsgBox("当座/普通の値に誤りがあります。", , "当座/普通")
        ElseIf e.ColumnIndex = grdBank_AccountNo.Index Then
            MsgBox("口座番号の値に誤りがあります。", , "口座番号")
        ElseIf e.ColumnIndex = grdBank_AccountName.Index Then
            MsgBox("口座名義の値に誤りがあります。", , "口座名義")
        ElseIf e.ColumnIndex = grdBank_Sort.Index Then
            MsgBox("並び順の値に誤りがあります。", , "並び順")
        End If
    End Sub

    '-------------------------------------------------------------------------------
    '   Grid ImeMode制御
    '-------------------------------------------------------------------------------
    Private Sub setGrdImeMode()
        ' With no current cell the IME mode stays as it was.
        If Not IsNothing(grdBank.CurrentCell) Then
            ' Japanese input is switched on for the two name columns, the account type and the
            ' account name. Every other column, account number and sort order included, has the
            ' IME disabled.
            If grdBank.CurrentCell.ColumnIndex = grdBank_BankName.Index _
                    OrElse grdBank.CurrentCell.ColumnIndex = grdBank_BranchName.Index _
                    OrElse grdBank.CurrentCell.ColumnIndex = grdBank_AccountType.Index _
                    OrElse grdBank.CurrentCell.ColumnIndex = grdBank_AccountName.Index Then
                grdBank.ImeMode = Windows.Forms.ImeMode.Hiragana
            Else
                grdBank.ImeMode = Windows.Forms.ImeMode.Disable
            End If
        End If
    End Sub
#End Region

#Region " ボタンクリック "
    '-------------------------------------------------------------------------------
    '   登録ボタン
    '-------------------------------------------------------------------------------
    Private Sub btnReg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReg.Click
        ' regData's result is not used here; it reports success or failure in its own message box.
        If MsgBox("変更を登録します。" + ControlChars.CrLf + _
                    "よろしいですか？", MsgBoxStyle.OkCancel, "登録") = MsgBoxResult.Ok Then
            regData()
        End If
    End Sub

    '-------------------------------------------------------------------------------
    '   データ更新
    '-------------------------------------------------------------------------------
    Private Function regData() As Boolean
        Try
            ' Update writes the table's added, changed and removed rows to the database. Rows
            ' flagged deleted stay in the table and are saved as ordinary updates.
            Mst_BankTableAdapter.Update(Me.DsMstBank.Mst_Bank)
            MsgBox("登録終了しました。", , "登録")
            bIsEdit = False
            Return True
        Catch ex As Exception
            ' On failure bIsEdit keeps its value, so later reloads and closing still prompt. The
            ' message includes the exception text and the stack trace.
            MsgBox("変更に失敗しました" + ControlChars.CrLf + ControlChars.CrLf + ex.Message + ControlChars.CrLf + ex.StackTrace, , "登録エラー")
            Return False
        End Try
    End Function

    '-------------------------------------------------------------------------------
    '   閉じるボタン
    '-------------------------------------------------------------------------------
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing goes through FormClosing, so unsaved edits are prompted for there.
        Me.Close()
    End Sub
#End Region

    Private Sub FrmBank_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Moving focus off the grid ends a cell edit still in progress, so its CellEndEdit can set
        ' bIsEdit before the check below.
        btnClose.Focus()
        If bIsEdit Then
            Select Case MsgBox("データが変更されています。" + ControlChars.CrLf + _
                                "登録しますか？", MsgBoxStyle.YesNoCancel, "登録")
                Case MsgBoxResult.Yes
                    If Not regData() Then
                        ' The form stays open when the save fails or Cancel is chosen. Choosing No
                        ' lets it close and drops the edits.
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
