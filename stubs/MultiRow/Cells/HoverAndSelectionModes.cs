// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: more column header cell settings.
namespace GrapeCity.Win.MultiRow
{

    public enum HoverDirection
    {
        None = 0,
        Top = 1,
        Bottom = 2,
    }

    public enum MultiRowSelectionMode
    {
        Default = 0,
        None = 0,
        CellRange = 1,
        Cell = 2,
        CellSelect = 2,
        Row = 3,
        ColumnHeader = 4,
        Intersect = 5,
    }
}
