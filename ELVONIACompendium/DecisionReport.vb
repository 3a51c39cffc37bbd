''' <summary>
''' Report of the decisions whose IDs are given (quoted and comma-separated) in the current language,
''' one decision with its captioned fields per detail band; no IDs give an empty report.
''' </summary>
Public Class DecisionReport
    Inherits DevExpress.XtraReports.UI.XtraReport

    ''' <summary>
    ''' InitializeComponent adds one label per Fields entry to this band, placed 25 units apart, so
    ''' each decision prints its sixteen fields from y 0 to 375.
    ''' </summary>
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents lblReportTitle As DevExpress.XtraReports.UI.XRLabel

    ' Field name, English caption, French caption.
    Private Shared ReadOnly Fields As String()() = { _
        New String() {"ID_CompendiumEntry", "Decision", "Décision"}, New String() {"Title", "Title", "Titre"}, _
        New String() {"NaturalNumber", "Natural Number", "Numéro"}, New String() {"Year", "Year", "Année"}, _
        New String() {"ID_EntryType", "Type", "Type"}, New String() {"Description", "Description", "Description"}, _
        New String() {"SummaryScope", "Summary Scope", "Portée"}, New String() {"SH", "Stakeholders", "Parties concernées"}, _
        New String() {"Species", "Species affected", "Espèces concernées"}, New String() {"FishingGears", "Fishing Gears", "Engins de pêche"}, _
        New String() {"VesselSize", "Vessel Size affected", "Taille des navires"}, New String() {"GSA_Affected", "GSA affected", "GSA concernées"}, _
        New String() {"Keywords", "Keywords", "Mots-clés"}, New String() {"ExternalResources", "External Resources", "Ressources externes"}, _
        New String() {"ID_Relateddecisions", "Related Decisions", "Décisions liées"}, New String() {"Notes", "Notes", "Notes"}}

    Public Sub New(ByVal DS As CompendiumDS, ByVal IDs As String)
        InitializeComponent()
        Dim view As New DataView(DS.CompendiumEntries)
        ' Empty or Nothing IDs give the filter "false", which matches no row, so the report is
        ' blank instead of listing every decision. IDs go in unchanged and must arrive already
        ' quoted, as in "'A1','B2'"; only the language has its quotes doubled.
        view.RowFilter = If(String.IsNullOrEmpty(IDs), "false", "ID_CompendiumEntry IN (" & IDs & ") AND Language = '" & My.Settings.Language.Replace("'", "''") & "'")
        ' The labels bind with no data member, so they read their columns from this view.
        Me.DataSource = view
    End Sub

    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.lblReportTitle = New DevExpress.XtraReports.UI.XRLabel
        '
        'lblReportTitle
        '
        Me.lblReportTitle.Location = New System.Drawing.Point(0, 0)
        Me.lblReportTitle.Name = "lblReportTitle"
        Me.lblReportTitle.Text = If(My.Settings.Language = "fre", "Compendium ELVONIA - Décisions", "ELVONIA Compendium - Decisions")
        Me.PageHeader.Controls.Add(Me.lblReportTitle)
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail: one label per field, its caption in the format string
        '
        For i As Integer = 0 To Fields.Length - 1
            Dim lbl As New DevExpress.XtraReports.UI.XRLabel
            lbl.Location = New System.Drawing.Point(0, 25 * i)
            lbl.Name = "lbl" & Fields(i)(0)
            lbl.DataBindings.Add(New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, Fields(i)(0), _
                If(My.Settings.Language = "fre", Fields(i)(2), Fields(i)(1)) & ": {0}"))
            Me.Detail.Controls.Add(lbl)
        Next
        Me.Detail.Name = "Detail"
        '
        'DecisionReport
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.PageHeader, Me.Detail})
        Me.Margins = New System.Drawing.Printing.Margins(100, 100, 100, 100)
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageWidth = 827
        Me.PageHeight = 1169
    End Sub

End Class
