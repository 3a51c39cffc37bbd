// Stand-in for the DevExpress WinForms suite: DevExpress.XtraBars (menus, alerts, docking, ribbon) on Windows Forms.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.XtraBars.Ribbon;
using DevExpress.XtraEditors;

namespace DevExpress.XtraBars
{
    public class ItemClickEventArgs : EventArgs
    {
        public ItemClickEventArgs(BarItem item, object link) { Item = item; Link = link; }
        public BarItem Item { get; }
        public object Link { get; }
    }

    public class BarItem : Component
    {
        public string Name { get; set; }
        public string Caption { get; set; }
        public bool Enabled { get; set; } = true;
        public int Id;
        public event EventHandler<ItemClickEventArgs> ItemClick;
        public void PerformClick() { if (Enabled) ItemClick?.Invoke(this, new ItemClickEventArgs(this, null)); }
    }

    public class BarButtonItem : BarItem { }

    public class BarItems : Collection<BarItem> { public void AddRange(BarItem[] items) { foreach (var i in items) Add(i); } }

    /// <summary>
    /// No toolbars or menus are drawn on the form here. The manager only holds items, and they
    /// appear solely through PopupMenu.ShowPopup.
    /// </summary>
    public class BarManager : Component, ISupportInitialize
    {
        public BarManager() { }
        public BarManager(IContainer c) { c?.Add(this); }
        public BarItems Items { get; } = new BarItems();
        public Form Form { get; set; }
        public int MaxItemId;
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class BarDockControl : Control { }

    public class DefaultBarAndDockingController : Component
    {
        public DefaultBarAndDockingController() { }
        public DefaultBarAndDockingController(IContainer c) { c?.Add(this); }
    }

    public class LinkPersistInfo
    {
        public LinkPersistInfo(BarItem item) { Item = item; }
        public LinkPersistInfo(BarItem item, bool beginGroup) { Item = item; BeginGroup = beginGroup; }
        public BarItem Item { get; }
        public bool BeginGroup { get; }
    }

    /// <summary>ShowPopup raises Popup, then shows its items in a context menu whose clicks raise ItemClick.</summary>
    public class PopupMenu : Component, ISupportInitialize
    {
        public PopupMenu() { }
        public PopupMenu(IContainer c) { c?.Add(this); }
        public string Name { get; set; }
        public BarManager Manager { get; set; }
        public List<LinkPersistInfo> LinksPersistInfo { get; } = new List<LinkPersistInfo>();
        public event EventHandler Popup;

        /// <summary>
        /// Each call builds a new Windows Forms ContextMenuStrip from LinksPersistInfo and disposes
        /// it after it closes, in place of the library's skinned popup. Only the Caption, Enabled
        /// and Name of each item carry over.
        /// </summary>
        public void ShowPopup(Point screenPoint)
        {
            Popup?.Invoke(this, EventArgs.Empty);
            var menu = new ContextMenuStrip();
            foreach (var l in LinksPersistInfo)
            {
                if (l.BeginGroup && menu.Items.Count > 0) menu.Items.Add(new ToolStripSeparator());
                var item = l.Item;
                menu.Items.Add(new ToolStripMenuItem(item.Caption, null, (s, e) => item.PerformClick()) { Enabled = item.Enabled, Name = item.Name });
            }
            menu.Closed += (s, e) => menu.BeginInvoke((Action)menu.Dispose);
            menu.Show(screenPoint);
        }
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class RibbonGalleryBarItem : BarItem { public GalleryControlGallery Gallery { get; } = new GalleryControlGallery(); }
    public class GalleryControlGallery { public GalleryItemGroupCollection Groups { get; } = new GalleryItemGroupCollection(); }
}

namespace DevExpress.XtraBars.Alerter
{
    public class AlertFormEventArgs : EventArgs
    {
        public Point Location { get; set; }
        public bool Cancel { get; set; }
    }

    public class AlertFormClosingEventArgs : EventArgs
    {
        public AlertFormClosingEventArgs(Form form) { AlertForm = form; }
        public Form AlertForm { get; }
    }

    /// <summary>Show raises BeforeFormShow, then shows a small topmost window that closes by itself or on click and raises FormClosing.</summary>
    public class AlertControl : Component
    {
        public AlertControl() { }
        public AlertControl(IContainer c) { c?.Add(this); }
        public int AutoFormDelay { get; set; } = 5000;
        public event EventHandler<AlertFormEventArgs> BeforeFormShow;
        public event EventHandler<AlertFormClosingEventArgs> FormClosing;

