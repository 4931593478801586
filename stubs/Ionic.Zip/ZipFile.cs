// Stand-in for DotNetZip 1.x's Ionic.Utils.Zip.ZipFile (that namespace is not served): the members
// the program calls, writing the archive with System.IO.Compression.
using System.Collections.Generic;
using System.IO;
using System.IO.Compression;

namespace Ionic.Utils.Zip
{
    public class ZipFile
    {
        private readonly string _name;
        private readonly List<string> _files = new List<string>();

        /// <summary>An archive to be written to the given path by Save.</summary>
        public ZipFile(string name)
        {
            _name = name;
        }

        /// <summary>Adds the file, stored under its directory path (without the drive or root).</summary>
        public void AddFile(string fileName)
        {
            _files.Add(fileName);
        }

        /// <summary>Writes the archive with every added file, replacing any file at the path.</summary>
        public void Save()
        {
            using (var stream = new FileStream(_name, FileMode.Create))
            using (var archive = new ZipArchive(stream, ZipArchiveMode.Create))
            {
                foreach (var file in _files)
                {
                    var full = Path.GetFullPath(file);
                    var entry = full.Substring(Path.GetPathRoot(full).Length).Replace('\\', '/');
                    archive.CreateEntryFromFile(file, entry);
                }
            }
        }
    }
}
