' Stand-in for the Crystal Reports runtime: the CrystalDecisions.Shared types that the program uses
' (page margins in twips and the export format). Not the vendor's code; written from the callers.
Namespace CrystalDecisions.Shared

    ''' <summary>
    ''' Page margins in twips (1/1440 inch). A value type: callers edit a copy and hand it back
    ''' through PrintOptions.ApplyPageMargins.
    ''' </summary>
    Public Structure PageMargins
        Public leftMargin As Integer
        Public topMargin As Integer
        Public rightMargin As Integer
        Public bottomMargin As Integer

        Public Sub New(ByVal leftMargin As Integer, ByVal topMargin As Integer, ByVal rightMargin As Integer, ByVal bottomMargin As Integer)
            Me.leftMargin = leftMargin
            Me.topMargin = topMargin
            Me.rightMargin = rightMargin
            Me.bottomMargin = bottomMargin
        End Sub
    End Structure

    ''' <summary>
    ''' File formats for ReportDocument.ExportToDisk. This stand-in writes PDF only.
    ''' </summary>
    Public Enum ExportFormatType
        NoFormat = 0
        PortableDocFormat = 5
    End Enum

End Namespace