        /// <summary>
        /// The alert is a plain borderless Form of a fixed 250 by 90 size at the lower right of the
        /// screen's working area. It has no slide or fade effect and no caption buttons, unlike the
        /// library's animated alert window.
        /// </summary>
        public void Show(Form owner, string caption, string text, Image image)
        {
            var area = Screen.FromPoint(owner?.Location ?? Point.Empty).WorkingArea;
            var a = new AlertFormEventArgs { Location = new Point(area.Right - 260, area.Bottom - 100) };
            BeforeFormShow?.Invoke(this, a);
            if (a.Cancel) return;
            var f = new Form
            {
                FormBorderStyle = FormBorderStyle.None, StartPosition = FormStartPosition.Manual, Location = a.Location,
                Size = new Size(250, 90), TopMost = true, ShowInTaskbar = false, BackColor = SystemColors.Info, Text = caption
            };
            var pic = new PictureBox { Image = image, Location = new Point(8, 8), Size = new Size(32, 32), SizeMode = PictureBoxSizeMode.Zoom };
            var cap = new Label { Text = caption, Location = new Point(48, 8), Size = new Size(194, 20), Font = new Font(f.Font, FontStyle.Bold) };
            var body = new Label { Text = text, Location = new Point(48, 30), Size = new Size(194, 54) };
            f.Controls.AddRange(new Control[] { pic, cap, body });
            var timer = new Timer { Interval = Math.Max(AutoFormDelay, 500) };
            timer.Tick += (s, e) => f.Close();
            foreach (Control c in f.Controls) c.Click += (s, e) => f.Close();
            f.Click += (s, e) => f.Close();
            f.FormClosing += (s, e) => FormClosing?.Invoke(this, new AlertFormClosingEventArgs(f));
            f.FormClosed += (s, e) => timer.Dispose();
            f.Show();
            f.Location = a.Location;
            timer.Start();
        }
    }
}

namespace DevExpress.XtraBars.Docking
{
    public enum DockingStyle { Float, Top, Bottom, Left, Right, Fill }
    public enum DockVisibility { Visible, Hidden, AutoHide }

    /// <summary>
    /// BeginInit, EndInit and Form do nothing here. Each DockPanel docks itself in its own parent
    /// instead of through the manager.
    /// </summary>
    public class DockManager : Component, ISupportInitialize
    {
        public DockManager() { }
        public DockManager(IContainer c) { c?.Add(this); }
        public ContainerControl Form { get; set; }
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class ControlContainer : Panel { }

    /// <summary>Panel docked at a side with a caption; AutoHide collapses it to a strip that slides open on click or mouse-over and back when the mouse leaves.</summary>
    public class DockPanel : Panel
    {
        readonly Label _head = new Label { Dock = DockStyle.Top, Height = 20, BackColor = SystemColors.ActiveCaption, ForeColor = SystemColors.ActiveCaptionText, TextAlign = ContentAlignment.MiddleLeft };
        readonly Strip _strip = new Strip { Dock = DockStyle.Fill, Visible = false };
        DockVisibility _vis;
        DockingStyle _dock = DockingStyle.Left;
        int _size = 200;
        bool _open;
        int _closedAt, _z = -1;
        readonly Timer _timer = new Timer { Interval = 600 };

        class Strip : Control
        {
            public Strip() { BackColor = SystemColors.ControlDark; ForeColor = SystemColors.ControlLightLight; }
            protected override void OnPaint(PaintEventArgs e)
            {
                e.Graphics.TranslateTransform(Width - 4, 6);
                e.Graphics.RotateTransform(90);
                using (var b = new SolidBrush(ForeColor)) e.Graphics.DrawString(Text, Font, b, 0, 0);
            }
        }

        public DockPanel()
        {
            Controls.Add(_strip);
            Controls.Add(_head);
            _strip.Click += (s, e) => ShowSliding();
            _strip.MouseEnter += (s, e) => { if (Environment.TickCount - _closedAt > 1000) ShowSliding(); };
            _head.Click += (s, e) => HideSliding();
            _timer.Tick += (s, e) => { if (!RectangleToScreen(ClientRectangle).Contains(MousePosition)) HideSliding(); };
            Apply();
        }

