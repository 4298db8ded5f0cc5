' Lists receipts from SQL Server in a grid, filtered by a receipt date range and part of a
' customer name, and opens a registration form to add or edit a receipt. On load the From date is
' set and the list is filled, and the search button fills it again. loadData clears the bound
' ReceiptView table and refills it using the SELECT text that getReceiptViewSql builds from the
' current text boxes, so the date Validating handlers must have normalised the dates before a
' search. Right-click selection and the context menu's Opening handler work together so that Copy
' acts on the clicked cells.
Imports System.Data.SqlClient
Imports System.ComponentModel

Public Class FrmReceiptView

#Region "フォームロード"
    ''' <summary>
    ''' 該当データ表示
    ''' </summary>
    Private Sub FrmReceiptView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The From date defaults to one month before today and To stays empty, so the first load
        ' shows only recent receipts with no upper bound.
        txtDateFrom.Text = Format(Now.Date.AddMonths(-1), "yyyy/MM/dd")
        loadData()
    End Sub
#End Region

#Region "検索条件"
    ''' <summary>
    '''日付を確認してフォーマット
    ''' </summary>
    Private Sub txtDateFrom_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDateFrom.Validating
        If txtDateFrom.Text.Length > 0 Then
            ' Cancelling the event keeps focus in the box until the text is either a valid date or
            ' empty; an empty box is accepted and drops this bound from the search.
            If Not modCalcTools.isDate(txtDateFrom.Text) Then
                MsgBox("日付型 yyyy/mm/dd で入力してください。", MsgBoxStyle.OkOnly, "日付範囲")
                e.Cancel = True
            Else
                ' This implicit String-to-Date conversion is only reached after isDate has
                ' accepted the text.
                Dim dateFrom As Date = txtDateFrom.Text
                ' Text with exactly one separator, which gives two parts, has a month and a day
                ' but no year, so the month and day are passed to getNearDate and its result
                ' replaces the text. Any other valid entry is rewritten as yyyy/MM/dd, so month 3
                ' and day 5 become "03" and "05".
                If txtDateFrom.Text.ToString.Split("/").Length = 2 _
                    Or txtDateFrom.Text.ToString.Split("-").Length = 2 _
                    Or txtDateFrom.Text.ToString.Split(".").Length = 2 Then
                    txtDateFrom.Text = modCalcTools.getNearDate(dateFrom.Month, dateFrom.Day)
                Else
                    txtDateFrom.Text = dateFrom.Year & "/" _
                                        & dateFrom.Month.ToString.PadLeft(2, "0") & "/" _
                                        & dateFrom.Day.ToString.PadLeft(2, "0")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    '''日付を確認してフォーマット
    ''' </summary>
    Private Sub txtDateTo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDateTo.Validating
        If txtDateTo.Text.Length > 0 Then
            If Not modCalcTools.isDate(txtDateTo.Text) Then
                MsgBox("日付型 yyyy/mm/dd で入力してください。", MsgBoxStyle.OkOnly, "日付範囲")
                e.Cancel = True
            Else
                ' This follows the same rules as txtDateFrom_Validating, so getReceiptViewSql can
                ' parse this text when it is not empty.
                Dim dateTo As Date = txtDateTo.Text
                If txtDateTo.Text.ToString.Split("/").Length = 2 _
                    Or txtDateTo.Text.ToString.Split("-").Length = 2 _
                    Or txtDateTo.Text.ToString.Split(".").Length = 2 Then
                    txtDateTo.Text = modCalcTools.getNearDate(dateTo.Month, dateTo.Day)
                Else
                    txtDateTo.Text = dateTo.Year & "/" _
                                        & dateTo.Month.ToString.PadLeft(2, "0") & "/" _
                                        & dateTo.Day.ToString.PadLeft(2, "0")
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' 再度検索する
    ''' </summary>
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        loadData()
    End Sub

#End Region

#Region "データの取込"
    Private Sub loadData()
        Dim objCon As SqlConnection
        Dim objDtAdp As SqlDataAdapter

        Dim strSql As String = ""
        Dim strTempSql As String = ""
        Dim strWhere As String = ""

        '接続を開く
        objCon = New SqlConnection(My.Settings.DBConnectionString)

        '一旦データをクリア
        Me.DsReceipt.ReceiptView.Clear()

        '検索SQL生成
        strSql = getReceiptViewSql()

        ' Fill opens the closed connection itself and closes it again when it finishes.
        objDtAdp = New SqlDataAdapter(strSql, objCon)
        'データテーブル作成
        objDtAdp.Fill(Me.DsReceipt.ReceiptView)

    End Sub

    ''' <summary>
    ''' 入金一覧の検索SQLを生成する
    ''' </summary>
    ''' <returns>入金一覧の検索SQL</returns>
    ''' <remarks></remarks>
    Friend Function getReceiptViewSql() As String
        Dim strTempSql As String = ""
        Dim strWhere As String = ""
        Dim strSort As String = ""
        '検索条件
        strWhere = " WHERE Tbl_Receipt.DelDate IS NULL" & vbNewLine
        '条件設定
        If txtDateFrom.Text.Trim.Length > 0 Then
            strWhere &= " AND"
            ' Style 111 reads the text as yyyy/mm/dd, which matches the format the Validating
            ' handler writes, and doubling single quotes keeps the value inside the SQL literal.
            strWhere &= " Tbl_Receipt.ReceiptDate >= CONVERT(DATETIME, '" & txtDateFrom.Text.Trim.Replace("'", "''") & "', 111)" & vbNewLine
        End If
        If txtDateTo.Text.Trim.Length > 0 Then
            strWhere &= " AND"
            ' The upper bound is the day after the To date and is exclusive, so a ReceiptDate on
            ' the To day that carries a time of day still matches. A To day D gives ReceiptDate <
            ' D+1 at 00:00.
            strWhere &= " Tbl_Receipt.ReceiptDate < CONVERT(DATETIME, '" _
                        & (Date.Parse(txtDateTo.Text)).AddDays(1).ToString("yyyy/MM/dd") & "', 111)" & vbNewLine
        End If
        If txtCustomer.Text.Trim.Length > 0 Then
            strWhere &= " AND"
            ' The % on both sides makes this a substring match. Because of the LEFT OUTER JOIN,
            ' receipts with no customer record have a null CustomerName and drop out whenever this
            ' filter is set.
            strWhere &= " Mst_Customer.CustomerName LIKE('%" & txtCustomer.Text.Trim.Replace("'", "''") & "%')" & vbNewLine
        End If

        ' Ordering by ReceiptNo after ReceiptDate gives receipts on the same date a fixed order.
        strSort = " ORDER BY Tbl_Receipt.ReceiptDate, Tbl_Receipt.ReceiptNo" & vbNewLine


        '入金クエリ
        strTempSql = "SELECT Tbl_Receipt.ReceiptNo, Tbl_Receipt.ReceiptDate, Tbl_Receipt.CustomerCD, " & vbNewLine _
                   & "  Mst_Customer.CustomerName, Tbl_Receipt.Deposit, Tbl_Receipt.Adjustment, " & vbNewLine _
                   & "  Tbl_Receipt.Amount, Tbl_Receipt.RegDate, Tbl_Receipt.RegMachine, " & vbNewLine _
                   & "  Tbl_Receipt.ChgDate, Tbl_Receipt.ChgMachine, Tbl_Receipt.DelDate, " & vbNewLine _
                   & "  Tbl_Receipt.DelMachine " & vbNewLine _
                   & " FROM Tbl_Receipt LEFT OUTER JOIN" & vbNewLine _
                   & "  Mst_Customer ON Tbl_Receipt.CustomerCD = Mst_Customer.CustomerCD" & vbNewLine _
                   & strWhere _
                   & vbNewLine _
                   & strSort _
                   & ";" & vbNewLine

        Return strTempSql
    End Function
