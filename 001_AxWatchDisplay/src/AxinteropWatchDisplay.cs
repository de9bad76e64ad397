/*
 * Wraps an ActiveX gauge control, chosen by its CLSID, as a Windows Forms control through AxHost.
 * AxHost calls AttachInterfaces to store the underlying COM object in ocx, and each get_ method
 * then reads one property from it. CreateSink connects an AxWatchEventMulticaster to the control's
 * connection point and keeps the cookie that DetachSink uses to disconnect it. CreateHandle,
 * SetVisibleCore and ProcessMnemonic are overridden so the control can still be created and shown
 * where ActiveX hosting is not available.
 */
namespace AxWatchDisplay
{


    [
        System.Windows.Forms.AxHost.ClsidAttribute("{1be89423-3b17-42e2-8890-de3f0190b7b3}"),
        System.ComponentModel.DesignTimeVisibleAttribute(true)
    ]
    public class AxWatch : System.Windows.Forms.AxHost
    {
        /// <summary>
        /// Stays null until AttachInterfaces gets and casts the COM object, and also stays null if
        /// that fails, so every getter checks it first.
        /// </summary>
        private WatchDisplay._Watch ocx;
        private AxWatchEventMulticaster eventMulticaster;
        /// <summary>
        /// Set only by CreateSink; DetachSink reads it to end the event connection.
        /// </summary>
        private System.Windows.Forms.AxHost.ConnectionPointCookie cookie;

        /// <summary>
        /// Passes the same CLSID as the ClsidAttribute, without braces, so AxHost creates that COM
        /// class.
        /// </summary>
        public AxWatch() : 
                base("1be89423-3b17-42e2-8890-de3f0190b7b3")
        {
        }

        /// <summary>
        /// Each get_ method works the same way: if ocx is null it throws
        /// InvalidActiveXStateException carrying its own name and MethodInvoke, otherwise it
        /// returns the COM property as read. Calling one before the control's interfaces are
        /// attached therefore throws instead of returning a default.
        /// </summary>
        public virtual bool get_PrpEnabled()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_PrpEnabled", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool retVal =  this.ocx.PrpEnabled;
            return retVal;
        }

        public virtual string get_PrpName()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_PrpName", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal =  this.ocx.PrpName;
            return retVal;
        }

        /// <summary>
        /// Returns the interop enum Type_Num exactly as the COM object reports it, with no range
        /// check.
        /// </summary>
        public virtual WatchDisplay.Type_Num get_PrpType()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_PrpType", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            WatchDisplay.Type_Num retVal =  this.ocx.PrpType;
            return retVal;
        }

        public virtual int get_PrpStart()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_PrpStart", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal =  this.ocx.PrpStart;
            return retVal;
        }

        public virtual int get_PrpStop()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_PrpStop", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal =  this.ocx.PrpStop;
            return retVal;
        }

        public virtual int get_PrpBigNum()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_PrpBigNum", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal =  this.ocx.PrpBigNum;
            return retVal;
        }

        public virtual int get_PrpSmallNum()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_PrpSmallNum", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal =  this.ocx.PrpSmallNum;
            return retVal;
        }

        public virtual int get_PrpMin()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_PrpMin", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal =  this.ocx.PrpMin;
            return retVal;
        }

        public virtual int get_PrpMax()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_PrpMax", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            int retVal =  this.ocx.PrpMax;
            return retVal;
        }

        public virtual string get_PrpFlag()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_PrpFlag", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal =  this.ocx.PrpFlag;
            return retVal;
        }

        public virtual string get_PrpUnit()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_PrpUnit", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal =  this.ocx.PrpUnit;
            return retVal;
        }

        public virtual string get_PrpValue()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("get_PrpValue", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string retVal =  this.ocx.PrpValue;
            return retVal;
        }

        /// <summary>
        /// Needs ocx to be set already, because the connection is made on that object.
        /// </summary>
        protected override void CreateSink()
        {
            try
            {
                this.eventMulticaster = new AxWatchEventMulticaster(this);
                // The typeof argument names __Watch as the source interface, which the sink class
                // implements. If either constructor here throws, the catch leaves events
                // unconnected and the control works without them.
                this.cookie = new System.Windows.Forms.AxHost.ConnectionPointCookie(this.ocx, this.eventMulticaster, typeof(WatchDisplay.__Watch));
            }
            catch (System.Exception)
            {
            }
        }

        protected override void DetachSink()
        {
            try
            {
                // If CreateSink never stored a cookie, this call throws and the catch below
                // absorbs it, so detaching never fails outward.
                this.cookie.Disconnect();
            }
            catch (System.Exception)
            {
            }
        }

        /// <summary>
        /// Where ActiveX can't be hosted (no COM), the gauge stays windowless (and keeps its visibility).
        /// </summary>
        protected override void CreateHandle()
        {
            try
            {
                // Only NotSupportedException is caught; any other failure to create the handle
                // still propagates.
                base.CreateHandle();
            }
            catch (System.NotSupportedException)
            {
            }
        }

        protected override void SetVisibleCore(bool value)
        {
            try
            {
                // Only NotImplementedException is ignored, which leaves visibility as it was.
                base.SetVisibleCore(value);
            }
            catch (System.NotImplementedException)
            {
            }
        }

        /// <summary>
        /// A gauge has no mnemonic; Mono's AxHost throws here, so the character goes on to the form.
        /// </summary>
        protected override bool ProcessMnemonic(char charCode)
        {
            // Returning false tells Windows Forms that this control did not handle the character.
            return false;
        }

        protected override void AttachInterfaces()
        {
            try
            {
                // A failed GetOcx call or cast is caught and leaves ocx null, so the getters then
                // throw InvalidActiveXStateException.
                this.ocx = ((WatchDisplay._Watch)(this.GetOcx()));
            }
            catch (System.Exception)
            {
            }
        }
    }

    ///Summary
    ///Sink class for catching _Watch events
    ///EndSummary
    [
        System.Runtime.InteropServices.ClassInterfaceAttribute(System.Runtime.InteropServices.ClassInterfaceType.None)
    ]
    public class AxWatchEventMulticaster : WatchDisplay.__Watch
    {

        /// <summary>
        /// The owning AxWatch, handed in by CreateSink when the sink is built.
        /// </summary>
        private AxWatch parent;

        public AxWatchEventMulticaster(AxWatch parent)
        {
            this.parent = parent;
        }
    }
}
