// Stand-in for the DevExpress WinForms suite: DevExpress.XtraGrid (grid control, columns, base and grid views).
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.Data;
using DevExpress.LookAndFeel;
using DevExpress.Utils;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraGrid.Views.Grid;
using DevExpress.XtraGrid.Views.Layout;

namespace DevExpress.XtraEditors.Repository
{
    public class RepositoryItemCollection : Collection<RepositoryItem>
    {
        public void AddRange(RepositoryItem[] items) { foreach (var i in items) Add(i); }
    }
}

namespace DevExpress.XtraGrid
{
    public enum ColumnSortMode { Default, Value, DisplayText, Custom }

    public class StyleFormatCondition { }

    public class NavigatorButton { public bool Visible = true, Enabled = true; }
    public class NavigatorButtons
    {
        public readonly NavigatorButton Append = new NavigatorButton(), CancelEdit = new NavigatorButton(), Edit = new NavigatorButton(),
            EndEdit = new NavigatorButton(), Remove = new NavigatorButton();
    }
    public class EmbeddedNavigator { public readonly NavigatorButtons Buttons = new NavigatorButtons(); }

    public class ViewCollection : Collection<BaseView>
    {
        public void AddRange(BaseView[] views) { foreach (var v in views) if (!Contains(v)) Add(v); }
    }

    /// <summary>Shows the rows of DataSource (BindingSource, DataView or DataTable) through its MainView.</summary>
    public class GridControl : UserControl, ISupportInitialize
    {
        object _ds;
        string _dm = "";
        BaseView _main;
        bool _init;
        internal BindingSource Src;

        public GridControl() { Size = new Size(400, 200); }
        public ViewCollection ViewCollection { get; } = new ViewCollection();
        public ViewCollection Views => ViewCollection;
        public RepositoryItemCollection RepositoryItems { get; } = new RepositoryItemCollection();
        /// <summary>
        /// Navigator buttons are plain settings here, and no navigator bar is drawn.
        /// </summary>
        public EmbeddedNavigator EmbeddedNavigator { get; } = new EmbeddedNavigator();
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public event EventHandler DataSourceChanged;

        public BaseView FocusedView => _main;
        /// <summary>
        /// Only the control of MainView is placed in the grid. Other views in ViewCollection are
        /// bound to the data but never shown, unlike the library, where detail views appear inside
        /// master rows.
        /// </summary>
        public BaseView MainView
        {
            get => _main;
            set
            {
                _main = value;
                Controls.Clear();
                if (value == null) return;
                if (!Views.Contains(value)) Views.Insert(0, value);
                value.GridControl = this;
                var ui = value.GetUI();
                ui.Dock = DockStyle.Fill;
                Controls.Add(ui);
            }
        }

        public object DataSource { get => _ds; set { _ds = value; Rebind(); } }
        public string DataMember { get => _dm; set { _dm = value ?? ""; Rebind(); } }

        void Rebind()
        {
            if (Src != null) { Src.ListChanged -= OnList; Src.CurrentChanged -= OnCurrent; }
            Src = _ds == null ? null : _ds as BindingSource ?? new BindingSource(_ds, _dm);
            if (Src != null) { Src.ListChanged += OnList; Src.CurrentChanged += OnCurrent; }
            foreach (var v in Views) v.Bind(!_init);
            if (_init) return;
            DataSourceChanged?.Invoke(this, EventArgs.Empty);
            foreach (var v in Views.ToList()) v.OnDataSourceChanged();
        }

        void OnList(object s, ListChangedEventArgs e)
        {
            foreach (var v in Views) v.OnListChanged(e);
            // Mono raises no CurrentItemChanged when a filter empties the list, as .NET does.
            if (e.ListChangedType == ListChangedType.Reset && Src.Count == 0)
                typeof(BindingSource).GetMethod("OnCurrentItemChanged", System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance).Invoke(Src, new object[] { EventArgs.Empty });
        }
        void OnCurrent(object s, EventArgs e) { foreach (var v in Views) v.OnCurrent(); }

        public void BeginInit() => _init = true;
        public void EndInit() { _init = false; foreach (var v in Views) v.Bind(true); }
    }
}

