/*
 * Holds the three options shared by a group's bullet charts: fill color, tick spacing in pixels
 * and orientation. Each change is announced through PropertyChanged, which the group turns into
 * its Updated event. The options round-trip through XML attributes and through binary
 * serialization under their own keys.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using FarPoint.Win;
using System.Xml;
using System.Runtime.Serialization;
using System.Drawing;

namespace SpreadWinDemo.SparkLineForm
{
    [Serializable()]
    public class BulletChartSparklineSetting :FarPoint.Win.Spread.ISparklineSetting,INotifyPropertyChanged, ISerializeSupport, ISerializable
    {

        #region field
        //color
        private Color mColor;
        //tick
        private double mTickUnit;
        //vertical
        private bool mVertical;
        #endregion
        
        //bullet chart constructor
        public BulletChartSparklineSetting()
        {
            // Defaults: AliceBlue ranges, horizontal layout, a tick every pixel.
            lock (__ENCList) __ENCList.Add(new WeakReference(this));
            mColor = System.Drawing.Color.AliceBlue;
            mVertical = false;
            mTickUnit = 1;
        }

        /// <summary>
        /// The keys must match those written by GetObjectData.
        /// </summary>
        protected BulletChartSparklineSetting(SerializationInfo info, StreamingContext context)
        {
            lock (__ENCList) __ENCList.Add(new WeakReference(this));

            mColor = (Color)info.GetValue("color", typeof(Color));
            mVertical = info.GetBoolean("vertical");
            mTickUnit = info.GetDouble("tickUnit");
        }

        
        public BulletChartSparklineSetting(Color color, bool vertical, double tickUnit)
        {
            lock (__ENCList) __ENCList.Add(new WeakReference(this));

            mColor = color;
            mVertical = vertical;
            mTickUnit = tickUnit;
        }



        #region method
        /// <summary>
        /// Reads the Color, TickUnit and Vertical attributes in that order and returns false at the
        /// first one missing, leaving any fields already read changed. Fields are set directly, so
        /// no PropertyChanged is raised. The color text is parsed with the invariant culture,
        /// matching Serialize.
        /// </summary>
        public bool Deserialize(System.Xml.XmlNodeReader r)
        {
            System.Drawing.ColorConverter cov = new System.Drawing.ColorConverter();
            if (!r.MoveToAttribute("Color"))
                return false;
            mColor = (System.Drawing.Color)cov.ConvertFromInvariantString(r.Value);

            if (!r.MoveToAttribute("TickUnit"))
                return false;
            mTickUnit = System.Xml.XmlConvert.ToDouble(r.Value);

            if (!r.MoveToAttribute("Vertical"))
                return false;
            mVertical = System.Xml.XmlConvert.ToBoolean(r.Value);

            return true;
        }

        public void GetObjectData(SerializationInfo info, StreamingContext context)
        {
            info.AddValue("color", this.Color);
            info.AddValue("vertical", this.Vertical);
            info.AddValue("tickUnit", this.TickUnit);
        }

        /// <summary>
        /// Writes the three values as attributes on the element the caller has opened, in
        /// culture-invariant form so Deserialize parses them the same way on any locale.
        /// </summary>
        public bool Serialize(System.Xml.XmlTextWriter w)
        {
            System.Drawing.ColorConverter cov = new System.Drawing.ColorConverter();
            w.WriteAttributeString("Color", cov.ConvertToInvariantString(this.Color));
            w.WriteAttributeString("TickUnit", XmlConvert.ToString(this.TickUnit));
            w.WriteAttributeString("Vertical", XmlConvert.ToString(this.Vertical));
            return true;
        }
        #endregion
        #region Prop
        // only used when the spark type set to the bullet chart
        public Color Color
        {
            get
            {
                return mColor;
            }
            // Each setter raises PropertyChanged even when the new value equals the old one.
            set
            {
                mColor = value;
                if (PropertyChanged != null)
                    PropertyChanged(this, new PropertyChangedEventArgs("Color"));
            }
        }
        /// <summary>
        /// Rounded to whole pixels when drawn; a value that rounds to 0 or less draws no ticks.
        /// </summary>
        public double TickUnit
        {
            get
            {
                return mTickUnit;
            }
            set
            {
                mTickUnit = value;
                if (PropertyChanged != null)
                    PropertyChanged(this, new PropertyChangedEventArgs("TickUnit"));
            }
        }
        public bool Vertical
        {
            get
            {
                return mVertical;
            }
            set
            {
                mVertical = value;
                if (PropertyChanged != null)
                    PropertyChanged(this, new PropertyChangedEventArgs("Vertical"));
            }
        }
        #endregion
        
        public event System.ComponentModel.PropertyChangedEventHandler PropertyChanged;
        /// <summary>
        /// Constructors append a weak reference to each instance under a lock on this shared list.
        /// </summary>
        private static List<WeakReference> __ENCList = new List<WeakReference>();
    }

}
