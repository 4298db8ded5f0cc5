Imports System.IO
Imports solnetor

''' <summary>
''' 見積書の印刷: ClsPrtEstimate が開くプレビューから PDF プリンターへ印刷し、PDF保存でファイルに書く。
''' 用紙の幅を越える行も、印刷したページに値がすべて載る。
''' </summary>
Public Class PrintPreviewTests
    Implements IClassFixture(Of TestDb)

    Private ReadOnly db As TestDb

    Public Sub New(ByVal fixture As TestDb)
        db = fixture
    End Sub

    ''' <summary>
    ''' Walks the control tree depth-first and adds each child before its own descendants, so the
    ''' list holds every nested control under parent but not parent itself. The tests need this
    ''' because the viewer's TextBox and the save dialog's ComboBox and Save button sit below the
    ''' form's direct children.
    ''' </summary>
    Private Shared Function AllControls(ByVal parent As Control) As List(Of Control)
        Dim list As New List(Of Control)
        For Each c As Control In parent.Controls
            list.Add(c)
            list.AddRange(AllControls(c))
        Next
        Return list
    End Function

    ''' <summary>
    ''' Runs pdftotext with "-" as its output so the extracted text arrives on standard output. The
    ''' path is quoted so spaces survive. Reading to the end before WaitForExit stops the child from
    ''' blocking on a full pipe.
    ''' </summary>
    Private Shared Function PdfText(ByVal file As String) As String
        Dim psi As New ProcessStartInfo("pdftotext", """" & file & """ -")
        psi.UseShellExecute = False
        psi.RedirectStandardOutput = True
        Using p As Process = Process.Start(psi)
            Dim text As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return text
        End Using
    End Function

    <Fact>
    Public Sub EstimateOfTwoLinesIsPrintedToThePdfPrinterAndSavedThroughPdfButton()
        ' Creates a fresh PrintPreview database and points the program's connection at it. The
        ' object CreateDatabase returns is disposed at once because only the creation is needed.
        db.CreateDatabase("PrintPreview").Dispose()
        db.UseForProgram("PrintPreview")
        ' Sends the estimate's print job to the printer named PDF, whose output is later searched
        ' for under ~/PDF.
        solnetor.My.MySettings.Default.EstimatePrinter = "PDF"

        ' 見積入力画面が渡すのと同じ、2 行の見積
        Dim ds As New DsEstimate
        ' The header totals agree with each other: Price 23000 at TaxRate 0.1 gives Tax 2300 and
        ' TotalPrice 25300.
        Dim header As DsEstimate.Tbl_EstimateRow = ds.Tbl_Estimate.NewTbl_EstimateRow()
        header.EstimateNo = "E0000009"
        header.EstimateDate = New Date(2024, 5, 6)
        header.Subject = "机と椅子"
        header.CustomerCD = 1
        header.ContactFor = ""
        header.Honorific = "様"
        header.StaffCD = 1
        header.DeliveryDate = ""
        header.DeliveryPlace = ""
        header.PaymentWay = ""
        header.EffectiveDate = ""
        header.Note = ""
        header.Cost = 0
        header.Price = 23000
        header.Tax = 2300
        header.TotalPrice = 25300
        header.TotalPrintFlg = True
        header.TaxRate = 0.1
        header.RegDate = Now
        header.RegMachine = "test"
        ds.Tbl_Estimate.AddTbl_EstimateRow(header)
        ' Two detail lines, DetailNo 1 and 2, share the header's EstimateNo. Only their product
        ' names are checked later.
        For i As Integer = 1 To 2
            Dim line As DsEstimate.Tbl_EstimateDetailRow = ds.Tbl_EstimateDetail.NewTbl_EstimateDetailRow()
            line.EstimateNo = "E0000009"
            line.DetailNo = i
            line.ProductName = If(i = 1, "事務机", "事務椅子")
            line.Type = "T-" & i
            line.Unit = "台"
            line.CostPrice = 0
            line.Note = ""
            line.InternalComment = ""
            line.OrderFlg = False
            line.RegDate = Now
            line.RegMachine = "test"
            ds.Tbl_EstimateDetail.AddTbl_EstimateDetailRow(line)
        Next

        ' The files already in ~/PDF are recorded before printing, so the new job is the first
        ' file not in this set. If the folder does not exist yet, the set starts empty.
        Dim printed As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim before As New HashSet(Of String)(If(Directory.Exists(printed), Directory.GetFiles(printed), New String() {}))
        ' A unique temp path for the PDF保存 output keeps runs from colliding. The file is deleted
        ' at the end of the test.
        Dim saved As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".pdf")
        Dim viewerText As String = ""

        ' プレビューが開いたら 印刷 と PDF保存 を押して閉じる。保存先のダイアログにはファイル名を入れて保存する。
        Dim dialogTimer As New Timer With {.Interval = 200}
        ' While this timer runs, each 200 ms tick looks for a visible PDF保存先 form. It types the
        ' target path into the first empty ComboBox and clicks Save. The timer runs only between
        ' the two button clicks in the preview handler.
        AddHandler dialogTimer.Tick, Sub()
                                         For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                             If f.Text = "PDF保存先" AndAlso f.Visible Then
                                                 AllControls(f).OfType(Of ComboBox)().First(Function(c) c.Text = "").Text = saved
                                                 AllControls(f).OfType(Of Button)().First(Function(b) b.Text = "Save").PerformClick()
                                             End If
                                         Next
                                     End Sub
        ' prtEstimate shows the preview and does not return until the preview closes. This timer's
        ' ticks run inside that wait, which lets the test act on the preview.
        Dim previewTimer As New Timer With {.Interval = 200}
        AddHandler previewTimer.Tick, Sub()
                                          ' Until the preview is visible the tick returns, and the
                                          ' timer keeps polling.
                                          Dim frm As FrmPreview = Application.OpenForms.OfType(Of FrmPreview)().FirstOrDefault(Function(f) f.Visible)
                                          If frm Is Nothing Then Return
                                          ' The timer is stopped first so that later ticks, which
                                          ' can fire while the save dialog is open, do not click
                                          ' the buttons a second time.
                                          previewTimer.Stop()
                                          ' The viewer's first TextBox holds the rendered report
                                          ' text, so the text is captured before the form closes.
                                          viewerText = AllControls(frm.CrystalReportViewer1).OfType(Of TextBox)().First().Text
                                          frm.btnPrint.PerformClick()
                                          ' dialogTimer is needed only while the save dialog is
                                          ' up. The export click does not return until that dialog
                                          ' closes, so stopping the timer right after the click is
                                          ' enough.
                                          dialogTimer.Start()
                                          frm.btnExportPdfFile.PerformClick()
                                          dialogTimer.Stop()
                                          ' Closing the preview ends its wait, so prtEstimate
                                          ' returns.
                                          frm.Close()
                                      End Sub
        previewTimer.Start()
        Call New ClsPrtEstimate().prtEstimate(ds.Tbl_Estimate, ds.Tbl_EstimateDetail, "")
        previewTimer.Dispose()
        dialogTimer.Dispose()

        Assert.Contains("事務机", viewerText)
        Assert.Contains("事務椅子", viewerText)

        ' Reads the file written through PDF保存.
        Dim savedText As String = PdfText(saved)
        Assert.Contains("事務机", savedText)
        Assert.Contains("事務椅子", savedText)

        ' cups-pdf は印刷ジョブを ~/PDF に PDF として書く
        Dim job As String = Nothing
        ' The print job reaches ~/PDF asynchronously. The loop polls every 500 ms, for up to 60
        ' seconds, for a file that was not there before.
        Dim until As Date = Now.AddSeconds(60)
        While job Is Nothing AndAlso Now < until
            Threading.Thread.Sleep(500)
            If Directory.Exists(printed) Then job = Directory.GetFiles(printed).FirstOrDefault(Function(f) Not before.Contains(f))
        End While
        Assert.NotNull(job)
        ' Waits one more second after the file appears, to give its writer time to finish before
        ' the file is read.
        Threading.Thread.Sleep(1000)
        Dim printedText As String = PdfText(job)
        Assert.Contains("事務机", printedText)
        Assert.Contains("事務椅子", printedText)
        File.Delete(saved)
    End Sub

    ''' <summary>
    ''' 売上一覧の 印刷: 用紙の幅を越える行は折り返され、プレビューの行(PDF保存が書くのと同じ行)の値が
    ''' すべて印刷したページに載る。~/PDF には他の印刷も届くので、ジョブは見出しに入れた印で見分ける。
    ''' </summary>
    <Fact>
    Public Sub SalesListLinesWiderThanThePageArePrintedWhole()
        ' Sends the list's print job to the PDF printer.
        solnetor.My.MySettings.Default.OtherPrinter = "PDF"
        Dim ds As New DsSales
        ' One sales row whose subject, customer name, department and note are long enough to make
        ' the printed line wider than the paper.
        ds.SalesView.AddSalesViewRow("260002", New Date(2026, 4, 1), "会議室の机と椅子と書庫一式の入れ替え工事", 7, "株式会社とても長い名前の得意先商事", "総務部施設管理課", "様", 3, "営業担当者", "搬入は平日の午前中に北側の通用口から行うこと", 3000, 4945, 494, 5439, "E0000123", New Date(2026, 4, 1), "PC-01", New Date(2026, 4, 2), "PC-02", New Date(2026, 4, 3), "PC-03")
        ' A unique marker passed to the preview as its heading. Other jobs can also land in ~/PDF,
        ' so the printed job is identified by containing this marker.
        Dim sMarker As String = "印刷幅 " & Guid.NewGuid().ToString("N")
        Dim printed As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        Dim before As New HashSet(Of String)(If(Directory.Exists(printed), Directory.GetFiles(printed), New String() {}))

        Dim viewerText As String
        ' The preview is built directly from the report name, the data set and the heading. Show
        ' is used instead of a modal call so the test keeps control.
        Dim frm As New FrmPreview("売上一覧", ds, sMarker)
        Try
            frm.Show()
            viewerText = AllControls(frm.CrystalReportViewer1).OfType(Of TextBox)().First().Text
            frm.btnPrint.PerformClick()
        Finally
            ' Disposing in Finally removes the form even when reading the text or printing throws.
            frm.Dispose()
        End Try

        Dim job As String = Nothing
        Dim until As Date = Now.AddSeconds(60)
        While job Is Nothing AndAlso Now < until
            Threading.Thread.Sleep(500)
            ' A new file counts only if its extracted text contains the marker. A file that does
            ' not match yet is tried again on the next pass.
            job = Directory.GetFiles(printed).FirstOrDefault(Function(f) Not before.Contains(f) AndAlso PdfText(f).Contains(sMarker))
        End While
        Assert.NotNull(job)
        ' 折り返された行は続けて読む
        Dim printedText As String = Text.RegularExpressions.Regex.Replace(PdfText(job), "\s", "")
        ' Splitting on both CRLF and LF and dropping empty entries leaves only the preview's
        ' non-blank lines.
        Dim lines() As String = viewerText.Split(New String() {vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        ' Confirms the wide row is in the preview: its total 5439 (4945 + 494) and the long
        ' customer name appear on the same line.
        Assert.Contains(lines, Function(l) l.Contains("5439") AndAlso l.Contains("株式会社とても長い名前の得意先商事"))
        For Each line As String In lines
            Assert.Contains(Text.RegularExpressions.Regex.Replace(line, "\s", ""), printedText)
        Next
    End Sub

End Class
