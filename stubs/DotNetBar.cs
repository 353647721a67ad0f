// Stand-in for DevComponents DotNetBar: the controls the designers set and the code calls, each deriving from the
// plain WinForms control it looks like and doing that control's work. Style objects only hold what is set.
using System;
using System.Collections;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace DevComponents.DotNetBar
{
    public enum eTabLayoutType { FitContainer, FixedWithNavigationBox, MultilineNoNavigationBox, MultilineWithNavigationBox }
    public enum eColorSchemePart { None, BarBackground, BarBackground2, BarDockedBorder, ItemText, PanelBackground, PanelBackground2, PanelBorder, PanelText, BarCaptionText, BarCaptionBackground, BarCaptionBackground2 }
    public enum eBorderType { None, SingleLine, Etched, Bump, Raised, Sunken, DoubleLine }
    [Flags] public enum eBorderSide { None = 0, Left = 1, Right = 2, Top = 4, Bottom = 8, All = 15 }
    public enum eStyleBorderType { None, Solid, Dash, Dot, DashDot, DashDotDot, Double, Etched }
    public enum eCornerType { Inherit, Square, Rounded, Diagonal }
    public enum eStyleTextAlignment { Near, Center, Far }
    public enum eDotNetBarStyle { OfficeXP, Office2003, VS2005, Office2007, StyleManagerControlled, Office2010, Office }
    public enum eButtonColor { Office, Flat, Orange, OrangeWithBackground, Blue, BlueWithBackground, BlueOrb, Magenta, MagentaWithBackground, Office2007WithBackground }
    public enum eExplorerBarStockStyle { SystemColors, Blue, BlueSpecial, Silver, SilverSpecial, OliveGreen, OliveGreenSpecial, Custom, GlassMozilla }
    public enum eMenuVisibility { VisibleAlways, VisibleIfRecentlyUsed }
    public enum eButtonTextAlignment { Left, Center, Right }

    public class ColorEx
    {
        public Color Color { get; set; }
        public eColorSchemePart ColorSchemePart { get; set; }
    }

    /// <summary>The look of a panel or tab panel.</summary>
    public class ItemStyle
    {
        public ColorEx BackColor1 { get; } = new ColorEx();
        public ColorEx BackColor2 { get; } = new ColorEx();
        public ColorEx BorderColor { get; } = new ColorEx();
        public ColorEx ForeColor { get; } = new ColorEx();
        public StringAlignment Alignment { get; set; }
        public StringAlignment LineAlignment { get; set; }
        public eBorderType Border { get; set; }
        public eBorderSide BorderSide { get; set; }
        public int GradientAngle { get; set; }
    }

    /// <summary>The look of a group panel.</summary>
    public class ElementStyle
    {
        public Color BackColor { get; set; }
        public Color BackColor2 { get; set; }
        public int BackColorGradientAngle { get; set; }
        public eColorSchemePart BackColorSchemePart { get; set; }
        public eColorSchemePart BackColor2SchemePart { get; set; }
        public eColorSchemePart BorderColorSchemePart { get; set; }
        public eColorSchemePart TextColorSchemePart { get; set; }
        public eStyleBorderType BorderBottom { get; set; }
        public eStyleBorderType BorderLeft { get; set; }
        public eStyleBorderType BorderRight { get; set; }
        public eStyleBorderType BorderTop { get; set; }
        public int BorderBottomWidth { get; set; }
        public int BorderLeftWidth { get; set; }
        public int BorderRightWidth { get; set; }
        public int BorderTopWidth { get; set; }
        public int CornerDiameter { get; set; }
        public eCornerType CornerType { get; set; }
        public eStyleTextAlignment TextAlignment { get; set; }
        public eStyleTextAlignment TextLineAlignment { get; set; }
        public Color BorderColor { get; set; }
        public Color TextColor { get; set; }
        public eCornerType CornerTypeTopLeft { get; set; }
        public eCornerType CornerTypeTopRight { get; set; }
        public string Class { get; set; } = "";
    }

    /// <summary>An item of a bar or a button's pop-up: its Click is raised when it is chosen.</summary>
    public class BaseItem : Component
    {
        public string Name { get; set; }
        public virtual string Text { get; set; } = "";
        public bool BeginGroup { get; set; }
        public bool GlobalItem { get; set; }
        public Color ForeColor { get; set; }
        public Cursor Cursor { get; set; }
        public SubItemsCollection SubItems { get; }
        public event EventHandler Click;
        public BaseItem() { SubItems = new SubItemsCollection(); }
        public void RaiseClick() { Click?.Invoke(this, EventArgs.Empty); }

        /// <summary>The menu entries of items: one per item, sub-items as its sub-menu, BeginGroup as a separator.</summary>
        internal static void AddMenuItems(ToolStripItemCollection menu, IEnumerable items)
        {
            foreach (BaseItem item in items)
            {
                if (item.BeginGroup && menu.Count > 0) menu.Add(new ToolStripSeparator());
                var entry = new ToolStripMenuItem(item.Text) { Name = item.Name };
                if (!item.ForeColor.IsEmpty) entry.ForeColor = item.ForeColor;
                entry.Click += (s, e) => item.RaiseClick();
                AddMenuItems(entry.DropDownItems, item.SubItems);
                menu.Add(entry);
            }
        }
    }

    public class SubItemsCollection : CollectionBase
    {
        public BaseItem this[int index] { get { return (BaseItem)List[index]; } }
        public void Add(BaseItem item) { List.Add(item); }
        public void AddRange(BaseItem[] items) { foreach (var i in items) List.Add(i); }
    }

    public class ButtonItem : BaseItem
    {
        public ButtonItem() { }
        public ButtonItem(string name, string text) { Name = name; Text = text; }
    }

    /// <summary>An item that hosts a control inside a bar group.</summary>
    public class ControlContainerItem : BaseItem
    {
        public Control Control { get; set; }
        public bool AllowItemResize { get; set; }
        public eMenuVisibility MenuVisibility { get; set; }
        public bool ThemeAware { get; set; }
    }

    /// <summary>A group of an explorer bar: a title over the controls its items host.</summary>
    public class ExplorerBarGroupItem : BaseItem
    {
        public ElementStyle BackStyle { get; } = new ElementStyle();
        public ElementStyle TitleStyle { get; } = new ElementStyle();
        public ElementStyle TitleHotStyle { get; } = new ElementStyle();
        public bool Expanded { get; set; } = true;
        /// <summary>
        /// HeaderExpands is only stored: clicking a title here never expands or collapses its
        /// group. In DotNetBar a header click toggles the group, and here Expanded is read only
        /// during layout.
        /// </summary>
        public bool HeaderExpands { get; set; } = true;
        public eExplorerBarStockStyle StockStyle { get; set; }
    }

    /// <summary>A bar of groups, laid out top to bottom: each group's title, then the controls it hosts.</summary>
    public class ExplorerBar : Panel, ISupportInitialize
    {
        public void BeginInit() { SuspendLayout(); }
        public void EndInit() { ResumeLayout(true); }

        readonly List<Label> titles = new List<Label>();
        public SubItemsCollection Groups { get; } = new SubItemsCollection();
        public ElementStyle BackStyle { get; } = new ElementStyle();
        /// <summary>
        /// GroupImages and Images are only stored. Titles are plain labels with no image, unlike
        /// DotNetBar's group headers.
        /// </summary>
        public ImageList GroupImages { get; set; }
        public ImageList Images { get; set; }
        public int GroupSpacing { get; set; } = 15;
        public eExplorerBarStockStyle StockStyle { get; set; }
        public bool ThemeAware { get; set; }

        public ExplorerBar() { AutoScroll = true; }

        protected override void OnLayout(LayoutEventArgs e)
        {
            base.OnLayout(e);
            int y = 4, w = ClientSize.Width - 8;
            for (int g = 0; g < Groups.Count; g++)
            {
                var group = (ExplorerBarGroupItem)Groups[g];
                if (titles.Count <= g) { var t = new Label { Height = 22, TextAlign = ContentAlignment.MiddleCenter, Font = new Font(Font, FontStyle.Bold) }; titles.Add(t); Controls.Add(t); }
                var title = titles[g];
                title.Text = group.Text;
                title.ForeColor = group.TitleStyle.TextColor.IsEmpty ? ForeColor : group.TitleStyle.TextColor;
                title.SetBounds(4, y, w, title.Height);
                y += title.Height;
                foreach (BaseItem item in group.SubItems)
                {
                    var c = (item as ControlContainerItem)?.Control;
                    if (c == null) continue;
                    c.Visible = group.Expanded;
                    if (!group.Expanded) continue;
                    c.Location = new Point(4, y);
                    y += c.Height;
                }
                y += GroupSpacing;
            }
        }
    }

    /// <summary>The rounded shape of a ButtonX.</summary>
    public class RoundRectangleShapeDescriptor
    {
        public int CornerSize { get; }
        public RoundRectangleShapeDescriptor(int cornerSize) { CornerSize = cornerSize; }
    }

    /// <summary>A button whose click pops up its sub-items as a menu (AutoExpandOnClick).</summary>
    public class ButtonX : Button
    {
        public SubItemsCollection SubItems { get; } = new SubItemsCollection();
        /// <summary>
        /// This flag is ignored: any click pops up the menu whenever SubItems has items. In
        /// DotNetBar a click on the main part opens the sub-items only when AutoExpandOnClick is
        /// true.
        /// </summary>
        public bool AutoExpandOnClick { get; set; }
        public eButtonColor ColorTable { get; set; }
        public Size ImageFixedSize { get; set; }
        public RoundRectangleShapeDescriptor Shape { get; set; }
        public eDotNetBarStyle Style { get; set; }
        public eButtonTextAlignment TextAlignment { get; set; }
        public ContextMenuStrip PopupMenu { get; private set; }

        protected override void OnClick(EventArgs e)
        {
            base.OnClick(e);
            if (SubItems.Count == 0) return;
            PopupMenu?.Dispose();
            PopupMenu = new ContextMenuStrip { RightToLeft = RightToLeft };
            BaseItem.AddMenuItems(PopupMenu.Items, SubItems);
            PopupMenu.Show(this, new Point(0, Height));
        }
    }

    /// <summary>A panel that draws its Text where its style aligns it.</summary>
    public class PanelEx : Panel
    {
        public ItemStyle Style { get; } = new ItemStyle();
        public Color CanvasColor { get; set; }
        public Color DisabledBackColor { get; set; }

        /// <summary>
        /// Style's colours, gradient, border and LineAlignment are not drawn. The text is always
        /// centred vertically in ForeColor over the plain BackColor, while DotNetBar's PanelEx
        /// paints from its Style.
        /// </summary>
        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            if (string.IsNullOrEmpty(Text)) return;
            using (var f = new StringFormat { Alignment = Style.Alignment, LineAlignment = StringAlignment.Center })
            using (var b = new SolidBrush(ForeColor))
                e.Graphics.DrawString(Text, Font, b, ClientRectangle, f);
        }

        [Browsable(true)]
        public override string Text { get { return base.Text; } set { base.Text = value; Invalidate(); } }
    }

    public class TabStripTabChangedEventArgs : EventArgs
    {
        public TabItem OldTab { get; }
        public TabItem NewTab { get; }
        public eEventSource EventSource { get; }
        public TabStripTabChangedEventArgs(TabItem oldTab, TabItem newTab, eEventSource source) { OldTab = oldTab; NewTab = newTab; EventSource = source; }
    }

    public enum eEventSource { Code, Mouse, Keyboard }

    public delegate void TabStripTabChangedEventHandler(object sender, TabStripTabChangedEventArgs e);

    /// <summary>A tab: its button shows Text, and choosing it shows AttachedControl.</summary>
    public class TabItem : Component
    {
        bool visible = true;
        string text = "";
        internal TabControl Owner;
        public string Name { get; set; }
        public string Text { get { return text; } set { text = value; Owner?.LayoutTabs(); } }
        public Control AttachedControl { get; set; }
        public bool Visible { get { return visible; } set { visible = value; Owner?.LayoutTabs(); } }
        public TabItem() { }
        public TabItem(IContainer container) { container?.Add(this); }
    }

    /// <summary>The panel that a tab shows.</summary>
    public class TabControlPanel : Panel
    {
        public ItemStyle Style { get; } = new ItemStyle();
        public TabItem TabItem { get; set; }
    }

    public class TabsCollection : CollectionBase
    {
        readonly TabControl owner;
        internal TabsCollection(TabControl owner) { this.owner = owner; }
        public TabItem this[int index] { get { return (TabItem)List[index]; } }
        public int Add(TabItem tab) { tab.Owner = owner; int i = List.Add(tab); owner.LayoutTabs(); return i; }
    }

    /// <summary>
    /// A tab control: a strip of tab buttons over the panels. SelectedTabIndex counts every tab, hidden ones too;
    /// changing it shows that tab's panel and raises SelectedTabChanged (not while the designer initialises it).
    /// </summary>
    public class TabControl : Control, ISupportInitialize
    {
        /// <summary>
        /// Tab buttons flow right to left in a single row that never wraps, whatever TabLayoutType
        /// says. DotNetBar lays tabs out left to right and follows TabLayoutType.
        /// </summary>
        readonly FlowLayoutPanel strip = new FlowLayoutPanel { Dock = DockStyle.Top, Height = 26, FlowDirection = FlowDirection.RightToLeft, WrapContents = false };
        int selected = -1;
        bool initialising;

        public TabControl()
        {
            Tabs = new TabsCollection(this);
            Controls.Add(strip);
        }

        public event TabStripTabChangedEventHandler SelectedTabChanged;

        public TabsCollection Tabs { get; }
        /// <summary>
        /// CanReorderTabs is only stored: tabs cannot be dragged into a new order here.
        /// </summary>
        public bool CanReorderTabs { get; set; }
        public Font SelectedTabFont { get; set; }
        public eTabLayoutType TabLayoutType { get; set; }
        public TabItem SelectedTab { get { return selected >= 0 && selected < Tabs.Count ? Tabs[selected] : null; } }

        public int SelectedTabIndex
        {
            get { return selected; }
            set
            {
                if (value == selected) return;
                var old = SelectedTab;
                selected = value;
                ShowSelected();
                // EventSource is always Code, even when a tab button is clicked. DotNetBar reports
                // Mouse or Keyboard for changes the user makes.
                if (!initialising && value >= 0 && value < Tabs.Count)
                    SelectedTabChanged?.Invoke(this, new TabStripTabChangedEventArgs(old, SelectedTab, eEventSource.Code));
            }
        }

        public void BeginInit() { initialising = true; }
        public void EndInit() { initialising = false; LayoutTabs(); }

        internal void LayoutTabs()
        {
            strip.Controls.Clear();
            for (int i = 0; i < Tabs.Count; i++)
            {
                var tab = Tabs[i];
                if (!tab.Visible) continue;
                int index = i;
                var b = new Button { Text = tab.Text, AutoSize = true, FlatStyle = FlatStyle.Flat };
                b.Click += (s, e) => SelectedTabIndex = index;
                strip.Controls.Add(b);
            }
            ShowSelected();
        }

        void ShowSelected()
        {
            for (int i = 0; i < Tabs.Count; i++)
            {
                var c = Tabs[i].AttachedControl;
                if (c == null) continue;
                c.Visible = i == selected;
                if (i == selected) c.BringToFront();
            }
            for (int i = 0; i < strip.Controls.Count; i++)
                strip.Controls[i].Font = new Font(Font, strip.Controls[i].Text == SelectedTab?.Text ? FontStyle.Bold : FontStyle.Regular);
        }
    }

    /// <summary>A colour chooser button: a click opens the colour dialog, and the chosen colour is SelectedColor.</summary>
    public class ColorPickerButton : Button
    {
        Color selectedColor = Color.Empty;
        public event EventHandler SelectedColorChanged;
        public bool AutoExpandOnClick { get; set; }
        public eButtonColor ColorTable { get; set; }
        public Rectangle SelectedColorImageRectangle { get; set; }

        public Color SelectedColor
        {
            get { return selectedColor; }
            set { if (value == selectedColor) return; selectedColor = value; SelectedColorChanged?.Invoke(this, EventArgs.Empty); }
        }

        /// <summary>
        /// A click opens the standard WinForms colour dialog instead of DotNetBar's drop-down
        /// colour palette. AutoExpandOnClick is ignored, and SelectedColorImageRectangle is stored
        /// but the chosen colour is never drawn on the button.
        /// </summary>
        protected override void OnClick(EventArgs e)
        {
            base.OnClick(e);
            using (var d = new ColorDialog { Color = selectedColor })
                if (d.ShowDialog(FindForm()) == DialogResult.OK) SelectedColor = d.Color;
        }
    }

    /// <summary>A label with DotNetBar's style setting.</summary>
    public class LabelX : Label
    {
        public eDotNetBarStyle Style { get; set; }
    }

    /// <summary>Rich tooltips: the plain tooltip's settings the designers give.</summary>
    public class SuperTooltip : Component
    {
        /// <summary>
        /// This class only holds settings and never shows a tooltip, unlike DotNetBar's
        /// SuperTooltip.
        /// </summary>
        public Font DefaultFont { get; set; }
        public Size MinimumTooltipSize { get; set; }
        public SuperTooltip() { }
        public SuperTooltip(IContainer container) { container?.Add(this); }
    }

    /// <summary>Balloon tips: the settings the designers give.</summary>
    public class BalloonTip : Component
    {
        /// <summary>
        /// This class only holds settings and never shows a balloon, unlike DotNetBar's BalloonTip.
        /// </summary>
        public Icon CaptionIcon { get; set; }
        public BalloonTip() { }
        public BalloonTip(IContainer container) { container?.Add(this); }
    }
}

