' Designer-maintained half of the form: a Dispose override that releases the components container,
' the control fields, and a few form-level state fields. Every control field is declared
' WithEvents, so a Handles clause can bind to its events. The controls are a menu strip with
' nested menu items, labels, a combo box, a tax-rate text box, a binding source, and two grid
' column sets of twenty columns each. One column set is prefixed grdCost and the other grdSales.
' The state fields are an integer mode with two constants, two string numbers and a Boolean flag.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmSalesReg
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the components container throws,
        ' so the base form's own cleanup is never skipped.
        Try
            ' Managed components are released only on an explicit Dispose call, where disposing is
            ' True; during finalization they may already have been collected. The Nothing check
            ' covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents on each control lets a Handles clause attach to it, and the handlers follow the
    ''' control if the field is reassigned.
    ''' </summary>
    Friend WithEvents lblCustomerNameKana As System.Windows.Forms.Label
    Friend WithEvents lblCustomerMst_Honorific As System.Windows.Forms.Label
    Friend WithEvents cboCustomerMst_Honorific As System.Windows.Forms.ComboBox
    Friend WithEvents msForm As System.Windows.Forms.MenuStrip
    Friend WithEvents tsmFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmClose As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmMasterMng As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmProductCategoryMst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmMakerMst As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmOption As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmProduct As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtTaxRate As System.Windows.Forms.TextBox
    Friend WithEvents lblTaxRate As System.Windows.Forms.Label
    Friend WithEvents tsmView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmSalesCustomize As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmCostCustomize As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Tbl_SalesDetailBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents tsmFont As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The cost grid columns match the sales grid columns below suffix for suffix and in the same
    ''' order, from SalesNo through ChgMachine.
    ''' </summary>
    Friend WithEvents grdCost_SalesNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCost_DetailNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCost_ProductCD As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' A button column: clicking it raises the grid's CellContentClick event instead of starting an
    ''' edit of a stored value.
    ''' </summary>
    Friend WithEvents grdCost_ProductGuide As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents grdCost_ProductName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCost_Type As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Combo box columns show a list of choices; a bound cell value that is not among the column's
    ''' items raises the grid's DataError event.
    ''' </summary>
    Friend WithEvents grdCost_ProductCategoryCD As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents grdCost_MakerCD As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents grdCost_Suu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCost_Unit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCost_UnitCostPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCost_CostPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCost_UnitPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCost_Price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCost_Note As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCost_InternalComment As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCost_RegDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCost_RegMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCost_ChgDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdCost_ChgMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Sales grid columns, twenty in all, laid out in the same order as the cost grid columns
    ''' above.
    ''' </summary>
    Friend WithEvents grdSales_SalesNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_DetailNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_ProductCD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_ProductGuide As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents grdSales_ProductName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_Type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_ProductCategoryCD As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents grdSales_MakerCD As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents grdSales_Suu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_Unit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_UnitCostPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_CostPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_UnitPrice As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_Price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_Note As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_InternalComment As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_RegDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_RegMachine As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_ChgDate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grdSales_ChgMachine As System.Windows.Forms.DataGridViewTextBoxColumn

    '01 【定数宣言】 *********************************************************************
    Private iEditMode As Integer
    ''' <summary>
    ''' The two mode values are distinct non-zero integers, 1 and 2. An Integer field that has never
    ''' been assigned holds 0, which matches neither constant.
    ''' </summary>
    Private Const MODE_ADD As Integer = 1
    Private Const MODE_EDIT As Integer = 2

    '02 【変数宣言】 *********************************************************************
    Private sSalesNo As String
    ''' <summary>
    ''' Like sSalesNo, this String field is Nothing until assigned, so a comparison with "" or a
    ''' call such as .Length on it behaves differently before and after the first assignment.
    ''' </summary>
    Private sEstimateNo As String
    ''' <summary>
    ''' A Boolean field starts as False when the form is constructed.
    ''' </summary>
    Private bChgFlg As Boolean

End Class
