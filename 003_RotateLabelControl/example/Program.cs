using System;
using System.Drawing;
using System.Windows.Forms;
using Rotate_Label_Control;

// Example: a form with labels turned by 0, 270 (as the parameters form uses it) and 45 degrees,
// and one in quadrant mode (100 degrees, drawn at 90).
static class Program
{
    static Rotating_Label Add(Form form, string text, int angle, bool quadrant, int x, int width, int height)
    {
        var label = new Rotating_Label { Text = text, BorderStyle = BorderStyle.FixedSingle, Location = new Point(x, 20), Size = new Size(width, height) };
        label.Font = new Font(FontFamily.GenericSansSerif, 10f, FontStyle.Bold);
        label.rotationAngle = angle;
        label.quadrantMode = quadrant;
        form.Controls.Add(label);
        return label;
    }

    [STAThread]
    static void Main()
    {
        var form = new Form { Text = "Rotating_Label example", ClientSize = new Size(520, 220) };
        Add(form, "0 degrees", 0, false, 20, 120, 30);
        Add(form, "Period 1", 270, false, 160, 30, 120);
        Add(form, "45 degrees", 45, false, 210, 140, 140);
        Add(form, "Quadrant 100", 100, true, 380, 40, 160);
        Application.Run(form);
    }
}
