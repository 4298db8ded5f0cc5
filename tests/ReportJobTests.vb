Imports System.Data.SqlClient
Imports solnetor

''' <summary>
''' All tests share one Reports database that is filled once. Every expected figure below derives
''' from the four slips, the May demands and the June receipt that makeSlips records.
''' </summary>
Public Class ReportJobTests
    Implements IClassFixture(Of TestDb)

    Private ReadOnly db As TestDb
    ''' <summary>
    ''' Shared, so it survives the new instance xUnit builds for each test and the data is made only
    ''' once.
    ''' </summary>
    Private Shared bMade As Boolean

    Public Sub New(ByVal fixture As TestDb)
        db = fixture
        ' Only the first instance creates and fills the database; later instances skip straight to
        ' setting the connection.
        If Not bMade Then
            db.CreateDatabase("Reports").Dispose()
            db.UseForProgram("Reports")
            makeSlips()
            bMade = True
        End If
        ' Repeated for every test so the program's connection names Reports even if it was pointed
        ' elsewhere after the data was made.
        db.UseForProgram("Reports")
    End Sub

    ''' <summary>
    ''' Keys of the masters and customers created by makeSlips. They are Shared so tests in later
    ''' instances can use them without rebuilding.
    ''' </summary>
    Private Shared iGrp, iCatA, iCatB, iDesk, iChair, iAoba, iMidori As Integer

    ''' <summary>
    ''' Masters, then four sales slips over 2024/05 and 2024/06 entered through 売上入力, the May
    ''' demands as 請求データ作成 saves them and a June receipt of 30,000 from 青葉 as 入金入力 saves it.
    '''   2024/05/10 青葉: 机 x2 (20,000 / cost 12,000), 椅子 x4 (12,000 / 8,000)
    '''   2024/05/20 緑町: 机 x1 (10,000 / 6,000)
    '''   2024/06/05 青葉: 椅子 x3 (9,000 / 6,000)
    '''   2024/06/15 緑町: 机 x1 (10,000 / 6,000), 椅子 x2 (6,000 / 4,000)
    ''' </summary>
    Private Sub makeSlips()
        Dim iStaff As Integer = RegTestData.AddStaff("集計担当")
        ' Each Insert returns the new row's key, read back as the table's largest code.
        iGrp = Insert("INSERT INTO Mst_CustomerGrp (CustomerGrpName, Sort, DelFlg, RegDate, RegMachine) VALUES (N'法人', 1, 0, GETDATE(), 't')", "Mst_CustomerGrp")
        iCatA = Insert("INSERT INTO Mst_ProductCategory (ProductCategoryName, Sort, DelFlg, RegDate, RegMachine) VALUES (N'家具', 1, 0, GETDATE(), 't')", "Mst_ProductCategory")
        iCatB = Insert("INSERT INTO Mst_ProductCategory (ProductCategoryName, Sort, DelFlg, RegDate, RegMachine) VALUES (N'備品', 2, 0, GETDATE(), 't')", "Mst_ProductCategory")
        iDesk = Insert("INSERT INTO Mst_Product (ProductName, ProductNameKana, Type, ProductCategoryCD, Unit, UnitCostPrice, UnitPrice, DelFlg, RegDate, RegMachine) VALUES (N'机', N'ツクエ', 'D1', " & iCatA & ", N'台', 6000, 10000, 0, GETDATE(), 't')", "Mst_Product")
        iChair = Insert("INSERT INTO Mst_Product (ProductName, ProductNameKana, Type, ProductCategoryCD, Unit, UnitCostPrice, UnitPrice, DelFlg, RegDate, RegMachine) VALUES (N'椅子', N'イス', 'C1', " & iCatB & ", N'脚', 2000, 3000, 0, GETDATE(), 't')", "Mst_Product")
        iAoba = RegTestData.AddCustomer("青葉商事")
        iMidori = RegTestData.AddCustomer("緑町工業")
        ' Only 青葉 joins the group, which the group-narrowed customer total depends on. Passing
        ' Nothing as the table name skips reading a key back.
        Insert("UPDATE Mst_Customer SET CustomerGrpCD = " & iGrp & " WHERE CustomerCD = " & iAoba, Nothing)

        ' The four slips of the summary. Each array is {product code, quantity}.
        enterSale("2024/05/10", iAoba, iStaff, {iDesk, 2}, {iChair, 4})
        enterSale("2024/05/20", iMidori, iStaff, {iDesk, 1})
        enterSale("2024/06/05", iAoba, iStaff, {iChair, 3})
        enterSale("2024/06/15", iMidori, iStaff, {iDesk, 1}, {iChair, 2})
        ' The demands are made after the sales so that May's totals include both May slips.
        makeMayDemands()

        ' 入金入力 saves a receipt as NewRow, AddTbl_ReceiptRow, Update.
        Dim dtReceipt As New DsReceipt.Tbl_ReceiptDataTable
        Dim rowReceipt As DsReceipt.Tbl_ReceiptRow = dtReceipt.NewRow()
        ' The June receipt of 30,000 that the receivable list subtracts for 青葉.
        rowReceipt.ReceiptDate = #6/25/2024# : rowReceipt.CustomerCD = iAoba
        rowReceipt.Deposit = 30000 : rowReceipt.Adjustment = 0 : rowReceipt.Amount = 30000
        rowReceipt.RegDate = Now : rowReceipt.RegMachine = "test"
        dtReceipt.AddTbl_ReceiptRow(rowReceipt)
        Call New DsReceiptTableAdapters.Tbl_ReceiptTableAdapter().Update(dtReceipt)
    End Sub

    ''' <summary>
    ''' The May demands (closing day 31) as 請求データ作成 saves them: the month's sales totals from
    ''' SalesMonthTotalTableAdapter, no earlier demand or receipt, through Tbl_DemandTableAdapter.
    ''' </summary>
    Private Shared Sub makeMayDemands()
        Dim adpTotal As New DsSalesTableAdapters.SalesMonthTotalTableAdapter
        Dim adpDemand As New DsDemandTableAdapters.Tbl_DemandTableAdapter
        Dim dtDemand As New DsDemand.Tbl_DemandDataTable
        For Each iCustomerCD In {iAoba, iMidori}
            Dim dtTotal As New DsSales.SalesMonthTotalDataTable
            ' The month ends at 23:59:59 on the 31st. The totals give the May charges that the
            ' June receivable list carries over: 33,600 for 青葉 and 10,500 for 緑町.
            adpTotal.FillByTotal_CustomerCD(dtTotal, #5/1/2024#, #5/31/2024 11:59:59 PM#, "2024/05", iCustomerCD)
            Dim row As DsDemand.Tbl_DemandRow = dtDemand.NewRow()
            row.DemandYearMonth = "2024/05" : row.CustomerCD = iCustomerCD
            row.DemandDate = #5/31/2024# : row.DemandDateFrom = #5/1/2024# : row.DemandDateTo = #5/31/2024#
            row.LatestCharge = 0 : row.Deposit = 0 : row.Adjustment = 0 : row.Balance = 0
            ' Index 0 is read without a check because both customers have May sales, so each gets
            ' a total row.
            row.SalesPrice = dtTotal(0).SUM_Price : row.Tax = dtTotal(0).SUM_Tax
            ' Balance is 0 because there is no earlier demand or receipt, so Charge is the sales
            ' plus the tax.
            row.Charge = row.Balance + row.SalesPrice + row.Tax
            row.Note = "" : row.RegDate = Now : row.RegMachine = "test"
            dtDemand.AddTbl_DemandRow(row)
        Next
        adpDemand.Update(dtDemand)
    End Sub

    ''' <summary>
    ''' Runs one statement. When sTable is given, it returns the largest code in a column named
    ''' after the table without "Mst_" plus "CD", e.g. Mst_ProductCategory gives ProductCategoryCD.
    ''' Otherwise it returns 0.
    ''' </summary>
    Private Shared Function Insert(ByVal sSql As String, ByVal sTable As String) As Integer
        Using cn As New SqlConnection(solnetor.My.MySettings.Default.DBConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand(sSql, cn)
            cmd.ExecuteNonQuery()
            If sTable Is Nothing Then Return 0
            Return CInt(New SqlCommand("SELECT MAX(" & sTable.Replace("Mst_", "") & "CD) FROM " & sTable, cn).ExecuteScalar())
        End Using
    End Function

    ''' <summary>
    ''' Enters one slip through 売上入力 the way a user would, then registers it. Each line array is
    ''' {product code, quantity}.
    ''' </summary>
    Private Shared Sub enterSale(ByVal sDate As String, ByVal iCustomerCD As Integer, ByVal iStaff As Integer, ByVal ParamArray lines As Integer()())
        Dim frm As New FrmSalesReg
        Try
            frm.Show()
            frm.txtSalesDate.Text = sDate
            frm.txtCustomerCD.Text = CStr(iCustomerCD)
            ' Pressing Enter runs the customer code lookup that fills in the customer.
            RegTestData.PressEnter(frm.txtCustomerCD)
            frm.txtSubject.Text = "納品"
            frm.cboStaff.SelectedValue = iStaff
            For Each l In lines
                ' The product's master values go into the line as the product code lookup puts them;
                ' the quantity is typed again so the line is priced with them.
                Dim p = RegTestData.Rows("SELECT ProductName, ProductCategoryCD, UnitCostPrice, UnitPrice FROM Mst_Product WHERE ProductCD = " & l(0)).Rows(0)
                ' Price and quantity are typed into a new grid line, with the unit price taken
                ' from the master as a whole number.
                RegTestData.EnterLine(frm.grdSales, frm.DsSales.Tbl_SalesDetail, p("ProductName"), CStr(l(1)), CStr(CInt(p("UnitPrice"))))
                ' The line just entered is the last detail row, so the master values are written
                ' to it.
                Dim row = frm.DsSales.Tbl_SalesDetail(frm.DsSales.Tbl_SalesDetail.Count - 1)
                row.ProductCD = l(0) : row.ProductCategoryCD = p("ProductCategoryCD") : row.UnitCostPrice = p("UnitCostPrice")
                ' Typing the quantity again makes the form reprice the line using the cost and
                ' category just set.
                JobDialogs.TypeCell(frm.grdSales, frm.grdSales_Suu.Index, frm.DsSales.Tbl_SalesDetail.Count - 1, CStr(l(1)))
            Next
            ' CloseDialogsDuring dismisses the messages 登録 raises and returns their captions. The
            ' assertion requires a 登録 message among them.
            Dim captions = Dialogs.CloseDialogsDuring(Sub() frm.btnRegist.PerformClick())
            Assert.Contains("登録", captions)
        Finally
            frm.Dispose()
        End Try
    End Sub

    ''' <summary>Runs an action that opens a modal form, looks at the form once loaded, then closes it.</summary>
    Private Shared Function seeDialog(ByVal action As Action, ByVal look As Action(Of Form)) As Integer
        ' Counts the new modal forms seen while the action runs.
        Dim n As Integer = 0
        ' Forms already open are recorded so that only forms opened by the action are handled.
        Dim before As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim timer As New Timer With {.Interval = 100}
        ' The action blocks inside the modal form's loop, so this tick handler does the work from
        ' inside that loop.
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If Not before.Contains(f) AndAlso f.Modal AndAlso f.Visible Then
                                           ' Adding the form to the set ensures each form is
                                           ' handled only once, even if later ticks still see it
                                           ' open.
                                           before.Add(f)
                                           ' Only the first new modal form is inspected. Any later
                                           ' one, such as a question raised while the first
                                           ' closes, gets DialogResult No and is closed.
                                           If n = 0 Then
                                               look(f)
                                               ' closed after this tick, so that a question it asks on closing is answered here (No)
                                               f.BeginInvoke(New MethodInvoker(AddressOf f.Close))
                                           Else
                                               f.DialogResult = DialogResult.No
                                               f.Close()
                                           End If
                                           n += 1
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        ' The count tells how many modal forms the action opened, including any questions.
        Return n
    End Function

    ''' <summary>A click on a cell's content (a button column), as the grid raises it.</summary>
    Private Shared Sub clickCell(ByVal grd As DataGridView, ByVal iCol As Integer, ByVal iRow As Integer)
        ' The current cell is set first, as a real click would do, so handlers that read
        ' CurrentCell see the clicked row.
        grd.CurrentCell = grd(iCol, iRow)
        ' OnCellContentClick is not public, so reflection calls it; it raises CellContentClick
        ' with the given column and row.
        GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(grd, New Object() {New DataGridViewCellEventArgs(iCol, iRow)})
    End Sub

    ''' <summary>
    ''' Builds the expected lblTotal1 text: cost, sales and gross profit, each after a backslash and
    ''' followed by ".-" and full-width spaces.
    ''' </summary>
    Private Shared Function totals(ByVal sCost As String, ByVal sPrice As String, ByVal sProfit As String) As String
        Return "原価合計: \" & sCost & ".-　　売上合計: \" & sPrice & ".-　　粗利合計: \" & sProfit & ".-　　"
    End Function

    ''' <summary>
    ''' 販売履歴: June's lines, then one customer picked from the list; 修正 on a line opens its
    ''' slip in 売上入力; 印刷 shows the lines and the search in the preview.
    ''' </summary>
    <Fact>
    Public Sub SalesHistoryListsTheLinesOfTheSearchWithTheirTotals()
        Dim frm As New FrmSalesHistory
        Try
            frm.Show()
            frm.txtDateFrom.Text = "2024/06/01" : frm.txtDateTo.Text = "2024/06/30"
            ' June has three lines: 緑町's 机 and 椅子 and 青葉's 椅子. Cost is 6000 + 4000 + 6000 = 16000,
            ' price is 10000 + 6000 + 9000 = 25000, and profit is 9000.
            frm.btnSearch.PerformClick()
            Assert.Equal(3, frm.DsSalesHistory.SalesHistory.Count)
            Assert.Equal(totals("16,000", "25,000", "9,000"), frm.lblTotal1.Text)

            frm.txtDateFrom.Text = "" : frm.txtDateTo.Text = ""
            ' With both dates cleared and only 青葉 selected, cost is 12000 + 8000 + 6000 = 26000,
            ' price is 20000 + 12000 + 9000 = 41000, and profit is 15000.
            frm.cboCustomer.SelectedValue = iAoba
            frm.btnSearch.PerformClick()
            Assert.Equal(totals("26,000", "41,000", "15,000"), frm.lblTotal1.Text)

            Dim sSalesNo As String = frm.DsSalesHistory.SalesHistory(0).SalesNo
            Dim sOpened As String = Nothing
            ' 修正 on the first row opens 売上入力 as a modal form, and the slip number it shows must
            ' equal the row's SalesNo.
            seeDialog(Sub() clickCell(frm.grdSalesHistory, frm.grdSalesHistory_Edit.Index, 0), Sub(f) sOpened = CType(f, FrmSalesReg).txtSalesNo.Text)
            Assert.Equal(sSalesNo, sOpened)

            Dim sShown As String = ""
            ' 印刷 opens the preview. Its text must show the customer search condition and leave out
            ' the other customer.
            seeDialog(Sub() frm.btnPrint.PerformClick(), Sub(f) sShown = previewText(f))
            Assert.Contains("得意先ｺｰﾄﾞ：" & iAoba & "(青葉商事)", sShown)
            Assert.Contains("椅子", sShown)
            Assert.DoesNotContain("緑町工業", sShown)
        Finally
            frm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' 商品別売上集計表: each product's quantity and amounts over both months; 明細 on 机 lists its
    ''' three lines, 得意先別 splits it by customer.
    ''' </summary>
    <Fact>
    Public Sub TotalAcProductsSumsEachProductAndDrillsDownToItsLinesAndCustomers()
        Dim frm As New FrmTotalAcProducts
        Try
            frm.Show()
            frm.btnSearch.PerformClick()
            Dim t = frm.DsTotalAcProducts.TotalAcProducts
            ' 机 sums to 2 + 1 + 1 = 4 units and 40000, and 椅子 to 4 + 3 + 2 = 9 units and 27000.
            ' Together they give cost 42,000 and sales 67,000.
            Assert.Equal({"机", "椅子"}, t.Select(Function(r) r.ProductName).ToArray())
            Assert.Equal({4D, 9D}, t.Select(Function(r) CDec(r("Sum_Suu"))).ToArray())
            Assert.Equal({40000D, 27000D}, t.Select(Function(r) CDec(r("Sum_Price"))).ToArray())
            Assert.Equal(totals("42,000", "67,000", "25,000"), frm.lblTotal1.Text)

            Dim iLines As Integer, dLines As Decimal
            ' 明細 on the first row (机) opens 販売履歴 listing its three lines, which total 40000.
            seeDialog(Sub() clickCell(frm.grdTotal, frm.grdTotal_Detail.Index, 0),
                      Sub(f)
                          Dim h = CType(f, FrmSalesHistory).DsSalesHistory.SalesHistory
                          iLines = h.Count : dLines = h.Sum(Function(r) CDec(r("Price")))
                      End Sub)
            Assert.Equal(3, iLines)
            Assert.Equal(40000D, dLines)

            Dim byCustomer As String() = Nothing
            seeDialog(Sub() clickCell(frm.grdTotal, frm.grdTotal_TotalAcCustomer.Index, 0),
                      Sub(f) byCustomer = CType(f, FrmTotalAcCustomer).DsTotalAcCustomer.TotalAcCustomer.Select(Function(r) CStr(r("CustomerName")) & ":" & CInt(r("SumPrice"))).ToArray())
            ' 机 split by customer: 緑町 10000 + 10000 = 20000 and 青葉 20000.
            Assert.Equal({"緑町工業:20000", "青葉商事:20000"}, byCustomer)
        Finally
            frm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' 得意先別売上集計表: each customer's amounts; 商品別 on 緑町 (a customer in no group) gives
    ''' its products; then narrowed to the group.
    ''' </summary>
    <Fact>
    Public Sub TotalAcCustomerSumsEachCustomerAndDrillsDownToItsProducts()
        Dim frm As New FrmTotalAcCustomer
        Try
            frm.Show()
            frm.btnSearch.PerformClick()
            ' 緑町 sums to 10000 + 10000 + 6000 = 26000, and 青葉 to 32000 + 9000 = 41000.
            Assert.Equal({"緑町工業:26000", "青葉商事:41000"}, frm.DsTotalAcCustomer.TotalAcCustomer.Select(Function(r) CStr(r("CustomerName")) & ":" & CInt(r("SumPrice"))).ToArray())
            Assert.Equal(totals("42,000", "67,000", "25,000"), frm.lblTotal1.Text)

            Dim products As String() = Nothing
            seeDialog(Sub() clickCell(frm.grdTotal, frm.grdTotal_TotalAcProducts.Index, 0),
                      Sub(f) products = CType(f, FrmTotalAcProducts).DsTotalAcProducts.TotalAcProducts.Select(Function(r) CStr(r("ProductName")) & ":" & CInt(r("Sum_Price"))).ToArray())
            ' The first row is 緑町, whose products are 机 (10000 + 10000) and 椅子 (6000).
            Assert.Equal({"机:20000", "椅子:6000"}, products)

            ' Only 青葉 belongs to iGrp, so 緑町 drops out of the narrowed search.
            frm.cboCustomerGrpCD.SelectedValue = iGrp
            frm.btnSearch.PerformClick()
            Assert.Equal({"青葉商事:41000"}, frm.DsTotalAcCustomer.TotalAcCustomer.Select(Function(r) CStr(r("CustomerName")) & ":" & CInt(r("SumPrice"))).ToArray())
        Finally
            frm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' 売掛残高一覧表 for 2024/06: May's demand carried over, June's receipt and sales.
    ''' 青葉 33,600 - 30,000 + 9,450 = 13,050; 緑町 10,500 + 16,800 = 27,300.
    ''' </summary>
    <Fact>
    Public Sub ReceivableListCarriesLastMonthsDemandLessReceiptsPlusSales()
        Dim frm As New FrmReceivableList
        Try
            frm.Show()
            frm.txtYearMonth.Text = "2024/06"
            frm.btnSearch.PerformClick()
            ' t refers to the table the form refills, so after the second search it holds the
            ' narrowed rows.
            Dim t = frm.DsReceivableList.Receivable
            Assert.Equal({"緑町工業", "青葉商事"}, t.Select(Function(r) r.CustomerName).ToArray())
            Assert.Equal({10500D, 33600D}, t.Select(Function(r) CDec(r("Sum_LastCharge"))).ToArray())
            Assert.Equal({0D, 30000D}, t.Select(Function(r) CDec(r("Sum_ReceiptAmount"))).ToArray())
            Assert.Equal({16800D, 9450D}, t.Select(Function(r) CDec(r("Sum_SalesPrice"))).ToArray())
            ' ReceivablePrice is the last charge, minus receipts, plus June sales with tax (9000
            ' becomes 9450 and 16000 becomes 16800). For example, 青葉 gives 33600 − 30000 + 9450 =
            ' 13050.
            Assert.Equal({27300D, 13050D}, t.Select(Function(r) CDec(r("ReceivablePrice"))).ToArray())

            frm.txtCustomer.Text = "青葉"
            frm.btnSearch.PerformClick()
            Assert.Equal(1, t.Count)
            Dim sShown As String = ""
            seeDialog(Sub() frm.btnPrint.PerformClick(), Sub(f) sShown = previewText(f))
            ' The preview shows the year-month condition and 青葉's balance.
            Assert.Contains("年月:2024/06", sShown)
            Assert.Contains("13050", sShown)
        Finally
            frm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' 売掛残高一覧表 for 2024/07: no June demand, so June's sales less June's receipt are carried.
    ''' 緑町 16,800; 青葉 9,450 - 30,000 = -20,550.
    ''' </summary>
    <Fact>
    Public Sub ReceivableListCarriesLastMonthsSalesWhenThereWasNoDemand()
        Dim frm As New FrmReceivableList
        Try
            frm.Show()
            frm.txtYearMonth.Text = "2024/07"
            frm.btnSearch.PerformClick()
            ' Without a June demand, the carried amount is June's sales with tax less June's
            ' receipt. For 青葉 that is 9450 − 30000 = −20550, and for 緑町 it is 16800.
            Assert.Equal({"緑町工業:16800", "青葉商事:-20550"}, frm.DsReceivableList.Receivable.Select(Function(r) r.CustomerName & ":" & CInt(r("Sum_LastCharge"))).ToArray())
        Finally
            frm.Dispose()
        End Try
    End Sub

    ''' <summary>売掛残高一覧表 searches nothing without a year and month.</summary>
    <Fact>
    Public Sub ReceivableListAsksForTheYearMonth()
        Dim frm As New FrmReceivableList
        Try
            frm.Show()
            frm.txtYearMonth.Text = ""
            ' An empty year-month brings up a single 検索条件 message and leaves the table unfilled.
            Assert.Equal({"検索条件"}, Dialogs.CloseDialogsDuring(Sub() frm.btnSearch.PerformClick()).ToArray())
            Assert.Equal(0, frm.DsReceivableList.Receivable.Count)
        Finally
            frm.Dispose()
        End Try
    End Sub

    ''' <summary>A date the report screens cannot read keeps the user in the box.</summary>
    <Fact>
    Public Sub ReportDateMustBeADate()
        Dim frm As New FrmTotalAcProducts
        Try
            frm.Show()
            frm.txtDateFrom.Text = "2024/13/45"
            ' OnValidating is not public, so reflection calls it with event args the test keeps,
            ' which lets the test read whether the handler cancelled.
            Dim e As New System.ComponentModel.CancelEventArgs
            Dim captions = Dialogs.CloseDialogsDuring(Sub() GetType(Control).GetMethod("OnValidating", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(frm.txtDateFrom, New Object() {e}))
            Assert.Equal({"日付範囲"}, captions.ToArray())
            ' Cancel set to True keeps the focus in the date box.
            Assert.True(e.Cancel)
        Finally
            frm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' 得意先月別売上集計表: one line per customer and month, two months each; 印刷 shows them.
    ''' </summary>
    <Fact>
    Public Sub TotalAcMonthSumsEachCustomerByMonth()
        Dim frm As New FrmTotalAcMonth
        Try
            frm.Show()
            frm.btnSearch.PerformClick()
            ' Rows are ordered by customer, then by month. For example, 青葉 in May gives 20000 +
            ' 12000 = 32000.
            Assert.Equal({"緑町工業 2024/05:10000", "緑町工業 2024/06:16000", "青葉商事 2024/05:32000", "青葉商事 2024/06:9000"},
                         frm.TotalAcMonth.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("CustomerName")) & " " & CStr(r("SalesYearMonth")) & ":" & CInt(r("SumPrice"))).ToArray())
            Assert.Equal(totals("42,000", "67,000", "25,000"), frm.lblTotal1.Text)

            Dim sShown As String = ""
            seeDialog(Sub() frm.btnPrint.PerformClick(), Sub(f) sShown = previewText(f))
            ' The preview text must include the June month.
            Assert.Contains("2024/06", sShown)
        Finally
            frm.Dispose()
        End Try
    End Sub

    Private Shared Function previewText(ByVal f As Form) As String
        ' Only the viewer's direct children are searched here, and the first TextBox holds the
        ' report text.
        Return CType(f, FrmPreview).CrystalReportViewer1.Controls.OfType(Of TextBox)().First().Text
    End Function

End Class
