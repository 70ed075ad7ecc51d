/*
 * Sink advised to the COM source; each NewStatusMessage call is passed to the stored handler, or
 * ignored if no handler is set.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[TypeLibType(TypeLibTypeFlags.FHidden), ClassInterface(ClassInterfaceType.None)]
	public sealed class __CPYEmpConGridHandler_SinkHelper : __CPYEmpConGridHandler
	{
		#region Events

		public __CPYEmpConGridHandler_NewStatusMessageEventHandler m_NewStatusMessageDelegate;
		#endregion

		#region __CPYEmpConGridHandler Members

		public void NewStatusMessage(string message)
		{
			if (m_NewStatusMessageDelegate != null)
			{
				m_NewStatusMessageDelegate(message);
			}
		}

		#endregion

		internal __CPYEmpConGridHandler_SinkHelper()
		{
			m_dwCookie = 0;
			m_NewStatusMessageDelegate = null;
		}

		#region fields

		/// <summary>
		/// Cookie from Advise, kept so that the provider can Unadvise this sink later.
		/// </summary>
		public int m_dwCookie;
		#endregion
	}
}
