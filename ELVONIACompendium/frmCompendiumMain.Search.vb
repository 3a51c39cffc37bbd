' Turns user search input into a filter string on DecisionsListBindingSource and prints the
' selected entries. BuildFilter reads the simple search editors, while BuildAdvancedFilter reads
' criteria rows from TblCriteria. Structured criteria become DevExpress criteria strings, combined
' with AND. Full-text terms are matched against the RTF text of each candidate entry, loaded by
' ID, and the matching IDs are added back to the filter as an IN list. The checkbox handlers write
' the MarkedForPrinting column, which the print-marked command then selects on, together with the
' language setting, to build a DecisionReport.
Imports DevExpress.Export
Imports System.IO
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraReports.UI
Imports DevExpress.Data
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraEditors.Repository
Imports System.Drawing
Imports DevExpress.XtraBars.Alerter
Imports DevExpress.XtraTabbedMdi
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports System.Globalization
Imports DevExpress.XtraGrid.Views.Grid


Partial Public Class frmCompendiumMain
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' CompendiumDS in m_DAL holds the criteria rows, the criteria field operators and the entries
    ''' that every filter and report below reads.
    ''' </summary>
    Dim m_DAL As New DataAccessLayer
    ''' <summary>
    ''' Set when an alert is allowed to show; while it is true, AlertControl1_BeforeFormShow cancels
    ''' every further alert.
    ''' </summary>
    Dim m_AlertOpen As Boolean = False
    Private WithEvents m_RTFDialog As New XtraDialog

    ''' <summary>
    ''' An entry is kept only when every word group matches, and a group matches if any one of its
    ''' words is found in the entry's RTF text. The result is the kept IDs, quoted and comma-joined,
    ''' such as "'A1','B2'", ready for an IN list. With groups {"tax","duty"} and {"appeal"}, an
    ''' entry containing "duty" and "appeal" is kept. An entry containing only "tax" is added by the
    ''' first group and removed by the second.
    ''' </summary>
    Private Function SearchDecisionsFullText(ByVal DocumentIDs() As Object, ByVal WordsToSearch As ArrayList) As String
        Dim strDocsFound As New ArrayList
        Using m_MemoEdit As New RichTextBox
            For k = 0 To DocumentIDs.Length - 1
                Dim fileName As String
                ' The ID is turned into a resource name by replacing / - . ( ) and spaces with
                ' underscores, so "C/12-3 (a)" becomes "C_12_3__a_".
                fileName = DocumentIDs(k).Replace("/", "_")
                fileName = fileName.Replace("-", "_")
                fileName = fileName.Replace(".", "_")
                fileName = fileName.Replace("(", "_")
                fileName = fileName.Replace(")", "_")
                fileName = fileName.Replace(" ", "_")
                Dim file As Object = DocRes.GetRTFStream(fileName)

                m_MemoEdit.Clear()
                ' Loading the RTF into a RichTextBox lets Find search the document text rather
                ' than the RTF markup.
                m_MemoEdit.Rtf = file.ToString

                Dim blnFound As Boolean = False
                Dim blnExit As Boolean = False

                For i = 0 To WordsToSearch.Count - 1

                    Dim WordGroup() As String = WordsToSearch(i)
                    Dim blnFoundAnd As Boolean = False

                    ' An empty group runs no iterations, so it neither adds nor removes the entry.
                    ' With no groups at all, nothing is ever added and the result is empty.
                    For j = 0 To WordGroup.Length - 1
                        ' Find returns -1 when the word is absent. The first hit is enough for the
                        ' group, so the rest of its words are skipped.
                        blnFound = m_MemoEdit.Find(WordsToSearch(i)(j)) > -1
                        If blnFound Then
                            If Not strDocsFound.Contains("'" + DocumentIDs(k) + "'") Then
                                strDocsFound.Add("'" + DocumentIDs(k) + "'")
                            End If
                            blnFoundAnd = True
                            Exit For
                        Else
                            ' Reached only on the group's last word with no hit: the entry fails
                            ' the AND, so any earlier addition is undone and the remaining groups
                            ' are skipped.
                            If j = WordGroup.Length - 1 And Not blnFoundAnd Then
                                If strDocsFound.Contains("'" + DocumentIDs(k) + "'") Then
                                    strDocsFound.Remove("'" + DocumentIDs(k) + "'")
                                End If
                                blnExit = True
                                Exit For
                            End If
                        End If
                    Next
                    If blnExit Then
                        Exit For
                    End If
                Next
            Next
        End Using

        Return String.Join(",", CType(strDocsFound.ToArray(GetType(String)), String()))
    End Function

    ''' <summary>
    ''' An entry counts when any single word is found. Its quoted ID is appended once for each word
    ''' found, so the same ID can appear more than once in the comma-joined result.
    ''' </summary>
    Private Function SearchDecisionsFullText(ByVal DocumentIDs() As Object, ByVal WordsToSearch() As String) As String
        Dim strDocsFound As New ArrayList
        Using m_MemoEdit As New RichTextBox
            For k = 0 To DocumentIDs.Length - 1
                Dim fileName As String
                fileName = DocumentIDs(k).Replace("/", "_")
                fileName = fileName.Replace("-", "_")
                fileName = fileName.Replace(".", "_")
                fileName = fileName.Replace("(", "_")
                fileName = fileName.Replace(")", "_")
                fileName = fileName.Replace(" ", "_")
                Dim file As Object = DocRes.GetRTFStream(fileName)

                m_MemoEdit.Clear()
                m_MemoEdit.Rtf = file.ToString

                For i = 0 To WordsToSearch.Length - 1
                    If m_MemoEdit.Find(WordsToSearch(i)) > -1 Then
                        strDocsFound.Add("'" + DocumentIDs(k) + "'")
                    End If
                Next
            Next
        End Using

        Return String.Join(",", CType(strDocsFound.ToArray(GetType(String)), String()))
    End Function

    ''' <summary>
    ''' Each TblCriteria row yields one OR group over its up to three values, and the row groups are
    ''' joined with AND. "[Decision Text]" rows instead supply a word group for the full-text
    ''' search. For example, a row for field Year with values 2010 and 2011 and a non-"%" operator
    ''' matches Year equal to either value.
    ''' </summary>
    Private Sub BuildAdvancedFilter()

        Dim FilterParts As New Generic.List(Of GroupOperator)
        Dim strFilterParts As New ArrayList
        Dim blnFullText As Boolean = False
        Dim WordsToFilter As New ArrayList

        For Each r As DataRow In m_DAL.CompendiumDS.TblCriteria.Rows

            Dim oGroup As New Generic.List(Of CriteriaOperator)
            Dim listWordsToFilter As New ArrayList
            Dim strField, fieldValue1, fieldValue2, fieldValue3 As Object

            strField = r("FieldName")
            fieldValue1 = r("FieldValue1")
            fieldValue2 = r("FieldValue2")
            fieldValue3 = r("FieldValue3")


            ' Rows flagged with errors add no criteria and no words.
            If Not r.HasErrors Then

                If Not strField Is DBNull.Value AndAlso Not String.IsNullOrEmpty(strField) Then

                    If Not strField.Equals("[Decision Text]") Then

                        ' The field must have a row in TblCriteriaFields, or the (0) index throws.
                        ' Its "op" decides the matching: "%" gives a LIKE with the value wrapped
                        ' in % (contains), and anything else gives an exact Equal.
                        Dim strCriteriaOperator As String = m_DAL.CompendiumDS.TblCriteriaFields.Select(String.Format("FieldName='{0}'", strField))(0)("op")
                        Dim optrType As BinaryOperatorType

                        If Not fieldValue1 Is DBNull.Value AndAlso Not String.IsNullOrEmpty(fieldValue1) Then
                            optrType = IIf(strCriteriaOperator.Equals("%"), BinaryOperatorType.Like, BinaryOperatorType.Equal)
                            oGroup.Add(New BinaryOperator(CStr(strField), IIf(strCriteriaOperator.Equals("%"), strCriteriaOperator, String.Empty) + fieldValue1 + IIf(strCriteriaOperator.Equals("%"), strCriteriaOperator, String.Empty), optrType))
                        End If

                        If Not fieldValue2 Is DBNull.Value AndAlso Not String.IsNullOrEmpty(fieldValue2) Then
                            optrType = IIf(strCriteriaOperator.Equals("%"), BinaryOperatorType.Like, BinaryOperatorType.Equal)
                            oGroup.Add(New BinaryOperator(CStr(strField), IIf(strCriteriaOperator.Equals("%"), strCriteriaOperator, String.Empty) + fieldValue2 + IIf(strCriteriaOperator.Equals("%"), strCriteriaOperator, String.Empty), optrType))
                        End If

                        If Not fieldValue3 Is DBNull.Value AndAlso Not String.IsNullOrEmpty(fieldValue3) Then
                            optrType = IIf(strCriteriaOperator.Equals("%"), BinaryOperatorType.Like, BinaryOperatorType.Equal)
                            oGroup.Add(New BinaryOperator(CStr(strField), IIf(strCriteriaOperator.Equals("%"), strCriteriaOperator, String.Empty) + fieldValue3 + IIf(strCriteriaOperator.Equals("%"), strCriteriaOperator, String.Empty), optrType))
                        End If

                    Else

                        'Decision Text
                        blnFullText = True

                        If Not fieldValue1 Is DBNull.Value AndAlso Not String.IsNullOrEmpty(fieldValue1) Then
                            listWordsToFilter.Add(fieldValue1)
                        End If

                        If Not fieldValue2 Is DBNull.Value AndAlso Not String.IsNullOrEmpty(fieldValue2) Then
                            listWordsToFilter.Add(fieldValue2)
                        End If

                        If Not fieldValue3 Is DBNull.Value AndAlso Not String.IsNullOrEmpty(fieldValue3) Then
                            listWordsToFilter.Add(fieldValue3)
                        End If
                    End If
                End If

            End If

            ' Each row's OR group is rendered and parenthesised now, so the AND join below keeps
            ' it together.
            If oGroup.Count > 0 Then
                FilterParts.Add(New GroupOperator(GroupOperatorType.Or, oGroup))
                strFilterParts.Add("(" + FilterParts(FilterParts.Count - 1).ToString + ")")
            End If

            If listWordsToFilter.Count > 0 Then
                ' Each Decision Text row becomes one group, and SearchDecisionsFullText requires a
                ' document to match every group.
                WordsToFilter.Add(listWordsToFilter.ToArray(GetType(String)))
            End If

        Next

        Dim strDataViewFilter As String
        strDataViewFilter = String.Join(" AND ", CType(strFilterParts.ToArray(GetType(String)), String()))

        ' Full-text matching runs only on entries that already pass the structured filter, which
        ' limits the RTF documents loaded.
        If blnFullText Then
            Dim strIDsFound As String
            Using m_DV As New DataView(m_DAL.CompendiumDS.CompendiumEntries)
                m_DV.RowFilter = strDataViewFilter
                ' Distinct stops the same entry's RTF from being searched twice.
                Dim DocumentsToSearch As [Object]() = (From x In m_DV.Cast(Of Object)() Select x("ID_CompendiumEntry")).Distinct().ToArray()
                strIDsFound = SearchDecisionsFullText(DocumentsToSearch, WordsToFilter)
            End Using

            ' An IN list cannot be empty, so a single placeholder value stands in when nothing
            ' matched. The filter then selects only rows whose ID equals it.
            If String.IsNullOrEmpty(strIDsFound) Then strIDsFound = "'---'"
            strIDsFound = String.Format("ID_CompendiumEntry IN ({0})", strIDsFound)

            strDataViewFilter = CType(IIf(String.IsNullOrEmpty(strDataViewFilter), strIDsFound, strDataViewFilter + " AND " + strIDsFound), String)
        End If

        DecisionsListBindingSource.Filter = strDataViewFilter

    End Sub

    ''' <summary>
    ''' Each filled search editor adds one condition, and all conditions are joined with AND.
    ''' Editors left empty, or set to "ALL" (category, type) or "9999" (year), add nothing.
    ''' </summary>
    Private Sub BuildFilter()

        Dim strFilterParts As New ArrayList
        Dim FilterParts As New Generic.List(Of CriteriaOperator)

        '---------NatNumber---------
        If Not String.IsNullOrEmpty(txtNatNumber.Text) Then
            FilterParts.Add(New BinaryOperator("NaturalNumber", "%" + txtNatNumber.Text + "%", BinaryOperatorType.Like))
        End If

        '--------Category-----------
        If Not (String.IsNullOrEmpty(leCategory.EditValue)) AndAlso Not leCategory.EditValue.ToString.Equals("ALL") Then
            ' Category matches IDs that start with the value, while Type below matches the value
            ' anywhere in ID_EntryType. Both test the same column, so when both are set both must
            ' hold.
            FilterParts.Add(New BinaryOperator("ID_EntryType", leCategory.EditValue + "%", BinaryOperatorType.Like))
        End If

        '----------WordsInTitle--------
        If Not String.IsNullOrEmpty(txtWordsInTitle.Text) Then

            ' Escaping keeps typed [ ] % * characters literal inside the LIKE patterns built
            ' below.
            Dim txtWordsInTitleEscaped As String = EscapeLikeValue(txtWordsInTitle.Text)

            ' Every title word must occur somewhere in Title, so "tax appeal" gives Title LIKE
            ' %tax% AND Title LIKE %appeal%. The split is on single spaces, so two spaces in a row
            ' give an empty word whose pattern %% does not restrict the title.
            Dim WordsInTitle() As String = txtWordsInTitleEscaped.Split(" ")

            If Not WordsInTitle Is Nothing AndAlso WordsInTitle.Length > 0 Then
                Dim titleParts As New List(Of CriteriaOperator)
                For i = 0 To WordsInTitle.Length - 1
                    titleParts.Add(New BinaryOperator("Title", "%" + WordsInTitle(i).Trim + "%", BinaryOperatorType.Like))
                Next

                Dim titleGroup As New GroupOperator(GroupOperatorType.And, titleParts)
                FilterParts.Add(titleGroup)
            End If
        End If

        '-----------Year----------
        If Not String.IsNullOrEmpty(leYear.EditValue) AndAlso Not leYear.EditValue.ToString.Equals("9999") Then
            FilterParts.Add(New BinaryOperator("Year", leYear.EditValue, BinaryOperatorType.Equal))
        End If
        '-----------Type-----------
        If Not String.IsNullOrEmpty(CType(leType.EditValue, String)) AndAlso Not leType.EditValue.ToString.Equals("ALL") Then
            FilterParts.Add(New BinaryOperator("ID_EntryType", "%" + leType.EditValue.ToString + "%", BinaryOperatorType.Like))
        End If

        ' With no parts the group renders as "()", which is mapped to an empty filter below so
        ' every entry shows. FilterControl1 receives the rendered string unchanged.
        Dim groupFilter As New GroupOperator(GroupOperatorType.And, FilterParts)
        FilterControl1.FilterString = groupFilter.ToString
        Dim strfilter As String = CType(IIf(groupFilter.ToString.Equals("()"), String.Empty, groupFilter.ToString), String)
        DecisionsListBindingSource.Filter = strfilter

    End Sub

    ''' <summary>
    ''' Escapes text for a DataView LIKE pattern. [ ] % * are wrapped in brackets so they match
    ''' themselves; a single quote is left to the criteria's rendering, which doubles it. For example,
    ''' "50% O'Neil" becomes "50[%] O'Neil".
    ''' </summary>
    Private Function EscapeLikeValue(ByVal Condition As String) As String
        ' Each bracketed character adds two extra characters, so the builder can grow beyond this
        ' initial capacity.
        Dim sb As New System.Text.StringBuilder(Condition.Length)
        For i As Integer = 0 To Condition.Length - 1
            Dim c As [Char] = Condition(i)
            Select Case c
                Case "["c, "]"c, "%"c, "*"c
                    sb.Append("[").Append(c).Append("]")
                    Exit Select

                Case Else
                    sb.Append(c)
                    Exit Select
            End Select
        Next
        Return sb.ToString()
    End Function

    ''' <summary>
    ''' "eng" maps to en-GB and "fre" to fr-FR; any other value falls back to en-GB. Resources come
    ''' from frmCompendiumMain's resource set and are applied only to the form's direct child controls, by
    ''' control name.
    ''' </summary>
    Private Sub ChangeLanguage(ByVal lang As String)

        ' The resource manager and culture are rebuilt for every control but are the same on each
        ' pass. Only controls directly in Me.Controls are visited, so controls nested inside
        ' containers keep their designer text.
        For Each c As Control In Me.Controls
            Dim resources As New ComponentModel.ComponentResourceManager(GetType(frmCompendiumMain))
            Dim lang_code As String = "en-GB"
            If lang = "eng" Then
                lang_code = "en-GB"
            ElseIf lang = "fre" Then
                lang_code = "fr-FR"
            End If
            resources.ApplyResources(c, c.Name, New CultureInfo(lang_code))
        Next
    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Must run after InitializeComponent, because ApplyResources needs the controls to exist.
        ChangeLanguage(My.Settings.Language)

        ' Add any initialization after the InitializeComponent() call.
        SetupBindingSources()
        ' These casts require the first view of DetailsGrid to be a LayoutView. The seven settings
        ' hide the header-panel buttons that switch or customise its view mode.
        CType(Me.DetailsGrid.Views(0), DevExpress.XtraGrid.Views.Layout.LayoutView).OptionsHeaderPanel.ShowCarouselModeButton = False
        CType(Me.DetailsGrid.Views(0), DevExpress.XtraGrid.Views.Layout.LayoutView).OptionsHeaderPanel.ShowColumnModeButton = False
        CType(Me.DetailsGrid.Views(0), DevExpress.XtraGrid.Views.Layout.LayoutView).OptionsHeaderPanel.ShowCustomizeButton = False
        CType(Me.DetailsGrid.Views(0), DevExpress.XtraGrid.Views.Layout.LayoutView).OptionsHeaderPanel.ShowMultiColumnModeButton = False
        CType(Me.DetailsGrid.Views(0), DevExpress.XtraGrid.Views.Layout.LayoutView).OptionsHeaderPanel.ShowRowModeButton = False
        CType(Me.DetailsGrid.Views(0), DevExpress.XtraGrid.Views.Layout.LayoutView).OptionsHeaderPanel.ShowMultiRowModeButton = False
        CType(Me.DetailsGrid.Views(0), DevExpress.XtraGrid.Views.Layout.LayoutView).OptionsHeaderPanel.ShowSingleModeButton = False

    End Sub

    Private Sub leYear_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles leYear.ButtonClick
        ' Only the button at index 1 clears the year. BuildFilter then treats Nothing as no year
        ' filter.
        If e.Button.Index = 1 Then
            leYear.EditValue = Nothing
        End If
    End Sub

    Private Sub leYear_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles leYear.KeyDown
        ' Backspace with a selection keeps the text up to and including the character at the
        ' selection start, then sends a Delete keystroke. For example, "2015" with "015" selected
        ' (start 1) becomes "20" before the Delete is sent.
        If e.KeyCode = Keys.Back And leYear.SelectionLength > 0 Then
            leYear.Text = leYear.Text.Substring(0, leYear.SelectionStart + 1)
            SendKeys.Send("{DEL}")
        End If

    End Sub

    Private Sub leYear_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles leYear.KeyPress
    End Sub

    Private Sub btnPerformSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPerformSearch.Click

        If GroupControl1.Visible = False Then
            GroupControl1.Visible = True
        End If
        ' Layout is suspended while the binding source's filter is replaced.
        SuspendLayout()
        BuildFilter()
        ResumeLayout()
        ' An empty result raises an alert, subject to the one-alert-at-a-time gate in
        ' AlertControl1_BeforeFormShow.
        If DecisionsListBindingSource.Count <= 0 Then
            AlertControl1.Show(Me, "No Decisions found", "Please refine your search.", SystemIcons.Information.ToBitmap)

        End If
    End Sub

    Private Sub txtNatNumber_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtNatNumber.ButtonClick
        ' Unlike the lookup editors, any button on this editor clears the national number.
        txtNatNumber.EditValue = Nothing
    End Sub

    Private Sub leCategory_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles leCategory.ButtonClick
        If e.Button.Index = 1 Then
            leCategory.EditValue = Nothing
        End If
    End Sub

    Private Sub txtWordsInTitle_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles txtWordsInTitle.ButtonClick
        txtWordsInTitle.EditValue = Nothing
    End Sub

    Private Sub leType_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles leType.ButtonClick
        If e.Button.Index = 1 Then
            leType.EditValue = Nothing
        End If
    End Sub


    Private Sub AlertControl1_BeforeFormShow(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.Alerter.AlertFormEventArgs) Handles AlertControl1.BeforeFormShow
        ' Only one alert shows at a time. The first is placed 200 pixels left of the cursor, sets
        ' m_AlertOpen and starts Timer1, and later alerts are cancelled until the flag is cleared.
        If Not m_AlertOpen Then
            e.Location = New Point(Cursor.Position.X - 200, Cursor.Position.Y)
            m_AlertOpen = True
            Timer1.Start()
        Else
            e.Cancel = True
        End If
    End Sub

    Private Sub RepositoryItemPopupContainerEdit1_EditValueChanging(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles RepositoryItemPopupContainerEdit1.EditValueChanging
        ' Every edit through this editor is cancelled, so its value cannot be changed from the
        ' editor.
        e.Cancel = True
    End Sub

    Private Sub RepositoryItemPopupContainerEdit1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RepositoryItemPopupContainerEdit1.KeyPress

    End Sub

    Private Sub RepositoryItemPopupContainerEdit1_Modified(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepositoryItemPopupContainerEdit1.Modified

    End Sub

    Private Sub RepositoryItemPopupContainerEdit1_QueryDisplayText(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.QueryDisplayTextEventArgs) Handles RepositoryItemPopupContainerEdit1.QueryDisplayText

    End Sub

    Private Sub RepositoryItemCheckEdit1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepositoryItemCheckEdit1.CheckedChanged

        DecisionListCheckbox.EndUpdate()

    End Sub

    Private Sub DecisionListCheckbox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecisionListCheckbox.Click
        DecisionListCheckbox.EndUpdate()
    End Sub

    Private Sub RepositoryItemCheckEdit1_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepositoryItemCheckEdit1.CheckStateChanged
        ' After a check state change, the decisions list is refreshed, its current row committed
        ' and its selection cleared.
        GridDecisionsList.FocusedView.RefreshData()
        GridDecisionsList.FocusedView.UpdateCurrentRow()
        GridDecisionsList.FocusedView.CancelSelection()

    End Sub

    Private Sub RepositoryItemCheckEdit1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepositoryItemCheckEdit1.Click

    End Sub


    Private Sub RepositoryItemCheckEdit1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepositoryItemCheckEdit1.EditValueChanged

    End Sub

    Private Sub RepositoryItemCheckEdit1_EditValueChanging(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles RepositoryItemCheckEdit1.EditValueChanging
        ' The new check value is written straight to MarkedForPrinting on the focused list row
        ' while the change is still pending, so the data column changes before the editor commits.
        CType(GridDecisionsList.FocusedView, GridView).SetFocusedRowCellValue("MarkedForPrinting", e.NewValue)

    End Sub

    Private Sub RepositoryItemCheckEdit1_Modified(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepositoryItemCheckEdit1.Modified

    End Sub


    Private Sub DecisionListCheckbox_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DecisionListCheckbox.EditValueChanged

    End Sub

    Private Sub DecisionListCheckbox_EditValueChanging(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ChangingEventArgs) Handles DecisionListCheckbox.EditValueChanging
        ' The details checkbox writes MarkedForPrinting on the focused row of the details view.
        ' The list grid's summary is then recalculated so it reflects the new mark.
        CType(DetailsGrid.FocusedView, DevExpress.XtraGrid.Views.Layout.LayoutView).SetFocusedRowCellValue("MarkedForPrinting", e.NewValue)

        DecisionListCheckbox.EndUpdate()
        CType(GridDecisionsList.FocusedView, GridView).UpdateSummary()

    End Sub

    Private Sub btnPrintDecision_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintDecision.Click

        ' popupPrint offers the print choices and opens at the mouse position.
        popupPrint.ShowPopup(MousePosition)
    End Sub

    Private Sub itmPrintCurrent_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles itmPrintCurrent.ItemClick

        ' The cast requires the focused view of DetailsGrid to be a LayoutView. If no row is
        ' focused, strDoc stays Nothing and is passed to DecisionReport as such.
        Dim selectedRow As DataRowView = CType(DetailsGrid.FocusedView, DevExpress.XtraGrid.Views.Layout.LayoutView).GetFocusedRow()
        Dim strDoc As String
        If Not selectedRow Is Nothing Then
            strDoc = "'" + selectedRow.Row("ID_CompendiumEntry").ToString + "'"
        End If

        ' The single ID is quoted in the same form as the list built by itmPrintMarked. The
        ' preview dialog is modal, so the tool and the report are disposed once it closes.
        Dim ReportDecision As New DecisionReport(m_DAL.CompendiumDS, strDoc)
        Dim printTool As New ReportPrintTool(ReportDecision)
        printTool.ShowRibbonPreviewDialog()
        printTool.Dispose()
        ReportDecision.Dispose()

    End Sub

    Private Sub itmPrintMarked_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles itmPrintMarked.ItemClick
        ' Only rows marked for printing in the current language setting are printed. Their IDs
        ' become a quoted comma list such as "'A1','B2'", or an empty string when none are marked.
        Dim DecisionsView As DataRow() = m_DAL.CompendiumDS.CompendiumEntries.Select("MarkedForPrinting= 1 AND Language='" + My.Settings.Language + "'")
        Dim lstDocuments As New ArrayList
        For i As Integer = 0 To DecisionsView.Length - 1
            lstDocuments.Add(String.Format("'{0}'", DecisionsView(i)("ID_CompendiumEntry")))
        Next
        Dim ReportDecision As New DecisionReport(m_DAL.CompendiumDS, String.Join(",", CType(lstDocuments.ToArray(GetType(String)), String())))
        Dim printTool As New ReportPrintTool(ReportDecision)
        printTool.ShowRibbonPreviewDialog()
        printTool.Dispose()
        ReportDecision.Dispose()

    End Sub


End Class
