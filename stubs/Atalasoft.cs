// Stand-in for Atalasoft DotImage (imaging): a thumbnail list (a ListView with thumbnails), an image viewer that
// zooms and applies rotate/flip commands (Bitmap.RotateFlip), an image wrapper, text drawing and a JPEG encoder.
// Printing goes to no device.
using System;
using System.Collections;
using System.Collections.Generic;
using System.Drawing;
using System.Drawing.Imaging;
using System.IO;
using System.Windows.Forms;

namespace Atalasoft.Imaging
{
    public enum FlipDirection { Horizontal, Vertical }

    /// <summary>An image; the viewer and the commands work on its bitmap.</summary>
    public class AtalaImage
    {
        internal Bitmap bitmap;
        public AtalaImage(Bitmap bitmap) { this.bitmap = bitmap; }
        public static AtalaImage FromBitmap(Bitmap bitmap) { return new AtalaImage(new Bitmap(bitmap)); }
        public Bitmap ToBitmap() { return new Bitmap(bitmap); }
        public int Width { get { return bitmap.Width; } }
        public int Height { get { return bitmap.Height; } }
        /// <summary>
        /// The progress argument is ignored, and the bitmap is saved in the encoder's format with
        /// no progress reports. DotImage calls the given progress handler while it saves.
        /// </summary>
        public void Save(string fileName, Codec.ImageEncoder encoder, object progress) { bitmap.Save(fileName, encoder.Format); }
    }
}

namespace Atalasoft.Imaging.Codec
{
    public abstract class ImageEncoder { internal abstract ImageFormat Format { get; } }
    public class JpegEncoder : ImageEncoder { internal override ImageFormat Format { get { return ImageFormat.Jpeg; } } }
}

namespace Atalasoft.Imaging.Drawing
{
    public class SolidFill { public Color Color { get; set; } = Color.Black; }

    /// <summary>Draws on an image.</summary>
    public class Canvas
    {
        readonly AtalaImage image;
        public Canvas(AtalaImage image) { this.image = image; }
        public void DrawText(string text, Point position, Font font, SolidFill fill)
        {
            using (var g = Graphics.FromImage(image.bitmap))
            using (var b = new SolidBrush(fill.Color))
                g.DrawString(text, font, b, position);
        }
    }
}

namespace Atalasoft.Imaging.ImageProcessing
{
    public abstract class ImageCommand { internal abstract void Apply(Bitmap bitmap); }
}

namespace Atalasoft.Imaging.ImageProcessing.Transforms
{
    public class RotateCommand : ImageCommand
    {
        readonly double angle;
        public RotateCommand(double angle) { this.angle = angle; }
        internal override void Apply(Bitmap bitmap)
        {
            // DotImage's RotateCommand turns by any angle, but here the angle is rounded to whole
            // quarter turns and wrapped to 0 to 3. Rounding goes to even: 45 gives 0 and leaves
            // the image unchanged, 135 gives 2 (180 degrees), and -90 gives -1 % 4 + 4 = 3 (270
            // degrees).
            int quarter = (((int)Math.Round(angle / 90)) % 4 + 4) % 4;
            bitmap.RotateFlip(quarter == 1 ? RotateFlipType.Rotate90FlipNone : quarter == 2 ? RotateFlipType.Rotate180FlipNone : quarter == 3 ? RotateFlipType.Rotate270FlipNone : RotateFlipType.RotateNoneFlipNone);
        }
    }

    public class FlipCommand : ImageCommand
    {
        readonly FlipDirection direction;
        public FlipCommand(FlipDirection direction) { this.direction = direction; }
        /// <summary>Flips through a quarter turn and back: libgdiplus leaves a bitmap as it was on a flip with no rotation.</summary>
        internal override void Apply(Bitmap bitmap)
        {
            bitmap.RotateFlip(direction == FlipDirection.Horizontal ? RotateFlipType.Rotate90FlipY : RotateFlipType.Rotate90FlipX);
            bitmap.RotateFlip(RotateFlipType.Rotate270FlipNone);
        }
    }
}

