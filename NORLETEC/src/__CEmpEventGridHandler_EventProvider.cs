/*
 * Connects .NET handlers for the NewStatusMessage event to the connection point of a COM object.
 * An add looks up the connection point on first use, advises a new sink helper holding the handler
 * and keeps that sink along with its cookie. A remove unadvises the first sink with an equal
 * handler and releases the connection point once no sinks remain. Both lock on the provider
 * instance.
 */
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Threading;

namespace NORLETEC
{
	internal sealed partial class __CEmpEventGridHandler_EventProvider : __CEmpEventGridHandler_Event, IDisposable
	{
		#region IDisposable Members

		/// <summary>
		/// Calls Finalize directly, then keeps the GC from finalizing this object again.
		/// </summary>
		public void Dispose()
		{
			Finalize();
			GC.SuppressFinalize(this);
		}
		#endregion

		#region __CEmpEventGridHandler_Event Members

		public void add_NewStatusMessage(__CEmpEventGridHandler_NewStatusMessageEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				// Null before the first add and after the last remove, so Init runs again in
				// either case.
				if (m_ConnectionPoint == null)
				{
					this.Init();
				}
				__CEmpEventGridHandler_SinkHelper cEmpEventGridHandler_SinkHelper = new __CEmpEventGridHandler_SinkHelper();
				int dwCookie = 0;
				// Advise must succeed before the sink is kept; the cookie it returns is what the
				// remove method later passes to Unadvise.
				m_ConnectionPoint.Advise(RuntimeHelpers.GetObjectValue(cEmpEventGridHandler_SinkHelper), out dwCookie);
				cEmpEventGridHandler_SinkHelper.m_dwCookie = dwCookie;
				cEmpEventGridHandler_SinkHelper.m_NewStatusMessageDelegate = handler;
				m_aEventSinkHelpers.Add(RuntimeHelpers.GetObjectValue(cEmpEventGridHandler_SinkHelper));
			}
			finally
			{
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Only the first matching sink is removed, so a handler added twice needs two removes; a
		/// null or unknown handler changes nothing.
		/// </summary>
		public void remove_NewStatusMessage(__CEmpEventGridHandler_NewStatusMessageEventHandler handler)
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
						__CEmpEventGridHandler_SinkHelper cEmpEventGridHandler_SinkHelper = (__CEmpEventGridHandler_SinkHelper)m_aEventSinkHelpers[index];
						if (cEmpEventGridHandler_SinkHelper.m_NewStatusMessageDelegate != null && cEmpEventGridHandler_SinkHelper.m_NewStatusMessageDelegate.Equals(handler))
						{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(cEmpEventGridHandler_SinkHelper.m_dwCookie);
							// count is the size before removal: with 2 sinks the connection stays
							// open, and with 1 the connection is released below.
							if (count > 1)
							{
								break;
							}
							// Releasing the connection point and nulling both fields makes the
							// next add call Init again.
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

		public __CEmpEventGridHandler_EventProvider(object container)
		{
			m_ConnectionPointContainer = (IConnectionPointContainer)container;
		}

		private void Init()
		{
			IConnectionPoint connectionPoint;
			// Raw bytes of the id of the source interface whose connection point is requested.
			Guid riid = new Guid(new byte[]
			{
				231,
				83,
				112,
				72,
				170,
				104,
				106,
				64,
				181,
				126,
				185,
				104,
				191,
				187,
				217,
				105
			});
			m_ConnectionPointContainer.FindConnectionPoint(ref riid, out connectionPoint);
			m_ConnectionPoint = (IConnectionPoint)connectionPoint;
			m_aEventSinkHelpers = new ArrayList();
		}


		#region Fields

		private IConnectionPointContainer m_ConnectionPointContainer;

		private ArrayList m_aEventSinkHelpers;

		private IConnectionPoint m_ConnectionPoint;
		#endregion
	}
}
