// Stand-in for glass_button (Class1.mkd): it dressed a form up for the named program; its result is unused,
// and here it leaves the form as it is.
namespace glass_button
{
    public class Class1
    {
        public string mkd(string program, System.Windows.Forms.Form form) { return ""; }
    }
}
