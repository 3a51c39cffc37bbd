' A report that shows one RTF document in a single rich text control, laid out on A4 pages in
' tenths of a millimetre. The constructor that takes an ID replaces separator characters in it
' with underscores. It then uses the result as the document name, the default export file name and
' the PDF title, and loads the RTF content by that name through DocRes.GetRTFStream. The
' parameterless constructor only builds the layout.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Public Class RepRTFViewer
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component container is released only on an explicit Dispose, not during
        ' finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Report Designer
    ' It can be modified using the Report Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RepRTFViewer))
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrRichText1 = New DevExpress.XtraReports.UI.XRRichText
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        CType(Me.XrRichText1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrRichText1})
        Me.Detail.Dpi = 254.0!
        Me.Detail.Height = 353
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrRichText1
        '
        Me.XrRichText1.Dpi = 254.0!
        Me.XrRichText1.Location = New System.Drawing.Point(0, 0)
        Me.XrRichText1.Name = "XrRichText1"
        Me.XrRichText1.SerializableRtfString = resources.GetString("XrRichText1.SerializableRtfString")
        Me.XrRichText1.Size = New System.Drawing.Size(1460, 352)
        '
        'PageHeader
        '
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.Height = 0
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'PageFooter
        '
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.Height = 0
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'RepRTFViewer
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter})
        Me.Dpi = 254.0!
        Me.Margins = New System.Drawing.Printing.Margins(318, 318, 254, 328)
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.Version = "9.2"
        CType(Me.XrRichText1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrRichText1 As DevExpress.XtraReports.UI.XRRichText

    Public Sub New(ByVal DocumentID As String)

        ' Slash, hyphen, dot, parentheses and space each become an underscore, so "A/B-1.2 (x)"
        ' becomes "A_B_1_2__x_".
        Dim DocumentClean As String = DocumentID.Replace("/", "_")
        DocumentClean = DocumentClean.Replace("-", "_")
        DocumentClean = DocumentClean.Replace(".", "_")
        DocumentClean = DocumentClean.Replace("(", "_")
        DocumentClean = DocumentClean.Replace(")", "_")
        DocumentClean = DocumentClean.Replace(" ", "_")

        InitializeComponent()
        ' The export settings and the RTF lookup both use the cleaned ID, not the raw one.
        InitExportOptions(DocumentClean)
        ' Add any initialization after the InitializeComponent() call.
        ' When no RTF is found, the text set in InitializeComponent stays in the report.
        Dim RTFContent As Object = ELVONIA.Common.DocRes.GetRTFStream(DocumentClean)
        ' Only a result other than Nothing replaces the rich text, and CStr converts it to the RTF
        ' string.
        If RTFContent IsNot Nothing Then
            XrRichText1.Rtf = CStr(RTFContent)
        End If
    End Sub

    Private Sub InitExportOptions(ByVal DocumentID As String)

        ' The preview hides the PDF export, page setup, customize and print commands.
        PrintingSystem.SetCommandVisibility(PrintingSystemCommand.ExportPdf, CommandVisibility.None)
        PrintingSystem.SetCommandVisibility(PrintingSystemCommand.PageSetup, CommandVisibility.None)
        PrintingSystem.SetCommandVisibility(PrintingSystemCommand.Customize, CommandVisibility.None)
        PrintingSystem.SetCommandVisibility(PrintingSystemCommand.Print, CommandVisibility.None)
        PrintingSystem.Document.Name = DocumentID
        ExportOptions.PrintPreview.DefaultFileName = DocumentID
        ' The preview exports straight away, without showing an options dialog first.
        ExportOptions.PrintPreview.ShowOptionsBeforeExport = False
        ExportOptions.Pdf.DocumentOptions.Title = DocumentID
    End Sub

    ''' <summary>
    ''' This constructor applies no export settings and loads no RTF, so the report keeps the
    ''' designer's rich text.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
