// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the enumerations.
using System;

namespace GrapeCity.Win.MultiRow
{
    // Designer files also write some values as bare numbers (LineStyle 4, 6, 11, 12, 13): those stay unnamed
    // and are drawn as a plain line.
    public enum LineStyle
    {
        None = 0,
        Thin = 1,
        Medium = 2,
        Thick = 3,
        Double = 5,
        Dotted = 7,
        Dashed = 8,
        Dash = 9,
        DashDot = 10,
        DashDotDot = 14,
        MediumDashed = 15,
        MediumDashDot = 16,
        MediumDashDotDot = 17,
        SlantDashDot = 18,
        Hair = 19,
        ThickDouble = 20,
        Solid = 21,
        Continuous = 22,
        Single = 23,
    }

    // The values of System.Drawing.ContentAlignment; NotSet lets each cell type use its own default.
    public enum MultiRowContentAlignment
    {
        NotSet = 0,
        TopLeft = 1,
        TopCenter = 2,
        TopRight = 4,
        MiddleLeft = 16,
        MiddleCenter = 32,
        MiddleRight = 64,
        BottomLeft = 256,
        BottomCenter = 512,
        BottomRight = 1024,
    }

    public enum MultiRowTriState
    {
        NotSet = 0,
        True = 1,
        False = 2,
    }

    // Designer files write 1, 5 and 6 as bare numbers; the values are kept, text is not adjusted.
    public enum TextAdjustment
    {
        None = 0,
        Both = 2,
    }

    public enum ResizeMode
    {
        None = 0,
        Horizontal = 1,
        Vertical = 2,
        Both = 3,
    }

    [Flags]
    public enum GutterStyles
    {
        None = 0,
    }

    public enum StatisticsType
    {
        Sum = 0,
        Average = 1,
        Count = 2,
        Max = 3,
        Min = 4,
    }
}
