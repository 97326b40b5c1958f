/*
 * Implements a bullet-chart sparkline for one cell as six cell ranges: measure, target, max, good,
 * bad and forecast, each wrapped as segment data. Whenever any of those ranges reports a data
 * change, Updated is raised, and setting a property raises PropertyChanged with the old and new
 * values. XML persistence stores each range as formula text: Serialize unparses the ranges into
 * those strings, and Deserialize only reads them back. A later ReloadFormula call against the
 * owning FpSpread is what turns the strings into live ranges again. Binary serialization takes the
 * separate GetObjectData and constructor path and stores the segment data objects themselves.
 */
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Xml;
using System.Runtime.Serialization;
using FarPoint.CalcEngine;
using FarPoint.Win;
using FarPoint.Win.Spread;
using FarPoint.Win.Spread.Chart;
using FarPoint.Win.Spread.Model;
using FarPoint.Win.Spread.UI;


namespace SpreadWinDemo.SparkLineForm
{
    [Serializable()]
    public class BulletChartSparkline : ISparkline, IPropertyChangedNotification, ISerializeSupport, ISerializable, ICloneable
    {
        /// <summary>
        /// Each of the six range fields holds an ISegmentData; the constructors, Clone and
        /// Serialize treat it as a CellRangeSegmentData.
        /// </summary>
        private ISegmentData mBad;
        private int mColumn;
        private ISegmentData mForecast;
        private ISegmentData mGood;
        private ISegmentData mMax;
        private ISegmentData mMeasure;
        private int mRow;
        /// <summary>
        /// Sheet that owns the sparkline's cell. Only the range-taking constructor sets it, and
        /// Clone passes it on.
        /// </summary>
        private SheetView mSheetView;
        private ISegmentData mTarget;

        public event PropertyTrackChangedEventHandler PropertyChanged;
        public event EventHandler Updated;

        /// <summary>
        /// Text form of each range, written by Serialize and filled by Deserialize. They stay here
        /// until ReloadFormula parses them, so after a load the segment fields are stale until that
        /// call.
        /// </summary>
        string measureFormula, targetFormula, maxFormula, goodFormula, badFormula, forecastFormula;
        public BulletChartSparkline()
        {
        }

        /// <summary>
        /// Binary deserialization constructor. It restores row, column and the six segment data
        /// objects. It leaves mSheetView null and attaches no DataChanged handlers, so ranges
        /// restored here do not raise Updated.
        /// </summary>
        protected BulletChartSparkline(SerializationInfo info, StreamingContext context)
        {
            mRow = info.GetInt32("row");
            mColumn = info.GetInt32("column");
            mMeasure = (ISegmentData)info.GetValue("measure", typeof(ISegmentData));
            mTarget = (ISegmentData)info.GetValue("target", typeof(ISegmentData));
            mMax = (ISegmentData)info.GetValue("max", typeof(ISegmentData));
            mGood = (ISegmentData)info.GetValue("good", typeof(ISegmentData));
            mBad = (ISegmentData)info.GetValue("bad", typeof(ISegmentData));
            mForecast = (ISegmentData)info.GetValue("forecast", typeof(ISegmentData));
        }

