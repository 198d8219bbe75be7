/*
 * Declares the late-bound COM surface of an external control: methods that load, edit, save, print
 * and query an image, plus the control's properties. The interface has no managed implementation.
 * The runtime turns each member call into an IDispatch::Invoke on the wrapped COM object, looked
 * up by the member's DispId. Names and declaration order play no part in binding; the DispId and
 * the parameter types do. The calls share no state on the managed side, so any ordering between
 * them, such as loading before editing, is enforced only inside the control.
 */
using System;
using System.ComponentModel;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using stdole;

namespace PICTUREVIEWERPROLib
{
    /// <summary>
    /// ComImport with InterfaceIsIDispatch means a COM object is cast to this type and every call
    /// is dispatched through IDispatch. The Guid is the interface ID used when that cast queries
    /// the object, so altering it makes the cast fail. DispIds run 1 to 22 for the control's
    /// properties and 23 (0x17) to 262 (0x106) for methods, with no gap. A new member therefore
    /// needs a DispId the control actually exposes. Reusing one makes two names invoke the same
    /// member.
    /// </summary>
    [ComImport, InterfaceType(ComInterfaceType.InterfaceIsIDispatch), Guid("CDADC701-BC02-4A2B-86DA-41FAACB02F70"), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
    public interface _DPictureViewerPro
    {
        /// <summary>
        /// InternalCall with MethodCodeType.Runtime means the runtime supplies the body, and
        /// PreserveSig keeps the signature as written. The path travels as a BSTR: the string is
        /// copied into a freshly allocated BSTR for the call, and a null string is passed as a null
        /// BSTR.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x17)]
        void LoadImage([MarshalAs(UnmanagedType.BStr)] string FilePath);

        /// <summary>
        /// The int result arrives as a 32-bit integer in the dispatch result and is returned
        /// unchanged. This declaration sets no value for the case where no image is loaded.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x18)]
        int GetWidth();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x19)]
        int GetHeight();

