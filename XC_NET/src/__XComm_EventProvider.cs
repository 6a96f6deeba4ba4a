/*
 * Bridges a COM object's connection-point events to .NET delegates for four kinds of event. The
 * constructor keeps the source object as an IConnectionPointContainer, and the first add_ call
 * runs Init, which looks up one connection point and creates the helper list. Each add_ call
 * advises a new sink helper that carries one delegate and stores its cookie; the matching remove_
 * call finds the latest helper holding an equal delegate and unadvises it. When the list empties,
 * the connection point is released and both fields are nulled, so the next add_ starts again from
 * Init. All add and remove methods lock on the instance, so registrations and removals run one at
 * a time.
 */
namespace XC_NET {
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System;
using System.Reflection;
using System.Collections;



[System.Runtime.InteropServices.ComVisibleAttribute(false)]
internal sealed partial class __XComm_EventProvider : __XComm_Event, System.IDisposable
{
	/// <summary>
	/// Runs lazily from the add_ methods while the lock is held, whenever m_ConnectionPoint is
	/// null, which is both on first use and after the last handler has been removed.
	/// </summary>
	private void  Init()
	{
		// Interface id of the event interface, passed by reference to FindConnectionPoint to pick
		// the single connection point that all four events share.
		System.Guid riid = new System.Guid(new byte[] {182, 217, 4, 87, 38, 231, 110, 79, 151, 182, 86, 242, 120, 172, 109, 210});
		System.Runtime.InteropServices.ComTypes.IConnectionPoint tempIConnectionPoint = null;
		m_ConnectionPointContainer.FindConnectionPoint(ref riid, out tempIConnectionPoint);
		m_ConnectionPoint = tempIConnectionPoint;
		// A fresh list is made here because remove_ methods set the field to null when the last
		// helper goes.
		m_aEventSinkHelpers = new System.Collections.ArrayList();
	}
	/// <summary>
	/// Every call advises a separate sink, so adding the same delegate twice creates two helpers
	/// with two cookies.
	/// </summary>
	public void  add_XCommRX(__XComm_XCommRXEventHandler eventDelegate)
	{
		System.Threading.Monitor.Enter(this);
		try
		{
			if (m_ConnectionPoint == null)
			{
				Init();
			}
			__XComm_SinkHelper aEventSinkHelper = new __XComm_SinkHelper();
			aEventSinkHelper.m_dwCookie = 0;
			// The cookie is written straight into the helper, since it is the only key Unadvise
			// accepts later; if Advise throws, the helper is never listed and the finally still
			// releases the lock.
			m_ConnectionPoint.Advise(aEventSinkHelper, out aEventSinkHelper.m_dwCookie);
			aEventSinkHelper.m_XCommRXDelegate = eventDelegate;
			// The list is the only record tying a delegate to its cookie.
			m_aEventSinkHelpers.Add(aEventSinkHelper);
		}
		finally
		{
			System.Threading.Monitor.Exit(this);
		}
	}
	/// <summary>
	/// Removes at most one registration per call: a delegate that was never added, or a list that
	/// is null, leaves everything unchanged.
	/// </summary>
	public void  remove_XCommRX(__XComm_XCommRXEventHandler eventDelegate)
	{
		System.Threading.Monitor.Enter(this);
		try
		{
			// Null before any add_ or after the last handler was removed.
			if (m_aEventSinkHelpers != null)
			{
				// Iterate backwards since we're modifying the collection as we go
				for (int nIndex = m_aEventSinkHelpers.Count; nIndex > 0; nIndex--)
				{
					__XComm_SinkHelper aEventSinkHelper = ((__XComm_SinkHelper) m_aEventSinkHelpers[nIndex - 1]);
					// Only helpers whose delegate of this event kind is set can match, so a helper
					// made by another add_ method is skipped even if it shares the same handler
					// target.
					if ((aEventSinkHelper.m_XCommRXDelegate != null) && (aEventSinkHelper.m_XCommRXDelegate.Equals(eventDelegate)))
					{
						m_aEventSinkHelpers.RemoveAt(nIndex - 1);
						// The helper is taken out of the list before Unadvise, matching it by the
						// cookie that Advise returned.
						m_ConnectionPoint.Unadvise(aEventSinkHelper.m_dwCookie);
						if (m_aEventSinkHelpers.Count == 0)
						{
							// Releasing here makes the emptied state match the never-initialised
							// state, which the add_ methods detect through the null check.
							System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						// Stops after the newest match. For example, with delegate D added twice,
						// the first removal drops the second helper and leaves one; the second
						// removal drops the last one and releases the connection point.
						break;
					}
				}
			}
		}
		finally
		{
			System.Threading.Monitor.Exit(this);
		}
	}
	/// <summary>
	/// Same advise pattern as add_XCommRX, with the delegate stored in the XServerFault field.
	/// </summary>
	public void  add_XServerFault(__XComm_XServerFaultEventHandler eventDelegate)
	{
		System.Threading.Monitor.Enter(this);
		try
		{
			if (m_ConnectionPoint == null)
			{
				Init();
			}
			__XComm_SinkHelper aEventSinkHelper = new __XComm_SinkHelper();
			aEventSinkHelper.m_dwCookie = 0;
			m_ConnectionPoint.Advise(aEventSinkHelper, out aEventSinkHelper.m_dwCookie);
			aEventSinkHelper.m_XServerFaultDelegate = eventDelegate;
			m_aEventSinkHelpers.Add(aEventSinkHelper);
		}
		finally
		{
			System.Threading.Monitor.Exit(this);
		}
	}
	/// <summary>
	/// Same backward search as remove_XCommRX, matching on the XServerFault field.
	/// </summary>
	public void  remove_XServerFault(__XComm_XServerFaultEventHandler eventDelegate)
	{
		System.Threading.Monitor.Enter(this);
		try
		{
			if (m_aEventSinkHelpers != null)
			{
				// Iterate backwards since we're modifying the collection as we go
				for (int nIndex = m_aEventSinkHelpers.Count; nIndex > 0; nIndex--)
				{
					__XComm_SinkHelper aEventSinkHelper = ((__XComm_SinkHelper) m_aEventSinkHelpers[nIndex - 1]);
					if ((aEventSinkHelper.m_XServerFaultDelegate != null) && (aEventSinkHelper.m_XServerFaultDelegate.Equals(eventDelegate)))
					{
						m_aEventSinkHelpers.RemoveAt(nIndex - 1);
						m_ConnectionPoint.Unadvise(aEventSinkHelper.m_dwCookie);
						if (m_aEventSinkHelpers.Count == 0)
						{
							System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		finally
		{
			System.Threading.Monitor.Exit(this);
		}
	}
	/// <summary>
	/// Same advise pattern, with the delegate stored in the ReadCardRecorder field.
	/// </summary>
	public void  add_ReadCardRecorder(__XComm_ReadCardRecorderEventHandler eventDelegate)
	{
		System.Threading.Monitor.Enter(this);
		try
		{
			if (m_ConnectionPoint == null)
			{
				Init();
			}
			__XComm_SinkHelper aEventSinkHelper = new __XComm_SinkHelper();
			aEventSinkHelper.m_dwCookie = 0;
			m_ConnectionPoint.Advise(aEventSinkHelper, out aEventSinkHelper.m_dwCookie);
			aEventSinkHelper.m_ReadCardRecorderDelegate = eventDelegate;
			m_aEventSinkHelpers.Add(aEventSinkHelper);
		}
		finally
		{
			System.Threading.Monitor.Exit(this);
		}
	}
	/// <summary>
	/// Same removal logic, matching on the ReadCardRecorder field.
	/// </summary>
	public void  remove_ReadCardRecorder(__XComm_ReadCardRecorderEventHandler eventDelegate)
	{
		System.Threading.Monitor.Enter(this);
		try
		{
			if (m_aEventSinkHelpers != null)
			{
				// Iterate backwards since we're modifying the collection as we go
				for (int nIndex = m_aEventSinkHelpers.Count; nIndex > 0; nIndex--)
				{
					__XComm_SinkHelper aEventSinkHelper = ((__XComm_SinkHelper) m_aEventSinkHelpers[nIndex - 1]);
					if ((aEventSinkHelper.m_ReadCardRecorderDelegate != null) && (aEventSinkHelper.m_ReadCardRecorderDelegate.Equals(eventDelegate)))
					{
						m_aEventSinkHelpers.RemoveAt(nIndex - 1);
						m_ConnectionPoint.Unadvise(aEventSinkHelper.m_dwCookie);
						if (m_aEventSinkHelpers.Count == 0)
						{
							System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		finally
		{
			System.Threading.Monitor.Exit(this);
		}
	}
	/// <summary>
	/// Same advise pattern, with the delegate stored in the AdditionalData field.
	/// </summary>
	public void  add_AdditionalData(__XComm_AdditionalDataEventHandler eventDelegate)
	{
		System.Threading.Monitor.Enter(this);
		try
		{
			if (m_ConnectionPoint == null)
			{
				Init();
			}
			__XComm_SinkHelper aEventSinkHelper = new __XComm_SinkHelper();
			aEventSinkHelper.m_dwCookie = 0;
			m_ConnectionPoint.Advise(aEventSinkHelper, out aEventSinkHelper.m_dwCookie);
			aEventSinkHelper.m_AdditionalDataDelegate = eventDelegate;
			m_aEventSinkHelpers.Add(aEventSinkHelper);
		}
		finally
		{
			System.Threading.Monitor.Exit(this);
		}
	}
	/// <summary>
	/// Same removal logic, matching on the AdditionalData field.
	/// </summary>
	public void  remove_AdditionalData(__XComm_AdditionalDataEventHandler eventDelegate)
	{
		System.Threading.Monitor.Enter(this);
		try
		{
			if (m_aEventSinkHelpers != null)
			{
				// Iterate backwards since we're modifying the collection as we go
				for (int nIndex = m_aEventSinkHelpers.Count; nIndex > 0; nIndex--)
				{
					__XComm_SinkHelper aEventSinkHelper = ((__XComm_SinkHelper) m_aEventSinkHelpers[nIndex - 1]);
					if ((aEventSinkHelper.m_AdditionalDataDelegate != null) && (aEventSinkHelper.m_AdditionalDataDelegate.Equals(eventDelegate)))
					{
						m_aEventSinkHelpers.RemoveAt(nIndex - 1);
						m_ConnectionPoint.Unadvise(aEventSinkHelper.m_dwCookie);
						if (m_aEventSinkHelpers.Count == 0)
						{
							System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
						}
						break;
					}
				}
			}
		}
		finally
		{
			System.Threading.Monitor.Exit(this);
		}
	}

	/// <summary>
	/// Keeps track of the event handler delegates that were handed to us by the client
	/// </summary>
	private ArrayList m_aEventSinkHelpers;

	/// <summary>
	/// Our private reference to the connection point
	/// </summary>
	private IConnectionPoint m_ConnectionPoint;

	/// <summary>
	/// The IConnectionPointContainer of our corresponding event source
	/// </summary>
	private IConnectionPointContainer m_ConnectionPointContainer;

	/// <summary>
	/// Constructor
	/// Receives the object that implements the default IConnectionPointContainer
	/// interface. It uses that interface to get access to our IConnectionPoint
	/// which we make use of.
	/// </summary>
	/// <param name="aContainer"></param>
	public __XComm_EventProvider(object aContainer)
	{
		// The cast throws InvalidCastException if the object does not implement
		// IConnectionPointContainer; no connection point is looked up until the first add_ call.
		m_ConnectionPointContainer = (System.Runtime.InteropServices.ComTypes.IConnectionPointContainer) aContainer;
	}
	public void Dispose()
	{
		// Calls Finalize through reflection on this instance, so whichever Finalize override the
		// runtime dispatches to runs now.
		typeof(object).GetMethod("Finalize", BindingFlags.NonPublic | BindingFlags.Instance).Invoke(this, null);
		// Keeps the garbage collector from running the finalizer a second time after Dispose.
		System.GC.SuppressFinalize(this);
	}
}
}
