/*
 * Holds a set of bullet-chart sparklines together with the one renderer and one setting they
 * share, and reports changes through its events. Sparklines enter through Add, which subscribes to
 * each item's Updated event. Item changes, edits to the Setting (through its PropertyChanged) and
 * assignment of Renderer or Setting are all re-raised as the group's single Updated event. Both
 * the XML Serialize path and the binary GetObjectData path write the same three parts: renderer,
 * setting and sparkline list. Deserialize and the serialization constructor read those parts back.
 * The ShowSelectDataForm overloads open the shared data-selection form bound to the bullet-chart
 * sparkline and group types.
 */
using System;
using System.Collections;
using System.Collections.Generic;
using System.Xml;
using System.Windows.Forms;
using System.Runtime.Serialization;
using System.ComponentModel;
using FarPoint.Win;
using FarPoint.Win.Spread;
using FarPoint.Win.Spread.Model;

namespace SpreadWinDemo.SparkLineForm
{
    [Serializable()]
    public class BulletChartSparklineGroup : ISparklineGroup, ICollection<ISparkline>, IEnumerable<ISparkline>, IEnumerable, ISerializeSupport, ISerializable, INotifyItemChanged, ICloneable, ISheetCellRangeSupport
    {
        /// <summary>
        /// Items in insertion order; Count, the indexer and enumeration read straight from it, and
        /// Deserialize replaces it with a new empty list before reading.
        /// </summary>
        private List<ISparkline> mList;

        //renderer
        private BulletChartSparklineRenderer mRenderer;

        /// <summary>
        /// Shared by every item; assigned through Setting, which hooks PropertyChanged, or directly
        /// by the constructors and Deserialize's callers.
        /// </summary>
        private BulletChartSparklineSetting mSetting;

        /// <summary>
        /// Backing delegates for the public events; Add, Clear, Remove and the Renderer setter copy
        /// the delegate into a local before the null check and call, so a concurrent unsubscribe
        /// cannot null it in between.
        /// </summary>
        event EventHandler _ClearItems;
        
        event ItemEventHandler _ItemAdded;
        
        event FarPoint.Win.Spread.ItemEventHandler _ItemRemoved;
        
        event FarPoint.Win.Spread.ItemEventHandler _ItemUpdated;
        
        event EventHandler _Updated;

        public event EventHandler ClearItems
        {
            // Lock-free subscribe: snapshot the current delegate, build the combined one, and
            // store it only if the field still holds the snapshot; if another thread changed it
            // meanwhile, CompareExchange returns the newer value and the loop retries with it.
            // Every accessor below uses the same loop.
            add
            {
                System.EventHandler eh;
                System.EventHandler eh2 = _ClearItems;

                do
                {
                    eh = eh2;
                    eh2 = System.Threading.Interlocked.CompareExchange<System.EventHandler>(ref _ClearItems, eh + value, eh);
                }
                while ((eh2 != eh));
            }
            // Same retry loop with delegate removal; removing a handler that was never added
            // leaves the delegate unchanged.
            remove
            {
                System.EventHandler eh;
                System.EventHandler eh2 = _ClearItems;

                do
                {
                    eh = eh2;
                    eh2 = System.Threading.Interlocked.CompareExchange<System.EventHandler>(ref _ClearItems, eh - value, eh);
                }
                while ((eh2 != eh));
            }
        }

        /// <summary>
        /// Raised by Add after the item is stored and hooked for updates.
        /// </summary>
        public event ItemEventHandler ItemAdded
        {
            add
            {
                ItemEventHandler eh;
                ItemEventHandler eh2 = _ItemAdded;

                do
                {
                    eh = eh2;
                    eh2 = System.Threading.Interlocked.CompareExchange<ItemEventHandler>(ref _ItemAdded, eh + value, eh);
                }
                while ((eh2 != eh));
            }
            remove
            {
                ItemEventHandler eh;
                ItemEventHandler eh2 = _ItemAdded;

                do
                {
                    eh = eh2;
                    eh2 = System.Threading.Interlocked.CompareExchange<ItemEventHandler>(ref _ItemAdded, eh - value, eh);
                }
                while ((eh2 != eh));
            }
        }

