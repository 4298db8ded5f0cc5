Imports solnetor

''' <summary>
''' 注文書作成 from an estimate and 注文一覧 as the menu opens them: the order filled from the
''' estimate, 登録 with an order number and its print, then search, reissue and delete.
''' </summary>
Public Class OrderJobTests
    Implements IClassFixture(Of TestDb)

    ''' <summary>
    ''' The shared TestDb fixture; every test here first creates its own named database through it
    ''' and selects that database for the program before opening any form.
    ''' </summary>
    Private ReadOnly db As TestDb

    Public Sub New(ByVal fixture As TestDb)
        db = fixture
    End Sub

    ''' <summary>An estimate of two lines with their costs, saved through 見積作成.</summary>
    Private Shared Function registEstimate(ByVal iCustomerCD As Integer, ByVal iStaffCD As Integer) As String
        ' The estimate is built the way a user would enter it: header first, then each line, with
        ' its cost typed into grdCost at the row that line just took (0, then 1). This gives cost
        ' prices of 12,000 and 1,500, which the order test later expects.
        Dim frm As New FrmEstimateReg
        Try
            frm.Show()
            frm.txtCustomerCD.Text = CStr(iCustomerCD)
            RegTestData.PressEnter(frm.txtCustomerCD)
            frm.txtSubject.Text = "倉庫棚"
            frm.cboStaff.SelectedValue = iStaffCD
            RegTestData.EnterLine(frm.grdEstimate, frm.DsEstimate.Tbl_EstimateDetail, "スチール棚", "3", "20000")
            JobDialogs.TypeCell(frm.grdCost, frm.grdCost_UnitCostPrice.Index, 0, "12000")
            RegTestData.EnterLine(frm.grdEstimate, frm.DsEstimate.Tbl_EstimateDetail, "棚板", "6", "3000")
            JobDialogs.TypeCell(frm.grdCost, frm.grdCost_UnitCostPrice.Index, 1, "1500")
            JobDialogs.Answer(Sub() frm.btnRegist.PerformClick())
        Finally
            ' Disposing in Finally closes the form even when registration throws, so a failing
            ' test leaves no window behind.
            frm.Dispose()
        End Try
        ' Each caller starts from a fresh database, so the largest EstimateNo is the estimate just
        ' registered.
        Return CStr(RegTestData.Rows("SELECT MAX(EstimateNo) FROM Tbl_Estimate").Rows(0)(0))
    End Function

    <Fact>
    Public Sub OrderFromTheEstimateIsRegisteredWithAnOrderNumberAndPrinted()
        ' Only the named database matters, so the object CreateDatabase returns is disposed at
        ' once; UseForProgram then makes the forms work against it.
        db.CreateDatabase("OrderFromEstimate").Dispose()
        db.UseForProgram("OrderFromEstimate")
        Dim iStaffCD As Integer = RegTestData.AddStaff("発注担当")
        Dim sEstimateNo As String = registEstimate(RegTestData.AddCustomer("見積先商店"), iStaffCD)
        Dim iSupplierCD As Integer = RegTestData.AddCustomer("仕入先工業")

        Dim view As New FrmEstimateView
        Dim captions As New List(Of String)
        Try
            view.Show()
            view.grdEstimate.CurrentCell = view.grdEstimate(view.grdEstimate_Subject.Index, 0)
            ' Answer passes each form that appears to the callback. The callback records its type
            ' and caption and returns True only for FrmOrderReg. The 登録 message and the preview
            ' return False and are left to Answer.
            JobDialogs.Answer(Sub() view.btnRegOrder.PerformClick(),
                              Function(f)
                                  captions.Add(f.GetType().Name & ":" & f.Text)
                                  Dim frm = TryCast(f, FrmOrderReg)
                                  If frm Is Nothing Then Return False
                                  ' BeginInvoke queues the entry until after this callback
                                  ' returns, so the fields are filled while FrmOrderReg is already
                                  ' showing. Its 登録 then raises the message and the preview, whose
                                  ' captions follow it in the list.
                                  frm.BeginInvoke(New Action(Sub()
                                                                 ' the lines come from the estimate at its cost prices
                                                                 frm.txtSupplierCD.Text = CStr(iSupplierCD)
                                                                 RegTestData.PressEnter(frm.txtSupplierCD)
                                                                 frm.txtSubject.Text = "倉庫棚発注"
                                                                 frm.cboStaff.SelectedValue = iStaffCD
                                                                 frm.btnRegist.PerformClick()
                                                                 frm.Close()
                                                             End Sub))
                                  Return True
                              End Function)
        Finally
            view.Dispose()
        End Try
        ' The caption order shows that registration gave its 登録 message before the preview opened.
        Assert.Equal({"FrmOrderReg:注文書作成", "MessageBoxForm:登録", "FrmPreview:プレビュー"}, captions)

        Dim head = RegTestData.Rows("SELECT OrderNo, SupplierCD, StaffCD, Price, Tax, TotalPrice, EstimateNo FROM Tbl_Order").Rows
        Assert.Equal(1, head.Count)
        ' In a fresh database the first order number is the two-digit year followed by A0001. For
        ' example, 2025 gives "25A0001".
        Assert.Equal((Now.Year Mod 100).ToString("00") & "A0001", head(0)("OrderNo"))
        Assert.Equal(iSupplierCD, CInt(head(0)("SupplierCD")))
        Assert.Equal(iStaffCD, CInt(head(0)("StaffCD")))
        ' 3 x 12,000 + 6 x 1,500 = 45,000; 5% = 2,250
        Assert.Equal({45000D, 2250D, 47250D}, {CDec(head(0)("Price")), CDec(head(0)("Tax")), CDec(head(0)("TotalPrice"))})
        Assert.Equal(sEstimateNo, head(0)("EstimateNo"))
        ' The second row in DetailNo order is the 棚板 line. Its 9,000 is 6 x 1,500, the estimate's
        ' cost price, not its selling price of 6 x 3,000 = 18,000.
        Dim lines = RegTestData.Rows("SELECT OrderNo, DetailNo, ProductName, UnitPrice, Price FROM Tbl_OrderDetail ORDER BY DetailNo").Rows
        Assert.Equal(2, lines.Count)
        Assert.Equal(head(0)("OrderNo"), lines(1)("OrderNo"))
        Assert.Equal("棚板", lines(1)("ProductName"))
        Assert.Equal(9000D, CDec(lines(1)("Price")))
    End Sub

    <Fact>
    Public Sub OrderViewFindsTheOrderWhichIsReissuedAndDeleted()
        db.CreateDatabase("OrderView").Dispose()
        db.UseForProgram("OrderView")
        Dim iStaffCD As Integer = RegTestData.AddStaff("注文担当")
        Dim iSupplierCD As Integer = RegTestData.AddCustomer("注文先工業")
        Dim frm As New FrmOrderReg
        Try
            frm.Show()
            frm.txtSupplierCD.Text = CStr(iSupplierCD)
            RegTestData.PressEnter(frm.txtSupplierCD)
            frm.txtSubject.Text = "部品発注"
            frm.cboStaff.SelectedValue = iStaffCD
            RegTestData.EnterLine(frm.grdDetail, frm.DsOrder.Tbl_OrderDetail, "ボルト", "100", "30")
            ' One line of 100 x 30 = 3,000 plus 5% tax of 150 shows as 3,150 before anything is
            ' saved.
            Assert.Equal("3,150", frm.txtTotalPrice.Text)
            JobDialogs.Answer(Sub() frm.btnRegist.PerformClick())
        Finally
            frm.Dispose()
        End Try

        Dim view As New FrmOrderView
        Dim reports As New List(Of String)
        Try
            view.Show()
            ' Every condition set here (date up to today, supplier and product names, staff)
            ' matches the one saved order, so exactly one row must come back.
            view.txtDateTo.Text = Now.ToString("yyyy/MM/dd")
            view.txtSupplierName.Text = "注文先"
            view.txtProductName.Text = "ボルト"
            view.cboStaff.SelectedValue = iStaffCD
            view.btnSearch.PerformClick()
            Assert.Equal(1, view.DsOrder.OrderView.Count)
            Assert.Equal(3150D, view.DsOrder.OrderView(0).TotalPrice)
            ' The grid's double-click handler is called directly on the Subject cell of row 0 to
            ' open the order. The queued action records the order number shown, then prints it
            ' (opening the preview), then deletes it (raising a message box).
            JobDialogs.Answer(Sub() JobDialogs.Handler(view, "grdOrder_CellContentDoubleClick", view.grdOrder, New DataGridViewCellEventArgs(view.grdOrder_Subject.Index, 0)),
                              Function(f)
                                  reports.Add(f.GetType().Name)
                                  Dim order = TryCast(f, FrmOrderReg)
                                  If order Is Nothing Then Return False
                                  order.BeginInvoke(New Action(Sub()
                                                                   reports.Add(order.txtOrderNo.Text)
                                                                   order.btnPrintOrder.PerformClick()
                                                                   order.btnDel.PerformClick()
                                                                   order.Close()
                                                               End Sub))
                                  Return True
                              End Function)
            ' After the delete, the same search must find no order.
            view.btnSearch.PerformClick()
            Assert.Equal(0, view.DsOrder.OrderView.Count)
        Finally
            view.Dispose()
        End Try
        ' The entries come in the order the queued action produced them: the form type, the order
        ' number read from it, the preview from printing, and the message box from deleting.
        Assert.Equal({"FrmOrderReg", (Now.Year Mod 100).ToString("00") & "A0001", "FrmPreview", "MessageBoxForm"}, reports)
    End Sub

    ''' <summary>登録 without a supplier is refused with its message and nothing is saved.</summary>
    <Fact>
    Public Sub RegistWithoutSupplierIsRefused()
        db.CreateDatabase("OrderNoSupplier").Dispose()
        db.UseForProgram("OrderNoSupplier")
        RegTestData.AddStaff("確認担当")
        Dim frm As New FrmOrderReg
        Try
            frm.Show()
            frm.txtSubject.Text = "仕入先なし"
            RegTestData.EnterLine(frm.grdDetail, frm.DsOrder.Tbl_OrderDetail, "ナット", "10", "20")
            ' Answer returns the captions of the dialogs it met. The only one here is the 登録
            ' refusal, so no preview follows.
            Assert.Equal({"登録"}, JobDialogs.Answer(Sub() frm.btnRegist.PerformClick()))
        Finally
            frm.Dispose()
        End Try
        ' The refusal happens before anything is written, so Tbl_Order stays empty.
        Assert.Equal(0, RegTestData.Rows("SELECT OrderNo FROM Tbl_Order").Rows.Count)
    End Sub

    ''' <summary>A line added in the grid to a saved order is saved under that order's number.</summary>
    <Fact>
    Public Sub LineAddedToASavedOrderIsSavedUnderItsNumber()
        db.CreateDatabase("OrderAddLine").Dispose()
        db.UseForProgram("OrderAddLine")
        Dim iStaffCD As Integer = RegTestData.AddStaff("追加担当")
        Dim iSupplierCD As Integer = RegTestData.AddCustomer("追加先工業")
        Dim frm As New FrmOrderReg
        Try
            frm.Show()
            frm.txtSupplierCD.Text = CStr(iSupplierCD)
            RegTestData.PressEnter(frm.txtSupplierCD)
            frm.txtSubject.Text = "部品発注"
            frm.cboStaff.SelectedValue = iStaffCD
            RegTestData.EnterLine(frm.grdDetail, frm.DsOrder.Tbl_OrderDetail, "ボルト", "100", "30")
            JobDialogs.Answer(Sub() frm.btnRegist.PerformClick())
        Finally
            frm.Dispose()
        End Try
        ' This order is the only row in the fresh database.
        Dim sOrderNo As String = CStr(RegTestData.Rows("SELECT OrderNo FROM Tbl_Order").Rows(0)(0))

        ' The constructor taking an order number reopens the saved order. The line entered next
        ' goes after the loaded ボルト line.
        frm = New FrmOrderReg(sOrderNo)
        Try
            frm.Show()
            RegTestData.EnterLine(frm.grdDetail, frm.DsOrder.Tbl_OrderDetail, "ナット", "100", "10")
            JobDialogs.Answer(Sub() frm.btnRegist.PerformClick())
        Finally
            frm.Dispose()
        End Try
        ' sOrderNo is passed as @Name. Both lines, in DetailNo order, must sit under the one order
        ' number.
        Assert.Equal({"ボルト", "ナット"}, RegTestData.Rows("SELECT ProductName FROM Tbl_OrderDetail WHERE OrderNo = @Name ORDER BY DetailNo", sOrderNo).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray())
    End Sub

End Class
