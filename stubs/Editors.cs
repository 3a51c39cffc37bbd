// Stand-in for the DevExpress WinForms suite: DevExpress.XtraEditors controls and editors on Windows Forms.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Linq;
using System.Windows.Forms;
using DevExpress.LookAndFeel;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Repository;
using DevExpress.XtraGrid.Columns;
using DevExpress.XtraGrid.Views.Base;

namespace DevExpress.XtraEditors
{
    public enum LabelAutoSizeMode { None, Default, Horizontal, Vertical }
    public enum ImageLocation { Default, TopLeft, TopCenter, TopRight, MiddleLeft, MiddleCenter, MiddleRight, BottomLeft, BottomCenter, BottomRight }

    /// <summary>
    /// LookAndFeel is kept but not applied to the form here, unlike the library's skinned XtraForm.
    /// </summary>
    public class XtraForm : Form { public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel(); }

    public class SimpleButton : Button
    {
        public object StyleController;
        public readonly AppearanceObject Appearance = new AppearanceObject();
    }

    public class LabelControl : Label
    {
        public readonly AppearanceObject Appearance = new AppearanceObject();
        public LabelAutoSizeMode AutoSizeMode;
        /// <summary>
        /// This BorderStyle hides the one on Label and is never applied, so the label keeps the
        /// Windows Forms default border.
        /// </summary>
        public new BorderStyles BorderStyle { get; set; }
    }

