using System.Reflection;

namespace JalraTor.Forms.CSEBillViewer.ViewModels
{
    /// <summary>
    /// What the info dialog shows: the viewer's headline, the program's version and what it does.
    /// </summary>
    public class vmCSEBillInfo
    {
        public string HeadLine { get; } = JalraTor.Language.CSLanguageInit.CSlanguage.LabelHeadline_CSEBill_1Normal;
        public string Version { get; } = "Version " + (Assembly.GetEntryAssembly() ?? Assembly.GetExecutingAssembly()).GetName().Version;
        public string Description { get; } = "Zeigt E-Rechnungen (XRechnung, ZUGFeRD) aus XML- und PDF-Dateien an.";
    }
}
