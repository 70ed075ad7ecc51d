/*
 * Paper and envelope sizes get the codes 1 to 41 in one unbroken run, plus PaperSize_User at 256,
 * so 42 through 255 are unnamed.
 */
namespace NORLETEC
{

    using System;
    using System.Runtime.InteropServices;

    /// <summary>
    /// The GUID fixes this enum's COM type-library identity, and changing it would give the type a
    /// different identity for COM clients.
    /// </summary>
    [Guid("EB30D8D1-EDED-11D2-BCCE-00E0290E10D2")]
    public enum EPaperSizes
    {

        /// <summary>
        /// No size uses 0, so default(EPaperSizes) names no size.
        /// </summary>
        PaperSize_Letter = 1,

        PaperSize_LetterSmall = 2,

        PaperSize_Tabloid = 3,

        PaperSize_Ledger = 4,

        PaperSize_Legal = 5,

        PaperSize_Statement = 6,

        PaperSize_Executive = 7,

        PaperSize_A3 = 8,

        PaperSize_A4 = 9,

        PaperSize_A4SMALL = 10,

        PaperSize_A5 = 11,

        PaperSize_B4 = 12,

        PaperSize_B5 = 13,

        PaperSize_Folio = 14,

        PaperSize_Quarto = 15,

        PaperSize_10X14 = 16,

        PaperSize_11X17 = 17,

        PaperSize_Note = 18,

        PaperSize_Env_9 = 19,

        PaperSize_Env_10 = 20,

        PaperSize_Env_11 = 21,

        PaperSize_Env_12 = 22,

        PaperSize_Env_14 = 23,

        PaperSize_CSheet = 24,

        PaperSize_DSheet = 25,

        PaperSize_ESheet = 26,

        PaperSize_Env_DL = 27,

        PaperSize_Env_C5 = 28,

        PaperSize_Env_C3 = 29,

        PaperSize_Env_C4 = 30,

        PaperSize_Env_C6 = 31,

        PaperSize_Env_C65 = 32,

        PaperSize_Env_B4 = 33,

        PaperSize_Env_B5 = 34,

        PaperSize_Env_B6 = 35,

        PaperSize_Env_Italy = 36,

        PaperSize_Env_Monarch = 37,

        PaperSize_Env_Personal = 38,

        PaperSize_Fanfold_US = 39,

        PaperSize_Fanfold_Std_GERMAN = 40,

        PaperSize_Fanfold_Lgl_GERMAN = 41,

        /// <summary>
        /// 256 stands apart from the 1 to 41 run, so a check such as value &lt;= 41 treats
        /// PaperSize_User as out of range and it has to be handled on its own.
        /// </summary>
        PaperSize_User = 256,
    }
}