namespace DevComponents.DotNetBar.Controls
{
    /// <summary>A group box with DotNetBar's style settings.</summary>
    public class GroupPanel : GroupBox
    {
        /// <summary>
        /// Style, CanvasColor and ColorSchemeStyle are only stored, so the box draws as a plain
        /// GroupBox. DotNetBar paints the panel from Style: corners, gradient and borders.
        /// </summary>
        public ElementStyle Style { get; } = new ElementStyle();
        public Color CanvasColor { get; set; }
        public eDotNetBarStyle ColorSchemeStyle { get; set; }
    }

    public class DataGridViewX : DataGridView { }

    /// <summary>A text box with DotNetBar's border setting.</summary>
    public class TextBoxX : TextBox
    {
        /// <summary>
        /// Border is stored but never drawn, so the box keeps the plain TextBox border.
        /// </summary>
        public ElementStyle Border { get; } = new ElementStyle();
    }

    public enum eClockStyles { Style1, Style2, Custom }
    public enum eHandStyles { Style1, Style2, Style3, Style4 }
    public enum eBrushTypes { Solid, Linear, Centered, Radial }
    public enum eClockIndicatorStyles { None, Ticks, Numbers }

    public class ColorData
    {
        public Color BorderColor { get; set; }
        public float BorderWidth { get; set; }
        public float BrushAngle { get; set; }
        public float BrushSBSScale { get; set; }
        public eBrushTypes BrushType { get; set; }
        public Color Color1 { get; set; }
        public Color Color2 { get; set; }
    }

