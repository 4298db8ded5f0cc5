Imports System.Data.SqlClient
Imports solnetor

''' <summary>
''' The master screens 得意先, 商品 and 担当者: rows typed into the grid, 登録, and the screen opened
''' again, against the SQL Server stand-in.
''' </summary>
Public Class MasterFormTests
    Implements IClassFixture(Of TestDb)

    Private ReadOnly db As TestDb

    Public Sub New(ByVal fixture As TestDb)
        db = fixture
    End Sub

    Private Sub useNewDatabase(ByVal sName As String)
        db.CreateDatabase(sName).Dispose()
        db.UseForProgram(sName)
    End Sub

    ''' <summary>Types into a cell as a user does: select it, edit, end the edit.</summary>
    Private Shared Sub typeCell(ByVal grd As DataGridView, ByVal sColumn As String, ByVal iRow As Integer, ByVal sText As String)
        grd.CurrentCell = grd(sColumn, iRow)
        grd.BeginEdit(True)
        grd.EditingControl.Text = sText
        grd.NotifyCurrentCellDirty(True)
        grd.EndEdit()
    End Sub

    ''' <summary>
    ''' Types a new row (column, text, column, text, ...) into the grid's new row, then moves to the
    ''' next new row, which commits the row as leaving it does.
    ''' </summary>
    Private Shared Sub addRow(ByVal grd As DataGridView, ByVal ParamArray cells() As String)
        Dim iRow As Integer = grd.NewRowIndex
        For i As Integer = 0 To cells.Length - 1 Step 2
            typeCell(grd, grd.Name & "_" & cells(i), iRow, cells(i + 1))
        Next
        grd.CurrentCell = grd(grd.Name & "_" & cells(0), grd.NewRowIndex)
    End Sub

    ''' <summary>Ticks 削除 on a row and leaves the cell, which runs the in-use check.</summary>
    Private Shared Sub tickDelete(ByVal grd As DataGridView, ByVal iRow As Integer, ByVal sOtherColumn As String)
        grd.CurrentCell = grd(grd.Name & "_DelFlg", iRow)
        grd(grd.Name & "_DelFlg", iRow).Value = True
        grd.CurrentCell = grd(grd.Name & "_" & sOtherColumn, iRow)
    End Sub

    Private Shared Function rowOf(ByVal grd As DataGridView, ByVal sColumn As String, ByVal sValue As String) As Integer
        For Each r As DataGridViewRow In grd.Rows
            If Not r.IsNewRow AndAlso CStr(r.Cells(grd.Name & "_" & sColumn).Value) = sValue Then Return r.Index
        Next
        Return -1
    End Function

    Private Shared Function values(ByVal grd As DataGridView, ByVal sColumn As String) As String()
        Return grd.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(grd.Name & "_" & sColumn).Value)).ToArray()
    End Function

    ''' <summary>登録 answered OK: the confirmation and the end message, no error.</summary>
    Private Shared Sub pressReg(ByVal btnReg As Button)
        Assert.Equal({"登録", "登録"}, Dialogs.CloseDialogsDuring(Sub() btnReg.PerformClick()))
    End Sub

    <Fact>
    Public Sub StaffAddedEditedAndDeletedThroughRegShowWhenReopened()
        useNewDatabase("MasterStaff")
        Using frm As New FrmStaff
            frm.Show()
            addRow(frm.grdStaff, "StaffName", "山田", "StaffNameKana", "やまだ")
            addRow(frm.grdStaff, "StaffName", "佐藤", "StaffNameKana", "さとう")
            pressReg(frm.btnReg)
        End Using
        Using frm As New FrmStaff
            frm.Show()
            Assert.Equal({"佐藤", "山田"}, values(frm.grdStaff, "StaffName"))
            typeCell(frm.grdStaff, "grdStaff_StaffName", rowOf(frm.grdStaff, "StaffName", "佐藤"), "佐藤一郎")
            tickDelete(frm.grdStaff, rowOf(frm.grdStaff, "StaffName", "山田"), "StaffName")
            pressReg(frm.btnReg)
        End Using
        Using frm As New FrmStaff
            frm.Show()
            Assert.Equal({"佐藤一郎"}, values(frm.grdStaff, "StaffName"))
            frm.chkSearchDel.Checked = True
            Assert.Equal({"山田"}, values(frm.grdStaff, "StaffName"))
        End Using
        Dim saved = RegTestData.Rows("SELECT RegMachine, ChgDate, DelDate FROM Mst_Staff WHERE StaffName = @Name", "佐藤一郎")
        Assert.Equal(Net.Dns.GetHostName(), saved.Rows(0)("RegMachine"))
        Assert.False(IsDBNull(saved.Rows(0)("ChgDate")))
    End Sub

    <Fact>
    Public Sub StaffNamedOnAnEstimateIsNotDeleted()
        useNewDatabase("MasterStaffInUse")
        Dim iStaffCD As Integer = RegTestData.AddStaff("見積担当")
        Using cn As New SqlConnection(solnetor.My.MySettings.Default.DBConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand("INSERT INTO Tbl_Estimate (EstimateNo, EstimateDate, CustomerCD, StaffCD, Cost, Price, Tax, TotalPrice, RegDate) " &
                                      "VALUES ('00000001', @Now, 1, @StaffCD, 0, 0, 0, 0, @Now)", cn)
            cmd.Parameters.AddWithValue("@Now", Now)
            cmd.Parameters.AddWithValue("@StaffCD", iStaffCD)
            cmd.ExecuteNonQuery()
        End Using
        Using frm As New FrmStaff
            frm.Show()
            Dim captions = Dialogs.CloseDialogsDuring(Sub() tickDelete(frm.grdStaff, 0, "StaffName"))
            Assert.Equal({"削除"}, captions)
            Assert.False(CBool(frm.grdStaff("grdStaff_DelFlg", 0).Value))
        End Using
    End Sub

    <Fact>
    Public Sub CustomersAddedEditedAndDeletedThroughRegShowWhenReopenedAndPrint()
        useNewDatabase("MasterCustomer")
        Using frm As New FrmCustomer
            frm.Show()
            addRow(frm.grdCustomer, "CustomerName", "青木商事", "CustomerNameKana", "あおきしょうじ", "Address", "東京都港区")
            addRow(frm.grdCustomer, "CustomerName", "井上工業", "CustomerNameKana", "いのうえこうぎょう")
            pressReg(frm.btnReg)
        End Using
        Using frm As New FrmCustomer
            frm.Show()
            Assert.Equal({"青木商事", "井上工業"}, values(frm.grdCustomer, "CustomerName"))
            ' a new customer takes the table script's defaults
            Assert.Equal({"御中", "御中"}, values(frm.grdCustomer, "Honorific"))
            Assert.Equal({"31", "31"}, values(frm.grdCustomer, "ClosingDate"))
            typeCell(frm.grdCustomer, "grdCustomer_Tel", rowOf(frm.grdCustomer, "CustomerName", "井上工業"), "03-1111-2222")
            tickDelete(frm.grdCustomer, rowOf(frm.grdCustomer, "CustomerName", "青木商事"), "CustomerName")
            pressReg(frm.btnReg)
        End Using
        Using frm As New FrmCustomer
            frm.Show()
            Assert.Equal({"井上工業"}, values(frm.grdCustomer, "CustomerName"))
            Assert.Equal({"03-1111-2222"}, values(frm.grdCustomer, "Tel"))
            ' 印刷 opens the preview of the customer list
            Assert.Equal({"プレビュー"}, Dialogs.CloseDialogsDuring(Sub() frm.btnPrint.PerformClick()))
        End Using
    End Sub

    <Fact>
    Public Sub ProductsAddedEditedAndDeletedThroughRegAndACustomerPriceSaved()
        useNewDatabase("MasterProduct")
        Dim iCustomerCD As Integer = RegTestData.AddCustomer("価格テスト商事")
        Using frm As New FrmProduct
            frm.Show()
            addRow(frm.grdProduct, "ProductName", "机", "ProductNameKana", "つくえ", "UnitPrice", "15000")
            addRow(frm.grdProduct, "ProductName", "椅子", "ProductNameKana", "いす", "UnitPrice", "8000")
            pressReg(frm.btnReg)
        End Using
        Dim priceCaptions As List(Of String) = Nothing
        Dim shownProductName As String = Nothing
        Using frm As New FrmProduct
            frm.Show()
            Assert.Equal({"椅子", "机"}, values(frm.grdProduct, "ProductName"))
            typeCell(frm.grdProduct, "grdProduct_UnitPrice", rowOf(frm.grdProduct, "ProductName", "机"), "16000")
            tickDelete(frm.grdProduct, rowOf(frm.grdProduct, "ProductName", "椅子"), "ProductName")
            pressReg(frm.btnReg)

            ' 得意先別価格 for 机: a price for the customer, saved with its own 登録
            frm.grdProduct.CurrentCell = frm.grdProduct("grdProduct_ProductName", rowOf(frm.grdProduct, "ProductName", "机"))
            Dim timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       Dim fp = Application.OpenForms.OfType(Of FrmProductPrice)().FirstOrDefault()
                                       If fp Is Nothing OrElse Not fp.Visible Then Exit Sub
                                       timer.Stop()
                                       shownProductName = fp.txtProductName.Text
                                       Dim grd = fp.grdProductPrice
                                       typeCell(grd, "grdProductPrice_UnitPrice", grd.NewRowIndex, "14000")
                                       grd("grdProductPrice_CustomerCD", grd.CurrentRow.Index).Value = iCustomerCD
                                       grd.CurrentCell = grd("grdProductPrice_UnitPrice", grd.NewRowIndex)
                                       priceCaptions = Dialogs.CloseDialogsDuring(Sub() fp.btnReg.PerformClick())
                                   End Sub
            timer.Start()
            frm.btnProductPrice.PerformClick()
            timer.Dispose()
        End Using
        Assert.Equal("机", shownProductName)
        Assert.Equal({"登録", "登録"}, priceCaptions)

        Using frm As New FrmProduct
            frm.Show()
            Assert.Equal({"机"}, values(frm.grdProduct, "ProductName"))
            Assert.Equal(16000D, CDec(frm.grdProduct("grdProduct_UnitPrice", 0).Value))
        End Using
        Dim prices = RegTestData.Rows("SELECT p.CustomerCD, p.UnitPrice FROM Mst_ProductPrice p INNER JOIN Mst_Product m ON p.ProductCD = m.ProductCD WHERE m.ProductName = @Name", "机")
        Assert.Equal(1, prices.Rows.Count)
        Assert.Equal(iCustomerCD, CInt(prices.Rows(0)("CustomerCD")))
        Assert.Equal(14000D, CDec(prices.Rows(0)("UnitPrice")))
    End Sub

End Class
