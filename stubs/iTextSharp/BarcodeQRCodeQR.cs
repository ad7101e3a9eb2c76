// Stand-in for iTextSharp 5's QR support (namespace iTextSharp.text.pdf.qrcode and a QR barcode
// class), absent from iTextSharp.LGPLv2.Core: the hints and the picture are handed on to ZXing.Net.
using System.Collections.Generic;
using System.Drawing;
using ZXing;
using ZXing.QrCode;

namespace iTextSharp.text.pdf.qrcode
{
    public enum EncodeHintType { CHARACTER_SET, ERROR_CORRECTION }

    public sealed class ErrorCorrectionLevel
    {
        public static readonly ErrorCorrectionLevel L = new ErrorCorrectionLevel(ZXing.QrCode.Internal.ErrorCorrectionLevel.L);
        public static readonly ErrorCorrectionLevel M = new ErrorCorrectionLevel(ZXing.QrCode.Internal.ErrorCorrectionLevel.M);
        public static readonly ErrorCorrectionLevel Q = new ErrorCorrectionLevel(ZXing.QrCode.Internal.ErrorCorrectionLevel.Q);
        public static readonly ErrorCorrectionLevel H = new ErrorCorrectionLevel(ZXing.QrCode.Internal.ErrorCorrectionLevel.H);

        internal readonly ZXing.QrCode.Internal.ErrorCorrectionLevel Level;
        private ErrorCorrectionLevel(ZXing.QrCode.Internal.ErrorCorrectionLevel level) { Level = level; }
    }
}

namespace iTextSharp.text.pdf
{
    using iTextSharp.text.pdf.qrcode;

    /// <summary>A QR code of the given text at the requested size in pixels.</summary>
    public class BarcodeQRCodeQR
    {
        private readonly ZXing.Common.BitMatrix matrix;

        public BarcodeQRCodeQR(string content, int width, int height, IDictionary<EncodeHintType, object> hints)
        {
            var zxingHints = new Dictionary<ZXing.EncodeHintType, object>();
            if (hints != null)
            {
                if (hints.TryGetValue(EncodeHintType.CHARACTER_SET, out object charset))
                    zxingHints[ZXing.EncodeHintType.CHARACTER_SET] = charset;
                if (hints.TryGetValue(EncodeHintType.ERROR_CORRECTION, out object level) && level is ErrorCorrectionLevel ecl)
                    zxingHints[ZXing.EncodeHintType.ERROR_CORRECTION] = ecl.Level;
            }
            matrix = new QRCodeWriter().encode(content, BarcodeFormat.QR_CODE, width, height, zxingHints);
        }

        /// <summary>The code as a black-on-white bitmap, one pixel per matrix cell.</summary>
        public System.Drawing.Image GetImage()
        {
            var bitmap = new Bitmap(matrix.Width, matrix.Height);
            for (int y = 0; y < matrix.Height; y++)
                for (int x = 0; x < matrix.Width; x++)
                    bitmap.SetPixel(x, y, matrix[x, y] ? Color.Black : Color.White);
            return bitmap;
        }
    }
}
