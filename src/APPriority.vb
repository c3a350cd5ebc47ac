Imports DevExpress.XtraPrinting

''' <summary>
''' Priority summary report over the ActionPlanLines rows of dsActionPlanReport; the layout is built
''' in InitializeComponent.
''' </summary>
Public Class APPriority

    Public Sub New()
        InitializeComponent()
        ' Hooks the report's own BeforePrint, not the chart's.
        AddHandler MyBase.BeforePrint, AddressOf APPriority_BeforePrint
    End Sub

    Private Sub XrPriorityChart_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrPriorityChart.BeforePrint

    End Sub

    Private Sub XrPriorityChart_CustomDrawSeries(sender As Object, e As DevExpress.XtraCharts.CustomDrawSeriesEventArgs) Handles XrPriorityChart.CustomDrawSeries

    End Sub

    Private Sub XrPriorityChart_CustomDrawSeriesPoint(sender As Object, e As DevExpress.XtraCharts.CustomDrawSeriesPointEventArgs) Handles XrPriorityChart.CustomDrawSeriesPoint

    End Sub
End Class
