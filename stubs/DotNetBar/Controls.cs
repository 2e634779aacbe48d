// Stand-in for DevComponents DotNetBar, a third-party Windows Forms UI library that no registry
// serves: its controls, each the Windows Forms control it extends plus the members this project's
// designers set. Style values are held only.
using System;
using System.Drawing;
using System.Windows.Forms;

namespace DevComponents.DotNetBar
{
    /// <summary>A button; with SubItems (and ShowSubItems) its arrow part opens them as a drop-down.</summary>
    public class ButtonX : Button
    {
        private const int ArrowWidth = 14;
        private eImagePosition _imagePosition;
        private eButtonTextAlignment _textAlignment;
        private string _tooltip;
        private ToolTip _toolTipWindow;
        private bool _arrowPressed;

        public eButtonColor ColorTable { get; set; }
        public eDotNetBarStyle Style { get; set; }
        public bool ShowSubItems { get; set; } = true;
        public SubItemsCollection SubItems { get; } = new SubItemsCollection();

        public eImagePosition ImagePosition
        {
            get => _imagePosition;
            set { _imagePosition = value; TextImageRelation = ItemButtons.Relation(value); }
        }

        public eButtonTextAlignment TextAlignment
        {
            get => _textAlignment;
            set { _textAlignment = value; TextAlign = ContentAlignment.MiddleLeft; }
        }

        public string Tooltip
        {
            get => _tooltip;
            set
            {
                _tooltip = value;
                if (_toolTipWindow == null)
                    _toolTipWindow = new ToolTip();
                _toolTipWindow.SetToolTip(this, value);
            }
        }

        /// <summary>Raises Click, as a user's click on an enabled button does.</summary>
        public new void PerformClick()
        {
            if (Enabled)
                OnClick(EventArgs.Empty);
        }

        private bool HasDropDown => ShowSubItems && SubItems.Count > 0;

        private Rectangle ArrowBounds => RightToLeft == RightToLeft.Yes
            ? new Rectangle(0, 0, ArrowWidth, Height)
            : new Rectangle(Width - ArrowWidth, 0, ArrowWidth, Height);

        protected override void OnMouseUp(MouseEventArgs mevent)
        {
            _arrowPressed = HasDropDown && ArrowBounds.Contains(mevent.Location);
            base.OnMouseUp(mevent);
        }

        protected override void OnClick(EventArgs e)
        {
            if (_arrowPressed)
            {
                _arrowPressed = false;
                ItemButtons.ShowDropDown(this, SubItems);
                return;
            }
            base.OnClick(e);
        }

        protected override void OnPaint(PaintEventArgs pevent)
        {
            base.OnPaint(pevent);
            if (!HasDropDown)
                return;
            Rectangle r = ArrowBounds;
            int x = r.X + r.Width / 2, y = r.Y + r.Height / 2;
            pevent.Graphics.FillPolygon(Brushes.Black, new[] { new Point(x - 4, y - 2), new Point(x + 4, y - 2), new Point(x, y + 3) });
        }
    }

    /// <summary>A label; like Label, it accepts a transparent BackColor.</summary>
    public class LabelX : Label
    {
        private StringAlignment _textAlignment;

        public ElementStyle BackgroundStyle { get; } = new ElementStyle();

        public StringAlignment TextAlignment
        {
            get => _textAlignment;
            set
            {
                _textAlignment = value;
                TextAlign = value == StringAlignment.Near ? ContentAlignment.MiddleLeft
                    : value == StringAlignment.Far ? ContentAlignment.MiddleRight : ContentAlignment.MiddleCenter;
            }
        }

        /// <summary>
        /// Under RightToLeft the alignment is mirrored, as a label does on Windows: the text starts at
        /// the right edge. Mono's Label keeps it at the left edge, so a label that its panel pushes past
        /// the left border showed nothing of its text.
        /// </summary>
        protected override void OnPaint(PaintEventArgs e)
        {
            if (RightToLeft != RightToLeft.Yes)
            {
                base.OnPaint(e);
                return;
            }
            int align = (int)RtlTranslateContent(TextAlign);
            TextFormatFlags flags = TextFormatFlags.RightToLeft | TextFormatFlags.WordBreak
                | ((align & 0x111) != 0 ? TextFormatFlags.Left : (align & 0x444) != 0 ? TextFormatFlags.Right : TextFormatFlags.HorizontalCenter)
                | (align < 0x10 ? TextFormatFlags.Top : align < 0x100 ? TextFormatFlags.VerticalCenter : TextFormatFlags.Bottom);
            if (Enabled)
                TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, flags);
            else
                ControlPaint.DrawStringDisabled(e.Graphics, Text, Font, BackColor, ClientRectangle, flags);
        }
    }

    /// <summary>A panel.</summary>
    public class PanelEx : Panel
    {
        public Color CanvasColor { get; set; }
        public eDotNetBarStyle ColorSchemeStyle { get; set; }
        public ItemStyle Style { get; } = new ItemStyle();
    }
}

namespace DevComponents.DotNetBar.Controls
{
    /// <summary>A container with its Text as title; like GroupBox, it accepts a transparent BackColor.</summary>
    public class GroupPanel : GroupBox
    {
        public Color CanvasColor { get; set; }
        public eDotNetBarStyle ColorSchemeStyle { get; set; }
        public bool DrawTitleBox { get; set; } = true;
        public Image TitleImage { get; set; }
        public ElementStyle Style { get; } = new ElementStyle();
        public ElementStyle StyleMouseDown { get; } = new ElementStyle();
        public ElementStyle StyleMouseOver { get; } = new ElementStyle();
    }

    public class TextBoxX : TextBox
    {
        public ElementStyle Border { get; } = new ElementStyle();
    }

    /// <summary>A combo box; in DrawMode.OwnerDrawFixed it draws its items' text itself.</summary>
    public class ComboBoxEx : ComboBox
    {
        public eDotNetBarStyle Style { get; set; }

        protected override void OnDrawItem(DrawItemEventArgs e)
        {
            e.DrawBackground();
            if (e.Index >= 0)
                TextRenderer.DrawText(e.Graphics, GetItemText(Items[e.Index]), e.Font, e.Bounds, e.ForeColor,
                    TextFormatFlags.VerticalCenter | (RightToLeft == RightToLeft.Yes ? TextFormatFlags.Right | TextFormatFlags.RightToLeft : TextFormatFlags.Left));
            e.DrawFocusRectangle();
            base.OnDrawItem(e);
        }
    }

    /// <summary>A check box whose CheckValue is "Y" when checked and "N" when not.</summary>
    public class CheckBoxX : CheckBox
    {
        public ElementStyle BackgroundStyle { get; } = new ElementStyle();
        public eDotNetBarStyle Style { get; set; }

        public object CheckValue
        {
            get => Checked ? "Y" : "N";
            set => Checked = "Y".Equals(value);
        }
    }

    public class DataGridViewX : DataGridView
    {
    }
}
