Partial Class frmCompendiumMain
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SearchTabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.SimpleSearchTabPage = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.txtNatNumber = New DevExpress.XtraEditors.ButtonEdit()
        Me.leCategory = New DevExpress.XtraEditors.LookUpEdit()
        Me.leType = New DevExpress.XtraEditors.LookUpEdit()
        Me.leYear = New DevExpress.XtraEditors.LookUpEdit()
        Me.txtWordsInTitle = New DevExpress.XtraEditors.ButtonEdit()
        Me.btnPerformSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.btnResetFields = New DevExpress.XtraEditors.SimpleButton()
        Me.lgSimpleSearch = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.GridCriteria = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.clnDelRule = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtnEditDeleteRule = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.And1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.OperatorTextEdit = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.colFieldName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.leFieldName = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.colFieldValue1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FieldValueTextEdit = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.Or1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFieldValue2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Or2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFieldValue3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.clnAddRule = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtnEditAddRule = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.leColumnYear1 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.leColumnYear2 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.leColumnYear3 = New DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit()
        Me.btnRunAdvancedSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.btnResetAdvSearchFields = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.PopupContainerControl1 = New DevExpress.XtraEditors.PopupContainerControl()
        Me.gridItemsList = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.repMemo = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.PopupContainerControl2 = New DevExpress.XtraEditors.PopupContainerControl()
        Me.gridRelatedDecisions = New DevExpress.XtraGrid.GridControl()
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID_CompendiumEntry4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemRelatedDecisionsLinkEdit = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit()
        Me.colTitle2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lblSupersededWarning = New DevExpress.XtraEditors.LabelControl()
        Me.GridDecisionsList = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colID_CompendiumEntry1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colYear1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DetailsGrid = New DevExpress.XtraGrid.GridControl()
        Me.LayoutView1 = New DevExpress.XtraGrid.Views.Layout.LayoutView()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.RepositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.Item1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.RepositoryItemMemoEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.Item2 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn3 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.RepositoryItemPopupContainerEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.Item3 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn4 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item4 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn5 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item5 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn6 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item6 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn7 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item7 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn8 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item8 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn9 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item9 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn10 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item10 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn11 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item11 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn12 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item12 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn13 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item13 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn14 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item14 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn15 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item19 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn16 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.RepositoryItemPopupContainerEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemPopupContainerEdit()
        Me.Item21 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn17 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item22 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.BandedGridColumn18 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item24 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.LayoutViewColumn1 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item32 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colCompendiumDS = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_colCompendiumDS = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.LayoutViewColumn2 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.DecisionListCheckbox = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.Item34 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.LayoutViewCard1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewCard()
        Me.Group4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.Group5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.Group6 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.RepositoryItemHyperLinkEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemHyperLinkEdit()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.LayoutView2 = New DevExpress.XtraGrid.Views.Layout.LayoutView()
        Me.colLanguage1 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_colLanguage1 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colID_CompendiumEntry2 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item15 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colID_Deadline = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.layoutViewField_colID_Deadline = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colFrom = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item16 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colTo = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item17 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colBy = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item18 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colBefore = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item20 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colD_Year = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item23 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colD_Month = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item25 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colD_Day = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item26 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colBeforeSession = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item27 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colUntil = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item28 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colAfter = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item29 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colPrompt_Notification = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.Item30 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colInformations = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.RepositoryItemMemoEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.Item33 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colFormFields = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item35 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.colExternalResources1 = New DevExpress.XtraGrid.Columns.LayoutViewColumn()
        Me.Item31 = New DevExpress.XtraGrid.Views.Layout.LayoutViewField()
        Me.LayoutViewCard2 = New DevExpress.XtraGrid.Views.Layout.LayoutViewCard()
        Me.Group3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.Group7 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.btnPrintDecision = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSaveDecisions = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TabbedControlGroup1 = New DevExpress.XtraLayout.TabbedControlGroup()
        Me.lgRegulationDetails = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lgRegulationDeadlines = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.FilterControl1 = New DevExpress.XtraEditors.FilterControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.btnCopyrightsAndTermsOfUse = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDisclaimers = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCredits = New DevExpress.XtraEditors.SimpleButton()
        Me.btnContact = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCloseDock = New DevExpress.XtraEditors.SimpleButton()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.itmPrintCurrent = New DevExpress.XtraBars.BarButtonItem()
        Me.itmPrintMarked = New DevExpress.XtraBars.BarButtonItem()
        Me.itmPrintAll = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSaveCurrent = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSaveMarked = New DevExpress.XtraBars.BarButtonItem()
        Me.btnSaveAll = New DevExpress.XtraBars.BarButtonItem()
        Me.popupPrint = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.popupSave = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(Me.components)
        Me.StyleController1 = New DevExpress.XtraEditors.StyleController(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.DxErrorProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXErrorProvider(Me.components)
        Me.DxValidationProvider1 = New DevExpress.XtraEditors.DXErrorProvider.DXValidationProvider(Me.components)
        Me.m_SaveFileDialog = New System.Windows.Forms.SaveFileDialog()
        Me.DecisionsListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataAccessLayerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataAccessLayerBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CriteriaBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsCriteriaFields = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsItemCategory = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsItemType = New System.Windows.Forms.BindingSource(Me.components)
        Me.m_CompendiumDS = New Global.CompendiumDS()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl3.SuspendLayout()
        CType(Me.GridCriteria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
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
        CType(Me.GridDecisionsList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DetailsGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.Horizontal = False
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.SearchTabControl)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.GroupControl1)
        Me.SplitContainerControl2.Size = New System.Drawing.Size(1024, 720)
        Me.SplitContainerControl2.SplitterPosition = 165
        Me.SplitContainerControl2.Text = "SplitContainerControl2"
        '
        'SearchTabControl
        '
        Me.SearchTabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SearchTabControl.Name = "SearchTabControl"
        Me.SearchTabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.SimpleSearchTabPage, Me.XtraTabPage2})
        '
        'SimpleSearchTabPage
        '
        Me.SimpleSearchTabPage.Controls.Add(Me.LayoutControl2)
        Me.SimpleSearchTabPage.Name = "SimpleSearchTabPage"
        Me.SimpleSearchTabPage.Text = "Simple Search"
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.txtNatNumber)
        Me.LayoutControl2.Controls.Add(Me.leCategory)
        Me.LayoutControl2.Controls.Add(Me.leType)
        Me.LayoutControl2.Controls.Add(Me.leYear)
        Me.LayoutControl2.Controls.Add(Me.txtWordsInTitle)
        Me.LayoutControl2.Controls.Add(Me.btnPerformSearch)
        Me.LayoutControl2.Controls.Add(Me.btnResetFields)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.Root = Me.lgSimpleSearch
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'txtNatNumber
        '
        Me.txtNatNumber.Name = "txtNatNumber"
        Me.txtNatNumber.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Minus)})
        '
        'leCategory
        '
        Me.leCategory.Name = "leCategory"
        Me.leCategory.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Minus)})
        Me.leCategory.Properties.DataSource = Me.bsItemCategory
        Me.leCategory.Properties.DisplayMember = "name_eng"
        Me.leCategory.Properties.ValueMember = "Id_ItemCategory"
        '
        'leType
        '
        Me.leType.Enabled = False
        Me.leType.Name = "leType"
        Me.leType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Minus)})
        Me.leType.Properties.DataSource = Me.bsItemType
        Me.leType.Properties.DisplayMember = "Id_ItemType"
        Me.leType.Properties.ValueMember = "Id_ItemType"
        '
        'leYear
        '
        Me.leYear.Name = "leYear"
        Me.leYear.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo), New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Minus)})
        '
        'txtWordsInTitle
        '
        Me.txtWordsInTitle.Name = "txtWordsInTitle"
        Me.txtWordsInTitle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Minus)})
        '
        'btnPerformSearch
        '
        Me.btnPerformSearch.Name = "btnPerformSearch"
        Me.btnPerformSearch.Text = "&Search"
        '
        'btnResetFields
        '
        Me.btnResetFields.Name = "btnResetFields"
        Me.btnResetFields.Text = "&Reset"
        '
        'lgSimpleSearch
        '
        Me.lgSimpleSearch.GroupBordersVisible = False
        Me.lgSimpleSearch.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem9, Me.LayoutControlItem5, Me.LayoutControlItem8, Me.LayoutControlItem4, Me.LayoutControlItem11, Me.EmptySpaceItem2, Me.LayoutControlItem7, Me.LayoutControlItem16, Me.EmptySpaceItem4})
        Me.lgSimpleSearch.Name = "lgSimpleSearch"
        Me.lgSimpleSearch.Size = New System.Drawing.Size(1018, 138)
        Me.lgSimpleSearch.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.txtNatNumber
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(330, 24)
        Me.LayoutControlItem9.Text = "Natural Number"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(90, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.leCategory
        Me.LayoutControlItem5.Location = New System.Drawing.Point(330, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(330, 24)
        Me.LayoutControlItem5.Text = "Category"
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.leType
        Me.LayoutControlItem8.Location = New System.Drawing.Point(660, 0)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(338, 24)
        Me.LayoutControlItem8.Text = "Type"
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.leYear
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(330, 24)
        Me.LayoutControlItem4.Text = "Year"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(90, 13)
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.txtWordsInTitle
        Me.LayoutControlItem11.Location = New System.Drawing.Point(330, 24)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(668, 24)
        Me.LayoutControlItem11.Text = "Words in Title"
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(0, 48)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(798, 26)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.btnPerformSearch
        Me.LayoutControlItem7.Location = New System.Drawing.Point(798, 48)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(100, 26)
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.btnResetFields
        Me.LayoutControlItem16.Location = New System.Drawing.Point(898, 48)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(100, 26)
        Me.LayoutControlItem16.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 74)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(998, 50)
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.LayoutControl3)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Text = "Advanced Search"
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.GridCriteria)
        Me.LayoutControl3.Controls.Add(Me.btnRunAdvancedSearch)
        Me.LayoutControl3.Controls.Add(Me.btnResetAdvSearchFields)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.Root = Me.LayoutControlGroup3
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'GridCriteria
        '
        Me.GridCriteria.DataSource = Me.CriteriaBindingSource
        Me.GridCriteria.MainView = Me.GridView3
        Me.GridCriteria.Name = "GridCriteria"
        Me.GridCriteria.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.BtnEditDeleteRule, Me.OperatorTextEdit, Me.leFieldName, Me.FieldValueTextEdit, Me.BtnEditAddRule, Me.leColumnYear1, Me.leColumnYear2, Me.leColumnYear3})
        Me.GridCriteria.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.clnDelRule, Me.And1, Me.colFieldName, Me.colFieldValue1, Me.Or1, Me.colFieldValue2, Me.Or2, Me.colFieldValue3, Me.clnAddRule})
        Me.GridView3.GridControl = Me.GridCriteria
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'clnDelRule
        '
        Me.clnDelRule.ColumnEdit = Me.BtnEditDeleteRule
        Me.clnDelRule.FieldName = "clnDelRule"
        Me.clnDelRule.Name = "clnDelRule"
        Me.clnDelRule.OptionsColumn.ShowCaption = False
        Me.clnDelRule.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.clnDelRule.Visible = True
        Me.clnDelRule.VisibleIndex = 0
        Me.clnDelRule.Width = 30
        '
        'BtnEditDeleteRule
        '
        Me.BtnEditDeleteRule.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Minus)})
        Me.BtnEditDeleteRule.Name = "BtnEditDeleteRule"
        Me.BtnEditDeleteRule.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'And1
        '
        Me.And1.Caption = "And"
        Me.And1.ColumnEdit = Me.OperatorTextEdit
        Me.And1.FieldName = "And1"
        Me.And1.Name = "And1"
        Me.And1.Visible = True
        Me.And1.VisibleIndex = 1
        Me.And1.Width = 40
        '
        'OperatorTextEdit
        '
        Me.OperatorTextEdit.Appearance.BackColor = System.Drawing.Color.Gainsboro
        Me.OperatorTextEdit.Appearance.Options.UseBackColor = True
        Me.OperatorTextEdit.Name = "OperatorTextEdit"
        Me.OperatorTextEdit.ReadOnly = True
        '
        'colFieldName
        '
        Me.colFieldName.Caption = "Field"
        Me.colFieldName.ColumnEdit = Me.leFieldName
        Me.colFieldName.FieldName = "FieldName"
        Me.colFieldName.Name = "colFieldName"
        Me.colFieldName.Visible = True
        Me.colFieldName.VisibleIndex = 2
        Me.colFieldName.Width = 180
        '
        'leFieldName
        '
        Me.leFieldName.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.leFieldName.DataSource = Me.bsCriteriaFields
        Me.leFieldName.DisplayMember = "Description"
        Me.leFieldName.Name = "leFieldName"
        Me.leFieldName.ValueMember = "FieldName"
        '
        'colFieldValue1
        '
        Me.colFieldValue1.Caption = "Value"
        Me.colFieldValue1.ColumnEdit = Me.FieldValueTextEdit
        Me.colFieldValue1.FieldName = "FieldValue1"
        Me.colFieldValue1.Name = "colFieldValue1"
        Me.colFieldValue1.Visible = True
        Me.colFieldValue1.VisibleIndex = 3
        Me.colFieldValue1.Width = 160
        '
        'FieldValueTextEdit
        '
        Me.FieldValueTextEdit.Name = "FieldValueTextEdit"
        '
        'Or1
        '
        Me.Or1.Caption = "Or"
        Me.Or1.ColumnEdit = Me.OperatorTextEdit
        Me.Or1.FieldName = "Or1"
        Me.Or1.Name = "Or1"
        Me.Or1.Visible = True
        Me.Or1.VisibleIndex = 4
        Me.Or1.Width = 40
        '
        'colFieldValue2
        '
        Me.colFieldValue2.Caption = "Value"
        Me.colFieldValue2.ColumnEdit = Me.FieldValueTextEdit
        Me.colFieldValue2.FieldName = "FieldValue2"
        Me.colFieldValue2.Name = "colFieldValue2"
        Me.colFieldValue2.Visible = True
        Me.colFieldValue2.VisibleIndex = 5
        Me.colFieldValue2.Width = 160
        '
        'Or2
        '
        Me.Or2.Caption = "Or"
        Me.Or2.ColumnEdit = Me.OperatorTextEdit
        Me.Or2.FieldName = "Or2"
        Me.Or2.Name = "Or2"
        Me.Or2.Visible = True
        Me.Or2.VisibleIndex = 6
        Me.Or2.Width = 40
        '
        'colFieldValue3
        '
        Me.colFieldValue3.Caption = "Value"
        Me.colFieldValue3.ColumnEdit = Me.FieldValueTextEdit
        Me.colFieldValue3.FieldName = "FieldValue3"
        Me.colFieldValue3.Name = "colFieldValue3"
        Me.colFieldValue3.Visible = True
        Me.colFieldValue3.VisibleIndex = 7
        Me.colFieldValue3.Width = 160
        '
        'clnAddRule
        '
        Me.clnAddRule.ColumnEdit = Me.BtnEditAddRule
        Me.clnAddRule.FieldName = "clnAddRule"
        Me.clnAddRule.Name = "clnAddRule"
        Me.clnAddRule.OptionsColumn.ShowCaption = False
        Me.clnAddRule.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        Me.clnAddRule.Visible = True
        Me.clnAddRule.VisibleIndex = 8
        Me.clnAddRule.Width = 30
        '
        'BtnEditAddRule
        '
        Me.BtnEditAddRule.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Plus)})
        Me.BtnEditAddRule.Name = "BtnEditAddRule"
        Me.BtnEditAddRule.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'leColumnYear1
        '
        Me.leColumnYear1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.leColumnYear1.Name = "leColumnYear1"
        '
        'leColumnYear2
        '
        Me.leColumnYear2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.leColumnYear2.Name = "leColumnYear2"
        '
        'leColumnYear3
        '
        Me.leColumnYear3.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.leColumnYear3.Name = "leColumnYear3"
        '
        'btnRunAdvancedSearch
        '
        Me.btnRunAdvancedSearch.Name = "btnRunAdvancedSearch"
        Me.btnRunAdvancedSearch.Text = "R&un"
        '
        'btnResetAdvSearchFields
        '
        Me.btnResetAdvSearchFields.Name = "btnResetAdvSearchFields"
        Me.btnResetAdvSearchFields.Text = "R&eset"
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem12, Me.EmptySpaceItem3, Me.LayoutControlItem17, Me.LayoutControlItem18})
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(1018, 138)
        Me.LayoutControlGroup3.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.GridCriteria
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(998, 98)
        Me.LayoutControlItem12.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 98)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(798, 26)
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.btnRunAdvancedSearch
        Me.LayoutControlItem17.Location = New System.Drawing.Point(798, 98)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(100, 26)
        Me.LayoutControlItem17.TextVisible = False
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.btnResetAdvSearchFields
        Me.LayoutControlItem18.Location = New System.Drawing.Point(898, 98)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(100, 26)
        Me.LayoutControlItem18.TextVisible = False
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.PopupContainerControl1)
        Me.GroupControl1.Controls.Add(Me.LayoutControl1)
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Text = "Results"
        Me.GroupControl1.Visible = False
        '
        'PopupContainerControl1
        '
        Me.PopupContainerControl1.Controls.Add(Me.gridItemsList)
        Me.PopupContainerControl1.Name = "PopupContainerControl1"
        Me.PopupContainerControl1.Size = New System.Drawing.Size(262, 164)
        '
        'gridItemsList
        '
        Me.gridItemsList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridItemsList.MainView = Me.GridView4
        Me.gridItemsList.Name = "gridItemsList"
        Me.gridItemsList.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.repMemo})
        Me.gridItemsList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.GridControl = Me.gridItemsList
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsView.ShowGroupPanel = False
        '
        'repMemo
        '
        Me.repMemo.Name = "repMemo"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.PopupContainerControl2)
        Me.LayoutControl1.Controls.Add(Me.GridDecisionsList)
        Me.LayoutControl1.Controls.Add(Me.DetailsGrid)
        Me.LayoutControl1.Controls.Add(Me.GridControl3)
        Me.LayoutControl1.Controls.Add(Me.btnPrintDecision)
        Me.LayoutControl1.Controls.Add(Me.btnSaveDecisions)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'PopupContainerControl2
        '
        Me.PopupContainerControl2.Controls.Add(Me.gridRelatedDecisions)
        Me.PopupContainerControl2.Controls.Add(Me.lblSupersededWarning)
        Me.PopupContainerControl2.Name = "PopupContainerControl2"
        Me.PopupContainerControl2.Padding = New System.Windows.Forms.Padding(10)
        Me.PopupContainerControl2.Size = New System.Drawing.Size(578, 100)
        '
        'gridRelatedDecisions
        '
        Me.gridRelatedDecisions.DataSource = Me.DataAccessLayerBindingSource2
        Me.gridRelatedDecisions.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridRelatedDecisions.MainView = Me.GridView5
        Me.gridRelatedDecisions.Name = "gridRelatedDecisions"
        Me.gridRelatedDecisions.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemRelatedDecisionsLinkEdit})
        Me.gridRelatedDecisions.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'GridView5
        '
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID_CompendiumEntry4, Me.colTitle2})
        Me.GridView5.GridControl = Me.gridRelatedDecisions
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsView.ShowGroupPanel = False
        '
        'colID_CompendiumEntry4
        '
        Me.colID_CompendiumEntry4.Caption = "Decision"
        Me.colID_CompendiumEntry4.ColumnEdit = Me.RepositoryItemRelatedDecisionsLinkEdit
        Me.colID_CompendiumEntry4.FieldName = "ID_CompendiumEntry"
        Me.colID_CompendiumEntry4.Name = "colID_CompendiumEntry4"
        Me.colID_CompendiumEntry4.Visible = True
        Me.colID_CompendiumEntry4.VisibleIndex = 0
        Me.colID_CompendiumEntry4.Width = 150
        '
        'RepositoryItemRelatedDecisionsLinkEdit
        '
        Me.RepositoryItemRelatedDecisionsLinkEdit.Name = "RepositoryItemRelatedDecisionsLinkEdit"
        '
        'colTitle2
        '
        Me.colTitle2.Caption = "Title"
        Me.colTitle2.ColumnEdit = Me.RepositoryItemRelatedDecisionsLinkEdit
        Me.colTitle2.FieldName = "Title"
        Me.colTitle2.Name = "colTitle2"
        Me.colTitle2.Visible = True
        Me.colTitle2.VisibleIndex = 1
        Me.colTitle2.Width = 407
        '
        'lblSupersededWarning
        '
        Me.lblSupersededWarning.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblSupersededWarning.Name = "lblSupersededWarning"
        Me.lblSupersededWarning.Text = "The Related Decisions for this records  have been amended or superseded."
        Me.lblSupersededWarning.Visible = False
        '
        'GridDecisionsList
        '
        Me.GridDecisionsList.DataSource = Me.DecisionsListBindingSource
        Me.GridDecisionsList.MainView = Me.GridView1
        Me.GridDecisionsList.Name = "GridDecisionsList"
        Me.GridDecisionsList.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1})
        Me.GridDecisionsList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.colID_CompendiumEntry1, Me.colYear1})
        Me.GridView1.GridControl = Me.GridDecisionsList
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Mark"
        Me.GridColumn1.ColumnEdit = Me.RepositoryItemCheckEdit1
        Me.GridColumn1.FieldName = "MarkedForPrinting"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 40
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.Caption = ""
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'colID_CompendiumEntry1
        '
        Me.colID_CompendiumEntry1.Caption = "Decisions Found: 0"
        Me.colID_CompendiumEntry1.FieldName = "ID_CompendiumEntry"
        Me.colID_CompendiumEntry1.Name = "colID_CompendiumEntry1"
        Me.colID_CompendiumEntry1.OptionsColumn.AllowEdit = False
        Me.colID_CompendiumEntry1.Visible = True
        Me.colID_CompendiumEntry1.VisibleIndex = 1
        Me.colID_CompendiumEntry1.Width = 190
        '
        'colYear1
        '
        Me.colYear1.Caption = "Year"
        Me.colYear1.FieldName = "Year"
        Me.colYear1.Name = "colYear1"
        Me.colYear1.OptionsColumn.AllowEdit = False
        Me.colYear1.Visible = True
        Me.colYear1.VisibleIndex = 2
        Me.colYear1.Width = 50
        '
        'DetailsGrid
        '
        Me.DetailsGrid.DataSource = Me.DecisionsListBindingSource
        Me.DetailsGrid.MainView = Me.LayoutView1
        Me.DetailsGrid.Name = "DetailsGrid"
        Me.DetailsGrid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemButtonEdit1, Me.RepositoryItemHyperLinkEdit1, Me.RepositoryItemMemoEdit2, Me.RepositoryItemPopupContainerEdit1, Me.DecisionListCheckbox, Me.RepositoryItemPopupContainerEdit2})
        Me.DetailsGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.LayoutView1})
        '
        'LayoutView1
        '
        Me.LayoutView1.CardCaptionFormat = "{2}"
        Me.LayoutView1.CardMinSize = New System.Drawing.Size(509, 427)
        Me.LayoutView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.LayoutViewColumn() {Me.BandedGridColumn1, Me.BandedGridColumn2, Me.BandedGridColumn3, Me.BandedGridColumn4, Me.BandedGridColumn5, Me.BandedGridColumn6, Me.BandedGridColumn7, Me.BandedGridColumn8, Me.BandedGridColumn9, Me.BandedGridColumn10, Me.BandedGridColumn11, Me.BandedGridColumn12, Me.BandedGridColumn13, Me.BandedGridColumn14, Me.BandedGridColumn15, Me.BandedGridColumn16, Me.BandedGridColumn17, Me.BandedGridColumn18, Me.LayoutViewColumn1, Me.colCompendiumDS, Me.LayoutViewColumn2})
        Me.LayoutView1.GridControl = Me.DetailsGrid
        Me.LayoutView1.HiddenItems.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.Item9, Me.Item6, Me.layoutViewField_colCompendiumDS, Me.Item19, Me.Item32, Me.Item2, Me.Item8, Me.Item10})
        Me.LayoutView1.Name = "LayoutView1"
        Me.LayoutView1.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.LayoutView1.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.LayoutView1.OptionsView.ShowCardExpandButton = False
        Me.LayoutView1.OptionsView.ViewMode = DevExpress.XtraGrid.Views.Layout.LayoutViewMode.Carousel
        Me.LayoutView1.TemplateCard = Me.LayoutViewCard1
        '
        'BandedGridColumn1
        '
        Me.BandedGridColumn1.Caption = "Full Text"
        Me.BandedGridColumn1.ColumnEdit = Me.RepositoryItemButtonEdit1
        Me.BandedGridColumn1.FieldName = "ID_CompendiumEntry"
        Me.BandedGridColumn1.LayoutViewField = Me.Item1
        Me.BandedGridColumn1.Name = "BandedGridColumn1"
        '
        'RepositoryItemButtonEdit1
        '
        Me.RepositoryItemButtonEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis, "Open Full Text", -1, True, True, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.RepositoryItemButtonEdit1.Name = "RepositoryItemButtonEdit1"
        Me.RepositoryItemButtonEdit1.ReadOnly = True
        Me.RepositoryItemButtonEdit1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'Item1
        '
        Me.Item1.Location = New System.Drawing.Point(373, 56)
        Me.Item1.Name = "Item1"
        Me.Item1.Size = New System.Drawing.Size(124, 26)
        Me.Item1.TextVisible = False
        '
        'BandedGridColumn2
        '
        Me.BandedGridColumn2.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.BandedGridColumn2.FieldName = "Language"
        Me.BandedGridColumn2.LayoutViewField = Me.Item2
        Me.BandedGridColumn2.Name = "BandedGridColumn2"
        '
        'RepositoryItemMemoEdit2
        '
        Me.RepositoryItemMemoEdit2.Name = "RepositoryItemMemoEdit2"
        Me.RepositoryItemMemoEdit2.ReadOnly = True
        '
        'Item2
        '
        Me.Item2.Name = "Item2"
        '
        'BandedGridColumn3
        '
        Me.BandedGridColumn3.ColumnEdit = Me.RepositoryItemPopupContainerEdit1
        Me.BandedGridColumn3.FieldName = "Year"
        Me.BandedGridColumn3.LayoutViewField = Me.Item3
        Me.BandedGridColumn3.Name = "BandedGridColumn3"
        Me.BandedGridColumn3.OptionsColumn.AllowEdit = False
        '
        'RepositoryItemPopupContainerEdit1
        '
        Me.RepositoryItemPopupContainerEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Minus)})
        Me.RepositoryItemPopupContainerEdit1.Name = "RepositoryItemPopupContainerEdit1"
        Me.RepositoryItemPopupContainerEdit1.PopupControl = Me.PopupContainerControl1
        '
        'Item3
        '
        Me.Item3.Location = New System.Drawing.Point(0, 56)
        Me.Item3.Name = "Item3"
        Me.Item3.Size = New System.Drawing.Size(103, 26)
        '
        'BandedGridColumn4
        '
        Me.BandedGridColumn4.FieldName = "EntryType"
        Me.BandedGridColumn4.LayoutViewField = Me.Item4
        Me.BandedGridColumn4.Name = "BandedGridColumn4"
        Me.BandedGridColumn4.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn4.OptionsColumn.AllowFocus = False
        '
        'Item4
        '
        Me.Item4.Location = New System.Drawing.Point(103, 56)
        Me.Item4.Name = "Item4"
        Me.Item4.Size = New System.Drawing.Size(170, 26)
        '
        'BandedGridColumn5
        '
        Me.BandedGridColumn5.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.BandedGridColumn5.FieldName = "Title"
        Me.BandedGridColumn5.LayoutViewField = Me.Item5
        Me.BandedGridColumn5.Name = "BandedGridColumn5"
        Me.BandedGridColumn5.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn5.OptionsColumn.AllowFocus = False
        Me.BandedGridColumn5.OptionsColumn.ReadOnly = True
        '
        'Item5
        '
        Me.Item5.Name = "Item5"
        Me.Item5.Size = New System.Drawing.Size(497, 56)
        Me.Item5.TextVisible = False
        '
        'BandedGridColumn6
        '
        Me.BandedGridColumn6.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.BandedGridColumn6.FieldName = "NaturalNumber"
        Me.BandedGridColumn6.LayoutViewField = Me.Item6
        Me.BandedGridColumn6.Name = "BandedGridColumn6"
        '
        'Item6
        '
        Me.Item6.Name = "Item6"
        '
        'BandedGridColumn7
        '
        Me.BandedGridColumn7.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.BandedGridColumn7.FieldName = "Description"
        Me.BandedGridColumn7.LayoutViewField = Me.Item7
        Me.BandedGridColumn7.Name = "BandedGridColumn7"
        Me.BandedGridColumn7.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn7.OptionsColumn.ReadOnly = True
        '
        'Item7
        '
        Me.Item7.Name = "Item7"
        Me.Item7.Size = New System.Drawing.Size(485, 44)
        Me.Item7.TextVisible = False
        '
        'BandedGridColumn8
        '
        Me.BandedGridColumn8.Caption = "External Resources"
        Me.BandedGridColumn8.FieldName = "ListExternalResources"
        Me.BandedGridColumn8.LayoutViewField = Me.Item8
        Me.BandedGridColumn8.Name = "BandedGridColumn8"
        Me.BandedGridColumn8.OptionsColumn.ReadOnly = True
        '
        'Item8
        '
        Me.Item8.Name = "Item8"
        '
        'BandedGridColumn9
        '
        Me.BandedGridColumn9.ColumnEdit = Me.RepositoryItemPopupContainerEdit1
        Me.BandedGridColumn9.FieldName = "ListKeywords"
        Me.BandedGridColumn9.LayoutViewField = Me.Item9
        Me.BandedGridColumn9.Name = "BandedGridColumn9"
        '
        'Item9
        '
        Me.Item9.Name = "Item9"
        '
        'BandedGridColumn10
        '
        Me.BandedGridColumn10.Caption = "Stakeholders"
        Me.BandedGridColumn10.ColumnEdit = Me.RepositoryItemPopupContainerEdit1
        Me.BandedGridColumn10.FieldName = "ListSH"
        Me.BandedGridColumn10.LayoutViewField = Me.Item10
        Me.BandedGridColumn10.Name = "BandedGridColumn10"
        '
        'Item10
        '
        Me.Item10.Name = "Item10"
        '
        'BandedGridColumn11
        '
        Me.BandedGridColumn11.Caption = "Summary Scope"
        Me.BandedGridColumn11.ColumnEdit = Me.RepositoryItemPopupContainerEdit1
        Me.BandedGridColumn11.FieldName = "ListSummaryScope"
        Me.BandedGridColumn11.LayoutViewField = Me.Item11
        Me.BandedGridColumn11.Name = "BandedGridColumn11"
        '
        'Item11
        '
        Me.Item11.Location = New System.Drawing.Point(0, 82)
        Me.Item11.Name = "Item11"
        Me.Item11.Size = New System.Drawing.Size(497, 26)
        '
        'BandedGridColumn12
        '
        Me.BandedGridColumn12.Caption = "Species affected"
        Me.BandedGridColumn12.ColumnEdit = Me.RepositoryItemPopupContainerEdit1
        Me.BandedGridColumn12.FieldName = "ListSpecies"
        Me.BandedGridColumn12.LayoutViewField = Me.Item12
        Me.BandedGridColumn12.Name = "BandedGridColumn12"
        '
        'Item12
        '
        Me.Item12.Location = New System.Drawing.Point(0, 26)
        Me.Item12.Name = "Item12"
        Me.Item12.Size = New System.Drawing.Size(485, 26)
        '
        'BandedGridColumn13
        '
        Me.BandedGridColumn13.Caption = "Fishing Gears"
        Me.BandedGridColumn13.ColumnEdit = Me.RepositoryItemPopupContainerEdit1
        Me.BandedGridColumn13.FieldName = "ListFishingGears"
        Me.BandedGridColumn13.LayoutViewField = Me.Item13
        Me.BandedGridColumn13.Name = "BandedGridColumn13"
        '
        'Item13
        '
        Me.Item13.Location = New System.Drawing.Point(258, 52)
        Me.Item13.Name = "Item13"
        Me.Item13.Size = New System.Drawing.Size(227, 26)
        '
        'BandedGridColumn14
        '
        Me.BandedGridColumn14.Caption = "Vessel Size affected"
        Me.BandedGridColumn14.ColumnEdit = Me.RepositoryItemPopupContainerEdit1
        Me.BandedGridColumn14.FieldName = "VesselSize"
        Me.BandedGridColumn14.LayoutViewField = Me.Item14
        Me.BandedGridColumn14.Name = "BandedGridColumn14"
        '
        'Item14
        '
        Me.Item14.Location = New System.Drawing.Point(0, 52)
        Me.Item14.Name = "Item14"
        Me.Item14.Size = New System.Drawing.Size(258, 26)
        '
        'BandedGridColumn15
        '
        Me.BandedGridColumn15.FieldName = "ID_EntryType"
        Me.BandedGridColumn15.LayoutViewField = Me.Item19
        Me.BandedGridColumn15.Name = "BandedGridColumn15"
        '
        'Item19
        '
        Me.Item19.Name = "Item19"
        '
        'BandedGridColumn16
        '
        Me.BandedGridColumn16.Caption = "Related Decisions"
        Me.BandedGridColumn16.ColumnEdit = Me.RepositoryItemPopupContainerEdit2
        Me.BandedGridColumn16.FieldName = "ListID_Relateddecisions"
        Me.BandedGridColumn16.LayoutViewField = Me.Item21
        Me.BandedGridColumn16.Name = "BandedGridColumn16"
        '
        'RepositoryItemPopupContainerEdit2
        '
        Me.RepositoryItemPopupContainerEdit2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Minus)})
        Me.RepositoryItemPopupContainerEdit2.Name = "RepositoryItemPopupContainerEdit2"
        Me.RepositoryItemPopupContainerEdit2.PopupControl = Me.PopupContainerControl2
        '
        'Item21
        '
        Me.Item21.Name = "Item21"
        Me.Item21.Size = New System.Drawing.Size(485, 26)
        '
        'BandedGridColumn17
        '
        Me.BandedGridColumn17.ColumnEdit = Me.RepositoryItemMemoEdit2
        Me.BandedGridColumn17.FieldName = "Notes"
        Me.BandedGridColumn17.LayoutViewField = Me.Item22
        Me.BandedGridColumn17.Name = "BandedGridColumn17"
        Me.BandedGridColumn17.OptionsColumn.ReadOnly = True
        '
        'Item22
        '
        Me.Item22.Location = New System.Drawing.Point(0, 26)
        Me.Item22.Name = "Item22"
        Me.Item22.Size = New System.Drawing.Size(485, 26)
        '
        'BandedGridColumn18
        '
        Me.BandedGridColumn18.Caption = "GSA affected"
        Me.BandedGridColumn18.ColumnEdit = Me.RepositoryItemPopupContainerEdit1
        Me.BandedGridColumn18.FieldName = "ListGSA_Affected"
        Me.BandedGridColumn18.LayoutViewField = Me.Item24
        Me.BandedGridColumn18.Name = "BandedGridColumn18"
        '
        'Item24
        '
        Me.Item24.Name = "Item24"
        Me.Item24.Size = New System.Drawing.Size(485, 26)
        '
        'LayoutViewColumn1
        '
        Me.LayoutViewColumn1.ColumnEdit = Me.RepositoryItemButtonEdit1
        Me.LayoutViewColumn1.FieldName = "LayoutViewColumn1"
        Me.LayoutViewColumn1.LayoutViewField = Me.Item32
        Me.LayoutViewColumn1.Name = "LayoutViewColumn1"
        Me.LayoutViewColumn1.UnboundType = DevExpress.Data.UnboundColumnType.[String]
        '
        'Item32
        '
        Me.Item32.Name = "Item32"
        '
        'colCompendiumDS
        '
        Me.colCompendiumDS.FieldName = "CompendiumDS"
        Me.colCompendiumDS.LayoutViewField = Me.layoutViewField_colCompendiumDS
        Me.colCompendiumDS.Name = "colCompendiumDS"
        '
        'layoutViewField_colCompendiumDS
        '
        Me.layoutViewField_colCompendiumDS.Name = "layoutViewField_colCompendiumDS"
        '
        'LayoutViewColumn2
        '
        Me.LayoutViewColumn2.Caption = "Mark"
        Me.LayoutViewColumn2.ColumnEdit = Me.DecisionListCheckbox
        Me.LayoutViewColumn2.FieldName = "MarkedForPrinting"
        Me.LayoutViewColumn2.LayoutViewField = Me.Item34
        Me.LayoutViewColumn2.Name = "LayoutViewColumn2"
        '
        'DecisionListCheckbox
        '
        Me.DecisionListCheckbox.Caption = "Mark for Printing"
        Me.DecisionListCheckbox.Name = "DecisionListCheckbox"
        '
        'Item34
        '
        Me.Item34.Location = New System.Drawing.Point(273, 56)
        Me.Item34.Name = "Item34"
        Me.Item34.Size = New System.Drawing.Size(100, 26)
        Me.Item34.TextVisible = False
        '
        'LayoutViewCard1
        '
        Me.LayoutViewCard1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.Item5, Me.Item3, Me.Item4, Me.Item34, Me.Item1, Me.Item11, Me.Group6, Me.Group5, Me.Group4})
        Me.LayoutViewCard1.Name = "LayoutViewCard1"
        Me.LayoutViewCard1.Text = "TemplateCard"
        '
        'Group4
        '
        Me.Group4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.Item22, Me.Item21})
        Me.Group4.Location = New System.Drawing.Point(0, 294)
        Me.Group4.Name = "Group4"
        Me.Group4.Size = New System.Drawing.Size(497, 84)
        Me.Group4.Text = "Additional Information"
        '
        'Group5
        '
        Me.Group5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.Item12, Me.Item14, Me.Item24, Me.Item13})
        Me.Group5.Location = New System.Drawing.Point(0, 184)
        Me.Group5.Name = "Group5"
        Me.Group5.Size = New System.Drawing.Size(497, 110)
        Me.Group5.Text = "Context"
        '
        'Group6
        '
        Me.Group6.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.Item7})
        Me.Group6.Location = New System.Drawing.Point(0, 108)
        Me.Group6.Name = "Group6"
        Me.Group6.Size = New System.Drawing.Size(497, 76)
        Me.Group6.Text = "Description"
        '
        'RepositoryItemHyperLinkEdit1
        '
        Me.RepositoryItemHyperLinkEdit1.Name = "RepositoryItemHyperLinkEdit1"
        Me.RepositoryItemHyperLinkEdit1.ReadOnly = True
        Me.RepositoryItemHyperLinkEdit1.SingleClick = True
        '
        'GridControl3
        '
        Me.GridControl3.DataSource = Me.DataAccessLayerBindingSource
        Me.GridControl3.MainView = Me.LayoutView2
        Me.GridControl3.Name = "GridControl3"
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit3, Me.RepositoryItemCheckEdit2})
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.LayoutView2})
        '
        'LayoutView2
        '
        Me.LayoutView2.CardCaptionFormat = "[{3}] - Deadline {0}  of  {1} "
        Me.LayoutView2.CardMinSize = New System.Drawing.Size(383, 200)
        Me.LayoutView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.LayoutViewColumn() {Me.colLanguage1, Me.colID_CompendiumEntry2, Me.colID_Deadline, Me.colFrom, Me.colTo, Me.colBy, Me.colBefore, Me.colD_Year, Me.colD_Month, Me.colD_Day, Me.colBeforeSession, Me.colUntil, Me.colAfter, Me.colPrompt_Notification, Me.colInformations, Me.colFormFields, Me.colExternalResources1})
        Me.LayoutView2.GridControl = Me.GridControl3
        Me.LayoutView2.HiddenItems.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.layoutViewField_colLanguage1, Me.layoutViewField_colID_Deadline, Me.Item15, Me.Item31})
        Me.LayoutView2.Name = "LayoutView2"
        Me.LayoutView2.OptionsBehavior.AllowAddRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.LayoutView2.OptionsBehavior.AllowDeleteRows = DevExpress.Utils.DefaultBoolean.[False]
        Me.LayoutView2.OptionsBehavior.Editable = False
        Me.LayoutView2.OptionsView.ShowCardExpandButton = False
        Me.LayoutView2.OptionsView.ShowHeaderPanel = False
        Me.LayoutView2.OptionsView.ViewMode = DevExpress.XtraGrid.Views.Layout.LayoutViewMode.MultiRow
        Me.LayoutView2.TemplateCard = Me.LayoutViewCard2
        '
        'colLanguage1
        '
        Me.colLanguage1.FieldName = "Language"
        Me.colLanguage1.LayoutViewField = Me.layoutViewField_colLanguage1
        Me.colLanguage1.Name = "colLanguage1"
        '
        'layoutViewField_colLanguage1
        '
        Me.layoutViewField_colLanguage1.Name = "layoutViewField_colLanguage1"
        '
        'colID_CompendiumEntry2
        '
        Me.colID_CompendiumEntry2.FieldName = "ID_CompendiumEntry"
        Me.colID_CompendiumEntry2.LayoutViewField = Me.Item15
        Me.colID_CompendiumEntry2.Name = "colID_CompendiumEntry2"
        '
        'Item15
        '
        Me.Item15.Name = "Item15"
        '
        'colID_Deadline
        '
        Me.colID_Deadline.FieldName = "ID_Deadline"
        Me.colID_Deadline.LayoutViewField = Me.layoutViewField_colID_Deadline
        Me.colID_Deadline.Name = "colID_Deadline"
        '
        'layoutViewField_colID_Deadline
        '
        Me.layoutViewField_colID_Deadline.Name = "layoutViewField_colID_Deadline"
        '
        'colFrom
        '
        Me.colFrom.FieldName = "From"
        Me.colFrom.LayoutViewField = Me.Item16
        Me.colFrom.Name = "colFrom"
        '
        'Item16
        '
        Me.Item16.Name = "Item16"
        Me.Item16.Size = New System.Drawing.Size(412, 26)
        '
        'colTo
        '
        Me.colTo.FieldName = "To"
        Me.colTo.LayoutViewField = Me.Item17
        Me.colTo.Name = "colTo"
        '
        'Item17
        '
        Me.Item17.Location = New System.Drawing.Point(0, 26)
        Me.Item17.Name = "Item17"
        Me.Item17.Size = New System.Drawing.Size(412, 26)
        '
        'colBy
        '
        Me.colBy.FieldName = "By"
        Me.colBy.LayoutViewField = Me.Item18
        Me.colBy.Name = "colBy"
        '
        'Item18
        '
        Me.Item18.Location = New System.Drawing.Point(0, 168)
        Me.Item18.Name = "Item18"
        Me.Item18.Size = New System.Drawing.Size(412, 26)
        '
        'colBefore
        '
        Me.colBefore.FieldName = "Before"
        Me.colBefore.LayoutViewField = Me.Item20
        Me.colBefore.Name = "colBefore"
        '
        'Item20
        '
        Me.Item20.Location = New System.Drawing.Point(0, 194)
        Me.Item20.Name = "Item20"
        Me.Item20.Size = New System.Drawing.Size(412, 26)
        '
        'colD_Year
        '
        Me.colD_Year.Caption = "Year"
        Me.colD_Year.FieldName = "D_Year"
        Me.colD_Year.LayoutViewField = Me.Item23
        Me.colD_Year.Name = "colD_Year"
        '
        'Item23
        '
        Me.Item23.Location = New System.Drawing.Point(0, 220)
        Me.Item23.Name = "Item23"
        Me.Item23.Size = New System.Drawing.Size(412, 26)
        '
        'colD_Month
        '
        Me.colD_Month.Caption = "Month"
        Me.colD_Month.FieldName = "D_Month"
        Me.colD_Month.LayoutViewField = Me.Item25
        Me.colD_Month.Name = "colD_Month"
        '
        'Item25
        '
        Me.Item25.Location = New System.Drawing.Point(0, 246)
        Me.Item25.Name = "Item25"
        Me.Item25.Size = New System.Drawing.Size(412, 26)
        '
        'colD_Day
        '
        Me.colD_Day.Caption = "Day"
        Me.colD_Day.FieldName = "D_Day"
        Me.colD_Day.LayoutViewField = Me.Item26
        Me.colD_Day.Name = "colD_Day"
        '
        'Item26
        '
        Me.Item26.Location = New System.Drawing.Point(0, 272)
        Me.Item26.Name = "Item26"
        Me.Item26.Size = New System.Drawing.Size(412, 26)
        '
        'colBeforeSession
        '
        Me.colBeforeSession.FieldName = "BeforeSession"
        Me.colBeforeSession.LayoutViewField = Me.Item27
        Me.colBeforeSession.Name = "colBeforeSession"
        '
        'Item27
        '
        Me.Item27.Location = New System.Drawing.Point(0, 298)
        Me.Item27.Name = "Item27"
        Me.Item27.Size = New System.Drawing.Size(412, 26)
        '
        'colUntil
        '
        Me.colUntil.FieldName = "Until"
        Me.colUntil.LayoutViewField = Me.Item28
        Me.colUntil.Name = "colUntil"
        '
        'Item28
        '
        Me.Item28.Location = New System.Drawing.Point(0, 324)
        Me.Item28.Name = "Item28"
        Me.Item28.Size = New System.Drawing.Size(412, 26)
        '
        'colAfter
        '
        Me.colAfter.FieldName = "After"
        Me.colAfter.LayoutViewField = Me.Item29
        Me.colAfter.Name = "colAfter"
        '
        'Item29
        '
        Me.Item29.Location = New System.Drawing.Point(0, 350)
        Me.Item29.Name = "Item29"
        Me.Item29.Size = New System.Drawing.Size(412, 26)
        '
        'colPrompt_Notification
        '
        Me.colPrompt_Notification.Caption = "Requires prompt notification"
        Me.colPrompt_Notification.ColumnEdit = Me.RepositoryItemCheckEdit2
        Me.colPrompt_Notification.FieldName = "Prompt_Notification"
        Me.colPrompt_Notification.LayoutViewField = Me.Item30
        Me.colPrompt_Notification.Name = "colPrompt_Notification"
        Me.colPrompt_Notification.OptionsColumn.ReadOnly = True
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.Caption = ""
        Me.RepositoryItemCheckEdit2.GlyphAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        '
        'Item30
        '
        Me.Item30.Location = New System.Drawing.Point(0, 376)
        Me.Item30.Name = "Item30"
        Me.Item30.Size = New System.Drawing.Size(412, 26)
        '
        'colInformations
        '
        Me.colInformations.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.colInformations.FieldName = "Informations"
        Me.colInformations.LayoutViewField = Me.Item33
        Me.colInformations.Name = "colInformations"
        Me.colInformations.OptionsColumn.ReadOnly = True
        '
        'RepositoryItemMemoEdit3
        '
        Me.RepositoryItemMemoEdit3.Name = "RepositoryItemMemoEdit3"
        '
        'Item33
        '
        Me.Item33.Name = "Item33"
        Me.Item33.Size = New System.Drawing.Size(400, 28)
        Me.Item33.TextVisible = False
        '
        'colFormFields
        '
        Me.colFormFields.ColumnEdit = Me.RepositoryItemMemoEdit3
        Me.colFormFields.FieldName = "FormFields"
        Me.colFormFields.LayoutViewField = Me.Item35
        Me.colFormFields.Name = "colFormFields"
        '
        'Item35
        '
        Me.Item35.Name = "Item35"
        Me.Item35.Size = New System.Drawing.Size(400, 28)
        Me.Item35.TextVisible = False
        '
        'colExternalResources1
        '
        Me.colExternalResources1.FieldName = "ExternalResources"
        Me.colExternalResources1.LayoutViewField = Me.Item31
        Me.colExternalResources1.Name = "colExternalResources1"
        '
        'Item31
        '
        Me.Item31.Name = "Item31"
        '
        'LayoutViewCard2
        '
        Me.LayoutViewCard2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.Item16, Me.Item17, Me.Group3, Me.Group7, Me.Item18, Me.Item20, Me.Item23, Me.Item25, Me.Item26, Me.Item27, Me.Item28, Me.Item29, Me.Item30})
        Me.LayoutViewCard2.Name = "LayoutViewCard2"
        Me.LayoutViewCard2.Text = "TemplateCard"
        '
        'Group3
        '
        Me.Group3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.Item33})
        Me.Group3.Location = New System.Drawing.Point(0, 52)
        Me.Group3.Name = "Group3"
        Me.Group3.Size = New System.Drawing.Size(412, 58)
        Me.Group3.Text = "Deadline Information"
        '
        'Group7
        '
        Me.Group7.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.Item35})
        Me.Group7.Location = New System.Drawing.Point(0, 110)
        Me.Group7.Name = "Group7"
        Me.Group7.Size = New System.Drawing.Size(412, 58)
        Me.Group7.Text = "Fields information"
        '
        'btnPrintDecision
        '
        Me.btnPrintDecision.Name = "btnPrintDecision"
        Me.btnPrintDecision.Text = "&Print"
        '
        'btnSaveDecisions
        '
        Me.btnSaveDecisions.Name = "btnSaveDecisions"
        Me.btnSaveDecisions.Text = "Save (P&DF)"
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.TabbedControlGroup1})
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1020, 526)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.GridDecisionsList
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(300, 516)
        Me.LayoutControlItem1.TextVisible = False
        '
        'TabbedControlGroup1
        '
        Me.TabbedControlGroup1.Location = New System.Drawing.Point(300, 0)
        Me.TabbedControlGroup1.Name = "TabbedControlGroup1"
        Me.TabbedControlGroup1.SelectedTabPage = Me.lgRegulationDetails
        Me.TabbedControlGroup1.SelectedTabPageIndex = 0
        Me.TabbedControlGroup1.Size = New System.Drawing.Size(710, 516)
        Me.TabbedControlGroup1.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lgRegulationDetails, Me.lgRegulationDeadlines})
        Me.TabbedControlGroup1.Text = "TabbedControlGroup1"
        '
        'lgRegulationDetails
        '
        Me.lgRegulationDetails.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2, Me.LayoutControlItem15, Me.EmptySpaceItem7, Me.LayoutControlItem14})
        Me.lgRegulationDetails.Name = "lgRegulationDetails"
        Me.lgRegulationDetails.Size = New System.Drawing.Size(686, 470)
        Me.lgRegulationDetails.Text = "Decision Details"
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.DetailsGrid
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(686, 444)
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.btnPrintDecision
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 444)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(100, 26)
        Me.LayoutControlItem15.TextVisible = False
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(100, 444)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(476, 26)
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.btnSaveDecisions
        Me.LayoutControlItem14.Location = New System.Drawing.Point(576, 444)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(110, 26)
        Me.LayoutControlItem14.TextVisible = False
        '
        'lgRegulationDeadlines
        '
        Me.lgRegulationDeadlines.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem3})
        Me.lgRegulationDeadlines.Name = "lgRegulationDeadlines"
        Me.lgRegulationDeadlines.Size = New System.Drawing.Size(686, 470)
        Me.lgRegulationDeadlines.Text = "Related Deadlines"
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.GridControl3
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(686, 470)
        Me.LayoutControlItem3.TextVisible = False
        '
        'FilterControl1
        '
        Me.FilterControl1.Name = "FilterControl1"
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Size = New System.Drawing.Size(200, 720)
        Me.DockPanel1.Text = "Information"
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.btnCopyrightsAndTermsOfUse)
        Me.DockPanel1_Container.Controls.Add(Me.btnDisclaimers)
        Me.DockPanel1_Container.Controls.Add(Me.btnCredits)
        Me.DockPanel1_Container.Controls.Add(Me.btnContact)
        Me.DockPanel1_Container.Controls.Add(Me.btnCloseDock)
        Me.DockPanel1_Container.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        '
        'btnCopyrightsAndTermsOfUse
        '
        Me.btnCopyrightsAndTermsOfUse.Location = New System.Drawing.Point(10, 10)
        Me.btnCopyrightsAndTermsOfUse.Name = "btnCopyrightsAndTermsOfUse"
        Me.btnCopyrightsAndTermsOfUse.Size = New System.Drawing.Size(150, 28)
        Me.btnCopyrightsAndTermsOfUse.Text = "Terms of use"
        '
        'btnDisclaimers
        '
        Me.btnDisclaimers.Location = New System.Drawing.Point(10, 46)
        Me.btnDisclaimers.Name = "btnDisclaimers"
        Me.btnDisclaimers.Size = New System.Drawing.Size(150, 28)
        Me.btnDisclaimers.Text = "Disclaimer"
        '
        'btnCredits
        '
        Me.btnCredits.Location = New System.Drawing.Point(10, 82)
        Me.btnCredits.Name = "btnCredits"
        Me.btnCredits.Size = New System.Drawing.Size(150, 28)
        Me.btnCredits.Text = "Credits"
        '
        'btnContact
        '
        Me.btnContact.Location = New System.Drawing.Point(10, 118)
        Me.btnContact.Name = "btnContact"
        Me.btnContact.Size = New System.Drawing.Size(150, 28)
        Me.btnContact.Text = "Contact"
        '
        'btnCloseDock
        '
        Me.btnCloseDock.Location = New System.Drawing.Point(10, 170)
        Me.btnCloseDock.Name = "btnCloseDock"
        Me.btnCloseDock.Size = New System.Drawing.Size(150, 28)
        Me.btnCloseDock.Text = "Close"
        '
        'BarManager1
        '
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.itmPrintCurrent, Me.itmPrintMarked, Me.itmPrintAll, Me.btnSaveCurrent, Me.btnSaveMarked, Me.btnSaveAll})
        '
        'itmPrintCurrent
        '
        Me.itmPrintCurrent.Caption = "Current"
        Me.itmPrintCurrent.Id = 0
        Me.itmPrintCurrent.Name = "itmPrintCurrent"
        '
        'itmPrintMarked
        '
        Me.itmPrintMarked.Caption = "Marked"
        Me.itmPrintMarked.Id = 1
        Me.itmPrintMarked.Name = "itmPrintMarked"
        '
        'itmPrintAll
        '
        Me.itmPrintAll.Caption = "All"
        Me.itmPrintAll.Id = 2
        Me.itmPrintAll.Name = "itmPrintAll"
        '
        'btnSaveCurrent
        '
        Me.btnSaveCurrent.Caption = "Current"
        Me.btnSaveCurrent.Id = 3
        Me.btnSaveCurrent.Name = "btnSaveCurrent"
        '
        'btnSaveMarked
        '
        Me.btnSaveMarked.Caption = "Marked"
        Me.btnSaveMarked.Id = 4
        Me.btnSaveMarked.Name = "btnSaveMarked"
        '
        'btnSaveAll
        '
        Me.btnSaveAll.Caption = "All"
        Me.btnSaveAll.Id = 5
        Me.btnSaveAll.Name = "btnSaveAll"
        '
        'popupPrint
        '
        Me.popupPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.itmPrintCurrent), New DevExpress.XtraBars.LinkPersistInfo(Me.itmPrintMarked), New DevExpress.XtraBars.LinkPersistInfo(Me.itmPrintAll)})
        Me.popupPrint.Manager = Me.BarManager1
        Me.popupPrint.Name = "popupPrint"
        '
        'popupSave
        '
        Me.popupSave.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.btnSaveCurrent), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSaveMarked), New DevExpress.XtraBars.LinkPersistInfo(Me.btnSaveAll)})
        Me.popupSave.Manager = Me.BarManager1
        Me.popupSave.Name = "popupSave"
        '
        'Timer1
        '
        Me.Timer1.Interval = 5000
        '
        'm_SaveFileDialog
        '
        Me.m_SaveFileDialog.DefaultExt = "pdf"
        Me.m_SaveFileDialog.Filter = "PDF files|*.pdf"
        Me.m_SaveFileDialog.Title = "Please select the destination and the file name for the PDF file"
        '
        'frmCompendiumMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 720)
        Me.Controls.Add(Me.SplitContainerControl2)
        Me.Controls.Add(Me.DockPanel1)
        Me.Name = "frmCompendiumMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ELVONIA e-Compendium"
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl3.ResumeLayout(False)
        CType(Me.GridCriteria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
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
        CType(Me.GridDecisionsList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DetailsGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
