' Shows a sales entry form that either opens an existing sale or starts a new one, optionally
' prefilled from an estimate. The parameterless constructor sets new mode (1), and the string
' constructor sets edit mode (2) and stores the sales number. On Load, the maker, product category
' and staff lookup tables are refilled. Then either loadData fills the form, or the form is
' cleared, given a year-based number and seeded by loadEstimateData when EstimateNo was set.
' loadEstimateData copies the estimate's header, customer and detail lines into DsSales and then
' calls calcPrice. Saved grid column settings and an optional saved font are applied last.
Partial Public Class FrmSalesReg
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' New-record mode; with EstimateNo left empty, Load does not copy any estimate.
    ''' </summary>
    Sub New()
        InitializeComponent()
        iEditMode = 1
        sEstimateNo = ""
    End Sub

    ''' <summary>
    ''' Edit mode; the stored number is passed to loadData when the form loads.
    ''' </summary>
    Sub New(ByVal lsSalesNo As String)
        InitializeComponent()
        iEditMode = 2
        sSalesNo = lsSalesNo
        sEstimateNo = ""
    End Sub

    ''' <summary>
    ''' Only read during Load in new mode, so it must be set before the form is shown to take
    ''' effect.
    ''' </summary>
    Friend Property EstimateNo As String
        Get
            Return sEstimateNo
        End Get
        Set(ByVal Value As String)
            sEstimateNo = Value
        End Set
    End Property

    Private Sub FrmSalesReg_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim smmta As New DsMstMakerTableAdapters.SelectMakerTableAdapter
        Dim spmta As New DsMstProductCategoryTableAdapters.SelectProductCategoryTableAdapter
        Dim ssta As New DsMstStaffTableAdapters.SelectStaffTableAdapter

        '制約条件チェック用
        DsMstMaker.SelectMaker.Clear()
        smmta.Fill(DsMstMaker.SelectMaker)
        DsMstProductCategory.Clear()
        spmta.Fill(DsMstProductCategory.SelectProductCategory)
        DsMstStaff.SelectStaff.Clear()
        ssta.Fill(DsMstStaff.SelectStaff)

        '処理開始
        '新規登録なら必要な項目はクリア
        If iEditMode = 2 Then
            loadData(sSalesNo)
            '対象データ反映
            btnPrintInvoice.Enabled = True
            btnPrintDemand.Enabled = True
            '削除ボタンON
            btnDel.Enabled = True
            'コピーボタンON
            btnCopy.Enabled = True
        Else
            'クリア
            clear()
            ' Builds the two-digit year followed by four zeros; for a year ending in 7, Mod 100
            ' gives 7, which pads to "07", so the number is "070000".
            sSalesNo = (Now.Year Mod 100).ToString.PadLeft(2, "0"c) + "0000"
            '見積有
            If sEstimateNo.Length > 0 Then
                ' The copied detail rows take the placeholder number built just above.
                loadEstimateData(sEstimateNo)
            End If
        End If

        tabSales.SelectedTab = tbpSales
        grdSales_SalesNo.Visible = False

        '設定読み込みと反映
        FrmGridColumnCustomize.setGridColumn(Me.Name, grdSales)
        FrmGridColumnCustomize.setGridColumn(Me.Name, grdCost)
        ' The saved font is applied to both tabs and both grids' cell styles only when one has
        ' been stored.
        If Not IsNothing(My.Settings.SalesGridFont) Then
            tbpSales.Font = My.Settings.SalesGridFont
            tbpCost.Font = My.Settings.SalesGridFont
            grdSales.DefaultCellStyle.Font = My.Settings.SalesGridFont
            grdSales.ColumnHeadersDefaultCellStyle.Font = My.Settings.SalesGridFont
            grdCost.DefaultCellStyle.Font = My.Settings.SalesGridFont
            grdCost.ColumnHeadersDefaultCellStyle.Font = My.Settings.SalesGridFont
        End If

        txtSalesDate.Select()
    End Sub

    Private Sub loadEstimateData(ByVal lsEstimateNo As String)
        Dim stata As New DsEstimateTableAdapters.Tbl_EstimateTableAdapter
        Dim sdta As New DsEstimateTableAdapters.Tbl_EstimateDetailTableAdapter
        Dim iDtlCnt As Integer

        Dim srDtl As DsSales.Tbl_SalesDetailRow
        Dim scm As DsMstCustomer.Mst_CustomerDataTable
        Dim scta As New DsMstCustomerTableAdapters.Mst_CustomerTableAdapter

        Dim etd As New DsEstimate.Tbl_EstimateDataTable
        Dim detd As New DsEstimate.Tbl_EstimateDetailDataTable

        '見積データ関連取得
        etd.Clear()
        stata.FillByEstimateNo(etd, lsEstimateNo)

        detd.Clear()
        sdta.FillByEstimateNo(detd, lsEstimateNo)
        ' Checked only after both fills; without a header the form closes, and Exit Sub skips the
        ' whole copy.
        If etd.Count = 0 Then
            MsgBox("見積情報が取得できません。", , "見積情報取得")
            Me.Close()
            Exit Sub
        End If

        '得意先情報取得
        scm = New DsMstCustomer.Mst_CustomerDataTable
        scm.Clear()
        scta.FillByCustomerCD(scm, etd(0).CustomerCD)
        '編集不可にする
        editableCustomerInf(False)
        ' If the customer is missing, only a message is shown; the customer fields stay as clear()
        ' left them.
        If scm.Count = 0 Then
            MsgBox("得意先情報が取得できません。" + vbCrLf + "得意先コード: " + CStr(etd(0).CustomerCD) + "が削除された可能性があります。" + vbCrLf + vbCrLf + "得意先を再度指定してください。", , "得意先情報取得")
        Else
            '顧客情報 反映
            txtCustomerCD.Text = CStr(scm(0).CustomerCD)
            txtCustomerName.Text = scm(0).CustomerName
            txtCustomerNameKana.Text = scm(0).CustomerNameKana
            cboCustomerMst_Honorific.Text = scm(0).Honorific
            txtZipCD.Text = scm(0).ZipCD
            txtAddress.Text = scm(0).Address
            txtBuilding.Text = scm(0).Building
            txtTel.Text = scm(0).Tel
            txtFax.Text = scm(0).Fax
        End If

        '参考データ反映
        txtSalesDate.Text = CStr(Now.Date)
        dtpSalesDate.Value = Now.Date
        txtSalesNo.Text = sSalesNo
        txtSubject.Text = etd(0).Subject
        txtContactFor.Text = etd(0).ContactFor
        cboHonorific.Text = etd(0).Honorific
        ' Three decimals are always shown; a rate of 0.1 appears as "0.100".
        txtTaxRate.Text = etd(0).TaxRate.ToString("0.000")
        cboStaff.SelectedValue = etd(0).StaffCD

        '見積データを売上データにする
        DsSales.Tbl_Sales.Clear()
        DsSales.Tbl_SalesDetail.Clear()

        '2.データ作成
        For iDtlCnt = 0 To detd.Count - 1
            'データの追加
            srDtl = DsSales.Tbl_SalesDetail.NewRow
            srDtl.SalesNo = sSalesNo
            ' Numbering restarts from 1 in estimate order; the third estimate line becomes
            ' DetailNo 3.
            srDtl.DetailNo = iDtlCnt + 1
            ' Nullable estimate columns are copied only when they hold a value, so null fields are
            ' left unset on the new row.
            If Not detd(iDtlCnt).IsProductCategoryCDNull Then
                srDtl.ProductCategoryCD = detd(iDtlCnt).ProductCategoryCD
            End If
            If Not detd(iDtlCnt).IsProductCDNull Then
                srDtl.ProductCD = detd(iDtlCnt).ProductCD
            End If
            srDtl.ProductName = detd(iDtlCnt).ProductName
            srDtl.Type = detd(iDtlCnt).Type
            If Not detd(iDtlCnt).IsMakerCDNull Then
                srDtl.MakerCD = detd(iDtlCnt).MakerCD
            End If
            If Not detd(iDtlCnt).IsSuuNull Then
                srDtl.Suu = detd(iDtlCnt).Suu
            End If
            srDtl.Unit = detd(iDtlCnt).Unit
            If Not detd(iDtlCnt).IsUnitCostPriceNull Then
                srDtl.UnitCostPrice = detd(iDtlCnt).UnitCostPrice
            End If
            srDtl.CostPrice = detd(iDtlCnt).CostPrice
            If Not detd(iDtlCnt).IsUnitPriceNull Then
                srDtl.UnitPrice = detd(iDtlCnt).UnitPrice
            End If
            If Not detd(iDtlCnt).IsPriceNull Then
                srDtl.Price = detd(iDtlCnt).Price
            End If
            srDtl.Note = detd(iDtlCnt).Note
            srDtl.InternalComment = detd(iDtlCnt).InternalComment
            ' Every copied row is stamped with the current time and this machine's host name.
            srDtl.RegDate = Now
            srDtl.RegMachine = System.Net.Dns.GetHostName
            DsSales.Tbl_SalesDetail.AddTbl_SalesDetailRow(srDtl)
        Next
        '金額計算
        calcPrice()
    End Sub

End Class
