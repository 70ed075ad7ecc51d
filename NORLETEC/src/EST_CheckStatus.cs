/*
 * Check status values Created through Voided, numbered 1 to 4, with no Guid attribute.
 */
namespace NORLETEC
{
	public enum EST_CheckStatus
	{
		staticentry_CheckStatus_Created = 1,
		staticentry_CheckStatus_Printed = 2,
		staticentry_CheckStatus_Recorded = 3,
		staticentry_CheckStatus_Voided = 4,
	}
}
