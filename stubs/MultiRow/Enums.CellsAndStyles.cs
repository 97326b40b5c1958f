// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: enumerations part 010 uses.
using System;

namespace GrapeCity.Win.MultiRow
{
    // Several names stand for one value where the code spells a member two ways.
    public enum CellButtonVisibility
    {
        NotShown = 0,
        OnMouseEnter = 1,
        ShowForCurrentCell = 2,
        VisibleOnFocus = 2,
        ShowForCurrentRow = 3,
        ShowAlways = 4,
        Always = 4,
        AlwaysShow = 4,
        Show = 4,
        True = 4,
    }

    public enum CellScope
    {
        Row = 0,
        ColumnHeader = 1,
        ColumnFooter = 2,
    }

    public enum ConditionalCellStyleOperator
    {
        Equal = 0,
        NotEqual = 1,
        GreaterThan = 2,
        LessThan = 3,
        GreaterThanOrEqual = 4,
        LessThanOrEqual = 5,
    }

    public enum EditMode
    {
        EditOnEnter = 0,
        EditOnKeystroke = 1,
        EditOnKeystrokeOrShortcutKey = 2,
        EditOnShortcutKey = 3,
        EditProgrammatically = 4,
    }

    public enum GradientDirection
    {
        None = 0,
        Horizontal = 1,
        Vertical = 2,
        Center = 3,
        Backward = 4,
        BackwardDiagonal = 5,
        DiagonalRight = 6,
        Left = 7,
        Top = 8,
        TopToBottom = 9,
    }

    public enum GradientStyle
    {
        None = 0,
        Linear = 1,
        Vertical = 2,
        ForwardDiagonal = 3,
        BackwardDiagonal = 4,
        GradientCenter = 5,
        FromColor = 6,
        In = 7,
        Indicator = 8,
        Normal = 9,
        Solid = 10,
        Vista = 11,
        Default = 0,
    }

    public enum ImageCellLayout
    {
        None = 0,
        Stretch = 1,
        Zoom = 2,
        Center = 3,
    }

    public enum MultiRowComboBoxStyle
    {
        DropDown = 0,
        DropDownList = 1,
    }

    public enum ThreeDEffect
    {
        Raised = 0,
        Sunken = 1,
    }

    public enum ImeSentenceMode
    {
        None = 0,
        Default = 0,
        NoControl = 1,
        Normal = 2,
        Auto = 3,
        Close = 4,
        GetImeStatus = 5,
        Off = 6,
        On = 7,
        Phrase = 8,
        Reading = 9,
        Tag = 10,
    }

    public enum LineAdjustment
    {
        None = 0,
        Default = 0,
        Unspecified = 0,
        AdjustToFontSize = 1,
        Antialias = 2,
        Both = 3,
        Center = 4,
        Disabled = 5,
        FontHeight = 6,
        Left = 7,
        True = 8,
    }

    /// <summary>The System.Drawing.Drawing2D.HatchStyle values, plus None and NotSet.</summary>
    public enum MultiRowHatchStyle
    {
        NotSet = -2,
        Default = -2,
        NotDefined = -2,
        None = -1,
        Horizontal = 0,
        Vertical = 1,
        ForwardDiagonal = 2,
        BackwardDiagonal = 3,
        Cross = 4,
        DiagonalCross = 5,
        Percent05 = 6,
        Percent10 = 7,
        Percent20 = 8,
        Percent25 = 9,
        Percent30 = 10,
        Percent40 = 11,
        Percent50 = 12,
        Percent60 = 13,
        Percent70 = 14,
        Percent75 = 15,
        Percent80 = 16,
        Percent90 = 17,
        LightDownwardDiagonal = 18,
        LightUpwardDiagonal = 19,
        DarkDownwardDiagonal = 20,
        DarkUpwardDiagonal = 21,
        WideDownwardDiagonal = 22,
        WideUpwardDiagonal = 23,
        LightVertical = 24,
        LightHorizontal = 25,
        NarrowVertical = 26,
        NarrowHorizontal = 27,
        DarkVertical = 28,
        DarkHorizontal = 29,
        DashedDownwardDiagonal = 30,
        DashedUpwardDiagonal = 31,
        DashedHorizontal = 32,
        DashedVertical = 33,
        SmallConfetti = 34,
        LargeConfetti = 35,
        ZigZag = 36,
        Wave = 37,
        DiagonalBrick = 38,
        HorizontalBrick = 39,
        Weave = 40,
        Plaid = 41,
        Divot = 42,
        DottedGrid = 43,
        DottedDiamond = 44,
        Shingle = 45,
        Trellis = 46,
        Sphere = 47,
        SmallGrid = 48,
        SmallCheckerBoard = 49,
        LargeCheckerBoard = 50,
        OutlinedDiamond = 51,
        SolidDiamond = 52,
        Solid = 53,
    }

    public enum MultiRowTextImageRelation
    {
        Overlay = 0,
        Default = 0,
        Unspecified = 0,
        ImageBeforeText = 1,
        Beside = 1,
        TextBeforeImage = 2,
    }

    public enum ScrollMode
    {
        Cell = 0,
        Pixel = 1,
    }

    public enum SortMode
    {
        NotSortable = 0,
        Automatic = 1,
        Programmatic = 2,
    }

    public enum TextEffect
    {
        Flat = 0,
        None = 0,
        Normal = 0,
        UseControlDefault = 0,
        Unspecified = 0,
        Shadow = 1,
        Inset = 2,
        Raised = 3,
    }

    public enum ValidateComparisonOperator
    {
        Equal = 0,
        NotEqual = 1,
        GreaterThan = 2,
        GreaterThanOrEqual = 3,
        LessThan = 4,
        LessThanOrEqual = 5,
    }

    [Flags]
    public enum ValidateReasons
    {
        None = 0,
        CellValidating = 1,
        EditedFormattedValueChanged = 2,
        EndEdit = 4,
        CancelEdit = 8,
        RowValidating = 16,
        CancelRow = 32,
    }

    public enum ViewMode
    {
        Default = 0,
        Display = 1,
        ListBox = 2,
        Row = 3,
    }

    [Flags]
    public enum AutoGenerateGridTemplateStyles
    {
        None = 0,
        ColumnHeader = 1,
        RowHeader = 2,
        AlternatingRows = 4,
    }
}
