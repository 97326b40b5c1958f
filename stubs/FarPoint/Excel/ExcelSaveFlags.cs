// Stand-in for an outside library (FarPoint.* grid) that can't be had: options of saving a workbook as an Excel file.
namespace FarPoint.Excel
{
    /// <summary>Options of FpSpread.SaveExcel; the code names "no options" both ways.</summary>
    [System.Flags]
    public enum ExcelSaveFlags { NoFlagsSet = 0, NoFlags = 0 }
}
