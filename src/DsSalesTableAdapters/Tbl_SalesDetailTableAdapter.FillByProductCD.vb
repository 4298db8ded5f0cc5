Namespace DsSalesTableAdapters

    Partial Public Class Tbl_SalesDetailTableAdapter

        ''' <summary>
        ''' 取消されていない伝票のうち、ProductCDが一致するものを取得する
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByProductCD(ByVal dataTable As DsSales.Tbl_SalesDetailDataTable, ByVal ProductCD As Integer) As Integer
            ' A fresh command on every call, left in place as the adapter's SelectCommand.
            Dim command As New Global.System.Data.SqlClient.SqlCommand()
            command.Connection = Me.Connection
            ' Sales detail rows are joined to their slip so that lines of slips with a DelDate are
            ' excluded. SalesNo is taken from the slip, equal by the join. Results are ordered by
            ' slip, then by line number.
            command.CommandText = "SELECT Tbl_Sales.SalesNo, Tbl_SalesDetail.DetailNo, Tbl_SalesDetail.ProductCategoryCD, Tbl_SalesDetail.ProductCD, Tbl_SalesDetail.ProductName, Tbl_SalesDetail.Type, Tbl_SalesDetail.MakerCD, Tbl_SalesDetail.Suu, Tbl_SalesDetail.Unit, Tbl_SalesDetail.UnitCostPrice, Tbl_SalesDetail.CostPrice, Tbl_SalesDetail.UnitPrice, Tbl_SalesDetail.Price, Tbl_SalesDetail.Note, Tbl_SalesDetail.InternalComment, Tbl_SalesDetail.RegDate, Tbl_SalesDetail.RegMachine, Tbl_SalesDetail.ChgDate, Tbl_SalesDetail.ChgMachine FROM Tbl_SalesDetail INNER JOIN Tbl_Sales ON Tbl_SalesDetail.SalesNo = Tbl_Sales.SalesNo WHERE (Tbl_Sales.DelDate IS NULL) AND (Tbl_SalesDetail.ProductCD = @ProductCD) ORDER BY Tbl_Sales.SalesNo, Tbl_SalesDetail.DetailNo"
            command.CommandType = Global.System.Data.CommandType.Text
            command.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ProductCD", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "ProductCD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            command.Parameters(0).Value = CType(ProductCD,Integer)
            Me.Adapter.SelectCommand = command
            ' If ClearBeforeFill is False, the matching rows are added after those the table
            ' already has.
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' Fill opens and then closes a closed connection, but leaves an open one open; it
            ' returns the number of rows added.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
End Namespace
