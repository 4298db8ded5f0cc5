Namespace DsEstimateTableAdapters

    Partial Public Class Tbl_EstimateDetailTableAdapter

        ''' <summary>
        ''' 取消されていない伝票のうち、ProductCDが一致するものを取得する
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByProductCD(ByVal dataTable As DsEstimate.Tbl_EstimateDetailDataTable, ByVal ProductCD As Integer) As Integer
            ' A new command is built on every call, and it remains the adapter's SelectCommand
            ' after the call returns.
            Dim command As New Global.System.Data.SqlClient.SqlCommand()
            command.Connection = Me.Connection
            ' Detail rows are joined to their header so that rows whose estimate has a DelDate are
            ' left out. EstimateNo is read from the header, which the join makes equal to the
            ' detail's own value. Rows come back ordered by estimate, then by detail number.
            command.CommandText = "SELECT Tbl_Estimate.EstimateNo, Tbl_EstimateDetail.DetailNo, Tbl_EstimateDetail.ProductCategoryCD, Tbl_EstimateDetail.ProductCD, Tbl_EstimateDetail.ProductName, Tbl_EstimateDetail.Type, Tbl_EstimateDetail.MakerCD, Tbl_EstimateDetail.Suu, Tbl_EstimateDetail.Unit, Tbl_EstimateDetail.UnitCostPrice, Tbl_EstimateDetail.CostPrice, Tbl_EstimateDetail.UnitPrice, Tbl_EstimateDetail.Price, Tbl_EstimateDetail.StandardPrice, Tbl_EstimateDetail.Note, Tbl_EstimateDetail.InternalComment, Tbl_EstimateDetail.OrderFlg, Tbl_EstimateDetail.OrderDate, Tbl_EstimateDetail.RegDate, Tbl_EstimateDetail.RegMachine, Tbl_EstimateDetail.ChgDate, Tbl_EstimateDetail.ChgMachine FROM Tbl_EstimateDetail INNER JOIN Tbl_Estimate ON Tbl_EstimateDetail.EstimateNo = Tbl_Estimate.EstimateNo WHERE (Tbl_Estimate.DelDate IS NULL) AND (Tbl_EstimateDetail.ProductCD = @ProductCD) ORDER BY Tbl_Estimate.EstimateNo, Tbl_EstimateDetail.DetailNo"
            command.CommandType = Global.System.Data.CommandType.Text
            command.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductCD", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductCD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            command.Parameters(0).Value = CType(ProductCD,Integer)
            Me.Adapter.SelectCommand = command
            ' When ClearBeforeFill is False, the rows found are appended to whatever the table
            ' already holds.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Fill opens a closed connection and closes it again afterwards, but leaves an already
            ' open one, such as the transactor's, open. The value returned is the number of rows
            ' added.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
