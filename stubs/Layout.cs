// Stand-in for the DevExpress WinForms suite: DevExpress.XtraLayout and DevExpress.XtraTab on Windows Forms.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.LookAndFeel;
using DevExpress.Utils;

namespace DevExpress.XtraLayout.Utils
{
    public struct Padding
    {
        public Padding(int left, int right, int top, int bottom) { Left = left; Right = right; Top = top; Bottom = bottom; }
        public int Left, Right, Top, Bottom;
    }
}

namespace DevExpress.XtraLayout
{
    public enum TextAlignModeItem { UseParentOptions, AutoSize, CustomSize }
    public enum SizeConstraintsType { Default, SupportHorzAlignment, Custom }

    public class LayoutItemOptions { public string ToolTip, ToolTipTitle, IconToolTip, IconToolTipTitle; public ToolTipIconType ToolTipIconType, IconToolTipIconType; public int TextToControlDistance; }

    public class BaseItemCollection : Collection<BaseLayoutItem>
    {
        public void AddRange(BaseLayoutItem[] items) { foreach (var i in items) Add(i); }
    }

    public class BaseLayoutItem : Component, ISupportInitialize
    {
        string _text;
        public string Name { get; set; }
        public string Text { get => _text; set { _text = value; Changed(); } }
        public bool TextVisible { get; set; } = true;
        public string CustomizationFormText;
        public Point Location { get; set; }
        public Size Size { get; set; }
        public Size MinSize, MaxSize;
        public Size TextSize { get; set; }
        public SizeConstraintsType SizeConstraintsType;
        public int TextToControlDistance;
        public TextAlignModeItem TextAlignMode;
        public XtraLayout.Utils.Padding Padding, Spacing;
        public bool AllowHotTrack = true;
        public GroupElementLocation ExpandButtonLocation;
        public readonly LayoutItemOptions OptionsToolTip = new LayoutItemOptions(), OptionsItemText = new LayoutItemOptions();
        public readonly AppearanceObject AppearanceItemCaption = new AppearanceObject(), AppearanceGroup = new AppearanceObject();
        internal virtual void Changed() { }
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class LayoutControlItem : BaseLayoutItem { public Control Control { get; set; } }
    public class EmptySpaceItem : BaseLayoutItem { }

    public class LayoutControlGroup : BaseLayoutItem
    {
        bool _enabled = true;
        internal TabbedControlGroup Tabs;
        internal Control Box;
        public BaseItemCollection Items { get; } = new BaseItemCollection();
        public bool GroupBordersVisible = true;
        public DefaultBoolean EnableIndentsWithoutBorders;
        public bool Enabled { get => _enabled; set { _enabled = value; Changed(); } }
        public bool Selected
        {
            get => Tabs != null && Tabs.SelectedTabPage == this;
            set { if (value && Tabs != null) Tabs.SelectedTabPage = this; }
        }
        internal override void Changed()
        {
            if (Box != null) { Box.Text = Text; Box.Enabled = _enabled; }
            Tabs?.Changed();
        }
    }

    public class TabPageCollection : Collection<LayoutControlGroup>
    {
        readonly TabbedControlGroup _owner;
        internal TabPageCollection(TabbedControlGroup owner) { _owner = owner; }
        public void AddRange(BaseLayoutItem[] pages) { foreach (var p in pages) Add((LayoutControlGroup)p); }
        protected override void InsertItem(int index, LayoutControlGroup item) { base.InsertItem(index, item); item.Tabs = _owner; _owner.Changed(); }
    }

    /// <summary>Tab pages made of layout groups, shown as a TabControl; a disabled page cannot be selected and is drawn grey.</summary>
    public class TabbedControlGroup : BaseLayoutItem
    {
        int _sel = -1;
        bool _sync;
        internal TabControl UI;
        public TabbedControlGroup() { TabPages = new TabPageCollection(this); }
        public TabPageCollection TabPages { get; }

