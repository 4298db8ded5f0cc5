Option Explicit On
Option Infer Off

Imports System.Data.SqlClient
Imports System.Net

''' <summary>
''' Edits the customers (and suppliers) in Mst_Customer. Rows cannot be removed in the grid;
''' deletion is the DelFlg check with its own time and machine stamp. 印刷 prints the customer list.
''' </summary>
Public Class FrmCustomer

#Region "変数定義"
    '<summary>変更されたかどうか</summary>
    Private bIsEdit As Boolean
#End Region

#Region "画面ロード"
    '<summary>画面ロード</summary>
    Private Sub FrmCustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        '得意先区分のリスト
        Me.CustomerGrp_SelectTableAdapter.Fill(Me.DsMstCustomerGrp.CustomerGrp_Select)
        '初期情報の取得
        loadData()
    End Sub
#End Region

#Region "データロード"

    ''' <summary>
    ''' データをロード. The adapter has no query by DelFlg, so the list is read with its own SELECT,
    ''' ordered like the adapter's queries.
    ''' </summary>
    Private Sub loadData()
        ' The adapter gets a connection of its own, which Fill opens and closes itself; the grid's
        ' table is emptied first, so each load replaces the whole list.
        Dim objAdapter As SqlDataAdapter
        Dim strSql As String

        Me.DsMstCustomer.Mst_Customer.Clear()

        ' Only rows whose DelFlg equals the search check box are read, so the grid shows either
        ' the live customers or the deleted ones, never both, ordered by the kana name.
        strSql = " SELECT          CustomerCD, CustomerName, CustomerNameKana, Honorific, ZipCD, Address, " & vbCrLf
        strSql += "                       Building, Tel, Fax, CustomerGrpCD, ClosingDate, CopyPrintFlg, DelFlg, RegDate, " & vbCrLf
        strSql += "                       RegMachine, ChgDate, ChgMachine, DelDate, DelMachine" & vbCrLf
        strSql += " FROM            Mst_Customer" & vbCrLf
        strSql += " WHERE           (DelFlg = @DelFlg)" & vbCrLf
        strSql += " ORDER BY     CustomerNameKana" & vbCrLf

        objAdapter = New SqlDataAdapter(strSql, New SqlConnection(My.Settings.DBConnectionString))
        ' The check box value goes in as a bit: when it is checked, deleted customers are listed.
        objAdapter.SelectCommand.Parameters.Add("@DelFlg", SqlDbType.Bit).Value = chkSearchDel.Checked
        objAdapter.Fill(Me.DsMstCustomer.Mst_Customer)

        ' Cleared after the fill, because RowsAdded can set the flag while the grid takes the rows.
        bIsEdit = False
    End Sub

    '<summary>削除の表示有無を変更した時</summary>
    Private Sub chkSearchDel_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSearchDel.CheckedChanged
        ' The reload below would throw away unsaved edits. Yes saves first and reloads only if the
        ' save worked. No reloads and drops the edits. Cancel, or a failed save, sets the box back
        ' and leaves the rows as they are.
        If bIsEdit Then
            '変更された場合
            '登録確認を表示
            Select Case MsgBox("データが変更されています。" & vbCrLf & "登録しますか？", MsgBoxStyle.YesNoCancel, "登録")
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
        loadData()
    End Sub

    '<summary>削除の表示有無を元に戻す</summary>
    Private Sub revertSearchDel()
        ' The handler is detached meanwhile, so setting the box back neither prompts nor reloads.
        RemoveHandler chkSearchDel.CheckedChanged, AddressOf chkSearchDel_CheckedChanged
        ' Flips the box back to the value it had before the click.
        chkSearchDel.Checked = Not chkSearchDel.Checked
        AddHandler chkSearchDel.CheckedChanged, AddressOf chkSearchDel_CheckedChanged
    End Sub

    '<summary> 行が追加された時 </summary>
    Private Sub grdCustomer_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles grdCustomer.RowsAdded
        Dim iRow As Integer
        ' When CurrentRow is Nothing, nothing is filled in. The defaults go to the row found
        ' through CurrentRow, not through e.RowIndex.
        If Not IsNothing(grdCustomer.CurrentRow) Then
            iRow = grdCustomer.CurrentRow.Index
            '未入力項目にデフォルト値 (the table script's defaults)
            For Each col As DataGridViewColumn In New DataGridViewColumn() {grdCustomer_CustomerName, grdCustomer_CustomerNameKana, _
                    grdCustomer_ZipCD, grdCustomer_Address, grdCustomer_Building, grdCustomer_Tel, grdCustomer_Fax}
                ' Only cells that are still DBNull are overwritten, so values already in the row
                ' stay.
                If IsDBNull(grdCustomer.Item(col.Index, iRow).Value) Then
                    grdCustomer.Item(col.Index, iRow).Value = ""
                End If
            Next
            If IsDBNull(grdCustomer.Item(grdCustomer_Honorific.Index, iRow).Value) Then
                ' Honorific defaults to 御中, ClosingDate to 31, both flags to False, and the
                ' registration stamp to the current time and this host's name.
                grdCustomer.Item(grdCustomer_Honorific.Index, iRow).Value = "御中"
            End If
            If IsDBNull(grdCustomer.Item(grdCustomer_ClosingDate.Index, iRow).Value) Then
                grdCustomer.Item(grdCustomer_ClosingDate.Index, iRow).Value = 31
            End If
            If IsDBNull(grdCustomer.Item(grdCustomer_CopyPrintFlg.Index, iRow).Value) Then
                grdCustomer.Item(grdCustomer_CopyPrintFlg.Index, iRow).Value = False
            End If
            If IsDBNull(grdCustomer.Item(grdCustomer_DelFlg.Index, iRow).Value) Then
                grdCustomer.Item(grdCustomer_DelFlg.Index, iRow).Value = False
            End If
            If IsDBNull(grdCustomer.Item(grdCustomer_RegDate.Index, iRow).Value) Then
                grdCustomer.Item(grdCustomer_RegDate.Index, iRow).Value = Now
            End If
            If IsDBNull(grdCustomer.Item(grdCustomer_RegMachine.Index, iRow).Value) Then
                grdCustomer.Item(grdCustomer_RegMachine.Index, iRow).Value = Dns.GetHostName()
            End If
            ' Marks the form as changed, so closing it or switching the list asks whether to
            ' register.
            bIsEdit = True
        End If
    End Sub

    '<summary> セル編集開始時 </summary>
    Private Sub grdCustomer_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles grdCustomer.CellBeginEdit
        ' Runs before editing starts, so the IME mode matches the column being typed in.
        setGrdImeMode()
    End Sub

    '<summary> アクティプなセルが変わった時 </summary>
    Private Sub grdCustomer_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdCustomer.CurrentCellChanged
        setGrdImeMode()
    End Sub

    '<summary> クリックイベント </summary>
    Private Sub grdCustomer_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdCustomer.CellContentClick
        If e.ColumnIndex = grdCustomer_DelFlg.Index Then
            '削除チェック変更の場合
            If grdCustomer.Item(grdCustomer_DelFlg.Index, grdCustomer.CurrentRow.Index).EditedFormattedValue = True Then
                grdCustomer.Item(grdCustomer_DelDate.Index, grdCustomer.CurrentRow.Index).Value = Now
                grdCustomer.Item(grdCustomer_DelMachine.Index, grdCustomer.CurrentRow.Index).Value = Dns.GetHostName()
            Else
                grdCustomer.Item(grdCustomer_DelDate.Index, grdCustomer.CurrentRow.Index).Value = DBNull.Value
                grdCustomer.Item(grdCustomer_DelMachine.Index, grdCustomer.CurrentRow.Index).Value = DBNull.Value
            End If
            bIsEdit = True
        End If
    End Sub

    '<summary> 入力検証時</summary>
    Private Sub grdCustomer_CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdCustomer.CellValidated
        ' New adapters and tables are made on each call, so the counts below hold only this
        ' customer's rows.
        Dim oTblEstimate As New DsEstimate.Tbl_EstimateDataTable
        Dim oTblEstimateTA As New DsEstimateTableAdapters.Tbl_EstimateTableAdapter
        Dim oTblSales As New DsSales.Tbl_SalesDataTable
        Dim oTblSalesTA As New DsSalesTableAdapters.Tbl_SalesTableAdapter
        Dim iCustomerCD As Integer
        '新行は処理しない
        If e.RowIndex = grdCustomer.NewRowIndex Then
            Exit Sub
        End If
        If e.ColumnIndex = grdCustomer_DelFlg.Index Then
            ' A customer still named on an estimate or a sales slip may not be marked deleted; the
            ' flag and the delete stamps are reverted.
            If grdCustomer.Item(e.ColumnIndex, e.RowIndex).Value = True Then
                iCustomerCD = CInt(grdCustomer.Item(grdCustomer_CustomerCD.Index, e.RowIndex).Value)
                oTblEstimateTA.FillByCustomerCD(oTblEstimate, iCustomerCD)
                oTblSalesTA.FillByCustomerCD(oTblSales, iCustomerCD)
                ' Any row in either table blocks the deletion; FillByCustomerCD reads only
                ' estimates and sales slips without a DelDate, so cancelled ones do not count.
                If oTblEstimate.Count + oTblSales.Count > 0 Then
                    MsgBox("得意先 : 「" & grdCustomer.Item(grdCustomer_CustomerName.Index, e.RowIndex).Value & "」" &
                           "は見積書、売上情報で使われているため" & vbCrLf & vbCrLf &
                           "削除できません。",
                           MsgBoxStyle.OkOnly, "削除")
                    ' The flag goes back to False and the stamps set by the click are cleared; the
                    ' stamps are located through CurrentRow, not e.RowIndex.
                    grdCustomer.Item(e.ColumnIndex, e.RowIndex).Value = False
                    grdCustomer.Item(grdCustomer_DelDate.Index, grdCustomer.CurrentRow.Index).Value = DBNull.Value
                    grdCustomer.Item(grdCustomer_DelMachine.Index, grdCustomer.CurrentRow.Index).Value = DBNull.Value
                End If
            End If
        End If
    End Sub

    '<summary>セル編集終了時</summary>
    Private Sub grdCustomer_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdCustomer.CellEndEdit
        ' Every ended edit stamps the change time and host on the current row and marks the form
        ' as changed, whether or not the value actually differs.
        grdCustomer.Item(grdCustomer_ChgDate.Index, grdCustomer.CurrentRow.Index).Value = Now
        grdCustomer.Item(grdCustomer_ChgMachine.Index, grdCustomer.CurrentRow.Index).Value = Dns.GetHostName()
        bIsEdit = True
    End Sub

    '<summary>入力エラー時</summary>
    Private Sub grdCustomer_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles grdCustomer.DataError
        ' Because this handler exists, the grid shows no default error dialog for any column; only
        ' ClosingDate errors get a message.
        If e.ColumnIndex = grdCustomer_ClosingDate.Index Then
            MsgBox("締日の値に誤りがあります。", MsgBoxStyle.OkOnly, "締日")
        End If
    End Sub

    ''' <summary>
    ''' Names, honorific, address and building are typed with the IME in Hiragana; every other
    ''' column has it disabled.
    ''' </summary>
    Private Sub setGrdImeMode()
        ' With no current cell, as in an empty grid, the IME mode is left as it was.
        If Not IsNothing(grdCustomer.CurrentCell) Then
            Select Case grdCustomer.CurrentCell.ColumnIndex
                Case grdCustomer_CustomerName.Index, grdCustomer_CustomerNameKana.Index, grdCustomer_Honorific.Index, _
                        grdCustomer_Address.Index, grdCustomer_Building.Index
                    grdCustomer.ImeMode = System.Windows.Forms.ImeMode.Hiragana
                Case Else
                    grdCustomer.ImeMode = System.Windows.Forms.ImeMode.Disable
            End Select
        End If
    End Sub

