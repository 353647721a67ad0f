// Stand-in for ComponentOne C1Zip (C1.C1Zip): the members the suite calls, handing the zip work on to DotNetZip
// (Ionic.Zip), passwords included. Like C1Zip, every change is written to the archive at once.
using System.Collections;
using System.Collections.Generic;
using System.IO;
using Ionic.Zip;

namespace C1.C1Zip
{
    public enum CompressionLevelEnum { NoCompression = 0, BestSpeed = 1, BestCompression = 9, DefaultCompression = -1 }

    public class C1ZipFile
    {
        internal string path;
        public string Password { get; set; }
        public bool OverwriteReadOnly { get; set; }
        public CompressionLevelEnum CompressionLevel { get; set; } = CompressionLevelEnum.DefaultCompression;
        public C1ZipEntryCollection Entries { get; }

        public C1ZipFile() { Entries = new C1ZipEntryCollection(this); }

        public static bool IsZipFile(string fileName) { return File.Exists(fileName) && ZipFile.IsZipFile(fileName); }

        public void Create(string fileName)
        {
            using (var z = new ZipFile()) z.Save(fileName);
            path = fileName;
        }

        /// <summary>Opens an existing archive; a missing one is an error.</summary>
        public void Open(string fileName)
        {
            // Open checks only that the file exists, so an invalid archive first fails when
            // Entries or an extract reads it. C1Zip reads the archive's directory in Open.
            if (!File.Exists(fileName)) throw new FileNotFoundException("Zip file not found", fileName);
            path = fileName;
        }

        public void Close() { path = null; }

        internal ZipFile Read()
        {
            if (path == null) throw new IOException("No zip file is open");
            var z = ZipFile.Read(path);
            z.Password = string.IsNullOrEmpty(Password) ? null : Password;
            z.CompressionLevel = CompressionLevel == CompressionLevelEnum.DefaultCompression ? Ionic.Zlib.CompressionLevel.Default : (Ionic.Zlib.CompressionLevel)(int)CompressionLevel;
            return z;
        }
    }

    public class C1ZipEntry
    {
        public string FileName { get; internal set; }
    }

    public class C1ZipEntryCollection : IEnumerable
    {
        readonly C1ZipFile owner;
        internal C1ZipEntryCollection(C1ZipFile owner) { this.owner = owner; }

        List<C1ZipEntry> List()
        {
            var list = new List<C1ZipEntry>();
            using (var z = owner.Read())
                foreach (var e in z.Entries)
                    if (!e.IsDirectory) list.Add(new C1ZipEntry { FileName = e.FileName });
            return list;
        }

        public int Count { get { return List().Count; } }
        public C1ZipEntry this[int index] { get { return List()[index]; } }
        public IEnumerator GetEnumerator() { return List().GetEnumerator(); }

        /// <summary>Adds a file under the given entry name (replacing one of that name).</summary>
        public void Add(string fileName, string entryName)
        {
            using (var z = owner.Read())
            {
                if (z[entryName] != null) z.RemoveEntry(entryName);
                z.AddEntry(entryName, File.ReadAllBytes(fileName));
                z.Save();
            }
        }

        /// <summary>Extracts entry index to the file destFileName.</summary>
        public void Extract(int index, string destFileName)
        {
            using (var z = owner.Read())
            {
                var e = z[List()[index].FileName];
                if (owner.OverwriteReadOnly && File.Exists(destFileName)) File.SetAttributes(destFileName, FileAttributes.Normal);
                using (var fs = File.Create(destFileName)) e.Extract(fs);
            }
        }

        public void ExtractFolder(string folder)
        {
            using (var z = owner.Read()) z.ExtractAll(folder, ExtractExistingFileAction.OverwriteSilently);
        }
    }
}