        /// <summary>
        /// Raised by Remove after the list removal is attempted, with the item passed in.
        /// </summary>
        public event FarPoint.Win.Spread.ItemEventHandler ItemRemoved
        {
            add
            {
                FarPoint.Win.Spread.ItemEventHandler eh;
                FarPoint.Win.Spread.ItemEventHandler eh2 = _ItemRemoved;

                do
                {
                    eh = eh2;
                    eh2 = System.Threading.Interlocked.CompareExchange<FarPoint.Win.Spread.ItemEventHandler>(ref _ItemRemoved, eh + value, eh);
                }
                while ((eh2 != eh));
            }
            remove
            {
                FarPoint.Win.Spread.ItemEventHandler eh;
                FarPoint.Win.Spread.ItemEventHandler eh2 = _ItemRemoved;

                do
                {
                    eh = eh2;
                    eh2 = System.Threading.Interlocked.CompareExchange<FarPoint.Win.Spread.ItemEventHandler>(ref _ItemRemoved, eh - value, eh);
                }
                while ((eh2 != eh));
            }
        }

        public event FarPoint.Win.Spread.ItemEventHandler ItemUpdated
        {
            add
            {
                FarPoint.Win.Spread.ItemEventHandler eh;
                FarPoint.Win.Spread.ItemEventHandler eh2 = _ItemUpdated;

                do
                {
                    eh = eh2;
                    eh2 = System.Threading.Interlocked.CompareExchange<FarPoint.Win.Spread.ItemEventHandler>(ref _ItemUpdated, eh + value, eh);
                }
                while ((eh2 != eh));
            }
            remove
            {
                FarPoint.Win.Spread.ItemEventHandler eh;
                FarPoint.Win.Spread.ItemEventHandler eh2 = _ItemUpdated;

                do
                {
                    eh = eh2;
                    eh2 = System.Threading.Interlocked.CompareExchange<FarPoint.Win.Spread.ItemEventHandler>(ref _ItemUpdated, eh - value, eh);
                }
                while ((eh2 != eh));
            }
        }

        /// <summary>
        /// Raised when an item reports Updated, when a hooked setting changes a property, and when
        /// Renderer or Setting is assigned.
        /// </summary>
        public event EventHandler Updated
        {
            add
            {
                System.EventHandler eh;
                System.EventHandler eh2 = _Updated;

                do
                {
                    eh = eh2;
                    eh2 = System.Threading.Interlocked.CompareExchange<System.EventHandler>(ref _Updated, eh + value, eh);
                }
                while ((eh2 != eh));
            }
            remove
            {
                System.EventHandler eh;
                System.EventHandler eh2 = _Updated;

                do
                {
                    eh = eh2;
                    eh2 = System.Threading.Interlocked.CompareExchange<System.EventHandler>(ref _Updated, eh - value, eh);
                }
                while ((eh2 != eh));
            }
        }


        /// <summary>
        /// Each instance records a weak reference to itself in the static __ENCList, which does not
        /// keep it alive, then starts with a new renderer, a default setting and an empty list;
        /// mSetting is assigned directly here, so its PropertyChanged is not subscribed until
        /// Setting is assigned.
        /// </summary>
        public BulletChartSparklineGroup()
        {
            lock (__ENCList) __ENCList.Add(new WeakReference(this));

            mRenderer = new BulletChartSparklineRenderer();
            mSetting = new BulletChartSparklineSetting();
            mList = new List<ISparkline>();
        }

        /// <summary>
        /// Opens the data-selection form modelessly with parrentForm as owner, for creating new
        /// bullet-chart sparklines with the given setting; the form is returned so the caller can
        /// keep or close it.
        /// </summary>
        public static Form ShowSelectDataForm(Form parrentForm, FpSpread spread, ISparklineSetting setting)
        {
            SparklineSelectDataForm sparklineSelectDataForm = new SparklineSelectDataForm(spread, typeof(BulletChartSparkline), typeof(BulletChartSparklineGroup), setting);
            sparklineSelectDataForm.Show(parrentForm);
            return sparklineSelectDataForm;
        }
        /// <summary>
        /// Overload for editing an existing group; the form receives the group and its current
        /// Setting.
        /// </summary>
        public static Form ShowSelectDataForm(Form parrentForm, FpSpread spread, ISparklineGroup group)
        {
            SparklineSelectDataForm sparklineSelectDataForm = new SparklineSelectDataForm(spread, group, typeof(BulletChartSparkline), typeof(BulletChartSparklineGroup), group.Setting);
            sparklineSelectDataForm.Show(parrentForm);
            return sparklineSelectDataForm;
        }
        /// <summary>
        /// Overload for one existing sparkline, paired with the setting to show.
        /// </summary>
        public static Form ShowSelectDataForm(Form parrentForm, FpSpread spread, ISparkline sparkline, ISparklineSetting setting)
        {
            SparklineSelectDataForm sparklineSelectDataForm = new SparklineSelectDataForm(spread, sparkline, typeof(BulletChartSparkline), typeof(BulletChartSparklineGroup), setting);
            sparklineSelectDataForm.Show(parrentForm);
            return sparklineSelectDataForm;
        }