#End Region

#Region "イベント"

    ''' <summary>
    ''' クリック
    ''' </summary>
    Private Sub grdReceipt_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdReceipt.CellContentClick
        ' Only the Edit column reacts to a single click, and a RowIndex of -1 is the header row.
        ' The ReceiptNo cell is converted to Integer and passed to the registration form to edit
        ' that receipt.
        If e.ColumnIndex = Me.grdReceipt_Edit.Index Then
            If e.RowIndex >= 0 Then
                Dim frmReg As FrmReceiptReg = New FrmReceiptReg(CInt(Me.grdReceipt.Item(Me.grdReceipt_ReceiptNo.Index, e.RowIndex).Value))
                ' The list is hidden while the modal dialog runs. The dialog is disposed
                ' explicitly because ShowDialog does not dispose the form when it closes.
                Me.Visible = False
                frmReg.ShowDialog()
                frmReg.Dispose()
                Me.Visible = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' ダブルクリック
    ''' </summary>
    Private Sub grdReceipt_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdReceipt.CellContentDoubleClick
        ' A double-click on content in any column opens the same edit path as the Edit button.
        If e.ColumnIndex >= 0 Then
            If e.RowIndex >= 0 Then
                Dim frmReg As FrmReceiptReg = New FrmReceiptReg(CInt(Me.grdReceipt.Item(Me.grdReceipt_ReceiptNo.Index, e.RowIndex).Value))
                Me.Visible = False
                frmReg.ShowDialog()
                frmReg.Dispose()
                Me.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' メニュー処理
    ''' </summary>
    Private Sub grdReceipt_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdReceipt.MouseDown
        '右クリック
        If e.Button = Windows.Forms.MouseButtons.Right Then
            'クリックされたセルを取得する
            Dim hti As DataGridView.HitTestInfo = Me.grdReceipt.HitTest(e.X, e.Y)
            ' Only hits on cells change the selection. Headers and empty space leave it as it is,
            ' and a cell that is already selected keeps a multi-cell selection intact for Copy.
            If hti.Type = DataGridViewHitTestType.Cell Then
                'セルが複数選択されていない場合
                If Not Me.grdReceipt(hti.ColumnIndex, hti.RowIndex).Selected Then
                    'すべて選択解除
                    Me.grdReceipt.ClearSelection()
                    'クリックされたセルを選択
                    Me.grdReceipt.CurrentCell = Me.grdReceipt(hti.ColumnIndex, hti.RowIndex)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' 開かせる前
    ''' </summary>
    Private Sub cmsReceipt_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmsReceipt.Opening
        'CurrentCell が無い場合は「コピー」を無効にする
        'Ｄｇｖからカレントセルがなくなるのは「列削除」と「行ソート」の後（行選択のみ）
        If IsNothing(Me.grdReceipt.CurrentCell) Then
            ' Copy is disabled when the grid has no current cell.
            Me.tsmCopy.Enabled = False
        Else
            Me.tsmCopy.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' 「コピー」メニュー
    ''' </summary>
    Private Sub tsmCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmCopy.Click
        ' GetClipboardContent uses the grid's current cell selection, which the right-click
        ' handler has just set.
        Clipboard.SetDataObject(Me.grdReceipt.GetClipboardContent())
    End Sub

    ''' <summary>
    ''' 新規登録ボタンが押された
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        ' The parameterless constructor opens the form for a new receipt rather than for an
        ' existing ReceiptNo.
        Dim frmReg As FrmReceiptReg = New FrmReceiptReg
        Me.Visible = False
        frmReg.ShowDialog()
        frmReg.Dispose()
        Me.Visible = True
    End Sub

    ''' <summary>
    ''' 閉じるボタンが押された
    ''' </summary>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
#End Region

End Class