namespace DevExpress.XtraGrid.Columns
{
    public class OptionsColumn
    {
        public bool AllowEdit = true, AllowFocus = true, AllowMove = true, AllowShowHide = true, AllowSort = true,
            AllowFilter = true, ReadOnly, ShowCaption = true, ShowInCustomizationForm = true, FixedWidth;
    }

    public class GridColumn
    {
        string _cap, _field = "";
        bool _vis;
        int _vi = -1;
        RepositoryItem _edit;
        internal BaseView View;

        public string Name { get; set; } = "";
        public string FieldName { get => _field; set { _field = value ?? ""; Changed(); } }
        public string Caption { get => _cap ?? CustomizationCaption ?? _field; set { _cap = value; Changed(); } }
        public bool Visible { get => _vis; set { _vis = value; Changed(); } }
        public int VisibleIndex { get => _vis ? _vi : -1; set { _vi = value; _vis = value >= 0; Changed(); } }
        public RepositoryItem ColumnEdit { get => _edit; set { _edit = value; Changed(); } }
        /// <summary>
        /// Width serves only as a fill weight in GridView, so columns share the grid's width in
        /// proportion rather than taking pixel widths.
        /// </summary>
        public int Width = 75;
        /// <summary>
        /// UnboundExpression is never evaluated here. In GridView, a column whose FieldName the
        /// source lacks gets an empty cell, unlike the library's computed unbound columns.
        /// </summary>
        public string CustomizationCaption, ToolTip, UnboundExpression;
        public UnboundColumnType UnboundType;
        public ShowButtonModeEnum ShowButtonMode;
        public ColumnSortMode SortMode;
        public readonly OptionsColumn OptionsColumn = new OptionsColumn(), OptionsFilter = new OptionsColumn();
        public readonly AppearanceObject AppearanceCell = new AppearanceObject(), AppearanceHeader = new AppearanceObject();
        void Changed() => View?.ColumnsChanged();
    }

    public class LayoutViewColumn : GridColumn { public LayoutViewField LayoutViewField { get; set; } }

    public class GridColumnSortInfo
    {
        public GridColumnSortInfo(GridColumn column, ColumnSortOrder order) { Column = column; SortOrder = order; }
        public GridColumn Column { get; }
        public ColumnSortOrder SortOrder { get; }
    }

    public class ColumnCollection<T> : Collection<T> where T : GridColumn
    {
        internal BaseView View;
        public T this[string fieldName] => this.FirstOrDefault(c => c.FieldName == fieldName) ?? this.FirstOrDefault(c => c.Name == fieldName);
        public void AddRange(T[] columns) { foreach (var c in columns) Add(c); }
        protected override void InsertItem(int index, T item) { base.InsertItem(index, item); item.View = View; View?.ColumnsChanged(); }
        protected override void RemoveItem(int index) { base.RemoveItem(index); View?.ColumnsChanged(); }
        protected override void ClearItems() { base.ClearItems(); View?.ColumnsChanged(); }
    }
    public class GridColumnCollection : ColumnCollection<GridColumn> { }
    public class LayoutViewColumnCollection : ColumnCollection<LayoutViewColumn> { }
}

namespace DevExpress.XtraGrid.Views.Base
{
    public enum ScrollVisibility { Never, Always, Auto }
    public enum ShowButtonModeEnum { Default, ShowAlways, ShowForFocusedRow, ShowForFocusedCell, ShowOnlyInEditor }
    public enum GridAnimationType { Default, AnimateAllContent, AnimateFocusedItem, NeverAnimate }
    public enum ShowFilterPanelMode { Default, ShowAlways, Never }

    public class FocusedRowChangedEventArgs : EventArgs
    {
        public FocusedRowChangedEventArgs(int prev, int focused) { PrevFocusedRowHandle = prev; FocusedRowHandle = focused; }
        public int PrevFocusedRowHandle { get; }
        public int FocusedRowHandle { get; }
    }

    public class RowCellCustomDrawEventArgs : EventArgs { }

