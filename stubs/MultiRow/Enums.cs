// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the enumerations.
using System;

namespace GrapeCity.Win.MultiRow
{
    // Designer files also write some values as bare numbers: 4 (DashDot), 6 (Thin), 11 (Medium) and 12 (Thick) are
    // fixed by part 012's twin (008 names the same lines); 13 stays unnamed and is drawn as a plain line.
    // Dash and ThickDouble are other spellings, in 012, of the lines that 008 spells Hair and Thick.
    public enum LineStyle
    {
        None = 0,
        Thin = 6,
        Medium = 11,
        Thick = 12,
        Double = 5,
        Dotted = 7,
        Dashed = 8,
        DashDot = 4,
        DashDotDot = 14,
        MediumDashed = 15,
        MediumDashDot = 16,
        MediumDashDotDot = 17,
        SlantDashDot = 18,
        Hair = 19,
        Dash = Hair,
        ThickDouble = Thick,
        Solid = 21,
        Continuous = 22,
        Single = 23,
        Reduced27Left = 24,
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
        // Other spellings of "not set" that designer files write.
        Auto = 0,
        Default = 0,
        Empty = 0,
        Inherit = 0,
    }

    // Designer files write 1, 5 and 6 as bare numbers; the values are kept, text is not adjusted.
    public enum TextAdjustment
    {
        None = 0,
        Both = 2,
        AdjustToFontSize = 3,
        Antialias = 4,
        AutoForeDevice = 7,
        Character = 8,
        Default = 0,
        Disabled = 9,
        Left = 10,
        MiddleCenter = 11,
        Unspecified = 0,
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
