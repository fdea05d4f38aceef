/*
 * Each test renders a fresh Rotating_Label into a 200 by 200 bitmap and checks its pixels. The box
 * around the dark pixels shows the text's direction, and a pixel-by-pixel comparison shows which
 * angle was drawn.
 */
using System.Drawing;
using System.Windows.Forms;
using Rotate_Label_Control;
using Xunit;

public class RotatingLabelTests
{
    static Bitmap Draw(int angle, bool quadrant)
    {
        var label = new Rotating_Label { Text = "A long label text", Size = new Size(200, 200), BackColor = Color.White, ForeColor = Color.Black };
        label.rotationAngle = angle;
        label.quadrantMode = quadrant;
        var bitmap = new Bitmap(200, 200);
        label.DrawToBitmap(bitmap, new Rectangle(0, 0, 200, 200));
        return bitmap;
    }

    // Width and height of the box around the dark (inked) pixels.
    static Size Inked(Bitmap b)
    {
        // The bounds start past the opposite edges so the first dark pixel sets all four; with no
        // dark pixel the size comes out as -200 by -200.
        int left = b.Width, right = -1, top = b.Height, bottom = -1;
        for (int x = 0; x < b.Width; x++)
            for (int y = 0; y < b.Height; y++)
                if (b.GetPixel(x, y).GetBrightness() < 0.5f)
                {
                    left = System.Math.Min(left, x); right = System.Math.Max(right, x);
                    top = System.Math.Min(top, y); bottom = System.Math.Max(bottom, y);
                }
        return new Size(right - left + 1, bottom - top + 1);
    }

    [Fact]
    public void TextIsTurnedByTheAngle()
    {
        Size flat = Inked(Draw(0, false)), turned = Inked(Draw(270, false));
        // A ratio above 3 to 1 marks the direction, so a 150 by 20 box passes and a 20 by 150 box
        // fails.
        Assert.True(flat.Width > flat.Height * 3, flat.ToString());
        Assert.True(turned.Height > turned.Width * 3, turned.ToString());
    }

    [Fact]
    public void QuadrantModeTakesTheNearestRightAngle()
    {
        Bitmap rounded = Draw(100, true), right = Draw(90, false), exact = Draw(100, false);
        bool Same(Bitmap a, Bitmap b)
        {
            for (int x = 0; x < a.Width; x++)
                for (int y = 0; y < a.Height; y++)
                    if (a.GetPixel(x, y) != b.GetPixel(x, y)) return false;
            return true;
        }
        Assert.True(Same(rounded, right));
        // Without this check, the equal rendering above would say nothing about rounding.
        Assert.False(Same(exact, right));
    }
}
