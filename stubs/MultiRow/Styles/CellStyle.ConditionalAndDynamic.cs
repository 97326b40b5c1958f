// Stand-in for an outside library (GrapeCity.Win.MultiRow grid) that can't be had: the rest of the cell style, and the named, conditional and dynamic styles.
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Drawing;
using System.Windows.Forms;

namespace GrapeCity.Win.MultiRow
{
    public partial class CellStyle
    {
        public Color DisabledBackColor { get; set; }
        public Color DisabledForeColor { get; set; }
        private Color _selectionBackColor, _selectionForeColor, _patternColor;
        private Color[] _gradientColors;
        private GradientDirection _gradientDirection;
        private GradientStyle _gradientStyle;
        private MultiRowHatchStyle _patternStyle;
        private object _nullValue;
        private TextEffect _textEffect;
        private int _textIndent;

        public Color SelectionBackColor { get { return _selectionBackColor; } set { Set(ref _selectionBackColor, value); } }
        public Color SelectionForeColor { get { return _selectionForeColor; } set { Set(ref _selectionForeColor, value); } }
        /// <summary>One or more colours of a gradient background (one fills the cell with it); drawn when GradientStyle is set.</summary>
        public Color[] GradientColors { get { return _gradientColors; } set { Set(ref _gradientColors, value); } }
        public GradientDirection GradientDirection { get { return _gradientDirection; } set { Set(ref _gradientDirection, value); } }
        public GradientStyle GradientStyle { get { return _gradientStyle; } set { Set(ref _gradientStyle, value); } }
        /// <summary>Colour and hatch drawn over the background when PatternStyle is set.</summary>
        public Color PatternColor { get { return _patternColor; } set { Set(ref _patternColor, value); } }
        public MultiRowHatchStyle PatternStyle { get { return _patternStyle; } set { Set(ref _patternStyle, value); } }
        public Image Image { get; set; }
        public MultiRowContentAlignment ImageAlign { get; set; }
        /// <summary>Stored only.</summary>
        public ImeSentenceMode ImeSentenceMode { get; set; }
        /// <summary>Stored only.</summary>
        public LineAdjustment LineAdjustment { get; set; }
        public Padding Margin { get; set; }
        /// <summary>Shown in place of an empty value.</summary>
        public object NullValue { get { return _nullValue; } set { Set(ref _nullValue, value); } }
        /// <summary>Shadow, inset and raised text are drawn with an offset copy of the text.</summary>
        public TextEffect TextEffect { get { return _textEffect; } set { Set(ref _textEffect, value); } }
        public MultiRowTextImageRelation TextImageRelation { get; set; }
        public int TextIndent { get { return _textIndent; } set { Set(ref _textIndent, value); } }

        public CellStyle()
        {
            PatternStyle = MultiRowHatchStyle.NotSet;
        }

        /// <summary>The style to apply for the given cell: this one, or what a named, conditional or dynamic style stands for.</summary>
        internal virtual CellStyle Resolve(Cell cell)
        {
            GcMultiRow grid = cell.GcMultiRow;
            return Resolve(cell.Section != null && cell.Section.Template != null ? cell.Section.Template : grid == null ? null : grid.Template);
        }

        /// <summary>Copies every value the given style sets over this one's.</summary>
        internal void MergeFrom(CellStyle s)
        {
            if (s == null) return;
            if (s.Border != null) Border = s.Border;
            if (!s.BackColor.IsEmpty) BackColor = s.BackColor;
            if (!s.ForeColor.IsEmpty) ForeColor = s.ForeColor;
            if (s.Font != null) Font = s.Font;
            if (!string.IsNullOrEmpty(s.Format)) Format = s.Format;
            if (s.TextAlign != MultiRowContentAlignment.NotSet) TextAlign = s.TextAlign;
            if (s.TextAdjustment != TextAdjustment.None) TextAdjustment = s.TextAdjustment;
            if (s.TextVertical != MultiRowTriState.NotSet) TextVertical = s.TextVertical;
            if (s.UseCompatibleTextRendering != MultiRowTriState.NotSet) UseCompatibleTextRendering = s.UseCompatibleTextRendering;
            if (s.Multiline != MultiRowTriState.NotSet) Multiline = s.Multiline;
            if (s.ImeMode != ImeMode.Inherit && s.ImeMode != ImeMode.NoControl) ImeMode = s.ImeMode;
            if (!s.DisabledBackColor.IsEmpty) DisabledBackColor = s.DisabledBackColor;
            if (!s.DisabledForeColor.IsEmpty) DisabledForeColor = s.DisabledForeColor;
            if (!s.SelectionBackColor.IsEmpty) SelectionBackColor = s.SelectionBackColor;
            if (!s.SelectionForeColor.IsEmpty) SelectionForeColor = s.SelectionForeColor;
            if (s.GradientColors != null) GradientColors = s.GradientColors;
            if (s.GradientDirection != GradientDirection.None) GradientDirection = s.GradientDirection;
            if (s.GradientStyle != GradientStyle.None) GradientStyle = s.GradientStyle;
            if (!s.PatternColor.IsEmpty) PatternColor = s.PatternColor;
            if (s.PatternStyle != MultiRowHatchStyle.NotSet) PatternStyle = s.PatternStyle;
            if (s.Image != null) Image = s.Image;
            if (s.ImageAlign != MultiRowContentAlignment.NotSet) ImageAlign = s.ImageAlign;
            if (s.ImeSentenceMode != ImeSentenceMode.None) ImeSentenceMode = s.ImeSentenceMode;
            if (s.LineAdjustment != LineAdjustment.None) LineAdjustment = s.LineAdjustment;
            if (s.Margin != Padding.Empty) Margin = s.Margin;
            if (s.Padding != Padding.Empty) Padding = s.Padding;
            if (s.NullValue != null) NullValue = s.NullValue;
            if (s.TextAngle != 0f) TextAngle = s.TextAngle;
            if (s.TextEffect != TextEffect.Flat) TextEffect = s.TextEffect;
            if (s.TextImageRelation != MultiRowTextImageRelation.Overlay) TextImageRelation = s.TextImageRelation;
            if (s.TextIndent != 0) TextIndent = s.TextIndent;
            if (s.WordWrap != MultiRowTriState.NotSet) WordWrap = s.WordWrap;
        }
    }

