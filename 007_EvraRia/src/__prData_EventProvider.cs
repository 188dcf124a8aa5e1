/*
 * Bridges COM connection-point events from a source object to .NET delegates for five events:
 * Change, KeyPress, KeyDown, Click and Invalid. The constructor keeps the source as an
 * IConnectionPointContainer, and the first add call runs Init, which looks up one connection point
 * by a fixed interface ID and creates the helper list. Each add advises a new sink helper that
 * holds one delegate and its cookie, and each remove unadvises the first matching helper. Removing
 * the last helper, or calling Dispose, releases the point so that a later add starts over, and
 * every add, remove and Dispose runs under a lock on the instance.
 */
using System;
using System.Collections;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Threading;

namespace EvraRia
{
	internal sealed partial class __prData_EventProvider : __prData_Event, IDisposable
	{
		/// <summary>
		/// Set once by the constructor and used only by Init to find the connection point; it is
		/// never released here.
		/// </summary>
		private IConnectionPointContainer m_ConnectionPointContainer;

		/// <summary>
		/// Holds one sink helper per successful add, of any event kind, in add order; it is null
		/// before the first add and again after the last remove or Dispose.
		/// </summary>
		private ArrayList m_aEventSinkHelpers;

		/// <summary>
		/// Null means no sink is currently advised; add methods test this field to decide whether
		/// Init must run.
		/// </summary>
		private IConnectionPoint m_ConnectionPoint;

		private void Init()
		{
			IConnectionPoint ppCP = null;
			// Interface ID of the event interface whose connection point is requested, built from
			// a fixed 16-byte array.
			Guid riid = new Guid(new byte[]
			{
				250,
				188,
				124,
				155,
				157,
				8,
				178,
				64,
				147,
				167,
				222,
				91,
				123,
				212,
				186,
				130
			});
			// A failing HRESULT here surfaces as an exception, leaving both fields unchanged, so
			// the calling add method stops without advising.
			this.m_ConnectionPointContainer.FindConnectionPoint(ref riid, out ppCP);
			this.m_ConnectionPoint = (IConnectionPoint)ppCP;
			// Init is only reached while the point is null, and the list is always nulled together
			// with the point, so this new list drops no live helper.
			this.m_aEventSinkHelpers = new ArrayList();
		}

