// Stand-in for the native picture viewer control: saving the current image in seven formats.
// Each SaveAs member adds the format's extension to the path it is given and answers whether
// the file was written. TIFF is written with LibTiff.NET, so that its compression is the one
// asked for; EMF and WMF are written here as plain metafiles that hold the image as one
// device-independent bitmap.
namespace ActiveXStandIn {
    using System;
    using System.Drawing;
    using System.Drawing.Imaging;
    using System.IO;
    using System.Runtime.InteropServices;
    using BitMiracle.LibTiff.Classic;

    public partial class PictureViewerControl {
        private const int SrcCopy = 0x00CC0020;

        public int JpgQuality { get; set; }

        /// <summary>
        /// 0 LZW, 1 CCITT3, 2 CCITT4, 3 RLE (PackBits), 4 none.
        /// </summary>
        public int TiffCompression { get; set; }

        public bool SaveAsBmp(string filePath) {
            return Save(filePath + ".bmp", stream => image.Save(stream, ImageFormat.Bmp));
        }

        public bool SaveAsGif(string filePath) {
            return Save(filePath + ".gif", stream => image.Save(stream, ImageFormat.Gif));
        }

        public bool SaveAsPng(string filePath) {
            return Save(filePath + ".png", stream => image.Save(stream, ImageFormat.Png));
        }

        public bool SaveAsJpg(string filePath) {
            ImageCodecInfo jpeg = Array.Find(ImageCodecInfo.GetImageEncoders(), codec => codec.FormatID == ImageFormat.Jpeg.Guid);
            using (EncoderParameters parameters = new EncoderParameters(1)) {
                parameters.Param[0] = new EncoderParameter(Encoder.Quality, (long)JpgQuality);
                return Save(filePath + ".jpg", stream => image.Save(stream, jpeg, parameters));
            }
        }

        public bool SaveAsTif(string filePath) {
            Compression[] compressions = { Compression.LZW, Compression.CCITTFAX3, Compression.CCITTFAX4, Compression.PACKBITS, Compression.NONE };
            Compression compression = compressions[TiffCompression];
            // The fax compressions take a 1-bit image: black and white.
            bool bilevel = compression == Compression.CCITTFAX3 || compression == Compression.CCITTFAX4;
            byte[] pixels = Pixels(out int stride);
            using (Tiff tiff = Tiff.Open(filePath + ".tiff", "w")) {
                if (tiff == null) {
                    return false;
                }
                tiff.SetField(TiffTag.IMAGEWIDTH, image.Width);
                tiff.SetField(TiffTag.IMAGELENGTH, image.Height);
                tiff.SetField(TiffTag.COMPRESSION, compression);
                tiff.SetField(TiffTag.BITSPERSAMPLE, bilevel ? 1 : 8);
                tiff.SetField(TiffTag.SAMPLESPERPIXEL, bilevel ? 1 : 3);
                tiff.SetField(TiffTag.PHOTOMETRIC, bilevel ? Photometric.MINISWHITE : Photometric.RGB);
                tiff.SetField(TiffTag.PLANARCONFIG, PlanarConfig.CONTIG);
                tiff.SetField(TiffTag.ROWSPERSTRIP, image.Height);
                tiff.SetField(TiffTag.XRESOLUTION, image.HorizontalResolution);
                tiff.SetField(TiffTag.YRESOLUTION, image.VerticalResolution);
                tiff.SetField(TiffTag.RESOLUTIONUNIT, ResUnit.INCH);
                byte[] row = new byte[bilevel ? (image.Width + 7) / 8 : image.Width * 3];
                for (int y = 0; y < image.Height; y++) {
                    Array.Clear(row, 0, row.Length);
                    for (int x = 0; x < image.Width; x++) {
                        int at = y * stride + x * 3;
                        if (!bilevel) {
                            row[x * 3] = pixels[at + 2];
                            row[x * 3 + 1] = pixels[at + 1];
                            row[x * 3 + 2] = pixels[at];
                        } else if (pixels[at] * 114 + pixels[at + 1] * 587 + pixels[at + 2] * 299 < 128000) {
                            row[x / 8] |= (byte)(0x80 >> (x % 8));
                        }
                    }
                    if (!tiff.WriteScanline(row, y)) {
                        return false;
                    }
                }
            }
            return true;
        }

