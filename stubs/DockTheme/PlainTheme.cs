// Stand-in for a DockPanelSuite 3.x theme package, none of which is served. It draws plain text tabs and
// captions in the colours of the DockPanelSkin that the designer code builds: no images, gradients or Win32 calls.
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Windows.Forms;
using WeifenLuo.WinFormsUI.Docking;

namespace DockTheme
{
    public class PlainTheme : ThemeBase
    {
        public PlainTheme(DockPanelSkin skin)
        {
            Skin = skin;
            var factory = new Factory();
            Extender.DockPaneStripFactory = factory;
            Extender.DockPaneCaptionFactory = factory;
            Extender.AutoHideStripFactory = factory;
            Extender.DockWindowFactory = factory;
            Extender.DockPaneSplitterControlFactory = factory;
            Extender.WindowSplitterControlFactory = factory;
            Extender.AutoHideWindowFactory = factory;
            Extender.PaneIndicatorFactory = factory;
            Extender.PanelIndicatorFactory = factory;
            Extender.DockOutlineFactory = factory;
            Extender.DockIndicatorFactory = factory;
        }

        /// <summary>The drag-and-drop parts give nothing: end users can't drag panes here.</summary>
        private class Factory : DockPanelExtender.IDockPaneStripFactory, DockPanelExtender.IDockPaneCaptionFactory,
            DockPanelExtender.IAutoHideStripFactory, DockPanelExtender.IDockWindowFactory,
            DockPanelExtender.IDockPaneSplitterControlFactory, DockPanelExtender.IWindowSplitterControlFactory,
            DockPanelExtender.IAutoHideWindowFactory, DockPanelExtender.IPaneIndicatorFactory,
            DockPanelExtender.IPanelIndicatorFactory, DockPanelExtender.IDockOutlineFactory,
            DockPanelExtender.IDockIndicatorFactory
        {
            public DockPaneStripBase CreateDockPaneStrip(DockPane pane) { return new Strip(pane); }
            public DockPaneCaptionBase CreateDockPaneCaption(DockPane pane) { return new Caption(pane); }
            public AutoHideStripBase CreateAutoHideStrip(DockPanel panel) { return new HiddenAutoHideStrip(panel); }
            public DockWindow CreateDockWindow(DockPanel panel, DockState state) { return new Window(panel, state); }
            public DockPane.SplitterControlBase CreateSplitterControl(DockPane pane) { return new DockPane.SplitterControlBase(pane); }
            public SplitterBase CreateSplitterControl(ISplitterHost host) { return new SplitterBase(); }
            public DockPanel.AutoHideWindowControl CreateAutoHideWindow(DockPanel panel) { return new DockPanel.AutoHideWindowControl(panel); }
            public DockPanel.IPaneIndicator CreatePaneIndicator(ThemeBase theme) { return null; }
            public DockPanel.IPanelIndicator CreatePanelIndicator(DockStyle style, ThemeBase theme) { return null; }
            public DockOutlineBase CreateDockOutline() { return null; }
            public DockPanel.DockDragHandler.DockIndicator CreateDockIndicator(DockPanel.DockDragHandler handler) { return null; }
        }

        private class Window : DockWindow
        {
            public Window(DockPanel panel, DockState state) : base(panel, state) { }
        }

        /// <summary>Mono would let the strip cover the side panes, so it is never shown.</summary>
        private class HiddenAutoHideStrip : AutoHideStripBase
        {
            public HiddenAutoHideStrip(DockPanel panel) : base(panel) { Visible = false; }
            /// <summary>
            /// DockPanelSuite's own auto-hide strips show a tab for each auto-hidden content. This
            /// one stays hidden even when the panel asks to show it, and with zero height and no
            /// hit, auto-hidden content has no tab to bring it back.
            /// </summary>
            protected override void SetVisibleCore(bool value) { base.SetVisibleCore(false); }
            protected override int MeasureHeight() { return 0; }
            protected override IDockContent HitTest(Point point) { return null; }
            protected override Rectangle GetTabBounds(Tab tab) { return Rectangle.Empty; }
        }

        /// <summary>The text of each content side by side; a click selects one, the "x" closes the active one.</summary>
        private class Strip : DockPaneStripBase
        {
            public Strip(DockPane pane) : base(pane) { }

            private TabGradient Colours(bool active)
            {
                DockPaneStripSkin skin = DockPane.DockPanel.Theme.Skin.DockPaneStripSkin;
                if (Appearance == DockPane.AppearanceStyle.Document)
                    return active ? skin.DocumentGradient.ActiveTabGradient : skin.DocumentGradient.InactiveTabGradient;
                return active ? skin.ToolWindowGradient.ActiveTabGradient : skin.ToolWindowGradient.InactiveTabGradient;
            }

