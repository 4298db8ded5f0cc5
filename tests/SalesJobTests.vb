Imports System.Data.SqlClient
Imports System.IO
Imports solnetor

''' <summary>
''' 売上入力 and 売上一覧 run as the menu opens them, on sales entered through 売上入力 itself.
''' Dialogs the screens open (messages, previews, the save dialog) are answered from a timer.
''' </summary>
Public Class SalesJobTests
    Implements IClassFixture(Of TestDb)

    Private ReadOnly db As TestDb

    ''' <summary>
    ''' Keeps the shared TestDb fixture that every test here uses to create its own database by name
    ''' and point the program at it.
    ''' </summary>
    Public Sub New(ByVal fixture As TestDb)
        db = fixture
    End Sub

    ''' <summary>A product with a master price and, for one customer, its own price.</summary>
    Private Shared Sub AddProduct(ByVal iCustomerCD As Integer)
        ' Opens its own connection with the program's setting, so this must run after
        ' UseForProgram has switched that setting to the test's database.
        Using cn As New SqlConnection(solnetor.My.MySettings.Default.DBConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand("INSERT INTO Mst_Product (ProductName, ProductNameKana, Type, Unit, UnitCostPrice, UnitPrice, DelFlg, RegDate, RegMachine) VALUES (N'書庫', N'しょこ', 'SK-1', N'台', 6000, 10000, 0, @Now, 'test')", cn)
            cmd.Parameters.AddWithValue("@Now", Now)
            cmd.ExecuteNonQuery()
            ' The price row is written for product code 1, so it belongs to 書庫 only while that
            ' product is the first one in the fresh database; the first test then types code 1 and
            ' expects 書庫 at 9000, not the master 10000.
            cmd = New SqlCommand("INSERT INTO Mst_ProductPrice (ProductCD, CustomerCD, UnitCostPrice, UnitPrice, RegDate, RegMachine) VALUES (1, @Customer, 6000, 9000, @Now, 'test')", cn)
            cmd.Parameters.AddWithValue("@Customer", iCustomerCD)
            cmd.Parameters.AddWithValue("@Now", Now)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The text the print preview's viewer shows, for each preview the action opens.</summary>
    Private Shared Function PreviewsDuring(ByVal action As Action, Optional ByVal answer As DialogResult = DialogResult.Yes) As List(Of String)
        ' Filled from the timer's handler while the action runs, and handed back once the action
        ' has returned.
        Dim texts As New List(Of String)
        ' Polls every 100 ms for visible FrmPreview windows; the handler is attached and started
        ' before the action, so a preview the click opens and waits on is read and closed on a
        ' later tick.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each p As FrmPreview In Application.OpenForms.OfType(Of FrmPreview)().Where(Function(f) f.Visible).ToList()
                                       ' Joins the text of every TextBox anywhere inside the
                                       ' viewer with line feeds, one string per preview, so a
                                       ' caller can check the printout with Contains.
                                       texts.Add(String.Join(vbLf, AllControls(p.CrystalReportViewer1).OfType(Of TextBox)().Select(Function(t) t.Text)))
                                       ' Closing the preview is what lets the click that opened it
                                       ' go on; a window already read is closed here, so it is not
                                       ' counted again on a later tick.
                                       p.Close()
                                   Next
                               End Sub
        timer.Start()
        Try
            ' Any other dialog the action raises is answered with the given result, Yes unless the
            ' caller asks otherwise.
            Dialogs.CloseDialogsDuring(action, answer)
        Finally
            ' Stopped and disposed in Finally so a failed action leaves no timer reading or
            ' closing windows in later tests.
            timer.Stop()
            timer.Dispose()
        End Try
        Return texts
    End Function

    ''' <summary>
    ''' Depth first: each child comes right before its own descendants; the parent itself is not in
    ''' the list, and a control with no children gives an empty list.
    ''' </summary>
    Private Shared Function AllControls(ByVal parent As Control) As List(Of Control)
        Dim list As New List(Of Control)
        For Each c As Control In parent.Controls
            list.Add(c)
            list.AddRange(AllControls(c))
        Next
        Return list
    End Function

    ''' <summary>
    ''' 売上入力: the customer by code, a product by its code at the customer's own price, a line
    ''' typed by hand; totals and tax from the company settings (5%, 切り捨て); 登録 gives the
    ''' next sales number and prints the 納品書.
    ''' </summary>
    <Fact>
    Public Sub ProductByCodeTakesCustomersPriceAndRegistPrintsDeliveryNote()
        ' Each test gets its own named database, so row counts and the first sales number do not
        ' depend on the other tests.
        db.CreateDatabase("SalesJobReg").Dispose()
        db.UseForProgram("SalesJobReg")
        Dim iStaffCD As Integer = RegTestData.AddStaff("売上担当")
        Dim iCustomerCD As Integer = RegTestData.AddCustomer("売上テスト工業")
        AddProduct(iCustomerCD)

        Dim frm As New FrmSalesReg
        Dim previews As List(Of String)
        Try
            frm.Show()
            frm.txtCustomerCD.Text = CStr(iCustomerCD)
            RegTestData.PressEnter(frm.txtCustomerCD)
            frm.cboStaff.SelectedValue = iStaffCD
            ' Typing the product code into the new row fills the line; the asserts check that the
            ' name and the customer's own price came from the masters.
            JobDialogs.TypeCell(frm.grdSales, frm.grdSales_ProductCD.Index, frm.grdSales.NewRowIndex, "1")
            Assert.Equal("書庫", frm.grdSales(frm.grdSales_ProductName.Index, 0).Value)
            Assert.Equal(9000D, CDec(frm.grdSales(frm.grdSales_UnitPrice.Index, 0).Value))
            JobDialogs.TypeCell(frm.grdSales, frm.grdSales_Suu.Index, 0, "3")
            JobDialogs.TypeCell(frm.grdSales, frm.grdSales_ProductName.Index, frm.grdSales.NewRowIndex, "配送費")
            JobDialogs.TypeCell(frm.grdSales, frm.grdSales_Suu.Index, 1, "1")
            JobDialogs.TypeCell(frm.grdSales, frm.grdSales_UnitPrice.Index, 1, "1999")
            ' Moving to the new row leaves the line just typed, which commits it before the totals
            ' are read.
            frm.grdSales.CurrentCell = frm.grdSales(frm.grdSales_ProductName.Index, frm.grdSales.NewRowIndex)
            ' Lines: 3 × 9000 = 27,000 plus 1 × 1,999 gives 28,999; tax 5% is 1,449.95, cut down
            ' to 1,449; total 28,999 + 1,449 = 30,448.
            Assert.Equal("28,999", frm.txtPrice.Text)
            Assert.Equal("1,449", frm.txtTax.Text)
            Assert.Equal("30,448", frm.txtTotalPrice.Text)

            ' Registering prints the delivery note; the preview texts are kept for the checks
            ' after the form is gone.
            previews = PreviewsDuring(Sub() frm.btnRegist.PerformClick())
        Finally
            frm.Dispose()
        End Try

        Dim head = RegTestData.Rows("SELECT SalesNo, Price, Tax, TotalPrice FROM Tbl_Sales")
        Dim sSalesNo As String = head.Rows(0)("SalesNo")
        ' The sales number is the two-digit year followed by 0001 for the first sale; for a year
        ' ending in 07 that gives 070001.
        Assert.Equal((Now.Year Mod 100).ToString("00") & "0001", sSalesNo)
        Assert.Equal(1449D, CDec(head.Rows(0)("Tax")))
        Dim lines = RegTestData.Rows("SELECT ProductCD, ProductName, UnitPrice, Price FROM Tbl_SalesDetail ORDER BY DetailNo")
        Assert.Equal(2, lines.Rows.Count)
        Assert.Equal(1, CInt(lines.Rows(0)("ProductCD")))
        Assert.Equal(27000D, CDec(lines.Rows(0)("Price")))
        ' the delivery note of the sale just saved
        Assert.Single(previews)
        ' The note shows the number just saved and the hand-typed line, so it was printed from the
        ' new sale.
        Assert.Contains(sSalesNo, previews(0))
        Assert.Contains("配送費", previews(0))
    End Sub

    ''' <summary>
    ''' 売上入力 from an estimate (見積一覧's 売上登録): the estimate's customer and lines, saved with
    ''' the estimate number; then 前伝票/次伝票 step through the slips, 請求書発行 prints the
    ''' sale's invoice, and 削除 marks the sale deleted.
    ''' </summary>
    <Fact>
    Public Sub SaleFromEstimateStepsBetweenSlipsPrintsInvoiceAndDeletes()
        db.CreateDatabase("SalesJobEstimate").Dispose()
        db.UseForProgram("SalesJobEstimate")
        Dim iStaffCD As Integer = RegTestData.AddStaff("売上担当")
        Dim iCustomerCD As Integer = RegTestData.AddCustomer("見積から商事")

        Dim est As New FrmEstimateReg
        Try
            est.Show()
            est.txtCustomerCD.Text = CStr(iCustomerCD)
            RegTestData.PressEnter(est.txtCustomerCD)
            est.txtSubject.Text = "倉庫整理"
            est.cboStaff.SelectedValue = iStaffCD
            JobDialogs.TypeCell(est.grdEstimate, est.grdEstimate_ProductName.Index, est.grdEstimate.NewRowIndex, "棚")
            JobDialogs.TypeCell(est.grdEstimate, est.grdEstimate_Suu.Index, 0, "3")
            JobDialogs.TypeCell(est.grdEstimate, est.grdEstimate_UnitPrice.Index, 0, "1000")
            est.grdEstimate.CurrentCell = est.grdEstimate(est.grdEstimate_ProductName.Index, est.grdEstimate.NewRowIndex)
            ' An estimate is saved first, through its own screen, so the sale can be opened from a
            ' real estimate number.
            PreviewsDuring(Sub() est.btnRegist.PerformClick())
        Finally
            est.Dispose()
        End Try
        Dim sEstimateNo As String = RegTestData.Rows("SELECT EstimateNo FROM Tbl_Estimate").Rows(0)(0)

        Dim frm As New FrmSalesReg
        Try
            ' The estimate number is set before Show, so the estimate's customer, subject and
            ' lines are loaded when the form opens.
            frm.EstimateNo = sEstimateNo
            frm.Show()
            Assert.Equal("見積から商事", frm.txtCustomerName.Text)
            Assert.Equal("倉庫整理", frm.txtSubject.Text)
            ' One line of 3 × 1,000 = 3,000 plus 5% tax 150 gives 3,150.
            Assert.Equal("3,150", frm.txtTotalPrice.Text)
            PreviewsDuring(Sub() frm.btnRegist.PerformClick())
            ' The first sale is found by the estimate number it was saved with.
            Dim sFirst As String = RegTestData.Rows("SELECT SalesNo FROM Tbl_Sales WHERE EstimateNo = @Name", sEstimateNo).Rows(0)(0)

            ' a second slip, then back to the first and forward again
            frm.txtCustomerCD.Text = CStr(iCustomerCD)
            RegTestData.PressEnter(frm.txtCustomerCD)
            frm.cboStaff.SelectedValue = iStaffCD
            JobDialogs.TypeCell(frm.grdSales, frm.grdSales_ProductName.Index, frm.grdSales.NewRowIndex, "追加品")
            JobDialogs.TypeCell(frm.grdSales, frm.grdSales_Suu.Index, 0, "1")
            JobDialogs.TypeCell(frm.grdSales, frm.grdSales_UnitPrice.Index, 0, "500")
            ' Enter moves on to the next line, which commits the one typed
            frm.grdSales.CurrentCell = frm.grdSales(frm.grdSales_ProductName.Index, frm.grdSales.NewRowIndex)
            PreviewsDuring(Sub() frm.btnRegist.PerformClick())
            ' After 登録 the form shows an empty slip, so 前伝票 goes to the latest saved sale, which
            ' is the second one.
            Dialogs.CloseDialogsDuring(Sub() frm.btnPrvDoc.PerformClick())
            Dim sSecond As String = frm.txtSalesNo.Text
            ' A second 前伝票 goes back to the first sale, whose detail is the estimate's line.
            Dialogs.CloseDialogsDuring(Sub() frm.btnPrvDoc.PerformClick())
            Assert.Equal(sFirst, frm.txtSalesNo.Text)
            Assert.Equal("棚", frm.DsSales.Tbl_SalesDetail(0).ProductName)
            ' 次伝票 from the first sale comes back to the second.
            Dialogs.CloseDialogsDuring(Sub() frm.btnAftDoc.PerformClick())
            Assert.Equal(sSecond, frm.txtSalesNo.Text)

            ' The invoice is printed for the sale on screen, the second one with its 追加品 line.
            Dim invoice = PreviewsDuring(Sub() frm.btnPrintDemand.PerformClick())
            Assert.Single(invoice)
            Assert.Contains("追加品", invoice(0))

            Dialogs.CloseDialogsDuring(Sub() frm.btnDel.PerformClick())
            ' After 削除 the form clears the slip number.
            Assert.Equal("", frm.txtSalesNo.Text)
            ' The deleted sale's row stays in Tbl_Sales with a DelDate set.
            Assert.False(IsDBNull(RegTestData.Rows("SELECT DelDate FROM Tbl_Sales WHERE SalesNo = @Name", sSecond).Rows(0)(0)))
            ' Deleting the second sale leaves the first, with its estimate number, as it was.
            Assert.Equal(sEstimateNo, RegTestData.Rows("SELECT EstimateNo FROM Tbl_Sales WHERE SalesNo = @Name", sFirst).Rows(0)(0))
        Finally
            frm.Dispose()
        End Try
    End Sub

    ''' <summary>登録 without a customer or lines only shows isReg's message: nothing is saved or printed.</summary>
    <Fact>
    Public Sub RegistWithoutCustomerAndLinesSavesNothing()
        db.CreateDatabase("SalesJobCheck").Dispose()
        db.UseForProgram("SalesJobCheck")
        RegTestData.AddStaff("売上担当")

        Dim frm As New FrmSalesReg
        Try
            frm.Show()
            Dim previews As List(Of String) = Nothing
            ' The outer call answers isReg's message, the inner one collects any preview; previews
            ' starts as Nothing and is set by the inner call, so the Empty check needs that call
            ' to have returned.
            Dialogs.CloseDialogsDuring(Sub() previews = PreviewsDuring(Sub() frm.btnRegist.PerformClick()))
            Assert.Empty(previews)
        Finally
            frm.Dispose()
        End Try
        ' Nothing reaches Tbl_Sales when the check fails.
        Assert.Equal(0, RegTestData.Rows("SELECT SalesNo FROM Tbl_Sales").Rows.Count)
    End Sub

    ''' <summary>
    ''' 売上一覧: two sales entered through 売上入力; the search by date range, customer, product
    ''' and staff finds the one that matches, with its totals, and CSV出力 writes it to the file
    ''' chosen in the save dialog.
    ''' </summary>
    <Fact>
    Public Sub SalesViewSearchFindsTheMatchingSaleAndWritesItToCsv()
        db.CreateDatabase("SalesJobView").Dispose()
        db.UseForProgram("SalesJobView")
        Dim iStaffCD As Integer = RegTestData.AddStaff("一覧担当")
        Dim iOtherStaffCD As Integer = RegTestData.AddStaff("別担当")
        Dim iCustomerCD As Integer = RegTestData.AddCustomer("一覧テスト工業")
        Dim iOtherCD As Integer = RegTestData.AddCustomer("別の商店")
        ' Two sales that differ in customer, staff and product name, so each search field alone
        ' can tell them apart.
        For Each sale In {Tuple.Create(iCustomerCD, iStaffCD, "机"), Tuple.Create(iOtherCD, iOtherStaffCD, "椅子")}
            Dim reg As New FrmSalesReg
            Try
                reg.Show()
                reg.txtCustomerCD.Text = CStr(sale.Item1)
                RegTestData.PressEnter(reg.txtCustomerCD)
                reg.cboStaff.SelectedValue = sale.Item2
                JobDialogs.TypeCell(reg.grdSales, reg.grdSales_ProductName.Index, reg.grdSales.NewRowIndex, sale.Item3)
                JobDialogs.TypeCell(reg.grdSales, reg.grdSales_Suu.Index, 0, "2")
                JobDialogs.TypeCell(reg.grdSales, reg.grdSales_UnitPrice.Index, 0, "15000")
                reg.grdSales.CurrentCell = reg.grdSales(reg.grdSales_ProductName.Index, reg.grdSales.NewRowIndex)
                PreviewsDuring(Sub() reg.btnRegist.PerformClick())
            Finally
                reg.Dispose()
            End Try
        Next

        Dim frm As New FrmSalesView
        Dim sCsv As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".csv")
        Try
            frm.Show()
            ' Before any search the list shows both sales.
            Assert.Equal(2, frm.grdSales.RowCount)
            frm.txtDateFrom.Text = Format(Now.Date, "yyyy/MM/dd")
            frm.txtDateTo.Text = Format(Now.Date, "yyyy/MM/dd")
            frm.txtCustomer.Text = "一覧テスト"
            frm.txtProduct.Text = "机"
            frm.cboStaff.SelectedValue = iStaffCD
            frm.btnSearch.PerformClick()
            ' Only the first sale matches date, the customer name part, the product and the staff.
            Assert.Equal(1, frm.grdSales.RowCount)
            ' 2 × 15,000 = 30,000 for sales, plus 5% tax 1,500 gives 31,500.
            Assert.Contains("売上合計: \30,000.-", frm.lblTotal1.Text)
            Assert.Contains("総合計: \31,500.-", frm.lblTotal2.Text)

            ' CSV出力: the save dialog gets the file name, then the finishing message is closed
            Dim timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       ' The save dialog is found by its caption; its file name
                                       ' box first shows 売上一覧.csv and is typed over with the
                                       ' temporary path before Save is pressed.
                                       For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Visible AndAlso x.Text = "売上一覧 CSV出力").ToList()
                                           AllControls(f).OfType(Of ComboBox)().First(Function(c) c.Text = "売上一覧.csv").Text = sCsv
                                           AllControls(f).OfType(Of Button)().First(Function(b) b.Text = "Save").PerformClick()
                                       Next
                                   End Sub
            timer.Start()
            ' The captions of the dialogs answered during the click, checked for the finishing
            ' message.
            Dim captions = Dialogs.CloseDialogsDuring(Sub() frm.btnOutputCSV.PerformClick())
            timer.Dispose()
            Assert.Contains("CSV出力", captions)
        Finally
            frm.Dispose()
        End Try
        ' The file is read as Shift-JIS and removed before the checks, so a failed assert leaves
        ' no file behind.
        Dim csv() As String = File.ReadAllLines(sCsv, System.Text.Encoding.GetEncoding("Shift-JIS"))
        File.Delete(sCsv)
        ' A header line and one data line: the CSV holds only the sale the search found.
        Assert.Equal(2, csv.Length)
        Assert.Contains("""一覧テスト工業""", csv(1))
        Assert.Contains(",30000", csv(1))
        Assert.Contains("""一覧担当""", csv(1))
    End Sub

End Class
