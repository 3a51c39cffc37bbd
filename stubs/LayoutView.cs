// Stand-in for the DevExpress WinForms suite: DevExpress.XtraGrid.Views.Layout (one card for the focused row).
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraEditors;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;
using DevExpress.XtraGrid.Views.Layout.Events;
using DevExpress.XtraLayout;

namespace DevExpress.XtraGrid.Views.Layout.Events
{
    public class LayoutViewCustomCardLayoutEventArgs : EventArgs
    {
        public LayoutViewCustomCardLayoutEventArgs(int rowHandle, LayoutViewCardDifferences differences) { RowHandle = rowHandle; CardDifferences = differences; }
        public int RowHandle { get; }
        public LayoutViewCardDifferences CardDifferences { get; }
    }

    public class LayoutViewVisibleRecordIndexChangedEventArgs : EventArgs
    {
        public LayoutViewVisibleRecordIndexChangedEventArgs(int index, int prev) { VisibleRecordIndex = index; PrevVisibleRecordIndex = prev; }
        public int VisibleRecordIndex { get; }
        public int PrevVisibleRecordIndex { get; }
    }
}

namespace DevExpress.XtraGrid.Views.Layout
{
    public enum LayoutViewMode { SingleRecord, Row, Column, MultiRow, MultiColumn, Carousel }
    public enum LayoutItemDifferenceType { Visibility, ItemVisibility }

    public class LayoutViewField : LayoutControlItem { public int EditorPreferredWidth; }
    public class LayoutViewCard : LayoutControlGroup { public bool AllowHide = true; }
    public class LayoutViewFieldValueStyleEventArgs : EventArgs { }

    /// <summary>Per-card changes asked for in CustomCardLayout; only visibility has an effect.</summary>
    public class LayoutViewCardDifferences
    {
        readonly Dictionary<string, bool> _vis = new Dictionary<string, bool>();
        public void AddItemDifference(string itemName, LayoutItemDifferenceType type, object value)
        {
            // The type argument is ignored. Any bool value records a show-or-hide for that item
            // name and any other value is dropped, whereas DevExpress applies the kind of
            // difference the type names.
            if (itemName != null && value is bool b) _vis[itemName] = b;
        }
        internal bool Shows(string name) => name == null || !_vis.TryGetValue(name, out var v) || v;
    }

    /// <summary>Shows one card for the focused row: a caption and an in-place editor per visible field, with buttons to move between records.</summary>
    public class LayoutView : BaseView
    {
        Panel _card;
        Label _pos;
        Button _prevBtn, _nextBtn;
        bool _pending;
        readonly List<Line> _rows = new List<Line>();

        class Line { public Control Ctl; public Label Cap; public int H; public List<Line> Kids; }

        public LayoutView() { Columns = new LayoutViewColumnCollection { View = this }; }
        public LayoutViewColumnCollection Columns { get; }
        public BaseItemCollection HiddenItems { get; } = new BaseItemCollection();
        public LayoutViewCard TemplateCard { get; set; }
        /// <summary>
        /// CardCaptionFormat, CardMinSize, ActiveFilterEnabled, ShowButtonMode, OptionsHeaderPanel,
        /// OptionsMultiRecordMode, SortInfo and FormatConditions are stored but never read by this
        /// class, so none of them changes the card, while DevExpress applies them.
        /// </summary>
        public string CardCaptionFormat;
        public Size CardMinSize;
        public bool ActiveFilterEnabled = true;
        public ShowButtonModeEnum ShowButtonMode;
        public readonly ViewOptions OptionsHeaderPanel = new ViewOptions(), OptionsMultiRecordMode = new ViewOptions();
        public readonly List<GridColumnSortInfo> SortInfo = new List<GridColumnSortInfo>();
        public readonly List<StyleFormatCondition> FormatConditions = new List<StyleFormatCondition>();
        public event EventHandler<LayoutViewCustomCardLayoutEventArgs> CustomCardLayout;
        public event EventHandler<LayoutViewVisibleRecordIndexChangedEventArgs> VisibleRecordIndexChanged;
        /// <summary>
        /// Neither these events nor CustomFieldValueStyle is ever raised in this stub, so their
        /// handlers never run; DevExpress raises them while drawing and styling card fields.
        /// </summary>
        public event EventHandler<RowCellCustomDrawEventArgs> CustomDrawCardFieldValue, CustomDrawCardFieldCaption;
        public event EventHandler<LayoutViewFieldValueStyleEventArgs> CustomFieldValueStyle;
        internal override IEnumerable<GridColumn> Cols => Columns;

        internal override void Populate()
        {
            foreach (PropertyDescriptor p in Src.GetItemProperties(null))
                Columns.Add(new LayoutViewColumn { FieldName = p.Name, Name = "col" + p.Name, LayoutViewField = new LayoutViewField { Name = "field" + p.Name } });
        }

