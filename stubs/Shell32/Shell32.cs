// Stands in for the Windows Shell COM library ("Microsoft Shell Controls And Automation", Shell32):
// only the members that Configuracion.unzip calls, unzipping with System.IO.Compression.
using System.IO;
using System.IO.Compression;

namespace Shell32
{
    public class Shell
    {
        // A folder, or a .zip file seen as a folder.
        public Folder NameSpace(object path)
        {
            return new Folder(System.Convert.ToString(path));
        }
    }

    public class Folder
    {
        private readonly string path;

        public Folder(string path)
        {
            this.path = path;
        }

        public FolderItems Items()
        {
            return new FolderItems(path);
        }

        // Copies the items into this folder; a zip file's items are extracted. The options
        // (4 = no progress dialog) have no meaning here.
        public void CopyHere(object items, object options)
        {
            string source = ((FolderItems)items).Path;
            if (File.Exists(source))
            {
                using (ZipArchive zip = ZipFile.OpenRead(source))
                {
                    foreach (ZipArchiveEntry entry in zip.Entries)
                    {
                        string target = System.IO.Path.Combine(path, entry.FullName);
                        if (entry.FullName.EndsWith("/"))
                        {
                            Directory.CreateDirectory(target);
                            continue;
                        }
                        Directory.CreateDirectory(System.IO.Path.GetDirectoryName(target));
                        entry.ExtractToFile(target, true);
                    }
                }
            }
            else
            {
                foreach (string file in Directory.GetFiles(source))
                    File.Copy(file, System.IO.Path.Combine(path, System.IO.Path.GetFileName(file)), true);
            }
        }
    }

    public class FolderItems
    {
        public FolderItems(string path)
        {
            Path = path;
        }

        public string Path { get; private set; }
    }
}
