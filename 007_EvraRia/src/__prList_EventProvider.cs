/*
 * Connects .NET delegates to the COM connection-point events of the object given to the
 * constructor. The first add_ call for any event runs Init, which asks that object's container for
 * one connection point by interface GUID and creates the helper list. Each add_ then makes a new
 * __prList_SinkHelper, advises it on that shared connection point, and stores the returned cookie
 * and the one delegate field for its event. Each remove_ finds the first helper whose field for
 * that event equals the handler and unadvises it by cookie. When that was the last helper, remove_
 * releases the connection point and nulls both fields, so a later add_ starts over from Init; all
 * add and remove work runs under a lock on the instance.
 */
using System;
using System.Collections;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;

namespace EvraRia
{
	sealed partial class __prList_EventProvider : __prList_Event, IDisposable
	{
		/// <summary>
		/// Set only by the constructor and never cleared; Init depends on it being non-null, so the
		/// constructor must run before any add_ call.
		/// </summary>
		IConnectionPointContainer m_ConnectionPointContainer;
		/// <summary>
		/// One entry per registered handler, in registration order; it is null before the first
		/// add_ and again after the last remove_, always together with m_ConnectionPoint.
		/// </summary>
		ArrayList m_aEventSinkHelpers;
		/// <summary>
		/// Shared by every event: all handlers, whatever event they are for, are advised on this
		/// single connection point. The add_ methods test this field for null, while the remove_
		/// methods test the list.
		/// </summary>
		IConnectionPoint m_ConnectionPoint;
		
		/// <summary>
		/// Looks up the connection point for the outgoing interface named by the GUID below and
		/// starts an empty helper list. It is called only while m_ConnectionPoint is null and under
		/// the caller's lock, so later add_ calls reuse the existing connection point instead of
		/// looking it up again.
		/// </summary>
		void Init()
		{
			IConnectionPoint tmp;
			// The Guid(byte[]) constructor requires exactly 16 bytes and throws ArgumentException
			// for any other array length.
			Guid g = new Guid(new byte[]{0xef,0xa7,0x28,0xec,0x97,0xb3,0xa7,0x44,0xbf,0x62,0x32,0x7e,0x2c,0xf3,0x62,0xc9});
			// The reference returned here is the one every later Advise and Unadvise uses; the
			// cast on the next line leaves it unchanged.
			m_ConnectionPointContainer.FindConnectionPoint(ref g, out tmp);
			m_ConnectionPoint = (IConnectionPoint)tmp;
			// The list is created after the lookup, so if the lookup throws, both fields stay null
			// and the next add_ tries Init again.
			m_aEventSinkHelpers = new ArrayList();
		}	

