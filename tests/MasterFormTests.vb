Imports System.Data.SqlClient
Imports solnetor

''' <summary>
''' The master screens as the menu opens them, against the SQL Server stand-in: rows added and saved
''' with 登録, one edited and one deleted in the grid, a delete refused while the row is in use, the
''' 削除済 toggle, and the screen opened again.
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

    ''' <summary>
    ''' A new row as the grid commits it once typed in:
    ''' the defaults the screens' RowsAdded handlers give, then the typed cells (column, value, ...).
    ''' </summary>
    Friend Shared Sub addRow(ByVal tbl As DataTable, ByVal ParamArray cells() As Object)
        Dim row As DataRow = tbl.NewRow()
        For Each col As DataColumn In tbl.Columns
            If Not col.AllowDBNull AndAlso Not col.AutoIncrement AndAlso IsDBNull(row(col)) Then
                If col.ColumnName = "RegMachine" Then
                    row(col) = Net.Dns.GetHostName()
                ElseIf col.DataType Is GetType(String) Then
                    row(col) = ""
                ElseIf col.DataType Is GetType(Boolean) Then
                    row(col) = False
                ElseIf col.DataType Is GetType(DateTime) Then
                    row(col) = Now
                Else
                    row(col) = 0
                End If
            End If
        Next
        For i As Integer = 0 To cells.Length - 1 Step 2
            row(CStr(cells(i))) = cells(i + 1)
        Next
        tbl.Rows.Add(row)
    End Sub

    Friend Shared Function rowOf(ByVal grd As DataGridView, ByVal sColumn As String, ByVal sValue As String) As Integer
        For Each r As DataGridViewRow In grd.Rows
            If Not r.IsNewRow AndAlso CStr(r.Cells(grd.Name & "_" & sColumn).Value) = sValue Then Return r.Index
        Next
        Throw New ArgumentException(sValue)
    End Function

    ''' <summary>Types into a cell of the row showing sKey, as a user does.</summary>
    Private Shared Sub typeCell(ByVal grd As DataGridView, ByVal sKeyColumn As String, ByVal sKey As String, ByVal sColumn As String, ByVal sText As String)
        JobDialogs.TypeCell(grd, grd.Columns(grd.Name & "_" & sColumn).Index, rowOf(grd, sKeyColumn, sKey), sText)
    End Sub

    Friend Shared Sub raise(ByVal grd As DataGridView, ByVal sMethod As String, ByVal e As DataGridViewCellEventArgs)
        GetType(DataGridView).GetMethod(sMethod, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(grd, New Object() {e})
    End Sub

    ''' <summary>
    ''' Clicks 削除 on the row showing sKey (the click toggles the box and raises CellContentClick),
    ''' then moves to the key cell, which commits the tick and runs the screen's in-use check. Gives
    ''' back the captions of the messages shown.
    ''' </summary>
    Private Shared Function clickDelete(ByVal grd As DataGridView, ByVal sKeyColumn As String, ByVal sKey As String) As List(Of String)
        Dim iRow As Integer = rowOf(grd, sKeyColumn, sKey)
        Return Dialogs.CloseDialogsDuring(
            Sub()
                grd.CurrentCell = grd(grd.Name & "_DelFlg", iRow)
                raise(grd, "OnCellContentClick", New DataGridViewCellEventArgs(grd.CurrentCell.ColumnIndex, iRow))
                grd.CurrentCell = grd(grd.Name & "_" & sKeyColumn, iRow)
            End Sub)
    End Function

    Private Shared Function values(ByVal tbl As DataTable, ByVal sColumn As String) As String()
        Return sorted(tbl.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(sColumn))).ToArray())
    End Function

    Private Shared Function sorted(ByVal ParamArray items() As String) As String()
        Return items.OrderBy(Function(x) x, StringComparer.Ordinal).ToArray()
    End Function

    ''' <summary>登録 answered OK: the confirmation and the end message, no error.</summary>
    Friend Shared Sub pressReg(ByVal btnReg As Button)
        Assert.Equal({"登録", "登録"}, Dialogs.CloseDialogsDuring(Sub() btnReg.PerformClick()))
    End Sub

    ''' <summary>A slip row as the slip screens save it; @p0, @p1, ... take the values.</summary>
    Friend Shared Sub exec(ByVal sSql As String, ByVal ParamArray args() As Object)
        Using cn As New SqlConnection(solnetor.My.MySettings.Default.DBConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand(sSql, cn)
            For i As Integer = 0 To args.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, args(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Friend Shared Function codeOf(ByVal sTable As String, ByVal sNameColumn As String, ByVal sName As String) As Integer
        Return CInt(RegTestData.Rows("SELECT " & sNameColumn.Replace("Name", "CD") & " FROM " & sTable & " WHERE " & sNameColumn & " = @Name", sName).Rows(0)(0))
    End Function

    ''' <summary>A sales slip, live or deleted, with one line.</summary>
    Private Shared Sub addSale(ByVal sSalesNo As String, ByVal iStaffCD As Integer, ByVal bDeleted As Boolean, Optional ByVal sLineColumn As String = "ProductName", Optional ByVal oLineValue As Object = "")
        exec("INSERT INTO Tbl_Sales (SalesNo, SalesDate, CustomerCD, StaffCD, Cost, Price, Tax, TotalPrice, RegDate, DelDate) VALUES (@p0, @p1, 1, @p2, 0, 0, 0, 0, @p1, @p3)",
             sSalesNo, Now, iStaffCD, If(bDeleted, CObj(Now), DBNull.Value))
        exec("INSERT INTO Tbl_SalesDetail (SalesNo, DetailNo, " & sLineColumn & ", RegDate) VALUES (@p0, 1, @p1, @p2)", sSalesNo, oLineValue, Now)
    End Sub

    ''' <summary>A live estimate with one line.</summary>
    Friend Shared Sub addEstimate(ByVal iCustomerCD As Integer, ByVal sLineColumn As String, ByVal oLineValue As Object)
        exec("INSERT INTO Tbl_Estimate (EstimateNo, EstimateDate, CustomerCD, StaffCD, Cost, Price, Tax, TotalPrice, RegDate) VALUES ('00000001', @p0, @p1, 1, 0, 0, 0, 0, @p0)", Now, iCustomerCD)
        exec("INSERT INTO Tbl_EstimateDetail (EstimateNo, DetailNo, " & sLineColumn & ", RegDate) VALUES ('00000001', 1, @p0, @p1)", oLineValue, Now)
    End Sub

    ''' <summary>
    ''' 担当者: three staff added, one renamed, one deleted; the one on a live sales slip is refused
    ''' while the one on a cancelled slip may go. Reopened, the screen lists the two left and 削除済
    ''' the deleted one.
    ''' </summary>
    <Fact>
    Public Sub StaffAddedEditedDeletedAndRefusedWhileOnALiveSale()
        useNewDatabase("MasterStaff")
        Using frm As New FrmStaff
            frm.Show()
            For Each sName In {"山田", "佐藤", "鈴木"}
                addRow(frm.DsMstStaff.Mst_Staff, "StaffName", sName, "StaffNameKana", sName)
            Next
            pressReg(frm.btnReg)
        End Using
        addSale("260001", codeOf("Mst_Staff", "StaffName", "佐藤"), False)
        addSale("260002", codeOf("Mst_Staff", "StaffName", "鈴木"), True)
        Using frm As New FrmStaff
            frm.Show()
            typeCell(frm.grdStaff, "StaffName", "山田", "StaffName", "山田太郎")
            Assert.Empty(clickDelete(frm.grdStaff, "StaffName", "鈴木"))
            Assert.Equal({"削除"}, clickDelete(frm.grdStaff, "StaffName", "佐藤"))
            pressReg(frm.btnReg)
        End Using
        Using frm As New FrmStaff
            frm.Show()
            Assert.Equal(sorted("佐藤", "山田太郎"), values(frm.DsMstStaff.Mst_Staff, "StaffName"))
            frm.chkSearchDel.Checked = True
            Assert.Equal({"鈴木"}, values(frm.DsMstStaff.Mst_Staff, "StaffName"))
        End Using
        Dim saved = RegTestData.Rows("SELECT RegMachine, ChgDate, DelDate FROM Mst_Staff WHERE StaffName IN ('山田太郎', '鈴木') ORDER BY StaffName")
        Assert.Equal(Net.Dns.GetHostName(), saved.Rows(0)("RegMachine"))
        Assert.False(IsDBNull(saved.Rows(0)("ChgDate")))
        Assert.False(IsDBNull(saved.Rows(1)("DelDate")))
    End Sub

    ''' <summary>
    ''' 得意先: customers added, one edited and one deleted, the one on a live estimate refused;
    ''' reopened, the screen lists the rest, prints the customer list and 削除済 shows the deleted
    ''' one.
    ''' </summary>
    <Fact>
    Public Sub CustomersSavedEditedDeletedAndPrinted()
        useNewDatabase("MasterCustomer")
        Using frm As New FrmCustomer
            frm.Show()
            For Each sName In {"青木商事", "井上工業", "上田産業"}
                addRow(frm.DsMstCustomer.Mst_Customer, "CustomerName", sName, "CustomerNameKana", sName, "Honorific", "御中", "ClosingDate", 31)
            Next
            pressReg(frm.btnReg)
        End Using
        addEstimate(codeOf("Mst_Customer", "CustomerName", "上田産業"), "ProductName", "机")
        Using frm As New FrmCustomer
            frm.Show()
            typeCell(frm.grdCustomer, "CustomerName", "井上工業", "Tel", "03-1111-2222")
            Assert.Empty(clickDelete(frm.grdCustomer, "CustomerName", "青木商事"))
            Assert.Equal({"削除"}, clickDelete(frm.grdCustomer, "CustomerName", "上田産業"))
            pressReg(frm.btnReg)
        End Using
        Using frm As New FrmCustomer
            frm.Show()
            Assert.Equal(sorted("井上工業", "上田産業"), values(frm.DsMstCustomer.Mst_Customer, "CustomerName"))
            Assert.Equal("03-1111-2222", frm.DsMstCustomer.Mst_Customer.Select("CustomerName = '井上工業'")(0)("Tel"))
            Assert.Equal({"プレビュー"}, Dialogs.CloseDialogsDuring(Sub() frm.btnPrint.PerformClick()))
            frm.chkSearchDel.Checked = True
            Assert.Equal({"青木商事"}, values(frm.DsMstCustomer.Mst_Customer, "CustomerName"))
        End Using
    End Sub

    ''' <summary>
    ''' 商品: products added, one repriced and one deleted, the one on a live sale refused; 得意先別価格
    ''' opened for the repriced one saves a customer price; reopened, the screen lists the rest and
    ''' 削除済 the deleted one.
    ''' </summary>
    <Fact>
    Public Sub ProductsSavedEditedDeletedWithACustomerPrice()
        useNewDatabase("MasterProduct")
        Dim iCustomerCD As Integer = RegTestData.AddCustomer("価格テスト商事")
        Using frm As New FrmProduct
            frm.Show()
            addRow(frm.DsMstProduct.Mst_Product, "ProductName", "机", "ProductNameKana", "つくえ", "UnitPrice", 15000D)
            addRow(frm.DsMstProduct.Mst_Product, "ProductName", "椅子", "ProductNameKana", "いす", "UnitPrice", 8000D)
            addRow(frm.DsMstProduct.Mst_Product, "ProductName", "棚", "ProductNameKana", "たな", "UnitPrice", 5000D)
            pressReg(frm.btnReg)
        End Using
        addSale("260001", 1, False, "ProductCD", codeOf("Mst_Product", "ProductName", "棚"))
        Dim priceCaptions As List(Of String) = Nothing
        Dim sShownName As String = Nothing
        Using frm As New FrmProduct
            frm.Show()
            typeCell(frm.grdProduct, "ProductName", "机", "UnitPrice", "16000")
            Assert.Empty(clickDelete(frm.grdProduct, "ProductName", "椅子"))
            Assert.Equal({"削除"}, clickDelete(frm.grdProduct, "ProductName", "棚"))
            pressReg(frm.btnReg)

            frm.grdProduct.CurrentCell = frm.grdProduct("grdProduct_ProductName", rowOf(frm.grdProduct, "ProductName", "机"))
            Dim timer As New Timer With {.Interval = 100}
            AddHandler timer.Tick, Sub()
                                       Dim fp = Application.OpenForms.OfType(Of FrmProductPrice)().FirstOrDefault()
                                       If fp Is Nothing OrElse Not fp.Visible Then Exit Sub
                                       timer.Stop()
                                       sShownName = fp.txtProductName.Text
                                       addRow(fp.DsMstProductPrice.Mst_ProductPrice, "ProductCD", CInt(fp.txtProductCD.Text), "CustomerCD", iCustomerCD, "UnitPrice", 14000D)
                                       priceCaptions = Dialogs.CloseDialogsDuring(Sub() fp.btnReg.PerformClick())
                                   End Sub
            timer.Start()
            frm.btnProductPrice.PerformClick()
            timer.Dispose()
        End Using
        Assert.Equal("机", sShownName)
        Assert.Equal({"登録", "登録"}, priceCaptions)
        Using frm As New FrmProduct
            frm.Show()
            Assert.Equal(sorted("机", "棚"), values(frm.DsMstProduct.Mst_Product, "ProductName"))
            Assert.Equal(16000D, CDec(frm.DsMstProduct.Mst_Product.Select("ProductName = '机'")(0)("UnitPrice")))
            frm.chkSearchDel.Checked = True
            Assert.Equal({"椅子"}, values(frm.DsMstProduct.Mst_Product, "ProductName"))
        End Using
        Dim prices = RegTestData.Rows("SELECT p.CustomerCD, p.UnitPrice FROM Mst_ProductPrice p INNER JOIN Mst_Product m ON p.ProductCD = m.ProductCD WHERE m.ProductName = @Name", "机")
        Assert.Equal(1, prices.Rows.Count)
        Assert.Equal(iCustomerCD, CInt(prices.Rows(0)("CustomerCD")))
        Assert.Equal(14000D, CDec(prices.Rows(0)("UnitPrice")))
    End Sub

    ''' <summary>
    ''' メーカー: makers added, one renamed and one deleted, the one on a live sales line refused;
    ''' 検索 by name and by reading finds each, and with 削除済 the deleted one.
    ''' </summary>
    <Fact>
    Public Sub MakersEditedDeletedAndSearchedByNameAndReading()
        useNewDatabase("MasterMaker")
        Using frm As New FrmMaker
            frm.Show()
            addRow(frm.DsMstMaker.Mst_Maker, "MakerName", "青葉工業", "MakerNameKana", "あおばこうぎょう")
            addRow(frm.DsMstMaker.Mst_Maker, "MakerName", "白樺電機", "MakerNameKana", "しらかばでんき")
            addRow(frm.DsMstMaker.Mst_Maker, "MakerName", "紅葉製作所", "MakerNameKana", "もみじせいさくしょ")
            pressReg(frm.btnReg)
        End Using
        addSale("260001", 1, False, "MakerCD", codeOf("Mst_Maker", "MakerName", "白樺電機"))
        Using frm As New FrmMaker
            frm.Show()
            typeCell(frm.grdMaker, "MakerName", "青葉工業", "MakerName", "青葉工業株式会社")
            Assert.Empty(clickDelete(frm.grdMaker, "MakerName", "紅葉製作所"))
            Assert.Equal({"削除"}, clickDelete(frm.grdMaker, "MakerName", "白樺電機"))
            pressReg(frm.btnReg)
        End Using
        Using frm As New FrmMaker
            frm.Show()
            Assert.Equal(sorted("青葉工業株式会社", "白樺電機"), values(frm.DsMstMaker.Mst_Maker, "MakerName"))
            frm.txtMakerName.Text = "青葉"
            frm.btnSearch.PerformClick()
            Assert.Equal({"青葉工業株式会社"}, values(frm.DsMstMaker.Mst_Maker, "MakerName"))
            frm.txtMakerName.Text = ""
            frm.txtMakerNameKana.Text = "しらかば"
            frm.btnSearch.PerformClick()
            Assert.Equal({"白樺電機"}, values(frm.DsMstMaker.Mst_Maker, "MakerName"))
            frm.txtMakerNameKana.Text = ""
            frm.chkSearchDel.Checked = True
            frm.btnSearch.PerformClick()
            Assert.Equal({"紅葉製作所"}, values(frm.DsMstMaker.Mst_Maker, "MakerName"))
        End Using
    End Sub

    ''' <summary>
    ''' 得意先区分: groups added, one renamed and one deleted, the one a customer belongs to refused;
    ''' reopened, the screen lists the rest and 削除済 the deleted one.
    ''' </summary>
    <Fact>
    Public Sub CustomerGroupsEditedDeletedAndRefusedWhileACustomerHasIt()
        useNewDatabase("MasterCustomerGrp")
        Using frm As New FrmCustomerGrp
            frm.Show()
            For Each sName In {"卸", "小売", "官公庁"}
                addRow(frm.DsMstCustomerGrp.Mst_CustomerGrp, "CustomerGrpName", sName)
            Next
            pressReg(frm.btnReg)
        End Using
        exec("UPDATE Mst_Customer SET CustomerGrpCD = @p0 WHERE CustomerCD = @p1", codeOf("Mst_CustomerGrp", "CustomerGrpName", "小売"), RegTestData.AddCustomer("区分テスト商事"))
        Using frm As New FrmCustomerGrp
            frm.Show()
            typeCell(frm.grdCustomerGrp, "CustomerGrpName", "卸", "CustomerGrpName", "卸売")
            Assert.Empty(clickDelete(frm.grdCustomerGrp, "CustomerGrpName", "官公庁"))
            Assert.Equal({"削除"}, clickDelete(frm.grdCustomerGrp, "CustomerGrpName", "小売"))
            pressReg(frm.btnReg)
        End Using
        Using frm As New FrmCustomerGrp
            frm.Show()
            Assert.Equal(sorted("卸売", "小売"), values(frm.DsMstCustomerGrp.Mst_CustomerGrp, "CustomerGrpName"))
            frm.chkSearchDel.Checked = True
            Assert.Equal({"官公庁"}, values(frm.DsMstCustomerGrp.Mst_CustomerGrp, "CustomerGrpName"))
        End Using
    End Sub

    ''' <summary>
    ''' 商品区分: categories added, one renamed and one deleted, the one on a live estimate line
    ''' refused; reopened, the screen lists the rest and 削除済 the deleted one.
    ''' </summary>
    <Fact>
    Public Sub ProductCategoriesEditedDeletedAndRefusedWhileOnALiveEstimate()
        useNewDatabase("MasterProductCategory")
        Using frm As New FrmProductCategory
            frm.Show()
            For Each sName In {"家具", "文具", "雑貨"}
                addRow(frm.DsMstProductCategory.Mst_ProductCategory, "ProductCategoryName", sName)
            Next
            pressReg(frm.btnReg)
        End Using
        addEstimate(1, "ProductCategoryCD", codeOf("Mst_ProductCategory", "ProductCategoryName", "文具"))
        Using frm As New FrmProductCategory
            frm.Show()
            typeCell(frm.grdProductCategory, "ProductCategoryName", "家具", "ProductCategoryName", "家具類")
            Assert.Empty(clickDelete(frm.grdProductCategory, "ProductCategoryName", "雑貨"))
            Assert.Equal({"削除"}, clickDelete(frm.grdProductCategory, "ProductCategoryName", "文具"))
            pressReg(frm.btnReg)
        End Using
        Using frm As New FrmProductCategory
            frm.Show()
            Assert.Equal(sorted("家具類", "文具"), values(frm.DsMstProductCategory.Mst_ProductCategory, "ProductCategoryName"))
            frm.chkSearchDel.Checked = True
            Assert.Equal({"雑貨"}, values(frm.DsMstProductCategory.Mst_ProductCategory, "ProductCategoryName"))
        End Using
    End Sub

    ''' <summary>
    ''' 入金区分: a category typed into the new row, one renamed and one deleted; the one on a live
    ''' receipt is refused and stays in the cell until unticked. Reopened, the screen lists the rest
    ''' and 削除済 the deleted one.
    ''' </summary>
    <Fact>
    Public Sub ReceiptCategoriesAddedEditedDeletedAndRefusedWhileOnAReceipt()
        useNewDatabase("MasterReceiptCategory")
        exec("INSERT INTO Tbl_Receipt (ReceiptDate, CustomerCD, Deposit, Adjustment, Amount, RegDate) VALUES (@p0, 1, 0, 0, 0, @p0)", Now)
        exec("INSERT INTO Tbl_ReceiptDetail (ReceiptNo, DetailNo, ReceiptCategoryCD, RegDate) VALUES (1, 1, @p0, @p1)", codeOf("Mst_ReceiptCategory", "ReceiptCategoryName", "現金"), Now)
        Dim sBefore() As String
        Using frm As New FrmReceiptCategory
            frm.Show()
            Dim grd As DataGridView = frm.grdReceiptCategory
            sBefore = values(frm.DsMstReceiptCategory.Mst_ReceiptCategory, "ReceiptCategoryName")
            grd.CurrentCell = grd("grdReceiptCategory_ReceiptCategoryName", grd.NewRowIndex)
            grd.BeginEdit(True)
            grd.EditingControl.Text = "手形"
            grd.NotifyCurrentCellDirty(True)
            grd.EndEdit()
            typeCell(grd, "ReceiptCategoryName", "振込", "ReceiptCategoryName", "振込み")
            Assert.Empty(clickDelete(grd, "ReceiptCategoryName", "小切手"))
            Assert.Equal({"削除"}, clickDelete(grd, "ReceiptCategoryName", "現金"))
            Assert.Equal("grdReceiptCategory_DelFlg", grd.CurrentCell.OwningColumn.Name)
            Assert.Empty(clickDelete(grd, "ReceiptCategoryName", "現金"))
            pressReg(frm.btnReg)
        End Using
        Using frm As New FrmReceiptCategory
            frm.Show()
            Dim sLeft As List(Of String) = sBefore.Except({"小切手", "振込"}).Concat({"振込み", "手形"}).ToList()
            Assert.Equal(sorted(sLeft.ToArray()), values(frm.DsMstReceiptCategory.Mst_ReceiptCategory, "ReceiptCategoryName"))
            frm.chkSearchDel.Checked = True
            Assert.Equal({"小切手"}, values(frm.DsMstReceiptCategory.Mst_ReceiptCategory, "ReceiptCategoryName"))
        End Using
    End Sub

    ''' <summary>
    ''' 銀行: accounts added, one edited and one deleted; reopened, the screen lists the rest and
    ''' 削除済 the deleted one.
    ''' </summary>
    <Fact>
    Public Sub BankAccountsEditedAndDeletedShowWhenReopened()
        useNewDatabase("MasterBank")
        Using frm As New FrmBank
            frm.Show()
            addRow(frm.DsMstBank.Mst_Bank, "BankName", "青葉銀行", "BranchName", "本店", "AccountType", "普通", "AccountNo", "1234567", "AccountName", "カ）テスト")
            addRow(frm.DsMstBank.Mst_Bank, "BankName", "白樺信金", "BranchName", "駅前", "AccountType", "当座", "AccountNo", "7654321", "AccountName", "カ）テスト")
            pressReg(frm.btnReg)
        End Using
        Using frm As New FrmBank
            frm.Show()
            typeCell(frm.grdBank, "BankName", "青葉銀行", "AccountNo", "1111111")
            Assert.Empty(clickDelete(frm.grdBank, "BankName", "白樺信金"))
            pressReg(frm.btnReg)
        End Using
        Using frm As New FrmBank
            frm.Show()
            Assert.Equal({"青葉銀行"}, values(frm.DsMstBank.Mst_Bank, "BankName"))
            Assert.Equal("1111111", frm.DsMstBank.Mst_Bank.Rows(0)("AccountNo"))
            frm.chkSearchDel.Checked = True
            Assert.Equal({"白樺信金"}, values(frm.DsMstBank.Mst_Bank, "BankName"))
        End Using
    End Sub

    ''' <summary>
    ''' 担当者 with a row typed in and unsaved: 削除済 answered Cancel is set back without a second
    ''' prompt, and the next tick asks again.
    ''' </summary>
    <Fact>
    Public Sub StaffIncludeDeletedAnsweredCancelIsSetBack()
        useNewDatabase("MasterStaffCancel")
        Using frm As New FrmStaff
            frm.Show()
            JobDialogs.TypeCell(frm.grdStaff, frm.grdStaff_StaffName.Index, frm.grdStaff.NewRowIndex, "山田")
            Assert.Equal({"登録"}, Dialogs.CloseDialogsDuring(Sub() frm.chkSearchDel.Checked = True, DialogResult.Cancel))
            Assert.False(frm.chkSearchDel.Checked)
            Assert.Equal("山田", frm.grdStaff(frm.grdStaff_StaffName.Index, 0).Value)
            Assert.Equal({"登録"}, Dialogs.CloseDialogsDuring(Sub() frm.chkSearchDel.Checked = True, DialogResult.No))
            Assert.True(frm.chkSearchDel.Checked)
        End Using
    End Sub

End Class
