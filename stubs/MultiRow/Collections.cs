// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: cell, section and row collections.
using System;
using System.Collections.ObjectModel;
using System.Linq;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>The cells of a section, by index or by Name.</summary>
    public partial class CellCollection : Collection<Cell>
    {
        private readonly Section _owner;

        internal CellCollection(Section owner)
        {
            _owner = owner;
        }

        public Cell this[string name]
        {
            get
            {
                Cell cell = this.FirstOrDefault(c => c.Name == name);
                if (cell == null) throw new ArgumentException("No cell named '" + name + "'.", "name");
                return cell;
            }
        }

        protected override void InsertItem(int index, Cell item)
        {
            item.Section = _owner;
            base.InsertItem(index, item);
        }

        protected override void SetItem(int index, Cell item)
        {
            item.Section = _owner;
            base.SetItem(index, item);
        }
    }

    /// <summary>Sections by index or by Name.</summary>
    public abstract partial class SectionCollection<T> : Collection<T> where T : Section
    {
        internal Template Template { get; set; }

        public void AddRange(params T[] sections)
        {
            foreach (T section in sections) Add(section);
        }

        protected override void InsertItem(int index, T item)
        {
            if (Template != null) item.Template = Template;
            base.InsertItem(index, item);
        }
    }

    public partial class ColumnHeaderSectionCollection : SectionCollection<ColumnHeaderSection>
    {
    }

    public partial class ColumnFooterSectionCollection : SectionCollection<ColumnFooterSection>
    {
    }

    /// <summary>The grid's rows: one a data item, then the new row.</summary>
    public partial class RowCollection : ReadOnlyCollection<Row>
    {
        internal RowCollection() : base(new System.Collections.Generic.List<Row>())
        {
        }

        internal System.Collections.Generic.IList<Row> List { get { return Items; } }
    }
}
