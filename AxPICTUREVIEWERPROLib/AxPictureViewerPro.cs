/*
 * Hosts a COM image-viewer control inside a Windows Forms control and exposes its properties,
 * image operations and events as ordinary .NET members. The constructor passes the CLSID to the
 * AxHost base, AttachInterfaces casts the hosted object into the shared ocx field, and CreateSink
 * connects an event multicaster through a connection-point cookie that DetachSink later
 * disconnects. Almost every property and method then runs the same two steps: EnsureOcx throws a
 * named InvalidActiveXStateException while ocx is null, and otherwise the call goes to ocx with
 * its arguments and result passed through. BackColor, ForeColor and Enabled differ: they cache
 * values on the base control and read from ocx only once it exists and PropsValid reports true.
 * The five public events are fired only through the internal Raise methods at the end of the
 * class.
 */
namespace AxPICTUREVIEWERPROLib {
    using System.ComponentModel;
    using System.Drawing;
    using System.Runtime.InteropServices;

    /// <summary>
    /// AxHost wrapper around the ActiveX viewer. Nearly every member forwards one call to the
    /// control interface after checking that the interface is available.
    /// </summary>
    [DesignTimeVisible(true)]
    [System.Windows.Forms.AxHost.Clsid("{845bdc98-34e7-48b2-9f33-d0179a6b9f14}")]
    public class AxPictureViewerPro : ActiveXStandIn.AxHost {
        /// <summary>
        /// Null until AttachInterfaces succeeds. Every wrapper member checks it through EnsureOcx
        /// before use.
        /// </summary>
        private PICTUREVIEWERPROLib._DPictureViewerPro ocx;
        /// <summary>
        /// Created in CreateSink with a reference back to this wrapper and handed to the
        /// connection-point cookie as the sink object. DetachSink does not clear it; only the
        /// cookie's connection is dropped there.
        /// </summary>
        private AxPictureViewerProEventMulticaster eventMulticaster;
        /// <summary>
        /// The connection between the control's event interface and eventMulticaster. It stays null
        /// until the ConnectionPointCookie constructor in CreateSink returns, and DetachSink calls
        /// Disconnect on it without a null check, relying on its catch block.
        /// </summary>
        private ConnectionPointCookie cookie;

        /// <summary>
        /// These are named MouseUpEvent, MouseMoveEvent and MouseDownEvent so they do not hide the
        /// inherited Control mouse events. They carry the ActiveX control's own event arguments.
        /// </summary>
        public event _DPictureViewerProEvents_MouseUpEventHandler MouseUpEvent;
        /// <summary>
        /// Fired only from RaiseOnMouseMoveEvent. The handler receives the control's own event
        /// argument class, not the Windows Forms MouseEventArgs, so position and button data arrive
        /// in whatever shape that class defines.
        /// </summary>
        public event _DPictureViewerProEvents_MouseMoveEventHandler MouseMoveEvent;
        /// <summary>
        /// Fired only from RaiseOnMouseDownEvent, with the control's own mouse-down argument class
        /// rather than MouseEventArgs.
        /// </summary>
        public event _DPictureViewerProEvents_MouseDownEventHandler MouseDownEvent;
        /// <summary>
        /// Uses the plain EventHandler signature. Control's own double-click event is named
        /// DoubleClick, so this name does not clash and keeps the control's spelling.
        /// </summary>
        public event System.EventHandler DblClick;
        /// <summary>
        /// Named ClickEvent so it does not clash with the inherited Control.Click.
        /// </summary>
        public event System.EventHandler ClickEvent;

        /// <summary>
        /// The GUID here is the same CLSID as the class attribute. Changing one without the other
        /// creates a different or missing control.
        /// </summary>
        public AxPictureViewerPro() : base("845bdc98-34e7-48b2-9f33-d0179a6b9f14") {
            // Registers AboutBox so the control's About dialog is offered at design time.
            SetAboutBoxDelegate(new AboutBoxDelegate(AboutBox));
        }

        /// <summary>
        /// Throws InvalidActiveXStateException when the control has not been created yet, or when
        /// AttachInterfaces failed to cast it. This turns a NullReferenceException into an error
        /// that names the member and whether it was a get, set or method call.
        /// </summary>
        private void EnsureOcx(string memberName, ActiveXInvokeKind kind = ActiveXInvokeKind.MethodInvoke) {
            // ocx is the only state checked here. PropsValid is not consulted, so a method call
            // goes through as soon as AttachInterfaces has cast the control, even in a state where
            // the color getters still return base values.
            if (ocx == null) {
                // kind defaults to MethodInvoke, so a call such as EnsureOcx("LoadImage") reports
                // a method invocation, while every property accessor in this class passes
                // PropertyGet or PropertySet explicitly so the error says which accessor failed.
                throw new InvalidActiveXStateException(memberName, kind);
            }
        }

        /// <summary>
        /// Hidden from designer serialization, so the value is never written into form designer
        /// code and has to be set at run time. The same applies to every property marked this way.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(-520)]
        public virtual PICTUREVIEWERPROLib.Appearance Appearance {
            // Appearance uses the standard stock dispatch ID -520. Unlike BackColor it has no base
            // fallback, so reading it before AttachInterfaces has set ocx throws from EnsureOcx
            // instead of returning a default.
            get { EnsureOcx("Appearance", ActiveXInvokeKind.PropertyGet); return ocx.Appearance; }
            // The enum value goes to the control as is. The wrapper neither caches it nor checks
            // it against the defined enum members.
            set { EnsureOcx("Appearance", ActiveXInvokeKind.PropertySet); ocx.Appearance = value; }
        }

        /// <summary>
        /// The OLE color is a 32-bit unsigned value. It is converted to and from
        /// System.Drawing.Color with the AxHost helpers.
        /// </summary>
        [ComAliasName("System.UInt32")]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [Browsable(true)]
        [DispId(-501)]
        public override Color BackColor {
            get {
                // Before the control exists, or while its properties are not valid, the value
                // cached in the base class is returned.
                if (ocx != null && PropsValid()) {
                    // ocx.BackColor holds the raw unsigned OLE value, and GetColorFromOleColor
                    // turns it into a Color, so this override keeps the Color type that the
                    // Control base class defines. -501 is the standard stock dispatch ID for
                    // BackColor.
                    return GetColorFromOleColor(ocx.BackColor);
                }
                // Also reached when ocx exists but PropsValid returns false, so a control that is
                // attached but not yet ready still reports the cached base color rather than
                // calling into COM.
                return base.BackColor;
            }
            set {
                // The base value is stored first, so a color set before the control is created is
                // still kept. It is pushed to the control only once ocx is available.
                base.BackColor = value;
                // Only the null check is made here, not PropsValid, so a set goes to the control
                // whenever ocx exists, even while the getter would still read the base value.
                if (ocx != null) {
                    // GetOleColorFromColor produces the unsigned OLE form the control stores, the
                    // same conversion BorderColor and TextColor use on their setters.
                    ocx.BackColor = GetOleColorFromColor(value);
                }
            }
        }

        /// <summary>
        /// -514 is the standard OLE dispatch ID for Enabled.
        /// </summary>
        [DispId(-514)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [Browsable(true)]
        public override bool Enabled {
            get {
                // Falls back to base.Enabled until the control exists and its properties are
                // valid.
                if (ocx != null && PropsValid()) {
                    // Once the control is attached and ready, the value comes from the control
                    // itself, not from base.Enabled, so the two can differ if the control changes
                    // its own state.
                    return ocx.Enabled;
                }
                return base.Enabled;
            }
            set {
                // Storing the value on the base first keeps the host control's state in step even
                // while ocx is null.
                base.Enabled = value;
                if (ocx != null) {
                    // Forwarded only after base.Enabled has been set, so the host control and the
                    // COM control are updated in that order.
                    ocx.Enabled = value;
                }
            }
        }

        /// <summary>
        /// -513 is the standard stock dispatch ID for ForeColor. Because ForeColor is a virtual
        /// override of the Control property, framework code that reads ForeColor on this control
        /// also goes through this getter.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(-513)]
        [ComAliasName("System.UInt32")]
        [Browsable(true)]
        public override Color ForeColor {
            get {
                // Uses the same fallback as BackColor: the base value is returned until the
                // control is ready.
                if (ocx != null && PropsValid()) {
                    // Same conversion as BackColor: the control's unsigned OLE value becomes a
                    // Color through GetColorFromOleColor.
                    return GetColorFromOleColor(ocx.ForeColor);
                }
                return base.ForeColor;
            }
            set {
                // The value is cached on the base before being forwarded, so it survives calls
                // made before the control is created.
                base.ForeColor = value;
                if (ocx != null) {
                    // The value reaches the control only when ocx is non-null. Before that, only
                    // the base copy set above exists.
                    ocx.ForeColor = GetOleColorFromColor(value);
                }
            }
        }

        /// <summary>
        /// Dispatch IDs 1 to 22 number the control's own properties in sequence, from Align here
        /// down to CenterValueY. Each of these accessors throws through EnsureOcx before ocx is
        /// set, rather than falling back to a cached value.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(1)]
        public virtual PICTUREVIEWERPROLib.ImageAlign Align {
            get { EnsureOcx("Align", ActiveXInvokeKind.PropertyGet); return ocx.Align; }
            set { EnsureOcx("Align", ActiveXInvokeKind.PropertySet); ocx.Align = value; }
        }

        /// <summary>
        /// The BackStyle enum from the control's type library passes through unchanged. The base
        /// Control has no property with this name, so nothing is cached on the wrapper side.
        /// </summary>
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(2)]
        public virtual PICTUREVIEWERPROLib.BackStyle BackStyle {
            get { EnsureOcx("BackStyle", ActiveXInvokeKind.PropertyGet); return ocx.BackStyle; }
            set { EnsureOcx("BackStyle", ActiveXInvokeKind.PropertySet); ocx.BackStyle = value; }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(3)]
        public virtual double BorderWidth {
            // A double in the control's own units. No range or sign check happens here, so a
            // negative or zero width reaches the control exactly as given.
            get { EnsureOcx("BorderWidth", ActiveXInvokeKind.PropertyGet); return ocx.BorderWidth; }
            set { EnsureOcx("BorderWidth", ActiveXInvokeKind.PropertySet); ocx.BorderWidth = value; }
        }