		/// <summary>
		/// Registration works per handler, not per event: each call makes its own sink helper and
		/// its own Advise connection. Adding the same handler twice therefore gives two helpers and
		/// two cookies, and it needs two remove_ calls.
		/// </summary>
		public void add_BotaoImprimirClick(__prList_BotaoImprimirClickEventHandler handler)
		{
			// Locking the instance makes the null test, Init and the list update a single step, so
			// two threads adding at once cannot both run Init.
			lock(this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prList_SinkHelper sinkHelper = new __prList_SinkHelper();
				int cookie;
				// Advise hands the new helper to the COM source and returns the cookie for this
				// one connection; Unadvise needs that same cookie later.
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				// Only the field for this event is set, and the helper's other delegate fields
				// stay unset, which is how the remove_ methods for other events pass over it.
				sinkHelper.m_BotaoImprimirClickDelegate = handler;
				// The helper joins the list only after Advise returned, so an Advise that throws
				// leaves no entry behind.
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// Reverses one add_BotaoImprimirClick by finding the first helper whose
		/// m_BotaoImprimirClickDelegate equals handler, disconnecting it and dropping it. A handler
		/// that was never added, or a call made when nothing is registered, changes nothing.
		/// </summary>
		public void remove_BotaoImprimirClick(__prList_BotaoImprimirClickEventHandler handler)
		{
			lock(this)
			{
				// This is null before the first add_ and after the last remove_, and in both cases
				// there is nothing to disconnect.
				if (m_aEventSinkHelpers != null)
				{
					// The count is taken before any removal, and the loop breaks right after
					// RemoveAt, so the shifted indices behind the removed entry are never read.
					int helperCount = m_aEventSinkHelpers.Count;
					int helperIndex;

					for(helperIndex = 0; helperIndex < helperCount; helperIndex++)
					{
						__prList_SinkHelper sinkHelper = (__prList_SinkHelper)m_aEventSinkHelpers[helperIndex];
						// Helpers registered for other events have a null field here and are
						// skipped. Delegate Equals compares target and method, so a new delegate
						// built from the same method and object still matches the stored one.
						if ((sinkHelper.m_BotaoImprimirClickDelegate != null) && (sinkHelper.m_BotaoImprimirClickDelegate.Equals(handler)))
						{
							m_aEventSinkHelpers.RemoveAt(helperIndex);
							// The cookie stored by the add_ call selects exactly this helper's
							// connection, and the other helpers keep theirs.
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);

							// helperCount is the count before RemoveAt, so a value of 1 or less
							// means the list is now empty. For example, with three handlers
							// registered, removing one leaves two and keeps the connection point;
							// with one handler, the connection point is released.
							if (helperCount <= 1)
							{
								// Drops the runtime callable wrapper's reference to the connection
								// point, which is not used again because the field is nulled next.
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								// Nulling both fields restores the unconnected state, so the next
								// add_ for any event runs Init again.
								m_aEventSinkHelpers = null;
							}
							// Only one matching helper is removed per call, so a handler added
							// twice needs two calls.
							break;
						}
					}
				}
			}
		}


		/// <summary>
		/// Stores the handler in m_DepoisDeImprimirListaDelegate on a fresh helper; if this is the
		/// first registration of any event, the null test runs Init first.
		/// </summary>
		public void add_DepoisDeImprimirLista(__prList_DepoisDeImprimirListaEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prList_SinkHelper sinkHelper = new __prList_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_DepoisDeImprimirListaDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// Only helpers created by add_DepoisDeImprimirLista have this field set, so the same
		/// delegate registered under another event stays connected.
		/// </summary>
		public void remove_DepoisDeImprimirLista(__prList_DepoisDeImprimirListaEventHandler handler)
		{
			lock(this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int helperCount = m_aEventSinkHelpers.Count;
					int helperIndex;

					for(helperIndex = 0; helperIndex < helperCount; helperIndex++)
					{
						__prList_SinkHelper sinkHelper = (__prList_SinkHelper)m_aEventSinkHelpers[helperIndex];
						if ((sinkHelper.m_DepoisDeImprimirListaDelegate != null) && (sinkHelper.m_DepoisDeImprimirListaDelegate.Equals(handler)))
						{
							m_aEventSinkHelpers.RemoveAt(helperIndex);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);

							if (helperCount <= 1)
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}


		/// <summary>
		/// Every call costs one Advise on the shared connection point, so ten handlers across any
		/// events mean ten cookies and ten list entries.
		/// </summary>
		public void add_BotaoClick(__prList_BotaoClickEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prList_SinkHelper sinkHelper = new __prList_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_BotaoClickDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// Scans in registration order and stops at the first match, so of two equal BotaoClick
		/// handlers the earlier one is disconnected first.
		/// </summary>
		public void remove_BotaoClick(__prList_BotaoClickEventHandler handler)
		{
			lock(this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int helperCount = m_aEventSinkHelpers.Count;
					int helperIndex;

					for(helperIndex = 0; helperIndex < helperCount; helperIndex++)
					{
						__prList_SinkHelper sinkHelper = (__prList_SinkHelper)m_aEventSinkHelpers[helperIndex];
						if ((sinkHelper.m_BotaoClickDelegate != null) && (sinkHelper.m_BotaoClickDelegate.Equals(handler)))
						{
							m_aEventSinkHelpers.RemoveAt(helperIndex);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);

							if (helperCount <= 1)
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}


		/// <summary>
		/// A null handler is still advised and listed, but no remove_ can find it later because
		/// each remove_ skips helpers whose field is null.
		/// </summary>
		public void add_AntesDeIniciarRemocaoItens(__prList_AntesDeIniciarRemocaoItensEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prList_SinkHelper sinkHelper = new __prList_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_AntesDeIniciarRemocaoItensDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// Returns without throwing when the handler is not found, and the connection point stays
		/// as it was.
		/// </summary>
		public void remove_AntesDeIniciarRemocaoItens(__prList_AntesDeIniciarRemocaoItensEventHandler handler)
		{
			lock(this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int helperCount = m_aEventSinkHelpers.Count;
					int helperIndex;

					for(helperIndex = 0; helperIndex < helperCount; helperIndex++)
					{
						__prList_SinkHelper sinkHelper = (__prList_SinkHelper)m_aEventSinkHelpers[helperIndex];
						if ((sinkHelper.m_AntesDeIniciarRemocaoItensDelegate != null) && (sinkHelper.m_AntesDeIniciarRemocaoItensDelegate.Equals(handler)))
						{
							m_aEventSinkHelpers.RemoveAt(helperIndex);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);

							if (helperCount <= 1)
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}


		/// <summary>
		/// Runs entirely under lock(this), so a concurrent remove_ cannot release the connection
		/// point between the null test and Advise.
		/// </summary>
		public void add_AntesDeRemoverItem(__prList_AntesDeRemoverItemEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prList_SinkHelper sinkHelper = new __prList_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_AntesDeRemoverItemDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// Unadvise receives the cookie this helper got from Advise, so only this one connection
		/// ends.
		/// </summary>
		public void remove_AntesDeRemoverItem(__prList_AntesDeRemoverItemEventHandler handler)
		{
			lock(this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int helperCount = m_aEventSinkHelpers.Count;
					int helperIndex;

					for(helperIndex = 0; helperIndex < helperCount; helperIndex++)
					{
						__prList_SinkHelper sinkHelper = (__prList_SinkHelper)m_aEventSinkHelpers[helperIndex];
						if ((sinkHelper.m_AntesDeRemoverItemDelegate != null) && (sinkHelper.m_AntesDeRemoverItemDelegate.Equals(handler)))
						{
							m_aEventSinkHelpers.RemoveAt(helperIndex);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);

							if (helperCount <= 1)
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}


		/// <summary>
		/// The cookie is written to the helper before the helper joins the list, so every helper
		/// reachable from the list carries a cookie for remove_.
		/// </summary>
		public void add_DepoisDeRemoverItem(__prList_DepoisDeRemoverItemEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prList_SinkHelper sinkHelper = new __prList_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_DepoisDeRemoverItemDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// Removing the last registered handler of any event, not just of this one, releases the
		/// shared connection point, because the count covers all events.
		/// </summary>
		public void remove_DepoisDeRemoverItem(__prList_DepoisDeRemoverItemEventHandler handler)
		{
			lock(this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int helperCount = m_aEventSinkHelpers.Count;
					int helperIndex;

					for(helperIndex = 0; helperIndex < helperCount; helperIndex++)
					{
						__prList_SinkHelper sinkHelper = (__prList_SinkHelper)m_aEventSinkHelpers[helperIndex];
						if ((sinkHelper.m_DepoisDeRemoverItemDelegate != null) && (sinkHelper.m_DepoisDeRemoverItemDelegate.Equals(handler)))
						{
							m_aEventSinkHelpers.RemoveAt(helperIndex);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);

							if (helperCount <= 1)
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}


		/// <summary>
		/// Registers one more helper for m_BotaoFecharClickDelegate; after all handlers have been
		/// removed, this call reconnects through Init because the fields were nulled.
		/// </summary>
		public void add_BotaoFecharClick(__prList_BotaoFecharClickEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prList_SinkHelper sinkHelper = new __prList_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_BotaoFecharClickDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// Example: helper A holds an ItemClick handler and helper B a BotaoFecharClick handler.
		/// Removing B's handler skips A on its null field, removes B at index 1, and keeps the
		/// connection because the count was 2.
		/// </summary>
		public void remove_BotaoFecharClick(__prList_BotaoFecharClickEventHandler handler)
		{
			lock(this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int helperCount = m_aEventSinkHelpers.Count;
					int helperIndex;

					for(helperIndex = 0; helperIndex < helperCount; helperIndex++)
					{
						__prList_SinkHelper sinkHelper = (__prList_SinkHelper)m_aEventSinkHelpers[helperIndex];
						if ((sinkHelper.m_BotaoFecharClickDelegate != null) && (sinkHelper.m_BotaoFecharClickDelegate.Equals(handler)))
						{
							m_aEventSinkHelpers.RemoveAt(helperIndex);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);

							if (helperCount <= 1)
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}


		/// <summary>
		/// Only the delegate field differs from the other add_ methods, so any change to the
		/// registration steps has to be made in every add_ method alike.
		/// </summary>
		public void add_BotaoLocalizarValida(__prList_BotaoLocalizarValidaEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prList_SinkHelper sinkHelper = new __prList_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_BotaoLocalizarValidaDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// Delegate equality is by value, so passing a different delegate instance over the same
		/// method and target still matches.
		/// </summary>
		public void remove_BotaoLocalizarValida(__prList_BotaoLocalizarValidaEventHandler handler)
		{
			lock(this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int helperCount = m_aEventSinkHelpers.Count;
					int helperIndex;

					for(helperIndex = 0; helperIndex < helperCount; helperIndex++)
					{
						__prList_SinkHelper sinkHelper = (__prList_SinkHelper)m_aEventSinkHelpers[helperIndex];
						if ((sinkHelper.m_BotaoLocalizarValidaDelegate != null) && (sinkHelper.m_BotaoLocalizarValidaDelegate.Equals(handler)))
						{
							m_aEventSinkHelpers.RemoveAt(helperIndex);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);

							if (helperCount <= 1)
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}


		/// <summary>
		/// Init is skipped while m_ConnectionPoint is set, so the GUID lookup happens once per
		/// connected period.
		/// </summary>
		public void add_BotaoLocalizarEnvia(__prList_BotaoLocalizarEnviaEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prList_SinkHelper sinkHelper = new __prList_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_BotaoLocalizarEnviaDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// When nothing has been added yet, m_aEventSinkHelpers is null and the method returns
		/// without touching m_ConnectionPoint, which is also null then.
		/// </summary>
		public void remove_BotaoLocalizarEnvia(__prList_BotaoLocalizarEnviaEventHandler handler)
		{
			lock(this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int helperCount = m_aEventSinkHelpers.Count;
					int helperIndex;

					for(helperIndex = 0; helperIndex < helperCount; helperIndex++)
					{
						__prList_SinkHelper sinkHelper = (__prList_SinkHelper)m_aEventSinkHelpers[helperIndex];
						if ((sinkHelper.m_BotaoLocalizarEnviaDelegate != null) && (sinkHelper.m_BotaoLocalizarEnviaDelegate.Equals(handler)))
						{
							m_aEventSinkHelpers.RemoveAt(helperIndex);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);

							if (helperCount <= 1)
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}


		/// <summary>
		/// If Advise throws, the helper is neither listed nor given a cookie, but a lookup that
		/// Init just made stays in place for the next call.
		/// </summary>
		public void add_ItemClick(__prList_ItemClickEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prList_SinkHelper sinkHelper = new __prList_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_ItemClickDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// Reads the helper count once up front; after a match the break ends the loop, so that
		/// count is never compared against the shorter list.
		/// </summary>
		public void remove_ItemClick(__prList_ItemClickEventHandler handler)
		{
			lock(this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int helperCount = m_aEventSinkHelpers.Count;
					int helperIndex;

					for(helperIndex = 0; helperIndex < helperCount; helperIndex++)
					{
						__prList_SinkHelper sinkHelper = (__prList_SinkHelper)m_aEventSinkHelpers[helperIndex];
						if ((sinkHelper.m_ItemClickDelegate != null) && (sinkHelper.m_ItemClickDelegate.Equals(handler)))
						{
							m_aEventSinkHelpers.RemoveAt(helperIndex);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);

							if (helperCount <= 1)
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}


		/// <summary>
		/// The list keeps each registered ItemCheck helper referenced until the matching remove_
		/// call drops it.
		/// </summary>
		public void add_ItemCheck(__prList_ItemCheckEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prList_SinkHelper sinkHelper = new __prList_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_ItemCheckDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// Disconnects one ItemCheck helper; when exactly one helper of any kind was left, it also
		/// releases the connection point and resets both fields.
		/// </summary>
		public void remove_ItemCheck(__prList_ItemCheckEventHandler handler)
		{
			lock(this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int helperCount = m_aEventSinkHelpers.Count;
					int helperIndex;

					for(helperIndex = 0; helperIndex < helperCount; helperIndex++)
					{
						__prList_SinkHelper sinkHelper = (__prList_SinkHelper)m_aEventSinkHelpers[helperIndex];
						if ((sinkHelper.m_ItemCheckDelegate != null) && (sinkHelper.m_ItemCheckDelegate.Equals(handler)))
						{
							m_aEventSinkHelpers.RemoveAt(helperIndex);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);

							if (helperCount <= 1)
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}


		/// <summary>
		/// The list entry is what lets remove_ListClear find this helper's cookie later; without
		/// it, the connection could not be ended from this class.
		/// </summary>
		public void add_ListClear(__prList_ListClearEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prList_SinkHelper sinkHelper = new __prList_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_ListClearDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// Example: with one ListClear handler registered, helperCount is 1, so the match is
		/// removed, Unadvise runs, the connection point is released and both fields become null.
		/// </summary>
		public void remove_ListClear(__prList_ListClearEventHandler handler)
		{
			lock(this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int helperCount = m_aEventSinkHelpers.Count;
					int helperIndex;

					for(helperIndex = 0; helperIndex < helperCount; helperIndex++)
					{
						__prList_SinkHelper sinkHelper = (__prList_SinkHelper)m_aEventSinkHelpers[helperIndex];
						if ((sinkHelper.m_ListClearDelegate != null) && (sinkHelper.m_ListClearDelegate.Equals(handler)))
						{
							m_aEventSinkHelpers.RemoveAt(helperIndex);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);

							if (helperCount <= 1)
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}


		/// <summary>
		/// Registering the same handler for AntesDeAgruparItens and for another event gives two
		/// helpers, and each is matched only by its own remove_ method.
		/// </summary>
		public void add_AntesDeAgruparItens(__prList_AntesDeAgruparItensEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prList_SinkHelper sinkHelper = new __prList_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_AntesDeAgruparItensDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// The cast to __prList_SinkHelper holds because the add_ methods put only that type into
		/// the list.
		/// </summary>
		public void remove_AntesDeAgruparItens(__prList_AntesDeAgruparItensEventHandler handler)
		{
			lock(this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int helperCount = m_aEventSinkHelpers.Count;
					int helperIndex;

					for(helperIndex = 0; helperIndex < helperCount; helperIndex++)
					{
						__prList_SinkHelper sinkHelper = (__prList_SinkHelper)m_aEventSinkHelpers[helperIndex];
						if ((sinkHelper.m_AntesDeAgruparItensDelegate != null) && (sinkHelper.m_AntesDeAgruparItensDelegate.Equals(handler)))
						{
							m_aEventSinkHelpers.RemoveAt(helperIndex);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);

							if (helperCount <= 1)
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}


		/// <summary>
		/// The lock is taken on the instance itself, so any other code that locks this provider
		/// also waits on registrations here.
		/// </summary>
		public void add_AntesAbrirMenu(__prList_AntesAbrirMenuEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prList_SinkHelper sinkHelper = new __prList_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_AntesAbrirMenuDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// The release branch runs at most once per connected period: it nulls m_aEventSinkHelpers,
		/// and later calls stop at the null test until an add_ runs Init.
		/// </summary>
		public void remove_AntesAbrirMenu(__prList_AntesAbrirMenuEventHandler handler)
		{
			lock(this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int helperCount = m_aEventSinkHelpers.Count;
					int helperIndex;

					for(helperIndex = 0; helperIndex < helperCount; helperIndex++)
					{
						__prList_SinkHelper sinkHelper = (__prList_SinkHelper)m_aEventSinkHelpers[helperIndex];
						if ((sinkHelper.m_AntesAbrirMenuDelegate != null) && (sinkHelper.m_AntesAbrirMenuDelegate.Equals(handler)))
						{
							m_aEventSinkHelpers.RemoveAt(helperIndex);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);

							if (helperCount <= 1)
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}


		/// <summary>
		/// Adds a helper whose only set delegate is m_ItemMenuClicadoDelegate, and the list grows
		/// by one on every call, duplicates included.
		/// </summary>
		public void add_ItemMenuClicado(__prList_ItemMenuClicadoEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prList_SinkHelper sinkHelper = new __prList_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_ItemMenuClicadoDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// A handler registered twice needs two calls: the first removes the earlier helper and
		/// leaves the later one advised.
		/// </summary>
		public void remove_ItemMenuClicado(__prList_ItemMenuClicadoEventHandler handler)
		{
			lock(this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int helperCount = m_aEventSinkHelpers.Count;
					int helperIndex;

					for(helperIndex = 0; helperIndex < helperCount; helperIndex++)
					{
						__prList_SinkHelper sinkHelper = (__prList_SinkHelper)m_aEventSinkHelpers[helperIndex];
						if ((sinkHelper.m_ItemMenuClicadoDelegate != null) && (sinkHelper.m_ItemMenuClicadoDelegate.Equals(handler)))
						{
							m_aEventSinkHelpers.RemoveAt(helperIndex);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);

							if (helperCount <= 1)
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}


		/// <summary>
		/// Only the first add_ of any event pays for the connection-point lookup; later calls only
		/// pay for Advise.
		/// </summary>
		public void add_ColunaClicada(__prList_ColunaClicadaEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prList_SinkHelper sinkHelper = new __prList_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_ColunaClicadaDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// Removal order does not matter, because whichever helper goes last triggers the release,
		/// whatever event it belonged to.
		/// </summary>
		public void remove_ColunaClicada(__prList_ColunaClicadaEventHandler handler)
		{
			lock(this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int helperCount = m_aEventSinkHelpers.Count;
					int helperIndex;

					for(helperIndex = 0; helperIndex < helperCount; helperIndex++)
					{
						__prList_SinkHelper sinkHelper = (__prList_SinkHelper)m_aEventSinkHelpers[helperIndex];
						if ((sinkHelper.m_ColunaClicadaDelegate != null) && (sinkHelper.m_ColunaClicadaDelegate.Equals(handler)))
						{
							m_aEventSinkHelpers.RemoveAt(helperIndex);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);

							if (helperCount <= 1)
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}


		/// <summary>
		/// Stores the cookie as an int, the form that Advise returns and Unadvise takes.
		/// </summary>
		public void add_AntesDeMoverItem(__prList_AntesDeMoverItemEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prList_SinkHelper sinkHelper = new __prList_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_AntesDeMoverItemDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// RemoveAt and Unadvise both run inside the lock, so no other add_ or remove_ sees the
		/// list part-way through the change.
		/// </summary>
		public void remove_AntesDeMoverItem(__prList_AntesDeMoverItemEventHandler handler)
		{
			lock(this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int helperCount = m_aEventSinkHelpers.Count;
					int helperIndex;

					for(helperIndex = 0; helperIndex < helperCount; helperIndex++)
					{
						__prList_SinkHelper sinkHelper = (__prList_SinkHelper)m_aEventSinkHelpers[helperIndex];
						if ((sinkHelper.m_AntesDeMoverItemDelegate != null) && (sinkHelper.m_AntesDeMoverItemDelegate.Equals(handler)))
						{
							m_aEventSinkHelpers.RemoveAt(helperIndex);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);

							if (helperCount <= 1)
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}


		/// <summary>
		/// Needs the constructor to have set m_ConnectionPointContainer; with a null container, the
		/// first call fails inside Init.
		/// </summary>
		public void add_HabilitaBotoesMovimento(__prList_HabilitaBotoesMovimentoEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prList_SinkHelper sinkHelper = new __prList_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_HabilitaBotoesMovimentoDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// Uses m_aEventSinkHelpers as its guard rather than m_ConnectionPoint; the two are null or
		/// set together, so both tests agree.
		/// </summary>
		public void remove_HabilitaBotoesMovimento(__prList_HabilitaBotoesMovimentoEventHandler handler)
		{
			lock(this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int helperCount = m_aEventSinkHelpers.Count;
					int helperIndex;

					for(helperIndex = 0; helperIndex < helperCount; helperIndex++)
					{
						__prList_SinkHelper sinkHelper = (__prList_SinkHelper)m_aEventSinkHelpers[helperIndex];
						if ((sinkHelper.m_HabilitaBotoesMovimentoDelegate != null) && (sinkHelper.m_HabilitaBotoesMovimentoDelegate.Equals(handler)))
						{
							m_aEventSinkHelpers.RemoveAt(helperIndex);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);

							if (helperCount <= 1)
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}


		/// <summary>
		/// Because each handler has its own helper, ending one connection never affects the other
		/// handlers of the same event.
		/// </summary>
		public void add_HabilitaItensMenuLista(__prList_HabilitaItensMenuListaEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prList_SinkHelper sinkHelper = new __prList_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_HabilitaItensMenuListaDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// Helpers whose field is null are rejected before Equals is called, so the comparison is
		/// never made on a null stored delegate.
		/// </summary>
		public void remove_HabilitaItensMenuLista(__prList_HabilitaItensMenuListaEventHandler handler)
		{
			lock(this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int helperCount = m_aEventSinkHelpers.Count;
					int helperIndex;

					for(helperIndex = 0; helperIndex < helperCount; helperIndex++)
					{
						__prList_SinkHelper sinkHelper = (__prList_SinkHelper)m_aEventSinkHelpers[helperIndex];
						if ((sinkHelper.m_HabilitaItensMenuListaDelegate != null) && (sinkHelper.m_HabilitaItensMenuListaDelegate.Equals(handler)))
						{
							m_aEventSinkHelpers.RemoveAt(helperIndex);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);

							if (helperCount <= 1)
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}


		/// <summary>
		/// Follows the shared sequence: ensure the connection, create a helper, call Advise, record
		/// the cookie and delegate, then add the helper to the list.
		/// </summary>
		public void add_Refreshing(__prList_RefreshingEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prList_SinkHelper sinkHelper = new __prList_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_RefreshingDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// Example: with two Refreshing handlers and one MouseDown handler registered, removing one
		/// Refreshing handler sees a count of 3, so the connection point stays.
		/// </summary>
		public void remove_Refreshing(__prList_RefreshingEventHandler handler)
		{
			lock(this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int helperCount = m_aEventSinkHelpers.Count;
					int helperIndex;

					for(helperIndex = 0; helperIndex < helperCount; helperIndex++)
					{
						__prList_SinkHelper sinkHelper = (__prList_SinkHelper)m_aEventSinkHelpers[helperIndex];
						if ((sinkHelper.m_RefreshingDelegate != null) && (sinkHelper.m_RefreshingDelegate.Equals(handler)))
						{
							m_aEventSinkHelpers.RemoveAt(helperIndex);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);

							if (helperCount <= 1)
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}


		/// <summary>
		/// Each MouseDown handler is its own connection, so a caller that adds one handler per
		/// event gets one cookie per handler.
		/// </summary>
		public void add_MouseDown(__prList_MouseDownEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prList_SinkHelper sinkHelper = new __prList_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_MouseDownDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// After the release branch, m_ConnectionPoint is null, and a later remove_ for any event
		/// stops at the list null test instead of calling Unadvise on null.
		/// </summary>
		public void remove_MouseDown(__prList_MouseDownEventHandler handler)
		{
			lock(this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int helperCount = m_aEventSinkHelpers.Count;
					int helperIndex;

					for(helperIndex = 0; helperIndex < helperCount; helperIndex++)
					{
						__prList_SinkHelper sinkHelper = (__prList_SinkHelper)m_aEventSinkHelpers[helperIndex];
						if ((sinkHelper.m_MouseDownDelegate != null) && (sinkHelper.m_MouseDownDelegate.Equals(handler)))
						{
							m_aEventSinkHelpers.RemoveAt(helperIndex);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);

							if (helperCount <= 1)
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}


		/// <summary>
		/// Stores the handler in m_MouseMoveDelegate; because of the lock, registrations from
		/// several threads are serialized in list order.
		/// </summary>
		public void add_MouseMove(__prList_MouseMoveEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prList_SinkHelper sinkHelper = new __prList_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_MouseMoveDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// Looks for the handler only among MouseMove helpers; a handler that is not there leaves
		/// the list, the cookies and the connection point unchanged.
		/// </summary>
		public void remove_MouseMove(__prList_MouseMoveEventHandler handler)
		{
			lock(this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int helperCount = m_aEventSinkHelpers.Count;
					int helperIndex;

					for(helperIndex = 0; helperIndex < helperCount; helperIndex++)
					{
						__prList_SinkHelper sinkHelper = (__prList_SinkHelper)m_aEventSinkHelpers[helperIndex];
						if ((sinkHelper.m_MouseMoveDelegate != null) && (sinkHelper.m_MouseMoveDelegate.Equals(handler)))
						{
							m_aEventSinkHelpers.RemoveAt(helperIndex);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);

							if (helperCount <= 1)
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}


		/// <summary>
		/// Leaves the new helper's other delegate fields unset, which keeps every other remove_
		/// method from matching it.
		/// </summary>
		public void add_MouseUp(__prList_MouseUpEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prList_SinkHelper sinkHelper = new __prList_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_MouseUpDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// Disconnects and drops the earliest helper holding an equal MouseUp handler, and a count
		/// of 1 before removal means the connection is released too.
		/// </summary>
		public void remove_MouseUp(__prList_MouseUpEventHandler handler)
		{
			lock(this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int helperCount = m_aEventSinkHelpers.Count;
					int helperIndex;

					for(helperIndex = 0; helperIndex < helperCount; helperIndex++)
					{
						__prList_SinkHelper sinkHelper = (__prList_SinkHelper)m_aEventSinkHelpers[helperIndex];
						if ((sinkHelper.m_MouseUpDelegate != null) && (sinkHelper.m_MouseUpDelegate.Equals(handler)))
						{
							m_aEventSinkHelpers.RemoveAt(helperIndex);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);

							if (helperCount <= 1)
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}


		/// <summary>
		/// Reconnects through Init when all previous handlers were removed, because a released
		/// connection point is not reused.
		/// </summary>
		public void add_DblClick(__prList_DblClickEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prList_SinkHelper sinkHelper = new __prList_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_DblClickDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// Marshal.ReleaseComObject runs only after the last helper, of whatever event, has been
		/// unadvised.
		/// </summary>
		public void remove_DblClick(__prList_DblClickEventHandler handler)
		{
			lock(this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int helperCount = m_aEventSinkHelpers.Count;
					int helperIndex;

					for(helperIndex = 0; helperIndex < helperCount; helperIndex++)
					{
						__prList_SinkHelper sinkHelper = (__prList_SinkHelper)m_aEventSinkHelpers[helperIndex];
						if ((sinkHelper.m_DblClickDelegate != null) && (sinkHelper.m_DblClickDelegate.Equals(handler)))
						{
							m_aEventSinkHelpers.RemoveAt(helperIndex);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);

							if (helperCount <= 1)
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}


		/// <summary>
		/// Adding the same handler to KeyUp and to MouseUp creates two list entries, and removing
		/// it from KeyUp leaves the MouseUp connection intact.
		/// </summary>
		public void add_KeyUp(__prList_KeyUpEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prList_SinkHelper sinkHelper = new __prList_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_KeyUpDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// Compares with Equals on the stored delegate, so a combined multicast delegate matches
		/// only a helper that stored an equal invocation list.
		/// </summary>
		public void remove_KeyUp(__prList_KeyUpEventHandler handler)
		{
			lock(this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int helperCount = m_aEventSinkHelpers.Count;
					int helperIndex;

					for(helperIndex = 0; helperIndex < helperCount; helperIndex++)
					{
						__prList_SinkHelper sinkHelper = (__prList_SinkHelper)m_aEventSinkHelpers[helperIndex];
						if ((sinkHelper.m_KeyUpDelegate != null) && (sinkHelper.m_KeyUpDelegate.Equals(handler)))
						{
							m_aEventSinkHelpers.RemoveAt(helperIndex);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);

							if (helperCount <= 1)
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}


		/// <summary>
		/// Records m_BotaoOKClickDelegate after Advise returns, and the lock keeps these writes and
		/// the list add together relative to other callers.
		/// </summary>
		public void add_BotaoOKClick(__prList_BotaoOKClickEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prList_SinkHelper sinkHelper = new __prList_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_BotaoOKClickDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// Example: one BotaoOKClick handler added twice gives a count of 2. The first call removes
		/// index 0 and keeps the connection; the second sees a count of 1 and releases it.
		/// </summary>
		public void remove_BotaoOKClick(__prList_BotaoOKClickEventHandler handler)
		{
			lock(this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int helperCount = m_aEventSinkHelpers.Count;
					int helperIndex;

					for(helperIndex = 0; helperIndex < helperCount; helperIndex++)
					{
						__prList_SinkHelper sinkHelper = (__prList_SinkHelper)m_aEventSinkHelpers[helperIndex];
						if ((sinkHelper.m_BotaoOKClickDelegate != null) && (sinkHelper.m_BotaoOKClickDelegate.Equals(handler)))
						{
							m_aEventSinkHelpers.RemoveAt(helperIndex);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);

							if (helperCount <= 1)
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}


		/// <summary>
		/// Like the other add_ methods, this must run after the constructor, and it must come
		/// before any remove_BotaoCancelarClick that is meant to find its handler.
		/// </summary>
		public void add_BotaoCancelarClick(__prList_BotaoCancelarClickEventHandler handler)
		{
			lock(this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prList_SinkHelper sinkHelper = new __prList_SinkHelper();
				int cookie;
				m_ConnectionPoint.Advise(sinkHelper, out cookie);
				sinkHelper.m_dwCookie = cookie;
				sinkHelper.m_BotaoCancelarClickDelegate = handler;
				m_aEventSinkHelpers.Add(sinkHelper);
			}
		}

		/// <summary>
		/// Ends the connection for the first equal BotaoCancelarClick handler and, if that was the
		/// only helper left, returns the provider to its unconnected state.
		/// </summary>
		public void remove_BotaoCancelarClick(__prList_BotaoCancelarClickEventHandler handler)
		{
			lock(this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int helperCount = m_aEventSinkHelpers.Count;
					int helperIndex;

					for(helperIndex = 0; helperIndex < helperCount; helperIndex++)
					{
						__prList_SinkHelper sinkHelper = (__prList_SinkHelper)m_aEventSinkHelpers[helperIndex];
						if ((sinkHelper.m_BotaoCancelarClickDelegate != null) && (sinkHelper.m_BotaoCancelarClickDelegate.Equals(handler)))
						{
							m_aEventSinkHelpers.RemoveAt(helperIndex);
							m_ConnectionPoint.Unadvise(sinkHelper.m_dwCookie);

							if (helperCount <= 1)
							{
								Marshal.ReleaseComObject(m_ConnectionPoint);
								m_ConnectionPoint = null;
								m_aEventSinkHelpers = null;
							}
							break;
						}
					}
				}
			}
		}

		/// <summary>
		/// Only stores the object cast to IConnectionPointContainer, and no connection is made
		/// until the first add_. The cast throws InvalidCastException if the object does not
		/// support that interface; a null object is stored as null.
		/// </summary>
		public __prList_EventProvider(Object o)
		{
			m_ConnectionPointContainer = (IConnectionPointContainer)o;
		}

		/// <summary>
		/// Runs Finalize directly, then calls GC.SuppressFinalize so that the finalizer thread does
		/// not run it a second time after Dispose.
		/// </summary>
		public void Dispose()
		{
			Finalize();
			GC.SuppressFinalize(this);
		}
	}
}
