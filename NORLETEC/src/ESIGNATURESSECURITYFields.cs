/*
 * A COM-visible enum numbering four signature security fields 1 to 4: its own ID and three other
 * IDs.
 */
using System.Runtime.InteropServices;
namespace NORLETEC
{

	[GuidAttribute("2FEB18C9-2A44-4147-A802-9F8040193066")]
	public enum ESIGNATURESSECURITYFields
	{
		SIGNATURESSECURITY_fld_SIGNATURESSECURITYID = 1,
		SIGNATURESSECURITY_fld_USERSID = 2,
		SIGNATURESSECURITY_fld_SIGNATURES7ID = 3,
		SIGNATURESSECURITY_fld_GL7GENERALINFOID = 4,
	}
}
