// Stand-in for an outside library (FarPoint.* grid) that can't be had: key bindings of the grid.
using System.Collections.Generic;
using System.Windows.Forms;

namespace FarPoint.Win.Spread
{
    /// <summary>A key with its modifiers.</summary>
    public partial class Keystroke
    {
        public Keystroke(Keys keyCode, Keys modifiers) { KeyCode = keyCode; Modifiers = modifiers; }
        public Keys KeyCode { get; private set; }
        public Keys Modifiers { get; private set; }
        public override bool Equals(object obj)
        {
            var k = obj as Keystroke;
            return k != null && k.KeyCode == KeyCode && k.Modifiers == Modifiers;
        }
        public override int GetHashCode() { return (int)KeyCode ^ ((int)Modifiers << 1); }
    }

    /// <summary>Something the grid does when a key is pressed.</summary>
    public partial class SpreadAction
    {
        internal SpreadAction(string name) { Name = name; }
        public string Name { get; private set; }
        public override string ToString() { return Name; }
    }

    public static partial class SpreadActions
    {
        public static readonly SpreadAction MoveToNextRow = new SpreadAction("MoveToNextRow");
        public static readonly SpreadAction MoveToPreviousRow = new SpreadAction("MoveToPreviousRow");
        public static readonly SpreadAction MoveToNextColumn = new SpreadAction("MoveToNextColumn");
        public static readonly SpreadAction MoveToPreviousColumn = new SpreadAction("MoveToPreviousColumn");
        public static readonly SpreadAction MoveToNextColumnWrap = new SpreadAction("MoveToNextColumnWrap");
        public static readonly SpreadAction MoveToPreviousColumnWrap = new SpreadAction("MoveToPreviousColumnWrap");
        public static readonly SpreadAction StartEditing = new SpreadAction("StartEditing");
        public static readonly SpreadAction CancelEditing = new SpreadAction("CancelEditing");
    }

    /// <summary>Keystrokes bound to actions; a keystroke not bound here is looked up in Parent.</summary>
    public partial class InputMap
    {
        readonly Dictionary<Keystroke, object> map = new Dictionary<Keystroke, object>();
        readonly HashSet<Keystroke> removed = new HashSet<Keystroke>();

        public InputMap() { }
        public InputMap(InputMap parent) { Parent = parent; }

        public InputMap Parent { get; set; }

        public void Put(Keystroke k, object action) { map[k] = action; removed.Remove(k); }

        public void Remove(Keystroke k) { map.Remove(k); removed.Add(k); }

        public object Get(Keystroke k)
        {
            object a;
            if (map.TryGetValue(k, out a)) return a;
            if (removed.Contains(k)) return null;
            return Parent == null ? null : Parent.Get(k);
        }

        internal static InputMap CreateDefault()
        {
            var m = new InputMap();
            m.Put(new Keystroke(Keys.Return, Keys.None), SpreadActions.MoveToNextRow);
            m.Put(new Keystroke(Keys.Down, Keys.None), SpreadActions.MoveToNextRow);
            m.Put(new Keystroke(Keys.Up, Keys.None), SpreadActions.MoveToPreviousRow);
            m.Put(new Keystroke(Keys.Right, Keys.None), SpreadActions.MoveToNextColumn);
            m.Put(new Keystroke(Keys.Left, Keys.None), SpreadActions.MoveToPreviousColumn);
            m.Put(new Keystroke(Keys.Tab, Keys.None), SpreadActions.MoveToNextColumnWrap);
            m.Put(new Keystroke(Keys.Tab, Keys.Shift), SpreadActions.MoveToPreviousColumnWrap);
            m.Put(new Keystroke(Keys.F2, Keys.None), SpreadActions.StartEditing);
            m.Put(new Keystroke(Keys.Escape, Keys.None), SpreadActions.CancelEditing);
            return m;
        }
    }

    /// <summary>The view of a grid's workbook: it holds the grid's key bindings.</summary>
    public partial class SpreadView
    {
        readonly FpSpread owner;
        internal SpreadView(FpSpread owner) { this.owner = owner; }

        public FpSpread Owner { get { return owner; } }

        /// <summary>The editable map of the grid; its Parent holds the default bindings. Each operation mode has its own pair.</summary>
        public InputMap GetInputMap(InputMapMode mode, OperationMode operationMode)
        {
            return owner.GetKeyMap(mode, operationMode);
        }
    }
}
