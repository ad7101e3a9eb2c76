// Stand-in for GoogleDriveManager (GoogleDriveAPIV3, GoogleDriveFile, Gtools), the wrapper over the
// Google Drive v3 service that 006 (ImportarGoogleDrive) uses. Google Drive is an outside host; here
// the Drive is a local folder (setting ruta_google_drive, else <temp>/google_drive): each file is one
// file there, a spreadsheet being a .csv (the form in which Drive exports a Google Sheet); the file's
// id is its name in the folder. No account or OAuth is involved: the credentials file is not read.
using System;
using System.Collections.Generic;
using System.Configuration;
using System.Data;
using System.IO;
using System.Linq;
using System.Text;

namespace GoogleDriveManager
{
    public class GoogleDriveFile
    {
        public string id { get; set; }
        public string name { get; set; }
        public string mimeType { get; set; }
        public long? size { get; set; }
        public DateTime? modifiedTime { get; set; }
    }

    public static class GoogleDriveAPIV3
    {
        public const string MimeHoja = "application/vnd.google-apps.spreadsheet";

        /// <summary>The folder that holds the Drive.</summary>
        public static string Carpeta
        {
            get
            {
                string c = ConfigurationManager.AppSettings["ruta_google_drive"];
                return string.IsNullOrEmpty(c) ? Path.Combine(Path.GetTempPath(), "google_drive") : c;
            }
        }

        /// <summary>Opens the Drive (creating its folder); true when it can be used.</summary>
        public static bool GoogleDriveConnection(string credentialsPath, string userName)
        {
            try { Directory.CreateDirectory(Carpeta); return true; }
            catch (IOException) { return false; }
            catch (UnauthorizedAccessException) { return false; }
        }

        static string Mime(string archivo)
        {
            return Path.GetExtension(archivo).Equals(".csv", StringComparison.OrdinalIgnoreCase) ? MimeHoja : "application/octet-stream";
        }

        /// <summary>Files whose name contains nameFilter (any when empty) and whose type is mimeType (any when empty).</summary>
        public static List<GoogleDriveFile> listDriveFiles(string nameFilter, string mimeType)
        {
            if (!Directory.Exists(Carpeta)) return new List<GoogleDriveFile>();
            return Directory.GetFiles(Carpeta)
                .Select(f => new FileInfo(f))
                .Where(f => string.IsNullOrEmpty(nameFilter) || f.Name.IndexOf(nameFilter, StringComparison.OrdinalIgnoreCase) >= 0)
                .Where(f => string.IsNullOrEmpty(mimeType) || Mime(f.Name) == mimeType)
                .OrderByDescending(f => f.LastWriteTime)
                .Select(f => new GoogleDriveFile { id = f.Name, name = Path.GetFileNameWithoutExtension(f.Name), mimeType = Mime(f.Name), size = f.Length, modifiedTime = f.LastWriteTime })
                .ToList();
        }

        /// <summary>
        /// Downloads file id into downloadPath as fileName.csv and returns its rows (first line =
        /// column names).
        /// </summary>
        public static DataTable downloadFromDrive(string fileName, string id, string downloadPath, string mimeType)
        {
            string origen = Path.Combine(Carpeta, id);
            if (!File.Exists(origen)) throw new FileNotFoundException("No existe el archivo en el Drive", id);
            Directory.CreateDirectory(downloadPath);
            string destino = Path.Combine(downloadPath, fileName + ".csv");
            File.Copy(origen, destino, true);
            return Gtools.LeerCsv(destino);
        }

        /// <summary>Creates an empty spreadsheet named title and returns its id.</summary>
        public static string createXls(string title, string parentId)
        {
            Directory.CreateDirectory(Carpeta);
            string id = title + ".csv";
            if (!File.Exists(Path.Combine(Carpeta, id))) File.WriteAllText(Path.Combine(Carpeta, id), "", Encoding.UTF8);
            return id;
        }
    }

    public static class Gtools
    {
        /// <summary>One column per public property of T, one row per item.</summary>
        public static DataTable ToDataTable<T>(IList<T> items)
        {
            var props = typeof(T).GetProperties();
            var t = new DataTable(typeof(T).Name);
            foreach (var p in props) t.Columns.Add(p.Name, Nullable.GetUnderlyingType(p.PropertyType) ?? p.PropertyType);
            foreach (var item in items)
                t.Rows.Add(props.Select(p => p.GetValue(item, null) ?? (object)DBNull.Value).ToArray());
            return t;
        }

        /// <summary>Reads a comma-separated file (quoted fields allowed) into a table of text columns.</summary>
        public static DataTable LeerCsv(string ruta)
        {
            var t = new DataTable();
            bool cabecera = true;
            foreach (var linea in File.ReadAllLines(ruta, Encoding.UTF8))
            {
                if (linea.Trim() == "") continue;
                var campos = Campos(linea);
                if (cabecera)
                {
                    foreach (var c in campos) { if (c == "" || t.Columns.Contains(c)) t.Columns.Add(); else t.Columns.Add(c); }
                    cabecera = false;
                    continue;
                }
                while (t.Columns.Count < campos.Count) t.Columns.Add();
                t.Rows.Add(campos.Cast<object>().ToArray());
            }
            return t;
        }

        static List<string> Campos(string linea)
        {
            var r = new List<string>();
            var sb = new StringBuilder();
            bool comillas = false;
            for (int i = 0; i < linea.Length; i++)
            {
                char ch = linea[i];
                if (comillas)
                {
                    if (ch == '"' && i + 1 < linea.Length && linea[i + 1] == '"') { sb.Append('"'); i++; }
                    else if (ch == '"') comillas = false;
                    else sb.Append(ch);
                }
                else if (ch == '"') comillas = true;
                else if (ch == ',') { r.Add(sb.ToString()); sb.Clear(); }
                else sb.Append(ch);
            }
            r.Add(sb.ToString());
            return r;
        }
    }
}
