// Stand-in for an outside library (FarPoint.* grid) that can't be had: the grid control.
using System;
using System.ComponentModel;
using System.Windows.Forms;

namespace FarPoint.Win.Spread
{
    [LicenseProvider(typeof(SpreadLicenseProvider))]
    public partial class FpSpread : System.Windows.Forms.Control
    {
        public FpSpread()
        {
            LicenseManager.Validate(typeof(FpSpread), this);
        }
    }
}
