<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RARiskMatrix
    Inherits BriveNor.ReportLibrary.BaseReport

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RARiskMatrix))
        Dim Diagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim PointSeriesView1 As DevExpress.XtraCharts.PointSeriesView = New DevExpress.XtraCharts.PointSeriesView()
        Dim PointSeriesView2 As DevExpress.XtraCharts.PointSeriesView = New DevExpress.XtraCharts.PointSeriesView()
        Dim ChartTitle2 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle()
        Me.XrMatrixChart = New DevExpress.XtraReports.UI.XRChart()
        Me.DsScenarioList1 = New BriveNor.ReportLibrary.dsScenarioList()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrTableLegend = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrCellLegendMove = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCellLegendAvoid = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrCellLegendAccept = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCellLegendDecrease = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.DsScenarioList = New BriveNor.ReportLibrary.dsScenarioList()
        CType(Me.XrMatrixChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Diagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsScenarioList1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTableLegend, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsScenarioList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        resources.ApplyResources(Me.Detail, "Detail")
        '
        'XrBaseLine1
        '
        resources.ApplyResources(Me.XrBaseLine1, "XrBaseLine1")
        '
        'TopMargin
        '
        resources.ApplyResources(Me.TopMargin, "TopMargin")
        '
        'XrBaseLineTopLine
        '
        resources.ApplyResources(Me.XrBaseLineTopLine, "XrBaseLineTopLine")
        '
        'XRBaseLogoLabel
        '
        resources.ApplyResources(Me.XRBaseLogoLabel, "XRBaseLogoLabel")
        '
        'XrPageInfo1
        '
        resources.ApplyResources(Me.XrPageInfo1, "XrPageInfo1")
        '
        'XRPicBaseLogo
        '
        resources.ApplyResources(Me.XRPicBaseLogo, "XRPicBaseLogo")
        '
        'XrBasePageInfoDateTime
        '
        resources.ApplyResources(Me.XrBasePageInfoDateTime, "XrBasePageInfoDateTime")
        '
        'XrMatrixChart
        '
        resources.ApplyResources(Me.XrMatrixChart, "XrMatrixChart")
        Me.XrMatrixChart.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrMatrixChart.DataSource = Me.DsScenarioList1
        Diagram1.AxisX.GridLines.Color = System.Drawing.Color.Transparent
        Diagram1.AxisX.GridLines.MinorColor = System.Drawing.Color.Silver
        Diagram1.AxisX.GridLines.MinorVisible = True
        Diagram1.AxisX.GridLines.Visible = True
        Diagram1.AxisX.MinorCount = 1
        Diagram1.AxisX.NumericScaleOptions.AutoGrid = False
        Diagram1.AxisX.Tickmarks.Visible = False
        Diagram1.AxisX.Title.Text = resources.GetString("resource.Text")
        Diagram1.AxisX.Title.Visible = True
        Diagram1.AxisX.VisibleInPanesSerializable = "-1"
        Diagram1.AxisX.VisualRange.Auto = False
        Diagram1.AxisX.VisualRange.AutoSideMargins = False
        Diagram1.AxisX.VisualRange.MaxValueSerializable = "5.5"
        Diagram1.AxisX.VisualRange.MinValueSerializable = "0.5"
        Diagram1.AxisX.VisualRange.SideMarginsValue = 0.0R
        Diagram1.AxisX.WholeRange.Auto = False
        Diagram1.AxisX.WholeRange.AutoSideMargins = False
        Diagram1.AxisX.WholeRange.MaxValueSerializable = "5.5"
        Diagram1.AxisX.WholeRange.MinValueSerializable = "0.5"
        Diagram1.AxisX.WholeRange.SideMarginsValue = 0.0R
        Diagram1.AxisY.GridLines.Color = System.Drawing.Color.Transparent
        Diagram1.AxisY.GridLines.MinorColor = System.Drawing.Color.Silver
        Diagram1.AxisY.GridLines.MinorVisible = True
        Diagram1.AxisY.MinorCount = 1
        Diagram1.AxisY.NumericScaleOptions.AutoGrid = False
        Diagram1.AxisY.Tickmarks.Visible = False
        Diagram1.AxisY.Title.Text = resources.GetString("resource.Text1")
        Diagram1.AxisY.Title.Visible = True
        Diagram1.AxisY.VisibleInPanesSerializable = "-1"
        Diagram1.AxisY.VisualRange.Auto = False
        Diagram1.AxisY.VisualRange.AutoSideMargins = False
        Diagram1.AxisY.VisualRange.MaxValueSerializable = "5.5"
        Diagram1.AxisY.VisualRange.MinValueSerializable = "0.5"
        Diagram1.AxisY.VisualRange.SideMarginsValue = 0.0R
        Diagram1.AxisY.WholeRange.Auto = False
        Diagram1.AxisY.WholeRange.AutoSideMargins = False
        Diagram1.AxisY.WholeRange.MaxValueSerializable = "5.5"
        Diagram1.AxisY.WholeRange.MinValueSerializable = "0.5"
        Diagram1.AxisY.WholeRange.SideMarginsValue = 0.0R
        Me.XrMatrixChart.Diagram = Diagram1
        Me.XrMatrixChart.Legend.Visible = False
        Me.XrMatrixChart.Name = "XrMatrixChart"
        Series1.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Numerical
        resources.ApplyResources(Series1, "Series1")
        Series1.SeriesPointsSortingKey = DevExpress.XtraCharts.SeriesPointKey.Value_1
        Series1.View = PointSeriesView1
        Me.XrMatrixChart.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1}
        Me.XrMatrixChart.SeriesTemplate.View = PointSeriesView2
        Me.XrMatrixChart.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle2})
        '
        'DsScenarioList1
        '
        Me.DsScenarioList1.DataSetName = "dsScenarioList"
        Me.DsScenarioList1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTableLegend, Me.XrLabel1, Me.XrMatrixChart})
        resources.ApplyResources(Me.ReportHeader, "ReportHeader")
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrTableLegend
        '
        resources.ApplyResources(Me.XrTableLegend, "XrTableLegend")
        Me.XrTableLegend.Name = "XrTableLegend"
        Me.XrTableLegend.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2})
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrCellLegendMove, Me.XrCellLegendAvoid})
        Me.XrTableRow1.Name = "XrTableRow1"
        resources.ApplyResources(Me.XrTableRow1, "XrTableRow1")
        '
        'XrCellLegendMove
        '
        resources.ApplyResources(Me.XrCellLegendMove, "XrCellLegendMove")
        Me.XrCellLegendMove.Name = "XrCellLegendMove"
        Me.XrCellLegendMove.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        '
        'XrCellLegendAvoid
        '
        resources.ApplyResources(Me.XrCellLegendAvoid, "XrCellLegendAvoid")
        Me.XrCellLegendAvoid.Name = "XrCellLegendAvoid"
        Me.XrCellLegendAvoid.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrCellLegendAccept, Me.XrCellLegendDecrease})
        Me.XrTableRow2.Name = "XrTableRow2"
        resources.ApplyResources(Me.XrTableRow2, "XrTableRow2")
        '
        'XrCellLegendAccept
        '
        resources.ApplyResources(Me.XrCellLegendAccept, "XrCellLegendAccept")
        Me.XrCellLegendAccept.Name = "XrCellLegendAccept"
        Me.XrCellLegendAccept.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        '
        'XrCellLegendDecrease
        '
        resources.ApplyResources(Me.XrCellLegendDecrease, "XrCellLegendDecrease")
        Me.XrCellLegendDecrease.Name = "XrCellLegendDecrease"
        Me.XrCellLegendDecrease.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        '
        'XrLabel1
        '
        resources.ApplyResources(Me.XrLabel1, "XrLabel1")
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.StyleName = "Title"
        '
        'DsScenarioList
        '
        Me.DsScenarioList.DataSetName = "dsScenarioList"
        Me.DsScenarioList.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RARiskMatrix
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.BottomMargin, Me.TopMargin, Me.ReportHeader})
        resources.ApplyResources(Me, "$this")
        Me.Version = "13.2"
        Me.Controls.SetChildIndex(Me.ReportHeader, 0)
        Me.Controls.SetChildIndex(Me.TopMargin, 0)
        Me.Controls.SetChildIndex(Me.BottomMargin, 0)
        Me.Controls.SetChildIndex(Me.Detail, 0)
        CType(Diagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrMatrixChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsScenarioList1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTableLegend, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsScenarioList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents XrMatrixChart As DevExpress.XtraReports.UI.XRChart
    Friend WithEvents DsScenarioList1 As BriveNor.ReportLibrary.dsScenarioList
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents DsScenarioList As BriveNor.ReportLibrary.dsScenarioList
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableLegend As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrCellLegendMove As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellLegendAvoid As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrCellLegendAccept As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellLegendDecrease As DevExpress.XtraReports.UI.XRTableCell
End Class
