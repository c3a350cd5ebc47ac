<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class APTimePlan
    Inherits BriveNor.ReportLibrary.BaseReport

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requiered by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(APTimePlan))
        Dim GanttDiagram1 As DevExpress.XtraCharts.GanttDiagram = New DevExpress.XtraCharts.GanttDiagram()
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim RangeBarSeriesLabel1 As DevExpress.XtraCharts.RangeBarSeriesLabel = New DevExpress.XtraCharts.RangeBarSeriesLabel()
        Dim SideBySideGanttSeriesView1 As DevExpress.XtraCharts.SideBySideGanttSeriesView = New DevExpress.XtraCharts.SideBySideGanttSeriesView()
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim RangeBarSeriesLabel2 As DevExpress.XtraCharts.RangeBarSeriesLabel = New DevExpress.XtraCharts.RangeBarSeriesLabel()
        Dim SideBySideGanttSeriesView2 As DevExpress.XtraCharts.SideBySideGanttSeriesView = New DevExpress.XtraCharts.SideBySideGanttSeriesView()
        Dim RangeBarSeriesLabel3 As DevExpress.XtraCharts.RangeBarSeriesLabel = New DevExpress.XtraCharts.RangeBarSeriesLabel()
        Dim RangeBarPointOptions1 As DevExpress.XtraCharts.RangeBarPointOptions = New DevExpress.XtraCharts.RangeBarPointOptions()
        Dim SideBySideGanttSeriesView3 As DevExpress.XtraCharts.SideBySideGanttSeriesView = New DevExpress.XtraCharts.SideBySideGanttSeriesView()
        Me.DsActionPlanReport1 = New BriveNor.ReportLibrary.dsActionPlanReport()
        Me.GroupFooter1 = New DevExpress.XtraReports.UI.GroupFooterBand()
        Me.XrTimeTableChart = New DevExpress.XtraReports.UI.XRChart()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.DsActionPlanReport1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTimeTableChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(GanttDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(RangeBarSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideGanttSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(RangeBarSeriesLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideGanttSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(RangeBarSeriesLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideGanttSeriesView3, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'DsActionPlanReport1
        '
        Me.DsActionPlanReport1.DataSetName = "dsActionPlanReport"
        Me.DsActionPlanReport1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTimeTableChart})
        resources.ApplyResources(Me.GroupFooter1, "GroupFooter1")
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'XrTimeTableChart
        '
        resources.ApplyResources(Me.XrTimeTableChart, "XrTimeTableChart")
        Me.XrTimeTableChart.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        GanttDiagram1.AxisX.VisualRange.AutoSideMargins = True
        GanttDiagram1.AxisX.VisibleInPanesSerializable = "-1"
        GanttDiagram1.AxisY.VisualRange.AutoSideMargins = True
        GanttDiagram1.AxisY.VisibleInPanesSerializable = "-1"
        XrTimeTableChart.Diagram = GanttDiagram1
        Me.XrTimeTableChart.Name = "XrTimeTableChart"
        RangeBarSeriesLabel1.Kind = DevExpress.XtraCharts.RangeBarLabelKind.NextSeriesMinValue
        RangeBarSeriesLabel1.Position = DevExpress.XtraCharts.RangeBarLabelPosition.Outside
        Series1.Label = RangeBarSeriesLabel1
        resources.ApplyResources(Series1, "Series1")
        Series1.ValueScaleType = DevExpress.XtraCharts.ScaleType.DateTime
        Series1.View = SideBySideGanttSeriesView1
        Series2.Label = RangeBarSeriesLabel2
        resources.ApplyResources(Series2, "Series2")
        Series2.ValueScaleType = DevExpress.XtraCharts.ScaleType.DateTime
        Series2.View = SideBySideGanttSeriesView2
        Me.XrTimeTableChart.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1, Series2}
        Me.XrTimeTableChart.SeriesTemplate.Label = RangeBarSeriesLabel3
        Me.XrTimeTableChart.SeriesTemplate.LegendPointOptions = RangeBarPointOptions1
        Me.XrTimeTableChart.SeriesTemplate.SynchronizePointOptions = False
        Me.XrTimeTableChart.SeriesTemplate.View = SideBySideGanttSeriesView3
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel4})
        resources.ApplyResources(Me.GroupHeader1, "GroupHeader1")
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrLabel4
        '
        resources.ApplyResources(Me.XrLabel4, "XrLabel4")
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.StyleName = "Title"
        '
        'APTimePlan
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.BottomMargin, Me.TopMargin, Me.GroupFooter1, Me.GroupHeader1})
        Me.DataMember = "ActionPlanLines"
        Me.DataSource = Me.DsActionPlanReport1
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(100, 100, 140, 67)
        Me.PageHeight = 827
        Me.PageWidth = 1169
        Me.Version = "10.2"
        Me.Controls.SetChildIndex(Me.GroupHeader1, 0)
        Me.Controls.SetChildIndex(Me.GroupFooter1, 0)
        Me.Controls.SetChildIndex(Me.TopMargin, 0)
        Me.Controls.SetChildIndex(Me.BottomMargin, 0)
        Me.Controls.SetChildIndex(Me.Detail, 0)
        CType(Me.DsActionPlanReport1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(GanttDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(RangeBarSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideGanttSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(RangeBarSeriesLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideGanttSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(RangeBarSeriesLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideGanttSeriesView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTimeTableChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents DsActionPlanReport1 As BriveNor.ReportLibrary.dsActionPlanReport
    Friend WithEvents GroupFooter1 As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTimeTableChart As DevExpress.XtraReports.UI.XRChart
End Class
