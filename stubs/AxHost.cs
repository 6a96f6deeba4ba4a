// Stand-in for System.Windows.Forms.AxHost, the Windows Forms host of an ActiveX control.
// There is no COM here, and Mono's AxHost throws NotSupportedException when its handle is
// created, so this Control hosts the XComm control stand-in (stubs/XCommControl.cs) instead.
// It is compiled into each assembly that holds an AxHost wrapper (it hides the framework's type
// there) and has only the members that the wrappers and the forms use. As a real AxHost does,
// it creates the control when its handle is created, then calls AttachInterfaces and CreateSink;
// DetachSink is called when the handle is destroyed.
using System.ComponentModel;
using System.Runtime.Remoting;

namespace System.Windows.Forms
{
    public abstract class AxHost : Control, ISupportInitialize
    {
        private object instance;

        /// <summary>
        /// clsid names the ActiveX class; there is one control stand-in, so it picks nothing.
        /// </summary>
        protected AxHost(string clsid)
        {
        }

        /// <summary>
        /// The persisted state of the control, as the designer writes it; the stand-in starts
        /// from no saved state, so it is only kept.
        /// </summary>
        public State OcxState { get; set; }

        /// <summary>
        /// The hosted control, or null before the handle is created.
        /// </summary>
        public object GetOcx()
        {
            return instance;
        }

        protected virtual void AttachInterfaces()
        {
        }

        protected virtual void CreateSink()
        {
        }

        protected virtual void DetachSink()
        {
        }

        public void BeginInit()
        {
        }

        public void EndInit()
        {
        }

        protected override void OnHandleCreated(EventArgs e)
        {
            if (instance == null)
            {
                instance = new Stubs.XCommControl().GetTransparentProxy();
                AttachInterfaces();
            }
            CreateSink();
            base.OnHandleCreated(e);
        }

        protected override void OnHandleDestroyed(EventArgs e)
        {
            DetachSink();
            base.OnHandleDestroyed(e);
        }

        [Serializable]
        public class State
        {
        }

        public enum ActiveXInvokeKind
        {
            MethodInvoke,
            PropertyGet,
            PropertySet
        }

        [AttributeUsage(AttributeTargets.Class, Inherited = false)]
        public sealed class ClsidAttribute : Attribute
        {
            public ClsidAttribute(string clsid)
            {
                Value = clsid;
            }

            public string Value { get; }
        }

        public class InvalidActiveXStateException : Exception
        {
            public InvalidActiveXStateException(string name, ActiveXInvokeKind kind)
                : base(kind + " " + name + ": the ActiveX control is not created yet")
            {
            }
        }

        /// <summary>
        /// Connects a sink (the wrapper's event multicaster) to the events of the hosted control
        /// stand-in, for the given event interface.
        /// </summary>
        public class ConnectionPointCookie
        {
            private Stubs.XCommControl control;
            private readonly object sink;

            public ConnectionPointCookie(object source, object sink, Type eventInterface)
            {
                control = RemotingServices.GetRealProxy(source) as Stubs.XCommControl;
                if (control == null)
                {
                    throw new InvalidCastException("The source has no connection point for " + eventInterface.Name);
                }
                this.sink = sink;
                control.Connect(sink, eventInterface);
            }

            public void Disconnect()
            {
                if (control != null)
                {
                    control.Disconnect(sink);
                    control = null;
                }
            }
        }
    }
}
