/*
 * Turns the control's COM event callbacks into .NET events on the AxPictureViewerPro wrapper. The
 * multicaster receives each callback and passes it to the wrapper's matching raise method, with
 * the wrapper itself as sender. Click and DblClick pass EventArgs.Empty; each mouse callback packs
 * its four values into a new argument object. The delegates here take a sender and an argument
 * object, unlike the same-named delegates in PICTUREVIEWERPROLib, which take the four values
 * directly.
 */
namespace AxPICTUREVIEWERPROLib {
    /// <summary>
    /// The event sink that CreateSink connects to the control: each event of
    /// _DPictureViewerProEvents is raised again on the wrapper through its RaiseOn methods.
    /// </summary>
    public class AxPictureViewerProEventMulticaster : PICTUREVIEWERPROLib._DPictureViewerProEvents {
        /// <summary>
        /// Set once in the constructor and used as both target and sender; if it is null, every
        /// callback throws NullReferenceException.
        /// </summary>
        private readonly AxPictureViewerPro parent;

        public AxPictureViewerProEventMulticaster(AxPictureViewerPro parent) {
            this.parent = parent;
        }

        public virtual void Click() {
            parent.RaiseOnClickEvent(parent, System.EventArgs.Empty);
        }

        public virtual void DblClick() {
            parent.RaiseOnDblClick(parent, System.EventArgs.Empty);
        }

        public virtual void MouseDown(short button, short shift, int x, int y) {
            // A new object is built per callback, so a handler that keeps one is not affected by
            // later events.
            parent.RaiseOnMouseDownEvent(parent, new _DPictureViewerProEvents_MouseDownEvent(button, shift, x, y));
        }

        public virtual void MouseMove(short button, short shift, int x, int y) {
            parent.RaiseOnMouseMoveEvent(parent, new _DPictureViewerProEvents_MouseMoveEvent(button, shift, x, y));
        }

        public virtual void MouseUp(short button, short shift, int x, int y) {
            parent.RaiseOnMouseUpEvent(parent, new _DPictureViewerProEvents_MouseUpEvent(button, shift, x, y));
        }
    }

    public delegate void _DPictureViewerProEvents_MouseDownEventHandler(object sender, _DPictureViewerProEvents_MouseDownEvent e);

    public delegate void _DPictureViewerProEvents_MouseMoveEventHandler(object sender, _DPictureViewerProEvents_MouseMoveEvent e);

    public delegate void _DPictureViewerProEvents_MouseUpEventHandler(object sender, _DPictureViewerProEvents_MouseUpEvent e);

    /// <summary>
    /// The mouse event's arguments as the control sends them: the buttons, the Shift, Ctrl and
    /// Alt keys, and the position in the control's pixels.
    /// </summary>
    public class _DPictureViewerProEvents_MouseDownEvent {
        /// <summary>
        /// These public fields are copied straight from the callback without any range check, and
        /// handlers can write to them.
        /// </summary>
        public short button;
        public short shift;
        public int x;
        public int y;

        public _DPictureViewerProEvents_MouseDownEvent(short button, short shift, int x, int y) {
            this.button = button;
            this.shift = shift;
            this.x = x;
            this.y = y;
        }
    }

    /// <summary>
    /// Has the same four fields as the MouseDown arguments, but as its own type, so MouseDown and
    /// MouseMove handlers cannot be swapped for each other.
    /// </summary>
    public class _DPictureViewerProEvents_MouseMoveEvent {
        public short button;
        public short shift;
        public int x;
        public int y;

        public _DPictureViewerProEvents_MouseMoveEvent(short button, short shift, int x, int y) {
            this.button = button;
            this.shift = shift;
            this.x = x;
            this.y = y;
        }
    }

    public class _DPictureViewerProEvents_MouseUpEvent {
        public short button;
        public short shift;
        public int x;
        public int y;

        /// <summary>
        /// Copies the values in the callback's order: button, shift, x, y.
        /// </summary>
        public _DPictureViewerProEvents_MouseUpEvent(short button, short shift, int x, int y) {
            this.button = button;
            this.shift = shift;
            this.x = x;
            this.y = y;
        }
    }
}