        public int SelectedTabPageIndex
        {
            get => _sel < TabPages.Count ? _sel : -1;
            set { _sel = value; Changed(); }
        }
        public LayoutControlGroup SelectedTabPage
        {
            get => SelectedTabPageIndex >= 0 ? TabPages[_sel] : null;
            set => SelectedTabPageIndex = TabPages.IndexOf(value);
        }

        internal TabControl CreateUI()
        {
            UI = new TabControl { DrawMode = TabDrawMode.OwnerDrawFixed };
            UI.Selecting += (s, e) => { if (!_sync && e.TabPage?.Tag is LayoutControlGroup g && !g.Enabled) e.Cancel = true; };
            UI.SelectedIndexChanged += (s, e) => { if (!_sync) _sel = UI.SelectedIndex; };
            UI.DrawItem += (s, e) =>
            {
                var p = UI.TabPages[e.Index];
                bool on = ((LayoutControlGroup)p.Tag).Enabled;
                e.DrawBackground();
                TextRenderer.DrawText(e.Graphics, p.Text, UI.Font, e.Bounds, on ? SystemColors.ControlText : SystemColors.GrayText,
                    TextFormatFlags.HorizontalCenter | TextFormatFlags.VerticalCenter);
            };
            foreach (var g in TabPages)
            {
                var p = new TabPage { Tag = g, UseVisualStyleBackColor = true };
                g.Box = p;
                UI.TabPages.Add(p);
            }
            Changed();
            return UI;
        }

        internal override void Changed()
        {
            if (UI == null) return;
            _sync = true;
            foreach (TabPage p in UI.TabPages) { var g = (LayoutControlGroup)p.Tag; p.Text = g.Text; p.Enabled = g.Enabled; }
            if (SelectedTabPageIndex >= 0 && UI.SelectedIndex != _sel) UI.SelectedIndex = _sel;
            _sync = false;
            UI.Invalidate();
        }
    }

    /// <summary>Places the controls of its items at their designed positions, scaled to its size.</summary>
    public class LayoutControl : Panel, ISupportInitialize
    {
        bool _built, _busy;
        readonly Dictionary<BaseLayoutItem, Label> _caps = new Dictionary<BaseLayoutItem, Label>();
        public LayoutControlGroup Root { get; set; }
        public BaseItemCollection HiddenItems { get; } = new BaseItemCollection();
        /// <summary>
        /// BeginInit and EndInit do nothing in this stub, whereas DevExpress uses them to hold back
        /// layout updates until designer initialization ends.
        /// </summary>
        public void BeginInit() { }
        public void EndInit() { }

        protected override void OnHandleCreated(EventArgs e) { base.OnHandleCreated(e); _built = Root != null; PerformLayout(); }

        /// <summary>
        /// Layout here only scales each item's designed Location and Size to the display rectangle
        /// and ignores MinSize, MaxSize, Padding and Spacing, unlike DevExpress, whose layout
        /// engine honours those size constraints and margins.
        /// </summary>
        protected override void OnLayout(LayoutEventArgs e)
        {
            base.OnLayout(e);
            if (!_built || _busy) return;
            _busy = true;
            try
            {
                foreach (var i in HiddenItems.OfType<LayoutControlItem>()) if (i.Control != null) i.Control.Visible = false;
                Arrange(Root, this, DisplayRectangle);
            }
            finally { _busy = false; }
        }

        void Arrange(LayoutControlGroup g, Control host, Rectangle r)
        {
            var items = g.Items.Where(i => !HiddenItems.Contains(i)).ToList();
            int w0 = items.Select(i => i.Location.X + i.Size.Width).DefaultIfEmpty().Max();
            int h0 = items.Select(i => i.Location.Y + i.Size.Height).DefaultIfEmpty().Max();
            int y = r.Y;
            foreach (var it in items)
            {
                Rectangle ir;
                if (w0 > 0 && h0 > 0)
                {
                    int x1 = r.X + it.Location.X * r.Width / w0, y1 = r.Y + it.Location.Y * r.Height / h0;
                    ir = Rectangle.FromLTRB(x1, y1, r.X + (it.Location.X + it.Size.Width) * r.Width / w0, r.Y + (it.Location.Y + it.Size.Height) * r.Height / h0);
                }
                else
                {
                    int h = it == items.Last() ? Math.Max(r.Bottom - y, 26) : 26;
                    ir = new Rectangle(r.X, y, r.Width, h);
                    y += h;
                }
                Place(it, host, ir);
            }
        }

