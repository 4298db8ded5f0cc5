Imports System.Data.SqlClient
Imports solnetor

Public Class EstimateRegTests
    Implements IClassFixture(Of TestDb)

    Private ReadOnly db As TestDb

    Public Sub New(ByVal fixture As TestDb)
        db = fixture
    End Sub

    ''' <summary>
    ''' 見積作成: a customer and two lines, 登録, then the saved estimate opened again by its number
    ''' the way 見積一覧 opens it.
    ''' </summary>
    <Fact>
    Public Sub RegistSavesTwoLinesUnderNewEstimateNoAndTheEstimateReopens()
        db.CreateDatabase("EstimateReg").Dispose()
        db.UseForProgram("EstimateReg")
        Dim iStaffCD As Integer = RegTestData.AddStaff("見積担当")
        Dim iCustomerCD As Integer = RegTestData.AddCustomer("見積テスト商事")

        Dim frm As New FrmEstimateReg
        Try
            frm.Show()
            frm.txtCustomerCD.Text = CStr(iCustomerCD)
            ' Enter in the code box looks the customer up, as a user does it
            RegTestData.PressEnter(frm.txtCustomerCD)
            Assert.Equal("見積テスト商事", frm.txtCustomerName.Text)
            frm.txtSubject.Text = "事務所改装"
            frm.cboStaff.SelectedValue = iStaffCD
            RegTestData.EnterLine(frm.grdEstimate, frm.DsEstimate.Tbl_EstimateDetail, "机", "2", "15000")
            RegTestData.EnterLine(frm.grdEstimate, frm.DsEstimate.Tbl_EstimateDetail, "椅子", "4", "8000")
            Assert.Equal("62,000", frm.txtPrice.Text)

            Dim captions = Dialogs.CloseDialogsDuring(Sub() frm.btnRegist.PerformClick())
            Assert.Contains("登録", captions)
            ' after a save the screen is cleared for the next estimate
            Assert.Equal("", frm.txtSubject.Text)
        Finally
            frm.Dispose()
        End Try

        Dim head = RegTestData.Rows("SELECT EstimateNo, CustomerCD, StaffCD, Price, Tax, TotalPrice FROM Tbl_Estimate")
        Assert.Equal(1, head.Rows.Count)
        Dim sEstimateNo As String = head.Rows(0)("EstimateNo")
        Assert.Equal((Now.Year Mod 100).ToString("00") & "0001", sEstimateNo)
        Assert.Equal(iCustomerCD, CInt(head.Rows(0)("CustomerCD")))
        Assert.Equal(iStaffCD, CInt(head.Rows(0)("StaffCD")))
        Assert.Equal(62000D, CDec(head.Rows(0)("Price")))
        Assert.Equal(3100D, CDec(head.Rows(0)("Tax")))
        Dim lines = RegTestData.Rows("SELECT EstimateNo, DetailNo, ProductName, Suu, UnitPrice, Price FROM Tbl_EstimateDetail ORDER BY DetailNo")
        Assert.Equal(2, lines.Rows.Count)
        Assert.Equal(sEstimateNo, lines.Rows(1)("EstimateNo"))
        Assert.Equal("椅子", lines.Rows(1)("ProductName"))
        Assert.Equal(2, CInt(lines.Rows(1)("DetailNo")))
        Assert.Equal(32000D, CDec(lines.Rows(1)("Price")))

        Dim reopened As New FrmEstimateReg(sEstimateNo)
        Try
            reopened.Show()
            Assert.Equal(sEstimateNo, reopened.txtEstimateNo.Text)
            Assert.Equal("見積テスト商事", reopened.txtCustomerName.Text)
            ' the lines as loaded into the table both grids are bound to
            Assert.Equal({"机", "椅子"}, reopened.DsEstimate.Tbl_EstimateDetail.Select(Function(r) r.ProductName).ToArray())
        Finally
            reopened.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' 見積作成: a save that fails on the second line (a standard price beyond what the database
    ''' holds) is rolled back; once the price is put right, 登録 again saves the estimate whole.
    ''' </summary>
    <Fact>
    Public Sub RegistAgainAfterAFailedSaveSavesTheHeaderAndEveryLine()
        db.CreateDatabase("EstimateRetry").Dispose()
        db.UseForProgram("EstimateRetry")
        Dim iStaffCD As Integer = RegTestData.AddStaff("再登録担当")
        Dim iCustomerCD As Integer = RegTestData.AddCustomer("再登録商事")

        Dim frm As New FrmEstimateReg
        Try
            frm.Show()
            frm.txtCustomerCD.Text = CStr(iCustomerCD)
            RegTestData.PressEnter(frm.txtCustomerCD)
            frm.txtSubject.Text = "再登録"
            frm.cboStaff.SelectedValue = iStaffCD
            RegTestData.EnterLine(frm.grdEstimate, frm.DsEstimate.Tbl_EstimateDetail, "机", "2", "15000")
            RegTestData.EnterLine(frm.grdEstimate, frm.DsEstimate.Tbl_EstimateDetail, "椅子", "4", "8000")
            JobDialogs.TypeCell(frm.grdEstimate, frm.grdEstimate_StandardPrice.Index, 1, "10000000000000000")
            JobDialogs.Answer(Sub() frm.btnRegist.PerformClick())
            Assert.Equal(0, RegTestData.Rows("SELECT EstimateNo FROM Tbl_Estimate").Rows.Count)

            JobDialogs.TypeCell(frm.grdEstimate, frm.grdEstimate_StandardPrice.Index, 1, "9000")
            JobDialogs.Answer(Sub() frm.btnRegist.PerformClick())
        Finally
            JobDialogs.Answer(Sub() frm.Dispose(), reply:=DialogResult.No)
        End Try

        Assert.Equal(1, RegTestData.Rows("SELECT EstimateNo FROM Tbl_Estimate").Rows.Count)
        Dim lines = RegTestData.Rows("SELECT ProductName FROM Tbl_EstimateDetail ORDER BY DetailNo")
        Assert.Equal({"机", "椅子"}, lines.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray())
    End Sub

