namespace FarPoint.Win.Spread.Design.Designer.My.Resources
{
	/// <summary>Strings of My/Resources.resx.</summary>
	internal class Resources
	{
		private static global::System.Resources.ResourceManager resourceMan;

		internal static global::System.Resources.ResourceManager ResourceManager
		{
			get
			{
				if (resourceMan == null)
					resourceMan = new global::System.Resources.ResourceManager("FarPoint.Win.Spread.Design.Designer.My.Resources.Resources", typeof(Resources).Assembly);
				return resourceMan;
			}
		}

		internal static string LicenseException
		{
			get { return ResourceManager.GetString("LicenseException"); }
		}
	}
}