namespace Atalasoft.Imaging.WinControls
{
    using Atalasoft.Imaging.ImageProcessing;

    public enum MouseToolType { None, Pan, Selection, ZoomIn, ZoomOut, Magnifier }
    public enum AntialiasDisplayMode { None, ScaleToGray, Full }
    public enum PrintScaleMode { None, ScaleToFit, FitToEdges }
    public enum AutoZoomMode { None, BestFit, BestFitShrinkOnly, FitToWidth, FitToHeight }

    public class Margin
    {
        public int Left, Top, Right, Bottom;
        public Margin(int left, int top, int right, int bottom) { Left = left; Top = top; Right = right; Bottom = bottom; }
    }

    /// <summary>An entry of the thumbnail list: a file (FilePath) or an image with its text and tooltip.</summary>
    public class Thumbnail
    {
        internal readonly ListViewItem item;
        internal Thumbnail(ListViewItem item, string filePath, string toolTip) { this.item = item; FilePath = Native(filePath); ToolTip = toolTip ?? ""; item.Tag = this; item.ToolTipText = ToolTip; }

        /// <summary>The file's path in this platform's form (a Windows-style path from the code becomes a Unix one here).</summary>
        static string Native(string path)
        {
            return string.IsNullOrEmpty(path) || Path.DirectorySeparatorChar == '\\' ? path : path.Replace('\\', '/');
        }
        public string Text { get { return item.Text; } set { item.Text = value; } }
        public string FilePath { get; }
        public string ToolTip { get; }
        public FileInfo FileInfo { get { return string.IsNullOrEmpty(FilePath) ? null : new FileInfo(FilePath); } }
    }

    public class ThumbnailCollection : IEnumerable
    {
        readonly ThumbnailView view;
        internal ThumbnailCollection(ThumbnailView view) { this.view = view; }
        ListView.ListViewItemCollection Base { get { return ((ListView)view).Items; } }
        public int Count { get { return Base.Count; } }
        public Thumbnail this[int index] { get { return (Thumbnail)Base[index].Tag; } }
        public IEnumerator GetEnumerator() { foreach (ListViewItem i in Base) yield return i.Tag; }

        public Thumbnail Add(string fileName, int imageIndex, string text) { return Add(fileName, imageIndex, text, ""); }

        public Thumbnail Add(string fileName, int imageIndex, string text, string toolTip)
        {
            Bitmap thumb;
            using (var stream = File.OpenRead(fileName))
            using (var img = Image.FromStream(stream)) thumb = new Bitmap(img, view.ThumbnailSize);
            return Add(thumb, text, fileName, toolTip);
        }

        public Thumbnail Add(AtalaImage image, string text, string toolTip) { return Add(new Bitmap(image.bitmap, view.ThumbnailSize), text, null, toolTip); }

        Thumbnail Add(Bitmap thumb, string text, string filePath, string toolTip)
        {
            view.LargeImageList.Images.Add(thumb);
            var item = new ListViewItem(text ?? "", view.LargeImageList.Images.Count - 1);
            var t = new Thumbnail(item, filePath, toolTip);
            Base.Add(item);
            return t;
        }

        public void Remove(Thumbnail item) { if (item != null) Base.Remove(item.item); }
        public void Clear() { Base.Clear(); view.LargeImageList.Images.Clear(); }
    }

    /// <summary>A list of thumbnails with their texts; the focused (or selected) entry is FocusedItem.</summary>
    public class ThumbnailView : ListView
    {
        Size thumbnailSize = new Size(100, 100);

        public ThumbnailView()
        {
            View = View.LargeIcon;
            LargeImageList = new ImageList { ImageSize = thumbnailSize, ColorDepth = ColorDepth.Depth24Bit };
            Items = new ThumbnailCollection(this);
            ShowItemToolTips = true;
        }