    public partial class NamedCellStyleDictionary
    {
        public void Add(string name, CellStyle cellStyle)
        {
            _styles[name] = cellStyle;
        }
    }

    /// <summary>Applies each item's style whose condition the cell's value meets, over its own values.</summary>
    public partial class ConditionalCellStyle : CellStyle
    {
        private readonly Collection<ConditionalCellStyleItem> _items = new Collection<ConditionalCellStyleItem>();

        public Collection<ConditionalCellStyleItem> Items { get { return _items; } }

        internal override CellStyle Resolve(Cell cell)
        {
            var result = new CellStyle();
            result.MergeFrom(this);
            object value = cell.Value;
            foreach (ConditionalCellStyleItem item in _items)
                if (item.IsMet(value)) result.MergeFrom(item.CellStyle);
            return result;
        }
    }

    /// <summary>A condition on the cell's value and the style applied while it holds.</summary>
    public partial class ConditionalCellStyleItem
    {
        public ConditionalCellStyleItem(CellStyle cellStyle, ConditionalCellStyleOperator op, object value1)
        {
            CellStyle = cellStyle;
            Operator = op;
            Value1 = value1;
        }

        public CellStyle CellStyle { get; set; }
        public ConditionalCellStyleOperator Operator { get; set; }
        public object Value1 { get; set; }

        internal bool IsMet(object value)
        {
            if (value == null || value is DBNull || Value1 == null) return false;
            int result;
            try
            {
                object other = Convert.ChangeType(Value1, value.GetType(), System.Globalization.CultureInfo.CurrentCulture);
                var comparable = value as IComparable;
                if (comparable == null) return false;
                result = comparable.CompareTo(other);
            }
            catch (Exception e) when (e is InvalidCastException || e is FormatException || e is ArgumentException || e is OverflowException)
            {
                return false;
            }
            switch (Operator)
            {
                case ConditionalCellStyleOperator.Equal: return result == 0;
                case ConditionalCellStyleOperator.NotEqual: return result != 0;
                case ConditionalCellStyleOperator.GreaterThan: return result > 0;
                case ConditionalCellStyleOperator.LessThan: return result < 0;
                case ConditionalCellStyleOperator.GreaterThanOrEqual: return result >= 0;
                default: return result <= 0;
            }
        }
    }

    public delegate CellStyle DynamicCellStyleConditionHandler(DynamicCellStyleContext context);

    /// <summary>A style that its ConditionHandler works out for each cell when the cell is drawn.</summary>
    public partial class DynamicCellStyle : CellStyle
    {
        public DynamicCellStyleConditionHandler ConditionHandler { get; set; }

        internal override CellStyle Resolve(Cell cell)
        {
            if (ConditionHandler == null || cell.GcMultiRow == null) return this;
            var context = new DynamicCellStyleContext(cell);
            var result = new CellStyle();
            result.MergeFrom(this);
            CellStyle chosen = ConditionHandler(context);
            if (chosen != null && chosen != this) result.MergeFrom(chosen.Resolve(cell));
            return result;
        }
    }

    /// <summary>What a DynamicCellStyle's handler is told about the cell being drawn.</summary>
    public partial class DynamicCellStyleContext
    {
        internal DynamicCellStyleContext(Cell cell)
        {
            GcMultiRow = cell.GcMultiRow;
            RowIndex = cell.RowIndex;
            CellScope = cell.Section is Row ? CellScope.Row : cell.Section is ColumnFooterSection ? CellScope.ColumnFooter : CellScope.ColumnHeader;
        }

        public GcMultiRow GcMultiRow { get; private set; }
        public int RowIndex { get; private set; }
        public CellScope CellScope { get; private set; }
    }
}
