Imports DevExpress.XtraReports.UI

''' <summary>
''' The host's part: ReportExample ReportClassName data.xml|- out.html creates the report, reads the
''' XML file into the DataSet it binds and exports the report as HTML.
''' </summary>
Module Program

    Function Main(args As String()) As Integer
        If args.Length <> 3 Then
            Console.Error.WriteLine("usage: ReportExample <ReportClassName> <data.xml or -> <out.html>")
            Return 2
        End If
        Dim reportType = GetType(BriveNor.ReportLibrary.BaseReport).Assembly.GetType("BriveNor.ReportLibrary." & args(0))
        If reportType Is Nothing Then
            Console.Error.WriteLine("no report named " & args(0))
            Return 2
        End If
        Dim report = CType(Activator.CreateInstance(reportType), XtraReport)
        If args(1) <> "-" Then BoundDataSet(report).ReadXml(args(1))
        report.ExportToHtml(args(2))
        Return 0
    End Function

    ''' <summary>The report's DataSource, else that of a chart on one of its bands.</summary>
    Function BoundDataSet(report As XtraReport) As DataSet
        If report.DataSource IsNot Nothing Then Return CType(report.DataSource, DataSet)
        Return report.Bands.SelectMany(Function(band) band.Controls).OfType(Of XRChart)().Select(Function(chart) CType(chart.DataSource, DataSet)).First(Function(data) data IsNot Nothing)
    End Function
End Module
