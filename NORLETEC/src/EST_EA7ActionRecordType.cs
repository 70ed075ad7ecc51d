/*
 * EA7 action record types, numbered 1 to 5: applicant, student, organization, individual and
 * faculty.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
	[Guid("5F6AF03D-9B1A-41C1-A82D-C97303B46DE9")]
	public enum EST_EA7ActionRecordType
	{
		staticentry_EA7ActionRecordType_Applicant = 1,
		staticentry_EA7ActionRecordType_Student = 2,
		staticentry_EA7ActionRecordType_Organization = 3,
		staticentry_EA7ActionRecordType_Individual = 4,
		staticentry_EA7ActionRecordType_Faculty = 5,
	}
}
