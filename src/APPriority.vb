' Fills a priority summary table and pie chart just before the report prints. The constructor
' hooks the report's own BeforePrint, whose handler reads ActionPlanLines from the typed dataset
' in DataSource. It puts a row count per priority in the cells and in the chart's first series,
' then applies shared chart styling.
Imports DevExpress.XtraPrinting

Public Class APPriority

    Public Sub New()
        InitializeComponent()
        ' Counts are taken at print time, so DataSource must be set before printing.
        AddHandler MyBase.BeforePrint, AddressOf APPriority_BeforePrint
    End Sub

    Private Sub APPriority_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs)
        Try
            ' Counts the lines of each priority, matched without regard to case, into its cell and
            ' one pie point, in the palette's order: high, medium, low.
            Dim levels() As String = {"High", "Medium", "Low"}
            Dim cells() As DevExpress.XtraReports.UI.XRTableCell = {XrCellHigh, XrCellMedium, XrCellLow}
            ' DataSource must hold a dsActionPlanReport for this cast to succeed.
            Dim lines As dsActionPlanReport.ActionPlanLinesDataTable = CType(DataSource, dsActionPlanReport).ActionPlanLines
            ' Clearing first keeps a repeated print from stacking a second set of three points.
            XrPriorityChart.Series(0).Points.Clear()
            For i As Integer = 0 To levels.Length - 1
                Dim count As Integer = 0
                For Each line As dsActionPlanReport.ActionPlanLinesRow In lines
                    ' Null or unmatched priorities are counted nowhere; rows "High", "high", null
                    ' and "Urgent" give High 2, Medium 0, Low 0.
                    If Not line.IsPriorityNull AndAlso String.Equals(line.Priority, levels(i), StringComparison.OrdinalIgnoreCase) Then count += 1
                Next
                cells(i).Text = count.ToString()
                XrPriorityChart.Series(0).Points.Add(New DevExpress.XtraCharts.SeriesPoint(levels(i), count))
            Next
            ReportsLookAndFeel.InitChart(XrPriorityChart)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub XrPriorityChart_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrPriorityChart.BeforePrint

    End Sub

    Private Sub XrPriorityChart_CustomDrawSeries(sender As Object, e As DevExpress.XtraCharts.CustomDrawSeriesEventArgs) Handles XrPriorityChart.CustomDrawSeries

    End Sub

    Private Sub XrPriorityChart_CustomDrawSeriesPoint(sender As Object, e As DevExpress.XtraCharts.CustomDrawSeriesPointEventArgs) Handles XrPriorityChart.CustomDrawSeriesPoint

    End Sub
End Class
