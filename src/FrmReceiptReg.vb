' Runs a single Windows Forms screen for entering, editing, browsing and deleting one payment
' receipt, which has a header row in Tbl_Receipt and line rows in Tbl_ReceiptDetail shown in
' grdReceipt. The screen works in one of two modes held in iEditMode: add mode with iReceiptNo 0,
' or edit mode for the receipt numbered iReceiptNo. FrmReceiptReg_Load loads the receipt-category
' list first, then either clears the screen or loads the receipt, and the previous/next handlers
' reuse Load after switching iReceiptNo. Grid and text events keep default values, totals and the
' bChgFlg change flag up to date. Saving (regData) writes header and details inside one
' transaction, and closing or paging asks to save first whenever bChgFlg is set.
Imports System.Net

Imports solnetor.modCalcTools

Public Class FrmReceiptReg

#Region "変数定義"

    ' 文書NO
    Private iReceiptNo As Integer
    ' 1: 新規 2: 更新
    Private iEditMode As Integer

    ''' <summary>
    ''' Values for iEditMode; every mode switch (constructors, clear, previous/next) uses these, and
    ''' Load, regData and setJumpDocumentButton branch on them.
    ''' </summary>
    Private Const MODE_ADD As Integer = 1
    Private Const MODE_EDIT As Integer = 2

    ' 変更フラグ
    Private bChgFlg As Boolean

#End Region

#Region "プロシージャ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        iReceiptNo = 0
        ' Add mode starts with receipt number 0 and no loaded header; Load then clears the screen.
        iEditMode = MODE_ADD

    End Sub

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <param name="liReceiptNo">伝票番号</param>
    Public Sub New(ByVal liReceiptNo As Integer)

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        iReceiptNo = liReceiptNo
        ' Edit mode for an existing receipt; Load reads that receipt by number, and if none is
        ' found loadData closes the form.
        iEditMode = MODE_EDIT

    End Sub

    ''' <summary>
    ''' Load処理
    ''' </summary>
    Private Sub FrmReceiptReg_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Also reached directly from the previous/next handlers with Nothing arguments, so it must
        ' not use sender or e.
        Dim da As solnetor.DsMstReceiptCategoryTableAdapters.SelectReceiptCategoryTableAdapter

        da = New solnetor.DsMstReceiptCategoryTableAdapters.SelectReceiptCategoryTableAdapter
        ' The category list must be filled before any grid row gets defaults, because
        ' grdReceipt_RowsAdded and insertRow take SelectReceiptCategory(0) as the default category
        ' and would fail on an empty list.
        da.Fill(DsMstReceiptCategory.SelectReceiptCategory)


        If iEditMode = MODE_ADD Then
            'クリア
            Call clear()
        Else
            'データあり
            Call loadData()
            ' Delete is only offered once a stored receipt is shown; clear turns it off again.
            btnDel.Enabled = True
            ' Run after loadData so both the receipt date and the customer code are filled, which
            ' lets the remaining balance line be shown too.
            Call showTotalAmount()
        End If

    End Sub

    ''' <summary>
    ''' データクリア
    ''' </summary>
    Private Sub clear()

        '編集モードセット
        iEditMode = MODE_ADD

        '伝票番号クリア
        iReceiptNo = 0

        '文書NOクリア
        txtReceiptNo.Text = ""

        '入金日クリア
        dtpReceiptDate.Value = Now.Date
        ' Setting the picker above raises its ValueChanged handler, which writes the date text;
        ' this line then empties that text so a new receipt starts with no date.
        txtReceiptDate.Text = ""

        '得意先クリア
        txtCustomerCD.Text = ""
        txtCustomerName.Text = ""

        '入金詳細クリア
        DsReceipt.Tbl_Receipt.Clear()
        ' Clearing the bound tables also empties the grid, leaving only its blank entry row.
        DsReceipt.Tbl_ReceiptDetail.Clear()

        '発生履歴クリア
        DsDemand.DemandHistory.Clear()

        '合計値クリア
        Call showTotalAmount()

        '削除ボタン不活性
        btnDel.Enabled = False

        'フォーカス
        txtReceiptDate.Select()

        '次伝票／前伝票ボタン活性／不活性設定
        setJumpDocumentButton()

        ' The text and picker changes above fire handlers that set the change flag, so it is reset
        ' last; moving this line earlier would leave a freshly cleared screen marked as changed.
        bChgFlg = False

    End Sub

    ''' <summary>
    ''' 閉じる
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsmClose_Click(sender As Object, e As EventArgs) Handles tsmClose.Click
        ' Closing goes through FrmReceiptReg_FormClosing, which may still ask to save or cancel
        ' the close.
        Me.Close()
    End Sub

    ''' <summary>
    ''' 入金区分
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tsmReceiptCategory_Click(sender As Object, e As EventArgs) Handles tsmReceiptCategory.Click

        Dim dlg As FrmReceiptCategory
        Dim da As solnetor.DsMstReceiptCategoryTableAdapters.SelectReceiptCategoryTableAdapter

        dlg = New FrmReceiptCategory
        da = New solnetor.DsMstReceiptCategoryTableAdapters.SelectReceiptCategoryTableAdapter

        ' The form is hidden while the category maintenance dialog is open and shown again once it
        ' closes.
        Me.Visible = False
        dlg.ShowDialog()
        dlg.Dispose()
        Me.Visible = True

        DsMstReceiptCategory.SelectReceiptCategory.Clear()
        ' Reloads the category list after the dialog, so defaults and the grid category column
        ' reflect any edits made there.
        da.Fill(DsMstReceiptCategory.SelectReceiptCategory)

    End Sub

    ''' <summary>
    ''' 入金情報の読み込み
    ''' </summary>
    Private Sub loadData()

        ' Loads the header and details of iReceiptNo into DsReceipt, and the grid follows the
        ' detail table.
        Dim da As solnetor.DsReceiptTableAdapters.Tbl_ReceiptTableAdapter
        Dim dad As solnetor.DsReceiptTableAdapters.Tbl_ReceiptDetailTableAdapter

        da = New solnetor.DsReceiptTableAdapters.Tbl_ReceiptTableAdapter
        dad = New solnetor.DsReceiptTableAdapters.Tbl_ReceiptDetailTableAdapter

        DsReceipt.Tbl_Receipt.Clear()

        da.FillByReceiptNo(DsReceipt.Tbl_Receipt, iReceiptNo)

        If DsReceipt.Tbl_Receipt.Count = 0 Then
            ' No header for this number: the form is closed, but FrmReceiptReg_Load still runs its
            ' remaining lines after this returns.
            MsgBox("入金情報が見つかりません。", MsgBoxStyle.OkOnly, "入金情報")
            Me.Close()
            Exit Sub
        End If

        ' 文書NO
        txtReceiptNo.Text = CStr(iReceiptNo)

        ' 入金日
        txtReceiptDate.Text = DsReceipt.Tbl_Receipt(0).ReceiptDate.ToString("yyyy/MM/dd")

        ' Setting the picker raises its ValueChanged handler, which rewrites the same date text
        ' and sets the change flag; the flag is reset at the end of this method.
        dtpReceiptDate.Value = DsReceipt.Tbl_Receipt(0).ReceiptDate.Date

        DsReceipt.Tbl_ReceiptDetail.Clear()
        ' Details are filled only after the header is known to exist.
        dad.FillByReceiptNo(DsReceipt.Tbl_ReceiptDetail, iReceiptNo)

        ' 得意先情報を表示
        Call showCustomerInfo(CStr(DsReceipt.Tbl_Receipt(0).CustomerCD))

        '次伝票／前伝票ボタン活性／不活性設定
        setJumpDocumentButton()

        ' Reset last because the text and picker updates above, and showCustomerInfo, fire
        ' handlers that mark the form as changed.
        bChgFlg = False

    End Sub

#Region "得意先"

    ''' <summary>
    ''' 検索処理
    ''' </summary>
    Private Sub btnSearch_Click(sender As Object, e As EventArgs) Handles btnSearch.Click

        ' Customer lookup dialog; on OK its sSelectedValue is treated as the customer code.
        Dim dlg As FrmCustomerGuide

        dlg = New FrmCustomerGuide

        ' The form stays hidden only while the modal dialog is open.
        Me.Visible = False
        dlg.ShowDialog()
        Me.Visible = True

        ' OKボタン選択時には選択値を表示
        If dlg.DialogResult = Windows.Forms.DialogResult.OK Then
            ' Only an OK result updates the customer and marks the receipt as changed; any other
            ' result leaves the screen untouched.
            Call showCustomerInfo(dlg.sSelectedValue)
            bChgFlg = True
        End If
        ' Disposed after its selected value has been read.
        dlg.Dispose()

    End Sub

    ''' <summary>
    ''' 得意先情報表示
    ''' </summary>
    ''' <param name="sCustomerCD">得意先CD</param>
    Private Sub showCustomerInfo(ByVal sCustomerCD As String)

        ' Shows one customer's code and name and refills the demand history grid source for that
        ' customer.
        Dim customerTA As solnetor.DsMstCustomerTableAdapters.Mst_CustomerTableAdapter
        Dim demandHistoryTA As solnetor.DsDemandTableAdapters.DemandHistoryTableAdapter
        Dim dtCustomer As DsMstCustomer.Mst_CustomerDataTable

        dtCustomer = New DsMstCustomer.Mst_CustomerDataTable
        customerTA = New solnetor.DsMstCustomerTableAdapters.Mst_CustomerTableAdapter
        ' The code string is converted to Integer, so a non-numeric code throws here before
        ' anything on the screen is cleared.
        customerTA.FillByCustomerCD(dtCustomer, CType(sCustomerCD, Integer))

        txtCustomerCD.Text = ""
        txtCustomerName.Text = ""
        ' Customer fields and history are emptied before the result is checked, so a code that is
        ' not found leaves the customer blank rather than showing the previous one.
        DsDemand.DemandHistory.Clear()

        If dtCustomer.Count = 0 Then
            MsgBox("得意先情報が取得できません。" & vbCrLf & _
                   "得意先コード: " & sCustomerCD & "が削除された可能性があります。" & vbCrLf & _
                   vbCrLf & _
                   "得意先を再度指定してください。", MsgBoxStyle.OkOnly, "得意先情報取得")
        Else
            txtCustomerCD.Text = CStr(dtCustomer(0).CustomerCD)
            txtCustomerName.Text = dtCustomer(0).CustomerName
            demandHistoryTA = New solnetor.DsDemandTableAdapters.DemandHistoryTableAdapter
            ' History is limited to entries from one year before today's date onward, passed as a
            ' date with no time part.
            demandHistoryTA.FillByCustomerCD(DsDemand.DemandHistory, dtCustomer(0).CustomerCD, Now.AddYears(-1).Date)

        End If

    End Sub