            private Rectangle CloseBounds { get { return new Rectangle(Width - Height, 0, Height, Height); } }

            protected override int MeasureHeight() { return Font.Height + 8; }
            protected override void OnRefreshChanges() { Invalidate(); }
            /// <summary>
            /// Empty here, whereas DockPanelSuite's own strips scroll an off-screen tab into view;
            /// here, tabs wider than the strip stay cut off.
            /// </summary>
            protected override void EnsureTabVisible(IDockContent content) { }

            protected override Rectangle GetTabBounds(Tab tab)
            {
                int left = 0;
                for (int i = 0; i < Tabs.Count; i++)
                {
                    int width = TextRenderer.MeasureText(Tabs[i].Content.DockHandler.TabText, Font).Width + 12;
                    if (Tabs[i] == tab) return new Rectangle(left, 0, width, Height);
                    left += width;
                }
                return Rectangle.Empty;
            }

            protected override int HitTest(Point point)
            {
                for (int i = 0; i < Tabs.Count; i++)
                    if (GetTabBounds(Tabs[i]).Contains(point)) return i;
                return -1;
            }

            public override GraphicsPath GetOutline(int index)
            {
                var path = new GraphicsPath();
                path.AddRectangle(GetTabBounds(Tabs[index]));
                return path;
            }

            protected override void OnPaint(PaintEventArgs e)
            {
                e.Graphics.Clear(Colours(false).StartColor);
                for (int i = 0; i < Tabs.Count; i++)
                {
                    TabGradient colours = Colours(Tabs[i].Content == DockPane.ActiveContent);
                    Rectangle bounds = GetTabBounds(Tabs[i]);
                    using (var back = new SolidBrush(colours.StartColor)) e.Graphics.FillRectangle(back, bounds);
                    e.Graphics.DrawRectangle(SystemPens.ControlDark, bounds.X, bounds.Y, bounds.Width - 1, bounds.Height - 1);
                    TextRenderer.DrawText(e.Graphics, Tabs[i].Content.DockHandler.TabText, Font, bounds, colours.TextColor);
                }
                TextRenderer.DrawText(e.Graphics, "x", Font, CloseBounds, SystemColors.ControlText);
            }

            protected override void OnMouseDown(MouseEventArgs e)
            {
                int index = HitTest(e.Location);
                if (index >= 0) DockPane.ActiveContent = Tabs[index].Content;
                else if (CloseBounds.Contains(e.Location) && DockPane.ActiveContent != null) DockPane.CloseActiveContent();
            }
        }

        /// <summary>The pane's caption text and an "x" that closes it; a double-click does nothing.</summary>
        private class Caption : DockPaneCaptionBase
        {
            public Caption(DockPane pane) : base(pane) { }

            private Rectangle CloseBounds { get { return new Rectangle(Width - Height, 0, Height, Height); } }

            protected override int MeasureHeight() { return Font.Height + 6; }
            protected override void OnRefreshChanges() { Invalidate(); }

            protected override void OnPaint(PaintEventArgs e)
            {
                DockPaneStripToolWindowGradient skin = DockPane.DockPanel.Theme.Skin.DockPaneStripSkin.ToolWindowGradient;
                TabGradient colours = DockPane.IsActivated ? skin.ActiveCaptionGradient : skin.InactiveCaptionGradient;
                e.Graphics.Clear(colours.StartColor);
                TextRenderer.DrawText(e.Graphics, DockPane.CaptionText, Font, ClientRectangle, colours.TextColor, TextFormatFlags.VerticalCenter);
                TextRenderer.DrawText(e.Graphics, "x", Font, CloseBounds, colours.TextColor);
            }

            protected override void OnMouseDown(MouseEventArgs e)
            {
                DockPane.Activate();
                if (CloseBounds.Contains(e.Location) && DockPane.ActiveContent != null) DockPane.CloseActiveContent();
            }

            protected override void OnMouseDoubleClick(MouseEventArgs e) { }

            /// <summary>
            /// In DockPanelSuite, double-clicking a pane caption toggles the pane between docked
            /// and floating; dropping the message here keeps the pane where it is.
            /// </summary>
            protected override void WndProc(ref Message m)
            {
                const int WM_LBUTTONDBLCLK = 0x0203;
                if (m.Msg != WM_LBUTTONDBLCLK) base.WndProc(ref m);
            }
        }
    }
}
