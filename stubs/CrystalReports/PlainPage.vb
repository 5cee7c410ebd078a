' Stand-in for Crystal Reports, written for this project: the plain page that CrystalReportViewer
' shows and prints in place of the rendered .rpt: the report's name, its parameter values and the
' rows of each of its data tables.

Imports System.Data
Imports System.Drawing
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    ''' <summary>
    ''' Lines turns a ReportDocument into plain text. It writes the report name, each parameter
    ''' value and, for each data table, either a column grid or, when the grid would be wider than
    ''' GridWidth, one labelled block per row. Text joins those lines for the viewer's text box.
    ''' Print draws the same lines through PrintDocument, wrapping them to a column count measured
    ''' once on the first page. Unlike Crystal Reports, which renders the sections, groups and
    ''' formulas of the report's design, none of that design appears here.
    ''' </summary>
    Friend Module PlainPage

        ''' <summary>A table no wider than this is laid out as a grid, a wider one row by row.</summary>
        Private Const GridWidth As Integer = 132

        Friend Function Lines(report As ReportDocument) As List(Of String)
            Dim result As New List(Of String)
            result.Add(report.ReportName)
            result.Add(New String("="c, report.ReportName.Length))

            Dim parameters As List(Of ParameterFieldDefinition) = report.DataDefinition.ParameterFields.List.Items
            If parameters.Count > 0 Then
                result.Add("")
                result.Add("Parameters")
                For Each p As ParameterFieldDefinition In parameters
                    AddValue(result, "  " & p.Name & ": ", p.Value)
                Next
            End If

            For Each t As Table In report.Database.Tables.List.Items
                result.Add("")
                If t.Data Is Nothing Then
                    result.Add("Table " & t.Name & ": no data")
                    Continue For
                End If
                result.Add("Table " & t.Name & ": " & t.Data.Rows.Count & If(t.Data.Rows.Count = 1, " row", " rows"))
                If Not AddGrid(result, t.Data) Then AddRecords(result, t.Data)
            Next
            Return result
        End Function

        Friend Function Text(report As ReportDocument) As String
            Return String.Join(vbCrLf, Lines(report))
        End Function

        Private Function Cell(value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Return value.ToString()
        End Function

        ''' <summary>"label value", with the further lines of a many-line value indented under it.</summary>
        Private Sub AddValue(result As List(Of String), label As String, value As Object)
            Dim parts As String() = Cell(value).Replace(vbCrLf, vbLf).Replace(vbCr, vbLf).Split(CChar(vbLf))
            result.Add(label & parts(0))
            Dim indent As New String(" "c, label.Length)
            For i As Integer = 1 To parts.Length - 1
                result.Add(indent & parts(i))
            Next
        End Sub

        Private Function AddGrid(result As List(Of String), data As DataTable) As Boolean
            Dim n As Integer = data.Columns.Count
            Dim widths(n - 1) As Integer
            Dim cells As New List(Of String())
            For c As Integer = 0 To n - 1
                widths(c) = data.Columns(c).ColumnName.Length
            Next
            For Each row As DataRow In data.Rows
                Dim values(n - 1) As String
                For c As Integer = 0 To n - 1
                    values(c) = Cell(row(c)).Replace(vbCr, " ").Replace(vbLf, " ")
                    widths(c) = Math.Max(widths(c), values(c).Length)
                Next
                cells.Add(values)
            Next
            Dim total As Integer = 2
            For c As Integer = 0 To n - 1
                total += widths(c) + 2
            Next
            If total > GridWidth Then Return False

            Dim header(n - 1) As String
            Dim rule(n - 1) As String
            For c As Integer = 0 To n - 1
                header(c) = data.Columns(c).ColumnName.PadRight(widths(c))
                rule(c) = New String("-"c, widths(c))
            Next
            result.Add("  " & String.Join("  ", header).TrimEnd())
            result.Add("  " & String.Join("  ", rule))
            For Each values As String() In cells
                For c As Integer = 0 To n - 1
                    values(c) = values(c).PadRight(widths(c))
                Next
                result.Add("  " & String.Join("  ", values).TrimEnd())
            Next
            Return True
        End Function

        Private Sub AddRecords(result As List(Of String), data As DataTable)
            For r As Integer = 0 To data.Rows.Count - 1
                result.Add("  Row " & (r + 1))
                For c As Integer = 0 To data.Columns.Count - 1
                    AddValue(result, "    " & data.Columns(c).ColumnName & ": ", data.Rows(r)(c))
                Next
            Next
        End Sub

        ''' <summary>
        ''' Prints the plain page through PrintDocument to the report's printer (PrintOptions.PrinterName,
        ''' else the default printer) on its paper (A4/A5 from PrintOptions.PaperSize), no dialog.
        ''' Lines too long for the page are wrapped. A machine without a printer raises
        ''' InvalidPrinterException from PrintDocument.Print.
        ''' </summary>
        Friend Sub Print(report As ReportDocument)
            Dim source As List(Of String) = Lines(report)
            Using doc As New PrintDocument(), font As New Font(FontFamily.GenericMonospace, 9.0F)
                doc.DocumentName = report.ReportName
                doc.PrintController = New StandardPrintController()
                If Not String.IsNullOrEmpty(report.PrintOptions.PrinterName) Then
                    doc.PrinterSettings.PrinterName = report.PrintOptions.PrinterName
                End If
                SetPaper(doc, report.PrintOptions.PaperSize)

                Dim wrapped As List(Of String) = Nothing
                Dim nextLine As Integer = 0
                AddHandler doc.PrintPage,
                    Sub(sender As Object, e As PrintPageEventArgs)
                        ' Drawn in points, the unit Mono's printer surface takes whatever the page unit
                        ' says; MarginBounds is in hundredths of an inch.
                        e.Graphics.PageUnit = GraphicsUnit.Point
                        Dim m As Rectangle = e.MarginBounds
                        Dim area As New RectangleF(m.X * 0.72F, m.Y * 0.72F, m.Width * 0.72F, m.Height * 0.72F)
                        Dim format As StringFormat = StringFormat.GenericTypographic
                        Dim lineHeight As Single = font.GetHeight(e.Graphics)
                        If wrapped Is Nothing Then
                            Dim charWidth As Single = e.Graphics.MeasureString(New String("M"c, 20), font, PointF.Empty, format).Width / 20
                            wrapped = Wrap(source, Math.Max(20, CInt(Math.Floor(area.Width / charWidth))))
                        End If
                        Dim y As Single = area.Top
                        While nextLine < wrapped.Count AndAlso y + lineHeight <= area.Bottom
                            e.Graphics.DrawString(wrapped(nextLine), font, Brushes.Black, area.Left, y, format)
                            y += lineHeight
                            nextLine += 1
                        End While
                        e.HasMorePages = nextLine < wrapped.Count
                    End Sub
                doc.Print()
            End Using
        End Sub

        Private Sub SetPaper(doc As PrintDocument, size As CrystalDecisions.Shared.PaperSize)
            Dim kind As PaperKind
            Dim name As String
            Dim width, height As Integer ' hundredths of an inch
            Select Case size
                Case CrystalDecisions.Shared.PaperSize.PaperA4
                    kind = PaperKind.A4 : name = "A4" : width = 827 : height = 1169
                Case CrystalDecisions.Shared.PaperSize.PaperA5
                    kind = PaperKind.A5 : name = "A5" : width = 583 : height = 827
                Case Else
                    Return
            End Select
            For Each p As System.Drawing.Printing.PaperSize In doc.PrinterSettings.PaperSizes
                If p.Kind = kind Then
                    doc.DefaultPageSettings.PaperSize = p
                    Return
                End If
            Next
            doc.DefaultPageSettings.PaperSize = New System.Drawing.Printing.PaperSize(name, width, height)
        End Sub

        Private Function Wrap(source As List(Of String), columns As Integer) As List(Of String)
            Dim result As New List(Of String)
            For Each line As String In source
                Dim rest As String = line
                While rest.Length > columns
                    result.Add(rest.Substring(0, columns))
                    rest = "    " & rest.Substring(columns)
                End While
                result.Add(rest)
            Next
            Return result
        End Function

    End Module

End Namespace