        /// <summary>
        /// An enhanced metafile: header, one EMR_STRETCHDIBITS record with the image, end.
        /// </summary>
        public bool SaveAsEmf(string filePath) {
            return Save(filePath + ".emf", stream => {
                int width = image.Width;
                int height = image.Height;
                byte[] dib = Dib(out int bitsSize);
                int records = 88 + 80 + dib.Length + 20;
                using (BinaryWriter writer = new BinaryWriter(stream)) {
                    writer.Write(1);
                    writer.Write(88);
                    WriteRect(writer, 0, 0, width - 1, height - 1);
                    WriteRect(writer, 0, 0, (int)(width * 2540 / image.HorizontalResolution), (int)(height * 2540 / image.VerticalResolution));
                    writer.Write(0x464D4520);
                    writer.Write(0x10000);
                    writer.Write(records);
                    writer.Write(3);
                    writer.Write((short)1);
                    writer.Write((short)0);
                    writer.Write(0);
                    writer.Write(0);
                    writer.Write(0);
                    writer.Write(width);
                    writer.Write(height);
                    writer.Write(Math.Max(1, (int)(width * 25.4 / image.HorizontalResolution)));
                    writer.Write(Math.Max(1, (int)(height * 25.4 / image.VerticalResolution)));
                    writer.Write(81);
                    writer.Write(80 + dib.Length);
                    WriteRect(writer, 0, 0, width - 1, height - 1);
                    foreach (int value in new[] { 0, 0, 0, 0, width, height, 80, 40, 120, bitsSize, 0, SrcCopy, width, height }) {
                        writer.Write(value);
                    }
                    writer.Write(dib);
                    foreach (int value in new[] { 14, 20, 0, 16, 20 }) {
                        writer.Write(value);
                    }
                }
            });
        }

        /// <summary>
        /// A placeable Windows metafile: its header, the metafile header, one META_STRETCHDIB
        /// record with the image, end.
        /// </summary>
        public bool SaveAsWmf(string filePath) {
            return Save(filePath + ".wmf", stream => {
                short width = (short)image.Width;
                short height = (short)image.Height;
                byte[] dib = Dib(out int bitsSize);
                int stretchWords = (28 + dib.Length) / 2;
                short[] placeable = { unchecked((short)0xCDD7), unchecked((short)0x9AC6), 0, 0, 0, width, height, (short)Math.Round(image.HorizontalResolution), 0, 0 };
                short checksum = 0;
                using (BinaryWriter writer = new BinaryWriter(stream)) {
                    foreach (short word in placeable) {
                        writer.Write(word);
                        checksum ^= word;
                    }
                    writer.Write(checksum);
                    writer.Write((short)1);
                    writer.Write((short)9);
                    writer.Write((short)0x0300);
                    writer.Write(9 + stretchWords + 3);
                    writer.Write((short)0);
                    writer.Write(stretchWords);
                    writer.Write((short)0);
                    writer.Write(stretchWords);
                    writer.Write((short)0x0F43);
                    writer.Write(SrcCopy);
                    foreach (short value in new short[] { 0, height, width, 0, 0, height, width, 0, 0 }) {
                        writer.Write(value);
                    }
                    writer.Write(dib);
                    writer.Write(3);
                    writer.Write((short)0);
                }
            });
        }

        private static void WriteRect(BinaryWriter writer, int left, int top, int right, int bottom) {
            writer.Write(left);
            writer.Write(top);
            writer.Write(right);
            writer.Write(bottom);
        }

        /// <summary>
        /// The image as a 24-bit device-independent bitmap: its BITMAPINFOHEADER, then its rows
        /// from the bottom up, each padded to four bytes.
        /// </summary>
        private byte[] Dib(out int bitsSize) {
            byte[] pixels = Pixels(out int stride);
            int rowSize = (image.Width * 3 + 3) / 4 * 4;
            bitsSize = rowSize * image.Height;
            using (MemoryStream dib = new MemoryStream())
            using (BinaryWriter writer = new BinaryWriter(dib)) {
                writer.Write(40);
                writer.Write(image.Width);
                writer.Write(image.Height);
                writer.Write((short)1);
                writer.Write((short)24);
                writer.Write(0);
                writer.Write(bitsSize);
                writer.Write((int)Math.Round(image.HorizontalResolution / 0.0254));
                writer.Write((int)Math.Round(image.VerticalResolution / 0.0254));
                writer.Write(0);
                writer.Write(0);
                for (int y = image.Height - 1; y >= 0; y--) {
                    writer.Write(pixels, y * stride, image.Width * 3);
                    writer.Write(new byte[rowSize - image.Width * 3]);
                }
                writer.Flush();
                return dib.ToArray();
            }
        }

        /// <summary>
        /// The image's pixels as 24-bit BGR rows, top down, stride bytes apart.
        /// </summary>
        private byte[] Pixels(out int stride) {
            BitmapData data = image.LockBits(new Rectangle(Point.Empty, image.Size), ImageLockMode.ReadOnly, PixelFormat.Format24bppRgb);
            try {
                stride = data.Stride;
                byte[] pixels = new byte[stride * image.Height];
                Marshal.Copy(data.Scan0, pixels, 0, pixels.Length);
                return pixels;
            } finally {
                image.UnlockBits(data);
            }
        }

        /// <summary>
        /// Writes the file; False, not an exception, where it can't be written.
        /// </summary>
        private static bool Save(string path, Action<Stream> write) {
            try {
                using (FileStream stream = new FileStream(path, FileMode.Create)) {
                    write(stream);
                }
                return true;
            } catch (IOException) {
                return false;
            } catch (UnauthorizedAccessException) {
                return false;
            }
        }
    }
}
