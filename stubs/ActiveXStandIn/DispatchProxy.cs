// Stand-in for the control's IDispatch: an object that casts to any dispatch interface and
// calls each member by name (ignoring case, as GetIDsOfNames does) on the stand-in control.
// A member the control lacks fails as COM does, with DISP_E_MEMBERNOTFOUND.
namespace ActiveXStandIn {
    using System;
    using System.Drawing;
    using System.Reflection;
    using System.Runtime.InteropServices;
    using System.Runtime.Remoting;
    using System.Runtime.Remoting.Messaging;
    using System.Runtime.Remoting.Proxies;
    using System.Windows.Forms;

    internal class DispatchProxy : RealProxy, IRemotingTypeInfo {
        private const BindingFlags Members = BindingFlags.Public | BindingFlags.Instance | BindingFlags.IgnoreCase;

        public DispatchProxy(Control target) : base(typeof(MarshalByRefObject)) {
            Target = target;
        }

        public Control Target { get; private set; }

        public string TypeName { get; set; }

        /// <summary>
        /// Any interface is accepted here, whereas casting a COM object to an interface it lacks
        /// throws InvalidCastException; with this stub a mismatch shows only when a member is
        /// called.
        /// </summary>
        public bool CanCastTo(Type fromType, object o) {
            return fromType.IsInterface;
        }

        public override IMessage Invoke(IMessage msg) {
            IMethodCallMessage call = (IMethodCallMessage)msg;
            MethodInfo method = (MethodInfo)call.MethodBase;
            try {
                object result = method.DeclaringType == typeof(object)
                    ? method.Invoke(Target, call.Args)
                    : FromControl(Dispatch(method.Name, call.Args), method.ReturnType);
                return new ReturnMessage(result, null, 0, call.LogicalCallContext, call);
            } catch (TargetInvocationException e) {
                return new ReturnMessage(e.InnerException, call);
            } catch (Exception e) {
                return new ReturnMessage(e, call);
            }
        }

        private object Dispatch(string name, object[] args) {
            Type type = Target.GetType();
            if (name.StartsWith("get_") || name.StartsWith("set_")) {
                PropertyInfo property = type.GetProperty(name.Substring(4), Members);
                if (property != null) {
                    if (name.StartsWith("get_")) {
                        return property.GetValue(Target, null);
                    }
                    property.SetValue(Target, ToControl(args[0], property.PropertyType), null);
                    return null;
                }
            }
            foreach (MethodInfo method in type.GetMethods(Members | BindingFlags.DeclaredOnly)) {
                ParameterInfo[] parameters = method.GetParameters();
                if (string.Equals(method.Name, name, StringComparison.OrdinalIgnoreCase) && parameters.Length == args.Length) {
                    object[] values = new object[args.Length];
                    for (int i = 0; i < args.Length; i++) {
                        values[i] = ToControl(args[i], parameters[i].ParameterType);
                    }
                    return method.Invoke(Target, values);
                }
            }
            throw new COMException("Member not found: " + name, unchecked((int)0x80020003));
        }

        /// <summary>
        /// Converts a value as a VARIANT would: numbers and enums to the numeric type asked for,
        /// OLE_COLOR values to Color.
        /// </summary>
        private static object ToControl(object value, Type type) {
            if (type == typeof(Color)) {
                return ColorTranslator.FromOle(unchecked((int)(Convert.ToInt64(value) & 0xFFFFFFFF)));
            }
            return type.IsEnum ? Enum.ToObject(type, value) : Convert.ChangeType(value, type);
        }

        private static object FromControl(object value, Type type) {
            if (type == typeof(void)) {
                return null;
            }
            if (value is Color) {
                value = unchecked((uint)ColorTranslator.ToOle((Color)value));
            }
            return type.IsEnum ? Enum.ToObject(type, Convert.ToInt32(value)) : Convert.ChangeType(value, type);
        }
    }
}