        /// <summary>
        /// Wraps each SheetCellRange in a new CellRangeSegmentData on that range's own sheet, which
        /// may differ from sheetView. It then subscribes all six to the same handler, so a change
        /// in any one of them raises a single Updated.
        /// </summary>
        public BulletChartSparkline(SheetView sheetView, int row, int column, SheetCellRange measure, SheetCellRange target, SheetCellRange max, SheetCellRange good, SheetCellRange bad, SheetCellRange forecast)
        {
            this.mSheetView = sheetView;
            this.mRow = row;
            this.mColumn = column;
            this.mMeasure = new CellRangeSegmentData(measure.SheetView, measure.Row, measure.Column, measure.RowCount, measure.ColumnCount, new ChartDataSetting());
            this.mTarget = new CellRangeSegmentData(target.SheetView, target.Row, target.Column, target.RowCount, target.ColumnCount, new ChartDataSetting());
            this.mMax = new CellRangeSegmentData(max.SheetView, max.Row, max.Column, max.RowCount, max.ColumnCount, new ChartDataSetting());
            this.mGood = new CellRangeSegmentData(good.SheetView, good.Row, good.Column, good.RowCount, good.ColumnCount, new ChartDataSetting());
            this.mBad = new CellRangeSegmentData(bad.SheetView, bad.Row, bad.Column, bad.RowCount, bad.ColumnCount, new ChartDataSetting());
            this.mForecast = new CellRangeSegmentData(forecast.SheetView, forecast.Row, forecast.Column, forecast.RowCount, forecast.ColumnCount, new ChartDataSetting());
            this.mMeasure.DataChanged += segmentData_DataChanged;
            this.mTarget.DataChanged += segmentData_DataChanged;
            this.mMax.DataChanged += segmentData_DataChanged;
            this.mGood.DataChanged += segmentData_DataChanged;
            this.mBad.DataChanged += segmentData_DataChanged;
            this.mForecast.DataChanged += segmentData_DataChanged;

        }

        /// <summary>
        /// Builds a new sparkline through the range-taking constructor, so the copy gets fresh
        /// segment data and its own DataChanged subscriptions. Each stored segment is cast to
        /// SheetCellRange for that call.
        /// </summary>
        public object Clone()
        {
            return new BulletChartSparkline(this.mSheetView, this.mRow, this.mColumn, (SheetCellRange)this.mMeasure, (SheetCellRange)this.mTarget, (SheetCellRange)this.mMax, (SheetCellRange)this.mGood, (SheetCellRange)this.mBad, (SheetCellRange)this.mForecast);
        }

        /// <summary>
        /// Reads attributes in a fixed order and returns false at the first one missing. Values
        /// read before that point are already applied, so a failed read can leave Row and Column
        /// changed.
        /// </summary>
        public bool Deserialize(XmlNodeReader r)
        {
            if (!r.MoveToAttribute("row"))
            {
                return false;
            }
            // Goes through the property setter rather than the field, so PropertyChanged fires
            // during loading.
            this.Row = XmlConvert.ToInt32(r.Value);
            if (!r.MoveToAttribute("column"))
            {
                return false;
            }
            this.Column = XmlConvert.ToInt32(r.Value);

            if (!r.MoveToAttribute("measureFormula"))
            {
                return false;
            }
            // Only the formula text is kept. The matching segment data is rebuilt later by
            // ReloadFormula.
            this.measureFormula = r.Value;

            if (!r.MoveToAttribute("targetFormula"))
            {
                return false;
            }
            this.targetFormula = r.Value;

            if (!r.MoveToAttribute("maxFormula"))
            {
                return false;
            }
            this.maxFormula = r.Value;

            if (!r.MoveToAttribute("goodFormula"))
            {
                return false;
            }
            this.goodFormula = r.Value;

            if (!r.MoveToAttribute("badFormula"))
            {
                return false;
            }
            this.badFormula = r.Value;

            if (!r.MoveToAttribute("forecastFormula"))
            {
                return false;
            }
            this.forecastFormula = r.Value;

            return true;
        }

        /// <summary>
        /// Rebuilds the segment fields from the formula strings kept by Deserialize or Serialize. A
        /// null or empty string leaves its field untouched. The list of data models is built in the
        /// same order as spread.Sheets, and ParseFormula relies on that to turn a model back into a
        /// sheet by index.
        /// </summary>
        public void ReloadFormula(FpSpread spread, SheetView ownerSheetView)
        {
            System.Collections.ArrayList models = new System.Collections.ArrayList();
            foreach (SheetView sheet in spread.Sheets)
            {
                models.Add(sheet.Models.Data);
            }
            if (!string.IsNullOrEmpty(this.measureFormula))
            {
                // The field is assigned directly, bypassing the Measure setter. WatchData is
                // therefore not called and no PropertyChanged is raised; ParseFormula attaches the
                // new handler itself.
                this.mMeasure = this.ParseFormula(spread, this.measureFormula, false, null, null, models);
            }
            if (!string.IsNullOrEmpty(this.maxFormula))
            {
                this.mMax = this.ParseFormula(spread, this.maxFormula, false, null, null, models);
            }
            if (!string.IsNullOrEmpty(this.badFormula))
            {
                this.mBad = this.ParseFormula(spread, this.badFormula, false, null, null, models);
            }
            if (!string.IsNullOrEmpty(this.goodFormula))
            {
                this.mGood = this.ParseFormula(spread, this.goodFormula, false, null, null, models);
            }
            if (!string.IsNullOrEmpty(this.targetFormula))
            {
                this.mTarget = this.ParseFormula(spread, this.targetFormula, false, null, null, models);
            }
            if (!string.IsNullOrEmpty(this.forecastFormula))
            {
                this.mForecast = this.ParseFormula(spread, this.forecastFormula, false, null, null, models);
            }
        }

