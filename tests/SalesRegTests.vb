Imports solnetor

Public Class SalesRegTests
    Implements IClassFixture(Of TestDb)

    ''' <summary>
    ''' Keeps the shared TestDb fixture, from which each test makes its own database by name.
    ''' </summary>
    Private ReadOnly db As TestDb

    Public Sub New(ByVal fixture As TestDb)
        db = fixture
    End Sub

    ''' <summary>
    ''' 売上入力: a customer and two lines, 登録, then the saved sale opened again by its number the
    ''' way 売上一覧 opens it.
    ''' </summary>
    <Fact>
    Public Sub RegistSavesTwoLinesUnderNewSalesNoAndTheSaleReopens()
        db.CreateDatabase("SalesReg").Dispose()
        db.UseForProgram("SalesReg")
        Dim iStaffCD As Integer = RegTestData.AddStaff("売上担当")
        Dim iCustomerCD As Integer = RegTestData.AddCustomer("売上テスト工業")

        Dim frm As New FrmSalesReg
        Try
            frm.Show()
            frm.txtCustomerCD.Text = CStr(iCustomerCD)
            ' Enter in the customer code box looks the customer up and fills its name, which the
            ' next line checks.
            RegTestData.PressEnter(frm.txtCustomerCD)
            Assert.Equal("売上テスト工業", frm.txtCustomerName.Text)
            frm.txtSubject.Text = "納品"
            frm.cboStaff.SelectedValue = iStaffCD
            ' Each EnterLine call adds a line with name, quantity and unit price: 3 × 5,000 =
            ' 15,000 and 1 × 12,000, so 27,000 before tax.
            RegTestData.EnterLine(frm.grdSales, frm.DsSales.Tbl_SalesDetail, "棚", "3", "5000")
            RegTestData.EnterLine(frm.grdSales, frm.DsSales.Tbl_SalesDetail, "台車", "1", "12000")
            Assert.Equal("27,000", frm.txtPrice.Text)

            ' Registering raises a message captioned 登録, answered by CloseDialogsDuring.
            Dim captions = Dialogs.CloseDialogsDuring(Sub() frm.btnRegist.PerformClick())
            Assert.Contains("登録", captions)
            ' After 登録 the form is left with an empty slip number, ready for the next sale.
            Assert.Equal("", frm.txtSalesNo.Text)
        Finally
            frm.Dispose()
        End Try

        Dim head = RegTestData.Rows("SELECT SalesNo, CustomerCD, StaffCD, Price, Tax, TotalPrice FROM Tbl_Sales")
        Assert.Equal(1, head.Rows.Count)
        Dim sSalesNo As String = head.Rows(0)("SalesNo")
        ' The first sale of the year is numbered with the two-digit year and 0001.
        Assert.Equal((Now.Year Mod 100).ToString("00") & "0001", sSalesNo)
        Assert.Equal(iCustomerCD, CInt(head.Rows(0)("CustomerCD")))
        Assert.Equal(27000D, CDec(head.Rows(0)("Price")))
        ' 27,000 plus 5% tax 1,350 gives 28,350.
        Assert.Equal(28350D, CDec(head.Rows(0)("TotalPrice")))
        Dim lines = RegTestData.Rows("SELECT SalesNo, DetailNo, ProductName, Suu, Price FROM Tbl_SalesDetail ORDER BY DetailNo")
        Assert.Equal(2, lines.Rows.Count)
        ' Both detail rows are saved under the header's sales number, in the order they were
        ' typed.
        Assert.Equal(sSalesNo, lines.Rows(0)("SalesNo"))
        Assert.Equal("棚", lines.Rows(0)("ProductName"))
        Assert.Equal(15000D, CDec(lines.Rows(0)("Price")))
        Assert.Equal("台車", lines.Rows(1)("ProductName"))

        ' Passing the sales number to the constructor opens that saved sale, with its customer and
        ' lines loaded.
        Dim reopened As New FrmSalesReg(sSalesNo)
        Try
            reopened.Show()
            Assert.Equal(sSalesNo, reopened.txtSalesNo.Text)
            Assert.Equal("売上テスト工業", reopened.txtCustomerName.Text)
            Assert.Equal({"棚", "台車"}, reopened.DsSales.Tbl_SalesDetail.Select(Function(r) r.ProductName).ToArray())
        Finally
            reopened.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' 売上入力: a saved slip's 数量 typed over in the grid's editing box, then 閉じる: the slip is
    ''' marked changed and asks to be saved; No leaves the saved quantity.
    ''' </summary>
    <Fact>
    Public Sub QuantityTypedInTheGridAsksToSaveOnClosing()
        db.CreateDatabase("SalesGridEdit").Dispose()
        db.UseForProgram("SalesGridEdit")
        Dim iStaffCD As Integer = RegTestData.AddStaff("数量担当")
        Dim iCustomerCD As Integer = RegTestData.AddCustomer("数量テスト商事")
        Using frm As New FrmSalesReg
            frm.Show()
            frm.txtCustomerCD.Text = CStr(iCustomerCD)
            RegTestData.PressEnter(frm.txtCustomerCD)
            frm.cboStaff.SelectedValue = iStaffCD
            RegTestData.EnterLine(frm.grdSales, frm.DsSales.Tbl_SalesDetail, "机", "4", "1000")
            ' Saves a one-line slip of 4 so a saved quantity exists to type over.
            JobDialogs.Answer(Sub() frm.btnRegist.PerformClick())
        End Using
        ' Only one sale exists, so the highest number is that sale.
        Dim sSalesNo As String = CStr(RegTestData.Rows("SELECT MAX(SalesNo) FROM Tbl_Sales").Rows(0)(0))

        Using frm As New FrmSalesReg(sSalesNo)
            frm.Show()
            frm.grdSales.CurrentCell = frm.grdSales(frm.grdSales_Suu.Index, 0)
            ' The edit is begun and the new value typed only into the editing box; the cell is
            ' never committed before closing.
            frm.grdSales.BeginEdit(True)
            frm.grdSales.EditingControl.Text = "5"
            ' Closing still sees the slip as changed and asks with the 売上伝票登録 caption; the answer
            ' is No, and exactly that one dialog is expected.
            Assert.Equal({"売上伝票登録"}, JobDialogs.Answer(Sub() frm.Close(), reply:=DialogResult.No))
        End Using
        ' Answering No leaves the saved quantity at 4.
        Assert.Equal(4D, CDec(RegTestData.Rows("SELECT Suu FROM Tbl_SalesDetail").Rows(0)(0)))
    End Sub

    ''' <summary>
    ''' 売上入力: 行挿入 with the empty last row current, on either tab, leaves the slip as it is.
    ''' </summary>
    <Fact>
    Public Sub InsertRowOnTheEmptyLastRowLeavesTheSlip()
        db.CreateDatabase("SalesInsertRow").Dispose()
        db.UseForProgram("SalesInsertRow")
        Using frm As New FrmSalesReg
            frm.Show()
            RegTestData.EnterLine(frm.grdSales, frm.DsSales.Tbl_SalesDetail, "机", "1", "1000")
            ' The current cell is on the empty new row, the case under test.
            frm.grdSales.CurrentCell = frm.grdSales(frm.grdSales_ProductName.Index, frm.grdSales.NewRowIndex)
            frm.btnInsertRow.PerformClick()
            ' The same button is tried again with the cost tab shown and the cost grid's new row
            ' current.
            frm.tabSales.SelectedTab = frm.tbpCost
            frm.grdCost.CurrentCell = frm.grdCost(frm.grdCost_ProductName.Index, frm.grdCost.NewRowIndex)
            frm.btnInsertRow.PerformClick()
            ' The detail table still holds the one line, unchanged in count and order.
            Assert.Equal({"机"}, frm.DsSales.Tbl_SalesDetail.Select(Function(r) r.ProductName).ToArray())
        End Using
    End Sub

    ''' <summary>
    ''' 売上入力: 行削除 with the empty last row current, on either tab, leaves the slip as it is.
    ''' </summary>
    <Fact>
    Public Sub DelRowOnTheEmptyLastRowLeavesTheSlip()
        db.CreateDatabase("SalesDelRow").Dispose()
        db.UseForProgram("SalesDelRow")
        Using frm As New FrmSalesReg
            frm.Show()
            RegTestData.EnterLine(frm.grdSales, frm.DsSales.Tbl_SalesDetail, "机", "1", "1000")
            frm.grdSales.CurrentCell = frm.grdSales(frm.grdSales_ProductName.Index, frm.grdSales.NewRowIndex)
            frm.btnDelRow.PerformClick()
            frm.tabSales.SelectedTab = frm.tbpCost
            frm.grdCost.CurrentCell = frm.grdCost(frm.grdCost_ProductName.Index, frm.grdCost.NewRowIndex)
            frm.btnDelRow.PerformClick()
            Assert.Equal({"机"}, frm.DsSales.Tbl_SalesDetail.Select(Function(r) r.ProductName).ToArray())
            ' The new row stays at index 1 in both grids, so the 机 line is still at 0 and no row
            ' was added or removed.
            Assert.Equal(1, frm.grdSales.NewRowIndex)
            Assert.Equal(1, frm.grdCost.NewRowIndex)
        End Using
    End Sub

    ''' <summary>
    ''' 売上入力 with a customer: a model number typed on the new line fills it with that product at
    ''' the customer's own price; typed over with another product's model number (the product code
    ''' not filling lines by itself, as 環境設定 allows), the line takes the other product's price.
    ''' </summary>
    <Fact>
    Public Sub ModelNumberTypedWithACustomerTakesThatProductsCustomerPrice()
        db.CreateDatabase("SalesTypePrice").Dispose()
        db.UseForProgram("SalesTypePrice")
        Dim iCustomerCD As Integer = RegTestData.AddCustomer("型式価格商事")
        ' Products and customer prices go in through the program's table adapters, and their codes
        ' are read back by name rather than assumed.
        Dim products As New DsMstProductTableAdapters.Mst_ProductTableAdapter
        Dim prices As New DsMstProductPriceTableAdapters.Mst_ProductPriceTableAdapter
        products.Insert("書庫", "しょこ", "SK-1", Nothing, Nothing, "台", 6000D, 10000D, Nothing, False, Now, "test", Nothing, Nothing, Nothing, Nothing)
        products.Insert("台車", "だいしゃ", "DS-2", Nothing, Nothing, "台", 12000D, 20000D, Nothing, False, Now, "test", Nothing, Nothing, Nothing, Nothing)
        Dim iShelfCD As Integer = CInt(RegTestData.Rows("SELECT ProductCD FROM Mst_Product WHERE ProductName = @Name", "書庫").Rows(0)(0))
        Dim iCartCD As Integer = CInt(RegTestData.Rows("SELECT ProductCD FROM Mst_Product WHERE ProductName = @Name", "台車").Rows(0)(0))
        ' Each product gets a customer price below its master price, so the filled price shows
        ' which one was used.
        prices.Insert(iShelfCD, iCustomerCD, 5500D, 9000D, Now, "test", Nothing, Nothing)
        prices.Insert(iCartCD, iCustomerCD, 11000D, 15000D, Now, "test", Nothing, Nothing)

        Using frm As New FrmSalesReg
            frm.Show()
            frm.txtCustomerCD.Text = CStr(iCustomerCD)
            RegTestData.PressEnter(frm.txtCustomerCD)
            ' A model number that matches a product fills the line without any dialog.
            Dim captions = JobDialogs.Answer(Sub() JobDialogs.TypeCell(frm.grdSales, frm.grdSales_Type.Index, frm.grdSales.NewRowIndex, "SK-1"))
            Assert.Empty(captions)
            Assert.Equal(iShelfCD, CInt(frm.grdSales(frm.grdSales_ProductCD.Index, 0).Value))
            Assert.Equal("書庫", frm.grdSales(frm.grdSales_ProductName.Index, 0).Value)
            Assert.Equal(9000D, CDec(frm.grdSales(frm.grdSales_UnitPrice.Index, 0).Value))

            ' Switches the setting off before typing over, so the product code alone does not fill
            ' the line and the new model number decides which product the line becomes.
            ModProperty.setPropertyValue("AutoSetProductInf_ProductCD", "False")
            JobDialogs.TypeCell(frm.grdSales, frm.grdSales_Type.Index, 0, "DS-2")
            Assert.Equal(iCartCD, CInt(frm.grdSales(frm.grdSales_ProductCD.Index, 0).Value))
            Assert.Equal("台車", frm.grdSales(frm.grdSales_ProductName.Index, 0).Value)
            ' Cost 11,000 and price 15,000 are 台車's customer prices, not its master 12,000 and
            ' 20,000.
            Assert.Equal(11000D, CDec(frm.grdSales(frm.grdSales_UnitCostPrice.Index, 0).Value))
            Assert.Equal(15000D, CDec(frm.grdSales(frm.grdSales_UnitPrice.Index, 0).Value))
        End Using
    End Sub

End Class
