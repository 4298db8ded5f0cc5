' Shows a Crystal Reports preview for one of several document or list layouts, then lets the user
' print it or save it as a PDF. The caller passes a report-kind string and a typed DataSet, plus
' an optional comment, and may call setMargin before the form is shown. On Load, the string
' selects a report class. For document layouts, Load moves the company header up when the building
' name is blank and applies margins, then resolves printer and tray from settings and binds the
' data to the viewer. Both buttons reuse the report instance that Load stores, so they depend on
' Load having run with a recognised string.
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Public Class FrmPreview
    '印刷対象種類
    Private sReportString As String

    'DB抽出データ
    Private dsDataSet As DataSet
    ''' <summary>
    ''' Copied into the report's SummaryInfo.ReportComments in Load. The two-argument constructor
    ''' sets it to an empty string.
    ''' </summary>
    Private sComment As String

    '余白指定
    Private iArMargin() As Integer
    ''' <summary>
    ''' Indexes into iArMargin, whose values are millimetres. The array stays Nothing until
    ''' setMargin runs, and Load uses that Nothing test to choose between caller margins and the
    ''' per-report settings.
    ''' </summary>
    Private Const MARGIN_TOP As Integer = 0
    Private Const MARGIN_LEFT As Integer = 1
    Private Const MARGIN_RIGHT As Integer = 2
    Private Const MARGIN_BOTTOM As Integer = 3

    'レポートインスタンス(PDF出力で使用)
    Private rptCrystalReports As ReportClass

    ''' <summary>
    ''' The DataSet must be the typed dataset that Load casts to for the chosen report kind, for
    ''' example DsPrtEstimate for the estimate layouts. Otherwise the CType in Load throws.
    ''' </summary>
    Friend Sub New(ByVal lsReportString As String, ByVal ldsDataSet As DataSet)
        'この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        sReportString = lsReportString
        dsDataSet = ldsDataSet
        sComment = ""
    End Sub

    ''' <summary>
    ''' Same as the other constructor, except that the comment ends up in the report's summary
    ''' comments.
    ''' </summary>
    Friend Sub New(ByVal lsReportString As String, ByVal ldsDataSet As DataSet, ByVal lsComment As String)
        'この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        sReportString = lsReportString
        dsDataSet = ldsDataSet
        sComment = lsComment
    End Sub

    '呼び出し元が余白サイズを指定したので上書きする
    Friend Sub setMargin(ByVal iTop As Integer, ByVal iLeft As Integer, ByVal iRight As Integer, ByVal iBottom As Integer)
        'DEFAULTでやると0になっているので0番目も作成されるのか5件作成される
        ReDim iArMargin(4)
        ' Only indexes 0 to 3 are filled. To take effect, the call must come before the form
        ' loads, and Load only reads these values for the two estimate layouts, the invoice and
        ' the demand report. The order layout always uses settings.
        iArMargin(MARGIN_TOP) = iTop
        iArMargin(MARGIN_LEFT) = iLeft
        iArMargin(MARGIN_RIGHT) = iRight
        iArMargin(MARGIN_BOTTOM) = iBottom
    End Sub

    ''' <summary>
    ''' Builds and configures the report once per form instance. The print and export handlers use
    ''' the result through rptCrystalReports.
    ''' </summary>
    Private Sub FrmPreview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Used only to read the chosen printer's paper sources. The document itself is never
        ' printed.
        Dim printDoc As System.Drawing.Printing.PrintDocument = New System.Drawing.Printing.PrintDocument
        Dim defPrinter As String = ""
        Dim defTray As String = ""
        'プリントドキュメント別
        Select Case True
            ' Select Case True runs the first case whose comparison is True. If nothing matches,
            ' no case runs.
            Case sReportString = "見積書"
                Dim rpt As RptEstimate = New RptEstimate()

                '会社情報部分がビル名なしだった場合、土台が下がっているので上に詰める
                If CType(dsDataSet, DsPrtEstimate).CorporateInf(0).IsBuildingNull OrElse _
                    CType(dsDataSet, DsPrtEstimate).CorporateInf(0).Building.Length = 0 Then

                    ' The offset is CorporateName.Top minus Building.Top. With Address at 800,
                    ' Building at 1000, CorporateName at 1200 and TelFax at 1600, the offset is
                    ' 200, so TelFax moves to 1400 and CorporateName to 1000. TelFax is moved
                    ' first because both lines read the old CorporateName.Top. CorporateInf must
                    ' contain at least one row.
                    rpt.PageHeaderSection4.ReportObjects.Item("txtCopTelFax").Top = rpt.PageHeaderSection4.ReportObjects.Item("txtCopTelFax").Top - (rpt.PageHeaderSection4.ReportObjects.Item("txtCopCorporateName").Top - rpt.PageHeaderSection4.ReportObjects.Item("txtCopBuilding").Top)
                    rpt.PageHeaderSection4.ReportObjects.Item("txtCopCorporateName").Top = rpt.PageHeaderSection4.ReportObjects.Item("txtCopAddress").Top + (rpt.PageHeaderSection4.ReportObjects.Item("txtCopCorporateName").Top - rpt.PageHeaderSection4.ReportObjects.Item("txtCopBuilding").Top)
                End If
                rptCrystalReports = rpt

                ' The margins are read from PrintOptions, changed, and written back through
                ' ApplyPageMargins. Changing the copy alone does not update the report.
                Dim myMargin As PageMargins = rptCrystalReports.PrintOptions.PageMargins
                If IsNothing(iArMargin) = False Then
                    myMargin.topMargin = cnvMmToTwip(iArMargin(MARGIN_TOP))
                    myMargin.leftMargin = cnvMmToTwip(iArMargin(MARGIN_LEFT))
                    myMargin.rightMargin = cnvMmToTwip(iArMargin(MARGIN_RIGHT))
                    myMargin.bottomMargin = cnvMmToTwip(iArMargin(MARGIN_BOTTOM))
                Else
                    ' Used when setMargin was not called. Each value is converted by cnvMmToTwip
                    ' like the caller margins.
                    myMargin.topMargin = cnvMmToTwip(My.Settings.PrtEstimateTopMargin)
                    myMargin.leftMargin = cnvMmToTwip(My.Settings.PrtEstimateLeftMargin)
                    myMargin.rightMargin = cnvMmToTwip(My.Settings.PrtEstimateRightMargin)
                    myMargin.bottomMargin = cnvMmToTwip(My.Settings.PrtEstimateBottomMargin)
                End If
                ' Runs before SetDataSource and the viewer binding further down, so the preview,
                ' print and PDF all use these margins.
                rptCrystalReports.PrintOptions.ApplyPageMargins(myMargin)

                defPrinter = My.Settings.EstimatePrinter
                defTray = My.Settings.EstimatePrinterTray
            ' Same header shift and margin logic as the estimate case, applied to a different
            ' report class. Both estimate layouts share the estimate margin settings, printer and
            ' tray.
            Case sReportString = "見積書(合計なし)"
                Dim rpt As RptEstimateTotalNo = New RptEstimateTotalNo()

                '会社情報部分がビル名なしだった場合、土台が下がっているので上に詰める
                If CType(dsDataSet, DsPrtEstimate).CorporateInf(0).IsBuildingNull OrElse _
                    CType(dsDataSet, DsPrtEstimate).CorporateInf(0).Building.Length = 0 Then

                    rpt.PageHeaderSection4.ReportObjects.Item("txtCopTelFax").Top = rpt.PageHeaderSection4.ReportObjects.Item("txtCopTelFax").Top - (rpt.PageHeaderSection4.ReportObjects.Item("txtCopCorporateName").Top - rpt.PageHeaderSection4.ReportObjects.Item("txtCopBuilding").Top)
                    rpt.PageHeaderSection4.ReportObjects.Item("txtCopCorporateName").Top = rpt.PageHeaderSection4.ReportObjects.Item("txtCopAddress").Top + (rpt.PageHeaderSection4.ReportObjects.Item("txtCopCorporateName").Top - rpt.PageHeaderSection4.ReportObjects.Item("txtCopBuilding").Top)
                End If
                rptCrystalReports = rpt

                Dim myMargin As PageMargins = rptCrystalReports.PrintOptions.PageMargins
                If IsNothing(iArMargin) = False Then
                    myMargin.topMargin = cnvMmToTwip(iArMargin(MARGIN_TOP))
                    myMargin.leftMargin = cnvMmToTwip(iArMargin(MARGIN_LEFT))
                    myMargin.rightMargin = cnvMmToTwip(iArMargin(MARGIN_RIGHT))
                    myMargin.bottomMargin = cnvMmToTwip(iArMargin(MARGIN_BOTTOM))
                Else
                    myMargin.topMargin = cnvMmToTwip(My.Settings.PrtEstimateTopMargin)
                    myMargin.leftMargin = cnvMmToTwip(My.Settings.PrtEstimateLeftMargin)
                    myMargin.rightMargin = cnvMmToTwip(My.Settings.PrtEstimateRightMargin)
                    myMargin.bottomMargin = cnvMmToTwip(My.Settings.PrtEstimateBottomMargin)
                End If
                rptCrystalReports.PrintOptions.ApplyPageMargins(myMargin)

                defPrinter = My.Settings.EstimatePrinter
                defTray = My.Settings.EstimatePrinterTray
            ' This case ignores iArMargin and always takes the order margins from settings. The
            ' bottom-margin setting is converted to Integer before conversion.
            Case sReportString = "注文書"
                Dim rptView As RptSalesView = New RptSalesView()
                Dim rpt As RptOrder = New RptOrder()

                '会社情報部分がビル名なしだった場合、土台が下がっているので上に詰める
                If CType(dsDataSet, DsPrtOrder).CorporateInf(0).IsBuildingNull OrElse _
                    CType(dsDataSet, DsPrtOrder).CorporateInf(0).Building.Length = 0 Then

                    rpt.PageHeaderSection2.ReportObjects.Item("txtCopTelFax").Top = rpt.PageHeaderSection2.ReportObjects.Item("txtCopTelFax").Top - (rpt.PageHeaderSection2.ReportObjects.Item("txtCopCorporateName").Top - rpt.PageHeaderSection2.ReportObjects.Item("txtCopBuilding").Top)
                    rpt.PageHeaderSection2.ReportObjects.Item("txtCopCorporateName").Top = rpt.PageHeaderSection2.ReportObjects.Item("txtCopAddress").Top + (rpt.PageHeaderSection2.ReportObjects.Item("txtCopCorporateName").Top - rpt.PageHeaderSection2.ReportObjects.Item("txtCopBuilding").Top)
                End If
                rptCrystalReports = rpt

                Dim myMargin As PageMargins = rptCrystalReports.PrintOptions.PageMargins
                myMargin.topMargin = cnvMmToTwip(My.Settings.PrtOrderTopMargin)
                myMargin.leftMargin = cnvMmToTwip(My.Settings.PrtOrderLeftMargin)
                myMargin.rightMargin = cnvMmToTwip(My.Settings.PrtOrderRightMargin)
                myMargin.bottomMargin = cnvMmToTwip(CType(My.Settings.PrtOrderBottomMargin, Integer))
                rptCrystalReports.PrintOptions.ApplyPageMargins(myMargin)

                ' The order printer and tray names are used later both for the tray lookup and for
                ' PrintOptions.
                defPrinter = My.Settings.OrderPrinter
                defTray = My.Settings.OrderPrinterTray
            ' The invoice header carries a second set of company fields, so more objects are moved
            ' by the same offset.
            Case sReportString = "納品書"
                Dim rpt As RptInvoice = New RptInvoice()

                '会社情報部分がビル名なしだった場合、土台が下がっているので上に詰める
                If CType(dsDataSet, DsPrtInvoice).CorporateInf(0).IsBuildingNull OrElse _
                    CType(dsDataSet, DsPrtInvoice).CorporateInf(0).Building.Length = 0 Then

                    ' The staff name and TelFax move up by the offset before CorporateName is
                    ' repositioned, because all of them read CorporateName.Top. CorporateName2 is
                    ' placed from Address2 and Building2 in the same way.
                    rpt.Section3.ReportObjects.Item("txtCopStaffName").Top = rpt.Section3.ReportObjects.Item("txtCopStaffName").Top - (rpt.Section3.ReportObjects.Item("txtCopCorporateName").Top - rpt.Section3.ReportObjects.Item("txtCopBuilding").Top)
                    rpt.Section3.ReportObjects.Item("txtCopTelFax").Top = rpt.Section3.ReportObjects.Item("txtCopTelFax").Top - (rpt.Section3.ReportObjects.Item("txtCopCorporateName").Top - rpt.Section3.ReportObjects.Item("txtCopBuilding").Top)
                    rpt.Section3.ReportObjects.Item("txtCopCorporateName").Top = rpt.Section3.ReportObjects.Item("txtCopAddress").Top + (rpt.Section3.ReportObjects.Item("txtCopCorporateName").Top - rpt.Section3.ReportObjects.Item("txtCopBuilding").Top)
                    rpt.Section3.ReportObjects.Item("txtCopCorporateName2").Top = rpt.Section3.ReportObjects.Item("txtCopAddress2").Top + (rpt.Section3.ReportObjects.Item("txtCopCorporateName2").Top - rpt.Section3.ReportObjects.Item("txtCopBuilding2").Top)
                End If

                '合計フラグがfalseならば消費税と合計をブランクにする
                If CType(dsDataSet, DsPrtInvoice).Tbl_Sales(0).TotalPrintFlg = False Then
                    ' Setting the width to zero keeps the objects in the layout but leaves no room
                    ' to print them. The flag is read from the first Tbl_Sales row, so that table
                    ' needs at least one row.
                    rpt.Section3.ReportObjects("Tax").Width = 0
                    rpt.Section3.ReportObjects("TotalPrice").Width = 0
                End If
                rptCrystalReports = rpt

                Dim myMargin As PageMargins = rptCrystalReports.PrintOptions.PageMargins
                If IsNothing(iArMargin) = False Then
                    myMargin.topMargin = cnvMmToTwip(iArMargin(MARGIN_TOP))
                    myMargin.leftMargin = cnvMmToTwip(iArMargin(MARGIN_LEFT))
                    myMargin.rightMargin = cnvMmToTwip(iArMargin(MARGIN_RIGHT))
                    myMargin.bottomMargin = cnvMmToTwip(iArMargin(MARGIN_BOTTOM))
                Else
                    myMargin.topMargin = cnvMmToTwip(My.Settings.PrtInvoiceTopMargin)
                    myMargin.leftMargin = cnvMmToTwip(My.Settings.PrtInvoiceLeftMargin)
                    myMargin.rightMargin = cnvMmToTwip(My.Settings.PrtInvoiceRightMargin)
                    myMargin.bottomMargin = cnvMmToTwip(My.Settings.PrtInvoiceBottomMargin)
                End If
                rptCrystalReports.PrintOptions.ApplyPageMargins(myMargin)

                defPrinter = My.Settings.DeliveryPrinter
                defTray = My.Settings.DeliveryPrinterTray
            ' List reports skip header and margin changes and keep the margins stored in the
            ' report design. They all print to the shared "other" printer and tray.
            Case sReportString = "売上一覧"
                Dim rpt As RptSalesView = New RptSalesView()
                Dim ds As DsSales = CType(dsDataSet, DsSales)
                rptCrystalReports = rpt

                defPrinter = My.Settings.OtherPrinter
                defTray = My.Settings.OtherPrinterTray
            Case sReportString = "請求書"
                Dim rpt As RptDemand = New RptDemand()

                '会社情報部分がビル名なしだった場合、土台が下がっているので上に詰める
                If CType(dsDataSet, DsPrtDemand).CorporateInf(0).IsBuildingNull OrElse _
                    CType(dsDataSet, DsPrtDemand).CorporateInf(0).Building.Length = 0 Then

                    rpt.Section2.ReportObjects.Item("txtCopTelFax").Top = rpt.Section2.ReportObjects.Item("txtCopTelFax").Top - (rpt.Section2.ReportObjects.Item("txtCopCorporateName").Top - rpt.Section2.ReportObjects.Item("txtCopBuilding").Top)
                    rpt.Section2.ReportObjects.Item("txtCopCorporateName").Top = rpt.Section2.ReportObjects.Item("txtCopAddress").Top + (rpt.Section2.ReportObjects.Item("txtCopCorporateName").Top - rpt.Section2.ReportObjects.Item("txtCopBuilding").Top)
                End If
                ' The payee object grows by the number of bank rows. With a designed height of 300
                ' and three Mst_Bank rows it becomes 900, and with no rows it becomes 0.
                rpt.PageFooterSection3.ReportObjects("rptPayee").Height = CType(dsDataSet, DsPrtDemand).Mst_Bank.Count * rpt.PageFooterSection3.ReportObjects("rptPayee").Height
                rptCrystalReports = rpt

                Dim myMargin As PageMargins = rptCrystalReports.PrintOptions.PageMargins
                If IsNothing(iArMargin) = False Then
                    myMargin.topMargin = cnvMmToTwip(iArMargin(MARGIN_TOP))
                    myMargin.leftMargin = cnvMmToTwip(iArMargin(MARGIN_LEFT))
                    myMargin.rightMargin = cnvMmToTwip(iArMargin(MARGIN_RIGHT))
                    myMargin.bottomMargin = cnvMmToTwip(iArMargin(MARGIN_BOTTOM))
                Else
                    myMargin.topMargin = cnvMmToTwip(My.Settings.PrtDemandTopMargin)
                    myMargin.leftMargin = cnvMmToTwip(My.Settings.PrtDemandLeftMargin)
                    myMargin.rightMargin = cnvMmToTwip(My.Settings.PrtDemandRightMargin)
                    myMargin.bottomMargin = cnvMmToTwip(My.Settings.PrtDemandBottomMargin)
                End If
                rptCrystalReports.PrintOptions.ApplyPageMargins(myMargin)

                ' The demand layout takes its own printer and tray settings, apart from the
                ' invoice and list reports.
                defPrinter = My.Settings.DemandPrinter
                defTray = My.Settings.DemandPrinterTray
            Case sReportString = "請求一覧"
                Dim rpt As RptDemandView = New RptDemandView()
                Dim ds As DsDemand = CType(dsDataSet, DsDemand)
                rptCrystalReports = rpt

                defPrinter = My.Settings.OtherPrinter
                defTray = My.Settings.OtherPrinterTray
            ' This case and those after it only pick the report class and the shared printer, with
            ' no layout or margin changes.
            Case sReportString = "得意先一覧"
                Dim rpt As RptCustomer = New RptCustomer()
                rptCrystalReports = rpt

                defPrinter = My.Settings.OtherPrinter
                defTray = My.Settings.OtherPrinterTray
            Case sReportString = "販売履歴"
                Dim rpt As RptSalesHistory = New RptSalesHistory()
                rptCrystalReports = rpt

                defPrinter = My.Settings.OtherPrinter
                defTray = My.Settings.OtherPrinterTray
            Case sReportString = "商品別売上集計表"
                Dim rpt As RptTotalAcProducts = New RptTotalAcProducts()
                rptCrystalReports = rpt

                defPrinter = My.Settings.OtherPrinter
                defTray = My.Settings.OtherPrinterTray
            Case sReportString = "得意先別売上集計表"
                Dim rpt As RptTotalAcCustomer = New RptTotalAcCustomer()
                rptCrystalReports = rpt

                defPrinter = My.Settings.OtherPrinter
                defTray = My.Settings.OtherPrinterTray
            Case sReportString = "得意先月別売上集計表"
                Dim rpt As RptTotalAcMonth = New RptTotalAcMonth()
                rptCrystalReports = rpt

                defPrinter = My.Settings.OtherPrinter
                defTray = My.Settings.OtherPrinterTray
            Case sReportString = "売掛残高一覧表"
                Dim rpt As RptReceivableList = New RptReceivableList()
                rptCrystalReports = rpt

                defPrinter = My.Settings.OtherPrinter
                defTray = My.Settings.OtherPrinterTray
        End Select
        'PDF出力するため定義してある「settings.settings」ファイル内で選択されたプリンターを呼び出す
        'オブジェクト変数の PrinterName プロパティには、印刷に使うプリンター名を指定
        printDoc.PrinterSettings.PrinterName = defPrinter
        '指定したプリンターの用紙トレイ情報を取得します
        Dim sources As PrinterSettings.PaperSourceCollection = printDoc.PrinterSettings.PaperSources
        ' If no paper source has a SourceName exactly equal to the tray setting, a new default
        ' PaperSource is used. When a match is found, the loop stops at the first one.
        Dim source As PaperSource = New PaperSource
        For ix As Integer = 0 To sources.Count - 1
            If sources(ix).SourceName = defTray Then
                source = sources(ix)
                Exit For
            End If
        Next
        ' Shows the printer name taken from settings, which is the same name later assigned to
        ' PrintOptions.
        btnPrint.Text = "印刷：" & defPrinter

        '情報を放る
        rptCrystalReports.SetDataSource(dsDataSet)
        ' The data has to be bound first, because the report cannot show or print rows until
        ' SetDataSource has run.
        rptCrystalReports.SummaryInfo.ReportComments = sComment
        ' The printer and tray set here are what btnPrint_Click uses. The printer name is taken
        ' from settings and is not checked against installed printers.
        rptCrystalReports.PrintOptions.PrinterName = defPrinter
        rptCrystalReports.PrintOptions.CustomPaperSource = source
        ' The report is bound only after all layout, margin and printer changes, so the preview
        ' matches what is later printed or exported.
        CrystalReportViewer1.ReportSource = rptCrystalReports
        CrystalReportViewer1.Zoom(1)

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Prints one uncollated copy, and start and end pages of 0 mean the whole report. Output
        ' goes to the printer and tray set in Load.
        rptCrystalReports.PrintToPrinter(1, False, 0, 0)
    End Sub

    Private Sub btnExportPdfFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportPdfFile.Click
        '保存するファイル名を指定するための「SaveFileDialog」オブジェクトに入る
        Dim sfd As New SaveFileDialog
        ' The name starts empty, so the user must type one. The desktop is offered as the starting
        ' folder.
        sfd.FileName = "" 'ファイル名
        sfd.InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory) 'デスクトップ
        sfd.Filter =
            "PDFファイル(*.pdf)|*.pdf|すべてのファイル(*.*)|*.*" 'ファイル種類
        ' FilterIndex counts from 1, so PDF is preselected.
        sfd.FilterIndex = 1 '一番上にある項目が選択されている状態
        sfd.Title = "PDF保存先"
        ' Puts the process's current directory back after the dialog closes, so later relative
        ' paths are not affected by where the user browsed.
        sfd.RestoreDirectory = True
        sfd.OverwritePrompt = True '既存のファイル指定の質問メッセージが出る
        sfd.CheckPathExists = True 'パス存在確認

        'ダイアログボックスを開く
        If sfd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            '保存するファイルパスとファイル名を「sFilePath」に入れる
            Dim sFilePath As String = sfd.FileName

            ' Exports the same instance shown in the viewer, with all layout, margin and data
            ' settings from Load. If the dialog is cancelled, nothing is written.
            rptCrystalReports.ExportToDisk(ExportFormatType.PortableDocFormat, sFilePath)
        End If
    End Sub

End Class
