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
    public enum eDotNetBarStyle { OfficeXP, Office2003, VS2005, Office2007, StyleManagerControlled }
    public enum eButtonColor { Flat, Orange, OrangeWithBackground, Blue, BlueWithBackground, BlueOrb, Magenta, MagentaWithBackground, Office2007WithBackground }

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
    }

    /// <summary>A panel that draws its Text where its style aligns it.</summary>
    public class PanelEx : Panel
    {
        public ItemStyle Style { get; } = new ItemStyle();
        public Color CanvasColor { get; set; }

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

        protected override void OnClick(EventArgs e)
        {
            base.OnClick(e);
            using (var d = new ColorDialog { Color = selectedColor })
                if (d.ShowDialog(FindForm()) == DialogResult.OK) SelectedColor = d.Color;
        }
    }

    /// <summary>Rich tooltips: the plain tooltip's settings the designers give.</summary>
    public class SuperTooltip : Component
    {
        public Font DefaultFont { get; set; }
        public Size MinimumTooltipSize { get; set; }
        public SuperTooltip() { }
        public SuperTooltip(IContainer container) { container?.Add(this); }
    }

    /// <summary>Balloon tips: the settings the designers give.</summary>
    public class BalloonTip : Component
    {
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
        public ElementStyle Style { get; } = new ElementStyle();
        public Color CanvasColor { get; set; }
        public eDotNetBarStyle ColorSchemeStyle { get; set; }
    }

    public class DataGridViewX : DataGridView { }
}
