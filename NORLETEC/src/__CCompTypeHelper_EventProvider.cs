/*
 * Connects .NET handlers for three events to the connection point of a COM object. Each add
 * creates a sink helper that holds one handler, registers it with the connection point through
 * Advise and keeps it in a list together with the cookie Advise returns. Each remove finds the
 * first sink holding an equal handler, unregisters it with Unadvise and drops it from the list.
 * Init looks up the connection point on the first add, and the provider releases it when the last
 * sink goes, so the next add looks it up again. Every add and remove locks on the provider
 * instance, so only one thread at a time changes the list and the connection point.
 */
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Threading;

namespace NORLETEC
{
	internal sealed partial class __CCompTypeHelper_EventProvider : __CCompTypeHelper_Event, IDisposable
	{
		#region IDisposable Members

		/// <summary>
		/// Calls Finalize directly, then tells the GC not to run the finalizer again for this
		/// object.
		/// </summary>
		public void Dispose()
		{
			Finalize();
			GC.SuppressFinalize(this);
		}
		#endregion

		#region __CCompTypeHelper_Event Members

		/// <summary>
		/// Each add makes a new sink even for a handler already added, so adding the same handler
		/// twice registers two sinks, and each remove takes away only one of them.
		/// </summary>
		public void add_CategoryChanged(__CCompTypeHelper_CategoryChangedEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				// The connection point is null before the first add and after the last sink is
				// removed; in both cases Init finds it again and starts an empty list.
				if (m_ConnectionPoint == null)
				{
					this.Init();
				}
				__CCompTypeHelper_SinkHelper cCompTypeHelper_SinkHelper = new __CCompTypeHelper_SinkHelper();
				int dwCookie = 0;
				// Advise runs before the handler and the list entry are stored; if it throws,
				// nothing is kept and the finally block still releases the lock.
				m_ConnectionPoint.Advise(RuntimeHelpers.GetObjectValue(cCompTypeHelper_SinkHelper), out dwCookie);
				// The cookie identifies this registration, and the remove methods pass it to
				// Unadvise.
				cCompTypeHelper_SinkHelper.m_dwCookie = dwCookie;
				cCompTypeHelper_SinkHelper.m_CategoryChangedDelegate = handler;
				m_aEventSinkHelpers.Add(RuntimeHelpers.GetObjectValue(cCompTypeHelper_SinkHelper));
			}
			finally
			{
				Monitor.Exit(this);
			}
		}

