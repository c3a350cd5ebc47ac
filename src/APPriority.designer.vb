<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class APPriority
    Inherits BriveNor.ReportLibrary.BaseReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(APPriority))
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim Pie3DSeriesLabel1 As DevExpress.XtraCharts.Pie3DSeriesLabel = New DevExpress.XtraCharts.Pie3DSeriesLabel()
        Dim PiePointOptions1 As DevExpress.XtraCharts.PiePointOptions = New DevExpress.XtraCharts.PiePointOptions()
        Dim Pie3DSeriesView1 As DevExpress.XtraCharts.Pie3DSeriesView = New DevExpress.XtraCharts.Pie3DSeriesView()
        Dim PieSeriesLabel1 As DevExpress.XtraCharts.PieSeriesLabel = New DevExpress.XtraCharts.PieSeriesLabel()
        Dim PieSeriesView1 As DevExpress.XtraCharts.PieSeriesView = New DevExpress.XtraCharts.PieSeriesView()
        Dim SimpleDiagram3D1 As DevExpress.XtraCharts.SimpleDiagram3D = New DevExpress.XtraCharts.SimpleDiagram3D()
        Me.DsActionPlanReport1 = New dsActionPlanReport()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellLow = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCellMedium = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrCellHigh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrHeaderCellLow = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrHeaderCellMedium = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrHeaderCellHigh = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTablePriority = New DevExpress.XtraReports.UI.XRTable()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrPriorityChart = New DevExpress.XtraReports.UI.XRChart()
        CType(Me.DsActionPlanReport1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTablePriority, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrPriorityChart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SimpleDiagram3D1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Pie3DSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Pie3DSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PieSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.HeightF = 33.0!
        '
        'DsActionPlanReport1
        '
        Me.DsActionPlanReport1.DataSetName = "dsActionPlanReport"
        Me.DsActionPlanReport1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'XrLabel4
        '
        resources.ApplyResources(Me.XrLabel4, "XrLabel4")
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel4.StyleName = "Title"
        '
        'XrCellLow
        '
        Me.XrCellLow.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        resources.ApplyResources(Me.XrCellLow, "XrCellLow")
        Me.XrCellLow.Multiline = True
        Me.XrCellLow.Name = "XrCellLow"
        Me.XrCellLow.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrCellLow.StyleName = "TableData"
        Me.XrCellLow.Weight = 0.33956386292834889R
        '
        'XrCellMedium
        '
        Me.XrCellMedium.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        resources.ApplyResources(Me.XrCellMedium, "XrCellMedium")
        Me.XrCellMedium.Multiline = True
        Me.XrCellMedium.Name = "XrCellMedium"
        Me.XrCellMedium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrCellMedium.StyleName = "TableData"
        Me.XrCellMedium.Weight = 0.33021806853582555R
        '
        'XrCellHigh
        '
        Me.XrCellHigh.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        resources.ApplyResources(Me.XrCellHigh, "XrCellHigh")
        Me.XrCellHigh.Multiline = True
        Me.XrCellHigh.Name = "XrCellHigh"
        Me.XrCellHigh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrCellHigh.StyleName = "TableData"
        Me.XrCellHigh.Weight = 0.33021806853582555R
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrCellHigh, Me.XrCellMedium, Me.XrCellLow})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.StyleName = "TableData"
        Me.XrTableRow2.Weight = 0.5R
        '
        'XrHeaderCellLow
        '
        resources.ApplyResources(Me.XrHeaderCellLow, "XrHeaderCellLow")
        Me.XrHeaderCellLow.Name = "XrHeaderCellLow"
        Me.XrHeaderCellLow.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrHeaderCellLow.Weight = 0.33956386292834889R
        '
        'XrHeaderCellMedium
        '
        resources.ApplyResources(Me.XrHeaderCellMedium, "XrHeaderCellMedium")
        Me.XrHeaderCellMedium.Name = "XrHeaderCellMedium"
        Me.XrHeaderCellMedium.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrHeaderCellMedium.Weight = 0.33021806853582555R
        '
        'XrHeaderCellHigh
        '
        resources.ApplyResources(Me.XrHeaderCellHigh, "XrHeaderCellHigh")
        Me.XrHeaderCellHigh.Name = "XrHeaderCellHigh"
        Me.XrHeaderCellHigh.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrHeaderCellHigh.Weight = 0.33021806853582555R
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrHeaderCellHigh, Me.XrHeaderCellMedium, Me.XrHeaderCellLow})
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.StyleName = "TableHeader"
        Me.XrTableRow1.Weight = 0.5R
        '
        'XrTablePriority
        '
        resources.ApplyResources(Me.XrTablePriority, "XrTablePriority")
        Me.XrTablePriority.Name = "XrTablePriority"
        Me.XrTablePriority.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2})
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTablePriority, Me.XrLabel4})
        Me.ReportHeader.HeightF = 115.0!
        Me.ReportHeader.Name = "ReportHeader"
        Me.ReportHeader.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPriorityChart})
        Me.ReportFooter.HeightF = 324.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrPriorityChart
        '
        resources.ApplyResources(Me.XrPriorityChart, "XrPriorityChart")
        Me.XrPriorityChart.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        SimpleDiagram3D1.RotationMatrixSerializable = "0.601223051548004;-0.440724015235901;0.666555643081665;0;0.647299766540527;0.7577221989" &
    "63165;-0.0828511938452721;0;-0.468549609184265;0.481272220611572;0.740840137004852" &
    ";0;0;0;0;1"
        Me.XrPriorityChart.Diagram = SimpleDiagram3D1
        Me.XrPriorityChart.Legend.Shadow.Visible = True
        Me.XrPriorityChart.Name = "XrPriorityChart"
        Me.XrPriorityChart.PaletteName = "Palette 1"
        Me.XrPriorityChart.PaletteRepository.Add("Palette 1", New DevExpress.XtraCharts.Palette("Palette 1", DevExpress.XtraCharts.PaletteScaleMode.Repeat, New DevExpress.XtraCharts.PaletteEntry() {New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(27, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(76, Byte), Integer), CType(CType(27, Byte), Integer))), New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(173, Byte), Integer), CType(CType(58, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(246, Byte), Integer), CType(CType(213, Byte), Integer), CType(CType(76, Byte), Integer))), New DevExpress.XtraCharts.PaletteEntry(System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(9, Byte), Integer)), System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(9, Byte), Integer)))}))
        Pie3DSeriesLabel1.LineVisible = True
        Series1.Label = Pie3DSeriesLabel1
        resources.ApplyResources(Series1, "Series1")
        PiePointOptions1.PercentOptions.ValueAsPercent = False
        PiePointOptions1.PointView = DevExpress.XtraCharts.PointView.ArgumentAndValues
        Series1.Label.PointOptions = PiePointOptions1
        Series1.View = Pie3DSeriesView1
        Me.XrPriorityChart.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1}
        PieSeriesLabel1.LineVisible = True
        Me.XrPriorityChart.SeriesTemplate.Label = PieSeriesLabel1
        PieSeriesView1.RuntimeExploding = False
        Me.XrPriorityChart.SeriesTemplate.View = PieSeriesView1
        '
        'APPriority
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.BottomMargin, Me.TopMargin, Me.ReportHeader, Me.ReportFooter})
        Me.DataMember = "ActionPlanLines"
        Me.DataSource = Me.DsActionPlanReport1
        Me.Version = "9.3"
        Me.Controls.SetChildIndex(Me.ReportFooter, 0)
        Me.Controls.SetChildIndex(Me.ReportHeader, 0)
        Me.Controls.SetChildIndex(Me.TopMargin, 0)
        Me.Controls.SetChildIndex(Me.BottomMargin, 0)
        Me.Controls.SetChildIndex(Me.Detail, 0)
        CType(Me.DsActionPlanReport1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTablePriority, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SimpleDiagram3D1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Pie3DSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Pie3DSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PieSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrPriorityChart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents DsActionPlanReport1 As BriveNor.ReportLibrary.dsActionPlanReport
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrCellLow As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellMedium As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellHigh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrHeaderCellLow As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrHeaderCellMedium As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrHeaderCellHigh As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTablePriority As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrPriorityChart As DevExpress.XtraReports.UI.XRChart
End Class