    public class ClockHandStyleData
    {
        public bool DrawOverCap { get; set; }
        public ColorData HandColor { get; set; } = new ColorData { Color1 = Color.Black };
        public eHandStyles HandStyle { get; set; }
        public float Length { get; set; } = 0.7f;
        public float Width { get; set; } = 0.05f;
    }

    public class ClockStyleData
    {
        public ColorData BezelColor { get; set; } = new ColorData();
        public ColorData CapColor { get; set; } = new ColorData();
        public float CapSize { get; set; } = 0.1f;
        public ColorData FaceColor { get; set; } = new ColorData { Color1 = Color.White };
        public float GlassAngle { get; set; }
        public ClockHandStyleData HourHandStyle { get; set; } = new ClockHandStyleData { Length = 0.45f, Width = 0.1f };
        public ClockHandStyleData MinuteHandStyle { get; set; } = new ClockHandStyleData { Length = 0.75f, Width = 0.07f };
        public ClockHandStyleData SecondHandStyle { get; set; } = new ClockHandStyleData { Length = 0.9f, Width = 0.01f };
        public ColorData LargeTickColor { get; set; } = new ColorData();
        public float LargeTickWidth { get; set; }
        public ColorData SmallTickColor { get; set; } = new ColorData();
        public float SmallTickLength { get; set; }
        public float SmallTickWidth { get; set; }
        public Color NumberColor { get; set; }
        public Font NumberFont { get; set; }
        public eClockStyles Style { get; set; }
    }

