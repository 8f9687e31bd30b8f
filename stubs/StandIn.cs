// Stand-in for the COM plumbing of an ActiveX control, which Mono does not have: it turns an
// engine stand-in into the control's dispatch interface. A call reaches the engine's public
// member of the same name and number of parameters; any other member of the interface throws
// NotImplementedException naming it. Compiled into each wrapper's project.
using System;
using System.Linq;
using System.Reflection;
using System.Reflection.Emit;
using System.Runtime.Remoting.Messaging;
using System.Runtime.Remoting.Proxies;
using System.Windows.Forms;

namespace Stubs
{
    internal class StandIn : RealProxy
    {
        readonly object engine;

        StandIn(Type iface, object engine) : base(iface)
        {
            this.engine = engine;
        }

        public static T For<T>(object engine)
        {
            return (T)new StandIn(typeof(T), engine).GetTransparentProxy();
        }

        /// <summary>True where no COM control can be created, so the stand-ins take its place.</summary>
        public static bool Needed
        {
            get { return Environment.OSVersion.Platform != PlatformID.Win32NT; }
        }

        public override IMessage Invoke(IMessage msg)
        {
            var call = (IMethodCallMessage)msg;
            MethodInfo method = engine.GetType().GetMethods().FirstOrDefault(
                m => m.Name == call.MethodName && m.GetParameters().Length == call.ArgCount);
            if (method == null)
                return new ReturnMessage(new NotImplementedException(call.MethodBase.DeclaringType.Name + "." + call.MethodName), call);
            // Enums cross as their numbers, as they do through IDispatch.
            ParameterInfo[] parameters = method.GetParameters();
            object[] args = call.Args;
            for (int i = 0; i < args.Length; i++)
                args[i] = Cross(args[i], parameters[i].ParameterType);
            try
            {
                object result = method.Invoke(engine, args);
                Type[] types = ((MethodInfo)call.MethodBase).GetParameters().Select(p => p.ParameterType).ToArray();
                for (int i = 0; i < args.Length; i++)
                    args[i] = Cross(args[i], types[i]);
                return new ReturnMessage(Cross(result, ((MethodInfo)call.MethodBase).ReturnType), args, args.Length, call.LogicalCallContext, call);
            }
            catch (TargetInvocationException e)
            {
                return new ReturnMessage(e.InnerException, call);
            }
        }

        static object Cross(object value, Type type)
        {
            if (type.IsByRef) type = type.GetElementType();
            if (value == null || type == typeof(void) || type.IsInstanceOfType(value)) return value;
            if (type.IsEnum) return Enum.ToObject(type, Convert.ToInt64(value));
            if (value is Enum) return Convert.ChangeType(Convert.ToInt64(value), type);
            return Convert.ChangeType(value, type);
        }

        static readonly Action<Control> controlCreateHandle = MakeControlCreateHandle();

        /// <summary>
        /// Gives the wrapper a plain window, as Control.CreateHandle does, past AxHost's own
        /// CreateHandle, which throws off Windows.
        /// </summary>
        public static void CreateWindow(Control host)
        {
            controlCreateHandle(host);
        }

        static Action<Control> MakeControlCreateHandle()
        {
            MethodInfo create = typeof(Control).GetMethod("CreateHandle", BindingFlags.Instance | BindingFlags.NonPublic);
            var method = new DynamicMethod("ControlCreateHandle", null, new[] { typeof(Control) }, typeof(StandIn), true);
            ILGenerator il = method.GetILGenerator();
            il.Emit(OpCodes.Ldarg_0);
            il.Emit(OpCodes.Call, create);
            il.Emit(OpCodes.Ret);
            return (Action<Control>)method.CreateDelegate(typeof(Action<Control>));
        }
    }
}
