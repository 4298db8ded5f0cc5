' Stand-in for the Crystal Reports runtime: the CrystalDecisions.CrystalReports.Engine types that the
' program uses. Not the vendor's code; written from the callers. A report keeps the DataSet handed
' to SetDataSource; its sections and report objects keep the positions the program sets; printing
' and PDF export write the data source's rows as text lines (see ReportSource.ReportText).
Imports System.Drawing.Printing
Imports System.IO
Imports System.Text
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.CrystalReports.Engine

    ''' <summary>
    ''' Base class of the generated report classes (RptXxx). The stand-in has no .rpt designs:
    ''' sections and report objects come into being when the program first asks for them.
    ''' </summary>
    Public Class ReportClass

        Private ReadOnly mDefinition As New ReportDefinition
        Private ReadOnly mPrintOptions As New PrintOptions
        Private ReadOnly mSummaryInfo As New SummaryInfo
        Private mDataSource As DataSet

        Public Overridable Property ResourceName() As String = ""
        Public Overridable Property NewGenerator() As Boolean
        Public Overridable Property FullResourceName() As String = ""

        Public ReadOnly Property ReportDefinition() As ReportDefinition
            Get
                Return mDefinition
            End Get
        End Property

        Public ReadOnly Property PrintOptions() As PrintOptions
            Get
                Return mPrintOptions
            End Get
        End Property

        Public ReadOnly Property SummaryInfo() As SummaryInfo
            Get
                Return mSummaryInfo
            End Get
        End Property

        Public Sub SetDataSource(ByVal dataSet As DataSet)
            mDataSource = dataSet
        End Sub

        Friend ReadOnly Property DataSource() As DataSet
            Get
                Return mDataSource
            End Get
        End Property

        ''' <summary>True when a report object of this name was set to width 0.</summary>
        Friend Function IsHidden(ByVal objectName As String) As Boolean
            For Each sec As Section In mDefinition.Sections.All
                Dim obj As ReportObject = sec.ReportObjects.Find(objectName)
                If obj IsNot Nothing AndAlso obj.Hidden Then Return True
            Next
            Return False
        End Function

        ''' <summary>
        ''' Prints the report through System.Drawing.Printing to PrintOptions.PrinterName (the
        ''' default printer when empty). Start and end page 0 print every page.
        ''' </summary>
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            ' Unlike Crystal Reports, which prints the report's designed layout, this stub prints
            ' only the data source's rows as plain text lines in a 9-point font, wrapped and split
            ' into pages as they fit within the margins.
            Dim doc As New PrintDocument
            doc.DocumentName = Me.GetType().Name
            If mPrintOptions.PrinterName.Length > 0 Then
                doc.PrinterSettings.PrinterName = mPrintOptions.PrinterName
            End If
            doc.PrinterSettings.Copies = CShort(Math.Max(1, nCopies))
            doc.PrinterSettings.Collate = collated
            Dim m As PageMargins = mPrintOptions.PageMargins
            doc.DefaultPageSettings.Margins = New Margins(TwipToHundredths(m.leftMargin), TwipToHundredths(m.rightMargin), TwipToHundredths(m.topMargin), TwipToHundredths(m.bottomMargin))
            Dim source As PaperSource = mPrintOptions.CustomPaperSource
            If source IsNot Nothing AndAlso Not String.IsNullOrEmpty(source.SourceName) Then
                doc.DefaultPageSettings.PaperSource = source
            End If

            Dim lines As List(Of String) = ReportText.GetLines(Me)
            Dim pages As List(Of List(Of String)) = Nothing
            Dim index As Integer
            Dim last As Integer
            Using font As Font = ReportFont(9.0F)
                AddHandler doc.PrintPage,
                    Sub(sender As Object, e As PrintPageEventArgs)
                        ' Mono places and sizes text on a printer page in points whatever the page unit, while
                        ' the margin bounds are in hundredths of an inch; in points both agree.
                        e.Graphics.PageUnit = GraphicsUnit.Point
                        Dim bounds As New RectangleF(e.MarginBounds.Left * 0.72F, e.MarginBounds.Top * 0.72F, e.MarginBounds.Width * 0.72F, e.MarginBounds.Height * 0.72F)
                        Dim lineHeight As Single = font.GetHeight(e.Graphics)
                        If pages Is Nothing Then
                            ' Lines are cut to the printable width as the printer's Graphics measures them.
                            Dim wrapped As New List(Of String)
                            For Each line As String In lines
                                wrapped.AddRange(WrapToWidth(e.Graphics, font, line, bounds.Width))
                            Next
                            pages = ReportText.Paginate(wrapped, CInt(Math.Floor(bounds.Height / lineHeight)))
                            index = Math.Min(If(startPageN > 0, startPageN, 1), pages.Count) - 1
                            last = If(endPageN > 0, Math.Min(endPageN, pages.Count), pages.Count)
                        End If
                        Dim y As Single = bounds.Top
                        For Each line As String In pages(index)
                            e.Graphics.DrawString(line, font, Brushes.Black, bounds.Left, y, StringFormat.GenericTypographic)
                            y += lineHeight
                        Next
                        index += 1
                        e.HasMorePages = index < last
                    End Sub
                doc.Print()
            End Using
        End Sub

        ''' <summary>Writes the report to fileName. Only PortableDocFormat is supported.</summary>
        Public Sub ExportToDisk(ByVal formatType As ExportFormatType, ByVal fileName As String)
            ' Crystal Reports also exports to formats such as Excel, Word and rich text, but this
            ' stub throws NotSupportedException for every format except PDF.
            If formatType <> ExportFormatType.PortableDocFormat Then
                Throw New NotSupportedException("Export format " & formatType.ToString() & " is not supported.")
            End If
            Dim m As PageMargins = mPrintOptions.PageMargins
            ' The PDF holds the same plain text lines rather than the report's layout, on A4
            ' pages, with margins converted from twips to points (1440 twips, one inch, gives 72).
            PdfWriter.Write(fileName, ReportText.GetLines(Me), m.leftMargin / 20.0, m.topMargin / 20.0, m.rightMargin / 20.0, m.bottomMargin / 20.0)
        End Sub

        Private Shared Function WrapToWidth(ByVal g As Graphics, ByVal font As Font, ByVal line As String, ByVal width As Single) As List(Of String)
            Dim result As New List(Of String)
            Dim rest As String = line
            While rest.Length > 0 AndAlso g.MeasureString(rest, font, PointF.Empty, StringFormat.GenericTypographic).Width > width
                Dim n As Integer = 1
                While n < rest.Length AndAlso g.MeasureString(rest.Substring(0, n + 1), font, PointF.Empty, StringFormat.GenericTypographic).Width <= width
                    n += 1
                End While
                result.Add(rest.Substring(0, n))
                rest = rest.Substring(n)
            End While
            result.Add(rest)
            Return result
        End Function

        Private Shared Function TwipToHundredths(ByVal twips As Integer) As Integer
            Return CInt(Math.Round(twips / 14.4))
        End Function

        ''' <summary>A monospaced font that has Japanese glyphs, where one is installed.</summary>
        Friend Shared Function ReportFont(ByVal size As Single) As Font
            For Each name As String In New String() {"MS Gothic", "Noto Sans Mono CJK JP"}
                Dim f As New Font(name, size)
                If f.Name = name Then Return f
                f.Dispose()
            Next
            Return New Font(FontFamily.GenericMonospace, size)
        End Function

    End Class

    Public Class ReportDefinition
        Private ReadOnly mSections As New Sections

        Public ReadOnly Property Sections() As Sections
            Get
                Return mSections
            End Get
        End Property
    End Class

    ''' <summary>The report's sections by zero-based position; asking for one creates it.</summary>
    Public Class Sections
        Private ReadOnly mList As New List(Of Section)

        Default Public ReadOnly Property Item(ByVal index As Integer) As Section
            Get
                While mList.Count <= index
                    mList.Add(New Section("Section" & (mList.Count + 1).ToString()))
                End While
                Return mList(index)
            End Get
        End Property

        Friend ReadOnly Property All() As List(Of Section)
            Get
                Return mList
            End Get
        End Property
    End Class

    Public Class Section
        Private ReadOnly mName As String
        Private ReadOnly mObjects As New ReportObjects

        Friend Sub New(ByVal name As String)
            mName = name
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return mName
            End Get
        End Property

        Public ReadOnly Property ReportObjects() As ReportObjects
            Get
                Return mObjects
            End Get
        End Property
    End Class

    ''' <summary>The objects of a section by name; asking for one creates it.</summary>
    Public Class ReportObjects
        Private ReadOnly mItems As New Dictionary(Of String, ReportObject)(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(ByVal name As String) As ReportObject
            Get
                Dim obj As ReportObject = Nothing
                If Not mItems.TryGetValue(name, obj) Then
                    obj = New ReportObject(name)
                    mItems.Add(name, obj)
                End If
                Return obj
            End Get
        End Property

        Friend Function Find(ByVal name As String) As ReportObject
            Dim obj As ReportObject = Nothing
            mItems.TryGetValue(name, obj)
            Return obj
        End Function
    End Class

    ''' <summary>A field or text object: its name and position in twips.</summary>
    Public Class ReportObject
        Private ReadOnly mName As String
        Private mWidth As Integer
        Private mWidthSet As Boolean

        Friend Sub New(ByVal name As String)
            mName = name
        End Sub

        Public ReadOnly Property Name() As String
            Get
                Return mName
            End Get
        End Property

        Public Property Top() As Integer
        Public Property Height() As Integer

        Public Property Width() As Integer
            Get
                Return mWidth
            End Get
            Set(ByVal value As Integer)
                mWidth = value
                mWidthSet = True
            End Set
        End Property

        Friend ReadOnly Property Hidden() As Boolean
            Get
                Return mWidthSet AndAlso mWidth = 0
            End Get
        End Property
    End Class

    Public Class PrintOptions
        ' Without a design, a report starts with the 1 inch margins of System.Drawing.Printing.
        Private mMargins As New PageMargins(1440, 1440, 1440, 1440)

        Public Property PrinterName() As String = ""
        Public Property CustomPaperSource() As System.Drawing.Printing.PaperSource

        Public ReadOnly Property PageMargins() As PageMargins
            Get
                Return mMargins
            End Get
        End Property

        Public Sub ApplyPageMargins(ByVal margins As PageMargins)
            mMargins = margins
        End Sub
    End Class

    Public Class SummaryInfo
        Private mComments As String = ""

        Public Property ReportComments() As String
            Get
                Return mComments
            End Get
            Set(ByVal value As String)
                mComments = If(value, "")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Writes text lines as an A4 PDF with a non-embedded Japanese CID font (UniJIS-UCS2-H), so that
    ''' PDF readers show and extract the text.
    ''' </summary>
    Friend NotInheritable Class PdfWriter
        Private Const PAGE_WIDTH As Double = 595.28
        Private Const PAGE_HEIGHT As Double = 841.89
        Private Const FONT_SIZE As Double = 9.0
        Private Const LEADING As Double = 11.0

        Private Sub New()
        End Sub

        Friend Shared Sub Write(ByVal fileName As String, ByVal lines As List(Of String), ByVal left As Double, ByVal top As Double, ByVal right As Double, ByVal bottom As Double)
            Dim inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
            Dim width As Double = Math.Max(PAGE_WIDTH - left - right, FONT_SIZE)
            Dim height As Double = Math.Max(PAGE_HEIGHT - top - bottom, LEADING)
            Dim wrapped As List(Of String) = ReportText.Wrap(lines, CInt(Math.Floor(width / (FONT_SIZE / 2))))
            Dim pages As List(Of List(Of String)) = ReportText.Paginate(wrapped, CInt(Math.Floor(height / LEADING)))

            Dim objects As New List(Of String)
            ' 1 catalog, 2 pages, 3 font, 4 CID font, 5 descriptor, 6 ToUnicode map, then a page and its
            ' content per page.
            Dim kids As New StringBuilder
            For i As Integer = 0 To pages.Count - 1
                kids.Append((7 + i * 2).ToString() & " 0 R ")
            Next
            objects.Add("<< /Type /Catalog /Pages 2 0 R >>")
            objects.Add("<< /Type /Pages /Kids [" & kids.ToString() & "] /Count " & pages.Count.ToString() & " >>")
            objects.Add("<< /Type /Font /Subtype /Type0 /BaseFont /HeiseiKakuGo-W5 /Encoding /UniJIS-UCS2-H /DescendantFonts [4 0 R] /ToUnicode 6 0 R >>")
            objects.Add("<< /Type /Font /Subtype /CIDFontType0 /BaseFont /HeiseiKakuGo-W5 /CIDSystemInfo << /Registry (Adobe) /Ordering (Japan1) /Supplement 2 >> /FontDescriptor 5 0 R /DW 1000 /W [1 95 500] >>")
            objects.Add("<< /Type /FontDescriptor /FontName /HeiseiKakuGo-W5 /Flags 4 /FontBBox [-92 -250 1010 922] /ItalicAngle 0 /Ascent 752 /Descent -221 /CapHeight 737 /StemV 114 >>")
            objects.Add(Stream(ToUnicodeMap()))
            For i As Integer = 0 To pages.Count - 1
                Dim content As New StringBuilder
                content.Append("BT /F1 " & FONT_SIZE.ToString(inv) & " Tf " & LEADING.ToString(inv) & " TL ")
                content.Append(left.ToString("0.##", inv) & " " & (PAGE_HEIGHT - top - FONT_SIZE).ToString("0.##", inv) & " Td" & vbLf)
                For Each line As String In pages(i)
                    content.Append("<")
                    For Each b As Byte In Encoding.BigEndianUnicode.GetBytes(line)
                        content.Append(b.ToString("X2"))
                    Next
                    content.Append("> Tj T*" & vbLf)
                Next
                content.Append("ET")
                objects.Add("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 " & PAGE_WIDTH.ToString(inv) & " " & PAGE_HEIGHT.ToString(inv) & "] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (8 + i * 2).ToString() & " 0 R >>")
                objects.Add(Stream(content.ToString()))
            Next

            ' Everything above is ASCII, so character counts are byte offsets.
            Dim pdf As New StringBuilder
            pdf.Append("%PDF-1.4" & vbLf)
            Dim offsets As New List(Of Integer)
            For i As Integer = 0 To objects.Count - 1
                offsets.Add(pdf.Length)
                pdf.Append((i + 1).ToString() & " 0 obj" & vbLf & objects(i) & vbLf & "endobj" & vbLf)
            Next
            Dim xref As Integer = pdf.Length
            pdf.Append("xref" & vbLf & "0 " & (objects.Count + 1).ToString() & vbLf & "0000000000 65535 f " & vbLf)
            For Each offset As Integer In offsets
                pdf.Append(offset.ToString("0000000000") & " 00000 n " & vbLf)
            Next
            pdf.Append("trailer" & vbLf & "<< /Size " & (objects.Count + 1).ToString() & " /Root 1 0 R >>" & vbLf)
            pdf.Append("startxref" & vbLf & xref.ToString() & vbLf & "%%EOF" & vbLf)
            File.WriteAllBytes(fileName, Encoding.ASCII.GetBytes(pdf.ToString()))
        End Sub

        Private Shared Function Stream(ByVal data As String) As String
            Return "<< /Length " & data.Length.ToString() & " >>" & vbLf & "stream" & vbLf & data & vbLf & "endstream"
        End Function

        ''' <summary>Maps each two-byte code back to the same UTF-16 unit, so readers extract the text as written.</summary>
        Private Shared Function ToUnicodeMap() As String
            Dim sb As New StringBuilder
            sb.Append("/CIDInit /ProcSet findresource begin 12 dict begin begincmap" & vbLf)
            sb.Append("/CIDSystemInfo << /Registry (Adobe) /Ordering (UCS) /Supplement 0 >> def" & vbLf)
            sb.Append("/CMapName /Adobe-Identity-UCS def /CMapType 2 def" & vbLf)
            sb.Append("1 begincodespacerange <0000> <FFFF> endcodespacerange" & vbLf)
            For block As Integer = 0 To 255 Step 100
                Dim count As Integer = Math.Min(100, 256 - block)
                sb.Append(count.ToString() & " beginbfrange" & vbLf)
                For hi As Integer = block To block + count - 1
                    sb.Append("<" & hi.ToString("X2") & "00> <" & hi.ToString("X2") & "FF> <" & hi.ToString("X2") & "00>" & vbLf)
                Next
                sb.Append("endbfrange" & vbLf)
            Next
            sb.Append("endcmap CMapName currentdict /CMap defineresource pop end end")
            Return sb.ToString()
        End Function
    End Class

End Namespace
