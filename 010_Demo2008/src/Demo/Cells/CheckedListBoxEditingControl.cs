/*
 * Provides a WinForms CheckedListBox that serves as the MultiRow editing control for
 * CheckedListBoxCell. FormattedValue converts between the CRLF-joined string and the list's check
 * states. Every check change raises DirtyStateChanged, which tells the grid the cell has been
 * edited. GcMultiRow, RowIndex and ZoomFactor only store what the grid assigns.
 */
using System;
using System.Windows.Forms;
using GrapeCity.Win.MultiRow;

namespace Demo.Cells
{
    public class CheckedListBoxEditingControl : CheckedListBox, IEditingControl
    {
        GcMultiRow _gcMultiRow;
        int _rowIndex;
        float _factor;

        public CheckedListBoxEditingControl()
        {
            // IntegralHeight off lets the list fill the cell height exactly. CheckOnClick toggles
            // an item with a single click.
            this.IntegralHeight = false;
            this.CheckOnClick = true;
            this.BorderStyle = BorderStyle.None;
        }
        public void ApplyCellStyleToEditingControl(CellStyle cellStyle)
        {

        }

        public event EventHandler DirtyStateChanged;

        protected void OnDirtyStateChanged(object sender, EventArgs e)
        {
            if (DirtyStateChanged != null)
                DirtyStateChanged(sender, e);
        }

        public Cursor EditingPanelCursor
        {
            get { return Cursors.Default; }
        }

        public virtual object FormattedValue
        {
            get
            {                
                // Yields null when nothing is checked, because the helper returns null for an
                // empty set.
                return CheckedListBoxCell.JoinCheckItemsToString(this.CheckedItems);
            }
            set
            {
                // Values that are not strings, including null, leave the check states as they are.
                string text = value as string;
                if (text != null)
                {
                    // ClearSelected removes only the selection highlight. It does not change check
                    // states.
                    ClearSelected();
                    // "Item2\r\nItem3" splits into {"Item2","Item3"}. Every item whose text equals
                    // one of these is checked, including duplicates in the list.
                    string[] checkedItems = text.Split(new string[] { "\r\n" }, StringSplitOptions.None);
                    foreach (string s in checkedItems)
                    {
                        for (int i = 0; i < Items.Count; i++)
                        {
                            if (string.Equals(this.Items[i].ToString(),s))
                            {
                                this.SetItemCheckState(i, CheckState.Checked);
                            }
                        }
                    }
                    OnDirtyStateChanged(this, EventArgs.Empty);
                }

            }
        }

        public GcMultiRow GcMultiRow
        {
            get
            {
                return _gcMultiRow;
            }
            set
            {                
                _gcMultiRow = value;
            }
        }

        public void PrepareEditingControlForEdit(bool selectAll)
        {

        }

        public int RowIndex
        {
            get
            {
                return _rowIndex;
            }
            set
            {
                _rowIndex = value;
            }
        }

        public bool WantsInputKey(Keys keyData)
        {
            // Up and Down stay with the list for moving between items instead of moving the grid's
            // current cell.
            return keyData == Keys.Up || keyData == Keys.Down; 
        }

        protected override void OnItemCheck(ItemCheckEventArgs ice)
        {
            // ItemCheck fires before the new state is applied, so DirtyStateChanged handlers run
            // while CheckedItems still holds the old set.
            OnDirtyStateChanged(this, EventArgs.Empty);            
            base.OnItemCheck(ice);
        }

        public float ZoomFactor 
        {
            get
            {
                return _factor;
            }
            set
            {
                _factor = value;
            }
        }
    }

}
