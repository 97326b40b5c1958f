/*
 * Holds compile-time string constants: HTML Help registry key paths, the help file name, assembly
 * metadata, and a version-specific install-path key.
 */
namespace FarPoint.Win.Spread.Design.Designer
{
	internal class GCVersionUtil
	{

		#region constants

		public const string WINDOW_HELP_REGISTRYKEY = "Software\\\\Microsoft\\\\Windows\\\\HTML Help";
		/// <summary>
		/// Same key under Wow6432Node, where 64-bit Windows keeps the registry view used by 32-bit
		/// processes.
		/// </summary>
		public const string WINDOW_HELP_REGISTRYKEY_WIN64 = "Software\\\\Wow6432Node\\\\Microsoft\\\\Windows\\\\HTML Help";
		public const string SPREAD_HELP_FILE_NAME = "FarPoint.Win.Spread.7.0.chm";
		public const string SpreadDesigner_AssemblyCopyright = "Copyright ©  2004-2013 GrapeCity Inc.";
		public const string SpreadDesigner_AssemblyProduct_Name = "Spread for Windows Forms 7";
		public const string AssemblyCompany_Name = "GrapeCity Inc.";
		public const string ProductVersion = "7.35.20132.1";
		public const string ProductFileVersion = "7.35.20132.1";
		public const string StandAlone_AssemblyTitle = "FarPoint Spread Designer Application for .NET Framework 3.5";
        /// <summary>
        /// The version here is a separate literal, not ProductVersion, so changing one leaves the
        /// other unchanged.
        /// </summary>
        public const string SPREAD_PATH_INSTALL = "FarPoint.Win.Spread\\\\" + "v7.35.20132.1" + "\\\\" + "InstallDir";

		#endregion
    }

}
