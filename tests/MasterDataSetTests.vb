Imports solnetor

Public Class MasterDataSetTests
    Implements IClassFixture(Of TestDb)

    Private ReadOnly db As TestDb

    Public Sub New(ByVal fixture As TestDb)
        db = fixture
    End Sub

    Private Sub useNewDatabase(ByVal sDbName As String)
        db.CreateDatabase(sDbName).Dispose()
        db.UseForProgram(sDbName)
    End Sub

    ''' <summary>
    ''' メーカーマスタ: a new maker in the table behind the screen's grid, saved with 登録, is read back
    ''' by 検索 and by the screen opened again, and joins the makers' lookup list after its blank row.
    ''' </summary>
    <Fact>
    Public Sub NewMakerSavedByTheScreenIsLoadedAgain()
        useNewDatabase("MstMaker")
        Dim frm As New FrmMaker
        Try
            frm.Show()
            Assert.Equal(0, frm.DsMstMaker.Mst_Maker.Count)
            ' The row as the grid leaves it once a user has typed it in.
            Dim row As DsMstMaker.Mst_MakerRow = frm.DsMstMaker.Mst_Maker.NewMst_MakerRow
            row.MakerName = "青葉工業"
            row.MakerNameKana = "あおばこうぎょう"
            row.DelFlg = False
            row.RegDate = Now
            row.RegMachine = Net.Dns.GetHostName()
            frm.DsMstMaker.Mst_Maker.AddMst_MakerRow(row)
            Dim captions = Dialogs.CloseDialogsDuring(Sub() frm.btnReg.PerformClick())
            Assert.Equal({"登録", "登録"}, captions)

            frm.btnSearch.PerformClick()
            Assert.Equal(1, frm.DsMstMaker.Mst_Maker.Count)
            Assert.Equal("青葉工業", frm.DsMstMaker.Mst_Maker(0).MakerName)
        Finally
            frm.Dispose()
        End Try

        Dim reopened As New FrmMaker
        Try
            reopened.Show()
            Assert.Equal(1, reopened.DsMstMaker.Mst_Maker.Count)
            Assert.Equal("あおばこうぎょう", reopened.DsMstMaker.Mst_Maker(0).MakerNameKana)
        Finally
            reopened.Dispose()
        End Try

        ' the slip screens' lookup list: a blank row, then the maker
        Dim lookup As New DsMstMaker.SelectMakerDataTable
        Call New DsMstMakerTableAdapters.SelectMakerTableAdapter().Fill(lookup)
        Assert.Equal(2, lookup.Count)
        Assert.True(lookup(0).IsMakerCDNull)
        Assert.Equal("青葉工業", lookup(1).MakerName)
    End Sub

    ''' <summary>
    ''' 自社情報 and the other settings live in Mst_Property: a seeded key written with
    ''' setPropertyValue reads back with getPropertyValue; a key that is not there reads as Nothing.
    ''' </summary>
    <Fact>
    Public Sub PropertyValueWrittenReadsBackAndUnknownKeyIsNothing()
        useNewDatabase("MstProperty")
        setPropertyValue("CorporationName", "株式会社テスト")
        Assert.Equal("株式会社テスト", getPropertyValue("CorporationName"))
        Dim table As New DsProperty.Mst_PropertyDataTable
        Call New DsPropertyTableAdapters.Mst_PropertyTableAdapter().FillByPropertyKey(table, "CorporationName")
        Assert.Equal(1, table.Count)

        setPropertyValue("NoSuchKey", "x")
        Assert.Null(getPropertyValue("NoSuchKey"))
    End Sub

    ''' <summary>
    ''' The staff and customer lists begin with a blank row (no choice, or all customers); the
    ''' receipt categories and closing dates must not, because the screens take their first row as
    ''' the default.
    ''' </summary>
    <Fact>
    Public Sub LookupListsBeginWithABlankRowOnlyWhereNoChoiceIsAllowed()
        useNewDatabase("MstLookup")
        Dim iStaffCD As Integer = RegTestData.AddStaff("山田")
        Dim iCustomerCD As Integer = RegTestData.AddCustomer("青葉商事")

        Dim staff As New DsMstStaff
        Call New DsMstStaffTableAdapters.SelectStaffTableAdapter().Fill(staff.SelectStaff)
        Assert.Equal(2, staff.SelectStaff.Count)
        Assert.True(staff.SelectStaff(0).IsStaffCDNull)
        Assert.Equal(iStaffCD, staff.SelectStaff(1).StaffCD)

        Dim customer As New DsMstCustomer
        Call New DsMstCustomerTableAdapters.SelectClosingDateTableAdapter().FillForSelect(customer.SelectClosingDate)
        Assert.Equal(1, customer.SelectClosingDate.Count)
        Assert.Equal(31, customer.SelectClosingDate(0).ClosingDate)
        Dim adpCustomer As New DsMstCustomerTableAdapters.SelectCustomerTableAdapter
        adpCustomer.FillByClosingDate(customer.SelectCustomer, 31)
        Assert.True(customer.SelectCustomer(0).IsCustomerCDNull)
        Assert.Equal(iCustomerCD, customer.SelectCustomer(1).CustomerCD)
        adpCustomer.FillByClosingDate(customer.SelectCustomer, 20)
        Assert.Equal(1, customer.SelectCustomer.Count)

        Dim receipt As New DsMstReceiptCategory
        Call New DsMstReceiptCategoryTableAdapters.SelectReceiptCategoryTableAdapter().Fill(receipt.SelectReceiptCategory)
        Assert.True(receipt.SelectReceiptCategory.Count > 0)
        Assert.Equal("現金", receipt.SelectReceiptCategory(0).ReceiptCategoryName)
    End Sub

End Class
