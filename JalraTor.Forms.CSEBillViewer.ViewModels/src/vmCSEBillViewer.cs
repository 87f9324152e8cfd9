/*
 * Shows e-invoices: an XML invoice, or a PDF that carries an XML attachment, is turned into HTML
 * by two Saxon XSLT passes and handed to the view through events. Open works from a file dialog,
 * and CheckLoadableContent works from the path given to the constructor or from bytes in
 * _FileContent. Both sort by file extension and set CurrentFilePath and ExtractedXmlPath, and for
 * a PDF they first run ExtractXmlFromPDF, which writes the attachment into a Temp folder. They
 * then call PerformTransformation, which picks a stylesheet for the XML's format, runs the shared
 * HTML stylesheet over that output and raises OnTransformationComplete. Bound flags such as
 * DocumentLoaded, IsPdf, DisplayAllButtons, ShowLoader and NotInContext drive the view, and the
 * context-menu commands start the executable again with elevation and then read the registry
 * again.
 */
using JalraTor.Controls.GroundControls.WPF.GlobalClasses;
using JalraTor.Forms.CSEBillViewer.Classes;
using JalraTor.Forms.CSEBillViewer.Views;
using Microsoft.Win32;
using Newtonsoft.Json;
using PdfSharp.Pdf;
using PdfSharp.Pdf.Advanced;
using PdfSharp.Pdf.IO;
using Saxon.Api;
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.IO;
using System.Linq;
using System.Runtime.CompilerServices;
using System.Security.Principal;
using System.Text;
using System.Windows;
using System.Windows.Input;
using System.Xml;
using static JalraTor.Language.CSLanguageInit;
namespace JalraTor.Forms.CSEBillViewer.ViewModels
{
    public class vmCSEBillViewer : INotifyPropertyChanged
    {
        /// <summary>
        /// True when the current Windows identity is in the built-in Administrators role; the check
        /// is run again on every read.
        /// </summary>
        private bool IsAdministrator
        {
            get
            {
                return (new WindowsPrincipal(WindowsIdentity.GetCurrent()).IsInRole(WindowsBuiltInRole.Administrator));
            }
        }
        /// <summary>
        /// Standalone windows get the normal single border and integrated ones none; the value
        /// comes only from IsStandalone and raises no change notice of its own.
        /// </summary>
        public WindowStyle WindowStyle
        {
            get
            {
                if (IsStandalone)
                    return WindowStyle.SingleBorderWindow;
                else
                    return WindowStyle.None;
            }
        }
        /// <summary>
        /// Row span for the grid layout: 1 when integrated, 2 when standalone.
        /// </summary>
        public long RowSpan
        {
            get
            {
                if (IsIntegrated)
                    return 1;
                else
                    return 2;

            }
        }
        public bool IsIntegrated
        {
            get
            {
                return !IsStandalone;
            }
        }
        /// <summary>
        /// Inverse of NotInContext; NotInContext's setter raises notices for both names, so
        /// bindings to either one refresh.
        /// </summary>
        public bool InContext
        {
            get
            {
                return !NotInContext;
            }
        }  
        public bool ShowLoader
        {
            get
            {
                return _ShowLoader;
            }
            set
            {
                _ShowLoader = value;
                OnPropertyChanged("ShowLoader");
            }
        }    
        /// <summary>
        /// Builds, on first read, a frozen DrawingImage of two groups of skewed rectangles, with
        /// the C group filled black and the S group orange (ARGB 255, 253, 137, 31), and caches it
        /// in _BackgroundImageSource. Both branches of the IsStandalone test build the same
        /// drawing, and whichever branch runs first fills the cache, so later reads return the
        /// cached image whatever IsStandalone is by then.
        /// </summary>
        public System.Windows.Media.ImageSource BackgroundImageSource
        {
            get
            {
                if (IsStandalone)
                {
                    if (_BackgroundImageSource == null)
                    {
                        System.Windows.Media.GeometryGroup elementGeometryGroup = new System.Windows.Media.GeometryGroup();
                        System.Windows.Media.GeometryGroup oGeometryC = new System.Windows.Media.GeometryGroup();
                        System.Windows.Media.GeometryGroup oCStem = new System.Windows.Media.GeometryGroup();

                        // C
                        System.Windows.Media.GeometryGroup oCTail = new System.Windows.Media.GeometryGroup();
                        System.Windows.Media.GeometryGroup oCBar = new System.Windows.Media.GeometryGroup();

                        // S
                        System.Windows.Media.GeometryGroup oSStem = new System.Windows.Media.GeometryGroup();
                        System.Windows.Media.GeometryGroup oSTail = new System.Windows.Media.GeometryGroup();
                        System.Windows.Media.GeometryGroup oSBar = new System.Windows.Media.GeometryGroup();


                        // C
                        oCStem.Children.Add(new System.Windows.Media.RectangleGeometry(new System.Windows.Rect(130, 55, 40, 180), 0, 0, new System.Windows.Media.SkewTransform(0, 20, 15, 27)));
                        oCTail.Children.Add(new System.Windows.Media.RectangleGeometry(new System.Windows.Rect(210, 193, 40, 40), 0, 0, new System.Windows.Media.SkewTransform(0, 20, 15, 27)));
                        oCBar.Children.Add(new System.Windows.Media.RectangleGeometry(new System.Windows.Rect(170, 55, 80, 40), 0, 0, new System.Windows.Media.SkewTransform(0, 20, 15, 27)));

                        // S
                        oSStem.Children.Add(new System.Windows.Media.RectangleGeometry(new System.Windows.Rect(330, 225, 40, 180), 0, 0, new System.Windows.Media.SkewTransform(0, -20, 15, 27)));
                        oSTail.Children.Add(new System.Windows.Media.RectangleGeometry(new System.Windows.Rect(250, 225, 40, 40), 0, 0, new System.Windows.Media.SkewTransform(0, -20, 15, 27)));
                        oSBar.Children.Add(new System.Windows.Media.RectangleGeometry(new System.Windows.Rect(250, 365, 80, 40), 0, 0, new System.Windows.Media.SkewTransform(0, -20, 15, 27)));

                        // Combine S
                        System.Windows.Media.GeometryGroup oGeometryS = new System.Windows.Media.GeometryGroup();
                        oGeometryS.Children.Add(oSStem);
                        oGeometryS.Children.Add(oSTail);
                        oGeometryS.Children.Add(oSBar);
                        oGeometryC.Children.Add(oCStem); // C
                        oGeometryC.Children.Add(oCTail); // C
                        oGeometryC.Children.Add(oCBar); // C
                        elementGeometryGroup.Children.Add(oGeometryC);
                        elementGeometryGroup.Children.Add(oGeometryS);

                        // Each group gets its own GeometryDrawing so it can have its own brush;
                        // black is added first, so the orange drawing paints over it wherever they
                        // meet.
                        System.Windows.Media.GeometryDrawing gBlack = new System.Windows.Media.GeometryDrawing();
                        gBlack.Geometry = oGeometryC;
                        gBlack.Brush = new System.Windows.Media.SolidColorBrush(System.Windows.Media.Colors.Black);

                        System.Windows.Media.GeometryDrawing gOrange = new System.Windows.Media.GeometryDrawing();
                        gOrange.Geometry = oGeometryS;
                        gOrange.Brush = new System.Windows.Media.SolidColorBrush(System.Windows.Media.Color.FromArgb(255, 253, 137, 31));

                        System.Windows.Media.DrawingGroup groupDrawing = new System.Windows.Media.DrawingGroup();
                        groupDrawing.Children.Add(gBlack);
                        groupDrawing.Children.Add(gOrange);

                        var img = new System.Windows.Media.DrawingImage(groupDrawing);
                        // Freezing makes the image read-only, lets WPF skip change tracking and
                        // lets other threads use it.
                        img.Freeze();
                        _BackgroundImageSource = img;
                    }
                }
                else
                {
                    // Builds the same drawing as the standalone branch above.
                    if (_BackgroundImageSource == null)
                    {
                        System.Windows.Media.GeometryGroup elementGeometryGroup = new System.Windows.Media.GeometryGroup();
                        System.Windows.Media.GeometryGroup oGeometryC = new System.Windows.Media.GeometryGroup();
                        System.Windows.Media.GeometryGroup oCStem = new System.Windows.Media.GeometryGroup();

                        // C
                        System.Windows.Media.GeometryGroup oCTail = new System.Windows.Media.GeometryGroup();
                        System.Windows.Media.GeometryGroup oCBar = new System.Windows.Media.GeometryGroup();

                        // S
                        System.Windows.Media.GeometryGroup oSStem = new System.Windows.Media.GeometryGroup();
                        System.Windows.Media.GeometryGroup oSTail = new System.Windows.Media.GeometryGroup();
                        System.Windows.Media.GeometryGroup oSBar = new System.Windows.Media.GeometryGroup();


                        // C
                        oCStem.Children.Add(new System.Windows.Media.RectangleGeometry(new System.Windows.Rect(130, 55, 40, 180), 0, 0, new System.Windows.Media.SkewTransform(0, 20, 15, 27)));
                        oCTail.Children.Add(new System.Windows.Media.RectangleGeometry(new System.Windows.Rect(210, 193, 40, 40), 0, 0, new System.Windows.Media.SkewTransform(0, 20, 15, 27)));
                        oCBar.Children.Add(new System.Windows.Media.RectangleGeometry(new System.Windows.Rect(170, 55, 80, 40), 0, 0, new System.Windows.Media.SkewTransform(0, 20, 15, 27)));

                        // S
                        oSStem.Children.Add(new System.Windows.Media.RectangleGeometry(new System.Windows.Rect(330, 225, 40, 180), 0, 0, new System.Windows.Media.SkewTransform(0, -20, 15, 27)));
                        oSTail.Children.Add(new System.Windows.Media.RectangleGeometry(new System.Windows.Rect(250, 225, 40, 40), 0, 0, new System.Windows.Media.SkewTransform(0, -20, 15, 27)));
                        oSBar.Children.Add(new System.Windows.Media.RectangleGeometry(new System.Windows.Rect(250, 365, 80, 40), 0, 0, new System.Windows.Media.SkewTransform(0, -20, 15, 27)));

                        // Combine S
                        System.Windows.Media.GeometryGroup oGeometryS = new System.Windows.Media.GeometryGroup();
                        oGeometryS.Children.Add(oSStem);
                        oGeometryS.Children.Add(oSTail);
                        oGeometryS.Children.Add(oSBar);
                        oGeometryC.Children.Add(oCStem); // C
                        oGeometryC.Children.Add(oCTail); // C
                        oGeometryC.Children.Add(oCBar); // C
                        elementGeometryGroup.Children.Add(oGeometryC);
                        elementGeometryGroup.Children.Add(oGeometryS);

                        System.Windows.Media.GeometryDrawing gBlack = new System.Windows.Media.GeometryDrawing();
                        gBlack.Geometry = oGeometryC;
                        gBlack.Brush = new System.Windows.Media.SolidColorBrush(System.Windows.Media.Colors.Black);

                        System.Windows.Media.GeometryDrawing gOrange = new System.Windows.Media.GeometryDrawing();
                        gOrange.Geometry = oGeometryS;
                        gOrange.Brush = new System.Windows.Media.SolidColorBrush(System.Windows.Media.Color.FromArgb(255, 253, 137, 31));

                        System.Windows.Media.DrawingGroup groupDrawing = new System.Windows.Media.DrawingGroup();
                        groupDrawing.Children.Add(gBlack);
                        groupDrawing.Children.Add(gOrange);

                        var img = new System.Windows.Media.DrawingImage(groupDrawing);
                        img.Freeze();
                        _BackgroundImageSource = img;
                    }
                }

                return _BackgroundImageSource;
            }
        }

  
        /// <summary>
        /// Bound visibility flag, set true as soon as a file starts to load in Open or
        /// CheckLoadableContent.
        /// </summary>
        public bool wv2Visible
        {
            get
            {
                return _wv2Visible;
            }
            set
            {
                _wv2Visible = value;
                OnPropertyChanged(nameof(wv2Visible));
            }
        }
        /// <summary>
        /// Widths are strings for XAML binding: both start at "500", the constructor sets
        /// CurrentWidth to "400", and ChangeCurrentWidth or a successful load in Open sets "800"
        /// and "559".
        /// </summary>
        public string MinWidth
        {
            get
            {
                return _MinWidth;
            }
            set
            {
                _MinWidth = value;
                OnPropertyChanged(nameof(MinWidth));
            }
        }
        public string CurrentWidth
        {
            get
            {
                return _CurrentWidth;
            }
            set
            {
                _CurrentWidth = value;
                OnPropertyChanged(nameof(CurrentWidth));
            }
        }
        public string BackgroundImage
        {
            get
            {
                return _BackgroundImage;
            }
            set
            {
                _BackgroundImage = value;
                OnPropertyChanged(nameof(BackgroundImage));
            }
        }
        /// <summary>
        /// Applies only in standalone mode: when integrated, the getter returns false whatever is
        /// stored, so InContext reads true. CheckContextMenuEntry sets the stored value from the
        /// registry.
        /// </summary>
        public bool NotInContext
        {
            get
            {
                if (IsStandalone)
                {
                    return _NotInContext;
                }
                else
                    return false;
            }
            set
            {
                _NotInContext = value;
                OnPropertyChanged(nameof(NotInContext));
                OnPropertyChanged(nameof(InContext));
            }
        }
        /// <summary>
        /// Returns false until DocumentLoaded is true, whatever is stored. Its notice fires only
        /// from this setter, so callers set it after the load that sets DocumentLoaded.
        /// </summary>
        public bool DisplayAllButtons
        {
            get
            {
                if (DocumentLoaded)
                {
                    return _DisplayAllButtons;
                }
                else
                    return false;
            }
            set
            {
                _DisplayAllButtons = value;
                OnPropertyChanged(nameof(DisplayAllButtons));
            }
        }
        /// <summary>
        /// Gated by DocumentLoaded in the same way as DisplayAllButtons.
        /// </summary>
        public bool IsPdf
        {
            get
            {
                if (DocumentLoaded)
                {
                    return _IsPdf;
                }
                else 
                    return false;
            }
            set
            {
                _IsPdf = value;
                OnPropertyChanged(nameof(IsPdf));
            }
        }
        /// <summary>
        /// Set true only at the end of a successful PerformTransformation; Open sets it false
        /// first, so the gated getters report false while loading.
        /// </summary>
        public bool DocumentLoaded
        {
            get
            {
                return _DocumentLoaded;
            }
            set
            {
                _DocumentLoaded = value;
                OnPropertyChanged(nameof(DocumentLoaded));
            }
        }
        public bool IsStandalone
        {
            get
            {
                return _IsStandalone;
            }
            set
            {
                _IsStandalone = value;
                OnPropertyChanged(nameof(IsStandalone));
            }
        }
        /// <summary>
        /// Title text: the localized headline, followed by " - " and the file name once Open has
        /// stored one, e.g. headline plus " - invoice.pdf".
        /// </summary>
        public string HeadLine
        {
            get
            {
                if (!string.IsNullOrEmpty(_CurrentFileName))
                    return _HeadLine + " - " + _CurrentFileName;
                else
                    return _HeadLine;
            }
        }
        public event PropertyChangedEventHandler PropertyChanged;
        /// <summary>
        /// The HTML reaches subscribers as a JSON string literal, with enclosing quotes and escaped
        /// characters, not as raw markup.
        /// </summary>
        public delegate void dOnTransformationComplete(string output);
        public event dOnTransformationComplete OnTransformationComplete;
        /// <summary>
        /// Raised with a file the view should show directly: the opened PDF, or the XML source.
        /// </summary>
        public delegate void dNavigateToFile(string filePath);
        public event dNavigateToFile NavigateToFile;
        /// <summary>
        /// Raised with no argument just before the XML source is shown.
        /// </summary>
        public delegate void dSwitchColor();
        public event dSwitchColor SwitchColor;