        [ComAliasName("System.UInt32")]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(4)]
        public virtual Color BorderColor {
            // Converted through OLE color both ways. Unlike BackColor, this throws when ocx is
            // null instead of falling back.
            get { EnsureOcx("BorderColor", ActiveXInvokeKind.PropertyGet); return GetColorFromOleColor(ocx.BorderColor); }
            // Converts through GetOleColorFromColor to the unsigned OLE form that the control
            // stores, as the BackColor setter does.
            set { EnsureOcx("BorderColor", ActiveXInvokeKind.PropertySet); ocx.BorderColor = GetOleColorFromColor(value); }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(5)]
        public virtual bool ShowBorder {
            // A plain bool pass-through. It is independent of BorderWidth and BorderColor, each of
            // which is a separate round trip to the control.
            get { EnsureOcx("ShowBorder", ActiveXInvokeKind.PropertyGet); return ocx.ShowBorder; }
            set { EnsureOcx("ShowBorder", ActiveXInvokeKind.PropertySet); ocx.ShowBorder = value; }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(6)]
        public virtual double ZoomValue {
            // The zoom factor is not cached on the wrapper, so each read asks the control afresh,
            // and a value changed by ZoomByClick, ZoomToFit or the other zoom methods is seen on
            // the next read.
            get { EnsureOcx("ZoomValue", ActiveXInvokeKind.PropertyGet); return ocx.ZoomValue; }
            set { EnsureOcx("ZoomValue", ActiveXInvokeKind.PropertySet); ocx.ZoomValue = value; }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(7)]
        public virtual int JpgQuality {
            // An int passed unchanged. Any valid range is left to the control; the wrapper does no
            // clamping.
            get { EnsureOcx("JpgQuality", ActiveXInvokeKind.PropertyGet); return ocx.JpgQuality; }
            set { EnsureOcx("JpgQuality", ActiveXInvokeKind.PropertySet); ocx.JpgQuality = value; }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(8)]
        public virtual string TextFont {
            // A font name string. The control also exposes GetTextFont(index) and GetTextFontCount
            // further down, which can be used to list names before assigning one here.
            get { EnsureOcx("TextFont", ActiveXInvokeKind.PropertyGet); return ocx.TextFont; }
            set { EnsureOcx("TextFont", ActiveXInvokeKind.PropertySet); ocx.TextFont = value; }
        }

