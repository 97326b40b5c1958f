// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the template members part 010 uses.
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Linq;

namespace GrapeCity.Win.MultiRow
{
    public partial class Template
    {
        private CellStyle _columnHeadersDefaultHeaderCellStyle, _rowsDefaultHeaderCellStyle, _columnFootersDefaultHeaderCellStyle;

        /// <summary>Applied to the header cells of the column header sections.</summary>
        public CellStyle ColumnHeadersDefaultHeaderCellStyle
        {
            get { return _columnHeadersDefaultHeaderCellStyle ?? (_columnHeadersDefaultHeaderCellStyle = new CellStyle()); }
            set { _columnHeadersDefaultHeaderCellStyle = value; }
        }

        /// <summary>Applied to the header cells of the row.</summary>
        public CellStyle RowsDefaultHeaderCellStyle
        {
            get { return _rowsDefaultHeaderCellStyle ?? (_rowsDefaultHeaderCellStyle = new CellStyle()); }
            set { _rowsDefaultHeaderCellStyle = value; }
        }

        public CellStyle ColumnFootersDefaultHeaderCellStyle
        {
            get { return _columnFootersDefaultHeaderCellStyle ?? (_columnFootersDefaultHeaderCellStyle = new CellStyle()); }
            set { _columnFootersDefaultHeaderCellStyle = value; }
        }

        /// <summary>
        /// A one-row grid template of the given cells side by side: a row header (when the styles ask for it, width
        /// rowHeaderWidth), the cells, and a column header section with a header cell over each cell (captioned with
        /// its DataField or Name) in cell order, then the corner header over the row header.
        /// </summary>
        public static Template CreateGridTemplate(IEnumerable<Cell> cells, int width, AutoGenerateGridTemplateStyles styles, int rowHeaderWidth)
        {
            var template = new Template();
            var header = new ColumnHeaderSection { Name = "columnHeaderSection1", Height = 21 };
            bool rowHeader = (styles & AutoGenerateGridTemplateStyles.RowHeader) != 0;
            int x = 0, height = 21;
            var list = cells.ToList();
            foreach (Cell c in list) height = Math.Max(height, c.Size.Height);
            if (rowHeader)
            {
                template.Row.Cells.Add(new RowHeaderCell { Name = "rowHeaderCell1", Location = new Point(0, 0), Size = new Size(rowHeaderWidth, height), ValueFormat = "%1%" });
                x = rowHeaderWidth;
            }
            int n = 0;
            foreach (Cell c in list)
            {
                n++;
                c.Location = new Point(x, 0);
                template.Row.Cells.Add(c);
                var columnHeader = new ColumnHeaderCell
                {
                    Name = "columnHeaderCell" + n, Location = new Point(x, 0), Size = new Size(c.Size.Width, 21),
                    Value = string.IsNullOrEmpty(c.DataField) ? c.Name : c.DataField,
                };
                header.Cells.Add(columnHeader);
                x += c.Size.Width;
            }
            if (rowHeader) header.Cells.Add(new CornerHeaderCell { Name = "cornerHeaderCell1", Location = new Point(0, 0), Size = new Size(rowHeaderWidth, 21) });
            template.Row.Height = height;
            template.ColumnHeaders.Add(header);
            template.Width = x;
            if ((styles & AutoGenerateGridTemplateStyles.AlternatingRows) != 0) template.AlternatingRows = true;
            return template;
        }

        /// <summary>A template made with zebra rows: the grid shades its odd rows.</summary>
        internal bool AlternatingRows { get; set; }
    }
}