        internal override Control CreateUI()
        {
            var ui = new Panel { BackColor = SystemColors.Window };
            var nav = new Panel { Dock = DockStyle.Top, Height = 26 };
            _prevBtn = new Button { Text = "<", Width = 30, Dock = DockStyle.Left };
            _nextBtn = new Button { Text = ">", Width = 30, Dock = DockStyle.Right };
            _pos = new Label { Dock = DockStyle.Fill, TextAlign = ContentAlignment.MiddleCenter };
            _prevBtn.Click += (s, e) => FocusedRowHandle--;
            _nextBtn.Click += (s, e) => FocusedRowHandle++;
            nav.Controls.AddRange(new Control[] { _pos, _prevBtn, _nextBtn });
            _card = new Panel { Dock = DockStyle.Fill, AutoScroll = true };
            ui.Controls.AddRange(new Control[] { _card, nav });
            _card.Resize += (s, e) => Arrange();
            ui.HandleCreated += (s, e) => Rebuild();
            return ui;
        }

        internal override void OnBound() => Schedule();
        internal override void OnListChanged(ListChangedEventArgs e) => Schedule();
        internal override void ColumnsChanged() => Schedule();
        public override void RefreshData() => Schedule();

        internal override void OnFocusMoved(int prev, int now)
        {
            VisibleRecordIndexChanged?.Invoke(this, new LayoutViewVisibleRecordIndexChangedEventArgs(now, prev));
            Schedule();
        }

        void Schedule()
        {
            if (UI == null || !UI.IsHandleCreated || _pending) return;
            _pending = true;
            UI.BeginInvoke((Action)(() => { _pending = false; Rebuild(); }));
        }

        /// <summary>
        /// Only one card is ever built, for the focused row, whereas DevExpress can show several
        /// cards at a time.
        /// </summary>
        void Rebuild()
        {
            if (_card == null) return;
            _card.SuspendLayout();
            foreach (var c in _card.Controls.Cast<Control>().ToList()) c.Dispose();
            _rows.Clear();
            int h = FocusedRowHandle, n = RowCount;
            _pos.Text = n == 0 ? "" : $"{h + 1} / {n}";
            _prevBtn.Enabled = h > 0;
            _nextBtn.Enabled = h >= 0 && h < n - 1;
            if (Row(h) != null)
            {
                var diff = new LayoutViewCardDifferences();
                CustomCardLayout?.Invoke(this, new LayoutViewCustomCardLayoutEventArgs(h, diff));
                var used = new HashSet<GridColumn>();
                _rows.AddRange(Build(TemplateCard?.Items ?? Enumerable.Empty<BaseLayoutItem>(), _card, h, diff, used));
                var rest = Columns.Where(c => !used.Contains(c)).Select(c => (BaseLayoutItem)c.LayoutViewField).Where(f => f != null);
                _rows.AddRange(Build(rest, _card, h, diff, used));
            }
            _card.ResumeLayout();
            Arrange();
        }

        List<Line> Build(IEnumerable<BaseLayoutItem> items, Control host, int h, LayoutViewCardDifferences diff, HashSet<GridColumn> used)
        {
            var rows = new List<Line>();
            foreach (var it in items.OrderBy(i => i.Location.Y).ThenBy(i => i.Location.X).ToList())
            {
                if (it is LayoutViewField f)
                {
                    var col = Columns.FirstOrDefault(c => c.LayoutViewField == f);
                    if (col == null || !used.Add(col) || HiddenItems.Contains(f) || !diff.Shows(f.Name)) continue;
                    var ed = Editor(col, h);
                    bool memo = ed is MemoEdit;
                    var r = new Line { Ctl = ed, H = memo ? Math.Min(Math.Max(f.Size.Height - 6, 22), 120) : 22 };
                    if (memo) ed.Height = r.H;
                    if (f.TextVisible && col.OptionsColumn.ShowCaption)
                        r.Cap = new Label { Text = (f.Text ?? col.Caption) + ":", AutoEllipsis = true, Font = new Font(host.Font, FontStyle.Bold) };
                    if (r.Cap != null) host.Controls.Add(r.Cap);
                    host.Controls.Add(ed);
                    rows.Add(r);
                }
                else if (it is LayoutControlGroup g && !HiddenItems.Contains(g))
                {
                    var box = new GroupBox { Text = g.Text };
                    var kids = Build(g.Items, box, h, diff, used);
                    if (kids.Count == 0) { box.Dispose(); continue; }
                    host.Controls.Add(box);
                    rows.Add(new Line { Ctl = box, Kids = kids });
                }
            }
            return rows;
        }

        void Arrange()
        {
            if (_card == null || _rows.Count == 0) return;
            var o = _card.AutoScrollPosition;
            Place(_rows, o.X + 4, o.Y + 4, _card.ClientSize.Width - 8 - (_card.VerticalScroll.Visible ? 0 : SystemInformation.VerticalScrollBarWidth));
        }

        /// <summary>
        /// Fields stack one per line with a fixed 130-pixel caption column and 22-pixel editors
        /// (memo editors up to 120). Item widths and positions are ignored, whereas DevExpress
        /// places card items at their layout positions and sizes.
        /// </summary>
        static int Place(List<Line> rows, int x, int y, int w)
        {
            foreach (var r in rows)
            {
                if (r.Kids != null)
                {
                    int bottom = Place(r.Kids, 6, 18, w - 12);
                    r.Ctl.SetBounds(x, y, w, bottom + 6);
                    y += bottom + 10;
                    continue;
                }
                int cw = r.Cap == null ? 0 : 130;
                r.Cap?.SetBounds(x, y + 3, cw - 4, 18);
                r.Ctl.SetBounds(x + cw, y, Math.Max(w - cw, 20), r.H);
                y += r.H + 4;
            }
            return y;
        }
    }
}
