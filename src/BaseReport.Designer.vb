<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BaseReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Report overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BaseReport))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.XRPicBaseLogo = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.XRBaseLogoLabel = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrBaseLineTopLine = New DevExpress.XtraReports.UI.XRLine()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.XrBaseLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrPageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrBasePageInfoDateTime = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.Title = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.FieldCaption = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.FieldCaptionHeader = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.DataField = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.EvenRow = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.OddRow = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.HeaderDeficiency = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.HeaderMeasure = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.HeaderScenario = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.TableData = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.TableHeader = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.TableLevelDesc = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.TableLevelHeader = New DevExpress.XtraReports.UI.XRControlStyle()
        Me.TableLevelRightHeader = New DevExpress.XtraReports.UI.XRControlStyle()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Name = "Detail"
        '
        'TopMargin
        '
        Me.TopMargin.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XRPicBaseLogo, Me.XRBaseLogoLabel, Me.XrBaseLineTopLine})
        Me.TopMargin.Name = "TopMargin"
        '
        'XRPicBaseLogo
        '
        Me.XRPicBaseLogo.Image = CType(resources.GetObject("XRPicBaseLogo.Image"), System.Drawing.Image)
        Me.XRPicBaseLogo.Name = "XRPicBaseLogo"
        '
        'XRBaseLogoLabel
        '
        resources.ApplyResources(Me.XRBaseLogoLabel, "XRBaseLogoLabel")
        Me.XRBaseLogoLabel.Name = "XRBaseLogoLabel"
        '
        'XrBaseLineTopLine
        '
        Me.XrBaseLineTopLine.Name = "XrBaseLineTopLine"
        '
        'BottomMargin
        '
        Me.BottomMargin.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrBaseLine1, Me.XrPageInfo1, Me.XrBasePageInfoDateTime})
        Me.BottomMargin.Name = "BottomMargin"
        '
        'XrBaseLine1
        '
        Me.XrBaseLine1.Name = "XrBaseLine1"
        '
        'XrPageInfo1
        '
        Me.XrPageInfo1.Name = "XrPageInfo1"
        Me.XrPageInfo1.PageInfo = DevExpress.XtraPrinting.PageInfo.Number
        '
        'XrBasePageInfoDateTime
        '
        Me.XrBasePageInfoDateTime.Name = "XrBasePageInfoDateTime"
        Me.XrBasePageInfoDateTime.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        '
        'Title
        '
        Me.Title.Name = "Title"
        '
        'FieldCaption
        '
        Me.FieldCaption.Name = "FieldCaption"
        '
        'FieldCaptionHeader
        '
        Me.FieldCaptionHeader.Name = "FieldCaptionHeader"
        '
        'DataField
        '
        Me.DataField.Name = "DataField"
        '
        'EvenRow
        '
        Me.EvenRow.Name = "EvenRow"
        '
        'OddRow
        '
        Me.OddRow.Name = "OddRow"
        '
        'HeaderDeficiency
        '
        Me.HeaderDeficiency.Name = "HeaderDeficiency"
        '
        'HeaderMeasure
        '
        Me.HeaderMeasure.Name = "HeaderMeasure"
        '
        'HeaderScenario
        '
        Me.HeaderScenario.Name = "HeaderScenario"
        '
        'TableData
        '
        Me.TableData.Name = "TableData"
        '
        'TableHeader
        '
        Me.TableHeader.Name = "TableHeader"
        '
        'TableLevelDesc
        '
        Me.TableLevelDesc.Name = "TableLevelDesc"
        '
        'TableLevelHeader
        '
        Me.TableLevelHeader.Name = "TableLevelHeader"
        '
        'TableLevelRightHeader
        '
        Me.TableLevelRightHeader.Name = "TableLevelRightHeader"
        '
        'BaseReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin})
        Me.StyleSheet.AddRange(New DevExpress.XtraReports.UI.XRControlStyle() {Me.Title, Me.FieldCaption, Me.FieldCaptionHeader, Me.DataField, Me.EvenRow, Me.OddRow, Me.HeaderDeficiency, Me.HeaderMeasure, Me.HeaderScenario, Me.TableData, Me.TableHeader, Me.TableLevelDesc, Me.TableLevelHeader, Me.TableLevelRightHeader})
        Me.Version = "10.2"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents TopMargin As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents XRPicBaseLogo As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XRBaseLogoLabel As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrBaseLineTopLine As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents BottomMargin As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrBaseLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrPageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrBasePageInfoDateTime As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents Title As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents FieldCaption As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents FieldCaptionHeader As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents DataField As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents EvenRow As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents OddRow As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents HeaderDeficiency As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents HeaderMeasure As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents HeaderScenario As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents TableData As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents TableHeader As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents TableLevelDesc As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents TableLevelHeader As DevExpress.XtraReports.UI.XRControlStyle
    Friend WithEvents TableLevelRightHeader As DevExpress.XtraReports.UI.XRControlStyle
End Class
