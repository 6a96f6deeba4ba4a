using System;
using System.Globalization;
using System.Reflection;
using Microsoft.VisualBasic;

namespace XC_Class
{
    public partial class XCommNet
    {
        private static readonly string[] EventiCassaforte = new string[] { EVENTO00, EVENTO01, EVENTO02, EVENTO03, EVENTO04, EVENTO05, EVENTO06, EVENTO07, EVENTO08, EVENTO09, EVENTO10, EVENTO11, EVENTO12, EVENTO13, EVENTO14, EVENTO15, EVENTO16, EVENTO17, EVENTO18, EVENTO19 };

        // XCommRX message layout. msg is the name of an XCommNet event followed by that event's
        // EventArgs constructor arguments in their order, all separated by ';' (no ';' inside a
        // field), e.g. "StatusTermoreg;21.5;20;21;16;5;30;10;4;0;2;1;3;1". Values are written
        // invariantly: integers plain, float with a '.', bool as True/False, strings as they are
        // (empty allowed). The others come from XCommRX itself:
        //   Srv is its srv, Code its code and XSCode its xSCode (XMESSAGE, and ReadLogCassaforte's Code);
        //   ReadLogCassaforte's Log is not sent: it is the EVENTOnn text of LogCode nn (00-19);
        //   HPStatus's long[] Data takes all the fields after the name;
        //   XServerFault has no EventArgs: its msg is "XServerFault" alone.
        // A msg that does not fit this (unknown name, too few or too many fields, a value that
        // does not parse, LogCode over 19) raises XMESSAGE(msg, code, xSCode, V_Address 0, Ind 0, srv).
        private void AxXComm1_XCommRX(object sender, AxXC_NET.__XComm_XCommRXEvent e)
        {
            string[] Fields = Strings.Split(e.msg, ";");
            object[] Args = null;
            Delegate Handler = null;
            EventInfo Evento = typeof(XCommNet).GetEvent(Fields[0], BindingFlags.Public | BindingFlags.Instance | BindingFlags.DeclaredOnly);
            if (Evento != null)
            {
                Handler = (Delegate)typeof(XCommNet).GetField(Evento.Name + "Event", BindingFlags.NonPublic | BindingFlags.Instance).GetValue(this);
                Args = DecodeXCommRX(Evento.EventHandlerType.GetMethod("Invoke").GetParameters(), Fields, e);
            }
            if (Args == null)
            {
                int Code = e.code;
                int XSCode = e.xSCode;
                short V_Address = 0;
                short Ind = 0;
                short Srv = e.srv;
                XMESSAGEEventHandler xMESSAGEEvent = XMESSAGEEvent;
                if (xMESSAGEEvent != null)
                {
                    xMESSAGEEvent(this, new XMESSAGEEventArgs(e.msg, ref Code, ref XSCode, ref V_Address, ref Ind, ref Srv));
                }
            }
            else if (Handler != null)
            {
                Handler.DynamicInvoke(Args);
            }
        }

        // The handler's arguments (Sender and the filled EventArgs), or Nothing if Fields don't fit.
        private object[] DecodeXCommRX(ParameterInfo[] HandlerParams, string[] Fields, AxXC_NET.__XComm_XCommRXEvent e)
        {
            if (HandlerParams.Length == 0)
            {
                return Fields.Length == 1 ? new object[0] : null;
            }
            ConstructorInfo Ctor = HandlerParams[1].ParameterType.GetConstructors()[0];
            ParameterInfo[] Params = Ctor.GetParameters();
            object[] Values = new object[Params.Length];
            int NextField = 1;
            try
            {
                for (int i = 0; i < Params.Length; i++)
                {
                    Type ArgType = Params[i].ParameterType.IsByRef ? Params[i].ParameterType.GetElementType() : Params[i].ParameterType;
                    switch (Params[i].Name)
                    {
                        case "Srv":
                            Values[i] = e.srv;
                            break;
                        case "Code":
                            Values[i] = e.code;
                            break;
                        case "XSCode":
                            Values[i] = e.xSCode;
                            break;
                        case "Log":
                            int LogCode = int.Parse((string)Values[i - 1], NumberStyles.None, CultureInfo.InvariantCulture);
                            if (LogCode >= EventiCassaforte.Length)
                            {
                                return null;
                            }
                            Values[i] = EventiCassaforte[LogCode];
                            break;
                        default:
                            if (ArgType == typeof(long[]))
                            {
                                long[] Data = new long[Fields.Length - NextField];
                                for (int j = 0; j < Data.Length; j++)
                                {
                                    Data[j] = long.Parse(Fields[NextField++], CultureInfo.InvariantCulture);
                                }
                                Values[i] = Data;
                            }
                            else
                            {
                                if (NextField >= Fields.Length)
                                {
                                    return null;
                                }
                                Values[i] = Convert.ChangeType(Fields[NextField++], ArgType, CultureInfo.InvariantCulture);
                            }
                            break;
                    }
                }
            }
            catch (FormatException)
            {
                return null;
            }
            catch (OverflowException)
            {
                return null;
            }
            if (NextField != Fields.Length)
            {
                return null;
            }
            return new object[] { this, Ctor.Invoke(Values) };
        }
    }
}
