<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RADefinitions
    Inherits BriveNor.ReportLibrary.BaseReport

    'Required by the Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Designer
    'It can be modified using the Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RADefinitions))
        Me.XrPanelP = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrProbabilityTable = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPanel3 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrRiskValueRangesTable = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader2 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrPanelFB = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrFBTable = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPanelSB = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrSBTable = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPanelC5 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrTableC5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabelC5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPanelC4 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrTableC4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabelC4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPanelC3 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrTableC3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabelC3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPanelC2 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrTableC2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabelC2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPanelC1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrTableC1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLabelC1 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.XrProbabilityTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrRiskValueRangesTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrFBTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrSBTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTableC5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTableC4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTableC3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTableC2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTableC1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        resources.ApplyResources(Me.Detail, "Detail")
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
        'XrPanelP
        '
        resources.ApplyResources(Me.XrPanelP, "XrPanelP")
        Me.XrPanelP.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Top Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanelP.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrProbabilityTable, Me.XrLabel6})
        Me.XrPanelP.Name = "XrPanelP"
        Me.XrPanelP.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 10, 100.0!)
        '
        'XrProbabilityTable
        '
        resources.ApplyResources(Me.XrProbabilityTable, "XrProbabilityTable")
        Me.XrProbabilityTable.Name = "XrProbabilityTable"
        Me.XrProbabilityTable.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell12, Me.XrTableCell14})
        resources.ApplyResources(Me.XrTableRow4, "XrTableRow4")
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'XrTableCell12
        '
        resources.ApplyResources(Me.XrTableCell12, "XrTableCell12")
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.StyleName = "TableLevelHeader"
        Me.XrTableCell12.Weight = 0.30136986301369861R
        '
        'XrTableCell14
        '
        resources.ApplyResources(Me.XrTableCell14, "XrTableCell14")
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell14.StyleName = "TableLevelDesc"
        Me.XrTableCell14.Weight = 0.69863013698630139R
        '
        'XrLabel6
        '
        resources.ApplyResources(Me.XrLabel6, "XrLabel6")
        Me.XrLabel6.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Top Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 2, 0, 0, 100.0!)
        Me.XrLabel6.StyleName = "FieldCaption"
        '
        'XrPanel3
        '
        resources.ApplyResources(Me.XrPanel3, "XrPanel3")
        Me.XrPanel3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Top Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrRiskValueRangesTable, Me.XrLabel34})
        Me.XrPanel3.Name = "XrPanel3"
        '
        'XrRiskValueRangesTable
        '
        resources.ApplyResources(Me.XrRiskValueRangesTable, "XrRiskValueRangesTable")
        Me.XrRiskValueRangesTable.Name = "XrRiskValueRangesTable"
        Me.XrRiskValueRangesTable.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5, Me.XrTableRow6, Me.XrTableRow7})
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell15, Me.XrTableCell17, Me.XrTableCell16})
        resources.ApplyResources(Me.XrTableRow5, "XrTableRow5")
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 0.33333333333333331R
        '
        'XrTableCell15
        '
        resources.ApplyResources(Me.XrTableCell15, "XrTableCell15")
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell15.StyleName = "TableLevelHeader"
        Me.XrTableCell15.Weight = 0.1072R
        '
        'XrTableCell17
        '
        resources.ApplyResources(Me.XrTableCell17, "XrTableCell17")
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell17.StyleName = "TableLevelRightHeader"
        Me.XrTableCell17.Weight = 0.1728R
        '
        'XrTableCell16
        '
        resources.ApplyResources(Me.XrTableCell16, "XrTableCell16")
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell16.StyleName = "TableLevelDesc"
        Me.XrTableCell16.Weight = 0.72R
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell18, Me.XrTableCell19, Me.XrTableCell20})
        resources.ApplyResources(Me.XrTableRow6, "XrTableRow6")
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 0.33333333333333331R
        '
        'XrTableCell18
        '
        resources.ApplyResources(Me.XrTableCell18, "XrTableCell18")
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell18.StyleName = "TableLevelHeader"
        Me.XrTableCell18.Weight = 0.1072R
        '
        'XrTableCell19
        '
        resources.ApplyResources(Me.XrTableCell19, "XrTableCell19")
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell19.StyleName = "TableLevelRightHeader"
        Me.XrTableCell19.Weight = 0.1728R
        '
        'XrTableCell20
        '
        resources.ApplyResources(Me.XrTableCell20, "XrTableCell20")
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell20.StyleName = "TableLevelDesc"
        Me.XrTableCell20.Weight = 0.72R
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell21, Me.XrTableCell22, Me.XrTableCell23})
        resources.ApplyResources(Me.XrTableRow7, "XrTableRow7")
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Weight = 0.33333333333333331R
        '
        'XrTableCell21
        '
        resources.ApplyResources(Me.XrTableCell21, "XrTableCell21")
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell21.StyleName = "TableLevelHeader"
        Me.XrTableCell21.Weight = 0.1072R
        '
        'XrTableCell22
        '
        resources.ApplyResources(Me.XrTableCell22, "XrTableCell22")
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell22.StyleName = "TableLevelRightHeader"
        Me.XrTableCell22.Weight = 0.1728R
        '
        'XrTableCell23
        '
        resources.ApplyResources(Me.XrTableCell23, "XrTableCell23")
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell23.StyleName = "TableLevelDesc"
        Me.XrTableCell23.Weight = 0.72R
        '
        'XrLabel34
        '
        resources.ApplyResources(Me.XrLabel34, "XrLabel34")
        Me.XrLabel34.Name = "XrLabel34"
        Me.XrLabel34.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 2, 0, 0, 100.0!)
        Me.XrLabel34.StyleName = "FieldCaption"
        '
        'ReportHeader
        '
        Me.ReportHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel2, Me.XrLabel1})
        resources.ApplyResources(Me.ReportHeader, "ReportHeader")
        Me.ReportHeader.Name = "ReportHeader"
        '
        'XrLabel2
        '
        resources.ApplyResources(Me.XrLabel2, "XrLabel2")
        Me.XrLabel2.Multiline = True
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.StyleName = "Title"
        Me.XrLabel2.StylePriority.UseFont = False
        '
        'XrLabel1
        '
        resources.ApplyResources(Me.XrLabel1, "XrLabel1")
        Me.XrLabel1.Multiline = True
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel1.StyleName = "Title"
        Me.XrLabel1.StylePriority.UseFont = False
        '
        'GroupHeader2
        '
        Me.GroupHeader2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanelFB, Me.XrPanelSB, Me.XrPanelC5, Me.XrPanelC4, Me.XrPanelC3, Me.XrPanelC2, Me.XrPanelC1, Me.XrPanelP, Me.XrPanel3})
        resources.ApplyResources(Me.GroupHeader2, "GroupHeader2")
        Me.GroupHeader2.Name = "GroupHeader2"
        '
        'XrPanelFB
        '
        resources.ApplyResources(Me.XrPanelFB, "XrPanelFB")
        Me.XrPanelFB.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Top Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanelFB.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrFBTable, Me.XrLabel4})
        Me.XrPanelFB.Name = "XrPanelFB"
        Me.XrPanelFB.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 10, 100.0!)
        Me.XrPanelFB.StylePriority.UseBorders = False
        '
        'XrFBTable
        '
        resources.ApplyResources(Me.XrFBTable, "XrFBTable")
        Me.XrFBTable.Name = "XrFBTable"
        Me.XrFBTable.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow11})
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell24, Me.XrTableCell25})
        resources.ApplyResources(Me.XrTableRow11, "XrTableRow11")
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Weight = 1.0R
        '
        'XrTableCell24
        '
        resources.ApplyResources(Me.XrTableCell24, "XrTableCell24")
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell24.StyleName = "TableLevelHeader"
        Me.XrTableCell24.Weight = 0.30136986301369861R
        '
        'XrTableCell25
        '
        resources.ApplyResources(Me.XrTableCell25, "XrTableCell25")
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell25.StyleName = "TableLevelDesc"
        Me.XrTableCell25.Weight = 0.69863013698630139R
        '
        'XrLabel4
        '
        resources.ApplyResources(Me.XrLabel4, "XrLabel4")
        Me.XrLabel4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Top Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 2, 0, 0, 100.0!)
        Me.XrLabel4.StyleName = "FieldCaption"
        '
        'XrPanelSB
        '
        resources.ApplyResources(Me.XrPanelSB, "XrPanelSB")
        Me.XrPanelSB.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Top Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanelSB.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrSBTable, Me.XrLabel3})
        Me.XrPanelSB.Name = "XrPanelSB"
        Me.XrPanelSB.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 10, 100.0!)
        Me.XrPanelSB.StylePriority.UseBorders = False
        '
        'XrSBTable
        '
        resources.ApplyResources(Me.XrSBTable, "XrSBTable")
        Me.XrSBTable.Name = "XrSBTable"
        Me.XrSBTable.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow10})
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell11, Me.XrTableCell13})
        resources.ApplyResources(Me.XrTableRow10, "XrTableRow10")
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Weight = 1.0R
        '
        'XrTableCell11
        '
        resources.ApplyResources(Me.XrTableCell11, "XrTableCell11")
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.StyleName = "TableLevelHeader"
        Me.XrTableCell11.Weight = 0.30136986301369861R
        '
        'XrTableCell13
        '
        resources.ApplyResources(Me.XrTableCell13, "XrTableCell13")
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell13.StyleName = "TableLevelDesc"
        Me.XrTableCell13.Weight = 0.69863013698630139R
        '
        'XrLabel3
        '
        resources.ApplyResources(Me.XrLabel3, "XrLabel3")
        Me.XrLabel3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Top Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 2, 0, 0, 100.0!)
        Me.XrLabel3.StyleName = "FieldCaption"
        '
        'XrPanelC5
        '
        resources.ApplyResources(Me.XrPanelC5, "XrPanelC5")
        Me.XrPanelC5.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Top Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanelC5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTableC5, Me.XrLabelC5})
        Me.XrPanelC5.Name = "XrPanelC5"
        Me.XrPanelC5.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 10, 100.0!)
        Me.XrPanelC5.StylePriority.UseBorders = False
        '
        'XrTableC5
        '
        resources.ApplyResources(Me.XrTableC5, "XrTableC5")
        Me.XrTableC5.Name = "XrTableC5"
        Me.XrTableC5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow9})
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell9, Me.XrTableCell10})
        resources.ApplyResources(Me.XrTableRow9, "XrTableRow9")
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Weight = 1.0R
        '
        'XrTableCell9
        '
        resources.ApplyResources(Me.XrTableCell9, "XrTableCell9")
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell9.StyleName = "TableLevelHeader"
        Me.XrTableCell9.Weight = 0.30136986301369861R
        '
        'XrTableCell10
        '
        resources.ApplyResources(Me.XrTableCell10, "XrTableCell10")
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell10.StyleName = "TableLevelDesc"
        Me.XrTableCell10.Weight = 0.69863013698630139R
        '
        'XrLabelC5
        '
        resources.ApplyResources(Me.XrLabelC5, "XrLabelC5")
        Me.XrLabelC5.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Top Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabelC5.Name = "XrLabelC5"
        Me.XrLabelC5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 2, 0, 0, 100.0!)
        Me.XrLabelC5.StyleName = "FieldCaption"
        '
        'XrPanelC4
        '
        resources.ApplyResources(Me.XrPanelC4, "XrPanelC4")
        Me.XrPanelC4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Top Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanelC4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTableC4, Me.XrLabelC4})
        Me.XrPanelC4.Name = "XrPanelC4"
        Me.XrPanelC4.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 10, 100.0!)
        Me.XrPanelC4.StylePriority.UseBorders = False
        '
        'XrTableC4
        '
        resources.ApplyResources(Me.XrTableC4, "XrTableC4")
        Me.XrTableC4.Name = "XrTableC4"
        Me.XrTableC4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow8})
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7, Me.XrTableCell8})
        resources.ApplyResources(Me.XrTableRow8, "XrTableRow8")
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Weight = 1.0R
        '
        'XrTableCell7
        '
        resources.ApplyResources(Me.XrTableCell7, "XrTableCell7")
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell7.StyleName = "TableLevelHeader"
        Me.XrTableCell7.Weight = 0.30136986301369861R
        '
        'XrTableCell8
        '
        resources.ApplyResources(Me.XrTableCell8, "XrTableCell8")
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell8.StyleName = "TableLevelDesc"
        Me.XrTableCell8.Weight = 0.69863013698630139R
        '
        'XrLabelC4
        '
        resources.ApplyResources(Me.XrLabelC4, "XrLabelC4")
        Me.XrLabelC4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Top Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabelC4.Name = "XrLabelC4"
        Me.XrLabelC4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 2, 0, 0, 100.0!)
        Me.XrLabelC4.StyleName = "FieldCaption"
        '
        'XrPanelC3
        '
        resources.ApplyResources(Me.XrPanelC3, "XrPanelC3")
        Me.XrPanelC3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Top Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanelC3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTableC3, Me.XrLabelC3})
        Me.XrPanelC3.Name = "XrPanelC3"
        Me.XrPanelC3.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 10, 100.0!)
        Me.XrPanelC3.StylePriority.UseBorders = False
        '
        'XrTableC3
        '
        resources.ApplyResources(Me.XrTableC3, "XrTableC3")
        Me.XrTableC3.Name = "XrTableC3"
        Me.XrTableC3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell5, Me.XrTableCell6})
        resources.ApplyResources(Me.XrTableRow3, "XrTableRow3")
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrTableCell5
        '
        resources.ApplyResources(Me.XrTableCell5, "XrTableCell5")
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.StyleName = "TableLevelHeader"
        Me.XrTableCell5.Weight = 0.30136986301369861R
        '
        'XrTableCell6
        '
        resources.ApplyResources(Me.XrTableCell6, "XrTableCell6")
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell6.StyleName = "TableLevelDesc"
        Me.XrTableCell6.Weight = 0.69863013698630139R
        '
        'XrLabelC3
        '
        resources.ApplyResources(Me.XrLabelC3, "XrLabelC3")
        Me.XrLabelC3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Top Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabelC3.Name = "XrLabelC3"
        Me.XrLabelC3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 2, 0, 0, 100.0!)
        Me.XrLabelC3.StyleName = "FieldCaption"
        '
        'XrPanelC2
        '
        resources.ApplyResources(Me.XrPanelC2, "XrPanelC2")
        Me.XrPanelC2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Top Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanelC2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTableC2, Me.XrLabelC2})
        Me.XrPanelC2.Name = "XrPanelC2"
        Me.XrPanelC2.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 10, 100.0!)
        Me.XrPanelC2.StylePriority.UseBorders = False
        '
        'XrTableC2
        '
        resources.ApplyResources(Me.XrTableC2, "XrTableC2")
        Me.XrTableC2.Name = "XrTableC2"
        Me.XrTableC2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell3, Me.XrTableCell4})
        resources.ApplyResources(Me.XrTableRow2, "XrTableRow2")
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell3
        '
        resources.ApplyResources(Me.XrTableCell3, "XrTableCell3")
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.StyleName = "TableLevelHeader"
        Me.XrTableCell3.Weight = 0.30136986301369861R
        '
        'XrTableCell4
        '
        resources.ApplyResources(Me.XrTableCell4, "XrTableCell4")
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell4.StyleName = "TableLevelDesc"
        Me.XrTableCell4.Weight = 0.69863013698630139R
        '
        'XrLabelC2
        '
        resources.ApplyResources(Me.XrLabelC2, "XrLabelC2")
        Me.XrLabelC2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Top Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabelC2.Name = "XrLabelC2"
        Me.XrLabelC2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 2, 0, 0, 100.0!)
        Me.XrLabelC2.StyleName = "FieldCaption"
        '
        'XrPanelC1
        '
        resources.ApplyResources(Me.XrPanelC1, "XrPanelC1")
        Me.XrPanelC1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Top Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanelC1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTableC1, Me.XrLabelC1})
        Me.XrPanelC1.Name = "XrPanelC1"
        Me.XrPanelC1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 10, 100.0!)
        Me.XrPanelC1.StylePriority.UseBorders = False
        '
        'XrTableC1
        '
        resources.ApplyResources(Me.XrTableC1, "XrTableC1")
        Me.XrTableC1.Name = "XrTableC1"
        Me.XrTableC1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2})
        resources.ApplyResources(Me.XrTableRow1, "XrTableRow1")
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        resources.ApplyResources(Me.XrTableCell1, "XrTableCell1")
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.StyleName = "TableLevelHeader"
        Me.XrTableCell1.Weight = 0.30136986301369861R
        '
        'XrTableCell2
        '
        resources.ApplyResources(Me.XrTableCell2, "XrTableCell2")
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell2.StyleName = "TableLevelDesc"
        Me.XrTableCell2.Weight = 0.69863013698630139R
        '
        'XrLabelC1
        '
        resources.ApplyResources(Me.XrLabelC1, "XrLabelC1")
        Me.XrLabelC1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or (DevExpress.XtraPrinting.BorderSide.Top Or (DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom))), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabelC1.Name = "XrLabelC1"
        Me.XrLabelC1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 2, 0, 0, 100.0!)
        Me.XrLabelC1.StyleName = "FieldCaption"
        '
        'RADefinitions
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.BottomMargin, Me.TopMargin, Me.ReportHeader, Me.GroupHeader2})
        resources.ApplyResources(Me, "$this")
        Me.Version = "10.2"
        Me.Controls.SetChildIndex(Me.GroupHeader2, 0)
        Me.Controls.SetChildIndex(Me.ReportHeader, 0)
        Me.Controls.SetChildIndex(Me.TopMargin, 0)
        Me.Controls.SetChildIndex(Me.BottomMargin, 0)
        Me.Controls.SetChildIndex(Me.Detail, 0)
        CType(Me.XrProbabilityTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrRiskValueRangesTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrFBTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrSBTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTableC5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTableC4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTableC3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTableC2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTableC1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents XrPanel3 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrRiskValueRangesTable As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel34 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanelP As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrProbabilityTable As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader2 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanelC1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrTableC1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabelC1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanelC2 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrTableC2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabelC2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanelC5 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrTableC5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabelC5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanelC4 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrTableC4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabelC4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanelC3 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrTableC3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabelC3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanelFB As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrFBTable As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPanelSB As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrSBTable As DevExpress.XtraReports.UI.XRTable
End Class
