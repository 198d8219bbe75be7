// Stand-in for the native picture viewer control: text and pictures drawn into the image itself,
// each drawing an undo step. Positions are in image pixels; colours are OLE RGB values.
namespace ActiveXStandIn {
    using System;
    using System.Drawing;
    using System.Drawing.Drawing2D;
    using System.IO;

    public partial class PictureViewerControl {
        public string TextFont { get; set; } = FontFamily.GenericSansSerif.Name;

        public short TextSize { get; set; } = 12;

        public bool TextBold { get; set; }

        public bool TextItalic { get; set; }

        public Color TextColor { get; set; } = Color.Black;

        public void DrawText(int x, int y, string text) {
            Draw(g => {
                using (Font font = TextFontFor())
                using (Brush brush = new SolidBrush(TextColor)) {
                    g.DrawString(text, font, brush, x, y);
                }
            });
        }

        /// <summary>
        /// The letters' outline only, in TextColor.
        /// </summary>
        public void DrawOutlineText(int x, int y, string text) {
            Draw(g => {
                using (GraphicsPath path = TextPath(g, x, y, text))
                using (Pen pen = new Pen(TextColor)) {
                    g.DrawPath(pen, path);
                }
            });
        }

        /// <summary>
        /// The letters filled with fillColor and outlined in TextColor.
        /// </summary>
        public void DrawFillOutlineText(int x, int y, string text, int fillColor) {
            Draw(g => {
                using (GraphicsPath path = TextPath(g, x, y, text))
                using (Brush brush = new SolidBrush(ColorTranslator.FromOle(fillColor)))
                using (Pen pen = new Pen(TextColor, 2)) {
                    g.FillPath(brush, path);
                    g.DrawPath(pen, path);
                }
            });
        }

        /// <summary>
        /// The text turned by degree about its start, clockwise when isClockwise.
        /// </summary>
        public void DrawRotateText(int x, int y, string text, int degree, bool isClockwise) {
            Draw(g => {
                using (Font font = TextFontFor())
                using (Brush brush = new SolidBrush(TextColor)) {
                    g.TranslateTransform(x, y);
                    g.RotateTransform(isClockwise ? degree : -degree);
                    g.DrawString(text, font, brush, 0, 0);
                }
            });
        }

        /// <summary>
        /// The text over its shadow in shadowColor, offset down and right.
        /// </summary>
        public void DrawShadowText(int x, int y, string text, int shadowColor) {
            Draw(g => {
                int offset = Math.Max(2, TextSize / 10);
                using (Font font = TextFontFor())
                using (Brush shadow = new SolidBrush(ColorTranslator.FromOle(shadowColor)))
                using (Brush brush = new SolidBrush(TextColor)) {
                    g.DrawString(text, font, shadow, x + offset, y + offset);
                    g.DrawString(text, font, brush, x, y);
                }
            });
        }

        /// <summary>
        /// The text half transparent over the picture.
        /// </summary>
        public void DrawWaterMarkText(int x, int y, string text) {
            Draw(g => {
                using (Font font = TextFontFor())
                using (Brush brush = new SolidBrush(Color.FromArgb(128, TextColor))) {
                    g.DrawString(text, font, brush, x, y);
                }
            });
        }

        /// <summary>
        /// The file's picture drawn scaled into the rectangle.
        /// </summary>
        public void DrawImage(string filePath, int left, int top, int width, int height) {
            DrawTransparencyImage(filePath, left, top, width, height, -1, 0);
        }

        /// <summary>
        /// The file's picture drawn scaled into the rectangle, leaving out its pixels of
        /// transparencyColor and blending the rest at transparencyLevel percent transparent.
        /// </summary>
        public void DrawTransparencyImage(string filePath, int left, int top, int width, int height, int transparencyColor, int transparencyLevel) {
            Bitmap edited = Copy(image);
            using (FileStream stream = new FileStream(filePath, FileMode.Open, FileAccess.Read))
            using (Bitmap picture = new Bitmap(stream)) {
                double opacity = 1 - transparencyLevel / 100.0;
                for (int y = Math.Max(0, top); y < Math.Min(edited.Height, top + height); y++) {
                    for (int x = Math.Max(0, left); x < Math.Min(edited.Width, left + width); x++) {
                        Color over = picture.GetPixel((x - left) * picture.Width / width, (y - top) * picture.Height / height);
                        if (ColorTranslator.ToOle(over) != transparencyColor) {
                            Color under = edited.GetPixel(x, y);
                            edited.SetPixel(x, y, Color.FromArgb(Blend(over.R, under.R, opacity), Blend(over.G, under.G, opacity), Blend(over.B, under.B, opacity)));
                        }
                    }
                }
            }
            Replace(edited);
        }

        private static int Blend(int over, int under, double opacity) {
            return (int)Math.Round(over * opacity + under * (1 - opacity));
        }

        private void Draw(Action<Graphics> drawing) {
            Bitmap edited = Copy(image);
            using (Graphics g = Graphics.FromImage(edited)) {
                g.SmoothingMode = SmoothingMode.AntiAlias;
                drawing(g);
            }
            Replace(edited);
        }

        private FontStyle TextStyle() {
            return (TextBold ? FontStyle.Bold : FontStyle.Regular) | (TextItalic ? FontStyle.Italic : FontStyle.Regular);
        }

        private Font TextFontFor() {
            return new Font(TextFont, TextSize, TextStyle(), GraphicsUnit.Point);
        }

        private GraphicsPath TextPath(Graphics g, int x, int y, string text) {
            GraphicsPath path = new GraphicsPath();
            using (FontFamily family = new FontFamily(TextFont)) {
                path.AddString(text, family, (int)TextStyle(), TextSize * g.DpiY / 72, new Point(x, y), StringFormat.GenericDefault);
            }
            return path;
        }
    }
}
