// Stand-in for the native picture viewer control: printing the current image as one page
// through System.Drawing.Printing, which Mono hands to CUPS. A printer that CUPS lacks is
// looked up first, so that the call answers False instead of failing.
namespace ActiveXStandIn {
    using System;
    using System.Drawing;
    using System.Drawing.Printing;
    using System.Windows.Forms;

    public partial class PictureViewerControl {
        public bool PrintImage() {
            return PrintWithDialog(Size.Empty);
        }

        public bool PrintImageBySize(int width, int height) {
            return PrintWithDialog(new Size(width, height));
        }

        public bool PrintToDefaultPrinter() {
            return Print(new PrinterSettings().PrinterName, Size.Empty);
        }

        public bool PrintToDefaultPrinterBySize(int width, int height) {
            return Print(new PrinterSettings().PrinterName, new Size(width, height));
        }

        /// <summary>
        /// An empty server name means this machine's own printer; otherwise the printer is
        /// \\server\printer, as Windows names it.
        /// </summary>
        public bool PrintToPrintServer(string printServerName, string printerName) {
            return Print(PrinterOn(printServerName, printerName), Size.Empty);
        }

        public bool PrintToPrintServerBySize(string printServerName, string printerName, int width, int height) {
            return Print(PrinterOn(printServerName, printerName), new Size(width, height));
        }

        /// <summary>
        /// A server that names this machine reaches its CUPS queue; another names none CUPS has.
        /// </summary>
        private static string PrinterOn(string server, string printer) {
            bool local = server.Length == 0 || server.Equals("localhost", StringComparison.OrdinalIgnoreCase) || server.Equals(Environment.MachineName, StringComparison.OrdinalIgnoreCase);
            return local ? printer : @"\\" + server + @"\" + printer;
        }

        /// <summary>
        /// Prints to the printer chosen in the print dialog on OK; nothing on Cancel.
        /// </summary>
        private bool PrintWithDialog(Size size) {
            using (PrintDocument document = Document(size))
            using (PrintDialog dialog = new PrintDialog { Document = document }) {
                if (dialog.ShowDialog() != DialogResult.OK) {
                    return false;
                }
                document.Print();
                return true;
            }
        }

        private bool Print(string printer, Size size) {
            bool installed = false;
            foreach (string name in PrinterSettings.InstalledPrinters) {
                installed |= name == printer;
            }
            if (!installed) {
                return false;
            }
            using (PrintDocument document = Document(size)) {
                document.PrinterSettings.PrinterName = printer;
                document.Print();
            }
            return true;
        }

        /// <summary>
        /// One page with the image at the page's top left margin: width x height page units
        /// when a size is given, else its own size in inches, made smaller where the margins
        /// need it.
        /// </summary>
        private PrintDocument Document(Size size) {
            PrintDocument document = new PrintDocument { PrintController = new StandardPrintController() };
            document.PrintPage += (sender, e) => {
                Rectangle margins = e.MarginBounds;
                if (size.IsEmpty) {
                    double scale = Math.Min(1, Math.Min(margins.Width / (image.Width * 100 / image.HorizontalResolution), margins.Height / (image.Height * 100 / image.VerticalResolution)));
                    size = new Size((int)(image.Width * 100 / image.HorizontalResolution * scale), (int)(image.Height * 100 / image.VerticalResolution * scale));
                }
                e.Graphics.DrawImage(image, new Rectangle(margins.Location, size));
            };
            return document;
        }
    }
}
