' Declares the members of a DevExpress XtraForm partial class. These are layout-view fields that
' place grid columns on cards, repository editors that grid cells use, two popup container
' controls, a tabbed layout group and a binding source, plus three private fields for a data
' access object, a data view and a decision ID string. Every field here has no initializer, so
' each one is Nothing until assigned and must be set before any member dereferences it.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports System.ComponentModel
Namespace Popups

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class PopupRelatedDecision
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each LayoutViewField is the cell on a layout-view card that holds one column's caption and
    ''' editor. WithEvents fields are bound to Handles clauses by name, so renaming one means
    ''' updating every handler and reference that uses it.
    ''' </summary>
    Friend WithEvents layoutViewField_colLanguage1_1 As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colID_CompendiumEntry2 As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colID_Deadline_1 As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colFrom As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colTo As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colBy As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colBefore As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colD_Year As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colD_Month As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colD_Day As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colBeforeSession As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colUntil As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colAfter As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colPrompt_Notification As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colInformations As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colFormFields As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colExternalResources1 As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    ''' <summary>
    ''' Repository items are editor templates, not controls. A grid column points at one through its
    ''' ColumnEdit property, and the grid creates a live editor only for the cell being edited, so
    ''' one item can serve several columns.
    ''' </summary>
    Friend WithEvents RepositoryItemButtonEdit1 As DevExpress.XtraEditors. _
                       Repository.RepositoryItemButtonEdit
    Friend WithEvents RepositoryItemMemoEdit2 As DevExpress.XtraEditors. _
                       Repository.RepositoryItemMemoEdit
    ''' <summary>
    ''' A RepositoryItemPopupContainerEdit shows a PopupContainerControl in its dropdown. Which of
    ''' the two containers declared below each one opens depends on its PopupControl property.
    ''' </summary>
    Friend WithEvents RepositoryItemPopupContainerEdit1 As DevExpress.XtraEditors. _
                       Repository.RepositoryItemPopupContainerEdit
    Friend WithEvents RepositoryItemPopupContainerEdit2 As DevExpress.XtraEditors. _
                       Repository.RepositoryItemPopupContainerEdit
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors. _
                       Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemHyperLinkEdit1 As DevExpress.XtraEditors. _
                       Repository.RepositoryItemHyperLinkEdit
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors. _
                       Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemMemoExEdit1 As DevExpress.XtraEditors. _
                       Repository.RepositoryItemMemoExEdit
    ''' <summary>
    ''' A grid lookup shows a dropdown grid, stores the ValueMember column's value in the cell and
    ''' displays the DisplayMember column's text.
    ''' </summary>
    Friend WithEvents RepositoryItemGridLookUpEdit1 As DevExpress.XtraEditors. _
                       Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors. _
                       Repository.RepositoryItemRichTextEdit
    Friend WithEvents RepositoryItemMRUEdit1 As DevExpress.XtraEditors. _
                       Repository.RepositoryItemMRUEdit
    ''' <summary>
    ''' A TabbedControlGroup shows its child layout groups as tabs, with only the selected tab's
    ''' items visible at a time.
    ''' </summary>
    Friend WithEvents PopupTabbedControlGroup2 As DevExpress.XtraLayout. _
                       TabbedControlGroup
    ''' <summary>
    ''' Controls bound through one BindingSource share its current position. Moving Position changes
    ''' the record every bound control shows, and assigning a new DataSource rebinds all of them.
    ''' </summary>
    Friend WithEvents PopupDecisionsListBindingSource As System.Windows.Forms. _
                       BindingSource
    ''' <summary>
    ''' Names that differ only by a numeric suffix, such as colLanguage2, colLanguage1 and
    ''' colLanguage1_1, are separate fields and must each be referenced by their exact name.
    ''' </summary>
    Friend WithEvents layoutViewField_colLanguage2 As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colID_CompendiumEntry1 As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colID_Deadline1 As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors. _
                       Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemMemoEdit3 As DevExpress.XtraEditors. _
                       Repository.RepositoryItemMemoEdit
    ''' <summary>
    ''' A LayoutViewColumn is the column type a LayoutView binds to data; a LayoutViewField decides
    ''' where that column appears on the card.
    ''' </summary>
    Friend WithEvents colExternalResources1 As DevExpress.XtraGrid.Columns. _
                       LayoutViewColumn
    Friend WithEvents LayoutViewField1 As DevExpress.XtraGrid.Views.Layout. _
                       LayoutViewField
    ''' <summary>
    ''' A LayoutViewCard is the template card; its arrangement of fields is repeated for every
    ''' record the view shows.
    ''' </summary>
    Friend WithEvents LayoutViewCard2 As DevExpress.XtraGrid.Views.Layout. _
                       LayoutViewCard
    ''' <summary>
    ''' A PopupContainerControl is invisible until an editor whose PopupControl points at it opens
    ''' its dropdown; the container is then shown under that editor.
    ''' </summary>
    Friend WithEvents PopupContainerControl1 As DevExpress.XtraEditors. _
                       PopupContainerControl
    Friend WithEvents PopupContainerControl2 As DevExpress.XtraEditors. _
                       PopupContainerControl
    ''' <summary>
    ''' Unlike the LayoutViewColumn above, this is a plain GridColumn, the column type used by a
    ''' GridView rather than a LayoutView.
    ''' </summary>
    Friend WithEvents colID_CompendiumEntry4 As DevExpress.XtraGrid.Columns. _
                       GridColumn
    ''' <summary>
    ''' A hyperlink editor renders cell text as a link. Clicking it raises OpenLink, and a handler
    ''' can set Handled to stop the editor from opening the text itself.
    ''' </summary>
    Friend WithEvents RepositoryItemRelatedDecisionsLinkEdit As DevExpress.XtraEditors. _
                       Repository.RepositoryItemHyperLinkEdit
    Friend WithEvents layoutViewField_BandedGridColumn12 As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_BandedGridColumn13 As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_BandedGridColumn14 As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_BandedGridColumn16 As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_BandedGridColumn17 As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_BandedGridColumn18 As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colLanguage1 As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colYear1 As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colEntryType1 As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colTitle1 As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colNaturalNumber1 As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colDescription1 As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colListKeywords1 As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colListSH1 As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colListSummaryScope1 As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colID_EntryType1 As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colLayoutViewColumn11 As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colCompendiumDS1 As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colMarkedForPrinting1 As DevExpress.XtraGrid. _
                       Views.Layout.LayoutViewField

    ''' <summary>
    ''' Dim at class level is Private, so these three fields are visible only inside this class,
    ''' across all of its partial declarations.
    ''' </summary>
    Dim m_DAL As DataAccessLayer
    ''' <summary>
    ''' A DataView is a filtered and sorted window on one DataTable that does not copy rows. Edits
    ''' made through it land in that table, and changing RowFilter or Sort changes which rows it
    ''' yields.
    ''' </summary>
    Dim m_RelatedDecisionsView As System.Data.DataView
    ''' <summary>
    ''' The ID is held as a String, so it is compared as text, not as a number.
    ''' </summary>
    Dim m_DecisionID As String

End Class
End Namespace
