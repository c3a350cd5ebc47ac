<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RAConclusion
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RAConclusion))
        Me.DsMainReport1 = New BriveNor.ReportLibrary.dsMainReport()
        Me.XrLabelAnalysisComment = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelAnalysisCommentInput = New DevExpress.XtraReports.UI.XRLabel()
        Me.ReportHeader = New DevExpress.XtraReports.UI.ReportHeaderBand()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        CType(Me.DsMainReport1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabelAnalysisCommentInput, Me.XrLabelAnalysisComment})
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
        'DsMainReport1
        '
        Me.DsMainReport1.DataSetName = "dsMainReport"
        Me.DsMainReport1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'XrLabelAnalysisComment
        '
        resources.ApplyResources(Me.XrLabelAnalysisComment, "XrLabelAnalysisComment")
        Me.XrLabelAnalysisComment.Name = "XrLabelAnalysisComment"
        Me.XrLabelAnalysisComment.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabelAnalysisComment.StyleName = "FieldCaption"
        '
        'XrLabelAnalysisCommentInput
        '
        resources.ApplyResources(Me.XrLabelAnalysisCommentInput, "XrLabelAnalysisCommentInput")
        Me.XrLabelAnalysisCommentInput.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabelAnalysisCommentInput.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "RiskAssessments.Conclusion")})
        Me.XrLabelAnalysisCommentInput.Multiline = True
        Me.XrLabelAnalysisCommentInput.Name = "XrLabelAnalysisCommentInput"
        Me.XrLabelAnalysisCommentInput.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        Me.XrLabelAnalysisCommentInput.StyleName = "DataField"
        Me.XrLabelAnalysisCommentInput.StylePriority.UseBackColor = False
        Me.XrLabelAnalysisCommentInput.StylePriority.UseBorders = False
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
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel2})
        resources.ApplyResources(Me.PageHeader, "PageHeader")
        Me.PageHeader.Name = "PageHeader"
        '
        'XrLabel2
        '
        resources.ApplyResources(Me.XrLabel2, "XrLabel2")
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(2, 2, 0, 0, 100.0!)
        '
        'RAConclusion
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.BottomMargin, Me.TopMargin, Me.ReportHeader, Me.PageHeader})
        Me.DataMember = "RiskAssessments"
        Me.DataSource = Me.DsMainReport1
        resources.ApplyResources(Me, "$this")
        Me.Version = "10.2"
        Me.Controls.SetChildIndex(Me.PageHeader, 0)
        Me.Controls.SetChildIndex(Me.ReportHeader, 0)
        Me.Controls.SetChildIndex(Me.TopMargin, 0)
        Me.Controls.SetChildIndex(Me.BottomMargin, 0)
        Me.Controls.SetChildIndex(Me.Detail, 0)
        CType(Me.DsMainReport1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents DsMainReport1 As BriveNor.ReportLibrary.dsMainReport
    Friend WithEvents XrLabelAnalysisCommentInput As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelAnalysisComment As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ReportHeader As DevExpress.XtraReports.UI.ReportHeaderBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
End Class
