// Stand-in for DevComponents DotNetBar, a third-party Windows Forms UI library that no registry
// serves: RibbonBar and SideBar, which show their ButtonItems as plain clickable buttons, each
// raising its item's Click. Style values are held only.
using System;
using System.Drawing;
using System.Windows.Forms;

namespace DevComponents.DotNetBar
{
    /// <summary>Turns items into Windows Forms buttons and drop-down menus.</summary>
    internal static class ItemButtons
    {
        internal static TextImageRelation Relation(eImagePosition position) =>
            position == eImagePosition.Top ? TextImageRelation.ImageAboveText : TextImageRelation.TextBeforeImage;

        /// <summary>A button for the item, raising the item's Click.</summary>
        internal static Button Create(BaseItem item, Size size)
        {
            var button = item as ButtonItem;
            var result = new Button { Text = item.Text, Size = size, Image = button?.Image };
            if (button != null)
                result.TextImageRelation = Relation(button.ImagePosition);
            result.Click += (s, e) => item.RaiseClick();
            return result;
        }

        internal static Size Measure(BaseItem item, Font font)
        {
            Size text = TextRenderer.MeasureText(item.Text, font);
            Image image = (item as ButtonItem)?.Image;
            return image == null ? new Size(text.Width + 16, text.Height + 12)
                : new Size(Math.Max(text.Width, image.Width) + 16, text.Height + image.Height + 16);
        }

        internal static void ShowDropDown(Control owner, SubItemsCollection items)
        {
            var menu = new ContextMenuStrip { RightToLeft = owner.RightToLeft };
            foreach (BaseItem item in items)
                menu.Items.Add(item.Text, (item as ButtonItem)?.Image, (s, e) => item.RaiseClick());
            menu.Show(owner, new Point(0, owner.Height));
        }
    }

    /// <summary>A group of buttons with its Text as title below them.</summary>
    public class RibbonBar : Control
    {
        private readonly FlowLayoutPanel _buttons = new FlowLayoutPanel { Dock = DockStyle.Fill, WrapContents = false };
        private readonly Label _title = new Label { Dock = DockStyle.Bottom, Height = 18, TextAlign = ContentAlignment.MiddleCenter };

        public RibbonBar()
        {
            Controls.Add(_buttons);
            Controls.Add(_title);
        }

        public SubItemsCollection Items { get; } = new SubItemsCollection();
        /// <summary>
        /// AutoOverflowEnabled is only held in this stub. In DotNetBar, it folds a bar whose items
        /// do not fit into a single overflow button. Here nothing folds, and ShowItems instead
        /// narrows each button to an equal share of the bar's width.
        /// </summary>
        public bool AutoOverflowEnabled { get; set; }
        public bool ContainerControlProcessDialogKey { get; set; }
        public eDotNetBarStyle Style { get; set; }
        public ElementStyle BackgroundStyle { get; } = new ElementStyle();
        public ElementStyle BackgroundMouseOverStyle { get; } = new ElementStyle();
        public ElementStyle TitleStyle { get; } = new ElementStyle();
        public ElementStyle TitleStyleMouseOver { get; } = new ElementStyle();

        protected override void OnTextChanged(EventArgs e)
        {
            _title.Text = Text;
            base.OnTextChanged(e);
        }

        protected override void OnCreateControl()
        {
            base.OnCreateControl();
            ShowItems();
        }

        private void ShowItems()
        {
            _buttons.Controls.Clear();
            int height = Math.Max(24, _buttons.ClientSize.Height - 8);
            // The buttons stay within the bar, so that they do not slide under the next bar: each
            // gets at most an equal share of its width, and a longer text wraps.
            int share = _buttons.ClientSize.Width / Math.Max(1, Items.Count) - 6;
            foreach (BaseItem item in Items)
                _buttons.Controls.Add(ItemButtons.Create(item, new Size(Math.Min(ItemButtons.Measure(item, Font).Width, share), height)));
        }
    }

    /// <summary>A column of titled panels; a click on a title expands that panel and shows its buttons.</summary>
    public class SideBar : Control
    {
        private const int TitleHeight = 26;
        private SideBarPanelItem _expandedPanel;
        private readonly FlowLayoutPanel _content = new FlowLayoutPanel { FlowDirection = FlowDirection.TopDown, WrapContents = false, AutoScroll = true };

        public SubItemsCollection Panels { get; } = new SubItemsCollection();
        public eBorderType BorderStyle { get; set; }
        public eDotNetBarStyle Style { get; set; }

        public SideBarPanelItem ExpandedPanel
        {
            get => _expandedPanel;
            set { _expandedPanel = value; if (IsHandleCreated) ShowPanels(); }
        }

        protected override void OnCreateControl()
        {
            base.OnCreateControl();
            ShowPanels();
        }

        private void ShowPanels()
        {
            SuspendLayout();
            Controls.Clear();
            _content.Controls.Clear();
            foreach (BaseItem panel in Panels)
            {
                var title = new Button { Text = panel.Text, Height = TitleHeight };
                if ((panel as SideBarPanelItem)?.FontBold == true)
                    title.Font = new Font(Font, FontStyle.Bold);
                title.Click += (s, e) => ExpandedPanel = panel as SideBarPanelItem;
                Controls.Add(title);
                if (panel == _expandedPanel)
                {
                    Controls.Add(_content);
                    foreach (BaseItem item in _expandedPanel.SubItems)
                        _content.Controls.Add(ItemButtons.Create(item, new Size(ClientSize.Width - 24, ItemButtons.Measure(item, Font).Height)));
                }
            }
            ResumeLayout();
        }

        protected override void OnLayout(LayoutEventArgs levent)
        {
            base.OnLayout(levent);
            int y = 0;
            int contentHeight = ClientSize.Height - TitleHeight * Panels.Count;
            foreach (Control control in Controls)
            {
                int height = control == _content ? Math.Max(0, contentHeight) : TitleHeight;
                control.SetBounds(0, y, ClientSize.Width, height);
                y += height;
            }
        }
    }
}
