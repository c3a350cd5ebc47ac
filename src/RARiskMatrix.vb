' Labels each point in the matrix chart with the ScenarioLine value from the data row stored in
' its Tag.
Imports DevExpress.XtraCharts

Public Class RARiskMatrix

    Private Sub XrMatrixChart_CustomDrawSeriesPoint(ByVal sender As Object, ByVal e As DevExpress.XtraCharts.CustomDrawSeriesPointEventArgs) Handles XrMatrixChart.CustomDrawSeriesPoint
        Try
            ' If the Tag is not a DataRowView or lacks that column, the exception is swallowed and
            ' the point keeps its default label.
            e.LabelText = CStr(CType(e.SeriesPoint.Tag, System.Data.DataRowView)("ScenarioLine"))
        Catch ex As Exception

        End Try
    End Sub
End Class