		public void add_Change(__prData_ChangeEventHandler handler)
		{
			// Locking on the instance serializes all add, remove and Dispose calls, so the lazy
			// Init and the list changes never interleave.
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__prData_SinkHelper __prData_SinkHelper = new __prData_SinkHelper();
				int cookie = 0;
				// Advise registers the helper with the COM source and returns the cookie needed
				// later to unadvise it; if Advise throws, the helper is never stored and the list
				// is unchanged.
				this.m_ConnectionPoint.Advise(__prData_SinkHelper, out cookie);
				__prData_SinkHelper.m_dwCookie = cookie;
				__prData_SinkHelper.m_ChangeDelegate = handler;
				// One helper is added per call, so adding the same handler twice advises two sinks
				// and needs two removes.
				this.m_aEventSinkHelpers.Add(__prData_SinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}

		public void remove_Change(__prData_ChangeEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				// A null list means nothing has been added since the last release, so the remove
				// does nothing.
				if (this.m_aEventSinkHelpers != null)
				{
					// The count covers helpers of every event kind, not only Change ones; it is
					// taken before the scan and drives both the loop bound and the last-helper
					// check.
					int count = this.m_aEventSinkHelpers.Count;
					if (0 < count)
					{
						int num = 0;
						while (true)
						{
							__prData_SinkHelper __prData_SinkHelper = (__prData_SinkHelper)this.m_aEventSinkHelpers[num];
							// Only helpers whose Change delegate is set can match, so a Click
							// helper holding the same method is skipped; delegate equality
							// compares target and method.
							if (__prData_SinkHelper.m_ChangeDelegate != null && __prData_SinkHelper.m_ChangeDelegate.Equals(handler))
							{
								this.m_aEventSinkHelpers.RemoveAt(num);
								this.m_ConnectionPoint.Unadvise(__prData_SinkHelper.m_dwCookie);
								// Example: with count 1 the only helper was just removed, so the
								// point is released and both fields reset, and the next add calls
								// Init again; with count 3 the point stays open for the two
								// remaining helpers.
								if (count <= 1)
								{
									Marshal.ReleaseComObject(this.m_ConnectionPoint);
									this.m_ConnectionPoint = null;
									this.m_aEventSinkHelpers = null;
									break;
								}
								break;
							}
							else
							{
								num++;
								if (num >= count)
								{
									break;
								}
							}
						}
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Same steps as add_Change, but the helper carries a KeyPress delegate instead.
		/// </summary>
		public void add_KeyPress(__prData_KeyPressEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__prData_SinkHelper __prData_SinkHelper = new __prData_SinkHelper();
				int cookie = 0;
				this.m_ConnectionPoint.Advise(__prData_SinkHelper, out cookie);
				__prData_SinkHelper.m_dwCookie = cookie;
				__prData_SinkHelper.m_KeyPressDelegate = handler;
				this.m_aEventSinkHelpers.Add(__prData_SinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Matches on the KeyPress delegate only; otherwise it is identical to remove_Change,
		/// including the release when the last helper of any kind goes.
		/// </summary>
		public void remove_KeyPress(__prData_KeyPressEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					if (0 < count)
					{
						int num = 0;
						while (true)
						{
							__prData_SinkHelper __prData_SinkHelper = (__prData_SinkHelper)this.m_aEventSinkHelpers[num];
							if (__prData_SinkHelper.m_KeyPressDelegate != null && __prData_SinkHelper.m_KeyPressDelegate.Equals(handler))
							{
								this.m_aEventSinkHelpers.RemoveAt(num);
								this.m_ConnectionPoint.Unadvise(__prData_SinkHelper.m_dwCookie);
								if (count <= 1)
								{
									Marshal.ReleaseComObject(this.m_ConnectionPoint);
									this.m_ConnectionPoint = null;
									this.m_aEventSinkHelpers = null;
									break;
								}
								break;
							}
							else
							{
								num++;
								if (num >= count)
								{
									break;
								}
							}
						}
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}

		public void add_KeyDown(__prData_KeyDownEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__prData_SinkHelper __prData_SinkHelper = new __prData_SinkHelper();
				int cookie = 0;
				this.m_ConnectionPoint.Advise(__prData_SinkHelper, out cookie);
				__prData_SinkHelper.m_dwCookie = cookie;
				__prData_SinkHelper.m_KeyDownDelegate = handler;
				this.m_aEventSinkHelpers.Add(__prData_SinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}

		public void remove_KeyDown(__prData_KeyDownEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					if (0 < count)
					{
						int num = 0;
						while (true)
						{
							__prData_SinkHelper __prData_SinkHelper = (__prData_SinkHelper)this.m_aEventSinkHelpers[num];
							if (__prData_SinkHelper.m_KeyDownDelegate != null && __prData_SinkHelper.m_KeyDownDelegate.Equals(handler))
							{
								this.m_aEventSinkHelpers.RemoveAt(num);
								this.m_ConnectionPoint.Unadvise(__prData_SinkHelper.m_dwCookie);
								if (count <= 1)
								{
									Marshal.ReleaseComObject(this.m_ConnectionPoint);
									this.m_ConnectionPoint = null;
									this.m_aEventSinkHelpers = null;
									break;
								}
								break;
							}
							else
							{
								num++;
								if (num >= count)
								{
									break;
								}
							}
						}
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}

		public void add_Click(__prData_ClickEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__prData_SinkHelper __prData_SinkHelper = new __prData_SinkHelper();
				int cookie = 0;
				this.m_ConnectionPoint.Advise(__prData_SinkHelper, out cookie);
				__prData_SinkHelper.m_dwCookie = cookie;
				__prData_SinkHelper.m_ClickDelegate = handler;
				this.m_aEventSinkHelpers.Add(__prData_SinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}

		public void remove_Click(__prData_ClickEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					if (0 < count)
					{
						int num = 0;
						while (true)
						{
							__prData_SinkHelper __prData_SinkHelper = (__prData_SinkHelper)this.m_aEventSinkHelpers[num];
							if (__prData_SinkHelper.m_ClickDelegate != null && __prData_SinkHelper.m_ClickDelegate.Equals(handler))
							{
								this.m_aEventSinkHelpers.RemoveAt(num);
								this.m_ConnectionPoint.Unadvise(__prData_SinkHelper.m_dwCookie);
								if (count <= 1)
								{
									Marshal.ReleaseComObject(this.m_ConnectionPoint);
									this.m_ConnectionPoint = null;
									this.m_aEventSinkHelpers = null;
									break;
								}
								break;
							}
							else
							{
								num++;
								if (num >= count)
								{
									break;
								}
							}
						}
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}

		public void add_Invalid(__prData_InvalidEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__prData_SinkHelper __prData_SinkHelper = new __prData_SinkHelper();
				int cookie = 0;
				this.m_ConnectionPoint.Advise(__prData_SinkHelper, out cookie);
				__prData_SinkHelper.m_dwCookie = cookie;
				__prData_SinkHelper.m_InvalidDelegate = handler;
				this.m_aEventSinkHelpers.Add(__prData_SinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}

		public void remove_Invalid(__prData_InvalidEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					int count = this.m_aEventSinkHelpers.Count;
					if (0 < count)
					{
						int num = 0;
						while (true)
						{
							__prData_SinkHelper __prData_SinkHelper = (__prData_SinkHelper)this.m_aEventSinkHelpers[num];
							if (__prData_SinkHelper.m_InvalidDelegate != null && __prData_SinkHelper.m_InvalidDelegate.Equals(handler))
							{
								this.m_aEventSinkHelpers.RemoveAt(num);
								this.m_ConnectionPoint.Unadvise(__prData_SinkHelper.m_dwCookie);
								if (count <= 1)
								{
									Marshal.ReleaseComObject(this.m_ConnectionPoint);
									this.m_ConnectionPoint = null;
									this.m_aEventSinkHelpers = null;
									break;
								}
								break;
							}
							else
							{
								num++;
								if (num >= count)
								{
									break;
								}
							}
						}
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}

		public __prData_EventProvider(object eventSource)
		{
			// The cast throws InvalidCastException if the source does not expose
			// IConnectionPointContainer; no connection is made until an add runs.
			this.m_ConnectionPointContainer = (IConnectionPointContainer)eventSource;
		}

		/// <summary>
		/// Unadvises every remaining sink and releases the connection point.
		/// </summary>
		public void Dispose()
		{
			Monitor.Enter(this);
			try
			{
				// A null point means nothing is advised, so a second Dispose, or a Dispose before
				// any add, only suppresses finalization.
				if (this.m_ConnectionPoint != null)
				{
					foreach (__prData_SinkHelper sinkHelper in this.m_aEventSinkHelpers)
					{
						this.m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);
					}
					Marshal.ReleaseComObject(this.m_ConnectionPoint);
					this.m_ConnectionPoint = null;
					this.m_aEventSinkHelpers = null;
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
			GC.SuppressFinalize(this);
		}
	}
}
