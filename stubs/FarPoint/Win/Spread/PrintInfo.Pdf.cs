// Stand-in for an outside library (FarPoint.* grid) that can't be had: PDF print settings and the page settings used when no printer is set up.
using System.Drawing;

namespace FarPoint.Win.Spread
{
    public enum PdfWriteMode { New = 0 }

    public enum PdfWriteTo { File = 0 }

    public partial class PrintInfo
    {
        public PdfWriteMode PdfWriteMode { get; set; }
        public PdfWriteTo PdfWriteTo { get; set; }
        public NoPrinterPrintInfo NoPrinterSetting { get; set; }
        public float ZoomFactor { get; set; }
    }

    /// <summary>The page a print is laid out on when the machine has no printer.</summary>
    public partial class NoPrinterPrintInfo
    {
        public Rectangle Bounds { get; set; }
        public float HardMarginX { get; set; }
        public float HardMarginY { get; set; }
        public bool SupportColor { get; set; }
    }
}
