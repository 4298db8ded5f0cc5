''' <summary>
''' 請求一覧＆請求書印刷: the demands that 請求データ作成 made, by year-month and customer. A row
''' opens 請求明細; the listed demands print as invoices or as the list.
''' </summary>
Public Class FrmDemandView

    Dim sPrintComment As String

#Region "フォームロード"
    Private Sub FrmDemandView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Defaults to the current month in yyyy/MM, the form 請求データ作成 writes.
        txtYearMonth.Text = Now.Year & "/" & Now.Month.ToString.PadLeft(2, "0")
        loadData()
    End Sub
#End Region

#Region "検索条件"
    ''' <summary>
    ''' An empty box lists every month.
    ''' </summary>
    Private Sub txtYearMonth_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtYearMonth.Validating
        Dim workDate As Date

        If txtYearMonth.Text.Trim.Length > 0 Then
            If Not isDate(txtYearMonth.Text.Trim & "/01") Then
                MsgBox("年月を yyyy/mm の形式で入力してください。", , "年月")
                e.Cancel = True
            Else
                workDate = Date.Parse(txtYearMonth.Text.Trim & "/01")
                txtYearMonth.Text = workDate.Year & "/" & workDate.Month.ToString.PadLeft(2, "0")
            End If
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        loadData()
    End Sub
#End Region

#Region "データの取込"
    ''' <summary>
    ''' The adapter reads every demand. Rows outside the conditions are taken out of the table, so
    ''' the grid, the invoices and the printed list all hold the same rows.
    ''' </summary>
    Private Sub loadData()
        Dim sYearMonth As String = txtYearMonth.Text.Trim
        Dim sCustomer As String = txtCustomer.Text.Trim

        Me.DemandViewTableAdapter.Fill(Me.DsDemand.DemandView)

        For Each row As DsDemand.DemandViewRow In Me.DsDemand.DemandView.Select()
            If (sYearMonth.Length > 0 AndAlso row.DemandYearMonth <> sYearMonth) OrElse _
                (sCustomer.Length > 0 AndAlso row.CustomerName.IndexOf(sCustomer) < 0) Then
                row.Delete()
            End If
        Next
        Me.DsDemand.DemandView.AcceptChanges()

        sPrintComment = "【検索条件】"
        If sYearMonth.Length > 0 Then
            sPrintComment = sPrintComment & "請求年月：" & sYearMonth & ", "
        End If
        If sCustomer.Length > 0 Then
            sPrintComment = sPrintComment & "得意先名(部分一致)：" & sCustomer & ", "
        End If
    End Sub

    ''' <summary>
    ''' The invoice data of every listed demand, built as 請求明細 builds it for one. A customer
    ''' with CopyPrintFlg set gets a second "(控)" invoice.
    ''' </summary>
    Private Function makeDemandData() As DsPrtDemand
        Dim DsTmp As DsPrtDemand = New DsPrtDemand()
        Dim adpDemand As New DsPrtDemandTableAdapters.Tbl_DemandTableAdapter()
        Dim adpSalesDetail As New DsPrtDemandTableAdapters.Tbl_SalesDetailTableAdapter()
        Dim adpMaker As New DsPrtDemandTableAdapters.Mst_MakerTableAdapter()
        Dim adpCustomer As New DsPrtDemandTableAdapters.Mst_CustomerTableAdapter()
        Dim adpBank As New DsPrtDemandTableAdapters.Mst_BankTableAdapter()

        Dim sCopyPrintFlg As String = "1"

        ' Each Fill appends the next customer's rows.
        adpDemand.ClearBeforeFill = False
        adpSalesDetail.ClearBeforeFill = False
        For Each row As DsDemand.DemandViewRow In Me.DsDemand.DemandView
            ' 請求情報を取得 
            adpDemand.FillByDemand(DsTmp.Tbl_Demand, sCopyPrintFlg, "", row.DemandYearMonth, row.CustomerCD)
            If row.CopyPrintFlg Then
                ' 複写の場合 
                adpDemand.FillByDemand(DsTmp.Tbl_Demand, sCopyPrintFlg, "(控)", row.DemandYearMonth, row.CustomerCD)
            End If
            ' 請求明細情報を取得 
            adpSalesDetail.FillByDemand(DsTmp.Tbl_SalesDetail, row.DemandYearMonth, row.CustomerCD)
        Next

        ' 得意先情報を取得 
        adpCustomer.Fill(DsTmp.Mst_Customer)
        ' メーカー情報を取得 
        adpMaker.Fill(DsTmp.Mst_Maker)
        ' 振込先を取得 
        adpBank.FillByDelFlg(DsTmp.Mst_Bank, False)

        ' ヘッダー情報を取得 
        Dim CorporateInf As DsPrtDemand.CorporateInfRow = _
        DirectCast(DsTmp.CorporateInf.NewRow(), DsPrtDemand.CorporateInfRow)
        CorporateInf.ZipCD = getPropertyValue("CorporationZipCD")
        CorporateInf.Address = getPropertyValue("CorporationAddress")
        CorporateInf.Building = getPropertyValue("CorporationBuilding")
        CorporateInf.CorporateName = getPropertyValue("CorporationName")
        CorporateInf.Tel = getPropertyValue("CorporationTel")
        CorporateInf.Fax = getPropertyValue("CorporationFax")
        DsTmp.CorporateInf.AddCorporateInfRow(CorporateInf)

        Return DsTmp
    End Function
#End Region

#Region "イベント"
    Private Sub grdDemand_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdDemand.CellContentClick
        If e.ColumnIndex = Me.grdDemand_Detail.Index AndAlso e.RowIndex >= 0 Then
            showDetail(e.RowIndex)
        End If
    End Sub

    Private Sub grdDemand_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grdDemand.CellContentDoubleClick
        If e.ColumnIndex >= 0 AndAlso e.RowIndex >= 0 Then
            showDetail(e.RowIndex)
        End If
    End Sub

    ''' <summary>
    ''' 請求明細 for the row. The list is read again afterwards because the note may have been
    ''' saved there.
    ''' </summary>
    Private Sub showDetail(ByVal iRowIndex As Integer)
        Dim frmDetail As New FrmDemandDetail(Me.grdDemand.Item(Me.grdDemand_DemandYearMonth.Index, iRowIndex).Value, _
                                             CInt(Me.grdDemand.Item(Me.grdDemand_CustomerCD.Index, iRowIndex).Value))
        Me.Visible = False
        frmDetail.ShowDialog()
        frmDetail.Dispose()
        Me.Visible = True
        loadData()
    End Sub

    Private Sub grdDemand_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles grdDemand.MouseDown
        '右クリック
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim hti As DataGridView.HitTestInfo = Me.grdDemand.HitTest(e.X, e.Y)
            If hti.Type = DataGridViewHitTestType.Cell Then
                If Not Me.grdDemand(hti.ColumnIndex, hti.RowIndex).Selected Then
                    Me.grdDemand.ClearSelection()
                    Me.grdDemand.CurrentCell = Me.grdDemand(hti.ColumnIndex, hti.RowIndex)
                End If
            End If
        End If
    End Sub

    Private Sub cmsDemand_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cmsDemand.Opening
        'CurrentCell が無い場合は「コピー」を無効にする
        If IsNothing(Me.grdDemand.CurrentCell) Then
            Me.tsmCopy.Enabled = False
        Else
            Me.tsmCopy.Enabled = True
        End If
    End Sub

    Private Sub tsmCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmCopy.Click
        Clipboard.SetDataObject(Me.grdDemand.GetClipboardContent())
    End Sub

    ''' <summary>
    ''' 請求書印刷: the invoices of the listed demands.
    ''' </summary>
    Private Sub btnPrintDemand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintDemand.Click
        If Me.DsDemand.DemandView.Count = 0 Then
            MsgBox("印刷する請求データがありません。", MsgBoxStyle.OkOnly, "請求書印刷")
            Exit Sub
        End If

        Dim frmPrev As New FrmPreview("請求書", makeDemandData(), "")
        frmPrev.ShowDialog()
        frmPrev.Dispose()
    End Sub

    ''' <summary>
    ''' 請求一覧: the listed demands with the conditions of the last search.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim frmPrev As New FrmPreview("請求一覧", Me.DsDemand, sPrintComment)
        frmPrev.ShowDialog()
        frmPrev.Dispose()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
#End Region

End Class
