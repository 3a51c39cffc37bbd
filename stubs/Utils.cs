// Stand-in for the DevExpress WinForms suite: DevExpress.Utils, DevExpress.LookAndFeel, DevExpress.Data and shared helpers.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Data;
using System.Drawing;
using System.Windows.Forms;

namespace DevExpress.Utils
{
    public enum DefaultBoolean { True, False, Default }
    public enum HorzAlignment { Default, Near, Center, Far }
    public enum VertAlignment { Default, Top, Center, Bottom }
    public enum WordWrap { Default, Wrap, NoWrap }
    public enum ToolTipIconType { None, Application, Asterisk, Error, Exclamation, Hand, Information, Question, Warning }
    public enum GroupElementLocation { Default, BeforeText, AfterText }

    public class TextOptions { public HorzAlignment HAlignment; public VertAlignment VAlignment; public WordWrap WordWrap; }
    public class AppearanceOptions { public bool UseFont, UseForeColor, UseBackColor, UseTextOptions, UseImage, UseBorderColor; }

    public class AppearanceObject
    {
        /// <summary>
        /// Assigning Font or a colour here leaves the matching Options flag unchanged in this stub,
        /// unlike DevExpress. There, assigning Font, ForeColor, BackColor or BorderColor also sets
        /// UseFont, UseForeColor, UseBackColor or UseBorderColor to true, so callers of the stub
        /// must set those flags themselves.
        /// </summary>
        public Font Font;
        public Color ForeColor, BackColor, BackColor2, BorderColor;
        public System.Drawing.Drawing2D.LinearGradientMode GradientMode;
        public Image Image;
        public readonly AppearanceOptions Options = new AppearanceOptions();
        public readonly TextOptions TextOptions = new TextOptions();
    }
    public class SerializableAppearanceObject : AppearanceObject { }

    public class ToolTipItem { public string Text; }
    public class SuperToolTip { public readonly List<ToolTipItem> Items = new List<ToolTipItem>(); }
    public class KeyShortcut { public KeyShortcut(Keys key) { Key = key; } public Keys Key { get; } }

    public class ToolTipController : Component
    {
        public ToolTipController() { }
        public ToolTipController(IContainer c) { c?.Add(this); }
    }
}

namespace DevExpress.LookAndFeel
{
    public class UserLookAndFeel { public string SkinName; public bool UseDefaultLookAndFeel = true, UseWindowsXPTheme; }

    public class DefaultLookAndFeel : Component
    {
        public DefaultLookAndFeel() { }
        public DefaultLookAndFeel(IContainer c) { c?.Add(this); }
        public UserLookAndFeel LookAndFeel { get; } = new UserLookAndFeel();
    }
}

namespace DevExpress.Data
{
    public enum ColumnSortOrder { None, Ascending, Descending }
    public enum UnboundColumnType { Bound, Integer, Decimal, DateTime, String, Boolean, Object }

    public class SelectionChangedEventArgs : EventArgs
    {
        public SelectionChangedEventArgs(CollectionChangeAction action, int row) { Action = action; ControllerRow = row; }
        public CollectionChangeAction Action { get; }
        public int ControllerRow { get; }
    }
}

namespace DevExpress
{
    /// <summary>Reads and writes fields of bound list items (DataRowView or plain objects).</summary>
    internal static class DataUtil
    {
        public static object Get(object item, string field)
        {
            if (item == null || string.IsNullOrEmpty(field)) return null;
            if (item is DataRowView v) return v.Row.Table.Columns.Contains(field) ? v.Row[field] : null;
            return TypeDescriptor.GetProperties(item)[field]?.GetValue(item);
        }

        public static void Set(object item, string field, object value)
        {
            if (item is DataRowView v) { if (v.Row.Table.Columns.Contains(field)) v.Row[field] = value ?? DBNull.Value; }
            else if (item != null && !string.IsNullOrEmpty(field)) TypeDescriptor.GetProperties(item)[field]?.SetValue(item, value);
        }

        public static string Text(object v) => v == null || v is DBNull ? "" : Convert.ToString(v);

        public static IList List(object source, string member = "") =>
            source == null ? null : ListBindingHelper.GetList(source, member ?? "") as IList;

        public static bool Has(IList list, string field) =>
            !string.IsNullOrEmpty(field) && list != null && ListBindingHelper.GetListItemProperties(list)[field] != null;

        public static bool Same(object a, object b) =>
            Equals(a, b) || (a == null || a is DBNull) && (b == null || b is DBNull)
            || a != null && b != null && !(a is DBNull) && !(b is DBNull) && Convert.ToString(a) == Convert.ToString(b);
    }
}
