' Lists sales records filtered by date range, customer name, product name and staff, shows summed
' cost, price, tax and total, and opens other forms to edit, add or print records, plus copy and
' CSV export. Load sets a default start date, fills the staff list and runs loadData, and the
' search button runs it again. loadData takes its query from getSalesViewSql, which also rebuilds
' sComment, the filter summary later passed to the print preview. Printing therefore shows the
' filters of the last load, not what the boxes hold now. Child forms open modally while this form
' is hidden.
Imports solnetor.modCalcTools

Public Class FrmSalesView
    ''' <summary>
    ''' Summary of the filters used by the last getSalesViewSql call, with entries separated by
    ''' commas; it is empty when no filter was set, and btnPrint_Click passes it to FrmPreview.
    ''' </summary>
    Private sComment As String

    Private Sub FrmSalesView_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim taStaff As New solnetor.DsMstStaffTableAdapters.SelectStaffTableAdapter

        ' The default start is one month before today with no end date, so the first load shows
        ' everything from then onward; the yyyy/MM/dd form matches what the Validating handlers
        ' produce.
        Me.txtDateFrom.Text = Format(Now.Date.AddMonths(-1), "yyyy/MM/dd")

        ' ComboBoxの値を設定する
        taStaff.Fill(Me.DsMstStaff.SelectStaff)

        ' データを読み込む
        Call Me.loadData()
    End Sub

    ''' <summary>
    ''' An empty box is accepted and means no lower bound. Invalid text cancels validation, so focus
    ''' stays until it is fixed. Valid text is rewritten as zero-padded yyyy/MM/dd, the layout that
    ''' CONVERT style 111 in getSalesViewSql parses.
    ''' </summary>
    Private Sub txtDateFrom_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDateFrom.Validating
        Dim dt As Date
        If Me.txtDateFrom.Text.Length > 0 Then
            If Not modCalcTools.isDate(Me.txtDateFrom.Text) Then
                MsgBox("日付型 yyyy/mm/dd で入力してください。", MsgBoxStyle.OkOnly, "日付範囲")
                e.Cancel = True
                Exit Sub
            Else
                dt = CDate(Me.txtDateFrom.Text)
                ' 日付型の場合 mm/dd で入力されて場合は年月日に変換
                If (Me.txtDateFrom.Text.ToString().Split("/").Length = 2) Or _
                   (Me.txtDateFrom.Text.ToString().Split("-").Length = 2) Or _
                   (Me.txtDateFrom.Text.ToString().Split(".").Length = 2) Then
                    Me.txtDateFrom.Text = modCalcTools.getNearDate(dt.Month, dt.Day)
                Else
                    ' PadLeft turns a month of 3 into "03", so the text always has the fixed
                    ' yyyy/MM/dd layout.
                    Me.txtDateFrom.Text = dt.Year _
                                      & "/" & dt.Month.ToString().PadLeft(2, "0"c) _
                                      & "/" & dt.Day.ToString().PadLeft(2, "0"c)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors txtDateFrom_Validating for the upper bound, with the same empty, invalid and
    ''' month/day rules.
    ''' </summary>
    Private Sub txtDateTo_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtDateTo.Validating
        Dim dt As Date
        If Me.txtDateTo.Text.Length > 0 Then
            If Not modCalcTools.isDate(Me.txtDateTo.Text) Then
                MsgBox("日付型 yyyy/mm/dd で入力してください。", MsgBoxStyle.OkOnly, "日付範囲")
                e.Cancel = True
                Exit Sub
            Else
                dt = CDate(Me.txtDateTo.Text)
                ' 日付型の場合 mm/dd で入力されて場合は年月日に変換
                If (Me.txtDateTo.Text.ToString().Split("/").Length = 2) Or _
                   (Me.txtDateTo.Text.ToString().Split("-").Length = 2) Or _
                   (Me.txtDateTo.Text.ToString().Split(".").Length = 2) Then
                    Me.txtDateTo.Text = modCalcTools.getNearDate(dt.Month, dt.Day)
                Else
                    Me.txtDateTo.Text = dt.Year _
                                      & "/" & dt.Month.ToString().PadLeft(2, "0"c) _
                                      & "/" & dt.Day.ToString().PadLeft(2, "0"c)
                End If
            End If
        End If
    End Sub

    Private Sub btnSearch_Click( _
                        ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        Me.loadData()
    End Sub

    ''' <summary>
    ''' Clearing SalesView first makes each search replace the rows instead of adding to them. Fill
    ''' opens and closes the new connection itself. calcTotal runs afterward so the labels match the
    ''' rows just loaded.
    ''' </summary>
    Private Sub loadData()
        Dim daSales As SqlClient.SqlDataAdapter
        Dim cnSales As SqlClient.SqlConnection
        Dim sSql, sSqlWhere, sSqlOrder As String

        sSql = ""
        sSqlWhere = ""
        sSqlOrder = ""

        cnSales = New SqlClient.SqlConnection(My.Settings.DBConnectionString)
        Me.DsSales.SalesView.Clear()

        sSql = getSalesViewSql()
        daSales = New SqlClient.SqlDataAdapter(sSql, cnSales)

        daSales.Fill(Me.DsSales.SalesView)
        Call calcTotal()
    End Sub

    ' 2012/12/18 Add Start
    Friend Function getSalesViewSql() As String
        ' Builds the full query text and, as a side effect, resets and rebuilds sComment, so a
        ' caller of this Friend method also changes what the next print shows.
        Dim sSql, sSqlWhere, sSqlOrder As String

        sSql = ""
        sSqlWhere = ""
        sSqlOrder = ""

        ' The base condition always drops rows whose DelDate is set, and it lets every optional
        ' filter simply append " AND ...".
        sSqlWhere = " WHERE Tbl_Sales.DelDate IS NULL" & vbCrLf

        Me.sComment = ""

        ' 検索条件 - 売上日コード
        If Me.txtDateFrom.Text.Trim().Length > 0 Then
            sSqlWhere += " AND"
            ' Single quotes are doubled so the text stays inside the SQL literal, and style 111
            ' reads it as yyyy/mm/dd.
            sSqlWhere += " Tbl_Sales.SalesDate >= CONVERT(DATETIME, '" & Me.txtDateFrom.Text.Trim().Replace("'", "''") & "', 111)" & vbCrLf
            Me.sComment += " 売上日: " & Me.txtDateFrom.Text.Trim()
        End If
        If Me.txtDateTo.Text.Trim().Length > 0 Then
            sSqlWhere += " AND"
            ' Appending 23:59:59 makes the bound cover the whole end day: an end of yyyy/03/31
            ' still matches a sale at 15:00 on that day.
            sSqlWhere += " Tbl_Sales.SalesDate <= CONVERT(DATETIME, '" & Me.txtDateTo.Text.Trim().Replace("'", "''") & " 23:59:59', 111)" & vbCrLf
            ' With a start date the summary reads " 売上日: from ～ to"; with only an end date it uses
            ' the open-start form " 売上日: ～ to".
            If Me.sComment.IndexOf("売上日") > -1 Then
                Me.sComment += " ～ " & Me.txtDateTo.Text.Trim()
            Else
                Me.sComment += " 売上日: ～ " & Me.txtDateTo.Text.Trim()
            End If
        End If

        ' 検索条件 - 得意先名
        If Me.txtCustomer.Text.Trim().Length > 0 Then
            sSqlWhere += " AND"
            ' The pattern %text% matches the name anywhere, so "abc" finds any customer whose name
            ' contains it.
            sSqlWhere += " Mst_Customer.CustomerName LIKE('%" & Me.txtCustomer.Text.Trim.Replace("'", "''") & "%')" & vbCrLf
            ' A comma is added only when an earlier entry exists, so the summary never starts with
            ' a separator.
            If Me.sComment.Length > 0 Then
                Me.sComment += ","
            End If
            Me.sComment += " 得意先: " & Me.txtCustomer.Text.Trim()
        End If

        ' 検索条件 - 商品名
        If Me.txtProduct.Text.Trim().Length > 0 Then
            sSqlWhere += " AND "
            sSqlWhere += " Tbl_SalesDetail.ProductName LIKE('%" & Me.txtProduct.Text.Trim.Replace("'", "''") & "%')" & vbCrLf
            If Me.sComment.Length > 0 Then
                Me.sComment += ","
            End If
            Me.sComment += " 商品名: " & Me.txtProduct.Text.Trim()
        End If

        ' 検索条件 - 担当者コード
        If Not IsNothing(Me.cboStaff.SelectedValue) Then
            If Not IsDBNull(Me.cboStaff.SelectedValue) Then
                sSqlWhere += " AND "
                ' The selected code is inserted unquoted, so SQL compares it using StaffCD's
                ' column type.
                sSqlWhere += " Tbl_Sales.StaffCD = " & Me.cboStaff.SelectedValue & vbCrLf
                If Me.sComment.Length > 0 Then
                    Me.sComment += ","
                End If
                Me.sComment += " 担当者: " & Me.cboStaff.Text
            End If
        End If

        ' Ordering by date and then number keeps sales on the same day in a stable order for the
        ' grid, the print and the CSV.
        sSqlOrder = " ORDER BY Tbl_Sales.SalesDate, Tbl_Sales.SalesNo" & vbCrLf

        ' Joining Tbl_SalesDetail can give one row per detail line. Grouping by every selected
        ' column folds these back into one row per sale. A product filter therefore keeps a sale
        ' when any of its lines matches, and the header amounts are not repeated.
        sSql = "SELECT Tbl_Sales.SalesNo, Tbl_Sales.SalesDate, Tbl_Sales.Subject, " & vbCrLf & _
               "  Tbl_Sales.CustomerCD, Mst_Customer.CustomerName, Tbl_Sales.ContactFor, " & vbCrLf & _
               "  Tbl_Sales.Honorific, Tbl_Sales.StaffCD, Mst_Staff.StaffName, Tbl_Sales.Note, " & vbCrLf & _
               "  Tbl_Sales.Cost, Tbl_Sales.Price, Tbl_Sales.Tax, Tbl_Sales.TotalPrice, " & vbCrLf & _
               "  Tbl_Sales.EstimateNo, Tbl_Sales.RegDate, Tbl_Sales.RegMachine, " & vbCrLf & _
               "  Tbl_Sales.ChgDate, Tbl_Sales.ChgMachine, Tbl_Sales.DelDate, " & vbCrLf & _
               "  Tbl_Sales.DelMachine" & vbCrLf & _
               " FROM Tbl_Sales LEFT OUTER JOIN" & vbCrLf & _
               "  Tbl_SalesDetail ON Tbl_Sales.SalesNo = Tbl_SalesDetail.SalesNo LEFT OUTER JOIN" & vbCrLf & _
               "  Mst_Staff ON Tbl_Sales.StaffCD = Mst_Staff.StaffCD LEFT OUTER JOIN" & vbCrLf & _
               "  Mst_Customer ON Tbl_Sales.CustomerCD = Mst_Customer.CustomerCD" & vbCrLf & _
               sSqlWhere & vbCrLf & _
               " GROUP BY  Tbl_Sales.SalesNo, Tbl_Sales.SalesDate, Tbl_Sales.Subject, " & vbCrLf & _
               "  Tbl_Sales.CustomerCD, Mst_Customer.CustomerName, Tbl_Sales.ContactFor, " & vbCrLf & _
               "  Tbl_Sales.Honorific, Tbl_Sales.StaffCD, Mst_Staff.StaffName, Tbl_Sales.Note, " & vbCrLf & _
               "  Tbl_Sales.Cost, Tbl_Sales.Price, Tbl_Sales.Tax, Tbl_Sales.TotalPrice, " & vbCrLf & _
               "  Tbl_Sales.EstimateNo, Tbl_Sales.RegDate, Tbl_Sales.RegMachine, " & vbCrLf & _
               "  Tbl_Sales.ChgDate, Tbl_Sales.ChgMachine, Tbl_Sales.DelDate, " & vbCrLf & _
               "  Tbl_Sales.DelMachine" & vbCrLf & _
               sSqlOrder & ";" & vbCrLf

        Return sSql
    End Function
    ' 2012/12/18 Add End

    Private Sub calcTotal()
        ' The sums read the grid cells, not the dataset, and each cell value is converted to
        ' Integer as it is added.
        Dim nCostTotal As Integer = 0
        Dim nPriceTotal As Integer = 0
        Dim nTaxTotal As Integer = 0
        Dim nSumTotal As Integer = 0
        Dim i As Integer

        For i = 0 To Me.grdSales.RowCount - 1
            nCostTotal = nCostTotal + Me.grdSales.Item(Me.grdSales_Cost.Index, i).Value
            nPriceTotal = nPriceTotal + Me.grdSales.Item(Me.grdSales_Price.Index, i).Value
            nTaxTotal = nTaxTotal + Me.grdSales.Item(Me.grdSales_Tax.Index, i).Value
            nSumTotal = nSumTotal + Me.grdSales.Item(Me.grdSales_TotalPrice.Index, i).Value
        Next

        ' Each amount is formatted by modCalcTools.getInCommaNumber; cost and sales share the
        ' first label, and tax and grand total share the second.
        Me.lblTotal1.Text = "原価合計: \" & modCalcTools.getInCommaNumber(nCostTotal) & ".-　　"
        Me.lblTotal1.Text += "売上合計: \" & modCalcTools.getInCommaNumber(nPriceTotal) & ".-　　"
        Me.lblTotal2.Text = "消費税: \" & modCalcTools.getInCommaNumber(nTaxTotal) & ".-　　"
        Me.lblTotal2.Text += "総合計: \" & modCalcTools.getInCommaNumber(nSumTotal) & ".-"
    End Sub

    Private Sub grdSales_CellContentClick( _
                         ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdSales.CellContentClick
        Dim frmSalesReg As FrmSalesReg

        ' Only the edit column opens the editor, and RowIndex >= 0 excludes the header row. The
        ' grid is not reloaded when the dialog closes, so changes appear after the next search.
        If e.ColumnIndex = Me.grdSales_Edit.Index AndAlso e.RowIndex >= 0 Then
            frmSalesReg = New FrmSalesReg(CStr(Me.grdSales.Item(Me.grdSales_SalesNo.Index, e.RowIndex).Value))

            Me.Visible = False
            frmSalesReg.ShowDialog()
            frmSalesReg.Dispose()
            Me.Visible = True
        End If
    End Sub

    Private Sub grdSales_CellContentDoubleClick( _
                          ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdSales.CellContentDoubleClick
        Dim frmSalesReg As FrmSalesReg

        ' A double-click on any data cell opens the same editor for that row's sales number;
        ' negative indexes are header cells.
        If Not e.ColumnIndex < 0 Then
            If Not e.RowIndex < 0 Then
                frmSalesReg = New FrmSalesReg(CStr(Me.grdSales.Item(Me.grdSales_SalesNo.Index, e.RowIndex).Value))

                Me.Visible = False
                frmSalesReg.ShowDialog()
                frmSalesReg.Dispose()
                Me.Visible = True
            End If
        End If
    End Sub


    ' 右クリック時のカーソル制御
    Private Sub grdSales_MouseDown( _
                          ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdSales.MouseDown
        ' A right-click on a cell outside the selection moves the current cell there, so the
        ' context menu acts on the clicked cell. A click inside an existing selection leaves a
        ' multi-cell selection intact.
        If e.Button = MouseButtons.Right Then
            Dim ht As DataGridView.HitTestInfo = Me.grdSales.HitTest(e.X, e.Y)

            If ht.Type = DataGridViewHitTestType.Cell Then
                If Not Me.grdSales.Item(ht.ColumnIndex, ht.RowIndex).Selected Then
                    Me.grdSales.ClearSelection()
                    Me.grdSales.CurrentCell = Me.grdSales.Item(ht.ColumnIndex, ht.RowIndex)
                End If
            End If
        End If
    End Sub

    ' コンテキストメニュー設定
    Private Sub cmsSales_Opening( _
                      ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmsSales.Opening
        ' Copy is offered only when the grid has a current cell.
        If IsNothing(Me.grdSales.CurrentCell) Then
            Me.tsmCopy.Enabled = False
        Else
            Me.tsmCopy.Enabled = True
        End If
    End Sub

    ' コピー実行
    Private Sub tsmCopy_Click( _
                      ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmCopy.Click
        ' GetClipboardContent puts the selected cells on the clipboard in the grid's own text
        ' formats.
        Clipboard.SetDataObject(Me.grdSales.GetClipboardContent)
    End Sub

    Private Sub btnAddNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddNew.Click
        Dim frmSalesReg As FrmSalesReg

        ' No sales number is passed, so FrmSalesReg opens without an existing record.
        frmSalesReg = New FrmSalesReg()
        Me.Visible = False
        frmSalesReg.ShowDialog()
        frmSalesReg.Dispose()
        Me.Visible = True
    End Sub
    
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim frmPrevew As FrmPreview

        ' The preview receives the whole dataset and the filter summary from the last load.
        frmPrevew = New FrmPreview("売上一覧", Me.DsSales, Me.sComment)
        Me.Visible = False
        frmPrevew.ShowDialog()
        frmPrevew.Dispose()
        Me.Visible = True
    End Sub

    Private Sub btnOutputCSV_Click( _
        ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOutputCSV.Click
        Dim filePath As String
        Dim csvFileName As String = "売上一覧.csv"

        ' ファイル名を決定する
        filePath = modFileOperation.getSaveFileName(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory), csvFileName, "売上一覧 CSV出力")

        ' 保存ファイル名が取得できなかった場合
        If filePath.Length = 0 Then
            ' An empty path from getSaveFileName ends the export before any file is touched.
            Exit Sub
        End If

        Try
            Dim fs As System.IO.FileStream
            Dim wrt As System.IO.StreamWriter
            Dim sLine As String
            Dim i As Integer

            ' 保存ファイル名が存在する場合に削除
            If System.IO.File.Exists(filePath) Then
                Try
                    ' The old file is deleted after confirmation because File.OpenWrite does not
                    ' truncate. A shorter export written over a longer file would otherwise keep
                    ' the old trailing bytes.
                    If MsgBox("ファイル """ & filePath & """ は既に存在します。" & vbCrLf & vbCrLf & "上書きしますか？", MsgBoxStyle.OkCancel, "ファイルは既に存在します") = MsgBoxResult.Cancel Then
                        Exit Sub
                    End If
                    ' ファイルを削除する
                    System.IO.File.Delete(filePath)
                Catch ex As Exception
                    MsgBox("ファイルが削除できません。" & vbCrLf & vbCrLf & ex.ToString, MsgBoxStyle.OkOnly, "ファイル削除")
                    Exit Sub
                End Try
            End If

            fs = System.IO.File.OpenWrite(filePath)
            ' The file is written as Shift-JIS, not the StreamWriter default of UTF-8.
            wrt = New System.IO.StreamWriter(fs, System.Text.Encoding.GetEncoding("Shift-JIS"))
            Try

                ' 見出しを出力
                sLine = "売上日,"
                sLine += "得意先名,"
                sLine += "要件,"
                sLine += "原価,"
                sLine += "売上,"
                sLine += "消費税,"
                sLine += "合計金額,"
                sLine += "担当者"

                wrt.WriteLine(sLine)

                ' Date and amount cells are written as they are, while the text columns for
                ' customer, subject and staff pass through modFileOperation.getCsvCellString. The
                ' header has eight columns to match each row.
                For i = 0 To Me.grdSales.RowCount - 1
                    ' 売上日
                    sLine = Me.grdSales.Item(Me.grdSales_SalesDate.Index, i).Value & ","
                    sLine += modFileOperation.getCsvCellString(Me.grdSales.Item(Me.grdSales_CustomerName.Index, i).Value) & ","
                    sLine += modFileOperation.getCsvCellString(Me.grdSales.Item(Me.grdSales_Subject.Index, i).Value) & ","
                    sLine += Me.grdSales.Item(Me.grdSales_Cost.Index, i).Value & ","
                    sLine += Me.grdSales.Item(Me.grdSales_Price.Index, i).Value & ","
                    sLine += Me.grdSales.Item(Me.grdSales_Tax.Index, i).Value & ","
                    sLine += Me.grdSales.Item(Me.grdSales_TotalPrice.Index, i).Value & ","
                    sLine += modFileOperation.getCsvCellString(Me.grdSales.Item(Me.grdSales_StaffName.Index, i).Value)
                    wrt.WriteLine(sLine)
                Next

                wrt.Flush()
            Finally
                ' The writer and stream are closed even when a write fails; the outer Catch then
                ' reports that failure, or a failure to open the file.
                wrt.Close()
                fs.Close()
            End Try

            MsgBox("CSV出力が完了しました。", MsgBoxStyle.OkOnly, "CSV出力")
        Catch ex As Exception
            MsgBox("CSV出力に失敗しました。" & vbCrLf & vbCrLf & ex.ToString, , "CSV出力")
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Closing here ends the form; the search state and sComment are not kept.
        Me.Close()
    End Sub
End Class
