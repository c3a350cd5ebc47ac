<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class APMeasures
    Inherits BriveNor.ReportLibrary.BaseReport

    'Le rapport remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Requise par le Concepteur de Rapports 
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur de Rapports
    'Elle peut être modifiée à l'aide du Concepteur de Rapports. 
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(APMeasures))
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrGroupLabel = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow14 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow9 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCellBEY1T = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCellBEY1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow11 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCellBEY2T = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCellBEY2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow10 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCellBEY3T = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCellBEY3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow12 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCellBEY4T = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCellBEY4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow13 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCellBEY5T = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCellBEY5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrPicIsImplemented = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.DsAPFull1 = New BriveNor.ReportLibrary.dsAPFull()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsAPFull1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPicIsImplemented, Me.XrPanel1, Me.XrLabel2})
        resources.ApplyResources(Me.Detail, "Detail")
        Me.Detail.KeepTogether = True
        Me.Detail.KeepTogetherWithDetailReports = True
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
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrGroupLabel})
        resources.ApplyResources(Me.GroupHeader1, "GroupHeader1")
        Me.GroupHeader1.Name = "GroupHeader1"
        Me.GroupHeader1.PageBreak = DevExpress.XtraReports.UI.PageBreak.BeforeBand
        '
        'XrGroupLabel
        '
        Me.XrGroupLabel.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RiskScenarios.MergeSourceRiskDesc")})
        resources.ApplyResources(Me.XrGroupLabel, "XrGroupLabel")
        Me.XrGroupLabel.Name = "XrGroupLabel"
        Me.XrGroupLabel.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        '
        'XrLabel3
        '
        resources.ApplyResources(Me.XrLabel3, "XrLabel3")
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel3.StyleName = "Title"
        '
        'XrLabel2
        '
        resources.ApplyResources(Me.XrLabel2, "XrLabel2")
        Me.XrLabel2.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RiskMeasures.MeasureDescription")})
        Me.XrLabel2.Multiline = True
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabel2.StyleName = "HeaderMeasure"
        Me.XrLabel2.StylePriority.UseBorders = False
        '
        'XrTable1
        '
        resources.ApplyResources(Me.XrTable1, "XrTable1")
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2, Me.XrTableRow4, Me.XrTableRow14})
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2})
        resources.ApplyResources(Me.XrTableRow1, "XrTableRow1")
        Me.XrTableRow1.KeepTogether = False
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 0.2462686567164179R
        '
        'XrTableCell1
        '
        resources.ApplyResources(Me.XrTableCell1, "XrTableCell1")
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell1.StyleName = "FieldCaption"
        Me.XrTableCell1.Weight = 0.25276461295418641R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RiskMeasures.Implementation")})
        resources.ApplyResources(Me.XrTableCell2, "XrTableCell2")
        Me.XrTableCell2.Multiline = True
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        Me.XrTableCell2.StyleName = "TableData"
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.Weight = 0.74723538704581361R
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell3, Me.XrTableCell4})
        resources.ApplyResources(Me.XrTableRow2, "XrTableRow2")
        Me.XrTableRow2.KeepTogether = False
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 0.2462686567164179R
        '
        'XrTableCell3
        '
        resources.ApplyResources(Me.XrTableCell3, "XrTableCell3")
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell3.StyleName = "FieldCaption"
        Me.XrTableCell3.Weight = 0.25276461295418641R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RiskMeasures.InterestedParts")})
        resources.ApplyResources(Me.XrTableCell4, "XrTableCell4")
        Me.XrTableCell4.Multiline = True
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        Me.XrTableCell4.StyleName = "TableData"
        Me.XrTableCell4.StylePriority.UseBorders = False
        Me.XrTableCell4.Weight = 0.74723538704581361R
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell7, Me.XrTableCell8})
        resources.ApplyResources(Me.XrTableRow4, "XrTableRow4")
        Me.XrTableRow4.KeepTogether = False
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 0.25373134328358211R
        '
        'XrTableCell7
        '
        resources.ApplyResources(Me.XrTableCell7, "XrTableCell7")
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell7.StyleName = "FieldCaption"
        Me.XrTableCell7.Weight = 0.25276461295418641R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell8.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RiskMeasures.Responsibility")})
        resources.ApplyResources(Me.XrTableCell8, "XrTableCell8")
        Me.XrTableCell8.Multiline = True
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        Me.XrTableCell8.StyleName = "TableData"
        Me.XrTableCell8.StylePriority.UseBorders = False
        Me.XrTableCell8.Weight = 0.74723538704581361R
        '
        'XrTableRow14
        '
        Me.XrTableRow14.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell14, Me.XrTableCell17})
        resources.ApplyResources(Me.XrTableRow14, "XrTableRow14")
        Me.XrTableRow14.KeepTogether = False
        Me.XrTableRow14.Name = "XrTableRow14"
        Me.XrTableRow14.Weight = 0.25373134328358211R
        '
        'XrTableCell14
        '
        resources.ApplyResources(Me.XrTableCell14, "XrTableCell14")
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell14.StyleName = "FieldCaption"
        Me.XrTableCell14.Weight = 0.25276461295418641R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell17.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RiskMeasures.FollowUp")})
        resources.ApplyResources(Me.XrTableCell17, "XrTableCell17")
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 2, 2, 100.0!)
        Me.XrTableCell17.StylePriority.UseBorders = False
        Me.XrTableCell17.Weight = 0.74723538704581361R
        '
        'XrTable2
        '
        resources.ApplyResources(Me.XrTable2, "XrTable2")
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5, Me.XrTableRow6})
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell9, Me.XrTableCell10})
        resources.ApplyResources(Me.XrTableRow5, "XrTableRow5")
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 0.5R
        '
        'XrTableCell9
        '
        resources.ApplyResources(Me.XrTableCell9, "XrTableCell9")
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell9.StyleName = "FieldCaption"
        Me.XrTableCell9.Weight = 0.22269807280513917R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell10.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RiskMeasures.ScenarioDescription")})
        resources.ApplyResources(Me.XrTableCell10, "XrTableCell10")
        Me.XrTableCell10.Multiline = True
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell10.StyleName = "TableData"
        Me.XrTableCell10.StylePriority.UseBorders = False
        Me.XrTableCell10.Weight = 0.77730192719486078R
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell11, Me.XrTableCell12})
        resources.ApplyResources(Me.XrTableRow6, "XrTableRow6")
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 0.5R
        '
        'XrTableCell11
        '
        resources.ApplyResources(Me.XrTableCell11, "XrTableCell11")
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell11.StyleName = "FieldCaption"
        Me.XrTableCell11.Weight = 0.22269807280513917R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell12.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RiskMeasures.DeficiencyDescription")})
        resources.ApplyResources(Me.XrTableCell12, "XrTableCell12")
        Me.XrTableCell12.Multiline = True
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell12.StyleName = "TableData"
        Me.XrTableCell12.StylePriority.UseBorders = False
        Me.XrTableCell12.Weight = 0.77730192719486078R
        '
        'XrTable4
        '
        resources.ApplyResources(Me.XrTable4, "XrTable4")
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3, Me.XrTableRow8})
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell5, Me.XrTableCell6})
        resources.ApplyResources(Me.XrTableRow3, "XrTableRow3")
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 0.5R
        '
        'XrTableCell5
        '
        resources.ApplyResources(Me.XrTableCell5, "XrTableCell5")
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell5.StyleName = "FieldCaption"
        Me.XrTableCell5.Weight = 0.32762312633832974R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RiskMeasures.EstimatedProjectStart", "{0:yyyy-MM-dd}")})
        resources.ApplyResources(Me.XrTableCell6, "XrTableCell6")
        Me.XrTableCell6.Multiline = True
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell6.StyleName = "TableData"
        Me.XrTableCell6.StylePriority.UseBorders = False
        Me.XrTableCell6.Weight = 0.67237687366167015R
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell15, Me.XrTableCell16})
        resources.ApplyResources(Me.XrTableRow8, "XrTableRow8")
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Weight = 0.5R
        '
        'XrTableCell15
        '
        resources.ApplyResources(Me.XrTableCell15, "XrTableCell15")
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell15.StyleName = "FieldCaption"
        Me.XrTableCell15.Weight = 0.32762312633832974R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTableCell16.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RiskMeasures.EstimatedProjectEnd", "{0:yyyy-MM-dd}")})
        resources.ApplyResources(Me.XrTableCell16, "XrTableCell16")
        Me.XrTableCell16.Multiline = True
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell16.StyleName = "TableData"
        Me.XrTableCell16.StylePriority.UseBorders = False
        Me.XrTableCell16.Weight = 0.67237687366167015R
        '
        'XrPanel1
        '
        resources.ApplyResources(Me.XrPanel1, "XrPanel1")
        Me.XrPanel1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5, Me.XrTable4, Me.XrTable1, Me.XrTable2})
        Me.XrPanel1.KeepTogether = False
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.StyleName = "DataField"
        '
        'XrTable5
        '
        resources.ApplyResources(Me.XrTable5, "XrTable5")
        Me.XrTable5.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable5.KeepTogether = True
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow7, Me.XrTableRow9, Me.XrTableRow11, Me.XrTableRow10, Me.XrTableRow12, Me.XrTableRow13})
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13})
        resources.ApplyResources(Me.XrTableRow7, "XrTableRow7")
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Weight = 0.22727272727272727R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        resources.ApplyResources(Me.XrTableCell13, "XrTableCell13")
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCell13.StyleName = "FieldCaptionHeader"
        Me.XrTableCell13.Weight = 1.0R
        '
        'XrTableRow9
        '
        Me.XrTableRow9.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCellBEY1T, Me.XrTableCellBEY1})
        resources.ApplyResources(Me.XrTableRow9, "XrTableRow9")
        Me.XrTableRow9.Name = "XrTableRow9"
        Me.XrTableRow9.Weight = 0.15454545454545454R
        '
        'XrTableCellBEY1T
        '
        resources.ApplyResources(Me.XrTableCellBEY1T, "XrTableCellBEY1T")
        Me.XrTableCellBEY1T.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCellBEY1T.Name = "XrTableCellBEY1T"
        Me.XrTableCellBEY1T.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCellBEY1T.Weight = 0.31645569620253167R
        '
        'XrTableCellBEY1
        '
        resources.ApplyResources(Me.XrTableCellBEY1, "XrTableCellBEY1")
        Me.XrTableCellBEY1.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCellBEY1.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RiskMeasures.BEY1", "{0:n0}")})
        Me.XrTableCellBEY1.Name = "XrTableCellBEY1"
        Me.XrTableCellBEY1.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCellBEY1.Weight = 0.68354430379746833R
        '
        'XrTableRow11
        '
        Me.XrTableRow11.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCellBEY2T, Me.XrTableCellBEY2})
        resources.ApplyResources(Me.XrTableRow11, "XrTableRow11")
        Me.XrTableRow11.Name = "XrTableRow11"
        Me.XrTableRow11.Weight = 0.15454545454545454R
        '
        'XrTableCellBEY2T
        '
        resources.ApplyResources(Me.XrTableCellBEY2T, "XrTableCellBEY2T")
        Me.XrTableCellBEY2T.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCellBEY2T.Name = "XrTableCellBEY2T"
        Me.XrTableCellBEY2T.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCellBEY2T.Weight = 0.31645569620253167R
        '
        'XrTableCellBEY2
        '
        resources.ApplyResources(Me.XrTableCellBEY2, "XrTableCellBEY2")
        Me.XrTableCellBEY2.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCellBEY2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RiskMeasures.BEY2", "{0:n0}")})
        Me.XrTableCellBEY2.Name = "XrTableCellBEY2"
        Me.XrTableCellBEY2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCellBEY2.Weight = 0.68354430379746833R
        '
        'XrTableRow10
        '
        Me.XrTableRow10.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCellBEY3T, Me.XrTableCellBEY3})
        resources.ApplyResources(Me.XrTableRow10, "XrTableRow10")
        Me.XrTableRow10.Name = "XrTableRow10"
        Me.XrTableRow10.Weight = 0.15454545454545454R
        '
        'XrTableCellBEY3T
        '
        resources.ApplyResources(Me.XrTableCellBEY3T, "XrTableCellBEY3T")
        Me.XrTableCellBEY3T.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCellBEY3T.Name = "XrTableCellBEY3T"
        Me.XrTableCellBEY3T.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCellBEY3T.Target = " "
        Me.XrTableCellBEY3T.Weight = 0.31645569620253167R
        '
        'XrTableCellBEY3
        '
        resources.ApplyResources(Me.XrTableCellBEY3, "XrTableCellBEY3")
        Me.XrTableCellBEY3.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCellBEY3.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RiskMeasures.BEY3", "{0:n0}")})
        Me.XrTableCellBEY3.Name = "XrTableCellBEY3"
        Me.XrTableCellBEY3.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCellBEY3.Weight = 0.68354430379746833R
        '
        'XrTableRow12
        '
        Me.XrTableRow12.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCellBEY4T, Me.XrTableCellBEY4})
        resources.ApplyResources(Me.XrTableRow12, "XrTableRow12")
        Me.XrTableRow12.Name = "XrTableRow12"
        Me.XrTableRow12.Weight = 0.15454545454545454R
        '
        'XrTableCellBEY4T
        '
        resources.ApplyResources(Me.XrTableCellBEY4T, "XrTableCellBEY4T")
        Me.XrTableCellBEY4T.Borders = DevExpress.XtraPrinting.BorderSide.Left
        Me.XrTableCellBEY4T.Name = "XrTableCellBEY4T"
        Me.XrTableCellBEY4T.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCellBEY4T.Weight = 0.31645569620253167R
        '
        'XrTableCellBEY4
        '
        resources.ApplyResources(Me.XrTableCellBEY4, "XrTableCellBEY4")
        Me.XrTableCellBEY4.Borders = DevExpress.XtraPrinting.BorderSide.Right
        Me.XrTableCellBEY4.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RiskMeasures.BEY4", "{0:n0}")})
        Me.XrTableCellBEY4.Name = "XrTableCellBEY4"
        Me.XrTableCellBEY4.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCellBEY4.Weight = 0.68354430379746833R
        '
        'XrTableRow13
        '
        Me.XrTableRow13.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCellBEY5T, Me.XrTableCellBEY5})
        resources.ApplyResources(Me.XrTableRow13, "XrTableRow13")
        Me.XrTableRow13.Name = "XrTableRow13"
        Me.XrTableRow13.Weight = 0.15454545454545454R
        '
        'XrTableCellBEY5T
        '
        resources.ApplyResources(Me.XrTableCellBEY5T, "XrTableCellBEY5T")
        Me.XrTableCellBEY5T.Borders = CType((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCellBEY5T.Name = "XrTableCellBEY5T"
        Me.XrTableCellBEY5T.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCellBEY5T.Weight = 0.31645569620253167R
        '
        'XrTableCellBEY5
        '
        resources.ApplyResources(Me.XrTableCellBEY5, "XrTableCellBEY5")
        Me.XrTableCellBEY5.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCellBEY5.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RiskMeasures.BEY5", "{0:n0}")})
        Me.XrTableCellBEY5.Name = "XrTableCellBEY5"
        Me.XrTableCellBEY5.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrTableCellBEY5.Weight = 0.68354430379746833R
        '
        'XrPicIsImplemented
        '
        Me.XrPicIsImplemented.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPicIsImplemented.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Tag", Nothing, "RiskScenarios.ScenarioDeficiencies.DeficiencyMeasures.IsImplemented")})
        resources.ApplyResources(Me.XrPicIsImplemented, "XrPicIsImplemented")
        Me.XrPicIsImplemented.Image = CType(resources.GetObject("XrPicIsImplemented.Image"), System.Drawing.Image)
        Me.XrPicIsImplemented.Name = "XrPicIsImplemented"
        Me.XrPicIsImplemented.Sizing = DevExpress.XtraPrinting.ImageSizeMode.CenterImage
        Me.XrPicIsImplemented.StyleName = "HeaderMeasure"
        Me.XrPicIsImplemented.StylePriority.UseBorders = False
        '
        'DsAPFull1
        '
        Me.DsAPFull1.DataSetName = "dsAPFull"
        Me.DsAPFull1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel3})
        resources.ApplyResources(Me.PageHeader, "PageHeader")
        Me.PageHeader.Name = "PageHeader"
        '
        'APMeasures
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.BottomMargin, Me.TopMargin, Me.GroupHeader1, Me.PageHeader})
        Me.DataMember = "RiskScenarios.ScenarioDeficiencies.DeficiencyMeasures"
        Me.DataSource = Me.DsAPFull1
        resources.ApplyResources(Me, "$this")
        Me.Version = "10.2"
        Me.Controls.SetChildIndex(Me.PageHeader, 0)
        Me.Controls.SetChildIndex(Me.GroupHeader1, 0)
        Me.Controls.SetChildIndex(Me.TopMargin, 0)
        Me.Controls.SetChildIndex(Me.BottomMargin, 0)
        Me.Controls.SetChildIndex(Me.Detail, 0)
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsAPFull1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow9 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCellBEY1T As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCellBEY1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow11 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCellBEY2T As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCellBEY2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow10 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCellBEY3T As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCellBEY3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow12 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCellBEY4T As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCellBEY4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow13 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCellBEY5T As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCellBEY5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow14 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrPicIsImplemented As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents DsAPFull1 As BriveNor.ReportLibrary.dsAPFull
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrGroupLabel As DevExpress.XtraReports.UI.XRLabel
End Class
