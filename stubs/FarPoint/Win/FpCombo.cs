// Stand-in for an outside library (FarPoint.* grid) that can't be had: the drop-down list that edits a combo cell.
namespace FarPoint.Win
{
    /// <summary>The editor of a combo cell: a drop-down list of the cell type's items.</summary>
    public partial class FpCombo : System.Windows.Forms.ComboBox
    {
        public FpCombo() { DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList; }
    }
}
