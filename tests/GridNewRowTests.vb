Imports solnetor

''' <summary>
''' The editable grids' new row as a user types into it, clicking cells and pressing Tab and Esc:
''' a wrong value and its message, the new row clicked twice, a line typed after 参照, the tab
''' switch on the empty last row and a line's cost, each read back from the saved rows.
''' </summary>
Public Class GridNewRowTests
    Implements IClassFixture(Of TestDb)

    Private ReadOnly db As TestDb

    Public Sub New(ByVal fixture As TestDb)
        db = fixture
    End Sub

    Private Sub useNewDatabase(ByVal sName As String)
        db.CreateDatabase(sName).Dispose()
        db.UseForProgram(sName)
    End Sub

    Private Shared Sub invoke(ByVal grd As DataGridView, ByVal sMethod As String, ByVal arg As Object)
        GetType(DataGridView).GetMethod(sMethod, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(grd, New Object() {arg})
    End Sub

    ''' <summary>A mouse click in the middle of a cell.</summary>
    Private Shared Sub click(ByVal grd As DataGridView, ByVal sColumn As String, ByVal iRow As Integer)
        Dim r As Drawing.Rectangle = grd.GetCellDisplayRectangle(grd.Columns(grd.Name & "_" & sColumn).Index, iRow, False)
        Dim e As New MouseEventArgs(MouseButtons.Left, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0)
        invoke(grd, "OnMouseDown", e)
        invoke(grd, "OnMouseUp", e)
    End Sub

    ''' <summary>Tab or Esc, as the grid gets them from its editing box or on its own.</summary>
    Private Shared Sub press(ByVal grd As DataGridView, ByVal key As Keys)
        invoke(grd, "ProcessDialogKey", key)
    End Sub

    ''' <summary>Typing into the current cell, which starts its edit if the click did not.</summary>
    Private Shared Sub type(ByVal grd As DataGridView, ByVal sText As String)
        If Not grd.IsCurrentCellInEditMode Then grd.BeginEdit(True)
        grd.EditingControl.Text = sText
        grd.NotifyCurrentCellDirty(True)
    End Sub

    Private Shared Function ctl(Of T As Control)(ByVal frm As Form, ByVal sName As String) As T
        Return CType(frm.Controls.Find(sName, True)(0), T)
    End Function

    ''' <summary>A new 見積作成 or 売上入力 for a customer and a staff member.</summary>
    Private Shared Function openSlip(ByVal bSales As Boolean) As Form
        Dim iCustomerCD As Integer = RegTestData.AddCustomer("明細テスト商事")
        Dim iStaffCD As Integer = RegTestData.AddStaff("明細担当")
        Dim frm As Form = If(bSales, CType(New FrmSalesReg, Form), New FrmEstimateReg)
        frm.Show()
        ctl(Of TextBox)(frm, "txtCustomerCD").Text = CStr(iCustomerCD)
        RegTestData.PressEnter(ctl(Of TextBox)(frm, "txtCustomerCD"))
        ctl(Of TextBox)(frm, "txtSubject").Text = "明細"
        ctl(Of ComboBox)(frm, "cboStaff").SelectedValue = iStaffCD
        Return frm
    End Function

    Private Shared Function lineGrid(ByVal frm As Form) As DataGridView
        Return ctl(Of DataGridView)(frm, If(TypeOf frm Is FrmSalesReg, "grdSales", "grdEstimate"))
    End Function

    ''' <summary>登録, the focus leaving the grid for the button as the click moves it.</summary>
    Private Shared Sub regist(ByVal frm As Form)
        frm.ActiveControl = ctl(Of Button)(frm, "btnRegist")
        JobDialogs.Answer(Sub() ctl(Of Button)(frm, "btnRegist").PerformClick())
    End Sub

    ''' <summary>The lines of the last slip saved, with its cost.</summary>
    Private Shared Function savedLines(ByVal bSales As Boolean) As DataTable
        Dim sSlip As String = If(bSales, "Sales", "Estimate")
        Return RegTestData.Rows("SELECT d.ProductName, d.CostPrice, h.Cost FROM Tbl_" & sSlip & "Detail d INNER JOIN Tbl_" & sSlip & " h ON h." & sSlip & "No = d." & sSlip & "No" &
                                " WHERE h." & sSlip & "No = (SELECT MAX(" & sSlip & "No) FROM Tbl_" & sSlip & ") ORDER BY d.DetailNo")
    End Function

    ''' <summary>
    ''' 得意先区分: "abc" in 並び順 of the new row clicked twice gets 並び順's message; Esc drops the
    ''' typing and Esc again the row. Typed again and corrected to 1, the row is saved with it.
    ''' </summary>
    <Fact>
    Public Sub CustomerGroupWrongSortOnTheNewRowIsAbandonedWithEscOrCorrected()
        useNewDatabase("GridCustomerGrp")
        Dim frm As New FrmCustomerGrp
        Try
            frm.Show()
            Dim grd As DataGridView = frm.grdCustomerGrp
            frm.ActiveControl = grd
            click(grd, "Sort", grd.NewRowIndex)
            click(grd, "Sort", grd.NewRowIndex)
            Assert.Equal({"並び順"}, Dialogs.CloseDialogsDuring(Sub()
                                                                    type(grd, "abc")
                                                                    press(grd, Keys.Tab)
                                                                End Sub))
            press(grd, Keys.Escape)
            press(grd, Keys.Escape)
            Assert.Equal(0, frm.DsMstCustomerGrp.Mst_CustomerGrp.Count)
            Assert.Equal(1, grd.RowCount)

            click(grd, "Sort", grd.NewRowIndex)
            Assert.Equal({"並び順"}, Dialogs.CloseDialogsDuring(Sub()
                                                                    type(grd, "abc")
                                                                    press(grd, Keys.Tab)
                                                                End Sub))
            Assert.Empty(Dialogs.CloseDialogsDuring(Sub()
                                                        type(grd, "1")
                                                        press(grd, Keys.Tab)
                                                    End Sub))
            frm.ActiveControl = frm.btnReg
            MasterFormTests.pressReg(frm.btnReg)
        Finally
            Dialogs.CloseDialogsDuring(Sub() frm.Dispose(), DialogResult.No)
        End Try
        Dim saved = RegTestData.Rows("SELECT CustomerGrpName, Sort, RegMachine FROM Mst_CustomerGrp")
        Assert.Equal(1, saved.Rows.Count)
        Assert.Equal(1, CInt(saved.Rows(0)("Sort")))
        Assert.Equal(Net.Dns.GetHostName(), saved.Rows(0)("RegMachine"))
    End Sub

    ''' <summary>得意先: the new row clicked twice before typing takes the screen's defaults.</summary>
    <Fact>
    Public Sub CustomerNewRowClickedTwiceTakesItsDefaults()
        useNewDatabase("GridCustomer")
        Dim frm As New FrmCustomer
        Try
            frm.Show()
            Dim grd As DataGridView = frm.grdCustomer
            frm.ActiveControl = grd
            click(grd, "CustomerName", grd.NewRowIndex)
            click(grd, "CustomerName", grd.NewRowIndex)
            Assert.Empty(Dialogs.CloseDialogsDuring(Sub()
                                                        type(grd, "Aoki")
                                                        press(grd, Keys.Tab)
                                                    End Sub))
            frm.ActiveControl = frm.btnReg
            MasterFormTests.pressReg(frm.btnReg)
        Finally
            Dialogs.CloseDialogsDuring(Sub() frm.Dispose(), DialogResult.No)
        End Try
        Dim saved = RegTestData.Rows("SELECT Honorific, ClosingDate, RegMachine FROM Mst_Customer WHERE CustomerName = 'Aoki'")
        Assert.Equal(1, saved.Rows.Count)
        Assert.Equal("御中", saved.Rows(0)("Honorific"))
        Assert.Equal(31, CInt(saved.Rows(0)("ClosingDate")))
        Assert.Equal(Net.Dns.GetHostName(), saved.Rows(0)("RegMachine"))
    End Sub

    ''' <summary>
    ''' 売上入力: "xy" typed into a new line's 商品CD gets the screen's own message and the cell stays to
    ''' be corrected; the product's code then fills the line.
    ''' </summary>
    <Fact>
    Public Sub LettersInTheProductCodeGetTheScreensMessage()
        useNewDatabase("GridCodeLetters")
        Dim iProductCD As Integer = JobDialogs.AddProduct("脇机", 3000D, 5000D)
        Dim frm As Form = openSlip(True)
        Try
            Dim grd As DataGridView = lineGrid(frm)
            frm.ActiveControl = grd
            click(grd, "ProductCD", grd.NewRowIndex)
            Assert.Equal({"商品CD"}, Dialogs.CloseDialogsDuring(Sub()
                                                                    type(grd, "xy")
                                                                    press(grd, Keys.Tab)
                                                                End Sub))
            Assert.True(grd.IsCurrentCellInEditMode)
            Assert.Equal("xy", grd.CurrentCell.EditedFormattedValue)
            type(grd, CStr(iProductCD))
            press(grd, Keys.Tab)
            Assert.Equal("脇机", grd(grd.Columns("grdSales_ProductName").Index, 0).Value)
        Finally
            JobDialogs.Answer(Sub() frm.Dispose(), reply:=DialogResult.No)
        End Try
    End Sub

    ''' <summary>
    ''' 見積作成 and 売上入力: 参照, pressed with the new row clicked, copies a past estimate's two lines
    ''' above it; the new row, still current, clicked again as the guide leaves the focus elsewhere,
    ''' takes a product code and is saved with them without an error.
    ''' </summary>
    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub LineTypedAfterTheHistoryGuideIsSavedWithTheCopiedOnes(ByVal bSales As Boolean)
        useNewDatabase("GridReference" & If(bSales, "Sales", "Estimate"))
        Dim iProductCD As Integer = JobDialogs.AddProduct("事務椅子", 5000D, 8000D)
        EstimateJobTests.registEstimate(RegTestData.AddCustomer("履歴元商事"), RegTestData.AddStaff("履歴元担当"))
        Dim frm As Form = openSlip(bSales)
        Try
            Dim grd As DataGridView = lineGrid(frm)
            frm.ActiveControl = grd
            click(grd, "ProductCD", grd.NewRowIndex)
            JobDialogs.Answer(Sub() ctl(Of Button)(frm, "btnReference").PerformClick(), Function(f)
                                                                                           Dim guide = TryCast(f, FrmHistoryGuide)
                                                                                           If guide Is Nothing Then Return False
                                                                                           guide.chkEachProduct.Checked = False
                                                                                           guide.BeginInvoke(New Action(Sub() guide.selectData(0)))
                                                                                           Return True
                                                                                       End Function)
            Assert.Empty(JobDialogs.Answer(Sub()
                                               frm.ActiveControl = grd
                                               click(grd, "ProductCD", grd.NewRowIndex)
                                               type(grd, CStr(iProductCD))
                                               press(grd, Keys.Tab)
                                           End Sub))
            regist(frm)
        Finally
            JobDialogs.Answer(Sub() frm.Dispose(), reply:=DialogResult.No)
        End Try
        Assert.Equal({"会議机", "会議椅子", "事務椅子"}, savedLines(bSales).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("ProductName"))).ToArray())
    End Sub

    ''' <summary>
    ''' 見積作成 and 売上入力: with the empty last row current, 原価情報 and back keeps the slip, which
    ''' is then saved.
    ''' </summary>
    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub TabSwitchOnTheEmptyLastRowKeepsTheSlip(ByVal bSales As Boolean)
        useNewDatabase("GridTab" & If(bSales, "Sales", "Estimate"))
        Dim frm As Form = openSlip(bSales)
        Try
            Dim grd As DataGridView = lineGrid(frm)
            RegTestData.EnterLine(grd, If(bSales, CType(CType(frm, FrmSalesReg).DsSales.Tbl_SalesDetail, DataTable), CType(frm, FrmEstimateReg).DsEstimate.Tbl_EstimateDetail), "棚", "2", "5000")
            frm.ActiveControl = grd
            click(grd, "ProductName", grd.NewRowIndex)
            Dim tab As TabControl = ctl(Of TabControl)(frm, If(bSales, "tabSales", "tabEstimate"))
            tab.SelectedTab = ctl(Of TabPage)(frm, "tbpCost")
            tab.SelectedTab = ctl(Of TabPage)(frm, If(bSales, "tbpSales", "tbpEstimate"))
            Assert.False(frm.IsDisposed)
            regist(frm)
        Finally
            JobDialogs.Answer(Sub() frm.Dispose(), reply:=DialogResult.No)
        End Try
        Assert.Equal("棚", savedLines(bSales).Rows.Cast(Of DataRow)().Single()("ProductName"))
    End Sub

    ''' <summary>
    ''' 見積作成 and 売上入力: a new line's product code and quantity typed on the first tab give it
    ''' its cost, quantity × 原単価, in the saved line and the slip's Cost.
    ''' </summary>
    <Theory>
    <InlineData(False)>
    <InlineData(True)>
    Public Sub QuantityTypedOnTheFirstTabGivesTheLineItsCost(ByVal bSales As Boolean)
        useNewDatabase("GridCost" & If(bSales, "Sales", "Estimate"))
        Dim iProductCD As Integer = JobDialogs.AddProduct("書庫", 6000D, 10000D)
        Dim frm As Form = openSlip(bSales)
        Try
            Dim grd As DataGridView = lineGrid(frm)
            frm.ActiveControl = grd
            click(grd, "ProductCD", grd.NewRowIndex)
            type(grd, CStr(iProductCD))
            press(grd, Keys.Tab)
            click(grd, "Suu", grd.CurrentCellAddress.Y)
            type(grd, "3")
            press(grd, Keys.Tab)
            regist(frm)
        Finally
            JobDialogs.Answer(Sub() frm.Dispose(), reply:=DialogResult.No)
        End Try
        Dim line As DataRow = savedLines(bSales).Rows.Cast(Of DataRow)().Single()
        Assert.Equal(18000D, CDec(line("CostPrice")))
        Assert.Equal(18000D, CDec(line("Cost")))
    End Sub

    ''' <summary>商品区分 shown and disposed as the menu does, closed after a click into the new row: no message.</summary>
    <Fact>
    Public Sub ScreenClosedOnItsNewRowShowsNoMessage()
        useNewDatabase("GridCloseOnNewRow")
        Dim frm As New FrmProductCategory
        Dim captions = JobDialogs.Answer(Sub()
                                             frm.ShowDialog()
                                             frm.Dispose()
                                         End Sub, Function(f)
                                                      If f IsNot frm Then Return False
                                                      frm.ActiveControl = frm.grdProductCategory
                                                      click(frm.grdProductCategory, "ProductCategoryName", frm.grdProductCategory.NewRowIndex)
                                                      frm.btnClose.PerformClick()
                                                      Return True
                                                  End Function)
        Assert.Single(captions)
    End Sub

End Class
