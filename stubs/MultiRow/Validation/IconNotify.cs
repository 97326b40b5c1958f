// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the error icon action.
namespace GrapeCity.Win.MultiRow
{
    /// <summary>Shows an error icon in the cell, with IconTip as its tool tip, while the value breaks the rule.</summary>
    public partial class IconNotify : CellValidateAction
    {
        public string IconTip { get; set; }

        protected internal override void Notify(Cell cell, bool broken)
        {
            cell.ErrorText = broken ? (IconTip ?? "") : null;
        }
    }
}
