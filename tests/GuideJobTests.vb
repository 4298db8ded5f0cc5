Imports solnetor

''' <summary>
''' The customer and product guides as 見積作成 opens them, finding rows saved through the master
''' screens.
''' </summary>
Public Class GuideJobTests
    Implements IClassFixture(Of TestDb)

    Private ReadOnly db As TestDb

    Public Sub New(ByVal fixture As TestDb)
        db = fixture
    End Sub

    ''' <summary>Runs act on the guide of type T once it shows; closes it if act fails.</summary>
    Private Shared Sub onGuide(Of T As Form)(ByVal act As Action(Of T))
        ' The timer is started before the button click that opens the guide. If that click does
        ' not return until the guide closes, the ticks still arrive from the message loop keeping
        ' the guide open, so act runs while it is shown. The timer polls every 100 ms.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   Dim f = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                                   ' Ticks that come before a visible form of type T exists do
                                   ' nothing, and polling goes on.
                                   If f Is Nothing OrElse Not f.Visible Then Exit Sub
                                   ' The timer is disposed before act runs, so a tick cannot start
                                   ' act a second time even if act pumps messages, for example by
                                   ' showing a dialog.
                                   timer.Dispose()
                                   Try
                                       act(f)
                                   Finally
                                       ' If act throws, or leaves the guide open, the guide is
                                       ' closed here so the click that opened it can return. When
                                       ' btnSelect has already closed it, Visible is false and
                                       ' nothing more happens.
                                       If f.Visible Then f.Close()
                                   End Try
                               End Sub
        timer.Start()
    End Sub

    ''' <summary>
    ''' Customers and products saved with 登録 on their screens; 得意先検索 searched by reading
    ''' hands back the customer, and the product guide button of a cost line searched by name fills
    ''' the line from the chosen product.
    ''' </summary>
    <Fact>
    Public Sub GuidesFindCustomersAndProductsSavedOnTheMasterScreens()
        db.CreateDatabase("GuideJob").Dispose()
        db.UseForProgram("GuideJob")
        Using frm As New FrmCustomer
            frm.Show()
            ' Rows go straight into the screen's table, as the grid commits them, so 登録 saves them
            ' without typing into the grid.
            MasterFormTests.addRow(frm.DsMstCustomer.Mst_Customer, "CustomerName", "青木商事", "CustomerNameKana", "あおきしょうじ", "Honorific", "御中", "ClosingDate", 31)
            MasterFormTests.addRow(frm.DsMstCustomer.Mst_Customer, "CustomerName", "井上工業", "CustomerNameKana", "いのうえこうぎょう", "Honorific", "御中", "ClosingDate", 31)
            MasterFormTests.pressReg(frm.btnReg)
        End Using
        Using frm As New FrmProduct
            frm.Show()
            MasterFormTests.addRow(frm.DsMstProduct.Mst_Product, "ProductName", "机", "ProductNameKana", "つくえ", "Unit", "台", "UnitPrice", 15000D)
            MasterFormTests.addRow(frm.DsMstProduct.Mst_Product, "ProductName", "椅子", "ProductNameKana", "いす", "Unit", "脚", "UnitPrice", 8000D)
            MasterFormTests.pressReg(frm.btnReg)
        End Using

        Using frm As New FrmEstimateReg
            frm.Show()
            ' Of the two saved readings, only 井上工業's begins with いのうえ, so row 0 of the result is
            ' that customer.
            onGuide(Of FrmCustomerGuide)(Sub(g)
                                             g.txtCustomerNameKana.Text = "いのうえ"
                                             RegTestData.PressEnter(g.txtCustomerNameKana)
                                             g.grdCustomer.CurrentCell = g.grdCustomer(g.grdCustomer_CustomerName.Index, 0)
                                             g.btnSelect.PerformClick()
                                         End Sub)
            ' The assertion runs after this click returns, so it sees what the guide handed back.
            frm.btnSearchCustomer.PerformClick()
            Assert.Equal("井上工業", frm.txtCustomerName.Text)

            ' Searching for 机 leaves that product at row 0, because 椅子 does not contain it. The
            ' Select column is clicked through OnCellContentClick, as a real click on that cell
            ' would.
            onGuide(Of FrmProductGuide)(Sub(g)
                                            g.txtProductName.Text = "机"
                                            g.btnSearch.PerformClick()
                                            g.grdProduct.CurrentCell = g.grdProduct(g.grdProduct_Select.Index, 0)
                                            MasterFormTests.raise(g.grdProduct, "OnCellContentClick", New DataGridViewCellEventArgs(g.grdProduct_Select.Index, 0))
                                        End Sub)
            ' The line has an empty product name, so the guide's choice must fill it. Row 0 of the
            ' cost grid is where the guide button is raised next.
            RegTestData.EnterLine(frm.grdEstimate, frm.DsEstimate.Tbl_EstimateDetail, "", "1", "0")
            MasterFormTests.raise(frm.grdCost, "OnCellContentClick", New DataGridViewCellEventArgs(frm.grdCost_ProductGuide.Index, 0))
            Dim line = frm.DsEstimate.Tbl_EstimateDetail(0)
            Assert.Equal("机", line.ProductName)
            Assert.Equal("台", line.Unit)
            Assert.Equal(15000D, line.UnitPrice)
            Assert.Equal("15,000", frm.txtPrice.Text)
        End Using
    End Sub

End Class
