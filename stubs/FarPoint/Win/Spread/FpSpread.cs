// Stand-in for an outside library (FarPoint.* grid) that can't be had: the grid control.
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Windows.Forms;

namespace FarPoint.Win.Spread
{
    /// <summary>
    /// The grid control: a collection of sheets, of which the active one is shown and edited. This file holds the
    /// grid's settings, sheets, events and workbook actions; FpSpread.View.cs paints it and takes mouse and keys.
    /// </summary>
    [LicenseProvider(typeof(SpreadLicenseProvider))]
    public partial class FpSpread : System.Windows.Forms.Control, ISupportInitialize
    {
        SheetViewCollection sheets;
        int activeSheetIndex;
        readonly Dictionary<string, InputMap> keyMaps = new Dictionary<string, InputMap>();

        public FpSpread()
        {
            LicenseManager.Validate(typeof(FpSpread), this);
            sheets = new SheetViewCollection(this);
            InitView();
            SetDefaults();
        }

        void SetDefaults()
        {
            HorizontalScrollBarPolicy = VerticalScrollBarPolicy = ScrollBarPolicy.AsNeeded;
            EditModePermanent = false;
            ButtonDrawMode = ButtonDrawModes.Always;
            BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            SpreadScaleMode = ScaleMode.None;
            keyMaps.Clear();
        }

        public string About { get; set; }
        public ScaleMode SpreadScaleMode { get; set; }
        public ButtonDrawModes ButtonDrawMode { get; set; }

        ScrollBarPolicy hPolicy, vPolicy;
        public ScrollBarPolicy HorizontalScrollBarPolicy { get { return hPolicy; } set { hPolicy = value; LayoutView(); } }
        public ScrollBarPolicy VerticalScrollBarPolicy { get { return vPolicy; } set { vPolicy = value; LayoutView(); } }

        System.Windows.Forms.BorderStyle borderStyle;
        public System.Windows.Forms.BorderStyle BorderStyle { get { return borderStyle; } set { borderStyle = value; Invalidate(); } }

        /// <summary>The sheets of the grid; the designer adds them with AddRange.</summary>
        public SheetViewCollection Sheets { get { return sheets; } }

        public int ActiveSheetIndex
        {
            get { return activeSheetIndex; }
            set { StopCellEditing(); activeSheetIndex = Math.Max(0, Math.Min(value, sheets.Count - 1)); LayoutView(); Invalidate(); OnActiveSheetChanged(); }
        }

        public SheetView ActiveSheet
        {
            get { return sheets.Count == 0 ? null : sheets[Math.Min(activeSheetIndex, sheets.Count - 1)]; }
            set { int i = sheets.IndexOf(value); if (i >= 0) ActiveSheetIndex = i; }
        }

        /// <summary>Binds the active sheet to a DataTable, DataView or DataSet.</summary>
        public object DataSource
        {
            get { return ActiveSheet == null ? null : ActiveSheet.DataSource; }
            set { StopCellEditing(); if (sheets.Count == 0) sheets.Add(new SheetView()); ActiveSheet.DataSource = value; }
        }

        public event EditorNotifyEventHandler ComboSelChange;
        public event EditorNotifyEventHandler ButtonClicked;
        public event CellClickEventHandler CellClick;
        public event CellClickEventHandler CellDoubleClick;

        protected virtual void OnComboSelChange(EditorNotifyEventArgs e) { var h = ComboSelChange; if (h != null) h(this, e); }
        protected virtual void OnButtonClicked(EditorNotifyEventArgs e) { var h = ButtonClicked; if (h != null) h(this, e); }
        protected virtual void OnCellClick(CellClickEventArgs e) { var h = CellClick; if (h != null) h(this, e); }
        protected virtual void OnCellDoubleClick(CellClickEventArgs e) { var h = CellDoubleClick; if (h != null) h(this, e); }

        /// <summary>The workbook's view, which holds the key bindings.</summary>
        public SpreadView GetRootWorkbook() { return new SpreadView(this); }

        internal InputMap GetKeyMap(InputMapMode mode, OperationMode operationMode)
        {
            string key = mode + "/" + operationMode;
            InputMap m;
            if (!keyMaps.TryGetValue(key, out m)) keyMaps[key] = m = new InputMap(InputMap.CreateDefault());
            return m;
        }

        /// <summary>Prints a sheet as its PrintInfo says and sends no page to a printer.</summary>
        public void PrintSheet(int sheet)
        {
            if (sheet < 0 || sheet >= sheets.Count) throw new ArgumentOutOfRangeException("sheet");
            StopCellEditing();
            PrintPages(sheets[sheet]);
        }

        /// <summary>Back to a new grid's settings; the first sheet stays, reset, and the others go.</summary>
        public void Reset()
        {
            StopCellEditing();
            var first = sheets.Count > 0 ? sheets[0] : new SheetView();
            sheets.Clear();
            first.Reset();
            first.SheetName = "Sheet1";
            sheets.Add(first);
            activeSheetIndex = 0;
            SetDefaults();
            ResetScroll();
            LayoutView();
            Invalidate();
        }

        internal void SheetChanged(SheetView sheet)
        {
            if (sheet == ActiveSheet) { LayoutView(); Invalidate(); RefreshEditor(); }
        }

        void ISupportInitialize.BeginInit() { }
        void ISupportInitialize.EndInit() { LayoutView(); }
    }
}
