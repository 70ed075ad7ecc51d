/*
 * Numbers queue preference keys: auto-save, default system and module, control report options, and
 * export settings for queries, reports and exports, each with format, destination, separator and
 * delimiter. Values run 1 to 30 and are exposed to COM under a fixed GUID.
 */
using System;
using System.Runtime.InteropServices;

namespace NORLETEC
{
    [Guid("C01AD649-49B6-4A5F-BC6D-68CCF43FB4D2")]
    public enum QueuePrefs
    {
        QueueAutoSave = 1,
        QueueDefaultSystem = 2,
        QueueDefaultModule = 3,
        QueueCreateControlRpt = 4,
        QueueControlRptFormat = 5,
        QueueControlRptAction = 6,
        QueueControlRptPrinter = 7,
        QueueControlRptCopies = 8,
        QueueExportQueryFormat = 9,
        QueueExportQueryDest = 10,
        QueueExportQuerySeparator = 11,
        QueueExportQueryDelimiter = 12,
        QueueExportRptFormat = 13,
        QueueExportRptDest = 14,
        QueueExportRptSeparator = 15,
        QueueExportRptDelimiter = 16,
        QueueExportRptLines = 17,
        QueueExportRptUseSameNumber = 18,
        QueueExportRptUseSameDate = 19,
        /// <summary>
        /// Values 20 and 21 have no member, so code must not assume every number from 1 to 30 names
        /// a key.
        /// </summary>
        QueueScheduleShowMine = 22,
        QueueControlRptExportPath = 23,
        QueueControlRptExportDataFormat = 24,
        QueueControlRptMailTo = 25,
        QueueControlRptMailDataFormat = 26,
        QueueExportExportFormat = 27,
        QueueExportExportDest = 28,
        QueueExportExportSeparator = 29,
        QueueExportExportDelimiter = 30
    }
}
