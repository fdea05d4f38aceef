using System.Windows.Forms;

namespace Rotate_Label_Control
{
    public partial class Rotating_Label : Label
    {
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

    }  // end of class
}  // end of namespace
