namespace PICTUREVIEWERPROLib
{
    using System;
    using System.Diagnostics.CodeAnalysis;
    using System.Runtime.InteropServices;
    using System.Runtime.InteropServices.ComTypes;

    /// <summary>
    /// Values cross the COM boundary as integers, so each member must keep its number and order.
    /// </summary>
    [Guid("374008D6-5307-49C5-B730-9C36950EC2C0")]
    public enum TiffCompression
    {
        /// <summary>
        /// Zero is the default, so an unset field means LZW.
        /// </summary>
        CompressionLZW = 0,
        CompressionCCITT3 = 1,
        CompressionCCITT4 = 2,
        CompressionRle = 3,
        CompressionNone = 4
    }

    public enum Appearance
    {
        AppearanceFlat = 0,
        Appearance3D = 1
    }

    /// <summary>
    /// The same eight places, in the same order, as the VFPAlign values that Form1 lists.
    /// </summary>
    public enum ImageAlign
    {
        AlignNone = 0,
        AlignTop = 1,
        AlignTopLeft = 2,
        AlignTopRight = 3,
        AlignCenter = 4,
        AlignBottom = 5,
        AlignBottomLeft = 6,
        AlignBottomRight = 7
    }

    /// <summary>
    /// 0 fills the background with BackColor; every other value n is a hatch pattern, in the
    /// order of System.Drawing.Drawing2D.HatchStyle (n - 1), drawn in ForeColor on BackColor.
    /// </summary>
    public enum BackStyle
    {
        StyleSolid = 0,
        StyleHorizontal = 1,
        StyleVertical = 2,
        StyleForwardDiagonal = 3,
        StyleBackwardDiagonal = 4,
        StyleCross = 5,
        StyleDiagonalCross = 6,
        Style5Percent = 7,
        Style10Percent = 8,
        Style20Percent = 9,
        Style25Percent = 10,
        Style30Percent = 11,
        Style40Percent = 12,
        Style50Percent = 13,
        Style60Percent = 14,
        Style70Percent = 15,
        Style75Percent = 16,
        Style80Percent = 17,
        Style90Percent = 18,
        StyleLightDownwardDiagonal = 19,
        StyleLightUpwardDiagonal = 20,
        StyleDarkDownwardDiagonal = 21,
        StyleDarkUpwardDiagonal = 22,
        StyleWideDownwardDiagonal = 23,
        StyleWideUpwardDiagonal = 24,
        StyleLightVertical = 25,
        StyleLightHorizontal = 26,
        StyleNarrowVertical = 27,
        StyleNarrowHorizontal = 28,
        StyleDarkVertical = 29,
        StyleDarkHorizontal = 30,
        StyleDashedDownwardDiagonal = 31,
        StyleDashedUpwardDiagonal = 32,
        StyleDashedHorizontal = 33,
        StyleDashedVertical = 34,
        StyleSmallConfetti = 35,
        StyleLargeConfetti = 36,
        StyleZigZag = 37,
        StyleWave = 38,
        StyleDiagonalBrick = 39,
        StyleHorizontalBrick = 40,
        StyleWeave = 41,
        StylePlaid = 42,
        StyleDivot = 43,
        StyleDottedGrid = 44,
        StyleDottedDiamond = 45,
        StyleShingle = 46,
        StyleTrellis = 47,
        StyleSphere = 48,
        StyleSmallGrid = 49,
        StyleSmallCheckerBoard = 50,
        StyleLargeCheckerBoard = 51,
        StyleOutlinedDiamond = 52,
        StyleSolidDiamond = 53
    }

    /// <summary>
    /// The control's event source. The DispIds are the stock OLE event IDs for Click, DblClick
    /// and the mouse events; X and Y are in the control's pixels.
    /// </summary>
    [InterfaceType(ComInterfaceType.InterfaceIsIDispatch), TypeLibType(TypeLibTypeFlags.FHidden | TypeLibTypeFlags.FDispatchable)]
    public interface _DPictureViewerProEvents
    {
        [DispId(-600)]
        void Click();
        [DispId(-601)]
        void DblClick();
        [DispId(-605)]
        void MouseDown(short Button, short Shift, int X, int Y);
        [DispId(-606)]
        void MouseMove(short Button, short Shift, int X, int Y);
        [DispId(-607)]
        void MouseUp(short Button, short Shift, int X, int Y);
    }

    public delegate void _DPictureViewerProEvents_ClickEventHandler();
    public delegate void _DPictureViewerProEvents_DblClickEventHandler();
    public delegate void _DPictureViewerProEvents_MouseDownEventHandler(short Button, short Shift, int X, int Y);
    public delegate void _DPictureViewerProEvents_MouseMoveEventHandler(short Button, short Shift, int X, int Y);
    public delegate void _DPictureViewerProEvents_MouseUpEventHandler(short Button, short Shift, int X, int Y);

    /// <summary>
    /// The events of _DPictureViewerProEvents as .NET events, as the coclass exposes them.
    /// </summary>
    [ComVisible(false)]
    public interface _DPictureViewerProEvents_Event
    {
        event _DPictureViewerProEvents_ClickEventHandler Click;
        event _DPictureViewerProEvents_DblClickEventHandler DblClick;
        event _DPictureViewerProEvents_MouseDownEventHandler MouseDown;
        event _DPictureViewerProEvents_MouseMoveEventHandler MouseMove;
        event _DPictureViewerProEvents_MouseUpEventHandler MouseUp;
    }

    /// <summary>
    /// The coclass interface: the control's methods and properties with its events.
    /// </summary>
    [ComImport, Guid("CDADC701-BC02-4A2B-86DA-41FAACB02F70"), CoClass(typeof(PictureViewerProClass))]
    public interface PictureViewerPro : _DPictureViewerPro, _DPictureViewerProEvents_Event
    {
    }
}
