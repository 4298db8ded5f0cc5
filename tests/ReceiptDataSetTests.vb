Imports System.Data.SqlClient
Imports solnetor

''' <summary>
''' Each test builds its own database, saves receipts through the DsReceipt adapters and checks the
''' monthly totals or the slip navigation that the forms rely on.
''' </summary>
Public Class ReceiptDataSetTests
    Implements IClassFixture(Of TestDb)

    Private ReadOnly db As TestDb

    Public Sub New(ByVal fixture As TestDb)
        db = fixture
    End Sub

    ' A new database made with the DB management screen's scripts, used as the program's connection
    Private Sub useNewDatabase(ByVal sDbName As String)
        ' The creation result is disposed straight away; afterwards the program's settings
        ' connection points at the new database.
        db.CreateDatabase(sDbName).Dispose()
        db.UseForProgram(sDbName)
    End Sub

    ' Saves receipts the way FrmReceiptReg.regData does: NewRow, AddTbl_ReceiptRow, Update.
    Private Shared Function saveReceipts(ByVal adapter As DsReceiptTableAdapters.Tbl_ReceiptTableAdapter, ByVal customerCD As Integer, ByVal ParamArray receipts As Object()()) As DsReceipt.Tbl_ReceiptDataTable
        ' Rows are added to a fresh table and written with one Update. ReceiptNo is never set
        ' here, and the slip test reads it from the returned table after Update.
        Dim dt As New DsReceipt.Tbl_ReceiptDataTable
        For Each r As Object() In receipts
            Dim row As DsReceipt.Tbl_ReceiptRow = dt.NewRow()
            ' Each receipt array is {date, deposit, adjustment}, and Amount is their sum, e.g.
            ' {10000, 500} gives 10500.
            row.ReceiptDate = r(0)
            row.CustomerCD = customerCD
            row.Deposit = r(1)
            row.Adjustment = r(2)
            row.Amount = row.Deposit + row.Adjustment
            row.RegDate = Now
            row.RegMachine = "test"
            dt.AddTbl_ReceiptRow(row)
        Next
        adapter.Update(dt)
        Return dt
    End Function

    Private Shared Function addCustomer(ByVal name As String, ByVal closingDate As Integer) As Integer
        Using cn As New SqlConnection(solnetor.My.Settings.DBConnectionString)
            cn.Open()
            ' Inserts the customer and returns its new key in one round trip. SCOPE_IDENTITY()
            ' yields the identity made by this insert, and CInt converts the numeric result.
            Using cmd As New SqlCommand("INSERT INTO Mst_Customer (CustomerName, ClosingDate, RegDate) VALUES (@CustomerName, @ClosingDate, @RegDate); SELECT SCOPE_IDENTITY()", cn)
                cmd.Parameters.AddWithValue("@CustomerName", name)
                cmd.Parameters.AddWithValue("@ClosingDate", closingDate)
                cmd.Parameters.AddWithValue("@RegDate", Now)
                Return CInt(cmd.ExecuteScalar())
            End Using
        End Using
    End Function

    <Fact>
    Public Sub MonthTotalOfACustomerSumsTheReceiptsSavedInThePeriod()
        useNewDatabase("ReceiptTotal")
        ' Three receipts for customer 7: two inside March, one of them at 18:00 on the last day,
        ' and one on 1 April that must be left out.
        saveReceipts(New DsReceiptTableAdapters.Tbl_ReceiptTableAdapter, 7,
                     New Object() {#3/5/2024#, 10000D, 500D},
                     New Object() {#3/31/2024 18:00:00#, 3000D, 0D},
                     New Object() {#4/1/2024#, 900D, 0D})

        ' FrmMakeDemand.getNewDemandRow asks for the period up to 23:59:59 of its last day
        Dim dt As New DsReceipt.ReceiptMonthTotalDataTable
        Dim adapter As New DsReceiptTableAdapters.ReceiptMonthTotalTableAdapter
        ' The period ends at 23:59:59 on the 31st so the 18:00 receipt is included. Deposits give
        ' 10000 + 3000 = 13000, adjustments 500, and amounts 10500 + 3000 = 13500.
        adapter.FillByMonthTotal_CustomerCD(dt, #3/1/2024#, #3/31/2024 23:59:59#, "2024/03", 7)

        Assert.Equal(1, dt.Count)
        Assert.Equal(13000D, dt(0).SUM_Deposit)
        Assert.Equal(500D, dt(0).SUM_Adjustment)
        Assert.Equal(13500D, dt(0).SUM_Amount)
    End Sub

    <Fact>
    Public Sub MonthTotalByClosingDateLeavesOutReceiptsAlreadyLinkedToTheMonth()
        useNewDatabase("ReceiptClosing")
        ' Two customers close on day 31 and one on day 20. The total is asked for closing day 31,
        ' so the day-20 customer must drop out.
        Dim linked As Integer = addCustomer("請求済", 31)
        Dim open As Integer = addCustomer("未請求", 31)
        Dim other As Integer = addCustomer("二十日締", 20)
        Dim receipts As New DsReceiptTableAdapters.Tbl_ReceiptTableAdapter
        For Each cd As Integer In {linked, open, other}
            ' Each deposit is 1000 times the customer code, so the remaining row's sum shows whose
            ' receipts it added up.
            saveReceipts(receipts, cd, New Object() {#3/10/2024#, 1000D * cd, 0D})
        Next
        ' As FrmMakeDemand does once a customer's demand row for the month is made
        receipts.setDemandYearMonth("2024/03", linked, #3/1/2024#, #3/31/2024 23:59:59#)

        Dim dt As New DsReceipt.ReceiptMonthTotalDataTable
        Dim adapter As New DsReceiptTableAdapters.ReceiptMonthTotalTableAdapter
        ' linked drops out through its link to 2024/03 and other through its closing day, which
        ' leaves open as the only row.
        adapter.FillByMonthTotal(dt, #3/1/2024#, #3/31/2024 23:59:59#, "2024/03", 31)

        Assert.Equal(1, dt.Count)
        Assert.Equal(open, dt(0).CustomerCD)
        Assert.Equal(1000D * open, dt(0).SUM_Deposit)
    End Sub

    <Fact>
    Public Sub PreviousAndNextSlipSkipDeletedReceipts()
        useNewDatabase("ReceiptSlips")
        Dim adapter As New DsReceiptTableAdapters.Tbl_ReceiptTableAdapter
        ' Three slips for customer 1 on consecutive days; the middle one is then marked deleted.
        Dim dt As DsReceipt.Tbl_ReceiptDataTable = saveReceipts(adapter, 1,
                     New Object() {#6/1/2024#, 100D, 0D},
                     New Object() {#6/2/2024#, 200D, 0D},
                     New Object() {#6/3/2024#, 300D, 0D})
        ' FrmReceiptReg deletes a slip by stamping DelDate and DelMachine
        dt(1).DelDate = Now
        dt(1).DelMachine = "test"
        ' Update writes the stamped middle row back as a modified row.
        adapter.Update(dt)

        Dim query As New DsReceiptTableAdapters.ReceiptQueryAdapter
        ' Asking for the slip before the third skips the deleted second and lands on the first.
        ' Asking getMinReceiptNo from the first likewise gives the third.
        Dim slip As String = query.getMaxReceiptNo(dt(2).ReceiptNo)
        Assert.Equal(CStr(dt(0).ReceiptNo), slip)
        slip = query.getMinReceiptNo(dt(0).ReceiptNo)
        Assert.Equal(CStr(dt(2).ReceiptNo), slip)
        ' With no earlier slip the form catches InvalidOperationException and disables Previous
        Assert.Throws(Of InvalidOperationException)(Sub() slip = query.getMaxReceiptNo(dt(0).ReceiptNo))
    End Sub

End Class
