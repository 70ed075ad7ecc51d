using System.Runtime.InteropServices;

namespace NORLETEC
{
	/// <summary>
	/// Sink advised to the COM source; each RefreshGrid call passes value to the stored handler, or
	/// does nothing if none is set.
	/// </summary>
	[TypeLibType(TypeLibTypeFlags.FHidden), ClassInterface(ClassInterfaceType.None)]
	public sealed class __CPYEmpAttPlanForm_SinkHelper : __CPYEmpAttPlanForm
	{
		#region Events

		public __CPYEmpAttPlanForm_RefreshGridEventHandler m_RefreshGridDelegate;
		#endregion

		#region __CPYEmpAttPlanForm Members

		public void RefreshGrid(int value)
		{
			if (m_RefreshGridDelegate != null)
			{
				m_RefreshGridDelegate(value);
			}
		}

		#endregion

		internal __CPYEmpAttPlanForm_SinkHelper()
		{
			m_dwCookie = 0;
			m_RefreshGridDelegate = null;
		}

		#region fields

		/// <summary>
		/// Cookie from Advise, which the provider passes to Unadvise when removing this sink.
		/// </summary>
		public int m_dwCookie;
		#endregion
	}
}