        void Place(BaseLayoutItem it, Control host, Rectangle r)
        {
            r.Inflate(-2, -2);
            if (it is LayoutControlItem li && li.Control != null)
            {
                if (li.Control.Parent != host) host.Controls.Add(li.Control);
                int tw = 0;
                if (li.TextVisible && !string.IsNullOrEmpty(li.Text))
                {
                    if (!_caps.TryGetValue(li, out var cap)) { _caps[li] = cap = new Label { AutoEllipsis = true, TextAlign = ContentAlignment.MiddleLeft }; host.Controls.Add(cap); }
                    cap.Text = li.Text;
                    tw = (li.TextSize.Width > 0 ? li.TextSize.Width : 80) + 6;
                    cap.SetBounds(r.X, r.Y, tw, Math.Min(r.Height, 22));
                }
                li.Control.SetBounds(r.X + tw, r.Y, Math.Max(r.Width - tw, 10), r.Height);
            }
            else if (it is TabbedControlGroup t)
            {
                var tc = t.UI ?? t.CreateUI();
                if (tc.Parent != host) host.Controls.Add(tc);
                tc.Bounds = r;
                foreach (TabPage p in tc.TabPages) Arrange((LayoutControlGroup)p.Tag, p, p.ClientRectangle.Width > 0 ? p.ClientRectangle : tc.DisplayRectangle);
            }
            else if (it is LayoutControlGroup g)
            {
                if (g.GroupBordersVisible && g.TextVisible)
                {
                    if (g.Box == null) { g.Box = new GroupBox(); g.Changed(); }
                    if (g.Box.Parent != host) host.Controls.Add(g.Box);
                    g.Box.Bounds = r;
                    Arrange(g, g.Box, g.Box.DisplayRectangle);
                }
                else Arrange(g, host, r);
            }
        }
    }
}

namespace DevExpress.XtraTab
{
    public class TabPageChangingEventArgs : CancelEventArgs
    {
        public TabPageChangingEventArgs(XtraTabPage prevPage, XtraTabPage page) { PrevPage = prevPage; Page = page; }
        public XtraTabPage PrevPage { get; }
        public XtraTabPage Page { get; }
    }

    public class XtraTabPage : TabPage { }

    /// <summary>TabControl that raises SelectedPageChanging (with the page being left) before a change.</summary>
    public class XtraTabControl : TabControl, ISupportInitialize
    {
        XtraTabPage _cur;
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public event EventHandler<TabPageChangingEventArgs> SelectedPageChanging;
        public XtraTabPage SelectedTabPage { get => SelectedTab as XtraTabPage; set => SelectedTab = value; }

        protected override void OnHandleCreated(EventArgs e) { base.OnHandleCreated(e); _cur = SelectedTabPage; }
        protected override void OnSelecting(TabControlCancelEventArgs e)
        {
            base.OnSelecting(e);
            if (e.Cancel || e.TabPage == _cur) return;
            var a = new TabPageChangingEventArgs(_cur, e.TabPage as XtraTabPage);
            SelectedPageChanging?.Invoke(this, a);
            e.Cancel = a.Cancel;
        }
        protected override void OnSelectedIndexChanged(EventArgs e) { if (IsHandleCreated) _cur = SelectedTabPage; base.OnSelectedIndexChanged(e); }
        public void BeginInit() { }
        public void EndInit() { }
    }
}
