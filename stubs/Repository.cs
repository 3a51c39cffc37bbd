// Stand-in for the DevExpress WinForms suite: editor repository items, editor arguments and masks.
using System;
using System.Collections.ObjectModel;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using DevExpress.Utils;
using DevExpress.XtraEditors.Controls;
using DevExpress.XtraEditors.Mask;

namespace DevExpress.XtraEditors.Controls
{
    public enum BorderStyles { NoBorder, Simple, Flat, HotFlat, UltraFlat, Style3D, Office2003, Default }
    public enum TextEditStyles { Standard, DisableTextEditor, HideTextEditor }
    public enum ButtonPredefines { Glyph, Close, Right, Left, Up, Down, Ellipsis, OK, Plus, Minus, Redo, Undo, Combo, SpinUp, SpinDown, Delete, DropDown, Search, Clear }

    public class EditorButton
    {
        public EditorButton() : this(ButtonPredefines.Ellipsis) { }
        public EditorButton(ButtonPredefines kind) { Kind = kind; }
        /// <summary>
        /// Only kind, caption, enabled, visible, tooltip and tag are kept. Width, side, image,
        /// shortcut, appearance and super tip are ignored, unlike DevExpress, which applies them.
        /// </summary>
        public EditorButton(ButtonPredefines kind, string caption, int width, bool enabled, bool visible, bool isLeft,
            ImageLocation imageLocation, Image image, KeyShortcut shortcut, SerializableAppearanceObject appearance,
            string toolTip, object tag, SuperToolTip superTip, bool enableImageTransparency)
        { Kind = kind; Caption = caption ?? ""; Enabled = enabled; Visible = visible; ToolTip = toolTip; Tag = tag; }
        public ButtonPredefines Kind;
        public string Caption = "", ToolTip;
        public bool Enabled = true, Visible = true;
        public object Tag;
        public int Index { get; internal set; }
        internal string Glyph => Caption != "" ? Caption
            : Kind == ButtonPredefines.Delete || Kind == ButtonPredefines.Close || Kind == ButtonPredefines.Clear ? "X"
            : Kind == ButtonPredefines.Plus ? "+" : Kind == ButtonPredefines.Minus ? "-"
            : Kind == ButtonPredefines.Combo || Kind == ButtonPredefines.Down || Kind == ButtonPredefines.DropDown ? "v" : "...";
    }

    public class EditorButtonCollection : Collection<EditorButton>
    {
        public void AddRange(EditorButton[] buttons) { foreach (var b in buttons) Add(b); }
        protected override void InsertItem(int index, EditorButton item)
        {
            base.InsertItem(index, item);
            for (int i = 0; i < Count; i++) this[i].Index = i;
        }
    }

    public class ButtonPressedEventArgs : EventArgs
    {
        public ButtonPressedEventArgs(EditorButton button) { Button = button; }
        public EditorButton Button { get; }
    }

    public class ChangingEventArgs : CancelEventArgs
    {
        public ChangingEventArgs(object oldValue, object newValue) { OldValue = oldValue; NewValue = newValue; }
        public object OldValue { get; }
        public object NewValue { get; set; }
    }

    public class QueryDisplayTextEventArgs : EventArgs { public object EditValue; public string DisplayText; }

    public class OpenLinkEventArgs : EventArgs
    {
        public OpenLinkEventArgs(object value) { EditValue = value; }
        public object EditValue { get; set; }
        public bool Handled { get; set; }
    }

    public enum SearchMode { OnlyInPopup, AutoComplete, AutoFilter }
}

namespace DevExpress.XtraEditors.Mask
{
    public enum MaskType { None, DateTime, DateTimeAdvancingCaret, Numeric, RegEx, Regular, Simple, Custom }
    public enum AutoCompleteType { Default, None, Strong, Optimistic }
    public class MaskProperties { public MaskType MaskType; public string EditMask = ""; public AutoCompleteType AutoComplete; public bool UseMaskAsDisplayFormat; }
}

namespace DevExpress.XtraEditors.Repository
{
    public class RepositoryItem : Component, ISupportInitialize
    {
        public string Name { get; set; }
        public bool ReadOnly, AutoHeight = true, AllowFocused = true;
        public readonly AppearanceObject Appearance = new AppearanceObject(), AppearanceReadOnly = new AppearanceObject(),
            AppearanceDisabled = new AppearanceObject(), AppearanceFocused = new AppearanceObject();
        internal BaseEdit Owner;

        public event EventHandler EditValueChanged, Modified, Click, Enter, Leave;
        public event EventHandler<ChangingEventArgs> EditValueChanging;
        public event KeyEventHandler KeyDown;
        public event KeyPressEventHandler KeyPress;
        public event MouseEventHandler MouseUp;
        public event CancelEventHandler Validating;
        public event EventHandler<QueryDisplayTextEventArgs> QueryDisplayText;

        internal void OnEditValueChanged(object s) => EditValueChanged?.Invoke(s, EventArgs.Empty);
        internal void OnModified(object s) => Modified?.Invoke(s, EventArgs.Empty);
        internal void OnClick(object s) => Click?.Invoke(s, EventArgs.Empty);
        internal void OnEnter(object s) => Enter?.Invoke(s, EventArgs.Empty);
        internal void OnLeave(object s) => Leave?.Invoke(s, EventArgs.Empty);
        internal void OnEditValueChanging(object s, ChangingEventArgs e) => EditValueChanging?.Invoke(s, e);
        internal void OnKeyDown(object s, KeyEventArgs e) => KeyDown?.Invoke(s, e);
        internal void OnKeyPress(object s, KeyPressEventArgs e) => KeyPress?.Invoke(s, e);
        internal void OnMouseUp(object s, MouseEventArgs e) => MouseUp?.Invoke(s, e);
        internal void OnValidating(object s, CancelEventArgs e) => Validating?.Invoke(s, e);

