/*
 * Draws the eye icons on demand, so each property read builds a new 20x20 bitmap that the caller
 * owns.
 */
using System.Drawing;

namespace API_AutoVF.Properties {
  /// <summary>The eye images of the show/hide buttons (blank placeholders).</summary>
  internal static class Resources {
    internal static Bitmap EyeOpen { get { return Eye(Color.SteelBlue); } }
    internal static Bitmap EyeClose { get { return Eye(Color.Gray); } }

    static Bitmap Eye(Color color) {
      Bitmap b = new Bitmap(20, 20);
      // The 12x6 ellipse spans x 4 to 16 and y 7 to 13, so it is centered at (10,10).
      using (Graphics g = Graphics.FromImage(b)) g.FillEllipse(new SolidBrush(color), 4, 7, 12, 6);
      return b;
    }
  }
}
