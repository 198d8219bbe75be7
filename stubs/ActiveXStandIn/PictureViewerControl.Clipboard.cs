// Stand-in for the native picture viewer control: copying to and pasting from the clipboard.
// Mono's X11 clipboard keeps no pictures, so each copy also puts the picture as PNG bytes
// under the format "PNG", and a paste takes whichever of the two the clipboard holds.
namespace ActiveXStandIn {
    using System.Drawing;
    using System.Drawing.Imaging;
    using System.IO;
    using System.Windows.Forms;

    public partial class PictureViewerControl {
        private const string PngFormat = "PNG";

        public void CopyToClipboard() {
            PutOnClipboard(new Rectangle(Point.Empty, image.Size));
        }

        /// <summary>
        /// Copies the part inside the selection marked in selection mode.
        /// </summary>
        public void CopySelectionToClipboard() {
            if (!selection.IsEmpty) {
                PutOnClipboard(selection);
            }
        }

        public void PasteFromClipboard() {
            IDataObject data = Clipboard.GetDataObject();
            Image pasted = null;
            if (data != null && data.GetDataPresent(PngFormat)) {
                Stream png = (Stream)data.GetData(PngFormat);
                png.Position = 0;
                pasted = Image.FromStream(png);
            } else if (Clipboard.ContainsImage()) {
                pasted = Clipboard.GetImage();
            }
            if (pasted != null) {
                image = new Bitmap(pasted);
                ShowImage();
            }
        }

        private void PutOnClipboard(Rectangle part) {
            Bitmap copied = image.Clone(part, image.PixelFormat);
            MemoryStream png = new MemoryStream();
            copied.Save(png, ImageFormat.Png);
            DataObject data = new DataObject();
            data.SetData(DataFormats.Bitmap, true, copied);
            data.SetData(PngFormat, false, png);
            Clipboard.SetDataObject(data, true);
        }
    }
}
