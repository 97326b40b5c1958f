/*
 * Builds the OLE DB connection string for the sample database file, taking its folder from a
 * registry value when the key exists and from a Program Files subfolder otherwise.
 */
using Microsoft.Win32;
static class Config
{
    static string GetConnectionString()
    {
        RegistryKey rk =
          Registry.ClassesRoot.OpenSubKey
            ("FarPoint.Win.Spread\\Common7");
        string path;
        if (rk != null) // if Spread.Net installed
        {
            path = (string)rk.GetValue("v7.20.20132.1");
            rk.Close();
        }
        else
        {
            path = System.Environment.GetFolderPath(
              System.Environment.SpecialFolder.ProgramFiles);
            path += "\\ComponentOne\\Spread.Net 7\\Common\\";
        }
        // The file name is appended directly, so the folder string must already end with a
        // separator.
        path += "fpWine.mdb";

        return path;
    }

    public static string ConnectionString =
      "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" +
      GetConnectionString();
}
