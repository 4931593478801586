// Stand-in for Telerik UI for WinForms' RadDateTimePicker (Telerik is not served here).
namespace Telerik.WinControls.UI
{
    public class RadDateTimePicker : System.Windows.Forms.DateTimePicker
    {
    }
}
