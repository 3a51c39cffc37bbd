Partial Class frmCompendiumMain
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents RepositoryItemRichTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents BarButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSaveDecisions As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutViewColumn2 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents DecisionListCheckbox As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents itmPrintCurrent As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents itmPrintAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents popupPrint As DevExpress.XtraBars.PopupMenu
    Friend WithEvents itmPrintMarked As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnPrintDecision As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnSaveCurrent As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents popupSave As DevExpress.XtraBars.PopupMenu
    Friend WithEvents btnSaveMarked As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnSaveAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnChangeLanguage As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents m_SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PopupContainerControl2 As DevExpress.XtraEditors.PopupContainerControl
    Friend WithEvents gridRelatedDecisions As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DataAccessLayerBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents colID_CompendiumEntry4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitle2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemPopupContainerEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit
    Friend WithEvents RepositoryItemRelatedDecisionsLinkEdit As DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit
    Friend WithEvents btnResetFields As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents RepositoryItemMemoEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents LayoutView2 As DevExpress.XtraGrid.Views.Layout.LayoutView
    Friend WithEvents colLanguage1 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents colID_CompendiumEntry2 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents colID_Deadline As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents colFrom As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents colTo As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents colBy As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents colBefore As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents colD_Year As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents colD_Month As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents colD_Day As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents colBeforeSession As DevExpress.XtraGrid.Columns.LayoutViewColumn

End Class
