using System;
using System.ComponentModel;
using System.ComponentModel.Design;
using System.Windows.Forms;
using FarPoint.Win.Spread.Design;
using FarPoint.Win.Spread;

namespace FarPoint.Win.Spread.Design.Designer
{
	[global::Microsoft.VisualBasic.CompilerServices.StandardModule()]
	internal sealed class MainModule
	{

		static private DesignerMain designerform;
		static private StartupScreen startUpScreen;
		[STAThread()]
		public static void Main()
		{
			bool blnShowStartupImage;

			System.Windows.Forms.Application.EnableVisualStyles();
			System.Windows.Forms.Application.SetCompatibleTextRenderingDefault(false);

			//Licensing section
			//To make the licensing work, you need to make spread a dependant
			//You do this by instantiating a control on the same form as the
			//spreaddesigner control
			//This is used to add a reference to FarPointWinSpread and also
			//the objects related to the license chain
			try {
				LicenseContext ctx = LicenseManager.CurrentContext;
				LicenseManager.CurrentContext = new System.ComponentModel.Design.DesigntimeLicenseContext();
				FpSpread t = new FpSpread();
				LicenseManager.CurrentContext = ctx;
			} catch (LicenseException) {
				MessageBox.Show(FarPoint.Win.Spread.Design.Designer.My.Resources.Resources.LicenseException, "Sample Vendor", MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
				return;
			}

			blnShowStartupImage = Microsoft.VisualBasic.CompilerServices.Conversions.ToBoolean(Microsoft.VisualBasic.Interaction.GetSetting("FarPoint.Win.Spread.Design", "Startup", "StartupScreen", "True"));

			if (blnShowStartupImage == true) {
				startUpScreen = new StartupScreen();
				startUpScreen.AutoSize = true;
				foreach (Control c in startUpScreen.Controls) {
					if (c is global::System.Windows.Forms.PictureBox) {
						c.Dock = DockStyle.Fill;
						startUpScreen.Size = c.Size;
					} else {
						c.Visible = false;
					}
				}

				startUpScreen.Icon = new System.Drawing.Icon(System.Reflection.Assembly.GetExecutingAssembly().GetManifestResourceStream("FarPoint.Win.Spread.Design.Designer.SpreadWin3.ico"));
				startUpScreen.FormBorderStyle = FormBorderStyle.None;
				startUpScreen.UseWaitCursor = true;
				startUpScreen.ShowInTaskbar = false;

				startUpScreen.Show();
				startUpScreen.Update();
			}

			designerform = new DesignerMain();

			if (blnShowStartupImage == true) {
				//Hide the startup image after the form has been shown
				designerform.Shown += new EventHandler(HideStartupScreen);
				designerform.FormClosed += new FormClosedEventHandler(CloseStartupScreen);
			}
			designerform.StandAlone = true;
			designerform.ShowDialog();
		}

		private static void HideStartupScreen(object sender, EventArgs e)
		{
			if (startUpScreen == null) {
				return;
			}
			startUpScreen.Visible = false;
			designerform.Shown -= new EventHandler(HideStartupScreen);
		}

		private static void CloseStartupScreen(object sender, EventArgs e)
		{
			if (startUpScreen == null) {
				return;
			}
			designerform.FormClosing -= new FormClosingEventHandler(CloseStartupScreen);
			startUpScreen.Close();
			startUpScreen.Dispose();
		}
	}
}