        /// <summary>
        /// Binary counterpart of GetObjectData: the fresh defaults are immediately replaced by the
        /// "renderer", "setting" and "list" entries, so these key names must stay in step with
        /// GetObjectData.
        /// </summary>
        protected BulletChartSparklineGroup(SerializationInfo info, StreamingContext context)
        {
            lock (__ENCList) __ENCList.Add(new WeakReference(this));

            mRenderer = new BulletChartSparklineRenderer();
            mSetting = new BulletChartSparklineSetting();
            mList = new List<ISparkline>();
            mRenderer = (BulletChartSparklineRenderer)info.GetValue("renderer", typeof(BulletChartSparklineRenderer));
            mSetting = (BulletChartSparklineSetting)info.GetValue("setting", typeof(BulletChartSparklineSetting));
            mList = (List<ISparkline>)info.GetValue("list", typeof(List<ISparkline>));
        }


        /// <summary>
        /// Used by CloneSetting. The new group refers to the same renderer and setting objects as
        /// the source but gets its own list of the same sparkline references, so adding or removing
        /// items leaves the source alone while editing the setting affects both. AddRange does not
        /// subscribe to item Updated events.
        /// </summary>
        protected BulletChartSparklineGroup(BulletChartSparklineRenderer renderer, BulletChartSparklineSetting setting, List<ISparkline> list)
        {
            lock (__ENCList) __ENCList.Add(new WeakReference(this));

            mRenderer = new BulletChartSparklineRenderer();
            mSetting = new BulletChartSparklineSetting();
            mList = new List<ISparkline>();
            mRenderer = renderer;
            mSetting = setting;
            mList.AddRange(list);
        }

        /// <summary>
        /// The item is stored, then hooked so its Updated re-raises the group's Updated, then
        /// ItemAdded fires. Duplicates are allowed; adding one item twice subscribes twice, so a
        /// single change to it raises the group's Updated twice.
        /// </summary>
        public void Add(ISparkline item)
        {
            mList.Add(item);
            item.Updated += sparkline_Updated;

            ItemEventHandler handler = _ItemAdded;
            if (handler != null)
                handler(this, new ItemEventArgs(item));
        }

        /// <summary>
        /// Empties the list and raises ClearItems once with EventArgs.Empty; ItemRemoved is not
        /// raised per item.
        /// </summary>
        public void Clear()
        {
            mList.Clear();
            EventHandler handler = _ClearItems;
            if (handler != null)
                handler(this, EventArgs.Empty);
        }

        /// <summary>
        /// Clone and CloneSetting both return the shallow copy built by the protected constructor.
        /// </summary>
        public object Clone()
        {
            return CloneSetting();
        }

        public ISparklineGroup CloneSetting()
        {
            return new BulletChartSparklineGroup(mRenderer, mSetting, mList);
        }

        public bool Contains(ISparkline item)
        {
            return mList.Contains(item);
        }

        public void CopyTo(ISparkline[] array, int arrayIndex)
        {
            mList.CopyTo(array, arrayIndex);
        }

