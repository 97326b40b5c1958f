/*
 * Supplies the product and file version constants; the file version is stamped onto the assembly.
 */
using System.Reflection;

[assembly: AssemblyFileVersion(GCVersionUtil.ProductFileVersion)]
internal static class GCVersionUtil
{
    public const string ProductVersion = "7.20.20132.1";
    public const string ProductFileVersion = "7.20.20132.1";

}
