using JalraTor.Forms.CSEBillViewer.ViewModels;
using Newtonsoft.Json;
using System;
using System.Windows;

namespace JalraTor.Forms.CSEBillViewer.Views
{
    /// <summary>
    /// The viewer's window: creates its view model for the file given, loads that file once shown and
    /// displays what the view model hands on (the rendered HTML, the PDF or the XML source) in WebView2.
    /// </summary>
    public partial class WndEBillViewer : Window
    {
        private readonly vmCSEBillViewer _ViewModel;

        public WndEBillViewer(string filePath, bool isStandalone = true)
        {
            InitializeComponent();
            _ViewModel = new vmCSEBillViewer(filePath) { IsStandalone = isStandalone };
            _ViewModel.OnTransformationComplete += ShowHtml;
            _ViewModel.NavigateToFile += ShowFile;
            _ViewModel.SwitchColor += SwitchColor;
            DataContext = _ViewModel;
            Loaded += (sender, e) => _ViewModel.CheckLoadableContent();
        }

        /// <summary>The view model hands the HTML on as a JSON string literal; a shown invoice gets the wide window.</summary>
        private async void ShowHtml(string output)
        {
            string html = JsonConvert.DeserializeObject<string>(output);
            _ViewModel.ChangeCurrentWidth();
            await wv2.EnsureCoreWebView2Async();
            wv2.DefaultBackgroundColor = System.Drawing.Color.WhiteSmoke;
            wv2.NavigateToString(html);
        }

        private void ShowFile(string filePath)
        {
            if (!string.IsNullOrEmpty(filePath))
                wv2.Source = new Uri(filePath);
        }

        /// <summary>The XML source is shown on white (the HTML on WhiteSmoke).</summary>
        private void SwitchColor()
        {
            wv2.DefaultBackgroundColor = System.Drawing.Color.White;
        }
    }
}
