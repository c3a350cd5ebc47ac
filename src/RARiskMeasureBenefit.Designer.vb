<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RARiskMeasureBenefit
    Inherits BriveNor.ReportLibrary.BaseReport

    'Required by the Report Designer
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RARiskMeasureBenefit))
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.DsMeasureList1 = New BriveNor.ReportLibrary.dsMeasureList()
        Me.DetailReportDeficiencies = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTableDeficiencyHeader = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrDHTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrDHTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DetailReportMeasures = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail2 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRiskHeader = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrRHTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrRHTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrRHTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrRHTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrGroupLabel = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.DsMeasureList1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTableDeficiencyHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTableRiskHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTableRiskHeader})
        resources.ApplyResources(Me.Detail, "Detail")
        Me.Detail.KeepTogether = True
        Me.Detail.KeepTogetherWithDetailReports = True
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("RiskValue", DevExpress.XtraReports.UI.XRColumnSortOrder.Descending)})
        '
        'BottomMargin
        '
        resources.ApplyResources(Me.BottomMargin, "BottomMargin")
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
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1})
        resources.ApplyResources(Me.ReportHeader, "ReportHeader")
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLabel1
        '
        resources.ApplyResources(Me.XrLabel1, "XrLabel1")
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.StyleName = "Title"
        '
        'DsMeasureList1
        '
        Me.DsMeasureList1.DataSetName = "dsMeasureList"
        Me.DsMeasureList1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DetailReportDeficiencies
        '
        Me.DetailReportDeficiencies.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail1, Me.DetailReportMeasures})
        Me.DetailReportDeficiencies.DataMember = "RiskScenarios.ScenarioDeficiencies"
        Me.DetailReportDeficiencies.DataSource = Me.DsMeasureList1
        resources.ApplyResources(Me.DetailReportDeficiencies, "DetailReportDeficiencies")
        Me.DetailReportDeficiencies.Level = 0
        Me.DetailReportDeficiencies.Name = "DetailReportDeficiencies"
        Me.DetailReportDeficiencies.ReportPrintOptions.PrintOnEmptyDataSource = False
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTableDeficiencyHeader})
        resources.ApplyResources(Me.Detail1, "Detail1")
        Me.Detail1.KeepTogether = True
        Me.Detail1.KeepTogetherWithDetailReports = True
        Me.Detail1.MultiColumn.ColumnCount = 2
        Me.Detail1.Name = "Detail1"
        Me.Detail1.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("DeficiencyDescription", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        '
        'XrTableDeficiencyHeader
        '
        Me.XrTableDeficiencyHeader.Borders = DevExpress.XtraPrinting.BorderSide.None
        resources.ApplyResources(Me.XrTableDeficiencyHeader, "XrTableDeficiencyHeader")
        Me.XrTableDeficiencyHeader.Name = "XrTableDeficiencyHeader"
        Me.XrTableDeficiencyHeader.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4, Me.XrTableRow6})
        Me.XrTableDeficiencyHeader.StyleName = "HeaderDeficiency"
        Me.XrTableDeficiencyHeader.StylePriority.UseBorders = False
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrDHTableCell1, Me.XrDHTableCell2, Me.XrTableCell7})
        resources.ApplyResources(Me.XrTableRow4, "XrTableRow4")
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'XrDHTableCell1
        '
        Me.XrDHTableCell1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
        resources.ApplyResources(Me.XrDHTableCell1, "XrDHTableCell1")
        Me.XrDHTableCell1.Name = "XrDHTableCell1"
        Me.XrDHTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 4, 2, 6, 100.0!)
        Me.XrDHTableCell1.StylePriority.UseBorders = False
        Me.XrDHTableCell1.Weight = 0.14823069023738225R
        Me.XrDHTableCell1.WordWrap = False
        '
        'XrDHTableCell2
        '
        Me.XrDHTableCell2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrDHTableCell2.CanShrink = True
        Me.XrDHTableCell2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RiskScenarios.ScenarioDeficiencies.DeficiencyDescription")})
        resources.ApplyResources(Me.XrDHTableCell2, "XrDHTableCell2")
        Me.XrDHTableCell2.Multiline = True
        Me.XrDHTableCell2.Name = "XrDHTableCell2"
        Me.XrDHTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 4, 2, 6, 100.0!)
        Me.XrDHTableCell2.StylePriority.UseBorders = False
        Me.XrDHTableCell2.Weight = 0.6362101525503001R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RiskScenarios.ScenarioDeficiencies.DeficiencyLevelText", "({0})")})
        resources.ApplyResources(Me.XrTableCell7, "XrTableCell7")
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell7.StylePriority.UseBorders = False
        Me.XrTableCell7.Weight = 0.21555915721231766R
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell8})
        resources.ApplyResources(Me.XrTableRow6, "XrTableRow6")
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 1.0R
        '
        'XrTableCell8
        '
        resources.ApplyResources(Me.XrTableCell8, "XrTableCell8")
        Me.XrTableCell8.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or (DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right)), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell8.CanShrink = True
        Me.XrTableCell8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RiskScenarios.ScenarioDeficiencies.DeficiencyComment")})
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.StylePriority.UseBackColor = False
        Me.XrTableCell8.StylePriority.UseBorders = False
        Me.XrTableCell8.Weight = 1.0R
        '
        'DetailReportMeasures
        '
        Me.DetailReportMeasures.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail2, Me.GroupHeader2})
        Me.DetailReportMeasures.DataMember = "RiskScenarios.ScenarioDeficiencies.DeficiencyMeasures"
        Me.DetailReportMeasures.DataSource = Me.DsMeasureList1
        resources.ApplyResources(Me.DetailReportMeasures, "DetailReportMeasures")
        Me.DetailReportMeasures.Level = 0
        Me.DetailReportMeasures.Name = "DetailReportMeasures"
        Me.DetailReportMeasures.ReportPrintOptions.PrintOnEmptyDataSource = False
        '
        'Detail2
        '
        Me.Detail2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable1})
        resources.ApplyResources(Me.Detail2, "Detail2")
        Me.Detail2.KeepTogether = True
        Me.Detail2.KeepTogetherWithDetailReports = True
        Me.Detail2.MultiColumn.Mode = DevExpress.XtraReports.UI.MultiColumnMode.UseColumnCount
        Me.Detail2.Name = "Detail2"
        Me.Detail2.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("BenefitValue", DevExpress.XtraReports.UI.XRColumnSortOrder.Descending)})
        '
        'XrTable1
        '
        resources.ApplyResources(Me.XrTable1, "XrTable1")
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow7})
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2})
        resources.ApplyResources(Me.XrTableRow1, "XrTableRow1")
        Me.XrTableRow1.EvenStyleName = "EvenRow"
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.OddStyleName = "OddRow"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or (DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right)), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RiskScenarios.ScenarioDeficiencies.DeficiencyMeasures.MeasureDescription")})
        resources.ApplyResources(Me.XrTableCell1, "XrTableCell1")
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Weight = 0.8597972972972973R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RiskScenarios.ScenarioDeficiencies.DeficiencyMeasures.BenefitPercentValue", "{0:0%}")})
        resources.ApplyResources(Me.XrTableCell2, "XrTableCell2")
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        Me.XrTableCell2.Weight = 0.14020270270270271R
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell3})
        resources.ApplyResources(Me.XrTableRow7, "XrTableRow7")
        Me.XrTableRow7.EvenStyleName = "EvenRow"
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.OddStyleName = "OddRow"
        Me.XrTableRow7.Weight = 1.0R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or (DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right)), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RiskScenarios.ScenarioDeficiencies.DeficiencyMeasures.MeasureComment")})
        resources.ApplyResources(Me.XrTableCell3, "XrTableCell3")
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.StylePriority.UseBorders = False
        Me.XrTableCell3.StylePriority.UsePadding = False
        Me.XrTableCell3.Weight = 1.0R
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        resources.ApplyResources(Me.GroupHeader2, "GroupHeader2")
        Me.GroupHeader2.KeepTogether = True
        Me.GroupHeader2.Name = "GroupHeader2"
        Me.GroupHeader2.RepeatEveryPage = True
        '
        'XrTable2
        '
        resources.ApplyResources(Me.XrTable2, "XrTable2")
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.StyleName = "HeaderMeasure"
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4, Me.XrTableCell5})
        resources.ApplyResources(Me.XrTableRow2, "XrTableRow2")
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
        resources.ApplyResources(Me.XrTableCell4, "XrTableCell4")
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.Weight = 0.8597972972972973R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Borders = DevExpress.XtraPrinting.BorderSide.All
        resources.ApplyResources(Me.XrTableCell5, "XrTableCell5")
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.Weight = 0.14020270270270271R
        '
        'XrTableRiskHeader
        '
        Me.XrTableRiskHeader.Borders = DevExpress.XtraPrinting.BorderSide.None
        resources.ApplyResources(Me.XrTableRiskHeader, "XrTableRiskHeader")
        Me.XrTableRiskHeader.Name = "XrTableRiskHeader"
        Me.XrTableRiskHeader.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3, Me.XrTableRow5})
        Me.XrTableRiskHeader.StyleName = "HeaderScenario"
        Me.XrTableRiskHeader.StylePriority.UseBorders = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrRHTableCell1, Me.XrRHTableCell2, Me.XrRHTableCell3, Me.XrRHTableCell4})
        resources.ApplyResources(Me.XrTableRow3, "XrTableRow3")
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrRHTableCell1
        '
        Me.XrRHTableCell1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
        resources.ApplyResources(Me.XrRHTableCell1, "XrRHTableCell1")
        Me.XrRHTableCell1.Name = "XrRHTableCell1"
        Me.XrRHTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 4, 2, 6, 100.0!)
        Me.XrRHTableCell1.StylePriority.UseBorders = False
        Me.XrRHTableCell1.Weight = 0.08164590021531529R
        Me.XrRHTableCell1.WordWrap = False
        '
        'XrRHTableCell2
        '
        Me.XrRHTableCell2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrRHTableCell2.CanShrink = True
        Me.XrRHTableCell2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RiskScenarios.ScenarioDescription")})
        resources.ApplyResources(Me.XrRHTableCell2, "XrRHTableCell2")
        Me.XrRHTableCell2.Multiline = True
        Me.XrRHTableCell2.Name = "XrRHTableCell2"
        Me.XrRHTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 4, 2, 6, 100.0!)
        Me.XrRHTableCell2.StylePriority.UseBorders = False
        Me.XrRHTableCell2.Weight = 0.8155503614669277R
        '
        'XrRHTableCell3
        '
        Me.XrRHTableCell3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        resources.ApplyResources(Me.XrRHTableCell3, "XrRHTableCell3")
        Me.XrRHTableCell3.Name = "XrRHTableCell3"
        Me.XrRHTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 4, 2, 6, 100.0!)
        Me.XrRHTableCell3.StylePriority.UseBorders = False
        Me.XrRHTableCell3.Weight = 0.0514018691588785R
        '
        'XrRHTableCell4
        '
        Me.XrRHTableCell4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
        Me.XrRHTableCell4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RiskScenarios.RiskValue")})
        resources.ApplyResources(Me.XrRHTableCell4, "XrRHTableCell4")
        Me.XrRHTableCell4.Name = "XrRHTableCell4"
        Me.XrRHTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 4, 2, 6, 100.0!)
        Me.XrRHTableCell4.StylePriority.UseBorders = False
        Me.XrRHTableCell4.Weight = 0.0514018691588785R
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell6})
        resources.ApplyResources(Me.XrTableRow5, "XrTableRow5")
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 1.0R
        '
        'XrTableCell6
        '
        resources.ApplyResources(Me.XrTableCell6, "XrTableCell6")
        Me.XrTableCell6.Borders = CType((DevExpress.XtraPrinting.BorderSide.Bottom Or (DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right)), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RiskScenarios.ScenarioComment")})
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.StylePriority.UseBackColor = False
        Me.XrTableCell6.StylePriority.UseBorders = False
        Me.XrTableCell6.Weight = 1.0R
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrGroupLabel})
        resources.ApplyResources(Me.GroupHeader1, "GroupHeader1")
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("MergeSourceRiskCode", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrGroupLabel
        '
        Me.XrGroupLabel.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RiskScenarios.MergeSourceRiskDesc")})
        resources.ApplyResources(Me.XrGroupLabel, "XrGroupLabel")
        Me.XrGroupLabel.Name = "XrGroupLabel"
        Me.XrGroupLabel.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        '
        'RARiskMeasureBenefit
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.BottomMargin, Me.TopMargin, Me.ReportHeader, Me.DetailReportDeficiencies, Me.GroupHeader1})
        Me.DataMember = "RiskScenarios"
        Me.DataSource = Me.DsMeasureList1
        Me.ReportPrintOptions.DetailCountOnEmptyDataSource = 0
        resources.ApplyResources(Me, "$this")
        Me.Version = "10.2"
        Me.Controls.SetChildIndex(Me.GroupHeader1, 0)
        Me.Controls.SetChildIndex(Me.DetailReportDeficiencies, 0)
        Me.Controls.SetChildIndex(Me.ReportHeader, 0)
        Me.Controls.SetChildIndex(Me.TopMargin, 0)
        Me.Controls.SetChildIndex(Me.BottomMargin, 0)
        Me.Controls.SetChildIndex(Me.Detail, 0)
        CType(Me.DsMeasureList1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTableDeficiencyHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTableRiskHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents DsMeasureList1 As BriveNor.ReportLibrary.dsMeasureList
    Friend WithEvents DetailReportDeficiencies As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail1 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents DetailReportMeasures As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail2 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRiskHeader As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrRHTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrRHTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrRHTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrRHTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableDeficiencyHeader As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrDHTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrDHTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrGroupLabel As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
End Class
