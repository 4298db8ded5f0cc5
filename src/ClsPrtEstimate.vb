''' <summary>
''' Builds a print dataset for one estimate and shows it in a modal preview. prtEstimate chooses the
''' page row capacity from the header's TotalPrintFlg. It then calls makeData, which copies the
''' first header row and every non-deleted detail row into oEstimateData and pads the details with
''' blank rows up to that capacity. Next it fills the maker, customer and staff masters and one
''' corporate-info row, and hands the dataset, a report name picked by the same flag and the comment
''' to FrmPreview. iMaxRow is written by prtEstimate and read by makeData, so it must be set first;
''' margins are forwarded only if setMargin was called beforehand.
''' </summary>
Public Class ClsPrtEstimate
    ''' <summary>
    ''' Created once in the constructor; both prtEstimate and makeData add rows to this same
    ''' instance.
    ''' </summary>
    Private oEstimateData As DsPrtEstimate
    ''' <summary>
    ''' Row capacity used when the total is printed, three fewer than the layout without a total.
    ''' </summary>
    Private Const MAX_ROW_TOTAL_PRINT As Integer = 15
    Private Const MAX_ROW_TOTAL_NO As Integer = 18
    ''' <summary>
    ''' Page row target for the current print, set in prtEstimate before makeData reads it for
    ''' padding.
    ''' </summary>
    Private iMaxRow As Integer

    ''' <summary>
    ''' Stays Nothing until setMargin runs, which is how prtEstimate knows whether to pass margins
    ''' on.
    ''' </summary>
    Private iArMargin() As Integer
    Private Const MARGIN_TOP As Integer = 0
    Private Const MARGIN_LEFT As Integer = 1
    Private Const MARGIN_RIGHT As Integer = 2
    Private Const MARGIN_BOTTOM As Integer = 3

    Public Sub New()
        oEstimateData = New DsPrtEstimate
    End Sub

    Friend Sub setMargin(ByVal iTop As Integer, ByVal iLeft As Integer, ByVal iRight As Integer, ByVal iBottom As Integer)
        ' Allocates indices 0 to 4; only the four MARGIN_ constants are used as indices.
        ReDim iArMargin(4)

        iArMargin(MARGIN_TOP) = iTop
        iArMargin(MARGIN_LEFT) = iLeft
        iArMargin(MARGIN_RIGHT) = iRight
        iArMargin(MARGIN_BOTTOM) = iBottom
    End Sub

    'プレビュー表示
    Public Sub prtEstimate(ByVal tblEstimate As DsEstimate.Tbl_EstimateDataTable, ByVal tblEstimateDetail As DsEstimate.Tbl_EstimateDetailDataTable, ByVal sComment As String)
        Dim adoMst_Maker As New DsPrtEstimateTableAdapters.Mst_MakerTableAdapter
        Dim adoMst_Customer As New DsPrtEstimateTableAdapters.Mst_CustomerTableAdapter
        Dim adoMst_Staff As New DsPrtEstimateTableAdapters.Mst_StaffTableAdapter



        ' Assumes tblEstimate holds at least one row; only row 0 is ever read as the header.
        If tblEstimate.Item(0).TotalPrintFlg Then
            iMaxRow = MAX_ROW_TOTAL_PRINT
        Else
            iMaxRow = MAX_ROW_TOTAL_NO
        End If

        '見積書データ作成
        makeData(tblEstimate, tblEstimateDetail)

        'テーブルアダプタ―でデータセット
        adoMst_Maker.Fill(oEstimateData.Mst_Maker)
        ' The customer and staff masters are filled only for the header's codes, while makers are
        ' loaded in full.
        adoMst_Customer.Fill(oEstimateData.Mst_Customer, tblEstimate.Item(0).CustomerCD)
        adoMst_Staff.FillByStaffCD(oEstimateData.Mst_Staff, tblEstimate.Item(0).StaffCD)

        '法人情報取得
        Dim rowCorpo As DsPrtEstimate.CorporateInfRow
        ' Exactly one corporate-info row is built, each field read by its property key.
        rowCorpo = oEstimateData.CorporateInf.NewRow
        rowCorpo.ZipCD = getPropertyValue("CorporationZipCD")
        rowCorpo.Address = getPropertyValue("CorporationAddress")
        rowCorpo.Building = getPropertyValue("CorporationBuilding")
        rowCorpo.CorporateName = getPropertyValue("CorporationName")
        rowCorpo.Tel = getPropertyValue("CorporationTel")
        rowCorpo.Fax = getPropertyValue("CorporationFax")
        oEstimateData.CorporateInf.AddCorporateInfRow(rowCorpo)

        Dim frm As FrmPreview

        ' The same flag that chose iMaxRow also chooses the report name, keeping the row count
        ' consistent with the layout.
        If tblEstimate.Item(0).TotalPrintFlg Then
            frm = New FrmPreview("見積書", oEstimateData, sComment)
        Else
            frm = New FrmPreview("見積書(合計なし)", oEstimateData, sComment)
        End If
        ' Without a prior setMargin call the form is shown with whatever margins it uses on its
        ' own.
        If Not IsNothing(iArMargin) Then
            frm.setMargin(iArMargin(MARGIN_TOP), iArMargin(MARGIN_LEFT), iArMargin(MARGIN_RIGHT), iArMargin(MARGIN_BOTTOM))
        End If
        ' Modal, so disposal runs only after the preview is closed.
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' Copies header and detail rows column by column into the print dataset, then adds blank rows
    ''' so the detail table reaches iMaxRow rows when it holds fewer.
    ''' </summary>
    Private Sub makeData(ByVal tblEstimate As DsEstimate.Tbl_EstimateDataTable, ByVal tblEstimateDetail As DsEstimate.Tbl_EstimateDetailDataTable)
        Dim lRowCnt As Integer

        Dim rowEstimate As DsPrtEstimate.Tbl_EstimateRow
        rowEstimate = oEstimateData.Tbl_Estimate.NewRow
        rowEstimate.EstimateNo = tblEstimate.Item(0).EstimateNo
        rowEstimate.EstimateDate = tblEstimate.Item(0).EstimateDate
        rowEstimate.Subject = tblEstimate.Item(0).Subject
        rowEstimate.CustomerCD = tblEstimate.Item(0).CustomerCD
        rowEstimate.ContactFor = tblEstimate.Item(0).ContactFor
        rowEstimate.Honorific = tblEstimate.Item(0).Honorific
        rowEstimate.StaffCD = tblEstimate.Item(0).StaffCD
        rowEstimate.DeliveryDate = tblEstimate.Item(0).DeliveryDate
        rowEstimate.DeliveryPlace = tblEstimate.Item(0).DeliveryPlace
        rowEstimate.PaymentWay = tblEstimate.Item(0).PaymentWay
        rowEstimate.EffectiveDate = tblEstimate.Item(0).EffectiveDate
        rowEstimate.Note = tblEstimate.Item(0).Note
        rowEstimate.Cost = tblEstimate.Item(0).Cost
        rowEstimate.Price = tblEstimate.Item(0).Price
        rowEstimate.Tax = tblEstimate.Item(0).Tax
        rowEstimate.TotalPrice = tblEstimate.Item(0).TotalPrice
        rowEstimate.TotalPrintFlg = tblEstimate.Item(0).TotalPrintFlg
        rowEstimate.RegDate = tblEstimate.Item(0).RegDate
        rowEstimate.RegMachine = tblEstimate.Item(0).RegMachine
        oEstimateData.Tbl_Estimate.AddTbl_EstimateRow(rowEstimate)

        '見積明細書データ
        Dim rowEstimateDetail As DsPrtEstimate.Tbl_EstimateDetailRow
        For lRowCnt = 0 To tblEstimateDetail.Count - 1
            ' Rows marked deleted are skipped, but their index still advances, so DetailNo can
            ' have gaps.
            If tblEstimateDetail.Item(lRowCnt).RowState <> DataRowState.Deleted Then
                rowEstimateDetail = oEstimateData.Tbl_EstimateDetail.NewRow
                rowEstimateDetail.EstimateNo = tblEstimateDetail.Item(lRowCnt).EstimateNo
                ' DetailNo follows the source position, e.g. source rows 0,1,3 with row 2 deleted
                ' give 1,2,4.
                rowEstimateDetail.DetailNo = lRowCnt + 1
                ' Nullable source columns are copied only when set; otherwise the new row keeps
                ' its own default for that column.
                If Not tblEstimateDetail.Item(lRowCnt).IsProductCategoryCDNull Then
                    rowEstimateDetail.ProductCategoryCD = tblEstimateDetail.Item(lRowCnt).ProductCategoryCD
                End If
                rowEstimateDetail.ProductName = tblEstimateDetail.Item(lRowCnt).ProductName
                rowEstimateDetail.Type = tblEstimateDetail.Item(lRowCnt).Type
                If Not tblEstimateDetail.Item(lRowCnt).IsMakerCDNull Then
                    rowEstimateDetail.MakerCD = tblEstimateDetail.Item(lRowCnt).MakerCD
                End If
                If Not tblEstimateDetail.Item(lRowCnt).IsSuuNull Then
                    rowEstimateDetail.Suu = tblEstimateDetail.Item(lRowCnt).Suu
                End If
                rowEstimateDetail.Unit = tblEstimateDetail.Item(lRowCnt).Unit
                If Not tblEstimateDetail.Item(lRowCnt).IsUnitCostPriceNull Then
                    rowEstimateDetail.UnitCostPrice = tblEstimateDetail.Item(lRowCnt).UnitCostPrice
                End If
                rowEstimateDetail.CostPrice = tblEstimateDetail.Item(lRowCnt).CostPrice
                If Not tblEstimateDetail.Item(lRowCnt).IsUnitPriceNull Then
                    rowEstimateDetail.UnitPrice = tblEstimateDetail.Item(lRowCnt).UnitPrice
                End If
                If Not tblEstimateDetail.Item(lRowCnt).IsPriceNull Then
                    rowEstimateDetail.Price = tblEstimateDetail.Item(lRowCnt).Price
                End If
                If Not tblEstimateDetail.Item(lRowCnt).IsStandardPriceNull Then
                    rowEstimateDetail.StandardPrice = tblEstimateDetail.Item(lRowCnt).StandardPrice
                End If
                rowEstimateDetail.Note = tblEstimateDetail.Item(lRowCnt).Note
                rowEstimateDetail.OrderFlg = tblEstimateDetail.Item(lRowCnt).OrderFlg
                rowEstimateDetail.RegDate = tblEstimateDetail.Item(lRowCnt).RegDate
                rowEstimateDetail.RegMachine = tblEstimateDetail.Item(lRowCnt).RegMachine
                oEstimateData.Tbl_EstimateDetail.AddTbl_EstimateDetailRow(rowEstimateDetail)
            End If
        Next

        '　最大行数より数が少ない場合、空白明細を追加
        If oEstimateData.Tbl_EstimateDetail.Count <= iMaxRow Then
            Dim iCnt As Integer
            ' Upper bound gives iMaxRow minus the row count. With iMaxRow 15 and 4 rows: 4 Mod 15
            ' = 4, Fix(11/15) = 0, 4 Mod 15 = 4, loop 0..10 adds 11 rows, total 15. With 0 rows:
            ' Fix(15/15) = 1, 0 Mod 16 = 0, 15 rows added. With 15 rows: Fix(1) = 1, 15 Mod 16 =
            ' 15, loop 0..-1 adds none.
            For iCnt = 0 To iMaxRow - (oEstimateData.Tbl_EstimateDetail.Count Mod (iMaxRow + Fix((iMaxRow - oEstimateData.Tbl_EstimateDetail.Count Mod iMaxRow) / iMaxRow))) - 1
                rowEstimateDetail = oEstimateData.Tbl_EstimateDetail.NewRow
                rowEstimateDetail.EstimateNo = tblEstimate.Item(0).EstimateNo
                ' After the loop lRowCnt equals the source detail count, so blank rows are
                ' numbered from count+1 onward, after every source position, deleted ones
                ' included.
                rowEstimateDetail.DetailNo = lRowCnt + iCnt + 1
                rowEstimateDetail.ProductName = ""
                rowEstimateDetail.Type = ""
                rowEstimateDetail.Unit = ""
                ' Blank rows fill the required text, cost, flag and registration columns so the
                ' row can be added; nullable price and code columns stay unset.
                rowEstimateDetail.CostPrice = 0
                rowEstimateDetail.Note = ""
                rowEstimateDetail.OrderFlg = False
                rowEstimateDetail.RegDate = Now
                rowEstimateDetail.RegMachine = ""
                oEstimateData.Tbl_EstimateDetail.AddTbl_EstimateDetailRow(rowEstimateDetail)
            Next
        End If
    End Sub

End Class
