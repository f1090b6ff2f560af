// Stand-in for the Trinet.Networking library, which no registry serves: only the member the suite
// calls (ShareCollection.PathToUnc). The shares of this machine are those of its Samba
// configuration (/etc/samba/smb.conf): each section but [global], [homes] and [printers] with a
// "path =" line.
using System;
using System.Collections.Generic;
using System.IO;

namespace Trinet.Networking
{
    public class ShareCollection
    {
        const string SambaConfig = "/etc/samba/smb.conf";

        /// <summary>
        /// The network path of a local path: \\machine\share\rest, for the share whose folder holds
        /// the path (the innermost one). A path that no share holds, or that is already a network
        /// path, is returned as it is.
        /// </summary>
        public static string PathToUnc(string fileName)
        {
            if (string.IsNullOrEmpty(fileName) || fileName.StartsWith(@"\\")) return fileName;

            string full = Normalize(Path.GetFullPath(fileName.Replace('\\', '/')));
            string bestName = null, bestPath = null;

            foreach (KeyValuePair<string, string> share in LocalShares())
            {
                string folder = Normalize(share.Value);
                bool holds = full == folder || full.StartsWith(folder == "/" ? "/" : folder + "/");
                if (holds && (bestPath == null || folder.Length > bestPath.Length))
                {
                    bestName = share.Key;
                    bestPath = folder;
                }
            }

            if (bestName == null) return fileName;
            string rest = full.Substring(bestPath.Length).TrimStart('/');
            string unc = @"\\" + Environment.MachineName + @"\" + bestName;
            return rest.Length == 0 ? unc : unc + @"\" + rest.Replace('/', '\\');
        }

        static string Normalize(string folder)
        {
            string path = folder.Replace('\\', '/');
            return path.Length > 1 ? path.TrimEnd('/') : path;
        }

        // Share name and folder of each share in the Samba configuration.
        static IEnumerable<KeyValuePair<string, string>> LocalShares()
        {
            if (!File.Exists(SambaConfig)) yield break;

            string section = null;
            foreach (string raw in File.ReadAllLines(SambaConfig))
            {
                string line = raw.Trim();
                if (line.StartsWith("[") && line.EndsWith("]"))
                {
                    section = line.Substring(1, line.Length - 2).Trim();
                    continue;
                }
                int equal = line.IndexOf('=');
                if (section == null || equal < 0 || line.StartsWith("#") || line.StartsWith(";")) continue;
                string key = line.Substring(0, equal).Trim().ToLowerInvariant();
                string name = section.ToLowerInvariant();
                if (key == "path" && name != "global" && name != "homes" && name != "printers")
                    yield return new KeyValuePair<string, string>(section, line.Substring(equal + 1).Trim());
            }
        }
    }
}
