/*
 * Numbers the general legend entries for a student schedule view as a COM-exported enum of ordinal
 * codes, not bits.
 */
namespace NORLETEC
{
    using System.Runtime.InteropServices;

    [Guid("cb64df7d-48b4-4f82-8f74-412a10559000")]
    public enum EAStudentScheduleGeneralLegendItems
    {
	    EAStudentScheduleGeneralLegendItem_AnyTermRequest                             = 0x00000001,
	    EAStudentScheduleGeneralLegendItem_MandatoryCourse                            = 0x00000002,
        EAStudentScheduleGeneralLegendItem_AlternateRequest                           = 0x00000003,
        EAStudentScheduleGeneralLegendItem_NoRequestExist                             = 0x00000004,
        /// <summary>
        /// Values jump from 4 to 6 here because PartialRequest, declared further down, holds 5.
        /// Together the members cover 1 to 13 with no gap or duplicate.
        /// </summary>
        EAStudentScheduleGeneralLegendItem_EnrolledClass                              = 0x00000006,
        EAStudentScheduleGeneralLegendItem_ConflictingClassSameSchool                 = 0x00000007,
        EAStudentScheduleGeneralLegendItem_FullClass                                  = 0x00000008,
        EAStudentScheduleGeneralLegendItem_MoreClassesAvailable                       = 0x00000009,
        EAStudentScheduleGeneralLegendItem_MoreClassAvailalableNonConflict            = 0x0000000a,
        EAStudentScheduleGeneralLegendItem_ConflictingClassesDifferentSchool          = 0x0000000b,
        /// <summary>
        /// This member is declared between 11 and 12 but has value 5. Declaration order does not
        /// change the value, so sorting by value places it right after NoRequestExist.
        /// </summary>
        EAStudentScheduleGeneralLegendItem_PartialRequest                             = 0x00000005,
        EAStudentScheduleGeneralLegendItem_UnapprovedRequest                          = 0x0000000c,
        EAStudentScheduleGeneralLegendItem_ScheduleChangesRelatedClassDeleted         = 0x0000000d
    }
}
