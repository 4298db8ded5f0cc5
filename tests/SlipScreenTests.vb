Imports solnetor

''' <summary>
''' The estimate and sales screens as a user sees them: the detail font chosen from the menu, the
''' column order saved in 表項目カスタマイズ, and the save question when a slip is closed.
''' </summary>
Public Class SlipScreenTests
    Implements IClassFixture(Of TestDb)

    ''' <summary>
    ''' The fixture shared by the tests in this class. Each test creates its own database by name.
    ''' </summary>
    Private ReadOnly db As TestDb

    Public Sub New(ByVal fixture As TestDb)
        db = fixture
    End Sub

    ''' <summary>
    ''' cellFont reads the product-name cell of the first row, whose name is built from the grid's
    ''' name, so it works for both grdEstimate and grdCost. InheritedStyle gives the font the cell
    ''' actually draws with after its styles are merged. The grid needs at least one row.
    ''' </summary>
    Private Shared Function cellFont(ByVal grd As DataGridView) As Drawing.Font
        Return grd.Rows(0).Cells(grd.Name & "_ProductName").InheritedStyle.Font
    End Function

    ''' <summary>見積作成 → 明細のフォント: both grids draw their cells in the chosen font, also when reopened.</summary>
    <Fact>
    Public Sub ChosenDetailFontIsTheFontTheGridsDraw()
        db.CreateDatabase("SlipFont").Dispose()
        db.UseForProgram("SlipFont")
        Using frm As New FrmEstimateReg
            frm.Show()
            ' Answer runs the menu click, answers the "Font" dialog, and returns its caption. The
            ' chosen font is then compared with the EstimateGridFont setting.
            Assert.Equal({"Font"}, JobDialogs.Answer(Sub() frm.tsmFont.PerformClick()))
            Assert.Equal(solnetor.My.MySettings.Default.EstimateGridFont, cellFont(frm.grdEstimate))
            Assert.Equal(solnetor.My.MySettings.Default.EstimateGridFont, cellFont(frm.grdCost))
        End Using
        ' A new instance draws the same font, so the font is taken from the settings when the form
        ' loads.
        Using frm As New FrmEstimateReg
            frm.Show()
            Assert.Equal(solnetor.My.MySettings.Default.EstimateGridFont, cellFont(frm.grdEstimate))
            Assert.Equal(solnetor.My.MySettings.Default.EstimateGridFont, cellFont(frm.grdCost))
        End Using
    End Sub

    ''' <summary>売上入力 → 表項目カスタマイズ: ↑ three times moves 数量 up three places, ↓ twice down two, and the slip shows that order.</summary>
    <Fact>
    Public Sub UpAndDownKeepMovingTheSelectedColumn()
        db.CreateDatabase("SlipColumnMoves").Dispose()
        db.UseForProgram("SlipColumnMoves")
        ' shown takes the visible columns, ordered by DisplayIndex, and keeps the first eight
        ' names. This is the order the user sees, not the order of the Columns collection.
        Dim shown = Function(grd As DataGridView) grd.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).Select(Function(c) c.Name).Take(8).ToArray()
        Dim expected = {"grdSales_ProductCD", "grdSales_ProductGuide", "grdSales_ProductName", "grdSales_Type", "grdSales_ProductCategoryCD", "grdSales_Suu", "grdSales_MakerCD", "grdSales_Unit"}

        Using owner As New FrmSalesReg
            owner.Show()
            Using f As New FrmGridColumnCustomize(owner, owner.grdSales, "売上")
                f.Show()
                Dim g = f.grdColumnCustomize
                ' listed returns the first eight column names in the row order of the customize
                ' grid.
                Dim listed = Function() g.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("grdColumnCustomize_ColumnObjectName").Value)).Take(8).ToArray()
                ' The ColumnName cell of the row for grdSales_Suu becomes the current cell,
                ' because btnUp and btnDown act on the current row.
                g.CurrentCell = g(g.Columns("grdColumnCustomize_ColumnName").Index, Array.IndexOf(listed(), "grdSales_Suu"))
                For i As Integer = 1 To 3
                    f.btnUp.PerformClick()
                Next
                ' After the three moves up, Suu is at index 3.
                Assert.Equal({"grdSales_ProductCD", "grdSales_ProductGuide", "grdSales_ProductName", "grdSales_Suu", "grdSales_Type", "grdSales_ProductCategoryCD", "grdSales_MakerCD", "grdSales_Unit"}, listed())
                ' Two moves down take Suu past Type and ProductCategoryCD to index 5, its place in
                ' expected. This shows that the selection follows the moved row.
                f.btnDown.PerformClick()
                f.btnDown.PerformClick()
                Assert.Equal(expected, listed())
                ' Registering saves the order. A newly opened sales screen then lays its grid out
                ' in that same order.
                Assert.Equal({"登録", "登録終了"}, Dialogs.CloseDialogsDuring(Sub() f.btnRegist.PerformClick()))
            End Using
        End Using
        Using reopened As New FrmSalesReg
            reopened.Show()
            Assert.Equal(expected, shown(reopened.grdSales))
        End Using
    End Sub

    ''' <summary>
    ''' A new sales slip, and an estimate and a sales slip cleared by 登録 and opened again saved,
    ''' a saved receipt and an order, each dated with a time of day as slips inserted with SQL are,
    ''' close without the save question; after a change they ask it.
    ''' </summary>
    <Fact>
    Public Sub UnchangedSlipClosesWithoutAskingAndAChangedOneAsks()
        db.CreateDatabase("SlipClose").Dispose()
        db.UseForProgram("SlipClose")
        Dim iStaffCD As Integer = RegTestData.AddStaff("閉じる担当")
        Dim iCustomerCD As Integer = RegTestData.AddCustomer("閉じるテスト商事")
        ' closing closes the form, answers No to any question, and returns the captions. An empty
        ' list means no save question was asked.
        Dim closing = Function(frm As Form) JobDialogs.Answer(Sub() frm.Close(), reply:=DialogResult.No)

        Dim est As New FrmEstimateReg
        est.Show()
        est.txtCustomerCD.Text = CStr(iCustomerCD)
        RegTestData.PressEnter(est.txtCustomerCD)
        est.txtSubject.Text = "見積"
        est.cboStaff.SelectedValue = iStaffCD
        RegTestData.EnterLine(est.grdEstimate, est.DsEstimate.Tbl_EstimateDetail, "机", "1", "1000")
        ' After 登録 the estimate screen clears itself (the subject is empty), and that cleared
        ' state closes without asking.
        JobDialogs.Answer(Sub() est.btnRegist.PerformClick())
        Assert.Equal("", est.txtSubject.Text)
        Assert.Empty(closing(est))
        ' The only estimate is this one, so MAX gives its number. The UPDATE below has no WHERE
        ' clause and changes every row.
        Dim sEstimateNo As String = CStr(RegTestData.Rows("SELECT MAX(EstimateNo) FROM Tbl_Estimate").Rows(0)(0))
        RegTestData.Rows("UPDATE Tbl_Estimate SET EstimateDate = GETDATE()")
        ' Each variable is replaced by a new instance opened on the saved number, so every check
        ' starts from a freshly loaded slip.
        est = New FrmEstimateReg(sEstimateNo)
        est.Show()
        Assert.Empty(closing(est))
        est = New FrmEstimateReg(sEstimateNo)
        est.Show()
        est.txtSubject.Text = "見積変更"
        ' Editing the subject alone is enough to make closing ask "見積書登録".
        Assert.Equal({"見積書登録"}, closing(est))

        Dim sales As New FrmSalesReg
        sales.Show()
        ' A brand-new, empty sales slip closes without the question.
        Assert.Empty(closing(sales))
        sales = New FrmSalesReg
        sales.Show()
        sales.txtCustomerCD.Text = CStr(iCustomerCD)
        RegTestData.PressEnter(sales.txtCustomerCD)
        sales.txtSubject.Text = "売上"
        sales.cboStaff.SelectedValue = iStaffCD
        RegTestData.EnterLine(sales.grdSales, sales.DsSales.Tbl_SalesDetail, "机", "1", "1000")
        JobDialogs.Answer(Sub() sales.btnRegist.PerformClick())
        ' After 登録 the sales number box is cleared. A cleared slip closes without asking, like a
        ' new one.
        Assert.Equal("", sales.txtSalesNo.Text)
        Assert.Empty(closing(sales))
        Dim sSalesNo As String = CStr(RegTestData.Rows("SELECT MAX(SalesNo) FROM Tbl_Sales").Rows(0)(0))
        RegTestData.Rows("UPDATE Tbl_Sales SET SalesDate = GETDATE()")
        sales = New FrmSalesReg(sSalesNo)
        sales.Show()
        Assert.Empty(closing(sales))
        sales = New FrmSalesReg(sSalesNo)
        sales.Show()
        sales.txtSubject.Text = "売上変更"
        Assert.Equal({"売上伝票登録"}, closing(sales))

        ' The receipt is registered first, and its number is read back with MAX because it is the
        ' only receipt in this database.
        ReceiptTestData.Register(#12/1/2026#, iCustomerCD, New Object() {1, "5000"})
        Dim iReceiptNo As Integer = CInt(RegTestData.Rows("SELECT MAX(ReceiptNo) FROM Tbl_Receipt").Rows(0)(0))
        RegTestData.Rows("UPDATE Tbl_Receipt SET ReceiptDate = GETDATE()")
        Dim receipt As New FrmReceiptReg(iReceiptNo)
        receipt.Show()
        Assert.Empty(closing(receipt))
        receipt = New FrmReceiptReg(iReceiptNo)
        receipt.Show()
        ' Changing only the date counts as a change and brings up "入金伝票登録".
        receipt.txtReceiptDate.Text = "2026/12/02"
        Assert.Equal({"入金伝票登録"}, closing(receipt))

        ' The order is inserted by SQL with GETDATE() dates, and the customer code is reused as
        ' its SupplierCD. The number "26A0001" is then used to open it.
        RegTestData.Rows("INSERT INTO Tbl_Order (OrderNo, OrderDate, Subject, SupplierCD, ContactFor, Honorific, DeliveryDate, DeliveryPlace, PaymentWay, Other, StaffCD, Note, Price, Tax, TotalPrice, EstimateNo, TaxRate, RegDate, RegMachine) " &
                         "VALUES ('26A0001', GETDATE(), '注文', " & iCustomerCD & ", '', '様', '', '', '', '', " & iStaffCD & ", '', 0, 0, 0, '', 0.08, GETDATE(), 'test')")
        Dim order As New FrmOrderReg("26A0001")
        order.Show()
        Assert.Empty(closing(order))
        order = New FrmOrderReg("26A0001")
        order.Show()
        order.txtSubject.Text = "注文変更"
        Assert.Equal({"注文書登録"}, closing(order))
    End Sub

End Class
