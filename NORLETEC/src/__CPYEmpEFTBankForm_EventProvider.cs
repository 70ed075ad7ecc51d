/*
 * Connects .NET handlers for the RefreshGrid event to the connection point of a COM object. The
 * first add calls Init to look up that connection point. Each add advises a new sink helper
 * holding the handler and records the sink with its cookie. A remove unadvises the first sink
 * whose handler is equal and releases the connection point when that sink was the last one. Both
 * operations lock on the provider instance.
 */
using System;
using System.Collections;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using System.Runtime.InteropServices.ComTypes;
using System.Threading;

namespace NORLETEC
{
	internal sealed partial class __CPYEmpEFTBankForm_EventProvider : __CPYEmpEFTBankForm_Event, IDisposable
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

		#region __CPYEmpEFTBankForm_Event Members

		public void add_RefreshGrid(__CPYEmpEFTBankForm_RefreshGridEventHandler handler)
		{
			Monitor.Enter(this);
			try
			{
				if (m_ConnectionPoint == null)
				{
					this.Init();
				}
				__CPYEmpEFTBankForm_SinkHelper cPYEmpEFTBankForm_SinkHelper = new __CPYEmpEFTBankForm_SinkHelper();
				int dwCookie = 0;
				// Advise must succeed before the sink is kept; the cookie it returns is what
				// remove later passes to Unadvise.
				m_ConnectionPoint.Advise(RuntimeHelpers.GetObjectValue(cPYEmpEFTBankForm_SinkHelper), out dwCookie);
				cPYEmpEFTBankForm_SinkHelper.m_dwCookie = dwCookie;
				cPYEmpEFTBankForm_SinkHelper.m_RefreshGridDelegate = handler;
				m_aEventSinkHelpers.Add(RuntimeHelpers.GetObjectValue(cPYEmpEFTBankForm_SinkHelper));
			}
			finally
			{
				Monitor.Exit(this);
			}
		}

		/// <summary>
		/// At most one sink is removed, the first with an equal handler; a null handler, or one
		/// never added, leaves everything unchanged.
		/// </summary>
		public void remove_RefreshGrid(__CPYEmpEFTBankForm_RefreshGridEventHandler handler)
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
						__CPYEmpEFTBankForm_SinkHelper cPYEmpEFTBankForm_SinkHelper = (__CPYEmpEFTBankForm_SinkHelper)m_aEventSinkHelpers[index];
						if (cPYEmpEFTBankForm_SinkHelper.m_RefreshGridDelegate != null && cPYEmpEFTBankForm_SinkHelper.m_RefreshGridDelegate.Equals(handler))
						{
							m_aEventSinkHelpers.RemoveAt(index);
							m_ConnectionPoint.Unadvise(cPYEmpEFTBankForm_SinkHelper.m_dwCookie);
							// count is the size before removal, so a value above 1 means other
							// sinks still use the connection point.
							if (count > 1)
							{
								break;
							}
							// The only sink was removed: release the connection point and clear
							// both fields so that the next add runs Init.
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

		public __CPYEmpEFTBankForm_EventProvider(object container)
		{
			m_ConnectionPointContainer = (IConnectionPointContainer)container;
		}

		private void Init()
		{
			IConnectionPoint connectionPoint;
			// Raw bytes of the id of the source interface requested below.
			Guid riid = new Guid(new byte[]
			{
				103,
				40,
				70,
				230,
				157,
				156,
				255,
				69,
				180,
				0,
				11,
				52,
				172,
				136,
				232,
				146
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