        public ICommand Command_Open { get; set; }
        public ICommand Command_Close { get; set; }
        public ICommand Command_ShowPDF { get; set; }
        public ICommand Command_ShowHTML { get; set; }
        public ICommand Command_ShowSource { get; set; }
        public ICommand Command_AddToMenu { get; set; }
        public ICommand Command_RemoveFromMenu { get; set; }
        public ICommand Command_ShowInfo { get; set; }
        public ICommand Command_AddDesktopShortcut { get; set; }
        /// <summary>
        /// Raises PropertyChanged for the given name, or does nothing when no handler is attached.
        /// </summary>
        public void OnPropertyChanged(string propertyName)
        {
            if (PropertyChanged != null)
            {
                PropertyChanged(this, new PropertyChangedEventArgs(propertyName));
            }
        }

        /// <summary>
        /// Read from the language class once, when the object is created.
        /// </summary>
        private string _HeadLine = JalraTor.Language.CSLanguageInit.CSlanguage.LabelHeadline_CSEBill_1Normal;
        private string _CurrentFileName = "";

        // memberswhat to display
        private bool _IsStandalone = true;
        /// <summary>
        /// Path from the constructor; CheckLoadableContent uses it once and then clears it.
        /// </summary>
        private string _FilePathToLoad = string.Empty;
        /// <summary>
        /// Raw XML bytes handled by the second branch of CheckLoadableContent and cleared after
        /// use.
        /// </summary>
        private byte[] _FileContent = null;
        private bool _DocumentLoaded = false;
        private bool _IsPdf = false;
        private bool _DisplayAllButtons = false;
        private bool _NotInContext = true;

