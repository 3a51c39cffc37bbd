Namespace Popups
Partial Class PopupRelatedDecision
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents Item35 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Private WithEvents m_CompendiumDS As CompendiumDS
    Friend WithEvents TabbedControlGroup1 As DevExpress.XtraLayout.TabbedControlGroup
    Friend WithEvents lgRegulationDetails As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lgRegulationDeadlines As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents DataAccessLayerBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents DeadlinesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataAccessLayerBindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents PopupGroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gridItemsList As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents lblSupersededWarning As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gridRelatedDecisions As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colTitle2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PopupLayoutView1 As DevExpress.XtraGrid.Views.Layout.LayoutView
    Friend WithEvents BandedGridColumn1 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewField2 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents BandedGridColumn3 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents BandedGridColumn4 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents BandedGridColumn5 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents BandedGridColumn6 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents BandedGridColumn7 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents BandedGridColumn8 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents Item5 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents BandedGridColumn9 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents BandedGridColumn10 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents BandedGridColumn11 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents BandedGridColumn12 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents Item20 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents BandedGridColumn13 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents Item26 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents BandedGridColumn14 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents Item23 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents BandedGridColumn15 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents BandedGridColumn16 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents Item18 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents BandedGridColumn17 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents Item17 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents BandedGridColumn18 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents Item25 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents LayoutViewColumn1 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents colCompendiumDS As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewColumn2 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents LayoutViewCard1 As DevExpress.XtraGrid.Views.Layout.LayoutViewCard
    Friend WithEvents Group1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents Group2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents Group8 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PopupCardView1 As DevExpress.XtraGrid.Views.Card.CardView
    Friend WithEvents colID_CompendiumEntry As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLanguage As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colYear As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEntryType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNaturalNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExternalResources As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKeywords As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSummaryScope As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpecies As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFishingGears As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVesselSize As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID_EntryType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colID_Relateddecisions As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGSA_Affected As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PopupGridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents PopupLayoutView2 As DevExpress.XtraGrid.Views.Layout.LayoutView
    Friend WithEvents colLanguage1 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents colID_CompendiumEntry2 As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents colID_Deadline As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents colFrom As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents Item36 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents colTo As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents Item37 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents colBy As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents Item38 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents colBefore As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents Item39 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents colD_Year As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents Item40 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents colD_Month As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents Item41 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents colD_Day As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents Item42 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents colBeforeSession As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents Item43 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents colUntil As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents Item44 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents colAfter As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents Item45 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents colPrompt_Notification As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents Item46 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents colInformations As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents Item47 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents colFormFields As DevExpress.XtraGrid.Columns.LayoutViewColumn
    Friend WithEvents Item48 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents item1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents item2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents TabbedControlGroup3 As DevExpress.XtraLayout.TabbedControlGroup
    Friend WithEvents LayoutControlItem13 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem14 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem15 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents Item13 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents Item6 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents Item10 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents Item7 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents Item4 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents Item3 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents Item8 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents m_SaveFileDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim StyleFormatCondition1 As DevExpress.XtraGrid.StyleFormatCondition = New DevExpress.XtraGrid.StyleFormatCondition()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.TabbedControlGroup1 = New DevExpress.XtraLayout.TabbedControlGroup()
        Me.lgRegulationDetails = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lgRegulationDeadlines = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.PopupDecisionsListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataAccessLayerBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DeadlinesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataAccessLayerBindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PopupGroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.PopupContainerControl1 = New DevExpress.XtraEditors.PopupContainerControl()
        Me.gridItemsList = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PopupContainerControl2 = New DevExpress.XtraEditors.PopupContainerControl()
        Me.lblSupersededWarning = New DevExpress.XtraEditors.LabelControl()
        Me.gridRelatedDecisions = New DevExpress.XtraGrid.GridControl()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID_CompendiumEntry4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemRelatedDecisionsLinkEdit = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit()
        Me.colTitle2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnSaveDecisions = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintDecision = New DevExpress.XtraEditors.SimpleButton()
        Me.PopupDetailsGrid = New DevExpress.XtraGrid.GridControl()
        Me.PopupLayoutView1 = New DevExpress.XtraGrid.Views.Layout.LayoutView()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.LayoutViewField2 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.layoutViewField_colLanguage1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn3 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.RepositoryItemPopupContainerEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.layoutViewField_colYear1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn4 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_colEntryType1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn5 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_colTitle1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn6 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_colNaturalNumber1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn7 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_colDescription1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn8 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item5 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn9 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.layoutViewField_colListKeywords1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn10 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_colListSH1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn11 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_colListSummaryScope1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn12 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item20 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn13 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item26 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn14 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item23 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn15 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_colID_EntryType1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn16 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.RepositoryItemPopupContainerEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.Item18 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn17 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item17 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn18 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item25 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.LayoutViewColumn1 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_colLayoutViewColumn11 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colCompendiumDS = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_colCompendiumDS1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.LayoutViewColumn2 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_colMarkedForPrinting1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.LayoutViewCard1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewCard()
        Me.Group1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.Group2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.Group8 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.RepositoryItemHyperLinkEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemMemoExEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        Me.RepositoryItemGridLookUpEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.RepositoryItemRichTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemRichTextEdit()
        Me.RepositoryItemMRUEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMRUEdit()
        Me.PopupCardView1 = New DevExpress.XtraGrid.Views.Card.CardView()
        Me.colID_CompendiumEntry = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLanguage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colYear = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEntryType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNaturalNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExternalResources = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKeywords = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSH = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSummaryScope = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpecies = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFishingGears = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVesselSize = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colID_EntryType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colID_Relateddecisions = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGSA_Affected = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PopupGridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.PopupLayoutView2 = New DevExpress.XtraGrid.Views.Layout.LayoutView()
        Me.colLanguage1 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_colLanguage2 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colID_CompendiumEntry2 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_colID_CompendiumEntry1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colID_Deadline = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_colID_Deadline1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colFrom = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item36 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colTo = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item37 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colBy = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item38 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colBefore = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item39 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colD_Year = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item40 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colD_Month = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item41 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colD_Day = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item42 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colBeforeSession = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item43 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colUntil = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item44 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colAfter = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item45 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colPrompt_Notification = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.Item46 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colInformations = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.RepositoryItemMemoEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.Item47 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colFormFields = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item48 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colExternalResources1 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.LayoutViewField1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.LayoutViewCard2 = New DevExpress.XtraGrid.Views.Layout.LayoutViewCard()
        Me.item1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.item2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.TabbedControlGroup3 = New DevExpress.XtraLayout.TabbedControlGroup()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.PopupTabbedControlGroup2 = New DevExpress.XtraLayout.TabbedControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.layoutViewField_BandedGridColumn12 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.layoutViewField_BandedGridColumn13 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.layoutViewField_BandedGridColumn14 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.layoutViewField_BandedGridColumn16 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.layoutViewField_BandedGridColumn17 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.layoutViewField_BandedGridColumn18 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.Item13 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.Item6 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.Item10 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.Item7 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.Item4 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.Item3 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.Item8 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.m_SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.Item35 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.m_CompendiumDS = New CompendiumDS()
        CType(Me.TabbedControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lgRegulationDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lgRegulationDeadlines, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupDecisionsListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataAccessLayerBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeadlinesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataAccessLayerBindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupGroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupGroupControl1.SuspendLayout()
        CType(Me.PopupContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupContainerControl1.SuspendLayout()
        CType(Me.gridItemsList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.PopupContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupContainerControl2.SuspendLayout()
        CType(Me.gridRelatedDecisions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRelatedDecisionsLinkEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupDetailsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupLayoutView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutViewField2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_colLanguage1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPopupContainerEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_colYear1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_colEntryType1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_colTitle1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_colNaturalNumber1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_colDescription1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Item5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_colListKeywords1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_colListSH1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_colListSummaryScope1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Item20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Item26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Item23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_colID_EntryType1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPopupContainerEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Item18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Item17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Item25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_colLayoutViewColumn11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_colCompendiumDS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_colMarkedForPrinting1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutViewCard1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Group1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Group2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Group8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemGridLookUpEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMRUEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupCardView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupGridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupLayoutView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_colLanguage2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_colID_CompendiumEntry1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_colID_Deadline1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Item36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Item37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Item38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Item39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Item40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Item41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Item42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Item43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Item44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Item45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Item46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Item47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Item48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutViewField1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutViewCard2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.item1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.item2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabbedControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupTabbedControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_BandedGridColumn12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_BandedGridColumn13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_BandedGridColumn14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_BandedGridColumn16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_BandedGridColumn17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.layoutViewField_BandedGridColumn18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Item13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Item6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Item10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Item7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Item4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Item3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Item8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Item35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.m_CompendiumDS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabbedControlGroup1
        '
        Me.TabbedControlGroup1.CustomizationFormText = "TabbedControlGroup1"
        Me.TabbedControlGroup1.Location = New System.Drawing.Point(305, 0)
        Me.TabbedControlGroup1.Name = "TabbedControlGroup1"
        Me.TabbedControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 8, 8, 0)
        Me.TabbedControlGroup1.SelectedTabPage = Me.lgRegulationDetails
        Me.TabbedControlGroup1.SelectedTabPageIndex = 0
        Me.TabbedControlGroup1.Size = New System.Drawing.Size(697, 555)
        Me.TabbedControlGroup1.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lgRegulationDetails, Me.lgRegulationDeadlines})
        Me.TabbedControlGroup1.Text = "TabbedControlGroup1"
        '
        'lgRegulationDetails
        '
        Me.lgRegulationDetails.CustomizationFormText = "LayoutControlGroup3"
        Me.lgRegulationDetails.Location = New System.Drawing.Point(0, 0)
        Me.lgRegulationDetails.Name = "lgRegulationDetails"
        Me.lgRegulationDetails.OptionsItemText.TextToControlDistance = 5
        Me.lgRegulationDetails.Size = New System.Drawing.Size(673, 518)
        Me.lgRegulationDetails.Text = "Decision Details"
        '
        'lgRegulationDeadlines
        '
        Me.lgRegulationDeadlines.CustomizationFormText = "LayoutControlGroup4"
        Me.lgRegulationDeadlines.Location = New System.Drawing.Point(0, 0)
        Me.lgRegulationDeadlines.Name = "lgRegulationDeadlines"
        Me.lgRegulationDeadlines.OptionsItemText.TextToControlDistance = 5
        Me.lgRegulationDeadlines.Size = New System.Drawing.Size(673, 518)
        Me.lgRegulationDeadlines.Text = "Related Deadlines"
        '
        'PopupDecisionsListBindingSource
        '
        Me.PopupDecisionsListBindingSource.DataSource = GetType(DataAccessLayer)
        '
        'DataAccessLayerBindingSource2
        '
        Me.DataAccessLayerBindingSource2.DataMember = "CompendiumEntries"
        '
        'DeadlinesBindingSource
        '
        Me.DeadlinesBindingSource.DataMember = "Deadlines"
        '
        'DataAccessLayerBindingSource3
        '
        Me.DataAccessLayerBindingSource3.DataSource = GetType(DataAccessLayer)
        '
        'PopupGroupControl1
        '
        Me.PopupGroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PopupGroupControl1.AppearanceCaption.Options.UseFont = True
        Me.PopupGroupControl1.Controls.Add(Me.PopupContainerControl1)
        Me.PopupGroupControl1.Controls.Add(Me.LayoutControl1)
        Me.PopupGroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PopupGroupControl1.Location = New System.Drawing.Point(0, 0)
        Me.PopupGroupControl1.Name = "PopupGroupControl1"
        Me.PopupGroupControl1.Size = New System.Drawing.Size(578, 621)
        Me.PopupGroupControl1.TabIndex = 7
        Me.PopupGroupControl1.Text = "Search Results"
        '
        'PopupContainerControl1
        '
        Me.PopupContainerControl1.Controls.Add(Me.gridItemsList)
        Me.PopupContainerControl1.Location = New System.Drawing.Point(547, 228)
        Me.PopupContainerControl1.Name = "PopupContainerControl1"
        Me.PopupContainerControl1.Size = New System.Drawing.Size(262, 164)
        Me.PopupContainerControl1.TabIndex = 10
        '
        'gridItemsList
        '
        Me.gridItemsList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridItemsList.Location = New System.Drawing.Point(0, 0)
        Me.gridItemsList.MainView = Me.GridView4
        Me.gridItemsList.Name = "gridItemsList"
        Me.gridItemsList.Size = New System.Drawing.Size(262, 164)
        Me.gridItemsList.TabIndex = 1
        Me.gridItemsList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.GridControl = Me.gridItemsList
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsCustomization.AllowFilter = False
        Me.GridView4.OptionsCustomization.AllowGroup = False
        Me.GridView4.OptionsView.ShowGroupPanel = False
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.PopupContainerControl2)
        Me.LayoutControl1.Controls.Add(Me.btnSaveDecisions)
        Me.LayoutControl1.Controls.Add(Me.btnPrintDecision)
        Me.LayoutControl1.Controls.Add(Me.PopupDetailsGrid)
        Me.LayoutControl1.Controls.Add(Me.PopupGridControl3)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.HiddenItems.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.TabbedControlGroup3, Me.LayoutControlItem13})
        Me.LayoutControl1.Location = New System.Drawing.Point(2, 21)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(574, 598)
        Me.LayoutControl1.TabIndex = 7
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PopupContainerControl2
        '
        Me.PopupContainerControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.[Default]
        Me.PopupContainerControl2.Controls.Add(Me.gridRelatedDecisions)
        Me.PopupContainerControl2.Controls.Add(Me.lblSupersededWarning)
        Me.PopupContainerControl2.Location = New System.Drawing.Point(543, 381)
        Me.PopupContainerControl2.Name = "PopupContainerControl2"
        Me.PopupContainerControl2.Padding = New System.Windows.Forms.Padding(10)
        Me.PopupContainerControl2.Size = New System.Drawing.Size(578, 100)
        Me.PopupContainerControl2.TabIndex = 13
        '
        'lblSupersededWarning
        '
        Me.lblSupersededWarning.Appearance.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSupersededWarning.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.lblSupersededWarning.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lblSupersededWarning.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Horizontal
        Me.lblSupersededWarning.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.lblSupersededWarning.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSupersededWarning.Location = New System.Drawing.Point(13, 13)
        Me.lblSupersededWarning.Name = "lblSupersededWarning"
        Me.lblSupersededWarning.Size = New System.Drawing.Size(552, 74)
        Me.lblSupersededWarning.TabIndex = 1
        Me.lblSupersededWarning.Text = "The Related Decisions for this records  have been amended or superseded."
        '
        'gridRelatedDecisions
        '
        Me.gridRelatedDecisions.DataSource = Me.DataAccessLayerBindingSource2
        Me.gridRelatedDecisions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridRelatedDecisions.Location = New System.Drawing.Point(13, 13)
        Me.gridRelatedDecisions.MainView = Me.GridView5
        Me.gridRelatedDecisions.Name = "gridRelatedDecisions"
        Me.gridRelatedDecisions.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemRelatedDecisionsLinkEdit})
        Me.gridRelatedDecisions.Size = New System.Drawing.Size(552, 74)
        Me.gridRelatedDecisions.TabIndex = 0
        Me.gridRelatedDecisions.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'GridView5
        '
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID_CompendiumEntry4, Me.colTitle2})
        Me.GridView5.GridControl = Me.gridRelatedDecisions
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsCustomization.AllowFilter = False
        Me.GridView5.OptionsMenu.EnableColumnMenu = False
        Me.GridView5.OptionsView.ShowGroupPanel = False
        '
        'colID_CompendiumEntry4
        '
        Me.colID_CompendiumEntry4.AppearanceCell.Options.UseTextOptions = True
        Me.colID_CompendiumEntry4.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colID_CompendiumEntry4.Caption = "Decision"
        Me.colID_CompendiumEntry4.ColumnEdit = Me.RepositoryItemRelatedDecisionsLinkEdit
        Me.colID_CompendiumEntry4.FieldName = "ID_CompendiumEntry"
        Me.colID_CompendiumEntry4.Name = "colID_CompendiumEntry4"
        Me.colID_CompendiumEntry4.ToolTip = "Click to open this decision"
        Me.colID_CompendiumEntry4.Visible = True
        Me.colID_CompendiumEntry4.VisibleIndex = 0
        Me.colID_CompendiumEntry4.Width = 150
        '
        'RepositoryItemRelatedDecisionsLinkEdit
        '
        Me.RepositoryItemRelatedDecisionsLinkEdit.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemRelatedDecisionsLinkEdit.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.RepositoryItemRelatedDecisionsLinkEdit.AutoHeight = False
        Me.RepositoryItemRelatedDecisionsLinkEdit.Name = "RepositoryItemRelatedDecisionsLinkEdit"
        '
        'colTitle2
        '
        Me.colTitle2.AppearanceCell.Options.UseTextOptions = True
        Me.colTitle2.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colTitle2.Caption = "Title"
        Me.colTitle2.ColumnEdit = Me.RepositoryItemRelatedDecisionsLinkEdit
        Me.colTitle2.FieldName = "Title"
        Me.colTitle2.Name = "colTitle2"
        Me.colTitle2.ToolTip = "Click to open this decision"
        Me.colTitle2.Visible = True
        Me.colTitle2.VisibleIndex = 1
        Me.colTitle2.Width = 407
        '
        'btnSaveDecisions
        '
        Me.btnSaveDecisions.Location = New System.Drawing.Point(450, 566)
        Me.btnSaveDecisions.Name = "btnSaveDecisions"
        Me.btnSaveDecisions.Size = New System.Drawing.Size(106, 22)
        Me.btnSaveDecisions.StyleController = Me.LayoutControl1
        Me.btnSaveDecisions.TabIndex = 11
        Me.btnSaveDecisions.Text = "Save (P&DF)"
        '
        'btnPrintDecision
        '
        Me.btnPrintDecision.Location = New System.Drawing.Point(18, 566)
        Me.btnPrintDecision.Name = "btnPrintDecision"
        Me.btnPrintDecision.Size = New System.Drawing.Size(94, 22)
        Me.btnPrintDecision.StyleController = Me.LayoutControl1
        Me.btnPrintDecision.TabIndex = 12
        Me.btnPrintDecision.Text = "&Print"
        '
        'PopupDetailsGrid
        '
        Me.PopupDetailsGrid.DataSource = Me.PopupDecisionsListBindingSource
        Me.PopupDetailsGrid.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.PopupDetailsGrid.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.PopupDetailsGrid.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.PopupDetailsGrid.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.PopupDetailsGrid.Location = New System.Drawing.Point(18, 39)
        Me.PopupDetailsGrid.MainView = Me.PopupLayoutView1
        Me.PopupDetailsGrid.Name = "PopupDetailsGrid"
        Me.PopupDetailsGrid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemButtonEdit1, Me.RepositoryItemHyperLinkEdit1, Me.RepositoryItemMemoEdit2, Me.RepositoryItemComboBox1, Me.RepositoryItemMemoExEdit1, Me.RepositoryItemGridLookUpEdit1, Me.RepositoryItemPopupContainerEdit1, Me.RepositoryItemRichTextEdit1, Me.RepositoryItemCheckEdit1, Me.RepositoryItemPopupContainerEdit2, Me.RepositoryItemMRUEdit1})
        Me.PopupDetailsGrid.Size = New System.Drawing.Size(538, 523)
        Me.PopupDetailsGrid.TabIndex = 5
        Me.PopupDetailsGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.PopupLayoutView1, Me.PopupCardView1})
        '
        'PopupLayoutView1
        '
        Me.PopupLayoutView1.Appearance.CardCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PopupLayoutView1.Appearance.CardCaption.Options.UseFont = True
        Me.PopupLayoutView1.Appearance.CardCaption.Options.UseTextOptions = True
        Me.PopupLayoutView1.Appearance.CardCaption.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PopupLayoutView1.Appearance.FieldCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PopupLayoutView1.Appearance.FieldCaption.Options.UseFont = True
        Me.PopupLayoutView1.CardCaptionFormat = "{2}"
        Me.PopupLayoutView1.CardMinSize = New System.Drawing.Size(509, 427)
        Me.PopupLayoutView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.LayoutViewColumn() {Me.BandedGridColumn1, Me.BandedGridColumn2, Me.BandedGridColumn3, Me.BandedGridColumn4, Me.BandedGridColumn5, Me.BandedGridColumn6, Me.BandedGridColumn7, Me.BandedGridColumn8, Me.BandedGridColumn9, Me.BandedGridColumn10, Me.BandedGridColumn11, Me.BandedGridColumn12, Me.BandedGridColumn13, Me.BandedGridColumn14, Me.BandedGridColumn15, Me.BandedGridColumn16, Me.BandedGridColumn17, Me.BandedGridColumn18, Me.LayoutViewColumn1, Me.colCompendiumDS, Me.LayoutViewColumn2})
        Me.PopupLayoutView1.FormatConditions.AddRange(New DevExpress.XtraGrid.StyleFormatCondition() {StyleFormatCondition1})
        Me.PopupLayoutView1.GridControl = Me.PopupDetailsGrid
        Me.PopupLayoutView1.HiddenItems.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.layoutViewField_colListKeywords1, Me.layoutViewField_colNaturalNumber1, Me.layoutViewField_colCompendiumDS1, Me.layoutViewField_colID_EntryType1, Me.layoutViewField_colLayoutViewColumn11, Me.layoutViewField_colLanguage1, Me.Item5, Me.layoutViewField_colMarkedForPrinting1, Me.layoutViewField_colListSH1})
        Me.PopupLayoutView1.Name = "PopupLayoutView1"
        Me.PopupLayoutView1.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.PopupLayoutView1.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.PopupLayoutView1.OptionsBehavior.AllowExpandCollapse = False
        Me.PopupLayoutView1.OptionsBehavior.AllowRuntimeCustomization = False
        Me.PopupLayoutView1.OptionsBehavior.ScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Auto
        Me.PopupLayoutView1.OptionsCustomization.AllowFilter = False
        Me.PopupLayoutView1.OptionsCustomization.AllowSort = False
        Me.PopupLayoutView1.OptionsCustomization.ShowGroupCardCaptions = False
        Me.PopupLayoutView1.OptionsCustomization.ShowGroupCardIndents = False
        Me.PopupLayoutView1.OptionsCustomization.ShowGroupCards = False
        Me.PopupLayoutView1.OptionsCustomization.ShowGroupFields = False
        Me.PopupLayoutView1.OptionsCustomization.ShowGroupHiddenItems = False
        Me.PopupLayoutView1.OptionsCustomization.ShowGroupLayout = False
        Me.PopupLayoutView1.OptionsCustomization.ShowGroupLayoutTreeView = False
        Me.PopupLayoutView1.OptionsCustomization.ShowGroupView = False
        Me.PopupLayoutView1.OptionsCustomization.ShowResetShrinkButtons = False
        Me.PopupLayoutView1.OptionsCustomization.ShowSaveLoadLayoutButtons = False
        Me.PopupLayoutView1.OptionsCustomization.UseAdvancedRuntimeCustomization = True
        Me.PopupLayoutView1.OptionsHeaderPanel.EnableCarouselModeButton = False
        Me.PopupLayoutView1.OptionsHeaderPanel.EnableColumnModeButton = False
        Me.PopupLayoutView1.OptionsHeaderPanel.EnableCustomizeButton = False
        Me.PopupLayoutView1.OptionsHeaderPanel.EnableMultiColumnModeButton = False
        Me.PopupLayoutView1.OptionsHeaderPanel.EnableMultiRowModeButton = False
        Me.PopupLayoutView1.OptionsHeaderPanel.EnableRowModeButton = False
        Me.PopupLayoutView1.OptionsHeaderPanel.EnableSingleModeButton = False
        Me.PopupLayoutView1.OptionsHeaderPanel.ShowCarouselModeButton = False
        Me.PopupLayoutView1.OptionsHeaderPanel.ShowColumnModeButton = False
        Me.PopupLayoutView1.OptionsHeaderPanel.ShowCustomizeButton = False
        Me.PopupLayoutView1.OptionsHeaderPanel.ShowMultiColumnModeButton = False
        Me.PopupLayoutView1.OptionsHeaderPanel.ShowMultiRowModeButton = False
        Me.PopupLayoutView1.OptionsHeaderPanel.ShowPanButton = False
        Me.PopupLayoutView1.OptionsHeaderPanel.ShowRowModeButton = False
        Me.PopupLayoutView1.OptionsHeaderPanel.ShowSingleModeButton = False
        Me.PopupLayoutView1.OptionsMultiRecordMode.StretchCardToViewHeight = True
        Me.PopupLayoutView1.OptionsView.AllowHotTrackFields = False
        Me.PopupLayoutView1.OptionsView.AnimationType = DevExpress.XtraGrid.Views.Base.GridAnimationType.AnimateAllContent
        Me.PopupLayoutView1.OptionsView.ShowCardExpandButton = False
        Me.PopupLayoutView1.OptionsView.ShowCardFieldBorders = True
        Me.PopupLayoutView1.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.PopupLayoutView1.OptionsView.ViewMode = DevExpress.XtraGrid.Views.Layout.LayoutViewMode.Carousel
        Me.PopupLayoutView1.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        Me.PopupLayoutView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.BandedGridColumn3, DevExpress.Data.ColumnSortOrder.Descending)})
        Me.PopupLayoutView1.TemplateCard = Me.LayoutViewCard1
        '
        'BandedGridColumn1
        '
        Me.BandedGridColumn1.Caption = "Full Text"
        Me.BandedGridColumn1.ColumnEdit = Me.RepositoryItemButtonEdit1
        Me.BandedGridColumn1.FieldName = "ID_CompendiumEntry"
        Me.BandedGridColumn1.LayoutViewField = Me.LayoutViewField2
        Me.BandedGridColumn1.Name = "BandedGridColumn1"
        Me.BandedGridColumn1.OptionsColumn.AllowShowHide = False
        Me.BandedGridColumn1.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn1.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.BandedGridColumn1.Width = 43
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.Appearance.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RepositoryItemButtonEdit1.Appearance.Options.UseFont = True
        Me.RepositoryItemButtonEdit1.AutoHeight = False
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "Open Full Text", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        Me.RepositoryItemButtonEdit1.ReadOnly = True
        Me.RepositoryItemButtonEdit1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'LayoutViewField2
        '
        Me.LayoutViewField2.EditorPreferredWidth = 114
        Me.LayoutViewField2.Location = New System.Drawing.Point(373, 56)
        Me.LayoutViewField2.Name = "LayoutViewField2"
        Me.LayoutViewField2.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.LayoutViewField2.Size = New System.Drawing.Size(124, 26)
        Me.LayoutViewField2.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.LayoutViewField2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutViewField2.TextToControlDistance = 0
        Me.LayoutViewField2.TextVisible = False
        '
        'BandedGridColumn2
        '
        Me.BandedGridColumn2.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.BandedGridColumn2.CustomizationCaption = "Language"
        Me.BandedGridColumn2.FieldName = "Language"
        Me.BandedGridColumn2.LayoutViewField = Me.layoutViewField_colLanguage1
        Me.BandedGridColumn2.Name = "BandedGridColumn2"
        Me.BandedGridColumn2.OptionsColumn.AllowShowHide = False
        Me.BandedGridColumn2.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn2.Width = 43
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.AllowFocused = False
        Me.RepositoryItemMemoEdit2.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemMemoEdit2.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RepositoryItemMemoEdit2.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.RepositoryItemMemoEdit2.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.RepositoryItemMemoEdit2.AppearanceReadOnly.Options.UseTextOptions = True
        Me.RepositoryItemMemoEdit2.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RepositoryItemMemoEdit2.AppearanceReadOnly.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.RepositoryItemMemoEdit2.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        Me.RepositoryItemMemoEdit2.ReadOnly = True
        Me.RepositoryItemMemoEdit2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        '
        'layoutViewField_colLanguage1
        '
        Me.layoutViewField_colLanguage1.EditorPreferredWidth = 20
        Me.layoutViewField_colLanguage1.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_colLanguage1.MaxSize = New System.Drawing.Size(0, 56)
        Me.layoutViewField_colLanguage1.MinSize = New System.Drawing.Size(488, 56)
        Me.layoutViewField_colLanguage1.Name = "layoutViewField_colLanguage1"
        Me.layoutViewField_colLanguage1.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.layoutViewField_colLanguage1.Size = New System.Drawing.Size(498, 388)
        Me.layoutViewField_colLanguage1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.layoutViewField_colLanguage1.TextSize = New System.Drawing.Size(119, 13)
        Me.layoutViewField_colLanguage1.TextToControlDistance = 5
        '
        'BandedGridColumn3
        '
        Me.BandedGridColumn3.ColumnEdit = Me.RepositoryItemPopupContainerEdit1
        Me.BandedGridColumn3.CustomizationCaption = "Year"
        Me.BandedGridColumn3.FieldName = "Year"
        Me.BandedGridColumn3.LayoutViewField = Me.layoutViewField_colYear1
        Me.BandedGridColumn3.Name = "BandedGridColumn3"
        Me.BandedGridColumn3.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn3.OptionsColumn.AllowShowHide = False
        Me.BandedGridColumn3.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn3.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.BandedGridColumn3.Width = 43
        '
        'RepositoryItemPopupContainerEdit1
        '
        Me.RepositoryItemPopupContainerEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Minus)})
        Me.RepositoryItemPopupContainerEdit1.Name = "RepositoryItemPopupContainerEdit1"
        Me.RepositoryItemPopupContainerEdit1.PopupControl = Me.PopupContainerControl1
        '
        'layoutViewField_colYear1
        '
        Me.layoutViewField_colYear1.EditorPreferredWidth = 38
        Me.layoutViewField_colYear1.Location = New System.Drawing.Point(0, 56)
        Me.layoutViewField_colYear1.Name = "layoutViewField_colYear1"
        Me.layoutViewField_colYear1.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.layoutViewField_colYear1.Size = New System.Drawing.Size(103, 26)
        Me.layoutViewField_colYear1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.layoutViewField_colYear1.TextSize = New System.Drawing.Size(50, 13)
        Me.layoutViewField_colYear1.TextToControlDistance = 5
        '
        'BandedGridColumn4
        '
        Me.BandedGridColumn4.FieldName = "EntryType"
        Me.BandedGridColumn4.LayoutViewField = Me.layoutViewField_colEntryType1
        Me.BandedGridColumn4.Name = "BandedGridColumn4"
        Me.BandedGridColumn4.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn4.OptionsColumn.AllowFocus = False
        Me.BandedGridColumn4.OptionsColumn.AllowShowHide = False
        Me.BandedGridColumn4.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn4.Width = 43
        '
        'layoutViewField_colEntryType1
        '
        Me.layoutViewField_colEntryType1.EditorPreferredWidth = 160
        Me.layoutViewField_colEntryType1.Location = New System.Drawing.Point(103, 56)
        Me.layoutViewField_colEntryType1.Name = "layoutViewField_colEntryType1"
        Me.layoutViewField_colEntryType1.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.layoutViewField_colEntryType1.Size = New System.Drawing.Size(270, 26)
        Me.layoutViewField_colEntryType1.TextSize = New System.Drawing.Size(95, 13)
        Me.layoutViewField_colEntryType1.TextToControlDistance = 5
        '
        'BandedGridColumn5
        '
        Me.BandedGridColumn5.AppearanceCell.BackColor = System.Drawing.Color.CornflowerBlue
        Me.BandedGridColumn5.AppearanceCell.BackColor2 = System.Drawing.Color.LightCyan
        Me.BandedGridColumn5.AppearanceCell.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BandedGridColumn5.AppearanceCell.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BandedGridColumn5.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.BandedGridColumn5.AppearanceCell.Options.UseBackColor = True
        Me.BandedGridColumn5.AppearanceCell.Options.UseFont = True
        Me.BandedGridColumn5.AppearanceCell.Options.UseForeColor = True
        Me.BandedGridColumn5.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn5.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BandedGridColumn5.AppearanceCell.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.BandedGridColumn5.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.BandedGridColumn5.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.BandedGridColumn5.CustomizationCaption = "Title"
        Me.BandedGridColumn5.FieldName = "Title"
        Me.BandedGridColumn5.LayoutViewField = Me.layoutViewField_colTitle1
        Me.BandedGridColumn5.Name = "BandedGridColumn5"
        Me.BandedGridColumn5.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn5.OptionsColumn.AllowFocus = False
        Me.BandedGridColumn5.OptionsColumn.AllowMove = False
        Me.BandedGridColumn5.OptionsColumn.AllowShowHide = False
        Me.BandedGridColumn5.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn5.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn5.UnboundExpression = "Text"
        Me.BandedGridColumn5.Width = 43
        '
        'layoutViewField_colTitle1
        '
        Me.layoutViewField_colTitle1.EditorPreferredWidth = 487
        Me.layoutViewField_colTitle1.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_colTitle1.MaxSize = New System.Drawing.Size(0, 56)
        Me.layoutViewField_colTitle1.MinSize = New System.Drawing.Size(488, 56)
        Me.layoutViewField_colTitle1.Name = "layoutViewField_colTitle1"
        Me.layoutViewField_colTitle1.OptionsToolTip.IconToolTip = "Click to open the Full Text for this Decision"
        Me.layoutViewField_colTitle1.OptionsToolTip.IconToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.layoutViewField_colTitle1.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.layoutViewField_colTitle1.Size = New System.Drawing.Size(497, 56)
        Me.layoutViewField_colTitle1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.layoutViewField_colTitle1.TextSize = New System.Drawing.Size(0, 0)
        Me.layoutViewField_colTitle1.TextToControlDistance = 0
        Me.layoutViewField_colTitle1.TextVisible = False
        '
        'BandedGridColumn6
        '
        Me.BandedGridColumn6.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.BandedGridColumn6.CustomizationCaption = "Natural Number"
        Me.BandedGridColumn6.FieldName = "NaturalNumber"
        Me.BandedGridColumn6.LayoutViewField = Me.layoutViewField_colNaturalNumber1
        Me.BandedGridColumn6.Name = "BandedGridColumn6"
        Me.BandedGridColumn6.OptionsColumn.AllowShowHide = False
        Me.BandedGridColumn6.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn6.Width = 43
        '
        'layoutViewField_colNaturalNumber1
        '
        Me.layoutViewField_colNaturalNumber1.EditorPreferredWidth = 20
        Me.layoutViewField_colNaturalNumber1.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_colNaturalNumber1.Name = "layoutViewField_colNaturalNumber1"
        Me.layoutViewField_colNaturalNumber1.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.layoutViewField_colNaturalNumber1.Size = New System.Drawing.Size(498, 388)
        Me.layoutViewField_colNaturalNumber1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.layoutViewField_colNaturalNumber1.TextSize = New System.Drawing.Size(79, 13)
        Me.layoutViewField_colNaturalNumber1.TextToControlDistance = 5
        '
        'BandedGridColumn7
        '
        Me.BandedGridColumn7.AppearanceCell.Options.UseTextOptions = True
        Me.BandedGridColumn7.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.BandedGridColumn7.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.BandedGridColumn7.FieldName = "Description"
        Me.BandedGridColumn7.LayoutViewField = Me.layoutViewField_colDescription1
        Me.BandedGridColumn7.Name = "BandedGridColumn7"
        Me.BandedGridColumn7.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn7.OptionsColumn.AllowShowHide = False
        Me.BandedGridColumn7.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn7.OptionsColumn.ShowCaption = False
        Me.BandedGridColumn7.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn7.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        Me.BandedGridColumn7.Width = 43
        '
        'layoutViewField_colDescription1
        '
        Me.layoutViewField_colDescription1.EditorPreferredWidth = 475
        Me.layoutViewField_colDescription1.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_colDescription1.Name = "layoutViewField_colDescription1"
        Me.layoutViewField_colDescription1.OptionsToolTip.IconToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.layoutViewField_colDescription1.OptionsToolTip.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.layoutViewField_colDescription1.OptionsToolTip.ToolTipTitle = "tttttytyutyu"
        Me.layoutViewField_colDescription1.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.layoutViewField_colDescription1.Size = New System.Drawing.Size(485, 44)
        Me.layoutViewField_colDescription1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.layoutViewField_colDescription1.TextSize = New System.Drawing.Size(0, 0)
        Me.layoutViewField_colDescription1.TextToControlDistance = 0
        Me.layoutViewField_colDescription1.TextVisible = False
        '
        'BandedGridColumn8
        '
        Me.BandedGridColumn8.Caption = "External Resources"
        Me.BandedGridColumn8.CustomizationCaption = "External Resources"
        Me.BandedGridColumn8.FieldName = "ListExternalResources"
        Me.BandedGridColumn8.LayoutViewField = Me.Item5
        Me.BandedGridColumn8.Name = "BandedGridColumn8"
        Me.BandedGridColumn8.OptionsColumn.AllowShowHide = False
        Me.BandedGridColumn8.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn8.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn8.Width = 43
        '
        'Item5
        '
        Me.Item5.EditorPreferredWidth = 166
        Me.Item5.Location = New System.Drawing.Point(0, 0)
        Me.Item5.MaxSize = New System.Drawing.Size(0, 56)
        Me.Item5.MinSize = New System.Drawing.Size(488, 56)
        Me.Item5.Name = "Item5"
        Me.Item5.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.Item5.Size = New System.Drawing.Size(498, 388)
        Me.Item5.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.Item5.TextSize = New System.Drawing.Size(112, 13)
        Me.Item5.TextToControlDistance = 5
        '
        'BandedGridColumn9
        '
        Me.BandedGridColumn9.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.BandedGridColumn9.CustomizationCaption = "List Keywords"
        Me.BandedGridColumn9.FieldName = "ListKeywords"
        Me.BandedGridColumn9.LayoutViewField = Me.layoutViewField_colListKeywords1
        Me.BandedGridColumn9.Name = "BandedGridColumn9"
        Me.BandedGridColumn9.OptionsColumn.AllowShowHide = False
        Me.BandedGridColumn9.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn9.Width = 43
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.Appearance.BackColor = System.Drawing.Color.CornflowerBlue
        Me.RepositoryItemCheckEdit1.Appearance.Options.UseBackColor = True
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Caption = "Mark for Printing"
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'layoutViewField_colListKeywords1
        '
        Me.layoutViewField_colListKeywords1.EditorPreferredWidth = 20
        Me.layoutViewField_colListKeywords1.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_colListKeywords1.Name = "layoutViewField_colListKeywords1"
        Me.layoutViewField_colListKeywords1.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.layoutViewField_colListKeywords1.Size = New System.Drawing.Size(498, 388)
        Me.layoutViewField_colListKeywords1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.layoutViewField_colListKeywords1.TextSize = New System.Drawing.Size(70, 13)
        Me.layoutViewField_colListKeywords1.TextToControlDistance = 5
        '
        'BandedGridColumn10
        '
        Me.BandedGridColumn10.Caption = "Stakeholders"
        Me.BandedGridColumn10.ColumnEdit = Me.RepositoryItemPopupContainerEdit1
        Me.BandedGridColumn10.FieldName = "ListSH"
        Me.BandedGridColumn10.LayoutViewField = Me.layoutViewField_colListSH1
        Me.BandedGridColumn10.Name = "BandedGridColumn10"
        Me.BandedGridColumn10.OptionsColumn.AllowShowHide = False
        Me.BandedGridColumn10.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn10.ShowButtonMode = DevExpress.XtraGrid.Views.Base.ShowButtonModeEnum.ShowAlways
        Me.BandedGridColumn10.Width = 43
        '
        'layoutViewField_colListSH1
        '
        Me.layoutViewField_colListSH1.EditorPreferredWidth = 20
        Me.layoutViewField_colListSH1.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_colListSH1.MaxSize = New System.Drawing.Size(399, 26)
        Me.layoutViewField_colListSH1.MinSize = New System.Drawing.Size(399, 26)
        Me.layoutViewField_colListSH1.Name = "layoutViewField_colListSH1"
        Me.layoutViewField_colListSH1.OptionsToolTip.IconToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.layoutViewField_colListSH1.OptionsToolTip.IconToolTipTitle = "uujuu"
        Me.layoutViewField_colListSH1.OptionsToolTip.ToolTip = "yyyy"
        Me.layoutViewField_colListSH1.OptionsToolTip.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.layoutViewField_colListSH1.OptionsToolTip.ToolTipTitle = "hhhh"
        Me.layoutViewField_colListSH1.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.layoutViewField_colListSH1.Size = New System.Drawing.Size(498, 388)
        Me.layoutViewField_colListSH1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.layoutViewField_colListSH1.TextSize = New System.Drawing.Size(95, 13)
        Me.layoutViewField_colListSH1.TextToControlDistance = 5
        '
        'BandedGridColumn11
        '
        Me.BandedGridColumn11.Caption = "Summary Scope"
        Me.BandedGridColumn11.ColumnEdit = Me.RepositoryItemPopupContainerEdit1
        Me.BandedGridColumn11.CustomizationCaption = "Summary Scope"
        Me.BandedGridColumn11.FieldName = "ListSummaryScope"
        Me.BandedGridColumn11.LayoutViewField = Me.layoutViewField_colListSummaryScope1
        Me.BandedGridColumn11.Name = "BandedGridColumn11"
        Me.BandedGridColumn11.OptionsColumn.AllowShowHide = False
        Me.BandedGridColumn11.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn11.Width = 92
        '
        'layoutViewField_colListSummaryScope1
        '
        Me.layoutViewField_colListSummaryScope1.EditorPreferredWidth = 387
        Me.layoutViewField_colListSummaryScope1.Location = New System.Drawing.Point(0, 82)
        Me.layoutViewField_colListSummaryScope1.Name = "layoutViewField_colListSummaryScope1"
        Me.layoutViewField_colListSummaryScope1.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.layoutViewField_colListSummaryScope1.Size = New System.Drawing.Size(497, 26)
        Me.layoutViewField_colListSummaryScope1.TextSize = New System.Drawing.Size(95, 13)
        Me.layoutViewField_colListSummaryScope1.TextToControlDistance = 5
        '
        'BandedGridColumn12
        '
        Me.BandedGridColumn12.Caption = "Species affected"
        Me.BandedGridColumn12.ColumnEdit = Me.RepositoryItemPopupContainerEdit1
        Me.BandedGridColumn12.FieldName = "ListSpecies"
        Me.BandedGridColumn12.LayoutViewField = Me.Item20
        Me.BandedGridColumn12.Name = "BandedGridColumn12"
        Me.BandedGridColumn12.OptionsColumn.AllowShowHide = False
        Me.BandedGridColumn12.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn12.Width = 132
        '
        'Item20
        '
        Me.Item20.EditorPreferredWidth = 355
        Me.Item20.Location = New System.Drawing.Point(0, 26)
        Me.Item20.Name = "Item20"
        Me.Item20.OptionsToolTip.IconToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.Item20.OptionsToolTip.ToolTip = "yyyyyyyy"
        Me.Item20.OptionsToolTip.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.Item20.OptionsToolTip.ToolTipTitle = "hhhh"
        Me.Item20.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.Item20.Size = New System.Drawing.Size(485, 26)
        Me.Item20.TextSize = New System.Drawing.Size(115, 13)
        Me.Item20.TextToControlDistance = 5
        '
        'BandedGridColumn13
        '
        Me.BandedGridColumn13.Caption = "Fishing Gears"
        Me.BandedGridColumn13.ColumnEdit = Me.RepositoryItemPopupContainerEdit1
        Me.BandedGridColumn13.FieldName = "ListFishingGears"
        Me.BandedGridColumn13.LayoutViewField = Me.Item26
        Me.BandedGridColumn13.Name = "BandedGridColumn13"
        Me.BandedGridColumn13.OptionsColumn.AllowShowHide = False
        Me.BandedGridColumn13.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn13.Width = 20
        '
        'Item26
        '
        Me.Item26.EditorPreferredWidth = 97
        Me.Item26.Location = New System.Drawing.Point(258, 52)
        Me.Item26.Name = "Item26"
        Me.Item26.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.Item26.Size = New System.Drawing.Size(227, 26)
        Me.Item26.TextSize = New System.Drawing.Size(115, 13)
        Me.Item26.TextToControlDistance = 5
        '
        'BandedGridColumn14
        '
        Me.BandedGridColumn14.Caption = "Vessel Size affected"
        Me.BandedGridColumn14.ColumnEdit = Me.RepositoryItemPopupContainerEdit1
        Me.BandedGridColumn14.CustomizationCaption = "Vessel Size affected"
        Me.BandedGridColumn14.FieldName = "VesselSize"
        Me.BandedGridColumn14.LayoutViewField = Me.Item23
        Me.BandedGridColumn14.Name = "BandedGridColumn14"
        Me.BandedGridColumn14.OptionsColumn.AllowShowHide = False
        Me.BandedGridColumn14.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn14.Width = 20
        '
        'Item23
        '
        Me.Item23.EditorPreferredWidth = 128
        Me.Item23.Location = New System.Drawing.Point(0, 52)
        Me.Item23.Name = "Item23"
        Me.Item23.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.Item23.Size = New System.Drawing.Size(258, 26)
        Me.Item23.TextSize = New System.Drawing.Size(115, 13)
        Me.Item23.TextToControlDistance = 5
        '
        'BandedGridColumn15
        '
        Me.BandedGridColumn15.CustomizationCaption = "ID_Entry Type"
        Me.BandedGridColumn15.FieldName = "ID_EntryType"
        Me.BandedGridColumn15.LayoutViewField = Me.layoutViewField_colID_EntryType1
        Me.BandedGridColumn15.Name = "BandedGridColumn15"
        Me.BandedGridColumn15.OptionsColumn.AllowShowHide = False
        Me.BandedGridColumn15.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn15.Width = 20
        '
        'layoutViewField_colID_EntryType1
        '
        Me.layoutViewField_colID_EntryType1.EditorPreferredWidth = 20
        Me.layoutViewField_colID_EntryType1.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_colID_EntryType1.MaxSize = New System.Drawing.Size(399, 26)
        Me.layoutViewField_colID_EntryType1.MinSize = New System.Drawing.Size(399, 26)
        Me.layoutViewField_colID_EntryType1.Name = "layoutViewField_colID_EntryType1"
        Me.layoutViewField_colID_EntryType1.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.layoutViewField_colID_EntryType1.Size = New System.Drawing.Size(498, 388)
        Me.layoutViewField_colID_EntryType1.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.layoutViewField_colID_EntryType1.TextSize = New System.Drawing.Size(0, 0)
        Me.layoutViewField_colID_EntryType1.TextToControlDistance = 0
        Me.layoutViewField_colID_EntryType1.TextVisible = False
        '
        'BandedGridColumn16
        '
        Me.BandedGridColumn16.Caption = "Related Decisions"
        Me.BandedGridColumn16.ColumnEdit = Me.RepositoryItemPopupContainerEdit2
        Me.BandedGridColumn16.FieldName = "ListID_Relateddecisions"
        Me.BandedGridColumn16.LayoutViewField = Me.Item18
        Me.BandedGridColumn16.Name = "BandedGridColumn16"
        Me.BandedGridColumn16.OptionsColumn.AllowShowHide = False
        Me.BandedGridColumn16.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn16.Width = 20
        '
        'RepositoryItemPopupContainerEdit2
        '
        ToolTipItem1.Text = "Please click to browse the full list."
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.RepositoryItemPopupContainerEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Minus, "", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, SuperToolTip1, True)})
        Me.RepositoryItemPopupContainerEdit2.Name = "RepositoryItemPopupContainerEdit2"
        Me.RepositoryItemPopupContainerEdit2.PopupControl = Me.PopupContainerControl2
        '
        'Item18
        '
        Me.Item18.EditorPreferredWidth = 367
        Me.Item18.Location = New System.Drawing.Point(0, 0)
        Me.Item18.Name = "Item18"
        Me.Item18.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.Item18.Size = New System.Drawing.Size(485, 26)
        Me.Item18.TextSize = New System.Drawing.Size(103, 13)
        Me.Item18.TextToControlDistance = 5
        '
        'BandedGridColumn17
        '
        Me.BandedGridColumn17.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.BandedGridColumn17.CustomizationCaption = "Notes"
        Me.BandedGridColumn17.FieldName = "Notes"
        Me.BandedGridColumn17.LayoutViewField = Me.Item17
        Me.BandedGridColumn17.Name = "BandedGridColumn17"
        Me.BandedGridColumn17.OptionsColumn.AllowShowHide = False
        Me.BandedGridColumn17.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn17.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn17.Width = 20
        '
        'Item17
        '
        Me.Item17.EditorPreferredWidth = 367
        Me.Item17.Location = New System.Drawing.Point(0, 26)
        Me.Item17.Name = "Item17"
        Me.Item17.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.Item17.Size = New System.Drawing.Size(485, 26)
        Me.Item17.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.CustomSize
        Me.Item17.TextSize = New System.Drawing.Size(103, 13)
        Me.Item17.TextToControlDistance = 5
        '
        'BandedGridColumn18
        '
        Me.BandedGridColumn18.Caption = "GSA affected"
        Me.BandedGridColumn18.ColumnEdit = Me.RepositoryItemPopupContainerEdit1
        Me.BandedGridColumn18.CustomizationCaption = "GSA Affected"
        Me.BandedGridColumn18.FieldName = "ListGSA_Affected"
        Me.BandedGridColumn18.LayoutViewField = Me.Item25
        Me.BandedGridColumn18.Name = "BandedGridColumn18"
        Me.BandedGridColumn18.OptionsColumn.AllowShowHide = False
        Me.BandedGridColumn18.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn18.Width = 34
        '
        'Item25
        '
        Me.Item25.EditorPreferredWidth = 355
        Me.Item25.Location = New System.Drawing.Point(0, 0)
        Me.Item25.Name = "Item25"
        Me.Item25.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.Item25.Size = New System.Drawing.Size(485, 26)
        Me.Item25.TextSize = New System.Drawing.Size(115, 13)
        Me.Item25.TextToControlDistance = 5
        '
        'LayoutViewColumn1
        '
        Me.LayoutViewColumn1.Caption = "LayoutViewColumn1"
        Me.LayoutViewColumn1.ColumnEdit = Me.RepositoryItemButtonEdit1
        Me.LayoutViewColumn1.CustomizationCaption = "LayoutViewColumn1"
        Me.LayoutViewColumn1.FieldName = "LayoutViewColumn1"
        Me.LayoutViewColumn1.LayoutViewField = Me.layoutViewField_colLayoutViewColumn11
        Me.LayoutViewColumn1.Name = "LayoutViewColumn1"
        Me.LayoutViewColumn1.OptionsFilter.AllowFilter = False
        Me.LayoutViewColumn1.UnboundExpression = "Text"
        Me.LayoutViewColumn1.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'layoutViewField_colLayoutViewColumn11
        '
        Me.layoutViewField_colLayoutViewColumn11.EditorPreferredWidth = 20
        Me.layoutViewField_colLayoutViewColumn11.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_colLayoutViewColumn11.Name = "layoutViewField_colLayoutViewColumn11"
        Me.layoutViewField_colLayoutViewColumn11.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.layoutViewField_colLayoutViewColumn11.Size = New System.Drawing.Size(498, 388)
        Me.layoutViewField_colLayoutViewColumn11.TextSize = New System.Drawing.Size(117, 13)
        Me.layoutViewField_colLayoutViewColumn11.TextToControlDistance = 5
        '
        'colCompendiumDS
        '
        Me.colCompendiumDS.CustomizationCaption = "Compendium DS"
        Me.colCompendiumDS.FieldName = "CompendiumDS"
        Me.colCompendiumDS.LayoutViewField = Me.layoutViewField_colCompendiumDS1
        Me.colCompendiumDS.Name = "colCompendiumDS"
        '
        'layoutViewField_colCompendiumDS1
        '
        Me.layoutViewField_colCompendiumDS1.EditorPreferredWidth = 20
        Me.layoutViewField_colCompendiumDS1.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_colCompendiumDS1.Name = "layoutViewField_colCompendiumDS1"
        Me.layoutViewField_colCompendiumDS1.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.layoutViewField_colCompendiumDS1.Size = New System.Drawing.Size(498, 388)
        Me.layoutViewField_colCompendiumDS1.TextSize = New System.Drawing.Size(119, 13)
        Me.layoutViewField_colCompendiumDS1.TextToControlDistance = 5
        '
        'LayoutViewColumn2
        '
        Me.LayoutViewColumn2.AppearanceCell.BackColor = System.Drawing.Color.CornflowerBlue
        Me.LayoutViewColumn2.AppearanceCell.BackColor2 = System.Drawing.Color.LightCyan
        Me.LayoutViewColumn2.AppearanceCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.LayoutViewColumn2.Caption = "Mark"
        Me.LayoutViewColumn2.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.LayoutViewColumn2.CustomizationCaption = "Mark"
        Me.LayoutViewColumn2.FieldName = "MarkedForPrinting"
        Me.LayoutViewColumn2.LayoutViewField = Me.layoutViewField_colMarkedForPrinting1
        Me.LayoutViewColumn2.Name = "LayoutViewColumn2"
        '
        'layoutViewField_colMarkedForPrinting1
        '
        Me.layoutViewField_colMarkedForPrinting1.EditorPreferredWidth = 20
        Me.layoutViewField_colMarkedForPrinting1.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_colMarkedForPrinting1.Name = "layoutViewField_colMarkedForPrinting1"
        Me.layoutViewField_colMarkedForPrinting1.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.layoutViewField_colMarkedForPrinting1.Size = New System.Drawing.Size(498, 388)
        Me.layoutViewField_colMarkedForPrinting1.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.layoutViewField_colMarkedForPrinting1.TextSize = New System.Drawing.Size(27, 13)
        Me.layoutViewField_colMarkedForPrinting1.TextToControlDistance = 5
        '
        'LayoutViewCard1
        '
        Me.LayoutViewCard1.AppearanceItemCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.LayoutViewCard1.AppearanceItemCaption.Options.UseFont = True
        Me.LayoutViewCard1.CustomizationFormText = "TemplateCard"
        Me.LayoutViewCard1.ExpandButtonLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.LayoutViewCard1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.layoutViewField_colYear1, Me.layoutViewField_colListSummaryScope1, Me.Group1, Me.Group2, Me.layoutViewField_colTitle1, Me.Group8, Me.layoutViewField_colEntryType1, Me.LayoutViewField2})
        Me.LayoutViewCard1.Name = "LayoutViewCard1"
        Me.LayoutViewCard1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutViewCard1.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.LayoutViewCard1.Text = "TemplateCard"
        '
        'Group1
        '
        Me.Group1.CustomizationFormText = "Additional Information"
        Me.Group1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.Item17, Me.Item18})
        Me.Group1.Location = New System.Drawing.Point(0, 294)
        Me.Group1.Name = "Group1"
        Me.Group1.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.Group1.Size = New System.Drawing.Size(497, 84)
        Me.Group1.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.Group1.Text = "Additional Information"
        '
        'Group2
        '
        Me.Group2.AppearanceGroup.BackColor = System.Drawing.Color.LightSkyBlue
        Me.Group2.AppearanceGroup.Options.UseBackColor = True
        Me.Group2.CustomizationFormText = "Context"
        Me.Group2.ExpandButtonLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.Group2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.Item20, Me.Item23, Me.Item25, Me.Item26})
        Me.Group2.Location = New System.Drawing.Point(0, 184)
        Me.Group2.Name = "Group2"
        Me.Group2.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.Group2.Size = New System.Drawing.Size(497, 110)
        Me.Group2.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.Group2.Text = "Context"
        '
        'Group8
        '
        Me.Group8.CustomizationFormText = "Group1"
        Me.Group8.ExpandButtonLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.Group8.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.layoutViewField_colDescription1})
        Me.Group8.Location = New System.Drawing.Point(0, 108)
        Me.Group8.Name = "Group8"
        Me.Group8.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.Group8.Size = New System.Drawing.Size(497, 76)
        Me.Group8.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.Group8.Text = "Description"
        '
        'RepositoryItemHyperLinkEdit1
        '
        Me.RepositoryItemHyperLinkEdit1.AllowFocused = False
        Me.RepositoryItemHyperLinkEdit1.Appearance.Options.UseTextOptions = True
        Me.RepositoryItemHyperLinkEdit1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RepositoryItemHyperLinkEdit1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.RepositoryItemHyperLinkEdit1.AppearanceDisabled.Options.UseTextOptions = True
        Me.RepositoryItemHyperLinkEdit1.AppearanceDisabled.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RepositoryItemHyperLinkEdit1.AppearanceDisabled.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.RepositoryItemHyperLinkEdit1.AppearanceFocused.Options.UseTextOptions = True
        Me.RepositoryItemHyperLinkEdit1.AppearanceFocused.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RepositoryItemHyperLinkEdit1.AppearanceFocused.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.RepositoryItemHyperLinkEdit1.AppearanceReadOnly.Options.UseTextOptions = True
        Me.RepositoryItemHyperLinkEdit1.AppearanceReadOnly.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RepositoryItemHyperLinkEdit1.AppearanceReadOnly.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.RepositoryItemHyperLinkEdit1.Name = "RepositoryItemHyperLinkEdit1"
        Me.RepositoryItemHyperLinkEdit1.ReadOnly = True
        Me.RepositoryItemHyperLinkEdit1.SingleClick = True
        Me.RepositoryItemHyperLinkEdit1.UseParentBackground = True
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        '
        'RepositoryItemMemoExEdit1
        '
        Me.RepositoryItemMemoExEdit1.AutoHeight = False
        Me.RepositoryItemMemoExEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMemoExEdit1.Name = "RepositoryItemMemoExEdit1"
        '
        'RepositoryItemGridLookUpEdit1
        '
        Me.RepositoryItemGridLookUpEdit1.AutoHeight = False
        Me.RepositoryItemGridLookUpEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemGridLookUpEdit1.Name = "RepositoryItemGridLookUpEdit1"
        Me.RepositoryItemGridLookUpEdit1.View = Me.GridView3
        '
        'GridView3
        '
        Me.GridView3.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'RepositoryItemRichTextEdit1
        '
        Me.RepositoryItemRichTextEdit1.Name = "RepositoryItemRichTextEdit1"
        Me.RepositoryItemRichTextEdit1.ShowCaretInReadOnly = False
        '
        'RepositoryItemMRUEdit1
        '
        Me.RepositoryItemMRUEdit1.AutoHeight = False
        Me.RepositoryItemMRUEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemMRUEdit1.Name = "RepositoryItemMRUEdit1"
        '
        'PopupCardView1
        '
        Me.PopupCardView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID_CompendiumEntry, Me.colLanguage, Me.colYear, Me.colEntryType, Me.colTitle, Me.colNaturalNumber, Me.colDescription, Me.colExternalResources, Me.colKeywords, Me.colSH, Me.colSummaryScope, Me.colSpecies, Me.colFishingGears, Me.colVesselSize, Me.colID_EntryType, Me.colID_Relateddecisions, Me.colNotes, Me.colGSA_Affected})
        Me.PopupCardView1.FocusedCardTopFieldIndex = 0
        Me.PopupCardView1.GridControl = Me.PopupDetailsGrid
        Me.PopupCardView1.Name = "PopupCardView1"
        Me.PopupCardView1.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.PopupCardView1.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.PopupCardView1.OptionsBehavior.Editable = False
        Me.PopupCardView1.OptionsView.AnimationType = DevExpress.XtraGrid.Views.Base.GridAnimationType.AnimateAllContent
        Me.PopupCardView1.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Auto
        '
        'colID_CompendiumEntry
        '
        Me.colID_CompendiumEntry.FieldName = "ID_CompendiumEntry"
        Me.colID_CompendiumEntry.Name = "colID_CompendiumEntry"
        Me.colID_CompendiumEntry.Visible = True
        Me.colID_CompendiumEntry.VisibleIndex = 0
        Me.colID_CompendiumEntry.Width = 43
        '
        'colLanguage
        '
        Me.colLanguage.FieldName = "Language"
        Me.colLanguage.Name = "colLanguage"
        Me.colLanguage.Visible = True
        Me.colLanguage.VisibleIndex = 1
        Me.colLanguage.Width = 43
        '
        'colYear
        '
        Me.colYear.FieldName = "Year"
        Me.colYear.Name = "colYear"
        Me.colYear.Visible = True
        Me.colYear.VisibleIndex = 2
        Me.colYear.Width = 43
        '
        'colEntryType
        '
        Me.colEntryType.FieldName = "EntryType"
        Me.colEntryType.Name = "colEntryType"
        Me.colEntryType.Visible = True
        Me.colEntryType.VisibleIndex = 3
        Me.colEntryType.Width = 43
        '
        'colTitle
        '
        Me.colTitle.FieldName = "Title"
        Me.colTitle.Name = "colTitle"
        Me.colTitle.Visible = True
        Me.colTitle.VisibleIndex = 4
        Me.colTitle.Width = 43
        '
        'colNaturalNumber
        '
        Me.colNaturalNumber.FieldName = "NaturalNumber"
        Me.colNaturalNumber.Name = "colNaturalNumber"
        Me.colNaturalNumber.Visible = True
        Me.colNaturalNumber.VisibleIndex = 5
        Me.colNaturalNumber.Width = 43
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 6
        Me.colDescription.Width = 43
        '
        'colExternalResources
        '
        Me.colExternalResources.FieldName = "ExternalResources"
        Me.colExternalResources.Name = "colExternalResources"
        Me.colExternalResources.Visible = True
        Me.colExternalResources.VisibleIndex = 7
        Me.colExternalResources.Width = 43
        '
        'colKeywords
        '
        Me.colKeywords.FieldName = "Keywords"
        Me.colKeywords.Name = "colKeywords"
        Me.colKeywords.Visible = True
        Me.colKeywords.VisibleIndex = 8
        Me.colKeywords.Width = 43
        '
        'colSH
        '
        Me.colSH.FieldName = "SH"
        Me.colSH.Name = "colSH"
        Me.colSH.Visible = True
        Me.colSH.VisibleIndex = 9
        Me.colSH.Width = 43
        '
        'colSummaryScope
        '
        Me.colSummaryScope.FieldName = "SummaryScope"
        Me.colSummaryScope.Name = "colSummaryScope"
        Me.colSummaryScope.Visible = True
        Me.colSummaryScope.VisibleIndex = 10
        Me.colSummaryScope.Width = 92
        '
        'colSpecies
        '
        Me.colSpecies.FieldName = "Species"
        Me.colSpecies.Name = "colSpecies"
        Me.colSpecies.Visible = True
        Me.colSpecies.VisibleIndex = 11
        Me.colSpecies.Width = 132
        '
        'colFishingGears
        '
        Me.colFishingGears.FieldName = "FishingGears"
        Me.colFishingGears.Name = "colFishingGears"
        Me.colFishingGears.Visible = True
        Me.colFishingGears.VisibleIndex = 12
        Me.colFishingGears.Width = 20
        '
        'colVesselSize
        '
        Me.colVesselSize.FieldName = "VesselSize"
        Me.colVesselSize.Name = "colVesselSize"
        Me.colVesselSize.Visible = True
        Me.colVesselSize.VisibleIndex = 13
        Me.colVesselSize.Width = 20
        '
        'colID_EntryType
        '
        Me.colID_EntryType.FieldName = "ID_EntryType"
        Me.colID_EntryType.Name = "colID_EntryType"
        Me.colID_EntryType.Visible = True
        Me.colID_EntryType.VisibleIndex = 14
        Me.colID_EntryType.Width = 20
        '
        'colID_Relateddecisions
        '
        Me.colID_Relateddecisions.FieldName = "ID_Relateddecisions"
        Me.colID_Relateddecisions.Name = "colID_Relateddecisions"
        Me.colID_Relateddecisions.Visible = True
        Me.colID_Relateddecisions.VisibleIndex = 15
        Me.colID_Relateddecisions.Width = 20
        '
        'colNotes
        '
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.Name = "colNotes"
        Me.colNotes.Visible = True
        Me.colNotes.VisibleIndex = 16
        Me.colNotes.Width = 20
        '
        'colGSA_Affected
        '
        Me.colGSA_Affected.FieldName = "GSA_Affected"
        Me.colGSA_Affected.Name = "colGSA_Affected"
        Me.colGSA_Affected.Visible = True
        Me.colGSA_Affected.VisibleIndex = 17
        Me.colGSA_Affected.Width = 34
        '
        'PopupGridControl3
        '
        Me.PopupGridControl3.BackgroundImage = Global.ELVONIA.Compendium.My.Resources.Resources.DeadlinesBG
        Me.PopupGridControl3.DataSource = Me.DeadlinesBindingSource
        Me.PopupGridControl3.Location = New System.Drawing.Point(18, 39)
        Me.PopupGridControl3.LookAndFeel.SkinName = "Glass Oceans"
        Me.PopupGridControl3.MainView = Me.PopupLayoutView2
        Me.PopupGridControl3.Name = "PopupGridControl3"
        Me.PopupGridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit3, Me.RepositoryItemCheckEdit2})
        Me.PopupGridControl3.Size = New System.Drawing.Size(538, 549)
        Me.PopupGridControl3.TabIndex = 8
        Me.PopupGridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.PopupLayoutView2})
        '
        'PopupLayoutView2
        '
        Me.PopupLayoutView2.ActiveFilterEnabled = False
        Me.PopupLayoutView2.Appearance.CardCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PopupLayoutView2.Appearance.CardCaption.Options.UseFont = True
        Me.PopupLayoutView2.Appearance.FieldCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.PopupLayoutView2.Appearance.FieldCaption.Options.UseFont = True
        Me.PopupLayoutView2.Appearance.FieldValue.Options.UseTextOptions = True
        Me.PopupLayoutView2.Appearance.FieldValue.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PopupLayoutView2.Appearance.ViewBackground.Image = Global.ELVONIA.Compendium.My.Resources.Resources.DeadlinesBG
        Me.PopupLayoutView2.Appearance.ViewBackground.Options.UseImage = True
        Me.PopupLayoutView2.AppearancePrint.FieldValue.Options.UseTextOptions = True
        Me.PopupLayoutView2.AppearancePrint.FieldValue.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.PopupLayoutView2.CardCaptionFormat = "[{3}] - Deadline {0}  of  {1} "
        Me.PopupLayoutView2.CardMinSize = New System.Drawing.Size(383, 200)
        Me.PopupLayoutView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.LayoutViewColumn() {Me.colLanguage1, Me.colID_CompendiumEntry2, Me.colID_Deadline, Me.colFrom, Me.colTo, Me.colBy, Me.colBefore, Me.colD_Year, Me.colD_Month, Me.colD_Day, Me.colBeforeSession, Me.colUntil, Me.colAfter, Me.colPrompt_Notification, Me.colInformations, Me.colFormFields, Me.colExternalResources1})
        Me.PopupLayoutView2.GridControl = Me.PopupGridControl3
        Me.PopupLayoutView2.HiddenItems.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.layoutViewField_colLanguage2, Me.layoutViewField_colID_Deadline1, Me.layoutViewField_colID_CompendiumEntry1, Me.LayoutViewField1})
        Me.PopupLayoutView2.Name = "PopupLayoutView2"
        Me.PopupLayoutView2.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.PopupLayoutView2.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.PopupLayoutView2.OptionsBehavior.AllowExpandCollapse = False
        Me.PopupLayoutView2.OptionsBehavior.Editable = False
        Me.PopupLayoutView2.OptionsCustomization.AllowFilter = False
        Me.PopupLayoutView2.OptionsCustomization.AllowSort = False
        Me.PopupLayoutView2.OptionsCustomization.ShowResetShrinkButtons = False
        Me.PopupLayoutView2.OptionsCustomization.ShowSaveLoadLayoutButtons = False
        Me.PopupLayoutView2.OptionsView.AllowHotTrackFields = False
        Me.PopupLayoutView2.OptionsView.AnimationType = DevExpress.XtraGrid.Views.Base.GridAnimationType.AnimateAllContent
        Me.PopupLayoutView2.OptionsView.ShowCardExpandButton = False
        Me.PopupLayoutView2.OptionsView.ShowCardFieldBorders = True
        Me.PopupLayoutView2.OptionsView.ShowFieldHints = False
        Me.PopupLayoutView2.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.PopupLayoutView2.OptionsView.ShowHeaderPanel = False
        Me.PopupLayoutView2.OptionsView.ViewMode = DevExpress.XtraGrid.Views.Layout.LayoutViewMode.MultiRow
        Me.PopupLayoutView2.TemplateCard = Me.LayoutViewCard2
        '
        'colLanguage1
        '
        Me.colLanguage1.CustomizationCaption = "Language"
        Me.colLanguage1.FieldName = "Language"
        Me.colLanguage1.LayoutViewField = Me.layoutViewField_colLanguage2
        Me.colLanguage1.Name = "colLanguage1"
        Me.colLanguage1.OptionsColumn.AllowMove = False
        Me.colLanguage1.OptionsColumn.AllowShowHide = False
        Me.colLanguage1.OptionsColumn.ShowInCustomizationForm = False
        '
        'layoutViewField_colLanguage2
        '
        Me.layoutViewField_colLanguage2.EditorPreferredWidth = 20
        Me.layoutViewField_colLanguage2.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_colLanguage2.Name = "layoutViewField_colLanguage2"
        Me.layoutViewField_colLanguage2.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.layoutViewField_colLanguage2.Size = New System.Drawing.Size(412, 406)
        Me.layoutViewField_colLanguage2.TextSize = New System.Drawing.Size(111, 13)
        Me.layoutViewField_colLanguage2.TextToControlDistance = 5
        '
        'colID_CompendiumEntry2
        '
        Me.colID_CompendiumEntry2.CustomizationCaption = "ID_Compendium Entry"
        Me.colID_CompendiumEntry2.FieldName = "ID_CompendiumEntry"
        Me.colID_CompendiumEntry2.LayoutViewField = Me.layoutViewField_colID_CompendiumEntry1
        Me.colID_CompendiumEntry2.Name = "colID_CompendiumEntry2"
        '
        'layoutViewField_colID_CompendiumEntry1
        '
        Me.layoutViewField_colID_CompendiumEntry1.EditorPreferredWidth = 20
        Me.layoutViewField_colID_CompendiumEntry1.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_colID_CompendiumEntry1.Name = "layoutViewField_colID_CompendiumEntry1"
        Me.layoutViewField_colID_CompendiumEntry1.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.layoutViewField_colID_CompendiumEntry1.Size = New System.Drawing.Size(412, 406)
        Me.layoutViewField_colID_CompendiumEntry1.TextSize = New System.Drawing.Size(111, 13)
        Me.layoutViewField_colID_CompendiumEntry1.TextToControlDistance = 5
        '
        'colID_Deadline
        '
        Me.colID_Deadline.CustomizationCaption = "ID_Deadline"
        Me.colID_Deadline.FieldName = "ID_Deadline"
        Me.colID_Deadline.LayoutViewField = Me.layoutViewField_colID_Deadline1
        Me.colID_Deadline.Name = "colID_Deadline"
        '
        'layoutViewField_colID_Deadline1
        '
        Me.layoutViewField_colID_Deadline1.EditorPreferredWidth = 20
        Me.layoutViewField_colID_Deadline1.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_colID_Deadline1.Name = "layoutViewField_colID_Deadline1"
        Me.layoutViewField_colID_Deadline1.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.layoutViewField_colID_Deadline1.Size = New System.Drawing.Size(412, 406)
        Me.layoutViewField_colID_Deadline1.TextSize = New System.Drawing.Size(111, 13)
        Me.layoutViewField_colID_Deadline1.TextToControlDistance = 5
        '
        'colFrom
        '
        Me.colFrom.FieldName = "From"
        Me.colFrom.LayoutViewField = Me.Item36
        Me.colFrom.Name = "colFrom"
        '
        'Item36
        '
        Me.Item36.EditorPreferredWidth = 258
        Me.Item36.Location = New System.Drawing.Point(0, 0)
        Me.Item36.Name = "Item36"
        Me.Item36.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.Item36.Size = New System.Drawing.Size(412, 26)
        Me.Item36.TextSize = New System.Drawing.Size(139, 13)
        Me.Item36.TextToControlDistance = 5
        '
        'colTo
        '
        Me.colTo.FieldName = "To"
        Me.colTo.LayoutViewField = Me.Item37
        Me.colTo.Name = "colTo"
        '
        'Item37
        '
        Me.Item37.EditorPreferredWidth = 258
        Me.Item37.Location = New System.Drawing.Point(0, 26)
        Me.Item37.Name = "Item37"
        Me.Item37.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.Item37.Size = New System.Drawing.Size(412, 26)
        Me.Item37.TextSize = New System.Drawing.Size(139, 13)
        Me.Item37.TextToControlDistance = 5
        '
        'colBy
        '
        Me.colBy.FieldName = "By"
        Me.colBy.LayoutViewField = Me.Item38
        Me.colBy.Name = "colBy"
        '
        'Item38
        '
        Me.Item38.EditorPreferredWidth = 258
        Me.Item38.Location = New System.Drawing.Point(0, 168)
        Me.Item38.Name = "Item38"
        Me.Item38.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.Item38.Size = New System.Drawing.Size(412, 26)
        Me.Item38.TextSize = New System.Drawing.Size(139, 13)
        Me.Item38.TextToControlDistance = 5
        '
        'colBefore
        '
        Me.colBefore.FieldName = "Before"
        Me.colBefore.LayoutViewField = Me.Item39
        Me.colBefore.Name = "colBefore"
        '
        'Item39
        '
        Me.Item39.EditorPreferredWidth = 258
        Me.Item39.Location = New System.Drawing.Point(0, 194)
        Me.Item39.Name = "Item39"
        Me.Item39.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.Item39.Size = New System.Drawing.Size(412, 26)
        Me.Item39.TextSize = New System.Drawing.Size(139, 13)
        Me.Item39.TextToControlDistance = 5
        '
        'colD_Year
        '
        Me.colD_Year.Caption = "Year"
        Me.colD_Year.FieldName = "D_Year"
        Me.colD_Year.LayoutViewField = Me.Item40
        Me.colD_Year.Name = "colD_Year"
        '
        'Item40
        '
        Me.Item40.EditorPreferredWidth = 258
        Me.Item40.Location = New System.Drawing.Point(0, 220)
        Me.Item40.Name = "Item40"
        Me.Item40.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.Item40.Size = New System.Drawing.Size(412, 26)
        Me.Item40.TextSize = New System.Drawing.Size(139, 13)
        Me.Item40.TextToControlDistance = 5
        '
        'colD_Month
        '
        Me.colD_Month.Caption = "Month"
        Me.colD_Month.FieldName = "D_Month"
        Me.colD_Month.LayoutViewField = Me.Item41
        Me.colD_Month.Name = "colD_Month"
        '
        'Item41
        '
        Me.Item41.EditorPreferredWidth = 258
        Me.Item41.Location = New System.Drawing.Point(0, 246)
        Me.Item41.Name = "Item41"
        Me.Item41.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.Item41.Size = New System.Drawing.Size(412, 26)
        Me.Item41.TextSize = New System.Drawing.Size(139, 13)
        Me.Item41.TextToControlDistance = 5
        '
        'colD_Day
        '
        Me.colD_Day.Caption = "Day"
        Me.colD_Day.FieldName = "D_Day"
        Me.colD_Day.LayoutViewField = Me.Item42
        Me.colD_Day.Name = "colD_Day"
        '
        'Item42
        '
        Me.Item42.EditorPreferredWidth = 258
        Me.Item42.Location = New System.Drawing.Point(0, 272)
        Me.Item42.Name = "Item42"
        Me.Item42.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.Item42.Size = New System.Drawing.Size(412, 26)
        Me.Item42.TextSize = New System.Drawing.Size(139, 13)
        Me.Item42.TextToControlDistance = 5
        '
        'colBeforeSession
        '
        Me.colBeforeSession.FieldName = "BeforeSession"
        Me.colBeforeSession.LayoutViewField = Me.Item43
        Me.colBeforeSession.Name = "colBeforeSession"
        '
        'Item43
        '
        Me.Item43.EditorPreferredWidth = 258
        Me.Item43.Location = New System.Drawing.Point(0, 298)
        Me.Item43.Name = "Item43"
        Me.Item43.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.Item43.Size = New System.Drawing.Size(412, 26)
        Me.Item43.TextSize = New System.Drawing.Size(139, 13)
        Me.Item43.TextToControlDistance = 5
        '
        'colUntil
        '
        Me.colUntil.FieldName = "Until"
        Me.colUntil.LayoutViewField = Me.Item44
        Me.colUntil.Name = "colUntil"
        '
        'Item44
        '
        Me.Item44.EditorPreferredWidth = 258
        Me.Item44.Location = New System.Drawing.Point(0, 324)
        Me.Item44.Name = "Item44"
        Me.Item44.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.Item44.Size = New System.Drawing.Size(412, 26)
        Me.Item44.TextSize = New System.Drawing.Size(139, 13)
        Me.Item44.TextToControlDistance = 5
        '
        'colAfter
        '
        Me.colAfter.FieldName = "After"
        Me.colAfter.LayoutViewField = Me.Item45
        Me.colAfter.Name = "colAfter"
        '
        'Item45
        '
        Me.Item45.EditorPreferredWidth = 258
        Me.Item45.Location = New System.Drawing.Point(0, 350)
        Me.Item45.Name = "Item45"
        Me.Item45.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.Item45.Size = New System.Drawing.Size(412, 26)
        Me.Item45.TextSize = New System.Drawing.Size(139, 13)
        Me.Item45.TextToControlDistance = 5
        '
        'colPrompt_Notification
        '
        Me.colPrompt_Notification.Caption = "Requires prompt notification"
        Me.colPrompt_Notification.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.colPrompt_Notification.FieldName = "Prompt_Notification"
        Me.colPrompt_Notification.LayoutViewField = Me.Item46
        Me.colPrompt_Notification.Name = "colPrompt_Notification"
        Me.colPrompt_Notification.OptionsColumn.ReadOnly = True
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Caption = ""
        Me.RepositoryItemCheckEdit2.GlyphAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        '
        'Item46
        '
        Me.Item46.EditorPreferredWidth = 258
        Me.Item46.Location = New System.Drawing.Point(0, 376)
        Me.Item46.Name = "Item46"
        Me.Item46.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.Item46.Size = New System.Drawing.Size(412, 26)
        Me.Item46.TextSize = New System.Drawing.Size(139, 13)
        Me.Item46.TextToControlDistance = 5
        '
        'colInformations
        '
        Me.colInformations.AppearanceCell.Options.UseTextOptions = True
        Me.colInformations.AppearanceCell.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.colInformations.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.colInformations.FieldName = "Informations"
        Me.colInformations.LayoutViewField = Me.Item47
        Me.colInformations.Name = "colInformations"
        Me.colInformations.OptionsColumn.ReadOnly = True
        '
        'RepositoryItemMemoEdit3
        '
        Me.RepositoryItemMemoEdit3.Name = "RepositoryItemMemoEdit3"
        '
        'Item47
        '
        Me.Item47.EditorPreferredWidth = 390
        Me.Item47.Location = New System.Drawing.Point(0, 0)
        Me.Item47.Name = "Item47"
        Me.Item47.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.Item47.Size = New System.Drawing.Size(400, 28)
        Me.Item47.TextSize = New System.Drawing.Size(0, 0)
        Me.Item47.TextToControlDistance = 0
        Me.Item47.TextVisible = False
        '
        'colFormFields
        '
        Me.colFormFields.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.colFormFields.FieldName = "FormFields"
        Me.colFormFields.LayoutViewField = Me.Item48
        Me.colFormFields.Name = "colFormFields"
        '
        'Item48
        '
        Me.Item48.EditorPreferredWidth = 390
        Me.Item48.Location = New System.Drawing.Point(0, 0)
        Me.Item48.Name = "Item48"
        Me.Item48.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.Item48.Size = New System.Drawing.Size(400, 28)
        Me.Item48.TextSize = New System.Drawing.Size(0, 0)
        Me.Item48.TextToControlDistance = 0
        Me.Item48.TextVisible = False
        '
        'colExternalResources1
        '
        Me.colExternalResources1.CustomizationCaption = "External Resources"
        Me.colExternalResources1.FieldName = "ExternalResources"
        Me.colExternalResources1.LayoutViewField = Me.LayoutViewField1
        Me.colExternalResources1.Name = "colExternalResources1"
        '
        'LayoutViewField1
        '
        Me.LayoutViewField1.EditorPreferredWidth = 20
        Me.LayoutViewField1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutViewField1.Name = "LayoutViewField1"
        Me.LayoutViewField1.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.LayoutViewField1.Size = New System.Drawing.Size(412, 406)
        Me.LayoutViewField1.TextSize = New System.Drawing.Size(98, 13)
        Me.LayoutViewField1.TextToControlDistance = 5
        '
        'LayoutViewCard2
        '
        Me.LayoutViewCard2.AllowHide = False
        Me.LayoutViewCard2.CustomizationFormText = "TemplateCard"
        Me.LayoutViewCard2.ExpandButtonLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.LayoutViewCard2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.Item36, Me.Item37, Me.Item38, Me.Item39, Me.Item40, Me.Item41, Me.Item42, Me.Item43, Me.Item44, Me.Item45, Me.Item46, Me.item1, Me.item2})
        Me.LayoutViewCard2.Name = "LayoutViewCard2"
        Me.LayoutViewCard2.OptionsItemText.TextToControlDistance = 5
        Me.LayoutViewCard2.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.LayoutViewCard2.Text = "TemplateCard"
        '
        'item1
        '
        Me.item1.CustomizationFormText = "Group1"
        Me.item1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.Item47})
        Me.item1.Location = New System.Drawing.Point(0, 52)
        Me.item1.Name = "item1"
        Me.item1.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.item1.Size = New System.Drawing.Size(412, 58)
        Me.item1.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.item1.Text = "Deadline Information"
        '
        'item2
        '
        Me.item2.CustomizationFormText = "Fields information"
        Me.item2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.Item48})
        Me.item2.Location = New System.Drawing.Point(0, 110)
        Me.item2.Name = "item2"
        Me.item2.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.item2.Size = New System.Drawing.Size(412, 58)
        Me.item2.Spacing = New DevExpress.XtraLayout.Utils.Padding(0, 0, 0, 0)
        Me.item2.Text = "Fields information"
        '
        'TabbedControlGroup3
        '
        Me.TabbedControlGroup3.CustomizationFormText = "TabbedControlGroup2"
        Me.TabbedControlGroup3.Location = New System.Drawing.Point(254, 0)
        Me.TabbedControlGroup3.Name = "TabbedControlGroup2"
        Me.TabbedControlGroup3.SelectedTabPage = Nothing
        Me.TabbedControlGroup3.SelectedTabPageIndex = -1
        Me.TabbedControlGroup3.Size = New System.Drawing.Size(738, 56)
        Me.TabbedControlGroup3.Text = "TabbedControlGroup2"
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.CustomizationFormText = "LayoutControlItem13"
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 451)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(294, 26)
        Me.LayoutControlItem13.Text = "LayoutControlItem13"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextToControlDistance = 0
        Me.LayoutControlItem13.TextVisible = False
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.PopupTabbedControlGroup2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Padding = New DevExpress.XtraLayout.Utils.Padding(5, 5, 5, 5)
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(574, 598)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'PopupTabbedControlGroup2
        '
        Me.PopupTabbedControlGroup2.CustomizationFormText = "TabbedControlGroup1"
        Me.PopupTabbedControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.PopupTabbedControlGroup2.Name = "PopupTabbedControlGroup2"
        Me.PopupTabbedControlGroup2.Padding = New DevExpress.XtraLayout.Utils.Padding(8, 8, 8, 0)
        Me.PopupTabbedControlGroup2.SelectedTabPage = Me.LayoutControlGroup2
        Me.PopupTabbedControlGroup2.SelectedTabPageIndex = 0
        Me.PopupTabbedControlGroup2.Size = New System.Drawing.Size(564, 588)
        Me.PopupTabbedControlGroup2.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2, Me.LayoutControlGroup3})
        Me.PopupTabbedControlGroup2.Text = "PopupTabbedControlGroup2"
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "LayoutControlGroup3"
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.EmptySpaceItem7, Me.LayoutControlItem14, Me.LayoutControlItem15})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "lgRegulationDetails"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(542, 553)
        Me.LayoutControlGroup2.Text = "Decision Details"
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.PopupDetailsGrid
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.MinSize = New System.Drawing.Size(104, 24)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(542, 527)
        Me.LayoutControlItem2.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.CustomizationFormText = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(98, 527)
        Me.EmptySpaceItem7.MinSize = New System.Drawing.Size(104, 24)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(334, 26)
        Me.EmptySpaceItem7.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.EmptySpaceItem7.Text = "EmptySpaceItem7"
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.btnSaveDecisions
        Me.LayoutControlItem14.CustomizationFormText = "LayoutControlItem14"
        Me.LayoutControlItem14.Location = New System.Drawing.Point(432, 527)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(110, 26)
        Me.LayoutControlItem14.Text = "LayoutControlItem14"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextToControlDistance = 0
        Me.LayoutControlItem14.TextVisible = False
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.btnPrintDecision
        Me.LayoutControlItem15.CustomizationFormText = "LayoutControlItem15"
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 527)
        Me.LayoutControlItem15.MinSize = New System.Drawing.Size(83, 26)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(98, 26)
        Me.LayoutControlItem15.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.LayoutControlItem15.Text = "LayoutControlItem15"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextToControlDistance = 0
        Me.LayoutControlItem15.TextVisible = False
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "LayoutControlGroup4"
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "lgRegulationDeadlines"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(542, 553)
        Me.LayoutControlGroup3.Text = "Related Deadlines"
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.PopupGridControl3
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(542, 553)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'layoutViewField_BandedGridColumn12
        '
        Me.layoutViewField_BandedGridColumn12.EditorPreferredWidth = 309
        Me.layoutViewField_BandedGridColumn12.Location = New System.Drawing.Point(0, 0)
        Me.layoutViewField_BandedGridColumn12.Name = "layoutViewField_BandedGridColumn12"
        Me.layoutViewField_BandedGridColumn12.Size = New System.Drawing.Size(498, 403)
        Me.layoutViewField_BandedGridColumn12.TextSize = New System.Drawing.Size(95, 13)
        Me.layoutViewField_BandedGridColumn12.TextToControlDistance = 5
        '
        'layoutViewField_BandedGridColumn13
        '
        Me.layoutViewField_BandedGridColumn13.EditorPreferredWidth = 309
        Me.layoutViewField_BandedGridColumn13.Location = New System.Drawing.Point(0, 403)
        Me.layoutViewField_BandedGridColumn13.Name = "layoutViewField_BandedGridColumn13"
        Me.layoutViewField_BandedGridColumn13.Size = New System.Drawing.Size(498, 25)
        Me.layoutViewField_BandedGridColumn13.TextSize = New System.Drawing.Size(95, 13)
        Me.layoutViewField_BandedGridColumn13.TextToControlDistance = 5
        '
        'layoutViewField_BandedGridColumn14
        '
        Me.layoutViewField_BandedGridColumn14.EditorPreferredWidth = 309
        Me.layoutViewField_BandedGridColumn14.Location = New System.Drawing.Point(0, 428)
        Me.layoutViewField_BandedGridColumn14.Name = "layoutViewField_BandedGridColumn14"
        Me.layoutViewField_BandedGridColumn14.Size = New System.Drawing.Size(498, 25)
        Me.layoutViewField_BandedGridColumn14.TextSize = New System.Drawing.Size(95, 13)
        Me.layoutViewField_BandedGridColumn14.TextToControlDistance = 5
        '
        'layoutViewField_BandedGridColumn16
        '
        Me.layoutViewField_BandedGridColumn16.EditorPreferredWidth = 309
        Me.layoutViewField_BandedGridColumn16.Location = New System.Drawing.Point(0, 453)
        Me.layoutViewField_BandedGridColumn16.Name = "layoutViewField_BandedGridColumn16"
        Me.layoutViewField_BandedGridColumn16.Size = New System.Drawing.Size(498, 25)
        Me.layoutViewField_BandedGridColumn16.TextSize = New System.Drawing.Size(95, 13)
        Me.layoutViewField_BandedGridColumn16.TextToControlDistance = 5
        '
        'layoutViewField_BandedGridColumn17
        '
        Me.layoutViewField_BandedGridColumn17.EditorPreferredWidth = 309
        Me.layoutViewField_BandedGridColumn17.Location = New System.Drawing.Point(0, 478)
        Me.layoutViewField_BandedGridColumn17.Name = "layoutViewField_BandedGridColumn17"
        Me.layoutViewField_BandedGridColumn17.Size = New System.Drawing.Size(498, 25)
        Me.layoutViewField_BandedGridColumn17.TextSize = New System.Drawing.Size(95, 13)
        Me.layoutViewField_BandedGridColumn17.TextToControlDistance = 5
        '
        'layoutViewField_BandedGridColumn18
        '
        Me.layoutViewField_BandedGridColumn18.EditorPreferredWidth = 309
        Me.layoutViewField_BandedGridColumn18.Location = New System.Drawing.Point(0, 503)
        Me.layoutViewField_BandedGridColumn18.Name = "layoutViewField_BandedGridColumn18"
        Me.layoutViewField_BandedGridColumn18.Size = New System.Drawing.Size(498, 25)
        Me.layoutViewField_BandedGridColumn18.TextSize = New System.Drawing.Size(95, 13)
        Me.layoutViewField_BandedGridColumn18.TextToControlDistance = 5
        '
        'Item13
        '
        Me.Item13.EditorPreferredWidth = 476
        Me.Item13.Location = New System.Drawing.Point(0, 0)
        Me.Item13.Name = "Item13"
        Me.Item13.OptionsToolTip.IconToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.Item13.OptionsToolTip.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.Item13.OptionsToolTip.ToolTipTitle = "tttttytyutyu"
        Me.Item13.Size = New System.Drawing.Size(486, 58)
        Me.Item13.TextAlignMode = DevExpress.XtraLayout.TextAlignModeItem.AutoSize
        Me.Item13.TextSize = New System.Drawing.Size(0, 0)
        Me.Item13.TextToControlDistance = 0
        Me.Item13.TextVisible = False
        '
        'Item6
        '
        Me.Item6.EditorPreferredWidth = 356
        Me.Item6.Location = New System.Drawing.Point(0, 26)
        Me.Item6.Name = "Item6"
        Me.Item6.OptionsToolTip.IconToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.Item6.OptionsToolTip.ToolTip = "yyyyyyyy"
        Me.Item6.OptionsToolTip.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.Item6.OptionsToolTip.ToolTipTitle = "hhhh"
        Me.Item6.Size = New System.Drawing.Size(486, 26)
        Me.Item6.TextSize = New System.Drawing.Size(115, 13)
        Me.Item6.TextToControlDistance = 5
        '
        'Item10
        '
        Me.Item10.EditorPreferredWidth = 97
        Me.Item10.Location = New System.Drawing.Point(259, 52)
        Me.Item10.Name = "Item10"
        Me.Item10.Size = New System.Drawing.Size(227, 26)
        Me.Item10.TextSize = New System.Drawing.Size(115, 13)
        Me.Item10.TextToControlDistance = 5
        '
        'Item7
        '
        Me.Item7.EditorPreferredWidth = 129
        Me.Item7.Location = New System.Drawing.Point(0, 52)
        Me.Item7.Name = "Item7"
        Me.Item7.Size = New System.Drawing.Size(259, 26)
        Me.Item7.TextSize = New System.Drawing.Size(115, 13)
        Me.Item7.TextToControlDistance = 5
        '
        'Item4
        '
        Me.Item4.EditorPreferredWidth = 368
        Me.Item4.Location = New System.Drawing.Point(0, 0)
        Me.Item4.Name = "Item4"
        Me.Item4.Size = New System.Drawing.Size(486, 26)
        Me.Item4.TextSize = New System.Drawing.Size(103, 13)
        Me.Item4.TextToControlDistance = 5
        '
        'Item3
        '
        Me.Item3.EditorPreferredWidth = 368
        Me.Item3.Location = New System.Drawing.Point(0, 26)
        Me.Item3.Name = "Item3"
        Me.Item3.Size = New System.Drawing.Size(486, 26)
        Me.Item3.TextSize = New System.Drawing.Size(103, 13)
        Me.Item3.TextToControlDistance = 5
        '
        'Item8
        '
        Me.Item8.EditorPreferredWidth = 356
        Me.Item8.Location = New System.Drawing.Point(0, 0)
        Me.Item8.Name = "Item8"
        Me.Item8.Size = New System.Drawing.Size(486, 26)
        Me.Item8.TextSize = New System.Drawing.Size(115, 13)
        Me.Item8.TextToControlDistance = 5
        '
        'm_SaveFileDialog
        '
        Me.m_SaveFileDialog.DefaultExt = "PDF"
        Me.m_SaveFileDialog.Filter = "PDF files| *.pdf"
        Me.m_SaveFileDialog.Title = "Please select the destination and the file name for the PDF file"
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Money Twins"
        '
        'Item35
        '
        Me.Item35.EditorPreferredWidth = 349
        Me.Item35.Location = New System.Drawing.Point(0, 0)
        Me.Item35.Name = "Item35"
        Me.Item35.Size = New System.Drawing.Size(400, 28)
        Me.Item35.TextSize = New System.Drawing.Size(0, 0)
        Me.Item35.TextToControlDistance = 0
        Me.Item35.TextVisible = False
        '
        'm_CompendiumDS
        '
        Me.m_CompendiumDS.DataSetName = "CompendiumDS"
        Me.m_CompendiumDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PopupRelatedDecision
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(578, 621)
        Me.Controls.Add(Me.PopupGroupControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.LookAndFeel.SkinName = "Lilian"
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PopupRelatedDecision"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.TabbedControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lgRegulationDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lgRegulationDeadlines, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupDecisionsListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataAccessLayerBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DeadlinesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataAccessLayerBindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupGroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupGroupControl1.ResumeLayout(False)
        CType(Me.PopupContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupContainerControl1.ResumeLayout(False)
        CType(Me.gridItemsList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.PopupContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupContainerControl2.ResumeLayout(False)
        CType(Me.gridRelatedDecisions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRelatedDecisionsLinkEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupDetailsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupLayoutView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemButtonEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewField2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_colLanguage1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPopupContainerEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_colYear1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_colEntryType1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_colTitle1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_colNaturalNumber1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_colDescription1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Item5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_colListKeywords1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_colListSH1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_colListSummaryScope1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Item20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Item26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Item23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_colID_EntryType1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPopupContainerEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Item18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Item17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Item25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_colLayoutViewColumn11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_colCompendiumDS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_colMarkedForPrinting1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewCard1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Group1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Group2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Group8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemHyperLinkEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoExEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemGridLookUpEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemRichTextEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMRUEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupCardView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupGridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupLayoutView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_colLanguage2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_colID_CompendiumEntry1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_colID_Deadline1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Item36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Item37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Item38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Item39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Item40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Item41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Item42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Item43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Item44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Item45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Item46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemMemoEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Item47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Item48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewField1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutViewCard2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.item1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.item2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabbedControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupTabbedControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_BandedGridColumn12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_BandedGridColumn13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_BandedGridColumn14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_BandedGridColumn16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_BandedGridColumn17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.layoutViewField_BandedGridColumn18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Item13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Item6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Item10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Item7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Item4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Item3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Item8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Item35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.m_CompendiumDS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
