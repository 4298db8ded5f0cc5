Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports solnetor

Public Class DemandJobTests
    Implements IClassFixture(Of TestDb)

    Private ReadOnly db As TestDb

    Public Sub New(ByVal fixture As TestDb)
        db = fixture
    End Sub

    Private Sub useNewDatabase(ByVal sDbName As String)
        db.CreateDatabase(sDbName).Dispose()
        db.UseForProgram(sDbName)
    End Sub

    ''' <summary>
    ''' 請求データ作成 as a user runs it: the year-month typed, the closing day as loaded, one
    ''' customer or the blank entry for all, the period as set for them or a custom one to the end
    ''' day given, 作成.
    ''' </summary>
    Private Shared Sub makeDemand(ByVal sYearMonth As String, ByVal customerCD As Object, Optional ByVal dtTo As Date = Nothing)
        Dim frm As New FrmMakeDemand
        Try
            frm.Show()
            frm.txtYearMonth.Focus()
            frm.txtYearMonth.Text = sYearMonth
            frm.cboCustomer.Focus()
            If customerCD Is Nothing Then
                frm.cboCustomer.SelectedIndex = 0
            Else
                frm.cboCustomer.SelectedValue = customerCD
            End If
            If dtTo <> Nothing Then
                frm.rdbCustom.Checked = True
                frm.dtpToDate.Value = dtTo
            End If
            Assert.Equal({"請求データ作成"}, Dialogs.CloseDialogsDuring(Sub() frm.btnCreateData.PerformClick()))
        Finally
            frm.Dispose()
        End Try
    End Sub

    Private Shared Function demandOf(ByVal sYearMonth As String, ByVal iCustomerCD As Integer) As Decimal()
        Dim dt = RegTestData.Rows("SELECT LatestCharge, Deposit, Adjustment, Balance, SalesPrice, Tax, Charge FROM Tbl_Demand WHERE DemandYearMonth = @Name AND CustomerCD = " & iCustomerCD, sYearMonth)
        Assert.Equal(1, dt.Rows.Count)
        Return dt.Rows(0).ItemArray.Select(Function(v) CDec(v)).ToArray()
    End Function

    ''' <summary>
    ''' April's sales, then May's sale and a receipt of a deposit and an adjustment. May's demand
    ''' for the customer carries April's charge, takes off the receipt and adds the sale and its
    ''' tax; made for all customers it adds the other customer's carried-over balance.
    ''' </summary>
    <Fact>
    Public Sub MonthDemandCarriesTheBalanceTakesOffReceiptsAndAddsSalesAndTax()
        useNewDatabase("DemandMake")
        Dim iStaffCD As Integer = RegTestData.AddStaff("請求担当")
        Dim iKou As Integer = RegTestData.AddCustomer("甲商事")
        Dim iOtsu As Integer = RegTestData.AddCustomer("乙商事")
        SalesTestData.SaveSale("240001", #4/10/2024#, iKou, iStaffCD, 1, 10000)
        SalesTestData.SaveSale("240002", #4/30/2024 18:00:00#, iOtsu, iStaffCD, 1, 3000)
        SalesTestData.SaveSale("240003", #5/15/2024#, iKou, iStaffCD, 2, 10000)
        ReceiptTestData.Register(#5/20/2024#, iKou, New Object() {1, "8000"}, New Object() {4, "500"})

        makeDemand("2024/04", Nothing)
        Assert.Equal({0D, 0D, 0D, 0D, 3000D, 150D, 3150D}, demandOf("2024/04", iOtsu))

        makeDemand("2024/05", iKou)
        ' previous charge 10,500 - deposit 8,000 - adjustment 500 = balance 2,000; + 20,000 + 1,000
        Assert.Equal({10500D, 8000D, 500D, 2000D, 20000D, 1000D, 23000D}, demandOf("2024/05", iKou))
        Assert.Equal(1, RegTestData.Rows("SELECT CustomerCD FROM Tbl_Demand WHERE DemandYearMonth = '2024/05'").Rows.Count)

        makeDemand("2024/05", Nothing)
        Assert.Equal({10500D, 8000D, 500D, 2000D, 20000D, 1000D, 23000D}, demandOf("2024/05", iKou))
        Assert.Equal({3150D, 0D, 0D, 3150D, 0D, 0D, 3150D}, demandOf("2024/05", iOtsu))
        Assert.Equal(0, RegTestData.Rows("SELECT SalesNo FROM Tbl_Sales WHERE DemandYearMonth IS NULL").Rows.Count)
        Assert.Equal("2024/05", RegTestData.Rows("SELECT DemandYearMonth FROM Tbl_Receipt").Rows(0)(0))
    End Sub

    ''' <summary>
    ''' May's sale and receipt already stamped with April by an April demand whose custom period ran
    ''' to the end of May. May's demand, for the customer and for all customers, totals the sale as
    ''' it totals the receipt.
    ''' </summary>
    <Fact>
    Public Sub MonthDemandTotalsSalesStampedWithAnotherMonthAsItDoesReceipts()
        useNewDatabase("DemandRestamp")
        Dim iStaffCD As Integer = RegTestData.AddStaff("請求担当")
        Dim iKou As Integer = RegTestData.AddCustomer("甲商事")
        SalesTestData.SaveSale("240001", #5/15/2024#, iKou, iStaffCD, 2, 10000)
        ReceiptTestData.Register(#5/20/2024#, iKou, New Object() {1, "8000"})

        For Each customerCD In New Object() {iKou, Nothing}
            makeDemand("2024/04", iKou, #5/31/2024#)
            Assert.Equal("2024/04", RegTestData.Rows("SELECT DemandYearMonth FROM Tbl_Sales").Rows(0)(0))
            Assert.Equal("2024/04", RegTestData.Rows("SELECT DemandYearMonth FROM Tbl_Receipt").Rows(0)(0))

            makeDemand("2024/05", customerCD)
            Dim demand As Decimal() = demandOf("2024/05", iKou)
            ' deposit, sales and tax
            Assert.Equal({8000D, 20000D, 1000D}, {demand(1), demand(4), demand(5)})
        Next
    End Sub

    ''' <summary>
    ''' 作成 with a custom period that ends before it starts and no demand day: refused, nothing
    ''' made.
    ''' </summary>
    <Fact>
    Public Sub WrongPeriodAndMissingDemandDayAreRefused()
        useNewDatabase("DemandChecks")
        RegTestData.AddCustomer("甲商事")
        Dim frm As New FrmMakeDemand
        Try
            frm.Show()
            frm.rdbCustom.Checked = True
            frm.dtpFromDate.Value = #5/31/2024#
            frm.dtpToDate.Value = #5/1/2024#
            frm.dtpDemandDate.Value = frm.dtpDemandDate.MinDate
            Assert.Equal({"請求データ作成"}, Dialogs.CloseDialogsDuring(Sub() frm.btnCreateData.PerformClick()))
        Finally
            frm.Dispose()
        End Try
        Assert.Equal(0, RegTestData.Rows("SELECT CustomerCD FROM Tbl_Demand").Rows.Count)
    End Sub

    ''' <summary>
    ''' 請求書詳細 as 請求一覧 opens it: the demand's amounts; a note typed shows in the invoice
    ''' preview, which prints; 登録 saves the note.
    ''' </summary>
    <Fact>
    Public Sub DetailShowsTheDemandPreviewsAndPrintsTheNoteAndSavesIt()
        useNewDatabase("DemandDetail")
        Dim iStaffCD As Integer = RegTestData.AddStaff("請求担当")
        Dim iKou As Integer = RegTestData.AddCustomer("甲商事")
        SalesTestData.SaveSale("240001", #5/15/2024#, iKou, iStaffCD, 2, 10000)
        makeDemand("2024/05", iKou)

        Dim frm As New FrmDemandDetail("2024/05", iKou)
        Try
            frm.Show()
            Assert.Equal("甲商事", frm.txtCustomer.Text)
            Assert.Equal("20,000", frm.txtSalesPrice.Text)
            Assert.Equal("1,000", frm.txtTax.Text)
            Assert.Equal("21,000", frm.txtCharge.Text)
            ' the sale's line and its tax line
            Assert.Equal({"棚", "消費税等"}, frm.DsPrtDemand.Tbl_SalesDetail.Select(Function(r) r.ProductName).ToArray())

            frm.txtNote.Text = "五月分"
            Dim lines As List(Of String) = Nothing
            DemandViewTests.WhileModal(Of FrmPreview)(Sub() frm.btnShowImage.PerformClick(),
                                                      Sub(p)
                                                          lines = ReportText.GetLines(CType(p.CrystalReportViewer1.ReportSource, ReportClass))
                                                          p.btnPrint.PerformClick()
                                                      End Sub)
            Dim iDemand As Integer = lines.IndexOf("[Tbl_Demand]")
            Assert.Contains("五月分", lines(iDemand + 2))
            Assert.Contains("21000", lines(iDemand + 2))

            Assert.Equal({"登録"}, Dialogs.CloseDialogsDuring(Sub() frm.btnReg.PerformClick()))
        Finally
            frm.Dispose()
        End Try
        Dim saved = RegTestData.Rows("SELECT Note, ChgDate FROM Tbl_Demand")
        Assert.Equal("五月分", saved.Rows(0)("Note"))
        Assert.False(IsDBNull(saved.Rows(0)("ChgDate")))
    End Sub

End Class
