using System;
using System.IO;

namespace JalraTor.Forms.CSEBillViewer.Classes
{
    public static class clsCreateShortcut
    {
        /// <summary>
        /// Writes a shortcut named after the target file (e.g. CSEBillViewer.lnk) onto the user's desktop,
        /// through the Windows Script Host's shell object.
        /// </summary>
        public static void CreateShortcut(string targetPath, string description, string workingDirectory)
        {
            string linkPath = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory), Path.GetFileNameWithoutExtension(targetPath) + ".lnk");
            dynamic shell = Activator.CreateInstance(Type.GetTypeFromProgID("WScript.Shell", true));
            dynamic shortcut = shell.CreateShortcut(linkPath);
            shortcut.TargetPath = targetPath;
            shortcut.Description = description;
            shortcut.WorkingDirectory = workingDirectory;
            shortcut.IconLocation = targetPath + ",0";
            shortcut.Save();
        }
    }
}
