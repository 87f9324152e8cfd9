using System.Windows;

namespace JalraTor.Forms.CSEBillViewer.Views
{
    /// <summary>The info dialog; its DataContext is a vmCSEBillInfo.</summary>
    public partial class wndEBillInfo : Window
    {
        public wndEBillInfo()
        {
            InitializeComponent();
        }
    }
}
