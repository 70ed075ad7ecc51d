/*
 * One deletion rule code, 1, for an action linked to a track checklist.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("75CF0FD0-FF49-4C77-8830-5369B4326757")]
    public enum EEAActionsDeletionRules
    {
        EAActions_deleterul_LinkedToTrackChecklist = 1
    }
}
