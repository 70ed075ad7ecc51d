/*
 * Connects .NET handlers for the RefreshGrid event to the connection point of a COM object. The
 * first add calls Init to find the connection point. Each add advises a new sink helper holding
 * the handler and stores that sink along with its cookie. A remove unadvises the first sink whose
 * handler is equal, and it releases the connection point when that sink was the only one. Adds and
 * removes lock on the provider instance.
 */
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Threading;

namespace NORLETEC
{
	internal sealed partial class __CPYEmpAttPlanForm_EventProvider : __CPYEmpAttPlanForm_Event, IDisposable
	{
		#region IDisposable Members

		/// <summary>
		/// Calls Finalize directly, then suppresses the finalizer for this object.
		/// </summary>
		public void Dispose()
		{
			Finalize();
			GC.SuppressFinalize(this);
		}
		#endregion

		#region __CPYEmpAttPlanForm_Event Members

		public void add_RefreshGrid(__CPYEmpAttPlanForm_RefreshGridEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					this.Init();
				}
				__CPYEmpAttPlanForm_SinkHelper cPYEmpAttPlanForm_SinkHelper = new __CPYEmpAttPlanForm_SinkHelper();
				int dwCookie = 0;
				// If Advise throws, the sink is neither stored nor tracked, and the lock is still
				// released in finally.
				m_ConnectionPoint.Advise(RuntimeHelpers.GetObjectValue(cPYEmpAttPlanForm_SinkHelper), out dwCookie);
				// This cookie is needed later to Unadvise exactly this sink.
				cPYEmpAttPlanForm_SinkHelper.m_dwCookie = dwCookie;
				cPYEmpAttPlanForm_SinkHelper.m_RefreshGridDelegate = handler;
				m_aEventSinkHelpers.Add(RuntimeHelpers.GetObjectValue(cPYEmpAttPlanForm_SinkHelper));
			}
			finally
			{
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// Removes at most one sink, the first with an equal handler; a null handler, or one never
		/// added, leaves the list and connection unchanged.
		/// </summary>
		public void remove_RefreshGrid(__CPYEmpAttPlanForm_RefreshGridEventHandler handler)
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
						__CPYEmpAttPlanForm_SinkHelper cPYEmpAttPlanForm_SinkHelper = (__CPYEmpAttPlanForm_SinkHelper)m_aEventSinkHelpers[index];
						if (cPYEmpAttPlanForm_SinkHelper.m_RefreshGridDelegate != null && cPYEmpAttPlanForm_SinkHelper.m_RefreshGridDelegate.Equals(handler))
						{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(cPYEmpAttPlanForm_SinkHelper.m_dwCookie);
							// count was read before RemoveAt, so a value above 1 means other sinks
							// still depend on the connection point.
							if (count > 1)
							{
								break;
							}
							// The last sink was removed: release the connection point and clear
							// both fields so that a later add runs Init.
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

		public __CPYEmpAttPlanForm_EventProvider(object container)
		{
			m_ConnectionPointContainer = (IConnectionPointContainer)container;
		}

		private void Init()
		{
			IConnectionPoint connectionPoint;
			// Raw bytes of the id of the source interface asked for below.
			Guid riid = new Guid(new byte[]
			{
				15,
				227,
				43,
				246,
				33,
				193,
				135,
				66,
				147,
				150,
				136,
				196,
				175,
				192,
				250,
				212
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
