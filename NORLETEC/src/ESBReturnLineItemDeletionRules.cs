/*
 * A COM-visible enum holding one deletion rule for return line items, numbered 1.
 */
using System.Runtime.InteropServices;
namespace NORLETEC
{

	[GuidAttribute("9E7BDCE2-907E-433A-9730-2DDF449BA92D")]
	public enum ESBReturnLineItemDeletionRules
	{
		SBReturnLineItem_deleterul_NotOnlyReturn = 1,
	}
}
