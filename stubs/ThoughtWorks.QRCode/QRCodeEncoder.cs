// Stand-in for ThoughtWorks.QRCode's QRCodeEncoder (not served): the members the program calls,
// drawing the symbol with QRCoder.
using System.Drawing;
using QRCoder;

namespace ThoughtWorks.QRCode.Codec
{
    public class QRCodeEncoder
    {
        public enum ENCODE_MODE { BYTE }
        public enum ERROR_CORRECTION { M, H }

        public ENCODE_MODE QRCodeEncodeMode { get; set; } = ENCODE_MODE.BYTE;
        public ERROR_CORRECTION QRCodeErrorCorrect { get; set; } = ERROR_CORRECTION.M;
        /// <summary>Pixels per module.</summary>
        public int QRCodeScale { get; set; } = 4;
        /// <summary>Symbol version (1-40); 0 lets the size follow the text.</summary>
        public int QRCodeVersion { get; set; } = 7;

        /// <summary>Draws the QR code of the text (byte mode), black on white, with its quiet zone.</summary>
        public Bitmap Encode(string content)
        {
            var level = QRCodeErrorCorrect == ERROR_CORRECTION.H ? QRCodeGenerator.ECCLevel.H : QRCodeGenerator.ECCLevel.M;
            using (var generator = new QRCodeGenerator())
            using (var data = generator.CreateQrCode(content, level, forceUtf8: false, utf8BOM: false,
                       eciMode: QRCodeGenerator.EciMode.Default, requestedVersion: QRCodeVersion > 0 ? QRCodeVersion : -1))
            using (var code = new QRCoder.QRCode(data))
            {
                return code.GetGraphic(QRCodeScale, Color.Black, Color.White, drawQuietZones: true);
            }
        }
    }
}
