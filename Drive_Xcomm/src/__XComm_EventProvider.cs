/*
 * Turns COM connection-point callbacks into .NET delegate subscriptions. Each add_ method advises
 * a fresh __XComm_SinkHelper object on one shared IConnectionPoint and records it in a list. Each
 * remove_ method finds the helper holding the given delegate, unadvises it and drops it from the
 * list. The connection point is looked up lazily through Init, from the IConnectionPointContainer
 * handed to the constructor, whenever a handler is added while none is held. All add_ and remove_
 * methods share m_ConnectionPoint and m_aEventSinkHelpers and serialize on a Monitor lock taken on
 * the instance itself. When the last helper is removed the connection point is released and both
 * fields return to null, so a later add starts over with Init.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Collections;
using System.Threading;
namespace Drive_Xcomm
{
	internal sealed partial class __XComm_EventProvider : __XComm_Event, IDisposable
	{
		/// <summary>
		/// The container supplied to the constructor. It is only read, by Init, to look up the
		/// connection point, and nothing in this class releases it.
		/// </summary>
		private IConnectionPointContainer m_ConnectionPointContainer;
		/// <summary>
		/// Every sink helper currently advised, in subscription order, across all event kinds. It
		/// is null before the first add and again after the last remove, and each Init creates it
		/// anew and empty.
		/// </summary>
		private ArrayList m_aEventSinkHelpers;
		/// <summary>
		/// The connection point every helper is advised on. Its being null is what tells an add
		/// method to run Init, and a remove of the last remaining helper releases it and sets it
		/// back to null.
		/// </summary>
		private IConnectionPoint m_ConnectionPoint;
		/// <summary>
		/// Looks up the connection point for one fixed interface identifier and starts an empty
		/// helper list. It is called only from the add methods, under their lock, when
		/// m_ConnectionPoint is null, and it relies on the constructor having set
		/// m_ConnectionPointContainer.
		/// </summary>
		private void Init()
		{
			IConnectionPoint pConnectionPoint = null;
			// Guid(byte[]) requires exactly sixteen bytes. They form the identifier of the
			// outgoing interface the container is asked for, and the lookup fails if the container
			// exposes no connection point for it.
			Guid riid = new Guid(new byte[]
			{
				12,
				99,
				198,
				205,
				184,
				92,
				222,
				76,
				184,
				51,
				209,
				31,
				59,
				157,
				114,
				65
			});
			// The ComTypes declaration of FindConnectionPoint returns void, so a failing HRESULT
			// comes back as an exception. In that case neither field below is assigned, and the
			// exception leaves the calling add method, whose finally block releases the lock.
			this.m_ConnectionPointContainer.FindConnectionPoint(ref riid, out pConnectionPoint);
			// Stored only after the lookup succeeds, so m_ConnectionPoint stays null on failure
			// and the next add tries Init again.
			this.m_ConnectionPoint = pConnectionPoint;
			// Any earlier list is replaced. In this class m_ConnectionPoint is null only before
			// the first Init or after a teardown that also set this list to null, so no advised
			// helper is dropped here.
			this.m_aEventSinkHelpers = new ArrayList();
		}
		/// <summary>
		/// Subscribes a handler to the ReadPhone event by giving it its own COM connection. A new
		/// sink helper is advised on the shared connection point, and the cookie returned is kept
		/// in the helper so remove_ReadPhone can later unadvise exactly that connection. Adding the
		/// same delegate twice yields two helpers, two cookies and two advised connections.
		/// </summary>
		public void add_ReadPhone(__XComm_ReadPhoneEventHandler handler)
		{
			// Locking on the instance serializes every add and remove in the class. The lazy Init,
			// the Advise call and the list update therefore cannot interleave with another
			// thread's subscription change.
			Monitor.Enter(this);
			try
			{
				// This is null both before the first subscription and after the last handler of
				// any kind was removed; either way the connection point has to be looked up again.
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				// One helper per handler: the helper is the COM sink object that Advise registers,
				// and it carries the delegate for this one subscription.
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				// If Advise throws, the helper is never added to the list and the finally block
				// still releases the lock. When Init ran in this same call, the connection point
				// then stays held with an empty list.
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				// The cookie is the only handle Unadvise accepts, so it has to be kept with the
				// helper that owns this connection.
				sinkHelper.m_dwCookie = pdwCookie;
				// Only the ReadPhone slot of this helper is filled, and remove_ReadPhone
				// identifies the helper by comparing this field with the handler it is given. A
				// null handler is stored as it is and can never be matched later, because the
				// remove methods skip null fields.
				sinkHelper.m_ReadPhoneDelegate = handler;
				// Appended at the end, so list order is subscription order and the remove scan
				// finds the oldest matching helper first.
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				// Runs even when Init or Advise throws, so a failed subscription never leaves the
				// instance locked.
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Unsubscribes a ReadPhone handler by scanning the helper list for the first helper whose
		/// ReadPhone delegate equals it. That helper's connection is unadvised and the helper is
		/// dropped from the list. A handler that was never added, or was already removed, is
		/// ignored without error.
		/// </summary>
		public void remove_ReadPhone(__XComm_ReadPhoneEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				// The list is null before any subscription and after the last one was removed, so
				// in that case there is nothing to scan.
				if (this.m_aEventSinkHelpers != null)
				{
					// This is the number of helpers of every event kind, read once before anything
					// is removed. The teardown test further down depends on it being the size
					// before RemoveAt.
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					// With zero helpers the do-while body would read index 0 of an empty list, so
					// the loop is entered only when there is at least one entry. A list that is
					// non-null but empty, as left by a failed first Advise, takes this path.
					if (0 < count)
					{
						do
						{
							// Every element was added by an add method as a __XComm_SinkHelper, so
							// the cast holds for all entries.
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							// Helpers whose ReadPhone slot is null are passed over, which also
							// keeps Equals from being called on null.
							if (sinkHelper.m_ReadPhoneDelegate != null)
							{
								// Delegate equality compares the target object and the method, so
								// a new delegate created from the same method on the same object
								// matches the one passed to add_ReadPhone. For multicast delegates
								// the invocation lists must be equal.
								if (sinkHelper.m_ReadPhoneDelegate.Equals(handler))
								{
									// The helper is removed from the list before Unadvise. If
									// Unadvise throws, the helper is already gone from the list
									// even though its connection may still be advised.
									this.m_aEventSinkHelpers.RemoveAt(index);
									// Ends this helper's COM connection using the cookie saved at
									// subscription time; the connections of other helpers are left
									// alone.
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									// count was read before RemoveAt, so a value of 1 means the
									// list is now empty. Example: with a ReadPhone helper and a
									// Ring helper, count is 2, so removing the ReadPhone helper
									// keeps the connection point. Removing the Ring helper next
									// sees count 1 and triggers this teardown.
									if (count <= 1)
									{
										// Drops the runtime callable wrapper's reference to the
										// connection point now that no helper is advised on it.
										// m_ConnectionPointContainer is kept, so Init can look the
										// connection point up again.
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										// Setting both fields to null returns the instance to its
										// initial state, so the next add method of any kind calls
										// Init.
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									// Only the first matching helper is removed per call, so a
									// delegate added twice needs two removes. Stopping here also
									// prevents reading indices that shifted after RemoveAt.
									break;
								}
							}
							// The bound is the count read at the start. Because the loop exits
							// right after any removal, the list never shrinks while it is still
							// being scanned.
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Subscribes to ReadBand the same way as every add method here. Each handler gets a
		/// separate sink helper advised on the shared connection point, and the helper records both
		/// the cookie and the handler in m_ReadBandDelegate.
		/// </summary>
		public void add_ReadBand(__XComm_ReadBandEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				// Each Advise opens a distinct connection, so two ReadBand handlers mean two sinks
				// are registered with the connection point.
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_ReadBandDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Looks for the earliest helper whose m_ReadBandDelegate equals the handler. On a match,
		/// the helper is removed and unadvised. The shared connection point is released only if
		/// that helper was the last one of any kind.
		/// </summary>
		public void remove_ReadBand(__XComm_ReadBandEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_ReadBandDelegate != null)
							{
								if (sinkHelper.m_ReadBandDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									// Example: a single ReadBand helper alone gives count 1 here,
									// so removing it releases the connection point and sets the
									// list to null.
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Adds a StatusDALI handler. If no connection point is held, Init runs first under the
		/// same lock, so the first subscription of any kind pays for the FindConnectionPoint lookup
		/// and later ones reuse its result.
		/// </summary>
		public void add_StatusDALI(__XComm_StatusDALIEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				// This is true right after a teardown by any remove method, not only at first use.
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_StatusDALIDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes one StatusDALI subscription. The scan compares only m_StatusDALIDelegate, so a
		/// delegate that was added for a different event is not found here, even if it wraps the
		/// same method and target.
		/// </summary>
		public void remove_StatusDALI(__XComm_StatusDALIEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_StatusDALIDelegate != null)
							{
								if (sinkHelper.m_StatusDALIDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Registers a StatusOnOffDALI handler. No check is made for a handler already present, so
		/// repeating the call with the same delegate advises a second helper, and the handler sits
		/// behind both connections.
		/// </summary>
		public void add_StatusOnOffDALI(__XComm_StatusOnOffDALIEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_StatusOnOffDALIDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes the first helper holding an equal StatusOnOffDALI delegate. Because the loop
		/// breaks after one match, a handler that was added twice stays subscribed once until this
		/// method is called again.
		/// </summary>
		public void remove_StatusOnOffDALI(__XComm_StatusOnOffDALIEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_StatusOnOffDALIDelegate != null)
							{
								if (sinkHelper.m_StatusOnOffDALIDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Subscribes a DimmerBallastDALI handler. The lock is entered before the null test on
		/// m_ConnectionPoint, so two threads adding at once cannot both run Init and replace each
		/// other's list.
		/// </summary>
		public void add_DimmerBallastDALI(__XComm_DimmerBallastDALIEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_DimmerBallastDALIDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Unsubscribes a DimmerBallastDALI handler. If the list is null, or no helper's
		/// m_DimmerBallastDALIDelegate equals the handler, the method returns without touching the
		/// connection point.
		/// </summary>
		public void remove_DimmerBallastDALI(__XComm_DimmerBallastDALIEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_DimmerBallastDALIDelegate != null)
							{
								if (sinkHelper.m_DimmerBallastDALIDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Adds a DimmerGroupDALI handler by advising a new helper. The cookie written into
		/// m_dwCookie is what remove_DimmerGroupDALI later passes to Unadvise, so it belongs to
		/// this helper's own connection.
		/// </summary>
		public void add_DimmerGroupDALI(__XComm_DimmerGroupDALIEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_DimmerGroupDALIDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Finds and drops the DimmerGroupDALI helper for the handler. The teardown test counts
		/// helpers of all event kinds, so the connection point stays held while any other
		/// subscription remains.
		/// </summary>
		public void remove_DimmerGroupDALI(__XComm_DimmerGroupDALIEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_DimmerGroupDALIDelegate != null)
							{
								if (sinkHelper.m_DimmerGroupDALIDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Registers an HPDspStatus handler. A failure inside Init or Advise propagates to the
		/// caller; the finally block releases the lock and no helper is added to the list.
		/// </summary>
		public void add_HPDspStatus(__XComm_HPDspStatusEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_HPDspStatusDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes an HPDspStatus subscription. RemoveAt happens before Unadvise, and an exception
		/// from Unadvise still passes through the finally block that releases the lock.
		/// </summary>
		public void remove_HPDspStatus(__XComm_HPDspStatusEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_HPDspStatusDelegate != null)
							{
								if (sinkHelper.m_HPDspStatusDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Subscribes a StatusAudioZone handler. List order follows call order, which decides which
		/// of two equal handlers a later remove finds first.
		/// </summary>
		public void add_StatusAudioZone(__XComm_StatusAudioZoneEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_StatusAudioZoneDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes a StatusAudioZone handler. Example: the list holds A (StatusGSM), B
		/// (StatusAudioZone) and C (StatusAudioZone), and B and C hold equal delegates. The scan
		/// skips A, removes B at index 1 and stops, leaving C advised; count was 3, so no teardown
		/// happens.
		/// </summary>
		public void remove_StatusAudioZone(__XComm_StatusAudioZoneEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_StatusAudioZoneDelegate != null)
							{
								if (sinkHelper.m_StatusAudioZoneDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Adds an AudioZoneLevelCmd handler. Only the m_AudioZoneLevelCmdDelegate slot of the new
		/// helper is set, and that slot is what the matching remove method compares.
		/// </summary>
		public void add_AudioZoneLevelCmd(__XComm_AudioZoneLevelCmdEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_AudioZoneLevelCmdDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Unsubscribes an AudioZoneLevelCmd handler by delegate equality. Passing a delegate built
		/// again from the same method and target works as well as passing the original instance.
		/// </summary>
		public void remove_AudioZoneLevelCmd(__XComm_AudioZoneLevelCmdEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_AudioZoneLevelCmdDelegate != null)
							{
								if (sinkHelper.m_AudioZoneLevelCmdDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Registers an HPAccessStatus handler. A null handler is not rejected, and a helper
		/// advised with a null slot can never be found by remove_HPAccessStatus, since null slots
		/// are skipped.
		/// </summary>
		public void add_HPAccessStatus(__XComm_HPAccessStatusEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_HPAccessStatusDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes an HPAccessStatus subscription. The count read at the start is the list size
		/// before removal, so after the only remaining helper is removed, the connection point is
		/// released and both fields become null.
		/// </summary>
		public void remove_HPAccessStatus(__XComm_HPAccessStatusEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_HPAccessStatusDelegate != null)
							{
								if (sinkHelper.m_HPAccessStatusDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Subscribes a ReadLogPhonePass handler. The list entry keeps the helper, and with it the
		/// handler, referenced from this object while the subscription lasts.
		/// </summary>
		public void add_ReadLogPhonePass(__XComm_ReadLogPhonePassEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_ReadLogPhonePassDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Drops the ReadLogPhonePass helper that holds the handler. Once it is out of the list
		/// this object no longer references it, and the Unadvise call ends its COM connection.
		/// </summary>
		public void remove_ReadLogPhonePass(__XComm_ReadLogPhonePassEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_ReadLogPhonePassDelegate != null)
							{
								if (sinkHelper.m_ReadLogPhonePassDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Adds a StatusGSM handler. The helper is advised before it is appended to the list, so a
		/// failed Advise leaves the list unchanged.
		/// </summary>
		public void add_StatusGSM(__XComm_StatusGSMEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_StatusGSMDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Unsubscribes a StatusGSM handler. The index loop is bounded by the count read before
		/// removal and ends at the first match, so no shifted element is ever read.
		/// </summary>
		public void remove_StatusGSM(__XComm_StatusGSMEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_StatusGSMDelegate != null)
							{
								if (sinkHelper.m_StatusGSMDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Subscribes a ReadBandPhonePass handler. All add methods share one lock, one connection
		/// point and one list, so this subscription counts toward the teardown test of every remove
		/// method.
		/// </summary>
		public void add_ReadBandPhonePass(__XComm_ReadBandPhonePassEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_ReadBandPhonePassDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes the first ReadBandPhonePass helper equal to the handler. With one helper in the
		/// list, count is 1 and the connection point is released after Unadvise.
		/// </summary>
		public void remove_ReadBandPhonePass(__XComm_ReadBandPhonePassEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_ReadBandPhonePassDelegate != null)
							{
								if (sinkHelper.m_ReadBandPhonePassDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Registers an XCommRX handler. Each call makes one Advise call on the connection point
		/// while the instance lock is held, so other subscription changes wait for it.
		/// </summary>
		public void add_XCommRX(__XComm_XCommRXEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_XCommRXDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes an XCommRX subscription. Helpers whose m_XCommRXDelegate is null are skipped
		/// without calling Equals.
		/// </summary>
		public void remove_XCommRX(__XComm_XCommRXEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_XCommRXDelegate != null)
							{
								if (sinkHelper.m_XCommRXDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Adds a CardStored handler. The method looks up the connection point if needed, advises a
		/// fresh helper, stores the cookie and the delegate in it and appends it, all inside one
		/// locked region.
		/// </summary>
		public void add_CardStored(__XComm_CardStoredEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_CardStoredDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Unsubscribes a CardStored handler. Calling it when nothing is subscribed, or with a
		/// handler never added, returns without error and without touching the COM objects.
		/// </summary>
		public void remove_CardStored(__XComm_CardStoredEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_CardStoredDelegate != null)
							{
								if (sinkHelper.m_CardStoredDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Subscribes a CardDeleted handler. Subscribing the same delegate n times leaves n helpers
		/// in the list and n connections advised, and each needs its own remove call.
		/// </summary>
		public void add_CardDeleted(__XComm_CardDeletedEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_CardDeletedDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes one CardDeleted subscription per call. Example: a delegate added twice, with no
		/// other subscriptions, gives count 2 on the first call, so only one helper goes. The
		/// second call sees count 1 and also releases the connection point.
		/// </summary>
		public void remove_CardDeleted(__XComm_CardDeletedEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_CardDeletedDelegate != null)
							{
								if (sinkHelper.m_CardDeletedDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Registers a CardReadError handler. Init runs only while m_ConnectionPoint is null, so a
		/// subscription made while others are active reuses the connection point found earlier.
		/// </summary>
		public void add_CardReadError(__XComm_CardReadErrorEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_CardReadErrorDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes a CardReadError subscription by matching m_CardReadErrorDelegate against the
		/// handler. Equality between two delegates of this type compares their target and method.
		/// </summary>
		public void remove_CardReadError(__XComm_CardReadErrorEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_CardReadErrorDelegate != null)
							{
								if (sinkHelper.m_CardReadErrorDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Adds a CardCodeIError handler on its own connection. The helper carries the cookie so
		/// that exactly this connection can be unadvised later.
		/// </summary>
		public void add_CardCodeIError(__XComm_CardCodeIErrorEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_CardCodeIErrorDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Unsubscribes a CardCodeIError handler. The helper leaves the list before Unadvise is
		/// called, and if it was the last helper of any kind, the connection point is released as
		/// well.
		/// </summary>
		public void remove_CardCodeIError(__XComm_CardCodeIErrorEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_CardCodeIErrorDelegate != null)
							{
								if (sinkHelper.m_CardCodeIErrorDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Subscribes a CardPasswordError handler. The new helper is appended at the end of the
		/// list, after all earlier subscriptions of any event kind.
		/// </summary>
		public void add_CardPasswordError(__XComm_CardPasswordErrorEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_CardPasswordErrorDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes a CardPasswordError handler. If an earlier remove has already torn down the
		/// list, the null check returns at once.
		/// </summary>
		public void remove_CardPasswordError(__XComm_CardPasswordErrorEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_CardPasswordErrorDelegate != null)
							{
								if (sinkHelper.m_CardPasswordErrorDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Registers a CardInserted handler. Because the instance itself is the lock object, any
		/// other code that locks on this provider also blocks subscription changes.
		/// </summary>
		public void add_CardInserted(__XComm_CardInsertedEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_CardInsertedDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Drops the earliest CardInserted helper whose delegate equals the handler and unadvises
		/// it by its cookie. The connection point is torn down when the list held just that one
		/// helper.
		/// </summary>
		public void remove_CardInserted(__XComm_CardInsertedEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_CardInsertedDelegate != null)
							{
								if (sinkHelper.m_CardInsertedDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Adds an InCardA handler. If a teardown had set the helper list to null, Init creates a
		/// new list before the helper is appended, so Add is never reached with a null list after a
		/// successful Init.
		/// </summary>
		public void add_InCardA(__XComm_InCardAEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_InCardADelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Unsubscribes an InCardA handler. Only the InCardA slot of each helper is compared, and
		/// the scan stops after the first match.
		/// </summary>
		public void remove_InCardA(__XComm_InCardAEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_InCardADelegate != null)
							{
								if (sinkHelper.m_InCardADelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Subscribes an OutCardA handler through a new sink helper. A helper is never reused for a
		/// second handler, even for the same event.
		/// </summary>
		public void add_OutCardA(__XComm_OutCardAEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_OutCardADelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes an OutCardA subscription. Example: for the list [OutCardA h, ReadCard g], count
		/// is 2 and index 0 matches. The helper is removed and unadvised, and the connection point
		/// is kept for the ReadCard helper.
		/// </summary>
		public void remove_OutCardA(__XComm_OutCardAEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_OutCardADelegate != null)
							{
								if (sinkHelper.m_OutCardADelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Registers an InCardB handler. The cookie from Advise is stored on the helper before the
		/// helper becomes visible in the list.
		/// </summary>
		public void add_InCardB(__XComm_InCardBEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_InCardBDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes an InCardB handler. An unmatched handler leaves the list, the connection point
		/// and all cookies unchanged.
		/// </summary>
		public void remove_InCardB(__XComm_InCardBEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_InCardBDelegate != null)
							{
								if (sinkHelper.m_InCardBDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Adds an OutCardB handler. As with every add method, the first subscription after
		/// construction or after a teardown triggers Init and therefore FindConnectionPoint.
		/// </summary>
		public void add_OutCardB(__XComm_OutCardBEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_OutCardBDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Unsubscribes an OutCardB handler. After the last helper goes, m_ConnectionPoint and the
		/// list are both null until the next add method runs Init.
		/// </summary>
		public void remove_OutCardB(__XComm_OutCardBEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_OutCardBDelegate != null)
							{
								if (sinkHelper.m_OutCardBDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Subscribes a ReadBarCode handler. The lock covers the whole sequence, so no remove can
		/// release the connection point between the null test and Advise.
		/// </summary>
		public void add_ReadBarCode(__XComm_ReadBarCodeEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_ReadBarCodeDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes a ReadBarCode subscription. The count read at the start covers all helpers, so
		/// the teardown runs only if this helper was the only entry left.
		/// </summary>
		public void remove_ReadBarCode(__XComm_ReadBarCodeEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_ReadBarCodeDelegate != null)
							{
								if (sinkHelper.m_ReadBarCodeDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Registers a ReadCard handler by advising a sink helper whose m_ReadCardDelegate holds
		/// it. The new list entry is what remove_ReadCard later searches.
		/// </summary>
		public void add_ReadCard(__XComm_ReadCardEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_ReadCardDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes a ReadCard handler by comparing the m_ReadCardDelegate slot. That slot is
		/// separate from m_ReadCardADelegate and m_ReadCardBDelegate, so a ReadCardA or ReadCardB
		/// subscription is never matched here.
		/// </summary>
		public void remove_ReadCard(__XComm_ReadCardEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_ReadCardDelegate != null)
							{
								if (sinkHelper.m_ReadCardDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Adds a ReadCardA handler. Its helper fills m_ReadCardADelegate, which keeps it apart
		/// from ReadCard and ReadCardB subscriptions when removes scan the shared list.
		/// </summary>
		public void add_ReadCardA(__XComm_ReadCardAEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_ReadCardADelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Unsubscribes a ReadCardA handler. Only helpers with a non-null m_ReadCardADelegate are
		/// compared, and the first equal one is removed and unadvised.
		/// </summary>
		public void remove_ReadCardA(__XComm_ReadCardAEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_ReadCardADelegate != null)
							{
								if (sinkHelper.m_ReadCardADelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Subscribes a ReadCardB handler on its own connection. Duplicates are allowed, and each
		/// gets its own cookie.
		/// </summary>
		public void add_ReadCardB(__XComm_ReadCardBEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_ReadCardBDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes a ReadCardB subscription. The do-while is guarded by the count check, so an
		/// empty but non-null list, as left by a failed first Advise, is handled without indexing.
		/// </summary>
		public void remove_ReadCardB(__XComm_ReadCardBEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_ReadCardBDelegate != null)
							{
								if (sinkHelper.m_ReadCardBDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Registers a ReadPassword handler. An exception thrown by Advise leaves the list as it
		/// was, though a connection point found by Init during this call stays held.
		/// </summary>
		public void add_ReadPassword(__XComm_ReadPasswordEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_ReadPasswordDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes a ReadPassword handler. Since the loop breaks right after RemoveAt, the index
		/// never advances over the shortened list.
		/// </summary>
		public void remove_ReadPassword(__XComm_ReadPasswordEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_ReadPasswordDelegate != null)
							{
								if (sinkHelper.m_ReadPasswordDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Adds an XCommFault handler. Each add costs one new helper object and one advised
		/// connection, and the helper stays in the list for remove_XCommFault to find.
		/// </summary>
		public void add_XCommFault(__XComm_XCommFaultEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_XCommFaultDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Unsubscribes an XCommFault handler. The Unadvise call uses the cookie that
		/// add_XCommFault saved on that same helper.
		/// </summary>
		public void remove_XCommFault(__XComm_XCommFaultEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_XCommFaultDelegate != null)
							{
								if (sinkHelper.m_XCommFaultDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Subscribes a ReadSMS handler. If FindConnectionPoint fails during the lazy Init, the
		/// exception reaches the caller and m_ConnectionPoint stays null, so the next add tries the
		/// lookup again.
		/// </summary>
		public void add_ReadSMS(__XComm_ReadSMSEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_ReadSMSDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes a ReadSMS subscription. The teardown test applies count &lt;= 1 to the size
		/// before removal, so a list of two leaves one helper and keeps the connection point.
		/// </summary>
		public void remove_ReadSMS(__XComm_ReadSMSEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_ReadSMSDelegate != null)
							{
								if (sinkHelper.m_ReadSMSDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Registers an SMSCommandLevel2 handler. This slot is separate from
		/// m_SMSCommandLevel3Delegate, so the two events are subscribed and removed independently.
		/// </summary>
		public void add_SMSCommandLevel2(__XComm_SMSCommandLevel2EventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_SMSCommandLevel2Delegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Unsubscribes an SMSCommandLevel2 handler, comparing only m_SMSCommandLevel2Delegate. A
		/// handler stored for SMSCommandLevel3 is never compared here.
		/// </summary>
		public void remove_SMSCommandLevel2(__XComm_SMSCommandLevel2EventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_SMSCommandLevel2Delegate != null)
							{
								if (sinkHelper.m_SMSCommandLevel2Delegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Adds an SMSCommandLevel3 handler. The helper joins the shared list, and the size of that
		/// list decides when any remove method releases the connection point.
		/// </summary>
		public void add_SMSCommandLevel3(__XComm_SMSCommandLevel3EventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_SMSCommandLevel3Delegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes the first SMSCommandLevel3 helper equal to the handler. A second equal
		/// subscription, if there is one, remains until another call.
		/// </summary>
		public void remove_SMSCommandLevel3(__XComm_SMSCommandLevel3EventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_SMSCommandLevel3Delegate != null)
							{
								if (sinkHelper.m_SMSCommandLevel3Delegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Subscribes a MemoryStored handler. The helper holds the delegate and the list holds the
		/// helper, so the handler's target stays reachable while the subscription is active.
		/// </summary>
		public void add_MemoryStored(__XComm_MemoryStoredEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_MemoryStoredDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes a MemoryStored subscription. After RemoveAt the list no longer references the
		/// helper or its delegate.
		/// </summary>
		public void remove_MemoryStored(__XComm_MemoryStoredEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_MemoryStoredDelegate != null)
							{
								if (sinkHelper.m_MemoryStoredDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Registers a MemoryDeleted handler. Monitor.Enter is called outside the try block, so the
		/// finally block that calls Monitor.Exit only runs once the lock is actually held.
		/// </summary>
		public void add_MemoryDeleted(__XComm_MemoryDeletedEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_MemoryDeletedDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Unsubscribes a MemoryDeleted handler. The null check on the list covers calls made
		/// before any subscription or after a teardown.
		/// </summary>
		public void remove_MemoryDeleted(__XComm_MemoryDeletedEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_MemoryDeletedDelegate != null)
							{
								if (sinkHelper.m_MemoryDeletedDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Adds a CardDelayed handler. Its slot is separate from m_RemoteCardDelayedDelegate, so
		/// CardDelayed and RemoteCardDelayed subscriptions never match each other on removal.
		/// </summary>
		public void add_CardDelayed(__XComm_CardDelayedEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_CardDelayedDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes a CardDelayed handler. Example: for the list [CardDelayed h], count is 1, so the
		/// helper is removed and unadvised, ReleaseComObject is called and both fields become null.
		/// </summary>
		public void remove_CardDelayed(__XComm_CardDelayedEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_CardDelayedDelegate != null)
							{
								if (sinkHelper.m_CardDelayedDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Subscribes a RemoteCardDelayed handler on a fresh connection. The cookie kept in
		/// m_dwCookie lets the remove method end exactly this connection.
		/// </summary>
		public void add_RemoteCardDelayed(__XComm_RemoteCardDelayedEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_RemoteCardDelayedDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes a RemoteCardDelayed subscription. Helpers are compared only through
		/// m_RemoteCardDelayedDelegate, and only when that slot is non-null.
		/// </summary>
		public void remove_RemoteCardDelayed(__XComm_RemoteCardDelayedEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_RemoteCardDelayedDelegate != null)
							{
								if (sinkHelper.m_RemoteCardDelayedDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Registers a ReadSocket handler. Because the add runs entirely under the instance lock, a
		/// concurrent remove of the last other helper cannot release the connection point partway
		/// through.
		/// </summary>
		public void add_ReadSocket(__XComm_ReadSocketEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_ReadSocketDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Unsubscribes a ReadSocket handler. A handler that is not present leaves every field as
		/// it was.
		/// </summary>
		public void remove_ReadSocket(__XComm_ReadSocketEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_ReadSocketDelegate != null)
							{
								if (sinkHelper.m_ReadSocketDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Adds a ReadNumTransitions handler. If this is the first subscription of any kind, it
		/// triggers Init, which also creates the list the helper is added to.
		/// </summary>
		public void add_ReadNumTransitions(__XComm_ReadNumTransitionsEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_ReadNumTransitionsDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes a ReadNumTransitions subscription and unadvises the matched helper. The
		/// connection point is released only when the count before removal was 1.
		/// </summary>
		public void remove_ReadNumTransitions(__XComm_ReadNumTransitionsEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_ReadNumTransitionsDelegate != null)
							{
								if (sinkHelper.m_ReadNumTransitionsDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Subscribes a ReadLogCard handler. The helper carries it in m_ReadLogCardDelegate, and
		/// m_HPReadLogCardDelegate is a separate slot for the HPReadLogCard event.
		/// </summary>
		public void add_ReadLogCard(__XComm_ReadLogCardEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_ReadLogCardDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes a ReadLogCard handler. Only m_ReadLogCardDelegate is compared, so an
		/// HPReadLogCard subscription of an equal delegate is not affected.
		/// </summary>
		public void remove_ReadLogCard(__XComm_ReadLogCardEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_ReadLogCardDelegate != null)
							{
								if (sinkHelper.m_ReadLogCardDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Registers a DeletedAllTransitions handler. A repeated registration is not merged with an
		/// earlier one but advised again.
		/// </summary>
		public void add_DeletedAllTransitions(__XComm_DeletedAllTransitionsEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_DeletedAllTransitionsDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Unsubscribes a DeletedAllTransitions handler. Removing the only helper in the list
		/// releases the connection point through Marshal.ReleaseComObject.
		/// </summary>
		public void remove_DeletedAllTransitions(__XComm_DeletedAllTransitionsEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_DeletedAllTransitionsDelegate != null)
							{
								if (sinkHelper.m_DeletedAllTransitionsDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Adds a VideoMotionAlarm handler. Nothing here checks for null, so a null handler is
		/// advised too and then cannot be removed by delegate.
		/// </summary>
		public void add_VideoMotionAlarm(__XComm_VideoMotionAlarmEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_VideoMotionAlarmDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes a VideoMotionAlarm subscription. Passing null finds nothing: null slots are
		/// skipped before Equals, and Equals against null returns false.
		/// </summary>
		public void remove_VideoMotionAlarm(__XComm_VideoMotionAlarmEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_VideoMotionAlarmDelegate != null)
							{
								if (sinkHelper.m_VideoMotionAlarmDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Subscribes a ReadAIRQuality handler. The lock, the connection point and the helper list
		/// are the same ones every other add and remove method uses.
		/// </summary>
		public void add_ReadAIRQuality(__XComm_ReadAIRQualityEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_ReadAIRQualityDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes the first ReadAIRQuality helper equal to the handler and unadvises its cookie.
		/// Later equal subscriptions stay.
		/// </summary>
		public void remove_ReadAIRQuality(__XComm_ReadAIRQualityEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_ReadAIRQualityDelegate != null)
							{
								if (sinkHelper.m_ReadAIRQualityDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Registers a FireEvent handler on a new sink. After the call, the list is one entry
		/// longer and one more connection is advised.
		/// </summary>
		public void add_FireEvent(__XComm_FireEventEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_FireEventDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Unsubscribes a FireEvent handler. The list shrinks by one on a match and stays the same
		/// otherwise.
		/// </summary>
		public void remove_FireEvent(__XComm_FireEventEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_FireEventDelegate != null)
							{
								if (sinkHelper.m_FireEventDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Adds a DisplayRead handler. When Init is needed it runs before the helper is created, so
		/// a lookup failure means no helper object is made at all.
		/// </summary>
		public void add_DisplayRead(__XComm_DisplayReadEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_DisplayReadDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes a DisplayRead subscription. Unadvise is called on m_ConnectionPoint while it is
		/// still held, because the teardown below runs after it.
		/// </summary>
		public void remove_DisplayRead(__XComm_DisplayReadEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_DisplayReadDelegate != null)
							{
								if (sinkHelper.m_DisplayReadDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Subscribes a ResetButtonDSP handler. The helper is advised on the connection point that
		/// Init found, not on the container.
		/// </summary>
		public void add_ResetButtonDSP(__XComm_ResetButtonDSPEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_ResetButtonDSPDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes a ResetButtonDSP handler. When the removed helper was the last one, the
		/// container reference is kept, so a later add can find the connection point again.
		/// </summary>
		public void remove_ResetButtonDSP(__XComm_ResetButtonDSPEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_ResetButtonDSPDelegate != null)
							{
								if (sinkHelper.m_ResetButtonDSPDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Registers a DSPSwitchStatus handler. m_DSPSwitchONDelegate is a different slot, so
		/// DSPSwitchStatus and DSPSwitchON subscriptions are tracked independently.
		/// </summary>
		public void add_DSPSwitchStatus(__XComm_DSPSwitchStatusEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_DSPSwitchStatusDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Unsubscribes a DSPSwitchStatus handler by comparing m_DSPSwitchStatusDelegate only, so a
		/// handler stored for DSPSwitchON is never matched here.
		/// </summary>
		public void remove_DSPSwitchStatus(__XComm_DSPSwitchStatusEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_DSPSwitchStatusDelegate != null)
							{
								if (sinkHelper.m_DSPSwitchStatusDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Adds a ReadLogCassaforte handler. The list entry keeps the cookie available for the
		/// matching remove.
		/// </summary>
		public void add_ReadLogCassaforte(__XComm_ReadLogCassaforteEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_ReadLogCassaforteDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes a ReadLogCassaforte subscription. With count 0 the loop is skipped and the call
		/// does nothing.
		/// </summary>
		public void remove_ReadLogCassaforte(__XComm_ReadLogCassaforteEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_ReadLogCassaforteDelegate != null)
							{
								if (sinkHelper.m_ReadLogCassaforteDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Subscribes a ReadCardRecorder handler. It is separate from ReadCard, ReadCardA,
		/// ReadCardB and ReadCardTV, each of which has its own slot on the helper.
		/// </summary>
		public void add_ReadCardRecorder(__XComm_ReadCardRecorderEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_ReadCardRecorderDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Unsubscribes a ReadCardRecorder handler by matching only m_ReadCardRecorderDelegate. The
		/// connection point is released if the list held nothing else.
		/// </summary>
		public void remove_ReadCardRecorder(__XComm_ReadCardRecorderEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_ReadCardRecorderDelegate != null)
							{
								if (sinkHelper.m_ReadCardRecorderDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Registers an AdditionalData handler. The sink is advised before the list receives it, so
		/// the list holds only helpers whose Advise returned normally.
		/// </summary>
		public void add_AdditionalData(__XComm_AdditionalDataEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_AdditionalDataDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes an AdditionalData handler. A match always ends the scan, whether or not the
		/// teardown runs.
		/// </summary>
		public void remove_AdditionalData(__XComm_AdditionalDataEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_AdditionalDataDelegate != null)
							{
								if (sinkHelper.m_AdditionalDataDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Adds a ReadDimmer handler. Its helper stays apart from the DimmerBallastDALI and
		/// DimmerGroupDALI subscriptions, which use their own slots.
		/// </summary>
		public void add_ReadDimmer(__XComm_ReadDimmerEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_ReadDimmerDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Unsubscribes a ReadDimmer handler. The count before removal decides the teardown; a list
		/// holding one ReadDimmer helper, for example, is emptied and the connection point
		/// released.
		/// </summary>
		public void remove_ReadDimmer(__XComm_ReadDimmerEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_ReadDimmerDelegate != null)
							{
								if (sinkHelper.m_ReadDimmerDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Subscribes an ElectronTerminate handler through a new helper, and saves the helper's
		/// cookie for Unadvise.
		/// </summary>
		public void add_ElectronTerminate(__XComm_ElectronTerminateEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_ElectronTerminateDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes an ElectronTerminate subscription. If Unadvise throws, the helper has already
		/// left the list and the finally block still releases the lock.
		/// </summary>
		public void remove_ElectronTerminate(__XComm_ElectronTerminateEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_ElectronTerminateDelegate != null)
							{
								if (sinkHelper.m_ElectronTerminateDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Registers a ReadCardTV handler. m_RemovedCardTVDelegate is a separate slot, so
		/// ReadCardTV and RemovedCardTV are subscribed and removed independently.
		/// </summary>
		public void add_ReadCardTV(__XComm_ReadCardTVEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_ReadCardTVDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes a ReadCardTV handler by delegate equality on m_ReadCardTVDelegate; only the
		/// first match is removed.
		/// </summary>
		public void remove_ReadCardTV(__XComm_ReadCardTVEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_ReadCardTVDelegate != null)
							{
								if (sinkHelper.m_ReadCardTVDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Adds a RemovedCardTV handler, with its own helper advised on the shared connection
		/// point.
		/// </summary>
		public void add_RemovedCardTV(__XComm_RemovedCardTVEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_RemovedCardTVDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Unsubscribes a RemovedCardTV handler. A handler registered for ReadCardTV is not found
		/// here.
		/// </summary>
		public void remove_RemovedCardTV(__XComm_RemovedCardTVEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_RemovedCardTVDelegate != null)
							{
								if (sinkHelper.m_RemovedCardTVDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Subscribes a PlayerMsg handler. Any number of handlers may be added, and each adds one
		/// list entry.
		/// </summary>
		public void add_PlayerMsg(__XComm_PlayerMsgEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_PlayerMsgDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes a PlayerMsg subscription. The scan starts at index 0, so the oldest equal
		/// subscription is the one removed.
		/// </summary>
		public void remove_PlayerMsg(__XComm_PlayerMsgEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_PlayerMsgDelegate != null)
							{
								if (sinkHelper.m_PlayerMsgDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Registers an HPStatus handler. HPStatusFull and HPStatusAuxTermoReg have their own
		/// helper slots and are not affected.
		/// </summary>
		public void add_HPStatus(__XComm_HPStatusEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_HPStatusDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Unsubscribes an HPStatus handler by comparing m_HPStatusDelegate only, so equal
		/// delegates stored for HPStatusFull stay subscribed.
		/// </summary>
		public void remove_HPStatus(__XComm_HPStatusEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_HPStatusDelegate != null)
							{
								if (sinkHelper.m_HPStatusDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Adds an HPStatusFull handler by advising a dedicated helper under the instance lock.
		/// </summary>
		public void add_HPStatusFull(__XComm_HPStatusFullEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_HPStatusFullDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes an HPStatusFull subscription. Nothing happens when no helper matches the
		/// handler.
		/// </summary>
		public void remove_HPStatusFull(__XComm_HPStatusFullEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_HPStatusFullDelegate != null)
							{
								if (sinkHelper.m_HPStatusFullDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Subscribes an HPReadLogCard handler. If Init or Advise fails, the list gets no entry for
		/// it.
		/// </summary>
		public void add_HPReadLogCard(__XComm_HPReadLogCardEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_HPReadLogCardDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes an HPReadLogCard handler. Only m_HPReadLogCardDelegate is compared, so a
		/// ReadLogCard subscription is left alone.
		/// </summary>
		public void remove_HPReadLogCard(__XComm_HPReadLogCardEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_HPReadLogCardDelegate != null)
							{
								if (sinkHelper.m_HPReadLogCardDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Registers an XCSmsStatus handler. After a teardown, this may be the call that looks up
		/// the connection point again.
		/// </summary>
		public void add_XCSmsStatus(__XComm_XCSmsStatusEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_XCSmsStatusDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Unsubscribes an XCSmsStatus handler. The count read at the start, together with the
		/// break, keeps the loop from reading past the shortened list.
		/// </summary>
		public void remove_XCSmsStatus(__XComm_XCSmsStatusEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_XCSmsStatusDelegate != null)
							{
								if (sinkHelper.m_XCSmsStatusDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Adds a MailMessage handler. Each helper stays bound to this one handler for as long as
		/// it is in the list.
		/// </summary>
		public void add_MailMessage(__XComm_MailMessageEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_MailMessageDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes a MailMessage subscription. Example: for the list [MailMessage h, MailMessage
		/// h], one call removes index 0; count was 2, so the connection point is kept.
		/// </summary>
		public void remove_MailMessage(__XComm_MailMessageEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_MailMessageDelegate != null)
							{
								if (sinkHelper.m_MailMessageDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Subscribes an IRcode handler; the new helper goes to the end of the shared list.
		/// </summary>
		public void add_IRcode(__XComm_IRcodeEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_IRcodeDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes an IRcode handler. When the list is already null, the method returns immediately
		/// without touching any COM object.
		/// </summary>
		public void remove_IRcode(__XComm_IRcodeEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_IRcodeDelegate != null)
							{
								if (sinkHelper.m_IRcodeDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Registers a Watchdog handler. SubWatchdogHotel subscriptions use
		/// m_SubWatchdogHotelDelegate and are matched separately.
		/// </summary>
		public void add_Watchdog(__XComm_WatchdogEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_WatchdogDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Unsubscribes a Watchdog handler by comparing m_WatchdogDelegate. A SubWatchdogHotel
		/// subscription of an equal delegate is not matched.
		/// </summary>
		public void remove_Watchdog(__XComm_WatchdogEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_WatchdogDelegate != null)
							{
								if (sinkHelper.m_WatchdogDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Adds an Autocut handler, with its own connection on the shared connection point.
		/// </summary>
		public void add_Autocut(__XComm_AutocutEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_AutocutDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes an Autocut subscription. A second call with the same handler finds nothing
		/// unless the handler was added twice.
		/// </summary>
		public void remove_Autocut(__XComm_AutocutEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_AutocutDelegate != null)
							{
								if (sinkHelper.m_AutocutDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Subscribes a StatusAux handler. The advised helper and its cookie are kept together in
		/// one list entry.
		/// </summary>
		public void add_StatusAux(__XComm_StatusAuxEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_StatusAuxDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes a StatusAux handler. The connection point is released inside the lock, so no add
		/// can use it after release.
		/// </summary>
		public void remove_StatusAux(__XComm_StatusAuxEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_StatusAuxDelegate != null)
							{
								if (sinkHelper.m_StatusAuxDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Registers an SOSalarm handler, running Init first if no connection point is held.
		/// </summary>
		public void add_SOSalarm(__XComm_SOSalarmEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_SOSalarmDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Unsubscribes an SOSalarm handler. The matched helper is unadvised by its own cookie, and
		/// other SOSalarm helpers stay advised.
		/// </summary>
		public void remove_SOSalarm(__XComm_SOSalarmEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_SOSalarmDelegate != null)
							{
								if (sinkHelper.m_SOSalarmDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Adds a SubWatchdogHotel handler. It is stored in m_SubWatchdogHotelDelegate, apart from
		/// the Watchdog slot.
		/// </summary>
		public void add_SubWatchdogHotel(__XComm_SubWatchdogHotelEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_SubWatchdogHotelDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes a SubWatchdogHotel subscription. A Watchdog handler with an equal delegate is
		/// not matched.
		/// </summary>
		public void remove_SubWatchdogHotel(__XComm_SubWatchdogHotelEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_SubWatchdogHotelDelegate != null)
							{
								if (sinkHelper.m_SubWatchdogHotelDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Subscribes an HPStatusAuxTermoReg handler. Its helper slot is separate from the
		/// StatusAux slot, so the two events are managed apart.
		/// </summary>
		public void add_HPStatusAuxTermoReg(__XComm_HPStatusAuxTermoRegEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_HPStatusAuxTermoRegDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes an HPStatusAuxTermoReg handler by equality on its own slot; only the first match
		/// is removed.
		/// </summary>
		public void remove_HPStatusAuxTermoReg(__XComm_HPStatusAuxTermoRegEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_HPStatusAuxTermoRegDelegate != null)
							{
								if (sinkHelper.m_HPStatusAuxTermoRegDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Registers an Intrusion handler through a dedicated sink on the shared connection point.
		/// </summary>
		public void add_Intrusion(__XComm_IntrusionEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_IntrusionDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Unsubscribes an Intrusion handler. The teardown happens only if the list contained this
		/// single helper.
		/// </summary>
		public void remove_Intrusion(__XComm_IntrusionEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_IntrusionDelegate != null)
							{
								if (sinkHelper.m_IntrusionDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Adds a CalledByRomm handler. The lock keeps its Advise and Add from interleaving with
		/// another thread's remove.
		/// </summary>
		public void add_CalledByRomm(__XComm_CalledByRommEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_CalledByRommDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes a CalledByRomm subscription, scanning from the oldest entry.
		/// </summary>
		public void remove_CalledByRomm(__XComm_CalledByRommEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_CalledByRommDelegate != null)
							{
								if (sinkHelper.m_CalledByRommDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Subscribes a ZoneEvent handler. ZoneEventSTR uses a separate slot and so needs a
		/// separate subscription.
		/// </summary>
		public void add_ZoneEvent(__XComm_ZoneEventEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_ZoneEventDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes a ZoneEvent handler. Handlers stored for ZoneEventSTR are not compared here.
		/// </summary>
		public void remove_ZoneEvent(__XComm_ZoneEventEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_ZoneEventDelegate != null)
							{
								if (sinkHelper.m_ZoneEventDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Registers a ZoneEventSTR handler with its own helper and cookie.
		/// </summary>
		public void add_ZoneEventSTR(__XComm_ZoneEventSTREventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_ZoneEventSTRDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Unsubscribes a ZoneEventSTR handler. The first equal m_ZoneEventSTRDelegate decides
		/// which helper is dropped.
		/// </summary>
		public void remove_ZoneEventSTR(__XComm_ZoneEventSTREventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_ZoneEventSTRDelegate != null)
							{
								if (sinkHelper.m_ZoneEventSTRDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Adds a ReadLogGsm handler. StatusGSM and ReadLogGsm are distinct slots, so each is
		/// removed by its own method.
		/// </summary>
		public void add_ReadLogGsm(__XComm_ReadLogGsmEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_ReadLogGsmDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes a ReadLogGsm subscription. No match means no Unadvise and no change to the list.
		/// </summary>
		public void remove_ReadLogGsm(__XComm_ReadLogGsmEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_ReadLogGsmDelegate != null)
							{
								if (sinkHelper.m_ReadLogGsmDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Subscribes a DSPSwitchON handler. Its slot is separate from the DSPSwitchStatus and
		/// ResetButtonDSP slots.
		/// </summary>
		public void add_DSPSwitchON(__XComm_DSPSwitchONEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_DSPSwitchONDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes a DSPSwitchON handler, and releases the connection point if this was the last
		/// helper of any kind.
		/// </summary>
		public void remove_DSPSwitchON(__XComm_DSPSwitchONEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_DSPSwitchONDelegate != null)
							{
								if (sinkHelper.m_DSPSwitchONDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Registers a Ring handler. While its helper is in the list, removing helpers of other
		/// kinds never releases the connection point.
		/// </summary>
		public void add_Ring(__XComm_RingEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_RingDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Unsubscribes a Ring handler. If it was the only helper left, the next add of any kind
		/// starts again with Init.
		/// </summary>
		public void remove_Ring(__XComm_RingEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_RingDelegate != null)
							{
								if (sinkHelper.m_RingDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Adds a PhoneStored handler. PhoneDeleted has its own slot and its own add method.
		/// </summary>
		public void add_PhoneStored(__XComm_PhoneStoredEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_PhoneStoredDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes a PhoneStored subscription by matching m_PhoneStoredDelegate; only the first
		/// match is removed.
		/// </summary>
		public void remove_PhoneStored(__XComm_PhoneStoredEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_PhoneStoredDelegate != null)
							{
								if (sinkHelper.m_PhoneStoredDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Subscribes a PhoneDeleted handler with a new helper and cookie on the shared connection
		/// point.
		/// </summary>
		public void add_PhoneDeleted(__XComm_PhoneDeletedEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__XComm_SinkHelper sinkHelper = new __XComm_SinkHelper();
				int pdwCookie = 0;
				this.m_ConnectionPoint.Advise(sinkHelper, out pdwCookie);
				sinkHelper.m_dwCookie = pdwCookie;
				sinkHelper.m_PhoneDeletedDelegate = handler;
				this.m_aEventSinkHelpers.Add(sinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Removes a PhoneDeleted handler. When the count read at the start is 1, the connection
		/// point is released and the list is set to null.
		/// </summary>
		public void remove_PhoneDeleted(__XComm_PhoneDeletedEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					int index = 0;
					if (0 < count)
					{
						do
						{
							__XComm_SinkHelper sinkHelper = (__XComm_SinkHelper)this.m_aEventSinkHelpers[index];
							if (sinkHelper.m_PhoneDeletedDelegate != null)
							{
								if (sinkHelper.m_PhoneDeletedDelegate.Equals(handler))
								{
									this.m_aEventSinkHelpers.RemoveAt(index);
									this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
									if (count <= 1)
									{
										Marshal.ReleaseComObject(this.m_ConnectionPoint);
										this.m_ConnectionPoint = null;
										this.m_aEventSinkHelpers = null;
									}
									break;
								}
							}
							index++;
						}
						while (index < count);
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		/// <summary>
		/// Keeps the given object as an IConnectionPointContainer. The cast throws
		/// InvalidCastException if the object does not implement that interface. No connection
		/// point is looked up here; that waits for the first add.
		/// </summary>
		public __XComm_EventProvider(object pUnkCP)
		{
			this.m_ConnectionPointContainer = (IConnectionPointContainer)pUnkCP;
		}
		/// <summary>
		/// Disposes by running this instance's finalization code and then telling the GC not to run
		/// it again.
		/// </summary>
		public void Dispose()
		{
			// C# cannot call Finalize directly, so it is reached through reflection. Invoking the
			// object.Finalize MethodInfo on this instance dispatches virtually, so an override of
			// Finalize in this type, if there is one, is what runs.
			typeof(object).GetMethod("Finalize", System.Reflection.BindingFlags.NonPublic | System.Reflection.BindingFlags.Instance).Invoke(this, null);
			// Without this call the GC would run the finalizer a second time when the object is
			// collected.
			GC.SuppressFinalize(this);
		}
	}
}
