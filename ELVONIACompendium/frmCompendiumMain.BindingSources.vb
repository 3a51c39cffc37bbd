' Binds the form's binding sources, lookup editors and filter control to the shared dataset in
' m_DAL.CompendiumDS, then keeps the decisions grid and the deadlines tab in step with it.
' SetupBindingSources must run before the handlers matter, because it points
' DecisionsListBindingSource at CompendiumEntries and DataAccessLayerBindingSource at Deadlines.
' When the decision list changes, the row count is shown in a column caption. When the current
' decision changes, the deadlines source is filtered to that decision's ID_CompendiumEntry, and
' the result drives the Deadlines tab.
Imports System.Data.OleDb
Imports Compendium_DataAccessLayer
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.Utils
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports System.ComponentModel
Imports DevExpress.Data.Filtering
Imports DevExpress.Data


Partial Public Class frmCompendiumMain
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Instance Variables & Properties"

#End Region

#Region "Methods"

    ''' <summary>
    ''' Dereferences m_DAL.CompendiumDS throughout, so the data access layer and its dataset must
    ''' already exist when this is called.
    ''' </summary>
    Private Sub SetupBindingSources()
        'Criteria
        CriteriaBindingSource.DataSource = m_DAL.CompendiumDS
        CriteriaBindingSource.DataMember = "TblCriteria"
        CriteriaBindingSource.AllowNew = True

        'lookup sources for criteria fields grid
        bsCriteriaFields.DataSource = m_DAL.CompendiumDS
        bsCriteriaFields.DataMember = m_DAL.CompendiumDS.TblCriteriaFields.TableName
        bsCriteriaFields.Sort = "Description"

        ' Both this source and DecisionsListBindingSource read CompendiumEntries, but filters and
        ' positions on one do not move the other.
        DataAccessLayerBindingSource2.DataSource = m_DAL.CompendiumDS
        DataAccessLayerBindingSource2.DataMember = "CompendiumEntries"

        ''Detail Tables
        DecisionsListBindingSource.DataSource = m_DAL.CompendiumDS
        DecisionsListBindingSource.DataMember = "CompendiumEntries"


        DataAccessLayerBindingSource.DataSource = m_DAL.CompendiumDS
        DataAccessLayerBindingSource.DataMember = "Deadlines"


        bsItemCategory.DataSource = m_DAL.CompendiumDS
        bsItemCategory.DataMember = "Ref_ItemCategories"

        bsItemType.DataSource = m_DAL.CompendiumDS
        bsItemType.DataMember = "Ref_ItemType"

        ' Row and column errors set in TblCriteriaFields appear as error icons on the editors
        ' bound to that table.
        DxErrorProvider1.BindToDataAndErrors(m_DAL.CompendiumDS, m_DAL.CompendiumDS.TblCriteriaFields.TableName)


        ' The standalone year editor filters its list as the user types and turns off mask
        ' auto-completion, while the three grid-column year editors below share the same
        ' TblCriteriaYears table but use AutoComplete search.
        leYear.Properties.DataSource = m_DAL.CompendiumDS.TblCriteriaYears
        leYear.Properties.DisplayMember = "itmYearDisplayText"
        leYear.Properties.ValueMember = "itmYear"
        leYear.Properties.SearchMode = SearchMode.AutoFilter
        leYear.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None

        leColumnYear1.DataSource = m_DAL.CompendiumDS.TblCriteriaYears
        leColumnYear1.DisplayMember = "itmYearDisplayText"
        leColumnYear1.ValueMember = "itmYear"
        leColumnYear1.SearchMode = SearchMode.AutoComplete

        leColumnYear2.DataSource = m_DAL.CompendiumDS.TblCriteriaYears
        leColumnYear2.DisplayMember = "itmYearDisplayText"
        leColumnYear2.ValueMember = "itmYear"
        leColumnYear2.SearchMode = SearchMode.AutoComplete

        leColumnYear3.DataSource = m_DAL.CompendiumDS.TblCriteriaYears
        leColumnYear3.DisplayMember = "itmYearDisplayText"
        leColumnYear3.ValueMember = "itmYear"
        leColumnYear3.SearchMode = SearchMode.AutoComplete

        DecisionsListBindingSource.Position = 0
        ' The filter control builds criteria against GridView1's columns.
        FilterControl1.SourceControl = GridView1


        ' init empty datasource
        DecisionsListBindingSource.Filter = "ID_CompendiumEntry='---'"


    End Sub

    ''' <summary>
    ''' Shows the size of the filtered decision list in the ID column caption, for example 12
    ''' matching entries gives "Decisions Found: 12"; the List check guards against a source with no
    ''' list yet.
    ''' </summary>
    Private Sub DecisionsListBindingSource_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles DecisionsListBindingSource.ListChanged
        If DecisionsListBindingSource.List IsNot Nothing Then
            GridDecisionsList.BackgroundImage = Nothing
            DetailsGrid.BackgroundImage = Nothing
            colID_CompendiumEntry1.Caption = String.Format("Decisions Found: {0}", DecisionsListBindingSource.List.Count)

        End If
    End Sub

    ''' <summary>
    ''' Print and save are enabled only while a decision is selected.
    ''' </summary>
    Private Sub DecisionsListBindingSource_CurrentItemChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DecisionsListBindingSource.CurrentItemChanged
        Dim current = DecisionsListBindingSource.Current

        btnPrintDecision.Enabled = current IsNot Nothing
        btnSaveDecisions.Enabled = current IsNot Nothing
        ' The cast to DataRowView is attempted only after the type check, so other item types go
        ' to the else branch.
        If current IsNot Nothing AndAlso TypeOf current Is DataRowView Then
            Dim currentKey = CStr(CType(current, System.Data.DataRowView).Row("ID_CompendiumEntry"))
            Dim filter = String.Format("ID_CompendiumEntry= '{0}'", currentKey)

            ' Narrows the Deadlines source to rows sharing the selected decision's key, and its
            ' Count then drives the tab. With 3 matches the tab is enabled and reads "Related
            ' Deadlines (3 items)"; with 0 matches it is disabled and reads "(0 items)".
            DataAccessLayerBindingSource.Filter = filter
            Dim hasDeadLines = (DataAccessLayerBindingSource.Count > 0)

            TabbedControlGroup1.SelectedTabPageIndex = 0 ' Select the Details tab
            TabbedControlGroup1.TabPages(1).Enabled = hasDeadLines ' enable or disable 2nd tab (Deadlines tab)
            TabbedControlGroup1.TabPages(1).Text = String.Format("Related Deadlines ({0} items)", DataAccessLayerBindingSource.Count)

            ''# Set focus to Layout view as first grid visible in screen
            LayoutView1.Focus()

        Else
            ' With no usable current row, the deadlines filter keeps its last value, but the tab
            ' is disabled so those rows cannot be viewed.
            TabbedControlGroup1.TabPages(0).Selected = True ' Select the Details tab
            TabbedControlGroup1.TabPages(1).Enabled = False ' disable 2nd tab (Deadlines tab)
            TabbedControlGroup1.TabPages(1).Text = "Related Deadlines (no data)"

        End If

    End Sub


    Private Sub DetectProcessur()

    End Sub

#End Region

End Class
