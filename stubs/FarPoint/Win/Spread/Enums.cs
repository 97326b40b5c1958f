// Stand-in for an outside library (FarPoint.* grid) that can't be had: the grid's enumerations.
namespace FarPoint.Win.Spread
{
    public enum ScrollBarPolicy { AsNeeded = 0, Always = 1, Never = 2 }

    /// <summary>How the grid follows the form's scaling; all three settings behave alike here.</summary>
    public enum ScaleMode { None = 0, NoScaling = 1, Normal = 2 }

    /// <summary>Normal edits cells, ReadOnly blocks editing, SingleSelect selects whole rows, one at a time.</summary>
    public enum OperationMode { Normal = 0, ReadOnly = 1, RowMode = 2, SingleSelect = 3, MultiSelect = 4, ExtendedSelect = 5 }

    public enum CellHorizontalAlignment { General = 0, Left = 1, Center = 2, Right = 3 }

    public enum CellVerticalAlignment { General = 0, Top = 1, Center = 2, Bottom = 3 }

    public enum InputMapMode { WhenFocused = 0, WhenAncestorOfFocused = 1 }

    public enum PrintHeader { Default = 0, Show = 1, Hide = 2, PrintOnce = 3 }

    [System.Flags]
    public enum ButtonDrawModes { Always = 0, CurrentCell = 1, CurrentColumn = 2, CurrentRow = 4 }

    public enum GridLineType { None = 0, Flat = 1, Raised = 2, Lowered = 3 }
}
