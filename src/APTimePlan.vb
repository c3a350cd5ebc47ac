' Applies shared chart styling to the time table chart just before the report prints.
Imports DevExpress.XtraCharts
Public Class APTimePlan
    Private Sub XrTimeTableChart_CustomDrawSeriesPoint(ByVal sender As Object, ByVal e As DevExpress.XtraCharts.CustomDrawSeriesPointEventArgs) Handles XrTimeTableChart.CustomDrawSeriesPoint
        Try


        Catch ex As Exception

        End Try
    End Sub

    Private Sub APTimeTable_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles MyBase.BeforePrint
        Try
            ' Runs in BeforePrint so the styling is set before the chart renders; any exception
            ' from InitChart is caught and ignored.
            ReportsLookAndFeel.InitChart(XrTimeTableChart)
        Catch ex As Exception

        End Try
    End Sub
End Class