    /// <summary>Plain option flags of the views (OptionsView, OptionsBehavior, OptionsCustomization...).</summary>
    public class ViewOptions
    {
        /// <summary>
        /// Of these flags, the views here read only Editable of OptionsBehavior and
        /// NewItemRowPosition of OptionsView. The rest are kept but change nothing, unlike the
        /// library.
        /// </summary>
        public bool Editable = true, AllowExpandCollapse, AllowRuntimeCustomization, AllowFilter, AllowSort, AllowGroup,
            ShowGroupCardCaptions, ShowGroupCardIndents, ShowGroupCards, ShowGroupFields, ShowGroupHiddenItems, ShowGroupLayout,
            ShowGroupLayoutTreeView, ShowGroupView, ShowResetShrinkButtons, ShowSaveLoadLayoutButtons, UseAdvancedRuntimeCustomization,
            EnableCarouselModeButton, EnableColumnModeButton, EnableCustomizeButton, EnableMultiColumnModeButton, EnableMultiRowModeButton,
            EnableRowModeButton, EnableSingleModeButton, ShowCarouselModeButton, ShowColumnModeButton, ShowCustomizeButton,
            ShowMultiColumnModeButton, ShowMultiRowModeButton, ShowPanButton, ShowRowModeButton, ShowSingleModeButton,
            StretchCardToViewHeight, AllowHotTrackFields, ShowCardExpandButton, ShowCardFieldBorders, ShowFieldHints,
            ShowHeaderPanel = true, ShowGroupPanel = true, EnableColumnMenu, EnableAppearanceFocusedCell;
        public DefaultBoolean AllowAddRows, AllowDeleteRows;
        public ScrollVisibility ScrollVisibility;
        public GridAnimationType AnimationType;
        public ShowFilterPanelMode ShowFilterPanelMode;
        public LayoutViewMode ViewMode;
        public NewItemRowPosition NewItemRowPosition;
    }

    public class ViewAppearances
    {
        public readonly AppearanceObject CardCaption = new AppearanceObject(), FieldCaption = new AppearanceObject(),
            FieldValue = new AppearanceObject(), ViewBackground = new AppearanceObject(), HeaderPanel = new AppearanceObject(),
            Row = new AppearanceObject(), FocusedRow = new AppearanceObject();
    }

    /// <summary>Base of the views: the data API over the grid's binding source (row handle = index in the bound list).</summary>
    public abstract class BaseView : Component, ISupportInitialize
    {
        GridControl _gc;
        GridColumn _focusedCol;
        int _prev = -1;
        Control _ui;

        public string Name { get; set; }
        public readonly ViewOptions OptionsBehavior = new ViewOptions(), OptionsCustomization = new ViewOptions(),
            OptionsView = new ViewOptions(), OptionsSelection = new ViewOptions(), OptionsMenu = new ViewOptions();
        public readonly ViewAppearances Appearance = new ViewAppearances(), AppearancePrint = new ViewAppearances();
        public event EventHandler DataSourceChanged;
        public event EventHandler<FocusedRowChangedEventArgs> FocusedRowChanged;

        public GridControl GridControl
        {
            get => _gc;
            set { _gc = value; if (value != null && !value.Views.Contains(this)) value.Views.Add(this); Bind(false); }
        }
        internal BindingSource Src => _gc?.Src;
        internal abstract IEnumerable<GridColumn> Cols { get; }
        internal abstract Control CreateUI();
        internal Control GetUI() => _ui ?? (_ui = CreateUI());
        internal Control UI => _ui;

        internal void Bind(bool populate)
        {
            if (populate && Src != null && !Cols.Any()) Populate();
            _prev = FocusedRowHandle;
            OnBound();
        }
        internal virtual void Populate() { }
        internal virtual void OnBound() { }
        internal void OnDataSourceChanged() => DataSourceChanged?.Invoke(this, EventArgs.Empty);
        internal virtual void OnListChanged(ListChangedEventArgs e) { }
        internal virtual void OnCurrent()
        {
            int h = FocusedRowHandle;
            if (h == _prev) return;
            int p = _prev;
            _prev = h;
            FocusedRowChanged?.Invoke(this, new FocusedRowChangedEventArgs(p, h));
            OnFocusMoved(p, h);
        }
        internal virtual void OnFocusMoved(int prev, int now) { }
        internal virtual void ColumnsChanged() { }
        internal bool Editable(GridColumn c) =>
            OptionsBehavior.Editable && c.OptionsColumn.AllowEdit && !c.OptionsColumn.ReadOnly && !(c.ColumnEdit?.ReadOnly ?? false);

