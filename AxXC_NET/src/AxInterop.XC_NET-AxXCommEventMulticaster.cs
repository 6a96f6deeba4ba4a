/*
 * Receives events from the XComm COM object through the __XComm sink interface and re-raises each
 * one on the owning AxXComm control. Each method wraps its arguments in an event-args object, lets
 * the parent's handlers run, then copies fields back into the ref parameters so handler edits
 * reach the COM caller.
 */
using System;
using System.Runtime.InteropServices;
using System.Windows.Forms;
using AxHost = System.Windows.Forms.AxHost;
using System.Drawing.Design;

namespace AxXC_NET
{
    /// <summary>
    /// With ClassInterfaceType.None, no class interface is generated, so COM only sees the
    /// implemented __XComm interface.
    /// </summary>
    [System.Runtime.InteropServices.ClassInterface(System.Runtime.InteropServices.ClassInterfaceType.None)]
    public class AxXCommEventMulticaster : XC_NET.__XComm
    {

        /// <summary>
        /// The control that raises the events; it is also passed as the sender.
        /// </summary>
        private AxXComm parent;
        public AxXCommEventMulticaster(AxXComm parent)
        {
            this.parent = parent;
        }

        public virtual void XCommRX(string msg, ref int code, ref short srv, ref int xSCode)
        {
            __XComm_XCommRXEvent e = new __XComm_XCommRXEvent(msg, code, srv, xSCode);
            parent.RaiseOnXCommRX(parent, e);
            // Runs only after the handlers return; msg is passed by value, so it is not copied
            // back.
            code = e.code;
            srv = e.srv;
            xSCode = e.xSCode;
        }

        public virtual void XServerFault()
        {
            // The fault event carries no data, so plain EventArgs suffices.
            EventArgs e = new EventArgs();
            parent.RaiseOnXServerFault(parent, e);
        }

        public virtual void ReadCardRecorder(int codeImp, ref int cardNum, ref short level, ref string dateScad, ref string hourScad)
        {
            __XComm_ReadCardRecorderEvent e = new __XComm_ReadCardRecorderEvent(codeImp, cardNum, level, dateScad, hourScad);
            parent.RaiseOnReadCardRecorder(parent, e);
            // codeImp is passed by value and stays unchanged.
            cardNum = e.cardNum;
            level = e.level;
            dateScad = e.dateScad;
            hourScad = e.hourScad;
        }

        public virtual void AdditionalData(int code, ref string data1, ref string data2, ref string data3, ref string data4, ref string data5)
        {
            __XComm_AdditionalDataEvent e = new __XComm_AdditionalDataEvent(code, data1, data2, data3, data4, data5);
            parent.RaiseOnAdditionalData(parent, e);
            // code is passed by value; only the five data strings flow back.
            data1 = e.data1;
            data2 = e.data2;
            data3 = e.data3;
            data4 = e.data4;
            data5 = e.data5;
        }
    }
}
