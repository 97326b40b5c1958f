// Stand-in for an outside library (FarPoint.* grid) that can't be had: licence provider of the grid control.
using System;
using System.ComponentModel;

namespace FarPoint.Win.Spread
{
    /// <summary>Gives no licence where a design-time licence is asked for: no licence exists on this machine.</summary>
    internal class SpreadLicenseProvider : LicenseProvider
    {
        public override License GetLicense(LicenseContext context, Type type, object instance, bool allowExceptions)
        {
            if (context != null && context.UsageMode == LicenseUsageMode.Designtime)
            {
                if (allowExceptions)
                    throw new LicenseException(type, instance, "No licence was found for " + type.Name + ".");
                return null;
            }
            return new RuntimeLicense();
        }

        private sealed class RuntimeLicense : License
        {
            public override string LicenseKey { get { return string.Empty; } }
            public override void Dispose() { }
        }
    }
}
