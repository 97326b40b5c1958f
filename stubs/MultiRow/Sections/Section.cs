// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: sections (header, row, footer).
using System;
using System.Drawing;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>A band of cells placed by their Location. The grid works on its own clones of the template's sections.</summary>
    public abstract partial class Section
    {
        private CellCollection _cells;
        private int _width;

        protected Section()
        {
            Height = 21;
        }

        public CellCollection Cells { get { return _cells ?? (_cells = new CellCollection(this)); } }
        public string Name { get; set; }
        public int Height { get; set; }
        public Color BackColor { get; set; }
        public virtual bool ReadOnly { get; set; }
        public virtual bool Selectable { get; set; }

        /// <summary>The template's width, else as wide as its cells reach.</summary>
        public int Width
        {
            get
            {
                if (_width > 0) return _width;
                if (Template != null && Template.Width > 0) return Template.Width;
                int width = 0;
                foreach (Cell cell in Cells) width = Math.Max(width, cell.Location.X + cell.Size.Width);
                return width;
            }
            set { _width = value; }
        }

        internal Template Template { get; set; }
        internal GcMultiRow GcMultiRow { get; set; }

        internal Section Clone()
        {
            var copy = (Section)MemberwiseClone();
            copy._cells = null;
            copy.GcMultiRow = null;
            foreach (Cell cell in Cells) copy.Cells.Add((Cell)cell.Clone());
            return copy;
        }
    }

    /// <summary>A section above the rows; read-only and not selectable unless set otherwise.</summary>
    public partial class ColumnHeaderSection : Section
    {
        public ColumnHeaderSection()
        {
            ReadOnly = true;
            Selectable = false;
        }
    }

    /// <summary>A section below the rows; read-only and not selectable unless set otherwise.</summary>
    public partial class ColumnFooterSection : Section
    {
        public ColumnFooterSection()
        {
            ReadOnly = true;
            Selectable = false;
        }
    }
}