        /// <summary>
        /// A row handle is the index in the bound list, because these views neither sort nor group.
        /// The library uses negative handles for group and new-item rows.
        /// </summary>
        internal object Row(int h) => Src != null && h >= 0 && h < Src.Count ? Src[h] : null;
        public int RowCount => Src?.Count ?? 0;
        public int FocusedRowHandle
        {
            get => Src == null || Src.Count == 0 ? int.MinValue : Src.Position;
            set { if (Src != null && value >= 0 && value < Src.Count) Src.Position = value; }
        }
        public GridColumn FocusedColumn
        {
            get => _focusedCol ?? Cols.FirstOrDefault(c => c.Visible) ?? Cols.FirstOrDefault();
            set => _focusedCol = value;
        }
        public object GetFocusedRow() => Row(FocusedRowHandle);
        public DataRow GetFocusedDataRow() => GetDataRow(FocusedRowHandle);
        public DataRow GetDataRow(int rowHandle) => (Row(rowHandle) as DataRowView)?.Row;
        public object GetRowCellValue(int rowHandle, string fieldName) => DataUtil.Get(Row(rowHandle), fieldName);
        public object GetFocusedRowCellValue(string fieldName) => GetRowCellValue(FocusedRowHandle, fieldName);
        public object GetFocusedRowCellValue(GridColumn column) => GetRowCellValue(FocusedRowHandle, column?.FieldName);
        public string GetFocusedRowCellDisplayText(string fieldName) => DataUtil.Text(GetFocusedRowCellValue(fieldName));
        public void SetFocusedRowCellValue(string fieldName, object value) => DataUtil.Set(GetFocusedRow(), fieldName, value);
        /// <summary>
        /// Both mappings return their argument unchanged here, since visible order and data order
        /// never differ in these views.
        /// </summary>
        public int GetVisibleRowHandle(int rowVisibleIndex) => rowVisibleIndex;
        public int ViewRowHandleToDataSourceIndex(int rowHandle) => rowHandle;

        /// <summary>
        /// The new row is committed and focused at once, and any EndEdit error is dropped. The
        /// library keeps it as a row being edited until it is posted.
        /// </summary>
        public void AddNewRow()
        {
            if (Src == null) return;
            var row = Src.AddNew();
            try { (row as IEditableObject)?.EndEdit(); } catch (Exception) { }
            FocusedRowHandle = Src.IndexOf(row);
        }
        public void DeleteRow(int rowHandle) { if (Row(rowHandle) != null) Src.RemoveAt(rowHandle); }
        public virtual void SelectRow(int rowHandle) { }
        public virtual void RefreshData() => _ui?.Refresh();
        public virtual void UpdateCurrentRow() { try { Src?.EndEdit(); } catch (Exception) { } }
        /// <summary>
        /// Both do nothing here, while the library clears the selection and recalculates summaries.
        /// </summary>
        public void CancelSelection() { }
        public void UpdateSummary() { }
        public void Focus() => _ui?.Focus();
        public void BeginInit() { }
        public void EndInit() { }

        /// <summary>Creates an editor for a cell of the given column, bound to the given row.</summary>
        internal BaseEdit Editor(GridColumn c, int h)
        {
            var ed = (c.ColumnEdit ?? new RepositoryItemTextEdit()).NewEditor();
            ed.View = this;
            ed.Column = c;
            ed.Locked = !Editable(c);
            ed.Load(GetRowCellValue(h, c.FieldName));
            ed.Post = v => DataUtil.Set(Row(h), c.FieldName, v);
            return ed;
        }
    }
}

namespace DevExpress.XtraGrid.Views.Grid
{
    public enum NewItemRowPosition { None, Top, Bottom }
    public enum DrawFocusRectStyle { None, CellFocus, RowFocus, RowFullFocus }

