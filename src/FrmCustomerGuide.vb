''' <summary>
''' A customer lookup dialog: Load fills customer-group lists into two datasets, then every search
''' trigger (Enter in a text box, group change, Search button) calls loadData. loadData rebuilds the
''' grid's Mst_Customer table from the SQL that getCustomerViewSql builds out of the current filter
''' values. Clicking the select column, double-clicking a cell, pressing Enter in the grid or
''' clicking Select copies that row's CustomerCD into sSelectedValue and closes with OK. Close
''' returns Cancel and leaves sSelectedValue unchanged, so callers should check DialogResult before
''' reading it.
''' </summary>
Public Class FrmCustomerGuide
    Private Sub FrmCustomerGuide_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' One adapter fills two distinct datasets, so each binding gets its own copy of the group
        ' rows.
        Dim customerGrpSelectTableAdapter As New DsMstCustomerGrpTableAdapters.CustomerGrp_SelectTableAdapter
        customerGrpSelectTableAdapter.Fill(Me.DsMstCustomerGrpSearch.CustomerGrp_Select)
        customerGrpSelectTableAdapter.Fill(Me.DsMstCustomerGrp.CustomerGrp_Select)


        ' With every text box empty, the first search lists all non-deleted customers, narrowed
        ' only by whatever group the combo already holds.
        loadData()
    End Sub

    ''' <summary>
    ''' Stays Nothing until a row is chosen; it is Friend so the caller can read it after ShowDialog
    ''' returns.
    ''' </summary>
    Friend sSelectedValue As String = Nothing

    Private Sub txtCustomerNameKana_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCustomerNameKana.KeyDown
        If e.KeyCode = Keys.Enter Then
            loadData()
        End If
    End Sub

    Private Sub txtCustomerName_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtCustomerName.KeyDown
        If e.KeyCode = Keys.Enter Then
            loadData()
        End If
    End Sub

    Private Sub txtAddress_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtAddress.KeyDown
        If e.KeyCode = Keys.Enter Then
            loadData()
        End If
    End Sub

    ''' <summary>
    ''' Searches as soon as the group changes; this can also fire while the combo is being bound
    ''' during Load.
    ''' </summary>
    Private Sub cboSearchCustomerGrp_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboSearchCustomerGrp.SelectedIndexChanged
        loadData()
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        loadData()
    End Sub

    ''' <summary>
    ''' Clears the bound table before refilling it, so results replace the previous search instead
    ''' of being appended to it.
    ''' </summary>
    Private Sub loadData()
        Dim da As SqlClient.SqlDataAdapter
        Dim cn As SqlClient.SqlConnection
        Dim strSelect As String
        Dim strWhere As String = ""
        Dim strOrder As String = ""

        strSelect = ""
        ' No explicit Open is needed because SqlDataAdapter.Fill opens a closed connection and
        ' closes it again afterwards.
        cn = New SqlClient.SqlConnection(My.Settings.DBConnectionString)

        '得意先マスタテーブル初期化
        Me.DsMstCustomer.Mst_Customer.Clear()

        'データセットテーブル設定
        strSelect = getCustomerViewSql(Me.txtCustomerNameKana.Text, Me.txtCustomerName.Text, Me.txtAddress.Text, cboSearchCustomerGrp.SelectedValue)

        'データアダプタにSQL文設定
        da = New SqlClient.SqlDataAdapter(strSelect, cn)

        'データセットテーブル設定
        da.Fill(Me.DsMstCustomer.Mst_Customer)

    End Sub

    ''' <summary>
    ''' Builds the customer SELECT from the filters, adding an AND clause only for non-blank text
    ''' and a non-null group. For example, kana "ab" with the other fields blank and no group gives
    ''' the two DelFlg conditions plus CustomerNameKana LIKE('%ab%'), ordered by kana.
    ''' </summary>
    Friend Function getCustomerViewSql(ByVal sCustomerNameKana As String, _
                                 ByVal sCustomerName As String, _
                                 ByVal sAddress As String, _
                                 ByVal oCustomerGrpCD As Object) As String
        Dim strSelect As String = ""
        Dim strWhere As String = ""
        Dim strOrder As String = ""

        '検索時の項目位置移動で空白が検索されないように、必ずWhere句は入れる
        strWhere = " WHERE Mst_Customer.DelFlg = 0" & vbCrLf & _
            " AND (Mst_CustomerGrp.DelFlg = 0 OR Mst_CustomerGrp.DelFlg IS NULL)"

        'かな
        If sCustomerNameKana.Trim.Length > 0 Then
            ' Whitespace-only input is skipped by the Trim test, but non-blank input goes into the
            ' pattern untrimmed.
            strWhere = strWhere & " AND"
            strWhere = strWhere & " Mst_Customer.CustomerNameKana LIKE('%" & sCustomerNameKana.Replace("'", "''") & "%')" & vbCrLf
        End If

        '得意先名
        If sCustomerName.Trim.Length > 0 Then
            strWhere = strWhere & " AND"
            ' Single quotes are doubled to stay inside the literal, so O'Ka becomes
            ' LIKE('%O''Ka%').
            strWhere = strWhere & " Mst_Customer.CustomerName LIKE('%" & sCustomerName.Replace("'", "''") & "%')" & vbCrLf
        End If

        '住所
        If sAddress.Trim.Length > 0 Then
            strWhere = strWhere & " AND Mst_Customer.Address LIKE('%" & sAddress.Replace("'", "''") & "%')" & vbCrLf
        End If

        '得意先区分
        If Not IsDBNull(oCustomerGrpCD) AndAlso Not IsNothing(oCustomerGrpCD) Then
            '区分CDはオブジェクト型でもロード可のため、数値へ変換して判定
            Dim iCustomerGrpCD As Integer = oCustomerGrpCD
            ' The group value is converted implicitly to Integer, so a value that cannot be
            ' converted raises an exception here instead of producing SQL.
            strWhere = strWhere & " AND Mst_Customer.CustomerGrpCD = " & iCustomerGrpCD & vbCrLf
        End If

        'ソート条件設定
        strOrder = " ORDER BY Mst_Customer.CustomerNameKana"

        'SQL設定
        strSelect = "SELECT Mst_Customer.CustomerCD, Mst_Customer.CustomerName," & vbCrLf
        strSelect = strSelect & "  Mst_Customer.CustomerNameKana, Mst_Customer.Honorific, Mst_Customer.ZipCD," & vbCrLf
        strSelect = strSelect & "  Mst_Customer.Address, Mst_Customer.Building, Mst_Customer.Tel," & vbCrLf
        strSelect = strSelect & "  Mst_Customer.Fax, Mst_CustomerGrp.CustomerGrpCD, Mst_Customer.ClosingDate," & vbCrLf
        strSelect = strSelect & "  Mst_Customer.CopyPrintFlg, Mst_Customer.DelFlg, " & vbCrLf
        strSelect = strSelect & "  Mst_Customer.RegDate, Mst_Customer.RegMachine, Mst_Customer.ChgDate," & vbCrLf
        strSelect = strSelect & "  Mst_Customer.ChgMachine, Mst_Customer.DelDate, Mst_Customer.DelMachine" & vbCrLf
        ' The outer join keeps customers that have no matching group; the IS NULL branch of the
        ' fixed WHERE clause stops the DelFlg test from dropping them.
        strSelect = strSelect & " From Mst_Customer LEFT OUTER JOIN" & vbCrLf
        strSelect = strSelect & "    Mst_CustomerGrp ON Mst_Customer.CustomerGrpCD = Mst_CustomerGrp.CustomerGrpCD" & vbCrLf
        strSelect = strSelect & strWhere & vbCrLf
        strSelect = strSelect & strOrder & ";" & vbCrLf

        Return strSelect

    End Function

    Private Sub grdCustomer_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdCustomer.CellContentClick
        ' Reacts only to the select column, and RowIndex >= 0 excludes the header row.
        If e.ColumnIndex = grdCustomer_Select.Index _
                And e.RowIndex >= 0 Then

            sSelectedValue = grdCustomer(grdCustomer_CustomerCD.Index, e.RowIndex).Value
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub grdCustomer_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdCustomer.CellContentDoubleClick
        ' A double-click on any data cell selects that row, not just the select column.
        If e.ColumnIndex >= 0 And e.RowIndex >= 0 Then
            sSelectedValue = grdCustomer(grdCustomer_CustomerCD.Index, e.RowIndex).Value
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub grdCustomer_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grdCustomer.KeyDown
        If e.KeyCode = Keys.Enter Then
            If Not IsNothing(Me.grdCustomer.CurrentCell) Then
                ' Enter takes the row of the current cell; with no current cell nothing happens
                ' and the dialog stays open.
                sSelectedValue = grdCustomer(grdCustomer_CustomerCD.Index, Me.grdCustomer.CurrentCell.RowIndex).Value
                Me.DialogResult = Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        End If
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If Not IsNothing(Me.grdCustomer.CurrentRow) Then
            ' The guard tests CurrentRow, but the row index is read from CurrentCell.
            sSelectedValue = grdCustomer(grdCustomer_CustomerCD.Index, Me.grdCustomer.CurrentCell.RowIndex).Value
            Me.DialogResult = Windows.Forms.DialogResult.OK
            Me.Close()
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Cancel tells the caller not to use sSelectedValue, which keeps any earlier value.
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
