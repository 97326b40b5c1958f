using System;
using System.Drawing;
using System.Reflection;
using System.Windows.Forms;
using FarPoint.Win.Spread;

namespace Samples.Tests
{
    /// <summary>Works a FarPoint grid as a user does: mouse clicks on cells, typing into a cell's editor, picking a combo item.</summary>
    public static class Grid
    {
        public static Bitmap Snapshot(Control c)
        {
            var b = new Bitmap(c.Width, c.Height);
            c.DrawToBitmap(b, new Rectangle(0, 0, c.Width, c.Height));
            return b;
        }

        public static Point CellCenter(FpSpread spread, int row, int column)
        {
            var sheet = spread.ActiveSheet;
            var r = (Rectangle)typeof(FpSpread).GetMethod("CellRectangle", BindingFlags.NonPublic | BindingFlags.Instance)
                .Invoke(spread, new object[] { sheet, row, column });
            if (r.IsEmpty) throw new InvalidOperationException("Cell " + row + "," + column + " is not on view.");
            float z = sheet.ZoomFactor <= 0 ? 1 : sheet.ZoomFactor;
            return new Point((int)((r.X + r.Width / 2) * z), (int)((r.Y + r.Height / 2) * z));
        }

        static void Mouse(FpSpread spread, string handler, int row, int column, int clicks)
        {
            var p = CellCenter(spread, row, column);
            typeof(Control).GetMethod(handler, BindingFlags.NonPublic | BindingFlags.Instance)
                .Invoke(spread, new object[] { new MouseEventArgs(MouseButtons.Left, clicks, p.X, p.Y, 0) });
        }

        public static void Click(FpSpread spread, int row, int column)
        {
            Mouse(spread, "OnMouseDown", row, column, 1);
        }

        /// <summary>A double click: the first click moves the active cell, then the double click is raised.</summary>
        public static void DoubleClick(FpSpread spread, int row, int column)
        {
            Click(spread, row, column);
            Mouse(spread, "OnMouseDoubleClick", row, column, 2);
        }

        /// <summary>Clicks the cell, types the text into its editor and leaves the cell.</summary>
        public static void Type(FpSpread spread, int row, int column, string text)
        {
            Click(spread, row, column);
            if (!spread.StartCellEditing()) throw new InvalidOperationException("Cell " + row + "," + column + " can't be edited.");
            spread.EditingControl.Text = text;
            spread.StopCellEditing();
        }

        /// <summary>Clicks a combo cell and picks an item from its list.</summary>
        public static void Pick(FpSpread spread, int row, int column, string item)
        {
            Click(spread, row, column);
            var combo = (ComboBox)spread.EditingControl;
            int index = combo.Items.IndexOf(item);
            if (index < 0) throw new ArgumentException("No item " + item + " in the list of cell " + row + "," + column + ".");
            combo.SelectedIndex = index;
            spread.StopCellEditing();
        }

        /// <summary>A field of an object, such as a form's designer-made control.</summary>
        public static T Field<T>(object owner, string name)
        {
            return (T)owner.GetType().GetField(name, BindingFlags.NonPublic | BindingFlags.Public | BindingFlags.Instance).GetValue(owner);
        }

        /// <summary>Calls a control's protected On... method, as the user's action does.</summary>
        public static void Raise(object target, string method, EventArgs e)
        {
            target.GetType().GetMethod(method, BindingFlags.NonPublic | BindingFlags.Instance, null, new[] { e.GetType() }, null).Invoke(target, new object[] { e });
        }

        public static T Find<T>(Control root, string name) where T : Control
        {
            var found = root.Controls.Find(name, true);
            if (found.Length == 0) throw new ArgumentException("No control " + name + " in " + root.Name + ".");
            return (T)found[0];
        }
    }
}
