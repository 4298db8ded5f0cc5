Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports solnetor

Public Class DemandViewTests
    Implements IClassFixture(Of TestDb)

    ''' <summary>
    ''' The fixture shared by the class; the test creates a database under its own name and points
    ''' the program at it before adding data.
    ''' </summary>
    Private ReadOnly db As TestDb

    Public Sub New(ByVal fixture As TestDb)
        db = fixture
    End Sub

    ''' <summary>
    ''' Runs an action that opens a modal form of type T, hands the form to inspect once it is
    ''' shown, then closes it.
    ''' </summary>
    Friend Shared Sub WhileModal(Of T As Form)(ByVal action As Action, ByVal inspect As Action(Of T))
        ' Set only inside the tick handler on the UI thread, so just the first matching form is
        ' inspected and closed; the final assertion also reads it.
        Dim done As Boolean = False
        ' A WinForms Timer ticks through the message loop that the modal form runs, so the handler
        ' still fires while action() is blocked inside ShowDialog.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   ' OpenForms is copied with ToList so that the loop does not
                                   ' enumerate the live collection while forms open or close.
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       ' Mono shows a modal form before it has a handle; it is closed only
                                       ' once its Load has run.
                                       If Not done AndAlso TypeOf f Is T AndAlso f.Modal AndAlso f.Visible AndAlso f.IsHandleCreated Then
                                           done = True
                                           Dim shown As Form = f
                                           ' BeginInvoke defers inspect and Close until after this
                                           ' tick, so both run from the modal form's own message
                                           ' loop once its Load has finished.
                                           shown.BeginInvoke(New Action(Sub()
                                                                            inspect(CType(shown, T))
                                                                            shown.Close()
                                                                        End Sub))
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            ' The timer is stopped and disposed in Finally, so an action that throws leaves no
            ' timer ticking into later tests.
            timer.Stop()
            timer.Dispose()
        End Try
        Assert.True(done, GetType(T).Name & " was not shown")
    End Sub

    ''' <summary>
    ''' A sale of one line today, 請求データ作成 for this month, then 請求一覧 lists the demand,
    ''' opens it in 請求書詳細 and prints it as an invoice.
    ''' </summary>
    <Fact>
    Public Sub DemandMadeForTheMonthIsListedOpensInDetailAndPrintsAsInvoice()
        db.CreateDatabase("DemandView").Dispose()
        db.UseForProgram("DemandView")
        solnetor.My.MySettings.Default.DemandPrinter = "PDF"
        Dim iStaffCD As Integer = RegTestData.AddStaff("請求担当")
        Dim iCustomerCD As Integer = RegTestData.AddCustomer("請求テスト商会")

        ' The listing below expects this sale to give a demand with sales price 15,000 and charge
        ' 15,750, which is 750 more than the sales price.
        SalesTestData.SaveSale("240001", Now.Date, iCustomerCD, iStaffCD, 3, 5000)

        Dim make As New FrmMakeDemand
        Try
            make.Show()
            ' CloseDialogsDuring answers every dialog the button opens with OK, and the captions
            ' it collects must include 請求データ作成.
            Assert.Contains("請求データ作成", Dialogs.CloseDialogsDuring(Sub() make.btnCreateData.PerformClick()))
        Finally
            make.Dispose()
        End Try
        ' The demand view is expected to open on the current month, formatted as yyyy/MM.
        Dim sYearMonth As String = Now.ToString("yyyy/MM")

        Dim frm As New FrmDemandView
        Try
            frm.Show()
            Assert.Equal(sYearMonth, frm.txtYearMonth.Text)
            Assert.Equal(1, frm.grdDemand.RowCount)
            Assert.Equal("請求テスト商会", frm.grdDemand("grdDemand_CustomerName", 0).Value)
            Assert.Equal(15000D, CDec(frm.grdDemand("grdDemand_SalesPrice", 0).Value))
            Assert.Equal(15750D, CDec(frm.grdDemand("grdDemand_Charge", 0).Value))

            Dim sDetail As String = ""
            ' The cell-click handler is non-public, so it is fetched by reflection and invoked
            ' with the grid as sender and the detail column of row 0.
            Dim onClick = GetType(FrmDemandView).GetMethod("grdDemand_CellContentClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            WhileModal(Of FrmDemandDetail)(Sub() onClick.Invoke(frm, New Object() {frm.grdDemand, New DataGridViewCellEventArgs(frm.grdDemand_Detail.Index, 0)}),
                                           Sub(d) sDetail = d.txtDemandYearMonth.Text & " " & d.txtCustomer.Text & " " & d.txtCharge.Text)
            Assert.Equal(sYearMonth & " 請求テスト商会 15,750", sDetail)

            Dim lines As List(Of String) = Nothing
            WhileModal(Of FrmPreview)(Sub() frm.btnPrintDemand.PerformClick(),
                                      Sub(p) lines = ReportText.GetLines(CType(p.CrystalReportViewer1.ReportSource, ReportClass)))
            ' In the report text, a table's rows start two lines after its bracketed name and run
            ' until the first empty line, which is how the checks below read them.
            Dim iDemand As Integer = lines.IndexOf("[Tbl_Demand]")
            Dim iDetail As Integer = lines.IndexOf("[Tbl_SalesDetail]")
            Assert.True(iDemand >= 0 AndAlso iDetail >= 0)
            ' one invoice row (CopyPrintFlg is off) with this month's charge, and the sale's line
            Assert.Equal(1, lines.Skip(iDemand + 2).TakeWhile(Function(l) l.Length > 0).Count())
            Assert.Contains(sYearMonth, lines(iDemand + 2))
            Assert.Contains("15750", lines(iDemand + 2))
            ' At least one detail row of the sale has to mention 棚.
            Assert.Contains(lines.Skip(iDetail + 2).TakeWhile(Function(l) l.Length > 0), Function(l) l.Contains("棚"))
        Finally
            frm.Dispose()
        End Try
    End Sub

End Class
