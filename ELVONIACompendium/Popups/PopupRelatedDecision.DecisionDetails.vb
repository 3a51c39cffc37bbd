' Shows one compendium decision in a popup form, with its deadlines and the decisions related to
' it. The constructor filters copies of the shared entries and deadlines tables down to the given
' decision ID and the configured language. It binds those copies to the detail card and the
' deadline tab, and binds the related-decisions grid to a live view of the shared table. The
' buttons export or preview a DecisionReport for the focused card. Clicking a related decision
' opens another instance of this form modally, so popups can nest. The deadline tab's state is set
' in the constructor and then kept in step by the deadlines ListChanged handler.
Namespace Popups
Partial Public Class PopupRelatedDecision
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Export errors are caught and shown in a message box instead of being raised. The file is
    ''' opened with the shell only when the user answers Yes.
    ''' </summary>
    Private Sub SavePDF(ByVal rep As DevExpress.XtraReports.UI.XtraReport, ByVal filename As String)
        Try
            rep.ExportToPdf(filename)
            If MsgBox("Export complete. Would you like to open the resulting file?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Operation successful") = MsgBoxResult.Yes Then
                ' Starting a file path opens it in whatever application the system associates with
                ' the file type.
                Process.Start(filename)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Unable to perform export")
        End Try
    End Sub

    Private Sub btnSaveCurrent_ItemClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveDecisions.Click
        Dim filter As String
        ' Any result other than Cancel continues, so FileName holds the path the user chose.
        If m_SaveFileDialog.ShowDialog <> DialogResult.Cancel Then
            Dim selectedRow As DataRowView = CType(PopupDetailsGrid.FocusedView, DevExpress.XtraGrid.Views.Layout.LayoutView).GetFocusedRow
            If selectedRow IsNot Nothing Then
                ' The filter is the focused card's entry ID in single quotes, so the ID D-12 gives
                ' 'D-12'. DecisionReport receives it as its filter argument.
                filter = "'" + selectedRow.Row.Item("ID_CompendiumEntry").ToString + "'"
            End If
            ' SavePDF catches its own exceptions, so the Using block always disposes the report
            ' once the export ends.
            Using rep As New DecisionReport(m_DAL.CompendiumDS, filter)
                SavePDF(rep, m_SaveFileDialog.FileName)
            End Using

        End If
    End Sub

    Private Sub itmPrintCurrent_ItemClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintDecision.Click

        Dim selectedRow As DataRowView = CType(PopupDetailsGrid.FocusedView, DevExpress.XtraGrid.Views.Layout.LayoutView).GetFocusedRow
        Dim filter As String
        If selectedRow IsNot Nothing Then
            filter = "'" + selectedRow.Row.Item("ID_CompendiumEntry").ToString + "'"
        End If

        ' The print tool and the report are disposed only after the modal ribbon preview dialog
        ' closes.
        Dim report As New DecisionReport(m_DAL.CompendiumDS, filter)
        Dim printTool As New DevExpress.XtraReports.UI.ReportPrintTool(report)
        printTool.ShowRibbonPreviewDialog()
        printTool.Dispose()
        report.Dispose()

    End Sub

    Public Sub New(DecisionID As String, ParentDecisionID As String, ByVal DataAccessLayer As DataAccessLayer)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        m_DecisionID = DecisionID
        m_DAL = DataAccessLayer
        ' The related-decisions grid reads the shared CompendiumEntries table through this view, so it
        ' shows live rows.
        m_RelatedDecisionsView = New DataView(m_DAL.CompendiumDS.CompendiumEntries)
        gridRelatedDecisions.DataSource = m_RelatedDecisionsView
        PopupGroupControl1.Text = String.Format("Decision {0} (related to {1})", DecisionID, ParentDecisionID)


        ' here we should set the data for THIS decision.
        Dim filter As String = String.Format("ID_CompendiumEntry= '{0}' AND language='{1}'", DecisionID, My.Settings.Language)

        ' Both binding sources use table copies, so filtering them here does not change other
        ' views of the shared tables. With DecisionID 42 and language en, the filter reads
        ' ID_CompendiumEntry= '42' AND language='en'.
        DeadlinesBindingSource.DataSource = m_DAL.CompendiumDS.Deadlines.Copy
        DeadlinesBindingSource.Filter = filter

        ' This source is bound to the shared table itself, not to a copy.
        DataAccessLayerBindingSource2.DataSource = m_DAL.CompendiumDS.CompendiumEntries
        PopupDecisionsListBindingSource.DataSource = m_DAL.CompendiumDS.CompendiumEntries.Copy
        PopupDecisionsListBindingSource.Filter = filter
        ' Current is Nothing when no entry matches the ID and language; the Else branch then
        ' disables the deadlines tab.
        Dim pos As Object = PopupDecisionsListBindingSource.Current

        If pos IsNot Nothing AndAlso TypeOf pos Is DataRowView Then
            DeadlinesBindingSource.Filter = filter
            Dim hasDeadlines As Boolean = DeadlinesBindingSource.Count > 0
            TabbedControlGroup1.SelectedTabPageIndex = 0
            ' Tab page 1 is the deadlines tab and is enabled only when at least one deadline
            ' matches. With three matches its caption becomes "Related Deadlines (3 items)".
            TabbedControlGroup1.TabPages.Item(1).Enabled = hasDeadlines
            TabbedControlGroup1.TabPages.Item(1).Text = String.Format("Related Deadlines ({0} items)", DeadlinesBindingSource.Count)
            LayoutControlGroup3.Text = String.Format("Related Deadlines ({0} items)", DeadlinesBindingSource.Count)
            LayoutControlGroup3.Enabled = hasDeadlines
            PopupLayoutView1.Focus()
        Else
            TabbedControlGroup1.TabPages(0).Selected = True
            TabbedControlGroup1.TabPages(1).Enabled = False
            TabbedControlGroup1.TabPages.Item(1).Text = "Related Deadlines (no data)"
        End If
    End Sub

    Private Sub btnSaveDecisions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub SimpleButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RepositoryItemRelatedDecisionsLinkEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RepositoryItemRelatedDecisionsLinkEdit.Click
        ' in PopupRelatedDecision, when clicked on a decision related to another decision, shows details about this decision
        Dim decisionToShow As String = CType(CType(gridRelatedDecisions.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).GetFocusedDataRow.Item("ID_CompendiumEntry"), String)
        ' The nested popup receives the same data access layer, so its related grid reads the same
        ' shared table. The current ID is passed as the parent for its caption.
        Dim decisionToShowPopup As New PopupRelatedDecision(decisionToShow, m_DecisionID, m_DAL)
        decisionToShowPopup.ShowDialog()
        ' The nested popup is disposed once its modal dialog returns.
        decisionToShowPopup.Dispose()
    End Sub

    Private Sub PopupLayoutView1_CustomCardLayout(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Layout.Events.LayoutViewCustomCardLayoutEventArgs) Handles PopupLayoutView1.CustomCardLayout
        ' In the designer the handler returns at once, so per-card layout changes apply only at
        ' run time.
        If Me.DesignMode = True Then
            Return
        End If
        Dim layoutView As DevExpress.XtraGrid.Views.Layout.LayoutView = CType(PopupDetailsGrid.FocusedView, DevExpress.XtraGrid.Views.Layout.LayoutView)
        If layoutView.GetDataRow(e.RowHandle) IsNot Nothing Then
            ' The Notes field is hidden on each card whose Notes value is DBNull. An empty string
            ' still counts as present, so the field stays visible.
            e.CardDifferences.AddItemDifference(layoutView.Columns.Item("Notes").LayoutViewField.Name, DevExpress.XtraGrid.Views.Layout.LayoutItemDifferenceType.ItemVisibility, Not (layoutView.GetDataRow(e.RowHandle).Item("Notes") Is DBNull.Value))
        End If
    End Sub

    Private Sub RepositoryItemPopupContainerEdit1_QueryPopUp(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles RepositoryItemPopupContainerEdit1.QueryPopUp
        ' The item list is rebuilt each time the popup opens, from the focused card through
        ' frmCompendiumMain.ListItemsTable. The first column then takes the focused column's
        ' caption.
        gridItemsList.DataSource = frmCompendiumMain.ListItemsTable(CType(PopupDetailsGrid.FocusedView, DevExpress.XtraGrid.Views.Layout.LayoutView), e)
        GridView4.Columns(0).Caption = CType(PopupDetailsGrid.FocusedView, DevExpress.XtraGrid.Views.Layout.LayoutView).FocusedColumn.Caption
    End Sub

    Private Sub RepositoryItemPopupContainerEdit2_QueryPopUp(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles RepositoryItemPopupContainerEdit2.QueryPopUp
        ' The shared related-decisions view is refiltered on every popup open, so the grid shows
        ' only the rows tied to the focused card.
        m_RelatedDecisionsView.RowFilter = frmCompendiumMain.RelatedDecisionsFilter(CType(PopupDetailsGrid.FocusedView, DevExpress.XtraGrid.Views.Layout.LayoutView), e)
    End Sub

    Private Sub PopupDecisionsListBindingSource_ListChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles PopupDecisionsListBindingSource.ListChanged

    End Sub

    Private Sub DeadlinesBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles DeadlinesBindingSource.ListChanged
        ' This handler runs on each change to the deadlines list, including the filter set in the
        ' constructor. With no rows, the first tab is selected before the deadlines tab is
        ' disabled.
        If DeadlinesBindingSource.Count > 0 Then
            TabbedControlGroup1.TabPages.Item(1).Enabled = True
            TabbedControlGroup1.TabPages.Item(1).Text = String.Format("Related Deadlines ({0} items)", DeadlinesBindingSource.Count)
            PopupLayoutView1.Focus()
        Else
            TabbedControlGroup1.TabPages(0).Selected = True
            TabbedControlGroup1.TabPages(1).Enabled = False
            TabbedControlGroup1.TabPages.Item(1).Text = "Related Deadlines (no data)"
        End If
    End Sub

End Class
End Namespace
