// Stand-in for an outside library (FarPoint.* grid) that can't be had: a sheet's print settings.
namespace FarPoint.Win.Spread
{
    /// <summary>Print settings of a sheet: printing raises the print events and sends no page to a printer.</summary>
    public partial class PrintInfo
    {
        public PrintInfo() { ShowBorder = true; }
        public PrintHeader ShowColumnHeader { get; set; }
        public PrintHeader ShowRowHeader { get; set; }
        public bool ShowBorder { get; set; }
        public bool ShowPrintDialog { get; set; }
        public bool Preview { get; set; }
    }
}
