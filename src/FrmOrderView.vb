' Lists orders in a grid and filters them by order date range, supplier name, product name and
' staff member, then opens the order registration form for new or existing orders. Load fills the
' staff combo, sets a default start date and runs the first search. The Search button reruns the
' same path: loadData takes the command from getOrderViewSQLCommand, which reads the current
' filter controls, and fills the shared DsOrder.OrderView table bound to the grid. The date boxes'
' Validating handlers rewrite the text into a consistent form before the query builder reads it.
Imports System.Data.SqlClient
Imports System.ComponentModel

Public Class FrmOrderView

    '----------------------------------
    ' フォームロード時
    '----------------------------------
    Private Sub FrmOrderView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' 担当者(コンボボックス)へのバインディング
        Dim sa As New DsMstStaffTableAdapters.SelectStaffTableAdapter
        ' The staff table is filled before loadData, so the staff combo is already bound when the
        ' first query reads its SelectedValue.
        sa.Fill(Me.DsMstStaff.SelectStaff)

        ' グリッドのコピーに列ヘッダも含める
        grdOrder.ClipboardCopyMode = DataGridViewClipboardCopyMode.EnableAlwaysIncludeHeaderText

        ' FromDateに一か月前の値を初期値としてセット
        txtDateFrom.Text = Format(Now.Date().AddMonths(-1), "yyyy/MM/dd")

        ' With the start date one month back and no other filter, the first grid shows orders
        ' dated from one month ago onward.
        loadData()

    End Sub

    '----------------------------------
    ' 注文日入力のバリデーション
    '----------------------------------
    Private Sub txtDateFrom_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDateFrom.Validating

        ' Empty text passes validation and leaves that side of the date range open.
        If txtDateFrom.Text.Length > 0 Then
            If isDate(txtDateFrom.Text) = False Then
                MsgBox("日付型 yyyy/mm/dd で入力してください。", , "日付範囲")
                e.Cancel = True
            Else
                Dim d As Date = txtDateFrom.Text
                ' When the text splits into exactly two parts on "/", "-" or ".", it is read as
                ' month and day only, and getNearDate(month, day) supplies the replacement text.
                ' For example, "3/5" gives two parts and becomes getNearDate(3, 5).
                If txtDateFrom.Text.ToString.Split("/"c).Length = 2 Or
                    txtDateFrom.Text.ToString.Split("-"c).Length = 2 Or
                    txtDateFrom.Text.ToString.Split("."c).Length = 2 Then
                    txtDateFrom.Text = getNearDate(d.Month, d.Day)
                Else
                    ' Other valid input is rewritten as year/MM/dd with zero padding. For example,
                    ' month 3 and day 5 become "/03/05" after the year.
                    txtDateFrom.Text = d.Year & "/" & d.Month.ToString.PadLeft(2, "0"c) & "/" & d.Day.ToString.PadLeft(2, "0"c)
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' This follows the same rules as txtDateFrom_Validating: an empty value is allowed, invalid
    ''' text cancels focus change, month/day input goes through getNearDate, and anything else is
    ''' zero-padded.
    ''' </summary>
    Private Sub txtDateTo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDateTo.Validating

        If txtDateTo.Text.Length > 0 Then
            If isDate(txtDateTo.Text) = False Then
                MsgBox("日付型 yyyy/mm/dd で入力してください。", , "日付範囲")
                e.Cancel = True
            Else
                Dim d As Date = txtDateTo.Text
                If txtDateTo.Text.ToString.Split("/"c).Length = 2 Or
                    txtDateTo.Text.ToString.Split("-"c).Length = 2 Or
                    txtDateTo.Text.ToString.Split("."c).Length = 2 Then
                    txtDateTo.Text = getNearDate(d.Month, d.Day)
                Else
                    txtDateTo.Text = d.Year & "/" & d.Month.ToString.PadLeft(2, "0"c) & "/" & d.Day.ToString.PadLeft(2, "0"c)
                End If
            End If
        End If

    End Sub

    '----------------------------------
    ' 検索ボタンが押されたとき
    '----------------------------------
    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        loadData()
    End Sub

    '----------------------------------
    ' データの読み込み処理
    '----------------------------------
    Private Sub loadData()

        ' データセット、データビューのロード
        Me.DsOrder.OrderView.Clear()

        ' The command comes back without a connection, and it is attached here.
        Dim _cmd As SqlCommand
        _cmd = getOrderViewSQLCommand()

        ' データセットの取得
        Dim _cnct As New SqlConnection(My.Settings.DBConnectionString)

        _cmd.Connection = _cnct
        Dim _da As New SqlDataAdapter(_cmd)
        ' Fill opens and closes the connection itself. The earlier Clear means the grid shows only
        ' the latest result set instead of adding to it.
        _da.Fill(Me.DsOrder.OrderView)

    End Sub

    '----------------------------------
    ' データビューに設定するSQLコマンド
    '----------------------------------
    Friend Function getOrderViewSQLCommand() As SqlCommand

        ' The query is built from three pieces: SELECT/FROM, a WHERE clause that grows with each
        ' filled filter, and a fixed ORDER BY. User input is passed only through parameters.
        Dim _SQLText As String = ""
        Dim _WhrStr As String = ""
        Dim _OdrByStr As String = ""

        Dim _cmd As New SqlCommand

#Region "SQL文の作成"

        ' Rows with a DelDate are always excluded. Every later filter is appended with AND, so
        ' each one narrows this base condition.
        _WhrStr = " WHERE Tbl_Order.DelDate IS NULL" & Environment.NewLine

        ' FromDate(注文日)
        If txtDateFrom.Text.Trim.Length > 0 Then
            _WhrStr = _WhrStr & " AND"
            _WhrStr = _WhrStr & " Tbl_Order.OrderDate >= CONVERT(DATETIME, @DateFrom)" & Environment.NewLine
            ' The start date goes in as trimmed text, and SQL Server converts it. This makes the
            ' bound inclusive from midnight of that day.
            _cmd.Parameters.AddWithValue("@DateFrom", txtDateFrom.Text.Trim())
        End If

        ' ToDate(注文日)
        If txtDateTo.Text.Trim.Length > 0 Then
            _WhrStr = _WhrStr & " AND"
            _WhrStr = _WhrStr & " Tbl_Order.OrderDate < CONVERT(DATETIME, @DateTo)" & Environment.NewLine
            ' One day is added and the comparison is "<", so the whole end day is included. An end
            ' of day 10 becomes "before day 11 00:00", which also covers times late on day 10.
            _cmd.Parameters.AddWithValue("@DateTo", CDate(txtDateTo.Text.Trim()).AddDays(1))
        End If

        ' 仕入先名
        If txtSupplierName.Text.Trim.Length > 0 Then
            _WhrStr = _WhrStr & " AND"
            ' The supplier name is matched as a substring of Mst_Customer.CustomerName through the
            ' SupplierCD join.
            _WhrStr = _WhrStr & " Mst_Customer.CustomerName LIKE('%' + @SupplierName + '%')" & Environment.NewLine
            _cmd.Parameters.AddWithValue("@SupplierName", txtSupplierName.Text.Trim)
        End If

        ' 商品名
        If txtProductName.Text.Trim.Length > 0 Then
            _WhrStr = _WhrStr & " AND "
            ' This matches any detail line of the order. Because of the GROUP BY, a match on one
            ' line still returns the order only once.
            _WhrStr = _WhrStr & " Tbl_OrderDetail.ProductName LIKE('%' + @ProductName + '%')" & Environment.NewLine
            _cmd.Parameters.AddWithValue("@ProductName", txtProductName.Text.Trim())
        End If

        ' 担当者
        If Not IsNothing(cboStaff.SelectedValue) Then
            ' The filter is skipped when nothing is selected or the selected item's value is
            ' DBNull, so an empty staff entry means all staff.
            If Not IsDBNull(cboStaff.SelectedValue) Then
                _WhrStr = _WhrStr & " AND "
                _WhrStr = _WhrStr & " Tbl_Order.StaffCD = @StaffCD" & Environment.NewLine
                _cmd.Parameters.AddWithValue("@StaffCD", cboStaff.SelectedValue)
            End If
        End If

        _OdrByStr = " ORDER BY Tbl_Order.OrderDate, Tbl_Order.OrderNo" & Environment.NewLine

        ' SQL文の作成
        _SQLText = _SQLText & " SELECT     Tbl_Order.OrderNo, Tbl_Order.OrderDate, Tbl_Order.Subject," & Environment.NewLine
        _SQLText = _SQLText & "            Tbl_Order.SupplierCD, Mst_Customer.CustomerName AS SupplierName," & Environment.NewLine
        _SQLText = _SQLText & "            Tbl_Order.ContactFor, Tbl_Order.Honorific, Tbl_Order.StaffCD," & Environment.NewLine
        _SQLText = _SQLText & "            Mst_Staff.StaffName, Tbl_Order.Note," & Environment.NewLine
        _SQLText = _SQLText & "            Tbl_Order.Price, Tbl_Order.Tax, Tbl_Order.TotalPrice," & Environment.NewLine
        _SQLText = _SQLText & "            Tbl_Order.EstimateNo, Tbl_Order.TaxRate" & Environment.NewLine
        _SQLText = _SQLText & " FROM       Tbl_Order INNER JOIN" & Environment.NewLine
        ' The INNER JOIN on details drops orders that have no detail rows. The joins on staff and
        ' customer are LEFT, so a missing master row leaves those names null without losing the
        ' order.
        _SQLText = _SQLText & "            Tbl_OrderDetail ON Tbl_Order.OrderNo = Tbl_OrderDetail.OrderNo LEFT OUTER JOIN" & Environment.NewLine
        _SQLText = _SQLText & "            Mst_Staff ON Tbl_Order.StaffCD = Mst_Staff.StaffCD LEFT OUTER JOIN" & Environment.NewLine
        _SQLText = _SQLText & "            Mst_Customer ON Tbl_Order.SupplierCD = Mst_Customer.CustomerCD" & Environment.NewLine
        _SQLText = _SQLText & _WhrStr
        ' The GROUP BY lists every selected column. This collapses the one row per detail line
        ' from the join back into one row per order.
        _SQLText = _SQLText & " GROUP BY   Tbl_Order.OrderNo, Tbl_Order.OrderDate, Tbl_Order.Subject," & Environment.NewLine
        _SQLText = _SQLText & "            Tbl_Order.SupplierCD, Mst_Customer.CustomerName, Tbl_Order.ContactFor," & Environment.NewLine
        _SQLText = _SQLText & "            Tbl_Order.Honorific, Tbl_Order.StaffCD, Mst_Staff.StaffName," & Environment.NewLine
        _SQLText = _SQLText & "            Tbl_Order.Note, Tbl_Order.Price, Tbl_Order.Tax, Tbl_Order.TotalPrice," & Environment.NewLine
        _SQLText = _SQLText & "            Tbl_Order.EstimateNo, Tbl_Order.TaxRate" & Environment.NewLine
        _SQLText = _SQLText & _OdrByStr

#End Region

        _cmd.CommandText = _SQLText

        Return _cmd

    End Function

    '----------------------------------
    ' 編集ボタンが押された時
    '----------------------------------
    Private Sub grdOrder_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdOrder.CellContentClick
        ' Only the Edit column reacts, and RowIndex -1 (the header) is ignored. The order number
        ' is taken from the OrderNo column of the clicked row.
        If e.ColumnIndex = grdOrder_Edit.Index AndAlso e.RowIndex >= 0 Then
            Dim f As FrmOrderReg = New FrmOrderReg(CType(grdOrder.Item(grdOrder_OrderNo.Index, e.RowIndex).Value, String))
            Me.Visible = False
            ' This form is hidden while the modal form is open. The grid keeps its current rows
            ' until the next search.
            f.ShowDialog()
            f.Dispose()
            Me.Visible = True
        End If
    End Sub

    '----------------------------------
    ' 任意の行をダブルクリック時
    '----------------------------------
    Private Sub grdOrder_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdOrder.CellContentDoubleClick
        ' Unlike the single click, double-clicking the content of any data cell opens that row's
        ' order.
        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 Then
            Dim f As FrmOrderReg = New FrmOrderReg(CType(grdOrder.Item(grdOrder_OrderNo.Index, e.RowIndex).Value, String))
            Me.Visible = False
            f.ShowDialog()
            f.Dispose()
            Me.Visible = True
        End If
    End Sub

    '----------------------------------
    ' 右クリック時コンテキストメニューを表示
    '----------------------------------
    Private Sub grdOrder_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdOrder.MouseDown

        ' 右クリックされた？
        If e.Button = Windows.Forms.MouseButtons.Right Then

            ' クリックされたセルを取得
            Dim item As DataGridView.HitTestInfo
            ' A right-click on a cell that is not selected replaces the selection with that cell.
            ' A cell that is already part of a multi-selection keeps the whole selection, so Copy
            ' acts on what the user sees highlighted.
            item = grdOrder.HitTest(e.X, e.Y)

            ' データグリッドの通常セルをクリックされたか確認
            If item.Type = DataGridViewHitTestType.Cell Then

                ' クリックされたセルが選択されていない場合は選択
                If grdOrder(item.ColumnIndex, item.RowIndex).Selected = False Then

                    ' 選択されているセルをクリア
                    grdOrder.ClearSelection()

                    ' クリックされたセルを選択
                    grdOrder.CurrentCell = grdOrder(item.ColumnIndex, item.RowIndex)

                End If

            End If

        End If

    End Sub

    Private Sub cmsOrderView_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmsOrderView.Opening

        ' Copy is disabled when the grid has no current cell, for example when the result is
        ' empty.
        If IsNothing(grdOrder.CurrentCell) Then
            tsmCopy.Enabled = False
        Else
            tsmCopy.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' The header row goes to the clipboard along with the data because ClipboardCopyMode was set
    ''' at load.
    ''' </summary>
    Private Sub tsmCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmCopy.Click

        '選択されているセルをクリップボードにコピー
        Clipboard.SetDataObject(grdOrder.GetClipboardContent)

    End Sub

    '----------------------------------
    ' 新規登録ボタンが押された時
    '----------------------------------
    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        ' The parameterless constructor opens the registration form for a new order. This form is
        ' passed as the dialog owner.
        Dim f As FrmOrderReg = New FrmOrderReg()
        Me.Visible = False
        f.ShowDialog(Me)
        f.Dispose()
        Me.Visible = True
    End Sub

    '----------------------------------
    ' 閉じるボタンが押された時
    '----------------------------------
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing here raises the normal form closing events, the same as the window's close box.
        Me.Close()
    End Sub
End Class
