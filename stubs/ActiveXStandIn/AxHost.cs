// Stand-in for Windows Forms' ActiveX host (System.Windows.Forms.AxHost), which cannot host a
// control under Mono. It creates the stand-in control whose [Guid] matches the CLSID, shows it
// inside itself, and hands the wrapper a late-bound dispatch object for it (DispatchProxy).
namespace ActiveXStandIn {
    using System;
    using System.ComponentModel;
    using System.Drawing;
    using System.Runtime.Remoting;
    using System.Windows.Forms;

    public class AxHost : Control, ISupportInitialize {
        public delegate void AboutBoxDelegate();

        public enum ActiveXInvokeKind {
            MethodInvoke,
            PropertyGet,
            PropertySet
        }

        private readonly Guid clsid;
        private Control control;
        private object ocx;

        protected AxHost(string clsid) {
            this.clsid = new Guid(clsid);
        }

        [Browsable(false)]
        public System.Windows.Forms.AxHost.State OcxState { get; set; }

        public new virtual bool Enabled {
            get { return base.Enabled; }
            set { base.Enabled = value; }
        }

        public void BeginInit() {
        }

        public void EndInit() {
            CreateActiveXControl();
        }

        protected override void OnHandleCreated(EventArgs e) {
            CreateActiveXControl();
            base.OnHandleCreated(e);
        }

        /// <summary>
        /// Creates the control once, then lets the wrapper attach to it and connect its sink,
        /// in the order a real host does.
        /// </summary>
        private void CreateActiveXControl() {
            if (control != null) {
                return;
            }
            foreach (Type type in typeof(AxHost).Assembly.GetTypes()) {
                if (typeof(Control).IsAssignableFrom(type) && type.GUID == clsid) {
                    control = (Control)Activator.CreateInstance(type);
                }
            }
            if (control == null) {
                throw new InvalidOperationException("No control is registered for CLSID " + clsid.ToString("B") + ".");
            }
            control.Dock = DockStyle.Fill;
            Controls.Add(control);
            ocx = new DispatchProxy(control).GetTransparentProxy();
            AttachInterfaces();
            CreateSink();
        }

        public object GetOcx() {
            return ocx;
        }

        protected bool PropsValid() {
            return ocx != null;
        }

        /// <summary>
        /// The stand-in offers no design-time verbs, so the About box is never asked for.
        /// </summary>
        protected void SetAboutBoxDelegate(AboutBoxDelegate d) {
        }

        protected static Color GetColorFromOleColor(uint color) {
            return ColorTranslator.FromOle(unchecked((int)color));
        }

        protected static uint GetOleColorFromColor(Color color) {
            return unchecked((uint)ColorTranslator.ToOle(color));
        }

        protected virtual void AttachInterfaces() {
        }

        protected virtual void CreateSink() {
        }

        protected virtual void DetachSink() {
        }

        protected override void Dispose(bool disposing) {
            if (disposing && ocx != null) {
                DetachSink();
                ocx = null;
            }
            base.Dispose(disposing);
        }

        public class InvalidActiveXStateException : Exception {
            public InvalidActiveXStateException(string name, ActiveXInvokeKind kind)
                : base("Invalid ActiveX state: " + kind + " of " + name + " before the control was created.") {
            }
        }

        /// <summary>
        /// Connects an event sink to the stand-in control: each of the control's Click,
        /// DoubleClick and mouse events calls the member of the event interface with the same
        /// name (DblClick for DoubleClick), as a connection point does.
        /// </summary>
        public class ConnectionPointCookie {
            private readonly Control source;
            private readonly object sink;
            private readonly Type eventInterface;

            public ConnectionPointCookie(object source, object sink, Type eventInterface) {
                this.source = ((DispatchProxy)RemotingServices.GetRealProxy(source)).Target;
                this.sink = sink;
                this.eventInterface = eventInterface;
                this.source.Click += OnClick;
                this.source.DoubleClick += OnDoubleClick;
                this.source.MouseDown += OnMouseDown;
                this.source.MouseMove += OnMouseMove;
                this.source.MouseUp += OnMouseUp;
            }

            public void Disconnect() {
                source.Click -= OnClick;
                source.DoubleClick -= OnDoubleClick;
                source.MouseDown -= OnMouseDown;
                source.MouseMove -= OnMouseMove;
                source.MouseUp -= OnMouseUp;
            }

            private void Fire(string name, params object[] args) {
                eventInterface.GetMethod(name).Invoke(sink, args);
            }

            private void OnClick(object sender, EventArgs e) {
                Fire("Click");
            }

            private void OnDoubleClick(object sender, EventArgs e) {
                Fire("DblClick");
            }

            private void OnMouseDown(object sender, MouseEventArgs e) {
                FireMouse("MouseDown", e);
            }

            private void OnMouseMove(object sender, MouseEventArgs e) {
                FireMouse("MouseMove", e);
            }

            private void OnMouseUp(object sender, MouseEventArgs e) {
                FireMouse("MouseUp", e);
            }

            /// <summary>
            /// Button and Shift as OLE gives them: left 1, right 2, middle 4; Shift 1, Ctrl 2, Alt 4.
            /// </summary>
            private void FireMouse(string name, MouseEventArgs e) {
                short button = (short)(((e.Button & MouseButtons.Left) != 0 ? 1 : 0) | ((e.Button & MouseButtons.Right) != 0 ? 2 : 0) | ((e.Button & MouseButtons.Middle) != 0 ? 4 : 0));
                Keys keys = Control.ModifierKeys;
                short shift = (short)(((keys & Keys.Shift) != 0 ? 1 : 0) | ((keys & Keys.Control) != 0 ? 2 : 0) | ((keys & Keys.Alt) != 0 ? 4 : 0));
                Fire(name, button, shift, e.X, e.Y);
            }
        }
    }
}
