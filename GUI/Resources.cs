using System.Drawing;
using System.Drawing.Imaging;
using System.Reflection;

namespace GUI
{
    /// <summary>
    /// The program's pictures, embedded in this assembly as GUI.Images.name.png.
    /// </summary>
    public static class Resources
    {
        /// <summary>
        /// A fresh 32-bit copy of the named image, so callers may draw on it; null when there is none.
        /// </summary>
        public static Bitmap GetResource(string name)
        {
            using (var stream = Assembly.GetExecutingAssembly().GetManifestResourceStream("GUI.Images." + name + ".png"))
            {
                if (stream == null)
                    return null;
                using (var image = Image.FromStream(stream))
                {
                    var copy = new Bitmap(image.Width, image.Height, PixelFormat.Format32bppArgb);
                    using (var graphics = Graphics.FromImage(copy))
                        graphics.DrawImage(image, 0, 0, image.Width, image.Height);
                    return copy;
                }
            }
        }
    }
}
