Namespace DsPrtOrderTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Tbl_OrderTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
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
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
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
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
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
            tableMapping.DataSetTable = "Tbl_Order"
            tableMapping.ColumnMappings.Add("OrderNo", "OrderNo")
            tableMapping.ColumnMappings.Add("OrderDate", "OrderDate")
            tableMapping.ColumnMappings.Add("Subject", "Subject")
            tableMapping.ColumnMappings.Add("SupplierCD", "SupplierCD")
            tableMapping.ColumnMappings.Add("ContactFor", "ContactFor")
            tableMapping.ColumnMappings.Add("Honorific", "Honorific")
            tableMapping.ColumnMappings.Add("DeliveryDate", "DeliveryDate")
            tableMapping.ColumnMappings.Add("DeliveryPlace", "DeliveryPlace")
            tableMapping.ColumnMappings.Add("PaymentWay", "PaymentWay")
            tableMapping.ColumnMappings.Add("Other", "Other")
            tableMapping.ColumnMappings.Add("StaffCD", "StaffCD")
            tableMapping.ColumnMappings.Add("Note", "Note")
            tableMapping.ColumnMappings.Add("Price", "Price")
            tableMapping.ColumnMappings.Add("Tax", "Tax")
            tableMapping.ColumnMappings.Add("TotalPrice", "TotalPrice")
            tableMapping.ColumnMappings.Add("EstimateNo", "EstimateNo")
            tableMapping.ColumnMappings.Add("TaxRate", "TaxRate")
            tableMapping.ColumnMappings.Add("RegDate", "RegDate")
            tableMapping.ColumnMappings.Add("RegMachine", "RegMachine")
            tableMapping.ColumnMappings.Add("ChgDate", "ChgDate")
            tableMapping.ColumnMappings.Add("ChgMachine", "ChgMachine")
            tableMapping.ColumnMappings.Add("DelDate", "DelDate")
            tableMapping.ColumnMappings.Add("DelMachine", "DelMachine")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Tbl_Order] WHERE (([OrderNo] = @Original_OrderNo) AND ([OrderDate] ="& _ 
                " @Original_OrderDate) AND ([Subject] = @Original_Subject) AND ([SupplierCD] = @O"& _ 
                "riginal_SupplierCD) AND ([ContactFor] = @Original_ContactFor) AND ([Honorific] ="& _ 
                " @Original_Honorific) AND ([DeliveryDate] = @Original_DeliveryDate) AND ([Deliv"& _ 
                "eryPlace] = @Original_DeliveryPlace) AND ([PaymentWay] = @Original_PaymentWay) A"& _ 
                "ND ([Other] = @Original_Other) AND ([StaffCD] = @Original_StaffCD) AND ([Note] = "& _ 
                "@Original_Note) AND ([Price] = @Original_Price) AND ([Tax] = @Original_Tax) AND "& _ 
                "([TotalPrice] = @Original_TotalPrice) AND ([EstimateNo] = @Original_EstimateNo) "& _ 
                "AND ([TaxRate] = @Original_TaxRate) AND ([RegDate] = @Original_RegDate) AND ([Re"& _ 
                "gMachine] = @Original_RegMachine) AND ((@IsNull_ChgDate = 1 AND [ChgDate] IS NUL"& _ 
                "L) OR ([ChgDate] = @Original_ChgDate)) AND ((@IsNull_ChgMachine = 1 AND [ChgMach"& _ 
                "ine] IS NULL) OR ([ChgMachine] = @Original_ChgMachine)) AND ((@IsNull_DelDate = "& _ 
                "1 AND [DelDate] IS NULL) OR ([DelDate] = @Original_DelDate)) AND ((@IsNull_DelMa"& _ 
                "chine = 1 AND [DelMachine] IS NULL) OR ([DelMachine] = @Original_DelMachine)))"& _ 
                ""
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Subject", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Subject", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SupplierCD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SupplierCD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContactFor", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactFor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Honorific", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Honorific", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DeliveryDate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DeliveryDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DeliveryPlace", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DeliveryPlace", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PaymentWay", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PaymentWay", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Other", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Other", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StaffCD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StaffCD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Note", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Note", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Price", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Price", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tax", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tax", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalPrice", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalPrice", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EstimateNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstimateNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TaxRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RegDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RegMachine", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegMachine", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ChgDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChgDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ChgDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChgDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ChgMachine", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChgMachine", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ChgMachine", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChgMachine", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DelDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DelDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DelDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DelDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DelMachine", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DelMachine", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DelMachine", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DelMachine", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Tbl_Order] ([OrderNo], [OrderDate], [Subject], [SupplierCD], [Contac"& _ 
                "tFor], [Honorific], [DeliveryDate], [DeliveryPlace], [PaymentWay], [Other], [Sta"& _ 
                "ffCD], [Note], [Price], [Tax], [TotalPrice], [EstimateNo], [TaxRate], [RegDate],"& _ 
                " [RegMachine], [ChgDate], [ChgMachine], [DelDate], [DelMachine]) VALUES (@OrderN"& _ 
                "o, @OrderDate, @Subject, @SupplierCD, @ContactFor, @Honorific, @DeliveryDate, @D"& _ 
                "eliveryPlace, @PaymentWay, @Other, @StaffCD, @Note, @Price, @Tax, @TotalPrice, @"& _ 
                "EstimateNo, @TaxRate, @RegDate, @RegMachine, @ChgDate, @ChgMachine, @DelDate, @D"& _ 
                "elMachine);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT OrderNo, OrderDate, Subject, SupplierCD, ContactFor,"& _ 
                " Honorific, DeliveryDate, DeliveryPlace, PaymentWay, Other, StaffCD, Note, Price"& _ 
                ", Tax, TotalPrice, EstimateNo, TaxRate, RegDate, RegMachine, ChgDate, ChgMachine"& _ 
                ", DelDate, DelMachine FROM Tbl_Order WHERE (OrderNo = @OrderNo)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Subject", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Subject", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SupplierCD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SupplierCD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactFor", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactFor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Honorific", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Honorific", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DeliveryDate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DeliveryDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DeliveryPlace", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DeliveryPlace", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PaymentWay", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PaymentWay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Other", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Other", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StaffCD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StaffCD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Note", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Note", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Price", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Price", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tax", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalPrice", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EstimateNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstimateNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RegDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RegMachine", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegMachine", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ChgDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChgDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ChgMachine", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChgMachine", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DelDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DelDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DelMachine", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DelMachine", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Tbl_Order] SET [OrderNo] = @OrderNo, [OrderDate] = @OrderDate, [Subject] "& _ 
                "= @Subject, [SupplierCD] = @SupplierCD, [ContactFor] = @ContactFor, [Honorific] "& _ 
                "= @Honorific, [DeliveryDate] = @DeliveryDate, [DeliveryPlace] = @DeliveryPlace, "& _ 
                "[PaymentWay] = @PaymentWay, [Other] = @Other, [StaffCD] = @StaffCD, [Note] = @No"& _ 
                "te, [Price] = @Price, [Tax] = @Tax, [TotalPrice] = @TotalPrice, [EstimateNo] = @"& _ 
                "EstimateNo, [TaxRate] = @TaxRate, [RegDate] = @RegDate, [RegMachine] = @RegMachi"& _ 
                "ne, [ChgDate] = @ChgDate, [ChgMachine] = @ChgMachine, [DelDate] = @DelDate, [Del"& _ 
                "Machine] = @DelMachine WHERE (([OrderNo] = @Original_OrderNo) AND ([OrderDate] ="& _ 
                " @Original_OrderDate) AND ([Subject] = @Original_Subject) AND ([SupplierCD] = @O"& _ 
                "riginal_SupplierCD) AND ([ContactFor] = @Original_ContactFor) AND ([Honorific] ="& _ 
                " @Original_Honorific) AND ([DeliveryDate] = @Original_DeliveryDate) AND ([Deliv"& _ 
                "eryPlace] = @Original_DeliveryPlace) AND ([PaymentWay] = @Original_PaymentWay) A"& _ 
                "ND ([Other] = @Original_Other) AND ([StaffCD] = @Original_StaffCD) AND ([Note] = "& _ 
                "@Original_Note) AND ([Price] = @Original_Price) AND ([Tax] = @Original_Tax) AND "& _ 
                "([TotalPrice] = @Original_TotalPrice) AND ([EstimateNo] = @Original_EstimateNo) "& _ 
                "AND ([TaxRate] = @Original_TaxRate) AND ([RegDate] = @Original_RegDate) AND ([Re"& _ 
                "gMachine] = @Original_RegMachine) AND ((@IsNull_ChgDate = 1 AND [ChgDate] IS NUL"& _ 
                "L) OR ([ChgDate] = @Original_ChgDate)) AND ((@IsNull_ChgMachine = 1 AND [ChgMach"& _ 
                "ine] IS NULL) OR ([ChgMachine] = @Original_ChgMachine)) AND ((@IsNull_DelDate = "& _ 
                "1 AND [DelDate] IS NULL) OR ([DelDate] = @Original_DelDate)) AND ((@IsNull_DelMa"& _ 
                "chine = 1 AND [DelMachine] IS NULL) OR ([DelMachine] = @Original_DelMachine)));"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT OrderNo, OrderDate, Subject, SupplierCD, ContactFor, Honorific, D"& _ 
                "eliveryDate, DeliveryPlace, PaymentWay, Other, StaffCD, Note, Price, Tax, TotalP"& _ 
                "rice, EstimateNo, TaxRate, RegDate, RegMachine, ChgDate, ChgMachine, DelDate, De"& _ 
                "lMachine FROM Tbl_Order WHERE (OrderNo = @OrderNo)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Subject", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Subject", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SupplierCD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SupplierCD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactFor", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactFor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Honorific", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Honorific", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DeliveryDate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DeliveryDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DeliveryPlace", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DeliveryPlace", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PaymentWay", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PaymentWay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Other", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Other", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StaffCD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StaffCD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Note", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Note", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Price", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Price", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tax", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalPrice", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EstimateNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstimateNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RegDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RegMachine", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegMachine", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ChgDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChgDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ChgMachine", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChgMachine", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DelDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DelDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DelMachine", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DelMachine", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_OrderDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Subject", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Subject", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_SupplierCD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "SupplierCD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContactFor", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactFor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Honorific", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Honorific", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DeliveryDate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DeliveryDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DeliveryPlace", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DeliveryPlace", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PaymentWay", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PaymentWay", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Other", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Other", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StaffCD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StaffCD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Note", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Note", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Price", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Price", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tax", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tax", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalPrice", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalPrice", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EstimateNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstimateNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TaxRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RegDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RegMachine", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegMachine", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ChgDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChgDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ChgDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChgDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ChgMachine", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChgMachine", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ChgMachine", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChgMachine", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DelDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DelDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DelDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DelDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DelMachine", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DelMachine", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DelMachine", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DelMachine", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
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
            Me._commandCollection(0).CommandText = "SELECT            OrderNo, OrderDate, Subject, SupplierCD, ContactFor, Honorific,"& _ 
                " DeliveryDate, DeliveryPlace, PaymentWay, Other, StaffCD, Note, Price, Tax, Tota"& _ 
                "lPrice, EstimateNo, TaxRate, RegDate, RegMachine, ChgDate, ChgMachine, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   "& _ 
                "                     DelDate, DelMachine"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM              Tbl_Order"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHE"& _ 
                "RE             (OrderNo = @OrderNo) AND (DelDate IS NULL)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@OrderNo", Global.System.Data.SqlDbType.NVarChar, 7, Global.System.Data.ParameterDirection.Input, 0, 0, "OrderNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillByOrderNo(ByVal dataTable As DsPrtOrder.Tbl_OrderDataTable, ByVal OrderNo As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (OrderNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OrderNo")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(OrderNo,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsPrtOrder.Tbl_OrderDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsPrtOrder) As Integer
            Return Me.Adapter.Update(dataSet, "Tbl_Order")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_OrderNo As String, ByVal Original_OrderDate As Date, ByVal Original_Subject As String, ByVal Original_SupplierCD As Integer, ByVal Original_ContactFor As String, ByVal Original_Honorific As String, ByVal Original_DeliveryDate As String, ByVal Original_DeliveryPlace As String, ByVal Original_PaymentWay As String, ByVal Original_Other As String, ByVal Original_StaffCD As Integer, ByVal Original_Note As String, ByVal Original_Price As Decimal, ByVal Original_Tax As Decimal, ByVal Original_TotalPrice As Decimal, ByVal Original_EstimateNo As String, ByVal Original_TaxRate As Double, ByVal Original_RegDate As Date, ByVal Original_RegMachine As String, ByVal Original_ChgDate As Global.System.Nullable(Of Date), ByVal Original_ChgMachine As String, ByVal Original_DelDate As Global.System.Nullable(Of Date), ByVal Original_DelMachine As String) As Integer
            If (Original_OrderNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OrderNo")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_OrderNo,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_OrderDate,Date)
            If (Original_Subject Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Subject")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Subject,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_SupplierCD,Integer)
            If (Original_ContactFor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContactFor")
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_ContactFor,String)
            End If
            If (Original_Honorific Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Honorific")
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Honorific,String)
            End If
            If (Original_DeliveryDate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DeliveryDate")
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_DeliveryDate,String)
            End If
            If (Original_DeliveryPlace Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DeliveryPlace")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_DeliveryPlace,String)
            End If
            If (Original_PaymentWay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PaymentWay")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_PaymentWay,String)
            End If
            If (Original_Other Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Other")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Other,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_StaffCD,Integer)
            If (Original_Note Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Note")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Note,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Price,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Tax,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_TotalPrice,Decimal)
            If (Original_EstimateNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EstimateNo")
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_EstimateNo,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_TaxRate,Double)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_RegDate,Date)
            If (Original_RegMachine Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RegMachine")
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_RegMachine,String)
            End If
            If (Original_ChgDate.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_ChgDate.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Original_ChgMachine Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_ChgMachine,String)
            End If
            If (Original_DelDate.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_DelDate.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Original_DelMachine Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_DelMachine,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal OrderNo As String, ByVal OrderDate As Date, ByVal Subject As String, ByVal SupplierCD As Integer, ByVal ContactFor As String, ByVal Honorific As String, ByVal DeliveryDate As String, ByVal DeliveryPlace As String, ByVal PaymentWay As String, ByVal Other As String, ByVal StaffCD As Integer, ByVal Note As String, ByVal Price As Decimal, ByVal Tax As Decimal, ByVal TotalPrice As Decimal, ByVal EstimateNo As String, ByVal TaxRate As Double, ByVal RegDate As Date, ByVal RegMachine As String, ByVal ChgDate As Global.System.Nullable(Of Date), ByVal ChgMachine As String, ByVal DelDate As Global.System.Nullable(Of Date), ByVal DelMachine As String) As Integer
            If (OrderNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OrderNo")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(OrderNo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(OrderDate,Date)
            If (Subject Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Subject")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Subject,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(SupplierCD,Integer)
            If (ContactFor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactFor")
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(ContactFor,String)
            End If
            If (Honorific Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Honorific")
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Honorific,String)
            End If
            If (DeliveryDate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DeliveryDate")
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(DeliveryDate,String)
            End If
            If (DeliveryPlace Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DeliveryPlace")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(DeliveryPlace,String)
            End If
            If (PaymentWay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PaymentWay")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(PaymentWay,String)
            End If
            If (Other Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Other")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Other,String)
            End If
            Me.Adapter.InsertCommand.Parameters(10).Value = CType(StaffCD,Integer)
            If (Note Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Note")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Note,String)
            End If
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Price,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Tax,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(TotalPrice,Decimal)
            If (EstimateNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EstimateNo")
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(EstimateNo,String)
            End If
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(TaxRate,Double)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(RegDate,Date)
            If (RegMachine Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RegMachine")
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(RegMachine,String)
            End If
            If (ChgDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(ChgDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (ChgMachine Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(ChgMachine,String)
            End If
            If (DelDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(DelDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (DelMachine Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(DelMachine,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal OrderNo As String, ByVal OrderDate As Date, ByVal Subject As String, ByVal SupplierCD As Integer, ByVal ContactFor As String, ByVal Honorific As String, ByVal DeliveryDate As String, ByVal DeliveryPlace As String, ByVal PaymentWay As String, ByVal Other As String, ByVal StaffCD As Integer, ByVal Note As String, ByVal Price As Decimal, ByVal Tax As Decimal, ByVal TotalPrice As Decimal, ByVal EstimateNo As String, ByVal TaxRate As Double, ByVal RegDate As Date, ByVal RegMachine As String, ByVal ChgDate As Global.System.Nullable(Of Date), ByVal ChgMachine As String, ByVal DelDate As Global.System.Nullable(Of Date), ByVal DelMachine As String, ByVal Original_OrderNo As String, ByVal Original_OrderDate As Date, ByVal Original_Subject As String, ByVal Original_SupplierCD As Integer, ByVal Original_ContactFor As String, ByVal Original_Honorific As String, ByVal Original_DeliveryDate As String, ByVal Original_DeliveryPlace As String, ByVal Original_PaymentWay As String, ByVal Original_Other As String, ByVal Original_StaffCD As Integer, ByVal Original_Note As String, ByVal Original_Price As Decimal, ByVal Original_Tax As Decimal, ByVal Original_TotalPrice As Decimal, ByVal Original_EstimateNo As String, ByVal Original_TaxRate As Double, ByVal Original_RegDate As Date, ByVal Original_RegMachine As String, ByVal Original_ChgDate As Global.System.Nullable(Of Date), ByVal Original_ChgMachine As String, ByVal Original_DelDate As Global.System.Nullable(Of Date), ByVal Original_DelMachine As String) As Integer
            If (OrderNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("OrderNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(OrderNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(OrderDate,Date)
            If (Subject Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Subject")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Subject,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(SupplierCD,Integer)
            If (ContactFor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ContactFor")
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ContactFor,String)
            End If
            If (Honorific Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Honorific")
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Honorific,String)
            End If
            If (DeliveryDate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DeliveryDate")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(DeliveryDate,String)
            End If
            If (DeliveryPlace Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DeliveryPlace")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(DeliveryPlace,String)
            End If
            If (PaymentWay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PaymentWay")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(PaymentWay,String)
            End If
            If (Other Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Other")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Other,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(StaffCD,Integer)
            If (Note Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Note")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Note,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Price,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Tax,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(TotalPrice,Decimal)
            If (EstimateNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EstimateNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(EstimateNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(TaxRate,Double)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(RegDate,Date)
            If (RegMachine Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RegMachine")
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(RegMachine,String)
            End If
            If (ChgDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(ChgDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (ChgMachine Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(ChgMachine,String)
            End If
            If (DelDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(DelDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (DelMachine Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(DelMachine,String)
            End If
            If (Original_OrderNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_OrderNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_OrderNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_OrderDate,Date)
            If (Original_Subject Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Subject")
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Subject,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_SupplierCD,Integer)
            If (Original_ContactFor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContactFor")
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_ContactFor,String)
            End If
            If (Original_Honorific Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Honorific")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_Honorific,String)
            End If
            If (Original_DeliveryDate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DeliveryDate")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_DeliveryDate,String)
            End If
            If (Original_DeliveryPlace Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DeliveryPlace")
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_DeliveryPlace,String)
            End If
            If (Original_PaymentWay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PaymentWay")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_PaymentWay,String)
            End If
            If (Original_Other Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Other")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_Other,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_StaffCD,Integer)
            If (Original_Note Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Note")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_Note,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Price,Decimal)
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Tax,Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_TotalPrice,Decimal)
            If (Original_EstimateNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EstimateNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_EstimateNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_TaxRate,Double)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_RegDate,Date)
            If (Original_RegMachine Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RegMachine")
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_RegMachine,String)
            End If
            If (Original_ChgDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_ChgDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Original_ChgMachine Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_ChgMachine,String)
            End If
            If (Original_DelDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_DelDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Original_DelMachine Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_DelMachine,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal OrderDate As Date, ByVal Subject As String, ByVal SupplierCD As Integer, ByVal ContactFor As String, ByVal Honorific As String, ByVal DeliveryDate As String, ByVal DeliveryPlace As String, ByVal PaymentWay As String, ByVal Other As String, ByVal StaffCD As Integer, ByVal Note As String, ByVal Price As Decimal, ByVal Tax As Decimal, ByVal TotalPrice As Decimal, ByVal EstimateNo As String, ByVal TaxRate As Double, ByVal RegDate As Date, ByVal RegMachine As String, ByVal ChgDate As Global.System.Nullable(Of Date), ByVal ChgMachine As String, ByVal DelDate As Global.System.Nullable(Of Date), ByVal DelMachine As String, ByVal Original_OrderNo As String, ByVal Original_OrderDate As Date, ByVal Original_Subject As String, ByVal Original_SupplierCD As Integer, ByVal Original_ContactFor As String, ByVal Original_Honorific As String, ByVal Original_DeliveryDate As String, ByVal Original_DeliveryPlace As String, ByVal Original_PaymentWay As String, ByVal Original_Other As String, ByVal Original_StaffCD As Integer, ByVal Original_Note As String, ByVal Original_Price As Decimal, ByVal Original_Tax As Decimal, ByVal Original_TotalPrice As Decimal, ByVal Original_EstimateNo As String, ByVal Original_TaxRate As Double, ByVal Original_RegDate As Date, ByVal Original_RegMachine As String, ByVal Original_ChgDate As Global.System.Nullable(Of Date), ByVal Original_ChgMachine As String, ByVal Original_DelDate As Global.System.Nullable(Of Date), ByVal Original_DelMachine As String) As Integer
            Return Me.Update(Original_OrderNo, OrderDate, Subject, SupplierCD, ContactFor, Honorific, DeliveryDate, DeliveryPlace, PaymentWay, Other, StaffCD, Note, Price, Tax, TotalPrice, EstimateNo, TaxRate, RegDate, RegMachine, ChgDate, ChgMachine, DelDate, DelMachine, Original_OrderNo, Original_OrderDate, Original_Subject, Original_SupplierCD, Original_ContactFor, Original_Honorific, Original_DeliveryDate, Original_DeliveryPlace, Original_PaymentWay, Original_Other, Original_StaffCD, Original_Note, Original_Price, Original_Tax, Original_TotalPrice, Original_EstimateNo, Original_TaxRate, Original_RegDate, Original_RegMachine, Original_ChgDate, Original_ChgMachine, Original_DelDate, Original_DelMachine)
        End Function
    End Class
    
End Namespace
