// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: editing contracts, editing controls, actions and shortcut keys part 010 uses.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Drawing.Design;
using System.Globalization;
using System.Linq;
using System.Windows.Forms;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>A cell that is its own editor (EditType null): it is edited in place.</summary>
    public partial interface IEditingCell
    {
        object EditingCellFormattedValue { get; set; }
        event EventHandler EditingCellValueChanged;
        bool WantsInputKey(Keys keyData);
        void PrepareEditingCellForEdit(bool selectAll);
    }

    /// <summary>A cell of a header section whose value filters the rows: Filtering returns true to hide a row.</summary>
    public partial interface IFilteringCell
    {
        int FilteringCellIndex { get; set; }
        bool Filtering(object editorFormattedValue, object targetValue, int targetRowIndex);
    }

    /// <summary>Something a shortcut key does to a grid.</summary>
    public partial interface IAction
    {
        void Execute(GcMultiRow target);
        string DisplayName { get; }
    }

    internal sealed class GridAction : IAction
    {
        private readonly Action<GcMultiRow> _execute;

        public GridAction(string name, Action<GcMultiRow> execute)
        {
            DisplayName = name;
            _execute = execute;
        }

        public string DisplayName { get; private set; }

        public void Execute(GcMultiRow target)
        {
            if (target != null) _execute(target);
        }

        public override string ToString()
        {
            return DisplayName;
        }
    }

    /// <summary>Moves of the current cell.</summary>
    public static partial class SelectionActions
    {
        public static readonly IAction MoveUp = new GridAction("MoveUp", g => g.MoveCurrent(-1, 0));
        public static readonly IAction MoveDown = new GridAction("MoveDown", g => g.MoveCurrent(1, 0));
        public static readonly IAction MoveLeft = new GridAction("MoveLeft", g => g.MoveCurrent(0, -1));
        public static readonly IAction MoveRight = new GridAction("MoveRight", g => g.MoveCurrent(0, 1));

        /// <summary>
        /// This stub has only four moves, so the shortcut key dialog offers just these; the
        /// MultiRow SelectionActions class has many more actions.
        /// </summary>
        internal static IEnumerable<IAction> All { get { return new[] { MoveUp, MoveDown, MoveLeft, MoveRight }; } }
    }

    /// <summary>Vertical scrolling by a row or to either end.</summary>
    public static partial class ScrollActions
    {
        public static readonly IAction VerticalScrollToFirstPage = new GridAction("VerticalScrollToFirstPage", g => g.ScrollToRow(0));
        public static readonly IAction ScrollUp = new GridAction("ScrollUp", g => g.ScrollToRow(g.FirstDisplayedRowIndex - 1));
        public static readonly IAction ScrollDown = new GridAction("ScrollDown", g => g.ScrollToRow(g.FirstDisplayedRowIndex + 1));
        public static readonly IAction VerticalScrollToLastPage = new GridAction("VerticalScrollToLastPage", g => g.ScrollToRow(g.RowCount - g.RowsPerPage));
    }

    /// <summary>Which action each shortcut key runs.</summary>
    public partial class ShortcutKeyManager
    {
        private readonly Dictionary<Keys, IAction> _actions = new Dictionary<Keys, IAction>();

        /// <summary>The arrow keys, Tab and Shift+Tab move the current cell.</summary>
        internal static ShortcutKeyManager CreateDefault()
        {
            // This stub registers only six keys. The default manager of the MultiRow grid maps
            // many more keys to its actions.
            var manager = new ShortcutKeyManager();
            manager.Register(SelectionActions.MoveUp, Keys.Up);
            manager.Register(SelectionActions.MoveDown, Keys.Down);
            manager.Register(SelectionActions.MoveLeft, Keys.Left);
            manager.Register(SelectionActions.MoveRight, Keys.Right);
            manager.Register(new GridAction("MoveToNextCell", g => g.MoveToNextCell(true)), Keys.Tab);
            manager.Register(new GridAction("MoveToPreviousCell", g => g.MoveToNextCell(false)), Keys.Shift | Keys.Tab);
            return manager;
        }

        public void Register(IAction action, Keys keys)
        {
            _actions[keys] = action;
        }

        public void Unregister(Keys keys)
        {
            _actions.Remove(keys);
        }

        internal bool Contains(Keys keys)
        {
            return _actions.ContainsKey(keys);
        }

        internal bool TryGetAction(Keys keys, out IAction action)
        {
            return _actions.TryGetValue(keys, out action);
        }

        internal IEnumerable<KeyValuePair<Keys, IAction>> Registrations { get { return _actions.ToList(); } }

        internal ShortcutKeyManager Clone()
        {
            var copy = new ShortcutKeyManager();
            foreach (var pair in _actions) copy._actions[pair.Key] = pair.Value;
            return copy;
        }
    }

    /// <summary>Edits the shortcut keys in a dialog: pick a key and the action it runs (or none). OK gives a new manager.</summary>
    public partial class ShortcutKeyManagerEditor : UITypeEditor
    {
        public override UITypeEditorEditStyle GetEditStyle(ITypeDescriptorContext context)
        {
            return UITypeEditorEditStyle.Modal;
        }

        public override object EditValue(ITypeDescriptorContext context, IServiceProvider provider, object value)
        {
            var manager = value as ShortcutKeyManager;
            if (manager == null) return value;
            using (var dialog = new ShortcutKeyManagerDialog(manager.Clone()))
                return dialog.ShowDialog() == DialogResult.OK ? dialog.Manager : value;
        }
    }

    internal sealed class ShortcutKeyManagerDialog : Form
    {
        private static readonly Keys[] Choices = { Keys.Enter, Keys.Tab, Keys.Up, Keys.Down, Keys.Left, Keys.Right, Keys.F2, Keys.F3, Keys.F4 };
        private readonly ListBox _list = new ListBox { Location = new Point(12, 12), Size = new Size(260, 110) };
        private readonly ComboBox _key = new ComboBox { Location = new Point(12, 130), Width = 120, DropDownStyle = ComboBoxStyle.DropDownList };
        private readonly ComboBox _action = new ComboBox { Location = new Point(140, 130), Width = 132, DropDownStyle = ComboBoxStyle.DropDownList };

        public ShortcutKeyManagerDialog(ShortcutKeyManager manager)
        {
            Manager = manager;
            Text = "ShortcutKeyManager";
            FormBorderStyle = FormBorderStyle.FixedDialog;
            StartPosition = FormStartPosition.CenterParent;
            ClientSize = new Size(284, 200);
            foreach (Keys k in Choices) _key.Items.Add(k);
            _action.Items.Add("(none)");
            foreach (IAction a in SelectionActions.All) _action.Items.Add(a);
            _key.SelectedIndexChanged += (s, e) =>
            {
                IAction a;
                _action.SelectedItem = Manager.TryGetAction((Keys)_key.SelectedItem, out a) && _action.Items.Contains(a) ? (object)a : "(none)";
            };
            _action.SelectionChangeCommitted += (s, e) =>
            {
                if (_key.SelectedItem == null) return;
                var a = _action.SelectedItem as IAction;
                if (a == null) Manager.Unregister((Keys)_key.SelectedItem);
                else Manager.Register(a, (Keys)_key.SelectedItem);
                FillList();
            };
            var ok = new Button { Text = "OK", DialogResult = DialogResult.OK, Location = new Point(116, 165) };
            var cancel = new Button { Text = "Cancel", DialogResult = DialogResult.Cancel, Location = new Point(197, 165) };
            Controls.AddRange(new Control[] { _list, _key, _action, ok, cancel });
            AcceptButton = ok;
            CancelButton = cancel;
            FillList();
            _key.SelectedItem = Keys.Enter;
        }

        public ShortcutKeyManager Manager { get; private set; }

        internal ComboBox KeyBox { get { return _key; } }
        internal ComboBox ActionBox { get { return _action; } }

        private void FillList()
        {
            _list.Items.Clear();
            foreach (var pair in Manager.Registrations) _list.Items.Add(pair.Key + ": " + pair.Value.DisplayName);
        }
    }

    /// <summary>The drop-down over a ComboBoxCell (or DomainUpDownCell) being edited; its value is the chosen item, or the typed text.</summary>
    public partial class ComboBoxEditingControl : ComboBox, IEditingControl
    {
        public GcMultiRow GcMultiRow { get; set; }
        public int RowIndex { get; set; }
        public float ZoomFactor { get; set; }
        public Cursor EditingPanelCursor { get { return Cursors.Default; } }
        public event EventHandler DirtyStateChanged;

        public object FormattedValue
        {
            get { return SelectedItem ?? (DropDownStyle == ComboBoxStyle.DropDownList ? null : (object)Text); }
            set
            {
                int index = value == null ? -1 : Items.IndexOf(value);
                if (index < 0 && value != null)
                    for (int i = 0; i < Items.Count; i++)
                        if (Convert.ToString(Items[i], CultureInfo.CurrentCulture) == Convert.ToString(value, CultureInfo.CurrentCulture)) index = i;
                SelectedIndex = index;
                if (index < 0 && DropDownStyle != ComboBoxStyle.DropDownList) Text = Convert.ToString(value, CultureInfo.CurrentCulture);
            }
        }

        protected override void OnSelectedIndexChanged(EventArgs e)
        {
            base.OnSelectedIndexChanged(e);
            if (DirtyStateChanged != null) DirtyStateChanged(this, EventArgs.Empty);
        }

        public void ApplyCellStyleToEditingControl(CellStyle cellStyle)
        {
            if (cellStyle != null && cellStyle.Font != null) Font = cellStyle.Font;
        }

        public void PrepareEditingControlForEdit(bool selectAll)
        {
        }

        /// <summary>Up and down pick items; Enter, Escape and Tab go to the grid.</summary>
        public bool WantsInputKey(Keys keyData)
        {
            Keys key = keyData & Keys.KeyCode;
            return key != Keys.Enter && key != Keys.Escape && key != Keys.Tab;
        }
    }

    /// <summary>The rich text box over a RichTextBoxCell being edited; its value is the RTF.</summary>
    public partial class RichTextBoxEditingControl : RichTextBox, IEditingControl
    {
        public GcMultiRow GcMultiRow { get; set; }
        public int RowIndex { get; set; }
        public float ZoomFactor { get; set; }
        public Cursor EditingPanelCursor { get { return Cursors.IBeam; } }
        public event EventHandler DirtyStateChanged;

        public object FormattedValue
        {
            get { return Rtf; }
            set
            {
                string text = Convert.ToString(value, CultureInfo.CurrentCulture) ?? "";
                if (text.StartsWith("{\\rtf", StringComparison.Ordinal)) Rtf = text;
                else Text = text;
            }
        }

        protected override void OnTextChanged(EventArgs e)
        {
            base.OnTextChanged(e);
            if (DirtyStateChanged != null) DirtyStateChanged(this, EventArgs.Empty);
        }

        public void ApplyCellStyleToEditingControl(CellStyle cellStyle)
        {
        }

        public void PrepareEditingControlForEdit(bool selectAll)
        {
            if (selectAll) SelectAll();
        }

        public bool WantsInputKey(Keys keyData)
        {
            Keys key = keyData & Keys.KeyCode;
            return key != Keys.Escape && key != Keys.Tab && key != Keys.Enter;
        }
    }
}
