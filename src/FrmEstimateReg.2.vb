Partial Public Class FrmEstimateReg
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
        ' Mode 1 marks a new quotation; the Load handler checks this value.
        iEditMode = 1
    End Sub

    Public Sub New(ByVal lsEstimateNo As String)
        InitializeComponent()
        ' Mode 2 makes the Load handler read the given quotation instead of clearing the form.
        iEditMode = 2
        ' Kept so the Load handler can read this quotation after the form is built.
        sEstimateNo = lsEstimateNo
    End Sub

    '----------------------------------
    'フォームロード
    '----------------------------------
    Private Sub FrmEstimateReg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim sMstMaker As New DsMstMakerTableAdapters.SelectMakerTableAdapter
        Dim padtMstProductCategory As New DsMstProductCategoryTableAdapters.SelectProductCategoryTableAdapter
        Dim sMstStaff As New DsMstStaffTableAdapters.SelectStaffTableAdapter

        tabEstimate.BackColor = Color.Transparent

        ' Cleared before filling so opening the form again does not add the rows twice.
        DsMstMaker.SelectMaker.Clear()
        sMstMaker.Fill(DsMstMaker.SelectMaker)

        ' This clears the whole category dataset, not just the SelectProductCategory table.
        DsMstProductCategory.Clear()
        padtMstProductCategory.Fill(DsMstProductCategory.SelectProductCategory)

        DsMstStaff.SelectStaff.Clear()
        sMstStaff.Fill(DsMstStaff.SelectStaff)

        ' Mode 2 opens the quotation in sEstimateNo; any other mode starts a new one. The maker,
        ' category and staff lists are filled first so they are already loaded when an existing
        ' quotation is read.
        If iEditMode = 2 Then
            loadData(sEstimateNo)
            ' Print, delete and copy are only enabled here, when an existing quotation has been
            ' loaded.
            Me.btnPrintEstimate.Enabled = True
            Me.btnDel.Enabled = True
            Me.btnCopy.Enabled = True
        Else
            ' For a new quotation the number becomes the configured prefix, the two-digit year and
            ' "0000". A year ending in 7 gives prefix + "07" + "0000"; Mod 100 with PadLeft keeps
            ' the year at two digits.
            clear()

            '見積単位入力Year
            sEstimateNo = ModProperty.getPropertyValue("EstimateNoHeadStr") + (Date.Now.Year Mod 100).ToString().PadLeft(2, "0"c) + "0000"
        End If

        ' The estimate tab is always shown first, whatever tab was selected in the designer.
        Me.tabEstimate.SelectedTab = tbpEstimate

        Me.grdEstimate_EstimateNo.Visible = False

        ' Saved layouts are looked up by the form's Name, so renaming the form stops them from
        ' being found.
        FrmGridColumnCustomize.setGridColumn(Me.Name, grdEstimate)
        FrmGridColumnCustomize.setGridColumn(Me.Name, grdCost)

        ' Nothing means no font has been saved, and the designer fonts stay in place. Setting the
        ' font on the tab pages lets controls that keep the default font take it on; the grids
        ' draw their cells and headers in their own cell styles' font, which is set too.
        If Not IsNothing(My.Settings.EstimateGridFont) Then
            Me.tbpEstimate.Font = My.Settings.EstimateGridFont
            Me.tbpCost.Font = My.Settings.EstimateGridFont
            Me.grdEstimate.DefaultCellStyle.Font = My.Settings.EstimateGridFont
            Me.grdEstimate.ColumnHeadersDefaultCellStyle.Font = My.Settings.EstimateGridFont
            Me.grdCost.DefaultCellStyle.Font = My.Settings.EstimateGridFont
            Me.grdCost.ColumnHeadersDefaultCellStyle.Font = My.Settings.EstimateGridFont
        End If

        ' The cursor starts in the quotation date field.
        Me.txtEstimateDate.Select()
    End Sub

End Class