    public class CustomRowCellEditEventArgs : EventArgs
    {
        public CustomRowCellEditEventArgs(int rowHandle, GridColumn column, RepositoryItem item) { RowHandle = rowHandle; Column = column; RepositoryItem = item; }
        public int RowHandle { get; }
        public GridColumn Column { get; }
        public RepositoryItem RepositoryItem { get; set; }
    }

    /// <summary>Rows in a DataGridView with the visible columns; ColumnEdit items become check, link, button, combo or popup cells.</summary>
    public class GridView : BaseView
    {
        DataGridView G;
        Button _add;
        string _sig;
        bool _wasCurrent;

        public GridView() { Columns = new GridColumnCollection { View = this }; }
        public GridColumnCollection Columns { get; }
        public DrawFocusRectStyle FocusRectStyle;
        public event EventHandler<CustomRowCellEditEventArgs> CustomRowCellEdit;
        public event EventHandler<SelectionChangedEventArgs> SelectionChanged;
        internal override IEnumerable<GridColumn> Cols => Columns;
        public int TopRowIndex => Math.Max(G?.FirstDisplayedScrollingRowIndex ?? 0, 0);

        internal override void Populate()
        {
            int i = 0;
            foreach (PropertyDescriptor p in Src.GetItemProperties(null))
                Columns.Add(new GridColumn { FieldName = p.Name, Name = "col" + p.Name, VisibleIndex = i++ });
        }

        internal override Control CreateUI()
        {
            G = new DataGridView
            {
                AutoGenerateColumns = false, AllowUserToAddRows = false, AllowUserToDeleteRows = false, MultiSelect = false,
                SelectionMode = DataGridViewSelectionMode.FullRowSelect, EditMode = DataGridViewEditMode.EditOnEnter,
                AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill, RowHeadersWidth = 22,
                BackgroundColor = SystemColors.Window, BorderStyle = BorderStyle.None, Dock = DockStyle.Fill
            };
            // A button under the grid that calls AddNewRow replaces the library's new-item row.
            // Top and Bottom positions both put it at the bottom.
            _add = new Button { Text = "Click here to add a new row", Dock = DockStyle.Bottom, Visible = false, FlatStyle = FlatStyle.Flat };
            _add.Click += (s, e) => AddNewRow();
            G.DataError += (s, e) => e.ThrowException = false;
            G.HandleCreated += (s, e) => { _sig = null; Build(); };
            G.CellMouseDown += (s, e) => _wasCurrent = G.CurrentCell != null && G.CurrentCell.RowIndex == e.RowIndex && G.CurrentCell.ColumnIndex == e.ColumnIndex;
            G.CellContentClick += (s, e) => Cell(e, false);
            G.CellClick += (s, e) => Cell(e, true);
            G.CurrentCellChanged += (s, e) => { if (G.CurrentCell != null) FocusedColumn = Col(G.CurrentCell.ColumnIndex); };
            G.CellEnter += (s, e) => { if (G.ContainsFocus) Col(e.ColumnIndex)?.ColumnEdit?.OnEnter(Col(e.ColumnIndex).ColumnEdit); };
            G.CellBeginEdit += (s, e) => CustomRowCellEdit?.Invoke(this, new CustomRowCellEditEventArgs(e.RowIndex, Col(e.ColumnIndex), Col(e.ColumnIndex)?.ColumnEdit));
            G.CellValidating += (s, e) => Validate(e);
            G.CellEndEdit += (s, e) => { var ri = Col(e.ColumnIndex)?.ColumnEdit; ri?.OnValidating(ri, new CancelEventArgs()); ri?.OnLeave(ri); };
            // Mono's grid shows no column errors of a row; its combo cell shows a look-up's value, not its text,
            // preselects the first item and stores the chosen text.
            G.CellFormatting += (s, e) =>
            {
                var f = G.Columns[e.ColumnIndex].DataPropertyName;
                if (f != "" && e.RowIndex >= 0 && G.Rows[e.RowIndex].DataBoundItem is IDataErrorInfo i) G[e.ColumnIndex, e.RowIndex].ErrorText = i[f];
                var x = (Col(e.ColumnIndex)?.ColumnEdit as RepositoryItemLookUpEditBase)?.Entries().FirstOrDefault(n => DataUtil.Same(n.Value, e.Value));
                if (x != null) { e.Value = x.Text; e.FormattingApplied = true; }
            };
            G.EditingControlShowing += (s, e) => { if (e.Control is ComboBox cb && G.CurrentCell.Value is DBNull) cb.SelectedIndex = -1; };
            G.CellValueChanged += (s, e) =>
            {
                if (e.RowIndex < 0 || !(Col(e.ColumnIndex)?.ColumnEdit is RepositoryItemLookUpEditBase lu)) return;
                var c = G[e.ColumnIndex, e.RowIndex];
                var v = Equals(c.Value, "") ? DBNull.Value : lu.Entries().FirstOrDefault(n => Equals(n.Text, c.Value))?.Value;
                if (v != null && !Equals(v, c.Value)) c.Value = v;
            };
            G.CellValueChanged += (s, e) => { var ri = Col(e.ColumnIndex)?.ColumnEdit; ri?.OnEditValueChanged(ri); };
            G.SelectionChanged += (s, e) => SelectionChanged?.Invoke(this, new SelectionChangedEventArgs(CollectionChangeAction.Refresh, FocusedRowHandle));
            OnBound();
            var ui = new Panel();
            ui.Controls.AddRange(new Control[] { G, _add });
            return ui;
        }