    /// <summary>
    /// An analog clock showing Value; in AutomaticMode it follows this machine's clock every second. TimeZone is only
    /// kept: the local time is shown (no time-zone look-up is made).
    /// </summary>
    public class AnalogClockControl : Control
    {
        readonly Timer tick = new Timer { Interval = 1000 };
        DateTime value = DateTime.Now;
        bool automatic;

        public AnalogClockControl()
        {
            SetStyle(ControlStyles.SupportsTransparentBackColor | ControlStyles.OptimizedDoubleBuffer | ControlStyles.AllPaintingInWmPaint | ControlStyles.UserPaint, true);
            tick.Tick += (s, e) => Value = DateTime.Now;
        }

        public eClockStyles ClockStyle { get; set; }
        public ClockStyleData ClockStyleData { get; set; } = new ClockStyleData();
        public eClockIndicatorStyles IndicatorStyle { get; set; }
        public string TimeZone { get; set; } = "";

        public bool AutomaticMode
        {
            get { return automatic; }
            set { automatic = value; tick.Enabled = value; if (value) Value = DateTime.Now; }
        }

        public DateTime Value
        {
            get { return value; }
            set { this.value = automatic ? DateTime.Now : value; Invalidate(); }
        }

        /// <summary>
        /// ClockStyle, IndicatorStyle and the bezel, cap, tick and number settings of
        /// ClockStyleData are not used. The face always gets twelve black ticks and no numbers.
        /// Only FaceColor.Color1 and each hand's Color1, Length and Width change the drawing,
        /// unlike DotNetBar's styled clock.
        /// </summary>
        protected override void OnPaint(PaintEventArgs e)
        {
            var g = e.Graphics;
            g.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias;
            float r = Math.Min(Width, Height) / 2f - 2, cx = Width / 2f, cy = Height / 2f;
            using (var face = new SolidBrush(ClockStyleData.FaceColor.Color1.IsEmpty ? Color.White : ClockStyleData.FaceColor.Color1))
                g.FillEllipse(face, cx - r, cy - r, 2 * r, 2 * r);
            g.DrawEllipse(Pens.Black, cx - r, cy - r, 2 * r, 2 * r);
            for (int i = 0; i < 12; i++)
            {
                double a = i * Math.PI / 6;
                g.DrawLine(Pens.Black, cx + (float)Math.Sin(a) * r * 0.85f, cy - (float)Math.Cos(a) * r * 0.85f, cx + (float)Math.Sin(a) * r, cy - (float)Math.Cos(a) * r);
            }
            Hand(g, cx, cy, r, (value.Hour % 12 + value.Minute / 60.0) / 12, ClockStyleData.HourHandStyle);
            Hand(g, cx, cy, r, (value.Minute + value.Second / 60.0) / 60, ClockStyleData.MinuteHandStyle);
            Hand(g, cx, cy, r, value.Second / 60.0, ClockStyleData.SecondHandStyle);
        }

        static void Hand(Graphics g, float cx, float cy, float r, double turn, ClockHandStyleData style)
        {
            double a = turn * 2 * Math.PI;
            var c = style.HandColor.Color1.IsEmpty ? Color.Black : style.HandColor.Color1;
            using (var p = new Pen(c, Math.Max(1f, style.Width * r * 0.3f)))
                g.DrawLine(p, cx, cy, cx + (float)Math.Sin(a) * r * style.Length, cy - (float)Math.Cos(a) * r * style.Length);
        }

        protected override void Dispose(bool disposing)
        {
            if (disposing) tick.Dispose();
            base.Dispose(disposing);
        }
    }
}