        /// <summary>
        /// Reads a group written by Serialize. An empty element yields an empty group. For each
        /// child element named renderer, setting or sparkline, the library builds the object from
        /// the reader, then read is set false so the next loop test skips r.Read() and examines the
        /// node the reader now sits on. Other nodes are passed over. The setting goes through the
        /// Setting property, so it is type-checked, hooked and raises Updated; sparklines go
        /// through Add, raising ItemAdded. Always returns true.
        /// </summary>
        public bool Deserialize(XmlNodeReader r)
        {
            bool read = true;
            mList = new List<ISparkline>();
            if (r.IsEmptyElement)
                return true;

            while (!read || r.Read())
            {
                read = true;
                switch (r.NodeType)
                {
                    case XmlNodeType.Element:
                        object o;

                        if (r.Name.Equals("renderer"))
                        {
                            o = FarPoint.Win.Serializer.CreateObjectInstanceAndDeserialize(r, typeof(BulletChartSparklineRenderer));
                            if (o != null)
                                mRenderer = (BulletChartSparklineRenderer)o;

                            read = false;
                        }
                        else if (r.Name.Equals("setting"))
                        {
                            o = FarPoint.Win.Serializer.CreateObjectInstanceAndDeserialize(r, typeof(BulletChartSparklineSetting));
                            if (o != null)
                                Setting = (BulletChartSparklineSetting)o;
                            read = false;
                        }
                        else if (r.Name.Equals("sparkline"))
                        {
                            o = FarPoint.Win.Serializer.CreateObjectInstanceAndDeserialize(r, typeof(BulletChartSparkline));
                            if (o != null)
                                this.Add((BulletChartSparkline)o);

                            read = false;
                        }
                        break;
                }
            }
            return true;
        }

        /// <summary>
        /// List&lt;T&gt; returns a struct enumerator, boxed here and cast to the interface;
        /// changing the list during enumeration makes the next MoveNext throw
        /// InvalidOperationException.
        /// </summary>
        public IEnumerator<ISparkline> GetEnumerator()
        {
            return (IEnumerator<ISparkline>)mList.GetEnumerator();
        }

        /// <summary>
        /// Non-generic enumeration that simply returns the generic enumerator above.
        /// </summary>
        public IEnumerator GetEnumerator1()
        {
            return this.GetEnumerator();
        }

        /// <summary>
        /// Stores the three parts under the keys read back by the protected serialization
        /// constructor; the list's items must themselves be serializable.
        /// </summary>
        public void GetObjectData(SerializationInfo info, StreamingContext context)
        {
            info.AddValue("renderer", mRenderer);
            info.AddValue("setting", mSetting);
            info.AddValue("list", mList);
        }

        /// <summary>
        /// Attempts the removal, raises ItemRemoved with the item, then unhooks its Updated;
        /// returns whether the item was found.
        /// </summary>
        public bool Remove(ISparkline item)
        {
            bool flag = mList.Remove(item);

            FarPoint.Win.Spread.ItemEventHandler handler = _ItemRemoved;
            if (handler != null)
                handler(this, new FarPoint.Win.Spread.ItemEventArgs(item));

            item.Updated -= sparkline_Updated;
            return flag;
        }

        /// <summary>
        /// Writes renderer, setting, then one sparkline element per item, each tagged with the full
        /// type name and assembly of the object written; Deserialize looks for exactly these
        /// element names. Every item must implement ISerializeSupport, or the cast throws
        /// InvalidCastException.
        /// </summary>
        public bool Serialize(XmlTextWriter w)
        {
            w.WriteStartElement("renderer");
            w.WriteAttributeString("class", mRenderer.GetType().FullName);
            w.WriteAttributeString("assembly", mRenderer.GetType().Assembly.FullName);
            mRenderer.Serialize(w);
            w.WriteEndElement();

            w.WriteStartElement("setting");
            w.WriteAttributeString("class", mSetting.GetType().FullName);
            w.WriteAttributeString("assembly", mSetting.GetType().Assembly.FullName);
            mSetting.Serialize(w);
            w.WriteEndElement();

            int count = mList.Count;
            for (int i = 0; i < count; i++)
            {
                w.WriteStartElement("sparkline");
                w.WriteAttributeString("class", mList[i].GetType().FullName);
                w.WriteAttributeString("assembly", mList[i].GetType().Assembly.FullName);
                ((ISerializeSupport)mList[i]).Serialize(w);
                w.WriteEndElement();
            }

            return true;
        }

        /// <summary>
        /// Attached to each item by Add; forwards any item change as the group's Updated with the
        /// group as sender.
        /// </summary>
        void sparkline_Updated(object sender, EventArgs e)
        {
            if (_Updated != null)
                _Updated(this, EventArgs.Empty);
        }


        public int Count
        {

            get { return mList.Count; }
        }

