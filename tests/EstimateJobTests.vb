Imports solnetor

''' <summary>
''' 見積一覧 and 見積作成 as the menu opens them: guides, product codes, the history guide, prints,
''' copy, previous/next, delete and the menus, on data entered through the program.
''' </summary>
Public Class EstimateJobTests
    Implements IClassFixture(Of TestDb)

    ''' <summary>
    ''' The fixture shared by the class; every test creates and uses a database of its own name.
    ''' </summary>
    Private ReadOnly db As TestDb

    Public Sub New(ByVal fixture As TestDb)
        db = fixture
    End Sub

    Private Sub useNewDatabase(ByVal sName As String)
        ' The returned object is disposed at once; the test then keeps working against the created
        ' database by name.
        db.CreateDatabase(sName).Dispose()
        db.UseForProgram(sName)
    End Sub

    ''' <summary>A new estimate for one customer with two typed lines, saved with 登録.</summary>
    Friend Shared Function registEstimate(ByVal iCustomerCD As Integer, ByVal iStaffCD As Integer) As String
        ' The lines are filled in the order a user works: customer code and Enter, subject, staff,
        ' two typed lines, then 登録 with each dialog answered OK.
        Dim frm As New FrmEstimateReg
        Try
            frm.Show()
            frm.txtCustomerCD.Text = CStr(iCustomerCD)
            RegTestData.PressEnter(frm.txtCustomerCD)
            frm.txtSubject.Text = "会議室備品"
            frm.cboStaff.SelectedValue = iStaffCD
            RegTestData.EnterLine(frm.grdEstimate, frm.DsEstimate.Tbl_EstimateDetail, "会議机", "2", "15000")
            RegTestData.EnterLine(frm.grdEstimate, frm.DsEstimate.Tbl_EstimateDetail, "会議椅子", "4", "8000")
            JobDialogs.Answer(Sub() frm.btnRegist.PerformClick())
        Finally
            frm.Dispose()
        End Try
        ' MAX(EstimateNo) is the new estimate's number only while no higher number exists, as in a
        ' freshly created database.
        Return CStr(RegTestData.Rows("SELECT MAX(EstimateNo) FROM Tbl_Estimate").Rows(0)(0))
    End Function

    <Fact>
    Public Sub EstimateViewFindsTheEstimateByEachConditionAndOpensNewOrderAndSales()
        useNewDatabase("EstimateView")
        Dim iStaffCD As Integer = RegTestData.AddStaff("一覧担当")
        Dim iOtherStaffCD As Integer = RegTestData.AddStaff("別担当")
        Dim iCustomerCD As Integer = RegTestData.AddCustomer("一覧テスト物産")
        Dim sEstimateNo As String = registEstimate(iCustomerCD, iStaffCD)

        Dim view As New FrmEstimateView
        Try
            view.Show()
            ' Clicks Search and reports how many rows the view's result table holds afterwards.
            Dim search = Function() As Integer
                             view.btnSearch.PerformClick()
                             Return view.DsEstimate.EstimateView.Count
                         End Function
            ' Opening the view already lists today's single estimate, before any search.
            Assert.Equal(1, view.DsEstimate.EstimateView.Count)
            ' A from-date of tomorrow leaves out today's estimate, so the search gives 0.
            view.txtDateFrom.Text = Now.AddDays(1).ToString("yyyy/MM/dd")
            Assert.Equal(0, search())
            view.txtDateFrom.Text = Now.ToString("yyyy/MM/dd")
            view.txtDateTo.Text = Now.ToString("yyyy/MM/dd")
            ' Every condition below matches the estimate except the staff, which is first set to
            ' the other staff member and gives 0; the correct staff member then gives 1.
            view.txtCustomerName.Text = "テスト物産"
            view.txtProductName.Text = "椅子"
            view.cboStaff.SelectedValue = iOtherStaffCD
            Assert.Equal(0, search())
            view.cboStaff.SelectedValue = iStaffCD
            Assert.Equal(1, search())
            Assert.Equal(sEstimateNo, view.DsEstimate.EstimateView(0).EstimateNo)
            ' Row 0 is made current so that the buttons below act on this estimate.
            view.grdEstimate.CurrentCell = view.grdEstimate(view.grdEstimate_Edit.Index, 0)

            ' open, new, 注文書作成 and 売上登録 each open their screen on this estimate
            Dim opened As New List(Of String)
            ' Records what each opened screen shows and returns False, so Answer still closes the
            ' screen after recording it.
            Dim record = Function(f As Form) As Boolean
                             If TypeOf f Is FrmEstimateReg Then opened.Add("見積:" & CType(f, FrmEstimateReg).txtEstimateNo.Text)
                             If TypeOf f Is FrmOrderReg Then opened.Add("注文:" & CType(f, FrmOrderReg).DsOrder.Tbl_OrderDetail.Count)
                             If TypeOf f Is FrmSalesReg Then opened.Add("売上:" & CType(f, FrmSalesReg).txtCustomerName.Text)
                             Return False
                         End Function
            ' The grid's double-click handler is non-public, so Handler invokes it by reflection
            ' with row 0 of the subject column.
            JobDialogs.Answer(Sub() JobDialogs.Handler(view, "grdEstimate_CellContentDoubleClick", view.grdEstimate, New DataGridViewCellEventArgs(view.grdEstimate_Subject.Index, 0)), record)
            JobDialogs.Answer(Sub() view.btnAddNew.PerformClick(), record)
            JobDialogs.Answer(Sub() view.btnRegOrder.PerformClick(), record)
            ' Message boxes raised on the way to the sales screen are answered No; the sales
            ' screen itself is still closed with OK.
            JobDialogs.Answer(Sub() view.btnAddSales.PerformClick(), record, DialogResult.No)
            ' Expected: opening shows the estimate's number, a new estimate has none yet, the
            ' order takes both lines, and the sales screen shows the customer.
            Assert.Equal({"見積:" & sEstimateNo, "見積:", "注文:2", "売上:一覧テスト物産"}, opened)
        Finally
            view.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' The customer guide picks the customer; a product code typed on one line and the product
    ''' guide on the other fill them from the master, the first at the customer's own price.
    ''' </summary>
    <Fact>
    Public Sub GuidesAndProductCodeFillLinesAtTheCustomersPriceAndTotalsTakeTheCompanyTax()
        useNewDatabase("EstimateGuides")
        Dim iStaffCD As Integer = RegTestData.AddStaff("見積担当")
        Dim iCustomerCD As Integer = RegTestData.AddCustomer("価格テスト商会")
        Dim iChairCD As Integer = JobDialogs.AddProduct("事務椅子", 5000D, 8000D)
        JobDialogs.AddProduct("事務机", 10000D, 15000D)
        ' The chair gets a customer price of cost 4,000 and price 7,000, against the master's
        ' 5,000 and 8,000.
        Call New DsMstProductPriceTableAdapters.Mst_ProductPriceTableAdapter().Insert(iChairCD, iCustomerCD, 4000D, 7000D, Now, "test", Nothing, Nothing)
        ModProperty.setPropertyValue("TaxRate", "0.08")
        ModProperty.setPropertyValue("Fraction", "四捨五入")

        Dim frm As New FrmEstimateReg
        Try
            frm.Show()
            ' The stored rate 0.08 is shown with three decimals.
            Assert.Equal("0.080", frm.txtTaxRate.Text)
            ' Selects the first customer in the guide and returns True, so Answer leaves the guide
            ' open for its own Select to handle.
            JobDialogs.Answer(Sub() frm.btnSearchCustomer.PerformClick(), Function(f)
                                                                               Dim guide = TryCast(f, FrmCustomerGuide)
                                                                               If guide Is Nothing Then Return False
                                                                               guide.grdCustomer.CurrentCell = guide.grdCustomer(guide.grdCustomer_CustomerName.Index, 0)
                                                                               guide.btnSelect.PerformClick()
                                                                               Return True
                                                                           End Function)
            Assert.Equal("価格テスト商会", frm.txtCustomerName.Text)
            frm.txtSubject.Text = "事務所家具"
            frm.cboStaff.SelectedValue = iStaffCD

            ' A line with no name, quantity 3 and price 1; typing the chair's code afterwards
            ' fills it from the master at the customer's price.
            RegTestData.EnterLine(frm.grdEstimate, frm.DsEstimate.Tbl_EstimateDetail, "", "3", "1")
            JobDialogs.TypeCell(frm.grdEstimate, frm.grdEstimate_ProductCD.Index, 0, CStr(iChairCD))
            RegTestData.EnterLine(frm.grdEstimate, frm.DsEstimate.Tbl_EstimateDetail, "", "1", "1")
            ' The grid's non-public click handler is invoked on the guide column of row 1, and the
            ' guide then searches for 机 and picks its first row.
            JobDialogs.Answer(Sub() JobDialogs.Handler(frm, "grdEstimate_CellContentClick", frm.grdEstimate, New DataGridViewCellEventArgs(frm.grdEstimate_ProductGuide.Index, 1)),
                              Function(f)
                                  Dim guide = TryCast(f, FrmProductGuide)
                                  If guide Is Nothing Then Return False
                                  guide.txtProductName.Text = "机"
                                  guide.btnSearch.PerformClick()
                                  guide.grdProduct.CurrentCell = guide.grdProduct(guide.grdProduct_ProductName.Index, 0)
                                  guide.btnSelect.PerformClick()
                                  Return True
                              End Function)

            ' the rate typed again as a user does, through a lone "."
            frm.txtTaxRate.Text = "."
            frm.txtTaxRate.Text = ".08"
            Dim lines = frm.DsEstimate.Tbl_EstimateDetail
            Assert.Equal("事務椅子", lines(0).ProductName)
            ' 7,000 is the customer's price; the cost 12,000 is 3 × 4,000, the customer's cost.
            Assert.Equal(7000D, lines(0).UnitPrice)
            Assert.Equal(12000D, lines(0).CostPrice)
            Assert.Equal("事務机", lines(1).ProductName)
            Assert.Equal(15000D, lines(1).Price)
            ' 3 x 7,000 + 15,000 = 36,000; 8% = 2,880
            Assert.Equal("36,000", frm.txtPrice.Text)
            Assert.Equal("2,880", frm.txtTax.Text)
            Assert.Equal("38,880", frm.txtTotalPrice.Text)
            Assert.Equal("22,000", frm.txtCost.Text)
            JobDialogs.Answer(Sub() frm.btnRegist.PerformClick())
        Finally
            frm.Dispose()
        End Try
        ' The saved header has to carry the same totals, and TaxRate keeps 0.08 as typed.
        Dim head = RegTestData.Rows("SELECT Price, Tax, TotalPrice, Cost, TaxRate FROM Tbl_Estimate").Rows(0)
        Assert.Equal({36000D, 2880D, 38880D, 22000D}, {CDec(head(0)), CDec(head(1)), CDec(head(2)), CDec(head(3))})
        Assert.Equal(0.08R, CDbl(head(4)))
    End Sub

    ''' <summary>
    ''' With the customer set, a model number typed on a line that has no product code yet fills
    ''' the line with that product at the customer's own price.
    ''' </summary>
    <Fact>
    Public Sub TypedModelNumberFillsTheLineAtTheCustomersPrice()
        useNewDatabase("EstimateTypePrice")
        Dim iCustomerCD As Integer = RegTestData.AddCustomer("型式テスト商会")
        ' A product with model number C-200, together with the customer's own cost 4,000 and price
        ' 7,000.
        Call New DsMstProductTableAdapters.Mst_ProductTableAdapter().Insert("事務椅子", "事務椅子", "C-200", Nothing, Nothing, "脚", 5000D, 8000D, Nothing, False, Now, "test", Nothing, Nothing, Nothing, Nothing)
        Dim iChairCD As Integer = CInt(RegTestData.Rows("SELECT ProductCD FROM Mst_Product WHERE ProductName = @Name", "事務椅子").Rows(0)(0))
        Call New DsMstProductPriceTableAdapters.Mst_ProductPriceTableAdapter().Insert(iChairCD, iCustomerCD, 4000D, 7000D, Now, "test", Nothing, Nothing)

        Dim frm As New FrmEstimateReg
        Try
            frm.Show()
            frm.txtCustomerCD.Text = CStr(iCustomerCD)
            RegTestData.PressEnter(frm.txtCustomerCD)
            RegTestData.EnterLine(frm.grdEstimate, frm.DsEstimate.Tbl_EstimateDetail, "", "3", "1")
            ' The captions are kept so the test can show that typing the model number opened no
            ' dialog.
            Dim captions = JobDialogs.Answer(Sub() JobDialogs.TypeCell(frm.grdEstimate, frm.grdEstimate_Type.Index, 0, "C-200"))

            Dim line = frm.DsEstimate.Tbl_EstimateDetail(0)
            Assert.Equal(iChairCD, line.ProductCD)
            Assert.Equal("事務椅子", line.ProductName)
            Assert.Equal(7000D, line.UnitPrice)
            Assert.Equal(4000D, line.UnitCostPrice)
            ' Quantity 3 at the customer price 7,000 gives 21,000.
            Assert.Equal("21,000", frm.txtPrice.Text)
            Assert.Empty(captions)
        Finally
            ' Any message box raised while the unsaved form closes is answered No.
            JobDialogs.Answer(Sub() frm.Dispose(), reply:=DialogResult.No)
        End Try
    End Sub

    ''' <summary>FrmHistoryGuide hands back one past line and FrmEstimateReg adds it to the new estimate.</summary>
    <Fact>
    Public Sub HistoryGuideHandsBackAPastLineAndTheEstimateTakesIt()
        useNewDatabase("EstimateHistory")
        Dim iStaffCD As Integer = RegTestData.AddStaff("履歴担当")
        Dim sEstimateNo As String = registEstimate(RegTestData.AddCustomer("履歴テスト社"), iStaffCD)

        Dim frm As New FrmEstimateReg
        Try
            frm.Show()
            JobDialogs.Answer(Sub() frm.btnReference.PerformClick(), Function(f)
                                                                         Dim guide = TryCast(f, FrmHistoryGuide)
                                                                         If guide Is Nothing Then Return False
                                                                         guide.txtProductName.Text = "椅子"
                                                                         guide.btnSearch.PerformClick()
                                                                         ' selectData is deferred until after this tick;
                                                                         ' returning True keeps Answer from closing the guide
                                                                         ' itself.
                                                                         guide.BeginInvoke(New Action(Sub() guide.selectData(0)))
                                                                         Return True
                                                                     End Function)
            ' Single requires that exactly one line was added.
            Dim line = frm.DsEstimate.Tbl_EstimateDetail.Single()
            Assert.Equal("会議椅子", line.ProductName)
            Assert.Equal(4.0R, line.Suu)
            ' Quantity 4 at 8,000 from the referenced line gives 32,000.
            Assert.Equal(32000D, line.Price)
            Assert.Equal(1, line.DetailNo)
            ' The taken line must belong to the new estimate and not to the one it was copied
            ' from.
            Assert.NotEqual(sEstimateNo, line.EstimateNo)
        Finally
            frm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' An estimate saved with totals off is printed on the layout without totals; previous brings
    ''' it back, 印刷 prints it again, copy saves it under the next number, next moves to the copy
    ''' and 削除 marks the copy deleted.
    ''' </summary>
    <Fact>
    Public Sub TotalsOffPrintsWithoutTotalsAndCopyPreviousNextAndDeleteWork()
        useNewDatabase("EstimateSlips")
        Dim iStaffCD As Integer = RegTestData.AddStaff("伝票担当")
        Dim iCustomerCD As Integer = RegTestData.AddCustomer("伝票テスト社")
        Dim reports As New List(Of String)
        Dim previews = Function(f As Form) As Boolean
                           ' The report object sits in a non-public field, so it is read by
                           ' reflection and its class name is recorded.
                           If TypeOf f Is FrmPreview Then reports.Add(GetType(FrmPreview).GetField("rptCrystalReports", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f).GetType().Name)
                           Return False
                       End Function

        Dim frm As New FrmEstimateReg
        Try
            frm.Show()
            frm.txtCustomerCD.Text = CStr(iCustomerCD)
            RegTestData.PressEnter(frm.txtCustomerCD)
            frm.txtSubject.Text = "合計なし見積"
            frm.cboStaff.SelectedValue = iStaffCD
            frm.chkTotalPrintFlg.Checked = False
            RegTestData.EnterLine(frm.grdEstimate, frm.DsEstimate.Tbl_EstimateDetail, "棚", "1", "20000")
            JobDialogs.Answer(Sub() frm.btnRegist.PerformClick(), previews)
            ' The first number in a fresh database is the two-digit year followed by 0001.
            Dim sFirstNo As String = (Now.Year Mod 100).ToString("00") & "0001"

            ' From the form just saved, previous brings back that estimate with its totals flag
            ' still off.
            JobDialogs.Answer(Sub() frm.btnPrvDoc.PerformClick())
            Assert.Equal(sFirstNo, frm.txtEstimateNo.Text)
            Assert.False(frm.chkTotalPrintFlg.Checked)
            JobDialogs.Answer(Sub() frm.btnPrintEstimate.PerformClick(), previews)
            ' Both the print after 登録 and the reprint used the layout without totals.
            Assert.Equal({"RptEstimateTotalNo", "RptEstimateTotalNo"}, reports)

            ' Copy clears the estimate number, so the following 登録 saves a new estimate, numbered
            ' 0002 after the year.
            JobDialogs.Answer(Sub() frm.btnCopy.PerformClick())
            Assert.Equal("", frm.txtEstimateNo.Text)
            JobDialogs.Answer(Sub() frm.btnRegist.PerformClick(), previews)
            Dim sCopyNo As String = (Now.Year Mod 100).ToString("00") & "0002"
            Assert.Equal("棚", RegTestData.Rows("SELECT ProductName FROM Tbl_EstimateDetail WHERE EstimateNo = @Name", sCopyNo).Rows(0)(0))

            ' The navigation runs copy, then original, then forward to the copy again, and 削除 then
            ' acts on the copy.
            JobDialogs.Answer(Sub() frm.btnPrvDoc.PerformClick())
            Assert.Equal(sCopyNo, frm.txtEstimateNo.Text)
            JobDialogs.Answer(Sub() frm.btnPrvDoc.PerformClick())
            Assert.Equal(sFirstNo, frm.txtEstimateNo.Text)
            JobDialogs.Answer(Sub() frm.btnAftDoc.PerformClick())
            Assert.Equal(sCopyNo, frm.txtEstimateNo.Text)
            JobDialogs.Answer(Sub() frm.btnDel.PerformClick())
        Finally
            frm.Dispose()
        End Try
        ' Ordered by number: the original must keep a NULL DelDate and the copy must have one set.
        Dim heads = RegTestData.Rows("SELECT EstimateNo, DelDate FROM Tbl_Estimate ORDER BY EstimateNo")
        Assert.True(IsDBNull(heads.Rows(0)("DelDate")))
        Assert.False(IsDBNull(heads.Rows(1)("DelDate")))
    End Sub

    ''' <summary>登録 without a customer is refused with its message and nothing is saved.</summary>
    ''' <summary>行挿入 puts a blank line before the current one; 行削除 takes it out again.</summary>
    <Fact>
    Public Sub InsertRowAddsABlankLineBeforeTheCurrentOneAndDelRowRemovesIt()
        useNewDatabase("EstimateRows")
        Dim frm As New FrmEstimateReg
        Try
            frm.Show()
            RegTestData.EnterLine(frm.grdEstimate, frm.DsEstimate.Tbl_EstimateDetail, "会議机", "2", "15000")
            RegTestData.EnterLine(frm.grdEstimate, frm.DsEstimate.Tbl_EstimateDetail, "会議椅子", "4", "8000")
            ' Only current rows, ordered by DetailNo, so deleted lines drop out and an inserted
            ' line appears in position.
            Dim names = Function() frm.DsEstimate.Tbl_EstimateDetail.Select("", "DetailNo", DataViewRowState.CurrentRows).Select(Function(r) CStr(r("ProductName"))).ToArray()

            frm.grdEstimate.CurrentCell = frm.grdEstimate(frm.grdEstimate_ProductName.Index, 1)
            frm.btnInsertRow.PerformClick()
            Assert.Equal({"会議机", "", "会議椅子"}, names())
            ' RowCount includes the grid's blank new row, hence the minus one.
            Assert.Equal(3, frm.grdEstimate.RowCount - 1)

            frm.grdEstimate.CurrentCell = frm.grdEstimate(frm.grdEstimate_ProductName.Index, 1)
            frm.btnDelRow.PerformClick()
            Assert.Equal({"会議机", "会議椅子"}, names())
            ' The cost grid must keep the same number of rows as the estimate grid.
            Assert.Equal(frm.grdEstimate.RowCount, frm.grdCost.RowCount)
            ' 2 × 15,000 + 4 × 8,000 = 62,000 once the blank line is gone.
            Assert.Equal("62,000", frm.txtPrice.Text)
        Finally
            JobDialogs.Answer(Sub() frm.Dispose(), reply:=DialogResult.No)
        End Try
    End Sub

    ''' <summary>行削除 with the cursor on the blank new row, on either tab, leaves the lines as they are.</summary>
    <Fact>
    Public Sub DelRowOnTheBlankNewRowLeavesTheLines()
        useNewDatabase("EstimateDelNewRow")
        Dim frm As New FrmEstimateReg
        Try
            frm.Show()
            RegTestData.EnterLine(frm.grdEstimate, frm.DsEstimate.Tbl_EstimateDetail, "会議机", "2", "15000")
            Dim names = Function() frm.DsEstimate.Tbl_EstimateDetail.Select("", "DetailNo", DataViewRowState.CurrentRows).Select(Function(r) CStr(r("ProductName"))).ToArray()

            ' NewRowIndex is the grid's blank entry row, which holds no data row to delete.
            frm.grdEstimate.CurrentCell = frm.grdEstimate(frm.grdEstimate_ProductName.Index, frm.grdEstimate.NewRowIndex)
            frm.btnDelRow.PerformClick()
            Assert.Equal({"会議机"}, names())

            frm.tabEstimate.SelectedTab = frm.tbpCost
            frm.grdCost.CurrentCell = frm.grdCost(frm.grdCost_ProductName.Index, frm.grdCost.NewRowIndex)
            frm.btnDelRow.PerformClick()
            Assert.Equal({"会議机"}, names())
            Assert.Equal(frm.grdEstimate.RowCount, frm.grdCost.RowCount)
            ' Only the desk line is left: 2 × 15,000 = 30,000.
            Assert.Equal("30,000", frm.txtPrice.Text)
        Finally
            JobDialogs.Answer(Sub() frm.Dispose(), reply:=DialogResult.No)
        End Try
    End Sub

    <Fact>
    Public Sub RegistWithoutCustomerIsRefused()
        useNewDatabase("EstimateNoCustomer")
        Dim iStaffCD As Integer = RegTestData.AddStaff("確認担当")
        Dim frm As New FrmEstimateReg
        Try
            frm.Show()
            frm.txtSubject.Text = "得意先なし"
            frm.cboStaff.SelectedValue = iStaffCD
            RegTestData.EnterLine(frm.grdEstimate, frm.DsEstimate.Tbl_EstimateDetail, "棚", "1", "20000")
            Dim captions = JobDialogs.Answer(Sub() frm.btnRegist.PerformClick())
            ' Exactly one dialog appears, captioned 登録.
            Assert.Equal({"登録"}, captions)
        Finally
            frm.Dispose()
        End Try
        ' The refusal leaves the estimate table empty.
        Assert.Equal(0, RegTestData.Rows("SELECT EstimateNo FROM Tbl_Estimate").Rows.Count)
    End Sub

    ''' <summary>A product code that is not in the product master is refused on the line.</summary>
    <Fact>
    Public Sub UnknownProductCodeIsRefusedOnTheLine()
        useNewDatabase("EstimateNoProduct")
        Dim frm As New FrmEstimateReg
        Try
            frm.Show()
            RegTestData.EnterLine(frm.grdEstimate, frm.DsEstimate.Tbl_EstimateDetail, "手入力品", "1", "500")
            ' Code 99 is refused with a dialog captioned 商品CD, and the line keeps no product code
            ' and its typed name.
            Dim captions = JobDialogs.Answer(Sub() JobDialogs.TypeCell(frm.grdEstimate, frm.grdEstimate_ProductCD.Index, 0, "99"))
            Assert.Equal({"商品CD"}, captions)
            Assert.True(frm.DsEstimate.Tbl_EstimateDetail(0).IsProductCDNull)
            Assert.Equal("手入力品", frm.DsEstimate.Tbl_EstimateDetail(0).ProductName)
        Finally
            ' The refused edit is cancelled before Dispose so that it is not committed while the
            ' form closes.
            frm.grdEstimate.CancelEdit()
            frm.Dispose()
        End Try
    End Sub

    ''' <summary>The master menus open their screens and the font menu sets the grid font.</summary>
    <Fact>
    Public Sub MasterMenusOpenTheirScreensAndFontMenuSetsTheGridFont()
        useNewDatabase("EstimateMenus")
        Dim frm As New FrmEstimateReg
        Try
            frm.Show()
            Dim opened As New List(Of String)
            ' The callback returns False, so each screen is recorded by its type name and then
            ' closed with OK.
            For Each item As ToolStripMenuItem In {frm.tsmProduct, frm.tsmProductCategory, frm.tsmMaker}
                JobDialogs.Answer(Sub() item.PerformClick(), Function(f)
                                                                 opened.Add(f.GetType().Name)
                                                                 Return False
                                                             End Function)
            Next
            Assert.Equal({"FrmProduct", "FrmProductCategory", "FrmMaker"}, opened)
            ' The font dialog appears with the caption Font and is closed with OK; the chosen font
            ' is then saved in the settings and applied to both tabs.
            Assert.Equal({"Font"}, JobDialogs.Answer(Sub() frm.tsmFont.PerformClick()))
            Assert.Equal(frm.tbpEstimate.Font, solnetor.My.MySettings.Default.EstimateGridFont)
            Assert.Equal(frm.tbpEstimate.Font, frm.tbpCost.Font)
        Finally
            frm.Dispose()
        End Try
    End Sub

End Class

''' <summary>
''' Answers the dialogs a screen opens (OK unless told otherwise) and lets a test act inside a
''' dialog first; shared by the estimate and order job tests.
''' </summary>
Public Module JobDialogs

    ''' <summary>
    ''' seen grows with each form handled, so each dialog is handled once even while it stays open
    ''' over later ticks, and prompts raised by closing are new forms that get answered too. A form
    ''' whose type is named MessageBoxForm receives reply; every other form receives OK.
    ''' </summary>
    Public Function Answer(ByVal action As Action, Optional ByVal inside As Func(Of Form, Boolean) = Nothing, Optional ByVal reply As DialogResult = DialogResult.OK) As List(Of String)
        Dim captions As New List(Of String)
        Dim seen As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If seen.Contains(f) OrElse Not f.Modal OrElse Not f.Visible Then Continue For
                                       seen.Add(f)
                                       captions.Add(f.Text)
                                       If inside IsNot Nothing AndAlso inside(f) Then Continue For
                                       ' closed after this tick, so that a prompt the closing raises is answered too
                                       Dim target As Form = f
                                       f.BeginInvoke(New Action(Sub()
                                                                    target.DialogResult = If(target.GetType().Name = "MessageBoxForm", reply, DialogResult.OK)
                                                                    target.Close()
                                                                End Sub))
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return captions
    End Function

    ''' <summary>Runs one of a screen's own event handlers, as the grid raises it on a click.</summary>
    Public Sub Handler(ByVal frm As Form, ByVal sName As String, ParamArray args() As Object)
        ' GetMethod is limited to non-public instance methods; when no handler of that name
        ' exists, it returns Nothing and the call fails.
        frm.GetType().GetMethod(sName, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(frm, args)
    End Sub

    ''' <summary>
    ''' BeginEdit(True) selects the cell's text, which is then replaced; marking the cell dirty lets
    ''' EndEdit commit the value through the grid as typing would.
    ''' </summary>
    Public Sub TypeCell(ByVal grd As DataGridView, ByVal iColumn As Integer, ByVal iRow As Integer, ByVal sText As String)
        grd.CurrentCell = grd(iColumn, iRow)
        grd.BeginEdit(True)
        grd.EditingControl.Text = sText
        grd.NotifyCurrentCellDirty(True)
        grd.EndEdit()
    End Sub

    Public Function AddProduct(ByVal sName As String, ByVal cost As Decimal, ByVal price As Decimal) As Integer
        ' The new code is read back by product name, taking the first match, so names should be
        ' unique within a test's database.
        Call New DsMstProductTableAdapters.Mst_ProductTableAdapter().Insert(sName, sName, "", Nothing, Nothing, "台", cost, price, Nothing, False, Now, "test", Nothing, Nothing, Nothing, Nothing)
        Return CInt(RegTestData.Rows("SELECT ProductCD FROM Mst_Product WHERE ProductName = @Name", sName).Rows(0)(0))
    End Function

End Module
