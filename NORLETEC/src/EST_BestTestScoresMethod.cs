/*
 * Three ways of picking best test scores: single highest (1), most recent (2) and combined highest
 * (3).
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("B4110D2A-E95B-4120-90A0-EA841CE1EC72")]
	public enum EST_BestTestScoresMethod
	{
		staticentry_BestTestScoresMethod_SingleHighest = 1,
		staticentry_BestTestScoresMethod_MostRecent = 2,
		staticentry_BestTestScoresMethod_CombinedHighest = 3,
	}
}
