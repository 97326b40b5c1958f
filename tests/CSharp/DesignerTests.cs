using System.Collections.Generic;
using System.Reflection;
using Xunit;

namespace Samples.Tests
{
    public class DesignerTests
    {
        [Fact]
        public void StartShowsTheLicenceMessageAndReturnsWithoutADesigner()
        {
            var exe = Assembly.Load("FarPointWinSpreadDesignDesigner");
            var context = System.ComponentModel.LicenseManager.CurrentContext;
            List<string> seen;
            // The refused check leaves the design-time licence context in place (the program ends there); the
            // grids the other tests make need the run-time one back.
            try { seen = Dialogs.Answer(() => exe.EntryPoint.Invoke(null, null)); }
            finally { System.ComponentModel.LicenseManager.CurrentContext = context; }

            Assert.Single(seen);
            Assert.Contains("No licence was found", seen[0]);
            Assert.Contains("Sample Vendor", seen[0]);
            var designer = exe.GetType("FarPoint.Win.Spread.Design.Designer.MainModule")
                .GetField("designerform", BindingFlags.NonPublic | BindingFlags.Static);
            Assert.Null(designer.GetValue(null));
        }
    }
}
