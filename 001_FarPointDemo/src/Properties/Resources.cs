/*
 * Gives the program's bitmaps by resource name: each property calls Get, which reads through one
 * ResourceManager made on the first request and casts the object to Bitmap.
 */
namespace FpWinEntry.Properties
{
    /// <summary>
    /// The program's images (Properties/Resources.resx), read through one ResourceManager.
    /// </summary>
    internal class Resources
    {
        /// <summary>
        /// Null until ResourceManager is first read; from then on every lookup reuses it.
        /// </summary>
        private static System.Resources.ResourceManager resourceMan;

        internal static System.Resources.ResourceManager ResourceManager
        {
            get
            {
                if (resourceMan == null)
                    resourceMan = new System.Resources.ResourceManager("FpWinEntry.Properties.Resources", typeof(Resources).Assembly);
                return resourceMan;
            }
        }

        /// <summary>
        /// A name with no resource gives null, and a resource of another type throws
        /// InvalidCastException at the cast.
        /// </summary>
        private static System.Drawing.Bitmap Get(string name)
        {
            return (System.Drawing.Bitmap)ResourceManager.GetObject(name);
        }

        /// <summary>
        /// Each property reads the resource whose name matches its own.
        /// </summary>
        internal static System.Drawing.Bitmap _00_12_ { get { return Get("_00_12_"); } }
        internal static System.Drawing.Bitmap _02_34_ { get { return Get("_02_34_"); } }
        internal static System.Drawing.Bitmap _03_20_ { get { return Get("_03_20_"); } }
        internal static System.Drawing.Bitmap _04_41_ { get { return Get("_04_41_"); } }
        internal static System.Drawing.Bitmap _07_16_ { get { return Get("_07_16_"); } }
        internal static System.Drawing.Bitmap _12_15_ { get { return Get("_12_15_"); } }
        internal static System.Drawing.Bitmap _16_06_ { get { return Get("_16_06_"); } }
        internal static System.Drawing.Bitmap _45_46_ { get { return Get("_45_46_"); } }
        internal static System.Drawing.Bitmap _48_04_ { get { return Get("_48_04_"); } }
        internal static System.Drawing.Bitmap _48_08_ { get { return Get("_48_08_"); } }
        internal static System.Drawing.Bitmap gnome_graphics1 { get { return Get("gnome_graphics1"); } }
    }
}
