// Stand-in for MessagingToolkit.QRCode.Codec.QRCodeEncoder: the two members its callers use
// (new QRCodeEncoder(), Encode(text) -> Bitmap), handing the drawing to QRCoder.
using System.Drawing;
using QRCoder;

namespace MessagingToolkit.QRCode.Codec
{
    public class QRCodeEncoder
    {
        public Bitmap Encode(string content)
        {
            using (var generator = new QRCodeGenerator())
            using (var data = generator.CreateQrCode(content, QRCodeGenerator.ECCLevel.M))
            using (var code = new QRCoder.QRCode(data))
                return code.GetGraphic(4);
        }
    }
}