        /// <summary>
        /// The file the user opened, XML or PDF; ShowPDF navigates to it.
        /// </summary>
        string CurrentFilePath = string.Empty;
        /// <summary>
        /// XML that feeds ShowHTML and ShowSource: the opened XML file itself, the copy extracted
        /// into Temp for a PDF (set inside ExtractXmlFromPDF), or empty when a PDF had no
        /// attachment.
        /// </summary>
        string ExtractedXmlPath = string.Empty;

        private string _BackgroundImage = string.Empty;
        private string _CurrentWidth = "500";
        private string _MinWidth = "500";
        private bool _wv2Visible = false;
        private bool _ShowLoader = true;
        private System.Windows.Media.ImageSource _BackgroundImageSource = null;

        // konstruktor
        public vmCSEBillViewer(string filePath)
        {
            // Only stores the path; loading waits until CheckLoadableContent is called. Init runs
            // here, so the commands exist before the view binds them, because the command
            // properties raise no change notice.
            _FilePathToLoad = filePath;
            Init();
            CurrentWidth = "400";
        }
        /// <summary>
        /// Widens from the constructor's "400" to the same sizes Open uses after a successful load.
        /// </summary>
        public void ChangeCurrentWidth() 
        { 
            CurrentWidth = "800";
            MinWidth = "559";
        }

