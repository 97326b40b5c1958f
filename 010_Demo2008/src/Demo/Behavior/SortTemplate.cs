/*
 * Builds the sort demo's row template from its designer layout.
 */
namespace Demo.Behavior
{
    public sealed partial class SortTemplate
    {
        public SortTemplate()
        {
            InitializeComponent();
        }
    }
}
