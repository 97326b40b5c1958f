// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the cell members part 010 uses (inherited style, validators, the overridable mouse, key and formatting hooks).
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Globalization;
using System.Reflection;

namespace GrapeCity.Win.MultiRow
{
    public abstract partial class Cell
    {
        public int Width { get { return Size.Width; } set { Size = new Size(value, Size.Height); } }
        /// <summary>Stored only.</summary>
        public ResizeMode ResizeMode { get; set; }
        /// <summary>Stored only.</summary>
        public MultiRowSelectionMode SelectionMode { get; set; }
        public string ToolTipText { get; set; }

        /// <summary>Repaints the cell.</summary>
        public void Invalidate()
        {
            if (GcMultiRow != null) GcMultiRow.Invalidate();
        }

        private void OnStyleChanged(object sender, EventArgs e)
        {
            Invalidate();
        }

        /// <summary>
        /// The style the cell is drawn with: the grid's DefaultCellStyle, the alternating style on odd rows, the
        /// template's header styles, the row's DefaultCellStyle, then the cell's own Style (a named, conditional or
        /// dynamic style worked out for this cell), then the style a failed validator set.
        /// </summary>
        public CellStyle InheritedStyle
        {
            get
            {
                var result = new CellStyle();
                GcMultiRow grid = GcMultiRow;
                var row = Section as Row;
                if (grid != null)
                {
                    result.MergeFrom(grid.DefaultCellStyle.Resolve(this));
                    Template template = grid.Template;
                    if (row != null && row.Index % 2 == 1 && !(this is HeaderCell))
                    {
                        if (template != null && template.AlternatingRows) result.BackColor = Color.FromArgb(235, 242, 252);
                        result.MergeFrom(grid.AlternatingRowsDefaultCellStyle.Resolve(this));
                    }
                    if (template != null && this is HeaderCell)
                        result.MergeFrom((row != null ? template.RowsDefaultHeaderCellStyle : template.ColumnHeadersDefaultHeaderCellStyle).Resolve(this));
                }
                if (row != null) result.MergeFrom(row.DefaultCellStyle.Resolve(this));
                result.MergeFrom(Style.Resolve(this));
                if (InvalidStyle != null) result.MergeFrom(InvalidStyle);
                if (result.Font == null && grid != null) result.Font = grid.Font;
                if (result.ForeColor.IsEmpty && grid != null) result.ForeColor = grid.ForeColor;
                return result;
            }
        }

        /// <summary>The style a CellStyleNotify action put on the cell while its value is invalid.</summary>
        internal CellStyle InvalidStyle { get; set; }
        /// <summary>A LineNotify action underlines the cell while its value is invalid.</summary>
        internal Color? InvalidLineColor { get; set; }

        protected virtual void OnCellFormatting(CellFormattingEventArgs e)
        {
        }

        protected virtual void OnKeyDown(CellKeyEventArgs e)
        {
        }

        protected virtual void OnMouseDown(CellMouseEventArgs e)
        {
        }

        protected virtual void OnMouseMove(CellMouseEventArgs e)
        {
        }

        protected virtual void OnMouseUp(CellMouseEventArgs e)
        {
        }

        protected virtual void OnEnter(CellEventArgs e)
        {
        }

        internal void OnCellFormattingInternal(CellFormattingEventArgs e) { OnCellFormatting(e); }
        internal void OnKeyDownInternal(CellKeyEventArgs e) { OnKeyDown(e); }
        internal void OnMouseMoveInternal(CellMouseEventArgs e) { OnMouseMove(e); }
        internal void OnMouseUpInternal(CellMouseEventArgs e) { OnMouseUp(e); }
        internal void OnEnterInternal(CellEventArgs e) { OnEnter(e); }

        internal void OnMouseDownInternal(CellMouseEventArgs e)
        {
            OnCellMouseDownInternal(e);
            OnMouseDown(e);
        }

        /// <summary>What a built-in cell does on a mouse press (a track bar takes the value, a radio group the item).</summary>
        internal virtual void OnCellMouseDownInternal(CellMouseEventArgs e)
        {
        }

        /// <summary>Draws what the cell shows other than text (a button face, a check box, a bar, an image); false has the text drawn over it.</summary>
        internal virtual bool PaintContent(Graphics g, Rectangle r, CellStyle style)
        {
            return false;
        }

        /// <summary>The value to draw: the one being edited in place while the cell is its own editor.</summary>
        internal object FormattedValueForPaint
        {
            get
            {
                GcMultiRow grid = GcMultiRow;
                if (grid != null)
                {
                    bool applied;
                    object shown = grid.FormatForDisplay(this, InheritedStyle, out applied);
                    if (applied || grid.CurrentCell == this) return shown;
                }
                return Value;
            }
        }

        /// <summary>Formats a value as this cell formats its own.</summary>
        internal object FormatValue(object value)
        {
            return GetFormattedValue(value);
        }

        private static readonly Dictionary<Type, FieldInfo[]> OwnFields = new Dictionary<Type, FieldInfo[]>();

        /// <summary>
        /// A clone copies what this library's cell types hold; fields that a derived cell type of the program declares
        /// take the values of a new instance, and that type's Clone copies what it needs.
        /// </summary>
        private static void ResetOwnFields(Cell copy)
        {
            Type type = copy.GetType();
            FieldInfo[] fields;
            lock (OwnFields)
            {
                if (!OwnFields.TryGetValue(type, out fields))
                {
                    var list = new List<FieldInfo>();
                    for (Type t = type; t != null && t.Assembly != typeof(Cell).Assembly; t = t.BaseType)
                        list.AddRange(t.GetFields(BindingFlags.Instance | BindingFlags.Public | BindingFlags.NonPublic | BindingFlags.DeclaredOnly));
                    fields = list.ToArray();
                    OwnFields[type] = fields;
                }
            }
            if (fields.Length == 0) return;
            object fresh = Activator.CreateInstance(type, true);
            foreach (FieldInfo field in fields) field.SetValue(copy, field.GetValue(fresh));
        }
    }

    public abstract partial class Section
    {
        private bool _hidden;
        private bool _notPrintable;

        /// <summary>A cell of the section by name or index.</summary>
        public Cell this[string name] { get { return Cells[name]; } }

        /// <summary>A row hidden by a filter is not drawn.</summary>
        public bool Visible
        {
            get { return !_hidden; }
            set { _hidden = !value; }
        }

        /// <summary>Stored only.</summary>
        public bool Printable
        {
            get { return !_notPrintable; }
            set { _notPrintable = !value; }
        }
    }

    public partial class Row
    {
        private CellStyle _defaultCellStyle;

        public CellStyle DefaultCellStyle
        {
            get { return _defaultCellStyle ?? (_defaultCellStyle = new CellStyle()); }
            set { _defaultCellStyle = value; }
        }
    }
}