        static string Head(GridColumn c) => c.OptionsColumn.ShowCaption ? c.Caption : "";
        GridColumn Col(int i) => i >= 0 && i < G.Columns.Count ? (GridColumn)G.Columns[i].Tag : null;

        internal override void OnBound()
        {
            if (G == null) return;
            Build();
            if (G.DataSource != Src) G.DataSource = Src;
        }

        internal override void ColumnsChanged() => Build();

        internal override void OnListChanged(ListChangedEventArgs e)
        {
            if (G != null && G.IsHandleCreated) G.BeginInvoke((Action)Resync);
        }

        void Resync()
        {
            if (Src == null || G.Rows.Count == Src.Count) return;
            int p = Src.Position;
            G.DataSource = null;
            G.DataSource = Src;
            FocusedRowHandle = p;
        }

        string Sig() => string.Join(";", Columns.Where(c => c.Visible).OrderBy(c => c.VisibleIndex)
            .Select(c => c.FieldName + "|" + DataUtil.Has(Src, c.FieldName) + "|" + c.ColumnEdit?.GetType().Name + "|" + Editable(c)));

        void Build()
        {
            if (G == null) return;
            var sig = Sig();
            if (sig == _sig)
            {
                foreach (DataGridViewColumn d in G.Columns) d.HeaderText = Head((GridColumn)d.Tag);
                return;
            }
            _sig = sig;
            _add.Visible = OptionsView.NewItemRowPosition != NewItemRowPosition.None && OptionsBehavior.Editable;
            var ds = G.DataSource;
            G.DataSource = null;
            G.Columns.Clear();
            foreach (var c in Columns.Where(c => c.Visible).OrderBy(c => c.VisibleIndex))
            {
                var ri = c.ColumnEdit;
                DataGridViewColumn d;
                if (ri is RepositoryItemCheckEdit) d = new DataGridViewCheckBoxColumn { ReadOnly = true };
                else if (ri is RepositoryItemHyperLinkEdit) d = new DataGridViewLinkColumn { ReadOnly = true };
                else if (ri is RepositoryItemLookUpEditBase lu)
                    d = new DataGridViewComboBoxColumn
                    {
                        DataSource = lu.Entries(), DisplayMember = "Text", ValueMember = "Value",
                        DisplayStyle = DataGridViewComboBoxDisplayStyle.DropDownButton, ReadOnly = !Editable(c)
                    };
                else if (ri is RepositoryItemButtonEdit be && !(ri is RepositoryItemPopupBase))
                    d = new DataGridViewButtonColumn { Text = be.Buttons.Count > 0 ? be.Buttons[0].Glyph : "...", UseColumnTextForButtonValue = true, ReadOnly = true };
                else d = new DataGridViewTextBoxColumn { ReadOnly = !Editable(c) || ri is RepositoryItemPopupContainerEdit };
                d.HeaderText = Head(c);
                d.Name = c.Name;
                d.Tag = c;
                d.FillWeight = Math.Max(c.Width, 10);
                // Header clicks never sort here, whatever SortMode or AllowSort say, whereas the
                // library's grid view sorts on a header click.
                d.SortMode = DataGridViewColumnSortMode.NotSortable;
                d.DataPropertyName = DataUtil.Has(Src, c.FieldName) ? c.FieldName : "";
                if (c.AppearanceCell.TextOptions.WordWrap == WordWrap.Wrap) d.DefaultCellStyle.WrapMode = DataGridViewTriState.True;
                G.Columns.Add(d);
            }
            G.DataSource = ds;
        }

