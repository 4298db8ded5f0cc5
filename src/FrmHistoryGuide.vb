Imports System.Data.SqlClient

''' <summary>
''' 履歴ガイド（過去の見積・売上の明細を選択する）
''' </summary>
Public Class FrmHistoryGuide

    ''' <summary>
    ''' 選択された伝票の区分（"見積" または "売上"）。DialogResult OK の時だけセットされる
    ''' </summary>
    Friend sSelectedCategory As String = Nothing
    ''' <summary>
    ''' True: 選択された明細1行、False: 選択された伝票の全明細
    ''' </summary>
    Friend bSearchEachProductFlg As Boolean = True
    ''' <summary>
    ''' Slip number of the chosen row. selectData sets it just before the form closes with OK,
    ''' together with sSelectedCategory.
    ''' </summary>
    Friend sSelectedNo As String = Nothing
    ''' <summary>
    ''' Set only when the search ran per detail. Otherwise it keeps whatever it held before, which
    ''' is Nothing on a new instance.
    ''' </summary>
    Friend sSelectedDetailNo As String = Nothing

    Private Sub FrmHistoryGuide_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.MaximizeBox = False
        ' Choosing index 0 lets loadData's no-selection guard pass. The index change also raises
        ' cboCategory_SelectedIndexChanged.
        cboCategory.SelectedIndex = 0
        ' With auto-generation off, the grid shows only the columns defined on the form, however
        ' many columns the query returns.
        grdHistory.AutoGenerateColumns = False
        loadData()
    End Sub

    ''' <summary>
    ''' Enter in either filter box reruns the search. Other keys only edit the text.
    ''' </summary>
    Private Sub txtSearch_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCustomerName.KeyDown, txtProductName.KeyDown
        If e.KeyCode = Keys.Enter Then
            loadData()
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        loadData()
    End Sub

    Private Sub chkEachProduct_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkEachProduct.CheckedChanged
        ' The product filter applies only in per-detail mode, so its box is disabled otherwise.
        ' loadData then also passes an empty product name.
        txtProductName.Enabled = chkEachProduct.Checked
        loadData()
    End Sub

    Private Sub cboCategory_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCategory.SelectedIndexChanged
        loadData()
    End Sub

    ''' <summary>
    ''' 見積・売上の履歴を読み込む
    ''' </summary>
    Private Sub loadData()
        ' No query runs while the combo has no selection.
        If cboCategory.SelectedIndex < 0 Then
            Exit Sub
        End If

        ' SqlDataAdapter.Fill opens the closed connection itself and closes it again when done.
        Dim cn As New SqlConnection(My.Settings.DBConnectionString)
        Dim da As New SqlDataAdapter(getHistorySql(chkEachProduct.Checked, cboCategory.Text), cn)
        ' The filters are bound as parameters and wrapped in % wildcards in the SQL. An empty
        ' trimmed text matches every customer, and a customer missing from Mst_Customer counts as
        ' an empty name through ISNULL.
        da.SelectCommand.Parameters.AddWithValue("@CustomerName", txtCustomerName.Text.Trim)
        ' In per-slip mode the SQL text has no @ProductName condition, so this value matters only
        ' per detail.
        da.SelectCommand.Parameters.AddWithValue("@ProductName", If(chkEachProduct.Checked, txtProductName.Text.Trim, ""))

        Dim dt As New DataTable
        da.Fill(dt)
        ' Each search binds a freshly filled table in place of the previous one.
        grdHistory.DataSource = dt
    End Sub

    ''' <summary>
    ''' 履歴のSELECT文を作成する（明細単位または伝票単位）
    ''' </summary>
    Private Function getHistorySql(ByVal bEachProduct As Boolean, ByVal sCategory As String) As String
        ' "見積" keeps only the estimate SELECT and "売上" only the sales SELECT. Any other text keeps
        ' both, joined by UNION ALL.
        Dim lstSql As New List(Of String)

        If sCategory <> "売上" Then
            lstSql.Add(getSlipSql("見積", "Tbl_Estimate", "EstimateNo", "EstimateDate", bEachProduct))
        End If
        If sCategory <> "見積" Then
            lstSql.Add(getSlipSql("売上", "Tbl_Sales", "SalesNo", "SalesDate", bEachProduct))
        End If

        ' The ORDER BY applies to the whole union: newest slip date first, then slip number
        ' descending, then detail number ascending. In per-slip mode DetailNo is NULL on every
        ' row.
        Return String.Join(vbCrLf & " UNION ALL" & vbCrLf, lstSql) & vbCrLf & _
            " ORDER BY SlipDate DESC, SlipNo DESC, DetailNo"
    End Function

    ''' <summary>
    ''' Builds one SELECT over a header table and its detail table, which is named sTable &amp;
    ''' "Detail" and shares the key column sNoColumn. Example: ("売上", "Tbl_Sales", "SalesNo",
    ''' "SalesDate", True) joins Tbl_Sales to Tbl_SalesDetail on SalesNo. Both branches emit the
    ''' same eleven columns in the same order, so the two SELECTs can be combined with UNION ALL.
    ''' </summary>
    Private Function getSlipSql(ByVal sCategory As String, ByVal sTable As String, ByVal sNoColumn As String, ByVal sDateColumn As String, ByVal bEachProduct As Boolean) As String
        Dim strSelect As String

        ' The category is written as an N'' literal so the Japanese text stays Unicode.
        ' getHistorySql passes only its two fixed literals here.
        strSelect = "SELECT N'" & sCategory & "' AS Category, H." & sNoColumn & " AS SlipNo, "
        If bEachProduct Then
            strSelect = strSelect & "D.DetailNo, H." & sDateColumn & " AS SlipDate, Mst_Customer.CustomerName, H.Subject," & vbCrLf
            strSelect = strSelect & "  D.ProductName, D.Type, D.Suu, D.UnitPrice, D.Price" & vbCrLf
            strSelect = strSelect & " FROM " & sTable & " AS H INNER JOIN" & vbCrLf
            ' The INNER JOIN leaves out slips that have no detail rows. Each remaining detail
            ' becomes one result row.
            strSelect = strSelect & "    " & sTable & "Detail AS D ON H." & sNoColumn & " = D." & sNoColumn & " LEFT OUTER JOIN" & vbCrLf
        Else
            strSelect = strSelect & "NULL AS DetailNo, H." & sDateColumn & " AS SlipDate, Mst_Customer.CustomerName, H.Subject," & vbCrLf
            ' Per slip, the detail columns are NULL placeholders and the amount comes from the
            ' header's Price. This gives one row per slip.
            strSelect = strSelect & "  NULL AS ProductName, NULL AS Type, NULL AS Suu, NULL AS UnitPrice, H.Price" & vbCrLf
            strSelect = strSelect & " FROM " & sTable & " AS H LEFT OUTER JOIN" & vbCrLf
        End If
        strSelect = strSelect & "    Mst_Customer ON H.CustomerCD = Mst_Customer.CustomerCD" & vbCrLf
        ' Headers with a DelDate are left out.
        strSelect = strSelect & " WHERE H.DelDate IS NULL" & vbCrLf
        strSelect = strSelect & "  AND ISNULL(Mst_Customer.CustomerName, N'') LIKE N'%' + @CustomerName + N'%'" & vbCrLf
        If bEachProduct Then
            ' LIKE on a NULL ProductName is not true, so even an empty @ProductName excludes
            ' details without a product name.
            strSelect = strSelect & "  AND D.ProductName LIKE N'%' + @ProductName + N'%'"
        End If
        Return strSelect
    End Function

    ''' <summary>
    ''' Only a click on the select column's content picks a row.
    ''' </summary>
    Private Sub grdHistory_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdHistory.CellContentClick
        ' RowIndex -1 is the header row.
        If e.ColumnIndex = grdHistory_Select.Index AndAlso e.RowIndex >= 0 Then
            selectData(e.RowIndex)
        End If
    End Sub

    Private Sub grdHistory_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdHistory.CellDoubleClick
        If e.RowIndex >= 0 Then
            selectData(e.RowIndex)
        End If
    End Sub

    ''' <summary>
    ''' 選択された行の伝票をセットして閉じる
    ''' </summary>
    Friend Sub selectData(ByVal iRowIndex As Integer)
        ' Category and slip number are read from the grid row and assigned to String fields by
        ' implicit conversion.
        sSelectedCategory = grdHistory(grdHistory_Category.Index, iRowIndex).Value
        sSelectedNo = grdHistory(grdHistory_SlipNo.Index, iRowIndex).Value
        ' The search mode is stored with the selection, so the caller knows whether
        ' sSelectedDetailNo belongs to it.
        bSearchEachProductFlg = chkEachProduct.Checked
        If bSearchEachProductFlg Then
            sSelectedDetailNo = grdHistory(grdHistory_DetailNo.Index, iRowIndex).Value.ToString
        End If
        ' OK lets a ShowDialog caller tell a selection apart from btnClose. Closing a modal form
        ' with Close alone reports Cancel.
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
