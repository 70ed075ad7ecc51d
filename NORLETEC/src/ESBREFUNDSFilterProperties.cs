/*
 * A COM-visible enum naming the one refund filter property, record ID, as 1.
 */
using System.Runtime.InteropServices;
namespace NORLETEC
{

	[GuidAttribute("01742B22-DD08-46AB-9F36-6DA3B7A1E7FF")]
	public enum ESBREFUNDSFilterProperties
	{
		SBREFUNDS_FilterProp_RecordID = 1,
	}
}