        void Cell(DataGridViewCellEventArgs e, bool click)
        {
            var c = Col(e.ColumnIndex);
            if (e.RowIndex < 0 || c == null) return;
            var ri = c.ColumnEdit;
            bool popup = ri is RepositoryItemPopupContainerEdit, button = ri is RepositoryItemButtonEdit && !(ri is RepositoryItemPopupBase);
            bool content = button || ri is RepositoryItemCheckEdit || ri is RepositoryItemHyperLinkEdit;
            if (click && !popup && !content) { if (_wasCurrent) ri?.OnClick(ri); return; }
            if (click ? !popup : !content) return;
            FocusedRowHandle = e.RowIndex;
            FocusedColumn = c;
            var r = G.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, false);
            // A throwaway editor is built for the clicked cell, acts once as if its button was
            // pressed, and is then disposed. No in-place editor stays open as it does in the
            // library.
            using (var ed = Editor(c, e.RowIndex))
            {
                ed.Anchor = G;
                ed.AnchorAt = new Point(r.Left, r.Bottom);
                ed.Act(null);
                if (button) ri.OnMouseUp(ed, new MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0));
            }
        }

        void Validate(DataGridViewCellValidatingEventArgs e)
        {
            var ri = Col(e.ColumnIndex)?.ColumnEdit;
            if (ri == null || !G.IsCurrentCellInEditMode || e.FormattedValue == null) return;
            var m = (ri as RepositoryItemTextEdit)?.Mask;
            // A RegEx mask keeps the cell in edit until its text matches.
            e.Cancel = m?.MaskType == XtraEditors.Mask.MaskType.RegEx && !System.Text.RegularExpressions.Regex.IsMatch(e.FormattedValue.ToString(), "^(" + m.EditMask + ")?$");
            var old = G[e.ColumnIndex, e.RowIndex].FormattedValue;
            if (e.Cancel || DataUtil.Same(old, e.FormattedValue)) return;
            // The changing event gets the cell's formatted values, old and new, rather than the
            // editor's edit values as in the library. For a look-up column these are display
            // texts.
            var a = new ChangingEventArgs(old, e.FormattedValue);
            ri.OnEditValueChanging(ri, a);
            if (a.Cancel) G.CancelEdit();
        }

        public override void SelectRow(int rowHandle) { if (G != null && rowHandle >= 0 && rowHandle < G.Rows.Count) G.Rows[rowHandle].Selected = true; }
        public override void RefreshData() { G?.Invalidate(); }
        public override void UpdateCurrentRow() { G?.EndEdit(); base.UpdateCurrentRow(); }
    }
}

namespace DevExpress.XtraGrid.Views.Card
{
    /// <summary>Card view kept as a plain view over the same rows; nothing extra is shown.</summary>
    public class CardView : BaseView
    {
        public CardView() { Columns = new GridColumnCollection { View = this }; }
        public GridColumnCollection Columns { get; }
        public int FocusedCardTopFieldIndex;
        public ScrollVisibility VertScrollVisibility;
        internal override IEnumerable<GridColumn> Cols => Columns;
        internal override Control CreateUI() => new Panel();
    }
}
