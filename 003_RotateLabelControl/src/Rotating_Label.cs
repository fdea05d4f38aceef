using System;
using System.Drawing;
using System.Windows.Forms;

namespace Rotate_Label_Control
{
    public partial class Rotating_Label : Label
    {
        private int _rotationAngle;
        private bool _quadrantMode;

        public Rotating_Label()
        {
        }

        public int rotationAngle
        {
            get { return _rotationAngle; }
            set
            {
                _rotationAngle = value;
                // Refresh invalidates and repaints at once, so the label redraws with the new
                // angle immediately.
                this.Refresh();
            }
        }

        public bool quadrantMode
        {
            get { return _quadrantMode; }
            set
            {
                _quadrantMode = value;
                this.Refresh();
            }
        }

        // Draws Text turned by rotationAngle degrees about the centre, over the background that
        // OnPaintBackground has drawn and the border; quadrantMode takes the angle to the
        // nearest multiple of 90.
        protected override void OnPaint(PaintEventArgs e)
        {
            Graphics g = e.Graphics;
            if (BorderStyle == BorderStyle.FixedSingle)
                ControlPaint.DrawBorder(g, ClientRectangle, Color.Black, ButtonBorderStyle.Solid);
            else if (BorderStyle == BorderStyle.Fixed3D)
                ControlPaint.DrawBorder3D(g, ClientRectangle, Border3DStyle.Sunken);
            float angle = _quadrantMode ? (float)(((Math.Round(_rotationAngle / 90.0) * 90) % 360 + 360) % 360) : _rotationAngle;
            SizeF size = g.MeasureString(Text, Font);
            g.TranslateTransform(ClientSize.Width / 2f, ClientSize.Height / 2f);
            g.RotateTransform(angle);
            using (Brush brush = new SolidBrush(ForeColor))
                g.DrawString(Text, Font, brush, -size.Width / 2, -size.Height / 2);
            g.ResetTransform();
        }

    }  // end of class
}  // end of namespace