        public override string Text { get => base.Text; set { base.Text = _head.Text = _strip.Text = value; } }
        public new DockingStyle Dock { get => _dock; set { _dock = value; Apply(); } }
        public new Size Size
        {
            get => base.Size;
            set { base.Size = value; _size = _dock == DockingStyle.Top || _dock == DockingStyle.Bottom ? value.Height : value.Width; }
        }
        public DockVisibility Visibility { get => _vis; set { _vis = value; _open = false; Apply(); } }

        public void ShowSliding() { if (_vis == DockVisibility.AutoHide && !_open) { _open = true; Apply(); _timer.Start(); } }
        public void HideSliding() { if (_vis == DockVisibility.AutoHide && _open) { _open = false; _closedAt = Environment.TickCount; _timer.Stop(); Apply(); } }

        void Apply()
        {
            bool vert = _dock == DockingStyle.Top || _dock == DockingStyle.Bottom;
            // Float gets no floating window here and falls back to docking at the left side,
            // unlike the library.
            base.Dock = _dock == DockingStyle.Top ? DockStyle.Top : _dock == DockingStyle.Bottom ? DockStyle.Bottom
                : _dock == DockingStyle.Right ? DockStyle.Right : _dock == DockingStyle.Fill ? DockStyle.Fill : DockStyle.Left;
            Visible = _vis != DockVisibility.Hidden;
            bool strip = _vis == DockVisibility.AutoHide && !_open;
            _strip.Visible = strip;
            _head.Visible = !strip;
            foreach (Control c in Controls) if (c is ControlContainer) c.Visible = !strip;
            int s = strip ? 22 : _size;
            if (vert) base.Height = s; else base.Width = s;
            if (Parent == null) return;
            if (_open && _z < 0) { _z = Parent.Controls.GetChildIndex(this); BringToFront(); }
            else if (!_open && _z >= 0) { Parent.Controls.SetChildIndex(this, _z); _z = -1; }
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing) _timer.Dispose();
            base.Dispose(disposing);
        }

        protected override void OnControlAdded(ControlEventArgs e)
        {
            base.OnControlAdded(e);
            if (e.Control is ControlContainer) { e.Control.Dock = DockStyle.Fill; e.Control.BringToFront(); Apply(); }
        }
    }
}

namespace DevExpress.XtraBars.Ribbon
{
    public class GalleryItemGroup { public string Caption; }
    public class GalleryItemGroupCollection : Collection<GalleryItemGroup> { public void AddRange(GalleryItemGroup[] g) { foreach (var i in g) Add(i); } }

    public class RibbonPage : Component
    {
        public string Name { get; set; }
        public string Text { get; set; }
    }
    public class RibbonPageCollection : Collection<RibbonPage> { public void AddRange(RibbonPage[] p) { foreach (var i in p) Add(i); } }

    /// <summary>A strip with one tab per ribbon page.</summary>
    public class RibbonControl : Control, ISupportInitialize
    {
        readonly TabControl _tabs = new TabControl { Dock = DockStyle.Fill };
        public RibbonControl() { Dock = DockStyle.Top; Height = 60; Controls.Add(_tabs); }
        public BarItems Items { get; } = new BarItems();
        public RibbonPageCollection Pages { get; } = new RibbonPageCollection();
        public RibbonPage SelectedPage { get; set; }
        public RibbonStatusBar StatusBar { get; set; }
        public Image ApplicationIcon { get; set; }
        public int MaxItemId;
        public void BeginInit() { }
        /// <summary>
        /// Only one empty tab per page is shown, and page groups and item links are not drawn,
        /// unlike the library's ribbon. Pages added after EndInit get no tab until it runs again.
        /// </summary>
        public void EndInit()
        {
            _tabs.TabPages.Clear();
            foreach (var p in Pages) _tabs.TabPages.Add(new TabPage(p.Text ?? p.Name));
            if (SelectedPage != null) _tabs.SelectedIndex = Pages.IndexOf(SelectedPage);
        }
    }

    public class RibbonStatusBar : StatusStrip { public RibbonControl Ribbon { get; set; } }

    public class RibbonForm : XtraForm
    {
        public RibbonControl Ribbon { get; set; }
        public RibbonStatusBar StatusBar { get; set; }
    }

    public class ApplicationMenu : Component
    {
        public ApplicationMenu() { }
        public ApplicationMenu(IContainer c) { c?.Add(this); }
    }
}
