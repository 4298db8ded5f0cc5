' Edits the per-customer prices of one product in a grid bound to the Mst_ProductPrice table and
' saves them through its table adapter. The constructor only stores the product's fields, and Load
' shows them, fills the customer list and loads the price rows for iProductCD. Grid events stamp
' product code, host name and times onto rows and set bIsEdit. regData sends every pending change
' in one Update call. FormClosing reads bIsEdit to offer saving, so the flag must stay accurate
' after each edit, save or load.
Imports System.Net

Public Class FrmProductPrice
    ''' <summary>
    ''' True while the grid holds unsaved changes. Row adds, deletes and cell edits set it. Load and
    ''' a successful regData clear it.
    ''' </summary>
    Private bIsEdit As Boolean
    Private iProductCD As Integer               '商品CD
    Private sProductName As String              '商品名
    Private sProductCategoryName As String      '商品区分名
    Private sMakerName As String                'メーカー名
    Private sUnit As String                     '単位
    Private sCostUnitPrice As String            '原単価
    Private sUnitPrice As String                '単価

    ''' <summary>
    ''' Values are kept in fields until Load puts them in the text boxes. iProductCD also filters
    ''' the loaded rows and fills the product code of new rows.
    ''' </summary>
    Public Sub New(ByVal liProductCD As Integer, ByVal lsProductName As String, ByVal lsProductCategoryName As String _
                   , ByVal lsMakerName As String, ByVal lsUnit As String, ByVal lsCostUnitPrice As String _
                   , ByVal lsUnitPrice As String)

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        iProductCD = liProductCD
        sProductName = lsProductName
        sProductCategoryName = lsProductCategoryName
        sMakerName = lsMakerName
        sUnit = lsUnit
        sCostUnitPrice = lsCostUnitPrice
        sUnitPrice = lsUnitPrice
    End Sub

    '
    'フォームロード処理
    '
    Private Sub FrmProductPrice_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '得意先マスタから登録されている得意先一覧(コンボボックス)データ抽出
        SelectCustomerTableAdapter.Fill(Me.DsMstCustomer.SelectCustomer)

        txtProductCD.Text = CStr(iProductCD)
        txtProductName.Text = sProductName
        txtProductCategory.Text = sProductCategoryName
        txtMaker.Text = sMakerName
        txtUnit.Text = sUnit
        txtCostUnitPrice.Text = sCostUnitPrice
        txtUnitPrice.Text = sUnitPrice

        '得意先別商品価格一覧に表示するデータの読み込み
        Mst_ProductPriceTableAdapter.FillByProductCD(Me.DsMstProductPrice.Mst_ProductPrice, iProductCD)

        ' Filling the bound table can raise RowsAdded, which sets bIsEdit, so the flag is cleared
        ' only after both fills.
        bIsEdit = False
    End Sub

    '
    '行追加
    '
    Private Sub grdProductPrice_RowsAdded(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewRowsAddedEventArgs) Handles grdProductPrice.RowsAdded
        ' Stamps the current row rather than e.RowIndex, and fills only columns still DBNull so
        ' existing values are kept. For example, a freshly started row gets ProductCD =
        ' iProductCD, RegDate = now and RegMachine = this host's name.
        If Not IsNothing(grdProductPrice.CurrentRow) Then
            If IsDBNull(grdProductPrice.Item(grdProductPrice_ProductCD.Index, grdProductPrice.CurrentRow.Index).Value) Then
                grdProductPrice.Item(grdProductPrice_ProductCD.Index, grdProductPrice.CurrentRow.Index).Value = iProductCD
            End If
            If IsDBNull(grdProductPrice.Item(grdProductPrice_RegDate.Index, grdProductPrice.CurrentRow.Index).Value) Then
                grdProductPrice.Item(grdProductPrice_RegDate.Index, grdProductPrice.CurrentRow.Index).Value = Now()
            End If
            If IsDBNull(grdProductPrice.Item(grdProductPrice_RegMachine.Index, grdProductPrice.CurrentRow.Index).Value) Then
                grdProductPrice.Item(grdProductPrice_RegMachine.Index, grdProductPrice.CurrentRow.Index).Value = Dns.GetHostName()
            End If
            bIsEdit = True
        End If
    End Sub

    '
    '削除ボタンクリック時
    '
    Private Sub grdProductPrice_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdProductPrice.CellContentClick
        ' Skips header clicks (row -1) and the new-row placeholder, which cannot be removed.
        If e.ColumnIndex = grdProductPrice_Delete.Index AndAlso e.RowIndex >= 0 AndAlso e.RowIndex <> grdProductPrice.NewRowIndex Then
            If MsgBox("得意先: " & grdProductPrice.Item(grdProductPrice_CustomerCD.Index, e.RowIndex).Value & " の商品価格情報を削除してよろしいですか？" _
                      , MsgBoxStyle.OkCancel, "商品価格情報削除") = MsgBoxResult.Cancel Then
                Exit Sub
            End If
            ' The removal goes through the data binding, so the next Update call can send it as a
            ' deletion.
            grdProductPrice.Rows.RemoveAt(e.RowIndex)
            bIsEdit = True
        End If
    End Sub

    '
    'セル編集時
    '
    Private Sub grdProductPrice_CurrentCellDirtyStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdProductPrice.CurrentCellDirtyStateChanged
        ' Runs when the current cell first becomes dirty, so change time and host are restamped on
        ' each new edit of the current row.
        grdProductPrice.Item(grdProductPrice_ChgDate.Index, grdProductPrice.CurrentRow.Index).Value = Now()
        grdProductPrice.Item(grdProductPrice_ChgMachine.Index, grdProductPrice.CurrentRow.Index).Value = Dns.GetHostName()
        bIsEdit = True
    End Sub

    '
    'セル編集確認
    '
    Private Sub grdProductPrice_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles grdProductPrice.CellValidating
        ' The empty new-row placeholder is not checked, so the user can leave it without being
        ' blocked.
        If e.RowIndex = grdProductPrice.NewRowIndex Then
            Exit Sub
        End If

        If e.ColumnIndex = grdProductPrice_CustomerCD.Index Then
            ' EditedFormattedValue is the text as typed, before it is committed. An empty customer
            ' cancels validation and keeps focus in the cell.
            If IsDBNull(grdProductPrice.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue) _
                OrElse "".Equals(grdProductPrice.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue) Then
                MsgBox("得意先の指定は必須です。", MsgBoxStyle.OkOnly, "得意先")
                e.Cancel = True
            End If
        End If

    End Sub

    '
    'データエラー処理
    '
    Private Sub grdProductPrice_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles grdProductPrice.DataError
        ' Raised when typed text cannot be converted to the column's type. Non-empty bad text,
        ' e.g. "abc", shows a message and keeps the editor open. Empty text is stored as DBNull
        ' and accepted.
        If e.ColumnIndex = grdProductPrice_UnitCostPrice.Index Then
            If Not IsDBNull(grdProductPrice.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue) _
                AndAlso Not IsNothing(grdProductPrice.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue) _
                AndAlso Not (grdProductPrice.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue = "") Then
                MsgBox("原単価の値に誤りがあります。", MsgBoxStyle.OkOnly, "原単価")
                e.Cancel = True
            Else
                grdProductPrice.Item(e.ColumnIndex, e.RowIndex).Value = DBNull.Value
                e.Cancel = False
            End If
            ' The last row is the new-row placeholder when adding is allowed, and an error there
            ' never cancels.
            If e.RowIndex = grdProductPrice.Rows.Count - 1 Then
                e.Cancel = False
            End If
        ElseIf e.ColumnIndex = grdProductPrice_UnitPrice.Index Then
            ' Same rule as the cost price branch, applied to UnitPrice.
            If Not IsDBNull(grdProductPrice.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue) _
                AndAlso Not IsNothing(grdProductPrice.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue) _
                AndAlso Not (grdProductPrice.Item(e.ColumnIndex, e.RowIndex).EditedFormattedValue = "") Then
                MsgBox("単価の値に誤りがあります。", MsgBoxStyle.OkOnly, "単価")
                e.Cancel = True
            Else
                grdProductPrice.Item(e.ColumnIndex, e.RowIndex).Value = DBNull.Value
                e.Cancel = False
            End If
            If e.RowIndex = grdProductPrice.Rows.Count - 1 Then
                e.Cancel = False
            End If
        End If
    End Sub

    '
    '登録ボタンクリック時
    '
    Private Sub btnReg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReg.Click
        ' The form closes only after a successful save. At that point bIsEdit is already False, so
        ' FormClosing does not prompt again.
        If MsgBox("変更を登録します。" & vbNewLine & "よろしいですか？" _
               , MsgBoxStyle.OkCancel _
               , "登録") = MsgBoxResult.Ok Then
            If regData() Then
                Me.Close()
            End If
        End If
    End Sub

    '
    '登録処理
    '
    Private Function regData() As Boolean
        Try
            ' Sends every added, changed and deleted row of the table in one call.
            Mst_ProductPriceTableAdapter.Update(Me.DsMstProductPrice.Mst_ProductPrice)
            MsgBox("登録終了しました。" _
                    , MsgBoxStyle.OkOnly _
                    , "登録")
            bIsEdit = False
            Return True
        Catch ex As Exception
            ' On failure bIsEdit stays True, so closing the form will ask again.
            MsgBox("変更に失敗しました" & vbNewLine & vbNewLine _
                   & ex.Message & vbNewLine & ex.StackTrace _
                   , MsgBoxStyle.OkOnly _
                   , "登録エラー")
            Return False
        End Try
    End Function

    '
    '閉じるボタンクリック時
    '
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    '
    'フォームの閉じる確認処理
    '
    Private Sub FrmProductPrice_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Moving focus off the grid ends the current cell edit, so a pending value is validated
        ' and committed before bIsEdit is read and regData runs.
        btnClose.Focus()
        If bIsEdit Then
            Dim iResult As MsgBoxResult
            iResult = MsgBox("データが変更されています。" & vbNewLine & "登録しますか？" _
                           , MsgBoxStyle.YesNoCancel _
                           , "登録")
            ' Cancel keeps the form open, and No closes it without saving. Yes saves and keeps the
            ' form open only if the save fails.
            If iResult = MsgBoxResult.Cancel Then
                e.Cancel = True
            ElseIf iResult = MsgBoxResult.Yes Then
                If Not regData() Then
                    e.Cancel = True
                End If
            End If
        End If

    End Sub


End Class
