using System;
using System.Runtime.InteropServices;

namespace XC_NET
{

    /// <summary>
    /// Receives the notifications of __XComm and forwards each one to the delegate field of the
    /// same name; a notification whose field is null is dropped. __XComm_EventProvider makes one
    /// helper per handler and keeps its Advise cookie in m_dwCookie.
    /// </summary>
    [ClassInterface(ClassInterfaceType.None)]
    [TypeLibType(TypeLibTypeFlags.FHidden)]
    public sealed class __XComm_SinkHelper:__XComm
    {
        public __XComm_XCommRXEventHandler m_XCommRXDelegate;

        public __XComm_XServerFaultEventHandler m_XServerFaultDelegate;

        public __XComm_ReadCardRecorderEventHandler m_ReadCardRecorderDelegate;

        public __XComm_AdditionalDataEventHandler m_AdditionalDataDelegate;

        public int m_dwCookie;

        public void XCommRX(string a, ref int b, ref short c, ref int d)
        {
            if (m_XCommRXDelegate != null)
            {
                m_XCommRXDelegate(a, ref b, ref c, ref d);
            }
        }

        public void XServerFault()
        {
            if (m_XServerFaultDelegate != null)
            {
                m_XServerFaultDelegate();
            }
        }

        public void ReadCardRecorder(int a, ref int b, ref short c, ref string d, ref string e)
        {
            if (m_ReadCardRecorderDelegate != null)
            {
                m_ReadCardRecorderDelegate(a, ref b, ref c, ref d, ref e);
            }
        }

        public void AdditionalData(int a, ref string b, ref string c, ref string d, ref string e, ref string f)
        {
            if (m_AdditionalDataDelegate != null)
            {
                m_AdditionalDataDelegate(a, ref b, ref c, ref d, ref e, ref f);
            }
        }

        internal __XComm_SinkHelper()
        {
            m_dwCookie = 0;
            m_XCommRXDelegate = null;
            m_XServerFaultDelegate = null;
            m_ReadCardRecorderDelegate = null;
            m_AdditionalDataDelegate = null;
        }

    }

}
