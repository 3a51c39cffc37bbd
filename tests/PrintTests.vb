''' <summary>
''' Checks that decisions marked in the main window's list or details card reach the print and
''' PDF-save commands, and that the current, marked and all sources each output their own decisions
''' once, in list order. The tests work through the WindowDriver helpers. Search opens a window
''' listing every decision and ClickCell toggles marks. Answering runs a command while answering the
''' boxes, save dialogs and previews it opens, and returns their text. Listed pulls decision IDs
''' from that text. PdfText reads a saved file back and deletes it. SavedTo combines the save path,
''' the success box and the read-back.
''' </summary>
Public Class PrintTests

    ''' <summary>
    ''' Two decision IDs from the shipped data; the popup built with B first is expected to print
    ''' and save B.
    ''' </summary>
    Private Const A As String = "REC-ICCAT-ELVONIA/29/2005/3(A)", B As String = "REC-ICCAT-ELVONIA/29/2005/3(B)"

    ''' <summary>
    ''' The decision IDs a preview's or a PDF's text lists, in order.
    ''' </summary>
    Private Shared Function Listed(ByVal s As String) As String()
        ' Each match runs from the label to the end of its line, since "." stops at a line feed,
        ' so a line "Decision: X" yields X. That is why PdfText and the preview text put one shown
        ' string per line.
        Return Text.RegularExpressions.Regex.Matches(s, "cision: (.+)").Cast(Of Text.RegularExpressions.Match).Select(Function(m) m.Groups(1).Value).ToArray()
    End Function

    ''' <summary>
    ''' The text lines a PDF file's stream shows; the file is deleted.
    ''' </summary>
    Private Shared Function PdfText(ByVal file As String) As String
        Try
            ' Code page 1252 maps each byte to one character, so the accented French title can be
            ' matched. Escaped parentheses of PDF string literals are unescaped first, then each
            ' ")Tj" text-show ending becomes a line feed, so "(Decision: X)Tj" reads "(Decision:
            ' X" on its own line.
            Return IO.File.ReadAllText(file, Text.Encoding.GetEncoding(1252)).Replace("\(", "(").Replace("\)", ")").Replace(")Tj", vbLf)
        Finally
            ' The file is deleted even when reading throws, so the temporary files of failed tests
            ' do not pile up.
            IO.File.Delete(file)
        End Try
    End Function

    Private Shared Function TempPdf() As String
        ' A GUID name gives a path that does not exist yet, which the cancel check relies on when
        ' it asserts that no file appears.
        Return IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".pdf")
    End Function

    Private Shared Function Marked(ByVal f As frmCompendiumMain) As String()
        ' Marks are read from the underlying table in table order, while Shown uses the view's
        ' order, so the comparisons by index expect both orders to agree.
        Return DirectCast(f.DecisionsListBindingSource.List, DataView).Table.Select("MarkedForPrinting").Select(Function(r) CStr(r("ID_CompendiumEntry"))).ToArray()
    End Function

    Private Shared Function Shown(ByVal f As frmCompendiumMain) As String()
        ' Row order as the view presents it, which is the row index ClickCell uses.
        Return DirectCast(f.DecisionsListBindingSource.List, DataView).Cast(Of DataRowView).Select(Function(r) CStr(r("ID_CompendiumEntry"))).ToArray()
    End Function

    Private Shared Function SavedTo(ByVal dialog As SaveFileDialog, ByVal item As Action) As String
        ' The path is set before the command runs, so Answering's click on Save writes the file
        ' there.
        dialog.FileName = TempPdf()
        ' No declines opening the exported file, and True makes the save dialog click Save rather
        ' than Cancel.
        Dim boxes = Answering(item, DialogResult.No, True)
        ' Single also fails if any other box, such as an error, appeared during the export.
        Assert.Equal("Operation successful: Export complete. Would you like to open the resulting file?", boxes.Single())
        Return PdfText(dialog.FileName)
    End Function

    Private Shared Sub OpenFullText(ByVal grid As Control)
        ' Lets the details card finish laying out, so the button editor exists before it is
        ' searched for.
        Application.DoEvents()
        Dim ed = AllControls(grid).OfType(Of DevExpress.XtraEditors.ButtonEdit).First(Function(b) b.Properties.Buttons(0).Caption = "Open Full Text")
        ' Protected Control.OnMouseUp is raised through reflection as a left-button release at the
        ' editor's origin; the tests expect this to open the full text or report the missing file.
        GetType(Control).GetMethod("OnMouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ed, {New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)})
    End Sub

    <Fact>
    Public Sub MarksFromListAndCardReachTheDecisionsAndResetClearsThem()
        Using f = Search()
            Dim ids = Shown(f)
            ' Rows 1 and 3 are marked in the list, then row 5 is only selected by its ID cell so
            ' the card shows it, and the card's single check editor marks it.
            ClickCell(f.GridDecisionsList, 1, "MarkedForPrinting")
            ClickCell(f.GridDecisionsList, 3, "MarkedForPrinting")
            ClickCell(f.GridDecisionsList, 5, "ID_CompendiumEntry")
            Application.DoEvents()
            AllControls(f.DetailsGrid).OfType(Of DevExpress.XtraEditors.CheckEdit).Single().Checked = True
            Assert.Equal({ids(1), ids(3), ids(5)}, Marked(f))
            ' A second click on a mark cell unmarks that row, leaving rows 1 and 5.
            ClickCell(f.GridDecisionsList, 3, "MarkedForPrinting")
            Assert.Equal({ids(1), ids(5)}, Marked(f))
            f.btnResetFields.PerformClick()
            Assert.Empty(Marked(f))
        End Using
    End Sub

    <Fact>
    Public Sub EachPrintSourcePreviewsItsDecisionsOnce()
        Using f = Search()
            Dim ids = Shown(f)
            ' With nothing marked the print menu's marked item stays disabled, and marking rows
            ' enables it.
            f.btnPrintDecision.PerformClick()
            Assert.False(f.itmPrintMarked.Enabled)
            ClickCell(f.GridDecisionsList, 2, "MarkedForPrinting")
            ClickCell(f.GridDecisionsList, 7, "MarkedForPrinting")
            f.btnPrintDecision.PerformClick()
            Assert.True(f.itmPrintMarked.Enabled)
            ' The last clicked row, 7, is the current one, so the current print lists only ids(7).
            Assert.Equal({ids(7)}, Listed(Answering(AddressOf f.itmPrintCurrent.PerformClick, DialogResult.OK).Single()))
            Assert.Equal({ids(2), ids(7)}, Listed(Answering(AddressOf f.itmPrintMarked.PerformClick, DialogResult.OK).Single()))
            Assert.Equal(ids, Listed(Answering(AddressOf f.itmPrintAll.PerformClick, DialogResult.OK).Single()))
        End Using
    End Sub

    <Fact>
    Public Sub SavesCurrentMarkedAndAllAsPdfInTheCurrentLanguage()
        ' The language is switched before the window opens, and Finally restores English so later
        ' tests see English text.
        Global.My.MySettings.Default("Language") = "fre"
        Try
            Using f = Search()
                Dim ids = Shown(f)
                f.btnSaveDecisions.PerformClick()
                Assert.False(f.btnSaveMarked.Enabled)
                ClickCell(f.GridDecisionsList, 0, "MarkedForPrinting")
                ClickCell(f.GridDecisionsList, 4, "MarkedForPrinting")
                f.btnSaveDecisions.PerformClick()
                Assert.True(f.btnSaveMarked.Enabled)
                ' Row 4 was clicked last, so it is the current decision.
                Dim current = SavedTo(f.m_SaveFileDialog, AddressOf f.btnSaveCurrent.PerformClick)
                Assert.Equal({ids(4)}, Listed(current))
                ' The title text is expected in French, with é given as ChrW(233) to match the
                ' 1252 decoding in PdfText.
                Assert.Contains("Titre: Plan de r" & ChrW(233) & "tablissement", current)
                Assert.Equal({ids(0), ids(4)}, Listed(SavedTo(f.m_SaveFileDialog, AddressOf f.btnSaveMarked.PerformClick)))
                Assert.Equal(ids, Listed(SavedTo(f.m_SaveFileDialog, AddressOf f.btnSaveAll.PerformClick)))
            End Using
        Finally
            Global.My.MySettings.Default("Language") = "eng"
        End Try
    End Sub

    <Fact>
    Public Sub ExportIntoAMissingFolderTellsItFailedAndCancelWritesNothing()
        Using f = Search()
            ' The folder does not exist, so the export is expected to fail with an error box,
            ' which OK dismisses.
            f.m_SaveFileDialog.FileName = IO.Path.Combine(IO.Path.GetTempPath(), "no-such-folder", "x.pdf")
            Dim boxes = Answering(AddressOf f.btnSaveAll.PerformClick, DialogResult.OK, True)
            Assert.StartsWith("Unable to perform export: ", boxes.Single())
            ' A fresh path with saveAs left False makes the dialog click Cancel, so no box shows
            ' and no file is written.
            f.m_SaveFileDialog.FileName = TempPdf()
            Assert.Empty(Answering(AddressOf f.btnSaveAll.PerformClick, DialogResult.OK))
            Assert.False(IO.File.Exists(f.m_SaveFileDialog.FileName))
        End Using
    End Sub

    <Fact>
    Public Sub FullTextOpensThePdfBesideTheProgramOrTellsItIsMissing()
        Using f = OpenMainWindow()
            ' Searching year 2005 shows its first decision in the card, whose full text is
            ' expected to open without a not-found message.
            f.leYear.EditValue = 2005
            f.btnPerformSearch.PerformClick()
            Dim opened = Answering(Sub() OpenFullText(f.DetailsGrid), DialogResult.OK)
            Assert.DoesNotContain(opened, Function(m) m.EndsWith("Cannot find the specified file"))
            ' Row 1's full text is expected to be missing, giving exactly one not-found box.
            ClickCell(f.GridDecisionsList, 1, "ID_CompendiumEntry")
            Assert.EndsWith("Cannot find the specified file", Answering(Sub() OpenFullText(f.DetailsGrid), DialogResult.OK).Single())
        End Using
        Using p As New Popups.PopupRelatedDecision(A, B, New DataAccessLayer)
            p.Show()
            Dim opened = Answering(Sub() OpenFullText(p), DialogResult.OK)
            Assert.DoesNotContain(opened, Function(m) m.EndsWith("Cannot find the specified file"))
        End Using
    End Sub

    <Fact>
    Public Sub PopupPrintsAndSavesItsDecision()
        Using p As New Popups.PopupRelatedDecision(B, A, New DataAccessLayer)
            p.Show()
            ' Finds a popup button by control name; Single fails when the name is absent or
            ' repeated.
            Dim button = Function(name As String) AllControls(p).OfType(Of DevExpress.XtraEditors.SimpleButton).Single(Function(c) c.Name = name)
            Assert.Equal({B}, Listed(Answering(AddressOf button("btnPrintDecision").PerformClick, DialogResult.OK).Single()))
            p.m_SaveFileDialog.FileName = TempPdf()
            ' The one box expected is the export-success question, answered No.
            Assert.Single(Answering(AddressOf button("btnSaveDecisions").PerformClick, DialogResult.No, True))
            Assert.Equal({B}, Listed(PdfText(p.m_SaveFileDialog.FileName)))
        End Using
    End Sub

    <Fact>
    Public Sub RtfViewerExportsTheDecisionTextUnderItsCleanedId()
        Dim file = TempPdf()
        Using r As New RepRTFViewer(A)
            r.ExportToPdf(file)
        End Using
        Dim text = PdfText(file)
        ' The PDF title holds the ID with each '-', '/', '(' and ')' turned into '_', so "…/3(A)"
        ' becomes "…_3_A_"; the unescaping in PdfText keeps the literal's own parentheses.
        Assert.Contains("/Title(REC_ICCAT_ELVONIA_29_2005_3_A_)", text)
        Assert.Contains("annual quotas", text)
    End Sub
End Class
