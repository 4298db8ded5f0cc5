Namespace DsSalesTableAdapters

    Partial Public Class Tbl_SalesTableAdapter

        ''' <summary>
        ''' 取消されていない伝票のうち、CustomerCDが一致するものを取得する
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCustomerCD(ByVal dataTable As DsSales.Tbl_SalesDataTable, ByVal CustomerCD As Integer) As Integer
            ' Rebuilt on every call and kept as the adapter's SelectCommand.
            Dim command As New Global.System.Data.SqlClient.SqlCommand()
            command.Connection = Me.Connection
            ' Only slips with no DelDate for this customer are read, in SalesNo order; FrmCustomer
            ' counts them when checking a deletion.
            command.CommandText = "SELECT SalesNo, SalesDate, Subject, CustomerCD, ContactFor, Honorific, StaffCD, Note, Cost, Price, Tax, TotalPrice, DemandYearMonth, EstimateNo, TotalPrintFlg, TaxRate, RegDate, RegMachine, ChgDate, ChgMachine, DelDate, DelMachine FROM Tbl_Sales WHERE (DelDate IS NULL) AND (CustomerCD = @CustomerCD) ORDER BY SalesNo"
            command.CommandType = Global.System.Data.CommandType.Text
            command.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerCD", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerCD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            command.Parameters(0).Value = CType(CustomerCD,Integer)
            Me.Adapter.SelectCommand = command
            ' With ClearBeforeFill False, the rows are appended to the table instead of replacing
            ' its contents.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The returned value is the number of rows Fill added.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
