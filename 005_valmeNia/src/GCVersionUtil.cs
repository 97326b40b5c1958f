/// <summary>
/// Holds the product and file version strings as compile-time constants.
/// </summary>
internal static class GCVersionUtil
{
	public const string ProductVersion = "7.20.20132.1";
	public const string ProductFileVersion = "7.20.20132.1";
}
