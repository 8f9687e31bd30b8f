// Stand-in for the Windows Scripting runtime's FileSystemObject (no COM on this machine):
// only the member the program calls. CreateObject("Scripting.FileSystemObject") finds it by ProgId.
using System.IO;
using System.Runtime.InteropServices;

namespace Scripting
{
    [ComVisible(true), ProgId("Scripting.FileSystemObject")]
    public class FileSystemObject
    {
        public bool FileExists(string FileSpec)
        {
            return File.Exists(FileSpec);
        }
    }
}
