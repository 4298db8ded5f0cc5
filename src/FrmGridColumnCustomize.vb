''' <summary>
''' Lets the user reorder, show or hide and resize the columns of another form's DataGridView, with
''' the settings kept as rows keyed by that form's name and the grid's name. Load fills the dataset
''' for those keys. The up and down buttons swap the Sort values of adjacent rows, the default
''' button copies the Default values back, and cell validation guards edits to width and visibility.
''' bIsChange records unsaved edits so that closing can offer to register them. regist saves through
''' the table adapter and sets DialogResult to OK, after which FormClosing reapplies the saved
''' layout to the caller's grid through the Shared setGridColumn.
''' </summary>
Public Class FrmGridColumnCustomize
    ''' <summary>
    ''' The calling form; its Name, not its Text, is the key used both for loading and for applying
    ''' the layout.
    ''' </summary>
    Dim oForm As Form
    ''' <summary>
    ''' The grid being customized; its Name is the second key, and FormClosing applies the saved
    ''' settings to this instance.
    ''' </summary>
    Dim oGrid As DataGridView
    ''' <summary>
    ''' Set by every reset, move or edit attempt and cleared after loading or a successful register;
    ''' FormClosing reads it to decide whether to prompt.
    ''' </summary>
    Dim bIsChange As Boolean

    ''' <summary>カスタマイズ画面実行
    ''' </summary>
    ''' <param name="olForm">呼出画面</param>
    ''' <param name="olGrid">対象グリッドコントロール</param>
    ''' <param name="slGridName">対象グリッド名</param>
    Public Sub New(ByVal olForm As Form, ByVal olGrid As DataGridView, ByVal slGridName As String)
        ' この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
        oForm = olForm
        oGrid = olGrid
        ' These labels are display only; the database keys come from oForm.Name and oGrid.Name.
        lblFormName.Text = "画面名 : " & olForm.Text
        lblGridName.Text = "表名 : " & slGridName
    End Sub

    Private Sub FrmGridColumnCustomize_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Clearing first means the table holds only the rows that the following Fill returns for
        ' this form and grid.
        Me.DsGridColumnCustomize.Mst_GridColumnCustomize.Clear()
        Me.Mst_GridColumnCustomizeTableAdapter.Fill(Me.DsGridColumnCustomize.Mst_GridColumnCustomize, oForm.Name, oGrid.Name)
        ' Reset after filling, because loading is not a user change.
        bIsChange = False
    End Sub

    ''' <summary>
    ''' 項目カスタマイズの既定値に戻す
    ''' </summary>
    Private Sub btnSetDefValue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetDefValue.Click
        Dim i As Integer

        ' Only the in-memory rows change here; nothing reaches the database until regist runs.
        For i = 0 To Me.DsGridColumnCustomize.Mst_GridColumnCustomize.Count - 1
            Me.DsGridColumnCustomize.Mst_GridColumnCustomize(i).Sort = Me.DsGridColumnCustomize.Mst_GridColumnCustomize(i).DefaultSort
            Me.DsGridColumnCustomize.Mst_GridColumnCustomize(i).Visible = Me.DsGridColumnCustomize.Mst_GridColumnCustomize(i).DefaultVisible
            Me.DsGridColumnCustomize.Mst_GridColumnCustomize(i).Width = Me.DsGridColumnCustomize.Mst_GridColumnCustomize(i).DefaultWidth
        Next
        bIsChange = True
    End Sub

    Private Sub btnUp_Click(sender As System.Object, e As System.EventArgs) Handles btnUp.Click
        ' With no current cell, or when the top row (index 0) is selected, there is no row above
        ' to swap with.
        If IsNothing(grdColumnCustomize.CurrentCell) Then Exit Sub
        If grdColumnCustomize.CurrentCell.RowIndex <= 0 Then Exit Sub

        Dim iColumnIndex As Integer = grdColumnCustomize.CurrentCell.ColumnIndex
        Dim iRowIndex As Integer = grdColumnCustomize.CurrentCell.RowIndex
        Dim i As Integer
        ' The two rows are identified by ColumnObjectName, and the dataset rows are then matched
        ' by that name rather than by grid position.
        Dim sUpColumnObjectName As String = grdColumnCustomize(grdColumnCustomize_ColumnObjectName.Index, iRowIndex).Value
        Dim sDownColumnObjectName As String = grdColumnCustomize(grdColumnCustomize_ColumnObjectName.Index, iRowIndex - 1).Value
        For i = 0 To Me.DsGridColumnCustomize.Mst_GridColumnCustomize.Count - 1
            If Me.DsGridColumnCustomize.Mst_GridColumnCustomize(i).ColumnObjectName = sUpColumnObjectName Then
                ' Example: selected Sort 3 and the row above Sort 2 become 2 and 3. The result is
                ' a clean swap only when the two Sort values are consecutive.
                Me.DsGridColumnCustomize.Mst_GridColumnCustomize(i).Sort = Me.DsGridColumnCustomize.Mst_GridColumnCustomize(i).Sort - 1
            ElseIf Me.DsGridColumnCustomize.Mst_GridColumnCustomize(i).ColumnObjectName = sDownColumnObjectName Then
                Me.DsGridColumnCustomize.Mst_GridColumnCustomize(i).Sort = Me.DsGridColumnCustomize.Mst_GridColumnCustomize(i).Sort + 1
            End If
        Next
        bIsChange = True

    End Sub

    Private Sub btnDown_Click(sender As System.Object, e As System.EventArgs) Handles btnDown.Click
        If IsNothing(grdColumnCustomize.CurrentCell) Then Exit Sub
        ' The last row has nothing below it to swap with.
        If grdColumnCustomize.CurrentCell.RowIndex = grdColumnCustomize.Rows.Count - 1 Then Exit Sub

        Dim iColumnIndex As Integer = grdColumnCustomize.CurrentCell.ColumnIndex
        Dim iRowIndex As Integer = grdColumnCustomize.CurrentCell.RowIndex
        Dim i As Integer
        Dim sDownColumnObjectName As String = grdColumnCustomize(grdColumnCustomize_ColumnObjectName.Index, iRowIndex + 1).Value
        Dim sUpColumnObjectName As String = grdColumnCustomize(grdColumnCustomize_ColumnObjectName.Index, iRowIndex).Value
        For i = 0 To Me.DsGridColumnCustomize.Mst_GridColumnCustomize.Count - 1
            If Me.DsGridColumnCustomize.Mst_GridColumnCustomize(i).ColumnObjectName = sDownColumnObjectName Then
                ' Mirror of btnUp: the row below moves up one (Sort 4 to 3) and the selected row
                ' moves down one (3 to 4).
                Me.DsGridColumnCustomize.Mst_GridColumnCustomize(i).Sort = Me.DsGridColumnCustomize.Mst_GridColumnCustomize(i).Sort - 1
            ElseIf Me.DsGridColumnCustomize.Mst_GridColumnCustomize(i).ColumnObjectName = sUpColumnObjectName Then
                Me.DsGridColumnCustomize.Mst_GridColumnCustomize(i).Sort = Me.DsGridColumnCustomize.Mst_GridColumnCustomize(i).Sort + 1
            End If
        Next
        bIsChange = True
    End Sub

    Private Sub grdColumnCustomize_CellBeginEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellCancelEventArgs) Handles grdColumnCustomize.CellBeginEdit
        ' Marks a change as soon as editing starts, even if the user then presses Esc or leaves
        ' the value unchanged.
        bIsChange = True
    End Sub

    Private Sub grdColumnCustomize_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles grdColumnCustomize.CellValidating
        If e.ColumnIndex = grdColumnCustomize_Width.Index Then
            ' Checks run in order: empty, then not an Int32 per isInt32, then negative.
            ' Int32.Parse therefore only sees text that passed isInt32.
            If IsDBNull(grdColumnCustomize(e.ColumnIndex, e.RowIndex).EditedFormattedValue) _
            OrElse grdColumnCustomize(e.ColumnIndex, e.RowIndex).EditedFormattedValue.trim = "" Then
                MsgBox("幅の値は必須です。" & vbCrLf & vbCrLf & "Escキーで変更をキャンセルできます。", MsgBoxStyle.OkOnly, "幅")
                ' Cancelling keeps the user in the cell until the value is corrected or Esc
                ' discards the edit.
                e.Cancel = True
            ElseIf Not isInt32(grdColumnCustomize(e.ColumnIndex, e.RowIndex).EditedFormattedValue) Then
                MsgBox("幅は数値のみ入力可能です。" & vbCrLf & vbCrLf & "Escキーで変更をキャンセルできます。", MsgBoxStyle.OkOnly, "幅")
                e.Cancel = True
            ElseIf Int32.Parse(grdColumnCustomize(e.ColumnIndex, e.RowIndex).EditedFormattedValue) < 0 Then
                MsgBox("設定値は0以上です。" & vbCrLf & vbCrLf & "Escキーで変更をキャンセルできます。", MsgBoxStyle.OkOnly, "幅")
                e.Cancel = True
            End If
        ElseIf e.ColumnIndex = grdColumnCustomize_Visible.Index Then
            ' The match is by substring of the column's display name, so any column whose name
            ' contains 商品名 (for example 商品名カナ) cannot be unchecked.
            If grdColumnCustomize(grdColumnCustomize_ColumnName.Index, e.RowIndex).Value.ToString.IndexOf("商品名") >= 0 _
            AndAlso grdColumnCustomize(e.ColumnIndex, e.RowIndex).EditedFormattedValue = False Then
                MsgBox("商品名は非表示にできません。" & vbCrLf & vbCrLf & "Escキーで変更をキャンセルできます。", MsgBoxStyle.OkOnly, "表示")
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub btnRegist_Click(sender As System.Object, e As System.EventArgs) Handles btnRegist.Click
        ' Choosing Cancel returns with nothing saved.
        If MsgBox("変更を登録します。" & vbCrLf & vbCrLf & "よろしいですか？", MsgBoxStyle.OkCancel, "登録") = MsgBoxResult.Cancel Then Exit Sub
        ' On failure the form stays open, so the user can retry or close.
        If Not regist() Then Exit Sub
        Me.Close()
    End Sub

    Private Function regist() As Boolean
        Try
            ' Update writes the table's changed rows back through the adapter.
            Me.Mst_GridColumnCustomizeTableAdapter.Update(Me.DsGridColumnCustomize.Mst_GridColumnCustomize)

            bIsChange = False
            MsgBox("登録が終了しました。", MsgBoxStyle.OkOnly, "登録終了")
            regist = True
            ' FormClosing checks this OK value to decide whether to push the saved layout onto the
            ' caller's grid.
            DialogResult = Windows.Forms.DialogResult.OK
        Catch ex As Exception
            ' bIsChange and DialogResult are left as they were, so closing will prompt again.
            MsgBox("登録に失敗しました。" & vbCrLf & vbCrLf & ex.ToString, MsgBoxStyle.OkOnly, "エラー")
            regist = False
        End Try
    End Function


    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub FrmGridColumnCustomize_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Moving focus off the grid lets a pending cell edit be validated and committed before
        ' bIsChange is checked.
        Me.btnClose.Focus()
        If bIsChange Then
            Dim iAns As MsgBoxResult
            iAns = MsgBox("項目情報が変更されています。" & vbCrLf & vbCrLf & "登録しますか？", MsgBoxStyle.YesNoCancel, "登録確認")
            ' Cancel keeps the form open, No closes without saving, and Yes saves but keeps the
            ' form open if saving fails.
            If iAns = MsgBoxResult.Cancel Then
                e.Cancel = True
                Exit Sub
            ElseIf iAns = MsgBoxResult.Yes Then
                If Not regist() Then
                    e.Cancel = True
                    Exit Sub
                End If
            End If
        End If

        ' The layout is applied only if a register in this session succeeded. It is reread from
        ' the database, so edits discarded with No do not appear.
        If DialogResult = Windows.Forms.DialogResult.OK Then
            setGridColumn(oForm.Name, oGrid)
        End If
    End Sub

    ''' <summary>
    ''' Reads the saved settings directly from the database, so any form can call it with just its
    ''' name and grid.
    ''' </summary>
    Public Shared Sub setGridColumn(ByVal slFormName As String, ByVal olGrid As DataGridView)
        Dim oDataTable As New DsGridColumnCustomize.Mst_GridColumnCustomizeDataTable
        Dim oTableAdapter As New solnetor.DsGridColumnCustomizeTableAdapters.Mst_GridColumnCustomizeTableAdapter
        Dim i As Integer
        Dim iRecordCnt As Integer
        ' Fill returns the number of rows read; with zero rows the grid keeps its current layout.
        iRecordCnt = oTableAdapter.Fill(oDataTable, slFormName, olGrid.Name)
        If iRecordCnt > 0 Then
            For i = 0 To oDataTable.Count - 1
                ' Sort is 1-based and DisplayIndex is 0-based, so Sort 3 becomes DisplayIndex 2.
                olGrid.Columns(oDataTable(i).ColumnObjectName).DisplayIndex = oDataTable(i).Sort - 1
                ' Mono は DisplayIndex を設定しても他の列をずらさず、同じ番号になった列との前後が
                ' 決まらない。列がその位置に入らなかったときは、そこに残った列を後ろへ送る
                ' （後ろの列はこの後の行で並べる）
                If olGrid.Columns(oDataTable(i).ColumnObjectName).DisplayIndex <> oDataTable(i).Sort - 1 Then
                    Dim iSort As Integer = oDataTable(i).Sort
                    ' Example: for Sort 3 the column still sitting at index 2 is sent to index 4,
                    ' and later rows place the columns behind it.
                    olGrid.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.DisplayIndex = iSort - 1).DisplayIndex = iSort + 1
                End If
                ' Visible and Width are copied directly from the saved row.
                olGrid.Columns(oDataTable(i).ColumnObjectName).Visible = oDataTable(i).Visible
                olGrid.Columns(oDataTable(i).ColumnObjectName).Width = oDataTable(i).Width
            Next
        End If
    End Sub
End Class
