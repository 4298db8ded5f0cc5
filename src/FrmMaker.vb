' A Windows Forms screen for searching and editing the maker master table in a grid bound to
' DsMstMaker.Mst_Maker. loadData runs the SELECT built by getMakerMstSql from the search boxes and
' the deleted checkbox, refills the table, and clears bIsEdit. Grid events fill in default and
' audit columns (registration, change and deletion time and host name) and set bIsEdit. regData
' sends the changes through Mst_MakerTableAdapter. Before a reload on search, or before the form
' closes, a set bIsEdit triggers a Yes/No/Cancel prompt; a failed save keeps the current grid.
Imports System.Data.SqlClient
Imports System.Net

Public Class FrmMaker

    ''' <summary>
    ''' 編集可否フラグ
    ''' </summary>
    ''' <remarks></remarks>
    Private bIsEdit As Boolean

    ''' <summary>
    ''' With empty text boxes and the deleted box unchecked, the first load shows every row with
    ''' DelFlg = 0.
    ''' </summary>
    Private Sub FrmMaker_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' データのロード
        Call loadData()

    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click

        ' データロード前に登録確認
        If bIsEdit = True Then
            ' Yes saves first and stops if saving fails, so the rows that failed are not wiped by
            ' the reload. No falls through and reloads, dropping the edits. Cancel keeps the grid
            ' as it is.
            Select Case MsgBox("データが変更されています。" & vbCrLf & "登録しますか？", MsgBoxStyle.YesNoCancel, "登録")
                Case MsgBoxResult.Yes
                    If regData() = False Then Exit Sub
                Case MsgBoxResult.Cancel
                    Exit Sub
            End Select
        End If

        ' データのロード
        Call loadData()

    End Sub

    ''' <summary>
    ''' Clears the table before Fill so results replace the old rows instead of merging with them,
    ''' which also discards unsaved edits. That is why callers prompt first. bIsEdit is reset after
    ''' Fill, so handlers that set it while rows load leave no pending-edit prompt.
    ''' </summary>
    Private Sub loadData()
        Dim objAdapter As SqlDataAdapter
        Dim objConnection As SqlConnection
        Dim strSql As String = ""

        ' データへのコネクション
        objConnection = New System.Data.SqlClient.SqlConnection(My.Settings.DBConnectionString)

        ' アダプターのクリア
        DsMstMaker.Mst_Maker.Clear()

        ' SQL文の取得
        strSql = getMakerMstSql()

        ' アダプターへの受け渡し
        objAdapter = New SqlDataAdapter(strSql, objConnection)

        ' データの取得
        objAdapter.Fill(DsMstMaker.Mst_Maker)

        ' 編集可否フラグを初期化
        bIsEdit = False

    End Sub

    ''' <summary>
    ''' メーカーマスターSELECT文（検索条件)取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>検索条件格納用関数</remarks>
    Friend Function getMakerMstSql() As String
        ' Each condition is added with " WHERE" if it is the first and " AND" otherwise, and ends
        ' with vbCrLf. For example, name "ab", empty kana and an unchecked box give " WHERE
        ' Mst_Maker.MakerName LIKE '%ab%'" then " AND Mst_Maker.DelFlg = 0".
        Dim strSql As String = ""
        Dim strWhere As String = ""

        strWhere = ""

        'メーカー名の検索条件セット
        If txtMakerName.Text.Trim.Length > 0 Then
            If strWhere.Length = 0 Then
                strWhere = " WHERE"
            Else
                strWhere = strWhere & " AND"
            End If
            ' Trimmed text is matched anywhere in the name. Single quotes are doubled so the value
            ' stays one SQL string literal.
            strWhere = strWhere & " Mst_Maker.MakerName LIKE '%" & txtMakerName.Text.Trim.Replace("'", "''") & "%'" & vbCrLf
        End If

        'メーカー名かなの検索条件セット
        If txtMakerNameKana.Text.Trim.Length > 0 Then
            If strWhere.Length = 0 Then
                strWhere = " WHERE"
            Else
                strWhere = strWhere & " AND"
            End If
            strWhere = strWhere & " Mst_Maker.MakerNameKana LIKE '%" & txtMakerNameKana.Text.Trim.Replace("'", "''") & "%'" & vbCrLf
        End If

        '削除済の検索条件セット
        If strWhere.Length = 0 Then
            strWhere = " WHERE"
        Else
            strWhere = strWhere & " AND"
        End If
        If chkSearchDel.Checked = False Then
            strWhere = strWhere & " Mst_Maker.DelFlg = 0" & vbCrLf
        Else
            strWhere = strWhere & " Mst_Maker.DelFlg = 1" & vbCrLf
        End If

        'SQL文生成
        strSql = " SELECT          MakerCD, MakerName, MakerNameKana, Sort, DelFlg, RegDate, RegMachine, " & vbCrLf
        strSql += "                       ChgDate, ChgMachine, DelDate, DelMachine" & vbCrLf
        strSql += " FROM            Mst_Maker" & vbCrLf
        ' strWhere already begins with a space and ends with a line break, so it joins the FROM
        ' and ORDER BY parts directly.
        strSql += strWhere
        strSql += " ORDER BY     MakerNameKana" & vbCrLf

        Return strSql

    End Function

    ''' <summary>
    ''' Runs when a cell loses focus after validation. If a delete flag has just been set to True,
    ''' the maker code is looked up in sales details, estimate details and the product master. Any
    ''' match undoes the flag and the deletion stamps set by CellContentClick.
    ''' </summary>
    Private Sub grdMaker_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdMaker.CellValidated

        Dim dtlSales As New DsSales.Tbl_SalesDetailDataTable
        Dim dtaSales As New DsSalesTableAdapters.Tbl_SalesDetailTableAdapter
        Dim dtlEstimate As New DsEstimate.Tbl_EstimateDetailDataTable
        Dim dtaEstimate As New DsEstimateTableAdapters.Tbl_EstimateDetailTableAdapter
        Dim dtlProduct As New DsMstProduct.Mst_ProductDataTable
        Dim dtaProduct As New DsMstProductTableAdapters.Mst_ProductTableAdapter
        Dim intMakerCD As Integer

        ' 新規行の場合は処理なし
        If e.RowIndex = grdMaker.NewRowIndex Then

            ' 処理なし

            ' 削除の場合
        ElseIf e.ColumnIndex = grdMaker_DelFlg.Index AndAlso grdMaker.Item(e.ColumnIndex, e.RowIndex).Value = True Then

            ' 売上情報、見積書詳細、商品マスターから使われているかどうか
            intMakerCD = grdMaker.Item(grdMaker_MakerCD.Index, e.RowIndex).Value
            ' Each FillByMakerCD loads the rows for intMakerCD into a local table, and only their
            ' counts are used.
            dtaSales.FillByMakerCD(dtlSales, intMakerCD)
            dtaEstimate.FillByMakerCD(dtlEstimate, intMakerCD)
            dtaProduct.FillByMakerCD(dtlProduct, intMakerCD)

            ' For example, 0 sales rows, 2 estimate rows and 0 product rows sum to 2, which blocks
            ' the delete.
            If dtlSales.Count + dtlEstimate.Count + dtlProduct.Count > 0 Then

                ' 使われている場合、エラーメッセージを表示して削除フラグをはずす
                MsgBox("メーカー : 「" & grdMaker.Item(grdMaker_MakerName.Index, e.RowIndex).Value & _
                     "」は見積書、売上情報、商品マスタで使われているため" & vbCrLf & vbCrLf & _
                     "削除できません。", MsgBoxStyle.OkOnly, "削除")

                grdMaker.Item(e.ColumnIndex, e.RowIndex).Value = False
                grdMaker.Item(grdMaker_DelDate.Index, grdMaker.CurrentRow.Index).Value = DBNull.Value
                grdMaker.Item(grdMaker_DelMachine.Index, grdMaker.CurrentRow.Index).Value = DBNull.Value

            End If

        End If

    End Sub

    ''' <summary>
    ''' Fills blanks in the current row: names become empty strings, DelFlg becomes False, and
    ''' RegDate and RegMachine become now and this host name. Values that already exist are kept.
    ''' </summary>
    Private Sub grdMaker_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles grdMaker.RowsAdded

        If IsNothing(grdMaker.CurrentRow) = False Then

            If IsDBNull(grdMaker.Item(grdMaker_MakerName.Index, grdMaker.CurrentRow.Index).Value) = True Then
                grdMaker.Item(grdMaker_MakerName.Index, grdMaker.CurrentRow.Index).Value = ""
            End If

            If IsDBNull(grdMaker.Item(grdMaker_MakerNameKana.Index, grdMaker.CurrentRow.Index).Value) = True Then
                grdMaker.Item(grdMaker_MakerNameKana.Index, grdMaker.CurrentRow.Index).Value = ""
            End If

            If IsDBNull(grdMaker.Item(grdMaker_DelFlg.Index, grdMaker.CurrentRow.Index).Value) = True Then
                grdMaker.Item(grdMaker_DelFlg.Index, grdMaker.CurrentRow.Index).Value = False
            End If

            If IsDBNull(grdMaker.Item(grdMaker_RegDate.Index, grdMaker.CurrentRow.Index).Value) = True Then
                grdMaker.Item(grdMaker_RegDate.Index, grdMaker.CurrentRow.Index).Value = Now
            End If

            If IsDBNull(grdMaker.Item(grdMaker_RegMachine.Index, grdMaker.CurrentRow.Index).Value) = True Then
                grdMaker.Item(grdMaker_RegMachine.Index, grdMaker.CurrentRow.Index).Value = Dns.GetHostName
            End If

            ' 編集可に設定
            bIsEdit = True

        End If

    End Sub

    ''' <summary>
    ''' Runs together with CurrentCellChanged so the IME state matches the column both on entering a
    ''' cell and on starting to type.
    ''' </summary>
    Private Sub grdMaker_CellBeginEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles grdMaker.CellBeginEdit

        ' IMEモードの設定
        Call setGrdImeMode()

    End Sub

    Private Sub grdMaker_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdMaker.CurrentCellChanged

        ' IMEモードの設定
        Call setGrdImeMode()

    End Sub

    ''' <summary>
    ''' Uses EditedFormattedValue because a clicked checkbox has not committed its Value yet.
    ''' Checking stamps DelDate and DelMachine, and unchecking clears them.
    ''' </summary>
    Private Sub grdMaker_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdMaker.CellContentClick

        '  削除フラグをクリックした場合
        If e.ColumnIndex = grdMaker_DelFlg.Index Then

            ' 削除チェック入れたときは操作者と操作日時をセット
            If grdMaker.Item(grdMaker_DelFlg.Index, grdMaker.CurrentRow.Index).EditedFormattedValue = True Then
                grdMaker.Item(grdMaker_DelDate.Index, grdMaker.CurrentRow.Index).Value = Now
                grdMaker.Item(grdMaker_DelMachine.Index, grdMaker.CurrentRow.Index).Value = Dns.GetHostName
            Else
                grdMaker.Item(grdMaker_DelDate.Index, grdMaker.CurrentRow.Index).Value = DBNull.Value
                grdMaker.Item(grdMaker_DelMachine.Index, grdMaker.CurrentRow.Index).Value = DBNull.Value
            End If

            ' 編集可に設定
            bIsEdit = True

        End If

    End Sub

    ''' <summary>
    ''' Every finished edit stamps ChgDate and ChgMachine, even if the value did not change.
    ''' </summary>
    Private Sub grdMaker_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdMaker.CellEndEdit

        ' 操作者と操作日時をセット
        grdMaker.Item(grdMaker_ChgDate.Index, grdMaker.CurrentRow.Index).Value = Now
        grdMaker.Item(grdMaker_ChgMachine.Index, grdMaker.CurrentRow.Index).Value = Dns.GetHostName

        ' 編集可に設定
        bIsEdit = True

    End Sub

    ''' <summary>
    ''' Shows a message only for the name, kana and sort columns. Errors in other columns get no
    ''' message here.
    ''' </summary>
    Private Sub grdMaker_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles grdMaker.DataError

        If e.ColumnIndex = grdMaker_MakerName.Index Then
            MsgBox("メーカーの値に誤りがあります。", , "メーカー")
        ElseIf e.ColumnIndex = grdMaker_MakerNameKana.Index Then
            MsgBox("メーカー かなの値に誤りがあります。", , "メーカー かな")
        ElseIf e.ColumnIndex = grdMaker_Sort.Index Then
            MsgBox("並び順の値に誤りがあります。", , "並び順")
        End If

    End Sub

    ''' <summary>
    ''' The two name columns get Hiragana input and every other column has the IME disabled. Nothing
    ''' changes when there is no current cell.
    ''' </summary>
    Private Sub setGrdImeMode()

        If IsNothing(grdMaker.CurrentCell) = False Then

            If grdMaker.CurrentCell.ColumnIndex = grdMaker_MakerName.Index Then
                grdMaker.ImeMode = ImeMode.Hiragana
            ElseIf grdMaker.CurrentCell.ColumnIndex = grdMaker_MakerNameKana.Index Then
                grdMaker.ImeMode = ImeMode.Hiragana
            Else
                grdMaker.ImeMode = ImeMode.Disable
            End If

        End If

    End Sub

    ''' <summary>
    ''' The result of regData is not needed here, because a failed save keeps bIsEdit True and the
    ''' grid unchanged.
    ''' </summary>
    Private Sub btnReg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReg.Click

        If MsgBox("変更を登録します。" & vbCrLf & "よろしいですか？", MsgBoxStyle.OkCancel, "登録") = MsgBoxResult.Ok Then
            Call regData()
        End If

    End Sub

    ''' <summary>
    ''' Update writes each row according to its RowState as an insert, update or delete. It returns
    ''' True on success, and callers use False to cancel a reload or a close. On failure the message
    ''' and stack trace are shown and bIsEdit stays True.
    ''' </summary>
    Private Function regData() As Boolean

        ' データの更新
        Try
            Me.Mst_MakerTableAdapter.Update(Me.DsMstMaker.Mst_Maker)
            MsgBox("登録終了しました。", , "登録")
            bIsEdit = False

            Return True

        Catch ex As Exception
            MsgBox("変更に失敗しました" & vbCrLf & vbCrLf & ex.Message & vbCrLf & ex.StackTrace, , "登録エラー")

            Return False
        End Try

    End Function

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Close raises FormClosing, where the unsaved-changes prompt is shown.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Moving focus to the close button takes it off the grid, so a cell still being edited is
    ''' ended before bIsEdit is checked.
    ''' </summary>
    Private Sub FrmMaker_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        ' 閉じるボタンにフォーカスをセット
        btnClose.Focus()

        If bIsEdit = True Then
            ' Yes cancels the close if the save fails, No closes and discards the edits, and
            ' Cancel keeps the form open.
            Select Case MsgBox("データが変更されています。" & vbCrLf & "登録しますか？", MsgBoxStyle.YesNoCancel, "登録")
                Case MsgBoxResult.Yes
                    If regData() = False Then
                        e.Cancel = True
                    End If
                Case MsgBoxResult.Cancel
                    e.Cancel = True
            End Select
        End If

    End Sub
End Class
