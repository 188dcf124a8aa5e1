/*
 * Bridges the single EntradaOK COM event of a source object to .NET delegates through one
 * connection point. The first add_EntradaOK runs Init to find the point by a fixed interface ID,
 * and each add advises a new sink helper that holds the delegate and its cookie. Remove and
 * Dispose unadvise helpers and release the point once none remain, and all three run under a lock
 * on the instance.
 */
using System;
using System.Collections;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Threading;

namespace EvraRia
{
	internal sealed partial class __prEndereco_EventProvider : __prEndereco_Event, IDisposable
	{
		private IConnectionPointContainer m_ConnectionPointContainer;

		private ArrayList m_aEventSinkHelpers;

		private IConnectionPoint m_ConnectionPoint;

		private void Init()
		{
			IConnectionPoint ppCP = null;
			// Fixed 16-byte interface ID of the event interface whose connection point is wanted.
			Guid riid = new Guid(new byte[]
			{
				233,
				151,
				99,
				82,
				174,
				191,
				146,
				65,
				185,
				196,
				136,
				159,
				158,
				169,
				175,
				47
			});
			this.m_ConnectionPointContainer.FindConnectionPoint(ref riid, out ppCP);
			this.m_ConnectionPoint = (IConnectionPoint)ppCP;
			this.m_aEventSinkHelpers = new ArrayList();
		}

		public void add_EntradaOK(__prEndereco_EntradaOKEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (this.m_ConnectionPoint == null)
				{
					this.Init();
				}
				__prEndereco_SinkHelper __prEndereco_SinkHelper = new __prEndereco_SinkHelper();
				int cookie = 0;
				// The returned cookie is the only handle for a later Unadvise, so it is kept on
				// the helper stored in the list.
				this.m_ConnectionPoint.Advise(__prEndereco_SinkHelper, out cookie);
				__prEndereco_SinkHelper.m_dwCookie = cookie;
				__prEndereco_SinkHelper.m_EntradaOKDelegate = handler;
				this.m_aEventSinkHelpers.Add(__prEndereco_SinkHelper);
			}
			finally
			{
				Monitor.Exit(this);
			}
		}

		public void remove_EntradaOK(__prEndereco_EntradaOKEventHandler handler)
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
							__prEndereco_SinkHelper __prEndereco_SinkHelper = (__prEndereco_SinkHelper)this.m_aEventSinkHelpers[num];
							// Scans from the front and removes only the first helper whose
							// delegate equals the handler.
							if (__prEndereco_SinkHelper.m_EntradaOKDelegate != null && __prEndereco_SinkHelper.m_EntradaOKDelegate.Equals(handler))
							{
								this.m_aEventSinkHelpers.RemoveAt(num);
								this.m_ConnectionPoint.Unadvise(__prEndereco_SinkHelper.m_dwCookie);
								// When this was the last helper (count 1), the point is released
								// and both fields are nulled, so the next add repeats Init.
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

		public __prEndereco_EventProvider(object eventSource)
		{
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
				// Dispose with no advised sinks, or a second Dispose, skips straight to
				// suppressing finalization.
				if (this.m_ConnectionPoint != null)
				{
					foreach (__prEndereco_SinkHelper sinkHelper in this.m_aEventSinkHelpers)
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
