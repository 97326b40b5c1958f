// Stand-in for an outside library (FarPoint.* grid) that can't be had: objects that write themselves to XML and read themselves back.
using System;
using System.Xml;

namespace FarPoint.Win
{
    public partial interface ISerializeSupport
    {
        bool Serialize(XmlTextWriter w);
        bool Deserialize(XmlNodeReader r);
    }

    public static partial class Serializer
    {
        /// <summary>Writes an element holding a text value.</summary>
        public static void SerializeString(string value, string name, XmlTextWriter w)
        {
            w.WriteElementString(name, value);
        }

        /// <summary>Makes an object of the element's "class" attribute (else the given type) and lets it read itself; null when it can't.</summary>
        public static object CreateObjectInstanceAndDeserialize(XmlNodeReader r, Type type)
        {
            Type t = type;
            if (r.MoveToAttribute("class"))
            {
                string assembly = r.MoveToAttribute("assembly") ? r.Value : null;
                r.MoveToAttribute("class");
                t = Type.GetType(assembly == null ? r.Value : r.Value + ", " + assembly, false) ?? type;
                r.MoveToElement();
            }
            var o = Activator.CreateInstance(t, true) as ISerializeSupport;
            if (o == null || !o.Deserialize(r)) return null;
            return o;
        }
    }
}
