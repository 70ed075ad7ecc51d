using System.Runtime.InteropServices;

namespace NORLETEC
{
	/// <summary>
	/// Sink advised to the COM source; each RefreshGrid call forwards value to the stored handler,
	/// or is ignored when no handler is set.
	/// </summary>
	[TypeLibType(TypeLibTypeFlags.FHidden), ClassInterface(ClassInterfaceType.None)]
	public sealed class __CPYEmpAttRecForm_SinkHelper : __CPYEmpAttRecForm
	{
		#region Events

		public __CPYEmpAttRecForm_RefreshGridEventHandler m_RefreshGridDelegate;
		#endregion

		#region __CPYEmpAttRecForm Members

		public void RefreshGrid(int value)
		{
			if (m_RefreshGridDelegate != null)
			{
				m_RefreshGridDelegate(value);
			}
		}

		#endregion

		internal __CPYEmpAttRecForm_SinkHelper()
		{
			m_dwCookie = 0;
			m_RefreshGridDelegate = null;
		}

		#region fields

		/// <summary>
		/// Cookie from Advise, stored so that the provider can Unadvise this sink.
		/// </summary>
		public int m_dwCookie;
		#endregion
	}
}
