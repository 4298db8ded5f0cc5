Option Strict Off
Option Explicit On

Namespace DsReceivableListTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ReceivableTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Receivable"
            tableMapping.ColumnMappings.Add("CustomerCD", "CustomerCD")
            tableMapping.ColumnMappings.Add("CustomerName", "CustomerName")
            tableMapping.ColumnMappings.Add("Sum_LastCharge", "Sum_LastCharge")
            tableMapping.ColumnMappings.Add("Sum_ReceiptAmount", "Sum_ReceiptAmount")
            tableMapping.ColumnMappings.Add("Sum_SalesPriceNonTax", "Sum_SalesPriceNonTax")
            tableMapping.ColumnMappings.Add("Sum_Tax", "Sum_Tax")
            tableMapping.ColumnMappings.Add("Sum_SalesPrice", "Sum_SalesPrice")
            tableMapping.ColumnMappings.Add("ReceivablePrice", "ReceivablePrice")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = My.MySettings.Default.DBConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT          ReceivableList.CustomerCD, Mst_Customer.CustomerName, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                      ISNULL(SUM(ReceivableList.LastCharge), 0) AS Sum_LastCharge, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                      ISNULL(SUM(ReceivableList.ReceiptAmount), 0) AS Sum_ReceiptAmount, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                      ISNULL(SUM(ReceivableList.SalesPriceNonTax), 0) AS Sum_SalesPriceNonTax, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                      ISNULL(SUM(ReceivableList.Tax), 0) AS Sum_Tax, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                      ISNULL(SUM(ReceivableList.SalesPrice), 0) AS Sum_SalesPrice, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                      ISNULL(SUM(ReceivableList.LastCharge), 0) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                      - ISNULL(SUM(ReceivableList.ReceiptAmount), 0) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                      + ISNULL(SUM(ReceivableList.SalesPrice), 0) AS ReceivablePrice" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "FROM            (SELECT          CustomerCD, Charge AS LastCharge, NULL " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             AS ReceiptAmount, NULL AS SalesPriceNonTax, NULL " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             AS Tax, NULL AS SalesPrice" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                       FROM             Tbl_Demand" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                       WHERE           (DemandYearMonth = @LastMonth)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                       UNION ALL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                       SELECT          Tbl_Sales.CustomerCD, Tbl_Sales.TotalPrice AS LastCharge, NULL " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             AS ReceiptAmount, NULL AS SalesPriceNonTax, NULL " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             AS Tax, NULL AS SalesPrice" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                       FROM            Tbl_Sales LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                                 (SELECT          CustomerCD, DemandDateTo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                                    FROM             Tbl_Demand AS Tbl_Demand_1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                                    WHERE            (DemandYearMonth = @LastMonth)) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             AS Tbl_Demand_LastMonth_1 ON " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             Tbl_Sales.CustomerCD = Tbl_Demand_LastMonth_1.CustomerCD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                       WHERE           (Tbl_Sales.SalesDate > Tbl_Demand_LastMonth_1.DemandDateTo) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             AND (Tbl_Demand_LastMonth_1.CustomerCD IS NOT NULL) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             (Tbl_Sales.DelDate IS NULL) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             (RIGHT(YEAR(Tbl_Sales.SalesDate), 4) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             + '/' + RIGHT(REPLACE(STR(MONTH(Tbl_Sales.SalesDate)), ' ', " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             '0'), 2) = @LastMonth) OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             (Tbl_Demand_LastMonth_1.CustomerCD IS NULL) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             (Tbl_Sales.DelDate IS NULL) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             (RIGHT(YEAR(Tbl_Sales.SalesDate), 4) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             + '/' + RIGHT(REPLACE(STR(MONTH(Tbl_Sales.SalesDate)), ' ', " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             '0'), 2) = @LastMonth)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                       UNION ALL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                       SELECT          Tbl_Receipt.CustomerCD, - (1 * Tbl_Receipt.Amount) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             AS LastCharge, NULL AS ReceiptAmount, NULL " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             AS SalesPriceNonTax, NULL AS Tax, NULL AS SalesPrice" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                       FROM            Tbl_Receipt LEFT OUTER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                                 (SELECT          CustomerCD, DemandDateTo" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                                    FROM             Tbl_Demand AS Tbl_Demand_2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                                    WHERE            (DemandYearMonth = @LastMonth)) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             AS Tbl_Demand_LastMonth ON " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             Tbl_Receipt.CustomerCD = Tbl_Demand_LastMonth.CustomerCD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                       WHERE           (Tbl_Receipt.ReceiptDate > Tbl_Demand_LastMonth.DemandDateTo) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             AND (Tbl_Demand_LastMonth.CustomerCD IS NOT NULL) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             (Tbl_Receipt.DelDate IS NULL) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             (RIGHT(YEAR(Tbl_Receipt.ReceiptDate), 4) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             + '/' + RIGHT(REPLACE(STR(MONTH(Tbl_Receipt.ReceiptDate)), ' ', " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             '0'), 2) = @LastMonth) OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             (Tbl_Demand_LastMonth.CustomerCD IS NULL) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             (Tbl_Receipt.DelDate IS NULL) AND " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             (RIGHT(YEAR(Tbl_Receipt.ReceiptDate), 4) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             + '/' + RIGHT(REPLACE(STR(MONTH(Tbl_Receipt.ReceiptDate)), ' ', " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             '0'), 2) = @LastMonth)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                       UNION ALL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                       SELECT          CustomerCD, NULL AS LastCharge, NULL AS ReceiptAmount, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             Price AS SalesPriceNonTax, Tax, TotalPrice AS SalesPrice" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                       FROM            Tbl_Sales AS Tbl_Sales_1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                       WHERE           (RIGHT(YEAR(SalesDate), 4) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             + '/' + RIGHT(REPLACE(STR(MONTH(SalesDate)), ' ', '0'), 2) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             = @ThisMonth) AND (DelDate IS NULL)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                       UNION ALL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                       SELECT          CustomerCD, NULL AS LastCharge, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             Amount AS ReceiptAmount, NULL AS SalesPriceNonTax, NULL " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             AS Tax, NULL AS SalesPrice" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                       FROM            Tbl_Receipt AS Tbl_Receipt_1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                       WHERE           (DelDate IS NULL) AND (RIGHT(YEAR(ReceiptDate), 4) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             + '/' + RIGHT(REPLACE(STR(MONTH(ReceiptDate)), ' ', '0'), 2) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                                             = @ThisMonth)) AS ReceivableList INNER JOIN" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                      Mst_Customer ON " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                      ReceivableList.CustomerCD = Mst_Customer.CustomerCD" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "GROUP BY     ReceivableList.CustomerCD, Mst_Customer.CustomerName, " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                      Mst_Customer.CustomerNameKana" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "HAVING        (ISNULL(SUM(ReceivableList.LastCharge), 0) <> 0) OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                      (ISNULL(SUM(ReceivableList.ReceiptAmount), 0) <> 0) OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                      (ISNULL(SUM(ReceivableList.SalesPriceNonTax), 0) <> 0) OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                      (ISNULL(SUM(ReceivableList.Tax), 0) <> 0) OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                      (ISNULL(SUM(ReceivableList.SalesPrice), 0) <> 0) OR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                      (ISNULL(SUM(ReceivableList.LastCharge), 0) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                      - ISNULL(SUM(ReceivableList.ReceiptAmount), 0) " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "                      + ISNULL(SUM(ReceivableList.SalesPrice), 0) <> 0)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _ 
                "ORDER BY     Mst_Customer.CustomerNameKana"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@LastMonth", Global.System.Data.SqlDbType.NVarChar, 7, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ThisMonth", Global.System.Data.SqlDbType.VarChar, 1024, Global.System.Data.ParameterDirection.Input, 0, 0, "", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsReceivableList.ReceivableDataTable, ByVal LastMonth As String, ByVal ThisMonth As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (LastMonth Is Nothing) Then
                Throw New Global.System.ArgumentNullException("LastMonth")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(LastMonth,String)
            End If
            If (ThisMonth Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ThisMonth")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(ThisMonth,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
    End Class
End Namespace
