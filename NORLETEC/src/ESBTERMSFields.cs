/*
 * A COM-visible enum numbering ten terms fields 1 to 10, covering the IDs, description, company
 * and the due and discount settings.
 */
using System.Runtime.InteropServices;
namespace NORLETEC
{

	[GuidAttribute("DA43FA23-1C21-47DA-9FDA-979BE6F9F2B6")]
	public enum ESBTERMSFields
	{
		SBTERMS_fld_TERMSID = 1,
		SBTERMS_fld_USERDEFINEDID = 2,
		SBTERMS_fld_DESCRIPTION = 3,
		SBTERMS_fld_DUEDAYS = 4,
		SBTERMS_fld_DISCOUNTPERCENT = 5,
		SBTERMS_fld_DISCOUNTDAYS = 6,
		SBTERMS_fld_COMPANYID = 7,
		SBTERMS_fld_DUEMODE = 8,
		SBTERMS_fld_DUEMONTHS = 9,
		SBTERMS_fld_DUEMONTHDAY = 10,
	}
}
