/*
 * Hosts a COM control through AxHost and forwards each public call to the interface pointer
 * captured in AttachInterfaces. Every wrapper checks that pointer first and throws
 * InvalidActiveXStateException while it is null, so calls only reach the control once AxHost has
 * created it and attached its interfaces. The pointer is the only state the methods share.
 */
using System;
using System.ComponentModel;
using System.Windows.Forms;
namespace AxInProcFrameworkLib
{
    /// <summary>
    /// The CLSID here and the string passed to the base constructor name the same class; AxHost
    /// creates the COM object from the constructor's string.
    /// </summary>
    [System.Windows.Forms.AxHost.ClsidAttribute("{3e3ad4bd-346a-460a-80e8-90699b75c00b}")]
    [DesignTimeVisible(true)]
    public class AxInProcComponentFx : AxHost
    {
        /// <summary>
        /// Null until AttachInterfaces casts the created control successfully, and stays null if
        /// that cast fails.
        /// </summary>
        private InProcFrameworkLib.IComponentFx ocx;
        public AxInProcComponentFx() : 
                base("3e3ad4bd-346a-460a-80e8-90699b75c00b")
        {
        }
        /// <summary>
        /// Each wrapper passes its own method name to the exception, so the error identifies which
        /// call was made before the control was ready.
        /// </summary>
        public virtual bool CheckExistence()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("CheckExistence", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            bool result = this.ocx.CheckExistence();
            return result;
        }
        public virtual string GetVersion()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetVersion", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string result = this.ocx.GetVersion();
            return result;
        }
        public virtual string GetLaunchStatus()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("GetLaunchStatus", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            string result = this.ocx.GetLaunchStatus();
            return result;
        }
        /// <summary>
        /// Both arguments go to the control unchanged; nothing here validates the type string or
        /// the options.
        /// </summary>
        public virtual void Load(string pszType, object varOptions)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Load", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Load(pszType, varOptions);
        }
        public virtual void UnLoad()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("UnLoad", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.UnLoad();
        }
        /// <summary>
        /// The control's result is returned as a plain object, so callers must cast it to whatever
        /// the named method produces.
        /// </summary>
        public virtual object ProcessMethod(string pszMethod, object varArgs)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("ProcessMethod", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            object result = this.ocx.ProcessMethod(pszMethod, varArgs);
            return result;
        }
        public virtual void PingResponse()
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("PingResponse", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.PingResponse();
        }
        public virtual void Log(string pszData)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("Log", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.Log(pszData);
        }
        /// <summary>
        /// The level is forwarded without a range check, so the control alone decides which values
        /// are valid.
        /// </summary>
        public virtual void SetLogLevel(int nLevel)
        {
            if ((this.ocx == null))
            {
                throw new System.Windows.Forms.AxHost.InvalidActiveXStateException("SetLogLevel", System.Windows.Forms.AxHost.ActiveXInvokeKind.MethodInvoke);
            }
            this.ocx.SetLogLevel(nLevel);
        }
        /// <summary>
        /// AxHost calls this after it creates the control. Any exception, including a failed cast,
        /// is swallowed and leaves ocx null. Every later wrapper call then throws
        /// InvalidActiveXStateException instead of the failure surfacing here.
        /// </summary>
        protected override void AttachInterfaces()
        {
            try
            {
                this.ocx = ((InProcFrameworkLib.IComponentFx)(this.GetOcx()));
            }
            catch (System.Exception )
            {
            }
        }
    }
}
