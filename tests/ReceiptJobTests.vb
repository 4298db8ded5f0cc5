Imports System.Data.SqlClient
Imports solnetor

Public Class ReceiptJobTests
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
    ''' 入金入力: a cash line and an adjustment line, 登録; the slip is saved whole, 前伝票 opens it
    ''' again, 削除 marks it deleted and 次伝票 leaves a new slip.
    ''' </summary>
    <Fact>
    Public Sub ReceiptOfTwoLinesIsSavedWholeReopensAndIsDeleted()
        useNewDatabase("ReceiptReg")
        Dim iCustomerCD As Integer = RegTestData.AddCustomer("入金テスト商事")

        Dim frm As New FrmReceiptReg
        Try
            frm.Show()
            ReceiptTestData.EnterSlip(frm, #5/20/2024#, iCustomerCD, New Object() {1, "8000"}, New Object() {4, "500"})
            Assert.Equal("入金テスト商事", frm.txtCustomerName.Text)
            Assert.Contains("登録", Dialogs.CloseDialogsDuring(Sub() frm.btnReg.PerformClick()))
            Assert.Equal("", frm.txtCustomerCD.Text)

            Dim head = RegTestData.Rows("SELECT ReceiptNo, ReceiptDate, CustomerCD, Deposit, Adjustment, Amount FROM Tbl_Receipt")
            Assert.Equal(1, head.Rows.Count)
            Assert.Equal(#5/20/2024#, CDate(head.Rows(0)("ReceiptDate")))
            Assert.Equal(iCustomerCD, CInt(head.Rows(0)("CustomerCD")))
            ' 現金 is a deposit, その他 an adjustment
            Assert.Equal(8000D, CDec(head.Rows(0)("Deposit")))
            Assert.Equal(500D, CDec(head.Rows(0)("Adjustment")))
            Assert.Equal(8500D, CDec(head.Rows(0)("Amount")))
            Dim lines = RegTestData.Rows("SELECT ReceiptNo, DetailNo, ReceiptCategoryCD, Amount FROM Tbl_ReceiptDetail ORDER BY DetailNo")
            Assert.Equal(2, lines.Rows.Count)
            Assert.Equal(CInt(head.Rows(0)("ReceiptNo")), CInt(lines.Rows(1)("ReceiptNo")))
            Assert.Equal(2, CInt(lines.Rows(1)("DetailNo")))
            Assert.Equal(4, CInt(lines.Rows(1)("ReceiptCategoryCD")))
            Assert.Equal(500D, CDec(lines.Rows(1)("Amount")))

            Assert.True(frm.btnPrvDoc.Enabled)
            frm.btnPrvDoc.PerformClick()
            Assert.Equal(CStr(head.Rows(0)("ReceiptNo")), frm.txtReceiptNo.Text)
            Assert.Equal("2024/05/20", frm.txtReceiptDate.Text)
            Assert.Equal(2, frm.DsReceipt.Tbl_ReceiptDetail.Count)

            Dialogs.CloseDialogsDuring(Sub() frm.btnDel.PerformClick())
            Assert.False(IsDBNull(RegTestData.Rows("SELECT DelDate FROM Tbl_Receipt").Rows(0)(0)))
            Assert.Equal("", frm.txtReceiptNo.Text)
            ' the only slip is deleted, so there is nothing before the new slip
            Assert.False(frm.btnPrvDoc.Enabled)
        Finally
            frm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' 入金一覧: the receipts of a date range and a customer name, and a row opened in 入金入力.
    ''' </summary>
    <Fact>
    Public Sub ListFindsTheCustomersReceiptsInTheRangeAndOpensOne()
        useNewDatabase("ReceiptView")
        Dim iKou As Integer = RegTestData.AddCustomer("甲商事")
        Dim iOtsu As Integer = RegTestData.AddCustomer("乙商事")
        ReceiptTestData.Register(#5/20/2024#, iKou, New Object() {1, "8000"}, New Object() {4, "500"})
        ReceiptTestData.Register(#5/21/2024#, iOtsu, New Object() {3, "3000"})
        ReceiptTestData.Register(#6/1/2024#, iKou, New Object() {1, "100"})

        Dim frm As New FrmReceiptView
        Try
            frm.Show()
            frm.txtDateFrom.Text = "2024/05/01"
            frm.txtDateTo.Text = "2024/05/31"
            frm.txtCustomer.Text = "甲"
            frm.btnSearch.PerformClick()
            Assert.Equal(1, frm.DsReceipt.ReceiptView.Count)
            Assert.Equal("甲商事", frm.DsReceipt.ReceiptView(0).CustomerName)
            Assert.Equal(8000D, frm.DsReceipt.ReceiptView(0).Deposit)
            Assert.Equal(500D, frm.DsReceipt.ReceiptView(0).Adjustment)

            ' the row opens its slip in 入金入力 (closed again without saving)
            Dim iReceiptNo As Integer = frm.DsReceipt.ReceiptView(0).ReceiptNo
            Assert.Equal(iReceiptNo, CInt(frm.grdReceipt(frm.grdReceipt_ReceiptNo.Index, 0).Value))
            Dim onClick = GetType(FrmReceiptView).GetMethod("grdReceipt_CellContentClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
            Assert.Contains("入金入力", Dialogs.CloseDialogsDuring(Sub() onClick.Invoke(frm, New Object() {frm.grdReceipt, New DataGridViewCellEventArgs(frm.grdReceipt_Edit.Index, 0)}), DialogResult.No))
        Finally
            frm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' 登録 with what the slip lacks, and an unknown customer code: each is refused and nothing
    ''' is saved.
    ''' </summary>
    <Fact>
    Public Sub IncompleteSlipAndUnknownCustomerAreRefused()
        useNewDatabase("ReceiptChecks")
        Dim frm As New FrmReceiptReg
        Try
            frm.Show()
            Assert.Equal({"登録"}, Dialogs.CloseDialogsDuring(Sub() frm.btnReg.PerformClick()))
            frm.txtCustomerCD.Text = "999"
            Assert.Equal({"得意先CD入力"}, Dialogs.CloseDialogsDuring(Sub() RegTestData.PressEnter(frm.txtCustomerCD)))
            Assert.Equal("", frm.txtCustomerName.Text)
        Finally
            frm.Dispose()
        End Try
        Assert.Equal(0, RegTestData.Rows("SELECT ReceiptNo FROM Tbl_Receipt").Rows.Count)
    End Sub

    ''' <summary>
    ''' The lines fail after the header went in (a line left behind under the next receipt number
    ''' takes the key of the second line): the registration rolls back the header and the first
    ''' line too.
    ''' </summary>
    <Fact>
    Public Sub RegistrationWhoseLinesFailLeavesNeitherHeaderNorLines()
        useNewDatabase("ReceiptRollback")
        Dim iCustomerCD As Integer = RegTestData.AddCustomer("入金テスト商事")
        Using cn As New SqlConnection(solnetor.My.MySettings.Default.DBConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand("INSERT INTO Tbl_ReceiptDetail (ReceiptNo, DetailNo, ReceiptCategoryCD, Amount, Note, RegDate, RegMachine) VALUES (1, 2, 1, 1, '', @Now, 'test')", cn)
            cmd.Parameters.AddWithValue("@Now", Now)
            cmd.ExecuteNonQuery()
        End Using

        Dim frm As New FrmReceiptReg
        Try
            frm.Show()
            ReceiptTestData.EnterSlip(frm, #5/20/2024#, iCustomerCD, New Object() {1, "8000"}, New Object() {4, "500"})
            Assert.Equal({"登録"}, Dialogs.CloseDialogsDuring(Sub() frm.btnReg.PerformClick()))
            ' a failed registration keeps the slip on the screen
            Assert.Equal(CStr(iCustomerCD), frm.txtCustomerCD.Text)
        Finally
            frm.Dispose()
        End Try
        Assert.Equal(0, RegTestData.Rows("SELECT ReceiptNo FROM Tbl_Receipt").Rows.Count)
        Assert.Equal(1, RegTestData.Rows("SELECT ReceiptNo FROM Tbl_ReceiptDetail").Rows.Count)
    End Sub

End Class

''' <summary>
''' Receipts entered through 入金入力 as a user enters them.
''' </summary>
Public Module ReceiptTestData

    ''' <summary>
    ''' The date, the customer code (Enter looks it up) and the lines, each {ReceiptCategoryCD,
    ''' amount}: the amount typed into the grid's new row, the category chosen; then the focus
    ''' leaves the grid as it does when 登録 is clicked.
    ''' </summary>
    Public Sub EnterSlip(ByVal frm As FrmReceiptReg, ByVal dtDate As Date, ByVal iCustomerCD As Integer, ByVal ParamArray lines As Object()())
        frm.dtpReceiptDate.Value = dtDate
        frm.txtCustomerCD.Text = CStr(iCustomerCD)
        RegTestData.PressEnter(frm.txtCustomerCD)
        Dim grd As DataGridView = frm.grdReceipt
        For Each line As Object() In lines
            Dim iRow As Integer = grd.NewRowIndex
            grd.Focus()
            grd.CurrentCell = grd(frm.grdReceipt_Amount.Index, iRow)
            grd.BeginEdit(True)
            grd.EditingControl.Text = CStr(line(1))
            grd.NotifyCurrentCellDirty(True)
            grd.EndEdit()
            grd(frm.grdReceipt_ReceiptCategoryCD.Index, iRow).Value = CInt(line(0))
        Next
        frm.btnReg.Focus()
    End Sub

    Public Sub Register(ByVal dtDate As Date, ByVal iCustomerCD As Integer, ByVal ParamArray lines As Object()())
        Dim frm As New FrmReceiptReg
        Try
            frm.Show()
            EnterSlip(frm, dtDate, iCustomerCD, lines)
            Dialogs.CloseDialogsDuring(Sub() frm.btnReg.PerformClick())
        Finally
            frm.Dispose()
        End Try
    End Sub

End Module