        /// <summary>
        /// Parses the formula with origin 0,0. Only an ExternalRangeExpression produces a result;
        /// any other expression kind yields null, which the caller stores as is.
        /// </summary>
        private CellRangeSegmentData ParseFormula(FpSpread spread, string formula, bool useR1C1, System.Collections.Hashtable customFunctions, System.Collections.Hashtable customNames, System.Collections.ArrayList dataModels)
        {
            Parser parser = new Parser();

            Expression expression = parser.ParseChartDataSource(formula, 0, 0, false, customFunctions, customNames, dataModels);
            CellRangeSegmentData rangeSegmentData = null;
            SheetView sheet = null;
            if (expression is ExternalRangeExpression)
            {
                ExternalRangeExpression rangeExpression = (ExternalRangeExpression)expression;
                // Finds the sheet by the index of the matching data model. For example, if the
                // source is the third entry in dataModels, the range is bound to spread.Sheets[2].
                // When nothing matches, sheet stays null and the range is still built.
                for (int i = 0; i < dataModels.Count; i++)
                {
                    if (dataModels[i] == rangeExpression.Source)
                    {
                        sheet = spread.Sheets[i];
                        break;
                    }
                }

                rangeSegmentData = new CellRangeSegmentData(sheet, rangeExpression.Row, rangeExpression.Column,
                    rangeExpression.RowCount, rangeExpression.ColumnCount,
                    new ChartDataSetting());
                ((ISegmentData)rangeSegmentData).DataChanged += segmentData_DataChanged;
            }
            return rangeSegmentData;
        }

