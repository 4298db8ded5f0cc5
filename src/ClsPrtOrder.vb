''' <summary>
''' Builds the print data for one purchase order and shows it in a modal preview. prtOrder first
''' calls makeData, which copies the first order row and each detail row not marked Deleted into
''' oOrderData and pads the details with blank rows up to MAX_ROW. It then fills the maker, supplier
''' and staff masters, adds one row of corporate information read through getPropertyValue, and
''' passes the dataset, the comment and any margins to FrmPreview. setMargin must be called before
''' prtOrder for its margins to reach the preview.
''' </summary>
Public Class ClsPrtOrder
    ''' <summary>
    ''' Created once in New; makeData and prtOrder add their rows to it, and this same instance is
    ''' what FrmPreview receives.
    ''' </summary>
    Private oOrderData As DsPrtOrder
    Private Const MAX_ROW As Integer = 15
    ''' <summary>
    ''' Padding target read by makeData; prtOrder sets it from MAX_ROW before building the data.
    ''' </summary>
    Private iMaxRow As Integer

    ''' <summary>
    ''' Holds top, left, right and bottom at the indices below; it stays Nothing until setMargin
    ''' runs, and prtOrder checks for that.
    ''' </summary>
    Private iArMargin() As Integer
    Private Const MARGIN_TOP As Integer = 0
    Private Const MARGIN_LEFT As Integer = 1
    Private Const MARGIN_RIGHT As Integer = 2
    Private Const MARGIN_BOTTOM As Integer = 3

    Public Sub New()
        oOrderData = New DsPrtOrder
    End Sub

    Friend Sub setMargin(ByVal iTop As Integer, ByVal iLeft As Integer, ByVal iRight As Integer, ByVal iBottom As Integer)
        ' ReDim gives a fresh array on every call, so each call replaces all four values; they are
        ' passed on unchanged, with no range check.
        ReDim iArMargin(4)

        iArMargin(MARGIN_TOP) = iTop
        iArMargin(MARGIN_LEFT) = iLeft
        iArMargin(MARGIN_RIGHT) = iRight
        iArMargin(MARGIN_BOTTOM) = iBottom
    End Sub

    'プレビュー表示
    Public Sub prtOrder(ByVal tblOrder As DsOrder.Tbl_OrderDataTable, ByVal tblOrderDetail As DsOrder.Tbl_OrderDetailDataTable, ByVal sComment As String)
        Dim adoMst_Maker As New DsPrtOrderTableAdapters.Mst_MakerTableAdapter
        Dim adoMst_Customer As New DsPrtOrderTableAdapters.Mst_CustomerTableAdapter
        Dim adoMst_Staff As New DsPrtOrderTableAdapters.Mst_StaffTableAdapter

        iMaxRow = MAX_ROW

        '注文書データ作成
        makeData(tblOrder, tblOrderDetail)

        'テーブルアダプタ―でデータセット
        adoMst_Maker.Fill(oOrderData.Mst_Maker)
        ' The order goes to the supplier, whose row is in the customer master.
        adoMst_Customer.Fill(oOrderData.Mst_Customer, tblOrder.Item(0).SupplierCD)
        adoMst_Staff.FillByStaffCD(oOrderData.Mst_Staff, tblOrder.Item(0).StaffCD)

        '法人情報取得
        Dim rowCorpo As DsPrtOrder.CorporateInfRow
        ' Exactly one corporate row is added per call, its values looked up by name through
        ' getPropertyValue.
        rowCorpo = oOrderData.CorporateInf.NewRow
        rowCorpo.ZipCD = getPropertyValue("CorporationZipCD")
        rowCorpo.Address = getPropertyValue("CorporationAddress")
        rowCorpo.Building = getPropertyValue("CorporationBuilding")
        rowCorpo.CorporateName = getPropertyValue("CorporationName")
        rowCorpo.Tel = getPropertyValue("CorporationTel")
        rowCorpo.Fax = getPropertyValue("CorporationFax")
        oOrderData.CorporateInf.AddCorporateInfRow(rowCorpo)

        Dim frm As FrmPreview

        frm = New FrmPreview("注文書", oOrderData, sComment)
        ' Margins go to the preview only if setMargin was called first; otherwise none are passed
        ' from here.
        If Not IsNothing(iArMargin) Then
            frm.setMargin(iArMargin(MARGIN_TOP), iArMargin(MARGIN_LEFT), iArMargin(MARGIN_RIGHT), iArMargin(MARGIN_BOTTOM))
        End If
        frm.ShowDialog()
        frm.Dispose()
    End Sub

    ''' <summary>
    ''' The header comes from the first row of tblOrder, so that table must hold at least one row,
    ''' because Item(0) throws on an empty one.
    ''' </summary>
    Private Sub makeData(ByVal tblOrder As DsOrder.Tbl_OrderDataTable, ByVal tblOrderDetail As DsOrder.Tbl_OrderDetailDataTable)
        Dim lRowCnt As Integer

        Dim rowOrder As DsPrtOrder.Tbl_OrderRow
        rowOrder = oOrderData.Tbl_Order.NewRow
        rowOrder.OrderNo = tblOrder.Item(0).OrderNo
        rowOrder.OrderDate = tblOrder.Item(0).OrderDate
        rowOrder.Subject = tblOrder.Item(0).Subject
        rowOrder.SupplierCD = tblOrder.Item(0).SupplierCD
        rowOrder.ContactFor = tblOrder.Item(0).ContactFor
        rowOrder.Honorific = tblOrder.Item(0).Honorific
        rowOrder.DeliveryDate = tblOrder.Item(0).DeliveryDate
        rowOrder.DeliveryPlace = tblOrder.Item(0).DeliveryPlace
        rowOrder.PaymentWay = tblOrder.Item(0).PaymentWay
        rowOrder.Other = tblOrder.Item(0).Other
        rowOrder.StaffCD = tblOrder.Item(0).StaffCD
        rowOrder.Note = tblOrder.Item(0).Note
        rowOrder.Price = tblOrder.Item(0).Price
        rowOrder.Tax = tblOrder.Item(0).Tax
        rowOrder.TotalPrice = tblOrder.Item(0).TotalPrice
        rowOrder.EstimateNo = tblOrder.Item(0).EstimateNo
        rowOrder.TaxRate = tblOrder.Item(0).TaxRate
        rowOrder.RegDate = tblOrder.Item(0).RegDate
        rowOrder.RegMachine = tblOrder.Item(0).RegMachine
        oOrderData.Tbl_Order.AddTbl_OrderRow(rowOrder)

        '注文明細データ
        Dim rowOrderDetail As DsPrtOrder.Tbl_OrderDetailRow
        For lRowCnt = 0 To tblOrderDetail.Count - 1
            ' Deleted rows are skipped because their current field values can no longer be read.
            If tblOrderDetail.Item(lRowCnt).RowState <> DataRowState.Deleted Then
                rowOrderDetail = oOrderData.Tbl_OrderDetail.NewRow
                rowOrderDetail.OrderNo = tblOrder.Item(0).OrderNo
                ' The number follows the position in tblOrderDetail, so a skipped Deleted row
                ' leaves a gap: with rows 0 to 2 and row 1 deleted, the numbers are 1 and 3.
                rowOrderDetail.DetailNo = lRowCnt + 1
                ' Nullable columns are copied only when the source has a value; otherwise the new
                ' row keeps its default.
                If Not tblOrderDetail.Item(lRowCnt).IsProductCategoryCDNull Then
                    rowOrderDetail.ProductCategoryCD = tblOrderDetail.Item(lRowCnt).ProductCategoryCD
                End If
                If Not tblOrderDetail.Item(lRowCnt).IsProductCDNull Then
                    rowOrderDetail.ProductCD = tblOrderDetail.Item(lRowCnt).ProductCD
                End If
                rowOrderDetail.ProductName = tblOrderDetail.Item(lRowCnt).ProductName
                rowOrderDetail.Type = tblOrderDetail.Item(lRowCnt).Type
                If Not tblOrderDetail.Item(lRowCnt).IsMakerCDNull Then
                    rowOrderDetail.MakerCD = tblOrderDetail.Item(lRowCnt).MakerCD
                End If
                If Not tblOrderDetail.Item(lRowCnt).IsSuuNull Then
                    rowOrderDetail.Suu = tblOrderDetail.Item(lRowCnt).Suu
                End If
                rowOrderDetail.Unit = tblOrderDetail.Item(lRowCnt).Unit
                If Not tblOrderDetail.Item(lRowCnt).IsUnitPriceNull Then
                    rowOrderDetail.UnitPrice = tblOrderDetail.Item(lRowCnt).UnitPrice
                End If
                If Not tblOrderDetail.Item(lRowCnt).IsPriceNull Then
                    rowOrderDetail.Price = tblOrderDetail.Item(lRowCnt).Price
                End If
                rowOrderDetail.Note = tblOrderDetail.Item(lRowCnt).Note
                rowOrderDetail.RegDate = tblOrderDetail.Item(lRowCnt).RegDate
                rowOrderDetail.RegMachine = tblOrderDetail.Item(lRowCnt).RegMachine
                oOrderData.Tbl_OrderDetail.AddTbl_OrderDetailRow(rowOrderDetail)
            End If
        Next

        '　最大行数より数が少ない場合、空白明細を追加
        If tblOrderDetail.Count <= iMaxRow Then
            ' After the For loop, lRowCnt equals tblOrderDetail.Count (0 for an empty table), and
            ' the blank rows are numbered on from it.
            Dim iCnt As Integer
            ' For a Count c from 0 to 15 the upper bound works out to 14 - c, giving 15 - c blank
            ' rows: c = 0 uses divisor 16 and adds 15 rows, c = 5 uses 15 and adds 10, c = 15 uses
            ' 16 and adds none. Count includes Deleted rows.
            For iCnt = 0 To iMaxRow - (tblOrderDetail.Count Mod (iMaxRow + Fix((iMaxRow - tblOrderDetail.Count Mod iMaxRow) / iMaxRow))) - 1
                rowOrderDetail = oOrderData.Tbl_OrderDetail.NewRow
                rowOrderDetail.OrderNo = tblOrder.Item(0).OrderNo
                rowOrderDetail.DetailNo = lRowCnt + iCnt + 1
                ' Blank rows get empty strings and the current time; every other column is left
                ' unset.
                rowOrderDetail.ProductName = ""
                rowOrderDetail.Type = ""
                rowOrderDetail.Unit = ""
                rowOrderDetail.Note = ""
                rowOrderDetail.RegDate = Now
                rowOrderDetail.RegMachine = ""
                oOrderData.Tbl_OrderDetail.AddTbl_OrderDetailRow(rowOrderDetail)
            Next
        End If
    End Sub

End Class
