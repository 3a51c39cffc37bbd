''' <summary>
''' Drives the decisions search window through its details card, deadline tab, item list popups and
''' related decision dialogs. Each test opens a window with Search, selects decisions by row
''' position with ClickCell and reads card fields with CardEditor. A field hidden on the current
''' card shows up as CardEditor throwing InvalidOperationException. Related decision dialogs are
''' driven through WithDialog, which takes the click that opens the dialog and a callback that
''' inspects it, and these calls nest for dialogs opened from dialogs.
''' </summary>
Public Class DetailsTests

    ''' <summary>
    ''' Reads one field from every row of the grid's main view, in row handle order from 0 to
    ''' RowCount - 1, so the arrays compared against it also fix the display order.
    ''' </summary>
    Private Shared Function Shown(ByVal grid As DevExpress.XtraGrid.GridControl, ByVal field As String) As String()
        Dim v = grid.MainView
        Return Enumerable.Range(0, v.RowCount).Select(Function(h) CStr(v.GetRowCellValue(h, field))).ToArray()
    End Function

    ''' <summary>
    ''' DirectCast makes a field whose editor is not a PopupContainerEdit fail with
    ''' InvalidCastException instead of being skipped.
    ''' </summary>
    Private Shared Sub Drop(ByVal card As DevExpress.XtraGrid.GridControl, ByVal caption As String)
        DirectCast(CardEditor(card, caption), DevExpress.XtraEditors.PopupContainerEdit).ShowPopup()
    End Sub

    <Fact>
    Public Sub SelectingADecisionShowsItsDetailsAndDeadlines()
        Using f = Search()
            ClickCell(f.GridDecisionsList, 6, "ID_CompendiumEntry")
            Assert.Equal("2010", CardEditor(f.DetailsGrid, "Year").Text)
            Assert.True(f.TabbedControlGroup1.TabPages(1).Enabled)
            ' The deadline tab's caption carries the number of deadlines of the selected decision.
            Assert.Equal("Related Deadlines (2 items)", f.TabbedControlGroup1.TabPages(1).Text)
            f.TabbedControlGroup1.SelectedTabPageIndex = 1
            Assert.Equal("each port inspection", CardEditor(f.GridControl3, "After").Text)
        End Using
    End Sub

    <Fact>
    Public Sub WithoutDeadlinesOrRowsTheDeadlineTabIsDisabledAndOnlyAnEmptyNotesIsHidden()
        Using f = Search()
            ClickCell(f.GridDecisionsList, 2, "ID_CompendiumEntry")
            Dim tab = f.TabbedControlGroup1.TabPages(1)
            Assert.False(tab.Enabled)
            Assert.Equal("Related Deadlines (0 items)", tab.Text)
            ' An empty GSA affected field stays visible with empty text, whereas an empty Notes
            ' field is hidden.
            Assert.Equal("", CardEditor(f.DetailsGrid, "GSA affected").Text)
            Assert.Throws(Of InvalidOperationException)(Function() CardEditor(f.DetailsGrid, "Notes"))
            ClickCell(f.GridDecisionsList, 0, "ID_CompendiumEntry")
            Assert.True(tab.Enabled)
            Assert.StartsWith("The mesh size", CardEditor(f.DetailsGrid, "Notes").Text)
            ClickCell(f.GridDecisionsList, 1, "ID_CompendiumEntry")
            ' After a reset with no decision selected, the tab caption reads no data instead of a
            ' count, and printing is disabled.
            f.btnResetFields.PerformClick()
            Assert.False(tab.Enabled)
            Assert.Equal("Related Deadlines (no data)", tab.Text)
            Assert.False(f.btnPrintDecision.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub EmptyFieldsAreHiddenOnTheDeadlineCardsAndNotesShowOnThePopupCard()
        Using f = Search()
            ' No decision is clicked first, so these are the deadlines of whichever decision the
            ' search leaves selected.
            f.TabbedControlGroup1.SelectedTabPageIndex = 1
            Assert.Equal("1 January 1977", CardEditor(f.GridControl3, "From").Text)
            Assert.Throws(Of InvalidOperationException)(Function() CardEditor(f.GridControl3, "By"))
            ' Hiding is per card: the second deadline shows By and hides From, while the first
            ' shows From and hides By.
            f.LayoutView2.FocusedRowHandle = 1
            Assert.Equal("31 May each year", CardEditor(f.GridControl3, "By").Text)
            Assert.Throws(Of InvalidOperationException)(Function() CardEditor(f.GridControl3, "From"))
            ClickCell(f.GridDecisionsList, 4, "ID_CompendiumEntry")
            Drop(f.DetailsGrid, "Related Decisions")
            WithDialog(Of Popups.PopupRelatedDecision)(Sub() ClickCell(f.gridRelatedDecisions, 0, "ID_CompendiumEntry"),
                Sub(p)
                    Assert.StartsWith("Read together", CardEditor(p.PopupLayoutView1.GridControl, "Notes").Text)
                    p.PopupTabbedControlGroup2.SelectedTabPageIndex = 1
                    Assert.Equal("31 December", CardEditor(p.PopupGridControl3, "To").Text)
                    ' Empty fields are hidden on the popup's deadline cards too.
                    Assert.Throws(Of InvalidOperationException)(Function() CardEditor(p.PopupGridControl3, "Month"))
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub ItemListOfAFieldOpensInAPopup()
        Using f = Search()
            Drop(f.DetailsGrid, "Species affected")
            Assert.True(f.PopupContainerControl1.Visible)
            ' The popup lists the field's items one per row, in the order shown here.
            Assert.Equal({"European hake (Merluccius merluccius)", "Red mullet (Mullus barbatus)", "Norway lobster (Nephrops norvegicus)"}, Shown(f.gridItemsList, "Item"))
            ' The list's single column takes its caption from the field that was opened.
            Assert.Equal("Species affected", f.GridView4.Columns(0).Caption)
        End Using
    End Sub

    <Fact>
    Public Sub AFieldWithOneItemListsItAndFieldsWithoutItemsOpenNothing()
        Using f = Search()
            ClickCell(f.GridDecisionsList, 2, "ID_CompendiumEntry")
            Drop(f.DetailsGrid, "GSA affected")
            Drop(f.DetailsGrid, "Related Decisions")
            ' For the decision in row 2 neither field has items, so neither popup container opens.
            Assert.False(f.PopupContainerControl1.Visible Or f.PopupContainerControl2.Visible)
            Drop(f.DetailsGrid, "Vessel Size affected")
            Assert.Equal({"All vessels"}, Shown(f.gridItemsList, "Item"))
            Assert.Equal("Vessel Size affected", f.GridView4.Columns(0).Caption)
        End Using
    End Sub

    <Fact>
    Public Sub RelatedDecisionsOpenInPopupsThatOpenFurtherPopups()
        Using f = Search()
            Drop(f.DetailsGrid, "Related Decisions")
            Assert.Equal({"REC-CM-ELVONIA/33/2009/2", "RES-ELVONIA/15/1980/1"}, Shown(f.gridRelatedDecisions, "ID_CompendiumEntry"))
            WithDialog(Of Popups.PopupRelatedDecision)(Sub() ClickCell(f.gridRelatedDecisions, 0, "ID_CompendiumEntry"),
                Sub(p)
                    Dim card = p.PopupLayoutView1.GridControl
                    ' The dialog's caption names both the shown decision and the one whose list it
                    ' was opened from.
                    Assert.Equal("Decision REC-CM-ELVONIA/33/2009/2 (related to REC-CM-ELVONIA/13/1976/3)", p.PopupGroupControl1.Text)
                    Assert.Equal("2009", CardEditor(card, "Year").Text)
                    Assert.Equal("Related Deadlines (1 items)", p.LayoutControlGroup3.Text)
                    Drop(card, "Fishing Gears")
                    Assert.Equal({"Surrounding nets", "Fish aggregating devices"}, Shown(p.gridItemsList, "Item"))
                    Assert.Equal("Fishing Gears", p.GridView4.Columns(0).Caption)
                    Drop(card, "Related Decisions")
                    Assert.Equal({"REC-MCS-ELVONIA/34/2010/1"}, Shown(p.gridRelatedDecisions, "ID_CompendiumEntry"))
                    ' A dialog opened from a dialog nests WithDialog calls, and its caption
                    ' relates to the outer dialog's decision rather than to the main window's.
                    WithDialog(Of Popups.PopupRelatedDecision)(Sub() ClickCell(p.gridRelatedDecisions, 0, "ID_CompendiumEntry"),
                        Sub(q)
                            Assert.Equal("Decision REC-MCS-ELVONIA/34/2010/1 (related to REC-CM-ELVONIA/33/2009/2)", q.PopupGroupControl1.Text)
                            Drop(q.PopupLayoutView1.GridControl, "Related Decisions")
                            Assert.Equal({"REC-DIR-ELVONIA/35/2011/6", "REC-MCS-ELVONIA/30/2006/5"}, Shown(q.gridRelatedDecisions, "ID_CompendiumEntry"))
                        End Sub)
                End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub APopupWithoutDeadlinesOrRelatedDecisionsDisablesTheTabAndOpensNoList()
        Using f = Search()
            Drop(f.DetailsGrid, "Related Decisions")
            WithDialog(Of Popups.PopupRelatedDecision)(Sub() ClickCell(f.gridRelatedDecisions, 1, "ID_CompendiumEntry"),
                Sub(p)
                    Dim card = p.PopupLayoutView1.GridControl
                    ' The second related decision has no deadlines, so the dialog's deadline group
                    ' is disabled with a count of 0.
                    Assert.False(p.LayoutControlGroup3.Enabled)
                    Assert.Equal("Related Deadlines (0 items)", p.LayoutControlGroup3.Text)
                    Assert.Throws(Of InvalidOperationException)(Function() CardEditor(card, "Notes"))
                    Drop(card, "Related Decisions")
                    Drop(card, "GSA affected")
                    Assert.False(p.PopupContainerControl1.Visible Or p.PopupContainerControl2.Visible)
                End Sub)
        End Using
    End Sub
End Class
