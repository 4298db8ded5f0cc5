Imports solnetor

''' <summary>
''' 見積書の印刷データ: ClsPrtEstimate が保存済みの見積から DsPrtEstimate に組み立てる行を確かめる。
''' </summary>
Public Class PrintEstimateTests
    Implements IClassFixture(Of TestDb)

    ''' <summary>
    ''' The shared TestDb fixture; each test creates and selects its own named database through it.
    ''' </summary>
    Private ReadOnly db As TestDb

    Public Sub New(ByVal fixture As TestDb)
        db = fixture
    End Sub

    ''' <summary>
    ''' Reads the private oEstimateData field by reflection. If that field is renamed, GetField
    ''' returns Nothing and the GetValue call throws.
    ''' </summary>
    Private Shared Function getPrintData(ByVal prt As ClsPrtEstimate) As DsPrtEstimate
        Return CType(GetType(ClsPrtEstimate).GetField("oEstimateData", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(prt), DsPrtEstimate)
    End Function

    <Fact>
    Public Sub PrtEstimateBuildsHeaderLinesMastersAndCompanyFromASavedEstimate()
        db.CreateDatabase("PrintEstimate").Dispose()
        db.UseForProgram("PrintEstimate")

        ' 得意先・担当者・メーカーを登録する(Insert の後で採番されたコードが行に戻る)
        Dim masters As New DsPrtEstimate
        Dim customer As DsPrtEstimate.Mst_CustomerRow = masters.Mst_Customer.NewMst_CustomerRow()
        customer.CustomerName = "株式会社見積テスト"
        customer.CustomerNameKana = "ミツモリテスト"
        customer.ZipCD = "100-0001"
        customer.Address = "東京都千代田区"
        customer.Building = ""
        customer.Tel = "03-0000-0000"
        customer.Fax = ""
        customer.ClosingDate = 31
        customer.DelFlg = False
        customer.RegDate = Now
        customer.RegMachine = "test"
        masters.Mst_Customer.AddMst_CustomerRow(customer)
        Call New DsPrtEstimateTableAdapters.Mst_CustomerTableAdapter().Update(masters.Mst_Customer)
        Dim staff As DsPrtEstimate.Mst_StaffRow = masters.Mst_Staff.NewMst_StaffRow()
        staff.StaffName = "山田太郎"
        staff.StaffNameKana = "ヤマダタロウ"
        staff.DelFlg = False
        staff.RegDate = Now
        staff.RegMachine = "test"
        masters.Mst_Staff.AddMst_StaffRow(staff)
        Call New DsPrtEstimateTableAdapters.Mst_StaffTableAdapter().Update(masters.Mst_Staff)
        Dim maker As DsPrtEstimate.Mst_MakerRow = masters.Mst_Maker.NewMst_MakerRow()
        maker.MakerName = "テストメーカー"
        maker.MakerNameKana = "テストメーカー"
        maker.DelFlg = False
        maker.RegDate = Now
        maker.RegMachine = "test"
        masters.Mst_Maker.AddMst_MakerRow(maker)
        Call New DsPrtEstimateTableAdapters.Mst_MakerTableAdapter().Update(masters.Mst_Maker)
        ' These company values are the ones CorporateInf must carry in the print data.
        setPropertyValue("CorporationName", "テスト商事")
        setPropertyValue("CorporationZipCD", "150-0002")

        ' 2 行の見積を保存する
        Dim saving As New DsEstimate
        Dim header As DsEstimate.Tbl_EstimateRow = saving.Tbl_Estimate.NewTbl_EstimateRow()
        header.EstimateNo = "E0000001"
        header.EstimateDate = New Date(2024, 5, 6)
        header.Subject = "机と椅子"
        ' CustomerCD and StaffCD are read after the Update calls above, so they hold the codes the
        ' database generated.
        header.CustomerCD = customer.CustomerCD
        header.ContactFor = "総務部"
        header.Honorific = "様"
        header.StaffCD = staff.StaffCD
        header.DeliveryDate = "受注後2週間"
        header.DeliveryPlace = "貴社指定場所"
        header.PaymentWay = "月末締め翌月末払い"
        header.EffectiveDate = "30日"
        header.Note = ""
        header.Cost = 15000
        header.Price = 23000
        ' Tax is 10% of Price, matching TaxRate 0.1. TotalPrice is 23,000 + 2,300 = 25,300, the
        ' value the print data is checked for below.
        header.Tax = 2300
        header.TotalPrice = 25300
        header.TotalPrintFlg = True
        header.TaxRate = 0.1
        header.RegDate = Now
        header.RegMachine = "test"
        saving.Tbl_Estimate.AddTbl_EstimateRow(header)
        Call New DsEstimateTableAdapters.Tbl_EstimateTableAdapter().Update(saving.Tbl_Estimate)
        For i As Integer = 1 To 2
            Dim line As DsEstimate.Tbl_EstimateDetailRow = saving.Tbl_EstimateDetail.NewTbl_EstimateDetailRow()
            line.EstimateNo = "E0000001"
            line.DetailNo = i
            line.ProductName = If(i = 1, "事務机", "事務椅子")
            line.Type = "T-" & i
            line.MakerCD = maker.MakerCD
            line.Suu = i
            line.Unit = "台"
            line.CostPrice = 5000 * i
            line.UnitPrice = 7000 + 1000 * i
            line.Price = (7000 + 1000 * i) * i
            line.Note = ""
            line.InternalComment = ""
            line.OrderFlg = False
            line.RegDate = Now
            line.RegMachine = "test"
            saving.Tbl_EstimateDetail.AddTbl_EstimateDetailRow(line)
        Next
        Call New DsEstimateTableAdapters.Tbl_EstimateDetailTableAdapter().Update(saving.Tbl_EstimateDetail)

        ' 保存した見積を読み直して印刷する(プレビューは開いたら閉じる)
        Dim saved As New DsEstimate
        ' The estimate is read back from the database so that printing works from the saved rows,
        ' not the in-memory ones used to insert them.
        Call New DsEstimateTableAdapters.Tbl_EstimateTableAdapter().FillByEstimateNo(saved.Tbl_Estimate, "E0000001")
        Call New DsEstimateTableAdapters.Tbl_EstimateDetailTableAdapter().FillByEstimateNo(saved.Tbl_EstimateDetail, "E0000001")
        Dim prt As New ClsPrtEstimate
        ' CloseDialogsDuring closes the dialogs prtEstimate opens and returns their captions; a
        ' non-empty list shows that a dialog was shown.
        Dim captions As List(Of String) = Dialogs.CloseDialogsDuring(Sub() prt.prtEstimate(saved.Tbl_Estimate, saved.Tbl_EstimateDetail, "(控)"))
        Assert.NotEmpty(captions)

        Dim data As DsPrtEstimate = getPrintData(prt)
        Assert.Equal(1, data.Tbl_Estimate.Count)
        Assert.Equal("机と椅子", data.Tbl_Estimate(0).Subject)
        Assert.Equal(customer.CustomerCD, data.Tbl_Estimate(0).CustomerCD)
        Assert.Equal(25300D, data.Tbl_Estimate(0).TotalPrice)
        ' 合計ありの見積書は 15 行: 2 行の明細の後に 13 行の空行が続く
        Assert.Equal(15, data.Tbl_EstimateDetail.Count)
        Assert.Equal("事務机", data.Tbl_EstimateDetail(0).ProductName)
        Assert.Equal(2.0, data.Tbl_EstimateDetail(1).Suu)
        Assert.Equal(18000D, data.Tbl_EstimateDetail(1).Price)
        Assert.Equal(maker.MakerCD, data.Tbl_EstimateDetail(1).MakerCD)
        ' The blank rows continue the numbering from 3, with an empty ProductName and a null
        ' Price.
        Assert.Equal(3, data.Tbl_EstimateDetail(2).DetailNo)
        Assert.Equal("", data.Tbl_EstimateDetail(2).ProductName)
        Assert.True(data.Tbl_EstimateDetail(2).IsPriceNull)
        ' Lookups by code show that prtEstimate loaded the customer, staff and maker that the
        ' estimate refers to.
        Assert.Equal("株式会社見積テスト", data.Mst_Customer.FindByCustomerCD(customer.CustomerCD).CustomerName)
        Assert.Equal("山田太郎", data.Mst_Staff.FindByStaffCD(staff.StaffCD).StaffName)
        Assert.Equal("テストメーカー", data.Mst_Maker.FindByMakerCD(maker.MakerCD).MakerName)
        Assert.Equal(1, data.CorporateInf.Count)
        Assert.Equal("テスト商事", data.CorporateInf(0).CorporateName)
        Assert.Equal("150-0002", data.CorporateInf(0).ZipCD)
    End Sub

    ''' <summary>
    ''' 見積作成 on a saved two-line estimate: a line taken out with 行削除 and 見積書作成 pressed
    ''' before 登録. The preview's one line is followed by blank lines to the full 15.
    ''' </summary>
    <Fact>
    Public Sub PreviewAfterALineIsDeletedStillFillsThePage()
        db.CreateDatabase("PrintEstimatePad").Dispose()
        db.UseForProgram("PrintEstimatePad")
        ' The estimate comes from EstimateJobTests.registEstimate, whose first line is 会議机.
        Dim sEstimateNo As String = EstimateJobTests.registEstimate(RegTestData.AddCustomer("行削除商事"), RegTestData.AddStaff("行削除担当"))

        Dim printed As DsPrtEstimate = Nothing
        Dim frm As New FrmEstimateReg(sEstimateNo)
        Try
            frm.Show()
            ' Making row 1 current means 行削除 removes the second line, leaving only row 0.
            frm.grdEstimate.CurrentCell = frm.grdEstimate(frm.grdEstimate_ProductName.Index, 1)
            frm.btnDelRow.PerformClick()
            ' For FrmPreview, the callback copies the data set from its private dsDataSet field.
            ' It returns False for every form, so Answer handles all of them.
            JobDialogs.Answer(Sub() frm.btnShowImage.PerformClick(), Function(f)
                                                                          If TypeOf f Is FrmPreview Then printed = GetType(FrmPreview).GetField("dsDataSet", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(f)
                                                                          Return False
                                                                      End Function)
        Finally
            ' Disposing the edited, unregistered form can raise a question, which Answer replies
            ' No to, so the test does not wait on it.
            JobDialogs.Answer(Sub() frm.Dispose(), reply:=DialogResult.No)
        End Try

        ' The one remaining line plus 14 blank lines gives 15, the same page length as a full
        ' estimate.
        Assert.Equal(15, printed.Tbl_EstimateDetail.Count)
        Assert.Equal("会議机", printed.Tbl_EstimateDetail(0).ProductName)
        Assert.Equal("", printed.Tbl_EstimateDetail(1).ProductName)
    End Sub

End Class
