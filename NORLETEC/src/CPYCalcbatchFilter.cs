/*
 * Declares the COM batch-filter interface as dual, dispatchable and non-extensible. It adds no
 * members of its own beyond those inherited from _CPYCalcbatchFilter.
 */
namespace NORLETEC {
	[System.Runtime.InteropServices.ComImportAttribute()]
	[System.Runtime.InteropServices.TypeLibTypeAttribute(System.Runtime.InteropServices.TypeLibTypeFlags.FDual | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable | System.Runtime.InteropServices.TypeLibTypeFlags.FNonExtensible)]
	[System.Runtime.InteropServices.GuidAttribute("3E0FF409-03D5-417C-9DA3-ECDFFA4FBCB2")]
	public interface CPYCalcbatchFilter : _CPYCalcbatchFilter {
	}
}
