Option Strict Off
Option Explicit On

Namespace DsGridColumnCustomizeTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class Mst_GridColumnCustomizeTableAdapter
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
            tableMapping.DataSetTable = "Mst_GridColumnCustomize"
            tableMapping.ColumnMappings.Add("FormName", "FormName")
            tableMapping.ColumnMappings.Add("GridName", "GridName")
            tableMapping.ColumnMappings.Add("ColumnObjectName", "ColumnObjectName")
            tableMapping.ColumnMappings.Add("ColumnName", "ColumnName")
            tableMapping.ColumnMappings.Add("Sort", "Sort")
            tableMapping.ColumnMappings.Add("Visible", "Visible")
            tableMapping.ColumnMappings.Add("Width", "Width")
            tableMapping.ColumnMappings.Add("DefaultSort", "DefaultSort")
            tableMapping.ColumnMappings.Add("DefaultVisible", "DefaultVisible")
            tableMapping.ColumnMappings.Add("DefaultWidth", "DefaultWidth")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Mst_GridColumnCustomize] WHERE (([FormName] = @Original_FormName) A"& _ 
                "ND ([GridName] = @Original_GridName) AND ([ColumnObjectName] = @Original_ColumnO"& _ 
                "bjectName) AND ([ColumnName] = @Original_ColumnName) AND ([Sort] = @Original_Sor"& _ 
                "t) AND ([Visible] = @Original_Visible) AND ([Width] = @Original_Width) AND ([Def"& _ 
                "aultSort] = @Original_DefaultSort) AND ([DefaultVisible] = @Original_DefaultVisi"& _ 
                "ble) AND ([DefaultWidth] = @Original_DefaultWidth))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FormName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FormName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GridName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GridName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ColumnObjectName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ColumnObjectName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ColumnName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ColumnName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sort", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sort", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Visible", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Visible", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Width", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Width", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DefaultSort", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefaultSort", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DefaultVisible", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefaultVisible", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DefaultWidth", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefaultWidth", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Mst_GridColumnCustomize] ([FormName], [GridName], [ColumnObjectName]"& _ 
                ", [ColumnName], [Sort], [Visible], [Width], [DefaultSort], [DefaultVisible], [De"& _ 
                "faultWidth]) VALUES (@FormName, @GridName, @ColumnObjectName, @ColumnName, @Sort"& _ 
                ", @Visible, @Width, @DefaultSort, @DefaultVisible, @DefaultWidth);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT FormName, GridNa"& _ 
                "me, ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisi"& _ 
                "ble, DefaultWidth FROM Mst_GridColumnCustomize WHERE (ColumnObjectName = @Column"& _ 
                "ObjectName) AND (FormName = @FormName) AND (GridName = @GridName) ORDER BY Sort"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FormName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FormName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GridName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GridName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ColumnObjectName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ColumnObjectName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ColumnName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ColumnName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sort", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sort", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Visible", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Visible", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Width", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Width", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DefaultSort", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefaultSort", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DefaultVisible", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefaultVisible", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DefaultWidth", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefaultWidth", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Mst_GridColumnCustomize] SET [FormName] = @FormName, [GridName] = @GridNa"& _ 
                "me, [ColumnObjectName] = @ColumnObjectName, [ColumnName] = @ColumnName, [Sort] ="& _ 
                " @Sort, [Visible] = @Visible, [Width] = @Width, [DefaultSort] = @DefaultSort, [D"& _ 
                "efaultVisible] = @DefaultVisible, [DefaultWidth] = @DefaultWidth WHERE (([FormNa"& _ 
                "me] = @Original_FormName) AND ([GridName] = @Original_GridName) AND ([ColumnObje"& _ 
                "ctName] = @Original_ColumnObjectName) AND ([ColumnName] = @Original_ColumnName) "& _ 
                "AND ([Sort] = @Original_Sort) AND ([Visible] = @Original_Visible) AND ([Width] ="& _ 
                " @Original_Width) AND ([DefaultSort] = @Original_DefaultSort) AND ([DefaultVisib"& _ 
                "le] = @Original_DefaultVisible) AND ([DefaultWidth] = @Original_DefaultWidth));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT"& _ 
                " FormName, GridName, ColumnObjectName, ColumnName, Sort, Visible, Width, Default"& _ 
                "Sort, DefaultVisible, DefaultWidth FROM Mst_GridColumnCustomize WHERE (ColumnObje"& _ 
                "ctName = @ColumnObjectName) AND (FormName = @FormName) AND (GridName = @GridName"& _ 
                ") ORDER BY Sort"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FormName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FormName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GridName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GridName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ColumnObjectName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ColumnObjectName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ColumnName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ColumnName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Sort", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sort", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Visible", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Visible", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Width", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Width", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DefaultSort", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefaultSort", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DefaultVisible", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefaultVisible", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DefaultWidth", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefaultWidth", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_FormName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "FormName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_GridName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "GridName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ColumnObjectName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ColumnObjectName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_ColumnName", Global.System.Data.SqlDbType.NVarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "ColumnName", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Sort", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Sort", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Visible", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Visible", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Width", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Width", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DefaultSort", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefaultSort", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DefaultVisible", Global.System.Data.SqlDbType.Bit, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefaultVisible", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_DefaultWidth", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "DefaultWidth", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.solnetor.My.MySettings.Default.DBConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT          FormName, GridName, ColumnObjectName, ColumnName, Sort, Visib"& _ 
                "le, Width, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                      DefaultSort, DefaultVisible, DefaultWidth"& _ 
                ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            Mst_GridColumnCustomize"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHER"& _ 
                "E           (FormName = @FrmName) AND (GridName = @GridName)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"ORDER"& _ 
                " BY     Sort"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@FrmName", Global.System.Data.SqlDbType.NVarChar, 64, Global.System.Data.ParameterDirection.Input, 0, 0, "FormName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@GridName", Global.System.Data.SqlDbType.NVarChar, 64, Global.System.Data.ParameterDirection.Input, 0, 0, "GridName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsGridColumnCustomize.Mst_GridColumnCustomizeDataTable, ByVal FrmName As String, ByVal GridName As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (FrmName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FrmName")
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(FrmName,String)
            End If
            If (GridName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GridName")
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(GridName,String)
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
        Public Overloads Overridable Function Update(ByVal dataTable As DsGridColumnCustomize.Mst_GridColumnCustomizeDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsGridColumnCustomize) As Integer
            Return Me.Adapter.Update(dataSet, "Mst_GridColumnCustomize")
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
        Public Overloads Overridable Function Delete(ByVal Original_FormName As String, ByVal Original_GridName As String, ByVal Original_ColumnObjectName As String, ByVal Original_ColumnName As String, ByVal Original_Sort As Integer, ByVal Original_Visible As Boolean, ByVal Original_Width As Integer, ByVal Original_DefaultSort As Integer, ByVal Original_DefaultVisible As Boolean, ByVal Original_DefaultWidth As Integer) As Integer
            If (Original_FormName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FormName")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_FormName,String)
            End If
            If (Original_GridName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GridName")
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_GridName,String)
            End If
            If (Original_ColumnObjectName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ColumnObjectName")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_ColumnObjectName,String)
            End If
            If (Original_ColumnName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ColumnName")
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_ColumnName,String)
            End If
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Sort,Integer)
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_Visible,Boolean)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_Width,Integer)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_DefaultSort,Integer)
            Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_DefaultVisible,Boolean)
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_DefaultWidth,Integer)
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
        Public Overloads Overridable Function Insert(ByVal FormName As String, ByVal GridName As String, ByVal ColumnObjectName As String, ByVal ColumnName As String, ByVal Sort As Integer, ByVal Visible As Boolean, ByVal Width As Integer, ByVal DefaultSort As Integer, ByVal DefaultVisible As Boolean, ByVal DefaultWidth As Integer) As Integer
            If (FormName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FormName")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(FormName,String)
            End If
            If (GridName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GridName")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(GridName,String)
            End If
            If (ColumnObjectName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ColumnObjectName")
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(ColumnObjectName,String)
            End If
            If (ColumnName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ColumnName")
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ColumnName,String)
            End If
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(Sort,Integer)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(Visible,Boolean)
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(Width,Integer)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(DefaultSort,Integer)
            Me.Adapter.InsertCommand.Parameters(8).Value = CType(DefaultVisible,Boolean)
            Me.Adapter.InsertCommand.Parameters(9).Value = CType(DefaultWidth,Integer)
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
        Public Overloads Overridable Function Update(ByVal FormName As String, ByVal GridName As String, ByVal ColumnObjectName As String, ByVal ColumnName As String, ByVal Sort As Integer, ByVal Visible As Boolean, ByVal Width As Integer, ByVal DefaultSort As Integer, ByVal DefaultVisible As Boolean, ByVal DefaultWidth As Integer, ByVal Original_FormName As String, ByVal Original_GridName As String, ByVal Original_ColumnObjectName As String, ByVal Original_ColumnName As String, ByVal Original_Sort As Integer, ByVal Original_Visible As Boolean, ByVal Original_Width As Integer, ByVal Original_DefaultSort As Integer, ByVal Original_DefaultVisible As Boolean, ByVal Original_DefaultWidth As Integer) As Integer
            If (FormName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("FormName")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(FormName,String)
            End If
            If (GridName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("GridName")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(GridName,String)
            End If
            If (ColumnObjectName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ColumnObjectName")
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ColumnObjectName,String)
            End If
            If (ColumnName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("ColumnName")
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(ColumnName,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Sort,Integer)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Visible,Boolean)
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Width,Integer)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(DefaultSort,Integer)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(DefaultVisible,Boolean)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(DefaultWidth,Integer)
            If (Original_FormName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_FormName")
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_FormName,String)
            End If
            If (Original_GridName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_GridName")
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_GridName,String)
            End If
            If (Original_ColumnObjectName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ColumnObjectName")
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_ColumnObjectName,String)
            End If
            If (Original_ColumnName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_ColumnName")
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_ColumnName,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_Sort,Integer)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_Visible,Boolean)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_Width,Integer)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_DefaultSort,Integer)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_DefaultVisible,Boolean)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_DefaultWidth,Integer)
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
        Public Overloads Overridable Function Update(ByVal ColumnName As String, ByVal Sort As Integer, ByVal Visible As Boolean, ByVal Width As Integer, ByVal DefaultSort As Integer, ByVal DefaultVisible As Boolean, ByVal DefaultWidth As Integer, ByVal Original_FormName As String, ByVal Original_GridName As String, ByVal Original_ColumnObjectName As String, ByVal Original_ColumnName As String, ByVal Original_Sort As Integer, ByVal Original_Visible As Boolean, ByVal Original_Width As Integer, ByVal Original_DefaultSort As Integer, ByVal Original_DefaultVisible As Boolean, ByVal Original_DefaultWidth As Integer) As Integer
            Return Me.Update(Original_FormName, Original_GridName, Original_ColumnObjectName, ColumnName, Sort, Visible, Width, DefaultSort, DefaultVisible, DefaultWidth, Original_FormName, Original_GridName, Original_ColumnObjectName, Original_ColumnName, Original_Sort, Original_Visible, Original_Width, Original_DefaultSort, Original_DefaultVisible, Original_DefaultWidth)
        End Function
    End Class
    
End Namespace
