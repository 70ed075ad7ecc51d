/*
 * Connects .NET handlers for the RefreshGrid event to the connection point of a COM object. The
 * first add looks up the connection point through Init. Every add advises a fresh sink helper that
 * holds the handler and keeps that sink with its cookie. A remove unadvises the first sink holding
 * an equal handler and releases the connection point when no sinks are left. Both operations hold
 * a lock on the provider instance.
 */
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Threading;

namespace NORLETEC
{
	internal sealed partial class __CPYEmpAttRecForm_EventProvider : __CPYEmpAttRecForm_Event, IDisposable
	{
		#region IDisposable Members

		/// <summary>
		/// Calls Finalize directly, then tells the GC to skip finalizing this object.
		/// </summary>
		public void Dispose()
		{
			Finalize();
			GC.SuppressFinalize(this);
		}
		#endregion

		#region __CPYEmpAttRecForm_Event Members

		public void add_RefreshGrid(__CPYEmpAttRecForm_RefreshGridEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				// Null both before the first add and after the last remove, so either case gets a
				// fresh lookup.
				if (m_ConnectionPoint == null)
				{
					this.Init();
				}
				__CPYEmpAttRecForm_SinkHelper cPYEmpAttRecForm_SinkHelper = new __CPYEmpAttRecForm_SinkHelper();
				int dwCookie = 0;
				// The sink is stored only after Advise succeeds, together with the cookie that
				// remove needs for Unadvise.
				m_ConnectionPoint.Advise(RuntimeHelpers.GetObjectValue(cPYEmpAttRecForm_SinkHelper), out dwCookie);
				cPYEmpAttRecForm_SinkHelper.m_dwCookie = dwCookie;
				cPYEmpAttRecForm_SinkHelper.m_RefreshGridDelegate = handler;
				m_aEventSinkHelpers.Add(RuntimeHelpers.GetObjectValue(cPYEmpAttRecForm_SinkHelper));
			}
			finally
			{
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Only the first sink with an equal handler is removed; a null handler, or one never
		/// added, changes nothing.
		/// </summary>
		public void remove_RefreshGrid(__CPYEmpAttRecForm_RefreshGridEventHandler handler)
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
						__CPYEmpAttRecForm_SinkHelper cPYEmpAttRecForm_SinkHelper = (__CPYEmpAttRecForm_SinkHelper)m_aEventSinkHelpers[index];
						if (cPYEmpAttRecForm_SinkHelper.m_RefreshGridDelegate != null && cPYEmpAttRecForm_SinkHelper.m_RefreshGridDelegate.Equals(handler))
						{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(cPYEmpAttRecForm_SinkHelper.m_dwCookie);
							// count is the size before removal, so 1 means the sink just removed
							// was the only one and the connection must be released.
							if (count > 1)
							{
								break;
							}
							// Releasing the connection point and nulling both fields makes the
							// next add run Init again.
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

		public __CPYEmpAttRecForm_EventProvider(object container)
		{
			m_ConnectionPointContainer = (IConnectionPointContainer)container;
		}

		private void Init()
		{
			IConnectionPoint connectionPoint;
			// Raw bytes of the id of the source interface requested from the container.
			Guid riid = new Guid(new byte[]
			{
				173,
				226,
				115,
				237,
				58,
				80,
				188,
				73,
				184,
				159,
				26,
				117,
				152,
				21,
				208,
				152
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
