// Stand-in for Softgroup NetCalculator, a licensed third-party calculator control that no registry
// serves. This project holds no valid licence key and the stand-in accepts none: the control shows
// that it has no valid licence instead of a calculator, and offers only its close button.
// Only the members this project uses.
using System;
using System.Drawing;
using System.Windows.Forms;

namespace Softgroup.NetCalculator
{
    /// <summary>The licence the program hands to the control; held only, no key is accepted.</summary>
    public static class License
    {
        public static string LicenseName { get; set; }
        public static string LicenseUser { get; set; }
        public static string LicenseKey { get; set; }
    }

    public class NetCalculator : Control
    {
        private const string NoLicence = "NetCalculator: no valid licence.";
        private readonly Button _close = new Button { Text = "X", Size = new Size(24, 22) };
        private BorderStyle _borderStyle;

        public NetCalculator()
        {
            SetStyle(ControlStyles.ResizeRedraw, true);
            _close.Click += (s, e) => CloseClick?.Invoke(this, EventArgs.Empty);
            Controls.Add(_close);
        }

        /// <summary>Raised by the close button.</summary>
        public event EventHandler CloseClick;

        public Color ButtonsBackColor { get; set; }
        public Color CancelsForeColor { get; set; }
        public Color OperatorsForeColor { get; set; }
        public Color ResultBackColor { get; set; }
        public Color ResultForeColor { get; set; }

        public BorderStyle BorderStyle
        {
            get => _borderStyle;
            set { _borderStyle = value; Invalidate(); }
        }

        protected override void OnLayout(LayoutEventArgs levent)
        {
            base.OnLayout(levent);
            _close.Location = new Point(ClientSize.Width - _close.Width - 4, 4);
        }

        protected override void OnPaint(PaintEventArgs e)
        {
            base.OnPaint(e);
            if (_borderStyle != BorderStyle.None)
                ControlPaint.DrawBorder(e.Graphics, ClientRectangle, ForeColor, ButtonBorderStyle.Solid);
            TextRenderer.DrawText(e.Graphics, NoLicence, Font, ClientRectangle, ForeColor,
                TextFormatFlags.HorizontalCenter | TextFormatFlags.VerticalCenter | TextFormatFlags.WordBreak);
        }
    }
}
