// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the section's border (part 012).
namespace GrapeCity.Win.MultiRow
{
    public partial class Section
    {
        /// <summary>Drawn around the section, over its cells.</summary>
        public BorderBase Border { get; set; }
    }
}
