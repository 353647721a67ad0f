// Stand-in for the Visual Basic PowerPacks shapes: a container that draws its line shapes.
using System.Collections.Generic;
using System.Drawing;
using System.Windows.Forms;

namespace Microsoft.VisualBasic.PowerPacks
{
    public abstract class Shape
    {
        public string Name { get; set; }
        public Color BorderColor { get; set; } = Color.Black;
        internal abstract void Draw(Graphics g);
    }

    public class LineShape : Shape
    {
        public int X1 { get; set; }
        public int X2 { get; set; }
        public int Y1 { get; set; }
        public int Y2 { get; set; }
        internal override void Draw(Graphics g) { using (var p = new Pen(BorderColor)) g.DrawLine(p, X1, Y1, X2, Y2); }
    }

    public class ShapeCollection : List<Shape> { }

    /// <summary>Covers its parent and draws its shapes.</summary>
    public class ShapeContainer : Control
    {
        public ShapeCollection Shapes { get; } = new ShapeCollection();
        public ShapeContainer() { SetStyle(ControlStyles.SupportsTransparentBackColor, true); BackColor = Color.Transparent; }
        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            foreach (var s in Shapes) s.Draw(e.Graphics);
        }
    }
}
