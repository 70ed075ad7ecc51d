using System.Runtime.InteropServices;

namespace NORLETEC
{
	/// <summary>
	/// Sink advised to the COM source; each RefreshGrid call hands value to the stored handler, or
	/// does nothing when none is set.
	/// </summary>
	[ClassInterface(ClassInterfaceType.None), TypeLibType(TypeLibTypeFlags.FHidden)]
	public sealed class __CPYEmpEFTBankForm_SinkHelper : __CPYEmpEFTBankForm
	{
		#region Events

		public __CPYEmpEFTBankForm_RefreshGridEventHandler m_RefreshGridDelegate;
		#endregion

		#region __CPYEmpEFTBankForm Members

		public void RefreshGrid(int value)
		{
			if (m_RefreshGridDelegate != null)
			{
				m_RefreshGridDelegate(value);
			}
		}

		#endregion

		internal __CPYEmpEFTBankForm_SinkHelper()
		{
			m_dwCookie = 0;
			m_RefreshGridDelegate = null;
		}

		#region fields

		/// <summary>
		/// Cookie from Advise, which the provider passes to Unadvise when it removes this sink.
		/// </summary>
		public int m_dwCookie;
		#endregion
	}
}