        /// <summary>
        /// Writes row and column, then each range as formula text. Any exception, such as a null
        /// segment or one that is not a CellRangeSegmentData, makes it return false. The attributes
        /// written before the failure remain in the writer.
        /// </summary>
        public bool Serialize(XmlTextWriter w)
        {
            try
            {
                w.WriteAttributeString("row", this.Row.ToString(CultureInfo.InvariantCulture));
                w.WriteAttributeString("column", this.Column.ToString(CultureInfo.InvariantCulture));
                CellRangeSegmentData mMaxData = (CellRangeSegmentData)this.mMax;
                CellRangeSegmentData mBadData = (CellRangeSegmentData)this.mBad;
                CellRangeSegmentData mForecastData = (CellRangeSegmentData)this.mForecast;
                CellRangeSegmentData mMeasureData = (CellRangeSegmentData)this.mMeasure;
                CellRangeSegmentData mGoodData = (CellRangeSegmentData)this.mGood;
                CellRangeSegmentData mTargetData = (CellRangeSegmentData)this.mTarget;

                Parser parser = new Parser();
                // Using the sheet's data model as the expression source makes the unparsed text
                // name that sheet. Parsing against the same spread's models in ParseFormula then
                // resolves it back to the same sheet.
                ExternalRangeExpression args = new ExternalRangeExpression(mMaxData.SheetView.Models.Data, mMaxData.Row, mMaxData.Column,
                    mMaxData.RowCount, mMaxData.ColumnCount);
                // Unparsing also overwrites the stored formula fields, so a ReloadFormula after a
                // save rebuilds from these fresh strings.
                maxFormula = parser.Unparse(args, 0, 0, false);

                args = new ExternalRangeExpression(mBadData.SheetView.Models.Data, mBadData.Row, mBadData.Column,
                    mBadData.RowCount, mBadData.ColumnCount);
                badFormula = parser.Unparse(args, 0, 0, false);

                args = new ExternalRangeExpression(mForecastData.SheetView.Models.Data, mForecastData.Row, mForecastData.Column,
                mForecastData.RowCount, mForecastData.ColumnCount);
                forecastFormula = parser.Unparse(args, 0, 0, false);

                args = new ExternalRangeExpression(mMeasureData.SheetView.Models.Data, mMeasureData.Row, mMeasureData.Column,
                    mMeasureData.RowCount, mMeasureData.ColumnCount);
                measureFormula = parser.Unparse(args, 0, 0, false);

                args = new ExternalRangeExpression(mGoodData.SheetView.Models.Data, mGoodData.Row, mGoodData.Column,
                    mGoodData.RowCount, mGoodData.ColumnCount);
                goodFormula = parser.Unparse(args, 0, 0, false);

                args = new ExternalRangeExpression(mTargetData.SheetView.Models.Data, mTargetData.Row, mTargetData.Column,
                    mTargetData.RowCount, mTargetData.ColumnCount);
                targetFormula = parser.Unparse(args, 0, 0, false);

                // The attribute names and their order here match what Deserialize looks for, and
                // Deserialize needs all six present.
                w.WriteAttributeString("measureFormula", this.measureFormula);
                w.WriteAttributeString("targetFormula", this.targetFormula);
                w.WriteAttributeString("maxFormula", this.maxFormula);
                w.WriteAttributeString("goodFormula", this.goodFormula);
                w.WriteAttributeString("badFormula", this.badFormula);
                w.WriteAttributeString("forecastFormula", this.forecastFormula);
                

            }
            catch
            {
                return false;
            }
            return true;
        }

        /// <summary>
        /// Keys must match those read by the protected constructor. The values come from the
        /// properties, so the segment data objects themselves must be serializable.
        /// </summary>
        public void GetObjectData(SerializationInfo info, StreamingContext context)
        {
            info.AddValue("row", Row);
            info.AddValue("column", Column);
            info.AddValue("measure", Measure);
            info.AddValue("target", Target);
            info.AddValue("max", Max);
            info.AddValue("good", Good);
            info.AddValue("bad", Bad);
            info.AddValue("forecast", Forecast);
        }

        /// <summary>
        /// Returns the six ranges in a fixed order: measure, target, max, good, bad, forecast. The
        /// list carries no names, so a consumer can tell them apart only by position. Null entries
        /// are kept in place.
        /// </summary>
        public object GetSparkLineData()
        {
            List<ISegmentData> list = new List<ISegmentData>();
            list.Add(Measure);
            list.Add(Target);
            list.Add(Max);
            list.Add(Good);
            list.Add(Bad);
            list.Add(Forecast);
            return list;
        }

        /// <summary>
        /// Moves the change subscription from the replaced data to the new one, so a sparkline
        /// whose data is set through the properties also reports Updated when the cells change.
        /// </summary>
        private void WatchData(ISegmentData oldData, ISegmentData newData)
        {
            // Skipping a null old value covers the first assignment after the parameterless
            // constructor, when no data was held yet.
            if (oldData != null)
                oldData.DataChanged -= segmentData_DataChanged;
            if (newData != null)
                newData.DataChanged += segmentData_DataChanged;
        }

        /// <summary>
        /// The handler ignores which segment changed and its arguments, and raises a plain Updated
        /// for the whole sparkline.
        /// </summary>
        private void segmentData_DataChanged(object sender, SegmentDataChangedEventArgs e)
        {
            if (this.Updated != null)
            {
                this.Updated(this, EventArgs.Empty);
            }
        }

        public int Column
        {
            get
            {
                return this.mColumn;
            }
            // There is no equality check, so assigning the current value still raises
            // PropertyChanged with equal old and new values.
            set
            {
                int mColumn = this.mColumn;
                this.mColumn = value;
                if (this.PropertyChanged != null)
                {
                    this.PropertyChanged(this, new PropertyTrackChangedEventArgs("Column", mColumn, value));
                }
            }
        }

