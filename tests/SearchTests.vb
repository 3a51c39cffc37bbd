''' <summary>
''' Checks the simple search fields, the advanced rule grid, full-text search, tab switching, the
''' reset buttons and no-match alerts against the shipped decisions. AdvancedSearch moves to the
''' second tab and adds a first rule row. TypeRule edits one cell of that row and then leaves it so
''' the edit commits, and ClickRuleButton raises a row's add or delete button. Found checks the list
''' caption against the count before returning the result IDs, so every result check also tests the
''' caption. TakeAlerts counts and closes alerts still open after a click returns.
''' </summary>
Public Class SearchTests

    Private Const A3 = "REC-ICCAT-ELVONIA/29/2005/3(A)", B3 = "REC-ICCAT-ELVONIA/29/2005/3(B)", Cm13 = "REC-CM-ELVONIA/13/1976/3"

    ''' <summary>
    ''' The IDs the list shows, once its caption was checked to count them.
    ''' </summary>
    Private Shared Function Found(ByVal f As frmCompendiumMain) As String()
        ' With 2 rows the caption must read "Decisions Found: 2", so the caption is checked
        ' against the list on every read.
        Assert.Equal("Decisions Found: " & f.DecisionsListBindingSource.Count, f.colID_CompendiumEntry1.Caption)
        Return f.DecisionsListBindingSource.Cast(Of DataRowView).Select(Function(r) CStr(r("ID_CompendiumEntry"))).ToArray()
    End Function

    ''' <summary>
    ''' How many alerts with the caption are open; closes them.
    ''' </summary>
    Private Shared Function TakeAlerts(ByVal caption As String) As Integer
        ' The forms are copied to a list before any is closed, so closing does not change
        ' OpenForms while it is enumerated.
        Dim open = Application.OpenForms.Cast(Of Form).Where(Function(a) a.Text = caption).ToList()
        open.ForEach(Sub(a) a.Close())
        Return open.Count
    End Function

    Private Shared Function Criteria(ByVal f As frmCompendiumMain) As DataGridView
        ' The criteria grid's first child holds the DataGridView as its own first child, the same
        ' layout ClickCell uses for the decisions list.
        Return DirectCast(f.GridCriteria.Controls(0).Controls(0), DataGridView)
    End Function

    ''' <summary>
    ''' Opens the advanced search page (of f or a new main window) and adds a rule with the button under the criteria grid.
    ''' </summary>
    Private Shared Function AdvancedSearch(Optional ByVal f As frmCompendiumMain = Nothing) As frmCompendiumMain
        ' Reuses a given window so the simple-to-advanced tab switch can be tested; otherwise a
        ' new one opens.
        f = If(f, OpenMainWindow())
        f.SearchTabControl.SelectedIndex = 1
        AllControls(f.GridCriteria).OfType(Of Button).First(Function(b) b.Text = "Click here to add a new row").PerformClick()
        Return f
    End Function

    ''' <summary>
    ''' Enters the criteria cell of the row and field, types text (for the field name, a description from its list) and leaves it.
    ''' </summary>
    Private Shared Sub TypeRule(ByVal f As frmCompendiumMain, ByVal row As Integer, ByVal field As String, ByVal text As String)
        Dim list = Criteria(f)
        ' The column is found by its bound field. EditingControl is only set when making the cell
        ' current puts it in edit mode, which the grid is expected to do.
        list.CurrentCell = list(list.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.DataPropertyName = field).Index, row)
        list.EditingControl.Text = text
        ' Marking the cell dirty makes leaving it commit the typed text to the bound row.
        list.NotifyCurrentCellDirty(True)
        ' Moving to column 1 leaves the edited cell, which commits the value and runs the grid's
        ' validation.
        list.CurrentCell = list(1, row)
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Clicks the button cell (clnAddRule or clnDelRule) of a criteria row.
    ''' </summary>
    Private Shared Sub ClickRuleButton(ByVal f As frmCompendiumMain, ByVal row As Integer, ByVal column As String)
        Dim args As New DataGridViewCellEventArgs(Criteria(f).Columns(column).Index, row)
        ' OnCellContentClick is protected, so it is raised through reflection as a click on the
        ' row's button cell.
        GetType(DataGridView).GetMethod("OnCellContentClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Criteria(f), {args})
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub SimpleSearchShowsTheMatchesAndItsButtonsClearTheFields()
        Using f = OpenMainWindow()
            ' All five fields narrow to one decision, A3.
            f.txtNatNumber.EditValue = "29/2005"
            f.leCategory.EditValue = "REC"
            f.leType.EditValue = "ICCAT"
            f.leYear.EditValue = 2005
            f.txtWordsInTitle.EditValue = "catch tuna"
            f.btnPerformSearch.PerformClick()
            Assert.Equal({A3}, Found(f))
            Dim fields As DevExpress.XtraEditors.ButtonEdit() = {f.txtNatNumber, f.leCategory, f.leType, f.leYear, f.txtWordsInTitle}
            For Each e In fields
                ' Each editor's last button clears its value, which the next assertion checks for
                ' all five.
                e.PerformClick(e.Properties.Buttons.Last())
            Next
            Assert.All(fields, Sub(e) Assert.Null(e.EditValue))
            f.leYear.EditValue = 2009
            f.btnPerformSearch.PerformClick()
            ' Only the year restricts now, so both 2009 decisions match.
            Assert.Equal({"REC-CM-ELVONIA/33/2009/2", "RES-ELVONIA/33/2009/1"}, Found(f))
            f.btnResetFields.PerformClick()
            Assert.Null(f.leYear.EditValue)
            Assert.Empty(Found(f))
            Assert.False(f.GroupControl1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub AdvancedSearchAndsItsRulesAndOrsTheirValues()
        Using f = AdvancedSearch()
            TypeRule(f, 0, "FieldName", "Year")
            ' Two values in one rule are ORed: 2005 or 1976.
            TypeRule(f, 0, "FieldValue1", "2005")
            TypeRule(f, 0, "FieldValue2", "1976")
            ' A Year rule puts a RegEx mask on the value editor, while a Description rule removes
            ' it.
            Assert.Equal(DevExpress.XtraEditors.Mask.MaskType.RegEx, f.FieldValueTextEdit.Mask.MaskType)
            ClickRuleButton(f, 0, "clnAddRule")
            TypeRule(f, 1, "FieldName", "Description")
            Assert.Equal(DevExpress.XtraEditors.Mask.MaskType.None, f.FieldValueTextEdit.Mask.MaskType)
            TypeRule(f, 1, "FieldValue1", "catch")
            TypeRule(f, 1, "FieldValue3", "mesh")
            f.btnRunAdvancedSearch.PerformClick()
            ' The rules are ANDed: only the decisions from 1976 or 2005 whose description holds
            ' catch or mesh remain.
            Assert.Equal({Cm13, A3}, Found(f))
            ' Deleting the year rule leaves the description rule alone, which adds a third match.
            ClickRuleButton(f, 0, "clnDelRule")
            f.btnRunAdvancedSearch.PerformClick()
            Assert.Equal({Cm13, A3, "RES-ELVONIA/15/1980/1"}, Found(f))
            ' Declining the confirmation keeps the rule row, and confirming removes every row.
            Answering(AddressOf f.btnResetAdvSearchFields.PerformClick, DialogResult.No)
            Assert.Equal(1, Criteria(f).RowCount)
            Assert.Equal({"Confirmation required: Are sure to reset all the search criteria?"}, Answering(AddressOf f.btnResetAdvSearchFields.PerformClick, DialogResult.Yes))
            Assert.Equal(0, Criteria(f).RowCount)
            Assert.False(f.GroupControl1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub FullTextSearchKeepsTheDecisionsWhoseTextHoldsOneOfTheWords()
        Using f = AdvancedSearch()
            TypeRule(f, 0, "FieldName", "Decision text (full text)")
            TypeRule(f, 0, "FieldValue1", "Transhipment")
            TypeRule(f, 0, "FieldValue2", "caging")
            f.btnRunAdvancedSearch.PerformClick()
            ' A decision is kept when its text holds either word; adding a year rule then narrows
            ' the three down to the 2010 one.
            Assert.Equal({A3, B3, "REC-MCS-ELVONIA/34/2010/1"}, Found(f))
            ClickRuleButton(f, 0, "clnAddRule")
            TypeRule(f, 1, "FieldName", "Year")
            TypeRule(f, 1, "FieldValue1", "2010")
            f.btnRunAdvancedSearch.PerformClick()
            Assert.Equal({"REC-MCS-ELVONIA/34/2010/1"}, Found(f))
        End Using
    End Sub

    <Fact>
    Public Sub LeavingASearchTabResetsIt()
        Using f = OpenMainWindow()
            f.leCategory.EditValue = "OTH"
            f.btnPerformSearch.PerformClick()
            ' Switching to the advanced tab clears the simple fields and hides the results, and
            ' switching back empties the criteria grid.
            AdvancedSearch(f)
            Assert.Null(f.leCategory.EditValue)
            Assert.False(f.GroupControl1.Visible)
            f.SearchTabControl.SelectedIndex = 0
            Assert.Equal(0, Criteria(f).RowCount)
        End Using
    End Sub

    <Fact>
    Public Sub AllAnd9999AreNoRestrictionAndTypeIsOnlyForRecommendations()
        Using f = OpenMainWindow()
            f.leCategory.EditValue = "ALL"
            ' ALL and 9999 set no restriction, so all 10 decisions are found.
            f.leYear.EditValue = 9999
            f.btnPerformSearch.PerformClick()
            Assert.Equal(10, Found(f).Length)
            f.leCategory.EditValue = "REC"
            Assert.True(f.leType.Enabled)
            ' With category REC, type ALL keeps the 7 recommendations.
            f.leType.EditValue = "ALL"
            f.btnPerformSearch.PerformClick()
            Assert.Equal(7, Found(f).Length)
            f.leType.EditValue = "CM"
            ' Changing the category to RES disables the type field and clears CM, so the search
            ' returns both resolutions.
            f.leCategory.EditValue = "RES"
            Assert.False(f.leType.Enabled)
            Assert.Null(f.leType.EditValue)
            f.btnPerformSearch.PerformClick()
            Assert.Equal({"RES-ELVONIA/15/1980/1", "RES-ELVONIA/33/2009/1"}, Found(f))
        End Using
    End Sub

    <Fact>
    Public Sub TitleWordsMatchQuotesAndWildcardsLiterally()
        Using f = OpenMainWindow()
            f.txtWordsInTitle.EditValue = "Members' statistics"
            f.btnPerformSearch.PerformClick()
            Assert.Equal({"REC-DIR-ELVONIA/35/2011/6"}, Found(f))
            ' The loaded table's title is edited directly, so the next searches see characters
            ' that pattern syntax would treat as wildcards or ranges.
            DirectCast(f.DecisionsListBindingSource.List, DataView).Table.Select("ID_CompendiumEntry='" & Cm13 & "'")(0)("Title") = "Mesh [draft] 50% a*b"
            For Each words In {"[draft]", "%", "a*b", "]"}
                f.txtWordsInTitle.EditValue = words
                f.btnPerformSearch.PerformClick()
                Assert.Equal({Cm13}, Found(f))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub NoMatchShowsOneAlert()
        Using f = OpenMainWindow()
            f.txtWordsInTitle.EditValue = "whales"
            f.btnPerformSearch.PerformClick()
            ' Searching twice with no match must still leave only one alert open.
            f.btnPerformSearch.PerformClick()
            Assert.Empty(Found(f))
            Assert.Equal(1, TakeAlerts("No Decisions found"))
            AdvancedSearch(f)
            TypeRule(f, 0, "FieldName", "Notes")
            TypeRule(f, 0, "FieldValue1", "whales")
            f.btnRunAdvancedSearch.PerformClick()
            Assert.Empty(Found(f))
            ' The advanced search's no-match alert has its own caption.
            Assert.Equal(1, TakeAlerts("No Decision has been found"))
        End Using
    End Sub

    <Fact>
    Public Sub ARuleWithoutFieldNameBlocksTheSearchAndYearTakesOnlyDigits()
        Using f = AdvancedSearch()
            TypeRule(f, 0, "FieldName", "")
            Dim rule = DirectCast(Criteria(f).Rows(0).DataBoundItem, DataRowView).Row
            ' Leaving the field name empty sets a column error on the bound row, and running the
            ' search is then refused with an alert.
            Assert.Equal("Selection Required", rule.GetColumnError("FieldName"))
            f.btnRunAdvancedSearch.PerformClick()
            Assert.Equal(1, TakeAlerts("Unable to perform search"))
            Assert.False(f.GroupControl1.Visible)
            TypeRule(f, 0, "FieldName", "Year")
            ' The Year mask rejects letters, so the cell stays in edit mode and nothing reaches
            ' the bound value.
            TypeRule(f, 0, "FieldValue1", "abc")
            Assert.True(Criteria(f).IsCurrentCellInEditMode)
            Assert.Equal(DBNull.Value, rule("FieldValue1"))
        End Using
        ' A rule whose field cell was never entered carries no error and adds nothing to the filter.
        Using f = AdvancedSearch()
            ' Only the second row is filled; the first row stays untouched.
            ClickRuleButton(f, 0, "clnAddRule")
            TypeRule(f, 1, "FieldName", "Year")
            TypeRule(f, 1, "FieldValue1", "2005")
            f.btnRunAdvancedSearch.PerformClick()
            Assert.Equal({A3, B3}, Found(f))
        End Using
    End Sub
End Class