        public new ThumbnailCollection Items { get; }
        public Thumbnail FocusedItem
        {
            get
            {
                var i = base.FocusedItem ?? (base.SelectedItems.Count > 0 ? base.SelectedItems[0] : null);
                return i?.ListView == this ? (Thumbnail)i.Tag : null;
            }
        }
        public new int[] SelectedIndices { get { var a = new int[base.SelectedIndices.Count]; base.SelectedIndices.CopyTo(a, 0); return a; } }
        public Size ThumbnailSize { get { return thumbnailSize; } set { thumbnailSize = value; LargeImageList.ImageSize = new Size(Math.Min(value.Width, 256), Math.Min(value.Height, 256)); } }
        public Color DragSelectionColor { get; set; }
        public Color HighlightBackgroundColor { get; set; }
        public Color HighlightTextColor { get; set; }
        public string LoadErrorMessage { get; set; } = "";
        public Margin Margins { get; set; }
        public Color SelectionRectangleBackColor { get; set; }
        public System.Drawing.Drawing2D.DashStyle SelectionRectangleDashStyle { get; set; }
        public Color SelectionRectangleLineColor { get; set; }
        public Image ThumbnailBackground { get; set; }
        public Point ThumbnailOffset { get; set; }
    }

    public class Magnifier
    {
        public Color BackColor { get; set; }
        public Color BorderColor { get; set; }
        public Size Size { get; set; }
    }

    public class UndoCollection
    {
        readonly List<string> names = new List<string>();
        /// <summary>
        /// Only the name is kept and saveImage is ignored. No image state is stored, so nothing can
        /// be undone, unlike DotImage's undo list.
        /// </summary>
        public void Add(string name, bool saveImage) { names.Add(name); }
    }

    /// <summary>Shows an image at a zoom factor and applies image commands to it.</summary>
    public class WorkspaceViewer : Control
    {
        AtalaImage image;
        double zoom = 1;

        public WorkspaceViewer() { SetStyle(ControlStyles.OptimizedDoubleBuffer | ControlStyles.AllPaintingInWmPaint | ControlStyles.UserPaint, true); }

        public AtalaImage Image { get { return image; } set { image = value; Invalidate(); } }
        public double Zoom { get { return zoom; } set { zoom = value; Invalidate(); } }
        public AutoZoomMode AutoZoom { get; set; }
        public Magnifier Magnifier { get; } = new Magnifier();
        /// <summary>
        /// MouseTool, MouseWheelScrolling and Magnifier are only stored. The viewer handles no
        /// mouse input, so it has no panning, selecting, mouse zoom or magnifier, unlike DotImage's
        /// viewer.
        /// </summary>
        public MouseToolType MouseTool { get; set; }
        public bool MouseWheelScrolling { get; set; }
        public AntialiasDisplayMode AntialiasDisplay { get; set; }
        public bool Centered { get; set; }
        public object DisplayProfile { get; set; }
        public object OutputProfile { get; set; }
        public object Selection { get; set; }
        public UndoCollection Undos { get; } = new UndoCollection();

        public void ApplyCommand(ImageCommand command)
        {
            if (image == null) return;
            command.Apply(image.bitmap);
            Invalidate();
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            if (image == null) return;
            var b = image.bitmap;
            float z = (float)zoom;
            if (AutoZoom == AutoZoomMode.BestFit || (AutoZoom == AutoZoomMode.BestFitShrinkOnly && (b.Width > Width || b.Height > Height)))
                z = Math.Min((float)Width / b.Width, (float)Height / b.Height);
            else if (AutoZoom == AutoZoomMode.FitToWidth) z = (float)Width / b.Width;
            else if (AutoZoom == AutoZoomMode.FitToHeight) z = (float)Height / b.Height;
            float w = b.Width * z, h = b.Height * z;
            e.Graphics.DrawImage(b, Centered ? (Width - w) / 2 : 0, Centered ? (Height - h) / 2 : 0, w, h);
        }
    }

    /// <summary>Prints an image: there is no printer here, so Print sends the page nowhere.</summary>
    public class ImagePrintDocument : System.ComponentModel.Component
    {
        public AtalaImage Image { get; set; }
        public bool Center { get; set; }
        public PrintScaleMode ScaleMode { get; set; }
        public void Print() { }
    }
}
