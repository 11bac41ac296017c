// Stand-in for FileClassLibrary.Class1, the author's file helpers: thin System.IO calls on a folder and a file name.
using System.IO;
using System.Text;

namespace FileClassLibrary
{
    public class Class1
    {
        /// <summary>Writes the file, creating its folder first when it is missing.</summary>
        public void WriteAllTextSafe(string folder, string fileName, string text, Encoding encoding)
        {
            Directory.CreateDirectory(folder);
            File.WriteAllText(Path.Combine(folder, fileName), text, encoding);
        }

        /// <summary>Appends to the file, creating its folder first when it is missing.</summary>
        public void AppendAllTextSafe(string folder, string fileName, string text, Encoding encoding)
        {
            Directory.CreateDirectory(folder);
            File.AppendAllText(Path.Combine(folder, fileName), text, encoding);
        }

        public string ReadAllTextSafe(string folder, string fileName, Encoding encoding)
        {
            return File.ReadAllText(Path.Combine(folder, fileName), encoding);
        }

        public string ReadAllTextFullPathSafe(string path, Encoding encoding)
        {
            return File.ReadAllText(path, encoding);
        }

        public bool ExistsSafe(string folder, string fileName)
        {
            return File.Exists(Path.Combine(folder, fileName));
        }

        public bool ExistsFullPathSafe(string path)
        {
            return File.Exists(path);
        }

        /// <summary>True when the folder made of the given parts exists.</summary>
        public bool DirectoryExistsSafe(params string[] parts)
        {
            return Directory.Exists(Path.Combine(parts));
        }
    }
}
