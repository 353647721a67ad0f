// Stand-in for the scanner, a device that these machines lack: a scan hands back one page, a blank white A4 sheet
// at 100 dpi, as the scanner's driver hands back the page it read.
using System.Drawing;

namespace Scanner
{
    public static class ScannerDevice
    {
        public static Bitmap Acquire()
        {
            var page = new Bitmap(827, 1169);
            using (var g = Graphics.FromImage(page)) g.Clear(Color.White);
            return page;
        }
    }
}
