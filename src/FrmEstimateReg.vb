' Holds the designer-generated half of the estimate entry form: the controls and the form's state
' fields. The form has tab pages, a menu strip, binding sources, and two detail grids, one for
' estimate rows and one for cost rows. Dispose releases the designer's component container before
' the base form cleans up. Three private fields hold the form's state: an edit mode checked
' against two constants, an estimate number and a data-changed flag.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmEstimateReg
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is still disposed if releasing the components
        ' throws.
        Try
            ' When disposing is False the call comes from the finalizer, so managed components are
            ' left alone. The container stays Nothing when the designer added no component that
            ' needs it, which is why it is checked first.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form releases its window handle and child controls here. Skipping this call
            ' would leak them.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers in the other half of this partial class attach to these
    ''' controls through Handles clauses.
    ''' </summary>
    Friend WithEvents tbpEstimate As TabPage
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents chkTotalPrintFlg As CheckBox
    Friend WithEvents btnCopy As Button
    Friend WithEvents txtEstimateDate As TextBox
    Friend WithEvents btnPrvDoc As Button
    Friend WithEvents btnAftDoc As Button
    Friend WithEvents lblCustomerMst_Honorific As Label
    Friend WithEvents cboCustomerMst_Honorific As ComboBox
    Friend WithEvents msForm As MenuStrip
    Friend WithEvents tsmFile As ToolStripMenuItem
    Friend WithEvents tsmClose As ToolStripMenuItem
    Friend WithEvents tsmMasterMng As ToolStripMenuItem
    Friend WithEvents tsmProductCategory As ToolStripMenuItem
    Friend WithEvents tsmMaker As ToolStripMenuItem
    Friend WithEvents tsmOption As ToolStripMenuItem
    Friend WithEvents tsmProduct As ToolStripMenuItem
    Friend WithEvents lblTaxRate As Label
    Friend WithEvents txtTaxRate As TextBox
    Friend WithEvents tsmView As ToolStripMenuItem
    Friend WithEvents tsmEstimateCustomize As ToolStripMenuItem
    Friend WithEvents tsmCostCustomize As ToolStripMenuItem
    ''' <summary>
    ''' These binding sources are components, so their lifetime is tied to the components container
    ''' disposed above.
    ''' </summary>
    Friend WithEvents Tbl_EstimateDetailBindingSource As BindingSource
    Friend WithEvents SelectMakerBindingSource As BindingSource
    Friend WithEvents tsmFont As ToolStripMenuItem
    ''' <summary>
    ''' The grdCost_ and grdEstimate_ column sets declare the same 23 fields, each name in one set
    ''' matched by the same suffix in the other. The declaration order differs only in where the
    ''' unit price, price, standard price, unit cost price and cost price columns sit relative to
    ''' the note, comment and order columns.
    ''' </summary>
    Friend WithEvents grdCost_EstimateNo As DataGridViewTextBoxColumn
    Friend WithEvents grdCost_DetailNo As DataGridViewTextBoxColumn
    Friend WithEvents grdCost_ProductCD As DataGridViewTextBoxColumn
    ''' <summary>
    ''' The ProductGuide columns are button columns, so a click in them arrives as a cell click
    ''' event rather than an edited value.
    ''' </summary>
    Friend WithEvents grdCost_ProductGuide As DataGridViewButtonColumn
    Friend WithEvents grdCost_ProductName As DataGridViewTextBoxColumn
    Friend WithEvents grdCost_Type As DataGridViewTextBoxColumn
    ''' <summary>
    ''' Category and maker are combo box columns, so a cell can only take a value found in the
    ''' column's item or data source list.
    ''' </summary>
    Friend WithEvents grdCost_ProductCategoryCD As DataGridViewComboBoxColumn
    Friend WithEvents grdCost_MakerCD As DataGridViewComboBoxColumn
    Friend WithEvents grdCost_Suu As DataGridViewTextBoxColumn
    Friend WithEvents grdCost_Unit As DataGridViewTextBoxColumn
    Friend WithEvents grdCost_UnitCostPrice As DataGridViewTextBoxColumn
    Friend WithEvents grdCost_CostPrice As DataGridViewTextBoxColumn
    Friend WithEvents grdCost_Note As DataGridViewTextBoxColumn
    Friend WithEvents grdCost_InternalComment As DataGridViewTextBoxColumn
    Friend WithEvents grdCost_UnitPrice As DataGridViewTextBoxColumn
    Friend WithEvents grdCost_Price As DataGridViewTextBoxColumn
    Friend WithEvents grdCost_StandardPrice As DataGridViewTextBoxColumn
    Friend WithEvents grdCost_OrderFlg As DataGridViewCheckBoxColumn
    Friend WithEvents grdCost_OrderDate As DataGridViewTextBoxColumn
    Friend WithEvents grdCost_RegDate As DataGridViewTextBoxColumn
    Friend WithEvents grdCost_RegMachine As DataGridViewTextBoxColumn
    Friend WithEvents grdCost_ChgDate As DataGridViewTextBoxColumn
    Friend WithEvents grdCost_ChgMachine As DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_EstimateNo As DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_DetailNo As DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_ProductCD As DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_ProductGuide As DataGridViewButtonColumn
    Friend WithEvents grdEstimate_ProductName As DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_Type As DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_ProductCategoryCD As DataGridViewComboBoxColumn
    Friend WithEvents grdEstimate_MakerCD As DataGridViewComboBoxColumn
    Friend WithEvents grdEstimate_Suu As DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_Unit As DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_UnitPrice As DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_Price As DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_StandardPrice As DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_Note As DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_InternalComment As DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_OrderFlg As DataGridViewCheckBoxColumn
    Friend WithEvents grdEstimate_UnitCostPrice As DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_CostPrice As DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_OrderDate As DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_RegDate As DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_RegMachine As DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_ChgDate As DataGridViewTextBoxColumn
    Friend WithEvents grdEstimate_ChgMachine As DataGridViewTextBoxColumn

    'モード
    Private iEditMode As Integer

    ''' <summary>
    ''' iEditMode is compared against these two values. No constant is defined for 0, so the field's
    ''' default of 0 before it is first set matches neither add nor edit mode.
    ''' </summary>
    Private Const MODE_ADD As Integer = 1
    Private Const MODE_EDIT As Integer = 2


    '見積№
    Private sEstimateNo As String

    'データ変更フラグ
    Private bChgFlg As Boolean


End Class