    public class GroupControl : GroupBox, ISupportInitialize
    {
        public readonly AppearanceObject AppearanceCaption = new AppearanceObject();
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class PanelControl : Panel, ISupportInitialize
    {
        public new BorderStyles BorderStyle { get; set; }
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class StyleController : Component, ISupportInitialize
    {
        public StyleController() { }
        public StyleController(IContainer c) { c?.Add(this); }
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
        public void BeginInit() { }
        public void EndInit() { }
    }

    public class SplitGroupPanel : Panel { }

    /// <summary>Two panels with a movable splitter; Horizontal puts them side by side.</summary>
    public class SplitContainerControl : Panel, ISupportInitialize
    {
        readonly Splitter _sp = new Splitter();
        bool _h = true;
        int _pos = 100;
        public SplitContainerControl()
        {
            Panel2.Dock = DockStyle.Fill;
            Controls.AddRange(new Control[] { Panel2, _sp, Panel1 });
            _sp.SplitterMoved += (s, e) => _pos = _h ? Panel1.Width : Panel1.Height;
            Apply();
        }
        public SplitGroupPanel Panel1 { get; } = new SplitGroupPanel();
        public SplitGroupPanel Panel2 { get; } = new SplitGroupPanel();
        public bool Horizontal { get => _h; set { _h = value; Apply(); } }
        public int SplitterPosition { get => _pos; set { _pos = value; Apply(); } }
        void Apply()
        {
            Panel1.Dock = _sp.Dock = _h ? DockStyle.Left : DockStyle.Top;
            if (_h) Panel1.Width = _pos; else Panel1.Height = _pos;
        }
        public void BeginInit() { }
        public void EndInit() { }
    }

    /// <summary>Panel that stays hidden until a popup-container editor drops it down.</summary>
    public class PopupContainerControl : Panel, ISupportInitialize
    {
        ToolStripDropDown _drop;
        static ToolStripDropDown _shown;
        public PopupContainerControl() { Visible = false; }
        public new BorderStyles BorderStyle { get; set; }
        internal void ShowAt(Control anchor, Point at)
        {
            if (_drop == null)
            {
                var host = new ToolStripControlHost(this) { AutoSize = false, Margin = Padding.Empty, Padding = Padding.Empty, Size = Size };
                _drop = new ToolStripDropDown { Padding = Padding.Empty };
                _drop.Items.Add(host);
                var f = anchor.FindForm();
                if (f != null) f.Disposed += (s, e) => _drop.Dispose();
            }
            if (_shown != null && _shown != _drop) _shown.Close();
            _shown = _drop;
            Location = Point.Empty;
            Visible = true;
            _drop.Show(anchor, at);
        }
        public void BeginInit() { }
        public void EndInit() { }
    }

    /// <summary>Shows the filter text built by the program.</summary>
    public class FilterControl : TextBox
    {
        /// <summary>
        /// This stub is a read-only text box that shows FilterString, while the library's
        /// FilterControl is an interactive editor for building criteria. SourceControl is not used
        /// here.
        /// </summary>
        public FilterControl() { ReadOnly = true; Multiline = true; }
        public string FilterString { get => Text; set => Text = value; }
        public object SourceControl { get; set; }
    }

    /// <summary>Base of the editors: an edit value shown in an inner control plus optional buttons.</summary>
    public class BaseEdit : UserControl, ISupportInitialize
    {
        RepositoryItem _p;
        object _v;
        bool _busy;
        readonly List<Button> _btns = new List<Button>();
        protected readonly Control Box;
        internal BaseView View;
        internal GridColumn Column;
        internal Action<object> Post;
        internal bool Locked;
        internal Control Anchor;
        internal Point AnchorAt;

        public BaseEdit()
        {
            _p = NewItem();
            _p.Owner = this;
            Box = NewBox();
            Controls.Add(Box);
            Hook(Box);
            Size = new Size(150, 20);
        }
        internal virtual RepositoryItem NewItem() => new RepositoryItem();
        internal virtual Control NewBox() => new TextBox();
        internal virtual int FirstButton => 0;
        public RepositoryItem Properties => _p;
        public event EventHandler EditValueChanged, Modified;
        public event EventHandler<ChangingEventArgs> EditValueChanging;

        internal void Attach(RepositoryItem p) { _p = p; Sync(); }
        internal bool ReadOnlyNow => _p.ReadOnly || Locked || (_p as RepositoryItemButtonEdit)?.TextEditStyle > TextEditStyles.Standard;
        protected bool Busy => _busy;
        public void BeginInit() { }
        public void EndInit() => Sync();

        void Hook(Control c)
        {
            c.KeyDown += (s, e) => OnKeyDown(e);
            c.KeyPress += (s, e) => OnKeyPress(e);
            c.MouseDown += (s, e) => Activate();
            c.MouseUp += (s, e) => OnMouseUp(e);
        }

        internal void Activate() { if (View != null && Column != null) View.FocusedColumn = Column; }
        protected override void OnKeyDown(KeyEventArgs e) { base.OnKeyDown(e); _p.OnKeyDown(this, e); }
        protected override void OnKeyPress(KeyPressEventArgs e) { base.OnKeyPress(e); _p.OnKeyPress(this, e); }
        protected override void OnMouseUp(MouseEventArgs e) { base.OnMouseUp(e); _p.OnMouseUp(this, e); }
        protected override void OnClick(EventArgs e) { base.OnClick(e); _p.OnClick(this); }
        protected override void OnEnter(EventArgs e) { Activate(); base.OnEnter(e); _p.OnEnter(this); }
        protected override void OnLeave(EventArgs e) { base.OnLeave(e); _p.OnLeave(this); }
        protected override void OnValidating(CancelEventArgs e) { base.OnValidating(e); _p.OnValidating(this, e); }

        public object EditValue { get => _v; set => Change(value, false); }

        /// <summary>Sets the value without raising events (used by grid views for in-place editors).</summary>
        internal void Load(object v) { _v = v; Show(); }

        internal bool Change(object v, bool user)
        {
            if (Equals(v, _v)) return true;
            var a = new ChangingEventArgs(_v, v);
            EditValueChanging?.Invoke(this, a);
            _p.OnEditValueChanging(this, a);
            if (a.Cancel) { Show(); return false; }
            _v = a.NewValue;
            Show();
            EditValueChanged?.Invoke(this, EventArgs.Empty);
            _p.OnEditValueChanged(this);
            if (user) { Modified?.Invoke(this, EventArgs.Empty); _p.OnModified(this); Post?.Invoke(_v); }
            return true;
        }

        void Show() { _busy = true; try { ShowValue(); } finally { _busy = false; } }
        internal virtual void ShowValue() => Box.Text = _p.GetDisplayText(_v);
        internal virtual void Act(EditorButton b) { }

        internal void Sync()
        {
            if (Box is TextBox t) t.ReadOnly = ReadOnlyNow;
            var bs = (_p as RepositoryItemButtonEdit)?.Buttons;
            int n = bs == null ? 0 : Math.Max(bs.Count, 1) - FirstButton;
            if (_btns.Count != n)
            {
                foreach (var b in _btns) { Controls.Remove(b); b.Dispose(); }
                _btns.Clear();
                for (int i = 0; i < n; i++)
                {
                    var eb = bs.Count > i + FirstButton ? bs[i + FirstButton] : new EditorButton();
                    var b = new Button { Text = eb.Glyph, Enabled = eb.Enabled, Visible = eb.Visible, TabStop = false };
                    b.Width = eb.Caption == "" ? 22 : TextRenderer.MeasureText(eb.Caption, Font).Width + 14;
                    b.Click += (s, e) => { Activate(); Act(eb); };
                    Hook(b);
                    _btns.Add(b);
                    Controls.Add(b);
                }
            }
            Show();
            PerformLayout();
        }

        protected override void OnHandleCreated(EventArgs e) { base.OnHandleCreated(e); Sync(); }

        protected override void OnLayout(LayoutEventArgs e)
        {
            base.OnLayout(e);
            int x = ClientSize.Width;
            for (int i = _btns.Count - 1; i >= 0; i--) { x -= _btns[i].Width; _btns[i].SetBounds(x, 0, _btns[i].Width, ClientSize.Height); }
            Box.SetBounds(0, 0, Math.Max(x, 0), ClientSize.Height);
        }
    }

    public class TextEdit : BaseEdit
    {
        public TextEdit() { Box.TextChanged += (s, e) => { if (!Busy) Change(Box.Text, true); }; }
        internal override RepositoryItem NewItem() => new RepositoryItemTextEdit();
        public new RepositoryItemTextEdit Properties => (RepositoryItemTextEdit)base.Properties;
        public override string Text { get => Box.Text; set => Box.Text = value; }
    }

    public class MemoEdit : TextEdit
    {
        internal override Control NewBox() => new TextBox { Multiline = true, ScrollBars = ScrollBars.Vertical, WordWrap = true };
        internal override RepositoryItem NewItem() => new RepositoryItemMemoEdit();
    }

    public class HyperLinkEdit : BaseEdit
    {
        public HyperLinkEdit() { Box.Click += (s, e) => Act(null); }
        internal override Control NewBox() => new LinkLabel { AutoSize = false, TextAlign = ContentAlignment.MiddleLeft };
        internal override RepositoryItem NewItem() => new RepositoryItemHyperLinkEdit();
        public new RepositoryItemHyperLinkEdit Properties => (RepositoryItemHyperLinkEdit)base.Properties;
        public event EventHandler<OpenLinkEventArgs> OpenLink;
        internal override void Act(EditorButton b)
        {
            Activate();
            OnClick(EventArgs.Empty);
            var a = new OpenLinkEventArgs(EditValue);
            OpenLink?.Invoke(this, a);
            Properties.OnOpenLink(this, a);
        }
    }

    public class CheckEdit : BaseEdit
    {
        public CheckEdit() { Box.Click += (s, e) => Act(null); }
        internal override Control NewBox() => new CheckBox { AutoCheck = false };
        internal override RepositoryItem NewItem() => new RepositoryItemCheckEdit();
        public new RepositoryItemCheckEdit Properties => (RepositoryItemCheckEdit)base.Properties;
        public bool Checked
        {
            // Only a bool, or a string that bool.TryParse accepts, counts as checked here. The
            // library's CheckEdit also maps ValueChecked, ValueUnchecked and ValueGrayed, which
            // this stub lacks.
            get => EditValue is bool b ? b : EditValue is string s && bool.TryParse(s, out var r) && r;
            set { if (value != Checked) Act(null); }
        }
        internal override void ShowValue() { ((CheckBox)Box).Checked = Checked; Box.Text = Properties.Caption; }
        internal override void Act(EditorButton b)
        {
            Activate();
            if (!ReadOnlyNow && Change(!Checked, true)) Properties.OnChecked(this);
            OnClick(EventArgs.Empty);
        }
    }

    public class ButtonEdit : TextEdit
    {
        internal override RepositoryItem NewItem() => new RepositoryItemButtonEdit();
        public new RepositoryItemButtonEdit Properties => (RepositoryItemButtonEdit)base.Properties;
        public event EventHandler<ButtonPressedEventArgs> ButtonClick;
        public void PerformClick(EditorButton button) => Act(button);
        internal override void Act(EditorButton b)
        {
            var a = new ButtonPressedEventArgs(b ?? (Properties.Buttons.Count > 0 ? Properties.Buttons[0] : new EditorButton()));
            ButtonClick?.Invoke(this, a);
            Properties.OnButtonClick(this, a);
        }
    }

    public class PopupBaseEdit : ButtonEdit
    {
        public event CancelEventHandler QueryPopUp;
        internal void OnQueryPopUp(CancelEventArgs e) { QueryPopUp?.Invoke(this, e); ((RepositoryItemPopupBase)base.Properties).OnQueryPopUp(this, e); }
        public virtual void ShowPopup() { }
        internal override void Act(EditorButton b) { if (b == null || b.Index == 0) ShowPopup(); else base.Act(b); }
    }

    public class PopupContainerEdit : PopupBaseEdit
    {
        public PopupContainerEdit() { Box.MouseUp += (s, e) => { if (ReadOnlyNow) ShowPopup(); }; }
        internal override RepositoryItem NewItem() => new RepositoryItemPopupContainerEdit();
        public new RepositoryItemPopupContainerEdit Properties => (RepositoryItemPopupContainerEdit)base.Properties;
        public override void ShowPopup()
        {
            Activate();
            var a = new CancelEventArgs();
            OnQueryPopUp(a);
            if (!a.Cancel) Properties.PopupControl?.ShowAt(Anchor ?? this, Anchor == null ? new Point(0, Height) : AnchorAt);
        }
    }

    /// <summary>Drop-down list of Properties.DataSource rows; EditValue is the chosen row's ValueMember.</summary>
    public class LookUpEdit : PopupBaseEdit
    {
        ComboBox Combo => (ComboBox)Box;
        public LookUpEdit()
        {
            Combo.DropDown += (s, e) => { var a = new CancelEventArgs(); OnQueryPopUp(a); if (a.Cancel) BeginInvoke((Action)(() => Combo.DroppedDown = false)); };
            Combo.SelectedIndexChanged += (s, e) => { if (!Busy) Change((Combo.SelectedItem as Entry)?.Value, true); };
        }
        /// <summary>
        /// A DropDownList combo allows no typing, so the library's incremental search and
        /// auto-complete in the edit box are absent here.
        /// </summary>
        internal override Control NewBox() => new ComboBox { DropDownStyle = ComboBoxStyle.DropDownList };
        internal override RepositoryItem NewItem() => new RepositoryItemLookUpEdit();
        /// <summary>
        /// The combo's own arrow stands in for the library's drop-down button.
        /// Properties.Buttons[0] gets no Button control, and only the later buttons are drawn.
        /// </summary>
        internal override int FirstButton => 1;
        public new RepositoryItemLookUpEdit Properties => (RepositoryItemLookUpEdit)base.Properties;
        public int SelectionLength => Combo.SelectionLength;
        public int SelectionStart => Combo.SelectionStart;
        public override string Text
        {
            get => Combo.Text;
            set => EditValue = Combo.Items.Cast<Entry>().FirstOrDefault(x => x.Text == value)?.Value;
        }
        internal override void ShowValue()
        {
            var items = Properties.Entries();
            Combo.BeginUpdate();
            Combo.Items.Clear();
            Combo.Items.AddRange(items.ToArray());
            Combo.SelectedItem = items.FirstOrDefault(x => EditValue != null && DataUtil.Same(x.Value, EditValue));
            Combo.EndUpdate();
        }
        public override void ShowPopup() { Combo.Focus(); Combo.DroppedDown = true; }
    }
}

namespace DevExpress.XtraEditors.DXErrorProvider
{
    /// <summary>
    /// This stub has no validation rules and no Validate method, whereas the library's provider
    /// checks rules set per control.
    /// </summary>
    public class DXValidationProvider : Component
    {
        public DXValidationProvider() { }
        public DXValidationProvider(IContainer c) { c?.Add(this); }
    }

    /// <summary>Shows the row and column errors of a data member through a Windows Forms ErrorProvider.</summary>
    public class DXErrorProvider : Component
    {
        readonly ErrorProvider _ep = new ErrorProvider();
        public DXErrorProvider() { }
        public DXErrorProvider(IContainer c) { c?.Add(this); }
        public ContainerControl ContainerControl { get => _ep.ContainerControl; set => _ep.ContainerControl = value; }
        public void BindToDataAndErrors(object dataSource, string dataMember) => _ep.BindToDataAndErrors(dataSource, dataMember);
    }
}
