Namespace DsEstimateTableAdapters

    Partial Public Class Tbl_EstimateTableAdapter

        ''' <summary>
        ''' 取消されていない伝票のうち、CustomerCDが一致するものを取得する
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByCustomerCD(ByVal dataTable As DsEstimate.Tbl_EstimateDataTable, ByVal CustomerCD As Integer) As Integer
            ' A new command is built on each call and stays the adapter's SelectCommand
            ' afterwards.
            Dim command As New Global.System.Data.SqlClient.SqlCommand()
            command.Connection = Me.Connection
            ' Only estimate headers with no DelDate for this customer are read, ordered by
            ' EstimateNo; FrmCustomer's delete check looks only at whether any row comes back.
            command.CommandText = "SELECT EstimateNo, EstimateDate, Subject, CustomerCD, ContactFor, Honorific, StaffCD, DeliveryDate, DeliveryPlace, PaymentWay, EffectiveDate, Note, Cost, Price, Tax, TotalPrice, TotalPrintFlg, TaxRate, RegDate, RegMachine, ChgDate, ChgMachine, DelDate, DelMachine FROM Tbl_Estimate WHERE (DelDate IS NULL) AND (CustomerCD = @CustomerCD) ORDER BY EstimateNo"
            command.CommandType = Global.System.Data.CommandType.Text
            command.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerCD", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerCD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            command.Parameters(0).Value = CType(CustomerCD,Integer)
            Me.Adapter.SelectCommand = command
            ' If ClearBeforeFill is False, the rows are appended to those already in the table.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The count returned is the number of rows Fill added.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
