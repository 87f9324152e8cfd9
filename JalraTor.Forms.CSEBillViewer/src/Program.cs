using JalraTor.Forms.CSEBillViewer.Views;
using JalraTor.Language;
using Microsoft.Win32;
using System;
using System.IO;
using System.Reflection;
using System.Windows;

namespace JalraTor.Forms.CSEBillViewer
{
    /// <summary>
    /// CSEBillViewer.exe [file]: shows the e-invoice given (or an empty viewer).
    /// CSEBillViewer.exe /InstallContext or /RemoveContext: adds or removes the Explorer entry for .xml
    /// files that opens them here; the view model starts these elevated and then looks for the same key.
    /// </summary>
    public static class Program
    {
        private const string ContextKey = @"SystemFileAssociations\.xml\shell\cserechnung";

        [STAThread]
        public static int Main(string[] args)
        {
            string argument = args.Length > 0 ? args[0] : string.Empty;
            string exePath = Assembly.GetEntryAssembly().Location;
            if (argument.Equals("/InstallContext", StringComparison.OrdinalIgnoreCase))
            {
                using (RegistryKey key = Registry.ClassesRoot.CreateSubKey(ContextKey))
                {
                    key.SetValue("", "Als E-Rechnung anzeigen");
                    key.SetValue("Icon", exePath);
                    using (RegistryKey command = key.CreateSubKey("command"))
                        command.SetValue("", "\"" + exePath + "\" \"%1\"");
                }
                return 0;
            }
            if (argument.Equals("/RemoveContext", StringComparison.OrdinalIgnoreCase))
            {
                Registry.ClassesRoot.DeleteSubKeyTree(ContextKey, false);
                return 0;
            }
            // The captions, as the main program reads them.
            LanguageOptions language = LanguageOptions.Load(AppDomain.CurrentDomain.BaseDirectory + @"Setup\CSBin\CsLanguage\Deutsch.cslanguage");
            if (language != null)
                CSLanguageInit.CSlanguage = language;
            // The view model reads the file through a Uri, which needs the full path.
            return new Application().Run(new WndEBillViewer(argument.Length > 0 ? Path.GetFullPath(argument) : argument));
        }
    }
}
