/*
 * Sink advised to the COM source; each NewStatusMessage call goes to the stored handler, or is
 * ignored if no handler is set.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[TypeLibType(TypeLibTypeFlags.FHidden), ClassInterface(ClassInterfaceType.None)]
	public sealed class __CEmpEventGridHandler_SinkHelper : __CEmpEventGridHandler
	{
		#region Events

		public __CEmpEventGridHandler_NewStatusMessageEventHandler m_NewStatusMessageDelegate;
		#endregion

		#region __CEmpEventGridHandler Members

		public void NewStatusMessage(string message)
		{
			if (m_NewStatusMessageDelegate != null)
			{
				m_NewStatusMessageDelegate(message);
			}
		}

		#endregion

		internal __CEmpEventGridHandler_SinkHelper()
		{
			m_dwCookie = 0;
			m_NewStatusMessageDelegate = null;
		}

		#region fields

		/// <summary>
		/// Cookie from Advise, kept so that the provider can Unadvise this sink.
		/// </summary>
		public int m_dwCookie;
		#endregion
	}
}
