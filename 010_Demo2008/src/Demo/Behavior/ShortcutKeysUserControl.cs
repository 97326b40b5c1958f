/*
 * Runs a grid demo in which radio buttons rebind the Enter key to a selection move, and a button
 * opens the grid's own shortcut-key editor while the program runs. On load the grid gets its
 * template, freeze settings and 100 rows. Each radio change clears the Enter binding and registers
 * one move. The button edits the current key manager and swaps in the result if it differs. Both
 * handlers hand focus back to the grid so the key can be tried at once.
 */
namespace Demo.Behavior
{
    using System;
    using System.ComponentModel;
    using System.Drawing;
    using System.Windows.Forms;

    using GrapeCity.Win.MultiRow;
    using System.Drawing.Design;

    public partial class ShortcutKeysUserControl : DemoBaseUserControl
    {
        public ShortcutKeysUserControl()
        {
            InitializeComponent();
        }

        private void ShortcutKeysUserControl_Load(object sender, EventArgs e)
        {
            gcMultiRow1.Template = new ShortcutKeysTemplate();
            gcMultiRow1.FreezeLeftCellName = "rowHeaderCell1";
            // The frozen-area boundary is drawn thin and transparent, so no divider shows.
            gcMultiRow1.FreezeLines = new FreezeLines(new Line(LineStyle.Thin, Color.Transparent));
            gcMultiRow1.RowCount = 100;
        }

        private void RadioButton_CheckedChanged(object sender, EventArgs e)
        {
            // Switching buttons raises this for both the unchecked and the checked button.
            // Re-running is harmless because the state is read from the buttons. Under "Not Move",
            // no branch matches, so Enter stays unregistered.
            gcMultiRow1.ShortcutKeyManager.Unregister(Keys.Return);
            if (downRadioButton.Checked)
            {
                gcMultiRow1.ShortcutKeyManager.Register(SelectionActions.MoveDown, Keys.Return);
            }
            else if (upRadioButton.Checked)
            {
                gcMultiRow1.ShortcutKeyManager.Register(SelectionActions.MoveUp, Keys.Return);
            }
            else if (leftRadioButton.Checked)
            {
                gcMultiRow1.ShortcutKeyManager.Register(SelectionActions.MoveLeft, Keys.Return);
            }
            else if (rightRadioButton.Checked)
            {
                gcMultiRow1.ShortcutKeyManager.Register(SelectionActions.MoveRight, Keys.Return);
            }

            gcMultiRow1.Focus();
        }

        private class NothingServiceProvider : IServiceProvider
        {
            public object GetService(Type serviceType)
            {
                return null;
            }
        }

        private void button1_Click(object sender, EventArgs e)
        {
            System.Drawing.Design.UITypeEditor t = TypeDescriptor.GetProperties(typeof(GcMultiRow))["ShortcutKeyManager"].GetEditor(typeof(System.Drawing.Design.UITypeEditor)) as System.Drawing.Design.UITypeEditor;
            var shortcut = t.EditValue(new NothingServiceProvider(), gcMultiRow1.ShortcutKeyManager) as ShortcutKeyManager;
            // This is a reference comparison, so the manager is reassigned only when the editor
            // returned a different object.
            if (shortcut != gcMultiRow1.ShortcutKeyManager)
            {
                gcMultiRow1.ShortcutKeyManager = shortcut;
            }

            gcMultiRow1.Focus();
        }
    }
}
