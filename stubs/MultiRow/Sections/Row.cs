// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the row section.
using System;
using System.ComponentModel;

namespace GrapeCity.Win.MultiRow
{
    /// <summary>
    /// The template's row, and in the grid one clone of it per data item plus the new row at the end.
    /// Bound cells read and write their field of DataItem through the list's property descriptors.
    /// </summary>
    public partial class Row : Section
    {
        public Row()
        {
            Selectable = true;
        }

        public int Index { get; internal set; }
        /// <summary>The bound item (a DataRowView for a DataTable); null for the new row and unbound rows.</summary>
        internal object DataBoundItem { get; set; }
        public bool IsNewRow { get; internal set; }

        internal PropertyDescriptorCollection Fields { get; set; }

        internal bool HasField(string name)
        {
            return !string.IsNullOrEmpty(name) && Fields != null && Fields.Find(name, false) != null;
        }

        internal Type GetFieldType(string name)
        {
            return HasField(name) ? Fields.Find(name, false).PropertyType : null;
        }

        internal object GetFieldValue(string name, object pending)
        {
            if (DataBoundItem == null) return pending;
            object value = Fields.Find(name, false).GetValue(DataBoundItem);
            return value is DBNull ? null : value;
        }

        /// <summary>Writes a field; a value given to the new row first adds an item to the list. Returns what the cell keeps.</summary>
        internal object SetFieldValue(string name, object value)
        {
            if (DataBoundItem == null)
            {
                if (!IsNewRow || GcMultiRow == null) return value;
                GcMultiRow.AddItemFor(this);
            }
            var field = Fields.Find(name, false);
            field.SetValue(DataBoundItem, value ?? DBNull.Value);
            var editable = DataBoundItem as IEditableObject;
            if (editable != null) editable.EndEdit();
            return null;
        }
    }
}
