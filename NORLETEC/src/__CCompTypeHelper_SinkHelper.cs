/*
 * Receives the calls of the COM event source and passes each one to the handler stored for it,
 * doing nothing when that handler is not set.
 */
using System.Runtime.InteropServices;

namespace NORLETEC
{
	/// <summary>
	/// ClassInterfaceType.None makes COM see only the implemented interface, and FHidden hides the
	/// type in type libraries.
	/// </summary>
	[TypeLibType(TypeLibTypeFlags.FHidden), ClassInterface(ClassInterfaceType.None)]
	public sealed class __CCompTypeHelper_SinkHelper : __CCompTypeHelper
	{
		#region Events

		public __CCompTypeHelper_CategoryChangedEventHandler m_CategoryChangedDelegate;
		public __CCompTypeHelper_CompTypeChangedEventHandler m_CompTypeChangedDelegate;
		public __CCompTypeHelper_StatusEventHandler m_StatusDelegate;
		#endregion

		#region __CCompTypeHelper Members

		/// <summary>
		/// statusText is passed by ref, so any change the handler makes to it is written back to
		/// the caller.
		/// </summary>
		public void Status(ref string statusText)
		{
			if (m_StatusDelegate != null)
			{
				m_StatusDelegate(ref statusText);
			}
		}

		public void CompTypeChanged()
		{
			if (m_CompTypeChangedDelegate != null)
			{
				m_CompTypeChangedDelegate();
			}
		}

		/// <summary>
		/// category is also passed by ref, so the handler can change the caller's value.
		/// </summary>
		public void CategoryChanged(ref int category)
		{
			if (m_CategoryChangedDelegate != null)
			{
				m_CategoryChangedDelegate(ref category);
			}
		}

		#endregion

		internal __CCompTypeHelper_SinkHelper()
		{
			m_dwCookie = 0;
			m_StatusDelegate = null;
			m_CompTypeChangedDelegate = null;
			m_CategoryChangedDelegate = null;
		}

		#region fields

		/// <summary>
		/// Set by the provider from Advise and handed back to Unadvise when the sink is removed; it
		/// stays 0 until Advise sets it.
		/// </summary>
		public int m_dwCookie;
		#endregion
	}
}