        public void BeginInit() { }
        public void EndInit() { }
        /// <summary>
        /// BeginUpdate and EndUpdate do nothing, so each property change still reaches the owner at
        /// once, whereas DevExpress holds change notifications until EndUpdate.
        /// </summary>
        public void BeginUpdate() { }
        public void EndUpdate() { }

        internal virtual string GetDisplayText(object value) => DataUtil.Text(value);
        internal virtual BaseEdit CreateEditor() => new TextEdit();
        internal BaseEdit NewEditor() { var e = CreateEditor(); e.Attach(this); return e; }
        protected void Changed() => Owner?.Sync();
    }

    public class RepositoryItemTextEdit : RepositoryItem
    {
        public readonly MaskProperties Mask = new MaskProperties();
        public string NullText = "";
    }

    public class RepositoryItemMemoEdit : RepositoryItemTextEdit
    {
        public ScrollBars ScrollBars = ScrollBars.Vertical;
        internal override BaseEdit CreateEditor() => new MemoEdit();
    }

    /// <summary>
    /// This item inherits CreateEditor and so creates a MemoEdit, where DevExpress creates a
    /// RichTextEdit.
    /// </summary>
    public class RepositoryItemRichTextEdit : RepositoryItemMemoEdit { public bool ShowCaretInReadOnly; }

    public class RepositoryItemHyperLinkEdit : RepositoryItemTextEdit
    {
        public bool SingleClick, UseParentBackground;
        public event EventHandler<OpenLinkEventArgs> OpenLink;
        internal void OnOpenLink(object s, OpenLinkEventArgs e) => OpenLink?.Invoke(s, e);
        internal override BaseEdit CreateEditor() => new HyperLinkEdit();
    }

    public class RepositoryItemButtonEdit : RepositoryItemTextEdit
    {
        public readonly EditorButtonCollection Buttons = new EditorButtonCollection();
        public TextEditStyles TextEditStyle;
        public event EventHandler<ButtonPressedEventArgs> ButtonClick;
        internal void OnButtonClick(object s, ButtonPressedEventArgs e) => ButtonClick?.Invoke(s, e);
        internal override BaseEdit CreateEditor() => new ButtonEdit();
    }

    public class RepositoryItemPopupBase : RepositoryItemButtonEdit
    {
        public event CancelEventHandler QueryPopUp;
        internal void OnQueryPopUp(object s, CancelEventArgs e) => QueryPopUp?.Invoke(s, e);
    }

    public class RepositoryItemPopupContainerEdit : RepositoryItemPopupBase
    {
        public PopupContainerControl PopupControl;
        internal override BaseEdit CreateEditor() => new PopupContainerEdit();
    }

    /// <summary>
    /// The combo box, MRU and memo-ex items inherit CreateEditor and so create a plain ButtonEdit,
    /// where DevExpress creates a combo box, MRU or memo-ex editor for each.
    /// </summary>
    public class RepositoryItemComboBox : RepositoryItemPopupBase { }
    public class RepositoryItemMRUEdit : RepositoryItemComboBox { }
    public class RepositoryItemMemoExEdit : RepositoryItemPopupBase { }

    public class RepositoryItemLookUpEditBase : RepositoryItemPopupBase
    {
        object _ds; string _dm = "", _vm = "";
        public object DataSource { get => _ds; set { _ds = value; Changed(); } }
        public string DisplayMember { get => _dm; set { _dm = value ?? ""; Changed(); } }
        public string ValueMember { get => _vm; set { _vm = value ?? ""; Changed(); } }
        public SearchMode SearchMode;

        internal System.Collections.Generic.List<Entry> Entries()
        {
            var r = new System.Collections.Generic.List<Entry>();
            var l = DataUtil.List(_ds);
            if (l != null)
                foreach (var o in l)
                    r.Add(new Entry(DataUtil.Text(_dm == "" ? o : DataUtil.Get(o, _dm)), _vm == "" ? o : DataUtil.Get(o, _vm)));
            return r;
        }

        internal override string GetDisplayText(object value)
        {
            foreach (var e in Entries()) if (DataUtil.Same(e.Value, value)) return e.Text;
            return DataUtil.Text(value);
        }
        internal override BaseEdit CreateEditor() => new LookUpEdit();
    }

    public class RepositoryItemLookUpEdit : RepositoryItemLookUpEditBase { }

    /// <summary>
    /// This item inherits CreateEditor and creates the same LookUpEdit as RepositoryItemLookUpEdit,
    /// where DevExpress creates a GridLookUpEdit with a grid dropdown.
    /// </summary>
    public class RepositoryItemGridLookUpEdit : RepositoryItemLookUpEditBase { public XtraGrid.Views.Grid.GridView View; }

    public class RepositoryItemCheckEdit : RepositoryItem
    {
        string _cap = "";
        public string Caption { get => _cap; set { _cap = value ?? ""; Changed(); } }
        public HorzAlignment GlyphAlignment;
        public event EventHandler CheckedChanged, CheckStateChanged;
        internal void OnChecked(object s) { CheckedChanged?.Invoke(s, EventArgs.Empty); CheckStateChanged?.Invoke(s, EventArgs.Empty); }
        internal override BaseEdit CreateEditor() => new CheckEdit();
    }

    /// <summary>One row of a look-up list: its display text and its value.</summary>
    internal class Entry
    {
        public Entry(string text, object value) { Text = text; Value = value; }
        public string Text { get; }
        public object Value { get; }
        public override string ToString() => Text;
    }
}
