/*
 * Six EA calculation types, numbered 1 to 6: course average, GPA, performance category, rank,
 * performance level and rank interval.
 */
using System;

namespace NORLETEC
{
	[System.Runtime.InteropServices.Guid("5BEB9CA7-11CE-4E3E-B174-FB134A5C4698")]
	public enum EST_EACalculationTypes
	{
		staticentry_EACalculationType_CourseAverageCalculation = 1,
		staticentry_EACalculationType_GPACalculation = 2,
		staticentry_EACalculationType_PerformanceCategory = 3,
		staticentry_EACalculationType_RankCalculation = 4,
		staticentry_EACalculationType_PerformanceLevel = 5,
		staticentry_EACalculationType_RankInterval = 6,
	}
}
