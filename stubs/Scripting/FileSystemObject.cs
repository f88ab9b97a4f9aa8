// Stand-in for the Microsoft Scripting Runtime (scrrun.dll, a COM library): the FileSystemObject,
// Drive and TextStream members that CInfoHardware, CSeguridad and CError call, answering from
// this machine's mounts and files. The ProgId lets Visual Basic's CreateObject find the class.
using System;
using System.IO;
using System.Linq;
using System.Runtime.InteropServices;

namespace Scripting
{
    [ProgId("Scripting.FileSystemObject")]
    public class FileSystemObject
    {
        // The drive (mount) that holds the path, such as "C:\" on Windows or the "/wo" that the
        // first three characters of a Linux path give.
        public Drive GetDrive(string DriveSpec)
        {
            string path = Path.GetFullPath(DriveSpec);
            DriveInfo drive = DriveInfo.GetDrives()
                .Where(d => IsUnder(path, d.RootDirectory.FullName))
                .OrderByDescending(d => d.RootDirectory.FullName.Length)
                .FirstOrDefault();
            if (drive == null) throw new IOException("Device unavailable: " + DriveSpec);
            return new Drive(drive.RootDirectory.FullName);
        }

        public TextStream CreateTextFile(string FileName, bool Overwrite = true, bool Unicode = false)
        {
            var mode = Overwrite ? FileMode.Create : FileMode.CreateNew;
            var stream = new FileStream(FileName, mode, FileAccess.Write);
            return new TextStream(Unicode ? new StreamWriter(stream, System.Text.Encoding.Unicode) : new StreamWriter(stream));
        }

        private static bool IsUnder(string path, string root)
        {
            string r = root.EndsWith(Path.DirectorySeparatorChar.ToString()) ? root : root + Path.DirectorySeparatorChar;
            return path == root || path.StartsWith(r, StringComparison.OrdinalIgnoreCase);
        }
    }

    public class Drive
    {
        private readonly string root;

        internal Drive(string root) { this.root = root; }

        // "C" for "C:\"; a Linux mount has no letter.
        public string DriveLetter => root.Length >= 2 && root[1] == ':' ? root.Substring(0, 1) : "";
    }

    public class TextStream
    {
        private readonly StreamWriter writer;

        internal TextStream(StreamWriter writer) { this.writer = writer; }

        public void WriteLine(string Text = "") => writer.WriteLine(Text);

        public void Close() => writer.Dispose();
    }
}
