// Stand-in for iTextSharp 5 members that iTextSharp.LGPLv2.Core 3.8.1 lacks: BaseColor.BLACK/BLUE,
// WebColors.GetRGBColor and Image.GetInstance(System.Drawing.Image, ImageFormat), added to the
// package's own classes as C# 14 static extension members.
using System.Drawing.Imaging;
using System.IO;

namespace iTextSharp.text
{
    public static class BaseColorExtensions
    {
        extension(BaseColor)
        {
            public static BaseColor BLACK => BaseColor.Black;
            public static BaseColor BLUE => BaseColor.Blue;
        }
    }

    public static class ImageExtensions
    {
        extension(Image)
        {
            /// <summary>Encodes the picture in the given format and reads it back as a PDF image.</summary>
            public static Image GetInstance(System.Drawing.Image image, ImageFormat format)
            {
                using (var stream = new MemoryStream())
                {
                    image.Save(stream, format);
                    return Image.GetInstance(stream.ToArray());
                }
            }
        }
    }
}

namespace iTextSharp.text.html
{
    public static class WebColorsExtensions
    {
        extension(WebColors)
        {
            public static BaseColor GetRGBColor(string name) => WebColors.GetRgbColor(name);
        }
    }
}
