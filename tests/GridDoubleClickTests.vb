Imports solnetor

''' <summary>
''' A double-click on a row of the lists and guides, sent to the grid as the mouse sends it.
''' </summary>
Public Class GridDoubleClickTests
    Implements IClassFixture(Of TestDb)

    Private ReadOnly db As TestDb

    Public Sub New(ByVal fixture As TestDb)
        db = fixture
    End Sub

    ''' <summary>
    ''' The mouse messages of a left double-click on the text of a cell of the column on the form,
    ''' just inside the cell's left edge where its text begins.
    ''' </summary>
    Private Shared Sub doubleClick(ByVal frm As Form, ByVal sColumn As String, ByVal iRow As Integer)
        Dim grd = CType(frm.Controls.Find(sColumn.Split("_"c)(0), True)(0), DataGridView)
        Dim rct As System.Drawing.Rectangle = grd.GetCellDisplayRectangle(grd.Columns(sColumn).Index, iRow, False)
        Dim lParam As New IntPtr((rct.Y + rct.Height \ 2) << 16 Or (rct.X + 5))
        Dim wndProc = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        ' WM_LBUTTONDOWN, WM_LBUTTONUP, WM_LBUTTONDBLCLK, WM_LBUTTONUP
        For Each iMsg As Integer In {&H201, &H202, &H203, &H202}
            wndProc.Invoke(grd, New Object() {Message.Create(grd.Handle, iMsg, New IntPtr(If(iMsg = &H202, 0, 1)), lParam)})
        Next
    End Sub

    ''' <summary>Double-clicks the first row of the column in the guide once it shows; closes the guide if that did not.</summary>
    Private Shared Function pickIn(ByVal sColumn As String) As Func(Of Form, Boolean)
        Return Function(f)
                   f.BeginInvoke(New Action(Sub()
                                                doubleClick(f, sColumn, 0)
                                                If f.DialogResult = DialogResult.None Then f.Close()
                                            End Sub))
                   Return True
               End Function
    End Function

    ''' <summary>
    ''' A double-click on a row's text opens that slip from 見積一覧, 注文一覧, 売上一覧 and 入金一覧,
    ''' and 請求書詳細 from 請求一覧, once each; in the customer and product guides 見積作成 opens,
    ''' it picks the row.
    ''' </summary>
    <Fact>
    Public Sub DoubleClickOnARowOpensItsSlipAndPicksInTheGuides()
        db.CreateDatabase("GridDoubleClick").Dispose()
        db.UseForProgram("GridDoubleClick")
        Dim iStaffCD As Integer = RegTestData.AddStaff("一覧担当")
        Dim iCustomerCD As Integer = RegTestData.AddCustomer("甲商事")
        JobDialogs.AddProduct("会議机", 10000D, 15000D)
        MasterFormTests.addEstimate(iCustomerCD, "ProductName", "会議机")
        MasterFormTests.exec("INSERT INTO Tbl_Order (OrderNo, OrderDate, SupplierCD, StaffCD, Price, Tax, TotalPrice, EstimateNo, TaxRate, RegDate) VALUES ('26A0001', @p0, @p1, @p2, 0, 0, 0, '', 0.05, @p0)", Now, iCustomerCD, iStaffCD)
        MasterFormTests.exec("INSERT INTO Tbl_OrderDetail (OrderNo, DetailNo, ProductName, RegDate) VALUES ('26A0001', 1, @p0, @p1)", "会議机", Now)
        SalesTestData.SaveSale("260001", Now.Date, iCustomerCD, iStaffCD, 2, 15000)
        ReceiptTestData.Register(Now.Date.AddDays(-1), iCustomerCD, New Object() {1, "8000"})
        Using make As New FrmMakeDemand
            make.Show()
            Dialogs.CloseDialogsDuring(Sub() make.btnCreateData.PerformClick())
        End Using

        ' each list, the column double-clicked, and the box of the opened screen that shows the slip
        Dim lists = {Tuple.Create(Of Form, String, String)(New FrmEstimateView, "grdEstimate_CustomerName", "txtEstimateNo"),
                     Tuple.Create(Of Form, String, String)(New FrmOrderView, "grdOrder_SupplierName", "txtOrderNo"),
                     Tuple.Create(Of Form, String, String)(New FrmSalesView, "grdSales_CustomerName", "txtSalesNo"),
                     Tuple.Create(Of Form, String, String)(New FrmReceiptView, "grdReceipt_CustomerName", "txtReceiptNo"),
                     Tuple.Create(Of Form, String, String)(New FrmDemandView, "grdDemand_CustomerName", "txtCustomer")}
        Dim opened As New List(Of String)
        For Each l In lists
            Using view As Form = l.Item1
                view.Show()
                JobDialogs.Answer(Sub() doubleClick(view, l.Item2, 0),
                                  Function(f)
                                      If f.GetType().Name <> "MessageBoxForm" Then opened.Add(f.Controls.Find(l.Item3, True)(0).Text)
                                      Return False
                                  End Function, DialogResult.No)
            End Using
        Next
        Assert.Equal({"00000001", "26A0001", "260001", "1", "甲商事"}, opened)

        Using frm As New FrmEstimateReg
            frm.Show()
            JobDialogs.Answer(Sub() frm.btnSearchCustomer.PerformClick(), pickIn("grdCustomer_CustomerName"))
            Assert.Equal("甲商事", frm.txtCustomerName.Text)
            RegTestData.EnterLine(frm.grdEstimate, frm.DsEstimate.Tbl_EstimateDetail, "", "1", "0")
            JobDialogs.Answer(Sub() MasterFormTests.raise(frm.grdCost, "OnCellContentClick", New DataGridViewCellEventArgs(frm.grdCost_ProductGuide.Index, 0)), pickIn("grdProduct_ProductName"))
            Assert.Equal("会議机", frm.DsEstimate.Tbl_EstimateDetail(0).ProductName)
        End Using
    End Sub

End Class
