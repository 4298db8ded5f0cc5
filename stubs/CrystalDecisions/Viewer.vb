' Stand-in for the Crystal Reports runtime: the report viewer control of
' CrystalDecisions.Windows.Forms. Not the vendor's code; written from FrmPreview. It shows the
' report's lines (the rows of its data source, see ReportSource.ReportText) in a read-only text view.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource

Namespace CrystalDecisions.Windows.Forms

    Public Enum ToolPanelViewType
        None = 0
        GroupTree = 1
        ParameterPanel = 2
    End Enum

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.UserControl

        Private Const BASE_FONT_SIZE As Single = 9.0F
        Private ReadOnly txtReport As System.Windows.Forms.TextBox
        Private mReportSource As Object

        Public Sub New()
            txtReport = New System.Windows.Forms.TextBox()
            txtReport.Multiline = True
            txtReport.ReadOnly = True
            txtReport.WordWrap = False
            txtReport.ScrollBars = System.Windows.Forms.ScrollBars.Both
            txtReport.Dock = System.Windows.Forms.DockStyle.Fill
            txtReport.Font = ReportClass.ReportFont(BASE_FONT_SIZE)
            txtReport.Name = "txtReport"
            Me.Controls.Add(txtReport)
        End Sub

        Public Property ActiveViewIndex() As Integer
        Public Property EnableDrillDown() As Boolean = True
        Public Property ShowCloseButton() As Boolean = True
        Public Property ShowExportButton() As Boolean = True
        Public Property ShowGroupTreeButton() As Boolean = True
        Public Property ShowParameterPanelButton() As Boolean = True
        Public Property ShowRefreshButton() As Boolean = True
        Public Property ShowTextSearchButton() As Boolean = True
        Public Property ToolPanelView() As ToolPanelViewType = ToolPanelViewType.GroupTree

        ''' <summary>The report shown; setting it shows its lines.</summary>
        Public Property ReportSource() As Object
            Get
                Return mReportSource
            End Get
            Set(ByVal value As Object)
                mReportSource = value
                txtReport.Lines = ReportText.GetLines(TryCast(value, ReportClass)).ToArray()
            End Set
        End Property

        ''' <summary>1 (page width) and 2 (whole page) keep the normal size; other values are percent.</summary>
        Public Sub Zoom(ByVal zoomLevel As Integer)
            Dim size As Single = BASE_FONT_SIZE
            If zoomLevel > 2 Then size = BASE_FONT_SIZE * zoomLevel / 100.0F
            txtReport.Font = New Font(txtReport.Font.FontFamily, size)
        End Sub

    End Class

End Namespace
