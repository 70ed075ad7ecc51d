/*
 * Declares a single-method COM interface whose Copy call passes two 32-bit report ids, old then
 * new, to the COM implementation.
 */
using System;
using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;

namespace NORLETEC {
	[ComImport]
	[TypeLibType(4288)]
	[Guid("97D6A40F-4526-4579-A38C-E14C97E0F565")]
	public interface IBBMergeWizardExtension
	{
		[MethodImpl(MethodImplOptions.InternalCall)]
		[DispId(1610809344)]
		void Copy([MarshalAs(UnmanagedType.I4)] [In] int lOldReportID, [MarshalAs(UnmanagedType.I4)] [In] int lNewReportID);
	}
}
