// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: named and combined cell styles.
using System;
using System.Collections.Generic;
using System.Reflection;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>Stands for the style registered under Name in the template's NamedCellStyles, looked up when the cell is drawn.</summary>
    public partial class NamedCellStyle : CellStyle
    {
        public NamedCellStyle(string name)
        {
            Name = name;
        }

        public string Name { get; set; }

        internal override CellStyle Resolve(Template template)
        {
            CellStyle style = template == null ? null : template.NamedCellStyles[Name];
            return style == null || style == this ? new CellStyle() : style.Resolve(template);
        }
    }

    /// <summary>Several styles in one: each property comes from the last of them that sets it.</summary>
    public partial class CombinedCellStyle : CellStyle
    {
        private readonly CellStyle[] _items;

        public CombinedCellStyle(CellStyle[] items)
        {
            _items = items ?? new CellStyle[0];
        }

        internal override CellStyle Resolve(Template template)
        {
            var result = new CellStyle();
            foreach (CellStyle item in _items)
            {
                if (item == null) continue;
                CellStyle style = item.Resolve(template);
                foreach (PropertyInfo property in StyleProperties)
                {
                    object value = property.GetValue(style, null);
                    object unset = property.PropertyType.IsValueType ? Activator.CreateInstance(property.PropertyType) : null;
                    if (!Equals(value, unset)) property.SetValue(result, value, null);
                }
            }
            return result;
        }

        private static readonly PropertyInfo[] StyleProperties = Array.FindAll(
            typeof(CellStyle).GetProperties(BindingFlags.Public | BindingFlags.Instance),
            p => p.DeclaringType == typeof(CellStyle) && p.CanRead && p.CanWrite && p.GetIndexParameters().Length == 0);
    }

    public partial class NamedCellStyleDictionaryEntry
    {
        public NamedCellStyleDictionaryEntry(string name, CellStyle cellStyle)
        {
            Name = name;
            CellStyle = cellStyle;
        }

        public string Name { get; set; }
        public CellStyle CellStyle { get; set; }
    }

    /// <summary>The template's styles by name.</summary>
    public partial class NamedCellStyleDictionary
    {
        private readonly Dictionary<string, CellStyle> _styles = new Dictionary<string, CellStyle>();

        /// <summary>The style of that name, or null.</summary>
        public CellStyle this[string name]
        {
            get
            {
                CellStyle style;
                return name != null && _styles.TryGetValue(name, out style) ? style : null;
            }
        }

        public void AddRange(NamedCellStyleDictionaryEntry[] entries)
        {
            foreach (NamedCellStyleDictionaryEntry entry in entries) _styles[entry.Name] = entry.CellStyle;
        }
    }

    public partial class Template
    {
        private readonly NamedCellStyleDictionary _namedCellStyles = new NamedCellStyleDictionary();

        public NamedCellStyleDictionary NamedCellStyles { get { return _namedCellStyles; } }
    }

    public partial class CellStyle
    {
        /// <summary>The style whose properties are drawn: named styles looked up in the template.</summary>
        internal virtual CellStyle Resolve(Template template)
        {
            return this;
        }
    }

    public partial class Cell
    {
        /// <summary>The cell's style as drawn now, named styles looked up in its template.</summary>
        internal CellStyle EffectiveStyle
        {
            get { return Style.Resolve(Section == null ? null : Section.Template); }
        }
    }
}
