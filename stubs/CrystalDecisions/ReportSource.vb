' Stand-in for the Crystal Reports runtime: how a report's content is laid out as text lines. The
' stand-in has no report designs; a report prints the rows of its data source, table by table,
' one line per row. The viewer, the printer and the PDF export all use these lines.
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.ReportSource

    Public NotInheritable Class ReportText

        Private Sub New()
        End Sub

        Private Const SEPARATOR As String = " | "

        ''' <summary>
        ''' The report comment (if any), then for each table of the data source its name, its column
        ''' names and one line per row. Deleted rows are skipped. A column whose name is a report
        ''' object set to width 0 prints blank, as a field of width 0 prints nothing.
        ''' </summary>
        Public Shared Function GetLines(ByVal report As ReportClass) As List(Of String)
            Dim lines As New List(Of String)
            If report Is Nothing Then Return lines
            If report.SummaryInfo.ReportComments.Length > 0 Then
                lines.Add(report.SummaryInfo.ReportComments)
                lines.Add("")
            End If
            Dim ds As DataSet = report.DataSource
            If ds Is Nothing Then Return lines
            For Each table As DataTable In ds.Tables
                lines.Add("[" & table.TableName & "]")
                Dim names As New List(Of String)
                For Each col As DataColumn In table.Columns
                    names.Add(col.ColumnName)
                Next
                lines.Add(String.Join(SEPARATOR, names))
                For Each row As DataRow In table.Rows
                    If row.RowState = DataRowState.Deleted Then Continue For
                    Dim values As New List(Of String)
                    For Each col As DataColumn In table.Columns
                        If report.IsHidden(col.ColumnName) OrElse row.IsNull(col) Then
                            values.Add("")
                        Else
                            values.Add(Convert.ToString(row(col)))
                        End If
                    Next
                    lines.Add(String.Join(SEPARATOR, values))
                Next
                lines.Add("")
            Next
            Return lines
        End Function

        ''' <summary>Width of a character in half-width cells: 1 for ASCII, 2 for everything else.</summary>
        Public Shared Function CellWidth(ByVal c As Char) As Integer
            If AscW(c) < &H80 Then Return 1
            Return 2
        End Function

        ''' <summary>Splits lines longer than maxCells half-width cells into several lines.</summary>
        Public Shared Function Wrap(ByVal lines As List(Of String), ByVal maxCells As Integer) As List(Of String)
            Dim result As New List(Of String)
            If maxCells < 2 Then maxCells = 2
            For Each line As String In lines
                Dim sb As New System.Text.StringBuilder
                Dim used As Integer = 0
                For Each c As Char In line
                    Dim w As Integer = CellWidth(c)
                    If used + w > maxCells Then
                        result.Add(sb.ToString())
                        sb.Clear()
                        used = 0
                    End If
                    sb.Append(c)
                    used += w
                Next
                result.Add(sb.ToString())
            Next
            Return result
        End Function

        ''' <summary>Cuts the lines into pages of linesPerPage lines (at least one page).</summary>
        Public Shared Function Paginate(ByVal lines As List(Of String), ByVal linesPerPage As Integer) As List(Of List(Of String))
            Dim pages As New List(Of List(Of String))
            If linesPerPage < 1 Then linesPerPage = 1
            Dim page As New List(Of String)
            For Each line As String In lines
                If page.Count = linesPerPage Then
                    pages.Add(page)
                    page = New List(Of String)
                End If
                page.Add(line)
            Next
            pages.Add(page)
            Return pages
        End Function

    End Class

End Namespace
