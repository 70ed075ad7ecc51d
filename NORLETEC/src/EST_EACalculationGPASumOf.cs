/*
 * Eleven terms an EA GPA can sum, numbered 1 to 11, built from mark, weight, and earned or
 * attempted credit. MarkPlusWeightTimesEarnedCredit (6) and MarkTimesEarnedCreditPlusWeight (8)
 * use the same three terms in a different order.
 */
using System;

namespace NORLETEC
{
	[System.Runtime.InteropServices.Guid("12C04145-871D-476D-B1E7-691991DF9EAB")]
	public enum EST_EACalculationGPASumOf
	{
		staticentry_EACalculationGPASumOf_Mark = 1,
		staticentry_EACalculationGPASumOf_MarkTimesWeight = 2,
		staticentry_EACalculationGPASumOf_MarkPlusWeight = 3,
		staticentry_EACalculationGPASumOf_MarkTimesEarnedCredit = 4,
		staticentry_EACalculationGPASumOf_MarkTimesAttemptedCredit = 5,
		staticentry_EACalculationGPASumOf_MarkPlusWeightTimesEarnedCredit = 6,
		staticentry_EACalculationGPASumOf_MarkPlusWeightTimesAttemptedCredit = 7,
		staticentry_EACalculationGPASumOf_MarkTimesEarnedCreditPlusWeight = 8,
		staticentry_EACalculationGPASumOf_MarkTimesAttemptedCreditPlusWeight = 9,
		staticentry_EACalculationGPASumOf_MarkTimesEarnedCreditTimesWeight = 10,
		staticentry_EACalculationGPASumOf_MarkTimesAttemptedCreditTimesWeight = 11,
	}
}
