// Stand-in for an outside library (FarPoint.* grid) that can't be had: styles of cells, rows and columns.
using System.Collections.Generic;
using System.Drawing;
using FarPoint.Win.Spread.CellType;

namespace FarPoint.Win.Spread
{
    /// <summary>The style settings one cell, row, column or named style holds; an unset entry falls through to the next level.</summary>
    internal sealed class StyleBag
    {
        public BaseCellType CellType;
        public bool? Locked;
        public Color? BackColor, ForeColor;
        public Font Font;
        public CellHorizontalAlignment? HorizontalAlignment;
        public CellVerticalAlignment? VerticalAlignment;
        public FarPoint.Win.IBorder Border;
        public string StyleName;

        public StyleBag Clone() { return (StyleBag)MemberwiseClone(); }
    }

    /// <summary>A style that rows, columns and cells take by name (StyleName), and the sheet's DefaultStyle.</summary>
    public partial class NamedStyle
    {
        internal readonly StyleBag Bag = new StyleBag();

        public NamedStyle(string name) { Name = name; }

        public string Name { get; set; }
        public BaseCellType CellType { get { return Bag.CellType; } set { Bag.CellType = value; } }
        public bool Locked { get { return Bag.Locked ?? false; } set { Bag.Locked = value; } }
        public Color BackColor { get { return Bag.BackColor ?? Color.Empty; } set { Bag.BackColor = value; } }
        public Font Font { get { return Bag.Font; } set { Bag.Font = value; } }
        public CellHorizontalAlignment HorizontalAlignment { get { return Bag.HorizontalAlignment ?? CellHorizontalAlignment.General; } set { Bag.HorizontalAlignment = value; } }
        public CellVerticalAlignment VerticalAlignment { get { return Bag.VerticalAlignment ?? CellVerticalAlignment.General; } set { Bag.VerticalAlignment = value; } }
        public FarPoint.Win.IBorder Border { get { return Bag.Border; } set { Bag.Border = value; } }
    }

    /// <summary>A sheet's named styles.</summary>
    public partial class NamedStyleCollection
    {
        readonly Dictionary<string, NamedStyle> styles = new Dictionary<string, NamedStyle>();
        /// <summary>Where a name not found here is looked up next (a sheet's styles fall back to its grid's).</summary>
        internal System.Func<NamedStyleCollection> Parent;

        public void Add(NamedStyle style) { styles[style.Name ?? ""] = style; }
        public int Count { get { return styles.Count; } }

        public NamedStyle this[string name]
        {
            get
            {
                NamedStyle s;
                if (name != null && styles.TryGetValue(name, out s)) return s;
                var parent = Parent == null ? null : Parent();
                return parent == null || parent == this ? null : parent[name];
            }
        }
    }

    /// <summary>The look of every n-th row: row r takes AlternatingRows[r % Count] (two by default).</summary>
    public partial class AlternatingRows
    {
        readonly List<AlternatingRow> rows = new List<AlternatingRow> { new AlternatingRow(), new AlternatingRow() };

        public int Count
        {
            get { return rows.Count; }
            set { while (rows.Count < value) rows.Add(new AlternatingRow()); while (rows.Count > value && rows.Count > 1) rows.RemoveAt(rows.Count - 1); }
        }

        public AlternatingRow this[int index] { get { return rows[index]; } }

        internal AlternatingRow ForRow(int row) { return rows[row % rows.Count]; }
    }

    public partial class AlternatingRow
    {
        public Color BackColor { get; set; }
        public Color ForeColor { get; set; }
    }
}