        /// <summary>
        /// Loads whatever the view model was given, either the constructor path or _FileContent.
        /// Any extension other than ".xml" (case-insensitive) is handled as a PDF. Caught errors
        /// are shown in a message box, and ShowLoader is cleared afterwards in every case.
        /// </summary>
        public void CheckLoadableContent()
        {
            try
            {
                if (!string.IsNullOrEmpty(_FilePathToLoad))
                {
                    wv2Visible = true;
                    FileInfo oInfo = new FileInfo(_FilePathToLoad);
                    // Writes the field directly, so unlike Open no DocumentLoaded notice fires
                    // here.
                    _DocumentLoaded = false;
                    if (oInfo.Extension.ToLower() == ".xml")
                    {
                        //  xml
                        CurrentFilePath = _FilePathToLoad;
                        ExtractedXmlPath = _FilePathToLoad;
                        // The second argument is the shared HTML stylesheet; the stylesheet for
                        // the format is chosen inside PerformTransformation.
                        PerformTransformation(_FilePathToLoad, AppDomain.CurrentDomain.BaseDirectory + @"\xsl\xrechnung-html.xsl");
                        //pdf oder html button ausblenden
                        IsPdf = false;
                        // Set after PerformTransformation, which has already set DocumentLoaded on
                        // success, so the gated getter reports the stored true.
                        DisplayAllButtons = true;
                    }
                    else
                    {
                        // original verison
                        CurrentFilePath = _FilePathToLoad;
                        ExtractedXmlPath = string.Empty;
                        // extract xml from pdf               
                        string filePath = ExtractXmlFromPDF(_FilePathToLoad);
                        if (!string.IsNullOrEmpty(filePath))
                        {
                            PerformTransformation(filePath, AppDomain.CurrentDomain.BaseDirectory + @"\xsl\xrechnung-html.xsl");
                            DisplayAllButtons = true;
                        }
                        else
                        {
                            // With no embedded XML, a warning is shown and the PDF itself is
                            // handed to the view.
                            MessageBox.Show("keine E-Rechnungsdaten in Datei gefunden. bitte selbst auslösen und separat öffnen","Achtung");
                            NavigateToFile?.Invoke(CurrentFilePath);
                            DisplayAllButtons = false;
                        }
                        // Set on both outcomes, so a PDF without XML is still flagged as a PDF,
                        // though the getter still reports false until DocumentLoaded is true.
                        IsPdf = true;
                    }
                    // Clearing the path means a later call skips this branch and only handles
                    // _FileContent.
                    _FilePathToLoad = "";
                }
                else if (_FileContent != null)
                {
                    // The bytes are decoded as UTF-8 and written to tmp.xml in the application
                    // folder, replacing any earlier copy; CurrentFilePath and ExtractedXmlPath are
                    // left unchanged.
                    File.WriteAllText(AppDomain.CurrentDomain.BaseDirectory + @"\tmp.xml", Encoding.UTF8.GetString(_FileContent));
                    PerformTransformation(AppDomain.CurrentDomain.BaseDirectory + @"\tmp.xml", AppDomain.CurrentDomain.BaseDirectory + @"\xsl\xrechnung-html.xsl");
                    _FileContent = null;
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message);
            }
            // Reached after success and after a caught failure alike.
            ShowLoader = false;
        }
        /// <summary>
        /// Wraps each private handler in a clsCommandAction, then reads the registry so
        /// NotInContext matches the current context-menu state.
        /// </summary>
        public void Init()
        {
            Command_Open = new clsCommandAction(Open);
            Command_Close = new clsCommandAction(Close);
            Command_ShowPDF = new clsCommandAction(ShowPDF);
            Command_ShowHTML = new clsCommandAction(ShowHTML);
            Command_ShowSource = new clsCommandAction(ShowSource);
            Command_AddToMenu = new clsCommandAction(AddToMenu);
            Command_RemoveFromMenu = new clsCommandAction(RemoveFromMenu);
            Command_ShowInfo = new clsCommandAction(ShowInfo);
            Command_AddDesktopShortcut = new clsCommandAction(AddDesktopShortcut);
            CheckContextMenuEntry();
        }

