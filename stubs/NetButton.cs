// Stand-in for Softgroup NetButton: a plain button with the gradient, corner and text properties the designers set.
using System.Drawing;
using System.Windows.Forms;

namespace Softgroup.NetButton
{
    public class NetButton : Button
    {
        public NetButton() { }
        public NetButton(System.ComponentModel.IContainer container) { container?.Add(this); }
        public Color ColorTop { get; set; }
        public Color ColorBottom { get; set; }
        public int CornerRadius { get; set; }
        public string TextButton { get { return Text; } set { Text = value; } }
        public ContentAlignment TextButtonAlign { get { return TextAlign; } set { TextAlign = value; } }
    }

    /// <summary>The component's licence fields, as the programs set them; nothing checks them here.</summary>
    public static class License
    {
        public static string LicenseKey = "";
        public static string LicenseName = "";
        public static string LicenseUser = "";
    }
}