#End Region

#Region "入金情報"

    ''' <summary>
    ''' 行登録時のイベント
    ''' </summary>
    Private Sub grdReceipt_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles grdReceipt.RowsAdded

        '行がないときは何もしない
        If IsNothing(grdReceipt.CurrentRow) = True Then
            ' Defaults are written to row e.RowIndex - 1, the row that was just committed above
            ' the new blank entry row; with no current row there is nothing to fill.
            Exit Sub
        End If

        '文書NO設定
        If (IsDBNull(grdReceipt(grdReceipt_ReceiptNo.Index, e.RowIndex - 1).Value) = True) OrElse _
           (IsNothing(grdReceipt(grdReceipt_ReceiptNo.Index, e.RowIndex - 1).Value) = True) Then
            ' A committed row with no receipt number takes the form's current number, which is 0
            ' in add mode; regData later replaces it with the real number.
            grdReceipt(grdReceipt_ReceiptNo.Index, e.RowIndex - 1).Value = iReceiptNo
        End If

        '文書行番号設定
        If (IsDBNull(grdReceipt(grdReceipt_DetailNo.Index, e.RowIndex - 1).Value) = True) OrElse _
           (IsNothing(grdReceipt(grdReceipt_DetailNo.Index, e.RowIndex - 1).Value) = True) Then
            ' Line numbers continue from the row above: with rows numbered 1 and 2, a row
            ' committed at index 2 gets 2 + 1 = 3, and the first row always gets 1.
            If e.RowIndex - 1 = 0 Then
                grdReceipt(grdReceipt_DetailNo.Index, e.RowIndex - 1).Value = 1
            Else
                ' Relies on the row above already having a number, which holds because every
                ' committed row passes through this handler.
                grdReceipt(grdReceipt_DetailNo.Index, e.RowIndex - 1).Value = grdReceipt(grdReceipt_DetailNo.Index, e.RowIndex - 2).Value + 1
            End If
        End If

        '入金区分がナル場合、初期値設定
        If (IsDBNull(grdReceipt(grdReceipt_ReceiptCategoryCD.Index, e.RowIndex - 1).Value) = True) OrElse _
           (IsNothing(grdReceipt(grdReceipt_ReceiptCategoryCD.Index, e.RowIndex - 1).Value) = True) Then
            ' Uses the first entry of the category list as the default category, so that list must
            ' not be empty.
            grdReceipt(grdReceipt_ReceiptCategoryCD.Index, e.RowIndex - 1).Value = DsMstReceiptCategory.SelectReceiptCategory(0).ReceiptCategoryCD
        End If

        '金額がナル場合、初期値設定
        If (IsDBNull(grdReceipt(grdReceipt_Amount.Index, e.RowIndex - 1).Value) = True) OrElse _
           (IsNothing(grdReceipt(grdReceipt_Amount.Index, e.RowIndex - 1).Value) = True) Then
            ' Amount defaults to 0 so the total and per-group sums can add every committed row.
            grdReceipt(grdReceipt_Amount.Index, e.RowIndex - 1).Value = 0
        End If

        '備考がナル場合、初期値設定
        If (IsDBNull(grdReceipt(grdReceipt_Note.Index, e.RowIndex - 1).Value) = True) OrElse _
           (IsNothing(grdReceipt(grdReceipt_Note.Index, e.RowIndex - 1).Value) = True) Then
            grdReceipt(grdReceipt_Note.Index, e.RowIndex - 1).Value = ""
        End If

        '登録日がナル場合、初期値設定
        If (IsDBNull(grdReceipt(grdReceipt_RegDate.Index, e.RowIndex - 1).Value) = True) OrElse _
           (IsNothing(grdReceipt(grdReceipt_RegDate.Index, e.RowIndex - 1).Value) = True) Then
            ' Registration time and host name are stamped when the row is committed; regData does
            ' not overwrite them.
            grdReceipt(grdReceipt_RegDate.Index, e.RowIndex - 1).Value = Now()
        End If

        '登録端末がナル場合、初期値設定
        If (IsDBNull(grdReceipt(grdReceipt_RegMachine.Index, e.RowIndex - 1).Value) = True) OrElse _
           (IsNothing(grdReceipt(grdReceipt_RegMachine.Index, e.RowIndex - 1).Value) = True) Then
            grdReceipt(grdReceipt_RegMachine.Index, e.RowIndex - 1).Value = Dns.GetHostName()
        End If

    End Sub

    ''' <summary>
    ''' セル開始時のイベント
    ''' </summary>
    Private Sub grdReceipt_CellBeginEdit(sender As Object, e As DataGridViewCellCancelEventArgs) Handles grdReceipt.CellBeginEdit

        ' Called both when editing starts and when the current cell moves, so the input method
        ' always matches the cell under the cursor.
        Call setGrdImeMode()

    End Sub

    ''' <summary>
    ''' カレントセルが変わったときのイベント
    ''' </summary>
    Private Sub grdReceipt_CurrentCellChanged(sender As Object, e As EventArgs) Handles grdReceipt.CurrentCellChanged

        Call setGrdImeMode()

    End Sub

    ''' <summary>
    ''' Lets the Japanese input method run only in the note column and turns it off in every other
    ''' column, where codes and amounts are typed.
    ''' </summary>
    Private Sub setGrdImeMode()

        'カレントセルがない場合は何もしない
        If IsNothing(grdReceipt.CurrentCell) = True Then Exit Sub

        If grdReceipt.CurrentCell.ColumnIndex = grdReceipt_Note.Index Then
            grdReceipt.ImeMode = Windows.Forms.ImeMode.Hiragana
        Else
            grdReceipt.ImeMode = Windows.Forms.ImeMode.Disable
        End If

    End Sub

    ''' <summary>
    ''' セル確定後のイベント
    ''' </summary>
    Private Sub grdReceipt_CellValidated(sender As Object, e As DataGridViewCellEventArgs) Handles grdReceipt.CellValidated

        '空セルの場合はデフォルト設定なし
        If e.RowIndex = grdReceipt.NewRowIndex Then Exit Sub

        ' Only the note column is normalised, and the blank entry row is skipped above so it is
        ' not given a value.
        If e.ColumnIndex = grdReceipt_Note.Index Then

            ' 備考
            If IsDBNull(grdReceipt(grdReceipt_Note.Index, e.RowIndex).Value) Then
                ' A cleared note becomes an empty string rather than a database null.
                grdReceipt(grdReceipt_Note.Index, e.RowIndex).Value = ""
            End If

        End If

    End Sub

    ''' <summary>
    ''' 編集完了時のイベント
    ''' </summary>
    Private Sub grdReceipt_CellEndEdit(sender As Object, e As DataGridViewCellEventArgs) Handles grdReceipt.CellEndEdit

        ' The total is refreshed after every finished cell edit, using the grid's values as they
        ' now stand.
        Call showTotalAmount()

        '変更日時、変更端末を設定
        grdReceipt(grdReceipt_ChgDate.Index, grdReceipt.CurrentRow.Index).Value = Now()
        ' Change stamps go to the current row, not to e.RowIndex.
        grdReceipt(grdReceipt_ChgMachine.Index, grdReceipt.CurrentRow.Index).Value = Dns.GetHostName()

        ' Any finished cell edit marks the receipt as changed, even if the value stayed the same.
        bChgFlg = True

    End Sub

    ''' <summary>
    ''' 合計値表示
    ''' </summary>
    Private Sub showTotalAmount()

        ' Writes the receipt total to lblTotal and, when both date and customer are set, a second
        ' line with the remaining balance.
        Dim demandHistoryTA As solnetor.DsDemandTableAdapters.DemandHistoryTableAdapter
        Dim dtHistory As DsDemand.DemandHistoryDataTable
        Dim totalAmount As Integer

        dtHistory = New DsDemand.DemandHistoryDataTable
        demandHistoryTA = New solnetor.DsDemandTableAdapters.DemandHistoryTableAdapter

        '入金合計計算
        totalAmount = calcTotalAmount()
        ' Example: amounts 1000 and 200 give a total of 1200, shown with thousands separators
        ' through getInCommaNumber.
        lblTotal.Text = "合計金額: \" & getInCommaNumber(totalAmount) & ".-"

        '残金取得
        ' 日付および得意先の入力がある場合
        If txtReceiptDate.Text.Length > 0 AndAlso _
           txtCustomerCD.Text.Length > 0 Then
            ' Needs both a date and a customer code; the query gets the day after the entered date
            ' and the customer code as an integer.
            demandHistoryTA.FillByLastDemand(dtHistory, DateTime.Parse(txtReceiptDate.Text).AddDays(1), CInt(txtCustomerCD.Text))
            If dtHistory.Count > 0 Then
                lblTotal.Text &= vbCrLf
                ' Balance is the first returned row's Charge minus the total: a charge of 5000
                ' with a total of 1200 shows 3800; with no returned row only the total line is
                ' shown.
                lblTotal.Text &= "残金: \" & getInCommaNumber(CLng(dtHistory(0).Charge - totalAmount)) & ".-"
            End If
        End If

    End Sub

    ''' <summary>
    ''' 入金額分計算
    ''' </summary>
    ''' <returns>入金額分</returns>
    Private Function calcDeposit() As Integer

        ' Sums the amounts of committed rows whose category belongs to group 1; calcAdjustment
        ' does the same for group 2.
        Dim mstReceiptCategoryTA As solnetor.DsMstReceiptCategoryTableAdapters.Mst_ReceiptCategoryTableAdapter
        Dim dtMstReceiptCategory As DsMstReceiptCategory.Mst_ReceiptCategoryDataTable
        Dim deposit As Integer
        Dim ReceiptCategory As Integer

        '入金区分テーブル
        mstReceiptCategoryTA = New solnetor.DsMstReceiptCategoryTableAdapters.Mst_ReceiptCategoryTableAdapter
        ' The category table is reused and cleared for each row, so each grid row causes one
        ' database lookup.
        dtMstReceiptCategory = New DsMstReceiptCategory.Mst_ReceiptCategoryDataTable

        '金額
        deposit = 0

        '入金額を算出
        For index As Integer = 0 To grdReceipt.RowCount - 2

            '入金区分
            ReceiptCategory = CInt(grdReceipt(grdReceipt_ReceiptCategoryCD.Index, index).Value)

            '入金区分取得
            dtMstReceiptCategory.Clear()
            mstReceiptCategoryTA.FillByReceiptCategoryCD(dtMstReceiptCategory, ReceiptCategory)
            If dtMstReceiptCategory.Count = 0 Then
                ' A row whose category is not found makes the whole result 0 and stops the loop,
                ' so a single unknown category drops every group-1 amount already counted.
                deposit = 0
                Exit For
            End If

            'グルーピングコード(1: 入金 2: 調整)
            If dtMstReceiptCategory(0).ReceiptGrpCD = 1 Then
                ' Rows run from 0 to RowCount - 2, which skips the blank entry row at the end of
                ' the grid.
                deposit += grdReceipt(grdReceipt_Amount.Index, index).Value
            End If

        Next

        ' Example: rows of 1000 in a group-1 category and 200 in a group-2 category return 1000
        ' here.
        Return deposit

    End Function

    ''' <summary>
    ''' 調整額計算
    ''' </summary>
    ''' <returns>調整額</returns>
    Private Function calcAdjustment() As Integer

        ' Mirror of calcDeposit for group 2, with the same per-row lookup and the same rule that
        ' one unknown category makes the result 0.
        Dim mstReceiptCategoryTA As solnetor.DsMstReceiptCategoryTableAdapters.Mst_ReceiptCategoryTableAdapter
        Dim dtMstReceiptCategory As DsMstReceiptCategory.Mst_ReceiptCategoryDataTable
        Dim adjustment As Integer
        Dim ReceiptCategory As Integer

        'クラス生成
        mstReceiptCategoryTA = New solnetor.DsMstReceiptCategoryTableAdapters.Mst_ReceiptCategoryTableAdapter
        dtMstReceiptCategory = New DsMstReceiptCategory.Mst_ReceiptCategoryDataTable

        '金額
        adjustment = 0

        '調整額を算出
        For index As Integer = 0 To grdReceipt.RowCount - 2

            '入金区分
            ReceiptCategory = CInt(grdReceipt(grdReceipt_ReceiptCategoryCD.Index, index).Value)

            '入金区分取得
            dtMstReceiptCategory.Clear()
            mstReceiptCategoryTA.FillByReceiptCategoryCD(dtMstReceiptCategory, ReceiptCategory)
            If dtMstReceiptCategory.Count = 0 Then
                adjustment = 0
                Exit For
            End If

            'グルーピングコード(1: 入金 2: 調整)
            If dtMstReceiptCategory(0).ReceiptGrpCD = 2 Then
                ' For the rows in the calcDeposit example this adds 200 and returns 200.
                adjustment += grdReceipt(grdReceipt_Amount.Index, index).Value
            End If

        Next

        ' Deposit plus adjustment equals calcTotalAmount only when every category is found and
        ' belongs to group 1 or 2.
        Return adjustment

    End Function

    ''' <summary>
    ''' 金額合計計算
    ''' </summary>
    ''' <returns>金額合計</returns>
    Private Function calcTotalAmount() As Integer

        ' Adds every committed row's amount whatever its category, skipping the blank entry row at
        ' the end.
        Dim intIndex As Integer
        Dim TotalAmount As Integer = 0

        ' 金額の計算
        For intIndex = 0 To grdReceipt.RowCount - 2
            ' Amounts are read as grid cell values and added into an Integer.
            TotalAmount += grdReceipt(grdReceipt_Amount.Index, intIndex).Value
        Next

        Return TotalAmount

    End Function


    ''' <summary>
    ''' データエラー
    ''' </summary>
    Private Sub grdReceipt_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles grdReceipt.DataError

        ' The blank entry row at the bottom (Rows.Count - 1) only gets Cancel set to False and
        ' shows no message, so half-typed entries there pass quietly.
        If e.ColumnIndex = grdReceipt_ReceiptCategoryCD.Index Then
            ' 入金区分を未入力で確定しようとした場合
            If e.RowIndex = grdReceipt.Rows.Count - 1 Then
                e.Cancel = False
            End If
        ElseIf e.ColumnIndex = grdReceipt_Amount.Index Then
            ' 金額入力が数値になってない場合
            If Not e.RowIndex = grdReceipt.Rows.Count - 1 Then
                ' A bad amount on a committed row is reported, and the cell stays as the grid
                ' leaves it after the failed conversion.
                MsgBox("金額の値に誤りがあります。", MsgBoxStyle.OkOnly, "金額")
            Else
                e.Cancel = False
            End If
        ElseIf e.ColumnIndex = grdReceipt_Note.Index Then
            ' 備考の入力に誤りがある場合
            If Not e.RowIndex = grdReceipt.Rows.Count - 1 Then
                MsgBox("備考の値に誤りがあります。", MsgBoxStyle.OkOnly, "備考")
            Else
                e.Cancel = False
            End If
        Else
            ' Any other column shows the row, column, current cell value and exception text in one
            ' message.
            MsgBox("その他のエラーです。" & vbCrLf & vbCrLf & _
                   "行=" & e.RowIndex.ToString & _
                   ", カラム=" & e.ColumnIndex.ToString & _
                   ", 値=" & grdReceipt(e.ColumnIndex, e.RowIndex).Value.ToString & vbCrLf & _
                   e.Exception.ToString, MsgBoxStyle.OkOnly, "エラー")
        End If

    End Sub

    ''' <summary>
    ''' 行挿入クリック
    ''' </summary>
    Private Sub btnInsertRow_Click(sender As Object, e As EventArgs) Handles btnInsertRow.Click

        ' カレント行がない場合（行がない時）、処理を抜ける
        If IsNothing(grdReceipt.CurrentRow) = True Then
            ' Insertion needs a current row, because insertRow reads its line number and current
            ' cell.
            Exit Sub
        End If

        '行挿入
        Call insertRow()

        ' The rebuilt detail rows count as a change, so saving or closing will prompt.
        bChgFlg = True

    End Sub

    ''' <summary>
    ''' 行挿入
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub insertRow()

        ' Inserts a blank detail row above the current row by rebuilding the whole detail table in
        ' the new order, then renumbering DetailNo from 1.
        Dim column As Integer
        Dim dtReceiptDetail As DsReceipt.Tbl_ReceiptDetailDataTable
        Dim dr As DsReceipt.Tbl_ReceiptDetailRow
        Dim RowIdx As Integer

        Dim detailNo As Integer

        '削除行を除いたLast行を取得
        dtReceiptDetail = New DsReceipt.Tbl_ReceiptDetailDataTable
        ' The current row's line number decides where the blank row is inserted.
        detailNo = CInt(grdReceipt(grdReceipt_DetailNo.Index, grdReceipt.CurrentRow.Index).Value)
        column = grdReceipt.CurrentCell.ColumnIndex

        ' The copy keeps the row order and RowState from before the grid rows are removed, so the
        ' rebuild can read every old value.
        dtReceiptDetail = DsReceipt.Tbl_ReceiptDetail.Copy

        '行クリア
        For r As Integer = 0 To grdReceipt.RowCount - 2
            ' Index 0 is removed RowCount - 1 times, which removes every committed row and leaves
            ' only the blank entry row.
            grdReceipt.Rows.RemoveAt(0)
        Next

        RowIdx = 0

        ' Rows already marked Deleted in the copy are skipped; their column values could not be
        ' read.
        For r As Integer = 0 To dtReceiptDetail.Count - 1

            '削除行でない場合
            If dtReceiptDetail.Item(r).RowState <> DataRowState.Deleted Then

                ' Example: rows numbered 1, 2, 3 with the cursor on 2 rebuild as 1 (old 1), 2 (new
                ' blank row), 3 (old 2), 4 (old 3).
                If detailNo = dtReceiptDetail.Item(r).DetailNo Then

                    dr = DsReceipt.Tbl_ReceiptDetail.NewRow()
                    dr.ReceiptNo = iReceiptNo
                    dr.DetailNo = RowIdx + 1
                    ' The blank row takes the same defaults that grdReceipt_RowsAdded gives a
                    ' newly committed row.
                    dr.ReceiptCategoryCD = DsMstReceiptCategory.SelectReceiptCategory(0).ReceiptCategoryCD
                    dr.Amount = 0
                    dr.Note = ""
                    dr.RegDate = Now()
                    dr.RegMachine = Dns.GetHostName()

                    DsReceipt.Tbl_ReceiptDetail.AddTbl_ReceiptDetailRow(dr)

                    RowIdx += 1

                End If

                ' Every surviving old row is added back as a new row with a renumbered DetailNo
                ' and its original category, amount, note and stamps.
                dr = DsReceipt.Tbl_ReceiptDetail.NewRow()
                dr.ReceiptNo = iReceiptNo
                dr.DetailNo = RowIdx + 1
                dr.ReceiptCategoryCD = dtReceiptDetail.Item(r).ReceiptCategoryCD
                dr.Amount = dtReceiptDetail.Item(r).Amount
                dr.Note = dtReceiptDetail.Item(r).Note
                dr.RegDate = dtReceiptDetail.Item(r).RegDate
                dr.RegMachine = dtReceiptDetail.Item(r).RegMachine

                ' Change stamps are copied only when set, so null stays null in the new row.
                If dtReceiptDetail.Item(r).IsChgDateNull = False Then
                    dr.ChgDate = dtReceiptDetail.Item(r).ChgDate
                End If

                If dtReceiptDetail.Item(r).IsChgMachineNull = False Then
                    dr.ChgMachine = dtReceiptDetail.Item(r).ChgMachine
                End If

                DsReceipt.Tbl_ReceiptDetail.AddTbl_ReceiptDetailRow(dr)

                RowIdx += 1

            End If

        Next

        ' The cursor moves to row index detailNo in the original column.
        grdReceipt.CurrentCell = grdReceipt(column, detailNo)

    End Sub

    ''' <summary>
    ''' 行削除クリック
    ''' </summary>
    Private Sub btnDelRow_Click(sender As Object, e As EventArgs) Handles btnDelRow.Click

        ' Removes the current grid row, which removes or marks its bound detail row, then
        ' refreshes the totals.
        Dim intIndex As Integer

        ' カレント行がない場合（行がない時）、処理を抜ける
        If IsNothing(grdReceipt.CurrentRow) = True Then
            Exit Sub
        End If

        intIndex = grdReceipt.CurrentRow.Index

        ' Nothing is written to the database here; the removal is saved by regData.
        grdReceipt.Rows.RemoveAt(intIndex)

        ' 入金合計の計算
        Call showTotalAmount()

        ' Set after the totals are recomputed, so the removal counts as an unsaved change.
        bChgFlg = True

    End Sub

#End Region

#Region "入金日"

    ''' <summary>
    ''' 入金日変更イベント
    ''' </summary>
    Private Sub txtReceiptDate_TextChanged(sender As Object, e As EventArgs) Handles txtReceiptDate.TextChanged

        ' Any change to the date text, including ones made by code, marks the receipt as changed.
        bChgFlg = True

    End Sub

    ''' <summary>
    ''' 入金日チェック処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub txtReceiptDate_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtReceiptDate.Validating

        ' Accepts an empty value, rejects text that modCalcTools.isDate refuses, and rewrites any
        ' other value as yyyy/MM/dd.
        Dim sDate As Date

        If txtReceiptDate.Text.Length <= 0 Then
            'なにもしない
            Exit Sub
        End If

        ' 日付でない場合
        If Not modCalcTools.isDate(txtReceiptDate.Text) Then
            ' Cancelling the validation keeps the focus in the date box until a valid date or an
            ' empty value is entered.
            MsgBox("日付型 yyyy/mm/dd で入力してください。", MsgBoxStyle.OkOnly, "入金日")
            e.Cancel = True
            'フォーカスはずれない

            Exit Sub
        End If

        ' 日付で入力されたものを取得（月日の補間のため）
        sDate = CDate(txtReceiptDate.Text)

        ' 月日だけで入力されている場合
        If txtReceiptDate.Text.ToString.Split("/"c).Length = 2 Or _
           txtReceiptDate.Text.ToString.Split("-"c).Length = 2 Or _
           txtReceiptDate.Text.ToString.Split("."c).Length = 2 Then
            ' 一番近い月日に変換して表示
            txtReceiptDate.Text = getNearDate(sDate.Month, sDate.Day)
        Else
            ' 年月日はそのまま表示
            txtReceiptDate.Text = sDate.Year & "/" & _
                                  sDate.Month.ToString.PadLeft(2, "0"c) & "/" & _
                                  sDate.Day.ToString.PadLeft(2, "0"c)
        End If

        ' Setting the picker raises its ValueChanged handler, which writes the same text back in
        ' yyyy/MM/dd form.
        dtpReceiptDate.Value = DateTime.Parse(txtReceiptDate.Text)

    End Sub

    ''' <summary>
    ''' 入金日日付変更イベント
    ''' </summary>
    Private Sub dtpReceiptDate_ValueChanged(sender As Object, e As EventArgs) Handles dtpReceiptDate.ValueChanged

        ' The picker's minimum date is shown as an empty date text box; every other value is
        ' written as yyyy/MM/dd.
        If dtpReceiptDate.Value <> dtpReceiptDate.MinDate Then
            txtReceiptDate.Text = dtpReceiptDate.Value.ToString("yyyy/MM/dd")
        Else
            txtReceiptDate.Text = ""
        End If

        ' Also set when clear or loadData move the picker, which is why both reset the flag at
        ' their end.
        bChgFlg = True

    End Sub

#End Region

#End Region

#Region "登録"

    ''' <summary>
    ''' 得意先コード変更イベント
    ''' </summary>
    Private Sub txtCustomerCD_TextChanged(sender As Object, e As EventArgs) Handles txtCustomerCD.TextChanged

        ' As with the date, changes made by code also set the flag here.
        bChgFlg = True

    End Sub

    ''' <summary>
    ''' 得意先コードEnterKey押下
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub txtCustomerCD_KeyDown(sender As Object, e As KeyEventArgs) Handles txtCustomerCD.KeyDown

        ' Enter runs the same customer check as leaving the box, but with a new CancelEventArgs
        ' whose result is not read, so Enter never keeps the focus from moving.
        If e.KeyCode = Keys.Enter Then

            ' 得意先チェック
            txtCustomerCD_Validating(Nothing, New System.ComponentModel.CancelEventArgs)

            ' テキストセレクト
            txtCustomerCD.SelectAll()

        End If

    End Sub

    ''' <summary>
    ''' 得意先フォーカス制御
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub txtCustomerCD_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtCustomerCD.Validating

        ' Looks up the typed customer code and, when found, shows its name and history through
        ' showCustomerInfo.
        Dim customerTA As solnetor.DsMstCustomerTableAdapters.Mst_CustomerTableAdapter
        Dim dtCustomer As DsMstCustomer.Mst_CustomerDataTable

        dtCustomer = New DsMstCustomer.Mst_CustomerDataTable
        customerTA = New solnetor.DsMstCustomerTableAdapters.Mst_CustomerTableAdapter

        ' 変更のない伝票では得意先CDを確かめ直さない。得意先情報の表示し直しで変更ありとなり、
        ' 閉じるだけで登録を聞いてしまう（Mono は閉じるときに全入力欄を検証する）
        If Not bChgFlg Then Exit Sub

        ' An empty or all-space code passes without a message; isReg rejects it when saving.
        If txtCustomerCD.Text.Trim.Length > 0 Then
            ' The code is checked with isInt32 before conversion, so non-numeric text is reported
            ' instead of throwing.
            If isInt32(txtCustomerCD.Text) Then
                ' 値がある場合
                customerTA.FillByCustomerCD(dtCustomer, CType(txtCustomerCD.Text.Trim, Integer))
                If dtCustomer.Count > 0 Then
                    ' showCustomerInfo runs its own lookup again and refreshes the demand history
                    ' for this code.
                    Call showCustomerInfo(txtCustomerCD.Text.Trim)
                Else
                    MsgBox("入力した得意先CDの得意先が見つかりません。", MsgBoxStyle.OkOnly, "得意先CD入力")
                    ' An unknown code keeps the focus in the box.
                    e.Cancel = True
                End If
            Else
                MsgBox("得意先CDには数字を入力してください。", MsgBoxStyle.OkOnly, "得意先CD入力")
                e.Cancel = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' 登録処理
    ''' </summary>
    Private Sub btnReg_Click(sender As Object, e As EventArgs) Handles btnReg.Click

        ' isReg returns all failed checks as one text, and an empty text means the receipt may be
        ' saved.
        Dim ret As String

        'チェック処理
        ret = isReg()
        If ret.Length > 0 Then
            MsgBox(ret, MsgBoxStyle.OkOnly, "登録")
            Exit Sub
        End If

        'データ登録
        If regData() = True Then
            ' After a successful save the screen returns to add mode with an empty receipt.
            clear()
        End If

    End Sub

    ''' <summary>
    ''' 登録可能かどうかのチェックを行う
    ''' </summary>
    ''' <returns>チェック結果</returns>
    Private Function isReg() As String

        ' Builds one message that lists every missing input at once rather than stopping at the
        ' first.
        Dim ret As String

        ret = ""

        '入金日空チェック
        If txtReceiptDate.Text.Trim.Length = 0 Then
            ret = ret & "●入金日を入力してください" & vbCrLf & vbCrLf
        End If

        '得意先空チェック
        If txtCustomerCD.Text.Trim = "" Then
            ret = ret & "●得意先を選択してください" & vbCrLf & vbCrLf
        End If

        '入金行カウント
        If grdReceipt.RowCount <= 1 Then
            ' The grid always keeps its blank entry row, so a RowCount of 1 or less means no
            ' committed detail rows.
            ret = ret & "●入金情報を入力してください" & vbCrLf & vbCrLf
        End If

        Return ret

    End Function

    ''' <summary>
    ''' データ登録
    ''' </summary>
    ''' <returns>成否</returns>
    Private Function regData() As Boolean

        ' Saves the header and then the details through both table adapters registered on one
        ' transactor, and returns False after a rollback on any exception.
        Dim ta As ClsTableAdapterTransactor
        Dim daHead As solnetor.DsReceiptTableAdapters.Tbl_ReceiptTableAdapter
        Dim drHead As DsReceipt.Tbl_ReceiptRow
        Dim dtHead As DsReceipt.Tbl_ReceiptDataTable

        Dim daDetail As solnetor.DsReceiptTableAdapters.Tbl_ReceiptDetailTableAdapter

        Dim result As Boolean

        Dim RowIdx As Integer
        Dim idx As Integer

        '登録用DA
        ta = New ClsTableAdapterTransactor
        daHead = New solnetor.DsReceiptTableAdapters.Tbl_ReceiptTableAdapter
        dtHead = New DsReceipt.Tbl_ReceiptDataTable

        daDetail = New solnetor.DsReceiptTableAdapters.Tbl_ReceiptDetailTableAdapter

        'テーブルアダプターをセット
        ta.AddTableAdapter(daHead)
        ' Both adapters are added before BeginTransaction so header and detail updates share the
        ' same transaction.
        ta.AddTableAdapter(daDetail)

        Try
            'Beginトランザクション
            ta.BeginTransaction()

            '挿入時
            If iEditMode = MODE_ADD Then

                '入金ヘッダクリア
                DsReceipt.Tbl_Receipt.Clear()

                ' In add mode the header table is emptied and a single new header row is built
                ' from the screen and the three calculated amounts.
                drHead = DsReceipt.Tbl_Receipt.NewRow()

                drHead.ReceiptDate = Date.Parse(txtReceiptDate.Text)
                drHead.CustomerCD = CInt(txtCustomerCD.Text)
                drHead.Deposit = calcDeposit()
                drHead.Adjustment = calcAdjustment()
                drHead.Amount = calcTotalAmount()
                drHead.RegDate = Now
                drHead.RegMachine = Dns.GetHostName

                DsReceipt.Tbl_Receipt.AddTbl_ReceiptRow(drHead)

                '登録実行
                daHead.Update(DsReceipt.Tbl_Receipt)

                '入金テーブルから最新の入金Noを取得する
                dtHead.Clear()
                ' The new receipt number is read back by looking up the header with this row's
                ' registration time and host name; no match throws and rolls back.
                If daHead.FillByRegDate(dtHead, drHead.RegDate, drHead.RegMachine) = 0 Then
                    Throw New Exception("Tbl_Salesにデータが登録されていません。")
                End If

                ' Every detail row gets the new receipt number, replacing the 0 written in add
                ' mode, and is numbered 1, 2, 3 in table order.
                For RowIdx = 0 To DsReceipt.Tbl_ReceiptDetail.Count - 1
                    DsReceipt.Tbl_ReceiptDetail.Item(RowIdx).ReceiptNo = dtHead.Item(0).ReceiptNo
                    DsReceipt.Tbl_ReceiptDetail.Item(RowIdx).DetailNo = RowIdx + 1
                Next

                '入金詳細
                daDetail.Update(DsReceipt.Tbl_ReceiptDetail)

            Else
                'データあり

                'Head
                DsReceipt.Tbl_Receipt.Item(0).ReceiptDate = Date.Parse(txtReceiptDate.Text)
                ' In edit mode the loaded header row is updated in place, and only change stamps
                ' are set, leaving the registration stamps as they were.
                DsReceipt.Tbl_Receipt.Item(0).CustomerCD = CInt(txtCustomerCD.Text)
                DsReceipt.Tbl_Receipt.Item(0).Deposit = calcDeposit()
                DsReceipt.Tbl_Receipt.Item(0).Adjustment = calcAdjustment()
                DsReceipt.Tbl_Receipt.Item(0).Amount = calcTotalAmount()
                DsReceipt.Tbl_Receipt.Item(0).ChgDate = Now
                DsReceipt.Tbl_Receipt.Item(0).ChgMachine = Dns.GetHostName

                '登録実行
                daHead.Update(DsReceipt.Tbl_Receipt)

                '詳細Noの再設定
                idx = 0
                ' Only rows not marked Deleted are renumbered; deleted rows are passed to the
                ' adapter as they are so Update can remove them.
                For RowIdx = 0 To DsReceipt.Tbl_ReceiptDetail.Count - 1
                    If DsReceipt.Tbl_ReceiptDetail.Item(RowIdx).RowState <> DataRowState.Deleted Then
                        idx += 1
                        ' Example: rows 1, 2, 3 with row 2 deleted become 1 and 2.
                        DsReceipt.Tbl_ReceiptDetail.Item(RowIdx).DetailNo = idx
                    End If
                Next

                daDetail.Update(DsReceipt.Tbl_ReceiptDetail)

            End If

            'Commitトランザクション
            ta.Commit()

            ' The success message appears only after Commit returns.
            MsgBox("登録が完了しました。", MsgBoxStyle.OkOnly, "登録")

            result = True

        Catch ex As Exception
            ' Rolls back both header and detail updates, and the error text is shown in full.
            ta.Rollback()
            MsgBox("登録に失敗しました。" & vbCrLf & vbCrLf & ex.ToString, MsgBoxStyle.OkOnly, "登録")
            result = False
        End Try

        Return result

    End Function

#End Region

#Region "伝票削除"

    ''' <summary>
    ''' 伝票削除処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btnDel_Click(sender As Object, e As EventArgs) Handles btnDel.Click

        ' 削除確認メッセージ
        If MsgBox("入金伝票を削除しても良いですか？", MsgBoxStyle.OkCancel, "入金伝票削除") = MsgBoxResult.Cancel Then
            ' キャンセル時は処理しない
            Exit Sub
        End If

        ' The header row is not removed; its delete stamps are set and the row is written back
        ' with Update.
        DsReceipt.Tbl_Receipt(0).DelDate = Now
        DsReceipt.Tbl_Receipt(0).DelMachine = Dns.GetHostName

        Dim da As solnetor.DsReceiptTableAdapters.Tbl_ReceiptTableAdapter
        da = New solnetor.DsReceiptTableAdapters.Tbl_ReceiptTableAdapter

        Try
            da.Update(DsReceipt.Tbl_Receipt)
        Catch ex As Exception
            MsgBox("削除に失敗しました。" & vbCrLf & vbCrLf & ex.ToString, MsgBoxStyle.OkOnly, "伝票削除")
        End Try

        ' The screen is cleared even when the update fails, so the failed receipt is no longer
        ' shown.
        Call clear()

    End Sub

#End Region

#Region "次伝票／前伝票"

    ''' <summary>
    ''' 次伝票／前伝票ボタン活性／不活性設定
    ''' </summary>
    Private Sub setJumpDocumentButton()

        ' Sets which paging buttons can be used from the current mode and the result of
        ' getMaxReceiptNo.
        Dim da As solnetor.DsReceiptTableAdapters.ReceiptQueryAdapter
        Dim maxReceiptNo As String

        da = New solnetor.DsReceiptTableAdapters.ReceiptQueryAdapter

        If iEditMode = MODE_ADD Then
            '追加の場合

            '最大伝票番号取得
            Try
                ' In add mode the query is given 999999999 in place of the current number, which
                ' is 0 here.
                maxReceiptNo = da.getMaxReceiptNo(CInt("999999999"))
            Catch ex As System.InvalidOperationException
                ' An InvalidOperationException from the query is treated as no previous receipt
                ' and turns Previous off.
                maxReceiptNo = Nothing
            End Try

            ' Previousボタンの制御
            If IsNothing(maxReceiptNo) Then
                btnPrvDoc.Enabled = False
            Else
                btnPrvDoc.Enabled = True
            End If

            ' Nextボタンは不活性
            btnAftDoc.Enabled = False
        Else
            '更新の場合

            '前伝票番号取得
            Try
                ' In edit mode the current receipt number is passed; Next stays enabled no matter
                ' what this returns.
                maxReceiptNo = da.getMaxReceiptNo(iReceiptNo)
            Catch ex As System.InvalidOperationException
                maxReceiptNo = Nothing
            End Try

            ' Previousボタンの制御
            If IsNothing(maxReceiptNo) Then
                btnPrvDoc.Enabled = False
            Else
                ' Previous is enabled whenever the query returns a value.
                btnPrvDoc.Enabled = True
            End If

            ' Nextボタンは常に活性
            btnAftDoc.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' 前伝票ボタンクリック処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btnPrvDoc_Click(sender As Object, e As EventArgs) Handles btnPrvDoc.Click

        ' Moves to the receipt found by getMaxReceiptNo, after offering to save unsaved changes.
        Dim da As solnetor.DsReceiptTableAdapters.ReceiptQueryAdapter
        Dim maxReceiptNo As String
        Dim result As MsgBoxResult
        Dim ret As String

        '書き換えチェック
        If bChgFlg Then
            ' Cancel stays on this receipt; No skips saving; Yes must pass isReg and regData
            ' before moving on.
            result = MsgBox("売上伝票の内容が変更されています。" & vbCrLf & vbCrLf & "登録しますか？", MsgBoxStyle.YesNoCancel, "売上伝票登録")
            If result = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            If result = MsgBoxResult.Yes Then
                ret = isReg()
                If ret.Length > 0 Then
                    MsgBox(ret, MsgBoxStyle.OkOnly, "登録")
                    Exit Sub
                End If
                ' A failed save keeps the current receipt on screen.
                If regData() = False Then
                    Exit Sub
                End If
            End If
        End If

        da = New solnetor.DsReceiptTableAdapters.ReceiptQueryAdapter

        If iEditMode = MODE_ADD Then
            ' Unlike setJumpDocumentButton, this query is not wrapped in Try, so an
            ' InvalidOperationException from it is not caught here.
            maxReceiptNo = da.getMaxReceiptNo(CInt("999999999"))
        Else
            maxReceiptNo = da.getMaxReceiptNo(iReceiptNo)
        End If

        ' The form switches to edit mode before reloading, so Load goes through loadData instead
        ' of clear.
        iEditMode = MODE_EDIT

        DsReceipt.Tbl_Receipt.Clear()
        ' The String result is converted to the Integer receipt number on assignment.
        iReceiptNo = maxReceiptNo

        ' Load is called directly to refill the category list and show the chosen receipt.
        FrmReceiptReg_Load(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' 次伝票ボタンクリック処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btnAftDoc_Click(sender As Object, e As EventArgs) Handles btnAftDoc.Click
        ' Moves to the receipt found by getMinReceiptNo, or to an empty add-mode screen when none
        ' is found.
        Dim da As solnetor.DsReceiptTableAdapters.ReceiptQueryAdapter
        Dim maxReceiptNo As String
        Dim result As MsgBoxResult
        Dim ret As String

        '書き換えチェック
        If bChgFlg Then
            ' Same save prompt and outcomes as the Previous button.
            result = MsgBox("売上伝票の内容が変更されています。" & vbCrLf & vbCrLf & "登録しますか？", MsgBoxStyle.YesNoCancel, "売上伝票登録")
            If result = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            If result = MsgBoxResult.Yes Then
                ret = isReg()
                If ret.Length > 0 Then
                    MsgBox(ret, MsgBoxStyle.OkOnly, "登録")
                    Exit Sub
                End If
                If regData() = False Then
                    Exit Sub
                End If
            End If
        End If

        da = New solnetor.DsReceiptTableAdapters.ReceiptQueryAdapter

        Try
            ' Any exception here is treated the same as finding no receipt.
            maxReceiptNo = da.getMinReceiptNo(iReceiptNo)
        Catch ex As Exception
            maxReceiptNo = Nothing
        End Try

        If Not IsNothing(maxReceiptNo) Then

            iEditMode = MODE_EDIT

            DsReceipt.Tbl_Receipt.Clear()
            ' The String result is converted to the Integer receipt number on assignment.
            iReceiptNo = maxReceiptNo

        Else
            ' clear switches to add mode, and the Load call below then clears the screen a second
            ' time.
            Call clear()
        End If

        ' Runs for both outcomes, reloading either the found receipt or the empty screen.
        FrmReceiptReg_Load(Nothing, Nothing)

    End Sub

#End Region

#Region "閉じる"

    ''' <summary>
    ''' 閉じるボタンクリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Same path as the menu close item: FrmReceiptReg_FormClosing may still cancel.
        Me.Close()
    End Sub

    ''' <summary>
    ''' FormClose
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub FrmReceiptReg_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing

        Dim result As MsgBoxResult
        Dim ret As String

        ' Moving the focus makes the control being edited raise its Validating handler, so any
        ' pending edit sets the change flag before it is checked.
        btnClose.Focus()

        If bChgFlg Then
            ' Yes closes only if the checks pass and the save succeeds; No closes without saving;
            ' Cancel keeps the form open.
            result = MsgBox("入金伝票の内容が変更されています。" & vbCrLf & vbCrLf & "登録しますか？", MsgBoxStyle.YesNoCancel, "入金伝票登録")
            If result = MsgBoxResult.Yes Then
                ret = isReg()
                If ret.Length > 0 Then
                    MsgBox(ret, MsgBoxStyle.OkOnly, "登録")
                    e.Cancel = True
                ElseIf regData() = False Then
                    e.Cancel = True
                End If
            ElseIf result = MsgBoxResult.Cancel Then
                ' Setting Cancel keeps the form open with its unsaved changes.
                e.Cancel = True
            End If
        End If

    End Sub

#End Region

End Class