        /// <summary>
        /// Takes the entry assembly's location and passes its full path, a description and its
        /// folder to clsCreateShortcut.CreateShortcut; any exception produces one generic message.
        /// </summary>
        private void AddDesktopShortcut()
        {
            try
            {
                System.Reflection.Assembly currentAssembly = System.Reflection.Assembly.GetEntryAssembly();
                if (currentAssembly != null)
                {
                    FileInfo oInfo = new FileInfo(currentAssembly.Location);
                    clsCreateShortcut.CreateShortcut(oInfo.FullName, "Programm von der Muster Software GmbH zum Anzeigen von E-Rechnungen", oInfo.DirectoryName);
                }
            }
            catch (Exception)
            {
                System.Windows.MessageBox.Show("Sammeln von wichtigen Informationen fehlgeschlagen, Verknüpfung kann nicht angelegt werden");
            }
        }
        /// <summary>
        /// Opens the info window modally with a new view model and blocks until it closes.
        /// </summary>
        private void ShowInfo() 
        {
            wndEBillInfo oWindow = new wndEBillInfo();
            vmCSEBillInfo oViewModel = new vmCSEBillInfo();
            oWindow.DataContext = oViewModel;               
            oWindow.ShowDialog();
        }
        /// <summary>
        /// Starts the viewer executable from the application folder with "/RemoveContext" and the
        /// "runas" verb, which asks Windows for elevation. It waits for that process to exit and
        /// then reads the registry again so the bound flags update. If the prompt is declined,
        /// Process.Start throws and the message is shown.
        /// </summary>
        private void RemoveFromMenu()
        {
            try
            {
                System.Diagnostics.ProcessStartInfo proc = new System.Diagnostics.ProcessStartInfo();
                proc.UseShellExecute = true;
                proc.Verb = "runas";
                proc.WorkingDirectory = Environment.CurrentDirectory;
                proc.FileName = AppDomain.CurrentDomain.BaseDirectory + @"CSEBillViewer.exe";
                proc.Arguments = "/RemoveContext";
                System.Diagnostics.Process oProcess = System.Diagnostics.Process.Start(proc);
                oProcess.WaitForExit();
                CheckContextMenuEntry();
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message);
            }
        }

