/*
 * Rule codes 1 to 10 for actions under a fixed COM GUID. They cover date and time order, parent
 * and access checks, and contact choices; 0 names none.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("2864D4EE-BB02-494B-9BFD-85AB0564F087")]
    public enum EEAActionsRules
    {
        EAActions_rul_DateCompleteAfterActionDate = 1,
        EAActions_rul_StartDateBeforeEndDate = 2,
        EAActions_rul_StartTimeBeforeEndTime = 3,
        EAActions_rul_InactiveSchool = 4,
        EAActions_rul_ParentIDExists = 5,
        EAActions_rul_AccessToActionParent = 6,
        EAActions_rul_AccessToAssignedTo = 7,
        EAActions_rul_InvalidAssignedToType = 8,
        EAActions_rul_InvalidContactFor = 9,
        EAActions_rul_FirstContactSelected = 10
    }
}
