// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: header cell looks (part 002); HeaderCell.Office2007Style holds them.
namespace GrapeCity.Win.MultiRow
{
    /// <summary>Office2007Silver is also written Silver.</summary>
    public enum Office2007Style
    {
        None = 0,
        Medium = 1,
        Office2007Blue = 2,
        Office2007Silver = 3,
        Silver = 3,
        Office2007Black = 4,
    }



}