        /// <summary>
        /// Checks for HKCR\SystemFileAssociations\.xml\shell\cserechnung\command, opening every key
        /// read-only. NotInContext becomes false only when each key in that chain exists.
        /// </summary>
        private void CheckContextMenuEntry()
        {
            Microsoft.Win32.RegistryKey keyFiles = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey(@"SystemFileAssociations", false);
            Microsoft.Win32.RegistryKey keyXml = keyFiles.OpenSubKey(@".xml", false);
            Microsoft.Win32.RegistryKey keyShell = null;
            Microsoft.Win32.RegistryKey keyApp = null;
            Microsoft.Win32.RegistryKey keyCommand = null;
            // Reset first, so a missing key at any level leaves the entry reported as absent.
            NotInContext = true;

            if (keyXml != null)
            {
                keyShell = keyXml.OpenSubKey(@"shell", false);
                if (keyShell != null)
                {
                    keyApp = keyShell.OpenSubKey(@"cserechnung", false);
                    if (keyApp != null)
                    {
                        keyCommand = keyApp.OpenSubKey(@"command", false);
                        if (keyCommand != null)
                        {
                            NotInContext = false;
                        }
                    }
                }
            }
        }

        /// <summary>
        /// Counterpart of RemoveFromMenu: starts the same executable elevated with
        /// "/InstallContext", waits, then reads the registry again.
        /// </summary>
        private void AddToMenu()
        {
            try
            {
                System.Diagnostics.ProcessStartInfo proc = new System.Diagnostics.ProcessStartInfo();
                proc.UseShellExecute = true;
                proc.Verb = "runas";
                proc.WorkingDirectory = Environment.CurrentDirectory;
                proc.FileName = AppDomain.CurrentDomain.BaseDirectory + @"CSEBillViewer.exe";
                proc.Arguments = "/InstallContext";
                System.Diagnostics.Process oProcess = System.Diagnostics.Process.Start(proc);
                oProcess.WaitForExit();
                CheckContextMenuEntry();
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message);
            }
        }
        /// <summary>
        /// Navigates the view to the opened file itself.
        /// </summary>
        private void ShowPDF()
        {
            NavigateToFile?.Invoke(CurrentFilePath);
        }
        /// <summary>
        /// Runs the whole pipeline again on ExtractedXmlPath, rebuilding the HTML after the view
        /// showed the PDF or the source; with an empty path the failure is caught and shown inside
        /// PerformTransformation.
        /// </summary>
        private void ShowHTML()
        {
            PerformTransformation(ExtractedXmlPath, AppDomain.CurrentDomain.BaseDirectory + @"\xsl\xrechnung-html.xsl");
        }
        /// <summary>
        /// SwitchColor fires before navigation to the XML source.
        /// </summary>
        private void ShowSource()
        {
            SwitchColor?.Invoke();
            NavigateToFile?.Invoke(ExtractedXmlPath);
        }
        /// <summary>
        /// File dialog filtered to .xml and .pdf. The headline is updated before loading, and the
        /// extension test is case-insensitive through ToLower. Any other extension, such as a typed
        /// file name, gets a message and nothing loads.
        /// </summary>
        private  void Open()
        {
            ShowLoader = true;
            try
            {
                var dlg = new OpenFileDialog();
                dlg.Filter = "E-Rechnung/ZUGFeRD|*.xml;*.pdf";
                // ShowDialog returns false on cancel, so then only ShowLoader is toggled.
                if (dlg.ShowDialog().Value)
                {
                    FileInfo oInfo = new FileInfo(dlg.FileName);
                    _CurrentFileName = oInfo.Name;
                    OnPropertyChanged(nameof(HeadLine));
                    DocumentLoaded = false;
                    wv2Visible = true;                    
                    if (oInfo.Extension.ToLower() == ".xml")
                    {
                        //  xml
                        CurrentFilePath = dlg.FileName;
                        ExtractedXmlPath = dlg.FileName;
                        // PerformTransformation is marked async but contains no await, so it runs
                        // to the end before the next line and DocumentLoaded is already set on
                        // success.
                        PerformTransformation(dlg.FileName, AppDomain.CurrentDomain.BaseDirectory + @"\xsl\xrechnung-html.xsl");
                        CurrentWidth = "800";
                        MinWidth = "559";
                        //pdf oder html button ausblenden
                        IsPdf = false;
                        // Set after the transformation so the notice for this gated property fires
                        // while DocumentLoaded is true.
                        DisplayAllButtons = true;
                    }
                    else if (oInfo.Extension.ToLower() == ".pdf")
                    {
                        // original verison
                        CurrentFilePath = dlg.FileName;
                        ExtractedXmlPath = string.Empty;
                        // extract xml from pdf               
                        string filePath = ExtractXmlFromPDF(dlg.FileName);
                        if (!string.IsNullOrEmpty(filePath))
                        {
                            PerformTransformation(filePath, AppDomain.CurrentDomain.BaseDirectory + @"\xsl\xrechnung-html.xsl");
                            DisplayAllButtons = true;
                            CurrentWidth = "800";
                            MinWidth = "559";
                        }
                        else
                        {
                            MessageBox.Show("keine E-Rechnungsdaten in Datei gefunden. bitte selbst auslösen und separat öffnen", "Achtung");
                            NavigateToFile?.Invoke(CurrentFilePath);
                            DisplayAllButtons = false;
                        }
                        IsPdf = true;
                    }
                    else
                    {
                        MessageBox.Show("mit diesem Viewer können nur XML und PDF Dateien geöffnet werden!");
                    }
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message);
            }
            ShowLoader = false;
        }

        /// <summary>
        /// Follows the PDF catalog's /AF array (associated files) to its first entry only, then to
        /// that entry's /EF dictionary and its /F embedded-file stream, and writes the decoded
        /// bytes into Temp. It returns the new path and also stores it in ExtractedXmlPath. A
        /// missing key at any level returns an empty string; a failed cast or read error shows a
        /// message and also returns an empty string.
        /// </summary>
        private string ExtractXmlFromPDF(string inputPath)
        {
            string returnValue = string.Empty;
            try
            {
                PdfDictionary afDictionary = null;
                PdfDictionary fDictionary = null;
                PdfDictionary.PdfStream fStream = null;

                PdfDocument oDoc = PdfReader.Open(inputPath);

                PdfDictionary catalog = oDoc.Internals.Catalog;

                Dictionary<string, PdfItem> mainDictionary = new Dictionary<string, PdfItem>();

                // The catalog entries are copied into a plain Dictionary for ContainsKey lookups;
                // keys keep their leading slash, as in "/AF".
                foreach (KeyValuePair<string, PdfItem> pair in catalog.Elements)
                {
                    mainDictionary.Add(pair.Key, pair.Value);
                }

                if (mainDictionary.ContainsKey("/AF"))
                {
                    // The cast expects /AF to be an indirect reference; any other form throws
                    // InvalidCastException, which the catch below reports.
                    PdfReference afReference = (PdfReference)mainDictionary["/AF"];

                    PdfArray afArray = (PdfArray)afReference.Value;

                    // Only the first associated file is read, whatever its name or type.
                    PdfReference afDocumentReference = (PdfReference)afArray.ToList()[0];

                    afDictionary = (PdfDictionary)afDocumentReference.Value;

                    if (afDictionary != null)
                    {
                        Dictionary<string, PdfItem> documentDictionary = new Dictionary<string, PdfItem>();

                        foreach (KeyValuePair<string, PdfItem> pair in afDictionary.Elements)
                        {
                            documentDictionary.Add(pair.Key, pair.Value);
                        }

                        if (documentDictionary.ContainsKey("/EF"))
                        {
                            PdfDictionary efReference = (PdfDictionary)documentDictionary["/EF"];

                            Dictionary<string, PdfItem> efRefDictionary = new Dictionary<string, PdfItem>();

                            foreach (KeyValuePair<string, PdfItem> pair in efReference.Elements)
                            {
                                efRefDictionary.Add(pair.Key, pair.Value);
                            }

                            if (efRefDictionary.ContainsKey("/F"))
                            {
                                PdfReference fFileReference = (PdfReference)efRefDictionary["/F"];

                                fDictionary = (PdfDictionary)fFileReference.Value;

                                fStream = fDictionary.Stream;
                                // UnfilteredValue gives the stream bytes after its filters such as
                                // FlateDecode are undone, so the file holds the plain attachment.
                                returnValue = WriteFileToDisk(fStream.UnfilteredValue);
                                ExtractedXmlPath = returnValue;
                            }
                        }
                    }
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message);
            }
            return returnValue;
        }
        /// <summary>
        /// Writes the bytes to BaseDirectory\Temp\&lt;new GUID&gt;.xml, creating the folder when
        /// missing; a fresh GUID per call means each extraction makes a new file rather than
        /// replacing an earlier one.
        /// </summary>
        private string WriteFileToDisk(byte[] FileContent)
        {
            string fileName = Guid.NewGuid().ToString() + ".xml";
            string savePath = string.Empty;
            savePath = AppDomain.CurrentDomain.BaseDirectory + @"\Temp";
            if (!Directory.Exists(savePath))
            {
                Directory.CreateDirectory(savePath);
            }
            File.WriteAllBytes(savePath + @"\" + fileName, FileContent);
            return savePath + @"\" + fileName;
        }

        /// <summary>
        /// Matches element local names in any namespace (rsm:CrossIndustryInvoice counts as
        /// CrossIndustryInvoice), and the first matching branch wins. A file containing both Invoice
        /// and CreditNote gets the invoice stylesheet.
        /// </summary>
        private string GetXslForTypeOfFile(string inputPath)
        {
            string returnValue = string.Empty;         
            try
            {
                XmlDocument doc = new XmlDocument();
                // A null XmlResolver stops the document from fetching DTDs or external entities
                // while parsing. An empty result, when no element matches or parsing fails, makes
                // PerformTransformation report the file as no e-invoice.
                doc.XmlResolver = null;
                doc.LoadXml(File.ReadAllText(inputPath));
                if (doc.GetElementsByTagName("Invoice", "*").Count > 0)
                {
                    returnValue = AppDomain.CurrentDomain.BaseDirectory + @"\xsl\ubl-invoice-xr.xsl";
                }
                else if (doc.GetElementsByTagName("CrossIndustryInvoice", "*").Count > 0)
                {
                    returnValue = AppDomain.CurrentDomain.BaseDirectory + @"\xsl\cii-xr.xsl";
                }
                else if (doc.GetElementsByTagName("SCRDMCCBDACIOMessageStructure", "*").Count > 0)
                {
                    returnValue = AppDomain.CurrentDomain.BaseDirectory + @"\xsl\cio-xr.xsl";
                }
                else if (doc.GetElementsByTagName("CreditNote", "*").Count > 0)
                {
                    returnValue = AppDomain.CurrentDomain.BaseDirectory + @"\xsl\ubl-creditnote-xr.xsl";
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message);
            }
            return returnValue;
        }

        /// <summary>
        /// Runs two passes. The stylesheet for the format, picked by GetXslForTypeOfFile, turns the
        /// input into intermediate XML, and xsltPathfinal turns that into HTML. The async modifier
        /// has no await behind it, so the body runs on the caller's thread and finishes before the
        /// caller goes on. On success it raises OnTransformationComplete and sets DocumentLoaded;
        /// ShowLoader is true throughout.
        /// </summary>
        private async void PerformTransformation(string inputPath, string xsltPathfinal)
        {
            ShowLoader = true;
            try
            {
                string xsltPath = GetXslForTypeOfFile(inputPath); 
                if (!string.IsNullOrEmpty(xsltPath)) 
                {
                    Processor _processor = new Processor();

                    DocumentBuilder _builder = _processor.NewDocumentBuilder();
                    // The base URI lets relative references in the document resolve against its
                    // own folder; new Uri needs an absolute path here and throws on a relative
                    // one.
                    _builder.BaseUri = new Uri(inputPath);
                    XdmNode input = _builder.Build(File.OpenRead(inputPath));

                    XsltCompiler _compiler = _processor.NewXsltCompiler();
                    // Base URI of the stylesheet, so its relative xsl:include or xsl:import paths
                    // resolve next to it.
                    _compiler.BaseUri = new Uri(xsltPath);
                    var xsltExecutable = _compiler.Compile(File.OpenRead(xsltPath));

                    Xslt30Transformer _transformer = xsltExecutable.Load30();
                    // GlobalContextItem gives global variables a context item, while
                    // ApplyTemplates below sets the node the templates start matching from.
                    _transformer.GlobalContextItem = input;

                    var ms = new MemoryStream();
                    TextWriter tw = new StreamWriter(ms);
                    Serializer _serializer = _processor.NewSerializer();
                    _serializer.SetOutputWriter(tw);

                    _transformer.ApplyTemplates(input, _serializer);

                    // The memory stream must be rewound before reading, or ReadToEnd would start
                    // at the end and return nothing.
                    ms.Position = 0;
                    string IntermediateXml = new StreamReader(ms).ReadToEnd();

                    // A new compiler for the second stylesheet reuses the same processor; the
                    // builder keeps the input file's base URI for the intermediate document.
                    _compiler = _processor.NewXsltCompiler();
                    _compiler.BaseUri = new Uri(xsltPathfinal);
                    xsltExecutable = _compiler.Compile(File.OpenRead(xsltPathfinal));

                    _transformer = xsltExecutable.Load30();

                    input = _builder.Build(new StringReader(IntermediateXml));                   
                    _transformer.GlobalContextItem = input;

                    var msfinal = new MemoryStream();
                    TextWriter twfinal = new StreamWriter(msfinal);
                    // The serializer is reused and pointed at a new writer over a second memory
                    // stream.
                    _serializer.SetOutputWriter(twfinal);
                    _transformer.ApplyTemplates(input, _serializer);
                    msfinal.Position = 0;
                    string HtmlOutputfinal = new StreamReader(msfinal).ReadToEnd();
                    // JsonConvert adds enclosing quotes and escapes quotes, backslashes and line
                    // breaks, e.g. <p>"a"</p> becomes "<p>\"a\"</p>".
                    string HtmlEncoded = JsonConvert.SerializeObject(HtmlOutputfinal);
                    OnTransformationComplete?.Invoke(HtmlEncoded);
                    // Set only after success; a failed run leaves the earlier value in place.
                    DocumentLoaded = true;
                }
                else
                {
                    // Shown when GetXslForTypeOfFile found no known root element or could not
                    // parse the file.
                    MessageBox.Show("Dokument ist keine gültige E-Rechnung!");
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message);
            }
            ShowLoader = false;
        }
        /// <summary>
        /// Standalone mode shuts down the whole application; integrated mode closes only the first
        /// open WndEBillViewer. If none is open, FirstOrDefault returns null, and the resulting
        /// exception is caught and shown.
        /// </summary>
        private void Close()
        {
            try
            {
                if (IsStandalone)
                {
                    System.Windows.Application.Current.Shutdown();
                }
                else
                {
                    System.Windows.Application.Current.Windows.OfType<WndEBillViewer>().FirstOrDefault().Close();
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message);
            }
        }
    }
}
