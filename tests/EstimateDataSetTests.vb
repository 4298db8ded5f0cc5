Imports solnetor

Public Class EstimateDataSetTests
    Implements IClassFixture(Of TestDb)

    ''' <summary>
    ''' The fixture shared by the class, used to create each test's database and connect the program
    ''' to it.
    ''' </summary>
    Private ReadOnly db As TestDb

    Public Sub New(ByVal fixture As TestDb)
        db = fixture
    End Sub

    ' DB管理画面のスクリプトで新しいデータベースを作り、プログラムの接続先にする
    Private Sub useNewDatabase(ByVal sDbName As String)
        ' The returned object is disposed at once; only the database it created is needed
        ' afterwards.
        db.CreateDatabase(sDbName).Dispose()
        db.UseForProgram(sDbName)
    End Sub

    ' FrmEstimateReg.regData と同じく NewRow → AddTbl_EstimateRow → Update で見積書と明細を保存する
    Private Function saveEstimate(ByVal sEstimateNo As String, ByVal dRegDate As Date, ByVal iDetailCount As Integer) As DsEstimate
        ' The header is written and its Update is asserted before any detail row is added, and the
        ' same data set is returned so a caller can change a row and Update again.
        Dim ds As New DsEstimate
        Dim rowEstimate As DsEstimate.Tbl_EstimateRow = ds.Tbl_Estimate.NewRow
        rowEstimate.EstimateNo = sEstimateNo
        rowEstimate.EstimateDate = dRegDate.Date
        rowEstimate.Subject = "事務所移転工事"
        rowEstimate.CustomerCD = 7
        rowEstimate.ContactFor = "総務部"
        rowEstimate.Honorific = "様"
        rowEstimate.StaffCD = 3
        rowEstimate.DeliveryDate = "受注後2週間"
        rowEstimate.DeliveryPlace = "御社指定場所"
        rowEstimate.PaymentWay = "月末締め翌月末払い"
        rowEstimate.EffectiveDate = "1ヶ月"
        rowEstimate.Note = ""
        ' The amounts agree with each other: tax 1,250 is 10% of the price 12,500, and price plus
        ' tax gives the 13,750 total.
        rowEstimate.Cost = 9000D
        rowEstimate.Price = 12500D
        rowEstimate.Tax = 1250D
        rowEstimate.TotalPrice = 13750D
        rowEstimate.TotalPrintFlg = True
        rowEstimate.TaxRate = 10.0R
        rowEstimate.RegDate = dRegDate
        rowEstimate.RegMachine = "PC01"
        ds.Tbl_Estimate.AddTbl_EstimateRow(rowEstimate)
        ' Update returns the number of rows it wrote, so 1 confirms the header insert.
        Assert.Equal(1, New DsEstimateTableAdapters.Tbl_EstimateTableAdapter().Update(ds.Tbl_Estimate))

        ' With iDetailCount 0 the loop adds nothing, and Update on the empty detail table returns
        ' 0, which still matches the assertion.
        For i As Integer = 1 To iDetailCount
            Dim rowDetail As DsEstimate.Tbl_EstimateDetailRow = ds.Tbl_EstimateDetail.NewRow
            rowDetail.EstimateNo = sEstimateNo
            rowDetail.DetailNo = i
            rowDetail.ProductName = "商品" & i
            rowDetail.Type = ""
            rowDetail.Unit = "個"
            rowDetail.CostPrice = 4500D
            rowDetail.Note = ""
            rowDetail.InternalComment = ""
            rowDetail.OrderFlg = False
            rowDetail.RegDate = dRegDate
            rowDetail.RegMachine = "PC01"
            If i = 1 Then
                ' 商品マスタにない手入力の明細: 商品CD・数量・単価は NULL のまま
                rowDetail.SetProductCDNull()
            Else
                ' Quantity 2.5 at unit price 2,000 gives the 5,000 stored as Price.
                rowDetail.ProductCD = 21
                rowDetail.Suu = 2.5R
                rowDetail.UnitPrice = 2000D
                rowDetail.Price = 5000D
            End If
            ds.Tbl_EstimateDetail.AddTbl_EstimateDetailRow(rowDetail)
        Next
        Dim adapDetail As New DsEstimateTableAdapters.Tbl_EstimateDetailTableAdapter
        ' Every detail row added in the loop must be written, so the count equals iDetailCount.
        Assert.Equal(iDetailCount, adapDetail.Update(ds.Tbl_EstimateDetail))
        Return ds
    End Function

    <Fact>
    Public Sub EstimateWithTwoDetailsIsSavedAndReadBack()
        useNewDatabase("EstimateSave")
        ' A time with seconds shows whether the full time part survives the round trip through the
        ' database.
        Dim dRegDate As New Date(2024, 5, 10, 9, 30, 15)
        saveEstimate("E2400101", dRegDate, 2)

        Dim ds As New DsEstimate
        Assert.Equal(1, New DsEstimateTableAdapters.Tbl_EstimateTableAdapter().FillByEstimateNo(ds.Tbl_Estimate, "E2400101"))
        Dim rowEstimate As DsEstimate.Tbl_EstimateRow = ds.Tbl_Estimate(0)
        Assert.Equal("事務所移転工事", rowEstimate.Subject)
        Assert.Equal(13750D, rowEstimate.TotalPrice)
        Assert.Equal(10.0R, rowEstimate.TaxRate)
        Assert.Equal(dRegDate, rowEstimate.RegDate)
        ' ChgDate was never set when saving, so it has to come back as NULL.
        Assert.True(rowEstimate.IsChgDateNull)

        Dim adapDetail As New DsEstimateTableAdapters.Tbl_EstimateDetailTableAdapter
        Assert.Equal(2, adapDetail.FillByEstimateNo(ds.Tbl_EstimateDetail, "E2400101"))
        ' The detail table is keyed on estimate number plus detail number, and
        ' FindByEstimateNoDetailNo looks a row up by that pair.
        Dim rowFirst As DsEstimate.Tbl_EstimateDetailRow = ds.Tbl_EstimateDetail.FindByEstimateNoDetailNo("E2400101", 1)
        Assert.Equal("商品1", rowFirst.ProductName)
        Assert.True(rowFirst.IsProductCDNull)
        Assert.True(rowFirst.IsSuuNull)
        Assert.True(rowFirst.IsUnitPriceNull)
        Dim rowSecond As DsEstimate.Tbl_EstimateDetailRow = ds.Tbl_EstimateDetail.FindByEstimateNoDetailNo("E2400101", 2)
        Assert.Equal(21, rowSecond.ProductCD)
        Assert.Equal(2.5R, rowSecond.Suu)
        Assert.Equal(5000D, rowSecond.Price)
    End Sub

    <Fact>
    Public Sub PreviousAndNextEstimateFollowRegDateAndSkipDeletedOnes()
        useNewDatabase("EstimateJump")
        ' The estimates are registered a minute apart, so RegDate orders them 0001, 0002, 0003 and
        ' 0004; 0003 is then marked deleted.
        Dim dBase As New Date(2023, 3, 1, 10, 0, 0)
        saveEstimate("E2300001", dBase, 0)
        saveEstimate("E2300002", dBase.AddMinutes(1), 0)
        Dim dsDeleted As DsEstimate = saveEstimate("E2300003", dBase.AddMinutes(2), 0)
        saveEstimate("E2300004", dBase.AddMinutes(3), 0)

        ' FrmEstimateReg の削除処理と同じく DelDate を入れて Update する
        dsDeleted.Tbl_Estimate(0).DelDate = dBase.AddDays(1)
        dsDeleted.Tbl_Estimate(0).DelMachine = "PC01"
        Dim adapEstimate As New DsEstimateTableAdapters.Tbl_EstimateTableAdapter
        Assert.Equal(1, adapEstimate.Update(dsDeleted.Tbl_Estimate))

        Dim adapQueries As New DsEstimateTableAdapters.QueriesTableAdapter
        ' Searching from +1 minute passes over the deleted 0003 at +2 and lands on 0004 at +3.
        Assert.Equal("E2300004", adapQueries.getNextEstimateNo(dBase.AddMinutes(1)))
        ' Searching back from +3 minutes passes over 0003 and gives 0002.
        Assert.Equal("E2300002", adapQueries.getBefEstimateNo(dBase.AddMinutes(3)))
        Assert.Equal("E2300001", adapQueries.getBefEstimateNo(dBase.AddMinutes(1)))
        ' Nothing is registered before the first estimate, so the query gives Nothing.
        Assert.Null(adapQueries.getBefEstimateNo(dBase))
    End Sub

End Class
