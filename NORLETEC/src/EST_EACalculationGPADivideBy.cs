/*
 * Divisor for an EA GPA, numbered 1 to 5: number of grades, sum of weights, sum of attempted
 * credits, sum of earned credits, or no division.
 */
using System;

namespace NORLETEC
{
	[System.Runtime.InteropServices.Guid("A72A1065-1481-48F0-A5A7-BB311F6566DB")]
	public enum EST_EACalculationGPADivideBy
	{
		staticentry_EACalculationGPADivideBy_NumberOfGrades = 1,
		staticentry_EACalculationGPADivideBy_SumOfWeights = 2,
		staticentry_EACalculationGPADivideBy_SumOfAttemptedCredits = 3,
		staticentry_EACalculationGPADivideBy_SumOfEarnedCredits = 4,
		staticentry_EACalculationGPADivideBy_DoNotDivide = 5,
	}
}
