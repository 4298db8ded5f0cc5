Imports solnetor

Public Class TotalAcMonthTests
    Implements IClassFixture(Of TestDb)

    Private ReadOnly db As TestDb

    Public Sub New(ByVal fixture As TestDb)
        db = fixture
    End Sub

    ''' <summary>
    ''' Sales saved in April, twice in May and in June; the period April to May gives one row per
    ''' month with that month's sum, and June stays out.
    ''' </summary>
    <Fact>
    Public Sub SalesOfThePeriodAreTotalledPerCustomerAndMonth()
        ' Only the database that the search creates is needed here, so the returned management
        ' form is disposed at once; every later adapter call then goes through the connection
        ' string set on the next line.
        db.CreateDatabase("TotalAcMonth").Dispose()
        db.UseForProgram("TotalAcMonth")
        Dim iStaffCD As Integer = RegTestData.AddStaff("集計担当")
        Dim iCustomerCD As Integer = RegTestData.AddCustomer("月別テスト物産")
        SalesTestData.SaveSale("240001", New Date(2024, 4, 10), iCustomerCD, iStaffCD, 3, 5000)
        SalesTestData.SaveSale("240002", New Date(2024, 5, 12), iCustomerCD, iStaffCD, 1, 12000)
        ' The sale is at 18:00 on the last day of the period, after midnight of the To date. The
        ' expected May sum of 14000 shows that a date-only upper bound still counts it.
        SalesTestData.SaveSale("240003", New Date(2024, 5, 31, 18, 0, 0), iCustomerCD, iStaffCD, 2, 1000)
        ' June 1 lies outside April to May, so its 7000 must appear in no row and in no total.
        SalesTestData.SaveSale("240004", New Date(2024, 6, 1), iCustomerCD, iStaffCD, 1, 7000)

        Dim frm As New FrmTotalAcMonth
        Try
            frm.Show()
            frm.txtDateFrom.Text = "2024/04/01"
            frm.txtDateTo.Text = "2024/05/31"
            frm.btnSearch.PerformClick()

            Assert.Equal(2, frm.grdTotal.RowCount)
            Assert.Equal("月別テスト物産", frm.grdTotal("grdTotal_CustomerName", 0).Value)
            Assert.Equal("2024/04", frm.grdTotal("grdTotal_SalesYearMonth", 0).Value)
            ' April: quantity 3 × unit price 5000 = 15000. This is the pre-tax Price, not
            ' TotalPrice (15750).
            Assert.Equal(15000D, CDec(frm.grdTotal("grdTotal_SumPrice", 0).Value))
            Assert.Equal("2024/05", frm.grdTotal("grdTotal_SalesYearMonth", 1).Value)
            ' May: 1 × 12000 + 2 × 1000 = 14000.
            Assert.Equal(14000D, CDec(frm.grdTotal("grdTotal_SumPrice", 1).Value))
            ' 15000 + 14000 = 29000. June's 7000 is excluded from it.
            Assert.Contains("売上合計: \29,000.-", frm.lblTotal1.Text)
        Finally
            frm.Dispose()
        End Try
    End Sub

End Class

''' <summary>
''' A sale of one line at 5% tax, saved through the program's sales adapters.
''' </summary>
Public Module SalesTestData

    ''' <summary>
    ''' Builds one header row and one detail row for the sales number, with cost fields at zero.
    ''' </summary>
    Public Sub SaveSale(ByVal sSalesNo As String, ByVal dtSalesDate As Date, ByVal iCustomerCD As Integer, ByVal iStaffCD As Integer, ByVal dSuu As Double, ByVal nUnitPrice As Decimal)
        Dim ds As New DsSales
        ' The line price is also the header price. For example, 3 × 5000 gives 15000, with tax 750
        ' and total 15750 at the fixed 5% below.
        Dim nPrice As Decimal = CDec(dSuu) * nUnitPrice
        Dim head As DsSales.Tbl_SalesRow = ds.Tbl_Sales.NewTbl_SalesRow()
        head.SalesNo = sSalesNo
        head.SalesDate = dtSalesDate
        head.Subject = "納品"
        head.CustomerCD = iCustomerCD
        head.ContactFor = ""
        head.Honorific = "御中"
        head.StaffCD = iStaffCD
        head.Note = ""
        head.Cost = 0
        head.Price = nPrice
        head.Tax = nPrice * 0.05D
        head.TotalPrice = nPrice * 1.05D
        head.EstimateNo = ""
        head.TotalPrintFlg = True
        head.TaxRate = 0.05
        head.RegDate = Now
        head.RegMachine = "test"
        ds.Tbl_Sales.AddTbl_SalesRow(head)
        Dim line As DsSales.Tbl_SalesDetailRow = ds.Tbl_SalesDetail.NewTbl_SalesDetailRow()
        line.SalesNo = sSalesNo
        line.DetailNo = 1
        line.ProductName = "棚"
        line.Type = ""
        line.Unit = "台"
        line.Suu = dSuu
        line.UnitPrice = nUnitPrice
        line.CostPrice = 0
        line.Price = nPrice
        line.Note = ""
        line.InternalComment = ""
        line.RegDate = Now
        line.RegMachine = "test"
        ds.Tbl_SalesDetail.AddTbl_SalesDetailRow(line)
        ' The header is written first, then the detail row that carries the same SalesNo.
        Call New DsSalesTableAdapters.Tbl_SalesTableAdapter().Update(ds.Tbl_Sales)
        Call New DsSalesTableAdapters.Tbl_SalesDetailTableAdapter().Update(ds.Tbl_SalesDetail)
    End Sub

End Module
