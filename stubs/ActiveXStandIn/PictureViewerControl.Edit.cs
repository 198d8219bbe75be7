// Stand-in for the native picture viewer control: zoom, rotate and flip, resize, crop and undo.
namespace ActiveXStandIn {
    using System;
    using System.Collections.Generic;
    using System.Drawing;
    using System.Drawing.Drawing2D;

    public partial class PictureViewerControl {
        private readonly List<Bitmap> undo = new List<Bitmap>();

        /// <summary>
        /// Multiplies the current zoom by ZoomValue.
        /// </summary>
        public void Zoom() {
            SetZoom(zoomX * ZoomValue, zoomY * ZoomValue);
        }

        /// <summary>
        /// The largest zoom that shows the whole image in the view, aspect kept.
        /// </summary>
        public void ZoomToFit() {
            double zoom = Math.Min((double)Width / image.Width, (double)Height / image.Height);
            SetZoom(zoom, zoom);
        }

        public void ZoomToFitByWidth() {
            SetZoom((double)Width / image.Width, (double)Width / image.Width);
        }

        public void ZoomToFitByHeight() {
            SetZoom((double)Height / image.Height, (double)Height / image.Height);
        }

        /// <summary>
        /// Stretches the image to fill the view on both axes.
        /// </summary>
        public void FitToWindow() {
            SetZoom((double)Width / image.Width, (double)Height / image.Height);
        }

        private void SetZoom(double x, double y) {
            zoomX = x;
            zoomY = y;
            ShowImage();
        }

        public void Rotate90() {
            Edit(RotateFlipType.Rotate90FlipNone);
        }

        public void Rotate180() {
            Edit(RotateFlipType.Rotate180FlipNone);
        }

        public void Rotate270() {
            Edit(RotateFlipType.Rotate270FlipNone);
        }

        /// <summary>
        /// False mirrors left to right, True top to bottom.
        /// </summary>
        public void Flip(bool vertically) {
            Edit(vertically ? RotateFlipType.RotateNoneFlipY : RotateFlipType.RotateNoneFlipX);
        }

        /// <summary>
        /// Turns a clone: libgdiplus leaves a pure flip of a copy made with new Bitmap(image) undone.
        /// </summary>
        private void Edit(RotateFlipType type) {
            Bitmap turned = (Bitmap)image.Clone();
            turned.RotateFlip(type);
            Replace(turned);
        }

        /// <summary>
        /// Turns the image clockwise by any angle; the canvas grows to hold it and the new corners
        /// take BackColor.
        /// </summary>
        public void RotateByAngle(int angle) {
            double radians = angle * Math.PI / 180;
            double cos = Math.Abs(Math.Cos(radians));
            double sin = Math.Abs(Math.Sin(radians));
            Bitmap turned = NewBitmap((int)Math.Ceiling(image.Width * cos + image.Height * sin), (int)Math.Ceiling(image.Width * sin + image.Height * cos));
            using (Graphics g = Graphics.FromImage(turned)) {
                g.Clear(BackColor);
                g.InterpolationMode = InterpolationMode.HighQualityBicubic;
                g.TranslateTransform(turned.Width / 2f, turned.Height / 2f);
                g.RotateTransform(angle);
                g.DrawImage(image, -image.Width / 2f, -image.Height / 2f, image.Width, image.Height);
            }
            Replace(turned);
        }

        /// <summary>
        /// Resamples the image to the new size; the zoom is 1 afterwards.
        /// </summary>
        public void VFPResize(int newWidth, int newHeight) {
            Bitmap resized = NewBitmap(newWidth, newHeight);
            using (Graphics g = Graphics.FromImage(resized)) {
                g.InterpolationMode = InterpolationMode.HighQualityBicubic;
                g.PixelOffsetMode = PixelOffsetMode.Half;
                g.DrawImage(image, 0, 0, newWidth, newHeight);
            }
            zoomX = zoomY = 1;
            Replace(resized);
        }

        public void Crop(int left, int top, int width, int height) {
            Replace(image.Clone(Rectangle.Intersect(new Rectangle(left, top, width, height), new Rectangle(Point.Empty, image.Size)), image.PixelFormat));
        }

        public int GetUndo() {
            return undo.Count;
        }

        public void Undo() {
            if (undo.Count > 0) {
                image = undo[undo.Count - 1];
                undo.RemoveAt(undo.Count - 1);
                ShowImage();
            }
        }

        /// <summary>
        /// Makes an edited image current, keeping the one before it as an undo step.
        /// </summary>
        private void Replace(Bitmap edited) {
            edited.SetResolution(image.HorizontalResolution, image.VerticalResolution);
            undo.Add(image);
            image = edited;
            ShowImage();
        }

        private Bitmap NewBitmap(int width, int height) {
            Bitmap bitmap = new Bitmap(width, height);
            bitmap.SetResolution(image.HorizontalResolution, image.VerticalResolution);
            return bitmap;
        }

        private static Bitmap Copy(Bitmap source) {
            Bitmap copy = new Bitmap(source);
            copy.SetResolution(source.HorizontalResolution, source.VerticalResolution);
            return copy;
        }
    }
}
