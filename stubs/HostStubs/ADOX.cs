// Stand-in for ADOX (Microsoft ADO Extensions), a COM library that creates Jet databases on
// Windows. Only the members that MSJetDB calls are here.
using System;
using System.IO;

namespace ADOX
{
    public class Catalog
    {
        /// <summary>Creates the empty database file that the connection string's Data Source
        /// names; fails, as the Jet engine does, when there is none or the file already exists.</summary>
        public object Create(string connectString)
        {
            string file = null;
            foreach (string part in connectString.Split(';'))
            {
                int eq = part.IndexOf('=');
                if (eq > 0 && part.Substring(0, eq).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase))
                    file = part.Substring(eq + 1).Trim();
            }
            if (string.IsNullOrEmpty(file))
                throw new ArgumentException("No Data Source in the connection string.");
            if (File.Exists(file))
                throw new IOException("Database already exists.");
            using (FileStream fs = new FileStream(file, FileMode.CreateNew)) { }
            return null;
        }
    }
}