        [CellRangeSegmentDataSupport("Measure")]
        public ISegmentData Measure
        {
            get
            {
                return this.mMeasure;
            }
            set
            {
                // The previous value is captured before assignment so it can be unsubscribed in
                // WatchData and reported as the old value in the event.
                ISegmentData mMeasure = this.mMeasure;
                this.mMeasure = value;
                // Moving the subscription before raising PropertyChanged means a listener that
                // reads the sparkline already sees the new data wired to Updated.
                WatchData(mMeasure, value);
                if (this.PropertyChanged != null)
                {
                    this.PropertyChanged(this, new PropertyTrackChangedEventArgs("Measure", mMeasure, value));
                }
            }
        }

        [CellRangeSegmentDataSupport("Target")]
        public ISegmentData Target
        {
            get
            {
                return this.mTarget;
            }
            set
            {
                // Same pattern as Measure: capture the old value, assign, move the DataChanged
                // subscription, then notify with the old and new values.
                ISegmentData mTarget = this.mTarget;
                this.mTarget = value;
                WatchData(mTarget, value);
                if (this.PropertyChanged != null)
                {
                    this.PropertyChanged(this, new PropertyTrackChangedEventArgs("Target", mTarget, value));
                }
            }
        }

        [CellRangeSegmentDataSupport("Maxi")]
        public ISegmentData Max
        {
            get
            {
                return this.mMax;
            }
            set
            {
                // Same pattern as Measure; the event reports the name "Max" even though the
                // attribute above uses "Maxi".
                ISegmentData mMax = this.mMax;
                this.mMax = value;
                WatchData(mMax, value);
                if (this.PropertyChanged != null)
                {
                    this.PropertyChanged(this, new PropertyTrackChangedEventArgs("Max", mMax, value));
                }
            }
        }

        [CellRangeSegmentDataSupport("Good")]
        public ISegmentData Good
        {
            get
            {
                return this.mGood;
            }
            set
            {
                // Same pattern as Measure: capture, assign, resubscribe through WatchData, then
                // raise PropertyChanged.
                ISegmentData mGood = this.mGood;
                this.mGood = value;
                WatchData(mGood, value);
                if (this.PropertyChanged != null)
                {
                    this.PropertyChanged(this, new PropertyTrackChangedEventArgs("Good", mGood, value));
                }
            }
        }

        [CellRangeSegmentDataSupport("Bad")]
        public ISegmentData Bad
        {
            get
            {
                return this.mBad;
            }
            set
            {
                // Same pattern as Measure; assigning null unsubscribes the old data and leaves no
                // range watched.
                ISegmentData mBad = this.mBad;
                this.mBad = value;
                WatchData(mBad, value);
                if (this.PropertyChanged != null)
                {
                    this.PropertyChanged(this, new PropertyTrackChangedEventArgs("Bad", mBad, value));
                }
            }
        }

        [CellRangeSegmentDataSupport("Forecast")]
        public ISegmentData Forecast
        {
            get
            {
                return this.mForecast;
            }
            set
            {
                // Same pattern as Measure: capture, assign, resubscribe through WatchData, then
                // raise PropertyChanged.
                ISegmentData mForecast = this.mForecast;
                this.mForecast = value;
                WatchData(mForecast, value);
                if (this.PropertyChanged != null)
                {
                    this.PropertyChanged(this, new PropertyTrackChangedEventArgs("Forecast", mForecast, value));
                }
            }
        }

        public int Row
        {
            get
            {
                return this.mRow;
            }
            // Like Column, it raises PropertyChanged on every assignment, including the ones made
            // by Deserialize.
            set
            {
                int mRow = this.mRow;
                this.mRow = value;
                if (this.PropertyChanged != null)
                {
                    this.PropertyChanged(this, new PropertyTrackChangedEventArgs("Row", mRow, value));
                }
            }
        }


    }
}