		public void add_CompTypeChanged(__CCompTypeHelper_CompTypeChangedEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					this.Init();
				}
				__CCompTypeHelper_SinkHelper cCompTypeHelper_SinkHelper = new __CCompTypeHelper_SinkHelper();
				int dwCookie = 0;
				m_ConnectionPoint.Advise(RuntimeHelpers.GetObjectValue(cCompTypeHelper_SinkHelper), out dwCookie);
				cCompTypeHelper_SinkHelper.m_dwCookie = dwCookie;
				cCompTypeHelper_SinkHelper.m_CompTypeChangedDelegate = handler;
				m_aEventSinkHelpers.Add(RuntimeHelpers.GetObjectValue(cCompTypeHelper_SinkHelper));
			}
			finally
			{
				Monitor.Exit(this);
			}
		}

		public void add_Status(__CCompTypeHelper_StatusEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					this.Init();
				}
				__CCompTypeHelper_SinkHelper cCompTypeHelper_SinkHelper = new __CCompTypeHelper_SinkHelper();
				int dwCookie = 0;
				m_ConnectionPoint.Advise(RuntimeHelpers.GetObjectValue(cCompTypeHelper_SinkHelper), out dwCookie);
				cCompTypeHelper_SinkHelper.m_dwCookie = dwCookie;
				cCompTypeHelper_SinkHelper.m_StatusDelegate = handler;
				m_aEventSinkHelpers.Add(RuntimeHelpers.GetObjectValue(cCompTypeHelper_SinkHelper));
			}
			finally
			{
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Removes only the first sink whose CategoryChanged delegate equals handler; a null
		/// handler, or one never added, matches nothing and the call changes nothing.
		/// </summary>
		public void remove_CategoryChanged(__CCompTypeHelper_CategoryChangedEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				// The list is null when nothing has been added yet or when the last sink was
				// already removed.
				if (m_aEventSinkHelpers != null)
				{
					// count is read once, and the loop breaks right after any removal, so the
					// shortened list is never indexed past its end.
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					while (index < count)
					{
						__CCompTypeHelper_SinkHelper cCompTypeHelper_SinkHelper = (__CCompTypeHelper_SinkHelper)m_aEventSinkHelpers[index];
						if (cCompTypeHelper_SinkHelper.m_CategoryChangedDelegate != null && cCompTypeHelper_SinkHelper.m_CategoryChangedDelegate.Equals(handler))
						{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(cCompTypeHelper_SinkHelper.m_dwCookie);
							// count is the size before the removal, so count > 1 means sinks for
							// any of the three events still use the connection point. Example:
							// with one Status sink and one CategoryChanged sink, count is 2 and
							// removing either keeps the connection; removing the other then sees
							// count 1 and releases it.
							if (count > 1)
							{
								break;
							}
							// The last sink is gone: release the COM connection point and null
							// both fields so that a later add calls Init again.
							Marshal.ReleaseComObject(RuntimeHelpers.GetObjectValue(m_ConnectionPoint));
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
							break;
						}
						else
						{
							index++;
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
		/// Same steps as remove_CategoryChanged, matching on the CompTypeChanged delegate instead.
		/// </summary>
		public void remove_CompTypeChanged(__CCompTypeHelper_CompTypeChangedEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					while (index < count)
					{
						__CCompTypeHelper_SinkHelper cCompTypeHelper_SinkHelper = (__CCompTypeHelper_SinkHelper)m_aEventSinkHelpers[index];
						if (cCompTypeHelper_SinkHelper.m_CompTypeChangedDelegate != null && cCompTypeHelper_SinkHelper.m_CompTypeChangedDelegate.Equals(handler))
						{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(cCompTypeHelper_SinkHelper.m_dwCookie);
							if (count > 1)
							{
								break;
							}
							Marshal.ReleaseComObject(RuntimeHelpers.GetObjectValue(m_ConnectionPoint));
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
							break;
						}
						else
						{
							index++;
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
		/// Same steps again, matching on the Status delegate; each sink here holds one delegate, so
		/// a Status handler never matches a sink added for another event.
		/// </summary>
		public void remove_Status(__CCompTypeHelper_StatusEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (m_aEventSinkHelpers != null)
				{
					int count = m_aEventSinkHelpers.Count;
					int index = 0;
					while (index < count)
					{
						__CCompTypeHelper_SinkHelper cCompTypeHelper_SinkHelper = (__CCompTypeHelper_SinkHelper)m_aEventSinkHelpers[index];
						if (cCompTypeHelper_SinkHelper.m_StatusDelegate != null && cCompTypeHelper_SinkHelper.m_StatusDelegate.Equals(handler))
						{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(cCompTypeHelper_SinkHelper.m_dwCookie);
							if (count > 1)
							{
								break;
							}
							Marshal.ReleaseComObject(RuntimeHelpers.GetObjectValue(m_ConnectionPoint));
							m_ConnectionPoint = null;
							m_aEventSinkHelpers = null;
							break;
						}
						else
						{
							index++;
						}
					}
				}
			}
			finally
			{
				Monitor.Exit(this);
			}
		}
		#endregion

		/// <summary>
		/// The cast throws InvalidCastException if container does not implement
		/// IConnectionPointContainer; no connection is made until the first add.
		/// </summary>
		public __CCompTypeHelper_EventProvider(object container)
		{
			m_ConnectionPointContainer = (IConnectionPointContainer)container;
		}

		private void Init()
		{
			IConnectionPoint connectionPoint;
			// Interface id of the event source whose connection point is requested, built from its
			// 16 raw bytes.
			Guid riid = new Guid(new byte[]
			{
				148,
				159,
				126,
				240,
				192,
				122,
				28,
				76,
				169,
				168,
				81,
				156,
				113,
				140,
				163,
				15
			});
			// A single connection point found here serves all three events.
			m_ConnectionPointContainer.FindConnectionPoint(ref riid, out connectionPoint);
			m_ConnectionPoint = (IConnectionPoint)connectionPoint;
			// Each Init starts an empty list to go with the connection point it has just found.
			m_aEventSinkHelpers = new ArrayList();
		}


		#region Fields

		/// <summary>
		/// Set once by the constructor and used only by Init.
		/// </summary>
		private IConnectionPointContainer m_ConnectionPointContainer;

		/// <summary>
		/// Sinks currently advised, in the order they were added; null whenever no connection point
		/// is held.
		/// </summary>
		private ArrayList m_aEventSinkHelpers;

		/// <summary>
		/// Shared by all three events; null until the first add and again after the last remove.
		/// </summary>
		private IConnectionPoint m_ConnectionPoint;
		#endregion
	}
}
