Namespace DsEstimateTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Tbl_EstimateTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Loads, inserts, updates and deletes Tbl_Estimate rows. Deletes and updates only touch a
        ''' row whose values all still equal those last read, and both loads skip rows that have a
        ''' DelDate.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' The single connection that all five commands share. It stays Nothing until the
        ''' Connection getter first runs and builds it from the DBConnectionString setting, unless a
        ''' caller assigns one through the Connection setter first. That setter also copies each new
        ''' value into the three change commands and the two load commands. As a result, this field
        ''' and every command's Connection refer to the same object, and one open or close affects
        ''' all of them.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Holds the transaction last assigned through the Transaction property, or Nothing. Only
        ''' the Transaction setter writes this field, and it copies the value into both load
        ''' commands and all three change commands in the same step. The getter only returns this
        ''' field. It does not look at the commands, so it cannot show a transaction that other code
        ''' has set directly on one of them.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        ''' <summary>
        ''' Index 0 loads by EstimateNo and index 1 loads by StaffCD. Both are built on first use.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' This is set to True in the constructor, so every load starts by emptying the target
        ''' table.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        ''' <summary>
        ''' The constructor builds no connection, adapter or command. The Connection, Adapter and
        ''' CommandCollection getters each build their object the first time it is read. Creating
        ''' this component therefore does no database work and does not read the connection string,
        ''' so an instance can be created even before the setting holds a usable value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' The Component base constructor runs before ClearBeforeFill is set. No member of this
            ' class needs anything from it, so the order only reflects how Visual Basic
            ' constructors chain.
            MyBase.New
            ' Loads replace the table's rows by default. A caller that wants to add to the loaded
            ' rows sets this to False.
            Me.ClearBeforeFill = true
        End Sub
        
        ''' <summary>
        ''' Protected Friend gives code in the same assembly, and any derived adapter, direct access
        ''' to the SqlDataAdapter, for example to change its commands or settings. Every member of
        ''' this class reads the adapter through this getter and never through the field. That is
        ''' what makes the build on first use dependable: no path can reach a command before
        ''' InitAdapter has run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' The adapter and its three change commands are built on first use. Every method
                ' reads through this property, so they always exist by the time a command runs.
                If (Me._adapter Is Nothing) Then
                    ' InitAdapter reads Me.Connection once for each change command. On a new
                    ' instance with no connection assigned, this single call can therefore also
                    ' build the connection from the settings.
                    Me.InitAdapter
                End If
                ' After the first call this returns the same SqlDataAdapter on every read. Its
                ' SelectCommand and all its parameter values carry over from one call to the next,
                ' so each method must set every value it relies on before it runs a command.
                Return Me._adapter
            End Get
        End Property
        
        ''' <summary>
        ''' Friend limits this property to code in the same assembly. Giving several adapters the
        ''' same SqlConnection object lets them run on one open connection, and that is also what
        ''' allows them to share one Transaction.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' Without a connection set from outside, one is built from the DBConnectionString
                ' setting on first use. It is not opened here.
                If (Me._connection Is Nothing) Then
                    ' InitConnection only creates the SqlConnection and assigns its string, so
                    ' this first read does not contact the server. SqlClient checks the syntax of
                    ' the string when it is assigned and throws there if the string is malformed.
                    ' Network or login problems appear only later, when a command opens the
                    ' connection.
                    Me.InitConnection
                End If
                ' The same object is returned on every read until the setter replaces it. Code
                ' that caches it keeps working with the old connection after a replacement.
                Return Me._connection
            End Get
            Set
                ' The field is stored before Me.Adapter is read below. Reading Adapter can run
                ' InitAdapter, which reads Me.Connection. With the field still empty, that getter
                ' would build a connection from the settings string only for it to be replaced a
                ' few lines later.
                Me._connection = value
                ' InitAdapter creates all three change commands, so these Nothing tests only skip
                ' a command that other code has removed through the Adapter property.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    ' Each change command holds its own reference to the connection. Updating the
                    ' field alone would leave Insert, Update and Delete running on the old
                    ' connection while the loads used the new one.
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    ' The delete command is re-pointed the same way. Both the row-based Update
                    ' overloads and the Delete method use this one command object.
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    ' The update command is re-pointed last among the change commands. The order
                    ' among these three does not matter, because none of them runs while the
                    ' setter is in progress.
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                ' CommandCollection holds the two load commands. Reading it builds them first, so
                ' they pick up the new connection too. The adapter's SelectCommand is always one
                ' of these two, so it is covered here.
                Do While (i < Me.CommandCollection.Length)
                    ' InitCommandCollection fills both slots, so this test only matters if a
                    ' derived adapter has cleared a slot through CommandCollection.
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        ' This points the load command at the new connection. A load that runs
                        ' afterward opens and closes the new connection instead of the old one.
                        ' The adapter's SelectCommand is one of these two objects, so it follows
                        ' without a separate assignment.
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        ''' <summary>
        ''' Friend, like Connection, so only code in the same assembly can enlist this adapter in a
        ''' transaction. The value is pushed into all five commands at the moment of assignment. A
        ''' command created later by other code would not receive it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                ' Only the value last assigned here is returned. The getter does not check whether
                ' the transaction is still active or has already been committed or rolled back.
                Return Me._transaction
            End Get
            Set
                ' A command run on a connection that has an open local transaction must carry that
                ' transaction, or SqlClient refuses to run it. The transaction must also belong to
                ' the connection these commands use, so set Connection first. Setting Nothing
                ' removes the transaction from every command.
                Me._transaction = value
                Dim i As Integer = 0
                ' The two load commands receive the transaction first. Reading CommandCollection
                ' builds them if needed, so a transaction set before any load has run still
                ' reaches FillByEstimateNo and FillByStaffCD.
                Do While (i < Me.CommandCollection.Length)
                    ' Unlike the Connection setter, this loop has no Nothing test. It depends on
                    ' both slots having been filled by InitCommandCollection.
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Reading Adapter builds the adapter and its insert, update and delete commands if
                ' needed, so the transaction reaches them even before any load has run.
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    ' The adapter runs these same command objects when Update(DataTable) and the
                    ' other row-based overloads execute. The Delete method runs the delete command
                    ' directly. Both paths therefore run inside the transaction.
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    ' The Insert method also runs this command directly, so the transaction covers
                    ' both the row path and the Insert method.
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    ' The Update overloads that take column values run this same command, so they
                    ' join the transaction as well.
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        ''' <summary>
        ''' Protected, so a derived adapter can reach the two load commands by index: 0 for the
        ''' EstimateNo query and 1 for the StaffCD query. The array is built once and then reused.
        ''' Its elements are the same objects that the Fill methods place into the adapter's
        ''' SelectCommand, so a change made to them here also changes the next load.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                ' The array stays Nothing until it is first read. The Connection and Transaction
                ' setters loop over it, so they build it as a side effect even when no load has
                ' run yet.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        ''' <summary>
        ''' Public, so a form or other caller can turn off clearing. One value governs both
        ''' FillByEstimateNo and FillByStaffCD, and it stays in effect until it is set again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                ' Only the constructor and this setter write the field, so its value is True or
                ' whatever a caller set most recently.
                Me._clearBeforeFill = value
            End Set
        End Property
        
        ''' <summary>
        ''' Called only from the Adapter getter, while the field is still Nothing. It builds the
        ''' table mapping and the delete, insert and update commands, but no select command.
        ''' FillByEstimateNo and FillByStaffCD each put their own load command into SelectCommand
        ''' when they run.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            ' A new SqlDataAdapter starts with no commands and no mappings. Its default settings
            ' are kept. Among them, it accepts the changes on each row it writes successfully, so
            ' a row written by Update returns to Unchanged and is not sent again by the next
            ' Update.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            ' One mapping covers the whole table. It must be in TableMappings before any Fill or
            ' Update runs. The Adapter getter ensures this by running this method before it
            ' returns the adapter.
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            ' "Table" is the name the adapter gives the first result set of a query. This mapping
            ' sends those rows into the Tbl_Estimate DataTable, with each column under the same
            ' name.
            tableMapping.SourceTable = "Table"
            ' The target is the Tbl_Estimate DataTable that both loads and every row-based Update
            ' overload work with.
            tableMapping.DataSetTable = "Tbl_Estimate"
            ' Each source column maps to the DataTable column of the same name. Twenty-four
            ' mappings follow, one for each column that both load queries select, in the same
            ' order as those SELECT lists.
            tableMapping.ColumnMappings.Add("EstimateNo", "EstimateNo")
            tableMapping.ColumnMappings.Add("EstimateDate", "EstimateDate")
            tableMapping.ColumnMappings.Add("Subject", "Subject")
            tableMapping.ColumnMappings.Add("CustomerCD", "CustomerCD")
            tableMapping.ColumnMappings.Add("ContactFor", "ContactFor")
            tableMapping.ColumnMappings.Add("Honorific", "Honorific")
            tableMapping.ColumnMappings.Add("StaffCD", "StaffCD")
            tableMapping.ColumnMappings.Add("DeliveryDate", "DeliveryDate")
            tableMapping.ColumnMappings.Add("DeliveryPlace", "DeliveryPlace")
            tableMapping.ColumnMappings.Add("PaymentWay", "PaymentWay")
            tableMapping.ColumnMappings.Add("EffectiveDate", "EffectiveDate")
            tableMapping.ColumnMappings.Add("Note", "Note")
            tableMapping.ColumnMappings.Add("Cost", "Cost")
            tableMapping.ColumnMappings.Add("Price", "Price")
            tableMapping.ColumnMappings.Add("Tax", "Tax")
            tableMapping.ColumnMappings.Add("TotalPrice", "TotalPrice")
            tableMapping.ColumnMappings.Add("TotalPrintFlg", "TotalPrintFlg")
            tableMapping.ColumnMappings.Add("TaxRate", "TaxRate")
            tableMapping.ColumnMappings.Add("RegDate", "RegDate")
            tableMapping.ColumnMappings.Add("RegMachine", "RegMachine")
            tableMapping.ColumnMappings.Add("ChgDate", "ChgDate")
            tableMapping.ColumnMappings.Add("ChgMachine", "ChgMachine")
            tableMapping.ColumnMappings.Add("DelDate", "DelDate")
            tableMapping.ColumnMappings.Add("DelMachine", "DelMachine")
            ' The mapping takes effect only once it has been added to the adapter's collection,
            ' which happens here before any command is built.
            Me._adapter.TableMappings.Add(tableMapping)
            ' The Delete method fills these parameters by index, so their order must stay in step
            ' with the indexes it uses, 0 to 27.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' Reading Me.Connection here builds the connection if none has been set. The three
            ' change commands and the two load commands therefore end up on the same object.
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Every one of the 24 columns must still equal the value read earlier, so a row
            ' changed by anyone since the read is left alone and the command affects 0 rows. The
            ' twenty columns compared with plain = can never match a stored NULL.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Tbl_Estimate] WHERE (([EstimateNo] = @Original_EstimateNo) AND ([Est"& _ 
                "imateDate] = @Original_EstimateDate) AND ([Subject] = @Original_Subject) AND (["& _ 
                "CustomerCD] = @Original_CustomerCD) AND ([ContactFor] = @Original_ContactFor) AN"& _ 
                "D ([Honorific] = @Original_Honorific) AND ([StaffCD] = @Original_StaffCD) AND (["& _ 
                "DeliveryDate] = @Original_DeliveryDate) AND ([DeliveryPlace] = @Original_Deliver"& _ 
                "yPlace) AND ([PaymentWay] = @Original_PaymentWay) AND ([EffectiveDate] = @Origin"& _ 
                "al_EffectiveDate) AND ([Note] = @Original_Note) AND ([Cost] = @Original_Cost) AN"& _ 
                "D ([Price] = @Original_Price) AND ([Tax] = @Original_Tax) AND ([TotalPrice] = @O"& _ 
                "riginal_TotalPrice) AND ([TotalPrintFlg] = @Original_TotalPrintFlg) AND ([TaxRat"& _ 
                "e] = @Original_TaxRate) AND ([RegDate] = @Original_RegDate) AND ([RegMachine] = "& _ 
                "@Original_RegMachine) AND ((@IsNull_ChgDate = 1 AND [ChgDate] IS NULL) OR ([ChgD"& _ 
                "ate] = @Original_ChgDate)) AND ((@IsNull_ChgMachine = 1 AND [ChgMachine] IS NULL"& _ 
                ") OR ([ChgMachine] = @Original_ChgMachine)) AND ((@IsNull_DelDate = 1 AND [DelDa"& _ 
                "te] IS NULL) OR ([DelDate] = @Original_DelDate)) AND ((@IsNull_DelMachine = 1 AN"& _ 
                "D [DelMachine] IS NULL) OR ([DelMachine] = @Original_DelMachine)))"
            ' Text means the string above is sent as SQL, not as the name of a stored procedure.
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' SourceVersion Original makes the adapter fill the WHERE clause from the values as
            ' loaded, not as edited. That is what lets a change made by someone else since the
            ' load be detected.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EstimateNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstimateNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Size 0 lets SqlClient take the length from each value, so unlike the 8-character
            ' EstimateNo load parameter, nothing here is cut short. The same holds for every
            ' parameter of the three change commands.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EstimateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstimateDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Subject", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Subject", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' CustomerCD is compared as Int, so the original code passed in must equal the stored
            ' code exactly.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomerCD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerCD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContactFor", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactFor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Honorific", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Honorific", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' StaffCD is an Int as well. It is also the value FillByStaffCD filters on, so the
            ' original passed here is normally the staff code the row was loaded under.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StaffCD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StaffCD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' DeliveryDate and EffectiveDate are NVarChar, so they are stored and compared as
            ' text, unlike the DateTime columns EstimateDate and RegDate.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DeliveryDate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DeliveryDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The text columns compare with the server's collation rules. Whether case or trailing
            ' spaces count is decided there, not in this class.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DeliveryPlace", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DeliveryPlace", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PaymentWay", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PaymentWay", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EffectiveDate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EffectiveDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Note", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Note", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Money values are compared exactly, so a Decimal that differs from the stored amount
            ' in the fourth decimal place does not match.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cost", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cost", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Price", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Price", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tax", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tax", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalPrice", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalPrice", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' TotalPrintFlg is a Bit. A Boolean True is sent as 1 and matches a stored 1, and
            ' False matches a stored 0.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalPrintFlg", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalPrintFlg", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' TaxRate is Float and compared with =, so the Double passed in must equal the stored
            ' value exactly. A value carried over from the loaded row matches, but one
            ' recalculated in another way may not.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TaxRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RegDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' RegMachine is the last of the twenty columns that are compared directly, without an
            ' IsNull flag.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RegMachine", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegMachine", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' SourceColumnNullMapping is true here, so when the adapter runs this command from a
            ' DataRow it sets the flag itself: 1 when the original value is DBNull and 0
            ' otherwise. Only ChgDate, ChgMachine, DelDate and DelMachine have such a flag.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ChgDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChgDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Each IsNull flag is followed by the value it guards. Both take their value from the
            ' original version of the same source column, so the flag and the value always
            ' describe the same stored state.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ChgDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChgDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ChgMachine", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChgMachine", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ChgMachine", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChgMachine", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DelDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DelDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DelDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DelDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DelMachine", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DelMachine", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' This is index 27, the last of the 28 delete parameters: 24 columns plus 4 IsNull
            ' flags.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DelMachine", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DelMachine", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The Insert method fills these 24 parameters by index in column order.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' The insert command shares the connection that the delete command and the loads use,
            ' taken again from Me.Connection.
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The SELECT after the INSERT reads the new row back by its number. When the adapter
            ' runs this command for a DataRow, that row is refreshed with the values as stored.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Tbl_Estimate] ([EstimateNo], [EstimateDate], [Subject], [CustomerCD]"& _ 
                ", [ContactFor], [Honorific], [StaffCD], [DeliveryDate], [DeliveryPlace], [Paymen"& _ 
                "tWay], [EffectiveDate], [Note], [Cost], [Price], [Tax], [TotalPrice], [TotalPrin"& _ 
                "tFlg], [TaxRate], [RegDate], [RegMachine], [ChgDate], [ChgMachine], [DelDate], ["& _ 
                "DelMachine]) VALUES (@EstimateNo, @EstimateDate, @Subject, @CustomerCD, @Contact"& _ 
                "For, @Honorific, @StaffCD, @DeliveryDate, @DeliveryPlace, @PaymentWay, @Effectiv"& _ 
                "eDate, @Note, @Cost, @Price, @Tax, @TotalPrice, @TotalPrintFlg, @TaxRate, @RegDa"& _ 
                "te, @RegMachine, @ChgDate, @ChgMachine, @DelDate, @DelMachine);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"S"& _ 
                "ELECT EstimateNo, EstimateDate, Subject, CustomerCD, ContactFor, Honorific, Staf"& _ 
                "fCD, DeliveryDate, DeliveryPlace, PaymentWay, EffectiveDate, Note, Cost, Price, "& _ 
                "Tax, TotalPrice, TotalPrintFlg, TaxRate, RegDate, RegMachine, ChgDate, ChgMachine"& _ 
                ", DelDate, DelMachine FROM Tbl_Estimate WHERE (EstimateNo = @EstimateNo)"
            ' The INSERT and the SELECT go to the server as one text batch. They run in order on
            ' the same connection and under whatever transaction the command carries.
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' SourceVersion Current writes the row's edited values. The index order here is the
            ' order the Insert method fills by.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EstimateNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstimateNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' This command has no IsNull flags. On the row path, a DBNull held in the row is sent
            ' as NULL, so ChgDate, ChgMachine, DelDate and DelMachine are written as NULL when the
            ' row has no value for them.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EstimateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstimateDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Subject", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Subject", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerCD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerCD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactFor", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactFor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Honorific", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Honorific", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StaffCD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StaffCD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DeliveryDate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DeliveryDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DeliveryPlace", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DeliveryPlace", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PaymentWay", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PaymentWay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EffectiveDate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EffectiveDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Note", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Note", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cost", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cost", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Price", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Price", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tax", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalPrice", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalPrintFlg", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalPrintFlg", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RegDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RegMachine", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegMachine", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ChgDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChgDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ChgMachine", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChgMachine", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DelDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DelDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' DelMachine is index 23, the last of the 24 insert parameters. The highest index the
            ' Insert method fills must match this count.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DelMachine", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DelMachine", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' This command holds 52 parameters. Indexes 0 to 23 are the new values in column
            ' order, and 24 to 51 are the original values for the WHERE clause. The Update method
            ' below fills them by index, so this order and that method must change together.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            ' The update command shares the same connection as the other four commands.
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' SET includes EstimateNo, so the quotation number itself can be changed. The trailing
            ' SELECT looks the row up by the new @EstimateNo, not the original, so the refreshed
            ' row is still found after the number changes.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Tbl_Estimate] SET [EstimateNo] = @EstimateNo, [EstimateDate] = @Estimate"& _ 
                "Date, [Subject] = @Subject, [CustomerCD] = @CustomerCD, [ContactFor] = @ContactF"& _ 
                "or, [Honorific] = @Honorific, [StaffCD] = @StaffCD, [DeliveryDate] = @DeliveryD"& _ 
                "ate, [DeliveryPlace] = @DeliveryPlace, [PaymentWay] = @PaymentWay, [EffectiveDat"& _ 
                "e] = @EffectiveDate, [Note] = @Note, [Cost] = @Cost, [Price] = @Price, [Tax] = @"& _ 
                "Tax, [TotalPrice] = @TotalPrice, [TotalPrintFlg] = @TotalPrintFlg, [TaxRate] = @T"& _ 
                "axRate, [RegDate] = @RegDate, [RegMachine] = @RegMachine, [ChgDate] = @ChgDate, ["& _ 
                "ChgMachine] = @ChgMachine, [DelDate] = @DelDate, [DelMachine] = @DelMachine WHER"& _ 
                "E (([EstimateNo] = @Original_EstimateNo) AND ([EstimateDate] = @Original_Estimat"& _ 
                "eDate) AND ([Subject] = @Original_Subject) AND ([CustomerCD] = @Original_Custome"& _ 
                "rCD) AND ([ContactFor] = @Original_ContactFor) AND ([Honorific] = @Original_Hono"& _ 
                "rific) AND ([StaffCD] = @Original_StaffCD) AND ([DeliveryDate] = @Original_Deliv"& _ 
                "eryDate) AND ([DeliveryPlace] = @Original_DeliveryPlace) AND ([PaymentWay] = @Or"& _ 
                "iginal_PaymentWay) AND ([EffectiveDate] = @Original_EffectiveDate) AND ([Note] ="& _ 
                " @Original_Note) AND ([Cost] = @Original_Cost) AND ([Price] = @Original_Price) A"& _ 
                "ND ([Tax] = @Original_Tax) AND ([TotalPrice] = @Original_TotalPrice) AND ([Total"& _ 
                "PrintFlg] = @Original_TotalPrintFlg) AND ([TaxRate] = @Original_TaxRate) AND ([Re"& _ 
                "gDate] = @Original_RegDate) AND ([RegMachine] = @Original_RegMachine) AND ((@IsNu"& _ 
                "ll_ChgDate = 1 AND [ChgDate] IS NULL) OR ([ChgDate] = @Original_ChgDate)) AND (("& _ 
                "@IsNull_ChgMachine = 1 AND [ChgMachine] IS NULL) OR ([ChgMachine] = @Original_Ch"& _ 
                "gMachine)) AND ((@IsNull_DelDate = 1 AND [DelDate] IS NULL) OR ([DelDate] = @Ori"& _ 
                "ginal_DelDate)) AND ((@IsNull_DelMachine = 1 AND [DelMachine] IS NULL) OR ([DelM"& _ 
                "achine] = @Original_DelMachine)));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT EstimateNo, EstimateD"& _ 
                "ate, Subject, CustomerCD, ContactFor, Honorific, StaffCD, DeliveryDate, Delivery"& _ 
                "Place, PaymentWay, EffectiveDate, Note, Cost, Price, Tax, TotalPrice, TotalPrintF"& _ 
                "lg, TaxRate, RegDate, RegMachine, ChgDate, ChgMachine, DelDate, DelMachine FROM "& _ 
                "Tbl_Estimate WHERE (EstimateNo = @EstimateNo)"
            ' As with insert, the UPDATE and the trailing SELECT run as one text batch on the same
            ' connection and transaction.
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Index 0. The 24 new-value parameters use SourceVersion Current, so on the row path
            ' the adapter fills them from the row as edited. The original block that follows fills
            ' from the row as it was loaded.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EstimateNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstimateNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EstimateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstimateDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Subject", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Subject", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CustomerCD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerCD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ContactFor", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactFor", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Honorific", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Honorific", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StaffCD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StaffCD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DeliveryDate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DeliveryDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DeliveryPlace", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DeliveryPlace", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PaymentWay", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PaymentWay", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EffectiveDate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EffectiveDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Note", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Note", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Cost", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cost", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Price", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Price", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tax", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tax", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalPrice", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TotalPrintFlg", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalPrintFlg", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TaxRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxRate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RegDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@RegMachine", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegMachine", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ChgDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChgDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ChgMachine", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChgMachine", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DelDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DelDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DelMachine", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DelMachine", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' From here on, parameters take the values the row had when loaded, matching the
            ' Original_ names in the WHERE clause.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EstimateNo", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstimateNo", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EstimateDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EstimateDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Subject", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Subject", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CustomerCD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CustomerCD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ContactFor", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ContactFor", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Honorific", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Honorific", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_StaffCD", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "StaffCD", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DeliveryDate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DeliveryDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DeliveryPlace", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DeliveryPlace", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_PaymentWay", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "PaymentWay", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EffectiveDate", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "EffectiveDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Note", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Note", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Cost", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Cost", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Price", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Price", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Tax", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Tax", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalPrice", Global.System.Data.SqlDbType.Money, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalPrice", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TotalPrintFlg", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TotalPrintFlg", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_TaxRate", Global.System.Data.SqlDbType.Float, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "TaxRate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RegDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_RegMachine", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "RegMachine", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Index 44. From here on, each of the four nullable columns takes two slots, a flag
            ' and then a value. That is why the original block is 28 wide while the new block is
            ' 24: 24 columns plus 4 flags.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ChgDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChgDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ChgDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChgDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_ChgMachine", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChgMachine", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ChgMachine", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ChgMachine", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DelDate", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DelDate", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DelDate", Global.System.Data.SqlDbType.DateTime, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DelDate", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_DelMachine", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DelMachine", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            ' Index 51, the last of the 52 parameters, so the Update method's highest index must
            ' be 51.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DelMachine", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DelMachine", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        ''' <summary>
        ''' Called only from the Connection getter, and only when no connection has been assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            ' The connection is created closed. The load methods and the Connection.Open calls
            ' below open it only for as long as a call needs it.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            ' The setting is read once, when the connection is built. A later change to the
            ' setting does not reach a connection that already exists.
            Me._connection.ConnectionString = Global.solnetor.My.MySettings.Default.DBConnectionString
        End Sub
        
        ''' <summary>
        ''' Called only from the CommandCollection getter. Like InitAdapter, it reads Me.Connection,
        ''' so whichever of the two runs first also builds the connection.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' Upper bound 1 gives two slots, for the two load queries.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(1) {}
            ' Slot 0 is the load by quotation number that FillByEstimateNo runs.
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            ' The load command is tied to the shared connection here. If a caller later assigns
            ' another connection, the Connection setter re-points it.
            Me._commandCollection(0).Connection = Me.Connection
            ' Rows with a DelDate are never loaded, so a quotation stays hidden from both loads
            ' once DelDate is set through Update.
            Me._commandCollection(0).CommandText = "SELECT          EstimateNo, EstimateDate, Subject, CustomerCD, ContactFor, Hono"& _ 
                "rific, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      StaffCD, DeliveryDate, DeliveryPlace, PaymentWa"& _ 
                "y, EffectiveDate, Note, Cost, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Price, Tax, TotalPrice, "& _ 
                "TotalPrintFlg, TaxRate, RegDate, RegMachine, ChgDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      C"& _ 
                "hgMachine, DelDate, DelMachine"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Tbl_Estimate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  "& _ 
                "         (EstimateNo = @EstimateNo) AND (DelDate IS NULL)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            ' With Size 8, SqlClient sends at most 8 characters of the value. For example,
            ' "123456789" is compared as "12345678", so a longer number can match a different
            ' quotation.
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EstimateNo", Global.System.Data.SqlDbType.NVarChar, 8, Global.System.Data.ParameterDirection.Input, 0, 0, "EstimateNo", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Slot 1 is the per-staff load that FillByStaffCD runs.
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand()
            ' This command also uses the shared connection, so both loads and all change commands
            ' open and close the same object.
            Me._commandCollection(1).Connection = Me.Connection
            ' ORDER BY sorts EstimateNo as NVarChar text, not as a number. "10" sorts before "9"
            ' unless the numbers have a fixed width with leading zeros.
            Me._commandCollection(1).CommandText = "SELECT          EstimateNo, EstimateDate, Subject, CustomerCD, ContactFor, Hono"& _ 
                "rific, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      StaffCD, DeliveryDate, DeliveryPlace, PaymentWa"& _ 
                "y, EffectiveDate, Note, Cost, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      Price, Tax, TotalPrice, "& _ 
                "TotalPrintFlg, TaxRate, RegDate, RegMachine, ChgDate, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      C"& _ 
                "hgMachine, DelDate, DelMachine"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Tbl_Estimate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE  "& _ 
                "         (DelDate IS NULL) AND (StaffCD = @StaffCD)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER BY     "& _ 
                "EstimateNo"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            ' Int has a fixed size, so the 4 here limits nothing, and any Integer StaffCD is sent
            ' whole.
            Me._commandCollection(1).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@StaffCD", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "StaffCD", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        ''' <summary>
        ''' DataObjectMethod with True marks this as the default Fill method for data-bound
        ''' designers, ahead of FillByStaffCD.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function FillByEstimateNo(ByVal dataTable As DsEstimate.Tbl_EstimateDataTable, ByVal EstimateNo As String) As Integer
            ' Both loads share one adapter and swap its SelectCommand, so after a call it holds
            ' whichever load ran last.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            ' Nothing is rejected before the query is sent. A number is still cut to 8 characters
            ' as noted above.
            If (EstimateNo Is Nothing) Then
                ' A Nothing number stops the load here, before the table is cleared, so the table
                ' keeps the rows it already had.
                Throw New Global.System.ArgumentNullException("EstimateNo")
            Else
                ' The value stays in the shared parameter after the call, and the next
                ' FillByEstimateNo overwrites it.
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(EstimateNo,String)
            End If
            ' With ClearBeforeFill False, loaded rows are added to the rows already in the table.
            ' If the DataTable has a primary key, rows with the same key are overwritten instead
            ' of added twice.
            If (Me.ClearBeforeFill = true) Then
                ' Clear removes every row, including rows with unsaved changes. Changes that must
                ' be kept have to be written with Update before this load runs.
                dataTable.Clear
            End If
            ' Fill opens a closed connection and closes it again afterward, but leaves an open one
            ' open. The result is the number of rows added or refreshed, and 0 when no active
            ' quotation has that number.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' False means this is not the default Fill method, so designers offer it only when it is
        ''' chosen explicitly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByStaffCD(ByVal dataTable As DsEstimate.Tbl_EstimateDataTable, ByVal StaffCD As Integer) As Integer
            ' Index 1 of the collection is the per-staff query. Its single parameter is @StaffCD.
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            ' An Integer is never Nothing, so unlike FillByEstimateNo this method has no argument
            ' check. A StaffCD with no active quotations leaves the table empty and returns 0.
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(StaffCD,Integer)
            If (Me.ClearBeforeFill = true) Then
                ' As in FillByEstimateNo, the table is cleared after the command and parameter are
                ' set but before the query runs. If the query then fails, the table has already
                ' been emptied.
                dataTable.Clear
            End If
            ' When the table was cleared first, its rows arrive in the query's order, EstimateNo
            ' sorted as text.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Every pending change in the table is written through the three change commands built in
        ''' InitAdapter. Rows whose state is Unchanged are skipped, so a table that was loaded but
        ''' never edited returns 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsEstimate.Tbl_EstimateDataTable) As Integer
            ' The adapter sends an INSERT, UPDATE or DELETE for each added, modified or deleted
            ' row. If an UPDATE or DELETE affects 0 rows, a DBConcurrencyException is raised, and
            ' rows written before it stay written unless the caller wraps the call in a
            ' Transaction.
            Return Me.Adapter.Update(dataTable)
        End Function
        
        ''' <summary>
        ''' Only Tbl_Estimate is written. Other tables in the DsEstimate DataSet keep their pending
        ''' changes, and they need their own adapters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsEstimate) As Integer
            ' The table is found by the name Tbl_Estimate in the DataSet, and only that table's
            ' rows are written.
            Return Me.Adapter.Update(dataSet, "Tbl_Estimate")
        End Function
        
        ''' <summary>
        ''' The result is 1 when the row's change was written and 0 when the row had no pending
        ''' change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' The single row is wrapped in an array, so it follows the same per-row rules and
            ' concurrency checks as the table overload.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        ''' <summary>
        ''' The rows are processed in array order. The result counts the rows the adapter reports as
        ''' written, so an array of unchanged rows returns 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        ''' <summary>
        ''' DataObjectMethod marks this as the default Delete method for designers. Its 24 arguments
        ''' are the row's values as last read, in the same column order the Insert method uses.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_EstimateNo As String, ByVal Original_EstimateDate As Date, ByVal Original_Subject As String, ByVal Original_CustomerCD As Integer, ByVal Original_ContactFor As String, ByVal Original_Honorific As String, ByVal Original_StaffCD As Integer, ByVal Original_DeliveryDate As String, ByVal Original_DeliveryPlace As String, ByVal Original_PaymentWay As String, ByVal Original_EffectiveDate As String, ByVal Original_Note As String, ByVal Original_Cost As Decimal, ByVal Original_Price As Decimal, ByVal Original_Tax As Decimal, ByVal Original_TotalPrice As Decimal, ByVal Original_TotalPrintFlg As Boolean, ByVal Original_TaxRate As Double, ByVal Original_RegDate As Date, ByVal Original_RegMachine As String, ByVal Original_ChgDate As Global.System.Nullable(Of Date), ByVal Original_ChgMachine As String, ByVal Original_DelDate As Global.System.Nullable(Of Date), ByVal Original_DelMachine As String) As Integer
            ' Nothing for any of the twenty non-nullable columns throws ArgumentNullException
            ' before any SQL is sent. Values already written into the shared parameters stay there
            ' but are overwritten by the next call.
            If (Original_EstimateNo Is Nothing) Then
                ' Original_EstimateNo is checked first. A Nothing here therefore leaves every
                ' delete parameter holding its value from the previous call.
                Throw New Global.System.ArgumentNullException("Original_EstimateNo")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_EstimateNo,String)
            End If
            ' Dates are value types and are not checked. A Date left at its default value lies
            ' below the range of the SQL DateTime type, so SqlClient rejects it when the command
            ' runs, which is after the connection has been opened.
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_EstimateDate,Date)
            If (Original_Subject Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Subject")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Subject,String)
            End If
            ' CustomerCD is an Integer and cannot be Nothing, so it is copied without a check.
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_CustomerCD,Integer)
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
            ' Index 6 is StaffCD. Indexes 0 to 19 follow the table's column order, one slot per
            ' column.
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_StaffCD,Integer)
            If (Original_DeliveryDate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DeliveryDate")
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_DeliveryDate,String)
            End If
            If (Original_DeliveryPlace Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DeliveryPlace")
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_DeliveryPlace,String)
            End If
            If (Original_PaymentWay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PaymentWay")
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_PaymentWay,String)
            End If
            If (Original_EffectiveDate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EffectiveDate")
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_EffectiveDate,String)
            End If
            If (Original_Note Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Note")
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Note,String)
            End If
            ' Cost, Price, Tax and TotalPrice go into Money parameters. A Decimal outside the
            ' range of SQL money fails when the command runs, instead of simply failing to match.
            Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_Cost,Decimal)
            Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_Price,Decimal)
            Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_Tax,Decimal)
            Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_TotalPrice,Decimal)
            ' The Boolean becomes a Bit. True matches a stored 1, and False matches a stored 0.
            Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_TotalPrintFlg,Boolean)
            Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_TaxRate,Double)
            Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_RegDate,Date)
            If (Original_RegMachine Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RegMachine")
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_RegMachine,String)
            End If
            ' The flag is 0 when an original date is given, so only the equality branch of the
            ' WHERE can match. It is 1 when there is no date, so only IS NULL can match.
            If (Original_ChgDate.HasValue = true) Then
                ' The flag is a boxed Integer 0, which SqlClient sends as the Int that the IsNull
                ' parameter declares.
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_ChgDate.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(1,Object)
                ' For example, a row whose ChgDate was never set is deleted by passing Nothing.
                ' Passing any date instead sends flag 0, so the row stays in place and the call
                ' returns 0.
                Me.Adapter.DeleteCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            ' For the nullable text columns, Nothing means NULL. An empty string is not NULL and
            ' matches only a stored empty string.
            If (Original_ChgMachine Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_ChgMachine,String)
            End If
            ' DelDate works the same way. Both loads return only rows whose DelDate is NULL, so
            ' for a loaded row the original DelDate to pass is Nothing.
            If (Original_DelDate.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_DelDate.Value,Date)
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            ' DelMachine follows the same rule as ChgMachine: Nothing means NULL.
            If (Original_DelMachine Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(27).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_DelMachine,String)
            End If
            ' The state is saved before opening so the Finally block can return the connection to
            ' it even when ExecuteNonQuery throws.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' ConnectionState is a flags enumeration, so the Open bit is tested with a mask. The
            ' connection is opened only when that bit is clear.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' If Open throws, the Try block is never entered, so there is nothing to close.
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                ' This removes the row outright and does not set DelDate, which is the column the
                ' loads use to hide rows. The result is 1 when the row was removed and 0 when no
                ' row still matched every original value.
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                ' Returning from inside Try still runs the Finally block before the value reaches
                ' the caller.
                Return returnValue
            Finally
                ' The connection is closed only if it was Closed before this call. A connection
                ' the caller opened, for example to run several commands under one Transaction, is
                ' left open.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    ' When this call opened the connection itself, it closes it here, whether the
                    ' delete succeeded, affected 0 rows or threw.
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Default Insert method for designers. Unlike the row-based Update, this call adds nothing
        ''' to any DataTable. It only writes the database row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal EstimateNo As String, ByVal EstimateDate As Date, ByVal Subject As String, ByVal CustomerCD As Integer, ByVal ContactFor As String, ByVal Honorific As String, ByVal StaffCD As Integer, ByVal DeliveryDate As String, ByVal DeliveryPlace As String, ByVal PaymentWay As String, ByVal EffectiveDate As String, ByVal Note As String, ByVal Cost As Decimal, ByVal Price As Decimal, ByVal Tax As Decimal, ByVal TotalPrice As Decimal, ByVal TotalPrintFlg As Boolean, ByVal TaxRate As Double, ByVal RegDate As Date, ByVal RegMachine As String, ByVal ChgDate As Global.System.Nullable(Of Date), ByVal ChgMachine As String, ByVal DelDate As Global.System.Nullable(Of Date), ByVal DelMachine As String) As Integer
            ' All twenty non-nullable columns reject Nothing with ArgumentNullException, and no
            ' row is written in that case.
            If (EstimateNo Is Nothing) Then
                ' The checks run in column order. A Nothing in a later argument therefore leaves
                ' the earlier insert parameters set, but no SQL has been sent.
                Throw New Global.System.ArgumentNullException("EstimateNo")
            Else
                ' The new number goes into index 0, @EstimateNo. The INSERT writes it, and the
                ' trailing SELECT uses it to read the row back.
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(EstimateNo,String)
            End If
            ' EstimateDate and RegDate are required Dates. The same default-value range rule as in
            ' Delete applies when the command runs.
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(EstimateDate,Date)
            If (Subject Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Subject")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Subject,String)
            End If
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(CustomerCD,Integer)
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
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(StaffCD,Integer)
            If (DeliveryDate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DeliveryDate")
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(DeliveryDate,String)
            End If
            If (DeliveryPlace Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DeliveryPlace")
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(DeliveryPlace,String)
            End If
            If (PaymentWay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PaymentWay")
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(PaymentWay,String)
            End If
            If (EffectiveDate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EffectiveDate")
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(EffectiveDate,String)
            End If
            If (Note Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Note")
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(Note,String)
            End If
            ' The four money amounts are stored exactly as passed. No code here checks that
            ' TotalPrice equals Price plus Tax or any other sum.
            Me.Adapter.InsertCommand.Parameters(12).Value = CType(Cost,Decimal)
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(Price,Decimal)
            Me.Adapter.InsertCommand.Parameters(14).Value = CType(Tax,Decimal)
            Me.Adapter.InsertCommand.Parameters(15).Value = CType(TotalPrice,Decimal)
            Me.Adapter.InsertCommand.Parameters(16).Value = CType(TotalPrintFlg,Boolean)
            Me.Adapter.InsertCommand.Parameters(17).Value = CType(TaxRate,Double)
            Me.Adapter.InsertCommand.Parameters(18).Value = CType(RegDate,Date)
            If (RegMachine Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RegMachine")
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(RegMachine,String)
            End If
            ' A new value of Nothing is written as DBNull. No IsNull flag is needed here because
            ' INSERT values are written, not compared.
            If (ChgDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(ChgDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (ChgMachine Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(ChgMachine,String)
            End If
            ' Passing a DelDate on insert creates a row that neither load returns while that
            ' DelDate stays set.
            If (DelDate.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(DelDate.Value,Date)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (DelMachine Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(DelMachine,String)
            End If
            ' Insert uses the same open-and-restore pattern as Delete. The state is captured
            ' before opening, so the Finally block can tell whether this call opened the
            ' connection.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                ' A connection the caller has already opened, for example one carrying a
                ' Transaction, is used as it is.
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' ExecuteNonQuery counts only the inserted row, so success returns 1. The rows
                ' from the trailing SELECT are not read on this path and only matter when the
                ' adapter runs the command for a DataRow.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    ' The connection is closed only if it was Closed on entry.
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Default Update method for designers. It takes 48 arguments, the 24 new values and then
        ''' the 24 originals. These fill 52 parameters, because each of the four nullable originals
        ''' adds an IsNull flag.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal EstimateNo As String, ByVal EstimateDate As Date, ByVal Subject As String, ByVal CustomerCD As Integer, ByVal ContactFor As String, ByVal Honorific As String, ByVal StaffCD As Integer, ByVal DeliveryDate As String, ByVal DeliveryPlace As String, ByVal PaymentWay As String, ByVal EffectiveDate As String, ByVal Note As String, ByVal Cost As Decimal, ByVal Price As Decimal, ByVal Tax As Decimal, ByVal TotalPrice As Decimal, ByVal TotalPrintFlg As Boolean, ByVal TaxRate As Double, ByVal RegDate As Date, ByVal RegMachine As String, ByVal ChgDate As Global.System.Nullable(Of Date), ByVal ChgMachine As String, ByVal DelDate As Global.System.Nullable(Of Date), ByVal DelMachine As String, ByVal Original_EstimateNo As String, ByVal Original_EstimateDate As Date, ByVal Original_Subject As String, ByVal Original_CustomerCD As Integer, ByVal Original_ContactFor As String, ByVal Original_Honorific As String, ByVal Original_StaffCD As Integer, ByVal Original_DeliveryDate As String, ByVal Original_DeliveryPlace As String, ByVal Original_PaymentWay As String, ByVal Original_EffectiveDate As String, ByVal Original_Note As String, ByVal Original_Cost As Decimal, ByVal Original_Price As Decimal, ByVal Original_Tax As Decimal, ByVal Original_TotalPrice As Decimal, ByVal Original_TotalPrintFlg As Boolean, ByVal Original_TaxRate As Double, ByVal Original_RegDate As Date, ByVal Original_RegMachine As String, ByVal Original_ChgDate As Global.System.Nullable(Of Date), ByVal Original_ChgMachine As String, ByVal Original_DelDate As Global.System.Nullable(Of Date), ByVal Original_DelMachine As String) As Integer
            ' The same null rules as Insert apply to the new values, and the same rules as Delete
            ' apply to the original values.
            If (EstimateNo Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EstimateNo")
            Else
                ' A new EstimateNo that differs from Original_EstimateNo renames the quotation.
                ' For example, a new value of E0000124 with an original of E0000123 finds the row
                ' by the old number and stores the new one.
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(EstimateNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(EstimateDate,Date)
            If (Subject Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Subject")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Subject,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(CustomerCD,Integer)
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
            ' StaffCD can be changed here. After that, FillByStaffCD with the old code no longer
            ' returns the row.
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(StaffCD,Integer)
            If (DeliveryDate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DeliveryDate")
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(DeliveryDate,String)
            End If
            If (DeliveryPlace Is Nothing) Then
                Throw New Global.System.ArgumentNullException("DeliveryPlace")
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(DeliveryPlace,String)
            End If
            If (PaymentWay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("PaymentWay")
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(PaymentWay,String)
            End If
            If (EffectiveDate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("EffectiveDate")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(EffectiveDate,String)
            End If
            If (Note Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Note")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Note,String)
            End If
            ' New money amounts are written unchanged. The original amounts below must still equal
            ' the stored ones for the update to take effect.
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Cost,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Price,Decimal)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Tax,Decimal)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(TotalPrice,Decimal)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(TotalPrintFlg,Boolean)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(TaxRate,Double)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(RegDate,Date)
            If (RegMachine Is Nothing) Then
                Throw New Global.System.ArgumentNullException("RegMachine")
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(RegMachine,String)
            End If
            ' A new ChgDate of Nothing writes NULL. The column takes whatever the caller passes,
            ' and nothing here fills in the current time.
            If (ChgDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(ChgDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (ChgMachine Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(ChgMachine,String)
            End If
            ' Giving DelDate a value here hides the quotation from both FillByEstimateNo and
            ' FillByStaffCD.
            If (DelDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(DelDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (DelMachine Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(DelMachine,String)
            End If
            ' The original values start at index 24, right after the 24 new values.
            If (Original_EstimateNo Is Nothing) Then
                ' The originals are checked only after all 24 new values are in place. A Nothing
                ' original therefore throws after the new-value parameters have already been
                ' overwritten.
                Throw New Global.System.ArgumentNullException("Original_EstimateNo")
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(Original_EstimateNo,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_EstimateDate,Date)
            If (Original_Subject Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Subject")
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(Original_Subject,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_CustomerCD,Integer)
            If (Original_ContactFor Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ContactFor")
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(Original_ContactFor,String)
            End If
            If (Original_Honorific Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Honorific")
            Else
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_Honorific,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_StaffCD,Integer)
            If (Original_DeliveryDate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DeliveryDate")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_DeliveryDate,String)
            End If
            If (Original_DeliveryPlace Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_DeliveryPlace")
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(Original_DeliveryPlace,String)
            End If
            If (Original_PaymentWay Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_PaymentWay")
            Else
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_PaymentWay,String)
            End If
            If (Original_EffectiveDate Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_EffectiveDate")
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(Original_EffectiveDate,String)
            End If
            If (Original_Note Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_Note")
            Else
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_Note,String)
            End If
            ' The original amounts are compared exactly as Money, under the same rules as the
            ' Delete parameters.
            Me.Adapter.UpdateCommand.Parameters(36).Value = CType(Original_Cost,Decimal)
            Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Price,Decimal)
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_Tax,Decimal)
            Me.Adapter.UpdateCommand.Parameters(39).Value = CType(Original_TotalPrice,Decimal)
            Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_TotalPrintFlg,Boolean)
            Me.Adapter.UpdateCommand.Parameters(41).Value = CType(Original_TaxRate,Double)
            Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_RegDate,Date)
            If (Original_RegMachine Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_RegMachine")
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(Original_RegMachine,String)
            End If
            ' The original values of the four nullable columns go in as pairs: an IsNull flag,
            ' then the value. With Original_ChgDate = Nothing, @IsNull_ChgDate is 1 and
            ' @Original_ChgDate is DBNull. The equality branch is never true against NULL, so only
            ' a stored NULL matches. With a date, the flag is 0 and only an equal stored date
            ' matches.
            If (Original_ChgDate.HasValue = true) Then
                ' Indexes 44 and 45 are the ChgDate flag and value, at the same positions as the
                ' pair added in InitAdapter.
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(Original_ChgDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            ' Indexes 46 and 47 are the ChgMachine pair.
            If (Original_ChgMachine Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(Original_ChgMachine,String)
            End If
            ' Indexes 48 and 49. For a row read through either load, Original_DelDate is Nothing,
            ' so flag 1 is sent and the row matches only while its DelDate is still NULL. If
            ' someone has set DelDate since the read, 0 rows are affected.
            If (Original_DelDate.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(Original_DelDate.Value,Date)
            Else
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            ' Indexes 50 and 51, the last pair.
            If (Original_DelMachine Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(Original_DelMachine,String)
            End If
            ' Update uses the same open-and-restore pattern as Insert and Delete.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' The result is 0 when no row still matches all the original values, meaning the
                ' row was changed or removed since it was read. The trailing SELECT returns rows
                ' but is not counted in this result.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    ' As in Delete and Insert, only a connection that this call opened is closed
                    ' here.
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' This overload has no EstimateNo argument and passes the original number through as the
        ''' new one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal EstimateDate As Date, ByVal Subject As String, ByVal CustomerCD As Integer, ByVal ContactFor As String, ByVal Honorific As String, ByVal StaffCD As Integer, ByVal DeliveryDate As String, ByVal DeliveryPlace As String, ByVal PaymentWay As String, ByVal EffectiveDate As String, ByVal Note As String, ByVal Cost As Decimal, ByVal Price As Decimal, ByVal Tax As Decimal, ByVal TotalPrice As Decimal, ByVal TotalPrintFlg As Boolean, ByVal TaxRate As Double, ByVal RegDate As Date, ByVal RegMachine As String, ByVal ChgDate As Global.System.Nullable(Of Date), ByVal ChgMachine As String, ByVal DelDate As Global.System.Nullable(Of Date), ByVal DelMachine As String, ByVal Original_EstimateNo As String, ByVal Original_EstimateDate As Date, ByVal Original_Subject As String, ByVal Original_CustomerCD As Integer, ByVal Original_ContactFor As String, ByVal Original_Honorific As String, ByVal Original_StaffCD As Integer, ByVal Original_DeliveryDate As String, ByVal Original_DeliveryPlace As String, ByVal Original_PaymentWay As String, ByVal Original_EffectiveDate As String, ByVal Original_Note As String, ByVal Original_Cost As Decimal, ByVal Original_Price As Decimal, ByVal Original_Tax As Decimal, ByVal Original_TotalPrice As Decimal, ByVal Original_TotalPrintFlg As Boolean, ByVal Original_TaxRate As Double, ByVal Original_RegDate As Date, ByVal Original_RegMachine As String, ByVal Original_ChgDate As Global.System.Nullable(Of Date), ByVal Original_ChgMachine As String, ByVal Original_DelDate As Global.System.Nullable(Of Date), ByVal Original_DelMachine As String) As Integer
            ' The new EstimateNo is taken from Original_EstimateNo, so this overload can change
            ' every column except the quotation number. For example, with Original_EstimateNo
            ' "E0000123", SET writes EstimateNo = 'E0000123' and WHERE also requires EstimateNo =
            ' 'E0000123'.
            Return Me.Update(Original_EstimateNo, EstimateDate, Subject, CustomerCD, ContactFor, Honorific, StaffCD, DeliveryDate, DeliveryPlace, PaymentWay, EffectiveDate, Note, Cost, Price, Tax, TotalPrice, TotalPrintFlg, TaxRate, RegDate, RegMachine, ChgDate, ChgMachine, DelDate, DelMachine, Original_EstimateNo, Original_EstimateDate, Original_Subject, Original_CustomerCD, Original_ContactFor, Original_Honorific, Original_StaffCD, Original_DeliveryDate, Original_DeliveryPlace, Original_PaymentWay, Original_EffectiveDate, Original_Note, Original_Cost, Original_Price, Original_Tax, Original_TotalPrice, Original_TotalPrintFlg, Original_TaxRate, Original_RegDate, Original_RegMachine, Original_ChgDate, Original_ChgMachine, Original_DelDate, Original_DelMachine)
        End Function
    End Class
    
End Namespace