        /// <summary>
        /// Read-only access; an out-of-range index throws with the valid span, e.g. index 3 in a
        /// group of 3 reports "must be between 0 and 2", and on an empty group the upper bound
        /// reads -1.
        /// </summary>
        public ISparkline this[int index]
        {
            get
            {
                if (index < 0 || index >= mList.Count)
                    throw new IndexOutOfRangeException("Invalid index: " + index.ToString() + " (must be between 0 and " + (mList.Count - 1).ToString() + ")");
                return mList[index];
            }
        }

        /// <summary>
        /// Only a BulletChartSparklineRenderer is accepted; anything else, null included, throws
        /// ArgumentException before the field changes. A successful set raises Updated.
        /// </summary>
        public ISparklineRenderer Renderer
        {

            get { return mRenderer; }
            set
            {
                if (!(value is BulletChartSparklineRenderer))
                    throw new ArgumentException("Invalid renderer type - must be BullerChartSparklineRenderer");
                mRenderer = (BulletChartSparklineRenderer)value;

                EventHandler handler = _Updated;
                if (handler != null)
                    handler(this, EventArgs.Empty);
            }
        }


        

        /// <summary>
        /// Same type check, null throwing too. The new setting's PropertyChanged is hooked so later
        /// Color, TickUnit or Vertical edits raise the group's Updated, and Updated fires once for
        /// the assignment itself.
        /// </summary>
        public ISparklineSetting Setting
        {

            get { return mSetting; }
            set
            {
                if (!(value is BulletChartSparklineSetting))
                    throw new ArgumentException("Invalid setting type - must be BulletChartSparklineSetting");

                if (mSetting != null)
                    mSetting.PropertyChanged -= mSetting_PropertyChanged;
                mSetting = (BulletChartSparklineSetting)value;
                mSetting.PropertyChanged += mSetting_PropertyChanged;
                FireUpdated();
            }
        }

        private void FireUpdated()
        {
            if (_Updated != null)
                _Updated(this, EventArgs.Empty);
        }

        /// <summary>
        /// Turns every property change on the hooked setting into the group's Updated.
        /// </summary>
        void mSetting_PropertyChanged(object sender, System.ComponentModel.PropertyChangedEventArgs e)
        {
            FireUpdated();
        }

        public bool IsReadOnly
        {
            get { return false; }
        }

        /// <summary>
        /// Explicit non-generic IEnumerable implementation returning the list's own enumerator.
        /// </summary>
        System.Collections.IEnumerator System.Collections.IEnumerable.GetEnumerator()
        {
            return this.mList.GetEnumerator();
        }

        #region ISheetCellRangeSupport Members
        event ReloadSheetCellRangeEventHandler _FormulaChanged;

        public event ReloadSheetCellRangeEventHandler FormulaChanged
        {
            add
            {
                ReloadSheetCellRangeEventHandler eh;
                ReloadSheetCellRangeEventHandler eh2 = _FormulaChanged;

                do
                {
                    eh = eh2;
                    eh2 = System.Threading.Interlocked.CompareExchange<ReloadSheetCellRangeEventHandler>(ref _FormulaChanged, eh + value, eh);
                }
                while ((eh2 != eh));
            }
            remove
            {
                ReloadSheetCellRangeEventHandler eh;
                ReloadSheetCellRangeEventHandler eh2 = _FormulaChanged;

                do
                {
                    eh = eh2;
                    eh2 = System.Threading.Interlocked.CompareExchange<ReloadSheetCellRangeEventHandler>(ref _FormulaChanged, eh - value, eh);
                }
                while ((eh2 != eh));
            }
        }

        /// <summary>
        /// Asks each item to reload its formula references against the given spread and sheet; the
        /// foreach casts every item to BulletChartSparkline, so any other ISparkline type in the
        /// list throws InvalidCastException.
        /// </summary>
        public void ReLoadFormula(FpSpread spread, SheetView ownerSheetView)
        {
            foreach (BulletChartSparkline sl in this)
            {
                sl.ReloadFormula(spread, ownerSheetView);
            }
        }

        /// <summary>
        /// Always false for this group.
        /// </summary>
        public bool ReferenceError
        {
            get { return false; }
        }


        #endregion

        /// <summary>
        /// Static and shared by all groups; constructors append under a lock on the list itself so
        /// concurrent constructions cannot corrupt it, and weak references do not keep groups
        /// alive.
        /// </summary>
        private static List<WeakReference> __ENCList = new List<WeakReference>();
    }
}