#End Region

#Region "得意先一覧印刷"
    '<summary> 印刷ボタン押下時 </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim dsRpt As New DsRptCustomer
        Dim daCustomer As New DsRptCustomerTableAdapters.Mst_CustomerTableAdapter
        Dim daCustomerGrp As New DsRptCustomerTableAdapters.Mst_CustomerGrpTableAdapter
        Dim frmPrev As FrmPreview

        ' The list is read by the report adapters rather than taken from the grid's table, so
        ' edits not yet registered are not printed; only groups with DelFlg False are loaded.
        daCustomer.Fill(dsRpt.Mst_Customer)
        daCustomerGrp.FillByDelFlg(dsRpt.Mst_CustomerGrp, False)

        frmPrev = New FrmPreview("得意先一覧", dsRpt)
        ' The form is hidden while the modal preview is open and shown again once the preview is
        ' disposed.
        Me.Visible = False
        frmPrev.ShowDialog()
        frmPrev.Dispose()
        Me.Visible = True
    End Sub
#End Region

#Region "データの登録"
    '<summary> 登録ボタン押下時 </summary>
    Private Sub btnReg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReg.Click
        If MsgBox("変更を登録します。" + vbCrLf + "よろしいですか？", MsgBoxStyle.OkCancel, "登録") = MsgBoxResult.Ok Then
            ' The result of regData is not used here; regData shows its own message in either
            ' case.
            regData()
        End If
    End Sub

    '''<summary>
    ''' 変更内容を登録する
    ''' </summary>
    Private Function regData() As Boolean
        Try
            '追加、修正された行のみテーブルから取り出す
            Me.Mst_CustomerTableAdapter.Update(Me.DsMstCustomer.Mst_Customer)

            MsgBox("登録終了しました。", MsgBoxStyle.OkOnly, "登録")
            ' Cleared only on success, so after a failed save the prompts still appear on closing
            ' and on switching the list.
            bIsEdit = False
            Return True
        Catch ex As Exception
            MsgBox("変更に失敗しました" & vbCrLf & vbCrLf & ex.Message & vbCrLf & ex.StackTrace,
            MsgBoxStyle.OkOnly, "登録エラー")
            ' Returning False lets the callers cancel the close or set the check box back.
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
    Private Sub FrmCustomer_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Moving focus off the grid ends a cell edit in progress before the check.
        btnClose.Focus()
        ' Yes closes the form only if the save works; No closes it and drops the edits; Cancel
        ' keeps it open.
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
