''' <summary>
''' Tests the main window's information side panel, its close confirmation and its Language setting.
''' Dialogs opened by the panel buttons are found by a timer that records each visible XtraDialog's
''' text, height and body, then closes it. Answering clicks through message boxes with a given
''' result and returns the texts they showed.
''' </summary>
Public Class InformationTests

    ''' <summary>
    ''' Each pattern matches caption, height and start of body joined by |; the Credits height is
    ''' left open with \d+.
    ''' </summary>
    <Theory>
    <InlineData("btnCopyrightsAndTermsOfUse", "^Terms of use and disclaimer\|413\|Terms of use")>
    <InlineData("btnDisclaimers", "^Disclaimer\|200\|Disclaimer")>
    <InlineData("btnCredits", "^Credits\|\d+\|Credits")>
    <InlineData("btnContact", "^Contact\|200\|ELVONIA Secretariat")>
    Public Sub InformationButtonOpensItsDialogWhichCloses(ByVal button As String, ByVal pattern As String)
        Using f = OpenMainWindow()
            Dim shown As String = Nothing
            Using t As New Timer With {.Interval = 100}
                AddHandler t.Tick, _
                    Sub()
                        ' ToList snapshots the visible dialogs so that closing one does not change
                        ' OpenForms during the loop.
                        For Each d In Application.OpenForms.OfType(Of XtraDialog).Where(Function(x) x.Visible).ToList()
                            shown = d.Text & "|" & d.Height & "|" & d.rtbText.Text
                            d.btnClose.PerformClick()
                        Next
                    End Sub
                t.Start()
                ' The buttons sit in the auto-hidden panel and are not visible until it slides
                ' out.
                f.DockPanel1.ShowSliding()
                AllControls(f).OfType(Of Button).Single(Function(b) b.Name = button).PerformClick()
            End Using
            ' If no dialog appeared, shown stays Nothing and the match fails.
            Assert.Matches(pattern, shown)
        End Using
    End Sub

    <Fact>
    Public Sub SidePanelStartsAutoHiddenOpensAndItsCloseButtonHidesIt()
        Using f = OpenMainWindow()
            Assert.Equal(DevExpress.XtraBars.Docking.DockVisibility.AutoHide, f.DockPanel1.Visibility)
            Assert.False(f.btnCredits.Visible)
            f.DockPanel1.ShowSliding()
            Assert.True(f.btnCredits.Visible)
            f.btnCloseDock.PerformClick()
            Assert.False(f.btnCredits.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ClosingAsksAndOnlyYesCloses()
        Using f = OpenMainWindow()
            Assert.Equal({"Please confirm: Do you really want to close the ELVONIA e-Compendium?"}, Answering(Sub() f.Close(), DialogResult.No))
            Assert.True(f.Visible)
            Answering(Sub() f.Close(), DialogResult.Yes)
            Assert.True(f.IsDisposed)
        End Using
    End Sub

    <Theory>
    <InlineData("fre", "Informations", "Compendium ELVONIA - Décisions", "Titre: Maillage minimal des chaluts de fond")>
    <InlineData("eng", "Information", "ELVONIA Compendium - Decisions", "Title: Minimum mesh size of bottom trawl nets")>
    Public Sub LanguageSettingPicksTextsDecisionsAndReport(ByVal lang As String, ByVal panel As String, ByVal reportTitle As String, ByVal title As String)
        Dim old = Global.My.MySettings.Default.Language
        Global.My.MySettings.Default("Language") = lang
        Try
            Using f = OpenMainWindow()
                Assert.Equal(panel, f.DockPanel1.Text)
                f.btnPerformSearch.PerformClick()
                Assert.Equal(10, f.DecisionsListBindingSource.Count)
                ClickCell(f.GridDecisionsList, 0, "MarkedForPrinting")
                ' Printing the marked decision shows one message, whose text is the report checked
                ' for the language's report title and decision title.
                Dim report = Answering(Sub() f.itmPrintMarked.PerformClick(), DialogResult.OK).Single()
                Assert.Contains(reportTitle, report)
                Assert.Contains(title, report)
            End Using
        Finally
            ' Restored in Finally so that a failing assertion does not leave the changed language
            ' for other tests.
            Global.My.MySettings.Default("Language") = old
        End Try
    End Sub
End Class
