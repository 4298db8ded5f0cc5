Imports solnetor

''' <summary>
''' The grids' drop-down (combo-box) columns as a user works them: the name chosen in the drop-down
''' of a saved line and of the new line (then Tab), 登録, the code read from the saved row, and the
''' screen opened again showing the name.
''' </summary>
Public Class GridComboTests
    Implements IClassFixture(Of TestDb)

    ''' <summary>
    ''' The shared database fixture; each test here creates and switches to its own database through
    ''' it, so rows saved by one test are not seen by another.
    ''' </summary>
    Private ReadOnly db As TestDb

    Public Sub New(ByVal fixture As TestDb)
        db = fixture
    End Sub

    ''' <summary>
    ''' The object CreateDatabase returns is disposed at once, and UseForProgram is then given the
    ''' same name; every test calls this first, before any master row is added.
    ''' </summary>
    Private Sub useNewDatabase(ByVal sName As String)
        db.CreateDatabase(sName).Dispose()
        db.UseForProgram(sName)
    End Sub

    ''' <summary>
    ''' Begins the edit of a drop-down cell, whose combo box opens on the cell's name, picks sName
    ''' among the names it lists, and presses Tab, which leaves the cell.
    ''' </summary>
    Private Shared Sub choose(ByVal grd As DataGridView, ByVal sColumn As String, ByVal iRow As Integer, ByVal sName As String)
        ' The grid takes focus before its current cell is set, as a user's click on the cell would
        ' give it.
        grd.Focus()
        ' Grid columns are named grid name, underscore, field, so grdCustomer with CustomerGrpCD
        ' finds grdCustomer_CustomerGrpCD.
        grd.CurrentCell = grd(grd.Name & "_" & sColumn, iRow)
        grd.BeginEdit(True)
        ' A drop-down cell's editing control is a ComboBox; for any other kind of column this cast
        ' throws.
        Dim cbo As ComboBox = CType(grd.EditingControl, ComboBox)
        ' The combo box must open on the same name the cell shows, so the code-to-name lookup
        ' agrees in both places.
        Assert.Equal(CStr(grd.CurrentCell.FormattedValue), cbo.Text)
        ' GetItemText gives each item's display text, so the list holds names rather than codes.
        Dim names As List(Of String) = cbo.Items.Cast(Of Object)().Select(Function(o) cbo.GetItemText(o)).ToList()
        Assert.Contains(sName, names)
        ' IndexOf takes the first match, so with two equal names the earlier item is picked.
        cbo.SelectedIndex = names.IndexOf(sName)
        ' ProcessDialogKey is protected, so Tab is sent through reflection, the path a real key
        ' press takes; the grid's own Tab handling then ends the edit, and the next assert fails
        ' if the cell is still being edited.
        GetType(Control).GetMethod("ProcessDialogKey", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(cbo, New Object() {Keys.Tab})
        Assert.False(grd.IsCurrentCellInEditMode)
    End Sub

    ''' <summary>
    ''' A drop-down cell's formatted value is the name for the code it stores, so this reads what
    ''' the user sees, such as 卸 rather than its code.
    ''' </summary>
    Private Shared Function shown(ByVal grd As DataGridView, ByVal sColumn As String, ByVal iRow As Integer) As String
        Return CStr(grd(grd.Name & "_" & sColumn, iRow).FormattedValue)
    End Function

    Private Shared Sub addMaster(ByVal sTable As String, ByVal sNameColumn As String, ByVal ParamArray names() As String)
        For Each sName In names
            MasterFormTests.exec("INSERT INTO " & sTable & " (" & sNameColumn & ", DelFlg, RegDate, RegMachine) VALUES (@p0, 0, @p1, 'test')", sName, Now)
        Next
    End Sub

    ''' <summary>
    ''' 得意先: the group set in the DB shows as its name; another group chosen on that line and one
    ''' on the new line are saved, and shown by name when the screen is opened again.
    ''' </summary>
    <Fact>
    Public Sub CustomerGroupsChosenInTheGridAreSaved()
        useNewDatabase("ComboCustomer")
        addMaster("Mst_CustomerGrp", "CustomerGrpName", "卸", "小売")
        ' AddCustomer is an argument here, so the customer row is inserted before the UPDATE runs
        ' and gets the 卸 group.
        MasterFormTests.exec("UPDATE Mst_Customer SET CustomerGrpCD = @p0 WHERE CustomerCD = @p1", MasterFormTests.codeOf("Mst_CustomerGrp", "CustomerGrpName", "卸"), RegTestData.AddCustomer("青木商事"))
        Using frm As New FrmCustomer
            frm.Show()
            Dim grd As DataGridView = frm.grdCustomer
            Assert.Equal("卸", shown(grd, "CustomerGrpCD", 0))
            choose(grd, "CustomerGrpCD", 0, "小売")
            choose(grd, "CustomerGrpCD", grd.NewRowIndex, "卸")
            JobDialogs.TypeCell(grd, frm.grdCustomer_CustomerName.Index, 1, "井上工業")
            JobDialogs.TypeCell(grd, frm.grdCustomer_CustomerNameKana.Index, 1, "いのうえ")
            ' Focus leaves the grid before the press, as a user's click on the button would take
            ' it.
            frm.btnReg.Focus()
            MasterFormTests.pressReg(frm.btnReg)
        End Using
        ' Ordering by CustomerCD puts the customer from AddCustomer at index 0 and 井上工業 at index
        ' 1; the asserts rely on that order.
        Dim saved = RegTestData.Rows("SELECT CustomerName, CustomerGrpCD FROM Mst_Customer ORDER BY CustomerCD").Rows
        Assert.Equal(MasterFormTests.codeOf("Mst_CustomerGrp", "CustomerGrpName", "小売"), CInt(saved(0)("CustomerGrpCD")))
        Assert.Equal("井上工業", saved(1)("CustomerName"))
        Assert.Equal(MasterFormTests.codeOf("Mst_CustomerGrp", "CustomerGrpName", "卸"), CInt(saved(1)("CustomerGrpCD")))
        Using frm As New FrmCustomer
            frm.Show()
            Assert.Equal({"卸", "小売"}, {shown(frm.grdCustomer, "CustomerGrpCD", 0), shown(frm.grdCustomer, "CustomerGrpCD", 1)})
        End Using
    End Sub

    ''' <summary>
    ''' 商品: a category and a maker chosen on the new line are saved and shown by name again;
    ''' 得意先別価格 opened for the product gets them by name, and a customer chosen on its new line
    ''' is saved with the price.
    ''' </summary>
    <Fact>
    Public Sub ProductCategoryMakerAndPriceCustomerChosenInTheGridAreSaved()
        useNewDatabase("ComboProduct")
        addMaster("Mst_ProductCategory", "ProductCategoryName", "家具", "文具")
        addMaster("Mst_Maker", "MakerName", "青葉工業", "白樺電機")
        Dim iCustomerCD As Integer = RegTestData.AddCustomer("価格テスト商事")
        Using frm As New FrmProduct
            frm.Show()
            Dim grd As DataGridView = frm.grdProduct
            choose(grd, "ProductCategoryCD", grd.NewRowIndex, "文具")
            choose(grd, "MakerCD", 0, "白樺電機")
            JobDialogs.TypeCell(grd, frm.grdProduct_ProductName.Index, 0, "書架")
            frm.btnReg.Focus()
            MasterFormTests.pressReg(frm.btnReg)
        End Using
        Dim product = RegTestData.Rows("SELECT ProductCD, ProductCategoryCD, MakerCD FROM Mst_Product").Rows
        Assert.Equal(MasterFormTests.codeOf("Mst_ProductCategory", "ProductCategoryName", "文具"), CInt(product(0)("ProductCategoryCD")))
        Assert.Equal(MasterFormTests.codeOf("Mst_Maker", "MakerName", "白樺電機"), CInt(product(0)("MakerCD")))

        ' Filled inside the price screen's callback and read only after the product form is
        ' disposed; it stays Nothing if the callback never runs, and the assert after the Using
        ' block then fails.
        Dim sPriceShown() As String = Nothing
        Using frm As New FrmProduct
            frm.Show()
            Assert.Equal({"文具", "白樺電機"}, {shown(frm.grdProduct, "ProductCategoryCD", 0), shown(frm.grdProduct, "MakerCD", 0)})
            ' The current row selects the product whose prices btnProductPrice opens.
            frm.grdProduct.CurrentCell = frm.grdProduct(frm.grdProduct_ProductName.Index, 0)
            JobDialogs.Answer(Sub() frm.btnProductPrice.PerformClick(),
                              Function(f)
                                  ' Any other form shown is passed over by returning False.
                                  Dim fp = TryCast(f, FrmProductPrice)
                                  If fp Is Nothing Then Return False
                                  ' BeginInvoke queues the work onto the price form's message
                                  ' loop, so it runs once the form is up and its grid is loaded.
                                  fp.BeginInvoke(New Action(Sub()
                                                                sPriceShown = {fp.txtProductCategory.Text, fp.txtMaker.Text}
                                                                Dim g As DataGridView = fp.grdProductPrice
                                                                choose(g, "CustomerCD", g.NewRowIndex, "価格テスト商事")
                                                                ' Row 0 is the line the drop-down on the new row
                                                                ' just created.
                                                                JobDialogs.TypeCell(g, fp.grdProductPrice_UnitPrice.Index, 0, "9000")
                                                                fp.btnReg.Focus()
                                                                fp.btnReg.PerformClick()
                                                            End Sub))
                                  Return True
                              End Function)
        End Using
        Assert.Equal({"文具", "白樺電機"}, sPriceShown)
        Dim prices = RegTestData.Rows("SELECT ProductCD, CustomerCD, UnitPrice FROM Mst_ProductPrice").Rows
        ' Exactly one price row: the single customer chosen for the single product.
        Assert.Equal(1, prices.Count)
        Assert.Equal(CInt(product(0)("ProductCD")), CInt(prices(0)("ProductCD")))
        Assert.Equal(iCustomerCD, CInt(prices(0)("CustomerCD")))
        Assert.Equal(9000D, CDec(prices(0)("UnitPrice")))
    End Sub

    ''' <summary>
    ''' 入金区分: the groups show by name; 調整額 chosen on a saved line and on the new line is saved.
    ''' 入金入力: a category chosen on each new line (then Tab) and one changed on the saved slip are
    ''' saved, the slip's deposit and adjustment following their groups, and shown by name again.
    ''' </summary>
    <Fact>
    Public Sub ReceiptGroupsAndCategoriesChosenInTheGridAreSaved()
        ' No master rows are added here; the test expects 振込 and 小切手, and the groups 入金額 and 調整額,
        ' to exist already in the new database.
        useNewDatabase("ComboReceipt")
        Using frm As New FrmReceiptCategory
            frm.Show()
            Dim grd As DataGridView = frm.grdReceiptCategory
            Dim iRow As Integer = MasterFormTests.rowOf(grd, "ReceiptCategoryName", "振込")
            Assert.Equal("入金額", shown(grd, "ReceiptGrpCD", iRow))
            choose(grd, "ReceiptGrpCD", iRow, "調整額")
            iRow = grd.NewRowIndex
            choose(grd, "ReceiptGrpCD", iRow, "調整額")
            JobDialogs.TypeCell(grd, frm.grdReceiptCategory_ReceiptCategoryName.Index, iRow, "手数料")
            frm.btnReg.Focus()
            MasterFormTests.pressReg(frm.btnReg)
        End Using
        ' Both 振込, moved on its saved line, and 手数料, added on the new line, are expected under
        ' group code 2.
        Dim adjustments = RegTestData.Rows("SELECT ReceiptCategoryName FROM Mst_ReceiptCategory WHERE ReceiptGrpCD = 2").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToList()
        Assert.Contains("振込", adjustments)
        Assert.Contains("手数料", adjustments)

        Dim frmReg As New FrmReceiptReg
        Try
            frmReg.Show()
            frmReg.dtpReceiptDate.Value = #5/20/2024#
            ' The customer is inserted first; Enter in the code box then looks it up, as on the
            ' estimate screen.
            frmReg.txtCustomerCD.Text = CStr(RegTestData.AddCustomer("入金テスト商事"))
            RegTestData.PressEnter(frmReg.txtCustomerCD)
            Dim grd As DataGridView = frmReg.grdReceipt
            choose(grd, "ReceiptCategoryCD", grd.NewRowIndex, "小切手")
            ' The amount goes on row 0, the line the drop-down on the new row just created; the
            ' same holds for row 1 below.
            JobDialogs.TypeCell(grd, frmReg.grdReceipt_Amount.Index, 0, "8000")
            choose(grd, "ReceiptCategoryCD", grd.NewRowIndex, "手数料")
            JobDialogs.TypeCell(grd, frmReg.grdReceipt_Amount.Index, 1, "500")
            frmReg.btnReg.Focus()
            Assert.Contains("登録", Dialogs.CloseDialogsDuring(Sub() frmReg.btnReg.PerformClick()))
            ' 8000 on 小切手 counts as deposit and 500 on 手数料 as adjustment, since 手数料 was put in 調整額
            ' above.
            Assert.Equal({8000D, 500D}, receiptAmounts())
            Assert.Equal({MasterFormTests.codeOf("Mst_ReceiptCategory", "ReceiptCategoryName", "小切手"), MasterFormTests.codeOf("Mst_ReceiptCategory", "ReceiptCategoryName", "手数料")}, receiptCategories())

            ' Brings the saved slip back onto the screen; its two lines must show their categories
            ' by name.
            frmReg.btnPrvDoc.PerformClick()
            Assert.Equal({"小切手", "手数料"}, {shown(grd, "ReceiptCategoryCD", 0), shown(grd, "ReceiptCategoryCD", 1)})
            choose(grd, "ReceiptCategoryCD", 0, "振込")
            frmReg.btnReg.Focus()
            Assert.Contains("登録", Dialogs.CloseDialogsDuring(Sub() frmReg.btnReg.PerformClick()))
            Assert.Equal({0D, 8500D}, receiptAmounts())
            Assert.Equal(MasterFormTests.codeOf("Mst_ReceiptCategory", "ReceiptCategoryName", "振込"), receiptCategories()(0))
        Finally
            ' Disposed in Finally so that a failed assert does not leave the receipt screen open
            ' for the next test.
            frmReg.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' 注文書作成 メーカー, 売上入力 and 見積作成 商品区分: the name chosen on the new line (then Tab) is
    ''' saved with the slip's line and shown by name when the slip is opened again.
    ''' </summary>
    <Fact>
    Public Sub SlipLineMakerAndCategoryChosenInTheGridAreSaved()
        useNewDatabase("ComboSlips")
        addMaster("Mst_ProductCategory", "ProductCategoryName", "家具", "文具")
        addMaster("Mst_Maker", "MakerName", "青葉工業", "白樺電機")
        Dim iStaffCD As Integer = RegTestData.AddStaff("担当")
        Dim iCustomerCD As Integer = RegTestData.AddCustomer("伝票テスト商事")

        Dim order As New FrmOrderReg
        Try
            order.Show()
            ' The customer code is also used as the order's supplier code.
            order.txtSupplierCD.Text = CStr(iCustomerCD)
            RegTestData.PressEnter(order.txtSupplierCD)
            order.txtSubject.Text = "書架発注"
            order.cboStaff.SelectedValue = iStaffCD
            choose(order.grdDetail, "MakerCD", order.grdDetail.NewRowIndex, "白樺電機")
            JobDialogs.TypeCell(order.grdDetail, order.grdDetail_ProductName.Index, 0, "書架")
            order.btnRegist.Focus()
            ' Registering is expected to raise the 登録 dialog and then プレビュー, in that order.
            Assert.Equal({"登録", "プレビュー"}, JobDialogs.Answer(Sub() order.btnRegist.PerformClick()))
        Finally
            order.Dispose()
        End Try
        ' The database is new, so the only order row is the one just saved.
        Dim sOrderNo As String = CStr(RegTestData.Rows("SELECT OrderNo FROM Tbl_Order").Rows(0)(0))
        Assert.Equal(MasterFormTests.codeOf("Mst_Maker", "MakerName", "白樺電機"), CInt(RegTestData.Rows("SELECT MakerCD FROM Tbl_OrderDetail").Rows(0)(0)))
        Using frm As New FrmOrderReg(sOrderNo)
            frm.Show()
            Assert.Equal("白樺電機", shown(frm.grdDetail, "MakerCD", 0))
        End Using

        Dim sales As New FrmSalesReg
        Try
            sales.Show()
            sales.txtCustomerCD.Text = CStr(iCustomerCD)
            RegTestData.PressEnter(sales.txtCustomerCD)
            sales.cboStaff.SelectedValue = iStaffCD
            ' The same steps as the order, with the product category drop-down on the sales line.
            choose(sales.grdSales, "ProductCategoryCD", sales.grdSales.NewRowIndex, "文具")
            JobDialogs.TypeCell(sales.grdSales, sales.grdSales_ProductName.Index, 0, "書架")
            sales.btnRegist.Focus()
            Assert.Equal({"登録", "プレビュー"}, JobDialogs.Answer(Sub() sales.btnRegist.PerformClick()))
        Finally
            sales.Dispose()
        End Try
        Dim sSalesNo As String = CStr(RegTestData.Rows("SELECT SalesNo FROM Tbl_Sales").Rows(0)(0))
        Assert.Equal(MasterFormTests.codeOf("Mst_ProductCategory", "ProductCategoryName", "文具"), CInt(RegTestData.Rows("SELECT ProductCategoryCD FROM Tbl_SalesDetail").Rows(0)(0)))
        Using frm As New FrmSalesReg(sSalesNo)
            frm.Show()
            Assert.Equal("文具", shown(frm.grdSales, "ProductCategoryCD", 0))
        End Using

        Dim estimate As New FrmEstimateReg
        Try
            estimate.Show()
            estimate.txtCustomerCD.Text = CStr(iCustomerCD)
            RegTestData.PressEnter(estimate.txtCustomerCD)
            estimate.txtSubject.Text = "書架"
            estimate.cboStaff.SelectedValue = iStaffCD
            ' The estimate takes 家具 so its line differs from the sales line, which took 文具.
            choose(estimate.grdEstimate, "ProductCategoryCD", estimate.grdEstimate.NewRowIndex, "家具")
            JobDialogs.TypeCell(estimate.grdEstimate, estimate.grdEstimate_ProductName.Index, 0, "書架")
            estimate.btnRegist.Focus()
            Assert.Equal({"登録", "プレビュー"}, JobDialogs.Answer(Sub() estimate.btnRegist.PerformClick()))
        Finally
            estimate.Dispose()
        End Try
        Dim sEstimateNo As String = CStr(RegTestData.Rows("SELECT EstimateNo FROM Tbl_Estimate").Rows(0)(0))
        Assert.Equal(MasterFormTests.codeOf("Mst_ProductCategory", "ProductCategoryName", "家具"), CInt(RegTestData.Rows("SELECT ProductCategoryCD FROM Tbl_EstimateDetail").Rows(0)(0)))
        Using frm As New FrmEstimateReg(sEstimateNo)
            frm.Show()
            Assert.Equal("家具", shown(frm.grdEstimate, "ProductCategoryCD", 0))
        End Using
    End Sub

    ''' <summary>The saved slip's deposit and adjustment.</summary>
    Private Shared Function receiptAmounts() As Decimal()
        ' Exactly one receipt header is expected; its deposit and adjustment are returned in that
        ' order for the array compares.
        Dim head = RegTestData.Rows("SELECT Deposit, Adjustment FROM Tbl_Receipt").Rows
        Assert.Equal(1, head.Count)
        Return {CDec(head(0)("Deposit")), CDec(head(0)("Adjustment"))}
    End Function

    Private Shared Function receiptCategories() As Integer()
        ' Ordering by DetailNo returns the codes in line order, matching the order of the arrays
        ' the asserts compare.
        Return RegTestData.Rows("SELECT ReceiptCategoryCD FROM Tbl_ReceiptDetail ORDER BY DetailNo").Rows.Cast(Of DataRow)().Select(Function(r) CInt(r(0))).ToArray()
    End Function

End Class
