''' <summary>
''' Builds a paged print dataset for a delivery slip from one sales header and its detail rows, then
''' shows it in FrmPreview. prtInvoice sets the page size, calls makeData to add one header row per
''' page and page-numbered detail lines padded with blanks to full pages, fills the maker, customer
''' and staff masters through table adapters, and adds one corporate-information row read with
''' getPropertyValue. Margins reach the preview only when setMargin was called before prtInvoice,
''' and only the first row of the sales table is read.
''' </summary>
Public Class ClsPrtInvoice
    ''' <summary>
    ''' Owned by this instance and handed to the preview form, which reads the headers, details,
    ''' masters and corporate row from it.
    ''' </summary>
    Private oInvoiceData As DsPrtInvoice
    ' 1ページの明細行数
    Private Const MAX_ROW As Integer = 10
    ''' <summary>
    ''' Set to MAX_ROW in prtInvoice before makeData, which divides by it; it is 0 until then.
    ''' </summary>
    Private iMaxRow As Integer

    ''' <summary>
    ''' Nothing until setMargin runs; indexed by the MARGIN_ constants below.
    ''' </summary>
    Private iArMargin() As Integer
    Private Const MARGIN_TOP As Integer = 0
    Private Const MARGIN_LEFT As Integer = 1
    Private Const MARGIN_RIGHT As Integer = 2
    Private Const MARGIN_BOTTOM As Integer = 3

    Public Sub New()
        oInvoiceData = New DsPrtInvoice
    End Sub

    Friend Sub setMargin(ByVal iTop As Integer, ByVal iLeft As Integer, ByVal iRight As Integer, ByVal iBottom As Integer)
        ReDim iArMargin(4)

        iArMargin(MARGIN_TOP) = iTop
        iArMargin(MARGIN_LEFT) = iLeft
        iArMargin(MARGIN_RIGHT) = iRight
        iArMargin(MARGIN_BOTTOM) = iBottom
    End Sub

    'プレビュー表示
    Public Sub prtInvoice(ByVal tblSales As DsSales.Tbl_SalesDataTable, ByVal tblSalesDetail As DsSales.Tbl_SalesDetailDataTable, ByVal sComment As String)
        Dim adoMst_Maker As New DsPrtInvoiceTableAdapters.Mst_MakerTableAdapter
        Dim adoMst_Customer As New DsPrtInvoiceTableAdapters.Mst_CustomerTableAdapter
        Dim adoMst_Staff As New DsPrtInvoiceTableAdapters.Mst_StaffTableAdapter

        iMaxRow = MAX_ROW

        '納品書データ作成
        makeData(tblSales, tblSalesDetail)

        'テーブルアダプタ―でデータセット
        adoMst_Maker.Fill(oInvoiceData.Mst_Maker)
        ' Customer and staff are filtered by codes from the first sales row, so tblSales must hold
        ' at least one row.
        adoMst_Customer.FillByCustomerCD(oInvoiceData.Mst_Customer, tblSales.Item(0).CustomerCD)
        adoMst_Staff.FillByStaffCD(oInvoiceData.Mst_Staff, tblSales.Item(0).StaffCD)

        '法人情報取得
        Dim rowCorpo As DsPrtInvoice.CorporateInfRow
        rowCorpo = oInvoiceData.CorporateInf.NewRow
        rowCorpo.ZipCD = getPropertyValue("CorporationZipCD")
        rowCorpo.Address = getPropertyValue("CorporationAddress")
        rowCorpo.Building = getPropertyValue("CorporationBuilding")
        rowCorpo.CorporateName = getPropertyValue("CorporationName")
        rowCorpo.Tel = getPropertyValue("CorporationTel")
        rowCorpo.Fax = getPropertyValue("CorporationFax")
        oInvoiceData.CorporateInf.AddCorporateInfRow(rowCorpo)

        Dim frm As FrmPreview

        frm = New FrmPreview("納品書", oInvoiceData, sComment)
        If Not IsNothing(iArMargin) Then
            frm.setMargin(iArMargin(MARGIN_TOP), iArMargin(MARGIN_LEFT), iArMargin(MARGIN_RIGHT), iArMargin(MARGIN_BOTTOM))
        End If
        ' The dialog blocks until the preview closes, after which the form is disposed.
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    Private Sub makeData(ByVal tblSales As DsSales.Tbl_SalesDataTable, ByVal tblSalesDetail As DsSales.Tbl_SalesDetailDataTable)
        Dim lRowCnt As Integer
        Dim iPrtCnt As Integer = 0
        Dim iPage As Integer
        Dim iMaxPage As Integer

        ' Pages come from the lines that print; a slip without lines still prints one page.
        For lRowCnt = 0 To tblSalesDetail.Count - 1
            If tblSalesDetail.Item(lRowCnt).RowState <> DataRowState.Deleted Then
                iPrtCnt += 1
            End If
        Next
        ' Ceiling division with 10 lines per page: 23 lines give (23 + 9) \ 10 = 3 pages, 20 give
        ' 2, and 0 give 0, raised to 1 by Math.Max.
        iMaxPage = Math.Max(1, (iPrtCnt + iMaxRow - 1) \ iMaxRow)

        ' One header row per page, each carrying its page number and the page count.
        Dim rowSales As DsPrtInvoice.Tbl_SalesRow
        For iPage = 1 To iMaxPage
            rowSales = oInvoiceData.Tbl_Sales.NewRow
            rowSales.SalesNo = tblSales.Item(0).SalesNo
            rowSales.Page = iPage
            rowSales.MaxPage = iMaxPage
            rowSales.SalesDate = tblSales.Item(0).SalesDate
            rowSales.Subject = tblSales.Item(0).Subject
            rowSales.CustomerCD = tblSales.Item(0).CustomerCD
            rowSales.ContactFor = tblSales.Item(0).ContactFor
            rowSales.Honorific = tblSales.Item(0).Honorific
            rowSales.StaffCD = tblSales.Item(0).StaffCD
            rowSales.Note = tblSales.Item(0).Note
            rowSales.Cost = tblSales.Item(0).Cost
            rowSales.Price = tblSales.Item(0).Price
            rowSales.Tax = tblSales.Item(0).Tax
            rowSales.TotalPrice = tblSales.Item(0).TotalPrice
            ' DemandYearMonth is copied only when set, leaving the column null in the print row
            ' otherwise.
            If Not tblSales.Item(0).IsDemandYearMonthNull Then
                rowSales.DemandYearMonth = tblSales.Item(0).DemandYearMonth
            End If
            rowSales.EstimateNo = tblSales.Item(0).EstimateNo
            rowSales.TotalPrintFlg = tblSales.Item(0).TotalPrintFlg
            rowSales.RegDate = tblSales.Item(0).RegDate
            rowSales.RegMachine = tblSales.Item(0).RegMachine
            oInvoiceData.Tbl_Sales.AddTbl_SalesRow(rowSales)
        Next

        '納品明細データ
        Dim rowSalesDetail As DsPrtInvoice.Tbl_SalesDetailRow
        ' The counter restarts to place each printed line: indexes 0-9 land on page 1, 10-19 on
        ' page 2.
        iPrtCnt = 0
        For lRowCnt = 0 To tblSalesDetail.Count - 1
            If tblSalesDetail.Item(lRowCnt).RowState <> DataRowState.Deleted Then
                rowSalesDetail = oInvoiceData.Tbl_SalesDetail.NewRow
                rowSalesDetail.SalesNo = tblSales.Item(0).SalesNo
                rowSalesDetail.Page = iPrtCnt \ iMaxRow + 1
                ' DetailNo comes from the source index, deleted rows included, so numbers can
                ' skip: with index 2 deleted the lines are numbered 1, 2, 4.
                rowSalesDetail.DetailNo = lRowCnt + 1
                ' Nullable source columns are copied only when set; the others are assigned
                ' directly.
                If Not tblSalesDetail.Item(lRowCnt).IsProductCategoryCDNull Then
                    rowSalesDetail.ProductCategoryCD = tblSalesDetail.Item(lRowCnt).ProductCategoryCD
                End If
                If Not tblSalesDetail.Item(lRowCnt).IsProductCDNull Then
                    rowSalesDetail.ProductCD = tblSalesDetail.Item(lRowCnt).ProductCD
                End If
                rowSalesDetail.ProductName = tblSalesDetail.Item(lRowCnt).ProductName
                rowSalesDetail.Type = tblSalesDetail.Item(lRowCnt).Type
                If Not tblSalesDetail.Item(lRowCnt).IsMakerCDNull Then
                    rowSalesDetail.MakerCD = tblSalesDetail.Item(lRowCnt).MakerCD
                End If
                If Not tblSalesDetail.Item(lRowCnt).IsSuuNull Then
                    rowSalesDetail.Suu = tblSalesDetail.Item(lRowCnt).Suu
                End If
                rowSalesDetail.Unit = tblSalesDetail.Item(lRowCnt).Unit
                If Not tblSalesDetail.Item(lRowCnt).IsUnitCostPriceNull Then
                    rowSalesDetail.UnitCostPrice = tblSalesDetail.Item(lRowCnt).UnitCostPrice
                End If
                rowSalesDetail.CostPrice = tblSalesDetail.Item(lRowCnt).CostPrice
                If Not tblSalesDetail.Item(lRowCnt).IsUnitPriceNull Then
                    rowSalesDetail.UnitPrice = tblSalesDetail.Item(lRowCnt).UnitPrice
                End If
                If Not tblSalesDetail.Item(lRowCnt).IsPriceNull Then
                    rowSalesDetail.Price = tblSalesDetail.Item(lRowCnt).Price
                End If
                rowSalesDetail.Note = tblSalesDetail.Item(lRowCnt).Note
                rowSalesDetail.RegDate = tblSalesDetail.Item(lRowCnt).RegDate
                rowSalesDetail.RegMachine = tblSalesDetail.Item(lRowCnt).RegMachine
                oInvoiceData.Tbl_SalesDetail.AddTbl_SalesDetailRow(rowSalesDetail)
                iPrtCnt += 1
            End If
        Next

        '　最終ページの残り行に空白明細を追加
        Dim iCnt As Integer
        ' Fills the last page to iMaxRow lines: 23 lines on 3 pages add 30 - 23 = 7 blanks, and an
        ' empty slip gets 10 blanks on page 1.
        For iCnt = 0 To iMaxPage * iMaxRow - iPrtCnt - 1
            rowSalesDetail = oInvoiceData.Tbl_SalesDetail.NewRow
            rowSalesDetail.SalesNo = tblSales.Item(0).SalesNo
            rowSalesDetail.Page = iMaxPage
            ' After the loop above lRowCnt equals tblSalesDetail.Count, so blank lines are
            ' numbered on from it: with 23 source rows they get 24, 25 and so on.
            rowSalesDetail.DetailNo = lRowCnt + iCnt + 1
            rowSalesDetail.ProductName = ""
            rowSalesDetail.Type = ""
            rowSalesDetail.Unit = ""
            ' Blank lines set only the text columns, CostPrice and the registration fields; the
            ' other numeric columns stay null.
            rowSalesDetail.CostPrice = 0
            rowSalesDetail.Note = ""
            rowSalesDetail.RegDate = Now
            rowSalesDetail.RegMachine = ""
            oInvoiceData.Tbl_SalesDetail.AddTbl_SalesDetailRow(rowSalesDetail)
        Next
    End Sub

End Class
