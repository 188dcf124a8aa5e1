/*
 * Bridges four COM events of a source object (Change, KeyPress, KeyDown and Click) to .NET
 * delegates through one shared connection point. Init runs on the first add after construction or
 * after a full release, finding the point by a fixed interface ID and creating the helper list.
 * Each add advises its own sink helper and stores the cookie, and each remove unadvises the first
 * helper whose delegate of that kind matches. Releasing the last helper, or calling Dispose, frees
 * the point, and a lock on the instance covers every add, remove and Dispose.
 */
using System;
using System.Collections;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Threading;

namespace EvraRia
{
	internal sealed partial class __prValor_EventProvider : __prValor_Event, IDisposable
	{
		/// <summary>
		/// Kept from the constructor for every later Init; Init may run more than once over the
		/// object's life.
		/// </summary>
		private IConnectionPointContainer m_ConnectionPointContainer;

		/// <summary>
		/// Shared by all four event kinds; its length decides when the connection point is
		/// released.
		/// </summary>
		private ArrayList m_aEventSinkHelpers;

		private IConnectionPoint m_ConnectionPoint;

		private void Init()
		{
			IConnectionPoint ppCP = null;
			// Fixed 16-byte interface ID of the source's event interface.
			Guid riid = new Guid(new byte[]
			{
				134,
				40,
				245,
				101,
				115,
				4,
				130,
				66,
				143,
				194,
				77,
				197,
				249,
				128,
				123,
				235
			});
			this.m_ConnectionPointContainer.FindConnectionPoint(ref riid, out ppCP);
			this.m_ConnectionPoint = (IConnectionPoint)ppCP;
			// A new list is made on each Init, paired with the newly found point.
			this.m_aEventSinkHelpers = new ArrayList();
		}

		public void add_Change(__prValor_ChangeEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				// The point is null both before the first add and after a remove or Dispose has
				// released it.
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__prValor_SinkHelper __prValor_SinkHelper = new __prValor_SinkHelper();
				int cookie = 0;
				// Advise runs before the helper enters the list, so a failing Advise leaves the
				// list as it was.
				this.m_ConnectionPoint.Advise(__prValor_SinkHelper, out cookie);
				__prValor_SinkHelper.m_dwCookie = cookie;
				__prValor_SinkHelper.m_ChangeDelegate = handler;
				this.m_aEventSinkHelpers.Add(__prValor_SinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}

		public void remove_Change(__prValor_ChangeEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_aEventSinkHelpers != null)
				{
					// Example: with one Change helper and one Click helper stored, count is 2;
					// removing the Change handler unadvises that one sink and keeps the point open
					// for Click.
					int count = this.m_aEventSinkHelpers.Count;
					if (0 < count)
					{
						int num = 0;
						while (true)
						{
							__prValor_SinkHelper __prValor_SinkHelper = (__prValor_SinkHelper)this.m_aEventSinkHelpers[num];
							// A helper matches only through its Change delegate; delegate equality
							// compares target and method, so a handler on a different instance
							// will not match.
							if (__prValor_SinkHelper.m_ChangeDelegate != null && __prValor_SinkHelper.m_ChangeDelegate.Equals(handler))
							{
								this.m_aEventSinkHelpers.RemoveAt(num);
								this.m_ConnectionPoint.Unadvise(__prValor_SinkHelper.m_dwCookie);
								// count is the size before removal, so 1 means the list is now
								// empty.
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
		/// Same as add_Change, but stores a KeyPress delegate.
		/// </summary>
		public void add_KeyPress(__prValor_KeyPressEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__prValor_SinkHelper __prValor_SinkHelper = new __prValor_SinkHelper();
				int cookie = 0;
				this.m_ConnectionPoint.Advise(__prValor_SinkHelper, out cookie);
				__prValor_SinkHelper.m_dwCookie = cookie;
				__prValor_SinkHelper.m_KeyPressDelegate = handler;
				this.m_aEventSinkHelpers.Add(__prValor_SinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}

		public void remove_KeyPress(__prValor_KeyPressEventHandler handler)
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
							__prValor_SinkHelper __prValor_SinkHelper = (__prValor_SinkHelper)this.m_aEventSinkHelpers[num];
							// Matching is by the KeyPress delegate only; the other steps mirror
							// remove_Change.
							if (__prValor_SinkHelper.m_KeyPressDelegate != null && __prValor_SinkHelper.m_KeyPressDelegate.Equals(handler))
							{
								this.m_aEventSinkHelpers.RemoveAt(num);
								this.m_ConnectionPoint.Unadvise(__prValor_SinkHelper.m_dwCookie);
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
		/// KeyDown subscriptions use the same sink helper type and connection point as the other
		/// events.
		/// </summary>
		public void add_KeyDown(__prValor_KeyDownEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__prValor_SinkHelper __prValor_SinkHelper = new __prValor_SinkHelper();
				int cookie = 0;
				this.m_ConnectionPoint.Advise(__prValor_SinkHelper, out cookie);
				__prValor_SinkHelper.m_dwCookie = cookie;
				__prValor_SinkHelper.m_KeyDownDelegate = handler;
				this.m_aEventSinkHelpers.Add(__prValor_SinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}

		public void remove_KeyDown(__prValor_KeyDownEventHandler handler)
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
							__prValor_SinkHelper __prValor_SinkHelper = (__prValor_SinkHelper)this.m_aEventSinkHelpers[num];
							if (__prValor_SinkHelper.m_KeyDownDelegate != null && __prValor_SinkHelper.m_KeyDownDelegate.Equals(handler))
							{
								this.m_aEventSinkHelpers.RemoveAt(num);
								this.m_ConnectionPoint.Unadvise(__prValor_SinkHelper.m_dwCookie);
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
		/// Click follows the same add pattern; each call costs one Advise on the shared point.
		/// </summary>
		public void add_Click(__prValor_ClickEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__prValor_SinkHelper __prValor_SinkHelper = new __prValor_SinkHelper();
				int cookie = 0;
				this.m_ConnectionPoint.Advise(__prValor_SinkHelper, out cookie);
				__prValor_SinkHelper.m_dwCookie = cookie;
				__prValor_SinkHelper.m_ClickDelegate = handler;
				this.m_aEventSinkHelpers.Add(__prValor_SinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Removing a Click handler that was never added scans the whole list and changes nothing.
		/// </summary>
		public void remove_Click(__prValor_ClickEventHandler handler)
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
							__prValor_SinkHelper __prValor_SinkHelper = (__prValor_SinkHelper)this.m_aEventSinkHelpers[num];
							if (__prValor_SinkHelper.m_ClickDelegate != null && __prValor_SinkHelper.m_ClickDelegate.Equals(handler))
							{
								this.m_aEventSinkHelpers.RemoveAt(num);
								this.m_ConnectionPoint.Unadvise(__prValor_SinkHelper.m_dwCookie);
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

		public __prValor_EventProvider(object eventSource)
		{
			// The cast throws InvalidCastException when the source does not expose
			// IConnectionPointContainer.
			this.m_ConnectionPointContainer = (IConnectionPointContainer)eventSource;
		}

		/// <summary>
		/// Detaches every advised sink and releases the connection point, then suppresses
		/// finalization.
		/// </summary>
		public void Dispose()
		{
			Monitor.Enter(this);
			try
			{
				// Skipped when no sink is advised, so repeated Dispose calls do nothing more.
				if (this.m_ConnectionPoint != null)
				{
					foreach (__prValor_SinkHelper sinkHelper in this.m_aEventSinkHelpers)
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
			// Finalization is suppressed even when nothing was released.
			GC.SuppressFinalize(this);
		}
	}
}
