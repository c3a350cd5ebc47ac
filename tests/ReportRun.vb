Imports System.Net
Imports System.Text.RegularExpressions

''' <summary>Runs a report as a host does, and reads what it printed.</summary>
Friend Module ReportRun

    ''' <summary>Reads the XML into the DataSet the report (or its chart) binds, exports, returns the HTML.</summary>
    Function Export(report As XtraReport, Optional xml As XElement = Nothing) As String
        If xml IsNot Nothing Then
            Dim data = If(TryCast(report.DataSource, DataSet), report.Bands.SelectMany(Function(band) band.Controls).OfType(Of XRChart)().First().DataSource)
            data.ReadXml(New StringReader(xml.ToString()))
        End If
        Dim path = IO.Path.GetTempFileName()
        report.ExportToHtml(path)
        Return File.ReadAllText(path)
    End Function

    ''' <summary>The text that the named control printed, each time it printed.</summary>
    Function Texts(html As String, name As String) As String()
        Return Regex.Matches(html, "data-name=""" & name & """[^>]*>([^<]*)<").Cast(Of Match)().Select(Function(m) WebUtility.HtmlDecode(m.Groups(1).Value)).ToArray()
    End Function

    ''' <summary>The colour that the named control printed in, each time it printed.</summary>
    Function Colours(html As String, name As String) As String()
        Return Regex.Matches(html, "data-name=""" & name & """( style=""color:([^""]*)"")?").Cast(Of Match)().Select(Function(m) m.Groups(2).Value).ToArray()
    End Function

    ''' <summary>The printed bands in order, margins left out.</summary>
    Function BandNames(html As String) As String()
        Return Regex.Matches(html, "data-band=""([^""]*)""").Cast(Of Match)().Select(Function(m) m.Groups(1).Value).Where(Function(name) Not name.EndsWith("Margin")).ToArray()
    End Function

    ''' <summary>What each band of that name printed.</summary>
    Function Bands(html As String, name As String) As String()
        Return Regex.Matches(html, "data-band=""" & name & """>(.*?)(?=<div data-band=|</body>)", RegexOptions.Singleline).Cast(Of Match)().Select(Function(m) m.Groups(1).Value).ToArray()
    End Function

    ''' <summary>Series, argument, values, label and colour of each chart point.</summary>
    Function ChartPoints(html As String) As String()()
        Return Regex.Matches(html, "<tr><td>(.*?)</td><td>(.*?)</td><td>(.*?)</td><td>(.*?)</td><td>(.*?)</td></tr>").Cast(Of Match)().Select(Function(m) Enumerable.Range(1, 5).Select(Function(i) WebUtility.HtmlDecode(m.Groups(i).Value)).ToArray()).ToArray()
    End Function
End Module
