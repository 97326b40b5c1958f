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
            var seen = Dialogs.Answer(() => exe.EntryPoint.Invoke(null, null));

            Assert.Single(seen);
            Assert.Contains("No licence was found", seen[0]);
            Assert.Contains("Sample Vendor", seen[0]);
            var designer = exe.GetType("FarPoint.Win.Spread.Design.Designer.MainModule")
                .GetField("designerform", BindingFlags.NonPublic | BindingFlags.Static);
            Assert.Null(designer.GetValue(null));
        }
    }
}
