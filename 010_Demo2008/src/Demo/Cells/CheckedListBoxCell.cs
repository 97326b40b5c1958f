/*
 * Holds a MultiRow cell whose value is a string of checked item names joined by CRLF, and which is
 * edited in a CheckedListBoxEditingControl. Items holds the choices. InitializeEditingControl
 * copies them into the grid's editing control and then passes it the formatted value, which the
 * control splits back into checks. JoinCheckItemsToString turns a set of checked items back into
 * the CRLF string, and the control's FormattedValue getter uses it. Clone fills the clone's three
 * lists from this cell's lists.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing.Design;
using System.Windows.Forms.Design;
using System.Collections;
using System.Windows.Forms;
using GrapeCity.Win.MultiRow;

namespace Demo.Cells
{
    public class CheckedListBoxCell : GrapeCity.Win.MultiRow.Cell
    {
        /// <summary>
        /// Backing lists are created lazily by their getters, so they stay null until first read.
        /// </summary>
        ArrayList _items;
        ArrayList _checkedIndices;
        ArrayList _checkedItems;

        public CheckedListBoxCell()
        {
            // Multiline lets the CRLF-joined value show each checked name on its own line.
            this.Style.Multiline = MultiRowTriState.True;
        }

        /// <summary>
        /// Lets Items be edited as a string collection in the designer's property grid.
        /// </summary>
        [Editor("System.Windows.Forms.Design.ListControlStringCollectionEditor, System.Design, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a", typeof(UITypeEditor))]
        public ArrayList Items
        {
            get
            {
                // Items never returns null: if it was set to null, the next read replaces it with
                // a new empty list.
                if (_items == null)
                    _items = new ArrayList();
                return _items;                 
            }
            set
            {
                _items = value;
            }
        }

        [Browsable(false)]
        public ArrayList CheckedIndices 
        {
            get 
            {
                if (_checkedIndices == null)
                    _checkedIndices = new ArrayList();

                return _checkedIndices;
            }  
        }

        [Browsable(false)]
        public ArrayList CheckedItems
        {
            get
            {
                if (_checkedItems == null)
                    _checkedItems = new ArrayList();

                return _checkedItems;
            }
        }

        public override Type FormattedValueType
        {
            get
            {
                return typeof(string);
            }
        }

        public override Type EditType
        {
            get
            {
                return typeof(CheckedListBoxEditingControl);
            }
        }

        public override object Clone()
        {
            CheckedListBoxCell cell = base.Clone() as CheckedListBoxCell;
            // Each list on the clone is emptied and then refilled element by element from the
            // matching list on this cell, so its items and checked state follow this cell's.
            cell.Items.Clear();
            cell.CheckedIndices.Clear();
            cell.CheckedItems.Clear();
            foreach (object i in this.Items)
            {
                cell.Items.Add(i); 
            }

            foreach (int index in this.CheckedIndices)
            {
                cell.CheckedIndices.Add(index); 
            }

            foreach (object item in this.CheckedItems)
            {
                cell.CheckedItems.Add(item);
            }

            return cell;
        }

        protected override void InitializeEditingControl(int rowIndex, object formattedValue, CellStyle style)
        {
            base.InitializeEditingControl(rowIndex, formattedValue, style);
            // Without a grid there is no editing control to fill, so only the base work runs.
            if (this.GcMultiRow == null) return;
            // If the grid's current editor is some other type, the cast yields null and nothing is
            // populated.
            CheckedListBoxEditingControl control = this.GcMultiRow.EditingControl as CheckedListBoxEditingControl;
            if (control == null) return; 
            // Clearing first keeps items from an earlier edit from piling up if the control is
            // reused.
            control.Items.Clear();
            foreach (object i in this.Items)
            {
                control.Items.Add(i);
            }
            control.ClearSelected();
            // This must come after Items is filled, because the setter checks entries by matching
            // text against the control's Items.
            control.FormattedValue = formattedValue;
        }

        /// <summary>
        /// Returns null for an empty collection, so a cell with nothing checked gets a null value.
        /// Example: {"Item1","Item2"} gives "Item1\r\nItem2".
        /// </summary>
        internal static string JoinCheckItemsToString(IEnumerable collection)
        {
            ArrayList items = new ArrayList();
            foreach (object o in collection)
            {
                items.Add(o.ToString());
            }
            if (items.Count == 0) return null;

            string[] outArray = new string[items.Count];
            for (int i = 0; i < items.Count; i++)
            {
                outArray[i] = items[i].ToString();
            }
            return string.Join("\r\n", outArray);
        }

        protected override void TerminateEditingControl(int rowIndex)
        {
            base.TerminateEditingControl(rowIndex);
        }
    }

}