        /// <summary>
        /// MoveXTo, MoveTo and MoveYTo are three separate dispatch entries (0x1a, 0x1b, 0x1c).
        /// Calling MoveTo(x, y) is one Invoke and is not built from the two single-axis calls on
        /// this side.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x1a)]
        void MoveXTo(int X);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x1b)]
        void MoveTo(int X, int Y);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x1c)]
        void MoveYTo(int Y);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x1d)]
        void Zoom();

        /// <summary>
        /// The DispId is written in decimal here: 30 is 0x1e, which fills the step between 0x1d and
        /// 0x1f. Every multiple of ten in this interface is written the same way, for example 40 =
        /// 0x28 and 260 = 0x104, so the mixed notation hides no gap in the sequence.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(30)]
        void ZoomByOriginal();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x1f)]
        void ZoomToFit();

        /// <summary>
        /// Resize (0x20) and VFPResize (130) have identical parameter types but separate DispIds. A
        /// call reaches whichever member its DispId names, and nothing here routes one to the
        /// other.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x20)]
        void Resize(int NewWidth, int NewHeight);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x21)]
        void Rotate90();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x22)]
        void Rotate180();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x23)]
        void Rotate270();
        /// <summary>
        /// By default the runtime marshals a bool argument on a COM call as VARIANT_BOOL: true is
        /// sent as -1 and false as 0.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x24)]
        void Flip(bool Vertically);
        /// <summary>
        /// The result comes back as VARIANT_BOOL and is converted to bool. This declaration gives
        /// the value no further meaning, so callers read it as the control reports it.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x25)]
        bool PrintImage();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x26)]
        bool PrintImageBySize(int Width, int Height);
        /// <summary>
        /// The raster save methods sit at 0x27 to 0x2b, while SaveAsEmf and SaveAsWmf are at 0x44
        /// and 0x45 and SaveAsPdf at 0x5b. Members that look alike are grouped by DispId, not by
        /// where they appear in the source.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x27)]
        bool SaveAsBmp([MarshalAs(UnmanagedType.BStr)] string FilePath);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(40)]
        bool SaveAsGif([MarshalAs(UnmanagedType.BStr)] string FilePath);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x29)]
        bool SaveAsJpg([MarshalAs(UnmanagedType.BStr)] string FilePath);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x2a)]
        bool SaveAsPng([MarshalAs(UnmanagedType.BStr)] string FilePath);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x2b)]
        bool SaveAsTif([MarshalAs(UnmanagedType.BStr)] string FilePath);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x2c)]
        void ConvertImageToGrayScaled();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x2d)]
        void ConvertImageToBlackWhite();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x2e)]
        void ShiftX(int X);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x2f)]
        void ShiftY(int Y);

        /// <summary>
        /// Arguments go to Invoke by position, so parameter names matter only to C#. Named
        /// arguments are resolved to positions at compile time, and here the first string is
        /// SourcePath and the second DestinationPath.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x30)]
        bool ConvertToBmp([MarshalAs(UnmanagedType.BStr)] string SourcePath, [MarshalAs(UnmanagedType.BStr)] string DestinationPath);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x31)]
        bool ConvertToJpg([MarshalAs(UnmanagedType.BStr)] string SourcePath, [MarshalAs(UnmanagedType.BStr)] string DestinationPath);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(50)]
        bool ConvertToGif([MarshalAs(UnmanagedType.BStr)] string SourcePath, [MarshalAs(UnmanagedType.BStr)] string DestinationPath);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x33)]
        bool ConvertToPng([MarshalAs(UnmanagedType.BStr)] string SourcePath, [MarshalAs(UnmanagedType.BStr)] string DestinationPath);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x34)]
        bool ConvertToTif([MarshalAs(UnmanagedType.BStr)] string SourcePath, [MarshalAs(UnmanagedType.BStr)] string DestinationPath);
        /// <summary>
        /// Unlike the uint members marked as OLE_COLOR, this int result carries no color alias.
        /// Nothing in this declaration fixes its byte layout.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x35)]
        int GetPixelColor(int X, int Y);

        /// <summary>
        /// Each channel getter is a separate Invoke. Reading red, green and blue for every pixel of
        /// a 100 × 100 image takes 3 × 10,000 = 30,000 dispatch round trips.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x36)]
        int GetPixelRed(int X, int Y);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x37)]
        int GetPixelGreen(int X, int Y);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x38)]
        int GetPixelBlue(int X, int Y);
        /// <summary>
        /// X and Y are 16-bit shorts, limited to -32768 through 32767. A caller casting an int
        /// truncates without warning: (short)40000 becomes 40000 - 65536 = -25536.
        /// DrawWaterMarkText and the other text methods further down take int coordinates instead.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x39)]
        void DrawText(short X, short Y, [MarshalAs(UnmanagedType.BStr)] string Text);
        /// <summary>
        /// The frame count is read from the file at FilePath, which this call receives directly. It
        /// takes no image already loaded into the control.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x3a)]
        int GetFrameCount([MarshalAs(UnmanagedType.BStr)] string FilePath);
        /// <summary>
        /// Page is a 32-bit int. No range check against GetFrameCount happens on the managed side.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x3b)]
        void LoadFrame([MarshalAs(UnmanagedType.BStr)] string FilePath, int Page);
        /// <summary>
        /// SetGamma passes one double (VT_R8). Gamma at 0xaf takes a double plus a short Type, and
        /// the two are independent dispatch entries.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(60)]
        void SetGamma(double Gamma);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x3d)]
        void Recolor(int OriginalColor, int NewColor);
        /// <summary>
        /// Type is a free-form BSTR, not an enum. Any value a caller passes reaches the control
        /// unchecked.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x3e)]
        bool ExportFrame([MarshalAs(UnmanagedType.BStr)] string SourcePath, [MarshalAs(UnmanagedType.BStr)] string DestinationPath, [MarshalAs(UnmanagedType.BStr)] string Type, int Page);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x3f)]
        bool ConvertToEmf([MarshalAs(UnmanagedType.BStr)] string SourcePath, [MarshalAs(UnmanagedType.BStr)] string DestinationPath);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x40)]
        bool ConvertToWmf([MarshalAs(UnmanagedType.BStr)] string SourcePath, [MarshalAs(UnmanagedType.BStr)] string DestinationPath);
        /// <summary>
        /// Crop takes a rectangle as left, top, width, height in 32-bit ints, in that positional
        /// order.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x41)]
        void Crop(int Left, int Top, int Width, int Height);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x42)]
        void DrawImage([MarshalAs(UnmanagedType.BStr)] string FilePath, int Left, int Top, int Width, int Height);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x43)]
        void Invert();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x44)]
        bool SaveAsEmf([MarshalAs(UnmanagedType.BStr)] string FilePath);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x45)]
        bool SaveAsWmf([MarshalAs(UnmanagedType.BStr)] string FilePath);
        /// <summary>
        /// SetContrast (70) takes a double, and Contrast (0xa1) takes two shorts. Both exist side
        /// by side with separate DispIds.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(70)]
        void SetContrast(double Contrast);
        /// <summary>
        /// SetRed (0x49), SetGreen (0x47) and SetBlue (0x4e) are not adjacent in the DispId
        /// sequence. Each takes a short, so values outside -32768 through 32767 cannot be
        /// expressed.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x47)]
        void SetGreen(short Green);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x48)]
        void SetLightness(double Lightness);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x49)]
        void SetRed(short Red);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x4a)]
        void SetSaturation(double Saturation);
        /// <summary>
        /// Double results are carried as VT_R8 and returned as-is. The position getters return
        /// doubles, while the selection and scroll-bar getters return ints.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x4b)]
        double GetImageXpos();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x4c)]
        double GetImageYpos();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x4d)]
        double GetMouseXpos();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x4e)]
        void SetBlue(short Blue);
        /// <summary>
        /// GetTextFontCount returns an int, but GetTextFont takes a short index. Only entries 0
        /// through 32767 can be addressed, whatever count is reported.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x4f)]
        int GetTextFontCount();

        /// <summary>
        /// The returned BSTR is copied into a managed string, and the runtime then frees the BSTR.
        /// A null BSTR comes back as null.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(80)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetTextFont(short Index);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x51)]
        void SetThreshold(double Threshold);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x52)]
        double GetMouseYpos();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x53)]
        void ConvertFrom1bpp();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x54)]
        void DrawWaterMarkImage([MarshalAs(UnmanagedType.BStr)] string FilePath, int Left, int Top, int Width, int Height);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x55)]
        void DrawWaterMarkText(int X, int Y, [MarshalAs(UnmanagedType.BStr)] string Text);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x56)]
        void DrawOutlineText(int X, int Y, [MarshalAs(UnmanagedType.BStr)] string Text);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x57)]
        void DrawFillOutlineText(int X, int Y, [MarshalAs(UnmanagedType.BStr)] string Text, int FillColor);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x58)]
        void DrawShadowText(int X, int Y, [MarshalAs(UnmanagedType.BStr)] string Text, int ShadowColor);
        /// <summary>
        /// Undo takes and returns nothing. GetUndo (90) returns an int, and the SumbitUndo property
        /// (DispId 20) is read and written separately; this interface links the three only by name.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x59)]
        void Undo();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(90)]
        int GetUndo();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x5b)]
        bool SaveAsPdf([MarshalAs(UnmanagedType.BStr)] string FilePath);
        /// <summary>
        /// Both TIF getters take a path and read that file rather than the loaded image.
        /// GetTifCompression returns a string, while the TiffCompression property is typed by the
        /// TiffCompression enum.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x5c)]
        int GetTifColorDepth([MarshalAs(UnmanagedType.BStr)] string FilePath);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x5d)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetTifCompression([MarshalAs(UnmanagedType.BStr)] string FilePath);
        /// <summary>
        /// The metadata getters at 0x5e to 0x63 pair with the setters at 100 to 0x69 in the same
        /// order, each setter's DispId being its getter's plus six. For example,
        /// GetImageDescription is 0x5e = 94 and SetImageDescription is 100. Other pairs differ by
        /// other steps, such as Title (139 and 140) and DocumentName (0xe8 and 0xf2).
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x5e)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetImageDescription();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x5f)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetImageCopyright();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x60)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetImageEquipMake();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x61)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetImageEquipModel();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x62)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetImageDateTime();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x63)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetImageArtist();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(100)]
        void SetImageDescription([MarshalAs(UnmanagedType.BStr)] string Description);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x65)]
        void SetImageCopyright([MarshalAs(UnmanagedType.BStr)] string Copyright);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x66)]
        void SetImageEquipMake([MarshalAs(UnmanagedType.BStr)] string EquipMake);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x67)]
        void SetImageEquipModel([MarshalAs(UnmanagedType.BStr)] string EquipModel);
        /// <summary>
        /// The value is passed as a string, not a System.DateTime. No parsing or format check
        /// happens on this side.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x68)]
        void SetImageDateTime([MarshalAs(UnmanagedType.BStr)] string DateTime);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x69)]
        void SetImageArtist([MarshalAs(UnmanagedType.BStr)] string Artist);
        /// <summary>
        /// The seven PDF setters at 0x6a to 0x70 each take one BSTR. This interface declares no
        /// getters for them, so their values cannot be read back through it.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x6a)]
        void SetPdfCreator([MarshalAs(UnmanagedType.BStr)] string Creator);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x6b)]
        void SetPdfDateTime([MarshalAs(UnmanagedType.BStr)] string DateTime);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x6c)]
        void SetPdfAuthor([MarshalAs(UnmanagedType.BStr)] string Author);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x6d)]
        void SetPdfProducer([MarshalAs(UnmanagedType.BStr)] string Producer);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(110)]
        void SetPdfTitle([MarshalAs(UnmanagedType.BStr)] string Title);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x6f)]
        void SetPdfSubject([MarshalAs(UnmanagedType.BStr)] string Subject);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x70)]
        void SetPdfKeyword([MarshalAs(UnmanagedType.BStr)] string Keyword);
        /// <summary>
        /// The four selection getters return ints one call at a time. A rectangle read this way
        /// takes four Invoke calls, and nothing here makes them atomic if the selection changes in
        /// between.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x71)]
        int GetSelectionLeft();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x72)]
        int GetSelectionTop();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x73)]
        int GetSelectionWidth();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x74)]
        int GetSelectionHeight();
        /// <summary>
        /// ZoomToFit (0x1f), ZoomToFitByWidth (0x75), ZoomToFitByHeight (0x76) and FitToWindow
        /// (0x84) are four separate entries. None of them takes arguments, so their targets come
        /// from the control itself.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x75)]
        void ZoomToFitByWidth();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x76)]
        void ZoomToFitByHeight();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x77)]
        void CopyToClipboard();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(120)]
        void CopySelectionToClipboard();

        /// <summary>
        /// The scroll-bar getters return ints, while SetScrollBarPos takes an X then Y pair. Note
        /// the getter order differs: vertical is 0x79 and horizontal is 0x7a.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x79)]
        int GetVertScrollBarPos();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x7a)]
        int GetHorzScrollBarPos();
        /// <summary>
        /// SaveScrollBarPos and RestoreScrollBarPos neither take nor return a value. Whatever is
        /// kept between the two calls lives inside the control object, not in managed code.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x7b)]
        void SaveScrollBarPos();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x7c)]
        void RestoreScrollBarPos();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x7d)]
        void SetScrollBarPos(int X, int Y);
        /// <summary>
        /// GetWidth (0x18), GetCurrentImageWidth (0x7e) and GetImageWidth (0xf7) are three
        /// different DispIds, and the same holds for the height getters. This declaration does not
        /// state how their results differ.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x7e)]
        int GetCurrentImageWidth();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x7f)]
        int GetCurrentImageHeight();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x80)]
        void ClearImage();
        /// <summary>
        /// DrawLogo and DrawTransparencyImage (0xa9) have the same seven-parameter shape: path, a
        /// left-top-width-height rectangle, then two ints. Swapping the last two positions swaps
        /// their meaning at the control.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x81)]
        void DrawLogo([MarshalAs(UnmanagedType.BStr)] string FilePath, int Left, int Top, int Width, int Height, int TransparencyColor, int TransparencyLevel);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(130)]
        void VFPResize(int NewWidth, int NewHeight);

        /// <summary>
        /// The print members come in two forms, plain and "BySize" with an extra width and height.
        /// Each form exists for the default printer, the print-server path, and the plain
        /// PrintImage, and each is its own dispatch entry.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x83)]
        bool PrintToDefaultPrinter();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x84)]
        void FitToWindow();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x85)]
        bool PrintToDefaultPrinterBySize(int Width, int Height);

        /// <summary>
        /// The server and printer names are two BSTRs taken by position, server first.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x86)]
        bool PrintToPrintServer([MarshalAs(UnmanagedType.BStr)] string PrintServerName, [MarshalAs(UnmanagedType.BStr)] string PrinterName);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x87)]
        bool PrintToPrintServerBySize([MarshalAs(UnmanagedType.BStr)] string PrintServerName, [MarshalAs(UnmanagedType.BStr)] string PrinterName, int Width, int Height);
        /// <summary>
        /// GetCurrentImageXpos and GetCurrentImageYPos differ in casing. Binding goes by DispId
        /// (0x88, 0x89), so the name's spelling has no effect on the call.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x88)]
        double GetCurrentImageXpos();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x89)]
        double GetCurrentImageYPos();

        /// <summary>
        /// X, Y and Degree are 16-bit shorts, and IsClockwise is sent as VARIANT_BOOL. Degree
        /// values outside the short range cannot be passed.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x8a)]
        void DrawRotateText(short X, short Y, [MarshalAs(UnmanagedType.BStr)] string Text, short Degree, bool IsClockwise);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x8b)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetImageTitle();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(140)]
        void SetImageTitle([MarshalAs(UnmanagedType.BStr)] string Title);
        /// <summary>
        /// ZoomByClick takes a double, and the ZoomValue property (DispId 6) is also a double. They
        /// are separate entries, and nothing here ties one to the other.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x8d)]
        void ZoomByClick(double ZoomValue);

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x8e)]
        void PasteFromClipboard();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x8f)]
        void AutoColorEnhance();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x90)]
        void AutoContrast();
        /// <summary>
        /// BlindColor is an OLE_COLOR in a uint, laid out 0x00BBGGRR. For example, pure red is
        /// 0x000000FF = 255 and pure blue is 0x00FF0000 = 16711680. ColorTranslator.ToOle returns
        /// an int in this form, and it must be converted to uint unchecked when its high bit is
        /// set.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x91)]
        void Blind(bool Vertical, short Width, short Opacity, [ComAliasName("stdole.OLE_COLOR")] uint BlindColor);
        /// <summary>
        /// Each blur variant takes short parameters plus at most one bool. BlurGauss alone takes
        /// two magnitudes, one horizontal and one vertical.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x92)]
        void BlurBox(short Value, bool CopyEdge);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x93)]
        void BlurGauss(short Horizontal, short Vertical);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x94)]
        void BlurMotion(short Value, bool DirectionLeft);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x95)]
        void BlurRadial(short Value);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x96)]
        void BlurZoom(short Value);
        /// <summary>
        /// Type here, as in Contrast, Gamma and ColorLevel, is a plain short with no enum. Its
        /// values carry meaning only for the control.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x97)]
        void Brightness(short Value, short Type);
        /// <summary>
        /// The page navigation calls take no arguments except JumpPage's int page.
        /// GetCurrentPageNumber (0xb1) reads the current page back.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x98)]
        void BottomPage();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x99)]
        void JumpPage(int Page);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x9a)]
        void NextPage();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x9b)]
        void PrevPage();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x9c)]
        void TopPage();

        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x9d)]
        bool CheckValidFormat([MarshalAs(UnmanagedType.BStr)] string FilePath);
        /// <summary>
        /// ColorBalance takes its five arguments strictly by position: the bool first, then Type,
        /// then red, green and blue shorts.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x9e)]
        void ColorBalance(bool PreLum, short Type, short Red, short Green, short Blue);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x9f)]
        void ColorLevel(bool Auto, short Low, short High, short Type);
        /// <summary>
        /// The parameter shares the method's name. C# allows this, and it has no effect on the
        /// call, which passes a uint OLE_COLOR.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(160)]
        void ColorTone([ComAliasName("stdole.OLE_COLOR")] uint ColorTone);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xa1)]
        void Contrast(short Value, short Type);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xa2)]
        void ConvertImageTo16Bit();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xa3)]
        void ConvertImageTo24Bit();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xa4)]
        void ConvertImageTo32Bit();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xa5)]
        void ConvertImageTo8BitGray();
        /// <summary>
        /// Both HBITMAP copies return a 32-bit int. The declaration treats the result as a plain
        /// integer, not a handle type.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xa6)]
        int CopySelectionToHBITMAP();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xa7)]
        int CopyToHBITMAP();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xa8)]
        void Cylinder();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xa9)]
        void DrawTransparencyImage([MarshalAs(UnmanagedType.BStr)] string FilePath, int Left, int Top, int Width, int Height, int TransparencyColor, int TransparencyLevel);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(170)]
        void EdgeDetect(short Value);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xab)]
        void Emboss(short Value);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xac)]
        void FractalTrace(short Value);
        /// <summary>
        /// Server, user and password are three positional BSTRs, and the result is a 16-bit short.
        /// FtpLogoff (0xae) also returns a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xad)]
        short FtpLogin([MarshalAs(UnmanagedType.BStr)] string ServerName, [MarshalAs(UnmanagedType.BStr)] string UserName, [MarshalAs(UnmanagedType.BStr)] string Password);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xae)]
        short FtpLogoff();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xaf)]
        void Gamma(double Value, short Type);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xb0)]
        short GetBpp();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xb1)]
        int GetCurrentPageNumber();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xb2)]
        int GetHResolution();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xb3)]
        int GetVResolution();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(180)]
        void Grid3D(short Size, short Depth);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xb5)]
        void Halftone();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xb6)]
        void HueSaturation(short Hue, short Saturation);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xb7)]
        void Illusion(short Value);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xb8)]
        void InnerBevel(short Width, short Smooth);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xb9)]
        void Lens(double Value, bool KeepBack);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xba)]
        void LensFlare(int X, int Y);
        /// <summary>
        /// The argument is passed as an IUnknown pointer. For a managed object, the runtime
        /// supplies a COM-callable wrapper. SaveImageToDb (0xc7) passes its Field the same way.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xbb)]
        void LoadImageFromDb([MarshalAs(UnmanagedType.IUnknown)] object Field);
        /// <summary>
        /// Only a remote path is passed. Server and credentials are given only to FtpLogin, so any
        /// link between the two calls lives inside the control.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xbc)]
        void LoadImageFromFtp([MarshalAs(UnmanagedType.BStr)] string RemoteFilePath);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xbd)]
        void LoadImageFromUrl([MarshalAs(UnmanagedType.BStr)] string Url);
        /// <summary>
        /// Ratio is a short. LoadFrameWithRatio (0xf5) takes the same Ratio after an int page.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(190)]
        void LoadImageWithRatio([MarshalAs(UnmanagedType.BStr)] string FilePath, short Ratio);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xbf)]
        void LoadFrameFromUrl([MarshalAs(UnmanagedType.BStr)] string Url, int Page);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xc0)]
        void MedianFilter(short Value);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xc1)]
        void Mosaic(short Value);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xc2)]
        void Noisy(short Value);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xc3)]
        void OilPaint(short Value);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xc4)]
        void Posterize(short Value);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xc5)]
        void Ribbon(short Swing, short Frequency);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xc6)]
        void Ripple(short WaveLength, short Amplitude, bool IsSine);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xc7)]
        bool SaveImageToDb([MarshalAs(UnmanagedType.BStr)] string FilePath, [MarshalAs(UnmanagedType.IUnknown)] object Field);
        /// <summary>
        /// SetResolution takes horizontal then vertical ints. Reads go through
        /// GetHResolution/GetVResolution (0xb2, 0xb3) or GetImageXResolution/GetImageYResolution
        /// (250, 0xfb), which are separate entries.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(200)]
        void SetResolution(int HResolution, int VResolution);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xc9)]
        void Sharp(short Value);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xca)]
        void Shift(short Value);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xcb)]
        void SoftGlow(short Radius, short Brightness, short Contrast);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xcc)]
        void Solarize(short Value);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xcd)]
        void Splash(short Value);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xce)]
        void TileReflection(short Angle, short SquareSize, short Curvature);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xcf)]
        void Video(short Type);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xd0)]
        void Wave(short WaveLength, short Amplitude);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xd1)]
        void WhirlPinch(double Whirl, double Pinch);
        /// <summary>
        /// The seventeen EXIF getters from 210 (0xd2) to 0xe2 all return BSTR strings.
        /// GetExifISOSpeed (0xe3) is the only EXIF value returned as a number, a short.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(210)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetExifColorSpace();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xd3)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetExifDateTimeDigitized();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xd4)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetExifDateTimeOrig();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xd5)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetExifExposureBias();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xd6)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetExifExposureProg();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xd7)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetExifExposureTime();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xd8)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetExifFileSource();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xd9)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetExifFlash();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xda)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetExifFNumber();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xdb)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetExifFocalLength();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(220)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetExifFPXVer();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xdd)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetExifLightSource();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xde)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetExifMaxAperture();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xdf)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetExifMeteringMode();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xe0)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetExifSceneType();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xe1)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetExifUserComment();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xe2)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetExifVer();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xe3)]
        short GetExifISOSpeed();
        /// <summary>
        /// RotateByAngle takes any int angle. Rotate90, Rotate180 and Rotate270 are separate
        /// parameterless entries, not calls through this one.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xe4)]
        void RotateByAngle(int Angle);
        /// <summary>
        /// BitsPerSample comes back as a string, while SamplesPerPixel (230) is an int. Code
        /// combining the two must parse the first.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xe5)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetImageBitsPerSample();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(230)]
        int GetImageSamplesPerPixel();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xe7)]
        short GetImageFillOrder();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xe8)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetImageDocumentName();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xe9)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetImageHostComputer();
        /// <summary>
        /// These image-tag getters mix 16-bit short and 32-bit int results. A short result cannot
        /// carry values above 32767.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xea)]
        short GetImageOrientation();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xeb)]
        int GetImagePhotoMetric();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xec)]
        short GetImagePlanarConfig();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xed)]
        short GetImagePredictor();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xee)]
        short GetImageResolutionUnit();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xef)]
        int GetImageRowsPerStrip();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(240)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetImageSoftwareUsed();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xf1)]
        int GetImageSubfileType();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xf2)]
        void SetImageDocumentName([MarshalAs(UnmanagedType.BStr)] string DocumentName);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xf3)]
        void SetImageHostComputer([MarshalAs(UnmanagedType.BStr)] string HostComputer);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xf4)]
        void SetImageSoftwareUsed([MarshalAs(UnmanagedType.BStr)] string SoftwareUsed);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xf5)]
        void LoadFrameWithRatio([MarshalAs(UnmanagedType.BStr)] string FilePath, int Page, short Ratio);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xf6)]
        int GetImageHeight();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xf7)]
        int GetImageWidth();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xf8)]
        [return: MarshalAs(UnmanagedType.BStr)]
        string GetImagePageName();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xf9)]
        int GetImagePageNumber();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(250)]
        int GetImageXResolution();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xfb)]
        int GetImageYResolution();
        /// <summary>
        /// AppendPdfPage and AppendTifPage take a target path and report through a bool. SaveFrame
        /// and SavePdfPage add a bool marking the last frame or page.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xfc)]
        bool AppendPdfPage([MarshalAs(UnmanagedType.BStr)] string FilePath);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xfd)]
        bool AppendTifPage([MarshalAs(UnmanagedType.BStr)] string FilePath);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xfe)]
        bool SaveFrame([MarshalAs(UnmanagedType.BStr)] string FilePath, bool LastFrame);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0xff)]
        bool SavePdfPage([MarshalAs(UnmanagedType.BStr)] string FilePath, bool LastPage);
        /// <summary>
        /// SaveAsMultipagesTif takes no path, so its target can only come from state in the
        /// control, such as the path given to NewMultipagesTif. SaveAsMultipageTif (0x105) differs
        /// by one letter and takes its own path. The two are separate DispIds, and the PDF pair
        /// follows the same pattern.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x100)]
        bool SaveAsMultipagesTif();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x101)]
        void NewMultipagesTif([MarshalAs(UnmanagedType.BStr)] string FilePath);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x102)]
        void NewMultipagesPdf([MarshalAs(UnmanagedType.BStr)] string FilePath);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x103)]
        bool SaveAsMultipagesPdf();
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(260)]
        bool SaveAsMultipagePdf([MarshalAs(UnmanagedType.BStr)] string FilePath);
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x105)]
        bool SaveAsMultipageTif([MarshalAs(UnmanagedType.BStr)] string FilePath);
        /// <summary>
        /// Width, Height and Dpi are shorts, so the largest new image expressible here is 32767 ×
        /// 32767. BackColor is an OLE_COLOR, for example 0x00FFFFFF for white.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(0x106)]
        void NewImage(short Width, short Height, short Dpi, [ComAliasName("stdole.OLE_COLOR")] uint BackColor);
        /// <summary>
        /// -552 is the standard DISPID_ABOUTBOX.
        /// </summary>
        [MethodImpl(MethodImplOptions.PreserveSig | MethodImplOptions.InternalCall, MethodCodeType = MethodCodeType.Runtime), DispId(-552)]
        void AboutBox();

        /// <summary>
        /// The properties keep the DispIds that AxPictureViewerPro carries: the stock ones below zero
        /// (Appearance, BackColor, Enabled, ForeColor) and the control's own from 1 to 22. Colors are
        /// OLE_COLOR values, which the wrapper converts to and from System.Drawing.Color.
        /// </summary>
        [DispId(-520)]
        Appearance Appearance { get; set; }
        /// <summary>
        /// The uint holds an OLE_COLOR, such as 0x00000000 for black. The same layout applies to
        /// ForeColor, BorderColor and TextColor.
        /// </summary>
        [DispId(-501)]
        [ComAliasName("stdole.OLE_COLOR")] uint BackColor { get; set; }
        [DispId(-514)]
        bool Enabled { get; set; }
        [DispId(-513)]
        [ComAliasName("stdole.OLE_COLOR")] uint ForeColor { get; set; }
        /// <summary>
        /// Enum-typed properties cross Invoke as their underlying integer. Any value cast to the
        /// enum is sent, whether or not it is a named member.
        /// </summary>
        [DispId(1)]
        ImageAlign Align { get; set; }
        [DispId(2)]
        BackStyle BackStyle { get; set; }
        /// <summary>
        /// BorderWidth and ZoomValue are doubles sent as VT_R8. Gets and sets use the property-get
        /// and property-put forms of Invoke with the same DispId.
        /// </summary>
        [DispId(3)]
        double BorderWidth { get; set; }
        [DispId(4)]
        [ComAliasName("stdole.OLE_COLOR")] uint BorderColor { get; set; }
        [DispId(5)]
        bool ShowBorder { get; set; }
        [DispId(6)]
        double ZoomValue { get; set; }
        /// <summary>
        /// JpgQuality is an int with no range enforced on the managed side.
        /// </summary>
        [DispId(7)]
        int JpgQuality { get; set; }
        /// <summary>
        /// String properties carry no MarshalAs attribute. Through IDispatch they still travel
        /// inside a VARIANT as a BSTR.
        /// </summary>
        [DispId(8)]
        string TextFont { get; set; }
        [DispId(9)]
        bool TextBold { get; set; }
        [DispId(10)]
        [ComAliasName("stdole.OLE_COLOR")] uint TextColor { get; set; }
        [DispId(11)]
        bool TextItalic { get; set; }
        /// <summary>
        /// TextSize is a short, limiting values to 32767.
        /// </summary>
        [DispId(12)]
        short TextSize { get; set; }
        [DispId(13)]
        string LicenseKey { get; set; }
        [DispId(14)]
        TiffCompression TiffCompression { get; set; }
        [DispId(15)]
        bool SelectionMode { get; set; }
        [DispId(16)]
        bool MovementMode { get; set; }
        /// <summary>
        /// VFPAlign is a plain short, while Align (DispId 1) uses the ImageAlign enum. The two are
        /// distinct properties.
        /// </summary>
        [DispId(17)]
        short VFPAlign { get; set; }
        [DispId(18)]
        bool ScrollBarMode { get; set; }
        [DispId(19)]
        string FileName { get; set; }
        /// <summary>
        /// The property keeps its spelling, SumbitUndo. Binding uses DispId 20, so the spelling
        /// does not affect the call.
        /// </summary>
        [DispId(20)]
        bool SumbitUndo { get; set; }
        /// <summary>
        /// CenterValueX and CenterValueY are separate 32-bit int properties. Setting a point takes
        /// two property-put calls.
        /// </summary>
        [DispId(21)]
        int CenterValueX { get; set; }
        [DispId(22)]
        int CenterValueY { get; set; }
    }
}
