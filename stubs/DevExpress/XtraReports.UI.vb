' Stand-in for the reporting library's DevExpress.XtraReports.UI namespace, which can't be had here.
' Only the types and members that the report library and its example call. It does no layout,
' pagination, fonts or drawing: CreateDocument runs the reports' own bindings, data members, group
' and sort fields, detail reports and event handlers on real data, and ExportToHtml writes what
' was printed as plain HTML.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.IO
Imports System.Net
Imports System.Text
Imports DevExpress.XtraCharts
Imports DevExpress.XtraPrinting

Namespace DevExpress.XtraReports.UI

    Public Enum XRColumnSortOrder
        None
        Ascending
        Descending
    End Enum

    Public Enum PageBreak
        None
        BeforeBand
    End Enum

    Public Enum MultiColumnMode
        None
        UseColumnCount
    End Enum

    Public Enum VerticalAnchorStyles
        None
        Bottom
    End Enum

    Public Class PrintOnPageEventArgs
        Inherits EventArgs
    End Class

    Public Delegate Sub PrintOnPageEventHandler(sender As Object, e As PrintOnPageEventArgs)

    Public Class XRBinding
        Public Sub New(propertyName As String, dataSource As Object, dataMember As String)
            Me.New(propertyName, dataSource, dataMember, Nothing)
        End Sub

        Public Sub New(propertyName As String, dataSource As Object, dataMember As String, formatString As String)
            Me.PropertyName = propertyName
            Me.DataMember = dataMember
            Me.FormatString = formatString
        End Sub

        Public ReadOnly Property PropertyName As String
        Public ReadOnly Property DataMember As String
        Public ReadOnly Property FormatString As String
    End Class

    Public Class GroupField
        Public Sub New(fieldName As String, sortOrder As XRColumnSortOrder)
            Me.FieldName = fieldName
            Me.SortOrder = sortOrder
        End Sub

        Public ReadOnly Property FieldName As String
        Public ReadOnly Property SortOrder As XRColumnSortOrder
    End Class

    Public Class StylePriority
        Public Property UseBackColor As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseFont As Boolean = True
        Public Property UsePadding As Boolean = True
        Public Property UseTextAlignment As Boolean = True
    End Class

    Public Class XRControlStyle
        Public Property Name As String
    End Class

    Public Class XRControlCollection
        Inherits List(Of XRControl)

        ''' <summary>A control that the collection holds already keeps its place.</summary>
        Public Shadows Sub AddRange(controls As IEnumerable(Of XRControl))
            MyBase.AddRange(controls.Where(Function(control) Not Contains(control)).ToList())
        End Sub

        Public Sub SetChildIndex(control As XRControl, index As Integer)
            If Remove(control) Then Insert(index, control)
        End Sub
    End Class

    ''' <summary>
    ''' Reads the DataSet the way bindings and data members name it: "Table.Relation.Column".
    ''' </summary>
    Friend Module DataPaths

        ''' <summary>The child table of the relation of that name, else the table of that name.</summary>
        Function ResolveTable(data As DataSet, name As String) As DataTable
            If data.Relations.Contains(name) Then Return data.Relations(name).ChildTable
            Return data.Tables(name)
        End Function

        ''' <summary>The rows of the first table, then for each row its child rows through each relation in turn.</summary>
        Function GetRows(data As DataSet, dataMember As String) As List(Of DataRow)
            Dim parts = dataMember.Split("."c)
            Dim rows As IEnumerable(Of DataRow) = data.Tables(parts(0)).Rows.Cast(Of DataRow)()
            For Each relation In parts.Skip(1)
                rows = rows.SelectMany(Function(row) row.GetChildRows(relation))
            Next
            Return rows.ToList()
        End Function

        ''' <summary>The row itself, or its ancestor through parent relations, that belongs to the table.</summary>
        Function FindRow(row As DataRow, table As DataTable) As DataRow
            If row Is Nothing OrElse row.Table Is table Then Return row
            For Each relation As DataRelation In row.Table.ParentRelations
                Dim found = FindRow(row.GetParentRow(relation), table)
                If found IsNot Nothing Then Return found
            Next
            Return Nothing
        End Function

        ''' <summary>The value that a member names for the current row; Nothing where there is none.</summary>
        Function GetValue(row As DataRow, member As String) As Object
            If row Is Nothing Then Return Nothing
            Dim parts = member.Split("."c)
            If parts.Length > 1 Then row = FindRow(row, ResolveTable(row.Table.DataSet, parts(parts.Length - 2)))
            If row Is Nothing OrElse Not row.Table.Columns.Contains(parts.Last()) Then Return Nothing
            Return row(parts.Last())
        End Function

        ''' <summary>A field is the last segment of its name.</summary>
        Function FieldValue(row As DataRow, field As GroupField) As Object
            Dim column = field.FieldName.Split("."c).Last()
            If row Is Nothing OrElse Not row.Table.Columns.Contains(column) Then Return Nothing
            Return row(column)
        End Function

        Function Encode(text As Object) As String
            Return WebUtility.HtmlEncode(Convert.ToString(text))
        End Function

        ''' <summary>Orders database values, DBNull first.</summary>
        Friend Class ValueComparer
            Implements IComparer(Of Object)

            Public Function Compare(x As Object, y As Object) As Integer Implements IComparer(Of Object).Compare
                If x Is Nothing OrElse y Is Nothing OrElse IsDBNull(x) OrElse IsDBNull(y) Then
                    Return (y Is Nothing OrElse IsDBNull(y)).CompareTo(x Is Nothing OrElse IsDBNull(x))
                End If
                Return Comparer.Default.Compare(x, y)
            End Function
        End Class
    End Module

    Public Class XRControl
        Inherits Component
        Implements ISupportInitialize

        Public Property Name As String
        Public Property Text As String
        Public Property Tag As Object
        Public Property ForeColor As Color
        Public Property Borders As BorderSide
        Public Property Padding As PaddingInfo
        Public Property StyleName As String
        Public ReadOnly Property StylePriority As New StylePriority()
        Public Property CanGrow As Boolean = True
        Public Property CanShrink As Boolean
        Public Property Multiline As Boolean
        Public Property WordWrap As Boolean = True
        Public Property KeepTogether As Boolean
        Public Property AnchorVertical As VerticalAnchorStyles
        Public Property Target As String
        Public ReadOnly Property DataBindings As New List(Of XRBinding)
        Public ReadOnly Property Controls As New XRControlCollection()

        Public Event BeforePrint As PrintEventHandler
        Public Event PrintOnPage As PrintOnPageEventHandler

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Friend Sub RaiseBeforePrint()
            RaiseEvent BeforePrint(Me, New PrintEventArgs())
        End Sub

        ''' <summary>
        ''' Takes each binding's value from the current row into the property the binding names,
        ''' raises BeforePrint and PrintOnPage, then writes the control. What a handler changes stays.
        ''' </summary>
        Friend Sub Print(row As DataRow, report As XtraReport, html As StringBuilder)
            For Each binding In DataBindings
                Dim value = GetValue(row, binding.DataMember)
                If IsDBNull(value) Then value = Nothing
                If value IsNot Nothing AndAlso Not String.IsNullOrEmpty(binding.FormatString) Then value = String.Format(binding.FormatString, value)
                Dim target = Me.GetType().GetProperty(binding.PropertyName)
                If target.PropertyType Is GetType(String) Then value = Convert.ToString(value)
                If value Is Nothing OrElse target.PropertyType.IsInstanceOfType(value) Then target.SetValue(Me, value)
            Next
            RaiseBeforePrint()
            RaiseEvent PrintOnPage(Me, New PrintOnPageEventArgs())
            WriteHtml(row, report, html)
        End Sub

        ''' <summary>A container: its controls in order.</summary>
        Friend Overridable Sub WriteHtml(row As DataRow, report As XtraReport, html As StringBuilder)
            html.Append("<div" & Attributes() & ">")
            For Each control In Controls
                control.Print(row, report, html)
            Next
            html.AppendLine("</div>")
        End Sub

        Friend Function Attributes() As String
            Dim result = String.Format(" class=""{0}"" data-name=""{1}""", Encode(StyleName), Encode(Name))
            If Not ForeColor.IsEmpty Then result &= String.Format(" style=""color:{0}""", ColorTranslator.ToHtml(ForeColor))
            Return result
        End Function
    End Class

    Public Class XRLabel
        Inherits XRControl

        Friend Overrides Sub WriteHtml(row As DataRow, report As XtraReport, html As StringBuilder)
            html.AppendLine("<div" & Attributes() & ">" & Encode(Text) & "</div>")
        End Sub
    End Class

    Public Class XRTableCell
        Inherits XRLabel

        Public Property Weight As Double

        Friend Overrides Sub WriteHtml(row As DataRow, report As XtraReport, html As StringBuilder)
            html.Append("<td" & Attributes() & ">" & Encode(Text) & "</td>")
        End Sub
    End Class

    Public Class XRTableRow
        Inherits XRControl

        Public ReadOnly Property Cells As New List(Of XRTableCell)
        Public Property Weight As Double
        Public Property EvenStyleName As String
        Public Property OddStyleName As String

        Friend Overrides Sub WriteHtml(row As DataRow, report As XtraReport, html As StringBuilder)
            html.Append("<tr" & Attributes() & ">")
            For Each cell In Cells
                cell.Print(row, report, html)
            Next
            html.AppendLine("</tr>")
        End Sub
    End Class

    Public Class XRTable
        Inherits XRControl

        Public ReadOnly Property Rows As New List(Of XRTableRow)

        Friend Overrides Sub WriteHtml(row As DataRow, report As XtraReport, html As StringBuilder)
            html.AppendLine("<table" & Attributes() & ">")
            For Each tableRow In Rows
                tableRow.Print(row, report, html)
            Next
            html.AppendLine("</table>")
        End Sub
    End Class

    Public Class XRPanel
        Inherits XRControl
    End Class

    Public Class XRLine
        Inherits XRControl

        Friend Overrides Sub WriteHtml(row As DataRow, report As XtraReport, html As StringBuilder)
            html.AppendLine("<hr" & Attributes() & ">")
        End Sub
    End Class

    Public Class XRPageInfo
        Inherits XRControl

        Public Property PageInfo As PageInfo

        ''' <summary>Everything prints on one page: the page number is 1.</summary>
        Friend Overrides Sub WriteHtml(row As DataRow, report As XtraReport, html As StringBuilder)
            Dim value = If(PageInfo = XtraPrinting.PageInfo.DateTime, Date.Today.ToShortDateString(), "1")
            html.AppendLine("<div" & Attributes() & ">" & Encode(value) & "</div>")
        End Sub
    End Class

    Public Class XRPictureBox
        Inherits XRControl

        Public Property Image As Image
        Public Property Sizing As ImageSizeMode

        Friend Overrides Sub WriteHtml(row As DataRow, report As XtraReport, html As StringBuilder)
            If Image Is Nothing Then Return
            Using png As New MemoryStream()
                Image.Save(png, Imaging.ImageFormat.Png)
                html.AppendLine("<img" & Attributes() & " src=""data:image/png;base64," & Convert.ToBase64String(png.ToArray()) & """>")
            End Using
        End Sub
    End Class

    Public Class XRChart
        Inherits XRControl

        Public Property DataSource As Object
        Public Property Diagram As Diagram
        Public ReadOnly Property Legend As New Legend()
        Public Property PaletteName As String
        Public ReadOnly Property PaletteRepository As New PaletteRepository()
        Public ReadOnly Property Series As New List(Of Global.DevExpress.XtraCharts.Series)
        Public ReadOnly Property SeriesTemplate As New Global.DevExpress.XtraCharts.Series()
        Public ReadOnly Property Titles As New List(Of ChartTitle)

        Public Event CustomDrawSeries As CustomDrawSeriesEventHandler
        Public Event CustomDrawSeriesPoint As CustomDrawSeriesPointEventHandler

        Public WriteOnly Property SeriesSerializable As Global.DevExpress.XtraCharts.Series()
            Set(value As Global.DevExpress.XtraCharts.Series())
                Series.Clear()
                Series.AddRange(value)
            End Set
        End Property

        ''' <summary>
        ''' A table of each series' points: those from its data members, then those that code added.
        ''' Colours come from the palette named by PaletteName: a pie's points take one entry each,
        ''' other series one entry a series.
        ''' </summary>
        Friend Overrides Sub WriteHtml(row As DataRow, report As XtraReport, html As StringBuilder)
            Dim data = TryCast(If(DataSource, report.DataSource), DataSet)
            Dim palette As Palette = Nothing
            PaletteRepository.TryGetValue(If(PaletteName, ""), palette)
            Dim entry = 0
            html.AppendLine("<table" & Attributes() & "><tr><th>Series</th><th>Argument</th><th>Values</th><th>Label</th><th>Colour</th></tr>")
            For Each chartSeries In Series
                RaiseEvent CustomDrawSeries(Me, New CustomDrawSeriesEventArgs())
                Dim pie = TypeOf chartSeries.View Is PieSeriesView
                For Each point In BoundPoints(chartSeries, data).Concat(chartSeries.Points)
                    Dim values = String.Join("; ", point.Values)
                    Dim e As New CustomDrawSeriesPointEventArgs(point, values)
                    RaiseEvent CustomDrawSeriesPoint(Me, e)
                    Dim colour = If(palette Is Nothing OrElse palette.Count = 0, "", ColorTranslator.ToHtml(palette(entry Mod palette.Count).Color))
                    If pie Then entry += 1
                    html.AppendLine(String.Format("<tr><td>{0}</td><td>{1}</td><td>{2}</td><td>{3}</td><td>{4}</td></tr>",
                                                  Encode(chartSeries.Name), Encode(point.Argument), Encode(values), Encode(e.LabelText), colour))
                Next
                If Not pie Then entry += 1
            Next
            html.AppendLine("</table>")
        End Sub

        ''' <summary>One point a row of the argument's table; a row lacking a value gives none.</summary>
        Private Shared Iterator Function BoundPoints(chartSeries As Global.DevExpress.XtraCharts.Series, data As DataSet) As IEnumerable(Of SeriesPoint)
            If data Is Nothing OrElse String.IsNullOrEmpty(chartSeries.ArgumentDataMember) Then Return
            Dim path = chartSeries.ArgumentDataMember.Split("."c)
            Dim members = chartSeries.ValueDataMembersSerializable.Split(";"c)
            For Each view As DataRowView In ResolveTable(data, path(path.Length - 2)).DefaultView
                Dim values = members.Select(Function(member) GetValue(view.Row, member)).ToArray()
                If values.Any(Function(value) value Is Nothing OrElse IsDBNull(value)) Then Continue For
                Yield New SeriesPoint(GetValue(view.Row, chartSeries.ArgumentDataMember), values) With {.Tag = view}
            Next
        End Function
    End Class

    Public Class Band
        Inherits XRControl

        Public Property HeightF As Single
        Public Property PageBreak As PageBreak

        Friend Overrides Sub WriteHtml(row As DataRow, report As XtraReport, html As StringBuilder)
            html.AppendLine("<div data-band=""" & Encode(Name) & """>")
            For Each control In Controls
                control.Print(row, report, html)
            Next
            html.AppendLine("</div>")
        End Sub
    End Class

    Public Class TopMarginBand
        Inherits Band
    End Class

    Public Class BottomMarginBand
        Inherits Band
    End Class

    Public Class ReportHeaderBand
        Inherits Band
    End Class

    Public Class ReportFooterBand
        Inherits Band
    End Class

    Public Class PageHeaderBand
        Inherits Band
    End Class

    Public Class MultiColumn
        Public Property ColumnCount As Integer
        Public Property Mode As MultiColumnMode
    End Class

    Public Class DetailBand
        Inherits Band

        Public Property KeepTogetherWithDetailReports As Boolean
        Public ReadOnly Property MultiColumn As New MultiColumn()
        Public ReadOnly Property SortFields As New List(Of GroupField)
    End Class

    Public Class GroupHeaderBand
        Inherits Band

        Public ReadOnly Property GroupFields As New List(Of GroupField)
        Public Property RepeatEveryPage As Boolean

        Friend Function GroupKey(row As DataRow) As String
            Return String.Join(vbTab, GroupFields.Select(Function(field) Convert.ToString(FieldValue(row, field))))
        End Function
    End Class

    Public Class GroupFooterBand
        Inherits Band
    End Class

    Public Class ReportPrintOptions
        Public Property PrintOnEmptyDataSource As Boolean = True
        Public Property DetailCountOnEmptyDataSource As Integer = 1
    End Class

    ''' <summary>What a report and a detail report share: bands over the rows of a data member.</summary>
    Public Class XtraReportBase
        Inherits Band

        Public Property DataSource As Object
        Public Property DataMember As String
        Public ReadOnly Property ReportPrintOptions As New ReportPrintOptions()

        Public ReadOnly Property Bands As XRControlCollection
            Get
                Return Controls
            End Get
        End Property

        ''' <summary>
        ''' Header bands, then per row: the group headers whose group starts there (a header with no
        ''' fields once, before the first row), Detail, each detail report over the row's child rows,
        ''' the group footers whose group ends there; then footer bands.
        ''' </summary>
        Friend Sub PrintBands(rows As List(Of DataRow), report As XtraReport, html As StringBuilder)
            Dim bands = Controls.OfType(Of Band)().ToList()
            Dim headers = bands.OfType(Of GroupHeaderBand)().ToList()
            Dim footers = bands.OfType(Of GroupFooterBand)().ToList()
            Dim detail = bands.OfType(Of DetailBand)().FirstOrDefault()
            If rows.Count > 0 AndAlso rows(0) IsNot Nothing Then rows = Sort(rows, headers.SelectMany(Function(h) h.GroupFields).Concat(If(detail Is Nothing, New List(Of GroupField), detail.SortFields)))

            PrintKinds(bands, {GetType(TopMarginBand), GetType(ReportHeaderBand), GetType(PageHeaderBand)}, report, html)
            For i = 0 To rows.Count - 1
                Dim row = rows(i)
                Dim first = i = 0, last = i = rows.Count - 1
                Dim previous = If(first, Nothing, rows(i - 1))
                Dim following = If(last, Nothing, rows(i + 1))
                Dim starts = Enumerable.Range(0, headers.Count).Where(Function(k) first OrElse headers(k).GroupKey(row) <> headers(k).GroupKey(previous)).DefaultIfEmpty(headers.Count).First()
                For k = starts To headers.Count - 1
                    headers(k).Print(row, report, html)
                Next
                If detail IsNot Nothing Then detail.Print(row, report, html)
                For Each detailReport In bands.OfType(Of DetailReportBand)()
                    detailReport.PrintChildRows(row, report, html)
                Next
                Dim ends = Enumerable.Range(0, footers.Count).Where(Function(k) last OrElse (k < headers.Count AndAlso headers(k).GroupKey(row) <> headers(k).GroupKey(following))).DefaultIfEmpty(footers.Count).First()
                For k = footers.Count - 1 To ends Step -1
                    footers(k).Print(row, report, html)
                Next
            Next
            PrintKinds(bands, {GetType(ReportFooterBand), GetType(BottomMarginBand)}, report, html)
        End Sub

        ''' <summary>Bands that print once, outside the rows, kind by kind.</summary>
        Private Shared Sub PrintKinds(bands As List(Of Band), kinds As Type(), report As XtraReport, html As StringBuilder)
            For Each kind In kinds
                For Each band In bands.Where(Function(b) kind.IsInstanceOfType(b))
                    band.Print(Nothing, report, html)
                Next
            Next
        End Sub

        Private Shared Function Sort(rows As List(Of DataRow), fields As IEnumerable(Of GroupField)) As List(Of DataRow)
            Dim sorted = rows.OrderBy(Function(row) 0)
            For Each field In fields.Where(Function(f) rows(0).Table.Columns.Contains(f.FieldName.Split("."c).Last()))
                If field.SortOrder = XRColumnSortOrder.Descending Then
                    sorted = sorted.ThenByDescending(Function(row) FieldValue(row, field), New ValueComparer())
                Else
                    sorted = sorted.ThenBy(Function(row) FieldValue(row, field), New ValueComparer())
                End If
            Next
            Return sorted.ToList()
        End Function
    End Class

    Public Class DetailReportBand
        Inherits XtraReportBase

        Public Property Level As Integer

        ''' <summary>The current row's child rows through the last relation of the DataMember.</summary>
        Friend Sub PrintChildRows(row As DataRow, report As XtraReport, html As StringBuilder)
            Dim rows = If(row Is Nothing, New List(Of DataRow), row.GetChildRows(DataMember.Split("."c).Last()).ToList())
            If rows.Count = 0 Then
                If Not ReportPrintOptions.PrintOnEmptyDataSource Then Return
                rows.Add(Nothing)
            End If
            PrintBands(rows, report, html)
        End Sub
    End Class

    Public Class XtraReport
        Inherits XtraReportBase

        Private document As String

        Public Property Version As String
        Public Property Landscape As Boolean
        Public Property Margins As Margins
        Public Property PageHeight As Integer
        Public Property PageWidth As Integer
        Public ReadOnly Property StyleSheet As New List(Of XRControlStyle)

        ''' <summary>Prints the report: BeforePrint once, then its bands over the DataMember's rows.</summary>
        Public Sub CreateDocument()
            Dim html As New StringBuilder()
            RaiseBeforePrint()
            Dim data = TryCast(DataSource, DataSet)
            PrintBands(If(data Is Nothing, New List(Of DataRow) From {Nothing}, GetRows(data, DataMember)), Me, html)
            document = html.ToString()
        End Sub

        Public Sub ExportToHtml(path As String)
            If document Is Nothing Then CreateDocument()
            File.WriteAllText(path, "<!DOCTYPE html>" & vbLf & "<html><head><meta charset=""utf-8""></head><body>" & vbLf & document & "</body></html>" & vbLf)
        End Sub
    End Class

End Namespace
