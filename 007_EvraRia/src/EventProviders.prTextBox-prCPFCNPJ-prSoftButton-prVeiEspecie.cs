/*
 * Bridges COM connection-point events from four ActiveX controls to .NET delegates. Each provider
 * class holds the control object as an IConnectionPointContainer, and on the first handler added
 * it looks up one connection point and keeps it alongside a list of sink helpers. Every add call
 * creates a new sink helper, subscribes it with Advise, stores the returned cookie and the one
 * delegate in it, and appends it to the list. Every remove call finds the first helper holding an
 * equal delegate for that event, drops it and Unadvises its cookie. When that helper was the last
 * one, the connection point is released and both fields reset to null, so the next add starts over
 * through Init.
 */
using System;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Collections;
using System.Reflection;
namespace EvraRia
{
	internal sealed partial class __prTextBox_EventProvider:__prTextBox_Event,IDisposable
	{
		/// <summary>
		/// Set by the constructor; read only by Init to find the connection point.
		/// </summary>
		private IConnectionPointContainer m_ConnectionPointContainer;
		/// <summary>
		/// One sink helper per add call, across all events of this control, in subscription order;
		/// null before the first add and again after the last remove.
		/// </summary>
		private ArrayList m_aEventSinkHelpers;
		/// <summary>
		/// Connection point shared by every event of this control; null means no sink is advised,
		/// which the add methods check to decide whether Init must run first.
		/// </summary>
		private IConnectionPoint m_ConnectionPoint;
		/// <summary>
		/// Resolves the connection point for the outgoing interface named by the fixed GUID and
		/// starts an empty helper list; add methods call it whenever m_ConnectionPoint is null, so
		/// it runs again after a full unsubscribe.
		/// </summary>
		private void  Init()
		{
			IConnectionPoint tempConnectionPoint = null;
			// These 16 bytes form the interface identifier passed to FindConnectionPoint; each
			// provider class below uses its own byte array.
			System.Guid tempGuid = new System.Guid(new byte[]{191, 98, 82, 61, 61, 39, 99, 75, 185, 229, 62, 237, 49, 118, 192, 12});
			m_ConnectionPointContainer.FindConnectionPoint(ref tempGuid, out tempConnectionPoint);
			m_ConnectionPoint = tempConnectionPoint;
			// Created here rather than in the constructor, so the list and the connection point
			// become non-null together.
			m_aEventSinkHelpers = new ArrayList();
		}
		/// <summary>
		/// Each call advises a separate sink, so adding the same handler twice yields two cookies
		/// and two list entries.
		/// </summary>
		public void  add_KeyPress(__prTextBox_KeyPressEventHandler value)
		{
			// Locking on the instance serializes every add and remove of this provider, so Init
			// and the release in a remove method cannot interleave.
			lock (this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prTextBox_SinkHelper tempSinkHelper = new __prTextBox_SinkHelper();
				int tempInt = 0;
				// Advise hands the helper to the COM source and returns the cookie needed later
				// for Unadvise; if Advise throws, the helper never reaches the list.
				m_ConnectionPoint.Advise(tempSinkHelper, out tempInt);
				tempSinkHelper.m_dwCookie = tempInt;
				// Only this event's field is set; the helper's other delegate fields stay null,
				// which the remove methods rely on to pass over helpers belonging to other events.
				tempSinkHelper.m_KeyPressDelegate = value;
				m_aEventSinkHelpers.Add(tempSinkHelper);
			}
		}
		/// <summary>
		/// Removes at most one subscription per call, the first in list order whose KeyPress
		/// delegate equals value; calling it before any add, or with a handler never added, changes
		/// nothing.
		/// </summary>
		public void  remove_KeyPress(__prTextBox_KeyPressEventHandler value)
		{
			lock (this)
			{
				if (m_aEventSinkHelpers != null)
				{
					// Count is read before RemoveAt, so upperBound == 1 below means the list held
					// only this helper. Example: after two adds, removing one sees 2 and keeps the
					// connection point; removing the other sees 1 and releases it.
					int upperBound = m_aEventSinkHelpers.Count;
					for (int index = 0; index < upperBound; index++)
					{
						__prTextBox_SinkHelper currentSinkHelper = (__prTextBox_SinkHelper) m_aEventSinkHelpers[index];
						// The null check skips helpers created by other add methods, whose field
						// for this event was never set.
						if ((currentSinkHelper.m_KeyPressDelegate != null) && (currentSinkHelper.m_KeyPressDelegate.Equals(value) == true))
						{
							// The loop ends with break right after this, so the shifted indexes
							// are never read.
							m_aEventSinkHelpers.RemoveAt(index);
							// The cookie comes from the local helper, so it is still at hand after
							// the list entry is gone.
							m_ConnectionPoint.Unadvise(currentSinkHelper.m_dwCookie);
							if (upperBound == 1)
							{
								// No sink remains advised, so the wrapper's reference on the
								// connection point is released.
								System.Runtime.InteropServices.Marshal.ReleaseComObject(m_ConnectionPoint);
								// Nulling both fields returns the provider to its initial state;
								// the next add of any event calls Init again.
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
		/// Same steps as add_KeyPress, with the delegate stored in the helper's Change field.
		/// </summary>
		public void  add_Change(__prTextBox_ChangeEventHandler value)
		{
			lock (this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prTextBox_SinkHelper tempSinkHelper = new __prTextBox_SinkHelper();
				int tempInt = 0;
				m_ConnectionPoint.Advise(tempSinkHelper, out tempInt);
				tempSinkHelper.m_dwCookie = tempInt;
				tempSinkHelper.m_ChangeDelegate = value;
				m_aEventSinkHelpers.Add(tempSinkHelper);
			}
		}
		/// <summary>
		/// Matches only on the Change field; helpers for other events in the shared list are passed
		/// over.
		/// </summary>
		public void  remove_Change(__prTextBox_ChangeEventHandler value)
		{
			lock (this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int upperBound = m_aEventSinkHelpers.Count;
					for (int index = 0; index < upperBound; index++)
					{
						__prTextBox_SinkHelper currentSinkHelper = (__prTextBox_SinkHelper) m_aEventSinkHelpers[index];
						if ((currentSinkHelper.m_ChangeDelegate != null) && (currentSinkHelper.m_ChangeDelegate.Equals(value) == true))
						{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(currentSinkHelper.m_dwCookie);
							if (upperBound == 1)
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
		}
		
		/// <summary>
		/// A Click subscription counts toward the same shared list, so it keeps the connection
		/// point alive after every KeyPress and Change handler is removed.
		/// </summary>
		public void  add_Click(__prTextBox_ClickEventHandler value)
		{
			lock (this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prTextBox_SinkHelper tempSinkHelper = new __prTextBox_SinkHelper();
				int tempInt = 0;
				m_ConnectionPoint.Advise(tempSinkHelper, out tempInt);
				tempSinkHelper.m_dwCookie = tempInt;
				tempSinkHelper.m_ClickDelegate = value;
				m_aEventSinkHelpers.Add(tempSinkHelper);
			}
		}
		/// <summary>
		/// When this removes the only remaining helper, whatever events were served before, the
		/// connection point is released here too.
		/// </summary>
		public void  remove_Click(__prTextBox_ClickEventHandler value)
		{
			lock (this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int upperBound = m_aEventSinkHelpers.Count;
					for (int index = 0; index < upperBound; index++)
					{
						__prTextBox_SinkHelper currentSinkHelper = (__prTextBox_SinkHelper) m_aEventSinkHelpers[index];
						if ((currentSinkHelper.m_ClickDelegate != null) && (currentSinkHelper.m_ClickDelegate.Equals(value) == true))
						{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(currentSinkHelper.m_dwCookie);
							if (upperBound == 1)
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
		}
		
		/// <summary>
		/// Advises its own sink; a DblClick handler and a Click handler never share a helper.
		/// </summary>
		public void  add_DblClick(__prTextBox_DblClickEventHandler value)
		{
			lock (this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prTextBox_SinkHelper tempSinkHelper = new __prTextBox_SinkHelper();
				int tempInt = 0;
				m_ConnectionPoint.Advise(tempSinkHelper, out tempInt);
				tempSinkHelper.m_dwCookie = tempInt;
				tempSinkHelper.m_DblClickDelegate = value;
				m_aEventSinkHelpers.Add(tempSinkHelper);
			}
		}
		/// <summary>
		/// A DblClick handler that was added twice needs two calls to remove both subscriptions.
		/// </summary>
		public void  remove_DblClick(__prTextBox_DblClickEventHandler value)
		{
			lock (this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int upperBound = m_aEventSinkHelpers.Count;
					for (int index = 0; index < upperBound; index++)
					{
						__prTextBox_SinkHelper currentSinkHelper = (__prTextBox_SinkHelper) m_aEventSinkHelpers[index];
						if ((currentSinkHelper.m_DblClickDelegate != null) && (currentSinkHelper.m_DblClickDelegate.Equals(value) == true))
						{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(currentSinkHelper.m_dwCookie);
							if (upperBound == 1)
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
		}
		/// <summary>
		/// Stores the delegate in the helper's KeyDown field after Advise returns the cookie.
		/// </summary>
		public void  add_KeyDown(__prTextBox_KeyDownEventHandler value)
		{
			lock (this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prTextBox_SinkHelper tempSinkHelper = new __prTextBox_SinkHelper();
				int tempInt = 0;
				m_ConnectionPoint.Advise(tempSinkHelper, out tempInt);
				tempSinkHelper.m_dwCookie = tempInt;
				tempSinkHelper.m_KeyDownDelegate = value;
				m_aEventSinkHelpers.Add(tempSinkHelper);
			}
		}
		/// <summary>
		/// Matches only helpers whose KeyDown field is set and equal to value.
		/// </summary>
		public void  remove_KeyDown(__prTextBox_KeyDownEventHandler value)
		{
			lock (this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int upperBound = m_aEventSinkHelpers.Count;
					for (int index = 0; index < upperBound; index++)
					{
						__prTextBox_SinkHelper currentSinkHelper = (__prTextBox_SinkHelper) m_aEventSinkHelpers[index];
						if ((currentSinkHelper.m_KeyDownDelegate != null) && (currentSinkHelper.m_KeyDownDelegate.Equals(value) == true))
						{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(currentSinkHelper.m_dwCookie);
							if (upperBound == 1)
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
		}
		/// <summary>
		/// Last of the six events this provider exposes; all six append to the one list.
		/// </summary>
		public void  add_KeyUp(__prTextBox_KeyUpEventHandler value)
		{
			lock (this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prTextBox_SinkHelper tempSinkHelper = new __prTextBox_SinkHelper();
				int tempInt = 0;
				m_ConnectionPoint.Advise(tempSinkHelper, out tempInt);
				tempSinkHelper.m_dwCookie = tempInt;
				tempSinkHelper.m_KeyUpDelegate = value;
				m_aEventSinkHelpers.Add(tempSinkHelper);
			}
		}
		/// <summary>
		/// Same release rule: the connection point is freed only when the list held exactly one
		/// helper before removal.
		/// </summary>
		public void  remove_KeyUp(__prTextBox_KeyUpEventHandler value)
		{
			lock (this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int upperBound = m_aEventSinkHelpers.Count;
					for (int index = 0; index < upperBound; index++)
					{
						__prTextBox_SinkHelper currentSinkHelper = (__prTextBox_SinkHelper) m_aEventSinkHelpers[index];
						if ((currentSinkHelper.m_KeyUpDelegate != null) && (currentSinkHelper.m_KeyUpDelegate.Equals(value) == true))
						{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(currentSinkHelper.m_dwCookie);
							if (upperBound == 1)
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
		}
		/// <summary>
		/// Only casts; no connection point is looked up until the first add. A container that is
		/// not an IConnectionPointContainer fails here with InvalidCastException.
		/// </summary>
		public __prTextBox_EventProvider(Object container)
		{
			m_ConnectionPointContainer = (IConnectionPointContainer) container;
		}
		
		/// <summary>
		/// Invokes the non-public instance Finalize method found by reflection on this type, then
		/// calls SuppressFinalize so the garbage collector does not finalize the object again.
		/// </summary>
		public void  Dispose()
		{
			GetType().GetMethod("Finalize", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(this, null);
			System.GC.SuppressFinalize(this);
		}
	}
	internal sealed partial class __prCPFCNPJ_EventProvider:__prCPFCNPJ_Event,IDisposable
	{
		/// <summary>
		/// The control object given to the constructor, read only by Init.
		/// </summary>
		private IConnectionPointContainer m_ConnectionPointContainer;
		/// <summary>
		/// Holds the helpers for all four events of this control in subscription order.
		/// </summary>
		private ArrayList m_aEventSinkHelpers;
		/// <summary>
		/// Null until the first add and again after the last helper is removed.
		/// </summary>
		private IConnectionPoint m_ConnectionPoint;
		/// <summary>
		/// Same sequence as the first provider's Init, with this control's interface identifier.
		/// </summary>
		private void  Init()
		{
			IConnectionPoint tempConnectionPoint = null;
			System.Guid tempGuid = new System.Guid(new byte[]{238, 19, 210, 79, 114, 52, 215, 17, 173, 252, 0, 64, 167, 4, 130, 172});
			m_ConnectionPointContainer.FindConnectionPoint(ref tempGuid, out tempConnectionPoint);
			m_ConnectionPoint = tempConnectionPoint;
			m_aEventSinkHelpers = new ArrayList();
		}
		/// <summary>
		/// Creates and advises one helper per call, setting only its Change field.
		/// </summary>
		public void  add_Change(__prCPFCNPJ_ChangeEventHandler value)
		{
			lock (this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prCPFCNPJ_SinkHelper tempSinkHelper = new __prCPFCNPJ_SinkHelper();
				int tempInt = 0;
				m_ConnectionPoint.Advise(tempSinkHelper, out tempInt);
				tempSinkHelper.m_dwCookie = tempInt;
				tempSinkHelper.m_ChangeDelegate = value;
				m_aEventSinkHelpers.Add(tempSinkHelper);
			}
		}
		/// <summary>
		/// Removes the first helper whose Change delegate equals value; the release happens only if
		/// it was the sole helper.
		/// </summary>
		public void  remove_Change(__prCPFCNPJ_ChangeEventHandler value)
		{
			lock (this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int upperBound = m_aEventSinkHelpers.Count;
					for (int index = 0; index < upperBound; index++)
					{
						__prCPFCNPJ_SinkHelper currentSinkHelper = (__prCPFCNPJ_SinkHelper) m_aEventSinkHelpers[index];
						if ((currentSinkHelper.m_ChangeDelegate != null) && (currentSinkHelper.m_ChangeDelegate.Equals(value) == true))
						{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(currentSinkHelper.m_dwCookie);
							if (upperBound == 1)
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
		}
		/// <summary>
		/// KeyDown subscriptions share the list and connection point with the other three events.
		/// </summary>
		public void  add_KeyDown(__prCPFCNPJ_KeyDownEventHandler value)
		{
			lock (this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prCPFCNPJ_SinkHelper tempSinkHelper = new __prCPFCNPJ_SinkHelper();
				int tempInt = 0;
				m_ConnectionPoint.Advise(tempSinkHelper, out tempInt);
				tempSinkHelper.m_dwCookie = tempInt;
				tempSinkHelper.m_KeyDownDelegate = value;
				m_aEventSinkHelpers.Add(tempSinkHelper);
			}
		}
		/// <summary>
		/// The null check skips helpers added for Change, KeyPress or Click.
		/// </summary>
		public void  remove_KeyDown(__prCPFCNPJ_KeyDownEventHandler value)
		{
			lock (this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int upperBound = m_aEventSinkHelpers.Count;
					for (int index = 0; index < upperBound; index++)
					{
						__prCPFCNPJ_SinkHelper currentSinkHelper = (__prCPFCNPJ_SinkHelper) m_aEventSinkHelpers[index];
						if ((currentSinkHelper.m_KeyDownDelegate != null) && (currentSinkHelper.m_KeyDownDelegate.Equals(value) == true))
						{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(currentSinkHelper.m_dwCookie);
							if (upperBound == 1)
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
		}
		/// <summary>
		/// Every call adds one more list entry, even for a handler already subscribed.
		/// </summary>
		public void  add_KeyPress(__prCPFCNPJ_KeyPressEventHandler value)
		{
			lock (this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prCPFCNPJ_SinkHelper tempSinkHelper = new __prCPFCNPJ_SinkHelper();
				int tempInt = 0;
				m_ConnectionPoint.Advise(tempSinkHelper, out tempInt);
				tempSinkHelper.m_dwCookie = tempInt;
				tempSinkHelper.m_KeyPressDelegate = value;
				m_aEventSinkHelpers.Add(tempSinkHelper);
			}
		}
		/// <summary>
		/// Stops at the first match, so one call undoes one add.
		/// </summary>
		public void  remove_KeyPress(__prCPFCNPJ_KeyPressEventHandler value)
		{
			lock (this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int upperBound = m_aEventSinkHelpers.Count;
					for (int index = 0; index < upperBound; index++)
					{
						__prCPFCNPJ_SinkHelper currentSinkHelper = (__prCPFCNPJ_SinkHelper) m_aEventSinkHelpers[index];
						if ((currentSinkHelper.m_KeyPressDelegate != null) && (currentSinkHelper.m_KeyPressDelegate.Equals(value) == true))
						{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(currentSinkHelper.m_dwCookie);
							if (upperBound == 1)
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
		}
		/// <summary>
		/// Stores the delegate in the Click field of a fresh helper.
		/// </summary>
		public void  add_Click(__prCPFCNPJ_ClickEventHandler value)
		{
			lock (this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prCPFCNPJ_SinkHelper tempSinkHelper = new __prCPFCNPJ_SinkHelper();
				int tempInt = 0;
				m_ConnectionPoint.Advise(tempSinkHelper, out tempInt);
				tempSinkHelper.m_dwCookie = tempInt;
				tempSinkHelper.m_ClickDelegate = value;
				m_aEventSinkHelpers.Add(tempSinkHelper);
			}
		}
		/// <summary>
		/// If no helper matches, nothing is unadvised and the list is unchanged.
		/// </summary>
		public void  remove_Click(__prCPFCNPJ_ClickEventHandler value)
		{
			lock (this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int upperBound = m_aEventSinkHelpers.Count;
					for (int index = 0; index < upperBound; index++)
					{
						__prCPFCNPJ_SinkHelper currentSinkHelper = (__prCPFCNPJ_SinkHelper) m_aEventSinkHelpers[index];
						if ((currentSinkHelper.m_ClickDelegate != null) && (currentSinkHelper.m_ClickDelegate.Equals(value) == true))
						{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(currentSinkHelper.m_dwCookie);
							if (upperBound == 1)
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
		}
		/// <summary>
		/// Defers all COM calls to the first add; only the cast can fail here.
		/// </summary>
		public __prCPFCNPJ_EventProvider(Object container)
		{
			m_ConnectionPointContainer = (IConnectionPointContainer) container;
		}
		
		/// <summary>
		/// Same reflective Finalize call followed by SuppressFinalize as in the first provider.
		/// </summary>
		public void  Dispose()
		{
			GetType().GetMethod("Finalize", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(this, null);
			System.GC.SuppressFinalize(this);
		}
	}
	internal sealed partial class __prSoftButton_EventProvider:__prSoftButton_Event,IDisposable
	{
		/// <summary>
		/// Control object used by Init to reach its connection point.
		/// </summary>
		private IConnectionPointContainer m_ConnectionPointContainer;
		/// <summary>
		/// Here every entry serves Click, the only event this provider exposes.
		/// </summary>
		private ArrayList m_aEventSinkHelpers;
		/// <summary>
		/// Released once the last Click handler is removed.
		/// </summary>
		private IConnectionPoint m_ConnectionPoint;
		/// <summary>
		/// Looks up this control's connection point by its own interface identifier and starts a
		/// new list.
		/// </summary>
		private void  Init()
		{
			IConnectionPoint tempConnectionPoint = null;
			System.Guid tempGuid = new System.Guid(new byte[]{233, 19, 210, 79, 114, 52, 215, 17, 173, 252, 0, 64, 167, 4, 130, 172});
			m_ConnectionPointContainer.FindConnectionPoint(ref tempGuid, out tempConnectionPoint);
			m_ConnectionPoint = tempConnectionPoint;
			m_aEventSinkHelpers = new ArrayList();
		}
		/// <summary>
		/// The first call runs Init; later calls reuse the stored connection point.
		/// </summary>
		public void  add_Click(EvraRia.__prSoftButton_ClickEventHandler value)
		{
			lock (this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prSoftButton_SinkHelper tempSinkHelper = new __prSoftButton_SinkHelper();
				int tempInt = 0;
				m_ConnectionPoint.Advise(tempSinkHelper, out tempInt);
				tempSinkHelper.m_dwCookie = tempInt;
				tempSinkHelper.m_ClickDelegate = value;
				m_aEventSinkHelpers.Add(tempSinkHelper);
			}
		}
		/// <summary>
		/// With a single event, removing the last added Click handler always releases the
		/// connection point.
		/// </summary>
		public void  remove_Click(EvraRia.__prSoftButton_ClickEventHandler value)
		{
			lock (this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int upperBound = m_aEventSinkHelpers.Count;
					for (int index = 0; index < upperBound; index++)
					{
						__prSoftButton_SinkHelper currentSinkHelper = (__prSoftButton_SinkHelper) m_aEventSinkHelpers[index];
						if ((currentSinkHelper.m_ClickDelegate != null) && (currentSinkHelper.m_ClickDelegate.Equals(value) == true))
						{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(currentSinkHelper.m_dwCookie);
							if (upperBound == 1)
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
		}
		/// <summary>
		/// Stores the container; a wrong type throws InvalidCastException at this cast.
		/// </summary>
		public __prSoftButton_EventProvider(System.Object container)
		{
			m_ConnectionPointContainer = (IConnectionPointContainer) container;
		}
		
		/// <summary>
		/// Runs the non-public Finalize found by reflection, then suppresses later finalization.
		/// </summary>
		public void  Dispose()
		{
			GetType().GetMethod("Finalize", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(this, null);
			System.GC.SuppressFinalize(this);
		}
	}
	internal sealed partial class __prVeiEspecie_EventProvider:__prVeiEspecie_Event,IDisposable
	{
		/// <summary>
		/// Read only by Init.
		/// </summary>
		private IConnectionPointContainer m_ConnectionPointContainer;
		/// <summary>
		/// Every entry here carries a Change delegate, the only event of this provider.
		/// </summary>
		private ArrayList m_aEventSinkHelpers;
		/// <summary>
		/// Null whenever no Change handler is subscribed.
		/// </summary>
		private IConnectionPoint m_ConnectionPoint;
		/// <summary>
		/// Resolves the connection point for this control's interface identifier and resets the
		/// list.
		/// </summary>
		private void  Init()
		{
			IConnectionPoint tempConnectionPoint = null;
			System.Guid tempGuid = new System.Guid(new byte[]{17, 20, 210, 79, 114, 52, 215, 17, 173, 252, 0, 64, 167, 4, 130, 172});
			m_ConnectionPointContainer.FindConnectionPoint(ref tempGuid, out tempConnectionPoint);
			m_ConnectionPoint = tempConnectionPoint;
			m_aEventSinkHelpers = new ArrayList();
		}
		/// <summary>
		/// Each handler added gets its own sink and cookie.
		/// </summary>
		public void  add_Change(EvraRia.__prVeiEspecie_ChangeEventHandler value)
		{
			lock (this)
			{
				if (m_ConnectionPoint == null)
					Init();
				__prVeiEspecie_SinkHelper tempSinkHelper = new __prVeiEspecie_SinkHelper();
				int tempInt = 0;
				m_ConnectionPoint.Advise(tempSinkHelper, out tempInt);
				tempSinkHelper.m_dwCookie = tempInt;
				tempSinkHelper.m_ChangeDelegate = value;
				m_aEventSinkHelpers.Add(tempSinkHelper);
			}
		}
		/// <summary>
		/// Example: with one handler added, upperBound is 1, so this unadvises it, releases the
		/// connection point and nulls both fields.
		/// </summary>
		public void  remove_Change(EvraRia.__prVeiEspecie_ChangeEventHandler value)
		{
			lock (this)
			{
				if (m_aEventSinkHelpers != null)
				{
					int upperBound = m_aEventSinkHelpers.Count;
					for (int index = 0; index < upperBound; index++)
					{
						__prVeiEspecie_SinkHelper currentSinkHelper = (__prVeiEspecie_SinkHelper) m_aEventSinkHelpers[index];
						if ((currentSinkHelper.m_ChangeDelegate != null) && (currentSinkHelper.m_ChangeDelegate.Equals(value) == true))
						{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(currentSinkHelper.m_dwCookie);
							if (upperBound == 1)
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
		}
		/// <summary>
		/// No COM lookup happens until add_Change is first called.
		/// </summary>
		public __prVeiEspecie_EventProvider(object container)
		{
			m_ConnectionPointContainer = (IConnectionPointContainer) container;
		}
		
		/// <summary>
		/// Same reflective Finalize call and SuppressFinalize as the other providers.
		/// </summary>
		public void  Dispose()
		{
			GetType().GetMethod("Finalize", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(this, null);
			System.GC.SuppressFinalize(this);
		}
	}
}
