' Handles the main form's actions: printing and PDF export of decision reports, opening full-text
' PDFs, per-card field visibility, the item and related-decision popups, the simple and advanced
' search panels, and the information dialogs. Report actions gather ID_CompendiumEntry values from
' the rows the list shows, the marked rows of CompendiumEntries or the focused card. Each ID is
' wrapped in single quotes, the IDs are joined with commas, and the string goes to DecisionReport;
' save paths then export through SavePDF. Both search resets share DecisionsListBindingSource,
' filtering it to the ID '---' and clearing every print mark. The criteria value editor's mask
' follows the FieldName of the focused criteria row.
Imports DevExpress.Data.Filtering
Imports DevExpress.Utils
Imports DevExpress.Utils.Frames
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.XtraGrid.Views.Layout.Events
Imports DevExpress.XtraLayout
Imports DevExpress.XtraTab
Imports System.ComponentModel
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraBars.Alerter
Imports ELVONIA.Compendium.Popups
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraReports.UI

Partial Public Class frmCompendiumMain
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Private members "

#End Region

#Region " Private methods "

    Private Sub itmPrintAll_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles itmPrintAll.ItemClick
        ' Reads the rows through the binding source's DataView, so only rows passing the current
        ' filter are printed; Distinct drops repeated IDs. For example IDs A1, B2, A1 give
        ' "'A1','B2'", and an empty list gives an empty string.
        Dim arr As String() = (From col In CType(DecisionsListBindingSource.List, DataView) Select "'" & DirectCast(col, DataRowView).Row.Item("ID_CompendiumEntry").ToString & "'" Distinct).ToArray()
        Dim report As DecisionReport = New DecisionReport(m_DAL.CompendiumDS, String.Join(",", arr))
        Dim tool As ReportPrintTool = New ReportPrintTool(report)
        ' The preview is modal, so the tool and then the report are disposed only after the user
        ' closes it.
        tool.ShowRibbonPreviewDialog()
        tool.Dispose()
        report.Dispose()
    End Sub

    Private Sub btnSaveDecisions_Click(ByVal sender As Object, _
                                       ByVal e As EventArgs) Handles btnSaveDecisions.Click
        ' Opens the save menu at the cursor; its Popup handler decides whether btnSaveMarked is
        ' enabled.
        popupSave.ShowPopup(MousePosition)
    End Sub

    Private Sub btnSaveCurrent_ItemClick(ByVal sender As Object, _
                                         ByVal e As ItemClickEventArgs) Handles btnSaveCurrent.ItemClick
        Dim filter As String
        Dim rowToFilter As DataRowView

        ' Cancelling the dialog returns before any report is built, so no file is written.
        If m_SaveFileDialog.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        ' The cast assumes the details grid's focused view is a LayoutView; the focused card's row
        ' is the one exported.
        rowToFilter = DirectCast(DirectCast(DetailsGrid.FocusedView, LayoutView).GetFocusedRow(), DataRowView)
        If Not rowToFilter Is Nothing Then
            ' Uses the same single-quoted form as the multi-ID lists, so DecisionReport gets one
            ' format whatever the source.
            filter = "'" & rowToFilter.Row("ID_CompendiumEntry").ToString() & "'"
        End If
        ' Using disposes the report once SavePDF returns; SavePDF handles its own exceptions.
        Using rep As DecisionReport = New DecisionReport(m_DAL.CompendiumDS, filter)
            SavePDF(rep, m_SaveFileDialog.FileName)
        End Using

    End Sub

    ''' <summary>
    ''' Exports to the chosen path, then asks whether to open the file, which Process.Start opens
    ''' with the program associated with the file. Any exception from export or opening is shown in
    ''' a message box and not rethrown, so callers need no error handling.
    ''' </summary>
    Private Sub SavePDF(ByVal rep As DevExpress.XtraReports.UI.XtraReport, _
                        ByVal filename As String)
        Try
            rep.ExportToPdf(filename)
            If MsgBox("Export complete. Would you like to open the resulting file?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, _
                      "Operation successful") = MsgBoxResult.Yes Then
                Process.Start(filename)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Unable to perform export")
        End Try
    End Sub
    Private Sub popupPrint_Popup(ByVal sender As Object, ByVal e As EventArgs) Handles popupPrint.Popup
        ' Counts marked entries in the language held in My.Settings; the menu item is enabled only
        ' when the count is above zero, so with no marked rows it stays disabled.
        itmPrintMarked.Enabled = m_DAL.CompendiumDS.CompendiumEntries.Compute("COUNT(ID_CompendiumEntry)", _
                            "MarkedForPrinting=1 AND Language='" & My.Settings.Language & "'") > 0

    End Sub

    Private Sub RepositoryItemHyperLinkEdit1_OpenLink(ByVal sender As Object, ByVal e As OpenLinkEventArgs) Handles RepositoryItemHyperLinkEdit1.OpenLink
        ' The hyperlink editor and the button editor's MouseUp both lead to OpenFulltextPDF for
        ' the focused card.
        OpenFulltextPDF()
    End Sub


    Private Sub OpenFulltextPDF()
        ' Takes the ID of the focused card in the details grid, the same card the other detail
        ' actions use.
        Dim IDDecision As String = DirectCast(Me.DetailsGrid.FocusedView, LayoutView).GetFocusedDataRow().Item("ID_CompendiumEntry")
        Dim exePath As String
        Dim exeInfo As System.IO.FileInfo
        Dim appFolder As String

        ' Maps the ID to a file name: "/", "(" and ")" become "_", then one pass turns "__" into
        ' "_". For example "C(2)/3" becomes "C(2)_3", "C_2)_3", "C_2__3" and finally "C_2_3".
        ' Because Replace makes a single pass, three underscores in a row end as two.
        IDDecision = IDDecision.Replace("/", "_")
        IDDecision = IDDecision.Replace("(", "_")
        IDDecision = IDDecision.Replace(")", "_")
        IDDecision = IDDecision.Replace("__", "_")

        exePath = Application.ExecutablePath()
        exeInfo = New System.IO.FileInfo(exePath)
        ' Full-text PDFs are looked up in Resources\PDF beside the running executable, not in the
        ' current directory.
        appFolder = System.IO.Path.Combine(exeInfo.DirectoryName, "Resources\PDF")
        Dim pdfToOpen As String
        pdfToOpen = System.IO.Path.Combine(appFolder, IDDecision & ".pdf")
        Try
            ' A missing file or a missing viewer raises an exception here, and its message is
            ' shown to the user.
            Process.Start(pdfToOpen)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub leCategory_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles leCategory.EditValueChanged
        If Not leCategory.EditValue Is Nothing Then
            ' The type lookup is usable only when the category is "REC"; for any other category it
            ' is cleared so that no stale type stays in the search. A Nothing category leaves
            ' leType as it is.
            leType.Enabled = leCategory.EditValue.Equals("REC")
            If Not leType.Enabled Then
                leType.EditValue = Nothing
            End If
        End If
    End Sub
#End Region

    Private Sub btnSaveMarked_ItemClick(ByVal sender As Object, _
                                        ByVal e As ItemClickEventArgs) _
        Handles btnSaveMarked.ItemClick

        Dim rowsToExtract() As DataRow
        Dim idList As ArrayList
        Dim rep As DecisionReport

        If m_SaveFileDialog.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        ' Marks are filtered by the current language, the same condition popupSave_Popup uses to
        ' enable this item.
        rowsToExtract = m_DAL.CompendiumDS.CompendiumEntries.Select("MarkedForPrinting= 1 AND Language='" & My.Settings.Language & "'")

        idList = New ArrayList
        For k As Integer = 0 To rowsToExtract.Length - 1
            ' Rows keep the table's order and duplicates are not removed, unlike the Distinct used
            ' for the shown list.
            idList.Add(String.Format("'{0}'", rowsToExtract(k).Item("ID_CompendiumEntry")))
        Next
        ' ToArray with GetType(String) yields an Object that must be cast to String() before
        ' String.Join can use it.
        rep = New DecisionReport(m_DAL.CompendiumDS, String.Join(",", DirectCast(idList.ToArray(GetType(String)), String())))
        Try
            SavePDF(rep, m_SaveFileDialog.FileName)
        Finally
            If Not rep Is Nothing Then
                rep.Dispose()
            End If
        End Try
    End Sub

    Private Sub btnSaveAll_ItemClick(ByVal sender As Object, ByVal e As ItemClickEventArgs) Handles btnSaveAll.ItemClick
        Dim reportFilterClause As String

        If m_SaveFileDialog.ShowDialog() = System.Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If
        ' Same ID gathering as printing: the rows the list currently shows, quoted, without
        ' duplicates.
        Dim arr As String() = (From col In CType(DecisionsListBindingSource.List, DataView) Select "'" & DirectCast(col, DataRowView).Row.Item("ID_CompendiumEntry").ToString & "'" Distinct).ToArray()
        reportFilterClause = String.Join(",", arr)
        Using rep As DecisionReport = _
            New DecisionReport(m_DAL.CompendiumDS, _
                               reportFilterClause)
            SavePDF(rep, m_SaveFileDialog.FileName)
        End Using

    End Sub

    Private Sub RepositoryItemRelatedDecisionsLinkEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepositoryItemRelatedDecisionsLinkEdit.Click
        Dim view As GridView
        Dim focusedRowID As String
        Dim focusedDecisionID As String
        Dim popup As PopupRelatedDecision

        view = DirectCast(gridRelatedDecisions.FocusedView, GridView)
        ' The focused row of the related-decisions grid is the related decision, and the list's
        ' current row is the decision being viewed; both IDs go to the popup with the data access
        ' layer.
        focusedRowID = view.GetFocusedDataRow().Item("ID_CompendiumEntry")
        focusedDecisionID = DirectCast(DecisionsListBindingSource.Current, DataRowView).Item("ID_CompendiumEntry")
        popup = New PopupRelatedDecision(focusedRowID, focusedDecisionID, m_DAL)
        popup.ShowDialog()
        ' Dispose runs after the modal dialog closes.
        popup.Dispose()

    End Sub

    Private Sub LayoutView1_CustomCardLayout(ByVal sender As Object, _
                                             ByVal e As LayoutViewCustomCardLayoutEventArgs) _
                                            Handles LayoutView1.CustomCardLayout
        Dim View As DevExpress.XtraGrid.Views.Layout.LayoutView

        ' At design time there is no data to inspect.
        If Me.DesignMode Then Exit Sub
        View = DirectCast(Me.DetailsGrid.FocusedView, DevExpress.XtraGrid.Views.Layout.LayoutView)
        ' The row handle may not belong to a data row, and GetDataRow then returns Nothing, so the
        ' card keeps its default layout.
        If Not View.GetDataRow(e.RowHandle) Is Nothing Then
            ' Each card shows its Notes field only when that row's Notes is not DBNull, so cards
            ' without notes have no empty field.
            e.CardDifferences.AddItemDifference(View.Columns("Notes").LayoutViewField.Name, _
                                            DevExpress.XtraGrid.Views.Layout.LayoutItemDifferenceType.Visibility, _
                                            View.GetDataRow(e.RowHandle).Item("Notes") IsNot System.DBNull.Value)
        End If
    End Sub

    Private Sub LayoutView2_CustomCardLayout(ByVal sender As Object, ByVal e As LayoutViewCustomCardLayoutEventArgs) Handles LayoutView2.CustomCardLayout
        Dim View As DevExpress.XtraGrid.Views.Layout.LayoutView
        Dim fldName As String

        If Me.DesignMode Then Exit Sub
        ' The layout comes from GridControl3's focused view, but values are read from
        ' DataAccessLayerBindingSource, using the card's row handle as the list index.
        View = DirectCast(Me.GridControl3.FocusedView, DevExpress.XtraGrid.Views.Layout.LayoutView)
        For k As Integer = 0 To View.Columns.Count - 1
            ' A bound column is hidden when its value is DBNull. The colD_Month column has no
            ' field name, so it is hidden or shown by the D_Month value.
            If Not String.IsNullOrEmpty(View.Columns(k).FieldName) Then
                fldName = View.Columns(k).FieldName
                e.CardDifferences.AddItemDifference(View.Columns(k).LayoutViewField.Name,
                                        DevExpress.XtraGrid.Views.Layout.LayoutItemDifferenceType.Visibility,
                                        DirectCast(DataAccessLayerBindingSource.Item(e.RowHandle), DataRowView).Item(fldName) IsNot System.DBNull.Value)
            ElseIf View.Columns(k).Name = "colD_Month" Then
                e.CardDifferences.AddItemDifference(View.Columns(k).LayoutViewField.Name,
                                        DevExpress.XtraGrid.Views.Layout.LayoutItemDifferenceType.Visibility,
                                        DirectCast(DataAccessLayerBindingSource.Item(e.RowHandle), DataRowView).Item("D_Month") IsNot System.DBNull.Value)
            End If
        Next
    End Sub

    Private Sub LayoutView1_CustomDrawCardFieldCaption(ByVal sender As Object, ByVal e As RowCellCustomDrawEventArgs) Handles LayoutView1.CustomDrawCardFieldCaption
    End Sub

    Private Sub RepositoryItemButtonEdit1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RepositoryItemButtonEdit1.MouseUp
        OpenFulltextPDF()
    End Sub

    Private Sub GridView4_DataSourceChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView4.DataSourceChanged
        With Me.DetailsGrid
            If Not .FocusedView Is Nothing Then
                ' Copies the focused card field's caption onto the single column of the items
                ' grid, so the popup list is headed by the field it expands.
                CType(Me.gridItemsList.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView).Columns(0).Caption = CType(.FocusedView, DevExpress.XtraGrid.Views.Layout.LayoutView).FocusedColumn.Caption
            End If
        End With
    End Sub

    Private Sub RepositoryItemPopupContainerEdit1_QueryPopUp(ByVal sender As Object, ByVal e As CancelEventArgs) Handles RepositoryItemPopupContainerEdit1.QueryPopUp
        ' The items table is rebuilt each time the popup opens, and ListItemsTable cancels the
        ' opening when the field has no items.
        gridItemsList.DataSource = ListItemsTable(DirectCast(DetailsGrid.FocusedView, LayoutView), e)
    End Sub

    Private Sub RepositoryItemPopupContainerEdit2_QueryPopUp(ByVal sender As Object, ByVal e As CancelEventArgs) Handles RepositoryItemPopupContainerEdit2.QueryPopUp
        ' Narrows the related-decisions source to the IDs listed on the focused decision;
        ' RelatedDecisionsFilter cancels the popup when there are none.
        DataAccessLayerBindingSource2.Filter = RelatedDecisionsFilter(DirectCast(DetailsGrid.FocusedView, LayoutView), e)
    End Sub

    ''' <summary>
    ''' The items of the focused field's value, a list separated by ";", as a one-column table. A field
    ''' without items cancels the popup.
    ''' </summary>
    Friend Shared Function ListItemsTable(ByVal view As LayoutView, ByVal e As CancelEventArgs) As DataTable
        ' A single text column named "Item" holds one row per list entry. For example "a; b;;c"
        ' gives rows a, b and c.
        Dim items As New DataTable
        items.Columns.Add("Item")
        For Each item As String In SplitList(view.GetFocusedRowCellValue(view.FocusedColumn))
            items.Rows.Add(item)
        Next
        ' Setting e.Cancel stops an empty popup from opening.
        e.Cancel = items.Rows.Count = 0
        Return items
    End Function

    ''' <summary>
    ''' A row filter that keeps the decisions the focused decision lists as related. A decision without
    ''' related decisions cancels the popup.
    ''' </summary>
    Friend Shared Function RelatedDecisionsFilter(ByVal view As LayoutView, ByVal e As CancelEventArgs) As String
        ' For example "X1;Y'2" becomes ID_CompendiumEntry IN ('X1','Y''2'); each apostrophe is
        ' doubled so it stays inside its filter-expression literal. With no IDs the text is IN
        ' ('') and the popup is cancelled.
        Dim ids As String() = SplitList(view.GetFocusedRowCellValue("ListID_Relateddecisions"))
        e.Cancel = ids.Length = 0
        Return String.Format("ID_CompendiumEntry IN ('{0}')", String.Join("','", ids.Select(Function(id) id.Replace("'", "''"))))
    End Function

    Private Shared Function SplitList(ByVal value As Object) As String()
        ' Nothing and DBNull both give an empty array, so callers can test the length alone.
        If value Is Nothing OrElse value Is DBNull.Value Then Return New String() {}
        ' Splits on ";", trims each entry and drops blank ones; CStr turns a non-string value into
        ' text before splitting.
        Return (From item In CStr(value).Split(";"c) Where item.Trim.Length > 0 Select item.Trim).ToArray()
    End Function

    Private Sub btnResetFields_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnResetFields.Click
        ResetFields()
    End Sub

    ''' <summary>
    ''' Clears MarkedForPrinting on every row, whatever its language, so both search resets leave
    ''' nothing to save as marked.
    ''' </summary>
    Private Sub ResetMarkedRecords()
        Dim r As CompendiumDS.CompendiumEntriesRow
        With m_DAL.CompendiumDS.CompendiumEntries
            For k As Integer = 0 To .Rows.Count - 1
                r = DirectCast(.Rows(k), CompendiumDS.CompendiumEntriesRow)
                r.MarkedForPrinting = False
            Next
        End With
    End Sub

    Private Sub ResetAdvSearchFields()
        ' Removes all criteria rows; the filter on ID '---' then leaves the results list empty
        ' until the next search.
        m_DAL.CompendiumDS.TblCriteria.Clear()
        Me.DecisionsListBindingSource.Filter = "ID_CompendiumEntry='---'"
        Me.GridDecisionsList.BackgroundImageLayout = Windows.Forms.ImageLayout.Center
        Me.DetailsGrid.BackgroundImageLayout = Windows.Forms.ImageLayout.Center
        ResetMarkedRecords()
        ' Hides the results group, which btnRunAdvancedSearch_Click shows again.
        Me.GroupControl1.Visible = False
    End Sub

    Private Sub ResetFields()
        ' Clears every simple-search input, including the FilterControl's filter string, then
        ' resets the list, the marks and the results group the same way the advanced reset does.
        Me.txtNatNumber.EditValue = Nothing
        Me.leYear.EditValue = Nothing
        Me.leType.EditValue = Nothing
        Me.leCategory.EditValue = Nothing
        Me.txtWordsInTitle.EditValue = Nothing
        Me.FilterControl1.FilterString = String.Empty
        Me.DecisionsListBindingSource.Filter = "ID_CompendiumEntry='---'"
        Me.GridDecisionsList.BackgroundImageLayout = Windows.Forms.ImageLayout.Center
        Me.DetailsGrid.BackgroundImageLayout = Windows.Forms.ImageLayout.Center
        ResetMarkedRecords()
        Me.GroupControl1.Visible = False
    End Sub

    Private Sub LayoutView2_CustomDrawCardFieldValue(ByVal sender As Object, ByVal e As RowCellCustomDrawEventArgs) Handles LayoutView2.CustomDrawCardFieldValue

    End Sub

    Private Sub LayoutView2_CustomFieldValueStyle(ByVal sender As Object, ByVal e As LayoutViewFieldValueStyleEventArgs) Handles LayoutView2.CustomFieldValueStyle

    End Sub

    Private Sub OperatorTextEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OperatorTextEdit.Click
        ' Sending Tab moves focus on at once, so the operator cell is passed over on click and
        ' again on entering (OperatorTextEdit_Enter).
        SendKeys.Send("{TAB}")
    End Sub

    Private Sub leFieldName_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles leFieldName.EditValueChanged

    End Sub

    Private Sub leFieldName_EditValueChanging(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles leFieldName.EditValueChanging
    End Sub

    Private Sub leFieldName_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles leFieldName.Leave
        ' Leaving the field-name editor refreshes the value mask to match the chosen field.
        SwitchValidationRules()
    End Sub

    Private Sub SwitchValidationRules()
        Dim View As GridView
        Dim editedField As Object

        View = DirectCast(Me.GridCriteria.FocusedView, GridView)
        ' Reads FieldName of the focused criteria row. When it is Nothing or DBNull the mask is
        ' left as it was.
        editedField = View.GetRowCellValue(View.FocusedRowHandle, "FieldName")

        If Not editedField Is Nothing AndAlso Not editedField Is DBNull.Value Then
            If editedField.Equals("Year") Then
                Me.FieldValueTextEdit.Mask.MaskType = MaskType.RegEx
                ' Accepts two digits, optionally preceded by a digit from 1 to 3 and one more
                ' digit, so "98" and "2005" fit; optimistic autocomplete fills the mask as the
                ' user types.
                Me.FieldValueTextEdit.Mask.EditMask = "([123][0-9])?[0-9][0-9]"
                Me.FieldValueTextEdit.Mask.AutoComplete = AutoCompleteType.Optimistic
            ElseIf Not editedField.Equals("Year") Then
                ' Any other field removes the mask, so free text is accepted.
                Me.FieldValueTextEdit.Mask.MaskType = MaskType.None
                Me.FieldValueTextEdit.Mask.EditMask = String.Empty
                Me.FieldValueTextEdit.Mask.AutoComplete = AutoCompleteType.None
            End If
        End If
    End Sub

    Private Sub leFieldName_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles leFieldName.Validating
        Dim View As GridView
        Dim row As DataRow

        View = DirectCast(Me.GridCriteria.FocusedView, GridView)
        row = View.GetFocusedDataRow()
        ' A missing field name only sets a column error and does not cancel Validating. The error
        ' makes the row, and so the dataset, report HasErrors, which blocks
        ' btnRunAdvancedSearch_Click.
        If DirectCast(Me.GridCriteria.FocusedView, GridView).GetFocusedDataRow().Item("FieldName") Is System.DBNull.Value Then
            row.SetColumnError("FieldName", "Selection Required")
        End If
    End Sub

    Private Sub BtnEditDeleteRule_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles BtnEditDeleteRule.ButtonClick
        Dim View As GridView

        View = DirectCast(Me.GridCriteria.FocusedView, GridView)
        ' A row whose And1 cell shows text is deleted. If it is empty and the grid has one row,
        ' the whole criteria table is cleared; otherwise only the focused row is deleted.
        If Not View.GetFocusedRowCellDisplayText("And1").Equals(String.Empty) Then
            View.DeleteRow(View.FocusedRowHandle)
        ElseIf View.RowCount = 1 Then
            Me.m_DAL.CompendiumDS.TblCriteria.Clear()
        Else
            View.DeleteRow(View.FocusedRowHandle)
        End If

    End Sub

    Private Sub GridView3_CustomRowCellEdit(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.CustomRowCellEditEventArgs) Handles GridView3.CustomRowCellEdit
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView
        view = DirectCast(GridCriteria.FocusedView, DevExpress.XtraGrid.Views.Grid.GridView)
        If Not view.TopRowIndex.Equals(view.ViewRowHandleToDataSourceIndex(view.FocusedRowHandle)) AndAlso e.Column.FieldName = "clnDelRule" Then
        End If
    End Sub

    Private Sub OperatorTextEdit_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles OperatorTextEdit.Enter
        SendKeys.Send("{TAB}")
    End Sub

    Private Sub BtnEditAddRule_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles BtnEditAddRule.ButtonClick
        Dim View As GridView

        View = DirectCast(GridCriteria.FocusedView, GridView)
        ' Adds a blank criteria row to the criteria grid's focused view, and the user fills it in.
        View.AddNewRow()

    End Sub

    Private Sub btnResetAdvSearchFields_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnResetAdvSearchFields.Click
        ' The advanced reset runs only after the user answers Yes.
        If MsgBox("Are sure to reset all the search criteria?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, _
                  "Confirmation required") = MsgBoxResult.Yes Then
            ResetAdvSearchFields()
        End If
    End Sub

    Private Sub leColumnYear_EditValueChanging(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles leColumnYear1.EditValueChanging

    End Sub

    Private Sub GridView3_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView3.FocusedRowChanged
        Dim View As GridView

        View = DirectCast(GridCriteria.FocusedView, GridView)
        ' Same mask choice as SwitchValidationRules, applied when focus moves to another criteria
        ' row. Nothing clears the mask, "Year" sets the year pattern, and any other value, DBNull
        ' included, clears it.
        If View.GetFocusedRowCellValue("FieldName") Is Nothing Then
            Me.FieldValueTextEdit.Mask.MaskType = MaskType.None
            Me.FieldValueTextEdit.Mask.EditMask = String.Empty
            Me.FieldValueTextEdit.Mask.AutoComplete = AutoCompleteType.None
        ElseIf View.GetFocusedRowCellValue("FieldName").Equals("Year") Then
            Me.FieldValueTextEdit.Mask.MaskType = MaskType.RegEx
            Me.FieldValueTextEdit.Mask.EditMask = "([123][0-9])?[0-9][0-9]"
            Me.FieldValueTextEdit.Mask.AutoComplete = AutoCompleteType.Optimistic
        Else
            Me.FieldValueTextEdit.Mask.MaskType = MaskType.None
            Me.FieldValueTextEdit.Mask.EditMask = String.Empty
            Me.FieldValueTextEdit.Mask.AutoComplete = AutoCompleteType.None
        End If
    End Sub

    Private Sub GridView3_SelectionChanged(ByVal sender As Object, ByVal e As DevExpress.Data.SelectionChangedEventArgs) Handles GridView3.SelectionChanged

    End Sub

    Private Sub btnRunAdvancedSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunAdvancedSearch.Click

        ' Row errors, such as a missing field name, block the search and show an alert instead.
        If Not m_DAL.CompendiumDS.HasErrors Then
            If Not Me.GroupControl1.Visible Then Me.GroupControl1.Visible = True
            ' The results group is made visible before BuildAdvancedFilter applies the criteria to
            ' the list, so a zero-row result still shows an empty panel plus the alert.
            BuildAdvancedFilter()
            If Me.DecisionsListBindingSource.Count <= 0 Then

                AlertControl1.Show(Me, "No Decision has been found", "Please refine your search parameters.", SystemIcons.Information.ToBitmap)
            End If
        Else
            AlertControl1.Show(Me, "Unable to perform search", "The criteria entered contain errors." & vbCrLf _
                               & "Please amend your parameters.", SystemIcons.Exclamation.ToBitmap)
        End If

    End Sub


    Private Sub FieldValueTextEdit_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles FieldValueTextEdit.Enter
        SwitchValidationRules()
    End Sub

    Private Sub AlertControl1_FormClosing(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.Alerter.AlertFormClosingEventArgs) Handles AlertControl1.FormClosing
        ' Clears m_AlertOpen when the alert window closes.
        Me.m_AlertOpen = False
    End Sub

    Private Sub SearchTabControl_SelectedPageChanging(ByVal sender As System.Object, ByVal e As DevExpress.XtraTab.TabPageChangingEventArgs) Handles SearchTabControl.SelectedPageChanging
        ' PrevPage is Nothing when no page was selected before, and then nothing is reset.
        ' Otherwise the page being left is reset: "SimpleSearchTabPage" gets ResetFields, and any
        ' other page gets the advanced reset, which also clears the criteria.
        If Not e.PrevPage Is Nothing Then
            If e.PrevPage.Name.Equals("SimpleSearchTabPage") Then
                ResetFields()
            Else
                ResetAdvSearchFields()
            End If
        End If
    End Sub

    Private Sub LayoutView1_VisibleRecordIndexChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Layout.Events.LayoutViewVisibleRecordIndexChangedEventArgs) Handles LayoutView1.VisibleRecordIndexChanged
        With DetailsGrid
            ' When the card scrolled into view changes, that row is selected and focused, so focus
            ' and selection follow scrolling; the guard skips an empty view.
            If .Views(0).RowCount > 0 Then
                DirectCast(.Views(0), LayoutView).SelectRow(DirectCast(.Views(0), LayoutView).GetVisibleRowHandle( _
                                    e.VisibleRecordIndex))
                DirectCast(.Views(0), LayoutView).FocusedRowHandle = _
                    DirectCast(.Views(0), LayoutView).GetVisibleRowHandle(e.VisibleRecordIndex)

            End If
        End With

    End Sub

    Private Sub DataAccessLayerBindingSource_CurrentItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataAccessLayerBindingSource.CurrentItemChanged

    End Sub

    Private Sub frmCompendiumMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The dock panel starts auto-hidden. The tab control opts out of the default look and feel
        ' so that its own skin name takes effect, and the style controller gets the same skin.
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        Me.SearchTabControl.LookAndFeel.UseDefaultLookAndFeel = False
        Me.StyleController1.LookAndFeel.SkinName = "Glass Oceans"
        Me.SearchTabControl.LookAndFeel.SkinName = "Glass Oceans"
    End Sub

    Private Sub DockPanel1_MouseCaptureChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DockPanel1.MouseCaptureChanged

    End Sub

    Private Sub DockPanel1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DockPanel1.MouseLeave

    End Sub

    Private Sub btnCloseDock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCloseDock.Click
        ' Slides the dock panel closed.
        Me.DockPanel1.HideSliding()
    End Sub

    Private Sub leYear_QueryPopUp(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles leYear.QueryPopUp
    End Sub

    Private Sub popupSave_Popup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles popupSave.Popup
        ' Same count as popupPrint_Popup: saving marked entries is enabled only when the current
        ' language has at least one marked row.
        Me.btnSaveMarked.Enabled = m_DAL.CompendiumDS.CompendiumEntries.Compute("COUNT(ID_CompendiumEntry)", _
                            "MarkedForPrinting=1 AND Language='" & My.Settings.Language & "'") > 0
    End Sub
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick

    End Sub


    Private Sub btnCopyrightsAndTermsOfUse_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCopyrightsAndTermsOfUse.Click
        ' m_RTFDialog is one shared instance, so its resource name, title and height are set again
        ' before each showing.
        Me.m_RTFDialog.ResourceName = "TermsOfUse"
        Me.m_RTFDialog.Text = My.Resources.Resources1.TermsOfUseTitle
        Me.m_RTFDialog.Height = 413
        Me.m_RTFDialog.ShowDialog()
    End Sub

    Private Sub frmCompendiumMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Any answer other than Yes cancels the closing.
        If MsgBox("Do you really want to close the ELVONIA e-Compendium?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "Please confirm") <> MsgBoxResult.Yes Then
            e.Cancel = True
        End If
    End Sub

    Private Sub btnDisclaimers_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDisclaimers.Click
        Me.m_RTFDialog.ResourceName = "Disclaimer"
        Me.m_RTFDialog.Text = btnDisclaimers.Text
        Me.m_RTFDialog.Height = 200
        Me.m_RTFDialog.ShowDialog()

    End Sub

    Private Sub btnCredits_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCredits.Click
        ' Using disposes the dialog after it closes.
        Using credDlg = New xtraCredits()
            credDlg.ShowDialog()
        End Using
    End Sub

    Private Sub btnContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContact.Click
        Using contactDlg = New xtraContacts()
            contactDlg.ShowDialog()

        End Using
    End Sub

    Private Sub gridItemsList_DataSourceChanged(ByVal sender As Object, ByVal e As EventArgs) Handles gridItemsList.DataSourceChanged
        Dim view As GridView

        ' Runs each time ListItemsTable's result is bound: the single column uses repMemo, is
        ' read-only and does not wrap.
        view = DirectCast(gridItemsList.Views(0), GridView)
        view.Columns(0).ColumnEdit = repMemo
        view.Columns(0).OptionsColumn.AllowEdit = False
        view.Columns(0).AppearanceCell.TextOptions.WordWrap = WordWrap.NoWrap
    End Sub


    Private Sub SearchTabControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchTabControl.Click

    End Sub


End Class