        [DispId(9)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool TextBold {
            // TextBold, TextItalic, TextSize, TextFont and TextColor are separate properties, so
            // changing a whole text style takes one control call per property.
            get { EnsureOcx("TextBold", ActiveXInvokeKind.PropertyGet); return ocx.TextBold; }
            set { EnsureOcx("TextBold", ActiveXInvokeKind.PropertySet); ocx.TextBold = value; }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [ComAliasName("System.UInt32")]
        [DispId(10)]
        public virtual Color TextColor {
            // Converted through OLE color in both directions. It throws from EnsureOcx while the
            // control is not attached.
            get { EnsureOcx("TextColor", ActiveXInvokeKind.PropertyGet); return GetColorFromOleColor(ocx.TextColor); }
            // The setter throws from EnsureOcx before conversion when ocx is null, so the
            // conversion is never attempted on a missing control.
            set { EnsureOcx("TextColor", ActiveXInvokeKind.PropertySet); ocx.TextColor = GetOleColorFromColor(value); }
        }

        [DispId(11)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool TextItalic {
            get { EnsureOcx("TextItalic", ActiveXInvokeKind.PropertyGet); return ocx.TextItalic; }
            set { EnsureOcx("TextItalic", ActiveXInvokeKind.PropertySet); ocx.TextItalic = value; }
        }

        [DispId(12)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short TextSize {
            // A short, so sizes are limited to the Int16 range. An int variable needs an explicit
            // (short) cast before it can be assigned.
            get { EnsureOcx("TextSize", ActiveXInvokeKind.PropertyGet); return ocx.TextSize; }
            set { EnsureOcx("TextSize", ActiveXInvokeKind.PropertySet); ocx.TextSize = value; }
        }

        [DispId(13)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string LicenseKey {
            // The string goes straight to the control. The wrapper keeps no copy, and each read
            // calls the control again.
            get { EnsureOcx("LicenseKey", ActiveXInvokeKind.PropertyGet); return ocx.LicenseKey; }
            set { EnsureOcx("LicenseKey", ActiveXInvokeKind.PropertySet); ocx.LicenseKey = value; }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(14)]
        public virtual PICTUREVIEWERPROLib.TiffCompression TiffCompression {
            // An enum from the control's type library passed as is. GetTifCompression further down
            // is a different member that takes a file path and returns a string.
            get { EnsureOcx("TiffCompression", ActiveXInvokeKind.PropertyGet); return ocx.TiffCompression; }
            set { EnsureOcx("TiffCompression", ActiveXInvokeKind.PropertySet); ocx.TiffCompression = value; }
        }

        [DispId(15)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool SelectionMode {
            // The GetSelectionLeft, GetSelectionTop, GetSelectionWidth and GetSelectionHeight
            // methods further down each read one part of the selection from the control in a
            // separate call.
            get { EnsureOcx("SelectionMode", ActiveXInvokeKind.PropertyGet); return ocx.SelectionMode; }
            set { EnsureOcx("SelectionMode", ActiveXInvokeKind.PropertySet); ocx.SelectionMode = value; }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(16)]
        public virtual bool MovementMode {
            // A plain bool pass-through with no interaction with SelectionMode on this side. Any
            // exclusivity between the two modes is the control's concern.
            get { EnsureOcx("MovementMode", ActiveXInvokeKind.PropertyGet); return ocx.MovementMode; }
            set { EnsureOcx("MovementMode", ActiveXInvokeKind.PropertySet); ocx.MovementMode = value; }
        }

        [DispId(17)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual short VFPAlign {
            // A short passed unchanged. It is a separate interface member from the Align enum
            // property above, and setting one does not touch the other here.
            get { EnsureOcx("VFPAlign", ActiveXInvokeKind.PropertyGet); return ocx.VFPAlign; }
            set { EnsureOcx("VFPAlign", ActiveXInvokeKind.PropertySet); ocx.VFPAlign = value; }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(18)]
        public virtual bool ScrollBarMode {
            // The scroll positions themselves are read and stored through GetHorzScrollBarPos,
            // GetVertScrollBarPos, SetScrollBarPos, SaveScrollBarPos and RestoreScrollBarPos
            // further down.
            get { EnsureOcx("ScrollBarMode", ActiveXInvokeKind.PropertyGet); return ocx.ScrollBarMode; }
            set { EnsureOcx("ScrollBarMode", ActiveXInvokeKind.PropertySet); ocx.ScrollBarMode = value; }
        }

        [DispId(19)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual string FileName {
            // The path string is forwarded without any existence check. Whatever the control does
            // with an invalid path surfaces from this setter.
            get { EnsureOcx("FileName", ActiveXInvokeKind.PropertyGet); return ocx.FileName; }
            set { EnsureOcx("FileName", ActiveXInvokeKind.PropertySet); ocx.FileName = value; }
        }

        /// <summary>
        /// The name is spelled as the control's interface exposes it and must match that member.
        /// </summary>
        [DispId(20)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual bool SumbitUndo {
            // A bool forwarded both ways. GetUndo and Undo further down are separate control
            // members, and the wrapper keeps no undo state of its own.
            get { EnsureOcx("SumbitUndo", ActiveXInvokeKind.PropertyGet); return ocx.SumbitUndo; }
            set { EnsureOcx("SumbitUndo", ActiveXInvokeKind.PropertySet); ocx.SumbitUndo = value; }
        }

        [DispId(21)]
        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        public virtual int CenterValueX {
            // CenterValueX and CenterValueY are separate int properties, so setting a centre point
            // takes two round trips to the control, and a reader between them sees one new and one
            // old coordinate.
            get { EnsureOcx("CenterValueX", ActiveXInvokeKind.PropertyGet); return ocx.CenterValueX; }
            set { EnsureOcx("CenterValueX", ActiveXInvokeKind.PropertySet); ocx.CenterValueX = value; }
        }

        [DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)]
        [DispId(22)]
        public virtual int CenterValueY {
            get { EnsureOcx("CenterValueY", ActiveXInvokeKind.PropertyGet); return ocx.CenterValueY; }
            set { EnsureOcx("CenterValueY", ActiveXInvokeKind.PropertySet); ocx.CenterValueY = value; }
        }

        /// <summary>
        /// Also the target of the AboutBoxDelegate registered in the constructor, so the
        /// design-time About path throws InvalidActiveXStateException too when ocx is still null.
        /// </summary>
        public virtual void AboutBox() {
            EnsureOcx("AboutBox");
            ocx.AboutBox();
        }

        /// <summary>
        /// Width, height and dpi are shorts, so values above 32767 cannot be passed. backColor is a
        /// raw unsigned color value, not a Color.
        /// </summary>
        public virtual void NewImage(short width, short height, short dpi, uint backColor) {
            // Literal arguments such as NewImage(800, 600, 96, 0) fit short without casts, but an
            // int variable needs (short), and in an unchecked context (short)40000 wraps to -25536
            // before it ever reaches the control.
            EnsureOcx("NewImage");
            ocx.NewImage(width, height, dpi, backColor);
        }

        /// <summary>
        /// The returned bool is whatever the control reports. No exception is raised here when a
        /// save fails.
        /// </summary>
        public virtual bool SaveAsMultipageTif(string filePath) {
            EnsureOcx("SaveAsMultipageTif");
            return ocx.SaveAsMultipageTif(filePath);
        }

        /// <summary>
        /// Same pattern as SaveAsMultipageTif: the control's bool result is returned without being
        /// turned into an exception.
        /// </summary>
        public virtual bool SaveAsMultipagePdf(string filePath) {
            EnsureOcx("SaveAsMultipagePdf");
            return ocx.SaveAsMultipagePdf(filePath);
        }

        /// <summary>
        /// Takes no path, unlike SaveAsMultipagePdf. Within the multipages PDF family, the only
        /// path passed on this wrapper is the one given to NewMultipagesPdf.
        /// </summary>
        public virtual bool SaveAsMultipagesPdf() {
            EnsureOcx("SaveAsMultipagesPdf");
            return ocx.SaveAsMultipagesPdf();
        }

        /// <summary>
        /// Returns nothing, so the caller gets no result value. A failure can surface here only as
        /// an exception from the COM call itself.
        /// </summary>
        public virtual void NewMultipagesPdf(string filePath) {
            EnsureOcx("NewMultipagesPdf");
            ocx.NewMultipagesPdf(filePath);
        }

        /// <summary>
        /// Takes the path for the multipages TIFF family. SaveAsMultipagesTif further down takes
        /// none.
        /// </summary>
        public virtual void NewMultipagesTif(string filePath) {
            EnsureOcx("NewMultipagesTif");
            ocx.NewMultipagesTif(filePath);
        }

        public virtual bool SaveAsMultipagesTif() {
            EnsureOcx("SaveAsMultipagesTif");
            return ocx.SaveAsMultipagesTif();
        }

        /// <summary>
        /// lastPage is passed straight to the control with no checks in this wrapper.
        /// </summary>
        public virtual bool SavePdfPage(string filePath, bool lastPage) {
            // The bool result comes from the control unchanged; false is not turned into an
            // exception.
            EnsureOcx("SavePdfPage");
            return ocx.SavePdfPage(filePath, lastPage);
        }

        /// <summary>
        /// lastFrame is passed straight to the control with no checks in this wrapper.
        /// </summary>
        public virtual bool SaveFrame(string filePath, bool lastFrame) {
            EnsureOcx("SaveFrame");
            return ocx.SaveFrame(filePath, lastFrame);
        }

        /// <summary>
        /// Appends by path and returns the control's bool, so callers must test the result to know
        /// whether a page was added.
        /// </summary>
        public virtual bool AppendTifPage(string filePath) {
            EnsureOcx("AppendTifPage");
            return ocx.AppendTifPage(filePath);
        }

        /// <summary>
        /// The PDF twin of AppendTifPage, with the same path-in, bool-out shape.
        /// </summary>
        public virtual bool AppendPdfPage(string filePath) {
            EnsureOcx("AppendPdfPage");
            return ocx.AppendPdfPage(filePath);
        }

        /// <summary>
        /// Returns an int from the control. GetVResolution and GetHResolution further down are
        /// separate calls, and the wrapper does not relate the two pairs.
        /// </summary>
        public virtual int GetImageYResolution() {
            EnsureOcx("GetImageYResolution");
            return ocx.GetImageYResolution();
        }

        public virtual int GetImageXResolution() {
            EnsureOcx("GetImageXResolution");
            return ocx.GetImageXResolution();
        }

        /// <summary>
        /// A separate member from GetCurrentPageNumber further down; each calls its own interface
        /// method.
        /// </summary>
        public virtual int GetImagePageNumber() {
            EnsureOcx("GetImagePageNumber");
            return ocx.GetImagePageNumber();
        }

        public virtual string GetImagePageName() {
            EnsureOcx("GetImagePageName");
            return ocx.GetImagePageName();
        }

        /// <summary>
        /// GetImageWidth, GetCurrentImageWidth and GetWidth are three separate control calls. This
        /// wrapper maps each by name and adds no conversion between them.
        /// </summary>
        public virtual int GetImageWidth() {
            EnsureOcx("GetImageWidth");
            return ocx.GetImageWidth();
        }

        public virtual int GetImageHeight() {
            EnsureOcx("GetImageHeight");
            return ocx.GetImageHeight();
        }

        /// <summary>
        /// The page and ratio are forwarded as they are. Any range checking is left to the control.
        /// </summary>
        public virtual void LoadFrameWithRatio(string filePath, int page, short ratio) {
            EnsureOcx("LoadFrameWithRatio");
            ocx.LoadFrameWithRatio(filePath, page, ratio);
        }

        /// <summary>
        /// Each SetImage and GetImage metadata pair forwards one string. A set here updates nothing
        /// on the wrapper side, so the matching getter always asks the control.
        /// </summary>
        public virtual void SetImageSoftwareUsed(string softwareUsed) {
            EnsureOcx("SetImageSoftwareUsed");
            ocx.SetImageSoftwareUsed(softwareUsed);
        }

        public virtual void SetImageHostComputer(string hostComputer) {
            EnsureOcx("SetImageHostComputer");
            ocx.SetImageHostComputer(hostComputer);
        }

        public virtual void SetImageDocumentName(string documentName) {
            EnsureOcx("SetImageDocumentName");
            ocx.SetImageDocumentName(documentName);
        }

        /// <summary>
        /// Tag readers like this one return int, short or string exactly as typed on the control
        /// interface. Changing a return type here would need a matching interface change to
        /// compile.
        /// </summary>
        public virtual int GetImageSubfileType() {
            EnsureOcx("GetImageSubfileType");
            return ocx.GetImageSubfileType();
        }

        public virtual string GetImageSoftwareUsed() {
            EnsureOcx("GetImageSoftwareUsed");
            return ocx.GetImageSoftwareUsed();
        }

        public virtual int GetImageRowsPerStrip() {
            EnsureOcx("GetImageRowsPerStrip");
            return ocx.GetImageRowsPerStrip();
        }

        /// <summary>
        /// Returns short, while GetImageXResolution and GetImageYResolution return int, so the two
        /// kinds of value arrive in different integer widths.
        /// </summary>
        public virtual short GetImageResolutionUnit() {
            EnsureOcx("GetImageResolutionUnit");
            return ocx.GetImageResolutionUnit();
        }

        public virtual short GetImagePredictor() {
            EnsureOcx("GetImagePredictor");
            return ocx.GetImagePredictor();
        }

        public virtual short GetImagePlanarConfig() {
            EnsureOcx("GetImagePlanarConfig");
            return ocx.GetImagePlanarConfig();
        }

        public virtual int GetImagePhotoMetric() {
            EnsureOcx("GetImagePhotoMetric");
            return ocx.GetImagePhotoMetric();
        }

        public virtual short GetImageOrientation() {
            EnsureOcx("GetImageOrientation");
            return ocx.GetImageOrientation();
        }

        public virtual string GetImageHostComputer() {
            EnsureOcx("GetImageHostComputer");
            return ocx.GetImageHostComputer();
        }

        public virtual string GetImageDocumentName() {
            EnsureOcx("GetImageDocumentName");
            return ocx.GetImageDocumentName();
        }

        public virtual short GetImageFillOrder() {
            EnsureOcx("GetImageFillOrder");
            return ocx.GetImageFillOrder();
        }

        public virtual int GetImageSamplesPerPixel() {
            EnsureOcx("GetImageSamplesPerPixel");
            return ocx.GetImageSamplesPerPixel();
        }

        /// <summary>
        /// Returns a string rather than a number, as typed on the control interface, so callers
        /// must parse it themselves if they need numeric values.
        /// </summary>
        public virtual string GetImageBitsPerSample() {
            EnsureOcx("GetImageBitsPerSample");
            return ocx.GetImageBitsPerSample();
        }

        /// <summary>
        /// Takes any int angle. Rotate90, Rotate180 and Rotate270 further down are separate
        /// fixed-angle calls, not wrappers around this one.
        /// </summary>
        public virtual void RotateByAngle(int angle) {
            EnsureOcx("RotateByAngle");
            ocx.RotateByAngle(angle);
        }

        /// <summary>
        /// The only EXIF reader here with a numeric return, a short. Every other GetExif member
        /// returns a string from the control as it is.
        /// </summary>
        public virtual short GetExifISOSpeed() {
            EnsureOcx("GetExifISOSpeed");
            return ocx.GetExifISOSpeed();
        }

        public virtual string GetExifVer() {
            EnsureOcx("GetExifVer");
            return ocx.GetExifVer();
        }

        public virtual string GetExifUserComment() {
            EnsureOcx("GetExifUserComment");
            return ocx.GetExifUserComment();
        }

        public virtual string GetExifSceneType() {
            EnsureOcx("GetExifSceneType");
            return ocx.GetExifSceneType();
        }

        public virtual string GetExifMeteringMode() {
            EnsureOcx("GetExifMeteringMode");
            return ocx.GetExifMeteringMode();
        }

        public virtual string GetExifMaxAperture() {
            EnsureOcx("GetExifMaxAperture");
            return ocx.GetExifMaxAperture();
        }

        public virtual string GetExifLightSource() {
            EnsureOcx("GetExifLightSource");
            return ocx.GetExifLightSource();
        }

        public virtual string GetExifFPXVer() {
            EnsureOcx("GetExifFPXVer");
            return ocx.GetExifFPXVer();
        }

        public virtual string GetExifFocalLength() {
            EnsureOcx("GetExifFocalLength");
            return ocx.GetExifFocalLength();
        }

        public virtual string GetExifFNumber() {
            EnsureOcx("GetExifFNumber");
            return ocx.GetExifFNumber();
        }

        public virtual string GetExifFlash() {
            EnsureOcx("GetExifFlash");
            return ocx.GetExifFlash();
        }

        public virtual string GetExifFileSource() {
            EnsureOcx("GetExifFileSource");
            return ocx.GetExifFileSource();
        }

        public virtual string GetExifExposureTime() {
            EnsureOcx("GetExifExposureTime");
            return ocx.GetExifExposureTime();
        }

        public virtual string GetExifExposureProg() {
            EnsureOcx("GetExifExposureProg");
            return ocx.GetExifExposureProg();
        }

        public virtual string GetExifExposureBias() {
            EnsureOcx("GetExifExposureBias");
            return ocx.GetExifExposureBias();
        }

        /// <summary>
        /// The date comes back as a string. No DateTime parsing happens in this wrapper, so the
        /// format is whatever the control produces.
        /// </summary>
        public virtual string GetExifDateTimeOrig() {
            EnsureOcx("GetExifDateTimeOrig");
            return ocx.GetExifDateTimeOrig();
        }

        public virtual string GetExifDateTimeDigitized() {
            EnsureOcx("GetExifDateTimeDigitized");
            return ocx.GetExifDateTimeDigitized();
        }

        public virtual string GetExifColorSpace() {
            EnsureOcx("GetExifColorSpace");
            return ocx.GetExifColorSpace();
        }

        /// <summary>
        /// Both factors are doubles passed unchanged. Many effect methods below take shorts
        /// instead, so callers holding int values must cast for those.
        /// </summary>
        public virtual void WhirlPinch(double whirl, double pinch) {
            EnsureOcx("WhirlPinch");
            ocx.WhirlPinch(whirl, pinch);
        }

        public virtual void Wave(short waveLength, short amplitude) {
            EnsureOcx("Wave");
            ocx.Wave(waveLength, amplitude);
        }

        /// <summary>
        /// type is a short code interpreted by the control. The wrapper defines no enum or check
        /// for it.
        /// </summary>
        public virtual void Video(short type) {
            EnsureOcx("Video");
            ocx.Video(type);
        }

        public virtual void TileReflection(short angle, short squareSize, short curvature) {
            EnsureOcx("TileReflection");
            ocx.TileReflection(angle, squareSize, curvature);
        }

        /// <summary>
        /// A single short forwarded unchanged, like most one-argument effects in this class.
        /// </summary>
        public virtual void Splash(short value) {
            EnsureOcx("Splash");
            ocx.Splash(value);
        }

        public virtual void Solarize(short value) {
            EnsureOcx("Solarize");
            ocx.Solarize(value);
        }

        public virtual void SoftGlow(short radius, short brightness, short contrast) {
            EnsureOcx("SoftGlow");
            ocx.SoftGlow(radius, brightness, contrast);
        }

        public virtual void Shift(short value) {
            EnsureOcx("Shift");
            ocx.Shift(value);
        }

        public virtual void Sharp(short value) {
            EnsureOcx("Sharp");
            ocx.Sharp(value);
        }

        /// <summary>
        /// Sets both resolutions in one call with ints, unlike NewImage, whose dpi argument is a
        /// short.
        /// </summary>
        public virtual void SetResolution(int hResolution, int vResolution) {
            EnsureOcx("SetResolution");
            ocx.SetResolution(hResolution, vResolution);
        }

        /// <summary>
        /// The field argument is passed to COM as a plain object with no type check here.
        /// </summary>
        public virtual bool SaveImageToDb(string filePath, object @field) {
            EnsureOcx("SaveImageToDb");
            return ocx.SaveImageToDb(filePath, @field);
        }

        /// <summary>
        /// isSine is forwarded as a bool alongside the two shorts. The wrapper gives it no default.
        /// </summary>
        public virtual void Ripple(short waveLength, short amplitude, bool isSine) {
            EnsureOcx("Ripple");
            ocx.Ripple(waveLength, amplitude, isSine);
        }

        public virtual void Ribbon(short swing, short frequency) {
            EnsureOcx("Ribbon");
            ocx.Ribbon(swing, frequency);
        }

        public virtual void Posterize(short value) {
            EnsureOcx("Posterize");
            ocx.Posterize(value);
        }

        public virtual void OilPaint(short value) {
            EnsureOcx("OilPaint");
            ocx.OilPaint(value);
        }

        public virtual void Noisy(short value) {
            EnsureOcx("Noisy");
            ocx.Noisy(value);
        }

        public virtual void Mosaic(short value) {
            EnsureOcx("Mosaic");
            ocx.Mosaic(value);
        }

        public virtual void MedianFilter(short value) {
            EnsureOcx("MedianFilter");
            ocx.MedianFilter(value);
        }

        /// <summary>
        /// The URL string is not parsed or validated here. It goes to the control together with the
        /// page number as given.
        /// </summary>
        public virtual void LoadFrameFromUrl(string url, int page) {
            EnsureOcx("LoadFrameFromUrl");
            ocx.LoadFrameFromUrl(url, page);
        }

        public virtual void LoadImageWithRatio(string filePath, short ratio) {
            EnsureOcx("LoadImageWithRatio");
            ocx.LoadImageWithRatio(filePath, ratio);
        }

        public virtual void LoadImageFromUrl(string url) {
            EnsureOcx("LoadImageFromUrl");
            ocx.LoadImageFromUrl(url);
        }

        /// <summary>
        /// Takes only a remote path. FtpLogin and FtpLogoff further down are separate calls, and
        /// this wrapper does not itself check that a login came first.
        /// </summary>
        public virtual void LoadImageFromFtp(string remoteFilePath) {
            EnsureOcx("LoadImageFromFtp");
            ocx.LoadImageFromFtp(remoteFilePath);
        }

        /// <summary>
        /// The field argument is passed to COM as a plain object with no type check here.
        /// </summary>
        public virtual void LoadImageFromDb(object @field) {
            EnsureOcx("LoadImageFromDb");
            ocx.LoadImageFromDb(@field);
        }

        /// <summary>
        /// x and y are ints here. Nothing checks them against the image size before the call.
        /// </summary>
        public virtual void LensFlare(int x, int y) {
            EnsureOcx("LensFlare");
            ocx.LensFlare(x, y);
        }

        public virtual void Lens(double value, bool keepBack) {
            EnsureOcx("Lens");
            ocx.Lens(value, keepBack);
        }

        public virtual void InnerBevel(short width, short smooth) {
            EnsureOcx("InnerBevel");
            ocx.InnerBevel(width, smooth);
        }

        public virtual void Illusion(short value) {
            EnsureOcx("Illusion");
            ocx.Illusion(value);
        }

        public virtual void HueSaturation(short hue, short saturation) {
            EnsureOcx("HueSaturation");
            ocx.HueSaturation(hue, saturation);
        }

        /// <summary>
        /// Takes no arguments, so the effect's settings come entirely from the control.
        /// </summary>
        public virtual void Halftone() {
            EnsureOcx("Halftone");
            ocx.Halftone();
        }

        public virtual void Grid3D(short size, short depth) {
            EnsureOcx("Grid3D");
            ocx.Grid3D(size, depth);
        }

        public virtual int GetVResolution() {
            EnsureOcx("GetVResolution");
            return ocx.GetVResolution();
        }

        public virtual int GetHResolution() {
            EnsureOcx("GetHResolution");
            return ocx.GetHResolution();
        }

        /// <summary>
        /// An int page number, separate from GetImagePageNumber. The page-moving methods TopPage,
        /// PrevPage, NextPage, JumpPage and BottomPage are separate calls.
        /// </summary>
        public virtual int GetCurrentPageNumber() {
            EnsureOcx("GetCurrentPageNumber");
            return ocx.GetCurrentPageNumber();
        }

        public virtual short GetBpp() {
            EnsureOcx("GetBpp");
            return ocx.GetBpp();
        }

        /// <summary>
        /// type is a short selector interpreted by the control. SetGamma further down takes only a
        /// double and is a different member.
        /// </summary>
        public virtual void Gamma(double value, short type) {
            EnsureOcx("Gamma");
            ocx.Gamma(value, type);
        }

        /// <summary>
        /// Returns the control's short status code unchanged. The wrapper neither maps it to a bool
        /// nor throws on any value.
        /// </summary>
        public virtual short FtpLogoff() {
            EnsureOcx("FtpLogoff");
            return ocx.FtpLogoff();
        }

        /// <summary>
        /// The credentials go to the control unchanged. The short result is returned exactly as the
        /// control gives it.
        /// </summary>
        public virtual short FtpLogin(string serverName, string userName, string password) {
            EnsureOcx("FtpLogin");
            return ocx.FtpLogin(serverName, userName, password);
        }

        public virtual void FractalTrace(short value) {
            EnsureOcx("FractalTrace");
            ocx.FractalTrace(value);
        }

        public virtual void Emboss(short value) {
            EnsureOcx("Emboss");
            ocx.Emboss(value);
        }

        public virtual void EdgeDetect(short value) {
            EnsureOcx("EdgeDetect");
            ocx.EdgeDetect(value);
        }

        /// <summary>
        /// The colors and transparency level are plain ints here, not Color, so callers pass the
        /// control's own numeric form without conversion. DrawLogo further down has the same
        /// signature.
        /// </summary>
        public virtual void DrawTransparencyImage(string filePath, int left, int top, int width, int height, int transparencyColor, int transparencyLevel) {
            EnsureOcx("DrawTransparencyImage");
            ocx.DrawTransparencyImage(filePath, left, top, width, height, transparencyColor, transparencyLevel);
        }

        public virtual void Cylinder() {
            EnsureOcx("Cylinder");
            ocx.Cylinder();
        }

        /// <summary>
        /// Returns the bitmap handle as a 32-bit int exactly as the control supplies it.
        /// </summary>
        public virtual int CopyToHBITMAP() {
            EnsureOcx("CopyToHBITMAP");
            return ocx.CopyToHBITMAP();
        }

        /// <summary>
        /// Returns the selection's bitmap handle as a 32-bit int exactly as the control supplies
        /// it.
        /// </summary>
        public virtual int CopySelectionToHBITMAP() {
            EnsureOcx("CopySelectionToHBITMAP");
            return ocx.CopySelectionToHBITMAP();
        }

        /// <summary>
        /// Takes no arguments. The conversion applies to the control's current image, and the
        /// result is reported through no return value.
        /// </summary>
        public virtual void ConvertImageTo8BitGray() {
            EnsureOcx("ConvertImageTo8BitGray");
            ocx.ConvertImageTo8BitGray();
        }

        public virtual void ConvertImageTo32Bit() {
            EnsureOcx("ConvertImageTo32Bit");
            ocx.ConvertImageTo32Bit();
        }

        public virtual void ConvertImageTo24Bit() {
            EnsureOcx("ConvertImageTo24Bit");
            ocx.ConvertImageTo24Bit();
        }

        public virtual void ConvertImageTo16Bit() {
            EnsureOcx("ConvertImageTo16Bit");
            ocx.ConvertImageTo16Bit();
        }

        /// <summary>
        /// value and type are shorts. SetContrast further down takes a double and is a different
        /// member.
        /// </summary>
        public virtual void Contrast(short value, short type) {
            EnsureOcx("Contrast");
            ocx.Contrast(value, type);
        }

        /// <summary>
        /// Takes a raw unsigned color value. No Color conversion is done here.
        /// </summary>
        public virtual void ColorTone(uint colorTone) {
            // Unlike the BackColor setter, no GetOleColorFromColor call happens here, so the
            // caller must build the uint itself.
            EnsureOcx("ColorTone");
            ocx.ColorTone(colorTone);
        }

        /// <summary>
        /// The auto flag and the low, high and type shorts are forwarded together. The wrapper does
        /// not check low against high.
        /// </summary>
        public virtual void ColorLevel(bool auto, short low, short high, short type) {
            EnsureOcx("ColorLevel");
            ocx.ColorLevel(auto, low, high, type);
        }

        /// <summary>
        /// All five arguments pass through in order. The red, green and blue values are shorts,
        /// independent of SetRed, SetGreen and SetBlue further down.
        /// </summary>
        public virtual void ColorBalance(bool preLum, short type, short red, short green, short blue) {
            EnsureOcx("ColorBalance");
            ocx.ColorBalance(preLum, type, red, green, blue);
        }

        /// <summary>
        /// Returns the control's verdict for a path as a bool. The wrapper itself opens no file.
        /// </summary>
        public virtual bool CheckValidFormat(string filePath) {
            EnsureOcx("CheckValidFormat");
            return ocx.CheckValidFormat(filePath);
        }

        public virtual void TopPage() {
            EnsureOcx("TopPage");
            ocx.TopPage();
        }

        public virtual void PrevPage() {
            EnsureOcx("PrevPage");
            ocx.PrevPage();
        }

        public virtual void NextPage() {
            EnsureOcx("NextPage");
            ocx.NextPage();
        }

        /// <summary>
        /// The page number is forwarded as given. The wrapper checks it against neither
        /// GetFrameCount nor GetCurrentPageNumber.
        /// </summary>
        public virtual void JumpPage(int page) {
            EnsureOcx("JumpPage");
            ocx.JumpPage(page);
        }

        public virtual void BottomPage() {
            EnsureOcx("BottomPage");
            ocx.BottomPage();
        }

        /// <summary>
        /// value and type are shorts forwarded unchanged, with the same shape as Contrast above.
        /// </summary>
        public virtual void Brightness(short value, short type) {
            EnsureOcx("Brightness");
            ocx.Brightness(value, type);
        }

        public virtual void BlurZoom(short value) {
            EnsureOcx("BlurZoom");
            ocx.BlurZoom(value);
        }

        public virtual void BlurRadial(short value) {
            EnsureOcx("BlurRadial");
            ocx.BlurRadial(value);
        }

        /// <summary>
        /// directionLeft is a bool flag passed through. No other direction values exist at this
        /// level.
        /// </summary>
        public virtual void BlurMotion(short value, bool directionLeft) {
            EnsureOcx("BlurMotion");
            ocx.BlurMotion(value, directionLeft);
        }

        public virtual void BlurGauss(short horizontal, short vertical) {
            EnsureOcx("BlurGauss");
            ocx.BlurGauss(horizontal, vertical);
        }

        /// <summary>
        /// copyEdge is passed as a bool alongside the short strength.
        /// </summary>
        public virtual void BlurBox(short value, bool copyEdge) {
            EnsureOcx("BlurBox");
            ocx.BlurBox(value, copyEdge);
        }

        /// <summary>
        /// blindColor is a raw unsigned color value, not converted from Color.
        /// </summary>
        public virtual void Blind(bool vertical, short width, short opacity, uint blindColor) {
            EnsureOcx("Blind");
            ocx.Blind(vertical, width, opacity, blindColor);
        }

        public virtual void AutoContrast() {
            EnsureOcx("AutoContrast");
            ocx.AutoContrast();
        }

        public virtual void AutoColorEnhance() {
            EnsureOcx("AutoColorEnhance");
            ocx.AutoColorEnhance();
        }

        /// <summary>
        /// Clipboard access happens inside the control. The wrapper makes no Windows Forms
        /// clipboard call of its own.
        /// </summary>
        public virtual void PasteFromClipboard() {
            EnsureOcx("PasteFromClipboard");
            ocx.PasteFromClipboard();
        }

        /// <summary>
        /// zoomValue is a double passed unchanged. It is a separate call from assigning the
        /// ZoomValue property.
        /// </summary>
        public virtual void ZoomByClick(double zoomValue) {
            EnsureOcx("ZoomByClick");
            ocx.ZoomByClick(zoomValue);
        }

        public virtual void SetImageTitle(string title) {
            EnsureOcx("SetImageTitle");
            ocx.SetImageTitle(title);
        }

        public virtual string GetImageTitle() {
            EnsureOcx("GetImageTitle");
            return ocx.GetImageTitle();
        }

        /// <summary>
        /// The coordinates are shorts, so positions beyond 32767 cannot be expressed.
        /// </summary>
        public virtual void DrawRotateText(short x, short y, string text, short degree, bool isClockwise) {
            EnsureOcx("DrawRotateText");
            ocx.DrawRotateText(x, y, text, degree, isClockwise);
        }

        public virtual double GetCurrentImageYPos() {
            EnsureOcx("GetCurrentImageYPos");
            return ocx.GetCurrentImageYPos();
        }

        /// <summary>
        /// Spelled Xpos with a lower-case p, while the Y counterpart above is YPos. Each name must
        /// match its interface member exactly.
        /// </summary>
        public virtual double GetCurrentImageXpos() {
            EnsureOcx("GetCurrentImageXpos");
            return ocx.GetCurrentImageXpos();
        }

        /// <summary>
        /// The server and printer names are plain strings passed to the control. The bool result
        /// reports the control's outcome, and no exception is raised here on false.
        /// </summary>
        public virtual bool PrintToPrintServerBySize(string printServerName, string printerName, int width, int height) {
            EnsureOcx("PrintToPrintServerBySize");
            return ocx.PrintToPrintServerBySize(printServerName, printerName, width, height);
        }

        public virtual bool PrintToPrintServer(string printServerName, string printerName) {
            EnsureOcx("PrintToPrintServer");
            return ocx.PrintToPrintServer(printServerName, printerName);
        }

        /// <summary>
        /// Width and height are ints forwarded unchanged. The bool result is the control's.
        /// </summary>
        public virtual bool PrintToDefaultPrinterBySize(int width, int height) {
            EnsureOcx("PrintToDefaultPrinterBySize");
            return ocx.PrintToDefaultPrinterBySize(width, height);
        }

        public virtual void FitToWindow() {
            EnsureOcx("FitToWindow");
            ocx.FitToWindow();
        }

        public virtual bool PrintToDefaultPrinter() {
            EnsureOcx("PrintToDefaultPrinter");
            return ocx.PrintToDefaultPrinter();
        }

        /// <summary>
        /// Takes int sizes. CtlResize further down forwards to the control's Resize with the same
        /// parameter types.
        /// </summary>
        public virtual void VFPResize(int newWidth, int newHeight) {
            EnsureOcx("VFPResize");
            ocx.VFPResize(newWidth, newHeight);
        }

        /// <summary>
        /// Same parameter list as DrawTransparencyImage: a path, four int bounds and two ints for
        /// the transparency color and level.
        /// </summary>
        public virtual void DrawLogo(string filePath, int left, int top, int width, int height, int transparencyColor, int transparencyLevel) {
            EnsureOcx("DrawLogo");
            ocx.DrawLogo(filePath, left, top, width, height, transparencyColor, transparencyLevel);
        }

        public virtual void ClearImage() {
            EnsureOcx("ClearImage");
            ocx.ClearImage();
        }

        public virtual int GetCurrentImageHeight() {
            EnsureOcx("GetCurrentImageHeight");
            return ocx.GetCurrentImageHeight();
        }

        public virtual int GetCurrentImageWidth() {
            EnsureOcx("GetCurrentImageWidth");
            return ocx.GetCurrentImageWidth();
        }

        /// <summary>
        /// x and y are ints forwarded unchanged. GetHorzScrollBarPos and GetVertScrollBarPos read
        /// the positions back one axis at a time.
        /// </summary>
        public virtual void SetScrollBarPos(int x, int y) {
            EnsureOcx("SetScrollBarPos");
            ocx.SetScrollBarPos(x, y);
        }

        public virtual void RestoreScrollBarPos() {
            EnsureOcx("RestoreScrollBarPos");
            ocx.RestoreScrollBarPos();
        }

        /// <summary>
        /// SaveScrollBarPos and RestoreScrollBarPos are a pair on the control. Any saved position
        /// lives in the control, not in this wrapper, which keeps no state for it.
        /// </summary>
        public virtual void SaveScrollBarPos() {
            EnsureOcx("SaveScrollBarPos");
            ocx.SaveScrollBarPos();
        }

        public virtual int GetHorzScrollBarPos() {
            EnsureOcx("GetHorzScrollBarPos");
            return ocx.GetHorzScrollBarPos();
        }

        public virtual int GetVertScrollBarPos() {
            EnsureOcx("GetVertScrollBarPos");
            return ocx.GetVertScrollBarPos();
        }

        public virtual void CopySelectionToClipboard() {
            EnsureOcx("CopySelectionToClipboard");
            ocx.CopySelectionToClipboard();
        }

        public virtual void CopyToClipboard() {
            EnsureOcx("CopyToClipboard");
            ocx.CopyToClipboard();
        }

        public virtual void ZoomToFitByHeight() {
            EnsureOcx("ZoomToFitByHeight");
            ocx.ZoomToFitByHeight();
        }

        public virtual void ZoomToFitByWidth() {
            EnsureOcx("ZoomToFitByWidth");
            ocx.ZoomToFitByWidth();
        }

        /// <summary>
        /// Each selection measure is a separate call, so reading all four takes four round trips to
        /// the control.
        /// </summary>
        public virtual int GetSelectionHeight() {
            EnsureOcx("GetSelectionHeight");
            return ocx.GetSelectionHeight();
        }

        public virtual int GetSelectionWidth() {
            EnsureOcx("GetSelectionWidth");
            return ocx.GetSelectionWidth();
        }

        public virtual int GetSelectionTop() {
            EnsureOcx("GetSelectionTop");
            return ocx.GetSelectionTop();
        }

        public virtual int GetSelectionLeft() {
            EnsureOcx("GetSelectionLeft");
            return ocx.GetSelectionLeft();
        }

        /// <summary>
        /// The SetPdf members forward one string each, and this wrapper has no matching getters, so
        /// values set here cannot be read back through it.
        /// </summary>
        public virtual void SetPdfKeyword(string keyword) {
            EnsureOcx("SetPdfKeyword");
            ocx.SetPdfKeyword(keyword);
        }

        public virtual void SetPdfSubject(string subject) {
            EnsureOcx("SetPdfSubject");
            ocx.SetPdfSubject(subject);
        }

        public virtual void SetPdfTitle(string title) {
            EnsureOcx("SetPdfTitle");
            ocx.SetPdfTitle(title);
        }

        public virtual void SetPdfProducer(string producer) {
            EnsureOcx("SetPdfProducer");
            ocx.SetPdfProducer(producer);
        }

        public virtual void SetPdfAuthor(string author) {
            EnsureOcx("SetPdfAuthor");
            ocx.SetPdfAuthor(author);
        }

        /// <summary>
        /// The date is a string, so its format is whatever the control accepts. Nothing converts a
        /// DateTime here.
        /// </summary>
        public virtual void SetPdfDateTime(string dateTime) {
            EnsureOcx("SetPdfDateTime");
            ocx.SetPdfDateTime(dateTime);
        }

        public virtual void SetPdfCreator(string creator) {
            EnsureOcx("SetPdfCreator");
            ocx.SetPdfCreator(creator);
        }

        public virtual void SetImageArtist(string artist) {
            EnsureOcx("SetImageArtist");
            ocx.SetImageArtist(artist);
        }

        /// <summary>
        /// Like SetPdfDateTime, the date is a plain string with no conversion on this side.
        /// </summary>
        public virtual void SetImageDateTime(string dateTime) {
            EnsureOcx("SetImageDateTime");
            ocx.SetImageDateTime(dateTime);
        }

        public virtual void SetImageEquipModel(string equipModel) {
            EnsureOcx("SetImageEquipModel");
            ocx.SetImageEquipModel(equipModel);
        }

        public virtual void SetImageEquipMake(string equipMake) {
            EnsureOcx("SetImageEquipMake");
            ocx.SetImageEquipMake(equipMake);
        }

        public virtual void SetImageCopyright(string copyright) {
            EnsureOcx("SetImageCopyright");
            ocx.SetImageCopyright(copyright);
        }

        public virtual void SetImageDescription(string description) {
            EnsureOcx("SetImageDescription");
            ocx.SetImageDescription(description);
        }

        public virtual string GetImageArtist() {
            EnsureOcx("GetImageArtist");
            return ocx.GetImageArtist();
        }

        public virtual string GetImageDateTime() {
            EnsureOcx("GetImageDateTime");
            return ocx.GetImageDateTime();
        }

        public virtual string GetImageEquipModel() {
            EnsureOcx("GetImageEquipModel");
            return ocx.GetImageEquipModel();
        }

        public virtual string GetImageEquipMake() {
            EnsureOcx("GetImageEquipMake");
            return ocx.GetImageEquipMake();
        }

        public virtual string GetImageCopyright() {
            EnsureOcx("GetImageCopyright");
            return ocx.GetImageCopyright();
        }

        public virtual string GetImageDescription() {
            EnsureOcx("GetImageDescription");
            return ocx.GetImageDescription();
        }

        /// <summary>
        /// Queries the file at filePath rather than the loaded image.
        /// </summary>
        public virtual string GetTifCompression(string filePath) {
            EnsureOcx("GetTifCompression");
            return ocx.GetTifCompression(filePath);
        }

        /// <summary>
        /// Queries the file at filePath rather than the loaded image.
        /// </summary>
        public virtual int GetTifColorDepth(string filePath) {
            EnsureOcx("GetTifColorDepth");
            return ocx.GetTifColorDepth(filePath);
        }

        public virtual bool SaveAsPdf(string filePath) {
            EnsureOcx("SaveAsPdf");
            return ocx.SaveAsPdf(filePath);
        }

        /// <summary>
        /// Returns an int from the control. Undo below takes no argument, and the wrapper passes
        /// nothing between the two calls.
        /// </summary>
        public virtual int GetUndo() {
            EnsureOcx("GetUndo");
            return ocx.GetUndo();
        }

        public virtual void Undo() {
            EnsureOcx("Undo");
            ocx.Undo();
        }

        /// <summary>
        /// Coordinates here are ints, unlike DrawText and DrawRotateText, which take shorts. The
        /// shadow color is a raw int.
        /// </summary>
        public virtual void DrawShadowText(int x, int y, string text, int shadowColor) {
            EnsureOcx("DrawShadowText");
            ocx.DrawShadowText(x, y, text, shadowColor);
        }

        /// <summary>
        /// fillColor is a raw int with no Color conversion, like the shadow color above.
        /// </summary>
        public virtual void DrawFillOutlineText(int x, int y, string text, int fillColor) {
            EnsureOcx("DrawFillOutlineText");
            ocx.DrawFillOutlineText(x, y, text, fillColor);
        }

        public virtual void DrawOutlineText(int x, int y, string text) {
            EnsureOcx("DrawOutlineText");
            ocx.DrawOutlineText(x, y, text);
        }

        public virtual void DrawWaterMarkText(int x, int y, string text) {
            EnsureOcx("DrawWaterMarkText");
            ocx.DrawWaterMarkText(x, y, text);
        }

        /// <summary>
        /// Same bounds parameters as DrawImage, forwarded as ints with no size check.
        /// </summary>
        public virtual void DrawWaterMarkImage(string filePath, int left, int top, int width, int height) {
            EnsureOcx("DrawWaterMarkImage");
            ocx.DrawWaterMarkImage(filePath, left, top, width, height);
        }

        public virtual void ConvertFrom1bpp() {
            EnsureOcx("ConvertFrom1bpp");
            ocx.ConvertFrom1bpp();
        }

        /// <summary>
        /// Returns a double read from the control at the time of the call. Nothing is cached from
        /// the mouse events.
        /// </summary>
        public virtual double GetMouseYpos() {
            EnsureOcx("GetMouseYpos");
            return ocx.GetMouseYpos();
        }

        public virtual void SetThreshold(double threshold) {
            EnsureOcx("SetThreshold");
            ocx.SetThreshold(threshold);
        }

        /// <summary>
        /// index is a short. Valid values come from the control, and GetTextFontCount reports the
        /// count.
        /// </summary>
        public virtual string GetTextFont(short index) {
            EnsureOcx("GetTextFont");
            return ocx.GetTextFont(index);
        }

        /// <summary>
        /// The count is an int, while GetTextFont takes a short index, so a loop needs a cast, for
        /// example for (int i = 0; i &lt; count; i++) GetTextFont((short)i).
        /// </summary>
        public virtual int GetTextFontCount() {
            EnsureOcx("GetTextFontCount");
            return ocx.GetTextFontCount();
        }

        /// <summary>
        /// SetRed, SetGreen and SetBlue take shorts one channel at a time, so a full color change
        /// takes three calls.
        /// </summary>
        public virtual void SetBlue(short blue) {
            EnsureOcx("SetBlue");
            ocx.SetBlue(blue);
        }

        public virtual double GetMouseXpos() {
            EnsureOcx("GetMouseXpos");
            return ocx.GetMouseXpos();
        }

        public virtual double GetImageYpos() {
            EnsureOcx("GetImageYpos");
            return ocx.GetImageYpos();
        }

        public virtual double GetImageXpos() {
            EnsureOcx("GetImageXpos");
            return ocx.GetImageXpos();
        }

        /// <summary>
        /// A double forwarded unchanged, like SetLightness, SetContrast and SetGamma.
        /// </summary>
        public virtual void SetSaturation(double saturation) {
            EnsureOcx("SetSaturation");
            ocx.SetSaturation(saturation);
        }

        public virtual void SetRed(short red) {
            EnsureOcx("SetRed");
            ocx.SetRed(red);
        }

        public virtual void SetLightness(double lightness) {
            EnsureOcx("SetLightness");
            ocx.SetLightness(lightness);
        }

        public virtual void SetGreen(short green) {
            EnsureOcx("SetGreen");
            ocx.SetGreen(green);
        }

        public virtual void SetContrast(double contrast) {
            EnsureOcx("SetContrast");
            ocx.SetContrast(contrast);
        }

        public virtual bool SaveAsWmf(string filePath) {
            EnsureOcx("SaveAsWmf");
            return ocx.SaveAsWmf(filePath);
        }

        public virtual bool SaveAsEmf(string filePath) {
            EnsureOcx("SaveAsEmf");
            return ocx.SaveAsEmf(filePath);
        }

        public virtual void Invert() {
            EnsureOcx("Invert");
            ocx.Invert();
        }

        public virtual void DrawImage(string filePath, int left, int top, int width, int height) {
            EnsureOcx("DrawImage");
            ocx.DrawImage(filePath, left, top, width, height);
        }

        /// <summary>
        /// left, top, width and height go to the control as ints with no check against
        /// GetImageWidth or GetImageHeight.
        /// </summary>
        public virtual void Crop(int left, int top, int width, int height) {
            EnsureOcx("Crop");
            ocx.Crop(left, top, width, height);
        }

        /// <summary>
        /// The wrapper passes only the two paths and returns the control's bool.
        /// </summary>
        public virtual bool ConvertToWmf(string sourcePath, string destinationPath) {
            EnsureOcx("ConvertToWmf");
            return ocx.ConvertToWmf(sourcePath, destinationPath);
        }

        public virtual bool ConvertToEmf(string sourcePath, string destinationPath) {
            EnsureOcx("ConvertToEmf");
            return ocx.ConvertToEmf(sourcePath, destinationPath);
        }

        /// <summary>
        /// The source, destination, type string and page number are forwarded with no checks.
        /// </summary>
        public virtual bool ExportFrame(string sourcePath, string destinationPath, string type, int page) {
            EnsureOcx("ExportFrame");
            return ocx.ExportFrame(sourcePath, destinationPath, type, page);
        }

        /// <summary>
        /// Both colors are raw ints passed as they are.
        /// </summary>
        public virtual void Recolor(int originalColor, int newColor) {
            EnsureOcx("Recolor");
            ocx.Recolor(originalColor, newColor);
        }

        /// <summary>
        /// A single double forwarded unchanged. Gamma above is the separate member that also takes
        /// a type selector.
        /// </summary>
        public virtual void SetGamma(double gamma) {
            EnsureOcx("SetGamma");
            ocx.SetGamma(gamma);
        }

        /// <summary>
        /// The page number is forwarded as it is. Any range checking is left to the control.
        /// </summary>
        public virtual void LoadFrame(string filePath, int page) {
            EnsureOcx("LoadFrame");
            ocx.LoadFrame(filePath, page);
        }

        /// <summary>
        /// Reads the count from the given file path, not from the image that is currently loaded.
        /// </summary>
        public virtual int GetFrameCount(string filePath) {
            EnsureOcx("GetFrameCount");
            return ocx.GetFrameCount(filePath);
        }

        /// <summary>
        /// The coordinates are shorts, so positions beyond 32767 cannot be expressed.
        /// </summary>
        public virtual void DrawText(short x, short y, string text) {
            EnsureOcx("DrawText");
            ocx.DrawText(x, y, text);
        }

        public virtual int GetPixelBlue(int x, int y) {
            EnsureOcx("GetPixelBlue");
            return ocx.GetPixelBlue(x, y);
        }

        public virtual int GetPixelGreen(int x, int y) {
            EnsureOcx("GetPixelGreen");
            return ocx.GetPixelGreen(x, y);
        }

        public virtual int GetPixelRed(int x, int y) {
            EnsureOcx("GetPixelRed");
            return ocx.GetPixelRed(x, y);
        }

        /// <summary>
        /// Returns one int for the pixel. GetPixelRed, GetPixelGreen and GetPixelBlue above each
        /// make their own control call, so reading all three channels costs three calls.
        /// </summary>
        public virtual int GetPixelColor(int x, int y) {
            EnsureOcx("GetPixelColor");
            return ocx.GetPixelColor(x, y);
        }

        /// <summary>
        /// Each ConvertTo member in this class takes a source and a destination path and returns
        /// the control's bool unchanged.
        /// </summary>
        public virtual bool ConvertToTif(string sourcePath, string destinationPath) {
            EnsureOcx("ConvertToTif");
            return ocx.ConvertToTif(sourcePath, destinationPath);
        }

        public virtual bool ConvertToPng(string sourcePath, string destinationPath) {
            EnsureOcx("ConvertToPng");
            return ocx.ConvertToPng(sourcePath, destinationPath);
        }

        public virtual bool ConvertToGif(string sourcePath, string destinationPath) {
            EnsureOcx("ConvertToGif");
            return ocx.ConvertToGif(sourcePath, destinationPath);
        }

        public virtual bool ConvertToJpg(string sourcePath, string destinationPath) {
            EnsureOcx("ConvertToJpg");
            return ocx.ConvertToJpg(sourcePath, destinationPath);
        }

        public virtual bool ConvertToBmp(string sourcePath, string destinationPath) {
            EnsureOcx("ConvertToBmp");
            return ocx.ConvertToBmp(sourcePath, destinationPath);
        }

        public virtual void ShiftY(int y) {
            EnsureOcx("ShiftY");
            ocx.ShiftY(y);
        }

        /// <summary>
        /// ShiftX and ShiftY take int offsets, while Shift above takes a short value and is a
        /// different member.
        /// </summary>
        public virtual void ShiftX(int x) {
            EnsureOcx("ShiftX");
            ocx.ShiftX(x);
        }

        public virtual void ConvertImageToBlackWhite() {
            EnsureOcx("ConvertImageToBlackWhite");
            ocx.ConvertImageToBlackWhite();
        }

        public virtual void ConvertImageToGrayScaled() {
            EnsureOcx("ConvertImageToGrayScaled");
            ocx.ConvertImageToGrayScaled();
        }

        /// <summary>
        /// Each single-format SaveAs member takes one path and returns the control's bool
        /// unchanged. The format-specific settings such as TiffCompression and JpgQuality are
        /// separate properties.
        /// </summary>
        public virtual bool SaveAsTif(string filePath) {
            EnsureOcx("SaveAsTif");
            return ocx.SaveAsTif(filePath);
        }

        public virtual bool SaveAsPng(string filePath) {
            EnsureOcx("SaveAsPng");
            return ocx.SaveAsPng(filePath);
        }

        public virtual bool SaveAsJpg(string filePath) {
            EnsureOcx("SaveAsJpg");
            return ocx.SaveAsJpg(filePath);
        }

        public virtual bool SaveAsGif(string filePath) {
            EnsureOcx("SaveAsGif");
            return ocx.SaveAsGif(filePath);
        }

        public virtual bool SaveAsBmp(string filePath) {
            EnsureOcx("SaveAsBmp");
            return ocx.SaveAsBmp(filePath);
        }

        public virtual bool PrintImageBySize(int width, int height) {
            EnsureOcx("PrintImageBySize");
            return ocx.PrintImageBySize(width, height);
        }

        /// <summary>
        /// Takes no printer name. The PrintToPrintServer and PrintToDefaultPrinter variants above
        /// are separate members with their own arguments.
        /// </summary>
        public virtual bool PrintImage() {
            EnsureOcx("PrintImage");
            return ocx.PrintImage();
        }

        /// <summary>
        /// The bool is forwarded as given. The wrapper has no separate horizontal and vertical
        /// methods.
        /// </summary>
        public virtual void Flip(bool vertically) {
            EnsureOcx("Flip");
            ocx.Flip(vertically);
        }

        public virtual void Rotate270() {
            EnsureOcx("Rotate270");
            ocx.Rotate270();
        }

        public virtual void Rotate180() {
            EnsureOcx("Rotate180");
            ocx.Rotate180();
        }

        public virtual void Rotate90() {
            EnsureOcx("Rotate90");
            ocx.Rotate90();
        }

        /// <summary>
        /// Named CtlResize because Resize already exists on Control as an event. It forwards to the
        /// control's own Resize method.
        /// </summary>
        public virtual void CtlResize(int newWidth, int newHeight) {
            EnsureOcx("CtlResize");
            ocx.Resize(newWidth, newHeight);
        }

        /// <summary>
        /// ZoomToFit, ZoomToFitByWidth and ZoomToFitByHeight are separate control calls. Reading
        /// ZoomValue afterwards asks the control for the resulting factor.
        /// </summary>
        public virtual void ZoomToFit() {
            EnsureOcx("ZoomToFit");
            ocx.ZoomToFit();
        }

        public virtual void ZoomByOriginal() {
            EnsureOcx("ZoomByOriginal");
            ocx.ZoomByOriginal();
        }

        public virtual void Zoom() {
            EnsureOcx("Zoom");
            ocx.Zoom();
        }

        public virtual void MoveYTo(int y) {
            EnsureOcx("MoveYTo");
            ocx.MoveYTo(y);
        }

        /// <summary>
        /// MoveTo sets both coordinates in one call. MoveXTo and MoveYTo around it change one axis
        /// each.
        /// </summary>
        public virtual void MoveTo(int x, int y) {
            EnsureOcx("MoveTo");
            ocx.MoveTo(x, y);
        }

        public virtual void MoveXTo(int x) {
            EnsureOcx("MoveXTo");
            ocx.MoveXTo(x);
        }

        public virtual int GetHeight() {
            EnsureOcx("GetHeight");
            return ocx.GetHeight();
        }

        public virtual int GetWidth() {
            EnsureOcx("GetWidth");
            return ocx.GetWidth();
        }

        /// <summary>
        /// Loads by path with no return value. CheckValidFormat above can be called first if a
        /// caller wants a bool answer before loading.
        /// </summary>
        public virtual void LoadImage(string filePath) {
            EnsureOcx("LoadImage");
            ocx.LoadImage(filePath);
        }

        /// <summary>
        /// Exceptions are swallowed. If the connection point cannot be made, the control still
        /// works, but none of the mouse or click events below are ever raised, and nothing reports
        /// an error.
        /// </summary>
        protected override void CreateSink() {
            try {
                // The multicaster holds this wrapper so that the COM event callbacks can reach the
                // Raise methods below.
                eventMulticaster = new AxPictureViewerProEventMulticaster(this);
                // typeof(_DPictureViewerProEvents) names the source interface whose connection
                // point the cookie joins. ocx must already have been set by AttachInterfaces for
                // there to be an object to connect to.
                cookie = new ConnectionPointCookie(ocx, eventMulticaster, typeof(PICTUREVIEWERPROLib._DPictureViewerProEvents));
            } catch (System.Exception) {
            }
        }

        /// <summary>
        /// If CreateSink failed, cookie is null. The empty catch also absorbs that case, so
        /// detaching never throws.
        /// </summary>
        protected override void DetachSink() {
            try {
                // The sink object stays referenced by eventMulticaster after this call; only the
                // connection is dropped.
                cookie.Disconnect();
            } catch (System.Exception) {
            }
        }

        /// <summary>
        /// Any exception, including a failed cast to _DPictureViewerPro, is swallowed here. In that
        /// case ocx stays null. Each later call then throws from EnsureOcx, and BackColor,
        /// ForeColor and Enabled quietly fall back to their base values.
        /// </summary>
        protected override void AttachInterfaces() {
            try {
                // GetOcx returns the hosted object, and this cast is the only place in the class
                // that assigns ocx. EnsureOcx, CreateSink and the fallback checks in the color and
                // Enabled accessors all read it.
                ocx = (PICTUREVIEWERPROLib._DPictureViewerPro)GetOcx();
            } catch (System.Exception) {
            }
        }

        internal void RaiseOnMouseUpEvent(object sender, _DPictureViewerProEvents_MouseUpEvent e) {
            // The delegate is copied to a local first. A handler removed on another thread between
            // the null check and the call then cannot cause a NullReferenceException. The same
            // pattern is used in each Raise method below.
            var handler = MouseUpEvent;
            if (handler != null) {
                // sender is passed on as received rather than replaced by this wrapper, so
                // handlers see whatever object the caller supplied.
                handler(sender, e);
            }
        }

        /// <summary>
        /// Same copy-then-check pattern. With no subscribers, the call returns without doing
        /// anything.
        /// </summary>
        internal void RaiseOnMouseMoveEvent(object sender, _DPictureViewerProEvents_MouseMoveEvent e) {
            var handler = MouseMoveEvent;
            if (handler != null) {
                handler(sender, e);
            }
        }

        /// <summary>
        /// Identical in shape to RaiseOnMouseUpEvent, with the control's mouse-down argument class.
        /// </summary>
        internal void RaiseOnMouseDownEvent(object sender, _DPictureViewerProEvents_MouseDownEvent e) {
            var handler = MouseDownEvent;
            if (handler != null) {
                handler(sender, e);
            }
        }

        /// <summary>
        /// Uses System.EventArgs, so no position data comes with a double click at this level.
        /// </summary>
        internal void RaiseOnDblClick(object sender, System.EventArgs e) {
            var handler = DblClick;
            if (handler != null) {
                handler(sender, e);
            }
        }

        /// <summary>
        /// Fires ClickEvent, not the inherited Control.Click, so code attached to Click through the
        /// designer is not reached by this method.
        /// </summary>
        internal void RaiseOnClickEvent(object sender, System.EventArgs e) {
            var handler = ClickEvent;
            if (handler != null) {
                handler(sender, e);
            }
        }
    }
}
