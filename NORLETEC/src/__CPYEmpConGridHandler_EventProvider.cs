/*
 * Connects .NET handlers for the NewStatusMessage event to the connection point of a COM object.
 * Init finds the connection point on the first add. Each add then advises a new sink helper
 * holding the handler and keeps the sink along with its cookie. A remove unadvises the first sink
 * with an equal handler, and it releases the connection point once the list would be empty. Adds
 * and removes lock on the provider instance.
 */
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Threading;

namespace NORLETEC
{
	internal sealed partial class __CPYEmpConGridHandler_EventProvider : __CPYEmpConGridHandler_Event, IDisposable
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

		#region __CPYEmpConGridHandler_Event Members

		public void add_NewStatusMessage(__CPYEmpConGridHandler_NewStatusMessageEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				// Null before the first add and after the last remove; Init then finds the
				// connection point and starts an empty list.
				if (m_ConnectionPoint == null)
				{
					this.Init();
				}
				__CPYEmpConGridHandler_SinkHelper cPYEmpConGridHandler_SinkHelper = new __CPYEmpConGridHandler_SinkHelper();
				int dwCookie = 0;
				// If Advise throws, the sink is not stored, and finally still releases the lock.
				m_ConnectionPoint.Advise(RuntimeHelpers.GetObjectValue(cPYEmpConGridHandler_SinkHelper), out dwCookie);
				cPYEmpConGridHandler_SinkHelper.m_dwCookie = dwCookie;
				cPYEmpConGridHandler_SinkHelper.m_NewStatusMessageDelegate = handler;
				m_aEventSinkHelpers.Add(RuntimeHelpers.GetObjectValue(cPYEmpConGridHandler_SinkHelper));
			}
			finally
			{
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Removes only the first matching sink, so a handler added twice needs two removes; a null
		/// or unknown handler does nothing.
		/// </summary>
		public void remove_NewStatusMessage(__CPYEmpConGridHandler_NewStatusMessageEventHandler handler)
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
						__CPYEmpConGridHandler_SinkHelper cPYEmpConGridHandler_SinkHelper = (__CPYEmpConGridHandler_SinkHelper)m_aEventSinkHelpers[index];
						if (cPYEmpConGridHandler_SinkHelper.m_NewStatusMessageDelegate != null && cPYEmpConGridHandler_SinkHelper.m_NewStatusMessageDelegate.Equals(handler))
						{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(cPYEmpConGridHandler_SinkHelper.m_dwCookie);
							// count was taken before RemoveAt: with 2 sinks the connection stays,
							// and with 1 it is released.
							if (count > 1)
							{
								break;
							}
							// The last sink is gone: release the connection point and null both
							// fields so that a later add calls Init.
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

		public __CPYEmpConGridHandler_EventProvider(object container)
		{
			m_ConnectionPointContainer = (IConnectionPointContainer)container;
		}

		private void Init()
		{
			IConnectionPoint connectionPoint;
			// Raw bytes of the id of the source interface whose connection point is requested.
			Guid riid = new Guid(new byte[]
			{
				213,
				238,
				119,
				52,
				105,
				201,
				102,
				76,
				135,
				72,
				93,
				189,
				213,
				159,
				64,
				9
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
