''' <summary>
''' Report over dsStructure with one Administration per detail row, grouped by MergeSourceRiskCode
''' ascending and sorted by RiskValue descending inside each group. Each administration nests its
''' functions, their commitments, then each commitment's resources.
''' </summary>
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class RAStructure
    Inherits BaseReport

#Region " Component Designer generated code "

    ''' <summary>
    ''' InitializeComponent nests the bands in three levels: Administration rows in Detail,
    ''' functions in DetailFunction, commitments in DetailReportMeasures and resources in
    ''' DetailReport2. Every level reads the DsStructure1 instance created there.
    ''' </summary>
    Public Sub New()
        ' The base constructor must run first, because InitializeComponent configures the
        ' inherited Detail, margin and base-line controls.
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    'Component overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing unless the designer adds non-visual components, so it is
        ' checked first.
        If disposing AndAlso components IsNot Nothing Then
            ' Only designer-added components are released here; the bands and controls belong to
            ' the report's own band tree.
            components.Dispose()
        End If
        ' The base disposal runs whether disposing is True or False.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Component Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Component Designer
    'It can be modified using the Component Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RAStructure))
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.DetailFunction = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRiskHeader = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrRHTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrRHTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DetailReportMeasures = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail2 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableDeficiencyHeader = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrDHTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrDHTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DetailReport2 = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail5 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable6 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DsStructure1 = New BriveNor.ReportLibrary.dsStructure()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTableRiskHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTableDeficiencyHeader, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsStructure1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3, Me.XrTable2})
        resources.ApplyResources(Me.Detail, "Detail")
        Me.Detail.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("RiskValue", DevExpress.XtraReports.UI.XRColumnSortOrder.Descending)})
        '
        'XrBaseLine1
        '
        resources.ApplyResources(Me.XrBaseLine1, "XrBaseLine1")
        '
        'XrBaseLineTopLine
        '
        resources.ApplyResources(Me.XrBaseLineTopLine, "XrBaseLineTopLine")
        '
        'XrPageInfo1
        '
        resources.ApplyResources(Me.XrPageInfo1, "XrPageInfo1")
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
        'DetailFunction
        '
        Me.DetailFunction.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail1, Me.DetailReportMeasures})
        Me.DetailFunction.DataMember = "Administration.AdministrationFunction"
        Me.DetailFunction.DataSource = Me.DsStructure1
        Me.DetailFunction.Level = 0
        Me.DetailFunction.Name = "DetailFunction"
        Me.DetailFunction.ReportPrintOptions.PrintOnEmptyDataSource = False
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4, Me.XrTableRiskHeader})
        resources.ApplyResources(Me.Detail1, "Detail1")
        Me.Detail1.MultiColumn.ColumnCount = 2
        Me.Detail1.Name = "Detail1"
        Me.Detail1.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("ScenarioDeficiencies.DeficiencyDescription", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        '
        'XrTable4
        '
        resources.ApplyResources(Me.XrTable4, "XrTable4")
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow6})
        Me.XrTable4.StyleName = "HeaderScenario"
        Me.XrTable4.StylePriority.UseBackColor = False
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell6})
        Me.XrTableRow6.Name = "XrTableRow6"
        resources.ApplyResources(Me.XrTableRow6, "XrTableRow6")
        '
        'XrTableCell6
        '
        resources.ApplyResources(Me.XrTableCell6, "XrTableCell6")
        Me.XrTableCell6.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell6.CanShrink = True
        Me.XrTableCell6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Administration.AdministrationFunction.Description")})
        Me.XrTableCell6.Multiline = True
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 4, 2, 6, 100.0!)
        Me.XrTableCell6.StylePriority.UseBackColor = False
        Me.XrTableCell6.StylePriority.UseBorders = False
        '
        'XrTableRiskHeader
        '
        resources.ApplyResources(Me.XrTableRiskHeader, "XrTableRiskHeader")
        Me.XrTableRiskHeader.Name = "XrTableRiskHeader"
        Me.XrTableRiskHeader.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTableRiskHeader.StyleName = "HeaderScenario"
        Me.XrTableRiskHeader.StylePriority.UseBackColor = False
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrRHTableCell1, Me.XrRHTableCell2})
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.StyleName = "HeaderDeficiency"
        resources.ApplyResources(Me.XrTableRow3, "XrTableRow3")
        '
        'XrRHTableCell1
        '
        resources.ApplyResources(Me.XrRHTableCell1, "XrRHTableCell1")
        Me.XrRHTableCell1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
        Me.XrRHTableCell1.Name = "XrRHTableCell1"
        Me.XrRHTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 4, 2, 6, 100.0!)
        Me.XrRHTableCell1.StyleName = "HeaderScenario"
        Me.XrRHTableCell1.StylePriority.UseBorders = False
        Me.XrRHTableCell1.StylePriority.UseFont = False
        Me.XrRHTableCell1.WordWrap = False
        '
        'XrRHTableCell2
        '
        resources.ApplyResources(Me.XrRHTableCell2, "XrRHTableCell2")
        Me.XrRHTableCell2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
        Me.XrRHTableCell2.CanShrink = True
        Me.XrRHTableCell2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Administration.AdministrationFunction.StructureName")})
        Me.XrRHTableCell2.Multiline = True
        Me.XrRHTableCell2.Name = "XrRHTableCell2"
        Me.XrRHTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 4, 2, 6, 100.0!)
        Me.XrRHTableCell2.StyleName = "HeaderScenario"
        Me.XrRHTableCell2.StylePriority.UseBorders = False
        '
        'DetailReportMeasures
        '
        Me.DetailReportMeasures.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail2, Me.DetailReport2})
        Me.DetailReportMeasures.DataMember = "Administration.AdministrationFunction.FunctionCommitment"
        Me.DetailReportMeasures.DataSource = Me.DsStructure1
        Me.DetailReportMeasures.Level = 0
        Me.DetailReportMeasures.Name = "DetailReportMeasures"
        Me.DetailReportMeasures.ReportPrintOptions.PrintOnEmptyDataSource = False
        '
        'Detail2
        '
        Me.Detail2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5, Me.XrTableDeficiencyHeader})
        resources.ApplyResources(Me.Detail2, "Detail2")
        Me.Detail2.MultiColumn.Mode = DevExpress.XtraReports.UI.MultiColumnMode.UseColumnCount
        Me.Detail2.Name = "Detail2"
        Me.Detail2.SortFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("BenefitValue", DevExpress.XtraReports.UI.XRColumnSortOrder.Descending)})
        '
        'XrTable5
        '
        resources.ApplyResources(Me.XrTable5, "XrTable5")
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow7})
        Me.XrTable5.StyleName = "HeaderScenario"
        Me.XrTable5.StylePriority.UseBackColor = False
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell8})
        Me.XrTableRow7.Name = "XrTableRow7"
        resources.ApplyResources(Me.XrTableRow7, "XrTableRow7")
        '
        'XrTableCell8
        '
        resources.ApplyResources(Me.XrTableCell8, "XrTableCell8")
        Me.XrTableCell8.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell8.CanShrink = True
        Me.XrTableCell8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Administration.AdministrationFunction.FunctionCommitment.Description")})
        Me.XrTableCell8.Multiline = True
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 4, 2, 6, 100.0!)
        Me.XrTableCell8.StylePriority.UseBackColor = False
        Me.XrTableCell8.StylePriority.UseBorders = False
        '
        'XrTableDeficiencyHeader
        '
        resources.ApplyResources(Me.XrTableDeficiencyHeader, "XrTableDeficiencyHeader")
        Me.XrTableDeficiencyHeader.Name = "XrTableDeficiencyHeader"
        Me.XrTableDeficiencyHeader.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTableDeficiencyHeader.StyleName = "HeaderDeficiency"
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrDHTableCell1, Me.XrDHTableCell2})
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.StyleName = "HeaderDeficiency"
        resources.ApplyResources(Me.XrTableRow4, "XrTableRow4")
        '
        'XrDHTableCell1
        '
        Me.XrDHTableCell1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
        resources.ApplyResources(Me.XrDHTableCell1, "XrDHTableCell1")
        Me.XrDHTableCell1.Name = "XrDHTableCell1"
        Me.XrDHTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 4, 2, 6, 100.0!)
        Me.XrDHTableCell1.StyleName = "HeaderDeficiency"
        Me.XrDHTableCell1.StylePriority.UseBorders = False
        Me.XrDHTableCell1.StylePriority.UseFont = False
        Me.XrDHTableCell1.WordWrap = False
        '
        'XrDHTableCell2
        '
        Me.XrDHTableCell2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
        Me.XrDHTableCell2.CanShrink = True
        Me.XrDHTableCell2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Administration.AdministrationFunction.FunctionCommitment.StructureName")})
        Me.XrDHTableCell2.Multiline = True
        Me.XrDHTableCell2.Name = "XrDHTableCell2"
        Me.XrDHTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 4, 2, 6, 100.0!)
        Me.XrDHTableCell2.StyleName = "HeaderDeficiency"
        Me.XrDHTableCell2.StylePriority.UseBorders = False
        resources.ApplyResources(Me.XrDHTableCell2, "XrDHTableCell2")
        '
        'DetailReport2
        '
        Me.DetailReport2.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail5})
        Me.DetailReport2.DataMember = "Administration.AdministrationFunction.FunctionCommitment.CommitmentResource"
        Me.DetailReport2.DataSource = Me.DsStructure1
        Me.DetailReport2.Level = 0
        Me.DetailReport2.Name = "DetailReport2"
        '
        'Detail5
        '
        Me.Detail5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable6, Me.XrTable1})
        resources.ApplyResources(Me.Detail5, "Detail5")
        Me.Detail5.Name = "Detail5"
        '
        'XrTable6
        '
        resources.ApplyResources(Me.XrTable6, "XrTable6")
        Me.XrTable6.Name = "XrTable6"
        Me.XrTable6.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8})
        Me.XrTable6.StyleName = "HeaderScenario"
        Me.XrTable6.StylePriority.UseBackColor = False
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell9})
        Me.XrTableRow8.Name = "XrTableRow8"
        resources.ApplyResources(Me.XrTableRow8, "XrTableRow8")
        '
        'XrTableCell9
        '
        resources.ApplyResources(Me.XrTableCell9, "XrTableCell9")
        Me.XrTableCell9.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell9.CanShrink = True
        Me.XrTableCell9.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Administration.AdministrationFunction.FunctionCommitment.CommitmentResource.Descripti" & _
                    "on")})
        Me.XrTableCell9.Multiline = True
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 4, 2, 6, 100.0!)
        Me.XrTableCell9.StyleName = "TableData"
        Me.XrTableCell9.StylePriority.UseBackColor = False
        Me.XrTableCell9.StylePriority.UseBorders = False
        '
        'XrTable1
        '
        resources.ApplyResources(Me.XrTable1, "XrTable1")
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.StyleName = "HeaderMeasure"
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell2, Me.XrTableCell10, Me.XrTableCell3})
        Me.XrTableRow1.Name = "XrTableRow1"
        resources.ApplyResources(Me.XrTableRow1, "XrTableRow1")
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
        resources.ApplyResources(Me.XrTableCell2, "XrTableCell2")
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 4, 2, 6, 100.0!)
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.StylePriority.UseFont = False
        Me.XrTableCell2.StylePriority.UsePadding = False
        Me.XrTableCell2.StylePriority.UseTextAlignment = False
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Administration.AdministrationFunction.FunctionCommitment.CommitmentResource.Resource" & _
                    "Name")})
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.StylePriority.UseBorders = False
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        resources.ApplyResources(Me.XrTableCell10, "XrTableCell10")
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Administration.AdministrationFunction.FunctionCommitment.CommitmentResource.IntExt")})
        resources.ApplyResources(Me.XrTableCell3, "XrTableCell3")
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 4, 2, 6, 100.0!)
        Me.XrTableCell3.StylePriority.UseBorders = False
        Me.XrTableCell3.StylePriority.UseFont = False
        Me.XrTableCell3.StylePriority.UsePadding = False
        '
        'DsStructure1
        '
        Me.DsStructure1.DataSetName = "dsStructure"
        Me.DsStructure1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupHeader1
        '
        Me.GroupHeader1.GroupFields.AddRange(New DevExpress.XtraReports.UI.GroupField() {New DevExpress.XtraReports.UI.GroupField("MergeSourceRiskCode", DevExpress.XtraReports.UI.XRColumnSortOrder.Ascending)})
        resources.ApplyResources(Me.GroupHeader1, "GroupHeader1")
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrTable2
        '
        resources.ApplyResources(Me.XrTable2, "XrTable2")
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.StyleName = "HeaderScenario"
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell4})
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.StyleName = "HeaderScenario"
        resources.ApplyResources(Me.XrTableRow2, "XrTableRow2")
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
        resources.ApplyResources(Me.XrTableCell1, "XrTableCell1")
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 4, 2, 6, 100.0!)
        Me.XrTableCell1.StyleName = "HeaderMeasure"
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.StylePriority.UseFont = False
        Me.XrTableCell1.WordWrap = False
        '
        'XrTableCell4
        '
        resources.ApplyResources(Me.XrTableCell4, "XrTableCell4")
        Me.XrTableCell4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell4.CanShrink = True
        Me.XrTableCell4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Administration.StructureName")})
        Me.XrTableCell4.Multiline = True
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 4, 2, 6, 100.0!)
        Me.XrTableCell4.StyleName = "HeaderMeasure"
        Me.XrTableCell4.StylePriority.UseBorders = False
        Me.XrTableCell4.StylePriority.UseFont = False
        '
        'XrTable3
        '
        resources.ApplyResources(Me.XrTable3, "XrTable3")
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5})
        Me.XrTable3.StyleName = "HeaderScenario"
        Me.XrTable3.StylePriority.UseBackColor = False
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7})
        Me.XrTableRow5.Name = "XrTableRow5"
        resources.ApplyResources(Me.XrTableRow5, "XrTableRow5")
        '
        'XrTableCell7
        '
        resources.ApplyResources(Me.XrTableCell7, "XrTableCell7")
        Me.XrTableCell7.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom)), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell7.CanShrink = True
        Me.XrTableCell7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Administration.Description")})
        Me.XrTableCell7.Multiline = True
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(4, 4, 2, 6, 100.0!)
        Me.XrTableCell7.StylePriority.UseBackColor = False
        Me.XrTableCell7.StylePriority.UseBorders = False
        '
        'RAStructure
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.BottomMargin, Me.TopMargin, Me.ReportHeader, Me.DetailFunction, Me.GroupHeader1})
        Me.DataMember = "Administration"
        Me.DataSource = Me.DsStructure1
        Me.ReportPrintOptions.DetailCountOnEmptyDataSource = 0
        Me.Version = "13.2"
        Me.Controls.SetChildIndex(Me.GroupHeader1, 0)
        Me.Controls.SetChildIndex(Me.DetailFunction, 0)
        Me.Controls.SetChildIndex(Me.ReportHeader, 0)
        Me.Controls.SetChildIndex(Me.TopMargin, 0)
        Me.Controls.SetChildIndex(Me.BottomMargin, 0)
        Me.Controls.SetChildIndex(Me.Detail, 0)
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTableRiskHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTableDeficiencyHeader, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsStructure1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    ''' <summary>
    ''' The report header holds only XrLabel1, styled "Title", with its text taken from resources.
    ''' </summary>
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    ''' <summary>
    ''' The DataMember paths must match the relation names in dsStructure, or the nested bands will
    ''' not follow the current parent row.
    ''' </summary>
    Friend WithEvents DetailFunction As DevExpress.XtraReports.UI.DetailReportBand
    ''' <summary>
    ''' Detail1 prints each function as the XrTableRiskHeader box followed by the function's
    ''' Description in XrTable4.
    ''' </summary>
    Friend WithEvents Detail1 As DevExpress.XtraReports.UI.DetailBand
    ''' <summary>
    ''' Commitments are listed by BenefitValue descending. Functions without commitments print no
    ''' commitment block, because PrintOnEmptyDataSource is False.
    ''' </summary>
    Friend WithEvents DetailReportMeasures As DevExpress.XtraReports.UI.DetailReportBand
    ''' <summary>
    ''' Detail2 repeats that pattern per commitment: a StructureName header, then the Description.
    ''' </summary>
    Friend WithEvents Detail2 As DevExpress.XtraReports.UI.DetailBand
    ''' <summary>
    ''' GroupHeader1 holds no controls, so it only adds the MergeSourceRiskCode group break.
    ''' </summary>
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    ''' <summary>
    ''' DsStructure1 serializes with IncludeSchema, and all three detail bands point at this same
    ''' instance.
    ''' </summary>
    Friend WithEvents DsStructure1 As BriveNor.ReportLibrary.dsStructure
    ''' <summary>
    ''' Unlike the two outer detail bands, this one does not set PrintOnEmptyDataSource and has no
    ''' sort field.
    ''' </summary>
    Friend WithEvents DetailReport2 As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail5 As DevExpress.XtraReports.UI.DetailBand
    ''' <summary>
    ''' XrTable3 has bottom and side borders but no top, so the Administration Description closes
    ''' the box that XrTable2 opens above it.
    ''' </summary>
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' The left cell takes a fixed label from resources and the right cell binds StructureName. The
    ''' left cell has no right border and the right cell no left border, so both read as one framed
    ''' box.
    ''' </summary>
    Friend WithEvents XrTableRiskHeader As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrRHTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrRHTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableDeficiencyHeader As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrDHTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrDHTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable6 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' XrTableCell10 has only top and bottom borders, which joins the three cells into one box.
    ''' </summary>
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    ''' <summary>
    ''' IntExt is printed as bound, with no formatting.
    ''' </summary>
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell

#End Region

End Class