End Class

''' <summary>
''' What the estimate and sales registration tests share: master rows to pick, a look at the saved
''' rows, and typing into the screens the way a user does.
''' </summary>
Public Module RegTestData

    Public Function AddStaff(ByVal sName As String) As Integer
        Execute("INSERT INTO Mst_Staff (StaffName, StaffNameKana, Sort, DelFlg, RegDate, RegMachine) VALUES (@Name, @Name, 1, 0, @Now, 'test')", sName)
        Return CInt(Rows("SELECT StaffCD FROM Mst_Staff WHERE StaffName = @Name", sName).Rows(0)(0))
    End Function

    Public Function AddCustomer(ByVal sName As String) As Integer
        Execute("INSERT INTO Mst_Customer (CustomerName, CustomerNameKana, Honorific, ZipCD, Address, Building, Tel, Fax, ClosingDate, CopyPrintFlg, DelFlg, RegDate, RegMachine) " &
                "VALUES (@Name, @Name, '御中', '100-0001', '東京都千代田区', '', '03-0000-0000', '', 31, 0, 0, @Now, 'test')", sName)
        Return CInt(Rows("SELECT CustomerCD FROM Mst_Customer WHERE CustomerName = @Name", sName).Rows(0)(0))
    End Function

    Public Function Rows(ByVal sSql As String, Optional ByVal sName As String = "") As DataTable
        Dim dt As New DataTable
        Using cn As New SqlConnection(solnetor.My.MySettings.Default.DBConnectionString)
            Dim cmd As New SqlCommand(sSql, cn)
            cmd.Parameters.AddWithValue("@Name", sName)
            Dim da As New SqlDataAdapter(cmd)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    Private Sub Execute(ByVal sSql As String, ByVal sName As String)
        Using cn As New SqlConnection(solnetor.My.MySettings.Default.DBConnectionString)
            cn.Open()
            Dim cmd As New SqlCommand(sSql, cn)
            cmd.Parameters.AddWithValue("@Name", sName)
            cmd.Parameters.AddWithValue("@Now", Now)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Enter in a text box, as the screens take a customer code.</summary>
    Public Sub PressEnter(ByVal ctl As Control)
        Dim onKeyDown = GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        onKeyDown.Invoke(ctl, New Object() {New KeyEventArgs(Keys.Enter)})
    End Sub

    ''' <summary>
    ''' One product line: it goes into the bound detail table as the grid's commit puts it there
    ''' (with the defaults the screens' RowsAdded handlers give a new line); then the quantity and
    ''' unit price are typed into the grid, which prices the line and the totals.
    ''' </summary>
    Public Sub EnterLine(ByVal grd As DataGridView, ByVal tbl As DataTable, ByVal sName As String, ByVal sSuu As String, ByVal sUnitPrice As String)
        Dim grids = New DataGridView() {grd}.Concat(grd.FindForm().Controls.Find("grdCost", True).OfType(Of DataGridView)()).ToArray()
        For Each g In grids
            g.AllowUserToAddRows = False
        Next
        Dim row As DataRow = tbl.NewRow()
        For Each col As DataColumn In tbl.Columns
            If Not col.AllowDBNull AndAlso IsDBNull(row(col)) Then
                If col.DataType Is GetType(String) Then
                    row(col) = ""
                ElseIf col.DataType Is GetType(Boolean) Then
                    row(col) = False
                ElseIf col.DataType Is GetType(DateTime) Then
                    row(col) = Now
                Else
                    row(col) = 0
                End If
            End If
        Next
        row("DetailNo") = tbl.Rows.Count + 1
        row("ProductName") = sName
        tbl.Rows.Add(row)
        For Each g In grids
            g.AllowUserToAddRows = True
        Next
        Dim iRow As Integer = tbl.Rows.Count - 1
        JobDialogs.TypeCell(grd, grd.Columns(grd.Name & "_Suu").Index, iRow, sSuu)
        JobDialogs.TypeCell(grd, grd.Columns(grd.Name & "_UnitPrice").Index, iRow, sUnitPrice)
    End Sub

End Module
