/*
 * Checks the managed event provider that turns COM connection-point advice into .NET event
 * subscriptions for the __XComm source interface. ControlPoint plays the control. It hands itself
 * out as the connection point, records which interface id it was asked for, stores each advised
 * sink under a rising cookie, and raises XCommRX by casting every stored sink to __XComm. The
 * first test adds and removes handlers through __XComm_Event and watches the sink table follow.
 * The second uses reflection to check that no two methods of __XComm share a DispId.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using Drive_Xcomm;
using Xunit;

public class EventProviderTests
{
    /// <summary>The control's side: a connection point that records the sinks advised to it.</summary>
    private sealed class ControlPoint : IConnectionPointContainer, IConnectionPoint
    {
        /// <summary>
        /// Interface id last passed to FindConnectionPoint; GetConnectionInterface reports the same
        /// value back.
        /// </summary>
        public Guid Asked;
        /// <summary>
        /// Sinks keyed by the cookie Advise handed out; Unadvise removes by that key, and
        /// Dictionary.Remove ignores a cookie it does not hold.
        /// </summary>
        public readonly Dictionary<int, object> Sinks = new Dictionary<int, object>();
        /// <summary>
        /// Pre-incremented in Advise, so the first cookie is 1 and no cookie repeats within one
        /// instance.
        /// </summary>
        private int next;

        /// <summary>
        /// Returns itself for any id, so the test can afterwards check which id the provider asked
        /// for.
        /// </summary>
        public void FindConnectionPoint(ref Guid riid, out IConnectionPoint ppCP) { Asked = riid; ppCP = this; }
        public void EnumConnectionPoints(out IEnumConnectionPoints ppEnum) { throw new NotSupportedException(); }
        public void Advise(object pUnkSink, out int pdwCookie) { pdwCookie = ++next; Sinks.Add(pdwCookie, pUnkSink); }
        public void Unadvise(int dwCookie) { Sinks.Remove(dwCookie); }
        public void GetConnectionInterface(out Guid pIID) { pIID = Asked; }
        public void GetConnectionPointContainer(out IConnectionPointContainer ppCPC) { ppCPC = this; }
        public void EnumConnections(out IEnumConnections ppEnum) { throw new NotSupportedException(); }

        /// <summary>
        /// Mimics the control firing XCommRX: every sink gets the same code by reference, so a
        /// handler that writes Code changes what later sinks and the caller see.
        /// </summary>
        public void RaiseXCommRX(string msg, ref int code)
        {
            int xsCode = 0;
            // Iterates a copy of the values, so a handler that unadvises during the callback does
            // not alter the dictionary being enumerated.
            foreach (object sink in new List<object>(Sinks.Values))
            {
                ((__XComm)sink).XCommRX(msg, ref code, ref xsCode);
            }
        }
    }

    [Fact]
    public void HandlerAddedThroughEventInterfaceIsAdvisedAndRemovingItUnadvisesIt()
    {
        var point = new ControlPoint();
        __XComm_Event events = new __XComm_EventProvider(point);
        var seenByFirst = new List<string>();
        var seenBySecond = new List<string>();
        __XComm_XCommRXEventHandler first = (string Msg, ref int Code, ref int XSCode) => { seenByFirst.Add(Msg); Code = 7; };
        __XComm_XCommRXEventHandler second = (string Msg, ref int Code, ref int XSCode) => seenBySecond.Add(Msg);

        // Each added handler is expected to advise its own sink after asking the container for the
        // __XComm GUID, hence two sinks.
        events.XCommRX += first;
        events.XCommRX += second;
        Assert.Equal(typeof(__XComm).GUID, point.Asked);
        Assert.Equal(2, point.Sinks.Count);

        int code = 1;
        point.RaiseXCommRX("hello", ref code);
        Assert.Equal(new[] { "hello" }, seenByFirst);
        Assert.Equal(new[] { "hello" }, seenBySecond);
        // 7 was written by the first handler, so the ref argument travelled back from handler to
        // raiser.
        Assert.Equal(7, code);

        // Removing one handler must unadvise only its sink; the next raise reaches just the second
        // handler.
        events.XCommRX -= first;
        Assert.Single(point.Sinks);
        point.RaiseXCommRX("again", ref code);
        Assert.Equal(new[] { "hello" }, seenByFirst);
        Assert.Equal(new[] { "hello", "again" }, seenBySecond);
    }

    /// <summary>
    /// Groups every method of __XComm by its DispIdAttribute value and joins the names of any
    /// clashing group with a slash, so a failure names them; a method without the attribute makes
    /// the [0] index throw.
    /// </summary>
    [Fact]
    public void EachEventOfTheSourceHasItsOwnDispatchId()
    {
        // the control's connection point calls a sink's event by its DispId alone
        var shared = typeof(__XComm).GetMethods()
            .GroupBy(m => ((DispIdAttribute)m.GetCustomAttributes(typeof(DispIdAttribute), false)[0]).Value)
            .Where(g => g.Count() > 1)
            .Select(g => string.Join("/", g.Select(m => m.Name)));
        Assert.Empty(shared);
    }
}
